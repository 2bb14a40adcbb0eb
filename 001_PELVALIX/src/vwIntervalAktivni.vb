' Maps the view dbo.vwIntervalAktivni with the same five column types as VwInterval, but with
' different name mapping. ID, KLIENT and DZAHAJENI have no Name, so their column names follow the
' property names, while Dukonceni and Typ map to dukonceni and typ explicitly. Setters assign only
' differing values and raise no events. With no IsPrimaryKey member, LINQ to SQL treats the type
' as read-only.
Imports System.Data.Linq.Mapping

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.vwIntervalAktivni")>  _
Public Class VwIntervalAktivni
	
	Private _ID As Integer
	
	Private _KLIENT As System.Nullable(Of Integer)
	
	Private _DZAHAJENI As System.Nullable(Of Date)
	
	Private _Dukonceni As System.Nullable(Of Date)
	
	Private _Typ As System.Nullable(Of Byte)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Without IsDbGenerated or IsPrimaryKey, LINQ to SQL reads ID as a plain integer despite
	''' IDENTITY in its DbType.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int NOT NULL IDENTITY", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set
			If ((Me._ID = value)  _
						= false) Then
				Me._ID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property KLIENT() As System.Nullable(Of Integer)
		Get
			Return Me._KLIENT
		End Get
		Set
			If (Me._KLIENT.Equals(value) = false) Then
				Me._KLIENT = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DZAHAJENI", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property DZAHAJENI() As System.Nullable(Of Date)
		Get
			Return Me._DZAHAJENI
		End Get
		Set
			If (Me._DZAHAJENI.Equals(value) = false) Then
				Me._DZAHAJENI = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Renaming this property does not change the column it reads, because Name fixes it to
	''' dukonceni; renaming ID, KLIENT or DZAHAJENI would change their column names.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="dukonceni", Storage:="_Dukonceni", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Dukonceni() As System.Nullable(Of Date)
		Get
			Return Me._Dukonceni
		End Get
		Set
			If (Me._Dukonceni.Equals(value) = false) Then
				Me._Dukonceni = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="typ", Storage:="_Typ", DbType:="TinyInt", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Typ() As System.Nullable(Of Byte)
		Get
			Return Me._Typ
		End Get
		Set
			If (Me._Typ.Equals(value) = false) Then
				Me._Typ = value
			End If
		End Set
	End Property
End Class
