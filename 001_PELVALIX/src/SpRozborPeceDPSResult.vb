' Holds one row of a six-column LINQ to SQL result. It has the same JEDNOTKA, NAZEV, CENAUKONU,
' POCET and CELKEM columns as SpRozborPeceResult, adds a DPS text column and has no NAVSTEV
' column. All fields are nullable and are filled through Storage, and setters skip writes of equal
' values.
Option Explicit On

Imports System


Public Class SpRozborPeceDPSResult
	
	''' <summary>
	''' DPS is NVarChar(50); the class stores any string assigned to it without a length check.
	''' </summary>
	Private _DPS As String
	
	Private _JEDNOTKA As String
	
	Private _NAZEV As String
	
	Private _CENAUKONU As System.Nullable(Of Decimal)
	
	Private _POCET As System.Nullable(Of Decimal)
	
	Private _CELKEM As System.Nullable(Of Decimal)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DPS", DbType:="NVarChar(50)")>  _
	Public Property DPS() As String
		Get
			Return Me._DPS
		End Get
		Set
			If (String.Equals(Me._DPS, value) = false) Then
				Me._DPS = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA", DbType:="NVarChar(10)")>  _
	Public Property JEDNOTKA() As String
		Get
			Return Me._JEDNOTKA
		End Get
		Set
			If (String.Equals(Me._JEDNOTKA, value) = false) Then
				Me._JEDNOTKA = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' NAZEV is VarChar(150), the only non-Unicode text column in this row.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>  _
	Public Property NAZEV() As String
		Get
			Return Me._NAZEV
		End Get
		Set
			If (String.Equals(Me._NAZEV, value) = false) Then
				Me._NAZEV = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAUKONU", DbType:="Money")>  _
	Public Property CENAUKONU() As System.Nullable(Of Decimal)
		Get
			Return Me._CENAUKONU
		End Get
		Set
			If (Me._CENAUKONU.Equals(value) = false) Then
				Me._CENAUKONU = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' POCET is declared Money like the two amounts beside it, so it arrives as a Decimal that may
	''' carry up to four decimal places, not as an integer.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")>  _
	Public Property POCET() As System.Nullable(Of Decimal)
		Get
			Return Me._POCET
		End Get
		Set
			If (Me._POCET.Equals(value) = false) Then
				Me._POCET = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
	Public Property CELKEM() As System.Nullable(Of Decimal)
		Get
			Return Me._CELKEM
		End Get
		Set
			' Example: with CELKEM holding 12.5, assigning 12.50 is skipped, while assigning
			' Nothing is written because an empty Nullable differs from 12.5.
			If (Me._CELKEM.Equals(value) = false) Then
				Me._CELKEM = value
			End If
		End Set
	End Property
End Class
