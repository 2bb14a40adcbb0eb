' Holds one row of a query result for LINQ to SQL. Each public property carries a ColumnAttribute
' that names the private field the mapper writes into (Storage), the column it reads (Name, when
' given) and its SQL type (DbType). The class has no logic of its own: every value-type column is
' Nullable, and a setter stores a value only when it differs from the current one.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


Public Class SpPS9SeznamUkonuBezPecovatelkyResult
	
	''' <summary>
	''' Each Storage string below spells one of these field names exactly, so renaming a field
	''' without updating its Storage string breaks that column's mapping.
	''' </summary>
	Private _OKRSEK As String
	
	Private _DATUM As System.Nullable(Of Date)
	
	Private _NAZEV As String
	
	Private _Pocet As System.Nullable(Of Decimal)
	
	Private _Cenaukonu As System.Nullable(Of Decimal)
	
	Private _Celkem As System.Nullable(Of Decimal)
	
	Private _KLIENT As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' With no Name given, the column is matched by the property name OKRSEK. The 25 in
	''' NVarChar(25) describes the database column; the class itself never checks the length.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="NVarChar(25)")>  _
	Public Property OKRSEK() As String
		Get
			Return Me._OKRSEK
		End Get
		Set
			' String.Equals compares ordinally and case-sensitively, so "a" replacing "A" is
			' stored, while Nothing replacing Nothing is not.
			If ((String.Equals(Me._OKRSEK, value) = false)) Then
				Me._OKRSEK = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>  _
	Public Property DATUM() As System.Nullable(Of Date)
		Get
			Return Me._DATUM
		End Get
		Set
			If (Me._DATUM.Equals(value) = false) Then
				Me._DATUM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>  _
	Public Property NAZEV() As String
		Get
			Return Me._NAZEV
		End Get
		Set
			If ((String.Equals(Me._NAZEV, value) = false)) Then
				Me._NAZEV = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Name maps the lower-case column pocet; SmallMoney carries up to four decimal places.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocet", Storage:="_Pocet", DbType:="SmallMoney")>  _
	Public Property Pocet() As System.Nullable(Of Decimal)
		Get
			Return Me._Pocet
		End Get
		Set
			' Decimal equality ignores trailing zeros, so assigning 2.50 over a stored 2.5 keeps
			' the old value and its scale.
			If (Me._Pocet.Equals(value) = false) Then
				Me._Pocet = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cenaukonu", Storage:="_Cenaukonu", DbType:="Money")>  _
	Public Property Cenaukonu() As System.Nullable(Of Decimal)
		Get
			Return Me._Cenaukonu
		End Get
		Set
			If (Me._Cenaukonu.Equals(value) = false) Then
				Me._Cenaukonu = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Celkem arrives as its own column; nothing here derives it from Pocet and Cenaukonu, so the
	''' class keeps no relation between the three.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="celkem", Storage:="_Celkem", DbType:="Money")>  _
	Public Property Celkem() As System.Nullable(Of Decimal)
		Get
			Return Me._Celkem
		End Get
		Set
			If (Me._Celkem.Equals(value) = false) Then
				Me._Celkem = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="NVarChar(36)")>  _
	Public Property KLIENT() As String
		Get
			Return Me._KLIENT
		End Get
		Set
			If ((String.Equals(Me._KLIENT, value) = false)) Then
				Me._KLIENT = value
			End If
		End Set
	End Property
End Class
