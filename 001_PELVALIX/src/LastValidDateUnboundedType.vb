' An empty marker type: storing an instance in ContractReferenceType.Item serializes as an empty
' LastValidDateUnbounded element in place of a date.
Imports System.ComponentModel
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class LastValidDateUnboundedType
End Class
