' Holds one row of a three-column stored-procedure result: a nullable Int, a nullable DateTime and
' a nullable Bit. LINQ to SQL fills them directly through the Storage fields.
Partial Public Class SpSeznamKontrolaUzaverkyResult
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _Datum As System.Nullable(Of Date)
	
	''' <summary>
	''' Nullable(Of Boolean) keeps NULL apart from False; code testing If JE_POSLEDNI must handle
	''' Nothing, for example with GetValueOrDefault().
	''' </summary>
	Private _JE_POSLEDNI As System.Nullable(Of Boolean)
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="DateTime")>  _
	Public Property Datum() As System.Nullable(Of Date)
		Get
			Return Me._Datum
		End Get
		Set
			If (Me._Datum.Equals(value) = false) Then
				Me._Datum = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JE_POSLEDNI", DbType:="Bit")>  _
	Public Property JE_POSLEDNI() As System.Nullable(Of Boolean)
		Get
			Return Me._JE_POSLEDNI
		End Get
		Set
			If (Me._JE_POSLEDNI.Equals(value) = false) Then
				Me._JE_POSLEDNI = value
			End If
		End Set
	End Property
End Class
