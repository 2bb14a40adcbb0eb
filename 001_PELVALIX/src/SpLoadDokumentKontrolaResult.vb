' Holds the single binary column of a result row; LINQ to SQL fills _Dokument directly, and the
' setter replaces it only when the new Binary is not equal to the current one.
Imports System
Imports System.Data.Linq.Mapping

Public Class SpLoadDokumentKontrolaResult

    Private _Dokument As System.Data.Linq.Binary

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Dokument", DbType:="VarBinary(MAX)", CanBeNull:=true)>
    Public Property Dokument() As System.Data.Linq.Binary
        Get
            Return Me._Dokument
        End Get
        Set
            If (Object.Equals(Me._Dokument, value) = False) Then
                Me._Dokument = value
            End If
        End Set
    End Property
End Class
