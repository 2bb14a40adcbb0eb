' Maps the single NOT NULL VarChar(50) column SKUPINA2 of view dbo.vwKontrolySkupina2 to objects
' for LINQ to SQL queries; its setter stores only differing values and raises no events.
Imports System.Data.Linq.Mapping


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.vwKontrolySkupina2")>  _
Public Class VwKontrolySkupina2
	
	Private _SKUPINA2 As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA2", DbType:="VarChar(50) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property SKUPINA2() As String
		Get
			Return Me._SKUPINA2
		End Get
		Set
			If (String.Equals(Me._SKUPINA2, value) = false) Then
				Me._SKUPINA2 = value
			End If
		End Set
	End Property
End Class
