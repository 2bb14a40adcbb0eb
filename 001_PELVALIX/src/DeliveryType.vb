''' <summary>
''' Holds the delivery party as a single PartyType, serialized as a Party element nested inside the
''' delivery element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class DeliveryType

	Private partyField As PartyType

	Public Property Party() As PartyType
		Get
			Return Me.partyField
		End Get
		Set
			Me.partyField = value
		End Set
	End Property
End Class
