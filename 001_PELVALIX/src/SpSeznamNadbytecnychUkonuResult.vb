' Holds one row of a two-column stored-procedure result with no numeric column, both strings
' filled by LINQ to SQL through their Storage fields.
Partial Public Class SpSeznamNadbytecnychUkonuResult
	
	Private _Prajm As String
	
	Private _Nazev As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Name keeps the lower-case column names prajm and nazev while the properties use Pascal case.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>  _
	Public Property Prajm() As String
		Get
			Return Me._Prajm
		End Get
		Set
			If (String.Equals(Me._Prajm, value) = false) Then
				Me._Prajm = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(150)")>  _
	Public Property Nazev() As String
		Get
			Return Me._Nazev
		End Get
		Set
			If (String.Equals(Me._Nazev, value) = false) Then
				Me._Nazev = value
			End If
		End Set
	End Property
End Class
