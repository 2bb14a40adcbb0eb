' Holds one result row with the same four members, types and VarChar(7) width as
' SpSeznamObeduNaStvrzenceCResult, so rows of either type can be handled alike. Values arrive
' through the Storage fields. Each setter only skips an assignment that would not change the
' field, and nothing else reacts to a change.
Partial Public Class SpSeznamObeduNaStvrzencePResult

    Private _NAZEV As String

    Private _POCETX As System.Nullable(Of Decimal)

    Private _CENAX As System.Nullable(Of Decimal)

    Private _CELKEM As System.Nullable(Of Decimal)

    Public Sub New()
        Call MyBase.New()
    End Sub

    ''' <summary>
    ''' The VarChar(7) width lives in the mapping only; nothing here cuts or rejects a longer value
    ''' set from code.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(7)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            ' The comparison is case-sensitive, so "abc" over "ABC" replaces the field.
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
            ' Comparing first has no effect beyond the skipped write, because the class raises no
            ' change notification.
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
