''' <summary>
''' Carries one row of a LINQ to SQL query result with a nullable DATUM and the VarChar(35) column
''' STUPEN.
''' </summary>
Public Class SpPrintMegaSestavaKlientPPResult

    Private _DATUM As System.Nullable(Of Date)

    Private _STUPEN As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DATUM.Equals(value) = false) Then
                Me._DATUM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(35) is the column size only; the setter stores any string, including Nothing, when
    ''' it differs ordinally from the current one.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STUPEN", DbType:="VarChar(35)")>
    Public Property STUPEN() As String
        Get
            Return Me._STUPEN
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._STUPEN, value) = false) Then
                Me._STUPEN = value
            End If
        End Set
    End Property
End Class
