' Eight codes mapped by XmlEnum, so XmlSerializer reads and writes the numeric text under the
' ISDOC namespace.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://isdoc.cz/namespace/2013")> _
Public Enum PaymentMeansCodeType

    ''' <summary>
    ''' The Item prefix only makes a legal identifier: Item10 is written as 10, but its underlying
    ''' enum value is 0, so casting to Integer does not give the code.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("10")> _
    Item10

    <System.Xml.Serialization.XmlEnumAttribute("20")> _
    Item20

    <System.Xml.Serialization.XmlEnumAttribute("31")> _
    Item31

    <System.Xml.Serialization.XmlEnumAttribute("42")> _
    Item42

    <System.Xml.Serialization.XmlEnumAttribute("48")> _
    Item48

    <System.Xml.Serialization.XmlEnumAttribute("49")> _
    Item49

    <System.Xml.Serialization.XmlEnumAttribute("50")> _
    Item50

    <System.Xml.Serialization.XmlEnumAttribute("97")> _
    Item97
End Enum
