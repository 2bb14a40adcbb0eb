' Holds one LINQ to SQL result row with a Text column DATA and a VarChar(256) column FILTR. It has
' the same two columns, types and Storage fields as SpReadUserGridConfigPopupResult, so the two
' can be copied field by field.
Option Explicit On

Imports System


Public Class SpReadUserGridConfigResult
	
	Private _DATA As String
	
	Private _FILTR As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATA", DbType:="Text")>  _
	Public Property DATA() As String
		Get
			Return Me._DATA
		End Get
		Set
			If (String.Equals(Me._DATA, value) = false) Then
				Me._DATA = value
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
