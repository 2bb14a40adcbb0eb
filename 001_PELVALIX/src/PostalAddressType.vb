''' <summary>
''' Holds a postal address as street, building number, city, postal zone and a nested CountryType,
''' and each part is optional and omitted from the XML when it is Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class PostalAddressType

	Private streetNameField As String

	''' <summary>
	''' BuildingNumber is a string, so values such as 12a or 3/5 are kept exactly as given.
	''' </summary>
	Private buildingNumberField As String

	Private cityNameField As String

	Private postalZoneField As String

	Private countryField As CountryType

	Public Property StreetName() As String
		Get
			Return Me.streetNameField
		End Get
		Set
			Me.streetNameField = value
		End Set
	End Property

	Public Property BuildingNumber() As String
		Get
			Return Me.buildingNumberField
		End Get
		Set
			Me.buildingNumberField = value
		End Set
	End Property

	Public Property CityName() As String
		Get
			Return Me.cityNameField
		End Get
		Set
			Me.cityNameField = value
		End Set
	End Property

	''' <summary>
	''' PostalZone is also text, which preserves spaces and leading zeros in postal codes.
	''' </summary>
	Public Property PostalZone() As String
		Get
			Return Me.postalZoneField
		End Get
		Set
			Me.postalZoneField = value
		End Set
	End Property

	Public Property Country() As CountryType
		Get
			Return Me.countryField
		End Get
		Set
			Me.countryField = value
		End Set
	End Property
End Class
