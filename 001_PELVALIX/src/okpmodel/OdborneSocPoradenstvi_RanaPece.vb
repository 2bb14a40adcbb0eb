' Holds plain data objects that XmlSerializer maps to and from XML in one shared namespace. Three
' classes can be document roots: OdborneSocPoradenstvi, RanaPece and SocAktivSlProRodinySDetmi.
' The other four classes are the types of the Ambulantni and Terenni children of the first two
' roots. Every member only stores or returns a private field; nothing validates, converts or
' computes values. Optional numeric and AnoNeTyp values each come with a Boolean ...Specified
' flag, which the serializer reads before writing an element and sets after reading one. Each
' root's constructor seeds its kodDruhuSluzby attribute with its own fixed number, and that number
' is kept when incoming XML lacks the attribute.
Namespace okpmodel

    ''' <summary>
    ''' XmlRoot lets this class be serialized as a whole document, and IsNullable:=False declares
    ''' that root element as not nillable. AnonymousType:=True puts the class in the namespace
    ''' without a named schema type. Serializable lets the runtime copy all private fields,
    ''' including the Specified flags. DebuggerStepThrough makes Step Into pass over every accessor
    ''' below.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)> _
    Public Class OdborneSocPoradenstvi

        ''' <summary>
        ''' Reference to the child object. While it is Nothing, XmlSerializer writes no Ambulantni
        ''' element. After reading a document that has no such element it stays Nothing, so code
        ''' that reads it must check for Nothing before use.
        ''' </summary>
        Private ambulantniField As OdborneSocPoradenstviAmbulantni

        ''' <summary>
        ''' Independent of ambulantniField: either child, both or neither may be set, because
        ''' nothing in this class links them.
        ''' </summary>
        Private terenniField As OdborneSocPoradenstviTerenni

        ''' <summary>
        ''' Byte covers 0 to 255, and the setter stores any value in that range without a check. A
        ''' larger number fails before it gets here, either in the caller's conversion to Byte or in
        ''' the serializer's parse of the XML text.
        ''' </summary>
        Private zprostredKontaktSpolProstrProcField As Byte

        ''' <summary>
        ''' Starts False, so a new object writes no element for the Byte above even after the Byte
        ''' is assigned. For example, set ZprostredKontaktSpolProstrProc to 40 and leave this False,
        ''' and the output has no such element. Setting this True without assigning the value writes
        ''' 0.
        ''' </summary>
        Private zprostredKontaktSpolProstrProcFieldSpecified As Boolean

        Private pomocUplPravZajmuAJProcField As Byte

        Private pomocUplPravZajmuAJProcFieldSpecified As Boolean

        Private socialneTerapeutCinnostProcField As Byte

        Private socialneTerapeutCinnostProcFieldSpecified As Boolean

        ''' <summary>
        ''' Paired with the flag on the next field in the same way as the Byte values. While that
        ''' flag is False, the serializer skips this element whatever the field holds. When the
        ''' element is absent from the input, the field keeps its initial value.
        ''' </summary>
        Private poradenOblOrientSocSystemField As AnoNeTyp

        Private poradenOblOrientSocSystemFieldSpecified As Boolean

        Private poradenOblPravaField As AnoNeTyp

        Private poradenOblPravaFieldSpecified As Boolean

        Private poradenOblPsychologieField As AnoNeTyp

        Private poradenOblPsychologieFieldSpecified As Boolean

        Private poradenOblVzdelaniField As AnoNeTyp

        Private poradenOblVzdelaniFieldSpecified As Boolean

        ''' <summary>
        ''' UInteger counter ranging from 0 to 4294967295, unlike the Byte values above. It follows
        ''' the same Specified rule.
        ''' </summary>
        Private pujcovaniKompenzPomucekField As UInteger

        Private pujcovaniKompenzPomucekFieldSpecified As Boolean

        ''' <summary>
        ''' Written as an XML attribute and has no Specified companion. A value is therefore emitted
        ''' on every serialization, including 0 if a caller stores 0.
        ''' </summary>
        Private kodDruhuSluzbyField As UShort

        ''' <summary>
        ''' XmlSerializer calls this parameterless constructor before it fills any member. The
        ''' default of 1 survives reading an element without the kodDruhuSluzby attribute, and is
        ''' overwritten when the attribute is present. Without this assignment such a read would
        ''' leave 0.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.kodDruhuSluzbyField = CUShort(1)
        End Sub

        ''' <summary>
        ''' Returns the stored reference of a class type, not a copy. Changes made through the
        ''' returned object therefore appear when this root is next serialized.
        ''' </summary>
        Public Property Ambulantni() As OdborneSocPoradenstviAmbulantni
            Get
                Return Me.ambulantniField
            End Get
            Set(value As OdborneSocPoradenstviAmbulantni)
                Me.ambulantniField = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning Nothing drops the Terenni element from later output and leaves every other
        ''' member as it was.
        ''' </summary>
        Public Property Terenni() As OdborneSocPoradenstviTerenni
            Get
                Return Me.terenniField
            End Get
            Set(value As OdborneSocPoradenstviTerenni)
                Me.terenniField = value
            End Set
        End Property

        ''' <summary>
        ''' This property's name must stay equal to the prefix of
        ''' ZprostredKontaktSpolProstrProcSpecified, because XmlSerializer pairs them by name. If
        ''' either is renamed, the pairing is lost and the element is written every time, with 0
        ''' when the value was never set.
        ''' </summary>
        Public Property ZprostredKontaktSpolProstrProc() As Byte
            Get
                Return Me.zprostredKontaktSpolProstrProcField
            End Get
            Set(value As Byte)
                Me.zprostredKontaktSpolProstrProcField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still calls this getter
        ''' when writing, and calls this setter with True when it reads the matching element. Code
        ''' that copies these objects member by member must therefore copy the flag too.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ZprostredKontaktSpolProstrProcSpecified() As Boolean
            Get
                Return Me.zprostredKontaktSpolProstrProcFieldSpecified
            End Get
            Set(value As Boolean)
                Me.zprostredKontaktSpolProstrProcFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Same Byte-and-flag scheme as ZprostredKontaktSpolProstrProc. The Byte values are never
        ''' compared with each other, so nothing here limits their sum.
        ''' </summary>
        Public Property PomocUplPravZajmuAJProc() As Byte
            Get
                Return Me.pomocUplPravZajmuAJProcField
            End Get
            Set(value As Byte)
                Me.pomocUplPravZajmuAJProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PomocUplPravZajmuAJProcSpecified() As Boolean
            Get
                Return Me.pomocUplPravZajmuAJProcFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pomocUplPravZajmuAJProcFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Third Byte value of this root with its own flag. Setting the first two flags does not
        ''' turn this one on.
        ''' </summary>
        Public Property SocialneTerapeutCinnostProc() As Byte
            Get
                Return Me.socialneTerapeutCinnostProcField
            End Get
            Set(value As Byte)
                Me.socialneTerapeutCinnostProcField = value
            End Set
        End Property

        ''' <summary>
        ''' Defaults to False on construction and after reading XML that lacks the element. True and
        ''' False are the only states, so "present with value 0" and "absent" differ only through
        ''' this flag.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SocialneTerapeutCinnostProcSpecified() As Boolean
            Get
                Return Me.socialneTerapeutCinnostProcFieldSpecified
            End Get
            Set(value As Boolean)
                Me.socialneTerapeutCinnostProcFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Each of the four AnoNeTyp properties from here down has its own flag. Turning one flag
        ''' on leaves the other three off, so each must be set separately for its element to appear.
        ''' </summary>
        Public Property PoradenOblOrientSocSystem() As AnoNeTyp
            Get
                Return Me.poradenOblOrientSocSystemField
            End Get
            Set(value As AnoNeTyp)
                Me.poradenOblOrientSocSystemField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter is consulted during serialization. If it returns False,
        ''' PoradenOblOrientSocSystem is omitted even when it has been assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PoradenOblOrientSocSystemSpecified() As Boolean
            Get
                Return Me.poradenOblOrientSocSystemFieldSpecified
            End Get
            Set(value As Boolean)
                Me.poradenOblOrientSocSystemFieldSpecified = value
            End Set
        End Property

        Public Property PoradenOblPrava() As AnoNeTyp
            Get
                Return Me.poradenOblPravaField
            End Get
            Set(value As AnoNeTyp)
                Me.poradenOblPravaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PoradenOblPravaSpecified() As Boolean
            Get
                Return Me.poradenOblPravaFieldSpecified
            End Get
            Set(value As Boolean)
                Me.poradenOblPravaFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Stored and returned unchanged; no default is applied beyond the field's initial value.
        ''' </summary>
        Public Property PoradenOblPsychologie() As AnoNeTyp
            Get
                Return Me.poradenOblPsychologieField
            End Get
            Set(value As AnoNeTyp)
                Me.poradenOblPsychologieField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PoradenOblPsychologieSpecified() As Boolean
            Get
                Return Me.poradenOblPsychologieFieldSpecified
            End Get
            Set(value As Boolean)
                Me.poradenOblPsychologieFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Last of the AnoNeTyp members. Like the others, it is ignored on output until
        ''' PoradenOblVzdelaniSpecified is True.
        ''' </summary>
        Public Property PoradenOblVzdelani() As AnoNeTyp
            Get
                Return Me.poradenOblVzdelaniField
            End Get
            Set(value As AnoNeTyp)
                Me.poradenOblVzdelaniField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PoradenOblVzdelaniSpecified() As Boolean
            Get
                Return Me.poradenOblVzdelaniFieldSpecified
            End Get
            Set(value As Boolean)
                Me.poradenOblVzdelaniFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The only UInteger member of this root class. A negative number cannot be stored;
        ''' converting one to UInteger fails in the caller under VB's default overflow checking.
        ''' </summary>
        Public Property PujcovaniKompenzPomucek() As UInteger
            Get
                Return Me.pujcovaniKompenzPomucekField
            End Get
            Set(value As UInteger)
                Me.pujcovaniKompenzPomucekField = value
            End Set
        End Property

        ''' <summary>
        ''' Pairs with PujcovaniKompenzPomucek by name in the same way as the Byte flags. Reading
        ''' XML that contains the element sets this to True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PujcovaniKompenzPomucekSpecified() As Boolean
            Get
                Return Me.pujcovaniKompenzPomucekFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pujcovaniKompenzPomucekFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' XmlAttribute gives no explicit name, so the lower-case property name is the attribute
        ''' name exactly as written. Renaming the property changes the attribute name in output and
        ''' stops existing documents from setting it.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property kodDruhuSluzby() As UShort
            Get
                Return Me.kodDruhuSluzbyField
            End Get
            Set(value As UShort)
                Me.kodDruhuSluzbyField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Type of the Ambulantni child of OdborneSocPoradenstvi, reached in this file only through
    ''' that property, and carries no XmlRoot. Public members it inherits from
    ''' FormaSluzbyAmbulantniTyp are serialized together with the counters below.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class OdborneSocPoradenstviAmbulantni
        Inherits FormaSluzbyAmbulantniTyp

        ''' <summary>
        ''' Seven UInteger counters follow, each with a Specified flag. All flags start False, so a
        ''' newly attached instance writes none of these counters until their flags are set.
        ''' </summary>
        Private pocetSetkaniDo15minField As UInteger

        Private pocetSetkaniDo15minFieldSpecified As Boolean

        Private pocetSetkaniDo30minField As UInteger

        Private pocetSetkaniDo30minFieldSpecified As Boolean

        Private pocetSetkaniDo60minField As UInteger

        Private pocetSetkaniDo60minFieldSpecified As Boolean

        ''' <summary>
        ''' Counters are stored independently. Nothing here derives one from another or checks them
        ''' against each other.
        ''' </summary>
        Private pocetSetkaniDo90minField As UInteger

        Private pocetSetkaniDo90minFieldSpecified As Boolean

        Private pocetSetkaniDo120minField As UInteger

        Private pocetSetkaniDo120minFieldSpecified As Boolean

        ''' <summary>
        ''' Nad120min is the last of the six PocetSetkani counters in this class. No member sums
        ''' them into a total.
        ''' </summary>
        Private pocetSetkaniNad120minField As UInteger

        Private pocetSetkaniNad120minFieldSpecified As Boolean

        ''' <summary>
        ''' IntervenceVZajmuKlienta exists in both OdborneSocPoradenstvi child classes but not in
        ''' RanaPeceAmbulantni or RanaPeceTerenni. Code that maps between the two families must
        ''' handle it separately.
        ''' </summary>
        Private intervenceVZajmuKlientaField As UInteger

        Private intervenceVZajmuKlientaFieldSpecified As Boolean

        ''' <summary>
        ''' Assigning a nonzero value does not switch on PocetSetkaniDo15minSpecified. For example,
        ''' set PocetSetkaniDo15min = 12 and PocetSetkaniDo15minSpecified = True to get the element
        ''' with 12; with only the first assignment, nothing is written.
        ''' </summary>
        Public Property PocetSetkaniDo15min() As UInteger
            Get
                Return Me.pocetSetkaniDo15minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo15minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo15minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo15minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniDo15minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo30min() As UInteger
            Get
                Return Me.pocetSetkaniDo30minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo30minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo30minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo30minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniDo30minFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Each setter stores its argument as given. Callers can overwrite a value read from XML
        ''' without touching its flag, and the flag keeps whatever state deserialization left it in.
        ''' </summary>
        Public Property PocetSetkaniDo60min() As UInteger
            Get
                Return Me.pocetSetkaniDo60minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo60minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo60minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo60minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniDo60minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo90min() As UInteger
            Get
                Return Me.pocetSetkaniDo90minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo90minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo90minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo90minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniDo90minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo120min() As UInteger
            Get
                Return Me.pocetSetkaniDo120minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo120minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo120minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniDo120minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniNad120min() As UInteger
            Get
                Return Me.pocetSetkaniNad120minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniNad120minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniNad120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniNad120minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniNad120minFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' UInteger like the PocetSetkani counters, with its own flag.
        ''' </summary>
        Public Property IntervenceVZajmuKlienta() As UInteger
            Get
                Return Me.intervenceVZajmuKlientaField
            End Get
            Set(value As UInteger)
                Me.intervenceVZajmuKlientaField = value
            End Set
        End Property

        ''' <summary>
        ''' Getter and setter here affect only this counter's flag. Clearing it omits
        ''' IntervenceVZajmuKlienta while keeping the stored number in memory.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property IntervenceVZajmuKlientaSpecified() As Boolean
            Get
                Return Me.intervenceVZajmuKlientaFieldSpecified
            End Get
            Set(value As Boolean)
                Me.intervenceVZajmuKlientaFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Has the same seven counters and flags as OdborneSocPoradenstviAmbulantni but inherits
    ''' FormaSluzbyTerenniTyp, and serves as the type of the Terenni child. The two classes share no
    ''' code, so a change to one set of counters has to be repeated in the other to keep both forms
    ''' alike.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class OdborneSocPoradenstviTerenni
        Inherits FormaSluzbyTerenniTyp

        ''' <summary>
        ''' Field order and types match OdborneSocPoradenstviAmbulantni one for one, so a
        ''' member-by-member copy between the two needs no conversion for these counters.
        ''' </summary>
        Private pocetSetkaniDo15minField As UInteger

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

        Private intervenceVZajmuKlientaField As UInteger

        Private intervenceVZajmuKlientaFieldSpecified As Boolean

        ''' <summary>
        ''' Same pairing rule: both this property and PocetSetkaniDo15minSpecified must be set for
        ''' the element to be written.
        ''' </summary>
        Public Property PocetSetkaniDo15min() As UInteger
            Get
                Return Me.pocetSetkaniDo15minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo15minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo15minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo15minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniDo15minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo30min() As UInteger
            Get
                Return Me.pocetSetkaniDo30minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo30minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo30minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo30minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniDo30minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo60min() As UInteger
            Get
                Return Me.pocetSetkaniDo60minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo60minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo60minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo60minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniDo60minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo90min() As UInteger
            Get
                Return Me.pocetSetkaniDo90minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo90minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo90minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo90minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniDo90minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo120min() As UInteger
            Get
                Return Me.pocetSetkaniDo120minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo120minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo120minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniDo120minFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Values above 4294967295 cannot be held, and reading such a number from XML makes the
        ''' serializer's parse fail rather than wrap around.
        ''' </summary>
        Public Property PocetSetkaniNad120min() As UInteger
            Get
                Return Me.pocetSetkaniNad120minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniNad120minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniNad120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniNad120minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniNad120minFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Kept in step with the IntervenceVZajmuKlienta member of the Ambulantni class; no member
        ''' here reads the other.
        ''' </summary>
        Public Property IntervenceVZajmuKlienta() As UInteger
            Get
                Return Me.intervenceVZajmuKlientaField
            End Get
            Set(value As UInteger)
                Me.intervenceVZajmuKlientaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property IntervenceVZajmuKlientaSpecified() As Boolean
            Get
                Return Me.intervenceVZajmuKlientaFieldSpecified
            End Get
            Set(value As Boolean)
                Me.intervenceVZajmuKlientaFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Root class shaped like OdborneSocPoradenstvi. It adds a VychVzdelAktCinnostiProc Byte and
    ''' drops the AnoNeTyp and PujcovaniKompenzPomucek members. Its child types count from
    ''' PocetSetkaniDo30min up to PocetSetkaniNad180min.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)> _
    Public Class RanaPece

        ''' <summary>
        ''' Nothing until a caller assigns an instance. A root read from XML without an Ambulantni
        ''' element leaves this Nothing.
        ''' </summary>
        Private ambulantniField As RanaPeceAmbulantni

        Private terenniField As RanaPeceTerenni

        ''' <summary>
        ''' Uses the same Byte range and Specified rule as the matching member of
        ''' OdborneSocPoradenstvi, but stored separately; the two classes share no base type here.
        ''' </summary>
        Private zprostredKontaktSpolProstrProcField As Byte

        Private zprostredKontaktSpolProstrProcFieldSpecified As Boolean

        ''' <summary>
        ''' The only Byte value this root has that OdborneSocPoradenstvi lacks. It gets its own
        ''' flag, which also starts False.
        ''' </summary>
        Private vychVzdelAktCinnostiProcField As Byte

        Private vychVzdelAktCinnostiProcFieldSpecified As Boolean

        Private pomocUplPravZajmuAJProcField As Byte

        Private pomocUplPravZajmuAJProcFieldSpecified As Boolean

        Private socialneTerapeutCinnostProcField As Byte

        Private socialneTerapeutCinnostProcFieldSpecified As Boolean

        ''' <summary>
        ''' Default comes from the constructor and has no Specified flag, so the attribute is
        ''' written on every serialization of this root.
        ''' </summary>
        Private kodDruhuSluzbyField As UShort

        ''' <summary>
        ''' Seeds 17 before the serializer fills members. Reading an element without kodDruhuSluzby
        ''' therefore yields 17, while constructing with New and never touching the property also
        ''' writes 17.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.kodDruhuSluzbyField = CUShort(17)
        End Sub

        Public Property Ambulantni() As RanaPeceAmbulantni
            Get
                Return Me.ambulantniField
            End Get
            Set(value As RanaPeceAmbulantni)
                Me.ambulantniField = value
            End Set
        End Property

        Public Property Terenni() As RanaPeceTerenni
            Get
                Return Me.terenniField
            End Get
            Set(value As RanaPeceTerenni)
                Me.terenniField = value
            End Set
        End Property

        Public Property ZprostredKontaktSpolProstrProc() As Byte
            Get
                Return Me.zprostredKontaktSpolProstrProcField
            End Get
            Set(value As Byte)
                Me.zprostredKontaktSpolProstrProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ZprostredKontaktSpolProstrProcSpecified() As Boolean
            Get
                Return Me.zprostredKontaktSpolProstrProcFieldSpecified
            End Get
            Set(value As Boolean)
                Me.zprostredKontaktSpolProstrProcFieldSpecified = value
            End Set
        End Property

        Public Property VychVzdelAktCinnostiProc() As Byte
            Get
                Return Me.vychVzdelAktCinnostiProcField
            End Get
            Set(value As Byte)
                Me.vychVzdelAktCinnostiProcField = value
            End Set
        End Property

        ''' <summary>
        ''' Must be set True whenever VychVzdelAktCinnostiProc should appear in the output; reading
        ''' the element from XML sets it automatically.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property VychVzdelAktCinnostiProcSpecified() As Boolean
            Get
                Return Me.vychVzdelAktCinnostiProcFieldSpecified
            End Get
            Set(value As Boolean)
                Me.vychVzdelAktCinnostiProcFieldSpecified = value
            End Set
        End Property

        Public Property PomocUplPravZajmuAJProc() As Byte
            Get
                Return Me.pomocUplPravZajmuAJProcField
            End Get
            Set(value As Byte)
                Me.pomocUplPravZajmuAJProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PomocUplPravZajmuAJProcSpecified() As Boolean
            Get
                Return Me.pomocUplPravZajmuAJProcFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pomocUplPravZajmuAJProcFieldSpecified = value
            End Set
        End Property

        Public Property SocialneTerapeutCinnostProc() As Byte
            Get
                Return Me.socialneTerapeutCinnostProcField
            End Get
            Set(value As Byte)
                Me.socialneTerapeutCinnostProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SocialneTerapeutCinnostProcSpecified() As Boolean
            Get
                Return Me.socialneTerapeutCinnostProcFieldSpecified
            End Get
            Set(value As Boolean)
                Me.socialneTerapeutCinnostProcFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Same attribute name as in the other roots, because it comes from the identical
        ''' lower-case property name.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property kodDruhuSluzby() As UShort
            Get
                Return Me.kodDruhuSluzbyField
            End Get
            Set(value As UShort)
                Me.kodDruhuSluzbyField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Type of the Ambulantni child of RanaPece. It has seven counters: PocetSetkaniDo30min through
    ''' PocetSetkaniDo180min plus PocetSetkaniNad180min. There is no PocetSetkaniDo15min and no
    ''' IntervenceVZajmuKlienta.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class RanaPeceAmbulantni
        Inherits FormaSluzbyAmbulantniTyp

        Private pocetSetkaniDo30minField As UInteger

        Private pocetSetkaniDo30minFieldSpecified As Boolean

        Private pocetSetkaniDo60minField As UInteger

        Private pocetSetkaniDo60minFieldSpecified As Boolean

        Private pocetSetkaniDo90minField As UInteger

        Private pocetSetkaniDo90minFieldSpecified As Boolean

        Private pocetSetkaniDo120minField As UInteger

        Private pocetSetkaniDo120minFieldSpecified As Boolean

        ''' <summary>
        ''' Do150min and Do180min exist only in the RanaPece child classes. Copying counters from an
        ''' OdborneSocPoradenstvi child leaves them 0 with their flags False.
        ''' </summary>
        Private pocetSetkaniDo150minField As UInteger

        Private pocetSetkaniDo150minFieldSpecified As Boolean

        Private pocetSetkaniDo180minField As UInteger

        Private pocetSetkaniDo180minFieldSpecified As Boolean

        ''' <summary>
        ''' Last counter of this class; like the others it is written only after its flag is set.
        ''' </summary>
        Private pocetSetkaniNad180minField As UInteger

        Private pocetSetkaniNad180minFieldSpecified As Boolean

        ''' <summary>
        ''' Returns 0 when never assigned, both for a new object and after reading XML without the
        ''' element. Only PocetSetkaniDo30minSpecified distinguishes the two from an explicit 0.
        ''' </summary>
        Public Property PocetSetkaniDo30min() As UInteger
            Get
                Return Me.pocetSetkaniDo30minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo30minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo30minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo30minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniDo30minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo60min() As UInteger
            Get
                Return Me.pocetSetkaniDo60minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo60minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo60minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo60minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniDo60minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo90min() As UInteger
            Get
                Return Me.pocetSetkaniDo90minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo90minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo90minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo90minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniDo90minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo120min() As UInteger
            Get
                Return Me.pocetSetkaniDo120minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo120minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo120minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniDo120minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo150min() As UInteger
            Get
                Return Me.pocetSetkaniDo150minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo150minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo150minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo150minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniDo150minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo180min() As UInteger
            Get
                Return Me.pocetSetkaniDo180minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo180minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo180minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo180minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniDo180minFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Stored and returned unchanged; no check ties it to the Do180min counter above.
        ''' </summary>
        Public Property PocetSetkaniNad180min() As UInteger
            Get
                Return Me.pocetSetkaniNad180minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniNad180minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniNad180minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniNad180minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniNad180minFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Terenni counterpart of RanaPeceAmbulantni, with the same seven counters on
    ''' FormaSluzbyTerenniTyp. The two classes must be kept alike by hand.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class RanaPeceTerenni
        Inherits FormaSluzbyTerenniTyp

        ''' <summary>
        ''' Field layout matches RanaPeceAmbulantni one for one.
        ''' </summary>
        Private pocetSetkaniDo30minField As UInteger

        Private pocetSetkaniDo30minFieldSpecified As Boolean

        Private pocetSetkaniDo60minField As UInteger

        Private pocetSetkaniDo60minFieldSpecified As Boolean

        Private pocetSetkaniDo90minField As UInteger

        Private pocetSetkaniDo90minFieldSpecified As Boolean

        Private pocetSetkaniDo120minField As UInteger

        Private pocetSetkaniDo120minFieldSpecified As Boolean

        Private pocetSetkaniDo150minField As UInteger

        Private pocetSetkaniDo150minFieldSpecified As Boolean

        Private pocetSetkaniDo180minField As UInteger

        Private pocetSetkaniDo180minFieldSpecified As Boolean

        Private pocetSetkaniNad180minField As UInteger

        Private pocetSetkaniNad180minFieldSpecified As Boolean

        Public Property PocetSetkaniDo30min() As UInteger
            Get
                Return Me.pocetSetkaniDo30minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo30minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo30minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo30minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniDo30minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo60min() As UInteger
            Get
                Return Me.pocetSetkaniDo60minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo60minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo60minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo60minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniDo60minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo90min() As UInteger
            Get
                Return Me.pocetSetkaniDo90minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo90minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo90minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo90minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniDo90minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo120min() As UInteger
            Get
                Return Me.pocetSetkaniDo120minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo120minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo120minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniDo120minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo150min() As UInteger
            Get
                Return Me.pocetSetkaniDo150minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo150minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo150minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo150minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniDo150minFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo180min() As UInteger
            Get
                Return Me.pocetSetkaniDo180minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo180minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniDo180minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniDo180minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniDo180minFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Nad180min is the last counter of the Terenni class. Its flag defaults to False like
        ''' every other flag in this class.
        ''' </summary>
        Public Property PocetSetkaniNad180min() As UInteger
            Get
                Return Me.pocetSetkaniNad180minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniNad180minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PocetSetkaniNad180minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniNad180minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniNad180minFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Third root class, with the same four Byte values as RanaPece and a kodDruhuSluzby default of
    ''' 28. Its Ambulantni and Terenni properties use the SocAktivSlProRodinySDetmi child types.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)> _
    Public Class SocAktivSlProRodinySDetmi

        ''' <summary>
        ''' Nothing until assigned, so output carries no Ambulantni element for a new instance.
        ''' </summary>
        Private ambulantniField As SocAktivSlProRodinySDetmiAmbulantni

        Private terenniField As SocAktivSlProRodinySDetmiTerenni

        ''' <summary>
        ''' Byte value plus flag, as in the other roots. A value outside 0 to 255 cannot be stored.
        ''' </summary>
        Private zprostredKontaktSpolProstrProcField As Byte

        Private zprostredKontaktSpolProstrProcFieldSpecified As Boolean

        Private vychVzdelAktCinnostiProcField As Byte

        Private vychVzdelAktCinnostiProcFieldSpecified As Boolean

        Private pomocUplPravZajmuAJProcField As Byte

        Private pomocUplPravZajmuAJProcFieldSpecified As Boolean

        Private socialneTerapeutCinnostProcField As Byte

        Private socialneTerapeutCinnostProcFieldSpecified As Boolean

        ''' <summary>
        ''' Has no Specified flag, so this attribute is always written.
        ''' </summary>
        Private kodDruhuSluzbyField As UShort

        ''' <summary>
        ''' The default of 28 is set before XmlSerializer reads the attribute. It remains when the
        ''' incoming element lacks kodDruhuSluzby.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.kodDruhuSluzbyField = CUShort(28)
        End Sub

        ''' <summary>
        ''' Returns the stored reference itself, so callers edit the child in place.
        ''' </summary>
        Public Property Ambulantni() As SocAktivSlProRodinySDetmiAmbulantni
            Get
                Return Me.ambulantniField
            End Get
            Set(value As SocAktivSlProRodinySDetmiAmbulantni)
                Me.ambulantniField = value
            End Set
        End Property

        Public Property Terenni() As SocAktivSlProRodinySDetmiTerenni
            Get
                Return Me.terenniField
            End Get
            Set(value As SocAktivSlProRodinySDetmiTerenni)
                Me.terenniField = value
            End Set
        End Property

        Public Property ZprostredKontaktSpolProstrProc() As Byte
            Get
                Return Me.zprostredKontaktSpolProstrProcField
            End Get
            Set(value As Byte)
                Me.zprostredKontaktSpolProstrProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ZprostredKontaktSpolProstrProcSpecified() As Boolean
            Get
                Return Me.zprostredKontaktSpolProstrProcFieldSpecified
            End Get
            Set(value As Boolean)
                Me.zprostredKontaktSpolProstrProcFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Stored and returned as given; the element is omitted on output unless
        ''' VychVzdelAktCinnostiProcSpecified is True.
        ''' </summary>
        Public Property VychVzdelAktCinnostiProc() As Byte
            Get
                Return Me.vychVzdelAktCinnostiProcField
            End Get
            Set(value As Byte)
                Me.vychVzdelAktCinnostiProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property VychVzdelAktCinnostiProcSpecified() As Boolean
            Get
                Return Me.vychVzdelAktCinnostiProcFieldSpecified
            End Get
            Set(value As Boolean)
                Me.vychVzdelAktCinnostiProcFieldSpecified = value
            End Set
        End Property

        Public Property PomocUplPravZajmuAJProc() As Byte
            Get
                Return Me.pomocUplPravZajmuAJProcField
            End Get
            Set(value As Byte)
                Me.pomocUplPravZajmuAJProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PomocUplPravZajmuAJProcSpecified() As Boolean
            Get
                Return Me.pomocUplPravZajmuAJProcFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pomocUplPravZajmuAJProcFieldSpecified = value
            End Set
        End Property

        Public Property SocialneTerapeutCinnostProc() As Byte
            Get
                Return Me.socialneTerapeutCinnostProcField
            End Get
            Set(value As Byte)
                Me.socialneTerapeutCinnostProcField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SocialneTerapeutCinnostProcSpecified() As Boolean
            Get
                Return Me.socialneTerapeutCinnostProcFieldSpecified
            End Get
            Set(value As Boolean)
                Me.socialneTerapeutCinnostProcFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The name is taken as the attribute name unchanged, so a rename alters the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property kodDruhuSluzby() As UShort
            Get
                Return Me.kodDruhuSluzbyField
            End Get
            Set(value As UShort)
                Me.kodDruhuSluzbyField = value
            End Set
        End Property
    End Class

End Namespace
