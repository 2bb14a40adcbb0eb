' Wraps one NVarChar(36) column, PRAJM; its constructor omits MyBase.New, which Visual Basic then
' calls implicitly, so it behaves like the others.
Partial Public Class SpKombinaceUkonuResult

    Private _PRAJM As String

    Public Sub New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

End Class
