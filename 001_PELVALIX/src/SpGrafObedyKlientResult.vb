' Maps one row of a dated total: MESIC as a nullable DateTime and CELKEM as a nullable Money
' amount, filled by LINQ to SQL by column name. It has the same shape as the Pracovnik result
' class.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class SpGrafObedyKlientResult
	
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
			' DateTime equality compares ticks and ignores Kind, so a Local and a Utc value with
			' equal ticks count as the same and are not assigned.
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
