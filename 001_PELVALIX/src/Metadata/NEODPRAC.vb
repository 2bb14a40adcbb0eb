' Sets the validation rules for a NEODPRAC record: the two dates DATUMOD and DATUMDO each carry
' their own message, and PRACOVNIK must be at least 1.
Imports System.ComponentModel.DataAnnotations

Namespace Metadata

    Public Class NEODPRAC

        <Required(ErrorMessage:="Datum od musí být zadáno.")>
        Public Property DATUMOD As Date

        <Required(ErrorMessage:="Datum do musí být zadáno.")>
        Public Property DATUMDO As Date

        ''' <summary>
        ''' An Integer is never null, so Range rejects the default 0.
        ''' </summary>
        <Required>
        <Range(1, Integer.MaxValue, ErrorMessage:="Pracovník musí být vybrán.")>
        Public Property PRACOVNIK As Integer

    End Class

End Namespace
