' Holds one result row combining a week number, a date, a count, a unit price, a total and a name.
' LINQ to SQL fills the fields named by Storage. The class stores each value independently.
' Nothing checks that DATUM falls in TYDEN or that CELKEM equals POCET times CENAOBEDA.
Partial Public Class SpSeznamObeduStravnikAObdobiResult

    ''' <summary>
    ''' TYDEN is a nullable Int, so a missing week reads as Nothing.
    ''' </summary>
    Private _TYDEN As System.Nullable(Of Integer)

    Private _DATUM As System.Nullable(Of Date)

    Private _POCET As System.Nullable(Of Decimal)

    Private _CENAOBEDA As System.Nullable(Of Decimal)

    Private _CELKEM As System.Nullable(Of Decimal)

    Private _NAZEV As String

    Public Sub New()
        Call MyBase.New()
    End Sub

    ''' <summary>
    ''' With no Name argument each column here is matched by its property name, so these property
    ''' names must stay as they are.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYDEN", DbType:="Int")>
    Public Property TYDEN() As System.Nullable(Of Integer)
        Get
            Return Me._TYDEN
        End Get
        Set
            If (Me._TYDEN.Equals(Value) = False) Then
                Me._TYDEN = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set
            If (Me._DATUM.Equals(Value) = False) Then
                Me._DATUM = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallMoney limits the column to about ±214,748.3647, far below Decimal, but the property
    ''' does not enforce that.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="SmallMoney")>
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set
            If (Me._POCET.Equals(Value) = False) Then
                Me._POCET = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAOBEDA", DbType:="Money")>
    Public Property CENAOBEDA() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAOBEDA
        End Get
        Set
            ' Decimal equality ignores scale, so 45.00 over a held 45 leaves the field unchanged.
            If (Me._CENAOBEDA.Equals(Value) = False) Then
                Me._CENAOBEDA = Value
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

    ''' <summary>
    ''' NAZEV is VarChar(50), unlike the 7 and 212 widths used by the SpSeznamObeduNaStvrzence
    ''' result types.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(50)")>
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
End Class
