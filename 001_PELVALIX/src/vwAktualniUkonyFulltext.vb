' Maps the view dbo.vwAktualniUkonyFulltext to objects for LINQ to SQL queries. Its columns are
' four non-null integers and one nullable NVarChar(187) text column. Setters store a value only
' when it differs and raise no notifications. With no IsPrimaryKey member, the type cannot be
' inserted, updated or deleted through a DataContext.
Imports System.Data.Linq.Mapping

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.vwAktualniUkonyFulltext")>  _
Public Class VwAktualniUkonyFulltext
	
	Private _ID As Integer
	
	Private _UKON_ID As Integer
	
	Private _KLIENT_ID As Integer
	
	Private _ROZHODNUTI_ID As Integer
	
	Private _KLIENT_UKON As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' The four Integer properties cannot hold Nothing, so a NULL arriving in any of their NOT NULL
	''' columns would make materialization of the row fail.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKON_ID", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property UKON_ID() As Integer
		Get
			Return Me._UKON_ID
		End Get
		Set
			If ((Me._UKON_ID = value)  _
						= false) Then
				Me._UKON_ID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT_ID", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property KLIENT_ID() As Integer
		Get
			Return Me._KLIENT_ID
		End Get
		Set
			If ((Me._KLIENT_ID = value)  _
						= false) Then
				Me._KLIENT_ID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROZHODNUTI_ID", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property ROZHODNUTI_ID() As Integer
		Get
			Return Me._ROZHODNUTI_ID
		End Get
		Set
			If ((Me._ROZHODNUTI_ID = value)  _
						= false) Then
				Me._ROZHODNUTI_ID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' KLIENT_UKON is the only nullable column in this class. NVarChar keeps Unicode text, and
	''' because String.Equals is ordinal, values differing only in case are treated as different.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT_UKON", DbType:="NVarChar(187)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property KLIENT_UKON() As String
		Get
			Return Me._KLIENT_UKON
		End Get
		Set
			If (String.Equals(Me._KLIENT_UKON, value) = false) Then
				Me._KLIENT_UKON = value
			End If
		End Set
	End Property
End Class
