''' <summary>
''' Holds three separate identifiers for a party, a user ID, a catalogue firm identification and a
''' general ID, each an independent optional string that is written as a child element only when it
''' is not Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class PartyIdentificationType

	Private userIDField As String

	Private catalogFirmIdentificationField As String

	Private idField As String

	Public Property UserID() As String
		Get
			Return Me.userIDField
		End Get
		Set
			Me.userIDField = value
		End Set
	End Property

	Public Property CatalogFirmIdentification() As String
		Get
			Return Me.catalogFirmIdentificationField
		End Get
		Set
			Me.catalogFirmIdentificationField = value
		End Set
	End Property

	''' <summary>
	''' ID is distinct from UserID, and neither is checked against or derived from the other.
	''' </summary>
	Public Property ID() As String
		Get
			Return Me.idField
		End Get
		Set
			Me.idField = value
		End Set
	End Property
End Class
