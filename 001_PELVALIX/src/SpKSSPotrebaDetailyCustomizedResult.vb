' Holds one result row read through LINQ to SQL: a nullable integer ID, a NAZEV text declared
' VarChar(256) and a nullable Bit CUSTOMIZED. Each Storage setting names the private field that
' the mapper fills directly, and each property setter writes its field only when the incoming
' value differs from the stored one.
Imports System
Imports System.Data.Linq.Mapping

Public Class SpKSSPotrebaDetailyCustomizedResult

    Private _ID As System.Nullable(Of Integer)

    Private _NAZEV As String

    Private _CUSTOMIZED As System.Nullable(Of Boolean)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            ' Nullable.Equals counts two Nothing values as equal, so setting Nothing over Nothing
            ' leaves the field untouched.
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(256)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CUSTOMIZED", DbType:="Bit")>
    Public Property CUSTOMIZED() As System.Nullable(Of Boolean)
        Get
            Return Me._CUSTOMIZED
        End Get
        Set
            If (Me._CUSTOMIZED.Equals(value) = False) Then
                Me._CUSTOMIZED = value
            End If
        End Set
    End Property
End Class
