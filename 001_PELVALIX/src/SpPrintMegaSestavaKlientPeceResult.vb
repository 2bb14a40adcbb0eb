''' <summary>
''' Carries one row of a LINQ to SQL query result with UKON and three Money columns, POCET,
''' CENAUKONU and CELKEM, each held as a nullable Decimal.
''' </summary>
Public Class SpPrintMegaSestavaKlientPeceResult

    Private _UKON As String

    Private _POCET As System.Nullable(Of Decimal)

    Private _CENAUKONU As System.Nullable(Of Decimal)

    ''' <summary>
    ''' CELKEM is stored as read from the query; the class never derives it from POCET and
    ''' CENAUKONU, so changing either of those leaves CELKEM as it was.
    ''' </summary>
    Private _CELKEM As System.Nullable(Of Decimal)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKON", DbType:="VarChar(150)")>
    Public Property UKON() As String
        Get
            Return Me._UKON
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._UKON, value) = false) Then
                Me._UKON = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money keeps four decimal places, so a fractional POCET such as 0.5 is held exactly in
    ''' Decimal.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")>
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._POCET.Equals(value) = false) Then
                Me._POCET = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAUKONU", DbType:="Money")>
    Public Property CENAUKONU() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAUKONU
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Nullable Decimal comparison: Nothing against 0 is a change, while 120 against 120.00
            ' is not, because Decimal equality ignores trailing zeros.
            If (Me._CENAUKONU.Equals(value) = false) Then
                Me._CENAUKONU = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property
End Class
