' Sets the validation rules for a SETRENI record: PRIJMENI and JMENO must be non-blank text, and
' SETRENO must not be Nothing.
Imports System.ComponentModel.DataAnnotations

Namespace Metadata
Public Class SETRENI

    <Required(ErrorMessage:="Příjmení šetřeného musí být zadáno.")>
    Public Property PRIJMENI As String

    <Required(ErrorMessage:="Jméno šetřeného musí být zadáno.")>
    Public Property JMENO As String

    ''' <summary>
    ''' Because SETRENO is nullable, Required can reject an empty date here.
    ''' </summary>
    <Required(ErrorMessage:="Datum šetření musí být zadáno.")>
    Public Property SETRENO As Nullable(Of Date)

End Class
End Namespace
