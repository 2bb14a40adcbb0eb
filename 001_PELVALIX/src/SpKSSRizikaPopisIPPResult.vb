' Receives a two-column result row from LINQ to SQL, RIZIKA and POPIS, both mapped from the SQL
' Text type into plain strings through their Storage fields.
Imports System
Imports System.Data.Linq.Mapping

Public Class SpKSSRizikaPopisIPPResult

    Private _RIZIKA As String

    Private _POPIS As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RIZIKA", DbType:="Text")>
    Public Property RIZIKA() As String
        Get
            Return Me._RIZIKA
        End Get
        Set
            ' Setting Nothing where the field holds an empty string counts as a change, because
            ' String.Equals tells the two apart.
            If (String.Equals(Me._RIZIKA, value) = False) Then
                Me._RIZIKA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POPIS", DbType:="Text")>
    Public Property POPIS() As String
        Get
            Return Me._POPIS
        End Get
        Set
            If (String.Equals(Me._POPIS, value) = False) Then
                Me._POPIS = value
            End If
        End Set
    End Property
End Class
