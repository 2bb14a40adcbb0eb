' References an original document by ID, an optional issue date and a UUID, each serialized as a
' same-named child element.
Imports System.ComponentModel

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://isdoc.cz/namespace/2013")> _
Public Class OriginalDocumentReferenceType

	Private idField As String

	Private issueDateField As Date

	Private issueDateFieldSpecified As Boolean

	Private uUIDField As String

	Private idField1 As String

	Public Property ID() As String
		Get
			Return Me.idField
		End Get
		Set
			Me.idField = value
		End Set
	End Property

	''' <summary>
	''' Written as a date-only value, and only when IssueDateSpecified is True.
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
	''' XmlIgnore keeps this flag out of the XML, while the serializer checks it before writing
	''' IssueDate and sets it True when it reads an IssueDate element.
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

	Public Property UUID() As String
		Get
			Return Me.uUIDField
		End Get
		Set
			Me.uUIDField = value
		End Set
	End Property
End Class
