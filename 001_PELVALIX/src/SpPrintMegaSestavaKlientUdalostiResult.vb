''' <summary>
''' Carries one row of a LINQ to SQL query result with PREDMET, TEXT, DATUM_UDALOSTI and ZAVAZNOST,
''' each filled through the private Storage field named in its ColumnAttribute.
''' </summary>
Public Class SpPrintMegaSestavaKlientUdalostiResult

    Private _PREDMET As String

    Private _TEXT As String

    ''' <summary>
    ''' Named DATUM_UDALOSTI rather than DATUM, so its Storage string and property name differ from
    ''' the DATUM members of the other result classes.
    ''' </summary>
    Private _DATUM_UDALOSTI As System.Nullable(Of Date)

    Private _ZAVAZNOST As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PREDMET", DbType:="VarChar(255)")>
    Public Property PREDMET() As String
        Get
            Return Me._PREDMET
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PREDMET, value) = false) Then
                Me._PREDMET = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TEXT is VarChar(30) here, far narrower than the VarChar(100) TEXT of the ADL and IADL
    ''' results and the NText TEXT of the Kontrola result.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEXT", DbType:="VarChar(30)")>
    Public Property TEXT() As String
        Get
            Return Me._TEXT
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TEXT, value) = false) Then
                Me._TEXT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM_UDALOSTI", DbType:="DateTime")>
    Public Property DATUM_UDALOSTI() As System.Nullable(Of Date)
        Get
            Return Me._DATUM_UDALOSTI
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DATUM_UDALOSTI.Equals(value) = false) Then
                Me._DATUM_UDALOSTI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(16) column; the setter stores any differing string without checking its length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAVAZNOST", DbType:="VarChar(16)")>
    Public Property ZAVAZNOST() As String
        Get
            Return Me._ZAVAZNOST
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZAVAZNOST, value) = false) Then
                Me._ZAVAZNOST = value
            End If
        End Set
    End Property
End Class
