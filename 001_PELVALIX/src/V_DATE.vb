' Maps the single DateTime column VAL of dbo.V_DATE for queries; with no primary key and no change
' events, LINQ to SQL treats the type as read-only.
Imports System.Data.Linq.Mapping

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.V_DATE")>  _
Public Class V_DATE
	
	Private _VAL As Date
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VAL", DbType:="DateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property VAL() As Date
		Get
			Return Me._VAL
		End Get
		Set
			If ((Me._VAL = value)  _
						= false) Then
				Me._VAL = value
			End If
		End Set
	End Property
End Class
