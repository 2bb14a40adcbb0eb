' Maps one row of a dated total, MESIC as a nullable DateTime and CELKEM as a nullable Money
' amount, with the same shape and mapping as the Klient result class. Either value may be Nothing.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class SpGrafObedyPracovnikResult
	
	Private _MESIC As System.Nullable(Of Date)
	
	Private _CELKEM As System.Nullable(Of Decimal)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESIC", DbType:="DateTime")>  _
	Public Property MESIC() As System.Nullable(Of Date)
		Get
			Return Me._MESIC
		End Get
		Set
			If (Me._MESIC.Equals(value) = false) Then
				Me._MESIC = value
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
