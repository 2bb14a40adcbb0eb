''' <summary>
''' Carries one row of a LINQ to SQL query result with the integer columns ROK and MESIC, the text
''' UKON and the Money column POCET.
''' </summary>
Public Class SpPrintMegaSestavaKlientPeceMesicResult

    Private _ROK As System.Nullable(Of Integer)

    Private _MESIC As System.Nullable(Of Integer)

    Private _UKON As String

    ''' <summary>
    ''' Decimal because the column is Money, which keeps four decimal places, so a value such as 2.5
    ''' or 0.25 arrives exactly rather than rounded to a whole number.
    ''' </summary>
    Private _POCET As System.Nullable(Of Decimal)

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' ROK and MESIC are separate nullable integers; the class does not combine them into a date or
    ''' check their ranges.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROK", DbType:="Int")>
    Public Property ROK() As System.Nullable(Of Integer)
        Get
            Return Me._ROK
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ROK.Equals(value) = false) Then
                Me._ROK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESIC", DbType:="Int")>
    Public Property MESIC() As System.Nullable(Of Integer)
        Get
            Return Me._MESIC
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._MESIC.Equals(value) = false) Then
                Me._MESIC = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(150), the same size as UKON in SpPrintMegaSestavaKlientPeceResult.
    ''' </summary>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")>
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Decimal equality ignores trailing zeros, so 2.50 over 2.5 counts as unchanged and is
            ' not reassigned.
            If (Me._POCET.Equals(value) = false) Then
                Me._POCET = value
            End If
        End Set
    End Property
End Class
