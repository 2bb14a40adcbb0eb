' Holds one result row with an id, a name, a birth date, an age, a total count and two Money
' amounts. It is read from lowercase column names through each attribute's Name. Vek and
' Narozendne are stored side by side, and the class never derives one from the other. Likewise
' Cenacelkem is kept as returned rather than computed from Pocetcelkem and Cenaobeda.
Partial Public Class SpSeznamObeduVekResult

    Private _Id As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _Narozendne As System.Nullable(Of Date)

    Private _Vek As System.Nullable(Of Integer)

    Private _Pocetcelkem As System.Nullable(Of Decimal)

    Private _Cenaobeda As System.Nullable(Of Decimal)

    Private _Cenacelkem As System.Nullable(Of Decimal)

    Public Sub New()
        Call MyBase.New()
    End Sub

    ''' <summary>
    ''' Name:="id" maps the lowercase column to the capitalised property, so renaming the property
    ''' leaves the mapping intact.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="id", Storage:="_Id", DbType:="Int")>
    Public Property Id() As System.Nullable(Of Integer)
        Get
            Return Me._Id
        End Get
        Set
            If (Me._Id.Equals(Value) = False) Then
                Me._Id = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            If (String.Equals(Me._Prajm, Value) = False) Then
                Me._Prajm = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A NULL birth date reads as Nothing; callers must check HasValue before using the date.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            If (Me._Narozendne.Equals(Value) = False) Then
                Me._Narozendne = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Vek is whatever the row held and is not refreshed if Narozendne is later changed through its
    ''' setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vek", Storage:="_Vek", DbType:="Int")>
    Public Property Vek() As System.Nullable(Of Integer)
        Get
            Return Me._Vek
        End Get
        Set
            If (Me._Vek.Equals(Value) = False) Then
                Me._Vek = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Pocetcelkem is Money, not Int, so fractional counts such as 1.5 pass through unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetcelkem", Storage:="_Pocetcelkem", DbType:="Money")>
    Public Property Pocetcelkem() As System.Nullable(Of Decimal)
        Get
            Return Me._Pocetcelkem
        End Get
        Set
            If (Me._Pocetcelkem.Equals(Value) = False) Then
                Me._Pocetcelkem = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cenaobeda", Storage:="_Cenaobeda", DbType:="Money")>
    Public Property Cenaobeda() As System.Nullable(Of Decimal)
        Get
            Return Me._Cenaobeda
        End Get
        Set
            ' Nullable Equals compares decimals by value, so reassigning 60.00 over 60 writes
            ' nothing.
            If (Me._Cenaobeda.Equals(Value) = False) Then
                Me._Cenaobeda = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cenacelkem", Storage:="_Cenacelkem", DbType:="Money")>
    Public Property Cenacelkem() As System.Nullable(Of Decimal)
        Get
            Return Me._Cenacelkem
        End Get
        Set
            If (Me._Cenacelkem.Equals(Value) = False) Then
                Me._Cenacelkem = Value
            End If
        End Set
    End Property
End Class
