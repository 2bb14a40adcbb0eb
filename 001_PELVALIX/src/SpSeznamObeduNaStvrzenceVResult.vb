' Holds one result row of NAZEV (VarChar(212)) and three nullable Money values, the same layout as
' the plain and V2 result types. Rows are filled through the Storage fields. The class neither
' validates widths nor ties the three decimals together. Each setter just skips a write that would
' leave the field unchanged.
Partial Public Class SpSeznamObeduNaStvrzenceVResult

    Private _NAZEV As String

    Private _POCETX As System.Nullable(Of Decimal)

    Private _CENAX As System.Nullable(Of Decimal)

    Private _CELKEM As System.Nullable(Of Decimal)

    ''' <summary>
    ''' The constructor sets nothing, so every field starts as Nothing until the reader or a caller
    ''' fills it.
    ''' </summary>
    Public Sub New()
        Call MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(212)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            ' Ordinal comparison means a value that differs only in letter case still replaces the
            ' field.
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
            ' Decimal equality ignores scale, so 10.0000 and 10 count as equal and the second
            ' write is skipped.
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
