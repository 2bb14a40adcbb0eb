' Sets the validation rules for a KARIERA record: FUNKCE, FORMA_ZENTETRO and PRACOVNIK must each
' be a selected id of at least 1, and UVAZEK_ZENTETRO must lie in a fixed fraction range.
Imports System.ComponentModel.DataAnnotations

Namespace Metadata

    Public Class KARIERA

        ''' <summary>
        ''' Because FUNKCE is nullable and Range lets Nothing pass, Required is what catches
        ''' Nothing, and Range then rejects 0.
        ''' </summary>
        <Required(ErrorMessage:="Funkce musí být vybrána.")>
        <Range(1, Integer.MaxValue, ErrorMessage:="Funkce musí být vybrána.")>
        Public Property FUNKCE As Nullable(Of Integer)

        <Required>
        <Range(1, Integer.MaxValue, ErrorMessage:="Forma musí být vybrána.")>
        Public Property FORMA_ZENTETRO As Integer

        ''' <summary>
        ''' The bounds are inclusive: 0.5 and 1 pass, while 0 and 1.25 fail.
        ''' </summary>
        <Required(ErrorMessage:="Úvazek musí být zadán.")>
        <Range(0.0001, 1.0, ErrorMessage:="Úvazek musí být zadán v rozsahu 0,0001 až 1.")>
        Public Property UVAZEK_ZENTETRO As Decimal

        <Required>
        <Range(1, Integer.MaxValue, ErrorMessage:="Pracovník musí být vybrán.")>
        Public Property PRACOVNIK As Integer

    End Class

End Namespace
