''' <summary>
''' Holds a party's contact name, telephone and e-mail as free-text strings that are not validated
''' here, and a Nothing property is not written to XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class ContactType

	Private nameField As String

	Private telephoneField As String

	Private electronicMailField As String

	Public Property Name() As String
		Get
			Return Me.nameField
		End Get
		Set
			Me.nameField = value
		End Set
	End Property

	''' <summary>
	''' Telephone is stored as text, so leading zeros and plus signs survive serialization
	''' unchanged.
	''' </summary>
	Public Property Telephone() As String
		Get
			Return Me.telephoneField
		End Get
		Set
			Me.telephoneField = value
		End Set
	End Property

	Public Property ElectronicMail() As String
		Get
			Return Me.electronicMailField
		End Get
		Set
			Me.electronicMailField = value
		End Set
	End Property
End Class
