' Holds one row of a seven-column stored-procedure result: a nullable Int in its first column, a
' user name, two nullable DateTime values, two strings and a nullable Int. LINQ to SQL creates the
' row through the constructor and writes every field directly through Storage. The setters store a
' value only when it differs, comparing dates by ticks, integers by value and strings ordinally.
Partial Public Class SpSeznamLoginResult
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _UžIvatelskéJméNo As String
	
	''' <summary>
	''' PřIhlášEn and PřIhlášEnNaServeru are separate nullable DateTime columns; either can be NULL,
	''' so each needs its own HasValue check before any date arithmetic between them.
	''' </summary>
	Private _PřIhlášEn As System.Nullable(Of Date)
	
	Private _PřIhlášEnNaServeru As System.Nullable(Of Date)
	
	Private _PočíTač As String
	
	''' <summary>
	''' The column "Uživatel počítač" is VarChar(20), narrower than the VarChar(30) PočíTač column
	''' beside it.
	''' </summary>
	Private _UžIvatelPočíTač As String
	
	''' <summary>
	''' "Verze PS" loses its space in the property name; a NULL gives an empty Nullable rather than
	''' 0.
	''' </summary>
	Private _VerzePS As System.Nullable(Of Integer)
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Přihlášen", Storage:="_PřIhlášEn", DbType:="DateTime")>  _
	Public Property PřIhlášEn() As System.Nullable(Of Date)
		Get
			Return Me._PřIhlášEn
		End Get
		Set
			' Equals on Nullable(Of Date) compares ticks when both have values and treats two
			' empty values as equal.
			If (Me._PřIhlášEn.Equals(value) = false) Then
				Me._PřIhlášEn = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Přihlášen na serveru", Storage:="_PřIhlášEnNaServeru", DbType:="DateTime")>  _
	Public Property PřIhlášEnNaServeru() As System.Nullable(Of Date)
		Get
			Return Me._PřIhlášEnNaServeru
		End Get
		Set
			If (Me._PřIhlášEnNaServeru.Equals(value) = false) Then
				Me._PřIhlášEnNaServeru = value
			End If
		End Set
	End Property
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Uživatel počítač", Storage:="_UžIvatelPočíTač", DbType:="VarChar(20)")>  _
	Public Property UžIvatelPočíTač() As String
		Get
			Return Me._UžIvatelPočíTač
		End Get
		Set
			If (String.Equals(Me._UžIvatelPočíTač, value) = false) Then
				Me._UžIvatelPočíTač = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Verze PS", Storage:="_VerzePS", DbType:="Int")>  _
	Public Property VerzePS() As System.Nullable(Of Integer)
		Get
			Return Me._VerzePS
		End Get
		Set
			If (Me._VerzePS.Equals(value) = false) Then
				Me._VerzePS = value
			End If
		End Set
	End Property
End Class
