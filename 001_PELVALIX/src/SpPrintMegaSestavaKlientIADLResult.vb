''' <summary>
''' Carries one row of a LINQ to SQL query result with DATUM, TEXT, CELK_BODY and HODNOCENI,
''' matching SpPrintMegaSestavaKlientADLResult member for member.
''' </summary>
Public Class SpPrintMegaSestavaKlientIADLResult

    Private _DATUM As System.Nullable(Of Date)

    Private _TEXT As String

    ''' <summary>
    ''' Nullable Int storage, so a row whose CELK_BODY is NULL yields Nothing instead of 0.
    ''' </summary>
    Private _CELK_BODY As System.Nullable(Of Integer)

    Private _HODNOCENI As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Same DATUM comparison as the other result classes: identical tick values skip the
            ' assignment.
            If (Me._DATUM.Equals(value) = false) Then
                Me._DATUM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEXT", DbType:="VarChar(100)")>
    Public Property TEXT() As String
        Get
            Return Me._TEXT
        End Get
        Set(ByVal value As String)
            ' Nothing and an empty string are distinct here, because String.Equals returns False
            ' for them, so the empty string is stored.
            If (String.Equals(Me._TEXT, value) = false) Then
                Me._TEXT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELK_BODY", DbType:="Int")>
    Public Property CELK_BODY() As System.Nullable(Of Integer)
        Get
            Return Me._CELK_BODY
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._CELK_BODY.Equals(value) = false) Then
                Me._CELK_BODY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(35) is wider than the VarChar(26) HODNOCENI column in
    ''' SpPrintMegaSestavaKlientADLResult; the property checks neither size.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HODNOCENI", DbType:="VarChar(35)")>
    Public Property HODNOCENI() As String
        Get
            Return Me._HODNOCENI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HODNOCENI, value) = false) Then
                Me._HODNOCENI = value
            End If
        End Set
    End Property
End Class
