' Carries a result row with the same three columns, types and Storage fields as
' SpKSSPotrebaDetailyCustomizedResult: nullable Int ID, VarChar(256) NAZEV and nullable Bit
' CUSTOMIZED.
Imports System
Imports System.Data.Linq.Mapping

Public Class SpKSSPotrebaDetailyResult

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
            ' String.Equals here is ordinal and case-sensitive, so changing "abc" to "ABC" is
            ' stored, while Nothing over Nothing is not.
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
            ' The Bit column arrives as Nothing, True or False, and the setter assigns whenever
            ' these three states differ, for example Nothing to False.
            If (Me._CUSTOMIZED.Equals(value) = False) Then
                Me._CUSTOMIZED = value
            End If
        End Set
    End Property
End Class
