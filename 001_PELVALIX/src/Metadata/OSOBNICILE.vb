' Requires NAZEV; Required rejects null, empty and whitespace-only text.
Imports System.ComponentModel.DataAnnotations

Namespace Metadata
Public Class OSOBNICILE

    <Required(ErrorMessage:="Název osobního cíle musí být zadán.")>
    Public Property NAZEV As String

End Class
End Namespace
