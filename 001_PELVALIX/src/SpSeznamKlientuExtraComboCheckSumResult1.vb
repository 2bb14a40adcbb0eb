' Holds one row of a three-column stored-procedure result, with a nullable Int, a string and a
' nullable Bit flag. LINQ to SQL fills the private fields directly through Storage.
Partial Public Class SpSeznamKlientuExtraComboCheckSumResult1
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _PRAJM As String
	
	''' <summary>
	''' A Bit column maps to Nullable(Of Boolean) with three states; a NULL gives Nothing, which
	''' GetValueOrDefault turns into False.
	''' </summary>
	Private _PLANOVAT As System.Nullable(Of Boolean)
	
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
			If (String.Equals(Me._PRAJM, value) = false) Then
				Me._PRAJM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PLANOVAT", DbType:="Bit")>  _
	Public Property PLANOVAT() As System.Nullable(Of Boolean)
		Get
			Return Me._PLANOVAT
		End Get
		Set
			If (Me._PLANOVAT.Equals(value) = false) Then
				Me._PLANOVAT = value
			End If
		End Set
	End Property
End Class
