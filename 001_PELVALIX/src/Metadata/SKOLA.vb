' Requires non-blank NAZEV and a PRACOVNIK of at least 1.
Imports System.ComponentModel.DataAnnotations

Namespace Metadata

Public Class SKOLA

    <Required(ErrorMessage:="Název školy musí být zadán.")>
    Public Property NAZEV As String

    ''' <summary>
    ''' An Integer is never null, so Range rejects the default 0.
    ''' </summary>
    <Required>
    <Range(1, Integer.MaxValue, ErrorMessage:="Pracovník musí být vybrán.")>
    Public Property PRACOVNIK As Integer

End Class

End Namespace
