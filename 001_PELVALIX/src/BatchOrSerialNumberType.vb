' Two-member enum that XmlSerializer writes by member name, B or S, under the ISDOC namespace.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://isdoc.cz/namespace/2013")> _
Public Enum BatchOrSerialNumberType

    B

    S
End Enum
