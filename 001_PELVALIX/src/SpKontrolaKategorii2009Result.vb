' Wraps one column, matched by Name as lower-case nazev, into the Nazev property; VarChar(150) is
' a database width that the setter does not enforce.
Partial Public Class SpKontrolaKategorii2009Result

    Private _Nazev As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(150)")>
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Nazev, value) = False) Then
                Me._Nazev = value
            End If
        End Set
    End Property
End Class
