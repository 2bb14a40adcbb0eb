''' <summary>
''' Maps a two-column LINQ to SQL result row (ID as Nullable Integer, nazev as a string of up to 128
''' Unicode characters) to private fields through Storage, with setters that assign only on a
''' change.
''' </summary>
Public Class SpMPSV2012FakVazaneResult

    Private _ID As System.Nullable(Of Integer)

    Private _Nazev As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._ID.Equals(value) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' nazev is described as NVarChar(128), wider than the NVarChar(36) prajm column in the other
    ''' row classes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="NVarChar(128)")>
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
