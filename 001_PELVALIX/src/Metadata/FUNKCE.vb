' Requires NAZEV to be given; Required rejects null, empty and whitespace-only text.
Imports System.ComponentModel.DataAnnotations

Namespace Metadata

    Public Class FUNKCE

        <Required(ErrorMessage:="Název pracovního zařazení musí být zadán.")>
        Public Property NAZEV As String

    End Class

End Namespace
