Imports System.Xml.Serialization

'''<summary>
'''Type of the element in this XSD choice.
'''</summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(IncludeInSchema:=False, [Namespace]:="http://isdoc.cz/namespace/2013")> _
Public Enum ItemsChoiceType

    ''' <summary>
    ''' Member names must match the choice's element names exactly, because the serializer pairs
    ''' them by name; renaming one breaks reading and writing.
    ''' </summary>
    Preformatted

    RegisterDate

    RegisterFileRef

    RegisterKeptAt
End Enum
