' Marks PRAXEOD and PRAXEDO as required; both are Byte values, so each always holds a value from 0
' to 255.
Imports System.ComponentModel.DataAnnotations

Namespace Metadata
Public Class PLATY

    <Required(ErrorMessage:="Praxe od musí být vyplněna.")>
    Public Property PRAXEOD As Byte

    <Required(ErrorMessage:="Praxe do musí být vyplněna.")>
    Public Property PRAXEDO As Byte

End Class
End Namespace
