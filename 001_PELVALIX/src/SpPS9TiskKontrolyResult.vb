''' <summary>
''' Carries one row of a query result, with one property per result column, for LINQ to SQL to map
''' through ColumnAttribute. Each attribute names its backing field in Storage, so the mapper writes
''' the private fields directly when it builds a row. The change-checking setters therefore run only
''' when application code assigns a property afterwards. The class raises no change events and keeps
''' no original values.
''' </summary>
Public Class SpPS9TiskKontrolyResult


    Private _Id As System.Nullable(Of Integer)


    Private _Klient As String


    Private _Adresa As String


    Private _Datum As System.Nullable(Of Date)


    Private _Casod As String


    Private _Casdo As String


    Private _Provedl As String


    Private _Misto As String


    Private _Vec As String


    Private _Text As String


    Public Sub New()
        MyBase.New
    End Sub


    ''' <summary>
    ''' Name maps this property to the lowercase column id. A database NULL leaves the field as a
    ''' Nullable with no value, not zero.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Id", DbType:="Int", Name:="id")>
    Public Property Id() As System.Nullable(Of Integer)
        Get
            Return Me._Id
        End Get
        Set
            ' Nullable.Equals treats two empty values as equal and otherwise compares the values.
            ' Assigning Nothing over Nothing, or 5 over 5, leaves the field untouched.
            If (Me._Id.Equals(value) = false) Then
                Me._Id = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' The NVarChar(36) length is only metadata for the mapper. Neither the getter nor the setter
    ''' checks or trims longer strings.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Klient", DbType:="NVarChar(36)", Name:="klient")>
    Public Property Klient() As String
        Get
            Return Me._Klient
        End Get
        Set
            ' String.Equals is ordinal and null-aware here: Nothing against Nothing counts as
            ' equal, while "A" against "a" differs and is stored.
            If (String.Equals(Me._Klient, value) = false) Then
                Me._Klient = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Adresa", DbType:="NVarChar(92)", Name:="adresa")>
    Public Property Adresa() As String
        Get
            Return Me._Adresa
        End Get
        Set
            If (String.Equals(Me._Adresa, value) = false) Then
                Me._Adresa = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' The DateTime column maps to Nullable(Of Date), so a row with no date reads back as an empty
    ''' value rather than Date.MinValue.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="DateTime", Name:="datum")>
    Public Property Datum() As System.Nullable(Of Date)
        Get
            Return Me._Datum
        End Get
        Set
            If (Me._Datum.Equals(value) = false) Then
                Me._Datum = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Casod and Casdo are kept as five-character VarChar text, and this class does no parsing or
    ''' validation of their content.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Casod", DbType:="VarChar(5)", Name:="casod")>
    Public Property Casod() As String
        Get
            Return Me._Casod
        End Get
        Set
            If (String.Equals(Me._Casod, value) = false) Then
                Me._Casod = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Casdo", DbType:="VarChar(5)", Name:="casdo")>
    Public Property Casdo() As String
        Get
            Return Me._Casdo
        End Get
        Set
            If (String.Equals(Me._Casdo, value) = false) Then
                Me._Casdo = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Provedl", DbType:="VarChar(35)", Name:="provedl")>
    Public Property Provedl() As String
        Get
            Return Me._Provedl
        End Get
        Set
            If (String.Equals(Me._Provedl, value) = false) Then
                Me._Provedl = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Misto", DbType:="VarChar(200)", Name:="misto")>
    Public Property Misto() As String
        Get
            Return Me._Misto
        End Get
        Set
            If (String.Equals(Me._Misto, value) = false) Then
                Me._Misto = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Vec", DbType:="VarChar(200)", Name:="vec")>
    Public Property Vec() As String
        Get
            Return Me._Vec
        End Get
        Set
            If (String.Equals(Me._Vec, value) = false) Then
                Me._Vec = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' The NText DbType carries no length, unlike the VarChar columns above. The setter uses the
    ''' same ordinal, null-aware check as the other string properties.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Text", DbType:="NText", Name:="text")>
    Public Property Text() As String
        Get
            Return Me._Text
        End Get
        Set
            If (String.Equals(Me._Text, value) = false) Then
                Me._Text = value
            End If
        End Set
    End Property

End Class
