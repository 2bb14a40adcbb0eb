' Sets the validation rules for a worker document: POPIS and SOUBOR must hold non-blank text, and
' PRACOVNIK must be at least 1.
Imports System.ComponentModel.DataAnnotations

Namespace Metadata

    Public Class DOKUMENTYPRACOVNIK

        <Required(ErrorMessage:="Popis dokumentu musí být zadán.")>
        Public Property POPIS As String

        <Required(ErrorMessage:="Dokument musí být vybrán.")>
        Public Property SOUBOR As String

        ''' <summary>
        ''' An Integer is never null, so Range does the real check, and an unselected 0 fails it.
        ''' </summary>
        <Required>
        <Range(1, Integer.MaxValue, ErrorMessage:="Vyberte, prosím, pracovníka.")>
        Public Property PRACOVNIK As Integer

    End Class

End Namespace
