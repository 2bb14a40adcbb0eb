Option Strict Off
Option Explicit On



Partial Public Class SpPrintStiznostiSeznamResult
	
	Private _ID As Nullable(Of Integer)
	
	Private _DATUMSTIZNOSTI As Nullable(Of Date)
	
	Private _STEZOVATEL As String
	
	Private _PRIJAL As String
	
	Private _VYRIZUJE As String
	
	Private _DATUMVYRIZENI As Nullable(Of Date)
	
	Private _ZPUSOBOBEZNAMENISTEZOVATELE As String
	
	Private _TYP As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
	Public Property ID() As Nullable(Of Integer)
		Get
			Return Me._ID
		End Get
		Set
			If (Me._ID.Equals(value) = false) Then
				Me._ID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMSTIZNOSTI", DbType:="DateTime")>  _
	Public Property DATUMSTIZNOSTI() As Nullable(Of Date)
		Get
			Return Me._DATUMSTIZNOSTI
		End Get
		Set
			If (Me._DATUMSTIZNOSTI.Equals(value) = false) Then
				Me._DATUMSTIZNOSTI = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STEZOVATEL", DbType:="VarChar(128)")>  _
	Public Property STEZOVATEL() As String
		Get
			Return Me._STEZOVATEL
		End Get
		Set
			If (String.Equals(Me._STEZOVATEL, value) = false) Then
				Me._STEZOVATEL = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJAL", DbType:="NVarChar(36)")>  _
	Public Property PRIJAL() As String
		Get
			Return Me._PRIJAL
		End Get
		Set
			If (String.Equals(Me._PRIJAL, value) = false) Then
				Me._PRIJAL = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYRIZUJE", DbType:="NVarChar(36)")>  _
	Public Property VYRIZUJE() As String
		Get
			Return Me._VYRIZUJE
		End Get
		Set
			If (String.Equals(Me._VYRIZUJE, value) = false) Then
				Me._VYRIZUJE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMVYRIZENI", DbType:="DateTime")>  _
	Public Property DATUMVYRIZENI() As Nullable(Of Date)
		Get
			Return Me._DATUMVYRIZENI
		End Get
		Set
			If (Me._DATUMVYRIZENI.Equals(value) = false) Then
				Me._DATUMVYRIZENI = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZPUSOBOBEZNAMENISTEZOVATELE", DbType:="VarChar(128)")>  _
	Public Property ZPUSOBOBEZNAMENISTEZOVATELE() As String
		Get
			Return Me._ZPUSOBOBEZNAMENISTEZOVATELE
		End Get
		Set
			If (String.Equals(Me._ZPUSOBOBEZNAMENISTEZOVATELE, value) = false) Then
				Me._ZPUSOBOBEZNAMENISTEZOVATELE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYP", DbType:="VarChar(10)")>  _
	Public Property TYP() As String
		Get
			Return Me._TYP
		End Get
		Set
			If (String.Equals(Me._TYP, value) = false) Then
				Me._TYP = value
			End If
		End Set
	End Property
End Class

Partial Public Class SpPrintStiznostiSeznamOznacenymResult
	
	Private _ID As Nullable(Of Integer)
	
	Private _DATUMSTIZNOSTI As Nullable(Of Date)
	
	Private _STEZOVATEL As String
	
	Private _PRIJAL As String
	
	Private _VYRIZUJE As String
	
	Private _DATUMVYRIZENI As Nullable(Of Date)
	
	Private _ZPUSOBOBEZNAMENISTEZOVATELE As String
	
	Private _TYP As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
	Public Property ID() As Nullable(Of Integer)
		Get
			Return Me._ID
		End Get
		Set
			If (Me._ID.Equals(value) = false) Then
				Me._ID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMSTIZNOSTI", DbType:="DateTime")>  _
	Public Property DATUMSTIZNOSTI() As Nullable(Of Date)
		Get
			Return Me._DATUMSTIZNOSTI
		End Get
		Set
			If (Me._DATUMSTIZNOSTI.Equals(value) = false) Then
				Me._DATUMSTIZNOSTI = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STEZOVATEL", DbType:="VarChar(128)")>  _
	Public Property STEZOVATEL() As String
		Get
			Return Me._STEZOVATEL
		End Get
		Set
			If (String.Equals(Me._STEZOVATEL, value) = false) Then
				Me._STEZOVATEL = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJAL", DbType:="NVarChar(36)")>  _
	Public Property PRIJAL() As String
		Get
			Return Me._PRIJAL
		End Get
		Set
			If (String.Equals(Me._PRIJAL, value) = false) Then
				Me._PRIJAL = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYRIZUJE", DbType:="NVarChar(36)")>  _
	Public Property VYRIZUJE() As String
		Get
			Return Me._VYRIZUJE
		End Get
		Set
			If (String.Equals(Me._VYRIZUJE, value) = false) Then
				Me._VYRIZUJE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMVYRIZENI", DbType:="DateTime")>  _
	Public Property DATUMVYRIZENI() As Nullable(Of Date)
		Get
			Return Me._DATUMVYRIZENI
		End Get
		Set
			If (Me._DATUMVYRIZENI.Equals(value) = false) Then
				Me._DATUMVYRIZENI = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZPUSOBOBEZNAMENISTEZOVATELE", DbType:="VarChar(128)")>  _
	Public Property ZPUSOBOBEZNAMENISTEZOVATELE() As String
		Get
			Return Me._ZPUSOBOBEZNAMENISTEZOVATELE
		End Get
		Set
			If (String.Equals(Me._ZPUSOBOBEZNAMENISTEZOVATELE, value) = false) Then
				Me._ZPUSOBOBEZNAMENISTEZOVATELE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYP", DbType:="VarChar(10)")>  _
	Public Property TYP() As String
		Get
			Return Me._TYP
		End Get
		Set
			If (String.Equals(Me._TYP, value) = false) Then
				Me._TYP = value
			End If
		End Set
	End Property
End Class

Partial Public Class SpPrintStravenkyResult
	
	Private _ID As Nullable(Of Integer)
	
	Private _Prajm As String
	
	Private _Datum As Nullable(Of Date)
	
	Private _DIETA As String
	
	Private _Nazev As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
	Public Property ID() As Nullable(Of Integer)
		Get
			Return Me._ID
		End Get
		Set
			If (Me._ID.Equals(value) = false) Then
				Me._ID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(101)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datum", Storage:="_Datum", DbType:="DateTime")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIETA", DbType:="VarChar(50)")>  _
	Public Property DIETA() As String
		Get
			Return Me._DIETA
		End Get
		Set
			If (String.Equals(Me._DIETA, value) = false) Then
				Me._DIETA = value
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

Partial Public Class SpPrintTrzbySkutecneVsMaximalniResult
	
	Private _NAZEV As String
	
	Private _PočEt As Nullable(Of Decimal)
	
	Private _SkutečNáCena As Nullable(Of Decimal)
	
	Private _CelkemSkutečNě As Nullable(Of Decimal)
	
	Private _Max_Cena As Nullable(Of Decimal)
	
	Private _CelkemMaximáLně As Nullable(Of Decimal)
	
	Private _RozdíL As Nullable(Of Decimal)
	
	Public Sub New()
		MyBase.New
	End Sub
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Počet", Storage:="_PočEt", DbType:="Money")>  _
	Public Property PočEt() As Nullable(Of Decimal)
		Get
			Return Me._PočEt
		End Get
		Set
			If (Me._PočEt.Equals(value) = false) Then
				Me._PočEt = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Skutečná cena", Storage:="_SkutečNáCena", DbType:="Money")>  _
	Public Property SkutečNáCena() As Nullable(Of Decimal)
		Get
			Return Me._SkutečNáCena
		End Get
		Set
			If (Me._SkutečNáCena.Equals(value) = false) Then
				Me._SkutečNáCena = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Celkem skutečně", Storage:="_CelkemSkutečNě", DbType:="Money")>  _
	Public Property CelkemSkutečNě() As Nullable(Of Decimal)
		Get
			Return Me._CelkemSkutečNě
		End Get
		Set
			If (Me._CelkemSkutečNě.Equals(value) = false) Then
				Me._CelkemSkutečNě = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Max. cena", Storage:="_Max_Cena", DbType:="Money")>  _
	Public Property Max_Cena() As Nullable(Of Decimal)
		Get
			Return Me._Max_Cena
		End Get
		Set
			If (Me._Max_Cena.Equals(value) = false) Then
				Me._Max_Cena = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Celkem maximálně", Storage:="_CelkemMaximáLně", DbType:="Money")>  _
	Public Property CelkemMaximáLně() As Nullable(Of Decimal)
		Get
			Return Me._CelkemMaximáLně
		End Get
		Set
			If (Me._CelkemMaximáLně.Equals(value) = false) Then
				Me._CelkemMaximáLně = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Rozdíl", Storage:="_RozdíL", DbType:="Money")>  _
	Public Property RozdíL() As Nullable(Of Decimal)
		Get
			Return Me._RozdíL
		End Get
		Set
			If (Me._RozdíL.Equals(value) = false) Then
				Me._RozdíL = value
			End If
		End Set
	End Property
End Class

Partial Public Class SpPrintTrzbySkutecneVsMaximalniKlientiResult
	
	Private _KLIENT As String
	
	Private _KLIENT_ID As Nullable(Of Integer)
	
	Private _NAZEV As String
	
	Private _PočEt As Nullable(Of Decimal)
	
	Private _SkutečNáCena As Nullable(Of Decimal)
	
	Private _CelkemSkutečNě As Nullable(Of Decimal)
	
	Private _Max_Cena As Nullable(Of Decimal)
	
	Private _CelkemMaximáLně As Nullable(Of Decimal)
	
	Private _RozdíL As Nullable(Of Decimal)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="NVarChar(36)")>  _
	Public Property KLIENT() As String
		Get
			Return Me._KLIENT
		End Get
		Set
			If (String.Equals(Me._KLIENT, value) = false) Then
				Me._KLIENT = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT_ID", DbType:="Int")>  _
	Public Property KLIENT_ID() As Nullable(Of Integer)
		Get
			Return Me._KLIENT_ID
		End Get
		Set
			If (Me._KLIENT_ID.Equals(value) = false) Then
				Me._KLIENT_ID = value
			End If
		End Set
	End Property
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Počet", Storage:="_PočEt", DbType:="Money")>  _
	Public Property PočEt() As Nullable(Of Decimal)
		Get
			Return Me._PočEt
		End Get
		Set
			If (Me._PočEt.Equals(value) = false) Then
				Me._PočEt = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Skutečná cena", Storage:="_SkutečNáCena", DbType:="Money")>  _
	Public Property SkutečNáCena() As Nullable(Of Decimal)
		Get
			Return Me._SkutečNáCena
		End Get
		Set
			If (Me._SkutečNáCena.Equals(value) = false) Then
				Me._SkutečNáCena = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Celkem skutečně", Storage:="_CelkemSkutečNě", DbType:="Money")>  _
	Public Property CelkemSkutečNě() As Nullable(Of Decimal)
		Get
			Return Me._CelkemSkutečNě
		End Get
		Set
			If (Me._CelkemSkutečNě.Equals(value) = false) Then
				Me._CelkemSkutečNě = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Max. cena", Storage:="_Max_Cena", DbType:="Money")>  _
	Public Property Max_Cena() As Nullable(Of Decimal)
		Get
			Return Me._Max_Cena
		End Get
		Set
			If (Me._Max_Cena.Equals(value) = false) Then
				Me._Max_Cena = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Celkem maximálně", Storage:="_CelkemMaximáLně", DbType:="Money")>  _
	Public Property CelkemMaximáLně() As Nullable(Of Decimal)
		Get
			Return Me._CelkemMaximáLně
		End Get
		Set
			If (Me._CelkemMaximáLně.Equals(value) = false) Then
				Me._CelkemMaximáLně = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Rozdíl", Storage:="_RozdíL", DbType:="Money")>  _
	Public Property RozdíL() As Nullable(Of Decimal)
		Get
			Return Me._RozdíL
		End Get
		Set
			If (Me._RozdíL.Equals(value) = false) Then
				Me._RozdíL = value
			End If
		End Set
	End Property
End Class

Partial Public Class SpPrintVzdelavaniResult
	
	Private _PRAJM As String
	
	Private _DATUM As Nullable(Of Date)
	
	Private _VZDELAVANI As String
	
	Private _FORMA As String
	
	Private _HODINY As Nullable(Of Decimal)
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>  _
	Public Property DATUM() As Nullable(Of Date)
		Get
			Return Me._DATUM
		End Get
		Set
			If (Me._DATUM.Equals(value) = false) Then
				Me._DATUM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VZDELAVANI", DbType:="VarChar(128)")>  _
	Public Property VZDELAVANI() As String
		Get
			Return Me._VZDELAVANI
		End Get
		Set
			If (String.Equals(Me._VZDELAVANI, value) = false) Then
				Me._VZDELAVANI = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FORMA", DbType:="VarChar(62)")>  _
	Public Property FORMA() As String
		Get
			Return Me._FORMA
		End Get
		Set
			If (String.Equals(Me._FORMA, value) = false) Then
				Me._FORMA = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HODINY", DbType:="Decimal(9,2)")>  _
	Public Property HODINY() As Nullable(Of Decimal)
		Get
			Return Me._HODINY
		End Get
		Set
			If (Me._HODINY.Equals(value) = false) Then
				Me._HODINY = value
			End If
		End Set
	End Property
End Class

Partial Public Class SpPrintZamkyKlientResult
	
	Private _KLIENT As String
	
	Private _Xuser As String
	
	Private _Host As String
	
	Private _Old_from As Nullable(Of Date)
	
	Private _Old_to As Nullable(Of Date)
	
	Private _New_from As Nullable(Of Date)
	
	Private _New_to As Nullable(Of Date)
	
	Private _Changed As Nullable(Of Date)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="NVarChar(36)")>  _
	Public Property KLIENT() As String
		Get
			Return Me._KLIENT
		End Get
		Set
			If (String.Equals(Me._KLIENT, value) = false) Then
				Me._KLIENT = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="xuser", Storage:="_Xuser", DbType:="VarChar(128)")>  _
	Public Property Xuser() As String
		Get
			Return Me._Xuser
		End Get
		Set
			If (String.Equals(Me._Xuser, value) = false) Then
				Me._Xuser = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="host", Storage:="_Host", DbType:="VarChar(128)")>  _
	Public Property Host() As String
		Get
			Return Me._Host
		End Get
		Set
			If (String.Equals(Me._Host, value) = false) Then
				Me._Host = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="old_from", Storage:="_Old_from", DbType:="DateTime")>  _
	Public Property Old_from() As Nullable(Of Date)
		Get
			Return Me._Old_from
		End Get
		Set
			If (Me._Old_from.Equals(value) = false) Then
				Me._Old_from = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="old_to", Storage:="_Old_to", DbType:="DateTime")>  _
	Public Property Old_to() As Nullable(Of Date)
		Get
			Return Me._Old_to
		End Get
		Set
			If (Me._Old_to.Equals(value) = false) Then
				Me._Old_to = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="new_from", Storage:="_New_from", DbType:="DateTime")>  _
	Public Property New_from() As Nullable(Of Date)
		Get
			Return Me._New_from
		End Get
		Set
			If (Me._New_from.Equals(value) = false) Then
				Me._New_from = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="new_to", Storage:="_New_to", DbType:="DateTime")>  _
	Public Property New_to() As Nullable(Of Date)
		Get
			Return Me._New_to
		End Get
		Set
			If (Me._New_to.Equals(value) = false) Then
				Me._New_to = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="changed", Storage:="_Changed", DbType:="DateTime")>  _
	Public Property Changed() As Nullable(Of Date)
		Get
			Return Me._Changed
		End Get
		Set
			If (Me._Changed.Equals(value) = false) Then
				Me._Changed = value
			End If
		End Set
	End Property
End Class

Partial Public Class SpPrumernyVekKlientuResult
	
	Private _OKRSEK As String
	
	Private _PRUMVEK As Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="NVarChar(25)")>  _
	Public Property OKRSEK() As String
		Get
			Return Me._OKRSEK
		End Get
		Set
			If (String.Equals(Me._OKRSEK, value) = false) Then
				Me._OKRSEK = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRUMVEK", DbType:="Int")>  _
	Public Property PRUMVEK() As Nullable(Of Integer)
		Get
			Return Me._PRUMVEK
		End Get
		Set
			If (Me._PRUMVEK.Equals(value) = false) Then
				Me._PRUMVEK = value
			End If
		End Set
	End Property
End Class

Partial Public Class SpPS9BeginCilSkupinyResult
	
	Private _ID As Nullable(Of Integer)
	
	Private _NáZev As String
	
	Private _NabíZet As Nullable(Of Boolean)
	
	Private _VýChozí As Nullable(Of Boolean)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
	Public Property ID() As Nullable(Of Integer)
		Get
			Return Me._ID
		End Get
		Set
			If (Me._ID.Equals(value) = false) Then
				Me._ID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="NVarChar(128)")>  _
	Public Property NáZev() As String
		Get
			Return Me._NáZev
		End Get
		Set
			If (String.Equals(Me._NáZev, value) = false) Then
				Me._NáZev = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Nabízet", Storage:="_NabíZet", DbType:="Bit")>  _
	Public Property NabíZet() As Nullable(Of Boolean)
		Get
			Return Me._NabíZet
		End Get
		Set
			If (Me._NabíZet.Equals(value) = false) Then
				Me._NabíZet = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Výchozí", Storage:="_VýChozí", DbType:="Bit")>  _
	Public Property VýChozí() As Nullable(Of Boolean)
		Get
			Return Me._VýChozí
		End Get
		Set
			If (Me._VýChozí.Equals(value) = false) Then
				Me._VýChozí = value
			End If
		End Set
	End Property
End Class

Partial Public Class SpPS9BeginKontaktyResult
	
	Private _Klient As String
	
	Private _KLIENT_ID As Nullable(Of Integer)
	
	Private _ID As Nullable(Of Integer)
	
	Private _PříJmení As String
	
	Private _JméNo As String
	
	Private _Telefon As String
	
	Private _Telefon2 As String
	
	Private _Mobil As String
	
	Private _Email As String
	
	Private _Ulice As String
	
	Private _MěSto As String
	
	Private _TypKontaktu As String
	
	Private _NáZevVztahu As String
	
	Private _JeVýChozí_ As String
	
	Private _ANONYM As Nullable(Of Boolean)
	
	Private _PSEUDO As Nullable(Of Boolean)
	
	Private _Informace As String
	
	Private _INFORMOVAT As Nullable(Of Boolean)
	
	Private _Heslo As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Klient", DbType:="NVarChar(36)")>  _
	Public Property Klient() As String
		Get
			Return Me._Klient
		End Get
		Set
			If (String.Equals(Me._Klient, value) = false) Then
				Me._Klient = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT_ID", DbType:="Int")>  _
	Public Property KLIENT_ID() As Nullable(Of Integer)
		Get
			Return Me._KLIENT_ID
		End Get
		Set
			If (Me._KLIENT_ID.Equals(value) = false) Then
				Me._KLIENT_ID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
	Public Property ID() As Nullable(Of Integer)
		Get
			Return Me._ID
		End Get
		Set
			If (Me._ID.Equals(value) = false) Then
				Me._ID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Příjmení", Storage:="_PříJmení", DbType:="NVarChar(20)")>  _
	Public Property PříJmení() As String
		Get
			Return Me._PříJmení
		End Get
		Set
			If (String.Equals(Me._PříJmení, value) = false) Then
				Me._PříJmení = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Jméno", Storage:="_JméNo", DbType:="NVarChar(15)")>  _
	Public Property JméNo() As String
		Get
			Return Me._JméNo
		End Get
		Set
			If (String.Equals(Me._JméNo, value) = false) Then
				Me._JméNo = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Telefon", DbType:="NVarChar(30)")>  _
	Public Property Telefon() As String
		Get
			Return Me._Telefon
		End Get
		Set
			If (String.Equals(Me._Telefon, value) = false) Then
				Me._Telefon = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Telefon 2", Storage:="_Telefon2", DbType:="NVarChar(20)")>  _
	Public Property Telefon2() As String
		Get
			Return Me._Telefon2
		End Get
		Set
			If (String.Equals(Me._Telefon2, value) = false) Then
				Me._Telefon2 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Mobil", DbType:="NVarChar(20)")>  _
	Public Property Mobil() As String
		Get
			Return Me._Mobil
		End Get
		Set
			If (String.Equals(Me._Mobil, value) = false) Then
				Me._Mobil = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Email", DbType:="VarChar(50)")>  _
	Public Property Email() As String
		Get
			Return Me._Email
		End Get
		Set
			If (String.Equals(Me._Email, value) = false) Then
				Me._Email = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ulice", DbType:="NVarChar(40)")>  _
	Public Property Ulice() As String
		Get
			Return Me._Ulice
		End Get
		Set
			If (String.Equals(Me._Ulice, value) = false) Then
				Me._Ulice = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Město", Storage:="_MěSto", DbType:="NVarChar(50)")>  _
	Public Property MěSto() As String
		Get
			Return Me._MěSto
		End Get
		Set
			If (String.Equals(Me._MěSto, value) = false) Then
				Me._MěSto = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Typ kontaktu", Storage:="_TypKontaktu", DbType:="NVarChar(50)")>  _
	Public Property TypKontaktu() As String
		Get
			Return Me._TypKontaktu
		End Get
		Set
			If (String.Equals(Me._TypKontaktu, value) = false) Then
				Me._TypKontaktu = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název vztahu", Storage:="_NáZevVztahu", DbType:="NVarChar(20)")>  _
	Public Property NáZevVztahu() As String
		Get
			Return Me._NáZevVztahu
		End Get
		Set
			If (String.Equals(Me._NáZevVztahu, value) = false) Then
				Me._NáZevVztahu = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Je výchozí?", Storage:="_JeVýChozí_", DbType:="VarChar(3)")>  _
	Public Property JeVýChozí_() As String
		Get
			Return Me._JeVýChozí_
		End Get
		Set
			If (String.Equals(Me._JeVýChozí_, value) = false) Then
				Me._JeVýChozí_ = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ANONYM", DbType:="Bit")>  _
	Public Property ANONYM() As Nullable(Of Boolean)
		Get
			Return Me._ANONYM
		End Get
		Set
			If (Me._ANONYM.Equals(value) = false) Then
				Me._ANONYM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSEUDO", DbType:="Bit")>  _
	Public Property PSEUDO() As Nullable(Of Boolean)
		Get
			Return Me._PSEUDO
		End Get
		Set
			If (Me._PSEUDO.Equals(value) = false) Then
				Me._PSEUDO = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Informace", DbType:="VarChar(7)")>  _
	Public Property Informace() As String
		Get
			Return Me._Informace
		End Get
		Set
			If (String.Equals(Me._Informace, value) = false) Then
				Me._Informace = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INFORMOVAT", DbType:="Bit")>  _
	Public Property INFORMOVAT() As Nullable(Of Boolean)
		Get
			Return Me._INFORMOVAT
		End Get
		Set
			If (Me._INFORMOVAT.Equals(value) = false) Then
				Me._INFORMOVAT = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Heslo", DbType:="VarChar(50)")>  _
	Public Property Heslo() As String
		Get
			Return Me._Heslo
		End Get
		Set
			If (String.Equals(Me._Heslo, value) = false) Then
				Me._Heslo = value
			End If
		End Set
	End Property
End Class
