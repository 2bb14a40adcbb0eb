' Represents one row of a result for LINQ to SQL, with the same column layout as
' SpPS9SklPrijemkyResult except that Komu takes the place of Od koho. The two classes share no
' base type, so a change to one layout must be repeated by hand in the other. Each property maps
' through ColumnAttribute to a private Storage field, and setters store only changed values.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


Public Class SpPS9SklVydejkyResult
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _Doklad As String
	
	''' <summary>
	''' SmallDateTime in the database keeps minutes only, so seconds read back as zero.
	''' </summary>
	Private _Datum As System.Nullable(Of Date)
	
	Private _Komu As String
	
	Private _Sklad As String
	
	Private _PočEtPoložEk As System.Nullable(Of Integer)
	
	Private _CelkováCena As System.Nullable(Of Decimal)
	
	Private _ČíSlo As System.Nullable(Of Integer)
	
	Private _Rok As System.Nullable(Of Integer)
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Doklad", DbType:="VarChar(10)")>  _
	Public Property Doklad() As String
		Get
			Return Me._Doklad
		End Get
		Set
			If ((String.Equals(Me._Doklad, value) = false)) Then
				Me._Doklad = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="SmallDateTime")>  _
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
	''' Komu has no space in its column name, so no Name is needed, unlike Od koho in the receipt
	''' class.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Komu", DbType:="VarChar(80)")>  _
	Public Property Komu() As String
		Get
			Return Me._Komu
		End Get
		Set
			If ((String.Equals(Me._Komu, value) = false)) Then
				Me._Komu = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sklad", DbType:="VarChar(100)")>  _
	Public Property Sklad() As String
		Get
			Return Me._Sklad
		End Get
		Set
			If ((String.Equals(Me._Sklad, value) = false)) Then
				Me._Sklad = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The column Počet položek contains a space and diacritics, so the Name string is the sole
	''' link; keep it identical to the column text.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PočEtPoložEk", Name:="Počet položek", DbType:="Int")>  _
	Public Property PočEtPoložEk() As System.Nullable(Of Integer)
		Get
			Return Me._PočEtPoložEk
		End Get
		Set
			If (Me._PočEtPoložEk.Equals(value) = false) Then
				Me._PočEtPoložEk = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CelkováCena", Name:="Celková cena", DbType:="Money")>  _
	Public Property CelkováCena() As System.Nullable(Of Decimal)
		Get
			Return Me._CelkováCena
		End Get
		Set
			' Decimal equality ignores scale, so assigning 100.00 over a stored 100 leaves the
			' field unchanged.
			If (Me._CelkováCena.Equals(value) = false) Then
				Me._CelkováCena = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ČíSlo", Name:="Číslo", DbType:="Int")>  _
	Public Property ČíSlo() As System.Nullable(Of Integer)
		Get
			Return Me._ČíSlo
		End Get
		Set
			If (Me._ČíSlo.Equals(value) = false) Then
				Me._ČíSlo = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Rok is a plain Int; no range or sequence rule is enforced here.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Rok", DbType:="Int")>  _
	Public Property Rok() As System.Nullable(Of Integer)
		Get
			Return Me._Rok
		End Get
		Set
			If (Me._Rok.Equals(value) = false) Then
				Me._Rok = value
			End If
		End Set
	End Property
End Class
