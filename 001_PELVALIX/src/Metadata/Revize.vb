' Requires KLIENT of at least 1; as a non-nullable Integer, only Range can reject 0.
Imports System.ComponentModel.DataAnnotations

Namespace Metadata
Public Class Revize

    <Required>
    <Range(1, Integer.MaxValue, ErrorMessage:="Zadejte, prosím, klienta.")>
    Public Property KLIENT As Integer

End Class
End Namespace
