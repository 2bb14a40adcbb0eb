''' <summary>
''' Plain row classes that LINQ to SQL fills from query results, one class per result shape; they
''' share no state and never call each other. Each class pairs a private backing field with a public
''' property whose ColumnAttribute names the database column (Name, or the property name when Name
''' is absent), the field to write (Storage) and the declared SQL type (DbType). Because Storage is
''' given, the mapper writes the private fields directly when it reads rows, so the property setters
''' run only when application code assigns values. Every setter compares the incoming value with the
''' stored one and assigns only when they differ, using String.Equals for text and Nullable(Of
''' T).Equals for numbers, dates and flags. Every value-type member is Nullable, so a database NULL
''' arrives as Nothing rather than as a default such as 0 or False.
''' </summary>
Public Class SpJakSeONasDozvedeliResult

    ''' <summary>
    ''' Backing field named by Storage on NáZev; the mapper writes it directly, and it stays Nothing
    ''' until a row is read or the setter runs.
    ''' </summary>
    Private _NáZev As String

    ''' <summary>
    ''' Nullable so a NULL in the Počet column arrives as Nothing instead of 0; the class carries
    ''' the returned value as it is and computes nothing from it.
    ''' </summary>
    Private _PočEt As System.Nullable(Of Integer)

    ''' <summary>
    ''' Parameterless constructor: LINQ to SQL creates each row object through it before filling the
    ''' Storage fields, so giving it required parameters would stop rows from being materialized.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Name is needed because the column is spelled Název, which differs from the property
    ''' identifier; the mapper matches columns by this string, so renaming the property leaves the
    ''' mapping intact while Name must follow the column. VarChar(100) is a non-Unicode SQL Server
    ''' type, so which characters the column can hold depends on its code page, not on this String.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="VarChar(100)")>
    Public Property NáZev() As String
        Get
            Return Me._NáZev
        End Get
        Set
            ' String.Equals(String, String) is an ordinal, case-sensitive comparison that treats
            ' two Nothing values as equal, so assigning the same text, or Nothing over Nothing,
            ' does nothing, while changing only the letter case does assign.
            If (String.Equals(Me._NáZev, value) = False) Then
                Me._NáZev = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name gives the column spelling Počet; Storage points at _PočEt, so when rows are read the
    ''' mapper fills the field and bypasses the setter below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Počet", Storage:="_PočEt", DbType:="Int")>
    Public Property PočEt() As System.Nullable(Of Integer)
        Get
            Return Me._PočEt
        End Get
        Set
            ' Nullable(Of Integer).Equals is True when both sides lack a value or both hold the
            ' same number: with _PočEt = 5, setting 5 skips the assignment, while setting Nothing
            ' gives False and clears the field. Calling Equals on the field does not throw when it
            ' holds no value.
            If (Me._PočEt.Equals(value) = False) Then
                Me._PočEt = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row shape for the SpKariera result: a Nullable ID, three text columns and two dates. The class
''' does not check that DatumOd comes before DatumDo, and either date may be Nothing.
''' </summary>
Public Class SpKarieraResult

    Private _ID As System.Nullable(Of Integer)

    Private _Funkce As String

    Private _PracovišTě As String

    Private _DatumOd As System.Nullable(Of Date)

    Private _DatumDo As System.Nullable(Of Date)

    Private _Forma As String

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' No Name is given, so the column is matched by the property name ID. Nothing in this class
    ''' marks ID as a key, and a NULL ID simply arrives as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Funkce", DbType:="NVarChar(30)")>
    Public Property Funkce() As String
        Get
            Return Me._Funkce
        End Get
        Set
            If (String.Equals(Me._Funkce, value) = False) Then
                Me._Funkce = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name holds the column spelling Pracoviště, which differs from the property identifier
    ''' PracovišTě in letter case; the mapper goes by Name, so the identifier does not have to match
    ''' it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Pracoviště", Storage:="_PracovišTě", DbType:="NVarChar(50)")>
    Public Property PracovišTě() As String
        Get
            Return Me._PracovišTě
        End Get
        Set
            If (String.Equals(Me._PracovišTě, value) = False) Then
                Me._PracovišTě = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name "Datum od" contains a space and cannot be a VB identifier, so this attribute
    ''' is the only link between that column and DatumOd. DateTime maps to Date, and NULL arrives as
    ''' Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum od", Storage:="_DatumOd", DbType:="DateTime")>
    Public Property DatumOd() As System.Nullable(Of Date)
        Get
            Return Me._DatumOd
        End Get
        Set
            If (Me._DatumOd.Equals(value) = False) Then
                Me._DatumOd = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mapped like DatumOd, again with a space in the column name; the two dates are independent
    ''' fields, and neither setter looks at the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum do", Storage:="_DatumDo", DbType:="DateTime")>
    Public Property DatumDo() As System.Nullable(Of Date)
        Get
            Return Me._DatumDo
        End Get
        Set
            If (Me._DatumDo.Equals(value) = False) Then
                Me._DatumDo = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Matched by the property name Forma. NVarChar(30) is only the declared column type; the
    ''' setter accepts text of any length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Forma", DbType:="NVarChar(30)")>
    Public Property Forma() As String
        Get
            Return Me._Forma
        End Get
        Set
            If (String.Equals(Me._Forma, value) = False) Then
                Me._Forma = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row shape for the SpJubilea result: a Nullable ID, four text columns, an Int LET and a DateTime
''' NAROZENDNE. The class stores LET and NAROZENDNE as returned and does not derive either one from
''' the other.
''' </summary>
Public Class SpJubileaResult

    Private _ID As System.Nullable(Of Integer)

    Private _TITUL As String

    Private _PRAJM As String

    Private _ADRESA As String

    Private _LET As System.Nullable(Of Integer)

    Private _OKRSEK As String

    Private _NAROZENDNE As System.Nullable(Of Date)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(10) is the width declared to the mapper; the setter does no trimming and no length
    ''' check.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TITUL", DbType:="NVarChar(10)")>
    Public Property TITUL() As String
        Get
            Return Me._TITUL
        End Get
        Set
            If (String.Equals(Me._TITUL, value) = False) Then
                Me._TITUL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(91) is the widest text column in this class. The value is kept exactly as read,
    ''' including any spaces the query leaves in it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA", DbType:="NVarChar(91)")>
    Public Property ADRESA() As String
        Get
            Return Me._ADRESA
        End Get
        Set
            If (String.Equals(Me._ADRESA, value) = False) Then
                Me._ADRESA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' LET is a reserved word in VB, so the property has to be declared with brackets as [LET].
    ''' Name:="LET" states the column name explicitly instead of relying on the bracketed
    ''' identifier.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="LET", Storage:="_LET", DbType:="Int")>
    Public Property [LET]() As System.Nullable(Of Integer)
        Get
            Return Me._LET
        End Get
        Set
            ' Same comparison as the other Nullable setters: assigning Nothing over a stored
            ' number clears it, and assigning an equal number leaves the field untouched.
            If (Me._LET.Equals(value) = False) Then
                Me._LET = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="NVarChar(25)")>
    Public Property OKRSEK() As String
        Get
            Return Me._OKRSEK
        End Get
        Set
            If (String.Equals(Me._OKRSEK, value) = False) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable(Of Date), so a missing NAROZENDNE arrives as Nothing; callers must check HasValue
    ''' before reading Value, or Value throws.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAROZENDNE", DbType:="DateTime")>
    Public Property NAROZENDNE() As System.Nullable(Of Date)
        Get
            Return Me._NAROZENDNE
        End Get
        Set
            If (Me._NAROZENDNE.Equals(value) = False) Then
                Me._NAROZENDNE = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row shape for the SpJubileaKnihaDPS result: like SpJubileaResult but without ID, TITUL and
''' OKRSEK, and with a PRACOVISTE column. PRAJM is declared NVarChar(33) here rather than
''' NVarChar(36). LINQ to SQL binds each result type to its own column set, so the two classes are
''' not merged.
''' </summary>
Public Class SpJubileaKnihaDPSResult

    Private _PRAJM As String

    Private _ADRESA As String

    Private _LET As System.Nullable(Of Integer)

    Private _PRACOVISTE As String

    Private _NAROZENDNE As System.Nullable(Of Date)

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' No Name, so the column must be named PRAJM, as in the other classes that use this property
    ''' name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(33)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA", DbType:="NVarChar(91)")>
    Public Property ADRESA() As String
        Get
            Return Me._ADRESA
        End Get
        Set
            If (String.Equals(Me._ADRESA, value) = False) Then
                Me._ADRESA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bracketed as in SpJubileaResult because LET is a VB keyword; an Int column mapped to
    ''' Nullable(Of Integer).
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="LET", Storage:="_LET", DbType:="Int")>
    Public Property [LET]() As System.Nullable(Of Integer)
        Get
            Return Me._LET
        End Get
        Set
            If (Me._LET.Equals(value) = False) Then
                Me._LET = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' PRACOVISTE is written here without diacritics and matched by the property name, unlike the
    ''' Pracoviště column in SpKarieraResult, which needs an explicit Name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVISTE", DbType:="NVarChar(50)")>
    Public Property PRACOVISTE() As String
        Get
            Return Me._PRACOVISTE
        End Get
        Set
            If (String.Equals(Me._PRACOVISTE, value) = False) Then
                Me._PRACOVISTE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAROZENDNE", DbType:="DateTime")>
    Public Property NAROZENDNE() As System.Nullable(Of Date)
        Get
            Return Me._NAROZENDNE
        End Get
        Set
            If (Me._NAROZENDNE.Equals(value) = False) Then
                Me._NAROZENDNE = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row shape for the SpJmenaPodleDonatoru result: two text columns, Nazev and KLIENT. Nothing here
''' groups or sorts, so rows keep the order the query returns.
''' </summary>
Public Class SpJmenaPodleDonatoruResult

    Private _Nazev As String

    Private _KLIENT As String

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' The column is named in lower case (nazev) while the property is Nazev, and Name ties them
    ''' together. It is VarChar(200) here but NVarChar(25) in SpJmenaPodleOKRSKUResult, so the same
    ''' property name carries different column types in the two classes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(200)")>
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set
            If (String.Equals(Me._Nazev, value) = False) Then
                Me._Nazev = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(130) is the same declared width as KLIENT in SpJmenaPodleOKRSKUResult.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="NVarChar(130)")>
    Public Property KLIENT() As String
        Get
            Return Me._KLIENT
        End Get
        Set
            If (String.Equals(Me._KLIENT, value) = False) Then
                Me._KLIENT = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Same two members as SpJmenaPodleDonatoruResult, kept as its own class; only the declared type of
''' nazev differs.
''' </summary>
Public Class SpJmenaPodleOKRSKUResult

    Private _Nazev As String

    Private _KLIENT As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="NVarChar(25)")>
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set
            If (String.Equals(Me._Nazev, value) = False) Then
                Me._Nazev = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="NVarChar(130)")>
    Public Property KLIENT() As String
        Get
            Return Me._KLIENT
        End Get
        Set
            If (String.Equals(Me._KLIENT, value) = False) Then
                Me._KLIENT = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Single-column result. An empty result yields no object at all, while a NULL column yields an
''' object whose PRAVO is Nothing; HasValue tells that case apart from a real 0.
''' </summary>
Public Class SpJePravoResult

    Private _PRAVO As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Matched by the property name PRAVO; Int is read into Nullable(Of Integer).
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAVO", DbType:="Int")>
    Public Property PRAVO() As System.Nullable(Of Integer)
        Get
            Return Me._PRAVO
        End Get
        Set
            If (Me._PRAVO.Equals(value) = False) Then
                Me._PRAVO = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row shape for the SpJidla result: an id, prajm and pracovnik, plus five VarChar(3) columns from
''' Pondeli to Patek. Each of the five is a separate field with its own setter, and no member
''' combines them.
''' </summary>
Public Class SpJidlaResult

    Private _Id As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _Pracovnik As String

    Private _Pondeli As String

    Private _Utery As String

    Private _Streda As String

    Private _Ctvrtek As String

    Private _Patek As String

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' The lower-case column name id is mapped explicitly to the property Id.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="id", Storage:="_Id", DbType:="Int")>
    Public Property Id() As System.Nullable(Of Integer)
        Get
            Return Me._Id
        End Get
        Set
            If (Me._Id.Equals(value) = False) Then
                Me._Id = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(10), a non-Unicode column type, unlike prajm above, which is NVarChar(36).
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pracovnik", Storage:="_Pracovnik", DbType:="VarChar(10)")>
    Public Property Pracovnik() As String
        Get
            Return Me._Pracovnik
        End Get
        Set
            If (String.Equals(Me._Pracovnik, value) = False) Then
                Me._Pracovnik = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(3) declares at most three characters in the column, but the String property has no
    ''' such limit; Nothing stands for NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pondeli", Storage:="_Pondeli", DbType:="VarChar(3)")>
    Public Property Pondeli() As String
        Get
            Return Me._Pondeli
        End Get
        Set
            If (String.Equals(Me._Pondeli, value) = False) Then
                Me._Pondeli = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="utery", Storage:="_Utery", DbType:="VarChar(3)")>
    Public Property Utery() As String
        Get
            Return Me._Utery
        End Get
        Set
            If (String.Equals(Me._Utery, value) = False) Then
                Me._Utery = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="streda", Storage:="_Streda", DbType:="VarChar(3)")>
    Public Property Streda() As String
        Get
            Return Me._Streda
        End Get
        Set
            If (String.Equals(Me._Streda, value) = False) Then
                Me._Streda = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ctvrtek", Storage:="_Ctvrtek", DbType:="VarChar(3)")>
    Public Property Ctvrtek() As String
        Get
            Return Me._Ctvrtek
        End Get
        Set
            If (String.Equals(Me._Ctvrtek, value) = False) Then
                Me._Ctvrtek = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="patek", Storage:="_Patek", DbType:="VarChar(3)")>
    Public Property Patek() As String
        Get
            Return Me._Patek
        End Get
        Set
            If (String.Equals(Me._Patek, value) = False) Then
                Me._Patek = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row shape for the SpJineCisObeda result: the same datum, prajm and nazev columns with the same
''' types as SpChybejiciCisObedaResult, plus KARTASLOVY and PECESLOVY.
''' </summary>
Public Class SpJineCisObedaResult

    Private _Datum As System.Nullable(Of Date)

    Private _Prajm As String

    Private _Nazev As String

    Private _KARTASLOVY As String

    Private _PECESLOVY As String

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' The lower-case column name datum is mapped to Datum; it is a full DateTime, and the class
    ''' does not strip the time part.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datum", Storage:="_Datum", DbType:="DateTime")>
    Public Property Datum() As System.Nullable(Of Date)
        Get
            Return Me._Datum
        End Get
        Set
            If (Me._Datum.Equals(value) = False) Then
                Me._Datum = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(150)")>
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set
            If (String.Equals(Me._Nazev, value) = False) Then
                Me._Nazev = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Name, so the column is matched by the property name KARTASLOVY; this applies to PECESLOVY
    ''' below as well.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KARTASLOVY", DbType:="VarChar(50)")>
    Public Property KARTASLOVY() As String
        Get
            Return Me._KARTASLOVY
        End Get
        Set
            If (String.Equals(Me._KARTASLOVY, value) = False) Then
                Me._KARTASLOVY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PECESLOVY", DbType:="VarChar(50)")>
    Public Property PECESLOVY() As String
        Get
            Return Me._PECESLOVY
        End Get
        Set
            If (String.Equals(Me._PECESLOVY, value) = False) Then
                Me._PECESLOVY = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row shape for the SpInventura result: text columns KATEGORIE, KOD, NAZEV, JEDNOTKA and PRAJM,
''' and three Money columns. CELKCENA is stored as returned; the class does not recompute it from
''' MNOZSTVI and PRUMCENA.
''' </summary>
Public Class SpInventuraResult

    Private _KATEGORIE As String

    Private _KOD As String

    Private _NAZEV As String

    Private _MNOZSTVI As System.Nullable(Of Decimal)

    Private _PRUMCENA As System.Nullable(Of Decimal)

    Private _CELKCENA As System.Nullable(Of Decimal)

    Private _JEDNOTKA As String

    Private _PRAJM As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KATEGORIE", DbType:="VarChar(10)")>
    Public Property KATEGORIE() As String
        Get
            Return Me._KATEGORIE
        End Get
        Set
            If (String.Equals(Me._KATEGORIE, value) = False) Then
                Me._KATEGORIE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KOD", DbType:="VarChar(10)")>
    Public Property KOD() As String
        Get
            Return Me._KOD
        End Get
        Set
            If (String.Equals(Me._KOD, value) = False) Then
                Me._KOD = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(50)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money maps to Decimal. SQL Server money keeps four decimal places, so values read back carry
    ''' at most four, and NULL arrives as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MNOZSTVI", DbType:="Money")>
    Public Property MNOZSTVI() As System.Nullable(Of Decimal)
        Get
            Return Me._MNOZSTVI
        End Get
        Set
            If (Me._MNOZSTVI.Equals(value) = False) Then
                Me._MNOZSTVI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same Money-to-Decimal mapping; a NULL PRUMCENA is Nothing, not 0, and arithmetic on it must
    ''' check HasValue first.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRUMCENA", DbType:="Money")>
    Public Property PRUMCENA() As System.Nullable(Of Decimal)
        Get
            Return Me._PRUMCENA
        End Get
        Set
            If (Me._PRUMCENA.Equals(value) = False) Then
                Me._PRUMCENA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Kept independent of the two Money fields above; a change to MNOZSTVI through its setter
    ''' leaves CELKCENA as it is.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKCENA", DbType:="Money")>
    Public Property CELKCENA() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKCENA
        End Get
        Set
            If (Me._CELKCENA.Equals(value) = False) Then
                Me._CELKCENA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(5) is the narrowest text column in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA", DbType:="VarChar(5)")>
    Public Property JEDNOTKA() As String
        Get
            Return Me._JEDNOTKA
        End Get
        Set
            If (String.Equals(Me._JEDNOTKA, value) = False) Then
                Me._JEDNOTKA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row shape for the SpGrafUkonyZaklFakKlient result: a short VarChar(12) NAZEV and a Money CELKEM
''' in each row.
''' </summary>
Public Class SpGrafUkonyZaklFakKlientResult

    Private _NAZEV As String

    Private _CELKEM As System.Nullable(Of Decimal)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(12)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable(Of Decimal), so a row can carry a NAZEV with no amount.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            If (Me._CELKEM.Equals(value) = False) Then
                Me._CELKEM = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' The same name/value pair as SpGrafUkonyZaklFakKlientResult, but the value is an Int POCET rather
''' than Money, and NAZEV is VarChar(18).
''' </summary>
Public Class SpGrafUkonyZaklFakSoubehResult

    Private _NAZEV As String

    Private _POCET As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(18)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Int")>
    Public Property POCET() As System.Nullable(Of Integer)
        Get
            Return Me._POCET
        End Get
        Set
            If (Me._POCET.Equals(value) = False) Then
                Me._POCET = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Three columns: a Bit FAKULTATIVNI, a Money CELKEM and a DateTime MESIC.
''' </summary>
Public Class SpGrafPeceZaklFakKlientResult

    Private _FAKULTATIVNI As System.Nullable(Of Boolean)

    Private _CELKEM As System.Nullable(Of Decimal)

    Private _MESIC As System.Nullable(Of Date)

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Bit maps to Nullable(Of Boolean), which has three states; a plain VB If treats Nothing as
    ''' False, so NULL and False look alike unless HasValue is checked.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Bit")>
    Public Property FAKULTATIVNI() As System.Nullable(Of Boolean)
        Get
            Return Me._FAKULTATIVNI
        End Get
        Set
            If (Me._FAKULTATIVNI.Equals(value) = False) Then
                Me._FAKULTATIVNI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            If (Me._CELKEM.Equals(value) = False) Then
                Me._CELKEM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' MESIC is carried as a full DateTime; the class does not truncate or normalize it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESIC", DbType:="DateTime")>
    Public Property MESIC() As System.Nullable(Of Date)
        Get
            Return Me._MESIC
        End Get
        Set
            If (Me._MESIC.Equals(value) = False) Then
                Me._MESIC = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Two columns, CELKEM and MESIC, with the same types as in SpGrafPeceZaklFakKlientResult, minus
''' the Bit column.
''' </summary>
Public Class SpGrafPeceKlientResult

    Private _CELKEM As System.Nullable(Of Decimal)

    Private _MESIC As System.Nullable(Of Date)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            If (Me._CELKEM.Equals(value) = False) Then
                Me._CELKEM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESIC", DbType:="DateTime")>
    Public Property MESIC() As System.Nullable(Of Date)
        Get
            Return Me._MESIC
        End Get
        Set
            If (Me._MESIC.Equals(value) = False) Then
                Me._MESIC = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Identical in members and types to SpGrafPeceKlientResult, but a distinct type, so a row of one
''' cannot be assigned to a variable of the other without copying.
''' </summary>
Public Class SpGrafPecePracovnikKartaResult

    Private _CELKEM As System.Nullable(Of Decimal)

    Private _MESIC As System.Nullable(Of Date)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            If (Me._CELKEM.Equals(value) = False) Then
                Me._CELKEM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESIC", DbType:="DateTime")>
    Public Property MESIC() As System.Nullable(Of Date)
        Get
            Return Me._MESIC
        End Get
        Set
            If (Me._MESIC.Equals(value) = False) Then
                Me._MESIC = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' ID, PRAJM and CELKEM, matching SpGrafPecePracovnikResult member for member.
''' </summary>
Public Class SpGrafPecePracovnikNeznamyResult

    Private _ID As System.Nullable(Of Integer)

    Private _PRAJM As String

    Private _CELKEM As System.Nullable(Of Decimal)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            If (Me._CELKEM.Equals(value) = False) Then
                Me._CELKEM = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' ID is Nullable, so a row whose ID is NULL still materializes with ID = Nothing and keeps its
''' PRAJM and CELKEM.
''' </summary>
Public Class SpGrafPecePracovnikResult

    Private _ID As System.Nullable(Of Integer)

    Private _PRAJM As String

    Private _CELKEM As System.Nullable(Of Decimal)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            If (Me._CELKEM.Equals(value) = False) Then
                Me._CELKEM = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row shape with datum, prajm and nazev. Each column name is lower case in the attributes, and the
''' mapper uses those Name values rather than the property identifiers.
''' </summary>
Public Class SpChybejiciCisObedaResult

    Private _Datum As System.Nullable(Of Date)

    Private _Prajm As String

    Private _Nazev As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datum", Storage:="_Datum", DbType:="DateTime")>
    Public Property Datum() As System.Nullable(Of Date)
        Get
            Return Me._Datum
        End Get
        Set
            If (Me._Datum.Equals(value) = False) Then
                Me._Datum = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(150)")>
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set
            If (String.Equals(Me._Nazev, value) = False) Then
                Me._Nazev = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Same three columns and types as SpChybejiciCisObedaResult, kept as its own class.
''' </summary>
Public Class SpChybejiciTrasaObedaResult

    Private _Datum As System.Nullable(Of Date)

    Private _Prajm As String

    Private _Nazev As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datum", Storage:="_Datum", DbType:="DateTime")>
    Public Property Datum() As System.Nullable(Of Date)
        Get
            Return Me._Datum
        End Get
        Set
            If (Me._Datum.Equals(value) = False) Then
                Me._Datum = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' nazev is declared VarChar(150), wider and non-Unicode compared with prajm's NVarChar(36);
    ''' the setter keeps text of any length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(150)")>
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set
            If (String.Equals(Me._Nazev, value) = False) Then
                Me._Nazev = value
            End If
        End Set
    End Property

End Class
