''' <summary>
''' Identifies a customer only by a plain ID string and the URI of the scheme that ID belongs to,
''' with no PartyType details attached.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class AnonymousCustomerPartyType

	Private idField As String

	Private iDSchemeField As String

	Public Property ID() As String
		Get
			Return Me.idField
		End Get
		Set
			Me.idField = value
		End Set
	End Property

	''' <summary>
	''' DataType anyURI makes the serializer treat IDScheme as an xs:anyURI value, and a Nothing
	''' value leaves the element out.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")> _
	Public Property IDScheme() As String
		Get
			Return Me.iDSchemeField
		End Get
		Set
			Me.iDSchemeField = value
		End Set
	End Property
End Class
