' Requires STEZOVATEL; Required rejects null, empty and whitespace-only text.
Imports System.ComponentModel.DataAnnotations

Namespace Metadata
Public Class STIZNOST

    <Required(ErrorMessage:="Pole: 'Stížnost podává' musí být vyplněno!")>
    Public Property STEZOVATEL As String

End Class
End Namespace
