''' <summary>
''' Names a country by an identification code and a display name, both plain strings written as
''' child elements with the same names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class CountryType

	Private identificationCodeField As String

	Private nameField As String

	''' <summary>
	''' The code passes through unchecked, so its format depends entirely on the caller.
	''' </summary>
	Public Property IdentificationCode() As String
		Get
			Return Me.identificationCodeField
		End Get
		Set
			Me.identificationCodeField = value
		End Set
	End Property

	Public Property Name() As String
		Get
			Return Me.nameField
		End Get
		Set
			Me.nameField = value
		End Set
	End Property
End Class
