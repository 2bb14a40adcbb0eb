' Describes the order an invoice refers to, with the sales and external order identifiers, two
' optional dates, a UUID, ISDS_ID, file and reference-number strings, and an id XML attribute.
' XmlSerializer writes each property as a same-named child element, except id, which becomes an
' attribute. Each date is written only when its Specified flag is True, and reading a document
' sets the flag for each date element it finds.
Imports System.ComponentModel
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class OrderReferenceType

	Private salesOrderIDField As String

	Private externalOrderIDField As String

	Private issueDateField As Date

	Private issueDateFieldSpecified As Boolean

	Private externalOrderIssueDateField As Date

	Private externalOrderIssueDateFieldSpecified As Boolean

	Private uUIDField As String

	Private iSDS_IDField As String

	Private fileReferenceField As String

	Private referenceNumberField As String

	Private idField As String

	Public Property SalesOrderID() As String
		Get
			Return Me.salesOrderIDField
		End Get
		Set
			Me.salesOrderIDField = value
		End Set
	End Property

	Public Property ExternalOrderID() As String
		Get
			Return Me.externalOrderIDField
		End Get
		Set
			Me.externalOrderIDField = value
		End Set
	End Property

	''' <summary>
	''' DataType date keeps only the calendar part, so a Date that carries a time of day loses that
	''' time on output.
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
	''' Set this True together with IssueDate, or the date is silently omitted even though it holds
	''' a value.
	''' </summary>
	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property IssueDateSpecified() As Boolean
		Get
			Return Me.issueDateFieldSpecified
		End Get
		Set
			Me.issueDateFieldSpecified = value
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
	Public Property ExternalOrderIssueDate() As Date
		Get
			Return Me.externalOrderIssueDateField
		End Get
		Set
			Me.externalOrderIssueDateField = value
		End Set
	End Property

	''' <summary>
	''' The same rule applies to ExternalOrderIssueDate, and the two date flags are independent, so
	''' either date can appear without the other.
	''' </summary>
	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property ExternalOrderIssueDateSpecified() As Boolean
		Get
			Return Me.externalOrderIssueDateFieldSpecified
		End Get
		Set
			Me.externalOrderIssueDateFieldSpecified = value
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

	''' <summary>
	''' XmlAttribute writes this as an id attribute on this reference's element instead of a child
	''' element, and Nothing omits the attribute.
	''' </summary>
	<System.Xml.Serialization.XmlAttributeAttribute()> _
	Public Property id() As String
		Get
			Return Me.idField
		End Get
		Set
			Me.idField = value
		End Set
	End Property
End Class
