' Holds one row of an eleven-column LINQ to SQL result with the same columns, types, lengths and
' Name mappings as SpRekapitulaceSpojenychStvrzenekDopreduResult, minus Strava. Oscis is declared
' before ADRESA here, which does not affect reading because LINQ to SQL binds result columns to
' members by name, not by position. Fields are filled through Storage, and setters skip writes of
' equal values.
Option Explicit On

Imports System


Public Class SpRekapitulaceSpojenychStvrzenekDopreduVratkaResult
	
	Private _Prajm As String
	
	Private _Oscis As System.Nullable(Of Integer)
	
	Private _ADRESA As String
	
	Private _Id As System.Nullable(Of Integer)
	
	Private _Klient As System.Nullable(Of Integer)
	
	Private _Nazev As String
	
	Private _FAKULTATIVNI As System.Nullable(Of Boolean)
	
	Private _JEDNOTKA_NA_STVRZENCE As String
	
	Private _POCETX As System.Nullable(Of Decimal)
	
	Private _Cenax As System.Nullable(Of Decimal)
	
	Private _Celkemx As System.Nullable(Of Decimal)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Prajm, Oscis, Id, Klient, Nazev, Cenax and Celkemx all map through Name to lower-case result
	''' columns, so their property names can change without breaking the binding as long as Name is
	''' kept.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>  _
	Public Property Prajm() As String
		Get
			Return Me._Prajm
		End Get
		Set
			If (String.Equals(Me._Prajm, value) = false) Then
				Me._Prajm = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="oscis", Storage:="_Oscis", DbType:="Int")>  _
	Public Property Oscis() As System.Nullable(Of Integer)
		Get
			Return Me._Oscis
		End Get
		Set
			' Example: with Oscis holding Nothing, assigning 0 is written because an empty
			' Nullable is not equal to 0; assigning Nothing again is skipped.
			If (Me._Oscis.Equals(value) = false) Then
				Me._Oscis = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' NVarChar(91), the same length as in SpRekapitulaceSpojenychStvrzenekDopreduResult; the class
	''' does not truncate longer strings.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA", DbType:="NVarChar(91)")>  _
	Public Property ADRESA() As String
		Get
			Return Me._ADRESA
		End Get
		Set
			If (String.Equals(Me._ADRESA, value) = false) Then
				Me._ADRESA = value
			End If
		End Set
	End Property
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klient", Storage:="_Klient", DbType:="Int")>  _
	Public Property Klient() As System.Nullable(Of Integer)
		Get
			Return Me._Klient
		End Get
		Set
			If (Me._Klient.Equals(value) = false) Then
				Me._Klient = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Nazev and JEDNOTKA_NA_STVRZENCE are VarChar(200), so they declare non-Unicode text, unlike
	''' the NVarChar columns Prajm and ADRESA.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(200)")>  _
	Public Property Nazev() As String
		Get
			Return Me._Nazev
		End Get
		Set
			If (String.Equals(Me._Nazev, value) = false) Then
				Me._Nazev = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Bit")>  _
	Public Property FAKULTATIVNI() As System.Nullable(Of Boolean)
		Get
			Return Me._FAKULTATIVNI
		End Get
		Set
			' Nothing, True and False are three distinct states. Code testing FAKULTATIVNI must
			' handle Nothing; GetValueOrDefault turns it into False.
			If (Me._FAKULTATIVNI.Equals(value) = false) Then
				Me._FAKULTATIVNI = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA_NA_STVRZENCE", DbType:="VarChar(200)")>  _
	Public Property JEDNOTKA_NA_STVRZENCE() As String
		Get
			Return Me._JEDNOTKA_NA_STVRZENCE
		End Get
		Set
			If (String.Equals(Me._JEDNOTKA_NA_STVRZENCE, value) = false) Then
				Me._JEDNOTKA_NA_STVRZENCE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' POCETX has no Name and binds by its own upper-case spelling, while the two other amounts
	''' bind through Name to cenax and celkemx.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCETX", DbType:="Money")>  _
	Public Property POCETX() As System.Nullable(Of Decimal)
		Get
			Return Me._POCETX
		End Get
		Set
			If (Me._POCETX.Equals(value) = false) Then
				Me._POCETX = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cenax", Storage:="_Cenax", DbType:="Money")>  _
	Public Property Cenax() As System.Nullable(Of Decimal)
		Get
			Return Me._Cenax
		End Get
		Set
			If (Me._Cenax.Equals(value) = false) Then
				Me._Cenax = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="celkemx", Storage:="_Celkemx", DbType:="Money")>  _
	Public Property Celkemx() As System.Nullable(Of Decimal)
		Get
			Return Me._Celkemx
		End Get
		Set
			' Decimal equality compares value, not scale, so assigning 10.0 over a stored 10.00
			' leaves 10.00 in place.
			If (Me._Celkemx.Equals(value) = false) Then
				Me._Celkemx = value
			End If
		End Set
	End Property
End Class
