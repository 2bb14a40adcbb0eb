''' <summary>
''' Pairs a company identifier with a tax scheme, and because PartyType holds an array of these, one
''' party can list several.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class PartyTaxSchemeType

	Private companyIDField As String

	Private taxSchemeField As String

	Public Property CompanyID() As String
		Get
			Return Me.companyIDField
		End Get
		Set
			Me.companyIDField = value
		End Set
	End Property

	''' <summary>
	''' TaxScheme is free text, so any scheme value the caller supplies is written as-is.
	''' </summary>
	Public Property TaxScheme() As String
		Get
			Return Me.taxSchemeField
		End Get
		Set
			Me.taxSchemeField = value
		End Set
	End Property
End Class
