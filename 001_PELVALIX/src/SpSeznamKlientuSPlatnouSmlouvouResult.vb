' Represents one row of a seven-column stored-procedure result: a nullable Int in its first
' column, a nullable DateTime, and five strings. LINQ to SQL fills the fields named by Storage
' while reading rows, and code that edits a row afterwards goes through setters that store only
' changed values. No member derives or checks anything, so every rule about lengths or nulls lives
' in the database.
Partial Public Class SpSeznamKlientuSPlatnouSmlouvouResult
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _PRAJM As String
	
	Private _ULICE As String
	
	''' <summary>
	''' NVarChar(5) bounds the column on the server only; a longer string assigned here is kept as
	''' it is in memory.
	''' </summary>
	Private _PSC As String
	
	Private _MESTO As String
	
	''' <summary>
	''' A NULL date comes back as an empty Nullable(Of Date), not as Date.MinValue.
	''' </summary>
	Private _DZAHAJENI As System.Nullable(Of Date)
	
	Private _CJEDNACI As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
	Public Property ID() As System.Nullable(Of Integer)
		Get
			Return Me._ID
		End Get
		Set
			' Two empty nullables count as equal here, as do two equal numbers, so only a real
			' change is stored.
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
			If (String.Equals(Me._PRAJM, value) = false) Then
				Me._PRAJM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")>  _
	Public Property ULICE() As String
		Get
			Return Me._ULICE
		End Get
		Set
			If (String.Equals(Me._ULICE, value) = false) Then
				Me._ULICE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)")>  _
	Public Property PSC() As String
		Get
			Return Me._PSC
		End Get
		Set
			If (String.Equals(Me._PSC, value) = false) Then
				Me._PSC = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)")>  _
	Public Property MESTO() As String
		Get
			Return Me._MESTO
		End Get
		Set
			If (String.Equals(Me._MESTO, value) = false) Then
				Me._MESTO = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DZAHAJENI", DbType:="DateTime")>  _
	Public Property DZAHAJENI() As System.Nullable(Of Date)
		Get
			Return Me._DZAHAJENI
		End Get
		Set
			If (Me._DZAHAJENI.Equals(value) = false) Then
				Me._DZAHAJENI = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="NVarChar(40)")>  _
	Public Property CJEDNACI() As String
		Get
			Return Me._CJEDNACI
		End Get
		Set
			If (String.Equals(Me._CJEDNACI, value) = false) Then
				Me._CJEDNACI = value
			End If
		End Set
	End Property
End Class
