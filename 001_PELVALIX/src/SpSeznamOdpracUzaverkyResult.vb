' Holds one result row of an ID, a text MěSíC and a date range in DatumOd and DatumDo. LINQ to SQL
' fills it through the Storage fields. Nothing here checks that DatumOd comes before DatumDo, nor
' that the text matches the dates.
Partial Public Class SpSeznamOdpracUzaverkyResult

    Private _ID As System.Nullable(Of Integer)

    Private _MěSíC As String

    Private _DatumOd As System.Nullable(Of Date)

    Private _DatumDo As System.Nullable(Of Date)

    Public Sub New()
        Call MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(Value) = False) Then
                Me._ID = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' MěSíC is NVarChar(61) text, not a date, so callers must parse it themselves if they need a
    ''' month value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Měsíc", Storage:="_MěSíC", DbType:="NVarChar(61)")>
    Public Property MěSíC() As String
        Get
            Return Me._MěSíC
        End Get
        Set
            If (String.Equals(Me._MěSíC, Value) = False) Then
                Me._MěSíC = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' "Datum od" contains a space, so the column is reached only through Name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum od", Storage:="_DatumOd", DbType:="DateTime")>
    Public Property DatumOd() As System.Nullable(Of Date)
        Get
            Return Me._DatumOd
        End Get
        Set
            If (Me._DatumOd.Equals(Value) = False) Then
                Me._DatumOd = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum do", Storage:="_DatumDo", DbType:="DateTime")>
    Public Property DatumDo() As System.Nullable(Of Date)
        Get
            Return Me._DatumDo
        End Get
        Set
            ' DateTime equality ignores Kind, so a value with the same ticks but a different Kind
            ' is skipped.
            If (Me._DatumDo.Equals(Value) = False) Then
                Me._DatumDo = Value
            End If
        End Set
    End Property
End Class
