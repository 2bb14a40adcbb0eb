' Defines the XmlSerializer object model for a document that lists the user cards of one service.
' KartyUzivateluSluzby is the root; it holds the service identifier, repeated KartaUzivatele
' entries and two further blocks whose types are defined elsewhere. Each card pairs a Uzivatel
' block with one Item; on write, the Item's runtime type chooses which of nineteen element names
' appears, and on read the element name chooses the class that is created. AzyloveDomy and
' CentraDennichSluzeb, two of those Item classes, are defined here. Each wraps one block derived
' from a base form type and carries a kodDruhuSluzby attribute preset in its constructor. Optional
' value members follow the same XxxSpecified flag pattern as elsewhere.
Imports System.Xml.Serialization
Imports System.Xml

Namespace okpmodel

    ''' <summary>
    ''' Root element of the user-card document. Its members are written in declaration order:
    ''' identifier, cards, then the two blocks.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlType(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"), _
     System.Xml.Serialization.XmlRoot([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)> _
    Public Class KartyUzivateluSluzby

        ''' <summary>
        ''' ULong with no Specified partner, so it is always written, as 0 when never set.
        ''' </summary>
        Private identifikatorSluzbyField As ULong

        ''' <summary>
        ''' Cards are written as unwrapped, repeated KartaUzivatele siblings. When no cards are
        ''' present, reading leaves this array Nothing.
        ''' </summary>
        Private kartaUzivateleField() As KartyUzivateluSluzbyKartaUzivatele

        ''' <summary>
        ''' Optional block: written when not Nothing and skipped when Nothing.
        ''' </summary>
        Private fakultativniCinnostiField As FakultativniCinnosti

        ''' <summary>
        ''' Written only when not Nothing, like FakultativniCinnosti.
        ''' </summary>
        Private cinnostiSluzbyField As KartyUzivateluSluzbyCinnostiSluzby

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property IdentifikatorSluzby() As ULong
            Get
                Return Me.identifikatorSluzbyField
            End Get
            Set(value As ULong)
                Me.identifikatorSluzbyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("KartaUzivatele")> _
        Public Property KartaUzivatele() As KartyUzivateluSluzbyKartaUzivatele()
            Get
                Return Me.kartaUzivateleField
            End Get
            Set(value As KartyUzivateluSluzbyKartaUzivatele())
                Me.kartaUzivateleField = value
            End Set
        End Property

        Public Property FakultativniCinnosti() As FakultativniCinnosti
            Get
                Return Me.fakultativniCinnostiField
            End Get
            Set(value As FakultativniCinnosti)
                Me.fakultativniCinnostiField = value
            End Set
        End Property

        Public Property CinnostiSluzby() As KartyUzivateluSluzbyCinnostiSluzby
            Get
                Return Me.cinnostiSluzbyField
            End Get
            Set(value As KartyUzivateluSluzbyCinnostiSluzby)
                Me.cinnostiSluzbyField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One user card, pairing the person block with exactly one service-kind element held in Item.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlType(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class KartyUzivateluSluzbyKartaUzivatele

        ''' <summary>
        ''' Nested person block. If it is Nothing, the card is written without it.
        ''' </summary>
        Private uzivatelField As KartyUzivateluSluzbyKartaUzivateleUzivatel

        ''' <summary>
        ''' Typed as Object so it can hold an instance of any class listed on the Item property.
        ''' That allows one service-kind element per card.
        ''' </summary>
        Private itemField As Object

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property Uzivatel() As KartyUzivateluSluzbyKartaUzivateleUzivatel
            Get
                Return Me.uzivatelField
            End Get
            Set(value As KartyUzivateluSluzbyKartaUzivateleUzivatel)
                Me.uzivatelField = value
            End Set
        End Property

        ''' <summary>
        ''' Each XmlElement pairs an element name with a class. On write, the serializer matches
        ''' Item's runtime type, so an AzyloveDomy instance writes an AzyloveDomy element. On read,
        ''' the element name decides which class is constructed. Assigning an object of an unlisted
        ''' type makes serialization throw InvalidOperationException, and Nothing writes no element.
        ''' Adding a new service kind requires a new attribute line here.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("AzyloveDomy", GetType(AzyloveDomy)), _
         System.Xml.Serialization.XmlElement("CentraDennichSluzeb", GetType(CentraDennichSluzeb)), _
         System.Xml.Serialization.XmlElement("ChraneneBydleni", GetType(ChraneneBydleni)), _
         System.Xml.Serialization.XmlElement("DenniStacionar", GetType(DenniStacionar)), _
         System.Xml.Serialization.XmlElement("DomovyProOsZdrPostizeni", GetType(DomovyProOsZdrPostizeni)), _
         System.Xml.Serialization.XmlElement("DomovyProSeniory", GetType(DomovyProSeniory)), _
         System.Xml.Serialization.XmlElement("DomovySeZvlRezimem", GetType(DomovySeZvlRezimem)), _
         System.Xml.Serialization.XmlElement("DomyNaPulCesty", GetType(DomyNaPulCesty)), _
         System.Xml.Serialization.XmlElement("OdlehcovaciSluzby", GetType(OdlehcovaciSluzby)), _
         System.Xml.Serialization.XmlElement("OsobniAsistence", GetType(OsobniAsistence)), _
         System.Xml.Serialization.XmlElement("PecovatelskaSluzba", GetType(PecovatelskaSluzba)), _
         System.Xml.Serialization.XmlElement("PodporaSamostBydleni", GetType(PodporaSamostBydleni)), _
         System.Xml.Serialization.XmlElement("PruvodPredcitSluzby", GetType(PruvodPredcitSluzby)), _
         System.Xml.Serialization.XmlElement("SluzbyNaslednePece", GetType(SluzbyNaslednePece)), _
         System.Xml.Serialization.XmlElement("SocSlPoskytZdrZarizUP", GetType(SocSlPoskytZdrZarizUP)), _
         System.Xml.Serialization.XmlElement("SocialneTerapeutDilny", GetType(SocialneTerapeutDilny)), _
         System.Xml.Serialization.XmlElement("TerapeutickeKomunity", GetType(TerapeutickeKomunity)), _
         System.Xml.Serialization.XmlElement("TisnovaPece", GetType(TisnovaPece)), _
         System.Xml.Serialization.XmlElement("TydenniStacionare", GetType(TydenniStacionare))> _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set(value As Object)
                Me.itemField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Person block of a card. Apart from the identifier string, every member is optional through a
    ''' Specified flag, using the same scheme as the employee basic-information block.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlType(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class KartyUzivateluSluzbyKartaUzivateleUzivatel

        ''' <summary>
        ''' Written when not Nothing. An empty string still produces an empty element.
        ''' </summary>
        Private identifikatorUzivateleField As String

        Private pohlaviField As PohlaviTyp

        ''' <summary>
        ''' Presence switch for Pohlavi. When it is False after a read, the element was absent and
        ''' Pohlavi holds only the enum default.
        ''' </summary>
        Private pohlaviFieldSpecified As Boolean

        Private rokNarozeniField As UShort

        Private rokNarozeniFieldSpecified As Boolean

        ''' <summary>
        ''' UShort code from 0 to 65535. It is written only when KodCiloveSkupinySpecified is True,
        ''' and on read that flag turns True only if the element was present.
        ''' </summary>
        Private kodCiloveSkupinyField As UShort

        Private kodCiloveSkupinyFieldSpecified As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property IdentifikatorUzivatele() As String
            Get
                Return Me.identifikatorUzivateleField
            End Get
            Set(value As String)
                Me.identifikatorUzivateleField = value
            End Set
        End Property

        Public Property Pohlavi() As PohlaviTyp
            Get
                Return Me.pohlaviField
            End Get
            Set(value As PohlaviTyp)
                Me.pohlaviField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()> _
        Public Property PohlaviSpecified() As Boolean
            Get
                Return Me.pohlaviFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pohlaviFieldSpecified = value
            End Set
        End Property

        Public Property RokNarozeni() As UShort
            Get
                Return Me.rokNarozeniField
            End Get
            Set(value As UShort)
                Me.rokNarozeniField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()> _
        Public Property RokNarozeniSpecified() As Boolean
            Get
                Return Me.rokNarozeniFieldSpecified
            End Get
            Set(value As Boolean)
                Me.rokNarozeniFieldSpecified = value
            End Set
        End Property

        Public Property KodCiloveSkupiny() As UShort
            Get
                Return Me.kodCiloveSkupinyField
            End Get
            Set(value As UShort)
                Me.kodCiloveSkupinyField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. The serializer still reads it by name to decide
        ''' whether KodCiloveSkupiny is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnore()> _
        Public Property KodCiloveSkupinySpecified() As Boolean
            Get
                Return Me.kodCiloveSkupinyFieldSpecified
            End Get
            Set(value As Boolean)
                Me.kodCiloveSkupinyFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Service-kind class chosen through KartaUzivatele.Item. It can also be serialized on its own
    ''' because it carries XmlRoot. Its kodDruhuSluzby attribute is a String, while
    ''' CentraDennichSluzeb uses UShort.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlType(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"), _
     System.Xml.Serialization.XmlRoot([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)> _
    Public Class AzyloveDomy

        ''' <summary>
        ''' The single form-of-service block. When it is Nothing, the element is written with only
        ''' its attribute.
        ''' </summary>
        Private pobytovaField As AzyloveDomyPobytova

        ''' <summary>
        ''' String attribute: written whenever it is not Nothing, so setting it to Nothing removes
        ''' the attribute from the output.
        ''' </summary>
        Private kodDruhuSluzbyField As String

        Public Sub New()
            MyBase.New()
            ' Presets the attribute so a freshly built instance writes it with no extra step by
            ' the caller. On read, the serializer runs this constructor first, so the preset stays
            ' when the input lacks the attribute and is overwritten when the input has one.
            Me.kodDruhuSluzbyField = "20"
        End Sub

        Public Property Pobytova() As AzyloveDomyPobytova
            Get
                Return Me.pobytovaField
            End Get
            Set(value As AzyloveDomyPobytova)
                Me.pobytovaField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlAttribute writes the value as an attribute of the AzyloveDomy element rather than as
        ''' a child element. The attribute name is the lower-case property name as it stands.
        ''' </summary>
        <System.Xml.Serialization.XmlAttribute()> _
        Public Property kodDruhuSluzby() As String
            Get
                Return Me.kodDruhuSluzbyField
            End Get
            Set(value As String)
                Me.kodDruhuSluzbyField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Form-of-service block for AzyloveDomy. It inherits FormaSluzbyPobytovaTyp, and the
    ''' serializer writes the base class members before the ones declared here, so these elements
    ''' always follow the inherited ones.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlType(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class AzyloveDomyPobytova
        Inherits FormaSluzbyPobytovaTyp

        ''' <summary>
        ''' UInteger count written only when PocetOsobZijicichSUzivatelemSpecified is True. Because
        ''' the flag is separate, a count of 0 can be reported explicitly.
        ''' </summary>
        Private pocetOsobZijicichSUzivatelemField As UInteger

        Private pocetOsobZijicichSUzivatelemFieldSpecified As Boolean

        ''' <summary>
        ''' The six PocetSetkani counters each have their own flag, so they are written
        ''' independently. For example, setting PocetSetkaniDo30min = 4 with only its flag True
        ''' writes just that one counter element.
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

        ''' <summary>
        ''' Last counter in the series. Like the others, it stays absent until
        ''' PocetSetkaniNad120minSpecified is True.
        ''' </summary>
        Private pocetSetkaniNad120minField As UInteger

        Private pocetSetkaniNad120minFieldSpecified As Boolean

        ''' <summary>
        ''' AnoNeTyp is defined elsewhere. This value is written only when its Specified flag is
        ''' True; otherwise the element is absent and the property keeps the enum default.
        ''' </summary>
        Private vyuzitiPodmProPripravStravyField As AnoNeTyp

        Private vyuzitiPodmProPripravStravyFieldSpecified As Boolean

        ''' <summary>
        ''' Independent of VyuzitiPodmProPripravStravy: each AnoNeTyp member has its own flag, so
        ''' either one, both or neither can be written.
        ''' </summary>
        Private zajisteniPoskytStravyField As AnoNeTyp

        Private zajisteniPoskytStravyFieldSpecified As Boolean

        ''' <summary>
        ''' Date ranges reuse the shared Obdobi class, so the same yyyy-MM-dd date rules apply. They
        ''' are written as repeated elements after all the members above.
        ''' </summary>
        Private obdobiField() As Obdobi

        ''' <summary>
        ''' Chains to the base form type's constructor, so any setup done there runs before this
        ''' block is filled on read.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        Public Property PocetOsobZijicichSUzivatelem() As UInteger
            Get
                Return Me.pocetOsobZijicichSUzivatelemField
            End Get
            Set(value As UInteger)
                Me.pocetOsobZijicichSUzivatelemField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()> _
        Public Property PocetOsobZijicichSUzivatelemSpecified() As Boolean
            Get
                Return Me.pocetOsobZijicichSUzivatelemFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetOsobZijicichSUzivatelemFieldSpecified = value
            End Set
        End Property

        Public Property PocetSetkaniDo15min() As UInteger
            Get
                Return Me.pocetSetkaniDo15minField
            End Get
            Set(value As UInteger)
                Me.pocetSetkaniDo15minField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()> _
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

        <System.Xml.Serialization.XmlIgnore()> _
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

        <System.Xml.Serialization.XmlIgnore()> _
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

        <System.Xml.Serialization.XmlIgnore()> _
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

        <System.Xml.Serialization.XmlIgnore()> _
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

        <System.Xml.Serialization.XmlIgnore()> _
        Public Property PocetSetkaniNad120minSpecified() As Boolean
            Get
                Return Me.pocetSetkaniNad120minFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetSetkaniNad120minFieldSpecified = value
            End Set
        End Property

        Public Property VyuzitiPodmProPripravStravy() As AnoNeTyp
            Get
                Return Me.vyuzitiPodmProPripravStravyField
            End Get
            Set(value As AnoNeTyp)
                Me.vyuzitiPodmProPripravStravyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()> _
        Public Property VyuzitiPodmProPripravStravySpecified() As Boolean
            Get
                Return Me.vyuzitiPodmProPripravStravyFieldSpecified
            End Get
            Set(value As Boolean)
                Me.vyuzitiPodmProPripravStravyFieldSpecified = value
            End Set
        End Property

        Public Property ZajisteniPoskytStravy() As AnoNeTyp
            Get
                Return Me.zajisteniPoskytStravyField
            End Get
            Set(value As AnoNeTyp)
                Me.zajisteniPoskytStravyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()> _
        Public Property ZajisteniPoskytStravySpecified() As Boolean
            Get
                Return Me.zajisteniPoskytStravyFieldSpecified
            End Get
            Set(value As Boolean)
                Me.zajisteniPoskytStravyFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Unwrapped repetition: each range is written as its own Obdobi element. An absent list
        ''' reads back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("Obdobi")> _
        Public Property Obdobi() As Obdobi()
            Get
                Return Me.obdobiField
            End Get
            Set(value As Obdobi())
                Me.obdobiField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Second service-kind class selectable through Item. Its attribute is a UShort value type, so
    ''' it can never be Nothing and is always written.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlType(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"), _
     System.Xml.Serialization.XmlRoot([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)> _
    Public Class CentraDennichSluzeb

        ''' <summary>
        ''' Single form block. If it is Nothing, only the element and its attribute are written.
        ''' </summary>
        Private ambulantniField As CentraDennichSluzebAmbulantni

        Private kodDruhuSluzbyField As UShort

        Public Sub New()
            MyBase.New()
            ' Presets the attribute so new instances write it without caller action. On read, a
            ' non-numeric or out-of-range attribute makes deserialization throw, because the value
            ' must parse as UShort.
            Me.kodDruhuSluzbyField = CType(9, UShort)
        End Sub

        Public Property Ambulantni() As CentraDennichSluzebAmbulantni
            Get
                Return Me.ambulantniField
            End Get
            Set(value As CentraDennichSluzebAmbulantni)
                Me.ambulantniField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as an XML attribute on the CentraDennichSluzeb element. Because a UShort cannot
        ''' be Nothing, the attribute cannot be dropped by clearing the value.
        ''' </summary>
        <System.Xml.Serialization.XmlAttribute()> _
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
    ''' Form-of-service block for CentraDennichSluzeb. It inherits FormaSluzbyAmbulantniTyp, whose
    ''' members are written before the ones declared here.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlType(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class CentraDennichSluzebAmbulantni
        Inherits FormaSluzbyAmbulantniTyp

        ''' <summary>
        ''' Decimal total that allows fractions, so 12.5 is written as 12.5. It is omitted unless
        ''' CelkovyPocetDniSpecified is True.
        ''' </summary>
        Private celkovyPocetDniField As Decimal

        Private celkovyPocetDniFieldSpecified As Boolean

        ''' <summary>
        ''' Separate decimal total with its own flag. It can be reported without CelkovyPocetDni,
        ''' and the reverse also works.
        ''' </summary>
        Private celkovyPocetHodinField As Decimal

        Private celkovyPocetHodinFieldSpecified As Boolean

        ''' <summary>
        ''' First of six AnoNeTyp members. Each one is written only when its matching Specified flag
        ''' is True, so unset members leave no trace in the XML.
        ''' </summary>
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

        ''' <summary>
        ''' Last AnoNeTyp member. It follows the same rule and is written after all the others
        ''' because of declaration order.
        ''' </summary>
        Private poskytStravyField As AnoNeTyp

        Private poskytStravyFieldSpecified As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property CelkovyPocetDni() As Decimal
            Get
                Return Me.celkovyPocetDniField
            End Get
            Set(value As Decimal)
                Me.celkovyPocetDniField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()> _
        Public Property CelkovyPocetDniSpecified() As Boolean
            Get
                Return Me.celkovyPocetDniFieldSpecified
            End Get
            Set(value As Boolean)
                Me.celkovyPocetDniFieldSpecified = value
            End Set
        End Property

        Public Property CelkovyPocetHodin() As Decimal
            Get
                Return Me.celkovyPocetHodinField
            End Get
            Set(value As Decimal)
                Me.celkovyPocetHodinField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()> _
        Public Property CelkovyPocetHodinSpecified() As Boolean
            Get
                Return Me.celkovyPocetHodinFieldSpecified
            End Get
            Set(value As Boolean)
                Me.celkovyPocetHodinFieldSpecified = value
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

        <System.Xml.Serialization.XmlIgnore()> _
        Public Property PomocOsHygienPoskPodminekSpecified() As Boolean
            Get
                Return Me.pomocOsHygienPoskPodminekFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pomocOsHygienPoskPodminekFieldSpecified = value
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

        <System.Xml.Serialization.XmlIgnore()> _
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

        <System.Xml.Serialization.XmlIgnore()> _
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

        <System.Xml.Serialization.XmlIgnore()> _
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

        <System.Xml.Serialization.XmlIgnore()> _
        Public Property SocialneTerapeutCinnostANSpecified() As Boolean
            Get
                Return Me.socialneTerapeutCinnostANFieldSpecified
            End Get
            Set(value As Boolean)
                Me.socialneTerapeutCinnostANFieldSpecified = value
            End Set
        End Property

        Public Property PoskytStravy() As AnoNeTyp
            Get
                Return Me.poskytStravyField
            End Get
            Set(value As AnoNeTyp)
                Me.poskytStravyField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. The serializer uses it only to decide whether
        ''' PoskytStravy appears, and sets it on read when that element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnore()> _
        Public Property PoskytStravySpecified() As Boolean
            Get
                Return Me.poskytStravyFieldSpecified
            End Get
            Set(value As Boolean)
                Me.poskytStravyFieldSpecified = value
            End Set
        End Property
    End Class

End Namespace
