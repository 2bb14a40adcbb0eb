' Holds one query result row of four columns: a text NAZEV and three nullable decimals. LINQ to
' SQL fills it through the Storage fields named in the column attributes, not through the setters.
' The class computes nothing and checks no relation among POCETX, CENAX and CELKEM, so each keeps
' whatever the row held, Nothing included.
Partial Public Class SpSeznamObeduNaStvrzenceCResult

    Private _NAZEV As String

    Private _POCETX As System.Nullable(Of Decimal)

    Private _CENAX As System.Nullable(Of Decimal)

    Private _CELKEM As System.Nullable(Of Decimal)

    Public Sub New()
        Call MyBase.New()
    End Sub

    ''' <summary>
    ''' VarChar(7) limits the column on the database side only; the setter takes a string of any
    ''' length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(7)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            ' String.Equals is ordinal and case-sensitive, and Nothing is not equal to an empty
            ' string, so setting "" over Nothing still assigns.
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
            ' Nullable Equals treats two Nothings as equal and compares decimals by value, so
            ' setting 2.50 over a held 2.5 is skipped and the old scale stays.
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
