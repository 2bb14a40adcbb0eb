' Defines data classes that XmlSerializer maps to and from elements of one XML namespace, and they
' hold values only, with no logic. TisnovaPece and TydenniStacionare carry XmlRoot, so either can
' be a document's top element. Each wraps one optional nested detail object (Terenni or Pobytova)
' that inherits a base form type, and each detail object ends with a list of repeated Obdobi
' elements. KartyUzivateluSluzbyCinnostiSluzby holds one of four choice objects in Item, and the
' object's runtime type picks the child element name. Many members are paired with XmlIgnore'd
' Specified flags that must be True for the value to be written, and every class with
' kodDruhuSluzby presets that attribute in its constructor.
Namespace okpmodel
    ''' <summary>
    ''' Pobytova-form detail object whose counters and flags are written after the members that
    ''' FormaSluzbyPobytovaTyp contributes, because XmlSerializer emits base-class members before
    ''' derived ones. AnonymousType means it has no named schema type and is meant to appear nested
    ''' inside another element. SerializableAttribute also allows field-based runtime serialization,
    ''' which copies every private field, Specified flags included, regardless of XmlIgnore.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>
    Public Class TerapeutickeKomunityPobytova
        Inherits PELVALIX.okpmodel.FormaSluzbyPobytovaTyp

        ''' <summary>
        ''' The six UInteger counters each hold 0 through 4294967295. A negative or larger number in
        ''' the input XML makes deserialization fail rather than wrap.
        ''' </summary>
        Private pocetSetkaniDo15minField As UInteger

        ''' <summary>
        ''' Companion flag for the counter above. It starts False, so a counter left unflagged is
        ''' omitted from output even when nonzero, and the serializer sets it True whenever it reads
        ''' the matching element.
        ''' </summary>
        Private pocetSetkaniDo15minFieldSpecified As Boolean

        Private pocetSetkaniDo30minField As UInteger

        Private pocetSetkaniDo30minFieldSpecified As Boolean

        Private pocetSetkaniDo60minField As UInteger

        Private pocetSetkaniDo60minFieldSpecified As Boolean

        Private pocetSetkaniDo90minField As UInteger

        Private pocetSetkaniDo90minFieldSpecified As Boolean

        Private pocetSetkaniDo120minField As UInteger

        Private pocetSetkaniDo120minFieldSpecified As Boolean

        Private pocetSetkaniNad120minField As UInteger

        Private pocetSetkaniNad120minFieldSpecified As Boolean

        Private zajisteniPoskytStravyField As AnoNeTyp

        Private zajisteniPoskytStravyFieldSpecified As Boolean

        Private vyuziPodmProPriprStraPomPriprField As AnoNeTyp

        Private vyuziPodmProPriprStraPomPriprFieldSpecified As Boolean

        Private obdobiField() As Obdobi


        ''' <summary>
        ''' Setting this to 4 alone writes nothing. The caller must also set
        ''' PocetSetkaniDo15minSpecified to True, and then the output contains a PocetSetkaniDo15min
        ''' element with text 4. Reading a document without that element leaves the value 0 and the
        ''' flag False, which is how absence is told apart from an explicit 0.
        ''' </summary>
        Public Property PocetSetkaniDo15min() As UInteger
            Get
                Return Me.pocetSetkaniDo15minField
            End Get
            Set
                Me.pocetSetkaniDo15minField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still finds it because its
        ''' name is the member name plus the Specified suffix, and checks it before writing that
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PocetSetkaniDo15minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo15minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo15minFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Same value-plus-flag pairing as the Do15min pair. Setting this counter changes neither
        ''' that pair nor any other counter.
        ''' </summary>
        Public Property PocetSetkaniDo30min() As UInteger
            Get
                Return Me.pocetSetkaniDo30minField
            End Get
            Set
                Me.pocetSetkaniDo30minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PocetSetkaniDo30minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo30minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo30minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo60min() As UInteger
            Get
                Return Me.pocetSetkaniDo60minField
            End Get
            Set
                Me.pocetSetkaniDo60minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PocetSetkaniDo60minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo60minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo60minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo90min() As UInteger
            Get
                Return Me.pocetSetkaniDo90minField
            End Get
            Set
                Me.pocetSetkaniDo90minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PocetSetkaniDo90minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo90minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo90minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo120min() As UInteger
            Get
                Return Me.pocetSetkaniDo120minField
            End Get
            Set
                Me.pocetSetkaniDo120minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PocetSetkaniDo120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo120minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniDo120minFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Independent of the five counters above, because no code in this class relates their
        ''' values to one another or checks a total.
        ''' </summary>
        Public Property PocetSetkaniNad120min() As UInteger
            Get
                Return Me.pocetSetkaniNad120minField
            End Get
            Set
                Me.pocetSetkaniNad120minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PocetSetkaniNad120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniNad120minFieldSpecified
            End Get
            Set
                Me.pocetSetkaniNad120minFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Written only when ZajisteniPoskytStravySpecified is True. While the flag is False,
        ''' whatever default AnoNeTyp holds sits in the field and is ignored on output.
        ''' </summary>
        Public Property ZajisteniPoskytStravy() As AnoNeTyp
            Get
                Return Me.zajisteniPoskytStravyField
            End Get
            Set
                Me.zajisteniPoskytStravyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ZajisteniPoskytStravySpecified() As Boolean
            Get
                Return Me.zajisteniPoskytStravyFieldSpecified
            End Get
            Set
                Me.zajisteniPoskytStravyFieldSpecified = value
            End Set
        End Property

        Public Property VyuziPodmProPriprStraPomPripr() As AnoNeTyp
            Get
                Return Me.vyuziPodmProPriprStraPomPriprField
            End Get
            Set
                Me.vyuziPodmProPriprStraPomPriprField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property VyuziPodmProPriprStraPomPriprSpecified() As Boolean
            Get
                Return Me.vyuziPodmProPriprStraPomPriprFieldSpecified
            End Get
            Set
                Me.vyuziPodmProPriprStraPomPriprFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' A named XmlElement on an array makes each entry a sibling Obdobi element directly under
        ''' this object, with no wrapping container element. A Nothing array writes no Obdobi
        ''' elements at all, and on reading the serializer builds the array from the Obdobi elements
        ''' it finds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Obdobi")>
        Public Property Obdobi() As Obdobi()
            Get
                Return Me.obdobiField
            End Get
            Set
                Me.obdobiField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Root-capable element: XmlRoot lets XmlSerializer read or write it as the top-level document
    ''' element, named after the class, and IsNullable False means no xsi:nil form is produced for
    ''' it. DebuggerStepThrough makes the debugger step over these accessors instead of into them.
    ''' It pairs a fixed kodDruhuSluzby attribute with one optional Terenni child.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)>
    Public Class TisnovaPece

        ''' <summary>
        ''' Reference-typed child. While it is Nothing the serializer omits the Terenni element
        ''' entirely, and it stays Nothing after reading a document that lacks one, so callers must
        ''' check for Nothing before using its members.
        ''' </summary>
        Private terenniField As TisnovaPeceTerenni

        ''' <summary>
        ''' UShort attribute holding 0 through 65535. It has no Specified flag or default-value
        ''' marker, so it is always written on the element.
        ''' </summary>
        Private kodDruhuSluzbyField As UShort

        Public Sub New()
            MyBase.New()
            ' Presets the attribute to 5, so a freshly constructed instance serializes with
            ' kodDruhuSluzby 5 without any caller action. On reading, XmlSerializer runs this
            ' constructor first and overwrites the field only if the attribute is present. An
            ' input element missing the attribute therefore still yields 5, one carrying 7 yields
            ' 7, and no value is validated.
            Me.kodDruhuSluzbyField = CType(5, UShort)
        End Sub

        Public Property Terenni() As TisnovaPeceTerenni
            Get
                Return Me.terenniField
            End Get
            Set
                Me.terenniField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlAttribute without an explicit name uses the property name as the attribute name.
        ''' Renaming this lower-case property would therefore change the XML attribute name and stop
        ''' existing documents from round-tripping.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property kodDruhuSluzby() As UShort
            Get
                Return Me.kodDruhuSluzbyField
            End Get
            Set
                Me.kodDruhuSluzbyField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Terenni-form detail nested under TisnovaPece. The members of FormaSluzbyTerenniTyp are
    ''' serialized first, then the five AnoNeTyp flags and the Obdobi list declared here, in
    ''' declaration order.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>
    Public Class TisnovaPeceTerenni
        Inherits PELVALIX.okpmodel.FormaSluzbyTerenniTyp

        ''' <summary>
        ''' Each AnoNeTyp field here is followed by its Specified companion. The two must be set
        ''' together, because setting only the value leaves the element out of the output.
        ''' </summary>
        Private zprostredKontaktSpolProstrANField As AnoNeTyp
        Private zprostredKontaktSpolProstrANFieldSpecified As Boolean
        Private pomocUplPravZajmuAJANField As AnoNeTyp

        Private pomocUplPravZajmuAJANFieldSpecified As Boolean
        Private socialneTerapeutCinnostANField As AnoNeTyp

        Private socialneTerapeutCinnostANFieldSpecified As Boolean

        Private poskytNeprDistHlasElKomField As AnoNeTyp

        Private poskytNeprDistHlasElKomFieldSpecified As Boolean

        Private zprostredZdravZachSlPolAJField As AnoNeTyp

        Private zprostredZdravZachSlPolAJFieldSpecified As Boolean

        ''' <summary>
        ''' Same repeated, unwrapped Obdobi list shape as in TerapeutickeKomunityPobytova, held as a
        ''' separate array for each instance.
        ''' </summary>
        Private obdobiField() As Obdobi


        ''' <summary>
        ''' Assigning a value here and setting ZprostredKontaktSpolProstrANSpecified to True
        ''' produces a ZprostredKontaktSpolProstrAN child element. With the flag False the element
        ''' is absent, and a reader sees the property at its default and the flag False.
        ''' </summary>
        Public Property ZprostredKontaktSpolProstrAN() As AnoNeTyp
            Get
                Return Me.zprostredKontaktSpolProstrANField
            End Get
            Set
                Me.zprostredKontaktSpolProstrANField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ZprostredKontaktSpolProstrANSpecified() As Boolean
            Get
                Return Me.zprostredKontaktSpolProstrANFieldSpecified
            End Get
            Set
                Me.zprostredKontaktSpolProstrANFieldSpecified = value
            End Set
        End Property

        Public Property PomocUplPravZajmuAJAN() As AnoNeTyp
            Get
                Return Me.pomocUplPravZajmuAJANField
            End Get
            Set
                Me.pomocUplPravZajmuAJANField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PomocUplPravZajmuAJANSpecified() As Boolean
            Get
                Return Me.pomocUplPravZajmuAJANFieldSpecified
            End Get
            Set
                Me.pomocUplPravZajmuAJANFieldSpecified = value
            End Set
        End Property

        Public Property SocialneTerapeutCinnostAN() As AnoNeTyp
            Get
                Return Me.socialneTerapeutCinnostANField
            End Get
            Set
                Me.socialneTerapeutCinnostANField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property SocialneTerapeutCinnostANSpecified() As Boolean
            Get
                Return Me.socialneTerapeutCinnostANFieldSpecified
            End Get
            Set
                Me.socialneTerapeutCinnostANFieldSpecified = value
            End Set
        End Property

        Public Property PoskytNeprDistHlasElKom() As AnoNeTyp
            Get
                Return Me.poskytNeprDistHlasElKomField
            End Get
            Set
                Me.poskytNeprDistHlasElKomField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PoskytNeprDistHlasElKomSpecified() As Boolean
            Get
                Return Me.poskytNeprDistHlasElKomFieldSpecified
            End Get
            Set
                Me.poskytNeprDistHlasElKomFieldSpecified = value
            End Set
        End Property

        Public Property ZprostredZdravZachSlPolAJ() As AnoNeTyp
            Get
                Return Me.zprostredZdravZachSlPolAJField
            End Get
            Set
                Me.zprostredZdravZachSlPolAJField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ZprostredZdravZachSlPolAJSpecified() As Boolean
            Get
                Return Me.zprostredZdravZachSlPolAJFieldSpecified
            End Get
            Set
                Me.zprostredZdravZachSlPolAJFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored array reference itself, so a caller that replaces elements
        ''' of the returned array changes this object's contents directly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Obdobi")>
        Public Property Obdobi() As Obdobi()
            Get
                Return Me.obdobiField
            End Get
            Set
                Me.obdobiField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Second root-capable element, shaped like TisnovaPece. It holds a Pobytova child and an
    ''' optional StupenZavislosti number, plus the kodDruhuSluzby attribute, here preset to 11.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)>
    Public Class TydenniStacionare

        ''' <summary>
        ''' Omitted from output while Nothing. After reading it is Nothing if the input had no
        ''' Pobytova element.
        ''' </summary>
        Private pobytovaField As TydenniStacionarePobytova

        ''' <summary>
        ''' Unlike kodDruhuSluzby, this UShort is an optional child element, not an attribute, and
        ''' it is written only when StupenZavislostiSpecified is True. No range is enforced beyond
        ''' the type's 0 through 65535, so 3 is written as a StupenZavislosti element with text 3,
        ''' while anything above 65535 cannot be held at all.
        ''' </summary>
        Private stupenZavislostiField As UShort

        Private stupenZavislostiFieldSpecified As Boolean

        Private kodDruhuSluzbyField As UShort

        Public Sub New()
            MyBase.New()
            ' Same constructor-default rule as TisnovaPece, with 11: a new instance and an input
            ' lacking the attribute both end with kodDruhuSluzby equal to 11.
            Me.kodDruhuSluzbyField = CType(11, UShort)
        End Sub

        Public Property Pobytova() As TydenniStacionarePobytova
            Get
                Return Me.pobytovaField
            End Get
            Set
                Me.pobytovaField = value
            End Set
        End Property

        Public Property StupenZavislosti() As UShort
            Get
                Return Me.stupenZavislostiField
            End Get
            Set
                Me.stupenZavislostiField = value
            End Set
        End Property

        ''' <summary>
        ''' Must be set True alongside StupenZavislosti for that element to appear.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property StupenZavislostiSpecified() As Boolean
            Get
                Return Me.stupenZavislostiFieldSpecified
            End Get
            Set
                Me.stupenZavislostiFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The attribute goes in the start tag of the element whatever its declaration position,
        ''' while Pobytova and StupenZavislosti follow as children in declaration order.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property kodDruhuSluzby() As UShort
            Get
                Return Me.kodDruhuSluzbyField
            End Get
            Set
                Me.kodDruhuSluzbyField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pobytova-form detail nested under TydenniStacionare. It shares the FormaSluzbyPobytovaTyp
    ''' base with TerapeutickeKomunityPobytova but declares seven AnoNeTyp flags instead of
    ''' counters, each with its own Specified companion, followed by the Obdobi list.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>
    Public Class TydenniStacionarePobytova
        Inherits PELVALIX.okpmodel.FormaSluzbyPobytovaTyp

        ''' <summary>
        ''' First of seven value-and-flag pairs. Each value is written only when its flag is True,
        ''' in declaration order.
        ''' </summary>
        Private pomocUkonPeceVlOsobaField As AnoNeTyp

        Private pomocUkonPeceVlOsobaFieldSpecified As Boolean

        Private pomocOsHygienPoskPodminekField As AnoNeTyp

        Private pomocOsHygienPoskPodminekFieldSpecified As Boolean

        ''' <summary>
        ''' Same element name as in TisnovaPeceTerenni, but the two classes hold separate fields.
        ''' Copying between them must set both the value and the Specified flag, or the copied value
        ''' is dropped on output.
        ''' </summary>
        Private zprostredKontaktSpolProstrANField As AnoNeTyp

        Private zprostredKontaktSpolProstrANFieldSpecified As Boolean

        Private vychVzdelAktCinnostiField As AnoNeTyp

        Private vychVzdelAktCinnostiFieldSpecified As Boolean

        Private pomocUplPravZajmuAJANField As AnoNeTyp

        Private pomocUplPravZajmuAJANFieldSpecified As Boolean

        Private socialneTerapeutCinnostANField As AnoNeTyp

        Private socialneTerapeutCinnostANFieldSpecified As Boolean

        Private poskytZdravPeceField As AnoNeTyp

        Private poskytZdravPeceFieldSpecified As Boolean

        Private obdobiField() As Obdobi


        Public Property PomocUkonPeceVlOsoba() As AnoNeTyp
            Get
                Return Me.pomocUkonPeceVlOsobaField
            End Get
            Set
                Me.pomocUkonPeceVlOsobaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PomocUkonPeceVlOsobaSpecified() As Boolean
            Get
                Return Me.pomocUkonPeceVlOsobaFieldSpecified
            End Get
            Set
                Me.pomocUkonPeceVlOsobaFieldSpecified = value
            End Set
        End Property

        Public Property PomocOsHygienPoskPodminek() As AnoNeTyp
            Get
                Return Me.pomocOsHygienPoskPodminekField
            End Get
            Set
                Me.pomocOsHygienPoskPodminekField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PomocOsHygienPoskPodminekSpecified() As Boolean
            Get
                Return Me.pomocOsHygienPoskPodminekFieldSpecified
            End Get
            Set
                Me.pomocOsHygienPoskPodminekFieldSpecified = value
            End Set
        End Property

        Public Property ZprostredKontaktSpolProstrAN() As AnoNeTyp
            Get
                Return Me.zprostredKontaktSpolProstrANField
            End Get
            Set
                Me.zprostredKontaktSpolProstrANField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ZprostredKontaktSpolProstrANSpecified() As Boolean
            Get
                Return Me.zprostredKontaktSpolProstrANFieldSpecified
            End Get
            Set
                Me.zprostredKontaktSpolProstrANFieldSpecified = value
            End Set
        End Property

        Public Property VychVzdelAktCinnosti() As AnoNeTyp
            Get
                Return Me.vychVzdelAktCinnostiField
            End Get
            Set
                Me.vychVzdelAktCinnostiField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property VychVzdelAktCinnostiSpecified() As Boolean
            Get
                Return Me.vychVzdelAktCinnostiFieldSpecified
            End Get
            Set
                Me.vychVzdelAktCinnostiFieldSpecified = value
            End Set
        End Property

        Public Property PomocUplPravZajmuAJAN() As AnoNeTyp
            Get
                Return Me.pomocUplPravZajmuAJANField
            End Get
            Set
                Me.pomocUplPravZajmuAJANField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PomocUplPravZajmuAJANSpecified() As Boolean
            Get
                Return Me.pomocUplPravZajmuAJANFieldSpecified
            End Get
            Set
                Me.pomocUplPravZajmuAJANFieldSpecified = value
            End Set
        End Property

        Public Property SocialneTerapeutCinnostAN() As AnoNeTyp
            Get
                Return Me.socialneTerapeutCinnostANField
            End Get
            Set
                Me.socialneTerapeutCinnostANField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property SocialneTerapeutCinnostANSpecified() As Boolean
            Get
                Return Me.socialneTerapeutCinnostANFieldSpecified
            End Get
            Set
                Me.socialneTerapeutCinnostANFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Last flag in declaration order, so its element is written after the other six and before
        ''' any Obdobi elements.
        ''' </summary>
        Public Property PoskytZdravPece() As AnoNeTyp
            Get
                Return Me.poskytZdravPeceField
            End Get
            Set
                Me.poskytZdravPeceField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PoskytZdravPeceSpecified() As Boolean
            Get
                Return Me.poskytZdravPeceFieldSpecified
            End Get
            Set
                Me.poskytZdravPeceFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The repeated Obdobi elements come last in this object's output because the property is
        ''' declared last.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Obdobi")>
        Public Property Obdobi() As Obdobi()
            Get
                Return Me.obdobiField
            End Get
            Set
                Me.obdobiField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Choice wrapper: the single Item property holds one object whose runtime type decides which
    ''' of four child element names is written. On reading, the element name decides which of the
    ''' four classes is instantiated.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>
    Public Class KartyUzivateluSluzbyCinnostiSluzby

        ''' <summary>
        ''' Typed as Object so any of the four choice classes fits. It can also be Nothing, and then
        ''' no child element is written.
        ''' </summary>
        Private itemField As Object

        ''' <summary>
        ''' Each XmlElement pairs an element name with a class, so assigning a
        ''' KartyUzivateluSluzbyCinnostiSluzbyDomyNaPulCesty instance writes a DomyNaPulCesty
        ''' element. An object of a type not listed, such as a String, compiles but makes
        ''' XmlSerializer throw an InvalidOperationException when serializing. Only one choice is
        ''' held at a time, and callers must test the type with TypeOf before casting.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DomyNaPulCesty", GetType(PELVALIX.okpmodel.KartyUzivateluSluzbyCinnostiSluzbyDomyNaPulCesty))>
        <System.Xml.Serialization.XmlElementAttribute("SluzbyNaslednePece", GetType(PELVALIX.okpmodel.KartyUzivateluSluzbyCinnostiSluzbySluzbyNaslednePece))>
        <System.Xml.Serialization.XmlElementAttribute("SocialneTerapeutDilny", GetType(PELVALIX.okpmodel.KartyUzivateluSluzbyCinnostiSluzbySocialneTerapeutDilny))>
        <System.Xml.Serialization.XmlElementAttribute("TerapeutickeKomunity", GetType(PELVALIX.okpmodel.KartyUzivateluSluzbyCinnostiSluzbyTerapeutickeKomunity))>
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Choice class for the DomyNaPulCesty element: three optional Byte values, each gated by its
    ''' Specified flag, plus a kodDruhuSluzby attribute preset to 21.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>
    Public Class KartyUzivateluSluzbyCinnostiSluzbyDomyNaPulCesty

        ''' <summary>
        ''' Byte holds 0 through 255, and an input value outside that range makes deserialization
        ''' fail. Nothing here limits values further, so 150 is accepted and written back as 150.
        ''' </summary>
        Private zprostredKontaktSpolProstrProcField As Byte

        Private zprostredKontaktSpolProstrProcFieldSpecified As Boolean

        Private pomocUplPravZajmuAJProcField As Byte

        Private pomocUplPravZajmuAJProcFieldSpecified As Boolean

        Private socialneTerapeutCinnostProcField As Byte

        Private socialneTerapeutCinnostProcFieldSpecified As Boolean

        Private kodDruhuSluzbyField As UShort

        Public Sub New()
            MyBase.New()
            ' Preset to 21. This value stays when an input element lacks the attribute.
            Me.kodDruhuSluzbyField = CType(21, UShort)
        End Sub

        ''' <summary>
        ''' Setting 40 while ZprostredKontaktSpolProstrProcSpecified is False writes no element.
        ''' Setting the flag True as well emits a ZprostredKontaktSpolProstrProc element with text
        ''' 40.
        ''' </summary>
        Public Property ZprostredKontaktSpolProstrProc() As Byte
            Get
                Return Me.zprostredKontaktSpolProstrProcField
            End Get
            Set
                Me.zprostredKontaktSpolProstrProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ZprostredKontaktSpolProstrProcSpecified() As Boolean
            Get
                Return Me.zprostredKontaktSpolProstrProcFieldSpecified
            End Get
            Set
                Me.zprostredKontaktSpolProstrProcFieldSpecified = value
            End Set
        End Property

        Public Property PomocUplPravZajmuAJProc() As Byte
            Get
                Return Me.pomocUplPravZajmuAJProcField
            End Get
            Set
                Me.pomocUplPravZajmuAJProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PomocUplPravZajmuAJProcSpecified() As Boolean
            Get
                Return Me.pomocUplPravZajmuAJProcFieldSpecified
            End Get
            Set
                Me.pomocUplPravZajmuAJProcFieldSpecified = value
            End Set
        End Property

        Public Property SocialneTerapeutCinnostProc() As Byte
            Get
                Return Me.socialneTerapeutCinnostProcField
            End Get
            Set
                Me.socialneTerapeutCinnostProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property SocialneTerapeutCinnostProcSpecified() As Boolean
            Get
                Return Me.socialneTerapeutCinnostProcFieldSpecified
            End Get
            Set
                Me.socialneTerapeutCinnostProcFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Lands on the DomyNaPulCesty element that Item produces. The element name comes from the
        ''' XmlElement on Item, while this class supplies the element's attribute and children.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property kodDruhuSluzby() As UShort
            Get
                Return Me.kodDruhuSluzbyField
            End Get
            Set
                Me.kodDruhuSluzbyField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Choice class for the SluzbyNaslednePece element, preset to 27. It declares
    ''' PomocUplPravZajmuAJProc first and adds SocTerapVedoucKAbstinenciProc, so its child elements
    ''' come out in that order.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>
    Public Class KartyUzivateluSluzbyCinnostiSluzbySluzbyNaslednePece

        Private pomocUplPravZajmuAJProcField As Byte

        Private pomocUplPravZajmuAJProcFieldSpecified As Boolean

        Private socTerapVedoucKAbstinenciProcField As Byte

        Private socTerapVedoucKAbstinenciProcFieldSpecified As Boolean

        Private zprostredKontaktSpolProstrProcField As Byte

        Private zprostredKontaktSpolProstrProcFieldSpecified As Boolean

        Private kodDruhuSluzbyField As UShort

        Public Sub New()
            MyBase.New()
            ' Preset to 27 for new instances and for input lacking the attribute.
            Me.kodDruhuSluzbyField = CType(27, UShort)
        End Sub

        Public Property PomocUplPravZajmuAJProc() As Byte
            Get
                Return Me.pomocUplPravZajmuAJProcField
            End Get
            Set
                Me.pomocUplPravZajmuAJProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PomocUplPravZajmuAJProcSpecified() As Boolean
            Get
                Return Me.pomocUplPravZajmuAJProcFieldSpecified
            End Get
            Set
                Me.pomocUplPravZajmuAJProcFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Appears only in this choice class. Like the others, it is written only when
        ''' SocTerapVedoucKAbstinenciProcSpecified is True.
        ''' </summary>
        Public Property SocTerapVedoucKAbstinenciProc() As Byte
            Get
                Return Me.socTerapVedoucKAbstinenciProcField
            End Get
            Set
                Me.socTerapVedoucKAbstinenciProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property SocTerapVedoucKAbstinenciProcSpecified() As Boolean
            Get
                Return Me.socTerapVedoucKAbstinenciProcFieldSpecified
            End Get
            Set
                Me.socTerapVedoucKAbstinenciProcFieldSpecified = value
            End Set
        End Property

        Public Property ZprostredKontaktSpolProstrProc() As Byte
            Get
                Return Me.zprostredKontaktSpolProstrProcField
            End Get
            Set
                Me.zprostredKontaktSpolProstrProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ZprostredKontaktSpolProstrProcSpecified() As Boolean
            Get
                Return Me.zprostredKontaktSpolProstrProcFieldSpecified
            End Get
            Set
                Me.zprostredKontaktSpolProstrProcFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property kodDruhuSluzby() As UShort
            Get
                Return Me.kodDruhuSluzbyField
            End Get
            Set
                Me.kodDruhuSluzbyField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Choice class for the SocialneTerapeutDilny element, preset to 30, with two optional Byte
    ''' values, each gated by its own Specified flag.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>
    Public Class KartyUzivateluSluzbyCinnostiSluzbySocialneTerapeutDilny

        Private nacvikDovedKSocZaclProcField As Byte

        Private nacvikDovedKSocZaclProcFieldSpecified As Boolean

        Private podporaZaklPracNavykDovedProcField As Byte

        Private podporaZaklPracNavykDovedProcFieldSpecified As Boolean

        Private kodDruhuSluzbyField As UShort

        Public Sub New()
            MyBase.New()
            ' A deserialized instance keeps 30 unless the input attribute gives another value.
            Me.kodDruhuSluzbyField = CType(30, UShort)
        End Sub

        Public Property NacvikDovedKSocZaclProc() As Byte
            Get
                Return Me.nacvikDovedKSocZaclProcField
            End Get
            Set
                Me.nacvikDovedKSocZaclProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property NacvikDovedKSocZaclProcSpecified() As Boolean
            Get
                Return Me.nacvikDovedKSocZaclProcFieldSpecified
            End Get
            Set
                Me.nacvikDovedKSocZaclProcFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Independent of NacvikDovedKSocZaclProc: either, both or neither may be written depending
        ''' on the two flags. When both flags are False the element has no children and carries only
        ''' its attribute.
        ''' </summary>
        Public Property PodporaZaklPracNavykDovedProc() As Byte
            Get
                Return Me.podporaZaklPracNavykDovedProcField
            End Get
            Set
                Me.podporaZaklPracNavykDovedProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PodporaZaklPracNavykDovedProcSpecified() As Boolean
            Get
                Return Me.podporaZaklPracNavykDovedProcFieldSpecified
            End Get
            Set
                Me.podporaZaklPracNavykDovedProcFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property kodDruhuSluzby() As UShort
            Get
                Return Me.kodDruhuSluzbyField
            End Get
            Set
                Me.kodDruhuSluzbyField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Choice class for the TerapeutickeKomunity element, preset to 31. Its three members have the
    ''' same names, types and order as in the DomyNaPulCesty class, so in the output the two differ
    ''' only by element name and attribute value.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>
    Public Class KartyUzivateluSluzbyCinnostiSluzbyTerapeutickeKomunity

        Private zprostredKontaktSpolProstrProcField As Byte

        Private zprostredKontaktSpolProstrProcFieldSpecified As Boolean

        Private pomocUplPravZajmuAJProcField As Byte

        Private pomocUplPravZajmuAJProcFieldSpecified As Boolean

        Private socialneTerapeutCinnostProcField As Byte

        Private socialneTerapeutCinnostProcFieldSpecified As Boolean

        Private kodDruhuSluzbyField As UShort

        Public Sub New()
            MyBase.New()
            ' Preset to 31, the only default that sets this class apart from the DomyNaPulCesty
            ' class with 21.
            Me.kodDruhuSluzbyField = CType(31, UShort)
        End Sub

        Public Property ZprostredKontaktSpolProstrProc() As Byte
            Get
                Return Me.zprostredKontaktSpolProstrProcField
            End Get
            Set
                Me.zprostredKontaktSpolProstrProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ZprostredKontaktSpolProstrProcSpecified() As Boolean
            Get
                Return Me.zprostredKontaktSpolProstrProcFieldSpecified
            End Get
            Set
                Me.zprostredKontaktSpolProstrProcFieldSpecified = value
            End Set
        End Property

        Public Property PomocUplPravZajmuAJProc() As Byte
            Get
                Return Me.pomocUplPravZajmuAJProcField
            End Get
            Set
                Me.pomocUplPravZajmuAJProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PomocUplPravZajmuAJProcSpecified() As Boolean
            Get
                Return Me.pomocUplPravZajmuAJProcFieldSpecified
            End Get
            Set
                Me.pomocUplPravZajmuAJProcFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Last optional child of this element. With all three flags False, an empty
        ''' TerapeutickeKomunity element carrying only the attribute is produced.
        ''' </summary>
        Public Property SocialneTerapeutCinnostProc() As Byte
            Get
                Return Me.socialneTerapeutCinnostProcField
            End Get
            Set
                Me.socialneTerapeutCinnostProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property SocialneTerapeutCinnostProcSpecified() As Boolean
            Get
                Return Me.socialneTerapeutCinnostProcFieldSpecified
            End Get
            Set
                Me.socialneTerapeutCinnostProcFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The attribute name comes from the property name, so it must stay kodDruhuSluzby to match
        ''' the other classes and existing documents.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property kodDruhuSluzby() As UShort
            Get
                Return Me.kodDruhuSluzbyField
            End Get
            Set
                Me.kodDruhuSluzbyField = value
            End Set
        End Property
    End Class
End Namespace
