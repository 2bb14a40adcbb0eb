' Maps the view dbo.vwAktualniUkony to objects that LINQ to SQL fills column by column through the
' private Storage fields. Every setter compares the incoming value with the current field and
' assigns only on a difference, without raising change events. Integers are compared with =,
' strings with String.Equals and Nullable(Of Decimal) with Equals. With no IsPrimaryKey member,
' the type is read-only for a DataContext, and each query yields fresh instances rather than
' identity-mapped ones.
Imports System.Data.Linq.Mapping

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.vwAktualniUkony")>  _
Public Class VwAktualniUkony
	
	Private _ID As Integer
	
	Private _PRAJM As String
	
	Private _UKONID As Integer
	
	Private _NAZEV As String
	
	Private _CENA As System.Nullable(Of Decimal)
	
	Private _JEDNOTKA As String
	
	Private _CETNOST As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' ID is mapped as a plain non-key integer; nothing in this mapping makes it unique across
	''' rows.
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
	
	''' <summary>
	''' PRAJM is NOT NULL with CanBeNull:=False, yet the setter still accepts Nothing.
	''' String.Equals(Nothing, Nothing) is True, so that case skips the assignment.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property PRAJM() As String
		Get
			Return Me._PRAJM
		End Get
		Set
			If (String.Equals(Me._PRAJM, value) = false) Then
				Me._PRAJM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONID", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property UKONID() As Integer
		Get
			Return Me._UKONID
		End Get
		Set
			If ((Me._UKONID = value)  _
						= false) Then
				Me._UKONID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property NAZEV() As String
		Get
			Return Me._NAZEV
		End Get
		Set
			If (String.Equals(Me._NAZEV, value) = false) Then
				Me._NAZEV = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Money maps to Decimal with four decimal places, and a NULL price arrives as Nothing. Callers
	''' must check HasValue before reading Value, which throws InvalidOperationException when there
	''' is no value.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA", DbType:="Money", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property CENA() As System.Nullable(Of Decimal)
		Get
			Return Me._CENA
		End Get
		Set
			If (Me._CENA.Equals(value) = false) Then
				Me._CENA = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA", DbType:="NVarChar(10)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property JEDNOTKA() As String
		Get
			Return Me._JEDNOTKA
		End Get
		Set
			If (String.Equals(Me._JEDNOTKA, value) = false) Then
				Me._JEDNOTKA = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' CETNOST is a nullable VarChar(46), so text outside the database code page cannot be held in
	''' it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CETNOST", DbType:="VarChar(46)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property CETNOST() As String
		Get
			Return Me._CETNOST
		End Get
		Set
			If (String.Equals(Me._CETNOST, value) = false) Then
				Me._CETNOST = value
			End If
		End Set
	End Property
End Class
