' Holds one row of a twelve-column LINQ to SQL result: four text columns, three integer columns,
' two Bit flags and three Money amounts. Several ColumnAttributes carry a Name with the result's
' lower-case spelling (prajm, oscis, id, klient, nazev, cenax, celkemx, strava). The remaining
' properties bind by their own names. LINQ to SQL fills the Storage fields directly, and each
' setter assigns only when the incoming value differs from the stored one.
Option Explicit On

Imports System


Public Class SpRekapitulaceSpojenychStvrzenekDopreduResult
	
	Private _Prajm As String
	
	Private _ADRESA As String
	
	Private _Oscis As System.Nullable(Of Integer)
	
	Private _Id As System.Nullable(Of Integer)
	
	Private _Klient As System.Nullable(Of Integer)
	
	Private _Nazev As String
	
	Private _FAKULTATIVNI As System.Nullable(Of Boolean)
	
	Private _JEDNOTKA_NA_STVRZENCE As String
	
	''' <summary>
	''' Money columns arrive as Nullable(Of Decimal), so amounts keep their four decimal places
	''' without floating-point rounding. A NULL amount is Nothing, not 0.
	''' </summary>
	Private _POCETX As System.Nullable(Of Decimal)
	
	Private _Cenax As System.Nullable(Of Decimal)
	
	Private _Celkemx As System.Nullable(Of Decimal)
	
	Private _Strava As System.Nullable(Of Boolean)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Name binds the lower-case result column prajm, so this property can be renamed while Name
	''' stays. Properties without Name change their column binding when renamed.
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
	
	''' <summary>
	''' ADRESA is NVarChar(91) here and in the Vratka variant, but NVarChar(92) in
	''' SpRekapitulaceSpojenychStvrzenekResult and SpRekapitulaceStvrzenekResult. The length is not
	''' enforced by this class.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA", DbType:="NVarChar(91)")>  _
	Public Property ADRESA() As String
		Get
			Return Me._ADRESA
		End Get
		Set
			If (String.Equals(Me._ADRESA, value) = false) Then
				Me._ADRESA = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="oscis", Storage:="_Oscis", DbType:="Int")>  _
	Public Property Oscis() As System.Nullable(Of Integer)
		Get
			Return Me._Oscis
		End Get
		Set
			If (Me._Oscis.Equals(value) = false) Then
				Me._Oscis = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="id", Storage:="_Id", DbType:="Int")>  _
	Public Property Id() As System.Nullable(Of Integer)
		Get
			Return Me._Id
		End Get
		Set
			If (Me._Id.Equals(value) = false) Then
				Me._Id = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klient", Storage:="_Klient", DbType:="Int")>  _
	Public Property Klient() As System.Nullable(Of Integer)
		Get
			Return Me._Klient
		End Get
		Set
			If (Me._Klient.Equals(value) = false) Then
				Me._Klient = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(200)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Bit")>  _
	Public Property FAKULTATIVNI() As System.Nullable(Of Boolean)
		Get
			Return Me._FAKULTATIVNI
		End Get
		Set
			' A NULL Bit arrives as Nothing, and Nothing is not equal to False here. Assigning
			' False over Nothing is therefore written, while False over False is skipped.
			If (Me._FAKULTATIVNI.Equals(value) = false) Then
				Me._FAKULTATIVNI = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA_NA_STVRZENCE", DbType:="VarChar(200)")>  _
	Public Property JEDNOTKA_NA_STVRZENCE() As String
		Get
			Return Me._JEDNOTKA_NA_STVRZENCE
		End Get
		Set
			If (String.Equals(Me._JEDNOTKA_NA_STVRZENCE, value) = false) Then
				Me._JEDNOTKA_NA_STVRZENCE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCETX", DbType:="Money")>  _
	Public Property POCETX() As System.Nullable(Of Decimal)
		Get
			Return Me._POCETX
		End Get
		Set
			' Example: with POCETX holding 2.5, assigning 2.50 is skipped because Decimal equality
			' ignores trailing zeros, so the stored value keeps its one-digit scale.
			If (Me._POCETX.Equals(value) = false) Then
				Me._POCETX = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cenax", Storage:="_Cenax", DbType:="Money")>  _
	Public Property Cenax() As System.Nullable(Of Decimal)
		Get
			Return Me._Cenax
		End Get
		Set
			If (Me._Cenax.Equals(value) = false) Then
				Me._Cenax = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="celkemx", Storage:="_Celkemx", DbType:="Money")>  _
	Public Property Celkemx() As System.Nullable(Of Decimal)
		Get
			Return Me._Celkemx
		End Get
		Set
			If (Me._Celkemx.Equals(value) = false) Then
				Me._Celkemx = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Strava exists here and in SpRekapitulaceSpojenychStvrzenekResult but not in the Vratka or
	''' SpRekapitulaceStvrzenekResult rows, so code shared across all four cannot rely on it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="strava", Storage:="_Strava", DbType:="Bit")>  _
	Public Property Strava() As System.Nullable(Of Boolean)
		Get
			Return Me._Strava
		End Get
		Set
			If (Me._Strava.Equals(value) = false) Then
				Me._Strava = value
			End If
		End Set
	End Property
End Class
