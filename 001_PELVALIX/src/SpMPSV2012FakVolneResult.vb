''' <summary>
''' Maps a single nazev column, typed VarChar(150) rather than NVarChar, to a String field through
''' Storage; the setter assigns only when the value differs.
''' </summary>
Public Class SpMPSV2012FakVolneResult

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
            If Not String.Equals(Me._Nazev, value) Then
                Me._Nazev = value
            End If
        End Set
    End Property

End Class
