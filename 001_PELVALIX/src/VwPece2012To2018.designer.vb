Option Strict Off
Option Explicit On

Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


<Table(Name:="dbo.vwPece2012")>  _
Public Class VwPece2012
	
	Private _Klient As Integer
	
	Private _Datum As Nullable(Of Date)
	
	Private _POCET As Nullable(Of Decimal)
	
	Private _Jednotka As String
	
	Private _FORMA As Integer
	
	Private _NAZEV As String
	
	Private _FAKULTATIVNI As Boolean
	
	Private _VYHLASKOVA_KATEGORIE As Nullable(Of Integer)
	
	Private _Jezdarma As Integer
	
	Private _OBEDOVY As Boolean
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klient", Storage:="_Klient", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Klient() As Integer
		Get
			Return Me._Klient
		End Get
		Set
			If ((Me._Klient = value)  _
						= false) Then
				Me._Klient = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datum", Storage:="_Datum", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Datum() As Nullable(Of Date)
		Get
			Return Me._Datum
		End Get
		Set
			If (Me._Datum.Equals(value) = false) Then
				Me._Datum = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="SmallMoney", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property POCET() As Nullable(Of Decimal)
		Get
			Return Me._POCET
		End Get
		Set
			If (Me._POCET.Equals(value) = false) Then
				Me._POCET = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="jednotka", Storage:="_Jednotka", DbType:="NVarChar(10)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Jednotka() As String
		Get
			Return Me._Jednotka
		End Get
		Set
			If (String.Equals(Me._Jednotka, value) = false) Then
				Me._Jednotka = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FORMA", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property FORMA() As Integer
		Get
			Return Me._FORMA
		End Get
		Set
			If ((Me._FORMA = value)  _
						= false) Then
				Me._FORMA = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property FAKULTATIVNI() As Boolean
		Get
			Return Me._FAKULTATIVNI
		End Get
		Set
			If ((Me._FAKULTATIVNI = value)  _
						= false) Then
				Me._FAKULTATIVNI = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYHLASKOVA_KATEGORIE", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property VYHLASKOVA_KATEGORIE() As Nullable(Of Integer)
		Get
			Return Me._VYHLASKOVA_KATEGORIE
		End Get
		Set
			If (Me._VYHLASKOVA_KATEGORIE.Equals(value) = false) Then
				Me._VYHLASKOVA_KATEGORIE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="jezdarma", Storage:="_Jezdarma", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Jezdarma() As Integer
		Get
			Return Me._Jezdarma
		End Get
		Set
			If ((Me._Jezdarma = value)  _
						= false) Then
				Me._Jezdarma = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDOVY", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property OBEDOVY() As Boolean
		Get
			Return Me._OBEDOVY
		End Get
		Set
			If ((Me._OBEDOVY = value)  _
						= false) Then
				Me._OBEDOVY = value
			End If
		End Set
	End Property
End Class

<Table(Name:="dbo.vwPece2013")>  _
Public Class VwPece2013
	
	Private _Klient As Integer
	
	Private _Datum As Nullable(Of Date)
	
	Private _POCET As Nullable(Of Decimal)
	
	Private _Jednotka As String
	
	Private _FORMA As Integer
	
	Private _NAZEV As String
	
	Private _FAKULTATIVNI As Boolean
	
	Private _VYHLASKOVA_KATEGORIE As Nullable(Of Integer)
	
	Private _Jezdarma As Integer
	
	Private _OBEDOVY As Boolean
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klient", Storage:="_Klient", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Klient() As Integer
		Get
			Return Me._Klient
		End Get
		Set
			If ((Me._Klient = value)  _
						= false) Then
				Me._Klient = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datum", Storage:="_Datum", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Datum() As Nullable(Of Date)
		Get
			Return Me._Datum
		End Get
		Set
			If (Me._Datum.Equals(value) = false) Then
				Me._Datum = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="SmallMoney", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property POCET() As Nullable(Of Decimal)
		Get
			Return Me._POCET
		End Get
		Set
			If (Me._POCET.Equals(value) = false) Then
				Me._POCET = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="jednotka", Storage:="_Jednotka", DbType:="NVarChar(10)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Jednotka() As String
		Get
			Return Me._Jednotka
		End Get
		Set
			If (String.Equals(Me._Jednotka, value) = false) Then
				Me._Jednotka = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FORMA", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property FORMA() As Integer
		Get
			Return Me._FORMA
		End Get
		Set
			If ((Me._FORMA = value)  _
						= false) Then
				Me._FORMA = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property FAKULTATIVNI() As Boolean
		Get
			Return Me._FAKULTATIVNI
		End Get
		Set
			If ((Me._FAKULTATIVNI = value)  _
						= false) Then
				Me._FAKULTATIVNI = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYHLASKOVA_KATEGORIE", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property VYHLASKOVA_KATEGORIE() As Nullable(Of Integer)
		Get
			Return Me._VYHLASKOVA_KATEGORIE
		End Get
		Set
			If (Me._VYHLASKOVA_KATEGORIE.Equals(value) = false) Then
				Me._VYHLASKOVA_KATEGORIE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="jezdarma", Storage:="_Jezdarma", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Jezdarma() As Integer
		Get
			Return Me._Jezdarma
		End Get
		Set
			If ((Me._Jezdarma = value)  _
						= false) Then
				Me._Jezdarma = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDOVY", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property OBEDOVY() As Boolean
		Get
			Return Me._OBEDOVY
		End Get
		Set
			If ((Me._OBEDOVY = value)  _
						= false) Then
				Me._OBEDOVY = value
			End If
		End Set
	End Property
End Class

<Table(Name:="dbo.vwPece2014")>  _
Public Class VwPece2014
	
	Private _Klient As Integer
	
	Private _Datum As Nullable(Of Date)
	
	Private _POCET As Nullable(Of Decimal)
	
	Private _Jednotka As String
	
	Private _FORMA As Integer
	
	Private _NAZEV As String
	
	Private _FAKULTATIVNI As Boolean
	
	Private _VYHLASKOVA_KATEGORIE As Nullable(Of Integer)
	
	Private _Jezdarma As Integer
	
	Private _OBEDOVY As Boolean
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klient", Storage:="_Klient", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Klient() As Integer
		Get
			Return Me._Klient
		End Get
		Set
			If ((Me._Klient = value)  _
						= false) Then
				Me._Klient = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datum", Storage:="_Datum", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Datum() As Nullable(Of Date)
		Get
			Return Me._Datum
		End Get
		Set
			If (Me._Datum.Equals(value) = false) Then
				Me._Datum = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="SmallMoney", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property POCET() As Nullable(Of Decimal)
		Get
			Return Me._POCET
		End Get
		Set
			If (Me._POCET.Equals(value) = false) Then
				Me._POCET = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="jednotka", Storage:="_Jednotka", DbType:="NVarChar(10)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Jednotka() As String
		Get
			Return Me._Jednotka
		End Get
		Set
			If (String.Equals(Me._Jednotka, value) = false) Then
				Me._Jednotka = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FORMA", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property FORMA() As Integer
		Get
			Return Me._FORMA
		End Get
		Set
			If ((Me._FORMA = value)  _
						= false) Then
				Me._FORMA = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property FAKULTATIVNI() As Boolean
		Get
			Return Me._FAKULTATIVNI
		End Get
		Set
			If ((Me._FAKULTATIVNI = value)  _
						= false) Then
				Me._FAKULTATIVNI = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYHLASKOVA_KATEGORIE", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property VYHLASKOVA_KATEGORIE() As Nullable(Of Integer)
		Get
			Return Me._VYHLASKOVA_KATEGORIE
		End Get
		Set
			If (Me._VYHLASKOVA_KATEGORIE.Equals(value) = false) Then
				Me._VYHLASKOVA_KATEGORIE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="jezdarma", Storage:="_Jezdarma", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Jezdarma() As Integer
		Get
			Return Me._Jezdarma
		End Get
		Set
			If ((Me._Jezdarma = value)  _
						= false) Then
				Me._Jezdarma = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDOVY", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property OBEDOVY() As Boolean
		Get
			Return Me._OBEDOVY
		End Get
		Set
			If ((Me._OBEDOVY = value)  _
						= false) Then
				Me._OBEDOVY = value
			End If
		End Set
	End Property
End Class

<Table(Name:="dbo.vwPece2015")>  _
Public Class VwPece2015
	
	Private _Klient As Integer
	
	Private _Datum As Nullable(Of Date)
	
	Private _POCET As Nullable(Of Decimal)
	
	Private _Jednotka As String
	
	Private _FORMA As Integer
	
	Private _NAZEV As String
	
	Private _FAKULTATIVNI As Boolean
	
	Private _VYHLASKOVA_KATEGORIE As Nullable(Of Integer)
	
	Private _Jezdarma As Integer
	
	Private _OBEDOVY As Boolean
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klient", Storage:="_Klient", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Klient() As Integer
		Get
			Return Me._Klient
		End Get
		Set
			If ((Me._Klient = value)  _
						= false) Then
				Me._Klient = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datum", Storage:="_Datum", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Datum() As Nullable(Of Date)
		Get
			Return Me._Datum
		End Get
		Set
			If (Me._Datum.Equals(value) = false) Then
				Me._Datum = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="SmallMoney", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property POCET() As Nullable(Of Decimal)
		Get
			Return Me._POCET
		End Get
		Set
			If (Me._POCET.Equals(value) = false) Then
				Me._POCET = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="jednotka", Storage:="_Jednotka", DbType:="NVarChar(10)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Jednotka() As String
		Get
			Return Me._Jednotka
		End Get
		Set
			If (String.Equals(Me._Jednotka, value) = false) Then
				Me._Jednotka = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FORMA", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property FORMA() As Integer
		Get
			Return Me._FORMA
		End Get
		Set
			If ((Me._FORMA = value)  _
						= false) Then
				Me._FORMA = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property FAKULTATIVNI() As Boolean
		Get
			Return Me._FAKULTATIVNI
		End Get
		Set
			If ((Me._FAKULTATIVNI = value)  _
						= false) Then
				Me._FAKULTATIVNI = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYHLASKOVA_KATEGORIE", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property VYHLASKOVA_KATEGORIE() As Nullable(Of Integer)
		Get
			Return Me._VYHLASKOVA_KATEGORIE
		End Get
		Set
			If (Me._VYHLASKOVA_KATEGORIE.Equals(value) = false) Then
				Me._VYHLASKOVA_KATEGORIE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="jezdarma", Storage:="_Jezdarma", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Jezdarma() As Integer
		Get
			Return Me._Jezdarma
		End Get
		Set
			If ((Me._Jezdarma = value)  _
						= false) Then
				Me._Jezdarma = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDOVY", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property OBEDOVY() As Boolean
		Get
			Return Me._OBEDOVY
		End Get
		Set
			If ((Me._OBEDOVY = value)  _
						= false) Then
				Me._OBEDOVY = value
			End If
		End Set
	End Property
End Class

<Table(Name:="dbo.vwPece2016")>  _
Public Class VwPece2016
	
	Private _Klient As Integer
	
	Private _Datum As Nullable(Of Date)
	
	Private _POCET As Nullable(Of Decimal)
	
	Private _Jednotka As String
	
	Private _FORMA As Integer
	
	Private _NAZEV As String
	
	Private _FAKULTATIVNI As Boolean
	
	Private _VYHLASKOVA_KATEGORIE As Nullable(Of Integer)
	
	Private _Jezdarma As Integer
	
	Private _OBEDOVY As Boolean
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klient", Storage:="_Klient", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Klient() As Integer
		Get
			Return Me._Klient
		End Get
		Set
			If ((Me._Klient = value)  _
						= false) Then
				Me._Klient = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datum", Storage:="_Datum", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Datum() As Nullable(Of Date)
		Get
			Return Me._Datum
		End Get
		Set
			If (Me._Datum.Equals(value) = false) Then
				Me._Datum = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="SmallMoney", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property POCET() As Nullable(Of Decimal)
		Get
			Return Me._POCET
		End Get
		Set
			If (Me._POCET.Equals(value) = false) Then
				Me._POCET = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="jednotka", Storage:="_Jednotka", DbType:="NVarChar(10)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Jednotka() As String
		Get
			Return Me._Jednotka
		End Get
		Set
			If (String.Equals(Me._Jednotka, value) = false) Then
				Me._Jednotka = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FORMA", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property FORMA() As Integer
		Get
			Return Me._FORMA
		End Get
		Set
			If ((Me._FORMA = value)  _
						= false) Then
				Me._FORMA = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property FAKULTATIVNI() As Boolean
		Get
			Return Me._FAKULTATIVNI
		End Get
		Set
			If ((Me._FAKULTATIVNI = value)  _
						= false) Then
				Me._FAKULTATIVNI = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYHLASKOVA_KATEGORIE", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property VYHLASKOVA_KATEGORIE() As Nullable(Of Integer)
		Get
			Return Me._VYHLASKOVA_KATEGORIE
		End Get
		Set
			If (Me._VYHLASKOVA_KATEGORIE.Equals(value) = false) Then
				Me._VYHLASKOVA_KATEGORIE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="jezdarma", Storage:="_Jezdarma", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Jezdarma() As Integer
		Get
			Return Me._Jezdarma
		End Get
		Set
			If ((Me._Jezdarma = value)  _
						= false) Then
				Me._Jezdarma = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDOVY", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property OBEDOVY() As Boolean
		Get
			Return Me._OBEDOVY
		End Get
		Set
			If ((Me._OBEDOVY = value)  _
						= false) Then
				Me._OBEDOVY = value
			End If
		End Set
	End Property
End Class

<Table(Name:="dbo.vwPece2017")>  _
Public Class VwPece2017
	
	Private _Klient As Integer
	
	Private _Datum As Nullable(Of Date)
	
	Private _POCET As Nullable(Of Decimal)
	
	Private _Jednotka As String
	
	Private _FORMA As Integer
	
	Private _NAZEV As String
	
	Private _FAKULTATIVNI As Boolean
	
	Private _VYHLASKOVA_KATEGORIE As Nullable(Of Integer)
	
	Private _Jezdarma As Integer
	
	Private _OBEDOVY As Boolean
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klient", Storage:="_Klient", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Klient() As Integer
		Get
			Return Me._Klient
		End Get
		Set
			If ((Me._Klient = value)  _
						= false) Then
				Me._Klient = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datum", Storage:="_Datum", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Datum() As Nullable(Of Date)
		Get
			Return Me._Datum
		End Get
		Set
			If (Me._Datum.Equals(value) = false) Then
				Me._Datum = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="SmallMoney", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property POCET() As Nullable(Of Decimal)
		Get
			Return Me._POCET
		End Get
		Set
			If (Me._POCET.Equals(value) = false) Then
				Me._POCET = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="jednotka", Storage:="_Jednotka", DbType:="NVarChar(10)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Jednotka() As String
		Get
			Return Me._Jednotka
		End Get
		Set
			If (String.Equals(Me._Jednotka, value) = false) Then
				Me._Jednotka = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FORMA", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property FORMA() As Integer
		Get
			Return Me._FORMA
		End Get
		Set
			If ((Me._FORMA = value)  _
						= false) Then
				Me._FORMA = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property FAKULTATIVNI() As Boolean
		Get
			Return Me._FAKULTATIVNI
		End Get
		Set
			If ((Me._FAKULTATIVNI = value)  _
						= false) Then
				Me._FAKULTATIVNI = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYHLASKOVA_KATEGORIE", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property VYHLASKOVA_KATEGORIE() As Nullable(Of Integer)
		Get
			Return Me._VYHLASKOVA_KATEGORIE
		End Get
		Set
			If (Me._VYHLASKOVA_KATEGORIE.Equals(value) = false) Then
				Me._VYHLASKOVA_KATEGORIE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="jezdarma", Storage:="_Jezdarma", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Jezdarma() As Integer
		Get
			Return Me._Jezdarma
		End Get
		Set
			If ((Me._Jezdarma = value)  _
						= false) Then
				Me._Jezdarma = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDOVY", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property OBEDOVY() As Boolean
		Get
			Return Me._OBEDOVY
		End Get
		Set
			If ((Me._OBEDOVY = value)  _
						= false) Then
				Me._OBEDOVY = value
			End If
		End Set
	End Property
End Class

<Table(Name:="dbo.vwPece2018")>  _
Public Class VwPece2018
	
	Private _Klient As Integer
	
	Private _Datum As Nullable(Of Date)
	
	Private _POCET As Nullable(Of Decimal)
	
	Private _Jednotka As String
	
	Private _FORMA As Integer
	
	Private _NAZEV As String
	
	Private _FAKULTATIVNI As Boolean
	
	Private _VYHLASKOVA_KATEGORIE As Nullable(Of Integer)
	
	Private _Jezdarma As Integer
	
	Private _OBEDOVY As Boolean
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klient", Storage:="_Klient", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Klient() As Integer
		Get
			Return Me._Klient
		End Get
		Set
			If ((Me._Klient = value)  _
						= false) Then
				Me._Klient = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datum", Storage:="_Datum", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Datum() As Nullable(Of Date)
		Get
			Return Me._Datum
		End Get
		Set
			If (Me._Datum.Equals(value) = false) Then
				Me._Datum = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="SmallMoney", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property POCET() As Nullable(Of Decimal)
		Get
			Return Me._POCET
		End Get
		Set
			If (Me._POCET.Equals(value) = false) Then
				Me._POCET = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="jednotka", Storage:="_Jednotka", DbType:="NVarChar(10)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Jednotka() As String
		Get
			Return Me._Jednotka
		End Get
		Set
			If (String.Equals(Me._Jednotka, value) = false) Then
				Me._Jednotka = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FORMA", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property FORMA() As Integer
		Get
			Return Me._FORMA
		End Get
		Set
			If ((Me._FORMA = value)  _
						= false) Then
				Me._FORMA = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property FAKULTATIVNI() As Boolean
		Get
			Return Me._FAKULTATIVNI
		End Get
		Set
			If ((Me._FAKULTATIVNI = value)  _
						= false) Then
				Me._FAKULTATIVNI = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYHLASKOVA_KATEGORIE", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property VYHLASKOVA_KATEGORIE() As Nullable(Of Integer)
		Get
			Return Me._VYHLASKOVA_KATEGORIE
		End Get
		Set
			If (Me._VYHLASKOVA_KATEGORIE.Equals(value) = false) Then
				Me._VYHLASKOVA_KATEGORIE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="jezdarma", Storage:="_Jezdarma", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Jezdarma() As Integer
		Get
			Return Me._Jezdarma
		End Get
		Set
			If ((Me._Jezdarma = value)  _
						= false) Then
				Me._Jezdarma = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDOVY", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property OBEDOVY() As Boolean
		Get
			Return Me._OBEDOVY
		End Get
		Set
			If ((Me._OBEDOVY = value)  _
						= false) Then
				Me._OBEDOVY = value
			End If
		End Set
	End Property
End Class
