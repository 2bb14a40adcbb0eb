' Same shape as SpReadConfigResult: one row whose single Text column DATA is written straight into
' _DATA by LINQ to SQL.
Option Explicit On

Imports System


Public Class SpReadUserConfigResult
	
	Private _DATA As String
	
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
End Class
