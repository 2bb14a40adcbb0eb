' Define the row shapes that LINQ to SQL fills from the results of several stored procedures, one
' class per result set, each holding values and doing nothing else. Each public property has a
' ColumnAttribute whose Storage names its private backing field, so the mapper writes fields
' directly while reading rows and the setters run only when application code assigns. Every setter
' compares first and writes only on a change, and none raises a notification, so nothing observes
' edits. Value columns are Nullable so a SQL NULL arrives as Nothing instead of failing the
' conversion. The classes share no state and need no call order.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
''' <summary>
''' Holds one row of the widest result set here, with name, address, contact, delivery, payment and
''' flag columns. The mapper creates one instance per row through the parameterless constructor, and
''' instances never share data. Changing a property changes only this object, never the database row
''' it came from, because the class has no change tracking.
''' </summary>
Public Class SpPs9KlientiResult
    ''' <summary>
    ''' Backing field named by the ID property's Storage, so the mapper writes here directly during
    ''' materialization. The attribute leaves CanBeNull at its default, so a NULL ID loads as
    ''' Nothing rather than throwing.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)
    
    Private _PříJmení As String
    
    Private _Pohlaví As String
    
    Private _Okrsek As String
    
    ''' <summary>
    ''' Integer paired with the Okrsek text column. This class neither interprets nor validates it,
    ''' so a NULL stays Nothing and any integer passes through unchanged.
    ''' </summary>
    Private _OKRSEK_BARVA As System.Nullable(Of Integer)
    
    Private _KlíčOvýPracovníK As String
    
    Private _PečOvatelka As String
    
    Private _Ulice As String
    
    Private _MěSto As String
    
    ''' <summary>
    ''' Loaded from a SQL DateTime column, which cannot hold dates before 1753, so loaded values
    ''' fall in that type's range. A value assigned in code is not range-checked here.
    ''' </summary>
    Private _DatumNarození As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Loaded independently of _DatumNarození. Nothing here derives one from the other, so editing
    ''' one leaves the other unchanged.
    ''' </summary>
    Private _VěK As System.Nullable(Of Integer)
    
    Private _OsobníčíSlo As System.Nullable(Of Integer)
    
    Private _S1 As String
    
    Private _S2 As String
    
    Private _Telefon As String
    
    Private _Email As String
    
    ''' <summary>
    ''' Tri-state flag: SQL NULL, 0 and 1 load as Nothing, False and True. In VB an If on a Nothing
    ''' Boolean? takes the False branch, so callers that must tell NULL from 0 have to test HasValue
    ''' first.
    ''' </summary>
    Private _PřErušIt As System.Nullable(Of Boolean)
    
    Private _NadmořSkáVýšKa As System.Nullable(Of Integer)
    
    Private _CíLováSkupina As String
    
    Private _SpisováZnačKa As String
    
    Private _Kontakt As String
    
    Private _Kont_Telefon As String
    
    Private _Kont_Mobil As String
    
    Private _Dokumenty As System.Nullable(Of Integer)
    
    Private _RozvozVš_Dny As String
    
    Private _TRASAVS_BARVA As System.Nullable(Of Integer)
    
    Private _RozvozVíKend As String
    
    Private _TRASANE_BARVA As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' VarChar(30), unlike most text columns around it, so the database stores this value as
    ''' non-Unicode text under the column collation's code page.
    ''' </summary>
    Private _ÚčEt As String
    
    Private _ObecníúřAd As String
    
    ''' <summary>
    ''' ANONYM and PSEUDO are independent Bit columns, and nothing here enforces any combination of
    ''' the two. Both may be True, False or Nothing in the same row.
    ''' </summary>
    Private _ANONYM As System.Nullable(Of Boolean)
    
    Private _PSEUDO As System.Nullable(Of Boolean)
    
    Private _ZpůSobúHrady As String
    
    Private _PnP As System.Nullable(Of Integer)
    
    Private _STUPEN2 As String
    
    Private _Klíč As String
    
    Private _ZTP As String
    
    Private _Pohyblivost As String
    
    Private _RČ As String
    
    Private _LéKař As String
    
    Private _TelefonLéKařE As String
    
    ''' <summary>
    ''' Decimal backing for a Money column. Money keeps four decimal places, so a loaded value has
    ''' at most four digits after the point.
    ''' </summary>
    Private _CenaOběDaVš_Dny As System.Nullable(Of Decimal)
    
    Private _CenaOběDaVíKendy As System.Nullable(Of Decimal)
    
    Private _PláNovat As System.Nullable(Of Boolean)
    
    Private _KLICOVY_BARVA As System.Nullable(Of Integer)
    
    Private _PECOVATELKA_BARVA As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Public parameterless constructor, which the mapper needs to create one instance per result
    ''' row. It only runs Object's constructor, so every field starts as Nothing until the mapper or
    ''' a caller fills it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Storage:="_ID" makes the mapper use the field, not the property, while loading rows, so the
    ''' compare-and-assign setter is skipped then. With no Name given, the column is matched by the
    ''' member name ID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            ' Nullable Equals treats two Nothing values as equal and treats Nothing as unequal to
            ' any value. So assigning Nothing over Nothing does nothing, while assigning 0 over
            ' Nothing stores 0. Skipping an equal value has no visible effect, since no event or
            ' flag follows the assignment.
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Name maps the result column Příjmení to a property whose identifier differs from it only in
    ''' letter case. Without Name, the member name itself would be taken as the column name.
    ''' NVarChar(36) limits the database column to 36 Unicode characters, but the setter accepts
    ''' strings of any length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Příjmení", Storage:="_PříJmení", DbType:="NVarChar(36)")>  _
    Public Property PříJmení() As String
        Get
            Return Me._PříJmení
        End Get
        Set
            ' The static String.Equals is ordinal and case-sensitive and accepts Nothing on either
            ' side. Nothing against Nothing is equal, but Nothing against an empty string is not,
            ' so assigning an empty string over Nothing stores it. A value that differs only in
            ' letter case also replaces the old one.
            If (String.Equals(Me._PříJmení, value) = false) Then
                Me._PříJmení = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' VarChar is non-Unicode, so the database keeps only characters of its collation's code page,
    ''' while the String property holds any text. The length of 4 is not checked on this side.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Pohlaví", DbType:="VarChar(4)")>  _
    Public Property Pohlaví() As String
        Get
            Return Me._Pohlaví
        End Get
        Set
            If (String.Equals(Me._Pohlaví, value) = false) Then
                Me._Pohlaví = value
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK_BARVA", DbType:="Int")>  _
    Public Property OKRSEK_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKRSEK_BARVA
        End Get
        Set
            If (Me._OKRSEK_BARVA.Equals(value) = false) Then
                Me._OKRSEK_BARVA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Klíčový pracovník", Storage:="_KlíčOvýPracovníK", DbType:="NVarChar(36)")>  _
    Public Property KlíčOvýPracovníK() As String
        Get
            Return Me._KlíčOvýPracovníK
        End Get
        Set
            If (String.Equals(Me._KlíčOvýPracovníK, value) = false) Then
                Me._KlíčOvýPracovníK = value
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
    
    ''' <summary>
    ''' The column name contains a space, which a VB identifier cannot carry, so Name is what binds
    ''' this column to the property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum narození", Storage:="_DatumNarození", DbType:="DateTime")>  _
    Public Property DatumNarození() As System.Nullable(Of Date)
        Get
            Return Me._DatumNarození
        End Get
        Set
            ' DateTime equality compares ticks only and ignores Kind. So assigning a Utc value
            ' over a Local value with equal ticks leaves the old value in place, Kind included.
            If (Me._DatumNarození.Equals(value) = false) Then
                Me._DatumNarození = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Věk", Storage:="_VěK", DbType:="Int")>  _
    Public Property VěK() As System.Nullable(Of Integer)
        Get
            Return Me._VěK
        End Get
        Set
            If (Me._VěK.Equals(value) = false) Then
                Me._VěK = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Osobní číslo", Storage:="_OsobníčíSlo", DbType:="Int")>  _
    Public Property OsobníčíSlo() As System.Nullable(Of Integer)
        Get
            Return Me._OsobníčíSlo
        End Get
        Set
            If (Me._OsobníčíSlo.Equals(value) = false) Then
                Me._OsobníčíSlo = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_S1", DbType:="VarChar(255)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_S2", DbType:="VarChar(255)")>  _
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
    
    ''' <summary>
    ''' Name carries the column's accented spelling. Storage still points at the field, so rows
    ''' loaded by the mapper bypass this setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Přerušit", Storage:="_PřErušIt", DbType:="Bit")>  _
    Public Property PřErušIt() As System.Nullable(Of Boolean)
        Get
            Return Me._PřErušIt
        End Get
        Set
            If (Me._PřErušIt.Equals(value) = false) Then
                Me._PřErušIt = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SQL Int is 32-bit, the same width as Integer, so every loaded value fits without overflow.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Nadmořská výška", Storage:="_NadmořSkáVýšKa", DbType:="Int")>  _
    Public Property NadmořSkáVýšKa() As System.Nullable(Of Integer)
        Get
            Return Me._NadmořSkáVýšKa
        End Get
        Set
            If (Me._NadmořSkáVýšKa.Equals(value) = false) Then
                Me._NadmořSkáVýšKa = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Cílová skupina", Storage:="_CíLováSkupina", DbType:="NVarChar(128)")>  _
    Public Property CíLováSkupina() As String
        Get
            Return Me._CíLováSkupina
        End Get
        Set
            If (String.Equals(Me._CíLováSkupina, value) = false) Then
                Me._CíLováSkupina = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Spisová značka", Storage:="_SpisováZnačKa", DbType:="NVarChar(20)")>  _
    Public Property SpisováZnačKa() As String
        Get
            Return Me._SpisováZnačKa
        End Get
        Set
            If (String.Equals(Me._SpisováZnačKa, value) = false) Then
                Me._SpisováZnačKa = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Kontakt", DbType:="NVarChar(20)")>  _
    Public Property Kontakt() As String
        Get
            Return Me._Kontakt
        End Get
        Set
            If (String.Equals(Me._Kontakt, value) = false) Then
                Me._Kontakt = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Kont. telefon", Storage:="_Kont_Telefon", DbType:="NVarChar(30)")>  _
    Public Property Kont_Telefon() As String
        Get
            Return Me._Kont_Telefon
        End Get
        Set
            If (String.Equals(Me._Kont_Telefon, value) = false) Then
                Me._Kont_Telefon = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Kont. mobil", Storage:="_Kont_Mobil", DbType:="NVarChar(20)")>  _
    Public Property Kont_Mobil() As String
        Get
            Return Me._Kont_Mobil
        End Get
        Set
            If (String.Equals(Me._Kont_Mobil, value) = false) Then
                Me._Kont_Mobil = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Dokumenty", DbType:="Int")>  _
    Public Property Dokumenty() As System.Nullable(Of Integer)
        Get
            Return Me._Dokumenty
        End Get
        Set
            If (Me._Dokumenty.Equals(value) = false) Then
                Me._Dokumenty = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The column name contains spaces and a period, so only an explicit Name can map it to a valid
    ''' identifier.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Rozvoz vš. dny", Storage:="_RozvozVš_Dny", DbType:="NVarChar(30)")>  _
    Public Property RozvozVš_Dny() As String
        Get
            Return Me._RozvozVš_Dny
        End Get
        Set
            If (String.Equals(Me._RozvozVš_Dny, value) = false) Then
                Me._RozvozVš_Dny = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRASAVS_BARVA", DbType:="Int")>  _
    Public Property TRASAVS_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._TRASAVS_BARVA
        End Get
        Set
            If (Me._TRASAVS_BARVA.Equals(value) = false) Then
                Me._TRASAVS_BARVA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Rozvoz víkend", Storage:="_RozvozVíKend", DbType:="NVarChar(30)")>  _
    Public Property RozvozVíKend() As String
        Get
            Return Me._RozvozVíKend
        End Get
        Set
            If (String.Equals(Me._RozvozVíKend, value) = false) Then
                Me._RozvozVíKend = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRASANE_BARVA", DbType:="Int")>  _
    Public Property TRASANE_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._TRASANE_BARVA
        End Get
        Set
            If (Me._TRASANE_BARVA.Equals(value) = false) Then
                Me._TRASANE_BARVA = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Non-Unicode VarChar(30) among mostly NVarChar columns. Text outside the collation's code
    ''' page cannot survive a round trip through this column, even though the property keeps it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Účet", Storage:="_ÚčEt", DbType:="VarChar(30)")>  _
    Public Property ÚčEt() As String
        Get
            Return Me._ÚčEt
        End Get
        Set
            If (String.Equals(Me._ÚčEt, value) = false) Then
                Me._ÚčEt = value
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ANONYM", DbType:="Bit")>  _
    Public Property ANONYM() As System.Nullable(Of Boolean)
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
    Public Property PSEUDO() As System.Nullable(Of Boolean)
        Get
            Return Me._PSEUDO
        End Get
        Set
            If (Me._PSEUDO.Equals(value) = false) Then
                Me._PSEUDO = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Způsob úhrady", Storage:="_ZpůSobúHrady", DbType:="NVarChar(25)")>  _
    Public Property ZpůSobúHrady() As String
        Get
            Return Me._ZpůSobúHrady
        End Get
        Set
            If (String.Equals(Me._ZpůSobúHrady, value) = false) Then
                Me._ZpůSobúHrady = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PnP", DbType:="Int")>  _
    Public Property PnP() As System.Nullable(Of Integer)
        Get
            Return Me._PnP
        End Get
        Set
            If (Me._PnP.Equals(value) = false) Then
                Me._PnP = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STUPEN2", DbType:="VarChar(2)")>  _
    Public Property STUPEN2() As String
        Get
            Return Me._STUPEN2
        End Get
        Set
            If (String.Equals(Me._STUPEN2, value) = false) Then
                Me._STUPEN2 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Klíč", DbType:="NVarChar(30)")>  _
    Public Property Klíč() As String
        Get
            Return Me._Klíč
        End Get
        Set
            If (String.Equals(Me._Klíč, value) = false) Then
                Me._Klíč = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZTP", DbType:="VarChar(10)")>  _
    Public Property ZTP() As String
        Get
            Return Me._ZTP
        End Get
        Set
            If (String.Equals(Me._ZTP, value) = false) Then
                Me._ZTP = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Pohyblivost", DbType:="NVarChar(30)")>  _
    Public Property Pohyblivost() As String
        Get
            Return Me._Pohyblivost
        End Get
        Set
            If (String.Equals(Me._Pohyblivost, value) = false) Then
                Me._Pohyblivost = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RČ", DbType:="NVarChar(13)")>  _
    Public Property RČ() As String
        Get
            Return Me._RČ
        End Get
        Set
            If (String.Equals(Me._RČ, value) = false) Then
                Me._RČ = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Lékař", Storage:="_LéKař", DbType:="NVarChar(30)")>  _
    Public Property LéKař() As String
        Get
            Return Me._LéKař
        End Get
        Set
            If (String.Equals(Me._LéKař, value) = false) Then
                Me._LéKař = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Telefon lékaře", Storage:="_TelefonLéKařE", DbType:="NVarChar(30)")>  _
    Public Property TelefonLéKařE() As String
        Get
            Return Me._TelefonLéKařE
        End Get
        Set
            If (String.Equals(Me._TelefonLéKařE, value) = false) Then
                Me._TelefonLéKařE = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Money column read into Decimal?. Money spans about ±922 trillion with four decimals, which
    ''' Decimal holds without loss.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Cena oběda vš. dny", Storage:="_CenaOběDaVš_Dny", DbType:="Money")>  _
    Public Property CenaOběDaVš_Dny() As System.Nullable(Of Decimal)
        Get
            Return Me._CenaOběDaVš_Dny
        End Get
        Set
            ' Decimal equality ignores scale, so 1.0 and 1.00 compare equal. Assigning 1.00 over a
            ' stored 1.0 therefore keeps 1.0, which can change how the value prints.
            If (Me._CenaOběDaVš_Dny.Equals(value) = false) Then
                Me._CenaOběDaVš_Dny = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Cena oběda víkendy", Storage:="_CenaOběDaVíKendy", DbType:="Money")>  _
    Public Property CenaOběDaVíKendy() As System.Nullable(Of Decimal)
        Get
            Return Me._CenaOběDaVíKendy
        End Get
        Set
            If (Me._CenaOběDaVíKendy.Equals(value) = false) Then
                Me._CenaOběDaVíKendy = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Plánovat", Storage:="_PláNovat", DbType:="Bit")>  _
    Public Property PláNovat() As System.Nullable(Of Boolean)
        Get
            Return Me._PláNovat
        End Get
        Set
            If (Me._PláNovat.Equals(value) = false) Then
                Me._PláNovat = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLICOVY_BARVA", DbType:="Int")>  _
    Public Property KLICOVY_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._KLICOVY_BARVA
        End Get
        Set
            If (Me._KLICOVY_BARVA.Equals(value) = false) Then
                Me._KLICOVY_BARVA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PECOVATELKA_BARVA", DbType:="Int")>  _
    Public Property PECOVATELKA_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._PECOVATELKA_BARVA
        End Get
        Set
            If (Me._PECOVATELKA_BARVA.Equals(value) = false) Then
                Me._PECOVATELKA_BARVA = value
            End If
        End Set
    End Property
    
End Class

''' <summary>
''' Four-column row for a narrower result: ID, one text column Klient and two Bit flags. It repeats
''' the mapping pattern of SpPs9KlientiResult but has no shared base type, so values must be copied
''' to move between the two shapes.
''' </summary>
Public Class SpPs9KlientiLightResult
    Private _ID As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' The attribute has no Name, so the result column must be called Klient. PříJmení from the
    ''' wider class is absent here.
    ''' </summary>
    Private _Klient As String
    
    Private _ANONYM As System.Nullable(Of Boolean)
    
    Private _PSEUDO As System.Nullable(Of Boolean)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Same nullable-integer mapping as the wider class. A row whose ID column is NULL still loads,
    ''' with ID set to Nothing.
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ANONYM", DbType:="Bit")>  _
    Public Property ANONYM() As System.Nullable(Of Boolean)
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
    Public Property PSEUDO() As System.Nullable(Of Boolean)
        Get
            Return Me._PSEUDO
        End Get
        Set
            If (Me._PSEUDO.Equals(value) = false) Then
                Me._PSEUDO = value
            End If
        End Set
    End Property
    
End Class

''' <summary>
''' Two-column row holding an ID and a text NAZEV. Either may load as Nothing when its column is
''' NULL, so a list built from these rows may contain entries with no ID.
''' </summary>
Public Class SpPS9ObedoveUkonyResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _NAZEV As String
    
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
    
    ''' <summary>
    ''' Non-Unicode VarChar(188) in the database. The property keeps whatever the mapper or a caller
    ''' assigns, with no length limit on this side.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(188)")>  _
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
    
End Class

''' <summary>
''' Twelve-column row of text, dates and money-typed amounts. POCET, CENAUKONU and CELKEM are loaded
''' as separate columns, and nothing here computes one from the others, so each value is kept
''' exactly as the procedure returned it.
''' </summary>
Public Class SpPS9Opisproklienta1Result
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _KLIENTPRAJM As String
    
    Private _Datum As System.Nullable(Of Date)
    
    Private _Nazev As String
    
    Private _Jednotka As String
    
    Private _DATUMOD As System.Nullable(Of Date)
    
    ''' <summary>
    ''' The Global. prefix names the same System.Nullable type that the unprefixed declarations use.
    ''' The two spellings are interchangeable.
    ''' </summary>
    Private _POCET As Global.System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' Typed Date to match the DateTime column it maps, so it holds a point in time rather than a
    ''' number. A consumer that wants a count must derive it from the date value.
    ''' </summary>
    Private _POCETMINUT As Global.System.Nullable(Of Date)
    
    Private _UKONCEN As Global.System.Nullable(Of Date)
    
    Private _CENAUKONU As Global.System.Nullable(Of Decimal)
    
    Private _CELKEM As Global.System.Nullable(Of Decimal)
    
    Private _PRAJM As String
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENTPRAJM", DbType:="NVarChar(36)")>  _
    Public Property KLIENTPRAJM() As String
        Get
            Return Me._KLIENTPRAJM
        End Get
        Set
            If (String.Equals(Me._KLIENTPRAJM, value) = false) Then
                Me._KLIENTPRAJM = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Name:="datum" binds the lowercase column to the capitalized property. The mapping uses the
    ''' name given here, not the property identifier.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datum", Storage:="_Datum", DbType:="DateTime")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="jednotka", Storage:="_Jednotka", DbType:="NVarChar(10)")>  _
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
    
    ''' <summary>
    ''' SmallMoney keeps four decimal places within about ±214,748.3647. Loaded values stay in that
    ''' range, even though Decimal could hold far larger ones.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="SmallMoney")>  _
    Public Property POCET() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set
            If (Me._POCET.Equals(value) = false) Then
                Me._POCET = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Storage points at the Date field, so a loaded DateTime bypasses this setter. Only
    ''' assignments made in code go through the tick comparison.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCETMINUT", DbType:="DateTime")>  _
    Public Property POCETMINUT() As Global.System.Nullable(Of Date)
        Get
            Return Me._POCETMINUT
        End Get
        Set
            If (Me._POCETMINUT.Equals(value) = false) Then
                Me._POCETMINUT = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONCEN", DbType:="DateTime")>  _
    Public Property UKONCEN() As Global.System.Nullable(Of Date)
        Get
            Return Me._UKONCEN
        End Get
        Set
            If (Me._UKONCEN.Equals(value) = false) Then
                Me._UKONCEN = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAUKONU", DbType:="Money")>  _
    Public Property CENAUKONU() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._CENAUKONU
        End Get
        Set
            If (Me._CENAUKONU.Equals(value) = false) Then
                Me._CENAUKONU = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Stored exactly as read. Decimal keeps Money's four decimals exactly, so summing this column
    ''' over many rows avoids binary floating-point rounding.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
    Public Property CELKEM() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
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
    
End Class

''' <summary>
''' Same twelve members, column names, DbTypes and storage fields as SpPS9Opisproklienta1Result,
''' member for member. The compiler treats the two as unrelated types, so a column change in one
''' result must be copied here by hand if the two are to keep the same shape.
''' </summary>
Public Class SpPS9Opisproklienta2Result
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _KLIENTPRAJM As String
    
    Private _Datum As System.Nullable(Of Date)
    
    Private _Nazev As String
    
    Private _Jednotka As String
    
    Private _DATUMOD As System.Nullable(Of Date)
    
    Private _POCET As Global.System.Nullable(Of Decimal)
    
    Private _POCETMINUT As Global.System.Nullable(Of Date)
    
    Private _UKONCEN As Global.System.Nullable(Of Date)
    
    Private _CENAUKONU As Global.System.Nullable(Of Decimal)
    
    Private _CELKEM As Global.System.Nullable(Of Decimal)
    
    Private _PRAJM As String
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENTPRAJM", DbType:="NVarChar(36)")>  _
    Public Property KLIENTPRAJM() As String
        Get
            Return Me._KLIENTPRAJM
        End Get
        Set
            If (String.Equals(Me._KLIENTPRAJM, value) = false) Then
                Me._KLIENTPRAJM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datum", Storage:="_Datum", DbType:="DateTime")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="jednotka", Storage:="_Jednotka", DbType:="NVarChar(10)")>  _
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
    
    ''' <summary>
    ''' POCET is SmallMoney here as well, while the POCET of SpPS9OdebraneObedyResult is Money. The
    ''' same property name maps different SQL types in different results.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="SmallMoney")>  _
    Public Property POCET() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set
            If (Me._POCET.Equals(value) = false) Then
                Me._POCET = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCETMINUT", DbType:="DateTime")>  _
    Public Property POCETMINUT() As Global.System.Nullable(Of Date)
        Get
            Return Me._POCETMINUT
        End Get
        Set
            If (Me._POCETMINUT.Equals(value) = false) Then
                Me._POCETMINUT = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONCEN", DbType:="DateTime")>  _
    Public Property UKONCEN() As Global.System.Nullable(Of Date)
        Get
            Return Me._UKONCEN
        End Get
        Set
            If (Me._UKONCEN.Equals(value) = false) Then
                Me._UKONCEN = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAUKONU", DbType:="Money")>  _
    Public Property CENAUKONU() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._CENAUKONU
        End Get
        Set
            If (Me._CENAUKONU.Equals(value) = false) Then
                Me._CENAUKONU = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
    Public Property CELKEM() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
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
    
End Class

''' <summary>
''' Four-column row of an ID, text Prajm, a date and an integer Dnu. Each column is Nullable, so a
''' row can arrive with any of them empty.
''' </summary>
Public Class SpPS9IPPResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _Prajm As String
    
    Private _Datum As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Integer read directly from the result. This class computes no relation between it and Datum.
    ''' </summary>
    Private _Dnu As System.Nullable(Of Integer)
    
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
    
    ''' <summary>
    ''' Maps the column prajm to the property Prajm. Other classes here map a column named PRAJM
    ''' without a Name, so the column's spelling differs between procedures.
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datum", Storage:="_Datum", DbType:="DateTime")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="dnu", Storage:="_Dnu", DbType:="Int")>  _
    Public Property Dnu() As System.Nullable(Of Integer)
        Get
            Return Me._Dnu
        End Get
        Set
            If (Me._Dnu.Equals(value) = false) Then
                Me._Dnu = value
            End If
        End Set
    End Property
    
End Class

''' <summary>
''' Two-column row of text PRAJM and a Money POCET. It has no ID, so rows can be told apart only by
''' their values.
''' </summary>
Public Class SpPS9OdebraneObedyResult
    
    Private _PRAJM As String
    
    Private _POCET As Global.System.Nullable(Of Decimal)
    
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
    
    ''' <summary>
    ''' Money here, not SmallMoney as in the Opisproklienta results. The wider range lets values
    ''' above 214,748.3647 load into this property without overflow.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")>  _
    Public Property POCET() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set
            If (Me._POCET.Equals(value) = false) Then
                Me._POCET = value
            End If
        End Set
    End Property
    
End Class

''' <summary>
''' Four-column row whose result columns are all lowercase (id, trasa, prajm, nazev). Each is mapped
''' through Name to a capitalized property.
''' </summary>
Public Class SpPS9DenniObedyPracovniciResult
    
    Private _Id As System.Nullable(Of Integer)
    
    Private _Trasa As System.Nullable(Of Integer)
    
    Private _Prajm As String
    
    Private _Nazev As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The property is Id, not ID as in the other classes. Code that handles several of these
    ''' result types cannot use one property name for the identifier.
    ''' </summary>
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
    
    ''' <summary>
    ''' Integer column like Id. A NULL in the result gives Nothing, which callers must check before
    ''' using it as a number.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="trasa", Storage:="_Trasa", DbType:="Int")>  _
    Public Property Trasa() As System.Nullable(Of Integer)
        Get
            Return Me._Trasa
        End Get
        Set
            If (Me._Trasa.Equals(value) = false) Then
                Me._Trasa = value
            End If
        End Set
    End Property
    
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
    ''' Nazev is VarChar(50) here but VarChar(150) in the Opisproklienta results. The .NET side
    ''' accepts any length in both.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(50)")>  _
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set
            ' Ordinal comparison, as in the other String setters. A change of letter case alone
            ' counts as a change and is stored.
            If (String.Equals(Me._Nazev, value) = false) Then
                Me._Nazev = value
            End If
        End Set
    End Property
    
End Class
