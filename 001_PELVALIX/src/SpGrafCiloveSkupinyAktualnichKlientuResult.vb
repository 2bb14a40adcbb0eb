' Maps one row of a grouped count, pairing an NVarChar(128) label in SKUPINA with an Int total in
' CELKEM, filled by LINQ to SQL through each Storage field. Either column may be NULL, which is
' held as Nothing.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class SpGrafCiloveSkupinyAktualnichKlientuResult
	
	Private _SKUPINA As String
	
	Private _CELKEM As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA", DbType:="NVarChar(128)")>  _
	Public Property SKUPINA() As String
		Get
			Return Me._SKUPINA
		End Get
		Set
			If (String.Equals(Me._SKUPINA, value) = false) Then
				Me._SKUPINA = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Int")>  _
	Public Property CELKEM() As System.Nullable(Of Integer)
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
