' Carries one nullable binary column, read from a VarBinary(MAX) result into the private _Dokument
' field named by Storage.
Imports System
Imports System.Data.Linq.Mapping

Public Class SpLoadDokumentKnihaDPSResult

    Private _Dokument As System.Data.Linq.Binary

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' VarBinary(MAX) sets no fixed length cap, so the whole value is held by the Binary object.
    ''' </summary>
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
