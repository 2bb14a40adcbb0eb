' Requires NAZEV to be given; Required rejects null, empty and whitespace-only text.
Imports System.ComponentModel.DataAnnotations

Namespace Metadata

    Public Class OBEDY

        <Required(ErrorMessage:="Přihlašovací jméno uživatele musí být zadáno.")>
        Public Property NAZEV As String

    End Class

End Namespace
