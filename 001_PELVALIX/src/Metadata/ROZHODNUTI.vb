' Requires KLIENT: Required catches Nothing, which Range lets pass, and Range rejects 0.
Imports System.ComponentModel.DataAnnotations

Namespace Metadata
Public Class ROZHODNUTI

    <Required(ErrorMessage:="Klient musí být zadán.")>
    <Range(1, Integer.MaxValue, ErrorMessage:="Klient musí být zadán.")>
    Public Property KLIENT As Nullable(Of Integer)

End Class
End Namespace
