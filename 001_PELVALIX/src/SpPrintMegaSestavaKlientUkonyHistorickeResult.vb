''' <summary>
''' Carries one row of a LINQ to SQL query result with NAZEV, DATUM, CETNOSTSLOVY, CENA and
''' JEDNOTKA. It matches SpPrintMegaSestavaKlientUkonyResult column for column, plus the extra
''' DATUM.
''' </summary>
Public Class SpPrintMegaSestavaKlientUkonyHistorickeResult

    Private _NAZEV As String

    ''' <summary>
    ''' The only member not in SpPrintMegaSestavaKlientUkonyResult; a NULL DATUM arrives as Nothing.
    ''' </summary>
    Private _DATUM As System.Nullable(Of Date)

    Private _CETNOSTSLOVY As String

    ''' <summary>
    ''' Decimal from a Money column with four decimal places, so a CENA of 45.5 is held exactly.
    ''' </summary>
    Private _CENA As System.Nullable(Of Decimal)

    Private _JEDNOTKA As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Compares the whole DateTime value; identical ticks skip the assignment.
            If (Me._DATUM.Equals(value) = false) Then
                Me._DATUM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(255) column, the widest text column in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CETNOSTSLOVY", DbType:="VarChar(255)")>
    Public Property CETNOSTSLOVY() As String
        Get
            Return Me._CETNOSTSLOVY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CETNOSTSLOVY, value) = false) Then
                Me._CETNOSTSLOVY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA", DbType:="Money")>
    Public Property CENA() As System.Nullable(Of Decimal)
        Get
            Return Me._CENA
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Decimal equality ignores scale, so 45.50 over 45.5 is treated as unchanged.
            If (Me._CENA.Equals(value) = false) Then
                Me._CENA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(10) Unicode column; the property does not check for lengths above ten.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA", DbType:="NVarChar(10)")>
    Public Property JEDNOTKA() As String
        Get
            Return Me._JEDNOTKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._JEDNOTKA, value) = false) Then
                Me._JEDNOTKA = value
            End If
        End Set
    End Property
End Class
