' Holds one row of a two-column result, a REPORT text declared VarChar(255) and a nullable POCET
' count, filled by LINQ to SQL through the fields named in each Storage setting.
Imports System
Imports System.Data.Linq.Mapping

Public Class SpLogPrintTopResult

    Private _REPORT As String

    Private _POCET As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REPORT", DbType:="VarChar(255)")>
    Public Property REPORT() As String
        Get
            Return Me._REPORT
        End Get
        Set
            If (String.Equals(Me._REPORT, value) = False) Then
                Me._REPORT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Int")>
    Public Property POCET() As System.Nullable(Of Integer)
        Get
            Return Me._POCET
        End Get
        Set
            ' Nothing over 7 is stored, since a Nullable with no value equals only a null
            ' reference.
            If (Me._POCET.Equals(value) = False) Then
                Me._POCET = value
            End If
        End Set
    End Property
End Class
