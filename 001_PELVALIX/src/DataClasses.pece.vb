Imports System.Linq.Expressions

''' <summary>
''' Row type with three nullable Money amounts. Nothing ties MIN_CENA, MAX_CENA and CELKEM_CENA to
''' each other in this class, so callers cannot assume an order between them.
''' </summary>
Public Class SpPrintPece80HodinResult

    ''' <summary>
    ''' Backing field for ID, named in the Storage setting of its ColumnAttribute; LINQ to SQL fills
    ''' this field directly when it reads a row, bypassing the setter, so renaming it without
    ''' changing the Storage string breaks the mapping.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' PRAJM backing field; the Storage string in the attribute below must match this name exactly.
    ''' </summary>
    Private _PRAJM As String

    Private _HODIN As System.Nullable(Of Decimal)

    Private _MIN_CENA As System.Nullable(Of Decimal)

    Private _MAX_CENA As System.Nullable(Of Decimal)

    Private _CELKEM_CENA As System.Nullable(Of Decimal)

    ''' <summary>
    ''' LINQ to SQL needs this parameterless constructor to create one instance per result row
    ''' before it fills the fields; MyBase.New only runs the Object constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            ' Nullable.Equals compares contents, so two Nothing values count as equal and Nothing
            ' against 5 does not; the field is assigned only when the value really changes.
            If (Me._ID.Equals(value) = false) Then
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
            ' The shared String.Equals is ordinal and case-sensitive and accepts Nothing on either
            ' side: changing "ab" to "AB" assigns, while Nothing replacing Nothing does not.
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HODIN", DbType:="Money")>
    Public Property HODIN() As System.Nullable(Of Decimal)
        Get
            ' A NULL Money column arrives as Nothing, so callers must check HasValue or use
            ' GetValueOrDefault before treating HODIN as a number.
            Return Me._HODIN
        End Get
        Set
            ' Decimal equality ignores scale: with 1.0 stored, setting 1.00 counts as equal and
            ' leaves 1.0 in place, so ToString still gives "1.0".
            If (Me._HODIN.Equals(value) = false) Then
                Me._HODIN = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MIN_CENA", DbType:="Money")>
    Public Property MIN_CENA() As System.Nullable(Of Decimal)
        Get
            ' If either MIN_CENA or MAX_CENA is Nothing, a VB comparison such as MIN_CENA <
            ' MAX_CENA yields Nothing, which an If statement treats as False.
            Return Me._MIN_CENA
        End Get
        Set
            If (Me._MIN_CENA.Equals(value) = false) Then
                Me._MIN_CENA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MAX_CENA", DbType:="Money")>
    Public Property MAX_CENA() As System.Nullable(Of Decimal)
        Get
            Return Me._MAX_CENA
        End Get
        Set
            If (Me._MAX_CENA.Equals(value) = false) Then
                Me._MAX_CENA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM_CENA", DbType:="Money")>
    Public Property CELKEM_CENA() As System.Nullable(Of Decimal)
        Get
            ' CELKEM_CENA is returned as stored; this class computes nothing from HODIN, MIN_CENA
            ' or MAX_CENA.
            Return Me._CELKEM_CENA
        End Get
        Set
            If (Me._CELKEM_CENA.Equals(value) = false) Then
                Me._CELKEM_CENA = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' KLIENT is an Int here, while SpPrintOdpracSnimekDneGrafDetailResult maps a KLIENT of
''' NVarChar(36).
''' </summary>
Public Class SpPrintPeceKontrolaResult1

    ''' <summary>
    ''' Backing field for KLIENT; a NULL client column is held as Nothing, not 0, so code that needs
    ''' a number must decide how to handle a missing value.
    ''' </summary>
    Private _KLIENT As System.Nullable(Of Integer)

    Private _PRAJM As String

    Private _CELKEM As System.Nullable(Of Decimal)

    Private _OKRSEK As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="Int")>
    Public Property KLIENT() As System.Nullable(Of Integer)
        Get
            Return Me._KLIENT
        End Get
        Set
            ' Same value-only check as the other setters: setting KLIENT to its current number, or
            ' Nothing over Nothing, leaves the field untouched.
            If (Me._KLIENT.Equals(value) = false) Then
                Me._KLIENT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>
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
    ''' VarChar(255) declares a non-Unicode column for the mapping; the property holds any .NET
    ''' String and its setter neither truncates nor converts it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="VarChar(255)")>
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
End Class

''' <summary>
''' MINULY_CELKEM, SOUCASNY_CELKEM and NARUSTPOKLES are each nullable on their own, so any one of
''' them can be NULL while the others hold values.
''' </summary>
Public Class SpPrintPeceKontrolaResult2

    Private _KLIENT As System.Nullable(Of Integer)

    Private _PRAJM As String

    Private _MINULY_CELKEM As System.Nullable(Of Decimal)

    Private _SOUCASNY_CELKEM As System.Nullable(Of Decimal)

    Private _OKRSEK As String

    ''' <summary>
    ''' Backing field for NARUSTPOKLES, kept as Nullable(Of Decimal) so a NULL value stays distinct
    ''' from a value of 0.
    ''' </summary>
    Private _NARUSTPOKLES As System.Nullable(Of Decimal)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="Int")>
    Public Property KLIENT() As System.Nullable(Of Integer)
        Get
            Return Me._KLIENT
        End Get
        Set
            If (Me._KLIENT.Equals(value) = false) Then
                Me._KLIENT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MINULY_CELKEM", DbType:="Money")>
    Public Property MINULY_CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._MINULY_CELKEM
        End Get
        Set
            If (Me._MINULY_CELKEM.Equals(value) = false) Then
                Me._MINULY_CELKEM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SOUCASNY_CELKEM", DbType:="Money")>
    Public Property SOUCASNY_CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._SOUCASNY_CELKEM
        End Get
        Set
            ' A lifted difference SOUCASNY_CELKEM - MINULY_CELKEM is Nothing whenever either side
            ' is Nothing; for 250 and 200 it gives 50.
            If (Me._SOUCASNY_CELKEM.Equals(value) = false) Then
                Me._SOUCASNY_CELKEM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="VarChar(255)")>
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

    ''' <summary>
    ''' Money is signed, with a range of about ±922,337,203,685,477.5807, so negative values fit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NARUSTPOKLES", DbType:="Money")>
    Public Property NARUSTPOKLES() As System.Nullable(Of Decimal)
        Get
            ' The getter returns the stored column; nothing in this class derives NARUSTPOKLES
            ' from MINULY_CELKEM and SOUCASNY_CELKEM, so it need not equal their difference.
            Return Me._NARUSTPOKLES
        End Get
        Set
            If (Me._NARUSTPOKLES.Equals(value) = false) Then
                Me._NARUSTPOKLES = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Row type with two nullable Money parts and a nullable CELKEM.
''' </summary>
Public Class SpPrintPeceObdobiResult

    ''' <summary>
    ''' Backing field for ID in this row type, filled through Storage like the others; the Int
    ''' column maps to Nullable(Of Integer), so a NULL ID comes back as Nothing.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    Private _PRAJM As String

    Private _ADRESA As String

    Private _ZAKLADNI As System.Nullable(Of Decimal)

    Private _FAKULTATIVNI As System.Nullable(Of Decimal)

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
            If (Me._ID.Equals(value) = false) Then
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
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(92) is declared for the mapping only, and the property does not truncate.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA", DbType:="NVarChar(92)")>
    Public Property ADRESA() As String
        Get
            Return Me._ADRESA
        End Get
        Set
            ' String comparison here is case-sensitive, so an ADRESA differing only in letter case
            ' is stored as a change.
            If (String.Equals(Me._ADRESA, value) = false) Then
                Me._ADRESA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Lifted addition gives ZAKLADNI + FAKULTATIVNI = Nothing if either part is NULL. For example,
    ''' 100 + Nothing is Nothing, not 100.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAKLADNI", DbType:="Money")>
    Public Property ZAKLADNI() As System.Nullable(Of Decimal)
        Get
            Return Me._ZAKLADNI
        End Get
        Set
            ' Setting Nothing over a stored amount compares unequal and clears the field; a second
            ' Nothing then compares equal and leaves it as is.
            If (Me._ZAKLADNI.Equals(value) = false) Then
                Me._ZAKLADNI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            ' CELKEM is read as stored; this class does not add ZAKLADNI and FAKULTATIVNI, so a
            ' row with 100 and 50 may still carry any CELKEM, including Nothing.
            Return Me._CELKEM
        End Get
        Set
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property
End Class
