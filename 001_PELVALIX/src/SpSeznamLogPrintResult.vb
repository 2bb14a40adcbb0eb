' Holds one row of a six-column stored-procedure result: a nullable Int in its first column, a
' user name, a nullable DateTime and three strings. LINQ to SQL creates each row with the
' constructor and writes the private fields directly through Storage; the setters only assign when
' the value changes.
Partial Public Class SpSeznamLogPrintResult
	
	Private _ID As System.Nullable(Of Integer)
	
	''' <summary>
	''' The column "Uživatelské jméno" contains a space and diacritics, so Name carries the real
	''' column name.
	''' </summary>
	Private _UžIvatelskéJméNo As String
	
	Private _Datum As System.Nullable(Of Date)
	
	Private _Akce As String
	
	Private _Sestava As String
	
	Private _PočíTač As String
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Uživatelské jméno", Storage:="_UžIvatelskéJméNo", DbType:="NVarChar(128)")>  _
	Public Property UžIvatelskéJméNo() As String
		Get
			Return Me._UžIvatelskéJméNo
		End Get
		Set
			If (String.Equals(Me._UžIvatelskéJméNo, value) = false) Then
				Me._UžIvatelskéJméNo = value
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
	
	''' <summary>
	''' VarChar(17) is the server width for Akce in this result; SpSeznamLogZaznamyResult declares
	''' its Akce column as VarChar(7).
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Akce", DbType:="VarChar(17)")>  _
	Public Property Akce() As String
		Get
			Return Me._Akce
		End Get
		Set
			If (String.Equals(Me._Akce, value) = false) Then
				Me._Akce = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' VarChar(8000) is the largest fixed width SQL Server allows for VarChar, so this column can
	''' hold far longer text than the others.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sestava", DbType:="VarChar(8000)")>  _
	Public Property Sestava() As String
		Get
			Return Me._Sestava
		End Get
		Set
			If (String.Equals(Me._Sestava, value) = false) Then
				Me._Sestava = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The accents in "Počítač" require the Name setting; the property name alone would not match
	''' this column.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Počítač", Storage:="_PočíTač", DbType:="VarChar(30)")>  _
	Public Property PočíTač() As String
		Get
			Return Me._PočíTač
		End Get
		Set
			If (String.Equals(Me._PočíTač, value) = false) Then
				Me._PočíTač = value
			End If
		End Set
	End Property
End Class
