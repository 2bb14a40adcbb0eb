' Enum whose seven members XmlSerializer reads and writes as the digits 1 to 7 under the ISDOC
' namespace, rather than as the Item names.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://isdoc.cz/namespace/2013")> _
Public Enum DocumentTypeType

    ''' <summary>
    ''' XmlEnum supplies the XML text, so Item1 is written as 1, but its underlying enum value is 0,
    ''' so CInt does not give the code; an unlisted digit makes deserialization throw.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("1")> _
    Item1

    <System.Xml.Serialization.XmlEnumAttribute("2")> _
    Item2

    <System.Xml.Serialization.XmlEnumAttribute("3")> _
    Item3

    <System.Xml.Serialization.XmlEnumAttribute("4")> _
    Item4

    <System.Xml.Serialization.XmlEnumAttribute("5")> _
    Item5

    <System.Xml.Serialization.XmlEnumAttribute("6")> _
    Item6

    <System.Xml.Serialization.XmlEnumAttribute("7")> _
    Item7
End Enum
