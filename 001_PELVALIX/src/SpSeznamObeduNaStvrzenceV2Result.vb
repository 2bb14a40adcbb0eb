' Holds one result row shaped exactly like SpSeznamObeduNaStvrzenceResult, with NAZEV at
' VarChar(212) and three nullable Money values. LINQ to SQL writes the rows into the private
' fields named by Storage. Code that sets the properties goes through compare-then-assign setters
' with no further side effects.
Partial Public Class SpSeznamObeduNaStvrzenceV2Result

    Private _NAZEV As String

    Private _POCETX As System.Nullable(Of Decimal)

    Private _CENAX As System.Nullable(Of Decimal)

    Private _CELKEM As System.Nullable(Of Decimal)

    Public Sub New()
        Call MyBase.New()
    End Sub

    ''' <summary>
    ''' The Storage string must name the field below exactly, or LINQ to SQL cannot map the member.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(212)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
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
            ' A NULL Money column reads as Nothing, so callers need HasValue before using Value.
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
            ' The Equals check passes Value boxed, and a Nothing value boxes to Nothing, which
            ' Nullable Equals matches against an empty field.
            If (Me._CELKEM.Equals(Value) = False) Then
                Me._CELKEM = Value
            End If
        End Set
    End Property
End Class
