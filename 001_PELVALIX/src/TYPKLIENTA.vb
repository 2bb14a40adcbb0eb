' Maps rows of dbo.TYPKLIENTA, holding a nullable id and a name of up to 45 characters, as plain
' properties. No column is marked as a primary key and no change events are raised; setters only
' skip unchanged values.
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.TYPKLIENTA")>
Partial Public Class TYPKLIENTA
    Private _Id As Integer?
    Private _NAZEV As String
    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' Name:="id" binds the lowercase database column to the property Id.
    ''' </summary>
    <Column(Name:="id", Storage:="_Id", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property Id() As Integer?
        Get
            Return Me._Id
        End Get
        Set(ByVal value As Integer?)
            ' Nullable Equals treats two empty values as equal, so assigning Nothing over Nothing
            ' does nothing.
            If Not Me._Id.Equals(value) Then
                Me._Id = value
            End If
        End Set
    End Property
    <Column(Storage:="_NAZEV", DbType:="VarChar(45)", UpdateCheck:=UpdateCheck.Never)>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._NAZEV, value) Then
                Me._NAZEV = value
            End If
        End Set
    End Property
End Class
