' Points to a contract by ID, UUID, issue date and reference strings, plus a validity end that is
' either a concrete date or an open-ended marker. XmlSerializer maps each property to a same-named
' child element, but Item is a choice whose element name follows the runtime type of its value.
Imports System.ComponentModel
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class ContractReferenceType

	Private idField As String

	Private uUIDField As String

	Private issueDateField As Date

	Private itemField As Object

	Private iSDS_IDField As String

	Private fileReferenceField As String

	Private referenceNumberField As String

	Private idField1 As String

	Public Property ID() As String
		Get
			Return Me.idField
		End Get
		Set
			Me.idField = value
		End Set
	End Property

	Public Property UUID() As String
		Get
			Return Me.uUIDField
		End Get
		Set
			Me.uUIDField = value
		End Set
	End Property

	''' <summary>
	''' IssueDate has no Specified companion, so it is always written, and an unset value goes out
	''' as the date part of Date.MinValue, 0001-01-01.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
	Public Property IssueDate() As Date
		Get
			Return Me.issueDateField
		End Get
		Set
			Me.issueDateField = value
		End Set
	End Property

	''' <summary>
	''' Storing a Date writes a LastValidDate element, and storing a LastValidDateUnboundedType
	''' instance writes an empty LastValidDateUnbounded element. Nothing omits both, and any other
	''' type makes serialization fail.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("LastValidDate", GetType(Date), DataType:="date"), _
	 System.Xml.Serialization.XmlElementAttribute("LastValidDateUnbounded", GetType(LastValidDateUnboundedType))> _
	Public Property Item() As Object
		Get
			Return Me.itemField
		End Get
		Set
			Me.itemField = value
		End Set
	End Property

	Public Property ISDS_ID() As String
		Get
			Return Me.iSDS_IDField
		End Get
		Set
			Me.iSDS_IDField = value
		End Set
	End Property

	Public Property FileReference() As String
		Get
			Return Me.fileReferenceField
		End Get
		Set
			Me.fileReferenceField = value
		End Set
	End Property

	Public Property ReferenceNumber() As String
		Get
			Return Me.referenceNumberField
		End Get
		Set
			Me.referenceNumberField = value
		End Set
	End Property
End Class
