' Represents one row of a result for LINQ to SQL, with one nullable property per column. Columns
' whose names contain spaces or diacritics are tied to their properties through the Name field of
' ColumnAttribute, and Storage points the mapper at the private backing fields. Setters assign
' only when the value changes; the class performs no calculation.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


Public Class SpPS9SklPrijemkyResult
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _Doklad As String
	
	''' <summary>
	''' Mapped as SmallDateTime, which the database stores to the minute, so a time written as
	''' 10:15:40 reads back as 10:16. Seconds are always zero in values read from this column.
	''' </summary>
	Private _Datum As System.Nullable(Of Date)
	
	Private _OdKoho As String
	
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
	
	''' <summary>
	''' Doklad is VarChar(10); the .NET String accepts longer text without complaint.
	''' </summary>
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
	''' The column Od koho contains a space, so Name supplies it and the property drops the space.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OdKoho", Name:="Od koho", DbType:="VarChar(80)")>  _
	Public Property OdKoho() As String
		Get
			Return Me._OdKoho
		End Get
		Set
			If ((String.Equals(Me._OdKoho, value) = false)) Then
				Me._OdKoho = value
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
	
	''' <summary>
	''' Celková cena arrives as its own Money column; nothing here recomputes it from Počet položek.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CelkováCena", Name:="Celková cena", DbType:="Money")>  _
	Public Property CelkováCena() As System.Nullable(Of Decimal)
		Get
			Return Me._CelkováCena
		End Get
		Set
			If (Me._CelkováCena.Equals(value) = false) Then
				Me._CelkováCena = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Číslo and Rok are separate Int columns; the class never combines them into one number or
	''' string.
	''' </summary>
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
