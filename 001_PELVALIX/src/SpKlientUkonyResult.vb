Partial Public Class SpKlientUkonyResult

    ''' <summary>
    ''' One service-item row. Every number is Nullable because any procedure column may be NULL.
    ''' Nothing and 0 stay distinct.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    Private _NAZEV As String

    Private _ZKRATKA As String

    Private _JEDNOTKA As String

    Private _CENA As System.Nullable(Of Decimal)

    Private _UKON As System.Nullable(Of Integer)

    Private _CELKOVA_CENA As System.Nullable(Of Decimal)

    Private _BARVA As System.Nullable(Of Integer)

    ''' <summary>
    ''' LINQ to SQL creates result rows through this parameterless constructor and then fills the
    ''' fields named by Storage, so every field holds Nothing until a column value arrives.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Storage points LINQ to SQL at the backing field, so rows read from the procedure bypass the
    ''' setter; only code that assigns the property runs the comparison below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal and Nothing against 0 as
            ' different, so setting 0 over Nothing stores 0; when the values match, the assignment
            ' is skipped and nothing else happens.
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(150) is the same width as nazev in the category check result.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals is ordinal and accepts Nothing on either side: Nothing and
            ' an empty string differ, and "Abc" replaces "abc" because case counts.
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The width is mapping metadata only; the setter stores whatever string it is given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZKRATKA", DbType:="NVarChar(8)")>
    Public Property ZKRATKA() As String
        Get
            Return Me._ZKRATKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZKRATKA, value) = False) Then
                Me._ZKRATKA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' JEDNOTKA uses the same ordinal, Nothing-aware comparison as NAZEV, so an unchanged value
    ''' leaves the field untouched.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA", DbType:="NVarChar(10)")>
    Public Property JEDNOTKA() As String
        Get
            Return Me._JEDNOTKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._JEDNOTKA, value) = False) Then
                Me._JEDNOTKA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CENA and CELKOVA_CENA are read independently as Money. Nothing here recomputes them or
    ''' checks one against the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA", DbType:="Money")>
    Public Property CENA() As System.Nullable(Of Decimal)
        Get
            Return Me._CENA
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Decimal equality compares value, not scale, so assigning 1.00 when 1.0 is held
            ' leaves 1.0 stored, while assigning Nothing over any amount clears it.
            If (Me._CENA.Equals(value) = False) Then
                Me._CENA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKON", DbType:="Int")>
    Public Property UKON() As System.Nullable(Of Integer)
        Get
            Return Me._UKON
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._UKON.Equals(value) = False) Then
                Me._UKON = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKOVA_CENA", DbType:="Money")>
    Public Property CELKOVA_CENA() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKOVA_CENA
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' The rule here matches CENA: a total of 0 is a real value distinct from Nothing, and
            ' an equal amount with a different scale is not written.
            If (Me._CELKOVA_CENA.Equals(value) = False) Then
                Me._CELKOVA_CENA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' An Int column. The setter keeps Nothing and 0 apart, so test HasValue rather than comparing
    ''' with 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BARVA", DbType:="Int")>
    Public Property BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._BARVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._BARVA.Equals(value) = False) Then
                Me._BARVA = value
            End If
        End Set
    End Property
End Class
