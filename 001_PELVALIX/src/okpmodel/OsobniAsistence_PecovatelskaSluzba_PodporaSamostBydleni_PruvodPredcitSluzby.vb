' Plain data classes that System.Xml.Serialization maps to and from XML elements in one fixed
' namespace. They describe several kinds of social service and, for each, the forms in which it is
' delivered. Four of the classes carry an XmlRoot marker and can stand as root elements; each of
' them holds one or two form objects and a numeric service-kind code, written as an XML attribute
' with a preset default. The form classes inherit shared members from base types and add hours,
' meeting counts, optional AnoNeTyp answers and, in two cases, a list of periods. Each hours,
' count and AnoNeTyp element is paired with a Boolean ...Specified property: the serializer reads
' it before writing the element and sets it after reading one, so callers must set both. No
' property here validates or computes anything, so every rule comes from the serializer's
' conventions and the declared types.
Imports System.Xml.Serialization

Namespace okpmodel

    ' Odlehčovací služby pobytové
    ' Podkategorie C., Modul C.a
    ' Úvazky pracovníků by se neměly přenášet. vázané úvazky k obdobím.

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), Serializable(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>
    Public Class OdlehcovaciSluzbyPobytova
        Inherits FormaSluzbyPobytovaTyp

        ''' <summary>
        ''' Backing field for the total hours. Decimal keeps fractional hours exactly, for example
        ''' 7.5, and the field starts at 0 on a new or deserialized object until a value is assigned
        ''' or read from XML.
        ''' </summary>
        Private celkovyPocetHodinField As Decimal

        ''' <summary>
        ''' Starts False, so a freshly built object emits no hours element even after
        ''' CelkovyPocetHodin is set; the caller also has to set CelkovyPocetHodinSpecified to True.
        ''' </summary>
        Private celkovyPocetHodinFieldSpecified As Boolean

        ''' <summary>
        ''' UInteger rules out negative meeting counts at the type level, so a negative number in
        ''' the input XML makes deserialization throw instead of being stored.
        ''' </summary>
        Private pocetSetkaniField As UInteger

        Private pocetSetkaniFieldSpecified As Boolean

        ''' <summary>
        ''' Each AnoNeTyp field below is written only when its own ...Specified flag is True. The
        ''' flags are independent, so setting one answer does not cause any other answer to be
        ''' emitted.
        ''' </summary>
        Private pomocUkonPeceVlOsobaField As AnoNeTyp

        Private pomocUkonPeceVlOsobaFieldSpecified As Boolean

        Private pomocOsHygienPoskPodminekField As AnoNeTyp

        Private pomocOsHygienPoskPodminekFieldSpecified As Boolean

        Private zprostredKontaktSpolProstrANField As AnoNeTyp

        Private zprostredKontaktSpolProstrANFieldSpecified As Boolean

        Private vychVzdelAktCinnostiField As AnoNeTyp

        Private vychVzdelAktCinnostiFieldSpecified As Boolean

        Private pomocUplPravZajmuAJANField As AnoNeTyp

        Private pomocUplPravZajmuAJANFieldSpecified As Boolean

        Private socialneTerapeutCinnostANField As AnoNeTyp

        Private socialneTerapeutCinnostANFieldSpecified As Boolean

        Private poskytStravyField As AnoNeTyp

        Private poskytStravyFieldSpecified As Boolean

        Private pomocPriZajistStravyField As AnoNeTyp

        Private pomocPriZajistStravyFieldSpecified As Boolean

        ''' <summary>
        ''' Periods list with no Specified flag. Whether any Obdobi elements are written depends
        ''' only on the array's contents, and a Nothing array writes none.
        ''' </summary>
        Private obdobiField() As Obdobi

        ''' <summary>
        ''' Serialized as an element named after the property, because no XmlElement attribute gives
        ''' it another name; renaming the property changes the XML the class reads and writes.
        ''' </summary>
        Public Property CelkovyPocetHodin() As Decimal
            Get
                Return Me.celkovyPocetHodinField
            End Get
            Set(value As Decimal)
                ' The setter only stores the value. There is no range check, so any Decimal,
                ' including a negative one, is accepted and serialized as given.
                Me.celkovyPocetHodinField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML, and the serializer uses it, found by its
        ''' ...Specified name, as the switch for CelkovyPocetHodin. Example: hours 12.5 with the
        ''' flag True writes the element with 12.5, while with the flag False nothing is written.
        ''' Reading XML that contains the element sets the flag True, which is the only way to tell
        ''' an absent value from an explicit 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property CelkovyPocetHodinSpecified() As Boolean
            Get
                Return Me.celkovyPocetHodinFieldSpecified
            End Get
            Set(value As Boolean)
                Me.celkovyPocetHodinFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Meeting count. When the PocetSetkani element is missing from the input, this stays 0 and
        ''' PocetSetkaniSpecified stays False, so check the flag before treating 0 as a real count.
        ''' </summary>
        Public Property PocetSetkani() As UInteger
            Get
                Return Me.pocetSetkaniField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniField = value
            End Set
        End Property

        ''' <summary>
        ''' Renaming either this property or PocetSetkani breaks the pairing the serializer finds by
        ''' name; the count would then be written unconditionally, even when it is 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PocetSetkaniSpecified() As Boolean
            Get
                Return Me.pocetSetkaniFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The serializer writes elements in the order their properties are declared, after the
        ''' members inherited from FormaSluzbyPobytovaTyp, so moving these properties reorders the
        ''' output.
        ''' </summary>
        Public Property PomocUkonPeceVlOsoba() As AnoNeTyp
            Get
                Return Me.pomocUkonPeceVlOsobaField
            End Get
            Set(value As AnoNeTyp)
                ' Stores the answer without touching PomocUkonPeceVlOsobaSpecified; the two must
                ' be set separately.
                Me.pomocUkonPeceVlOsobaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PomocUkonPeceVlOsobaSpecified() As Boolean
            Get
                Return Me.pomocUkonPeceVlOsobaFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pomocUkonPeceVlOsobaFieldSpecified = value
            End Set
        End Property

        Public Property PomocOsHygienPoskPodminek() As AnoNeTyp
            Get
                Return Me.pomocOsHygienPoskPodminekField
            End Get
            Set(value As AnoNeTyp)
                Me.pomocOsHygienPoskPodminekField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PomocOsHygienPoskPodminekSpecified() As Boolean
            Get
                Return Me.pomocOsHygienPoskPodminekFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pomocOsHygienPoskPodminekFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The element name ZprostredKontaktSpolProstrAN is also used in
        ''' PodporaSamostBydleniTerenni and PruvodPredcitSluzbyAmbulantni, in the same namespace,
        ''' but each class stores its own value and flag.
        ''' </summary>
        Public Property ZprostredKontaktSpolProstrAN() As AnoNeTyp
            Get
                Return Me.zprostredKontaktSpolProstrANField
            End Get
            Set(value As AnoNeTyp)
                Me.zprostredKontaktSpolProstrANField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ZprostredKontaktSpolProstrANSpecified() As Boolean
            Get
                Return Me.zprostredKontaktSpolProstrANFieldSpecified
            End Get
            Set(value As Boolean)
                Me.zprostredKontaktSpolProstrANFieldSpecified = value
            End Set
        End Property

        Public Property VychVzdelAktCinnosti() As AnoNeTyp
            Get
                Return Me.vychVzdelAktCinnostiField
            End Get
            Set(value As AnoNeTyp)
                Me.vychVzdelAktCinnostiField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property VychVzdelAktCinnostiSpecified() As Boolean
            Get
                Return Me.vychVzdelAktCinnostiFieldSpecified
            End Get
            Set(value As Boolean)
                Me.vychVzdelAktCinnostiFieldSpecified = value
            End Set
        End Property

        Public Property PomocUplPravZajmuAJAN() As AnoNeTyp
            Get
                Return Me.pomocUplPravZajmuAJANField
            End Get
            Set(value As AnoNeTyp)
                Me.pomocUplPravZajmuAJANField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PomocUplPravZajmuAJANSpecified() As Boolean
            Get
                Return Me.pomocUplPravZajmuAJANFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pomocUplPravZajmuAJANFieldSpecified = value
            End Set
        End Property

        Public Property SocialneTerapeutCinnostAN() As AnoNeTyp
            Get
                Return Me.socialneTerapeutCinnostANField
            End Get
            Set(value As AnoNeTyp)
                Me.socialneTerapeutCinnostANField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property SocialneTerapeutCinnostANSpecified() As Boolean
            Get
                Return Me.socialneTerapeutCinnostANFieldSpecified
            End Get
            Set(value As Boolean)
                Me.socialneTerapeutCinnostANFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' PoskytStravy and PomocPriZajistStravy are separate elements with separate flags here,
        ''' whereas the two PecovatelskaSluzba form classes use the single element
        ''' PoskytStravyPomocZajistStravy.
        ''' </summary>
        Public Property PoskytStravy() As AnoNeTyp
            Get
                Return Me.poskytStravyField
            End Get
            Set(value As AnoNeTyp)
                Me.poskytStravyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PoskytStravySpecified() As Boolean
            Get
                Return Me.poskytStravyFieldSpecified
            End Get
            Set(value As Boolean)
                Me.poskytStravyFieldSpecified = value
            End Set
        End Property

        Public Property PomocPriZajistStravy() As AnoNeTyp
            Get
                Return Me.pomocPriZajistStravyField
            End Get
            Set(value As AnoNeTyp)
                Me.pomocPriZajistStravyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PomocPriZajistStravySpecified() As Boolean
            Get
                Return Me.pomocPriZajistStravyFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pomocPriZajistStravyFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array makes each item a sibling Obdobi element directly inside this
        ''' one, with no wrapping list element. On reading, the Obdobi elements are gathered into
        ''' the array in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Obdobi")>
        Public Property Obdobi() As Obdobi()
            Get
                ' Returns the stored array itself, so changing its items through the returned
                ' reference changes this object.
                Return Me.obdobiField
            End Get
            Set(value As Obdobi())
                ' Replaces the whole array reference with no copy or check. Nothing is accepted
                ' and means that no periods are written.
                Me.obdobiField = value
            End Set
        End Property
    End Class


    ' Osobní asistence
    ' Podkategorie B
    ' Úvazky pracovníků by se neměly přenášet. vázané úvazky k obdobím.

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), Serializable(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)>
    Public Class OsobniAsistence

        ''' <summary>
        ''' Only one delivery form exists for this service. When Terenni is Nothing, the serializer
        ''' omits the element, leaving an element that carries only the kodDruhuSluzby attribute.
        ''' </summary>
        Private terenniField As OsobniAsistenceTerenni

        ''' <summary>
        ''' Preset to 3 by the initializer. The serializer builds objects through the parameterless
        ''' constructor, so this default survives unless the input XML carries its own
        ''' kodDruhuSluzby attribute.
        ''' </summary>
        Private kodDruhuSluzbyField As UShort = 3

        Public Property Terenni() As OsobniAsistenceTerenni
            Get
                Return Me.terenniField
            End Get
            Set(value As OsobniAsistenceTerenni)
                Me.terenniField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as an XML attribute named exactly kodDruhuSluzby, in lower camel case unlike the
        ''' other members. Because it has no Specified flag and no default-value marker, it is
        ''' always emitted, even when it is 0.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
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
    ''' Form class for the field delivery of the service above. AnonymousType and the lack of
    ''' XmlRoot mean it appears only nested under its parent element, with FormaSluzbyTerenniTyp's
    ''' members serialized before the hours and meetings declared here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), Serializable(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>
    Public Class OsobniAsistenceTerenni
        Inherits FormaSluzbyTerenniTyp

        ''' <summary>
        ''' The hours and meetings values have separate flags, so a count can be sent without hours,
        ''' or hours without a count.
        ''' </summary>
        Private celkovyPocetHodinField As Decimal

        Private celkovyPocetHodinFieldSpecified As Boolean

        Private pocetSetkaniField As UInteger

        Private pocetSetkaniFieldSpecified As Boolean

        Public Property CelkovyPocetHodin() As Decimal
            Get
                Return Me.celkovyPocetHodinField
            End Get
            Set(value As Decimal)
                Me.celkovyPocetHodinField = value
            End Set
        End Property

        ''' <summary>
        ''' Flag for CelkovyPocetHodin; leaving it False is how a caller omits hours for this form.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property CelkovyPocetHodinSpecified() As Boolean
            Get
                Return Me.celkovyPocetHodinFieldSpecified
            End Get
            Set(value As Boolean)
                Me.celkovyPocetHodinFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkani() As UInteger
            Get
                Return Me.pocetSetkaniField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniField = value
            End Set
        End Property

        ''' <summary>
        ''' Flag for PocetSetkani; XmlIgnore keeps it from appearing as an element of its own.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PocetSetkaniSpecified() As Boolean
            Get
                Return Me.pocetSetkaniFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniFieldSpecified = value
            End Set
        End Property
    End Class

    ' Pečovatelská služba
    ' Podkategorie B., Modul B.c
    ' DO přehledu pracovníků zadáváme pouze ty pracovníky, kteří poskytují nebo zajišťují služby uvedené v obdobích.
    ' Pro poskytování některých forem služeb musí sociální služba disponovat pracovníkem v přímé péči (PPP). 
    ' Pro poskytování některých forem musí sociální služba disponovat také pracovníkem v sociálních službách (typ 4).
    ' Nemusí jít ale o osobu „s právem vykonávat sociální práci”, která by vlastnila tzv. „atestaci”, neboť to vyplývá z ustanovení zákona č. 108/2006 Sb. Zde je třeba rozlišovat pojmy „pracovník v přímé péči” a „sociální pracovník”. Toto rozlišování pojmů je důležité i pro vymezení pojmu zaměstnance podle § 104 a násl. zákoníku práce.
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), Serializable(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)>
    Public Class PecovatelskaSluzba

        ''' <summary>
        ''' Unlike the single-form services, this one can carry both an ambulatory and a field form.
        ''' Either, both or neither may be set, and each one that is Nothing is left out of the XML.
        ''' </summary>
        Private ambulantniField As PecovatelskaSluzbaAmbulantni

        Private terenniField As PecovatelskaSluzbaTerenni

        ''' <summary>
        ''' Service-level answer that sits beside the forms rather than inside one. It is written
        ''' only when PoskytSluzbyBezUhradySpecified is True, whichever forms are present.
        ''' </summary>
        Private poskytSluzbyBezUhradyField As AnoNeTyp

        Private poskytSluzbyBezUhradyFieldSpecified As Boolean

        ''' <summary>
        ''' Preset to 4, and a deserialized object keeps this value unless the input supplies the
        ''' attribute. Nothing stops a caller from assigning any other UShort value.
        ''' </summary>
        Private kodDruhuSluzbyField As UShort = 4

        Public Property Ambulantni() As PecovatelskaSluzbaAmbulantni
            Get
                Return Me.ambulantniField
            End Get
            Set(value As PecovatelskaSluzbaAmbulantni)
                Me.ambulantniField = value
            End Set
        End Property

        Public Property Terenni() As PecovatelskaSluzbaTerenni
            Get
                Return Me.terenniField
            End Get
            Set(value As PecovatelskaSluzbaTerenni)
                Me.terenniField = value
            End Set
        End Property

        Public Property PoskytSluzbyBezUhrady() As AnoNeTyp
            Get
                Return Me.poskytSluzbyBezUhradyField
            End Get
            Set(value As AnoNeTyp)
                Me.poskytSluzbyBezUhradyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PoskytSluzbyBezUhradySpecified() As Boolean
            Get
                Return Me.poskytSluzbyBezUhradyFieldSpecified
            End Get
            Set(value As Boolean)
                Me.poskytSluzbyBezUhradyFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Always emitted as an attribute. An input value outside 0 to 65535 cannot fit UShort, so
        ''' reading it fails.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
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
    ''' Ambulatory form with the same five optional members, in the same order, as
    ''' PecovatelskaSluzbaTerenni; only the inherited base type differs, so both produce the same
    ''' element names for the members declared here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), Serializable(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>
    Public Class PecovatelskaSluzbaAmbulantni
        Inherits FormaSluzbyAmbulantniTyp

        Private celkovyPocetHodinField As Decimal

        Private celkovyPocetHodinFieldSpecified As Boolean

        Private pocetSetkaniField As UInteger

        Private pocetSetkaniFieldSpecified As Boolean

        ''' <summary>
        ''' A single combined element for meals, with its own Specified flag.
        ''' </summary>
        Private poskytStravyPomocZajistStravyField As AnoNeTyp

        Private poskytStravyPomocZajistStravyFieldSpecified As Boolean

        ''' <summary>
        ''' Typed as UInteger, whereas PraniZehleniDrobneOpravy below is Decimal. That one therefore
        ''' accepts fractional input such as 2.5, while this one rejects it when reading.
        ''' </summary>
        Private velkeNakupyField As UInteger

        Private velkeNakupyFieldSpecified As Boolean

        ''' <summary>
        ''' Decimal value that stays at 0 and unspecified unless assigned, and is omitted from
        ''' output until PraniZehleniDrobneOpravySpecified is True.
        ''' </summary>
        Private praniZehleniDrobneOpravyField As Decimal

        Private praniZehleniDrobneOpravyFieldSpecified As Boolean

        Public Property CelkovyPocetHodin() As Decimal
            Get
                Return Me.celkovyPocetHodinField
            End Get
            Set(value As Decimal)
                Me.celkovyPocetHodinField = value
            End Set
        End Property

        ''' <summary>
        ''' Example: CelkovyPocetHodin 40 with this flag True and PocetSetkaniSpecified False writes
        ''' the hours element and no meetings element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property CelkovyPocetHodinSpecified() As Boolean
            Get
                Return Me.celkovyPocetHodinFieldSpecified
            End Get
            Set(value As Boolean)
                Me.celkovyPocetHodinFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkani() As UInteger
            Get
                Return Me.pocetSetkaniField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PocetSetkaniSpecified() As Boolean
            Get
                Return Me.pocetSetkaniFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniFieldSpecified = value
            End Set
        End Property

        Public Property PoskytStravyPomocZajistStravy() As AnoNeTyp
            Get
                Return Me.poskytStravyPomocZajistStravyField
            End Get
            Set(value As AnoNeTyp)
                Me.poskytStravyPomocZajistStravyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PoskytStravyPomocZajistStravySpecified() As Boolean
            Get
                Return Me.poskytStravyPomocZajistStravyFieldSpecified
            End Get
            Set(value As Boolean)
                Me.poskytStravyPomocZajistStravyFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Set VelkeNakupySpecified alongside this value. A count of 0 with the flag True is
        ''' written as 0, while a 0 with the flag False is omitted.
        ''' </summary>
        Public Property VelkeNakupy() As UInteger
            Get
                Return Me.velkeNakupyField
            End Get
            Set(value As UInteger)
                Me.velkeNakupyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property VelkeNakupySpecified() As Boolean
            Get
                Return Me.velkeNakupyFieldSpecified
            End Get
            Set(value As Boolean)
                Me.velkeNakupyFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Setting this property alone does not touch the flag, so both the value and
        ''' PraniZehleniDrobneOpravySpecified must be set for the element to be written.
        ''' </summary>
        Public Property PraniZehleniDrobneOpravy() As Decimal
            Get
                Return Me.praniZehleniDrobneOpravyField
            End Get
            Set(value As Decimal)
                Me.praniZehleniDrobneOpravyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PraniZehleniDrobneOpravySpecified() As Boolean
            Get
                Return Me.praniZehleniDrobneOpravyFieldSpecified
            End Get
            Set(value As Boolean)
                Me.praniZehleniDrobneOpravyFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Field form that mirrors PecovatelskaSluzbaAmbulantni member for member; changing only one of
    ''' the two makes the XML of the two forms diverge.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), Serializable(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>
    Public Class PecovatelskaSluzbaTerenni
        Inherits FormaSluzbyTerenniTyp

        Private celkovyPocetHodinField As Decimal

        Private celkovyPocetHodinFieldSpecified As Boolean

        Private pocetSetkaniField As UInteger

        Private pocetSetkaniFieldSpecified As Boolean

        Private poskytStravyPomocZajistStravyField As AnoNeTyp

        Private poskytStravyPomocZajistStravyFieldSpecified As Boolean

        Private velkeNakupyField As UInteger

        Private velkeNakupyFieldSpecified As Boolean

        Private praniZehleniDrobneOpravyField As Decimal

        Private praniZehleniDrobneOpravyFieldSpecified As Boolean

        Public Property CelkovyPocetHodin() As Decimal
            Get
                Return Me.celkovyPocetHodinField
            End Get
            Set(value As Decimal)
                Me.celkovyPocetHodinField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property CelkovyPocetHodinSpecified() As Boolean
            Get
                Return Me.celkovyPocetHodinFieldSpecified
            End Get
            Set(value As Boolean)
                Me.celkovyPocetHodinFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkani() As UInteger
            Get
                Return Me.pocetSetkaniField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PocetSetkaniSpecified() As Boolean
            Get
                Return Me.pocetSetkaniFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniFieldSpecified = value
            End Set
        End Property

        Public Property PoskytStravyPomocZajistStravy() As AnoNeTyp
            Get
                Return Me.poskytStravyPomocZajistStravyField
            End Get
            Set(value As AnoNeTyp)
                Me.poskytStravyPomocZajistStravyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PoskytStravyPomocZajistStravySpecified() As Boolean
            Get
                Return Me.poskytStravyPomocZajistStravyFieldSpecified
            End Get
            Set(value As Boolean)
                Me.poskytStravyPomocZajistStravyFieldSpecified = value
            End Set
        End Property

        Public Property VelkeNakupy() As UInteger
            Get
                Return Me.velkeNakupyField
            End Get
            Set(value As UInteger)
                Me.velkeNakupyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property VelkeNakupySpecified() As Boolean
            Get
                Return Me.velkeNakupyFieldSpecified
            End Get
            Set(value As Boolean)
                Me.velkeNakupyFieldSpecified = value
            End Set
        End Property

        Public Property PraniZehleniDrobneOpravy() As Decimal
            Get
                Return Me.praniZehleniDrobneOpravyField
            End Get
            Set(value As Decimal)
                Me.praniZehleniDrobneOpravyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PraniZehleniDrobneOpravySpecified() As Boolean
            Get
                Return Me.praniZehleniDrobneOpravyFieldSpecified
            End Get
            Set(value As Boolean)
                Me.praniZehleniDrobneOpravyFieldSpecified = value
            End Set
        End Property
    End Class

    ' Podpora samostatného bydlení
    ' Podkategorie B, Modul B.d
    ' Tato sluzba není určena pro pobytové služby
    ' Úvazky pracovníků by se neměly přenášet. vázané úvazky k obdobím.

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), Serializable(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)>
    Public Class PodporaSamostBydleni

        ''' <summary>
        ''' Field delivery is the only form this class can carry. When it is Nothing, only the
        ''' attribute is written.
        ''' </summary>
        Private terenniField As PodporaSamostBydleniTerenni

        ''' <summary>
        ''' Preset to 7, and kept after deserialization unless the input supplies the attribute.
        ''' </summary>
        Private kodDruhuSluzbyField As UShort = 7

        Public Property Terenni() As PodporaSamostBydleniTerenni
            Get
                Return Me.terenniField
            End Get
            Set(value As PodporaSamostBydleniTerenni)
                Me.terenniField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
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
    ''' Field form that combines hours, meetings, five optional AnoNeTyp answers and a periods list.
    ''' Inherited FormaSluzbyTerenniTyp members are written first, then these in declaration order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), Serializable(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>
    Public Class PodporaSamostBydleniTerenni
        Inherits FormaSluzbyTerenniTyp

        Private celkovyPocetHodinField As Decimal

        Private celkovyPocetHodinFieldSpecified As Boolean

        Private pocetSetkaniField As UInteger

        Private pocetSetkaniFieldSpecified As Boolean

        ''' <summary>
        ''' This answer appears only in this form class. Like the other answers, it needs
        ''' PomocSChodemDomaSpecified set to True to be written.
        ''' </summary>
        Private pomocSChodemDomaField As AnoNeTyp

        Private pomocSChodemDomaFieldSpecified As Boolean

        Private zprostredKontaktSpolProstrANField As AnoNeTyp

        Private zprostredKontaktSpolProstrANFieldSpecified As Boolean

        Private vychVzdelAktCinnostiField As AnoNeTyp

        Private vychVzdelAktCinnostiFieldSpecified As Boolean

        Private socialneTerapeutCinnostANField As AnoNeTyp

        Private socialneTerapeutCinnostANFieldSpecified As Boolean

        Private pomocUplPravZajmuAJANField As AnoNeTyp

        Private pomocUplPravZajmuAJANFieldSpecified As Boolean

        ''' <summary>
        ''' Periods list with no Specified flag; whether the periods appear depends only on whether
        ''' the array is Nothing or holds items.
        ''' </summary>
        Private obdobiField() As Obdobi

        Public Property CelkovyPocetHodin() As Decimal
            Get
                Return Me.celkovyPocetHodinField
            End Get
            Set(value As Decimal)
                Me.celkovyPocetHodinField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property CelkovyPocetHodinSpecified() As Boolean
            Get
                Return Me.celkovyPocetHodinFieldSpecified
            End Get
            Set(value As Boolean)
                Me.celkovyPocetHodinFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkani() As UInteger
            Get
                Return Me.pocetSetkaniField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PocetSetkaniSpecified() As Boolean
            Get
                Return Me.pocetSetkaniFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The setter and getter do nothing beyond storing and returning the field; pairing with
        ''' PomocSChodemDomaSpecified is left to the caller.
        ''' </summary>
        Public Property PomocSChodemDoma() As AnoNeTyp
            Get
                Return Me.pomocSChodemDomaField
            End Get
            Set(value As AnoNeTyp)
                Me.pomocSChodemDomaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PomocSChodemDomaSpecified() As Boolean
            Get
                Return Me.pomocSChodemDomaFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pomocSChodemDomaFieldSpecified = value
            End Set
        End Property

        Public Property ZprostredKontaktSpolProstrAN() As AnoNeTyp
            Get
                Return Me.zprostredKontaktSpolProstrANField
            End Get
            Set(value As AnoNeTyp)
                Me.zprostredKontaktSpolProstrANField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ZprostredKontaktSpolProstrANSpecified() As Boolean
            Get
                Return Me.zprostredKontaktSpolProstrANFieldSpecified
            End Get
            Set(value As Boolean)
                Me.zprostredKontaktSpolProstrANFieldSpecified = value
            End Set
        End Property

        Public Property VychVzdelAktCinnosti() As AnoNeTyp
            Get
                Return Me.vychVzdelAktCinnostiField
            End Get
            Set(value As AnoNeTyp)
                Me.vychVzdelAktCinnostiField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property VychVzdelAktCinnostiSpecified() As Boolean
            Get
                Return Me.vychVzdelAktCinnostiFieldSpecified
            End Get
            Set(value As Boolean)
                Me.vychVzdelAktCinnostiFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Declared before PomocUplPravZajmuAJAN here, which is the reverse of
        ''' OdlehcovaciSluzbyPobytova, so the two classes emit these shared elements in different
        ''' orders.
        ''' </summary>
        Public Property SocialneTerapeutCinnostAN() As AnoNeTyp
            Get
                Return Me.socialneTerapeutCinnostANField
            End Get
            Set(value As AnoNeTyp)
                Me.socialneTerapeutCinnostANField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property SocialneTerapeutCinnostANSpecified() As Boolean
            Get
                Return Me.socialneTerapeutCinnostANFieldSpecified
            End Get
            Set(value As Boolean)
                Me.socialneTerapeutCinnostANFieldSpecified = value
            End Set
        End Property

        Public Property PomocUplPravZajmuAJAN() As AnoNeTyp
            Get
                Return Me.pomocUplPravZajmuAJANField
            End Get
            Set(value As AnoNeTyp)
                Me.pomocUplPravZajmuAJANField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PomocUplPravZajmuAJANSpecified() As Boolean
            Get
                Return Me.pomocUplPravZajmuAJANFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pomocUplPravZajmuAJANFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Each array item becomes its own Obdobi element after all the other members, because this
        ''' property is declared last.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Obdobi")>
        Public Property Obdobi() As Obdobi()
            Get
                Return Me.obdobiField
            End Get
            Set(value As Obdobi())
                Me.obdobiField = value
            End Set
        End Property
    End Class

    ' Průvodcovské a předčitatelské služby
    ' Podkategorie C.
    ' Pobytové služby poskytují na stejném principu jako pečovatelská služba (SP = NE, PPP a zaměstnanci pro. služby přímé práce v maximální míře personifikováni)
    ' Úvazky pracovníků by se neměly přenášet. vázané úvazky k obdobím.

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), Serializable(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)>
    Public Class PruvodPredcitSluzby

        ''' <summary>
        ''' Ambulatory form; like Terenni it is optional and is dropped from the XML when Nothing.
        ''' </summary>
        Private ambulantniField As PruvodPredcitSluzbyAmbulantni

        Private terenniField As PruvodPredcitSluzbyTerenni

        ''' <summary>
        ''' Preset to 6 through the field initializer, so both new and deserialized objects start
        ''' with this value.
        ''' </summary>
        Private kodDruhuSluzbyField As UShort = 6

        Public Property Ambulantni() As PruvodPredcitSluzbyAmbulantni
            Get
                Return Me.ambulantniField
            End Get
            Set(value As PruvodPredcitSluzbyAmbulantni)
                Me.ambulantniField = value
            End Set
        End Property

        Public Property Terenni() As PruvodPredcitSluzbyTerenni
            Get
                Return Me.terenniField
            End Get
            Set(value As PruvodPredcitSluzbyTerenni)
                Me.terenniField = value
            End Set
        End Property

        ''' <summary>
        ''' Written on the root element as an attribute, not as a child element, and always present
        ''' in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property kodDruhuSluzby() As UShort
            Get
                Return Me.kodDruhuSluzbyField
            End Get
            Set(value As UShort)
                Me.kodDruhuSluzbyField = value
            End Set
        End Property
    End Class

    ' Průvodcovské a předčitatelské služby
    ' Podkategorie C.
    ' Úvazky pracovníků by se neměly přenášet. vázané úvazky k obdobím.

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), Serializable(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")>
    Public Class PruvodPredcitSluzbyAmbulantni
        Inherits FormaSluzbyAmbulantniTyp

        ''' <summary>
        ''' Ambulatory form with hours, meetings and four optional answers but no periods list,
        ''' unlike the residential and housing-support forms.
        ''' </summary>
        Private celkovyPocetHodinField As Decimal

        Private celkovyPocetHodinFieldSpecified As Boolean

        Private pocetSetkaniField As UInteger

        Private pocetSetkaniFieldSpecified As Boolean

        ''' <summary>
        ''' Shares its element name with same-named members of other form classes, but this class
        ''' keeps its own independent value and flag.
        ''' </summary>
        Private zprostredKontaktSpolProstrANField As AnoNeTyp

        Private zprostredKontaktSpolProstrANFieldSpecified As Boolean

        Private pomocBeznychZalezitostField As AnoNeTyp

        Private pomocBeznychZalezitostFieldSpecified As Boolean

        Private pomocKomunPriUplPravZajmuField As AnoNeTyp

        Private pomocKomunPriUplPravZajmuFieldSpecified As Boolean

        Private predcitaniJinyZpZprostredInfoField As AnoNeTyp

        Private predcitaniJinyZpZprostredInfoFieldSpecified As Boolean

        ''' <summary>
        ''' Total hours for this form. The type does not block negative Decimal values, unlike the
        ''' UInteger meeting count.
        ''' </summary>
        Public Property CelkovyPocetHodin() As Decimal
            Get
                Return Me.celkovyPocetHodinField
            End Get
            Set(value As Decimal)
                Me.celkovyPocetHodinField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property CelkovyPocetHodinSpecified() As Boolean
            Get
                Return Me.celkovyPocetHodinFieldSpecified
            End Get
            Set(value As Boolean)
                Me.celkovyPocetHodinFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkani() As UInteger
            Get
                Return Me.pocetSetkaniField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PocetSetkaniSpecified() As Boolean
            Get
                Return Me.pocetSetkaniFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniFieldSpecified = value
            End Set
        End Property

        Public Property ZprostredKontaktSpolProstrAN() As AnoNeTyp
            Get
                Return Me.zprostredKontaktSpolProstrANField
            End Get
            Set(value As AnoNeTyp)
                Me.zprostredKontaktSpolProstrANField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ZprostredKontaktSpolProstrANSpecified() As Boolean
            Get
                Return Me.zprostredKontaktSpolProstrANFieldSpecified
            End Get
            Set(value As Boolean)
                Me.zprostredKontaktSpolProstrANFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Each answer from here on follows the same rule: the value is written only while its
        ''' Specified flag is True, and reading sets the flag True when the element is present.
        ''' </summary>
        Public Property PomocBeznychZalezitost() As AnoNeTyp
            Get
                Return Me.pomocBeznychZalezitostField
            End Get
            Set(value As AnoNeTyp)
                Me.pomocBeznychZalezitostField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PomocBeznychZalezitostSpecified() As Boolean
            Get
                Return Me.pomocBeznychZalezitostFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pomocBeznychZalezitostFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' PomocKomunPriUplPravZajmu is a distinct element name from PomocUplPravZajmuAJAN in the
        ''' other forms, so data placed in one is never read into the other.
        ''' </summary>
        Public Property PomocKomunPriUplPravZajmu() As AnoNeTyp
            Get
                Return Me.pomocKomunPriUplPravZajmuField
            End Get
            Set(value As AnoNeTyp)
                Me.pomocKomunPriUplPravZajmuField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PomocKomunPriUplPravZajmuSpecified() As Boolean
            Get
                Return Me.pomocKomunPriUplPravZajmuFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pomocKomunPriUplPravZajmuFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Declared last, so its element is the final one this form writes.
        ''' </summary>
        Public Property PredcitaniJinyZpZprostredInfo() As AnoNeTyp
            Get
                Return Me.predcitaniJinyZpZprostredInfoField
            End Get
            Set(value As AnoNeTyp)
                Me.predcitaniJinyZpZprostredInfoField = value
            End Set
        End Property

        ''' <summary>
        ''' Until this flag is set, assigning PredcitaniJinyZpZprostredInfo has no effect on the XML
        ''' output.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PredcitaniJinyZpZprostredInfoSpecified() As Boolean
            Get
                Return Me.predcitaniJinyZpZprostredInfoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.predcitaniJinyZpZprostredInfoFieldSpecified = value
            End Set
        End Property
    End Class
End Namespace
