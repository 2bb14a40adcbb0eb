' Wraps one nullable VarBinary(MAX) column as a Binary so that a LINQ to SQL result row can be
' read through the Dokument property.
Imports System
Imports System.Data.Linq.Mapping

Public Class SpLoadDokumentUdalostResult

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
            ' A Binary judged equal by Binary.Equals leaves the field as it is.
            If (Object.Equals(Me._Dokument, value) = False) Then
                Me._Dokument = value
            End If
        End Set
    End Property
End Class
