' Maps rows of dbo.TYPPECE, holding a Unicode name of up to 50 characters and a nullable ID. No
' primary key is declared and no change notifications are raised; each setter writes only when the
' value differs.
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.TYPPECE")>
Partial Public Class TYPPECE
    Private _NAZEV As String
    Private _ID As Integer?
    Public Sub New()
        MyBase.New()
    End Sub
    <Column(Storage:="_NAZEV", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)>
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
    <Column(Storage:="_ID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer?
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer?)
            ' Nullable Equals makes Nothing equal to Nothing and unequal to any number, including
            ' 0.
            If Not Me._ID.Equals(value) Then
                Me._ID = value
            End If
        End Set
    End Property
End Class
