' Sets the validation rules for a check record: DATUM and KLIENT must both be given, and KLIENT
' must be at least 1.
Imports System.ComponentModel.DataAnnotations

Namespace Metadata

    Public Class KONTROLA

        <Required(ErrorMessage:="Datum kontroly musí být zadáno.")>
        Public Property DATUM As Nullable(Of Date)

        ''' <summary>
        ''' Required catches Nothing, which Range lets through, and Range then rejects 0 or a
        ''' negative id.
        ''' </summary>
        <Required(ErrorMessage:="Klient musí být vybrán.")>
        <Range(1, Integer.MaxValue, ErrorMessage:="Klient musí být vybrán.")>
        Public Property KLIENT As Nullable(Of Integer)

    End Class

End Namespace
