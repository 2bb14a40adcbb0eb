' Holds one LINQ to SQL result row with two VarChar(256) text columns, ACTIVEFILTERSTRING and
' FILTR, both filled directly into their Storage fields.
Option Explicit On

Imports System


Public Class SpReadUserComboConfigResult
	
	Private _ACTIVEFILTERSTRING As String
	
	Private _FILTR As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVEFILTERSTRING", DbType:="VarChar(256)")>  _
	Public Property ACTIVEFILTERSTRING() As String
		Get
			Return Me._ACTIVEFILTERSTRING
		End Get
		Set
			' A case-only change such as "a" to "A" counts as different and is stored; Nothing
			' over Nothing is skipped.
			If (String.Equals(Me._ACTIVEFILTERSTRING, value) = false) Then
				Me._ACTIVEFILTERSTRING = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FILTR", DbType:="VarChar(256)")>  _
	Public Property FILTR() As String
		Get
			Return Me._FILTR
		End Get
		Set
			If (String.Equals(Me._FILTR, value) = false) Then
				Me._FILTR = value
			End If
		End Set
	End Property
End Class
