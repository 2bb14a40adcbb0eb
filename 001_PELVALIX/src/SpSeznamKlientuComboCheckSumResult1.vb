' Represents one row of a seven-column stored-procedure result, with a nullable Int in its first
' column and strings and a nullable Int after it. LINQ to SQL builds the object with the
' constructor and writes the Storage fields directly. Setters assign only on a real change,
' comparing nullables by value and strings ordinally.
Partial Public Class SpSeznamKlientuComboCheckSumResult1
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _Klient As String
	
	Private _Adresa As String
	
	''' <summary>
	''' VarChar(8) records the column width on the server; nothing in this class trims or checks
	''' values assigned in code.
	''' </summary>
	Private _Status As String
	
	''' <summary>
	''' The column "Os. číslo" becomes Os_číSlo: the period and space collapse into one underscore,
	''' and the Name setting keeps the original column name for mapping.
	''' </summary>
	Private _Os_číSlo As System.Nullable(Of Integer)
	
	Private _Okrsek As String
	
	Private _PečOvatelka As String
	
	''' <summary>
	''' Parameterless so that LINQ to SQL can create an instance for each returned row.
	''' </summary>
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Klient", DbType:="NVarChar(36)")>  _
	Public Property Klient() As String
		Get
			Return Me._Klient
		End Get
		Set
			' Comparison is ordinal and handles Nothing on either side, so assigning an equal
			' string leaves the field untouched.
			If (String.Equals(Me._Klient, value) = false) Then
				Me._Klient = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Adresa", DbType:="NVarChar(91)")>  _
	Public Property Adresa() As String
		Get
			Return Me._Adresa
		End Get
		Set
			If (String.Equals(Me._Adresa, value) = false) Then
				Me._Adresa = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Okrsek", DbType:="NVarChar(25)")>  _
	Public Property Okrsek() As String
		Get
			Return Me._Okrsek
		End Get
		Set
			If (String.Equals(Me._Okrsek, value) = false) Then
				Me._Okrsek = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Pečovatelka", Storage:="_PečOvatelka", DbType:="NVarChar(36)")>  _
	Public Property PečOvatelka() As String
		Get
			Return Me._PečOvatelka
		End Get
		Set
			If (String.Equals(Me._PečOvatelka, value) = false) Then
				Me._PečOvatelka = value
			End If
		End Set
	End Property
End Class
