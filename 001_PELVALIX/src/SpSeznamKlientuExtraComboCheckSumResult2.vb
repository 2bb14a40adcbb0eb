' Wraps one nullable Int column named CHECK_SUM; LINQ to SQL writes its backing field directly,
' and the setter ignores assignments equal to the current value.
Partial Public Class SpSeznamKlientuExtraComboCheckSumResult2
	
	Private _CHECK_SUM As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CHECK_SUM", DbType:="Int")>  _
	Public Property CHECK_SUM() As System.Nullable(Of Integer)
		Get
			Return Me._CHECK_SUM
		End Get
		Set
			If (Me._CHECK_SUM.Equals(value) = false) Then
				Me._CHECK_SUM = value
			End If
		End Set
	End Property
End Class
