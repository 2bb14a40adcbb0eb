' Represents one row of a four-column stored-procedure result: a nullable Int in its first column,
' two strings and a nullable Int personal-number column. LINQ to SQL creates it with the
' constructor and fills the Storage fields directly.
Partial Public Class SpSeznamLidiPokladnaResult
	
	Private _ID As System.Nullable(Of Integer)
	
	''' <summary>
	''' The column "Jméno" is non-Unicode VarChar(101); the accent in the name needs the Name
	''' setting to map to JméNo.
	''' </summary>
	Private _JméNo As String
	
	Private _Status As String
	
	''' <summary>
	''' The period and space in "Os. číslo" become a single underscore here, the same mapping as in
	''' SpSeznamKlientuComboCheckSumResult1.
	''' </summary>
	Private _Os_číSlo As System.Nullable(Of Integer)
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Jméno", Storage:="_JméNo", DbType:="VarChar(101)")>  _
	Public Property JméNo() As String
		Get
			Return Me._JméNo
		End Get
		Set
			If (String.Equals(Me._JméNo, value) = false) Then
				Me._JméNo = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Status", DbType:="VarChar(8)")>  _
	Public Property Status() As String
		Get
			Return Me._Status
		End Get
		Set
			If (String.Equals(Me._Status, value) = false) Then
				Me._Status = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Os. číslo", Storage:="_Os_číSlo", DbType:="Int")>  _
	Public Property Os_číSlo() As System.Nullable(Of Integer)
		Get
			Return Me._Os_číSlo
		End Get
		Set
			If (Me._Os_číSlo.Equals(value) = false) Then
				Me._Os_číSlo = value
			End If
		End Set
	End Property
End Class
