' Holds one result row of three columns read through LINQ to SQL: the Int ID, a VarChar(100) name
' and the Int ÚKonů. Each is written directly into its Storage field when rows are built. The
' setters assign only when the new value differs.
Imports System.Data.Linq.Mapping

Public Class SpPS9CisKategorieUkonuResult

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
    ''' This name column is VarChar(100), non-Unicode and wider than the NVarChar(30) names used
    ''' elsewhere here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="VarChar(100)")>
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

    ''' <summary>
    ''' The column name begins with Ú; the property keeps it as ÚKonů, and Name carries the exact
    ''' column text.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Úkonů", Storage:="_ÚKonů", DbType:="Int")>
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
