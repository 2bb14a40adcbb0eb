Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions



Public Class SpPs9PocetNasnimanychKoduDlePracovnikaAObdobiResult
    
    Private _PRACOVNIK As String
    
    Private _CELKEM As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Int")>  _
    Public Property CELKEM() As System.Nullable(Of Integer)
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

Public Class SpPS9PokladnaResult
    
    Private _CASTKA As System.Nullable(Of Decimal)
    
    Private _DATUM As System.Nullable(Of Date)
    
    Private _OBDOBI As System.Nullable(Of Date)
    
    Private _POZNAMKA As String
    
    Private _SLOUPEC As System.Nullable(Of Integer)
    
    Private _POPIS As String
    
    Private _STRAVNIK As System.Nullable(Of Integer)
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _PRAJM As String
    
    Private _OSCIS As System.Nullable(Of Integer)
    
    Private _TRASA As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CASTKA", DbType:="Money")>  _
    Public Property CASTKA() As System.Nullable(Of Decimal)
        Get
            Return Me._CASTKA
        End Get
        Set
            If (Me._CASTKA.Equals(value) = false) Then
                Me._CASTKA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>  _
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set
            If (Me._DATUM.Equals(value) = false) Then
                Me._DATUM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBDOBI", DbType:="DateTime")>  _
    Public Property OBDOBI() As System.Nullable(Of Date)
        Get
            Return Me._OBDOBI
        End Get
        Set
            If (Me._OBDOBI.Equals(value) = false) Then
                Me._OBDOBI = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="NVarChar(255)")>  _
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get
        Set
            If (String.Equals(Me._POZNAMKA, value) = false) Then
                Me._POZNAMKA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SLOUPEC", DbType:="Int")>  _
    Public Property SLOUPEC() As System.Nullable(Of Integer)
        Get
            Return Me._SLOUPEC
        End Get
        Set
            If (Me._SLOUPEC.Equals(value) = false) Then
                Me._SLOUPEC = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POPIS", DbType:="VarChar(50)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STRAVNIK", DbType:="Int")>  _
    Public Property STRAVNIK() As System.Nullable(Of Integer)
        Get
            Return Me._STRAVNIK
        End Get
        Set
            If (Me._STRAVNIK.Equals(value) = false) Then
                Me._STRAVNIK = value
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(101)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>  _
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If (Me._OSCIS.Equals(value) = false) Then
                Me._OSCIS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRASA", DbType:="NVarChar(30)")>  _
    Public Property TRASA() As String
        Get
            Return Me._TRASA
        End Get
        Set
            If (String.Equals(Me._TRASA, value) = false) Then
                Me._TRASA = value
            End If
        End Set
    End Property
End Class

Public Class SpPS9PokladnaJedenKlientResult
    
    Private _CASTKA As System.Nullable(Of Decimal)
    
    Private _DATUM As System.Nullable(Of Date)
    
    Private _OBDOBI As System.Nullable(Of Date)
    
    Private _POZNAMKA As String
    
    Private _SLOUPEC As System.Nullable(Of Integer)
    
    Private _POPIS As String
    
    Private _STRAVNIK As System.Nullable(Of Integer)
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _PRAJM As String
    
    Private _OSCIS As System.Nullable(Of Integer)
    
    Private _TRASA As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CASTKA", DbType:="Money")>  _
    Public Property CASTKA() As System.Nullable(Of Decimal)
        Get
            Return Me._CASTKA
        End Get
        Set
            If (Me._CASTKA.Equals(value) = false) Then
                Me._CASTKA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>  _
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set
            If (Me._DATUM.Equals(value) = false) Then
                Me._DATUM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBDOBI", DbType:="DateTime")>  _
    Public Property OBDOBI() As System.Nullable(Of Date)
        Get
            Return Me._OBDOBI
        End Get
        Set
            If (Me._OBDOBI.Equals(value) = false) Then
                Me._OBDOBI = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="NVarChar(255)")>  _
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get
        Set
            If (String.Equals(Me._POZNAMKA, value) = false) Then
                Me._POZNAMKA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SLOUPEC", DbType:="Int")>  _
    Public Property SLOUPEC() As System.Nullable(Of Integer)
        Get
            Return Me._SLOUPEC
        End Get
        Set
            If (Me._SLOUPEC.Equals(value) = false) Then
                Me._SLOUPEC = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POPIS", DbType:="VarChar(50)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STRAVNIK", DbType:="Int")>  _
    Public Property STRAVNIK() As System.Nullable(Of Integer)
        Get
            Return Me._STRAVNIK
        End Get
        Set
            If (Me._STRAVNIK.Equals(value) = false) Then
                Me._STRAVNIK = value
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>  _
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If (Me._OSCIS.Equals(value) = false) Then
                Me._OSCIS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRASA", DbType:="NVarChar(30)")>  _
    Public Property TRASA() As String
        Get
            Return Me._TRASA
        End Get
        Set
            If (String.Equals(Me._TRASA, value) = false) Then
                Me._TRASA = value
            End If
        End Set
    End Property
End Class

Public Class Spps9PrehledUkonuResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _NáZev As String
    
    Private _BěžNáCena As System.Nullable(Of Decimal)
    
    Private _Jednotka As String
    
    Private _Jedn_Stvrzenka As String
    
    Private _OdhadčAsu As System.Nullable(Of Short)
    
    Private _VýChozíPočEt As System.Nullable(Of Decimal)
    
    Private _Fakultativní_ As System.Nullable(Of Boolean)
    
    Private _OběDový_ As System.Nullable(Of Boolean)
    
    Private _Skupina As String
    
    Private _Kategorie As String
    
    Private _Forma As String
    
    Private _AktuáLní As String
    
    Private _KolikráTPoužIt As System.Nullable(Of Integer)
    
    Private _S1 As String
    
    Private _S2 As String
    
    Private _Barva As System.Nullable(Of Integer)
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="VarChar(150)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Běžná cena", Storage:="_BěžNáCena", DbType:="Money")>  _
    Public Property BěžNáCena() As System.Nullable(Of Decimal)
        Get
            Return Me._BěžNáCena
        End Get
        Set
            If (Me._BěžNáCena.Equals(value) = false) Then
                Me._BěžNáCena = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Jednotka", DbType:="NVarChar(10)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Jedn. stvrzenka", Storage:="_Jedn_Stvrzenka", DbType:="VarChar(50)")>  _
    Public Property Jedn_Stvrzenka() As String
        Get
            Return Me._Jedn_Stvrzenka
        End Get
        Set
            If (String.Equals(Me._Jedn_Stvrzenka, value) = false) Then
                Me._Jedn_Stvrzenka = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Odhad času", Storage:="_OdhadčAsu", DbType:="SmallInt")>  _
    Public Property OdhadčAsu() As System.Nullable(Of Short)
        Get
            Return Me._OdhadčAsu
        End Get
        Set
            If (Me._OdhadčAsu.Equals(value) = false) Then
                Me._OdhadčAsu = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Výchozí počet", Storage:="_VýChozíPočEt", DbType:="Money")>  _
    Public Property VýChozíPočEt() As System.Nullable(Of Decimal)
        Get
            Return Me._VýChozíPočEt
        End Get
        Set
            If (Me._VýChozíPočEt.Equals(value) = false) Then
                Me._VýChozíPočEt = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Fakultativní?", Storage:="_Fakultativní_", DbType:="Bit")>  _
    Public Property Fakultativní_() As System.Nullable(Of Boolean)
        Get
            Return Me._Fakultativní_
        End Get
        Set
            If (Me._Fakultativní_.Equals(value) = false) Then
                Me._Fakultativní_ = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Obědový?", Storage:="_OběDový_", DbType:="Bit")>  _
    Public Property OběDový_() As System.Nullable(Of Boolean)
        Get
            Return Me._OběDový_
        End Get
        Set
            If (Me._OběDový_.Equals(value) = false) Then
                Me._OběDový_ = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Skupina", DbType:="VarChar(20)")>  _
    Public Property Skupina() As String
        Get
            Return Me._Skupina
        End Get
        Set
            If (String.Equals(Me._Skupina, value) = false) Then
                Me._Skupina = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Kategorie", DbType:="NVarChar(128)")>  _
    Public Property Kategorie() As String
        Get
            Return Me._Kategorie
        End Get
        Set
            If (String.Equals(Me._Kategorie, value) = false) Then
                Me._Kategorie = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Forma", DbType:="VarChar(10)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Aktuální", Storage:="_AktuáLní", DbType:="VarChar(8)")>  _
    Public Property AktuáLní() As String
        Get
            Return Me._AktuáLní
        End Get
        Set
            If (String.Equals(Me._AktuáLní, value) = false) Then
                Me._AktuáLní = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Kolikrát použit", Storage:="_KolikráTPoužIt", DbType:="Int")>  _
    Public Property KolikráTPoužIt() As System.Nullable(Of Integer)
        Get
            Return Me._KolikráTPoužIt
        End Get
        Set
            If (Me._KolikráTPoužIt.Equals(value) = false) Then
                Me._KolikráTPoužIt = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_S1", DbType:="VarChar(50)")>  _
    Public Property S1() As String
        Get
            Return Me._S1
        End Get
        Set
            If (String.Equals(Me._S1, value) = false) Then
                Me._S1 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_S2", DbType:="VarChar(50)")>  _
    Public Property S2() As String
        Get
            Return Me._S2
        End Get
        Set
            If (String.Equals(Me._S2, value) = false) Then
                Me._S2 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Barva", DbType:="Int")>  _
    Public Property Barva() As System.Nullable(Of Integer)
        Get
            Return Me._Barva
        End Get
        Set
            If (Me._Barva.Equals(value) = false) Then
                Me._Barva = value
            End If
        End Set
    End Property
End Class

Public Class SpPS9RozborPeceResult
    
    Private _FAKULTATIVNI As System.Nullable(Of Boolean)
    
    Private _JEDNOTKA As String
    
    Private _NAZEV As String
    
    Private _CENAUKONU As System.Nullable(Of Decimal)
    
    Private _POCET As System.Nullable(Of Decimal)
    
    Private _CELKEM As System.Nullable(Of Decimal)
    
    Private _NAVSTEV As System.Nullable(Of Integer)
    
    Private _KLIENTU As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA", DbType:="NVarChar(10)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAUKONU", DbType:="Money")>  _
    Public Property CENAUKONU() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAUKONU
        End Get
        Set
            If (Me._CENAUKONU.Equals(value) = false) Then
                Me._CENAUKONU = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")>  _
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set
            If (Me._POCET.Equals(value) = false) Then
                Me._POCET = value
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAVSTEV", DbType:="Int")>  _
    Public Property NAVSTEV() As System.Nullable(Of Integer)
        Get
            Return Me._NAVSTEV
        End Get
        Set
            If (Me._NAVSTEV.Equals(value) = false) Then
                Me._NAVSTEV = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENTU", DbType:="Int")>  _
    Public Property KLIENTU() As System.Nullable(Of Integer)
        Get
            Return Me._KLIENTU
        End Get
        Set
            If (Me._KLIENTU.Equals(value) = false) Then
                Me._KLIENTU = value
            End If
        End Set
    End Property
End Class

Public Class SpPS9RozborPeceExcelResult
    
    Private _JednotkaúKonu As String
    
    Private _NáZevúKonu As String
    
    Private _CenaúKonu As System.Nullable(Of Decimal)
    
    Private _PočEt As System.Nullable(Of Decimal)
    
    Private _CelkováCena As System.Nullable(Of Decimal)
    
    Private _NáVšTěV As System.Nullable(Of Integer)
    
    Private _ZáKladní_Fakultativní As String
    
    Private _Forma As String
    
    Private _Okrsek As String
    
    Private _Klient As String
    
    Private _BydlišTěKlienta As String
    
    Private _AdresaKlienta As String
    
    Private _DatumNarozeníKlienta As System.Nullable(Of Date)
    
    Private _Skupina1Klienta As String
    
    Private _Skupina2Klienta As String
    
    Private _CíL_Skupina As String
    
    Private _PečOvatelka As String
    
    Private _ObecníúřAd As String
    
    Private _VšEdní_VíKend As String
    
    Private _Období As String
    
    Private _TrasaVšEdníDen As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Jednotka úkonu", Storage:="_JednotkaúKonu", DbType:="NVarChar(10)")>  _
    Public Property JednotkaúKonu() As String
        Get
            Return Me._JednotkaúKonu
        End Get
        Set
            If (String.Equals(Me._JednotkaúKonu, value) = false) Then
                Me._JednotkaúKonu = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název úkonu", Storage:="_NáZevúKonu", DbType:="VarChar(150)")>  _
    Public Property NáZevúKonu() As String
        Get
            Return Me._NáZevúKonu
        End Get
        Set
            If (String.Equals(Me._NáZevúKonu, value) = false) Then
                Me._NáZevúKonu = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Cena úkonu", Storage:="_CenaúKonu", DbType:="Money")>  _
    Public Property CenaúKonu() As System.Nullable(Of Decimal)
        Get
            Return Me._CenaúKonu
        End Get
        Set
            If (Me._CenaúKonu.Equals(value) = false) Then
                Me._CenaúKonu = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Počet", Storage:="_PočEt", DbType:="Money")>  _
    Public Property PočEt() As System.Nullable(Of Decimal)
        Get
            Return Me._PočEt
        End Get
        Set
            If (Me._PočEt.Equals(value) = false) Then
                Me._PočEt = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Celková cena", Storage:="_CelkováCena", DbType:="Money")>  _
    Public Property CelkováCena() As System.Nullable(Of Decimal)
        Get
            Return Me._CelkováCena
        End Get
        Set
            If (Me._CelkováCena.Equals(value) = false) Then
                Me._CelkováCena = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Návštěv", Storage:="_NáVšTěV", DbType:="Int")>  _
    Public Property NáVšTěV() As System.Nullable(Of Integer)
        Get
            Return Me._NáVšTěV
        End Get
        Set
            If (Me._NáVšTěV.Equals(value) = false) Then
                Me._NáVšTěV = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Základní/Fakultativní", Storage:="_ZáKladní_Fakultativní", DbType:="VarChar(12)")>  _
    Public Property ZáKladní_Fakultativní() As String
        Get
            Return Me._ZáKladní_Fakultativní
        End Get
        Set
            If (String.Equals(Me._ZáKladní_Fakultativní, value) = false) Then
                Me._ZáKladní_Fakultativní = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Forma", DbType:="VarChar(10)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Okrsek", DbType:="NVarChar(25)")>  _
    Public Property Okrsek() As String
        Get
            Return Me._Okrsek
        End Get
        Set
            If (String.Equals(Me._Okrsek, value) = false) Then
                Me._Okrsek = value
            End If
        End Set
    End Property
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Bydliště klienta", Storage:="_BydlišTěKlienta", DbType:="NVarChar(50)")>  _
    Public Property BydlišTěKlienta() As String
        Get
            Return Me._BydlišTěKlienta
        End Get
        Set
            If (String.Equals(Me._BydlišTěKlienta, value) = false) Then
                Me._BydlišTěKlienta = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Adresa klienta", Storage:="_AdresaKlienta", DbType:="NVarChar(92)")>  _
    Public Property AdresaKlienta() As String
        Get
            Return Me._AdresaKlienta
        End Get
        Set
            If (String.Equals(Me._AdresaKlienta, value) = false) Then
                Me._AdresaKlienta = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum narození klienta", Storage:="_DatumNarozeníKlienta", DbType:="DateTime")>  _
    Public Property DatumNarozeníKlienta() As System.Nullable(Of Date)
        Get
            Return Me._DatumNarozeníKlienta
        End Get
        Set
            If (Me._DatumNarozeníKlienta.Equals(value) = false) Then
                Me._DatumNarozeníKlienta = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Skupina 1 klienta", Storage:="_Skupina1Klienta", DbType:="VarChar(255)")>  _
    Public Property Skupina1Klienta() As String
        Get
            Return Me._Skupina1Klienta
        End Get
        Set
            If (String.Equals(Me._Skupina1Klienta, value) = false) Then
                Me._Skupina1Klienta = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Skupina 2 klienta", Storage:="_Skupina2Klienta", DbType:="VarChar(255)")>  _
    Public Property Skupina2Klienta() As String
        Get
            Return Me._Skupina2Klienta
        End Get
        Set
            If (String.Equals(Me._Skupina2Klienta, value) = false) Then
                Me._Skupina2Klienta = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Cíl. skupina", Storage:="_CíL_Skupina", DbType:="NVarChar(128)")>  _
    Public Property CíL_Skupina() As String
        Get
            Return Me._CíL_Skupina
        End Get
        Set
            If (String.Equals(Me._CíL_Skupina, value) = false) Then
                Me._CíL_Skupina = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Pečovatelka", Storage:="_PečOvatelka", DbType:="NVarChar(36)")>  _
    Public Property PečOvatelka() As String
        Get
            Return Me._PečOvatelka
        End Get
        Set
            If (String.Equals(Me._PečOvatelka, value) = false) Then
                Me._PečOvatelka = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Obecní úřad", Storage:="_ObecníúřAd", DbType:="VarChar(200)")>  _
    Public Property ObecníúřAd() As String
        Get
            Return Me._ObecníúřAd
        End Get
        Set
            If (String.Equals(Me._ObecníúřAd, value) = false) Then
                Me._ObecníúřAd = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Všední/Víkend", Storage:="_VšEdní_VíKend", DbType:="VarChar(10)")>  _
    Public Property VšEdní_VíKend() As String
        Get
            Return Me._VšEdní_VíKend
        End Get
        Set
            If (String.Equals(Me._VšEdní_VíKend, value) = false) Then
                Me._VšEdní_VíKend = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Období", DbType:="VarChar(61)")>  _
    Public Property Období() As String
        Get
            Return Me._Období
        End Get
        Set
            If (String.Equals(Me._Období, value) = false) Then
                Me._Období = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Trasa (všední den)", Storage:="_TrasaVšEdníDen", DbType:="NVarChar(30)")>  _
    Public Property TrasaVšEdníDen() As String
        Get
            Return Me._TrasaVšEdníDen
        End Get
        Set
            If (String.Equals(Me._TrasaVšEdníDen, value) = false) Then
                Me._TrasaVšEdníDen = value
            End If
        End Set
    End Property
End Class

Public Class SpPS9RozborPeceJedenUkonResult
    
    Private _DATUM As System.Nullable(Of Date)
    
    Private _NAZEV As String
    
    Private _Pocet As System.Nullable(Of Decimal)
    
    Private _Cenaukonu As System.Nullable(Of Decimal)
    
    Private _Celkem As System.Nullable(Of Decimal)
    
    Private _PECOVATELKA As String
    
    Private _KLIENT As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>  _
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set
            If (Me._DATUM.Equals(value) = false) Then
                Me._DATUM = value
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocet", Storage:="_Pocet", DbType:="SmallMoney")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cenaukonu", Storage:="_Cenaukonu", DbType:="Money")>  _
    Public Property Cenaukonu() As System.Nullable(Of Decimal)
        Get
            Return Me._Cenaukonu
        End Get
        Set
            If (Me._Cenaukonu.Equals(value) = false) Then
                Me._Cenaukonu = value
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PECOVATELKA", DbType:="NVarChar(36)")>  _
    Public Property PECOVATELKA() As String
        Get
            Return Me._PECOVATELKA
        End Get
        Set
            If (String.Equals(Me._PECOVATELKA, value) = false) Then
                Me._PECOVATELKA = value
            End If
        End Set
    End Property
    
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
End Class

Public Class SpPS9RozborPeceJednaPecovatelkaResult
    
    Private _DATUM As System.Nullable(Of Date)
    
    Private _NAZEV As String
    
    Private _Pocet As System.Nullable(Of Decimal)
    
    Private _Cenaukonu As System.Nullable(Of Decimal)
    
    Private _Celkem As System.Nullable(Of Decimal)
    
    Private _PECOVATELKA As String
    
    Private _KLIENT As String
    
    Private _DATUMOD As System.Nullable(Of Date)
    
    Private _DATUMDO As System.Nullable(Of Date)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>  _
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set
            If (Me._DATUM.Equals(value) = false) Then
                Me._DATUM = value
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocet", Storage:="_Pocet", DbType:="SmallMoney")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cenaukonu", Storage:="_Cenaukonu", DbType:="Money")>  _
    Public Property Cenaukonu() As System.Nullable(Of Decimal)
        Get
            Return Me._Cenaukonu
        End Get
        Set
            If (Me._Cenaukonu.Equals(value) = false) Then
                Me._Cenaukonu = value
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PECOVATELKA", DbType:="NVarChar(36)")>  _
    Public Property PECOVATELKA() As String
        Get
            Return Me._PECOVATELKA
        End Get
        Set
            If (String.Equals(Me._PECOVATELKA, value) = false) Then
                Me._PECOVATELKA = value
            End If
        End Set
    End Property
    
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
End Class
