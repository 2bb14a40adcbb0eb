' Marks DATUM as required; as a non-nullable Date, it always holds a value.
Imports System.ComponentModel.DataAnnotations

Namespace Metadata
Public Class SVATKY

    <Required(ErrorMessage:="Datum svátku musí být zadáno.")>
    Public Property DATUM As Date

End Class
End Namespace
