' Holds one result row of an ID, a surname, a first name, a birth date and a free-text note. LINQ
' to SQL fills the fields named in each column attribute's Storage. Each setter stores a value
' only when it differs from the current one, and does nothing else.
Partial Public Class SpSeznamPracovnikDetiResult

    Private _ID As System.Nullable(Of Integer)

    Private _PříJmení As String

    Private _JméNo As String

    Private _DatumNarození As System.Nullable(Of Date)

    Private _PoznáMka As String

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
    ''' NVarChar(15) is the mapped width only; a longer surname set from code is not cut.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Příjmení", Storage:="_PříJmení", DbType:="NVarChar(15)")>
    Public Property PříJmení() As String
        Get
            Return Me._PříJmení
        End Get
        Set
            If (String.Equals(Me._PříJmení, Value) = False) Then
                Me._PříJmení = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(11) applies to the column; the property accepts any length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Jméno", Storage:="_JméNo", DbType:="NVarChar(11)")>
    Public Property JméNo() As String
        Get
            Return Me._JméNo
        End Get
        Set
            If (String.Equals(Me._JméNo, Value) = False) Then
                Me._JméNo = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum narození", Storage:="_DatumNarození", DbType:="DateTime")>
    Public Property DatumNarození() As System.Nullable(Of Date)
        Get
            Return Me._DatumNarození
        End Get
        Set
            ' Two Nothings compare equal, so clearing an already empty date writes nothing.
            If (Me._DatumNarození.Equals(Value) = False) Then
                Me._DatumNarození = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NText has no fixed length, so the note can be far longer than the name columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Poznámka", Storage:="_PoznáMka", DbType:="NText")>
    Public Property PoznáMka() As String
        Get
            Return Me._PoznáMka
        End Get
        Set
            ' Ordinal comparison treats a case change in the note as a new value and stores it.
            If (String.Equals(Me._PoznáMka, Value) = False) Then
                Me._PoznáMka = Value
            End If
        End Set
    End Property
End Class
