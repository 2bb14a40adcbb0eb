' Metadata classes that carry DataAnnotations validation attributes for the entity classes of the
' same name, linked in the way ABO points at Metadata.ABO through MetadataType. Only the
' attributes matter here: a property's name must match the entity property it describes, and its
' type and value are never used. Required on an Integer, Int16 or Date property can never fail,
' because a value type is never Nothing. For that reason, foreign-key style properties rely on
' Range(1, MaxValue): for example, AUTO = 0 fails with "Auto musí být vybráno."
Imports System.ComponentModel.DataAnnotations

Namespace Metadata

    Public Class TANKOVANI
        <Required(ErrorMessage:="Datum tankování musí být zadáno.")>
        Public Property DATUM As Date

        ''' <summary>
        ''' AUTO = 0 (the Integer default) and any negative value fail the Range check; the bare
        ''' Required adds nothing.
        ''' </summary>
        <Required, Range(1, Integer.MaxValue, ErrorMessage:="Auto musí být vybráno.")>
        Public Property AUTO As Integer

        ''' <summary>
        ''' Zero is a valid reading; only negative values, for example -5, fail the Range check.
        ''' </summary>
        <Required(ErrorMessage:="Hodnota na tachometru musí být zadána."),
    Range(0, Integer.MaxValue, ErrorMessage:="Hodnota na tachometru nesmí být záporná.")>
        Public Property TACHOMETR As Integer

    End Class

    Public Class TEST_KLIENT

        <Required, Range(1, Int32.MaxValue, ErrorMessage:="Klient musí být vybrán.")>
        Public Property KLIENT As Integer

        <Required, Range(1, Int32.MaxValue, ErrorMessage:="Okrsek není nastaven.")>
        Public Property OKRSEK As Integer

    End Class

    Public Class TRASY

        ''' <summary>
        ''' Required on a String rejects Nothing, "" and whitespace-only text, because empty strings
        ''' are not allowed by default.
        ''' </summary>
        <Required(ErrorMessage:="Název trasy musí být zadán.")>
        Public Property NAZEV As String

    End Class

    Public Class TYPBYTU

        <Required(ErrorMessage:="Název typu bytu musí být zadán.")>
        Public Property NAZEV As String

    End Class

    Public Class UKON

        <Required(ErrorMessage:="Název úkonu nesmí být prázdný.")>
        Public Property NAZEV As String

    End Class

    Public Class UKONCENI

        <Required(ErrorMessage:="Název důvodu ukončení musí být zadán.")>
        Public Property NAZEV As String

    End Class

    Public Class UKON_KATEGORIE
        <Required(ErrorMessage:="Název kategorie úkonů musí být zadán.")>
        Public Property NAZEV As String
    End Class

    ''' <summary>
    ''' Empty metadata classes add no annotation rules for their entities.
    ''' </summary>
    Public Class STAT_UKONY

    End Class

    Public Class UKONY

        <Required, Range(1, Integer.MaxValue, ErrorMessage:="Úkon musí být zadán.")>
        Public Property UKON As Integer

        ''' <summary>
        ''' Any value below 1 in ROZHODNUTI produces this message.
        ''' </summary>
        <Required, Range(1, Integer.MaxValue, ErrorMessage:="Smlouva musí být zadána.")>
        Public Property ROZHODNUTI As Integer

    End Class

    Public Class UKONYR

    End Class

    Public Class VELBYTU

        <Required(ErrorMessage:="Název velikosti bytu musí být zadán.")>
        Public Property NAZEV As String

    End Class

    Public Class VZDELAVANI

        <Required(ErrorMessage:="Název vzdělávací aktivity musí být zadán.")>
        Public Property NAZEV As String

    End Class


    Public Class ZASTUPCE


    End Class

    Public Class ZAVISLOST

        ''' <summary>
        ''' The default Date value still passes, so an unset date is not caught by this attribute.
        ''' </summary>
        <Required(ErrorMessage:="Datum musí být zadáno.")>
        Public Property DATUM As Date

    End Class

    Public Class ZBOZI

        <Required(ErrorMessage:="Název položky musí být zadán.")>
        Public Property NAZEV As String

    End Class

    Public Class ZdrojKontaktu

        <Required(ErrorMessage:="Název zdroje kontaktu musí být zadán.")>
        Public Property NAZEV As String
    End Class

    Public Class ZDRAVOTNIPROHLIDKA


        <Required(ErrorMessage:="Datum prohlídky musí být zadáno.")>
        Public Property DATUM As Date

        <Required, Range(1, Integer.MaxValue, ErrorMessage:="Pracovník musí být vybrán.")>
        Public Property PRACOVNIK As Integer

    End Class

    Public Class ZMDOMACNOST
        ''' <summary>
        ''' Required never fails on Int16, so 0 and negative amounts pass; values outside
        ''' -32768..32767 cannot be stored in the property at all.
        ''' </summary>
        <Required(ErrorMessage:="Částka musí být zadána.")>
        Public Property CASTKA As Int16

    End Class


    Public Class ZMVYZIVA

        <Required(ErrorMessage:="Částka musí být zadána.")>
        Public Property CASTKA As Int16

    End Class

End Namespace
