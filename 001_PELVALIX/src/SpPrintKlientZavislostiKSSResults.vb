''' <summary>
''' Defines plain row classes that LINQ to SQL fills from query result sets, one class per result
''' shape, with a nullable .NET type for every Int or DateTime column and String for every text
''' column. Each property's ColumnAttribute names its private field as Storage, so the materializer
''' writes the field directly and the guarded setters run only when application code assigns a
''' value. Columns are matched to members by property name, because no attribute sets Name. The
''' classes share no state, no base type and no call order, and each instance is one independent
''' row.
''' </summary>
Public Class SpPrintKlientZavislostiResult
    ''' <summary>
    ''' Stays Nothing until a row is materialized or NAZEV is assigned. LINQ to SQL writes here
    ''' directly through the Storage setting on NAZEV, so logic added to the setter would not run
    ''' for rows read from the database.
    ''' </summary>
    Private _NAZEV As String

    ''' <summary>
    ''' The seven Integer fields from _NEMA through _CELKEM are nullable, so a NULL in the result
    ''' set arrives as Nothing instead of failing the conversion. Callers should test HasValue or
    ''' use GetValueOrDefault before adding them up.
    ''' </summary>
    Private _NEMA As System.Nullable(Of Integer)

    Private _STUPEN1 As System.Nullable(Of Integer)

    Private _STUPEN2 As System.Nullable(Of Integer)

    Private _STUPEN3 As System.Nullable(Of Integer)

    Private _STUPEN4 As System.Nullable(Of Integer)

    Private _STUPEN4PLUS As System.Nullable(Of Integer)

    ''' <summary>
    ''' Kept exactly as read. Nothing in this class derives _CELKEM from the other counts, so with
    ''' STUPEN1 = 2 and STUPEN2 = 3 it still holds whatever the result set sent, which need not be
    ''' 5.
    ''' </summary>
    Private _CELKEM As System.Nullable(Of Integer)

    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor to create each row before it fills the
    ''' fields. Keep this one if a constructor with parameters is ever added.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Storage must spell an existing member exactly. Renaming _NAZEV without updating this string
    ''' still compiles, and the mapping then fails at run time when it is built. The NVarChar(25)
    ''' length is metadata only: the setter does not trim or reject a longer string assigned in
    ''' code.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(25)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals compares ordinally and case-sensitively, and it accepts
            ' Nothing on either side. Stored "Abc" against "abc" is unequal and assigns. Nothing
            ' against "" is unequal and assigns. Nothing against Nothing is equal and skips.
            If (String.Equals(Me._NAZEV, value) = false) Then
                ' The class raises no change notification, so after this guarded write the field
                ' equals value in every case. That is the same end state as an unconditional
                ' assignment.
                Me._NAZEV = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The attribute gives no Name, so this property receives the result column named NEMA.
    ''' Renaming the property silently changes which column is mapped, while reordering members has
    ''' no effect.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEMA", DbType:="Int")>
    Public Property NEMA() As System.Nullable(Of Integer)
        Get
            Return Me._NEMA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable(Of Integer).Equals is true when both sides are empty or both hold the same
            ' number. Calling it on an empty field does not throw, because Nullable is a
            ' structure. Example: field 4 and value 4 skips; field 4 and value Nothing assigns and
            ' empties the field.
            If (Me._NEMA.Equals(value) = false) Then
                Me._NEMA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' STUPEN1 to STUPEN4PLUS are independent columns. None of the setters checks their order,
    ''' their sign, or whether they agree with CELKEM.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STUPEN1", DbType:="Int")>
    Public Property STUPEN1() As System.Nullable(Of Integer)
        Get
            Return Me._STUPEN1
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._STUPEN1.Equals(value) = false) Then
                Me._STUPEN1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STUPEN2", DbType:="Int")>
    Public Property STUPEN2() As System.Nullable(Of Integer)
        Get
            Return Me._STUPEN2
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._STUPEN2.Equals(value) = false) Then
                Me._STUPEN2 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STUPEN3", DbType:="Int")>
    Public Property STUPEN3() As System.Nullable(Of Integer)
        Get
            Return Me._STUPEN3
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._STUPEN3.Equals(value) = false) Then
                Me._STUPEN3 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STUPEN4", DbType:="Int")>
    Public Property STUPEN4() As System.Nullable(Of Integer)
        Get
            Return Me._STUPEN4
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._STUPEN4.Equals(value) = false) Then
                Me._STUPEN4 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' STUPEN4PLUS is a separate column from STUPEN4, so assigning one never changes the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STUPEN4PLUS", DbType:="Int")>
    Public Property STUPEN4PLUS() As System.Nullable(Of Integer)
        Get
            Return Me._STUPEN4PLUS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._STUPEN4PLUS.Equals(value) = false) Then
                Me._STUPEN4PLUS = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CELKEM is filled like every other column, by name from the result set. A caller that wants a
    ''' computed total must sum the NEMA and STUPEN values itself and decide how to treat any that
    ''' are Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Int")>
    Public Property CELKEM() As System.Nullable(Of Integer)
        Get
            Return Me._CELKEM
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Row of a name, an ID, a PRAJM string, a date and two short texts. Unlike in the count classes,
''' STUPEN here is a String whose DbType allows two characters, not a number.
''' </summary>
Public Class SpPrintKlientZavislostiObdobiResult
    Private _NAZEV As String

    Private _ID As System.Nullable(Of Integer)

    Private _PRAJM As String

    ''' <summary>
    ''' Nullable Date, so a NULL DateTime column arrives as Nothing. Any time-of-day part in the
    ''' column is kept as read.
    ''' </summary>
    Private _DATUM As System.Nullable(Of Date)

    Private _STUPEN As String

    Private _SLOVY As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(25)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            ' Uses the same ordinal, null-tolerant comparison as the other String setters. A value
            ' that differs only in letter case counts as a change and is written.
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' ID is nullable here, as in every class in this file. A row without an ID therefore arrives
    ''' with ID Nothing rather than zero.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(36) matches the PRAJM width in SpPrintKSSResult and SpPrintKSSBezUkonuResult. The
    ''' classes share no code, so a width change must be made in each attribute separately.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable(Of Date).Equals falls back to DateTime.Equals, which compares ticks and
            ' ignores Kind. Assigning the same instant with a different Kind is treated as equal
            ' and skipped, so the field keeps its old Kind.
            If (Me._DATUM.Equals(value) = false) Then
                Me._DATUM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Held as text, so comparing or sorting STUPEN numerically needs parsing by the caller; as
    ''' strings, "10" sorts before "2".
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STUPEN", DbType:="NVarChar(2)")>
    Public Property STUPEN() As String
        Get
            Return Me._STUPEN
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._STUPEN, value) = false) Then
                Me._STUPEN = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar is a non-Unicode SQL Server type, unlike the NVarChar members. The .NET String holds
    ''' whatever text LINQ to SQL hands over.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SLOVY", DbType:="VarChar(35)")>
    Public Property SLOVY() As String
        Get
            Return Me._SLOVY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SLOVY, value) = false) Then
                Me._SLOVY = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Has the same members, types and DbType values as SpPrintKlientZavislostiResult, yet it is a
''' separate class with no shared base. A row of one cannot be passed where the other is expected,
''' and a column change must be repeated in both.
''' </summary>
Public Class SpPrintKlientZavislostiObdobiSoucetResult
    Private _NAZEV As String

    Private _NEMA As System.Nullable(Of Integer)

    Private _STUPEN1 As System.Nullable(Of Integer)

    Private _STUPEN2 As System.Nullable(Of Integer)

    Private _STUPEN3 As System.Nullable(Of Integer)

    Private _STUPEN4 As System.Nullable(Of Integer)

    Private _STUPEN4PLUS As System.Nullable(Of Integer)

    Private _CELKEM As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(25)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Members are matched by name, as in the twin class, so both result sets must use the column
    ''' names NEMA through CELKEM for these fields to be filled.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEMA", DbType:="Int")>
    Public Property NEMA() As System.Nullable(Of Integer)
        Get
            Return Me._NEMA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._NEMA.Equals(value) = false) Then
                Me._NEMA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STUPEN1", DbType:="Int")>
    Public Property STUPEN1() As System.Nullable(Of Integer)
        Get
            Return Me._STUPEN1
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._STUPEN1.Equals(value) = false) Then
                Me._STUPEN1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STUPEN2", DbType:="Int")>
    Public Property STUPEN2() As System.Nullable(Of Integer)
        Get
            Return Me._STUPEN2
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._STUPEN2.Equals(value) = false) Then
                Me._STUPEN2 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STUPEN3", DbType:="Int")>
    Public Property STUPEN3() As System.Nullable(Of Integer)
        Get
            Return Me._STUPEN3
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._STUPEN3.Equals(value) = false) Then
                Me._STUPEN3 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STUPEN4", DbType:="Int")>
    Public Property STUPEN4() As System.Nullable(Of Integer)
        Get
            Return Me._STUPEN4
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._STUPEN4.Equals(value) = false) Then
                Me._STUPEN4 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STUPEN4PLUS", DbType:="Int")>
    Public Property STUPEN4PLUS() As System.Nullable(Of Integer)
        Get
            Return Me._STUPEN4PLUS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._STUPEN4PLUS.Equals(value) = false) Then
                Me._STUPEN4PLUS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Int")>
    Public Property CELKEM() As System.Nullable(Of Integer)
        Get
            Return Me._CELKEM
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Because equal values are skipped, assigning Nothing to an already empty CELKEM does
            ' nothing. No setter in this class throws on Nothing.
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' One flat row holding a record ID and date, two Text blocks, client fields with an address, four
''' ID/name pairs (OBLAST, TEMA, POTREBA, DETAIL), POLOZKA_ID and four more texts. The class does no
''' grouping, so any hierarchy a caller builds must come from these ID values.
''' </summary>
Public Class SpPrintKSSResult
    Private _ID As System.Nullable(Of Integer)

    Private _DATUM As System.Nullable(Of Date)

    ''' <summary>
    ''' The Text DbType on this member and three others is the legacy large SQL Server text type.
    ''' The String property adds no length limit of its own.
    ''' </summary>
    Private _ZAKLADNIPOKYNY As String

    Private _ZAKLADNIPRANIUZIVATELE As String

    ''' <summary>
    ''' KLIENT_ID is nullable, so a row without a client comes back with Nothing rather than zero. A
    ''' lookup on it must test HasValue first.
    ''' </summary>
    Private _KLIENT_ID As System.Nullable(Of Integer)

    Private _PRAJM As String

    ''' <summary>
    ''' Nullable Date that holds Nothing when the column is NULL. Nothing here relates it to DATUM.
    ''' </summary>
    Private _NAROZENDNE As System.Nullable(Of Date)

    ''' <summary>
    ''' RODNE is kept as NVarChar(13) text, and no format or length check happens here.
    ''' </summary>
    Private _RODNE As String

    Private _ULICE As String

    Private _MESTO As String

    ''' <summary>
    ''' PSC is held as text, not a number, so leading zeros survive. The setter does not enforce the
    ''' five-character DbType width.
    ''' </summary>
    Private _PSC As String

    ''' <summary>
    ''' Each ID field pairs with a text field of the same stem: OBLAST_ID with OBLAST, and likewise
    ''' for TEMA, POTREBA and DETAIL. The two halves are set independently, so one can hold a value
    ''' while the other is Nothing.
    ''' </summary>
    Private _OBLAST_ID As System.Nullable(Of Integer)

    Private _OBLAST As String

    Private _TEMA_ID As System.Nullable(Of Integer)

    Private _TEMA As String

    Private _POTREBA_ID As System.Nullable(Of Integer)

    Private _POTREBA As String

    Private _DETAIL_ID As System.Nullable(Of Integer)

    Private _DETAIL As String

    ''' <summary>
    ''' POLOZKA_ID has no text partner in this class; only its number is carried.
    ''' </summary>
    Private _POLOZKA_ID As System.Nullable(Of Integer)

    Private _ZPUSOBPODPORY As String

    Private _RIZIKA As String

    Private _INTENZITAPECE As String

    Private _KDOPODPORUZAJISTI As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DATUM.Equals(value) = false) Then
                Me._DATUM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAKLADNIPOKYNY", DbType:="Text")>
    Public Property ZAKLADNIPOKYNY() As String
        Get
            Return Me._ZAKLADNIPOKYNY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZAKLADNIPOKYNY, value) = false) Then
                Me._ZAKLADNIPOKYNY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAKLADNIPRANIUZIVATELE", DbType:="Text")>
    Public Property ZAKLADNIPRANIUZIVATELE() As String
        Get
            Return Me._ZAKLADNIPRANIUZIVATELE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZAKLADNIPRANIUZIVATELE, value) = false) Then
                Me._ZAKLADNIPRANIUZIVATELE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT_ID", DbType:="Int")>
    Public Property KLIENT_ID() As System.Nullable(Of Integer)
        Get
            Return Me._KLIENT_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._KLIENT_ID.Equals(value) = false) Then
                Me._KLIENT_ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAROZENDNE", DbType:="DateTime")>
    Public Property NAROZENDNE() As System.Nullable(Of Date)
        Get
            Return Me._NAROZENDNE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._NAROZENDNE.Equals(value) = false) Then
                Me._NAROZENDNE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RODNE", DbType:="NVarChar(13)")>
    Public Property RODNE() As String
        Get
            Return Me._RODNE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RODNE, value) = false) Then
                Me._RODNE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")>
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ULICE, value) = false) Then
                Me._ULICE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)")>
    Public Property MESTO() As String
        Get
            Return Me._MESTO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESTO, value) = false) Then
                Me._MESTO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)")>
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PSC, value) = false) Then
                Me._PSC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBLAST_ID", DbType:="Int")>
    Public Property OBLAST_ID() As System.Nullable(Of Integer)
        Get
            Return Me._OBLAST_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OBLAST_ID.Equals(value) = false) Then
                Me._OBLAST_ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The VarChar(256) used for OBLAST, TEMA, POTREBA and DETAIL recurs in the KSS classes below.
    ''' Keep the widths in step when the database column changes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBLAST", DbType:="VarChar(256)")>
    Public Property OBLAST() As String
        Get
            Return Me._OBLAST
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OBLAST, value) = false) Then
                Me._OBLAST = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEMA_ID", DbType:="Int")>
    Public Property TEMA_ID() As System.Nullable(Of Integer)
        Get
            Return Me._TEMA_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._TEMA_ID.Equals(value) = false) Then
                Me._TEMA_ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEMA", DbType:="VarChar(256)")>
    Public Property TEMA() As String
        Get
            Return Me._TEMA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TEMA, value) = false) Then
                Me._TEMA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POTREBA_ID", DbType:="Int")>
    Public Property POTREBA_ID() As System.Nullable(Of Integer)
        Get
            Return Me._POTREBA_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._POTREBA_ID.Equals(value) = false) Then
                Me._POTREBA_ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POTREBA", DbType:="VarChar(256)")>
    Public Property POTREBA() As String
        Get
            Return Me._POTREBA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POTREBA, value) = false) Then
                Me._POTREBA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAIL_ID", DbType:="Int")>
    Public Property DETAIL_ID() As System.Nullable(Of Integer)
        Get
            Return Me._DETAIL_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._DETAIL_ID.Equals(value) = false) Then
                Me._DETAIL_ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAIL", DbType:="VarChar(256)")>
    Public Property DETAIL() As String
        Get
            Return Me._DETAIL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DETAIL, value) = false) Then
                Me._DETAIL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POLOZKA_ID", DbType:="Int")>
    Public Property POLOZKA_ID() As System.Nullable(Of Integer)
        Get
            Return Me._POLOZKA_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._POLOZKA_ID.Equals(value) = false) Then
                Me._POLOZKA_ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' ZPUSOBPODPORY and RIZIKA are Text columns, like the two ZAKLADNI members. They can carry
    ''' long free text that this class does not bound.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZPUSOBPODPORY", DbType:="Text")>
    Public Property ZPUSOBPODPORY() As String
        Get
            Return Me._ZPUSOBPODPORY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZPUSOBPODPORY, value) = false) Then
                Me._ZPUSOBPODPORY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RIZIKA", DbType:="Text")>
    Public Property RIZIKA() As String
        Get
            Return Me._RIZIKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RIZIKA, value) = false) Then
                Me._RIZIKA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' INTENZITAPECE and KDOPODPORUZAJISTI use VarChar(128), narrower than the 256 of the ID-paired
    ''' names. A longer string assigned in code is still kept by the setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INTENZITAPECE", DbType:="VarChar(128)")>
    Public Property INTENZITAPECE() As String
        Get
            Return Me._INTENZITAPECE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._INTENZITAPECE, value) = false) Then
                Me._INTENZITAPECE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KDOPODPORUZAJISTI", DbType:="VarChar(128)")>
    Public Property KDOPODPORUZAJISTI() As String
        Get
            Return Me._KDOPODPORUZAJISTI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._KDOPODPORUZAJISTI, value) = false) Then
                Me._KDOPODPORUZAJISTI = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds a subset of the SpPrintKSSResult columns: PRAJM, ID, DATUM and the four names without
''' their IDs. The field order differs from that class but has no effect, because mapping goes by
''' member name.
''' </summary>
Public Class SpPrintKSSBezUkonuResult
    Private _PRAJM As String

    Private _ID As System.Nullable(Of Integer)

    Private _DATUM As System.Nullable(Of Date)

    Private _OBLAST As String

    Private _TEMA As String

    Private _POTREBA As String

    Private _DETAIL As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DATUM.Equals(value) = false) Then
                Me._DATUM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBLAST", DbType:="VarChar(256)")>
    Public Property OBLAST() As String
        Get
            Return Me._OBLAST
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OBLAST, value) = false) Then
                Me._OBLAST = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEMA", DbType:="VarChar(256)")>
    Public Property TEMA() As String
        Get
            Return Me._TEMA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TEMA, value) = false) Then
                Me._TEMA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POTREBA", DbType:="VarChar(256)")>
    Public Property POTREBA() As String
        Get
            Return Me._POTREBA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POTREBA, value) = false) Then
                Me._POTREBA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAIL", DbType:="VarChar(256)")>
    Public Property DETAIL() As String
        Get
            Return Me._DETAIL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DETAIL, value) = false) Then
                Me._DETAIL = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Row of a KLIENT text, a NAROZENDNE date, RODNE, one ADRESA string, a date and a UKONU count. The
''' 36-character NVarChar text here is named KLIENT, not PRAJM, so a result column named PRAJM would
''' not reach it.
''' </summary>
Public Class SpPrintKSSChybejiciKartyResult
    Private _KLIENT As String

    Private _NAROZENDNE As System.Nullable(Of Date)

    Private _RODNE As String

    Private _ADRESA As String

    Private _DATUM As System.Nullable(Of Date)

    Private _UKONU As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="NVarChar(36)")>
    Public Property KLIENT() As String
        Get
            Return Me._KLIENT
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._KLIENT, value) = false) Then
                Me._KLIENT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAROZENDNE", DbType:="DateTime")>
    Public Property NAROZENDNE() As System.Nullable(Of Date)
        Get
            Return Me._NAROZENDNE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._NAROZENDNE.Equals(value) = false) Then
                Me._NAROZENDNE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RODNE", DbType:="NVarChar(13)")>
    Public Property RODNE() As String
        Get
            Return Me._RODNE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RODNE, value) = false) Then
                Me._RODNE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' ADRESA arrives as one NVarChar(92) string. Unlike SpPrintKSSResult, this class does not
    ''' split it into separate ULICE, MESTO and PSC members.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA", DbType:="NVarChar(92)")>
    Public Property ADRESA() As String
        Get
            Return Me._ADRESA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ADRESA, value) = false) Then
                Me._ADRESA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DATUM.Equals(value) = false) Then
                Me._DATUM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' UKONU is a nullable Int, and Nothing and 0 are different values here. The Equals guard
    ''' treats a change from Nothing to 0 as a change and writes it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONU", DbType:="Int")>
    Public Property UKONU() As System.Nullable(Of Integer)
        Get
            Return Me._UKONU
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._UKONU.Equals(value) = false) Then
                Me._UKONU = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Row of an ID, the OBLAST, TEMA and POTREBA names, and a POUZITO count. Nothing here sorts or
''' ranks rows by POUZITO.
''' </summary>
Public Class SpPrintKSSNejPotrebyResult
    Private _ID As System.Nullable(Of Integer)

    Private _OBLAST As String

    Private _TEMA As String

    Private _POTREBA As String

    Private _POUZITO As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBLAST", DbType:="VarChar(256)")>
    Public Property OBLAST() As String
        Get
            Return Me._OBLAST
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OBLAST, value) = false) Then
                Me._OBLAST = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEMA", DbType:="VarChar(256)")>
    Public Property TEMA() As String
        Get
            Return Me._TEMA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TEMA, value) = false) Then
                Me._TEMA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POTREBA", DbType:="VarChar(256)")>
    Public Property POTREBA() As String
        Get
            Return Me._POTREBA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POTREBA, value) = false) Then
                Me._POTREBA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A VB comparison such as POUZITO &gt; 3 yields Nothing when POUZITO is Nothing, and If treats
    ''' that as False. Code that ranks or filters rows must handle empty values explicitly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POUZITO", DbType:="Int")>
    Public Property POUZITO() As System.Nullable(Of Integer)
        Get
            Return Me._POUZITO
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._POUZITO.Equals(value) = false) Then
                Me._POUZITO = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Has the same members as SpPrintKSSNejPotrebyResult plus DETAIL, declared as a separate class
''' with no inheritance. Code written for one type does not accept rows of the other.
''' </summary>
Public Class SpPrintKSSNejPotrebyDetailyResult
    Private _ID As System.Nullable(Of Integer)

    Private _OBLAST As String

    Private _TEMA As String

    Private _POTREBA As String

    Private _DETAIL As String

    Private _POUZITO As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBLAST", DbType:="VarChar(256)")>
    Public Property OBLAST() As String
        Get
            Return Me._OBLAST
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OBLAST, value) = false) Then
                Me._OBLAST = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEMA", DbType:="VarChar(256)")>
    Public Property TEMA() As String
        Get
            Return Me._TEMA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TEMA, value) = false) Then
                Me._TEMA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POTREBA", DbType:="VarChar(256)")>
    Public Property POTREBA() As String
        Get
            Return Me._POTREBA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POTREBA, value) = false) Then
                Me._POTREBA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DETAIL adds one more VarChar(256) name below POTREBA. The POUZITO in this row is read from
    ''' its own column, and this class does not relate it to the POUZITO of any
    ''' SpPrintKSSNejPotrebyResult row.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAIL", DbType:="VarChar(256)")>
    Public Property DETAIL() As String
        Get
            Return Me._DETAIL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DETAIL, value) = false) Then
                Me._DETAIL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POUZITO", DbType:="Int")>
    Public Property POUZITO() As System.Nullable(Of Integer)
        Get
            Return Me._POUZITO
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._POUZITO.Equals(value) = false) Then
                Me._POUZITO = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Single-column row holding only NAZEV. Its DbType is VarChar(258), which is non-Unicode and much
''' wider than the NVarChar(25) NAZEV in the count classes, so the two are not interchangeable
''' despite sharing a name.
''' </summary>
Public Class SpPrintKSSPomuckyResult
    Private _NAZEV As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(258)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Row of PORADI, OBLAST, POTREBA and twelve nullable Int columns, M1 to M12. They are separate
''' properties with no indexer or collection, so code that loops over them must name each one.
''' </summary>
Public Class SpPrintKSSResenePotrebyResult
    ''' <summary>
    ''' PORADI is stored as read. The class does not sort by it or check that its values are unique
    ''' across rows.
    ''' </summary>
    Private _PORADI As System.Nullable(Of Integer)

    Private _OBLAST As String

    Private _POTREBA As String

    ''' <summary>
    ''' Each of M1 to M12 is filled from its own column by name. Nothing here totals them or ties
    ''' them to PORADI.
    ''' </summary>
    Private _M1 As System.Nullable(Of Integer)

    Private _M2 As System.Nullable(Of Integer)

    Private _M3 As System.Nullable(Of Integer)

    Private _M4 As System.Nullable(Of Integer)

    Private _M5 As System.Nullable(Of Integer)

    Private _M6 As System.Nullable(Of Integer)

    Private _M7 As System.Nullable(Of Integer)

    Private _M8 As System.Nullable(Of Integer)

    Private _M9 As System.Nullable(Of Integer)

    Private _M10 As System.Nullable(Of Integer)

    Private _M11 As System.Nullable(Of Integer)

    Private _M12 As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PORADI", DbType:="Int")>
    Public Property PORADI() As System.Nullable(Of Integer)
        Get
            Return Me._PORADI
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._PORADI.Equals(value) = false) Then
                Me._PORADI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBLAST", DbType:="VarChar(256)")>
    Public Property OBLAST() As String
        Get
            Return Me._OBLAST
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OBLAST, value) = false) Then
                Me._OBLAST = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POTREBA", DbType:="VarChar(256)")>
    Public Property POTREBA() As String
        Get
            Return Me._POTREBA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POTREBA, value) = false) Then
                Me._POTREBA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Worked case for the guard: assigning 0 to M1 when it holds Nothing writes 0, assigning
    ''' Nothing when it holds 0 clears it, and assigning 0 again skips.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1", DbType:="Int")>
    Public Property M1() As System.Nullable(Of Integer)
        Get
            Return Me._M1
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._M1.Equals(value) = false) Then
                Me._M1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M2", DbType:="Int")>
    Public Property M2() As System.Nullable(Of Integer)
        Get
            Return Me._M2
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._M2.Equals(value) = false) Then
                Me._M2 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M3", DbType:="Int")>
    Public Property M3() As System.Nullable(Of Integer)
        Get
            Return Me._M3
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._M3.Equals(value) = false) Then
                Me._M3 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M4", DbType:="Int")>
    Public Property M4() As System.Nullable(Of Integer)
        Get
            Return Me._M4
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._M4.Equals(value) = false) Then
                Me._M4 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M5", DbType:="Int")>
    Public Property M5() As System.Nullable(Of Integer)
        Get
            Return Me._M5
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._M5.Equals(value) = false) Then
                Me._M5 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M6", DbType:="Int")>
    Public Property M6() As System.Nullable(Of Integer)
        Get
            Return Me._M6
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._M6.Equals(value) = false) Then
                Me._M6 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M7", DbType:="Int")>
    Public Property M7() As System.Nullable(Of Integer)
        Get
            Return Me._M7
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._M7.Equals(value) = false) Then
                Me._M7 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M8", DbType:="Int")>
    Public Property M8() As System.Nullable(Of Integer)
        Get
            Return Me._M8
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._M8.Equals(value) = false) Then
                Me._M8 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M9", DbType:="Int")>
    Public Property M9() As System.Nullable(Of Integer)
        Get
            Return Me._M9
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._M9.Equals(value) = false) Then
                Me._M9 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M10", DbType:="Int")>
    Public Property M10() As System.Nullable(Of Integer)
        Get
            Return Me._M10
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._M10.Equals(value) = false) Then
                Me._M10 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M11", DbType:="Int")>
    Public Property M11() As System.Nullable(Of Integer)
        Get
            Return Me._M11
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._M11.Equals(value) = false) Then
                Me._M11 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' M12 is the last of the twelve. A result column named M13 has no member in this class to
    ''' receive it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M12", DbType:="Int")>
    Public Property M12() As System.Nullable(Of Integer)
        Get
            Return Me._M12
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._M12.Equals(value) = false) Then
                Me._M12 = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Shares PORADI, OBLAST and POTREBA with SpPrintKSSResenePotrebyResult but replaces the twelve M
''' columns with one KLIENTI count. It is a separate type, so combining the two row sets is left to
''' the caller.
''' </summary>
Public Class SpPrintKSSResenePotrebyKlientiResult
    Private _PORADI As System.Nullable(Of Integer)

    Private _OBLAST As String

    Private _POTREBA As String

    Private _KLIENTI As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PORADI", DbType:="Int")>
    Public Property PORADI() As System.Nullable(Of Integer)
        Get
            Return Me._PORADI
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._PORADI.Equals(value) = false) Then
                Me._PORADI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBLAST", DbType:="VarChar(256)")>
    Public Property OBLAST() As String
        Get
            Return Me._OBLAST
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OBLAST, value) = false) Then
                Me._OBLAST = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POTREBA", DbType:="VarChar(256)")>
    Public Property POTREBA() As String
        Get
            Return Me._POTREBA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POTREBA, value) = false) Then
                Me._POTREBA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' KLIENTI is a nullable Int like the other counts, so Nothing here means the column was NULL,
    ''' not zero.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENTI", DbType:="Int")>
    Public Property KLIENTI() As System.Nullable(Of Integer)
        Get
            Return Me._KLIENTI
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._KLIENTI.Equals(value) = false) Then
                Me._KLIENTI = value
            End If
        End Set
    End Property
End Class
