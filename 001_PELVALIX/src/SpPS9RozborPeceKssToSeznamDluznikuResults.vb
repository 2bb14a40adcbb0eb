' Defines four row classes that LINQ to SQL fills from result sets, one object per returned row.
' Each property is tied to a result column by a ColumnAttribute that gives the column name, the
' private field to fill and the database type. When rows are read, LINQ to SQL writes straight
' into the field named by Storage, so the property setters run only when other code assigns a
' value. Every setter compares the incoming value with the stored one and assigns only when they
' differ, with no change notification, validation or length check. The classes share no state and
' need no call order beyond construction followed by reading or setting properties.
Imports System.Data.Linq

Partial Public Class SpPS9RozborPeceKssExcelResult

    ''' <summary>
    ''' Backing field written directly by LINQ to SQL through the Storage string on the property
    ''' below. Renaming it without changing that string makes materialization fail at runtime, since
    ''' the string is resolved by reflection and not checked at compile time.
    ''' </summary>
    Private _JednotkaúKonu As String

    Private _NáZevúKonu As String

    ''' <summary>
    ''' Nullable so a NULL in the Money column can be held: Nothing here means NULL, not zero, and a
    ''' caller summing these values must decide how to treat Nothing.
    ''' </summary>
    Private _CenaúKonu As System.Nullable(Of Decimal)

    Private _PočEt As System.Nullable(Of Decimal)

    Private _CelkováCena As System.Nullable(Of Decimal)

    Private _ZáKladní_Fakultativní As String

    Private _Forma As String

    Private _Okrsek As String

    Private _Klient As String

    ''' <summary>
    ''' Nothing stands for a NULL DateTime and is distinct from Date.MinValue, which is a real date.
    ''' </summary>
    Private _DatumNarození As System.Nullable(Of Date)

    Private _RČ As String

    Private _Ulice As String

    Private _MěSto As String

    ''' <summary>
    ''' Nullable Int field; Nothing means the column was NULL for this row, so callers should check
    ''' HasValue before reading .Value.
    ''' </summary>
    Private _OsobníčíSlo As System.Nullable(Of Integer)

    Private _Pohlaví As String

    Private _PečOvatelka As String

    Private _Klíč_PečOvatelka As String

    Private _ObecníúřAd As String

    Private _VšEdní_VíKend As String

    Private _Období As String

    Private _ZENTETROSlužBa As String

    Private _Oblast As String

    Private _TéMa As String

    Private _PotřEba As String

    Private _Detail As String

    ''' <summary>
    ''' Parameterless constructor; LINQ to SQL needs one to create an instance for each row before
    ''' it fills the fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Name carries the column's real name, which contains a space and so cannot be the identifier.
    ''' Result columns are matched to properties by this name, so it must stay identical to the
    ''' column name the result set returns, or the property stays Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Jednotka úkonu", Storage:="_JednotkaúKonu", DbType:="NVarChar(10)")>  _
    Public Property JednotkaúKonu() As String
        Get
            Return Me._JednotkaúKonu
        End Get
        Set
            ' VB evaluates the comparison before Not, so this reads Not (String.Equals(...) =
            ' True); the net test is still "the strings differ". The shared String.Equals is
            ' ordinal, case-sensitive and accepts Nothing on either side: Nothing against Nothing
            ' counts as equal and skips the store, while "ab" against "AB" differs and is stored.
            If (Not (String.Equals(Me._JednotkaúKonu, value)) = true) Then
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
            If (Not (String.Equals(Me._NáZevúKonu, value)) = true) Then
                Me._NáZevúKonu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money maps to Decimal; SQL Server money holds four decimal places, so values read from this
    ''' column carry at most four fractional digits.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Cena úkonu", Storage:="_CenaúKonu", DbType:="Money")>  _
    Public Property CenaúKonu() As System.Nullable(Of Decimal)
        Get
            Return Me._CenaúKonu
        End Get
        Set
            ' Nullable(Of Decimal).Equals boxes value and compares it: two Nothings are equal,
            ' Nothing against a number is not, and two numbers use Decimal equality, which ignores
            ' scale. Setting 12.50 over a stored 12.5 therefore skips the store and the field
            ' keeps 12.5.
            If (Me._CenaúKonu.Equals(value) = false) Then
                Me._CenaúKonu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Typed as Money rather than Int, so this quantity may be fractional, for example 1.5, and it
    ''' must be handled as Decimal, not as a whole number.
    ''' </summary>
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

    ''' <summary>
    ''' Not computed from CenaúKonu and PočEt; it only holds what the result set supplies, so
    ''' changing either of those properties leaves this value as it was.
    ''' </summary>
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

    ''' <summary>
    ''' The column name contains a slash, which an identifier cannot hold, so the property name
    ''' differs and only this Name links the two.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Základní/Fakultativní", Storage:="_ZáKladní_Fakultativní", DbType:="VarChar(12)")>  _
    Public Property ZáKladní_Fakultativní() As String
        Get
            Return Me._ZáKladní_Fakultativní
        End Get
        Set
            If (Not (String.Equals(Me._ZáKladní_Fakultativní, value)) = true) Then
                Me._ZáKladní_Fakultativní = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Name is given, so LINQ to SQL takes the column name from the member name Forma. Renaming
    ''' the property would break the mapping unless a Name with the old column name is added.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Forma", DbType:="VarChar(10)")>  _
    Public Property Forma() As String
        Get
            Return Me._Forma
        End Get
        Set
            If (Not (String.Equals(Me._Forma, value)) = true) Then
                Me._Forma = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unicode text column. The similarly named OKRSEK in Spps9SeznamDluznikuViceMesicuResult is an
    ''' Int, so values from the two classes cannot be compared or copied without conversion.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Okrsek", DbType:="NVarChar(25)")>  _
    Public Property Okrsek() As String
        Get
            Return Me._Okrsek
        End Get
        Set
            If (Not (String.Equals(Me._Okrsek, value)) = true) Then
                Me._Okrsek = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The length in DbType is metadata only: the setter accepts a string of any length, so a
    ''' 50-character value is kept in memory unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Klient", DbType:="NVarChar(36)")>  _
    Public Property Klient() As String
        Get
            Return Me._Klient
        End Get
        Set
            If (Not (String.Equals(Me._Klient, value)) = true) Then
                Me._Klient = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Date equality compares the full tick count, so the same day with a different time of day
    ''' counts as a change and is stored.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum narození", Storage:="_DatumNarození", DbType:="DateTime")>  _
    Public Property DatumNarození() As System.Nullable(Of Date)
        Get
            Return Me._DatumNarození
        End Get
        Set
            If (Me._DatumNarození.Equals(value) = false) Then
                Me._DatumNarození = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like Forma, this relies on the member name for the column name, here including the diacritic
    ''' in the identifier.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RČ", DbType:="NVarChar(13)")>  _
    Public Property RČ() As String
        Get
            Return Me._RČ
        End Get
        Set
            If (Not (String.Equals(Me._RČ, value)) = true) Then
                Me._RČ = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored unchanged; the value is not trimmed or normalized, so trailing spaces from the
    ''' database stay in place and affect the ordinal comparison in the setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ulice", DbType:="NVarChar(40)")>  _
    Public Property Ulice() As String
        Get
            Return Me._Ulice
        End Get
        Set
            If (Not (String.Equals(Me._Ulice, value)) = true) Then
                Me._Ulice = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Name differs from the identifier only in letter case, because the identifier capitalizes
    ''' the S. The explicit Name is what ties the property to the column, so it should not be
    ''' dropped.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Město", Storage:="_MěSto", DbType:="NVarChar(50)")>  _
    Public Property MěSto() As String
        Get
            Return Me._MěSto
        End Get
        Set
            If (Not (String.Equals(Me._MěSto, value)) = true) Then
                Me._MěSto = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int maps to Nullable(Of Integer), with a range of −2,147,483,648 to 2,147,483,647; a NULL
    ''' column arrives as Nothing.
    ''' </summary>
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

    ''' <summary>
    ''' VarChar is non-Unicode on the database side, whereas the .NET String here can hold any
    ''' character, so a value set in memory may contain characters the column could not store.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Pohlaví", DbType:="VarChar(4)")>  _
    Public Property Pohlaví() As String
        Get
            Return Me._Pohlaví
        End Get
        Set
            If (Not (String.Equals(Me._Pohlaví, value)) = true) Then
                Me._Pohlaví = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unicode text of up to 36 characters according to DbType; the setter does not enforce that
    ''' length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Pečovatelka", Storage:="_PečOvatelka", DbType:="NVarChar(36)")>  _
    Public Property PečOvatelka() As String
        Get
            Return Me._PečOvatelka
        End Get
        Set
            If (Not (String.Equals(Me._PečOvatelka, value)) = true) Then
                Me._PečOvatelka = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name contains a period and a space that an identifier cannot hold, so the
    ''' property name differs and only Name links them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Klíč. pečovatelka", Storage:="_Klíč_PečOvatelka", DbType:="NVarChar(36)")>  _
    Public Property Klíč_PečOvatelka() As String
        Get
            Return Me._Klíč_PečOvatelka
        End Get
        Set
            If (Not (String.Equals(Me._Klíč_PečOvatelka, value)) = true) Then
                Me._Klíč_PečOvatelka = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Up to 200 non-Unicode characters per DbType; Nothing when the column is NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Obecní úřad", Storage:="_ObecníúřAd", DbType:="VarChar(200)")>  _
    Public Property ObecníúřAd() As String
        Get
            Return Me._ObecníúřAd
        End Get
        Set
            If (Not (String.Equals(Me._ObecníúřAd, value)) = true) Then
                Me._ObecníúřAd = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name contains a slash, so the mapping depends on this explicit Name, as with
    ''' ZáKladní_Fakultativní.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Všední/Víkend", Storage:="_VšEdní_VíKend", DbType:="VarChar(10)")>  _
    Public Property VšEdní_VíKend() As String
        Get
            Return Me._VšEdní_VíKend
        End Get
        Set
            If (Not (String.Equals(Me._VšEdní_VíKend, value)) = true) Then
                Me._VšEdní_VíKend = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Kept as text of up to 61 characters with no parsing here; any date or range meaning is up to
    ''' the caller.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Období", DbType:="VarChar(61)")>  _
    Public Property Období() As String
        Get
            Return Me._Období
        End Get
        Set
            If (Not (String.Equals(Me._Období, value)) = true) Then
                Me._Období = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unicode text of up to 128 characters; the space in the column name is why Name is given
    ''' explicitly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ZENTETRO Služba", Storage:="_ZENTETROSlužBa", DbType:="NVarChar(128)")>  _
    Public Property ZENTETROSlužBa() As String
        Get
            Return Me._ZENTETROSlužBa
        End Get
        Set
            If (Not (String.Equals(Me._ZENTETROSlužBa, value)) = true) Then
                Me._ZENTETROSlužBa = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Oblast, TéMa, PotřEba and Detail are all VarChar(256) text with no rule linking them in this
    ''' class, so each may be Nothing independently of the others.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Oblast", DbType:="VarChar(256)")>  _
    Public Property Oblast() As String
        Get
            Return Me._Oblast
        End Get
        Set
            If (Not (String.Equals(Me._Oblast, value)) = true) Then
                Me._Oblast = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name differs from the identifier only in case, so the explicit Name carries the
    ''' mapping.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Téma", Storage:="_TéMa", DbType:="VarChar(256)")>  _
    Public Property TéMa() As String
        Get
            Return Me._TéMa
        End Get
        Set
            If (Not (String.Equals(Me._TéMa, value)) = true) Then
                Me._TéMa = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' As with TéMa, only the explicit Name ties this property to its column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Potřeba", Storage:="_PotřEba", DbType:="VarChar(256)")>  _
    Public Property PotřEba() As String
        Get
            Return Me._PotřEba
        End Get
        Set
            If (Not (String.Equals(Me._PotřEba, value)) = true) Then
                Me._PotřEba = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Name is given, so the member name Detail is the column name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Detail", DbType:="VarChar(256)")>  _
    Public Property Detail() As String
        Get
            Return Me._Detail
        End Get
        Set
            ' Assigning String.Empty over Nothing counts as a change, because String.Equals treats
            ' Nothing and an empty string as different.
            If (Not (String.Equals(Me._Detail, value)) = true) Then
                Me._Detail = value
            End If
        End Set
    End Property
End Class

Partial Public Class SpPS9RozborPeceObceResult

    ''' <summary>
    ''' Non-Unicode text of up to 200 characters, per the DbType on OBEC.
    ''' </summary>
    Private _OBEC As String

    ''' <summary>
    ''' Three states: True, False or Nothing for a NULL bit. A VB If test treats Nothing as False,
    ''' so Nothing and False look alike there unless HasValue is checked.
    ''' </summary>
    Private _FAKULTATIVNI As System.Nullable(Of Boolean)

    Private _JEDNOTKA As String

    Private _NAZEV As String

    Private _CENAUKONU As System.Nullable(Of Decimal)

    Private _POCET As System.Nullable(Of Decimal)

    Private _CELKEM As System.Nullable(Of Decimal)

    Private _NAVSTEV As System.Nullable(Of Integer)

    Private _KLIENTU As System.Nullable(Of Integer)

    ''' <summary>
    ''' Parameterless constructor needed by LINQ to SQL to create one instance per row.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' No Name is given, so the member name OBEC must match the result column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEC", DbType:="VarChar(200)")>  _
    Public Property OBEC() As String
        Get
            Return Me._OBEC
        End Get
        Set
            If (Not (String.Equals(Me._OBEC, value)) = true) Then
                Me._OBEC = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit maps to Boolean. The property named FAKULTATIVNI in Spps9SeznamDluznikuViceMesicuResult
    ''' is a Money Decimal instead, so code moving data between the two classes must convert.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Bit")>  _
    Public Property FAKULTATIVNI() As System.Nullable(Of Boolean)
        Get
            Return Me._FAKULTATIVNI
        End Get
        Set
            ' Nothing against False is unequal under Nullable.Equals, so setting False on a
            ' Nothing field stores False, and setting Nothing on False stores Nothing.
            If (Me._FAKULTATIVNI.Equals(value) = false) Then
                Me._FAKULTATIVNI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unicode text of up to 10 characters; this is the only NVarChar column in this class, while
    ''' the other strings are VarChar.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA", DbType:="NVarChar(10)")>  _
    Public Property JEDNOTKA() As String
        Get
            Return Me._JEDNOTKA
        End Get
        Set
            If (Not (String.Equals(Me._JEDNOTKA, value)) = true) Then
                Me._JEDNOTKA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Non-Unicode text of up to 150 characters; no trimming or validation is applied.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>  _
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (Not (String.Equals(Me._NAZEV, value)) = true) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money column held as Nullable(Of Decimal); Nothing means NULL.
    ''' </summary>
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

    ''' <summary>
    ''' Money rather than Int, so this count can carry a fraction.
    ''' </summary>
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

    ''' <summary>
    ''' No link to CENAUKONU or POCET is kept: values 100 and 3 may sit beside any CELKEM, such as
    ''' 250, and changing either of them does not update this value.
    ''' </summary>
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

    ''' <summary>
    ''' Unlike POCET, NAVSTEV and KLIENTU are Int and therefore whole numbers. VB lifts arithmetic
    ''' over nullable values, so KLIENTU + 1 gives Nothing when KLIENTU is Nothing.
    ''' </summary>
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

    ''' <summary>
    ''' Independent of NAVSTEV; nothing here requires one to be at most the other.
    ''' </summary>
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

Partial Public Class SpPS9SetreniResult

    ''' <summary>
    ''' Nullable despite the name ID, so a row may arrive without it; code using it as a key must
    ''' handle Nothing.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    Private _PříJmeníAJméNo As String

    Private _ULICE As String

    Private _PSČ As String

    Private _MěSto As String

    Private _PodáNo As System.Nullable(Of Date)

    Private _ŠEtřEno As System.Nullable(Of Date)

    Private _Provedl As String

    Private _Spolupracoval As String

    Private _Ev_číSlo As System.Nullable(Of Integer)

    Private _ČAsOd As String

    Private _ČAsDo As String

    Private _Minut As System.Nullable(Of Integer)

    Private _VýSledek As String

    Private _PROVEDL_BARVA As System.Nullable(Of Integer)

    Private _SPOLU_BARVA As System.Nullable(Of Integer)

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
    ''' The Name is lowercase and contains spaces, unlike the identifier; it must stay exactly as
    ''' the result column is named, or the property stays Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="příjmení a jméno", Storage:="_PříJmeníAJméNo", DbType:="NVarChar(33)")>  _
    Public Property PříJmeníAJméNo() As String
        Get
            Return Me._PříJmeníAJméNo
        End Get
        Set
            If (Not (String.Equals(Me._PříJmeníAJméNo, value)) = true) Then
                Me._PříJmeníAJméNo = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")>  _
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get
        Set
            If (Not (String.Equals(Me._ULICE, value)) = true) Then
                Me._ULICE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text, not a number, so leading zeros are kept. NVarChar(5) caps the database column, not
    ''' this property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSČ", DbType:="NVarChar(5)")>  _
    Public Property PSČ() As String
        Get
            Return Me._PSČ
        End Get
        Set
            If (Not (String.Equals(Me._PSČ, value)) = true) Then
                Me._PSČ = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same column name and type as MěSto in SpPS9RozborPeceKssExcelResult, but the two classes are
    ''' unrelated and share no values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Město", Storage:="_MěSto", DbType:="NVarChar(50)")>  _
    Public Property MěSto() As String
        Get
            Return Me._MěSto
        End Get
        Set
            If (Not (String.Equals(Me._MěSto, value)) = true) Then
                Me._MěSto = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' PodáNo and ŠEtřEno are independent dates: nothing here checks their order, so ŠEtřEno may be
    ''' earlier than PodáNo.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Podáno", Storage:="_PodáNo", DbType:="DateTime")>  _
    Public Property PodáNo() As System.Nullable(Of Date)
        Get
            Return Me._PodáNo
        End Get
        Set
            If (Me._PodáNo.Equals(value) = false) Then
                Me._PodáNo = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nothing when the column is NULL; Date equality in the setter includes the time of day.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Šetřeno", Storage:="_ŠEtřEno", DbType:="DateTime")>  _
    Public Property ŠEtřEno() As System.Nullable(Of Date)
        Get
            Return Me._ŠEtřEno
        End Get
        Set
            If (Me._ŠEtřEno.Equals(value) = false) Then
                Me._ŠEtřEno = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Provedl and Spolupracoval are both NVarChar(36) text with no check that they differ.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Provedl", DbType:="NVarChar(36)")>  _
    Public Property Provedl() As String
        Get
            Return Me._Provedl
        End Get
        Set
            If (Not (String.Equals(Me._Provedl, value)) = true) Then
                Me._Provedl = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Spolupracoval", DbType:="NVarChar(36)")>  _
    Public Property Spolupracoval() As String
        Get
            Return Me._Spolupracoval
        End Get
        Set
            If (Not (String.Equals(Me._Spolupracoval, value)) = true) Then
                Me._Spolupracoval = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name contains a period and a space, which is why Name is explicit and the
    ''' identifier uses an underscore.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Ev. číslo", Storage:="_Ev_číSlo", DbType:="Int")>  _
    Public Property Ev_číSlo() As System.Nullable(Of Integer)
        Get
            Return Me._Ev_číSlo
        End Get
        Set
            If (Me._Ev_číSlo.Equals(value) = false) Then
                Me._Ev_číSlo = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored as five-character text, not a time type, so values compare and sort as strings.
    ''' "9:30" and "09:30" are different strings, and the setter treats one replacing the other as a
    ''' change.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Čas od", Storage:="_ČAsOd", DbType:="VarChar(5)")>  _
    Public Property ČAsOd() As String
        Get
            Return Me._ČAsOd
        End Get
        Set
            If (Not (String.Equals(Me._ČAsOd, value)) = true) Then
                Me._ČAsOd = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' No check that ČAsDo comes after ČAsOd; both are plain text.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Čas do", Storage:="_ČAsDo", DbType:="VarChar(5)")>  _
    Public Property ČAsDo() As String
        Get
            Return Me._ČAsDo
        End Get
        Set
            If (Not (String.Equals(Me._ČAsDo, value)) = true) Then
                Me._ČAsDo = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Not derived from ČAsOd and ČAsDo inside this class, so a row with 08:00 to 09:00 beside
    ''' Minut 45 is accepted as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Minut", DbType:="Int")>  _
    Public Property Minut() As System.Nullable(Of Integer)
        Get
            Return Me._Minut
        End Get
        Set
            If (Me._Minut.Equals(value) = false) Then
                Me._Minut = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Non-Unicode text of up to 50 characters; Name is explicit because it differs from the
    ''' identifier in case.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Výsledek", Storage:="_VýSledek", DbType:="VarChar(50)")>  _
    Public Property VýSledek() As String
        Get
            Return Me._VýSledek
        End Get
        Set
            If (Not (String.Equals(Me._VýSledek, value)) = true) Then
                Me._VýSledek = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Plain nullable Int passed through without interpretation; Nothing when the column is NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PROVEDL_BARVA", DbType:="Int")>  _
    Public Property PROVEDL_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._PROVEDL_BARVA
        End Get
        Set
            If (Me._PROVEDL_BARVA.Equals(value) = false) Then
                Me._PROVEDL_BARVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Independent of PROVEDL_BARVA; both may be Nothing in the same row.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SPOLU_BARVA", DbType:="Int")>  _
    Public Property SPOLU_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._SPOLU_BARVA
        End Get
        Set
            If (Me._SPOLU_BARVA.Equals(value) = false) Then
                Me._SPOLU_BARVA = value
            End If
        End Set
    End Property
End Class

Partial Public Class Spps9SeznamDluznikuViceMesicuResult

    ''' <summary>
    ''' Nullable DateTime; Nothing means the column was NULL.
    ''' </summary>
    Private _DATUM As System.Nullable(Of Date)

    ''' <summary>
    ''' Nullable Boolean from a Bit column; an If test treats Nothing as False.
    ''' </summary>
    Private _DVOJICE As System.Nullable(Of Boolean)

    Private _ID As System.Nullable(Of Integer)

    Private _TITUL As String

    Private _PRAJM As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _ULICE As String

    Private _PSC As String

    Private _MESTO As String

    ''' <summary>
    ''' Decimal(18,0) has no fractional digits, unlike the Money columns beside it, so values here
    ''' arrive as whole numbers of up to 18 digits.
    ''' </summary>
    Private _SIPO As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Four characters of non-Unicode text, kept as a string with no parsing into a date.
    ''' </summary>
    Private _MESICROK As String

    Private _NEOBEDY As System.Nullable(Of Decimal)

    Private _OBEDY As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Money here, but Bit and Boolean in SpPS9RozborPeceObceResult, although both properties share
    ''' the name FAKULTATIVNI.
    ''' </summary>
    Private _FAKULTATIVNI As System.Nullable(Of Decimal)

    ''' <summary>
    ''' No relation to NEOBEDY, OBEDY and FAKULTATIVNI is enforced: 100, 200 and 50 may appear
    ''' beside any CELKEM, not only 350.
    ''' </summary>
    Private _CELKEM As System.Nullable(Of Decimal)

    ''' <summary>
    ''' MUZEPLATIT, BUDEPLATIT and NEBUDEPLATIT are separate Money values with no rule tying them
    ''' together in this class.
    ''' </summary>
    Private _MUZEPLATIT As System.Nullable(Of Decimal)

    Private _BUDEPLATIT As System.Nullable(Of Decimal)

    Private _NEBUDEPLATIT As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Int, while NAZEVOKRSKU carries text; the two are filled separately from the result set.
    ''' </summary>
    Private _OKRSEK As System.Nullable(Of Integer)

    Private _JMENO As String

    Private _PRIJMENI As String

    ''' <summary>
    ''' Int column kept apart from the text in ZPUSOBUHRADY; neither is derived from the other here.
    ''' </summary>
    Private _SLOZENKA As System.Nullable(Of Integer)

    Private _ZPUSOBUHRADY As String

    Private _CJEDNACI As String

    Private _RODNE As String

    Private _NAZEVOKRSKU As String

    ''' <summary>
    ''' Independent of CELKEM; no difference or balance is computed in this class.
    ''' </summary>
    Private _ZAPLACENO As System.Nullable(Of Decimal)

    Private _IDTRASY As System.Nullable(Of Integer)

    Private _NAZEVTRASY As String

    Private _OBEC As String

    Private _POZNAMKA As String

    ''' <summary>
    ''' OKRSEK_BARVA and TRASA_BARVA are plain nullable Ints passed through unchanged.
    ''' </summary>
    Private _OKRSEK_BARVA As System.Nullable(Of Integer)

    Private _TRASA_BARVA As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Assigning a value with the same date but a different time counts as a change, because Date
    ''' equality compares ticks.
    ''' </summary>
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

    ''' <summary>
    ''' Nothing against False is unequal, so either assignment stores the new state.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DVOJICE", DbType:="Bit")>  _
    Public Property DVOJICE() As System.Nullable(Of Boolean)
        Get
            Return Me._DVOJICE
        End Get
        Set
            If (Me._DVOJICE.Equals(value) = false) Then
                Me._DVOJICE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int; a NULL in this column arrives as Nothing rather than 0.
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TITUL", DbType:="NVarChar(10)")>  _
    Public Property TITUL() As String
        Get
            Return Me._TITUL
        End Get
        Set
            If (Not (String.Equals(Me._TITUL, value)) = true) Then
                Me._TITUL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>  _
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            If (Not (String.Equals(Me._PRAJM, value)) = true) Then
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")>  _
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get
        Set
            If (Not (String.Equals(Me._ULICE, value)) = true) Then
                Me._ULICE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)")>  _
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get
        Set
            If (Not (String.Equals(Me._PSC, value)) = true) Then
                Me._PSC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)")>  _
    Public Property MESTO() As String
        Get
            Return Me._MESTO
        End Get
        Set
            If (Not (String.Equals(Me._MESTO, value)) = true) Then
                Me._MESTO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The stored value has scale 0, but the setter accepts any Decimal, so 12.5 assigned in memory
    ''' is kept as 12.5.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SIPO", DbType:="Decimal(18,0)")>  _
    Public Property SIPO() As System.Nullable(Of Decimal)
        Get
            Return Me._SIPO
        End Get
        Set
            If (Me._SIPO.Equals(value) = false) Then
                Me._SIPO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Matched by the member name MESICROK, since no Name is given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESICROK", DbType:="VarChar(4)")>  _
    Public Property MESICROK() As String
        Get
            Return Me._MESICROK
        End Get
        Set
            If (Not (String.Equals(Me._MESICROK, value)) = true) Then
                Me._MESICROK = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money column; a NULL arrives as Nothing, which the lifted VB operators propagate through any
    ''' sum.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEOBEDY", DbType:="Money")>  _
    Public Property NEOBEDY() As System.Nullable(Of Decimal)
        Get
            Return Me._NEOBEDY
        End Get
        Set
            If (Me._NEOBEDY.Equals(value) = false) Then
                Me._NEOBEDY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDY", DbType:="Money")>  _
    Public Property OBEDY() As System.Nullable(Of Decimal)
        Get
            Return Me._OBEDY
        End Get
        Set
            If (Me._OBEDY.Equals(value) = false) Then
                Me._OBEDY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Money")>  _
    Public Property FAKULTATIVNI() As System.Nullable(Of Decimal)
        Get
            Return Me._FAKULTATIVNI
        End Get
        Set
            If (Me._FAKULTATIVNI.Equals(value) = false) Then
                Me._FAKULTATIVNI = value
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZEPLATIT", DbType:="Money")>  _
    Public Property MUZEPLATIT() As System.Nullable(Of Decimal)
        Get
            Return Me._MUZEPLATIT
        End Get
        Set
            If (Me._MUZEPLATIT.Equals(value) = false) Then
                Me._MUZEPLATIT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUDEPLATIT", DbType:="Money")>  _
    Public Property BUDEPLATIT() As System.Nullable(Of Decimal)
        Get
            Return Me._BUDEPLATIT
        End Get
        Set
            If (Me._BUDEPLATIT.Equals(value) = false) Then
                Me._BUDEPLATIT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEBUDEPLATIT", DbType:="Money")>  _
    Public Property NEBUDEPLATIT() As System.Nullable(Of Decimal)
        Get
            Return Me._NEBUDEPLATIT
        End Get
        Set
            If (Me._NEBUDEPLATIT.Equals(value) = false) Then
                Me._NEBUDEPLATIT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int, while Okrsek in SpPS9RozborPeceKssExcelResult is text, so the two cannot be joined
    ''' without conversion.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="Int")>  _
    Public Property OKRSEK() As System.Nullable(Of Integer)
        Get
            Return Me._OKRSEK
        End Get
        Set
            If (Me._OKRSEK.Equals(value) = false) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' JMENO and PRIJMENI are separate columns; this class does not combine them, and PRAJM is
    ''' filled on its own from the result set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JMENO", DbType:="NVarChar(15)")>  _
    Public Property JMENO() As String
        Get
            Return Me._JMENO
        End Get
        Set
            If (Not (String.Equals(Me._JMENO, value)) = true) Then
                Me._JMENO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJMENI", DbType:="NVarChar(20)")>  _
    Public Property PRIJMENI() As String
        Get
            Return Me._PRIJMENI
        End Get
        Set
            If (Not (String.Equals(Me._PRIJMENI, value)) = true) Then
                Me._PRIJMENI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int; code branching on it must handle Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SLOZENKA", DbType:="Int")>  _
    Public Property SLOZENKA() As System.Nullable(Of Integer)
        Get
            Return Me._SLOZENKA
        End Get
        Set
            If (Me._SLOZENKA.Equals(value) = false) Then
                Me._SLOZENKA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZPUSOBUHRADY", DbType:="NVarChar(25)")>  _
    Public Property ZPUSOBUHRADY() As String
        Get
            Return Me._ZPUSOBUHRADY
        End Get
        Set
            If (Not (String.Equals(Me._ZPUSOBUHRADY, value)) = true) Then
                Me._ZPUSOBUHRADY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="VarChar(100)")>  _
    Public Property CJEDNACI() As String
        Get
            Return Me._CJEDNACI
        End Get
        Set
            If (Not (String.Equals(Me._CJEDNACI, value)) = true) Then
                Me._CJEDNACI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text, not a number, so its formatting, such as any separator character, is kept exactly as
    ''' returned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RODNE", DbType:="NVarChar(13)")>  _
    Public Property RODNE() As String
        Get
            Return Me._RODNE
        End Get
        Set
            If (Not (String.Equals(Me._RODNE, value)) = true) Then
                Me._RODNE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVOKRSKU", DbType:="NVarChar(25)")>  _
    Public Property NAZEVOKRSKU() As String
        Get
            Return Me._NAZEVOKRSKU
        End Get
        Set
            If (Not (String.Equals(Me._NAZEVOKRSKU, value)) = true) Then
                Me._NAZEVOKRSKU = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money column; Decimal equality in the setter ignores scale, so 5 and 5.00 count as the same
    ''' value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAPLACENO", DbType:="Money")>  _
    Public Property ZAPLACENO() As System.Nullable(Of Decimal)
        Get
            Return Me._ZAPLACENO
        End Get
        Set
            If (Me._ZAPLACENO.Equals(value) = false) Then
                Me._ZAPLACENO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' IDTRASY and NAZEVTRASY are filled separately; nothing here keeps them consistent.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDTRASY", DbType:="Int")>  _
    Public Property IDTRASY() As System.Nullable(Of Integer)
        Get
            Return Me._IDTRASY
        End Get
        Set
            If (Me._IDTRASY.Equals(value) = false) Then
                Me._IDTRASY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVTRASY", DbType:="NVarChar(40)")>  _
    Public Property NAZEVTRASY() As String
        Get
            Return Me._NAZEVTRASY
        End Get
        Set
            If (Not (String.Equals(Me._NAZEVTRASY, value)) = true) Then
                Me._NAZEVTRASY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same name and DbType as OBEC in SpPS9RozborPeceObceResult, but the classes do not reference
    ''' each other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEC", DbType:="VarChar(200)")>  _
    Public Property OBEC() As String
        Get
            Return Me._OBEC
        End Get
        Set
            If (Not (String.Equals(Me._OBEC, value)) = true) Then
                Me._OBEC = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Limited to 10 characters in the database, but not in memory; the setter stores any length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="VarChar(10)")>  _
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get
        Set
            If (Not (String.Equals(Me._POZNAMKA, value)) = true) Then
                Me._POZNAMKA = value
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

    ''' <summary>
    ''' Last mapped column; like the others it is filled through its Storage field when rows are
    ''' read.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRASA_BARVA", DbType:="Int")>  _
    Public Property TRASA_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._TRASA_BARVA
        End Get
        Set
            If (Me._TRASA_BARVA.Equals(value) = false) Then
                Me._TRASA_BARVA = value
            End If
        End Set
    End Property
End Class
