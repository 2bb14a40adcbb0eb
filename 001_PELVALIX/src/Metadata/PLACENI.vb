' Requires PLACENI1; Required rejects null, empty and whitespace-only text.
Imports System.ComponentModel.DataAnnotations

Namespace Metadata
Public Class PLACENI

    <Required(ErrorMessage:="Název způsobu placení musí být zadán.")>
    Public Property PLACENI1 As String

End Class
End Namespace
