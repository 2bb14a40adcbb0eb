' Holds the rows of three result sets, one class per result set. LINQ to SQL maps each column onto
' a private field by the ColumnAttribute's Storage name. Every class follows the same pattern: a
' parameterless constructor, a private field per column, and a property whose setter assigns only
' when the value differs. Value-type columns are Nullable so that a database NULL can be held. No
' state is shared between the classes, and none of them needs its calls in any order.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions



''' <summary>
''' One row of a nullable date, two strings and four nullable Money amounts. Every field is Nothing
''' until a row is read into it.
''' </summary>
Public Class SpZkontrolujSazbyResult
	
	''' <summary>
	''' The Storage string must match this field's name exactly, because LINQ to SQL writes the
	''' field directly rather than going through the property.
	''' </summary>
	Private _DATUM As System.Nullable(Of Date)
	
	Private _PRAJM As String
	
	Private _NAZEV As String
	
	Private _CENA_HISTORIE As System.Nullable(Of Decimal)
	
	Private _CENA_CENIK As System.Nullable(Of Decimal)
	
	Private _CENA_SMLOUVA As System.Nullable(Of Decimal)
	
	Private _CENA_PECE As System.Nullable(Of Decimal)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>  _
	Public Property DATUM() As System.Nullable(Of Date)
		Get
			Return Me._DATUM
		End Get
		Set
			' Nullable Equals counts two Nothing values as equal, so assigning Nothing over
			' Nothing is skipped. Assigning 1.1.2024 over Nothing differs and is stored.
			If (Me._DATUM.Equals(value) = false) Then
				Me._DATUM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>  _
	Public Property PRAJM() As String
		Get
			Return Me._PRAJM
		End Get
		Set
			' Shared String.Equals accepts Nothing on either side and compares ordinally, so "abc"
			' replaces "ABC", while Nothing over Nothing is skipped.
			If (String.Equals(Me._PRAJM, value) = false) Then
				Me._PRAJM = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The mapped length is not enforced here: a 200-character name is kept in full by the setter.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>  _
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
	''' A Money column arrives as Decimal with four decimal places, for example 12.3456, and a NULL
	''' arrives as Nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA_HISTORIE", DbType:="Money")>  _
	Public Property CENA_HISTORIE() As System.Nullable(Of Decimal)
		Get
			Return Me._CENA_HISTORIE
		End Get
		Set
			If (Me._CENA_HISTORIE.Equals(value) = false) Then
				Me._CENA_HISTORIE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA_CENIK", DbType:="Money")>  _
	Public Property CENA_CENIK() As System.Nullable(Of Decimal)
		Get
			Return Me._CENA_CENIK
		End Get
		Set
			If (Me._CENA_CENIK.Equals(value) = false) Then
				Me._CENA_CENIK = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA_SMLOUVA", DbType:="Money")>  _
	Public Property CENA_SMLOUVA() As System.Nullable(Of Decimal)
		Get
			Return Me._CENA_SMLOUVA
		End Get
		Set
			If (Me._CENA_SMLOUVA.Equals(value) = false) Then
				Me._CENA_SMLOUVA = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA_PECE", DbType:="Money")>  _
	Public Property CENA_PECE() As System.Nullable(Of Decimal)
		Get
			Return Me._CENA_PECE
		End Get
		Set
			If (Me._CENA_PECE.Equals(value) = false) Then
				Me._CENA_PECE = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' One row of three strings and seven nullable integers. Any of them may be Nothing, ID included.
''' </summary>
Public Class SpZmenyResult
	
	Private _PRAJM As String
	
	Private _CILID As System.Nullable(Of Integer)
	
	Private _CILNAZEV As String
	
	Private _SKUPINA As String
	
	Private _DIAOBED As System.Nullable(Of Integer)
	
	Private _STRAVNIKID As System.Nullable(Of Integer)
	
	Private _PRACOVNIK As System.Nullable(Of Integer)
	
	Private _JENATRASE As System.Nullable(Of Integer)
	
	Private _DNESNE As System.Nullable(Of Integer)
	
	Private _ID As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CILID", DbType:="Int")>  _
	Public Property CILID() As System.Nullable(Of Integer)
		Get
			Return Me._CILID
		End Get
		Set
			If (Me._CILID.Equals(value) = false) Then
				Me._CILID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CILNAZEV", DbType:="NVarChar(30)")>  _
	Public Property CILNAZEV() As String
		Get
			Return Me._CILNAZEV
		End Get
		Set
			If (String.Equals(Me._CILNAZEV, value) = false) Then
				Me._CILNAZEV = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA", DbType:="NVarChar(128)")>  _
	Public Property SKUPINA() As String
		Get
			Return Me._SKUPINA
		End Get
		Set
			If (String.Equals(Me._SKUPINA, value) = false) Then
				Me._SKUPINA = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIAOBED", DbType:="Int")>  _
	Public Property DIAOBED() As System.Nullable(Of Integer)
		Get
			Return Me._DIAOBED
		End Get
		Set
			If (Me._DIAOBED.Equals(value) = false) Then
				Me._DIAOBED = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STRAVNIKID", DbType:="Int")>  _
	Public Property STRAVNIKID() As System.Nullable(Of Integer)
		Get
			Return Me._STRAVNIKID
		End Get
		Set
			If (Me._STRAVNIKID.Equals(value) = false) Then
				Me._STRAVNIKID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="Int")>  _
	Public Property PRACOVNIK() As System.Nullable(Of Integer)
		Get
			Return Me._PRACOVNIK
		End Get
		Set
			If (Me._PRACOVNIK.Equals(value) = false) Then
				Me._PRACOVNIK = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JENATRASE", DbType:="Int")>  _
	Public Property JENATRASE() As System.Nullable(Of Integer)
		Get
			Return Me._JENATRASE
		End Get
		Set
			If (Me._JENATRASE.Equals(value) = false) Then
				Me._JENATRASE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DNESNE", DbType:="Int")>  _
	Public Property DNESNE() As System.Nullable(Of Integer)
		Get
			Return Me._DNESNE
		End Get
		Set
			If (Me._DNESNE.Equals(value) = false) Then
				Me._DNESNE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The attribute sets no IsPrimaryKey, so rows of this class are not tracked by identity and
	''' duplicate ID values come back as separate objects.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
	Public Property ID() As System.Nullable(Of Integer)
		Get
			Return Me._ID
		End Get
		Set
			If (Me._ID.Equals(value) = false) Then
				Me._ID = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' A pair of a short name and a nullable integer count per row.
''' </summary>
Public Class SpZTPTPResult
	
	Private _NAZEV As String
	
	Private _POCET As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Unlike the NVarChar columns above, this is a non-Unicode column of at most 10 characters in
	''' the database, though the setter accepts any length.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(10)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Int")>  _
	Public Property POCET() As System.Nullable(Of Integer)
		Get
			Return Me._POCET
		End Get
		Set
			' As in the other setters, an equal value, including Nothing over Nothing, leaves the
			' field untouched.
			If (Me._POCET.Equals(value) = false) Then
				Me._POCET = value
			End If
		End Set
	End Property
End Class
