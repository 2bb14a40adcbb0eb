' Requires NAZEV to be given; Required rejects null, empty and whitespace-only text.
Imports System.ComponentModel.DataAnnotations

Namespace Metadata

    Public Class DONATOR

        <Required(ErrorMessage:="Název obecního úřadu musí být zadán.")>
        Public Property NAZEV As String

    End Class

End Namespace
