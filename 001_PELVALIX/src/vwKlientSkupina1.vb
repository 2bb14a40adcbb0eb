' Maps the single nullable VarChar(255) column SKUPINA1 of view dbo.vwKlientSkupina1 to a
' read-only object; with no key, rows with equal values stay separate instances.
Imports System.Data.Linq.Mapping


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.vwKlientSkupina1")>  _
Public Class VwKlientSkupina1
	
	Private _SKUPINA1 As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA1", DbType:="VarChar(255)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property SKUPINA1() As String
		Get
			Return Me._SKUPINA1
		End Get
		Set
			If (String.Equals(Me._SKUPINA1, value) = false) Then
				Me._SKUPINA1 = value
			End If
		End Set
	End Property
End Class
