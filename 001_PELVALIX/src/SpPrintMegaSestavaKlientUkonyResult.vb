''' <summary>
''' Carries one row of a LINQ to SQL query result with NAZEV, CETNOSTSLOVY, CENA and JEDNOTKA, the
''' same columns and sizes as SpPrintMegaSestavaKlientUkonyHistorickeResult without DATUM.
''' </summary>
Public Class SpPrintMegaSestavaKlientUkonyResult

    Private _NAZEV As String

    Private _CETNOSTSLOVY As String

    ''' <summary>
    ''' Nullable Decimal from a Money column; NULL gives Nothing, and 0 stays a distinct stored
    ''' value.
    ''' </summary>
    Private _CENA As System.Nullable(Of Decimal)

    Private _JEDNOTKA As String

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' VarChar(150) is the database size; the property accepts longer strings without error.
    ''' </summary>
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
            ' Nothing against 0 gives False from Nullable Equals, so setting 0 on an empty CENA
            ' stores it.
            If (Me._CENA.Equals(value) = false) Then
                Me._CENA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA", DbType:="NVarChar(10)")>
    Public Property JEDNOTKA() As String
        Get
            Return Me._JEDNOTKA
        End Get
        Set(ByVal value As String)
            ' Ordinal comparison, so changing only the letter case of JEDNOTKA is stored.
            If (String.Equals(Me._JEDNOTKA, value) = false) Then
                Me._JEDNOTKA = value
            End If
        End Set
    End Property
End Class
