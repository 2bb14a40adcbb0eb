' Represents one row of a four-column stored-procedure result: a nullable Int in its first column
' followed by three Unicode strings. Each column keeps its property name, and LINQ to SQL writes
' the private fields directly through Storage.
Partial Public Class SpSeznamKlientuSearchResult
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _PRAJM As String
	
	Private _ADRESA As String
	
	''' <summary>
	''' NVarChar(25) is the declared server width; this class does not enforce it.
	''' </summary>
	Private _OKRSEK As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
	Public Property ID() As System.Nullable(Of Integer)
		Get
			Return Me._ID
		End Get
		Set
			If (Me._ID.Equals(value) = false) Then
				Me._ID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>  _
	Public Property PRAJM() As String
		Get
			Return Me._PRAJM
		End Get
		Set
			' String.Equals is ordinal, so a change only in letter case is treated as a new value
			' and stored.
			If (String.Equals(Me._PRAJM, value) = false) Then
				Me._PRAJM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA", DbType:="NVarChar(91)")>  _
	Public Property ADRESA() As String
		Get
			Return Me._ADRESA
		End Get
		Set
			If (String.Equals(Me._ADRESA, value) = false) Then
				Me._ADRESA = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="NVarChar(25)")>  _
	Public Property OKRSEK() As String
		Get
			Return Me._OKRSEK
		End Get
		Set
			If (String.Equals(Me._OKRSEK, value) = false) Then
				Me._OKRSEK = value
			End If
		End Set
	End Property
End Class
