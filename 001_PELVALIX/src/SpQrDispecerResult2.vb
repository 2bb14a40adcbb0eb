''' <summary>
''' Wraps the single nullable integer column CHECK_SUM, which LINQ to SQL fills through Storage. A
''' NULL stays an empty Nullable, and the setter assigns only a differing value.
''' </summary>
Public Class SpQrDispecerResult2


    Private _CHECK_SUM As System.Nullable(Of Integer)


    Public Sub New()
        MyBase.New
    End Sub


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CHECK_SUM", DbType:="Int")>
    Public Property CHECK_SUM() As System.Nullable(Of Integer)
        Get
            Return Me._CHECK_SUM
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._CHECK_SUM.Equals(value) = False) Then
                Me._CHECK_SUM = value
            End If
        End Set
    End Property

End Class
