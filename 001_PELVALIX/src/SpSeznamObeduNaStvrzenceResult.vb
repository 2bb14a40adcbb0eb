' Holds one result row of NAZEV plus three Money columns, mapped by LINQ to SQL through the
' Storage fields. The V and V2 result types share the same members and widths. It differs from the
' C and P result types only in NAZEV being VarChar(212) rather than VarChar(7). No member derives
' from another, so CELKEM is never recomputed from POCETX or CENAX.
Partial Public Class SpSeznamObeduNaStvrzenceResult

    Private _NAZEV As String

    Private _POCETX As System.Nullable(Of Decimal)

    Private _CENAX As System.Nullable(Of Decimal)

    Private _CELKEM As System.Nullable(Of Decimal)

    Public Sub New()
        Call MyBase.New()
    End Sub

    ''' <summary>
    ''' VarChar(212) is the mapped width; a longer string set in code is kept as is.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(212)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            ' An equal string is not reassigned, so the field keeps its existing instance.
            If (String.Equals(Me._NAZEV, Value) = False) Then
                Me._NAZEV = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCETX", DbType:="Money")>
    Public Property POCETX() As System.Nullable(Of Decimal)
        Get
            Return Me._POCETX
        End Get
        Set
            If (Me._POCETX.Equals(Value) = False) Then
                Me._POCETX = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAX", DbType:="Money")>
    Public Property CENAX() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAX
        End Get
        Set
            ' Money keeps four decimal places and a range of about ±922 trillion, while the
            ' Decimal property is wider and enforces neither limit.
            If (Me._CENAX.Equals(Value) = False) Then
                Me._CENAX = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            If (Me._CELKEM.Equals(Value) = False) Then
                Me._CELKEM = Value
            End If
        End Set
    End Property
End Class
