' Requires NAZEV; Required rejects null, empty and whitespace-only text.
Imports System.ComponentModel.DataAnnotations

Namespace Metadata

Public Class LEKAR

    <Required(ErrorMessage:="Jméno lékaře musí být zadáno.")>
    Public Property NAZEV As String

End Class

End Namespace
