' Holds one row of a twelve-column LINQ to SQL result. Its members, types and Name mappings match
' SpRekapitulaceSpojenychStvrzenekDopreduResult field for field. The only difference is that
' ADRESA is declared NVarChar(92) instead of 91. The framework fills the Storage fields directly;
' the setters only guard against rewriting an equal value when code edits a row.
Option Explicit On

Imports System


Public Class SpRekapitulaceSpojenychStvrzenekResult
	
	''' <summary>
	''' Prajm is declared NVarChar(36); like every text field here, the class stores whatever string
	''' it is given without checking length.
	''' </summary>
	Private _Prajm As String
	
	Private _ADRESA As String
	
	Private _Oscis As System.Nullable(Of Integer)
	
	Private _Id As System.Nullable(Of Integer)
	
	Private _Klient As System.Nullable(Of Integer)
	
	Private _Nazev As String
	
	Private _FAKULTATIVNI As System.Nullable(Of Boolean)
	
	Private _JEDNOTKA_NA_STVRZENCE As String
	
	Private _POCETX As System.Nullable(Of Decimal)
	
	Private _Cenax As System.Nullable(Of Decimal)
	
	Private _Celkemx As System.Nullable(Of Decimal)
	
	Private _Strava As System.Nullable(Of Boolean)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Name points at the lower-case result column prajm; changing Name, not the property name,
	''' changes which column this reads.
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
	''' ADRESA has no Name, so it binds by its own spelling and renaming the property also renames
	''' the expected result column.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA", DbType:="NVarChar(92)")>  _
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
			' Example: with Oscis holding 7, assigning 7 is skipped, assigning 8 is written, and
			' assigning Nothing is written because an empty Nullable does not equal 7.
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
			' Nazev is VarChar(200), a non-Unicode declaration, while Prajm and ADRESA are
			' NVarChar.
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
			' A NULL Bit arrives as Nothing, which differs from False, so code must decide how to
			' treat a missing flag, for example with GetValueOrDefault.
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
			' POCETX is Money like Cenax and Celkemx and keeps up to four decimal places;
			' assigning 1.50 over a stored 1.5 is skipped because the values are equal.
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
	''' Strava is present here and in the Dopredu row, but not in the Vratka row or
	''' SpRekapitulaceStvrzenekResult.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="strava", Storage:="_Strava", DbType:="Bit")>  _
	Public Property Strava() As System.Nullable(Of Boolean)
		Get
			Return Me._Strava
		End Get
		Set
			' Same equality rule as FAKULTATIVNI: True over True is skipped, and any change
			' between Nothing, True and False is written.
			If (Me._Strava.Equals(value) = false) Then
				Me._Strava = value
			End If
		End Set
	End Property
End Class
