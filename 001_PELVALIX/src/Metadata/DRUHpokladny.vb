' Requires NAZEV to be given; Required rejects null, empty and whitespace-only text.
Imports System.ComponentModel.DataAnnotations

Namespace Metadata

    Public Class DRUHpokladny

        <Required(ErrorMessage:="Název pokladny musí být zadán.")>
        Public Property NAZEV As String

    End Class

End Namespace
