' Requires both JMENO and PRIJMENI; each fails when null, empty or whitespace-only.
Imports System.ComponentModel.DataAnnotations

Namespace Metadata

Public Class KNIHADP

    <Required(ErrorMessage:="Jméno obyvatele musí být zadáno.")>
    Public Property JMENO As String

    <Required(ErrorMessage:="Příjmení obyvatele musí být zadáno.")>
        Public Property PRIJMENI As String

    End Class

End Namespace
