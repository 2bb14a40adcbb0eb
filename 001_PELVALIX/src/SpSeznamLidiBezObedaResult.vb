' Holds one row of a three-column stored-procedure result, a nullable Int and two Unicode strings,
' filled through Storage by LINQ to SQL.
Partial Public Class SpSeznamLidiBezObedaResult
	
	Private _Id As System.Nullable(Of Integer)
	
	Private _PRAJM As String
	
	Private _Trasa As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Name keeps the column's own lower-case spelling "id" while the property is written Id; the
	''' trasa column below is mapped the same way.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="id", Storage:="_Id", DbType:="Int")>  _
	Public Property Id() As System.Nullable(Of Integer)
		Get
			Return Me._Id
		End Get
		Set
			If (Me._Id.Equals(value) = false) Then
				Me._Id = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="trasa", Storage:="_Trasa", DbType:="NVarChar(30)")>  _
	Public Property Trasa() As String
		Get
			Return Me._Trasa
		End Get
		Set
			If (String.Equals(Me._Trasa, value) = false) Then
				Me._Trasa = value
			End If
		End Set
	End Property
End Class
