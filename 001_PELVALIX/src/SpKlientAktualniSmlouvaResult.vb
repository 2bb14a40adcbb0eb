' Wraps a single nullable Int column, ID, which LINQ to SQL writes straight into _ID; a NULL
' column leaves ID with HasValue False, and its setter assigns only on change.
Partial Public Class SpKlientAktualniSmlouvaResult

    Private _ID As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property
End Class
