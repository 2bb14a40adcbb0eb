''' <summary>
''' Maps a three-column query result for LINQ to SQL: a nullable ID, a VarChar(30) string and a
''' nullable integer count. The accented property names are ordinary VB identifiers. Name on the
''' second and third attributes ties them to the columns Název and Úkonů, whose letter case differs
''' from the property names.
''' </summary>
Public Class SpQrMultiSmlouvaResult


    Private _ID As System.Nullable(Of Integer)


    Private _NáZev As String


    Private _ÚKonů As System.Nullable(Of Integer)


    Public Sub New()
        MyBase.New
    End Sub


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Storage must spell the field _NáZev exactly, because a mismatch is only caught when the
    ''' mapping is built at run time, not at compile time.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NáZev", DbType:="VarChar(30)", Name:="Název")>
    Public Property NáZev() As String
        Get
            Return Me._NáZev
        End Get
        Set
            If (String.Equals(Me._NáZev, value) = False) Then
                Me._NáZev = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ÚKonů", DbType:="Int", Name:="Úkonů")>
    Public Property ÚKonů() As System.Nullable(Of Integer)
        Get
            Return Me._ÚKonů
        End Get
        Set
            If (Me._ÚKonů.Equals(value) = False) Then
                Me._ÚKonů = value
            End If
        End Set
    End Property

End Class
