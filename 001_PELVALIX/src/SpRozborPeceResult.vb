' Holds one row of a six-column LINQ to SQL result with JEDNOTKA, NAZEV, CENAUKONU, POCET and
' CELKEM typed as in SpRozborPeceDPSResult. It adds NAVSTEV and has no DPS column. LINQ to SQL
' fills the Storage fields directly by column name; setters only skip writes of a value equal to
' the stored one.
Option Explicit On

Imports System


Public Class SpRozborPeceResult
	
	Private _JEDNOTKA As String
	
	Private _NAZEV As String
	
	Private _CENAUKONU As System.Nullable(Of Decimal)
	
	Private _POCET As System.Nullable(Of Decimal)
	
	Private _CELKEM As System.Nullable(Of Decimal)
	
	Private _NAVSTEV As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' JEDNOTKA is NVarChar(10); a longer string assigned in code is kept as is by this class.
	''' </summary>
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
	''' POCET is Money, not Int, so it may hold a fractional Decimal; NAVSTEV below is the only
	''' integer column.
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
			If (Me._CELKEM.Equals(value) = false) Then
				Me._CELKEM = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' NAVSTEV is Nullable(Of Integer), so a NULL count arrives as Nothing rather than 0. Callers
	''' summing it must choose a default, for example with GetValueOrDefault.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAVSTEV", DbType:="Int")>  _
	Public Property NAVSTEV() As System.Nullable(Of Integer)
		Get
			Return Me._NAVSTEV
		End Get
		Set
			' Example: with NAVSTEV holding 0, assigning Nothing is written and assigning 0 again
			' is skipped.
			If (Me._NAVSTEV.Equals(value) = false) Then
				Me._NAVSTEV = value
			End If
		End Set
	End Property
End Class
