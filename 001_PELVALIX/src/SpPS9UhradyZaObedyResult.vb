''' <summary>
''' Payment row type. It mixes Int, Money and TinyInt columns, so arithmetic across them widens in
''' VB: Integer with Decimal gives Decimal.
''' </summary>
Public Class SpPS9UhradyZaObedyResult


    ''' <summary>
    ''' Nullable value types: in VB, any arithmetic with Nothing gives Nothing. For example, OBEDY
    ''' Nothing plus NEOBEDY 3 yields Nothing, not 3.
    ''' </summary>
    Private _DVOJICE As System.Nullable(Of Integer)


    ''' <summary>
    ''' ID and OSCIS are both nullable Int columns read independently; Nothing in one says nothing
    ''' about the other.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)


    Private _PRAJM As String


    Private _TITUL As String


    Private _OSCIS As System.Nullable(Of Integer)


    Private _ULICE As String


    Private _PSC As String


    Private _MESTO As String


    ''' <summary>
    ''' Four-character text, not a date. Ordinal comparison orders it character by character, not by
    ''' calendar.
    ''' </summary>
    Private _MESICROK As String


    ''' <summary>
    ''' _NEOBEDY and _OBEDY are separate Int columns; summing them needs HasValue checks, or
    ''' GetValueOrDefault() to treat Nothing as 0, so Nothing and 3 then give 3.
    ''' </summary>
    Private _NEOBEDY As System.Nullable(Of Integer)


    Private _OBEDY As System.Nullable(Of Integer)


    ''' <summary>
    ''' Int while BUDEPLATIT is Money: MAPLATIT 120 against BUDEPLATIT 119.5 compares as Decimal 120
    ''' and 119.5.
    ''' </summary>
    Private _MAPLATIT As System.Nullable(Of Integer)


    Private _BUDEPLATIT As System.Nullable(Of Decimal)


    ''' <summary>
    ''' Money maps to Decimal with four decimal places, so this can hold 1.5 or 0.2500, not only
    ''' whole numbers.
    ''' </summary>
    Private _POCET As System.Nullable(Of Decimal)


    ''' <summary>
    ''' _JMENO and _PRIJMENI are separate columns beside _PRAJM; no code here builds one from the
    ''' others.
    ''' </summary>
    Private _JMENO As String


    Private _PRIJMENI As String


    ''' <summary>
    ''' Money as Decimal: multiplying CENA 12.5 by POCET 2.5 gives exactly 31.25, and Nothing in
    ''' either operand gives Nothing.
    ''' </summary>
    Private _CENA As System.Nullable(Of Decimal)


    ''' <summary>
    ''' _PRACOVNIK and _SLOZENKA are nullable Int columns; a NULL in the result reads as Nothing,
    ''' not 0.
    ''' </summary>
    Private _PRACOVNIK As System.Nullable(Of Integer)


    Private _SLOZENKA As System.Nullable(Of Integer)


    Private _RODNE As String


    ''' <summary>
    ''' Up to 40 declared characters held as text; the setter stores the value unchanged, whitespace
    ''' included.
    ''' </summary>
    Private _CJEDNACI As String


    ''' <summary>
    ''' TinyInt maps to Byte, range 0 to 255. A value outside that range cannot be read into this
    ''' field, and Byte arithmetic above 255 overflows.
    ''' </summary>
    Private _OKRSEK As System.Nullable(Of Byte)


    ''' <summary>
    ''' Int column beside the Byte OKRSEK; the two are separate columns with different ranges.
    ''' </summary>
    Private _OKRSEKID As System.Nullable(Of Integer)


    ''' <summary>
    ''' Independent of _OKRSEK and _OKRSEKID; nothing here keeps the three consistent.
    ''' </summary>
    Private _NAZEVOKRSKU As String


    ''' <summary>
    ''' LINQ to SQL creates rows through this parameterless constructor and then fills the Storage
    ''' fields directly, bypassing the setters.
    ''' </summary>
    Public Sub New()
        ' Only the Object constructor runs, so all 24 fields start as Nothing.
        MyBase.New
    End Sub


    ''' <summary>
    ''' The underscore line continuations on some attributes and not on others change nothing; the
    ''' attribute still applies to the next property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DVOJICE", DbType:="Int")> _
    Public Property DVOJICE() As System.Nullable(Of Integer)
        Get
            ' Returns the Nullable unchanged, so callers get Nothing for a NULL column and must
            ' check HasValue before reading Value.
            Return Me._DVOJICE
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals: 4 over 4 is skipped, Nothing over 4 stores Nothing, and 0 over
            ' Nothing stores 0.
            If (Me._DVOJICE.Equals(value) = False) Then
                Me._DVOJICE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' No attribute in this class has a Name, so each result column must match its property name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")> _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared NVarChar(36), like Prajm in the review-sheet row type; the String field itself has
    ''' no fixed size.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")> _
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            ' Ordinal, case-sensitive compare: "abc" written over "ABC" is stored.
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TITUL", DbType:="NVarChar(10)")> _
    Public Property TITUL() As String
        Get
            Return Me._TITUL
        End Get
        Set(ByVal value As String)
            ' Case-sensitive ordinal check, so a change in letter case alone still writes.
            If (String.Equals(Me._TITUL, value) = False) Then
                Me._TITUL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")> _
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OSCIS.Equals(value) = False) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")> _
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get
        Set(ByVal value As String)
            ' Trailing spaces count: "ab" and "ab " differ, so that write is stored.
            If (String.Equals(Me._ULICE, value) = False) Then
                Me._ULICE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Kept as a string, so leading zeros are preserved.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)")> _
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get
        Set(ByVal value As String)
            ' Ordinal compare, so "01234" over "1234" counts as a change and is written.
            If (String.Equals(Me._PSC, value) = False) Then
                Me._PSC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)")> _
    Public Property MESTO() As String
        Get
            Return Me._MESTO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESTO, value) = False) Then
                Me._MESTO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar, not NVarChar, and with no Name the result column must be called MESICROK; a
    ''' five-character value is still stored by the setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESICROK", DbType:="VarChar(4)")>
    Public Property MESICROK() As String
        Get
            Return Me._MESICROK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESICROK, value) = False) Then
                Me._MESICROK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEOBEDY", DbType:="Int")>
    Public Property NEOBEDY() As System.Nullable(Of Integer)
        Get
            Return Me._NEOBEDY
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Same Nullable rule; the setter never combines NEOBEDY with OBEDY, so any total is
            ' left to the caller.
            If (Me._NEOBEDY.Equals(value) = False) Then
                Me._NEOBEDY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDY", DbType:="Int")>
    Public Property OBEDY() As System.Nullable(Of Integer)
        Get
            Return Me._OBEDY
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OBEDY.Equals(value) = False) Then
                Me._OBEDY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MAPLATIT", DbType:="Int")>
    Public Property MAPLATIT() As System.Nullable(Of Integer)
        Get
            Return Me._MAPLATIT
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Integer compare: 120 over 120 is skipped even if BUDEPLATIT changed; the two setters
            ' are unrelated.
            If (Me._MAPLATIT.Equals(value) = False) Then
                Me._MAPLATIT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money maps to Decimal; it keeps four decimal places exactly, for example 119.5000, unlike
    ''' Double.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUDEPLATIT", DbType:="Money")> _
    Public Property BUDEPLATIT() As System.Nullable(Of Decimal)
        Get
            Return Me._BUDEPLATIT
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Decimal.Equals compares by value, so 119.50 over 119.5000 is skipped and the stored
            ' scale, as shown by ToString, stays 119.5000.
            If (Me._BUDEPLATIT.Equals(value) = False) Then
                Me._BUDEPLATIT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")>
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' POCET 0 and Nothing differ, so 0 over Nothing is stored, while 0.0 over 0 is skipped
            ' because the values are equal.
            If (Me._POCET.Equals(value) = False) Then
                Me._POCET = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DbType allows 15 characters for JMENO and 20 for PRIJMENI; neither setter checks length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JMENO", DbType:="NVarChar(15)")>
    Public Property JMENO() As String
        Get
            Return Me._JMENO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._JMENO, value) = False) Then
                Me._JMENO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJMENI", DbType:="NVarChar(20)")>
    Public Property PRIJMENI() As String
        Get
            Return Me._PRIJMENI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRIJMENI, value) = False) Then
                Me._PRIJMENI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money held as Decimal; Decimal carries up to 28 significant digits, so Money values fit
    ''' without rounding.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA", DbType:="Money")>
    Public Property CENA() As System.Nullable(Of Decimal)
        Get
            Return Me._CENA
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Same value comparison as BUDEPLATIT: 10 written over 10.00 counts as unchanged.
            If (Me._CENA.Equals(value) = False) Then
                Me._CENA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Plain Int column without Name, matched by the property name PRACOVNIK.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="Int")>
    Public Property PRACOVNIK() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._PRACOVNIK.Equals(value) = False) Then
                Me._PRACOVNIK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SLOZENKA", DbType:="Int")>
    Public Property SLOZENKA() As System.Nullable(Of Integer)
        Get
            Return Me._SLOZENKA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._SLOZENKA.Equals(value) = False) Then
                Me._SLOZENKA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A thirteen-character string; treat it as text, not as a number.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RODNE", DbType:="NVarChar(13)")>
    Public Property RODNE() As String
        Get
            Return Me._RODNE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RODNE, value) = False) Then
                Me._RODNE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="NVarChar(40)")>
    Public Property CJEDNACI() As String
        Get
            Return Me._CJEDNACI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CJEDNACI, value) = False) Then
                Me._CJEDNACI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="TinyInt")>
    Public Property OKRSEK() As System.Nullable(Of Byte)
        Get
            ' Returns Nullable(Of Byte); passing it where Nullable(Of Integer) is expected widens
            ' implicitly.
            Return Me._OKRSEK
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            ' Nullable(Of Byte) Equals compares HasValue and the value, so Nothing and 0 count as
            ' different.
            If (Me._OKRSEK.Equals(value) = False) Then
                ' In arithmetic with OKRSEKID the Byte widens to Integer, so OKRSEK 200 plus
                ' OKRSEKID 100 gives Integer 300 without overflow.
                Me._OKRSEK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEKID", DbType:="Int")>
    Public Property OKRSEKID() As System.Nullable(Of Integer)
        Get
            Return Me._OKRSEKID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Equal Int values skip the write; the separate OKRSEK Byte field is left untouched.
            If (Me._OKRSEKID.Equals(value) = False) Then
                Me._OKRSEKID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVOKRSKU", DbType:="NVarChar(25)")>
    Public Property NAZEVOKRSKU() As String
        Get
            Return Me._NAZEVOKRSKU
        End Get
        Set(ByVal value As String)
            ' Ordinal compare like the other text setters; a 30-character value passes even though
            ' DbType declares 25.
            If (String.Equals(Me._NAZEVOKRSKU, value) = False) Then
                Me._NAZEVOKRSKU = value
            End If
        End Set
    End Property

End Class
