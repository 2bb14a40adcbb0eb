' Maps rows of dbo.TYPKONTAKTU, holding a nullable ID and a Unicode name of up to 50 characters.
' No column is marked as a primary key, no change notifications are raised, and setters only skip
' unchanged values.
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.TYPKONTAKTU")>
Partial Public Class TYPKONTAKTU
    Private _ID As Integer?
    Private _NAZEV As String
    Public Sub New()
        MyBase.New()
    End Sub
    <Column(Storage:="_ID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer?
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer?)
            ' Nullable Equals compares presence and value, so 3 to 3 and Nothing to Nothing both
            ' skip the write.
            If Not Me._ID.Equals(value) Then
                Me._ID = value
            End If
        End Set
    End Property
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
End Class
