' Gathers the details of one trading party: identification, name, postal address, tax schemes,
' register identification and contact. The role wrappers such as AccountingSupplierPartyType and
' DeliveryType each hold one of these as their Party property, so every role uses the same
' structure. Each nested object is optional, and its element disappears when it is left as
' Nothing.
Imports System.ComponentModel
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class PartyType

	Private partyIdentificationField As PartyIdentificationType

	Private partyNameField As PartyNameType

	Private postalAddressField As PostalAddressType

	Private partyTaxSchemeField() As PartyTaxSchemeType

	Private registerIdentificationField As RegisterIdentificationType

	Private contactField As ContactType

	Public Property PartyIdentification() As PartyIdentificationType
		Get
			Return Me.partyIdentificationField
		End Get
		Set
			Me.partyIdentificationField = value
		End Set
	End Property

	Public Property PartyName() As PartyNameType
		Get
			Return Me.partyNameField
		End Get
		Set
			Me.partyNameField = value
		End Set
	End Property

	Public Property PostalAddress() As PostalAddressType
		Get
			Return Me.postalAddressField
		End Get
		Set
			Me.postalAddressField = value
		End Set
	End Property

	''' <summary>
	''' XmlElement on an array produces repeated PartyTaxScheme elements directly under the party
	''' with no wrapper element. Nothing or an empty array writes none of them, and two entries
	''' write two sibling elements.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("PartyTaxScheme")> _
	Public Property PartyTaxScheme() As PartyTaxSchemeType()
		Get
			Return Me.partyTaxSchemeField
		End Get
		Set
			Me.partyTaxSchemeField = value
		End Set
	End Property

	Public Property RegisterIdentification() As RegisterIdentificationType
		Get
			Return Me.registerIdentificationField
		End Get
		Set
			Me.registerIdentificationField = value
		End Set
	End Property

	Public Property Contact() As ContactType
		Get
			Return Me.contactField
		End Get
		Set
			Me.contactField = value
		End Set
	End Property
End Class
