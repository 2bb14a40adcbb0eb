' Maps one VarBinary(MAX) column named Dokument to a Binary property, allowing Nothing when the
' column is NULL.
Imports System
Imports System.Data.Linq.Mapping

Public Class SpLoadDokumentPracovnikResult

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
            ' Two Nothing values count as equal here, so the field is left unchanged.
            If (Object.Equals(Me._Dokument, value) = False) Then
                Me._Dokument = value
            End If
        End Set
    End Property
End Class
