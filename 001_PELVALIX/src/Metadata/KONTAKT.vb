' Sets the validation rules for a contact: PRIJMENI must be non-blank text and KLIENT must be at
' least 1.
Imports System.ComponentModel.DataAnnotations

Namespace Metadata

    Public Class KONTAKT

        <Required(ErrorMessage:="Příjmení kontaktu musí být zadáno.")>
        Public Property PRIJMENI As String

        ''' <summary>
        ''' An Integer is never null, so Range rejects the default 0.
        ''' </summary>
        <Required>
        <Range(1, Integer.MaxValue, ErrorMessage:="Klient musí být vybrán.")>
        Public Property KLIENT As Integer

    End Class

End Namespace
