' XML-serialisable classes for an employee attendance document, built for use with XmlSerializer.
' The root type holds a repeated employee record; each record combines a header with employee and
' period identifiers, a schedule array, an absence array, presence and wage parts, and a version
' attribute. All types share one XML namespace, so element names match only when that namespace
' matches. Every property simply reads or writes its backing field with no validation; the XML
' shape comes entirely from the attributes.
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.Web.Security.Membership
Imports System.Xml
Imports System.Web


Namespace stormware
''' <summary>
''' Marked as both the XML type and the root element, so a whole attendance file deserialises into
''' this class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.stormware.cz/schema/pamica/dochazka.xsd"), _
 System.Xml.Serialization.XmlRootAttribute("dochazky_zamestnancu", Namespace:="http://www.stormware.cz/schema/pamica/dochazka.xsd", IsNullable:=False)> _
Public Class dochazky_zamestnancuType

    ''' <summary>
    ''' Backing array for the employee records; Nothing or an empty array yields a root with no
    ''' record elements.
    ''' </summary>
    Private dochazka_zamestnanceField() As dochazka_zamestnanceType

    Private versionField As String

    ''' <summary>
    ''' XmlElement on an array writes each record as a direct dochazka_zamestnance child of the
    ''' root, with no wrapping container element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("dochazka_zamestnance")> _
    Public Property dochazka_zamestnance() As dochazka_zamestnanceType()
        Get
            Return Me.dochazka_zamestnanceField
        End Get
        Set(value As dochazka_zamestnanceType())
            Me.dochazka_zamestnanceField = value
        End Set
    End Property

    ''' <summary>
    ''' Written as an attribute of the root element, not as a child element.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property version() As String
        Get
            Return Me.versionField
        End Get
        Set(value As String)
            Me.versionField = value
        End Set
    End Property
End Class

''' <summary>
''' Also declared as a root, so a single employee record can be serialised or read on its own,
''' outside the collection.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.stormware.cz/schema/pamica/dochazka.xsd"), _
 System.Xml.Serialization.XmlRootAttribute("dochazka_zamestnance", Namespace:="http://www.stormware.cz/schema/pamica/dochazka.xsd", IsNullable:=False)> _
Public Class dochazka_zamestnanceType

    Private hlavickaField As hlavickaType

    Private rozvrhField() As uvazekType

    Private nepritomnostiField() As nepritomnostType

    Private pritomnostField As pritomnostType

    Private mzdyField As mzdyType

    Private versionField As String

    ''' <summary>
    ''' Written as a child element named after the property; if left Nothing the serializer omits
    ''' it.
    ''' </summary>
    Public Property hlavicka() As hlavickaType
        Get
            Return Me.hlavickaField
        End Get
        Set(value As hlavickaType)
            Me.hlavickaField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlArrayItem makes rozvrh a container element holding one uvazek element per entry;
    ''' IsNullable False means Nothing entries are skipped rather than written as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("uvazek", IsNullable:=False)> _
    Public Property rozvrh() As uvazekType()
        Get
            Return Me.rozvrhField
        End Get
        Set(value As uvazekType())
            Me.rozvrhField = value
        End Set
    End Property

    ''' <summary>
    ''' The same container pattern: a nepritomnosti element wrapping one nepritomnost element for
    ''' each array entry.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("nepritomnost", IsNullable:=False)> _
    Public Property nepritomnosti() As nepritomnostType()
        Get
            Return Me.nepritomnostiField
        End Get
        Set(value As nepritomnostType())
            Me.nepritomnostiField = value
        End Set
    End Property

    Public Property pritomnost() As pritomnostType
        Get
            Return Me.pritomnostField
        End Get
        Set(value As pritomnostType)
            Me.pritomnostField = value
        End Set
    End Property

    Public Property mzdy() As mzdyType
        Get
            Return Me.mzdyField
        End Get
        Set(value As mzdyType)
            Me.mzdyField = value
        End Set
    End Property

    ''' <summary>
    ''' Each record carries its own version attribute, separate from the one on the root.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property version() As String
        Get
            Return Me.versionField
        End Get
        Set(value As String)
            Me.versionField = value
        End Set
    End Property
End Class

''' <summary>
''' Header of a record; every value is kept as a String, including the numeric ones.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.stormware.cz/schema/pamica/dochazka.xsd")> _
Public Class hlavickaType

    Private mesicField As String

    Private rokField As String

    Private osobni_cisloField As String

    Private rodne_cisloField As String

    Private jmenoField As String

    Private prijmeniField As String

    Private pracovni_pomerField As String

    Private cislo_pracovniho_pomeruField As String

    Private druh_mzdyField As String

    Private rezim_denneField As String

    ''' <summary>
    ''' Declared as an XML integer but held as a String, so the property accepts any text and any
    ''' number formatting is left to the caller.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property mesic() As String
        Get
            Return Me.mesicField
        End Get
        Set(value As String)
            Me.mesicField = value
        End Set
    End Property

    ''' <summary>
    ''' The same integer-as-String mapping as mesic.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property rok() As String
        Get
            Return Me.rokField
        End Get
        Set(value As String)
            Me.rokField = value
        End Set
    End Property

    ''' <summary>
    ''' Plain String element without a DataType, so any text is written as is.
    ''' </summary>
    Public Property osobni_cislo() As String
        Get
            Return Me.osobni_cisloField
        End Get
        Set(value As String)
            Me.osobni_cisloField = value
        End Set
    End Property

    Public Property rodne_cislo() As String
        Get
            Return Me.rodne_cisloField
        End Get
        Set(value As String)
            Me.rodne_cisloField = value
        End Set
    End Property

    Public Property jmeno() As String
        Get
            Return Me.jmenoField
        End Get
        Set(value As String)
            Me.jmenoField = value
        End Set
    End Property

    Public Property prijmeni() As String
        Get
            Return Me.prijmeniField
        End Get
        Set(value As String)
            Me.prijmeniField = value
        End Set
    End Property

    Public Property pracovni_pomer() As String
        Get
            Return Me.pracovni_pomerField
        End Get
        Set(value As String)
            Me.pracovni_pomerField = value
        End Set
    End Property

    Public Property cislo_pracovniho_pomeru() As String
        Get
            Return Me.cislo_pracovniho_pomeruField
        End Get
        Set(value As String)
            Me.cislo_pracovniho_pomeruField = value
        End Set
    End Property

    Public Property druh_mzdy() As String
        Get
            Return Me.druh_mzdyField
        End Get
        Set(value As String)
            Me.druh_mzdyField = value
        End Set
    End Property

    Public Property rezim_denne() As String
        Get
            Return Me.rezim_denneField
        End Get
        Set(value As String)
            Me.rezim_denneField = value
        End Set
    End Property
End Class

''' <summary>
''' A general wage component row: code and name pairs, hours, amount, units, assignment fields and
''' two notes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.stormware.cz/schema/pamica/dochazka.xsd")> _
Public Class slozkaObecnaType

    Private kodField As String

    Private nazevField As String

    Private dochazka_kodField As String

    Private dochazka_nazevField As String

    Private hodinyField As String

    ''' <summary>
    ''' Double defaults to 0, so the value alone cannot tell an unset amount from a real zero;
    ''' castkaSpecified below settles that.
    ''' </summary>
    Private castkaField As Double

    Private castkaFieldSpecified As Boolean

    Private jednicField As String

    Private strediskoField As String

    Private cinnostField As String

    Private zakazkaField As String

    Private interni_poznamkaField As String

    Private poznamka_pro_tiskField As String

    Public Property kod() As String
        Get
            Return Me.kodField
        End Get
        Set(value As String)
            Me.kodField = value
        End Set
    End Property

    Public Property nazev() As String
        Get
            Return Me.nazevField
        End Get
        Set(value As String)
            Me.nazevField = value
        End Set
    End Property

    Public Property dochazka_kod() As String
        Get
            Return Me.dochazka_kodField
        End Get
        Set(value As String)
            Me.dochazka_kodField = value
        End Set
    End Property

    Public Property dochazka_nazev() As String
        Get
            Return Me.dochazka_nazevField
        End Get
        Set(value As String)
            Me.dochazka_nazevField = value
        End Set
    End Property

    Public Property hodiny() As String
        Get
            Return Me.hodinyField
        End Get
        Set(value As String)
            Me.hodinyField = value
        End Set
    End Property

    Public Property castka() As Double
        Get
            Return Me.castkaField
        End Get
        Set(value As Double)
            Me.castkaField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer writes castka only while this flag is True and sets it to True when the
    ''' element is read. Example: castka = 125.5 with the flag left False produces no castka element
    ''' at all.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property castkaSpecified() As Boolean
        Get
            Return Me.castkaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.castkaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Another integer element kept as a String, like mesic and rok in the header.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property jednic() As String
        Get
            Return Me.jednicField
        End Get
        Set(value As String)
            Me.jednicField = value
        End Set
    End Property

    Public Property stredisko() As String
        Get
            Return Me.strediskoField
        End Get
        Set(value As String)
            Me.strediskoField = value
        End Set
    End Property

    Public Property cinnost() As String
        Get
            Return Me.cinnostField
        End Get
        Set(value As String)
            Me.cinnostField = value
        End Set
    End Property

    Public Property zakazka() As String
        Get
            Return Me.zakazkaField
        End Get
        Set(value As String)
            Me.zakazkaField = value
        End Set
    End Property

    Public Property interni_poznamka() As String
        Get
            Return Me.interni_poznamkaField
        End Get
        Set(value As String)
            Me.interni_poznamkaField = value
        End Set
    End Property

    Public Property poznamka_pro_tisk() As String
        Get
            Return Me.poznamka_pro_tiskField
        End Get
        Set(value As String)
            Me.poznamka_pro_tiskField = value
        End Set
    End Property

End Class

End Namespace
