' Holds one result row of just two columns, the Int ID and the NVarChar(30) NáZev, mapped by
' ColumnAttribute onto a Nullable field and a String field. Its setters skip assignment when the
' new value equals the stored one and do nothing else.
Imports System.Data.Linq.Mapping

Public Class SpPS9CisDuchodyResult

    Private _ID As System.Nullable(Of Integer)

    Private _NáZev As String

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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="NVarChar(30)")>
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
End Class
