' Defines the object model that XmlSerializer reads and writes for one employee card document.
' KartaZamestnance is the root element; it holds one basic-information block and three repeated
' lists (positions, training entries and employment-length records), and each position can carry
' its own repeated Obdobi date ranges. Data moves only through public properties, and the
' serializer needs each class's parameterless constructor to build the object before filling it on
' read. Optional value-type elements use the XxxSpecified pattern: the value and its Boolean
' partner must both be set for the element to be written, and on read the partner becomes True
' only when the element was present.
Imports System.Xml.Serialization
Imports System.Xml

Namespace okpmodel

    ''' <summary>
    ''' Root element of the employee card. XmlRoot lets an XmlSerializer built for this type read
    ''' and write it as the top-level element, and DebuggerStepThrough makes the debugger step over
    ''' these plain accessors.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlType(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"), _
     System.Xml.Serialization.XmlRoot([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)> _
    Public Class KartaZamestnance

        ''' <summary>
        ''' A single nested element with no Specified partner. It is written whenever it is not
        ''' Nothing and left out when it is Nothing.
        ''' </summary>
        Private zakladniInformaceField As KartaZamestnanceZakladniInformace

        ''' <summary>
        ''' Backing array for the repeated PracovniPoziceSluzba elements. Both Nothing and an empty
        ''' array write no elements. On read, a document with none of these elements leaves the
        ''' array Nothing, so callers must check for Nothing before looping.
        ''' </summary>
        Private pracovniPoziceSluzbaField() As KartaZamestnancePracovniPoziceSluzba

        Private vzdelavaniField() As KartaZamestnanceVzdelavani

        Private delkaPracPomeruField() As KartaZamestnanceDelkaPracPomeru

        ''' <summary>
        ''' XmlSerializer calls this parameterless constructor before it fills any property on read,
        ''' so removing it or adding required parameters would break deserialization.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        Public Property ZakladniInformace() As KartaZamestnanceZakladniInformace
            Get
                Return Me.zakladniInformaceField
            End Get
            Set(value As KartaZamestnanceZakladniInformace)
                Me.zakladniInformaceField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement with no array wrapper writes each item as a sibling element named
        ''' PracovniPoziceSluzba directly under the root. For example, three positions produce three
        ''' consecutive elements, not one container holding three children.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("PracovniPoziceSluzba")> _
        Public Property PracovniPoziceSluzba() As KartaZamestnancePracovniPoziceSluzba()
            Get
                Return Me.pracovniPoziceSluzbaField
            End Get
            Set(value As KartaZamestnancePracovniPoziceSluzba())
                Me.pracovniPoziceSluzbaField = value
            End Set
        End Property

        ''' <summary>
        ''' Same unwrapped repetition as PracovniPoziceSluzba. An absent list reads back as Nothing,
        ''' not as an empty array.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("Vzdelavani")> _
        Public Property Vzdelavani() As KartaZamestnanceVzdelavani()
            Get
                Return Me.vzdelavaniField
            End Get
            Set(value As KartaZamestnanceVzdelavani())
                Me.vzdelavaniField = value
            End Set
        End Property

        ''' <summary>
        ''' Unwrapped repeated elements. The serializer writes elements in property declaration
        ''' order, so this list follows Vzdelavani in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElement("DelkaPracPomeru")> _
        Public Property DelkaPracPomeru() As KartaZamestnanceDelkaPracPomeru()
            Get
                Return Me.delkaPracPomeruField
            End Get
            Set(value As KartaZamestnanceDelkaPracPomeru())
                Me.delkaPracPomeruField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Basic information block of the card. Every member except the identifier string is a value
    ''' type paired with a Specified flag, so every such member here is optional in the written XML.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlType(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class KartaZamestnanceZakladniInformace

        ''' <summary>
        ''' String member with no Specified partner. Nothing omits the element, while an empty
        ''' string still writes an empty element.
        ''' </summary>
        Private identifikatorZamestnanceField As String

        Private pohlaviField As PohlaviTyp

        ''' <summary>
        ''' Presence flag for Pohlavi. While it is False, Pohlavi is not written even after a value
        ''' is assigned. After a read it tells whether the element existed, because Pohlavi alone
        ''' would only hold the enum's default.
        ''' </summary>
        Private pohlaviFieldSpecified As Boolean

        ''' <summary>
        ''' UShort limits the value to 0..65535. On read, a negative or larger number makes
        ''' deserialization throw rather than clamp the value.
        ''' </summary>
        Private rokNarozeniField As UShort

        Private rokNarozeniFieldSpecified As Boolean

        Private kodDosazeneVzdelaniField As UShort

        Private kodDosazeneVzdelaniFieldSpecified As Boolean

        Private pocetLetPraxeField As UShort

        Private pocetLetPraxeFieldSpecified As Boolean

        Private pocetLetPracPomeruVOrgField As UShort

        Private pocetLetPracPomeruVOrgFieldSpecified As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property IdentifikatorZamestnance() As String
            Get
                Return Me.identifikatorZamestnanceField
            End Get
            Set(value As String)
                Me.identifikatorZamestnanceField = value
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

        ''' <summary>
        ''' XmlIgnore stops the flag from being written as an element of its own. The serializer
        ''' still finds it by name and uses it as the presence switch for Pohlavi.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnore()> _
        Public Property PohlaviSpecified() As Boolean
            Get
                Return Me.pohlaviFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pohlaviFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Setting RokNarozeni = 1980 without RokNarozeniSpecified = True writes no element for it,
        ''' so both must be set together.
        ''' </summary>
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

        Public Property KodDosazeneVzdelani() As UShort
            Get
                Return Me.kodDosazeneVzdelaniField
            End Get
            Set(value As UShort)
                Me.kodDosazeneVzdelaniField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()> _
        Public Property KodDosazeneVzdelaniSpecified() As Boolean
            Get
                Return Me.kodDosazeneVzdelaniFieldSpecified
            End Get
            Set(value As Boolean)
                Me.kodDosazeneVzdelaniFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Optional count paired with PocetLetPraxeSpecified. A value of 0 is still written when
        ''' the flag is True, which is how 0 differs from absent.
        ''' </summary>
        Public Property PocetLetPraxe() As UShort
            Get
                Return Me.pocetLetPraxeField
            End Get
            Set(value As UShort)
                Me.pocetLetPraxeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()> _
        Public Property PocetLetPraxeSpecified() As Boolean
            Get
                Return Me.pocetLetPraxeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetLetPraxeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Separate optional count with its own flag, independent of PocetLetPraxe.
        ''' </summary>
        Public Property PocetLetPracPomeruVOrg() As UShort
            Get
                Return Me.pocetLetPracPomeruVOrgField
            End Get
            Set(value As UShort)
                Me.pocetLetPracPomeruVOrgField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()> _
        Public Property PocetLetPracPomeruVOrgSpecified() As Boolean
            Get
                Return Me.pocetLetPracPomeruVOrgFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetLetPracPomeruVOrgFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One position entry. IdentifikatorSluzby, KodPracovniPozice and TypPracovnihoPomeru have no
    ''' Specified partners, so they are always written, as 0 when never assigned.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlType(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class KartaZamestnancePracovniPoziceSluzba

        Private identifikatorSluzbyField As ULong

        Private kodPracovniPoziceField As UShort

        Private typPracovnihoPomeruField As UShort

        ''' <summary>
        ''' Decimal keeps fractional values exactly, so 0.5 round-trips as 0.5. It is written only
        ''' when UvazekSpecified is True.
        ''' </summary>
        Private uvazekField As Decimal

        Private uvazekFieldSpecified As Boolean

        ''' <summary>
        ''' Signed Short, unlike the unsigned codes in this class, so a negative value is accepted
        ''' and written as is; the range is -32768..32767.
        ''' </summary>
        Private rozsahPraceField As Short

        Private rozsahPraceFieldSpecified As Boolean

        ''' <summary>
        ''' Per-position date ranges, written as repeated Obdobi elements between RozsahPrace and
        ''' IdentifikatorPracSmlouvy, following property declaration order.
        ''' </summary>
        Private obdobiField() As Obdobi

        Private identifikatorPracSmlouvyField As String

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

        Public Property KodPracovniPozice() As UShort
            Get
                Return Me.kodPracovniPoziceField
            End Get
            Set(value As UShort)
                Me.kodPracovniPoziceField = value
            End Set
        End Property

        Public Property TypPracovnihoPomeru() As UShort
            Get
                Return Me.typPracovnihoPomeruField
            End Get
            Set(value As UShort)
                Me.typPracovnihoPomeruField = value
            End Set
        End Property

        Public Property Uvazek() As Decimal
            Get
                Return Me.uvazekField
            End Get
            Set(value As Decimal)
                Me.uvazekField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()> _
        Public Property UvazekSpecified() As Boolean
            Get
                Return Me.uvazekFieldSpecified
            End Get
            Set(value As Boolean)
                Me.uvazekFieldSpecified = value
            End Set
        End Property

        Public Property RozsahPrace() As Short
            Get
                Return Me.rozsahPraceField
            End Get
            Set(value As Short)
                Me.rozsahPraceField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()> _
        Public Property RozsahPraceSpecified() As Boolean
            Get
                Return Me.rozsahPraceFieldSpecified
            End Get
            Set(value As Boolean)
                Me.rozsahPraceFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement("Obdobi")> _
        Public Property Obdobi() As Obdobi()
            Get
                Return Me.obdobiField
            End Get
            Set(value As Obdobi())
                Me.obdobiField = value
            End Set
        End Property

        Public Property IdentifikatorPracSmlouvy() As String
            Get
                Return Me.identifikatorPracSmlouvyField
            End Get
            Set(value As String)
                Me.identifikatorPracSmlouvyField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Date range type that also carries XmlRoot, so it can be serialized on its own. It is reused
    ''' as an item type by other classes, including AzyloveDomyPobytova.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlType(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani"), _
     System.Xml.Serialization.XmlRoot([Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani", IsNullable:=False)> _
    Public Class Obdobi

        ''' <summary>
        ''' DatumOd has no Specified partner, so it is always written. If never assigned, it holds
        ''' Date.MinValue and that value is written.
        ''' </summary>
        Private datumOdField As Date

        Private datumDoField As Date

        ''' <summary>
        ''' While False, DatumDo is left out, so a range can be written with only its start.
        ''' </summary>
        Private datumDoFieldSpecified As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' DataType date writes only the calendar day in yyyy-MM-dd form. Any time of day stored in
        ''' the Date is dropped on write and reads back as midnight.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(DataType:="date")> _
        Public Property DatumOd() As Date
            Get
                Return Me.datumOdField
            End Get
            Set(value As Date)
                Me.datumOdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement(DataType:="date")> _
        Public Property DatumDo() As Date
            Get
                Return Me.datumDoField
            End Get
            Set(value As Date)
                Me.datumDoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()> _
        Public Property DatumDoSpecified() As Boolean
            Get
                Return Me.datumDoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.datumDoFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One training entry. The code is always written, while the hour count is optional.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlType(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class KartaZamestnanceVzdelavani

        Private kodVzdelavaniField As UShort

        ''' <summary>
        ''' UInteger allows 0..4294967295 hours. It is written only when PocetHodinSpecified is
        ''' True.
        ''' </summary>
        Private pocetHodinField As UInteger

        Private pocetHodinFieldSpecified As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property KodVzdelavani() As UShort
            Get
                Return Me.kodVzdelavaniField
            End Get
            Set(value As UShort)
                Me.kodVzdelavaniField = value
            End Set
        End Property

        Public Property PocetHodin() As UInteger
            Get
                Return Me.pocetHodinField
            End Get
            Set(value As UInteger)
                Me.pocetHodinField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnore()> _
        Public Property PocetHodinSpecified() As Boolean
            Get
                Return Me.pocetHodinFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pocetHodinFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Employment-length record. Neither member has a Specified partner, so both are always
    ''' written, as 0 when unset. IdentifikatorSluzby has the same ULong type as the one in
    ''' KartaZamestnancePracovniPoziceSluzba, but nothing in this code links the two.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlType(AnonymousType:=True, [Namespace]:="http://portal.mpsv.cz/soc/ssl/poskyt/pgm_info/rozhrani")> _
    Public Class KartaZamestnanceDelkaPracPomeru

        Private identifikatorSluzbyField As ULong

        Private pocetLetField As UShort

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

        ''' <summary>
        ''' UShort count of 0..65535. An out-of-range number in the input makes reading fail.
        ''' </summary>
        Public Property PocetLet() As UShort
            Get
                Return Me.pocetLetField
            End Get
            Set(value As UShort)
                Me.pocetLetField = value
            End Set
        End Property
    End Class

End Namespace
