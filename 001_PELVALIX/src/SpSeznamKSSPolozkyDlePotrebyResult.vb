' Holds one row returned by a stored procedure through LINQ to SQL, one private field per mapped
' column. The Storage setting in each ColumnAttribute lets LINQ to SQL write these fields directly
' while reading rows, so the property setters run only when other code changes a row afterwards.
Partial Public Class SpSeznamKSSPolozkyDlePotrebyResult
	
	''' <summary>
	''' Nullable because the Int column can return NULL, which arrives as an empty Nullable rather
	''' than as zero.
	''' </summary>
	Private _ID As System.Nullable(Of Integer)
	
	Private _DetailníPotřEba As String
	
	Private _Zajistí As String
	
	Private _Intenzita As String
	
	Private _ÚKon As String
	
	Private _PomůCek As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
	Public Property ID() As System.Nullable(Of Integer)
		Get
			Return Me._ID
		End Get
		Set
			' Nullable Equals treats two empty values as equal and otherwise compares the numbers,
			' so setting 5 over 5, or Nothing over Nothing, skips the assignment.
			If (Me._ID.Equals(value) = false) Then
				Me._ID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Name is required because the column name contains a space and diacritics, which a VB
	''' identifier cannot hold; the VarChar(256) width is not checked when code assigns a longer
	''' string here.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Detailní potřeba", Storage:="_DetailníPotřEba", DbType:="VarChar(256)")>  _
	Public Property DetailníPotřEba() As String
		Get
			Return Me._DetailníPotřEba
		End Get
		Set
			If (String.Equals(Me._DetailníPotřEba, value) = false) Then
				Me._DetailníPotřEba = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Zajistí", DbType:="VarChar(128)")>  _
	Public Property Zajistí() As String
		Get
			Return Me._Zajistí
		End Get
		Set
			If (String.Equals(Me._Zajistí, value) = false) Then
				Me._Zajistí = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Intenzita", DbType:="VarChar(128)")>  _
	Public Property Intenzita() As String
		Get
			Return Me._Intenzita
		End Get
		Set
			If (String.Equals(Me._Intenzita, value) = false) Then
				Me._Intenzita = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Úkon", Storage:="_ÚKon", DbType:="VarChar(150)")>  _
	Public Property ÚKon() As String
		Get
			Return Me._ÚKon
		End Get
		Set
			If (String.Equals(Me._ÚKon, value) = false) Then
				Me._ÚKon = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Pomůcek", Storage:="_PomůCek", DbType:="Int")>  _
	Public Property PomůCek() As System.Nullable(Of Integer)
		Get
			Return Me._PomůCek
		End Get
		Set
			If (Me._PomůCek.Equals(value) = false) Then
				Me._PomůCek = value
			End If
		End Set
	End Property
End Class
