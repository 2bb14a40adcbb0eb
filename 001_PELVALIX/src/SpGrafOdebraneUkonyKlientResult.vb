' Maps one row pairing a VarChar(150) text in UKON with a Money total in CELKEM, filled by LINQ to
' SQL through each Storage field. Both columns may be NULL, which becomes Nothing.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class SpGrafOdebraneUkonyKlientResult
	
	Private _UKON As String
	
	Private _CELKEM As System.Nullable(Of Decimal)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKON", DbType:="VarChar(150)")>  _
	Public Property UKON() As String
		Get
			Return Me._UKON
		End Get
		Set
			If (String.Equals(Me._UKON, value) = false) Then
				Me._UKON = value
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
	
End Class
