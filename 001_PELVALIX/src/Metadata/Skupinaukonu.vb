' Requires NAZEV; Required rejects null, empty and whitespace-only text.
Imports System.ComponentModel.DataAnnotations

Namespace Metadata
Public Class Skupinaukonu

    <Required(ErrorMessage:="Název skupiny úkonů musí být zadán.")>
    Public Property NAZEV As String

End Class
End Namespace
