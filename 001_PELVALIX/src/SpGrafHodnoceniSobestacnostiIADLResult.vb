' Maps one row holding an Int level in STUPEN, a text in STUPEN_TEXT and an Int count in POCET,
' filled by LINQ to SQL through each Storage field. Its shape matches the ADL result class, and
' every column may be NULL, which becomes Nothing.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class SpGrafHodnoceniSobestacnostiIADLResult
	
	Private _STUPEN As System.Nullable(Of Integer)
	
	Private _STUPEN_TEXT As String
	
	Private _POCET As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STUPEN", DbType:="Int")>  _
	Public Property STUPEN() As System.Nullable(Of Integer)
		Get
			Return Me._STUPEN
		End Get
		Set
			If (Me._STUPEN.Equals(value) = false) Then
				Me._STUPEN = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' STUPEN_TEXT is VarChar(35) here, nine characters more than the ADL class allows; this is the
	''' only mapping that differs between the two classes.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STUPEN_TEXT", DbType:="VarChar(35)")>  _
	Public Property STUPEN_TEXT() As String
		Get
			Return Me._STUPEN_TEXT
		End Get
		Set
			If (String.Equals(Me._STUPEN_TEXT, value) = false) Then
				Me._STUPEN_TEXT = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Int")>  _
	Public Property POCET() As System.Nullable(Of Integer)
		Get
			Return Me._POCET
		End Get
		Set
			If (Me._POCET.Equals(value) = false) Then
				Me._POCET = value
			End If
		End Set
	End Property
	
End Class
