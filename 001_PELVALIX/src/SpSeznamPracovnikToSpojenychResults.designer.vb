Option Strict Off
Option Explicit On


Public Class SpSeznamPracovnikNeodpracResult
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _Od As System.Nullable(Of Date)
	
	Private _Do As System.Nullable(Of Date)
	
	Private _Den As String
	
	Private _Hodin As System.Nullable(Of Decimal)
	
	Private _DůVod As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Od", DbType:="DateTime")>  _
	Public Property Od() As System.Nullable(Of Date)
		Get
			Return Me._Od
		End Get
		Set
			If (Me._Od.Equals(value) = false) Then
				Me._Od = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Do", Storage:="_Do", DbType:="DateTime")>  _
	Public Property [Do]() As System.Nullable(Of Date)
		Get
			Return Me._Do
		End Get
		Set
			If (Me._Do.Equals(value) = false) Then
				Me._Do = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Den", DbType:="NVarChar(39)")>  _
	Public Property Den() As String
		Get
			Return Me._Den
		End Get
		Set
			If (String.Equals(Me._Den, value) = false) Then
				Me._Den = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Hodin", DbType:="Money")>  _
	Public Property Hodin() As System.Nullable(Of Decimal)
		Get
			Return Me._Hodin
		End Get
		Set
			If (Me._Hodin.Equals(value) = false) Then
				Me._Hodin = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Důvod", Storage:="_DůVod", DbType:="VarChar(50)")>  _
	Public Property DůVod() As String
		Get
			Return Me._DůVod
		End Get
		Set
			If (String.Equals(Me._DůVod, value) = false) Then
				Me._DůVod = value
			End If
		End Set
	End Property
End Class

Public Class SpSeznamPracovnikSkoleniBOZPResult
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _NáZev As String
	
	Private _UkončEnoDne As System.Nullable(Of Date)
	
	Private _PoznáMka As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="VarChar(100)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Ukončeno dne", Storage:="_UkončEnoDne", DbType:="DateTime")>  _
	Public Property UkončEnoDne() As System.Nullable(Of Date)
		Get
			Return Me._UkončEnoDne
		End Get
		Set
			If (Me._UkončEnoDne.Equals(value) = false) Then
				Me._UkončEnoDne = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Poznámka", Storage:="_PoznáMka", DbType:="NText")>  _
	Public Property PoznáMka() As String
		Get
			Return Me._PoznáMka
		End Get
		Set
			If (String.Equals(Me._PoznáMka, value) = false) Then
				Me._PoznáMka = value
			End If
		End Set
	End Property
End Class

Public Class SpSeznamPracovnikSkolyResult
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _ŠKola As String
	
	Private _DatumUkončEní As System.Nullable(Of Date)
	
	Private _PoznáMka As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")> _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Škola", Storage:="_ŠKola", DbType:="VarChar(100)")> _
	Public Property ŠKola() As String
		Get
			Return Me._ŠKola
		End Get
		Set
			If (String.Equals(Me._ŠKola, value) = false) Then
				Me._ŠKola = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum ukončení", Storage:="_DatumUkončEní", DbType:="DateTime")> _
	Public Property DatumUkončEní() As System.Nullable(Of Date)
		Get
			Return Me._DatumUkončEní
		End Get
		Set
			If (Me._DatumUkončEní.Equals(value) = false) Then
				Me._DatumUkončEní = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Poznámka", Storage:="_PoznáMka", DbType:="NText")> _
	Public Property PoznáMka() As String
		Get
			Return Me._PoznáMka
		End Get
		Set
			If (String.Equals(Me._PoznáMka, value) = false) Then
				Me._PoznáMka = value
			End If
		End Set
	End Property
End Class

Public Class SpSeznamPracovnikSmenyVizualizaceResult
	
	Private _TYP As String
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _DATUMOD As System.Nullable(Of Date)
	
	Private _DATUMDO As System.Nullable(Of Date)
	
	Private _PRACOVNIK_ID As System.Nullable(Of Integer)
	
	Private _PRACOVNIK As String
	
	Private _POPIS As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYP", DbType:="VarChar(1)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMOD", DbType:="DateTime")>  _
	Public Property DATUMOD() As System.Nullable(Of Date)
		Get
			Return Me._DATUMOD
		End Get
		Set
			If (Me._DATUMOD.Equals(value) = false) Then
				Me._DATUMOD = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMDO", DbType:="DateTime")>  _
	Public Property DATUMDO() As System.Nullable(Of Date)
		Get
			Return Me._DATUMDO
		End Get
		Set
			If (Me._DATUMDO.Equals(value) = false) Then
				Me._DATUMDO = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK_ID", DbType:="Int")>  _
	Public Property PRACOVNIK_ID() As System.Nullable(Of Integer)
		Get
			Return Me._PRACOVNIK_ID
		End Get
		Set
			If (Me._PRACOVNIK_ID.Equals(value) = false) Then
				Me._PRACOVNIK_ID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="NVarChar(36)")>  _
	Public Property PRACOVNIK() As String
		Get
			Return Me._PRACOVNIK
		End Get
		Set
			If (String.Equals(Me._PRACOVNIK, value) = false) Then
				Me._PRACOVNIK = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POPIS", DbType:="VarChar(255)")>  _
	Public Property POPIS() As String
		Get
			Return Me._POPIS
		End Get
		Set
			If (String.Equals(Me._POPIS, value) = false) Then
				Me._POPIS = value
			End If
		End Set
	End Property
End Class

Public Class SpSeznamPracovnikuComboCheckSumResult1
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _PracovníK As String
	
	Private _Status As String
	
	Private _Os_číSlo As System.Nullable(Of Integer)
	
	Private _BARVA As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Pracovník", Storage:="_PracovníK", DbType:="NVarChar(36)")>  _
	Public Property PracovníK() As String
		Get
			Return Me._PracovníK
		End Get
		Set
			If (String.Equals(Me._PracovníK, value) = false) Then
				Me._PracovníK = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Status", DbType:="VarChar(8)")>  _
	Public Property Status() As String
		Get
			Return Me._Status
		End Get
		Set
			If (String.Equals(Me._Status, value) = false) Then
				Me._Status = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Os. číslo", Storage:="_Os_číSlo", DbType:="Int")>  _
	Public Property Os_číSlo() As System.Nullable(Of Integer)
		Get
			Return Me._Os_číSlo
		End Get
		Set
			If (Me._Os_číSlo.Equals(value) = false) Then
				Me._Os_číSlo = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BARVA", DbType:="Int")>  _
	Public Property BARVA() As System.Nullable(Of Integer)
		Get
			Return Me._BARVA
		End Get
		Set
			If (Me._BARVA.Equals(value) = false) Then
				Me._BARVA = value
			End If
		End Set
	End Property
End Class

Public Class SpSeznamPracovnikuComboCheckSumResult2
	
	Private _CHECK_SUM As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CHECK_SUM", DbType:="Int")> _
	Public Property CHECK_SUM() As System.Nullable(Of Integer)
		Get
			Return Me._CHECK_SUM
		End Get
		Set
			If (Me._CHECK_SUM.Equals(value) = false) Then
				Me._CHECK_SUM = value
			End If
		End Set
	End Property
End Class

Public Class SpSeznamPracovnikVzdelavaniResult
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _VZDELAVANI As System.Nullable(Of Integer)
	
	Private _Datum As System.Nullable(Of Date)
	
	Private _STAV_ID As System.Nullable(Of Short)
	
	Private _Stav As String
	
	Private _Forma As String
	
	Private _NáZev As String
	
	Private _Hodin As System.Nullable(Of Decimal)
	
	Private _ÚčAstníCi As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VZDELAVANI", DbType:="Int")>  _
	Public Property VZDELAVANI() As System.Nullable(Of Integer)
		Get
			Return Me._VZDELAVANI
		End Get
		Set
			If (Me._VZDELAVANI.Equals(value) = false) Then
				Me._VZDELAVANI = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="DateTime")>  _
	Public Property Datum() As System.Nullable(Of Date)
		Get
			Return Me._Datum
		End Get
		Set
			If (Me._Datum.Equals(value) = false) Then
				Me._Datum = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STAV_ID", DbType:="SmallInt")>  _
	Public Property STAV_ID() As System.Nullable(Of Short)
		Get
			Return Me._STAV_ID
		End Get
		Set
			If (Me._STAV_ID.Equals(value) = false) Then
				Me._STAV_ID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Stav", DbType:="VarChar(11)")>  _
	Public Property Stav() As String
		Get
			Return Me._Stav
		End Get
		Set
			If (String.Equals(Me._Stav, value) = false) Then
				Me._Stav = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Forma", DbType:="VarChar(62)")>  _
	Public Property Forma() As String
		Get
			Return Me._Forma
		End Get
		Set
			If (String.Equals(Me._Forma, value) = false) Then
				Me._Forma = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="VarChar(128)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Hodin", DbType:="Decimal(9,2)")>  _
	Public Property Hodin() As System.Nullable(Of Decimal)
		Get
			Return Me._Hodin
		End Get
		Set
			If (Me._Hodin.Equals(value) = false) Then
				Me._Hodin = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Účastníci", Storage:="_ÚčAstníCi", DbType:="Int")>  _
	Public Property ÚčAstníCi() As System.Nullable(Of Integer)
		Get
			Return Me._ÚčAstníCi
		End Get
		Set
			If (Me._ÚčAstníCi.Equals(value) = false) Then
				Me._ÚčAstníCi = value
			End If
		End Set
	End Property
End Class

Public Class SpSeznamPracovnikZdravotniProhlidkyResult
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _Datum As System.Nullable(Of Date)
	
	Private _Hotovo As System.Nullable(Of Boolean)
	
	Public Sub New()
		MyBase.New
	End Sub
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="DateTime")>  _
	Public Property Datum() As System.Nullable(Of Date)
		Get
			Return Me._Datum
		End Get
		Set
			If (Me._Datum.Equals(value) = false) Then
				Me._Datum = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Hotovo", DbType:="Bit")>  _
	Public Property Hotovo() As System.Nullable(Of Boolean)
		Get
			Return Me._Hotovo
		End Get
		Set
			If (Me._Hotovo.Equals(value) = false) Then
				Me._Hotovo = value
			End If
		End Set
	End Property
End Class

Public Class SpSeznamPujcenychVeciResult
	
	Private _Kod As String
	
	Private _Nazev As String
	
	Private _Pujcovne As System.Nullable(Of Decimal)
	
	Private _Pocet As System.Nullable(Of Decimal)
	
	Private _Celkem As System.Nullable(Of Decimal)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kod", Storage:="_Kod", DbType:="VarChar(10)")>  _
	Public Property Kod() As String
		Get
			Return Me._Kod
		End Get
		Set
			If (String.Equals(Me._Kod, value) = false) Then
				Me._Kod = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(50)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pujcovne", Storage:="_Pujcovne", DbType:="Money")>  _
	Public Property Pujcovne() As System.Nullable(Of Decimal)
		Get
			Return Me._Pujcovne
		End Get
		Set
			If (Me._Pujcovne.Equals(value) = false) Then
				Me._Pujcovne = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocet", Storage:="_Pocet", DbType:="Money")>  _
	Public Property Pocet() As System.Nullable(Of Decimal)
		Get
			Return Me._Pocet
		End Get
		Set
			If (Me._Pocet.Equals(value) = false) Then
				Me._Pocet = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="celkem", Storage:="_Celkem", DbType:="Money")>  _
	Public Property Celkem() As System.Nullable(Of Decimal)
		Get
			Return Me._Celkem
		End Get
		Set
			If (Me._Celkem.Equals(value) = false) Then
				Me._Celkem = value
			End If
		End Set
	End Property
End Class

Public Class SpSeznamSmluvKlientaResult
	
	Private _Id As System.Nullable(Of Integer)
	
	Private _POPIS As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POPIS", DbType:="NVarChar(73)")>  _
	Public Property POPIS() As String
		Get
			Return Me._POPIS
		End Get
		Set
			If (String.Equals(Me._POPIS, value) = false) Then
				Me._POPIS = value
			End If
		End Set
	End Property
End Class

Public Class SpSeznamSpojenychUkonuNaStvrzenceResult
	
	Private _NAZEV As String
	
	Private _FAKULTATIVNI As System.Nullable(Of Boolean)
	
	Private _JEDNOTKA_NA_STVRZENCE As String
	
	Private _POCETX As System.Nullable(Of Decimal)
	
	Private _CENAX As System.Nullable(Of Decimal)
	
	Private _CELKEM As System.Nullable(Of Decimal)
	
	Private _STRAVA As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(150)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Bit")>  _
	Public Property FAKULTATIVNI() As System.Nullable(Of Boolean)
		Get
			Return Me._FAKULTATIVNI
		End Get
		Set
			If (Me._FAKULTATIVNI.Equals(value) = false) Then
				Me._FAKULTATIVNI = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA_NA_STVRZENCE", DbType:="NVarChar(50)")>  _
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
			If (Me._POCETX.Equals(value) = false) Then
				Me._POCETX = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAX", DbType:="Money")>  _
	Public Property CENAX() As System.Nullable(Of Decimal)
		Get
			Return Me._CENAX
		End Get
		Set
			If (Me._CENAX.Equals(value) = false) Then
				Me._CENAX = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
	Public Property CELKEM() As System.Nullable(Of Decimal)
		Get
			Return Me._CELKEM
		End Get
		Set
			If (Me._CELKEM.Equals(value) = false) Then
				Me._CELKEM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STRAVA", DbType:="Int")>  _
	Public Property STRAVA() As System.Nullable(Of Integer)
		Get
			Return Me._STRAVA
		End Get
		Set
			If (Me._STRAVA.Equals(value) = false) Then
				Me._STRAVA = value
			End If
		End Set
	End Property
End Class

Public Class SpSeznamSpojenychUkonuNaStvrzence_FAKTULTATIVNI_ZVLASTResult
	
	Private _NAZEV As String
	
	Private _FAKULTATIVNI As System.Nullable(Of Boolean)
	
	Private _TYP As String
	
	Private _JEDNOTKA_NA_STVRZENCE As String
	
	Private _POCETX As System.Nullable(Of Decimal)
	
	Private _CENAX As System.Nullable(Of Decimal)
	
	Private _CELKEM As System.Nullable(Of Decimal)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(150)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Bit")>  _
	Public Property FAKULTATIVNI() As System.Nullable(Of Boolean)
		Get
			Return Me._FAKULTATIVNI
		End Get
		Set
			If (Me._FAKULTATIVNI.Equals(value) = false) Then
				Me._FAKULTATIVNI = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYP", DbType:="VarChar(15)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA_NA_STVRZENCE", DbType:="NVarChar(50)")>  _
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
			If (Me._POCETX.Equals(value) = false) Then
				Me._POCETX = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAX", DbType:="Money")>  _
	Public Property CENAX() As System.Nullable(Of Decimal)
		Get
			Return Me._CENAX
		End Get
		Set
			If (Me._CENAX.Equals(value) = false) Then
				Me._CENAX = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
	Public Property CELKEM() As System.Nullable(Of Decimal)
		Get
			Return Me._CELKEM
		End Get
		Set
			If (Me._CELKEM.Equals(value) = false) Then
				Me._CELKEM = value
			End If
		End Set
	End Property
End Class

Public Class SpSeznamSpojenychUkonuNaStvrzence_seskupResult
	
	Private _NAZEV As String
	
	Private _JEDNOTKA_NA_STVRZENCE As String
	
	Private _Typ As String
	
	Private _POCETX As System.Nullable(Of Decimal)
	
	Private _CENAX As System.Nullable(Of Decimal)
	
	Private _CELKEM As System.Nullable(Of Decimal)
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA_NA_STVRZENCE", DbType:="NVarChar(50)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="typ", Storage:="_Typ", DbType:="VarChar(10)")>  _
	Public Property Typ() As String
		Get
			Return Me._Typ
		End Get
		Set
			If (String.Equals(Me._Typ, value) = false) Then
				Me._Typ = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCETX", DbType:="Money")>  _
	Public Property POCETX() As System.Nullable(Of Decimal)
		Get
			Return Me._POCETX
		End Get
		Set
			If (Me._POCETX.Equals(value) = false) Then
				Me._POCETX = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAX", DbType:="Money")>  _
	Public Property CENAX() As System.Nullable(Of Decimal)
		Get
			Return Me._CENAX
		End Get
		Set
			If (Me._CENAX.Equals(value) = false) Then
				Me._CENAX = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
	Public Property CELKEM() As System.Nullable(Of Decimal)
		Get
			Return Me._CELKEM
		End Get
		Set
			If (Me._CELKEM.Equals(value) = false) Then
				Me._CELKEM = value
			End If
		End Set
	End Property
End Class

Public Class SpSeznamSpojenychUkonuNaStvrzence_seskupdopreduResult
	
	Private _NAZEV As String
	
	Private _JEDNOTKA_NA_STVRZENCE As String
	
	Private _Typ As String
	
	Private _POCETX As System.Nullable(Of Decimal)
	
	Private _CENAX As System.Nullable(Of Decimal)
	
	Private _CELKEM As System.Nullable(Of Decimal)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(150)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA_NA_STVRZENCE", DbType:="NVarChar(50)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="typ", Storage:="_Typ", DbType:="VarChar(23)")>  _
	Public Property Typ() As String
		Get
			Return Me._Typ
		End Get
		Set
			If (String.Equals(Me._Typ, value) = false) Then
				Me._Typ = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCETX", DbType:="Money")>  _
	Public Property POCETX() As System.Nullable(Of Decimal)
		Get
			Return Me._POCETX
		End Get
		Set
			If (Me._POCETX.Equals(value) = false) Then
				Me._POCETX = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAX", DbType:="Money")>  _
	Public Property CENAX() As System.Nullable(Of Decimal)
		Get
			Return Me._CENAX
		End Get
		Set
			If (Me._CENAX.Equals(value) = false) Then
				Me._CENAX = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
	Public Property CELKEM() As System.Nullable(Of Decimal)
		Get
			Return Me._CELKEM
		End Get
		Set
			If (Me._CELKEM.Equals(value) = false) Then
				Me._CELKEM = value
			End If
		End Set
	End Property
End Class

Public Class SpSeznamSpojenychUkonuNaStvrzence_seskupdopredu_vratkaResult
	
	Private _NAZEV As String
	
	Private _JEDNOTKA_NA_STVRZENCE As String
	
	Private _Typ As String
	
	Private _POCETX As System.Nullable(Of Decimal)
	
	Private _CENAX As System.Nullable(Of Decimal)
	
	Private _CELKEM As System.Nullable(Of Decimal)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(150)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA_NA_STVRZENCE", DbType:="NVarChar(50)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="typ", Storage:="_Typ", DbType:="VarChar(23)")>  _
	Public Property Typ() As String
		Get
			Return Me._Typ
		End Get
		Set
			If (String.Equals(Me._Typ, value) = false) Then
				Me._Typ = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCETX", DbType:="Money")>  _
	Public Property POCETX() As System.Nullable(Of Decimal)
		Get
			Return Me._POCETX
		End Get
		Set
			If (Me._POCETX.Equals(value) = false) Then
				Me._POCETX = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAX", DbType:="Money")>  _
	Public Property CENAX() As System.Nullable(Of Decimal)
		Get
			Return Me._CENAX
		End Get
		Set
			If (Me._CENAX.Equals(value) = false) Then
				Me._CENAX = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
	Public Property CELKEM() As System.Nullable(Of Decimal)
		Get
			Return Me._CELKEM
		End Get
		Set
			If (Me._CELKEM.Equals(value) = false) Then
				Me._CELKEM = value
			End If
		End Set
	End Property
End Class
