Imports System.ComponentModel.DataAnnotations

Namespace Metadata

''' <summary>
''' A cash-desk entry needs its operation, date and amount; without them it would be stored where no
''' list or total of the cash book counts it.
''' </summary>
Public Class POKLADNA

    <Required(ErrorMessage:="Typ operace musí být zvolen.")>
    Public Property SLOUPEC As Integer?

    <Required(ErrorMessage:="Datum musí být zadáno.")>
    Public Property DATUM As Date?

    <Required(ErrorMessage:="Částka musí být zadána.")>
    Public Property CASTKA As Decimal?

End Class

End Namespace
