' Holds one row of a LINQ to SQL result with five columns. Each ColumnAttribute binds the result
' column of the property's name to the private field given in Storage. The framework writes those
' fields directly while reading rows, so the setters run only when application code assigns a
' value. Setters never reject input; they only skip a write when the new value equals the stored
' one.
Option Explicit On

Imports System


Public Class SpQrVykazScammersAdresyResult
	
	Private _PRAJM As String
	
	''' <summary>
	''' Nullable because OSCIS can come back as NULL; Nothing means no value, not zero.
	''' </summary>
	Private _OSCIS As System.Nullable(Of Integer)
	
	Private _ULICE As String
	
	Private _MESTO As String
	
	Private _PSC As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>  _
	Public Property PRAJM() As String
		Get
			Return Me._PRAJM
		End Get
		Set
			' String.Equals is ordinal and case-sensitive and treats two Nothing values as equal,
			' so "abc" to "ABC" is written but Nothing to Nothing is skipped.
			If (String.Equals(Me._PRAJM, value) = false) Then
				Me._PRAJM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>  _
	Public Property OSCIS() As System.Nullable(Of Integer)
		Get
			Return Me._OSCIS
		End Get
		Set
			If (Me._OSCIS.Equals(value) = false) Then
				Me._OSCIS = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")>  _
	Public Property ULICE() As String
		Get
			Return Me._ULICE
		End Get
		Set
			If (String.Equals(Me._ULICE, value) = false) Then
				Me._ULICE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)")>  _
	Public Property MESTO() As String
		Get
			Return Me._MESTO
		End Get
		Set
			If (String.Equals(Me._MESTO, value) = false) Then
				Me._MESTO = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)")>  _
	Public Property PSC() As String
		Get
			Return Me._PSC
		End Get
		Set
			If (String.Equals(Me._PSC, value) = false) Then
				Me._PSC = value
			End If
		End Set
	End Property
End Class
