' Plain classes that hold only DataAnnotations validation rules for records: required text fields,
' dates, and integer record references, each with a Czech error message. The validator reads the
' attributes; the classes themselves have no behaviour. Some classes are empty and add no rules.
' Integer references pair Required with Range(1, Int32.MaxValue), because Required alone never
' rejects a non-nullable Integer.
Option Strict On
Option Explicit On
Imports System.ComponentModel.DataAnnotations
Imports System.ComponentModel.DataAnnotations.Schema

Namespace Metadata
''' Tabulka internetového obchodě ABO
Public Class ABO
End Class

Public Class Auto
	<Required(ErrorMessage:="RZ auta musí být zadána.")>
	Public Property SPZ As String
	<Required(ErrorMessage:="Popis auta musí být zadán.")>
	Public Property POPIS As String
End Class

''' Tabulka servisní smlouvy pro auta KONTROLA_ZAMEK
Public Class KONTROLA_ZAMEK

End Class

Public Class DOKUMENTYKONTROLA
	<Required(ErrorMessage:="Popis dokumentu musí být zadán.")>
	Public Property POPIS As String

	<Required(ErrorMessage:="Dokument musí být vybrán.")>
	Public Property SOUBOR As String

	''' <summary>
	''' Range carries the real check. The default 0, meaning no record was picked, fails with the
	''' message. For example, KONTROLA = 0 or -3 fails and KONTROLA = 5 passes.
	''' </summary>
	<Required>
	<Range(1, Int32.MaxValue, ErrorMessage:="Vyberte, prosím, záznam.")>
	Public Property KONTROLA As Integer
End Class
''' Tabulka klientů ve vozidlu LOCK_KLIENT
Public Class LOCK_KLIENT

End Class

''' Tabulka odpracovaných hodin na servisní smlouvě ODPRAC_ZAMEK
Public Class ODPRAC_ZAMEK

	<Required(ErrorMessage:="Datum od musí být zadáno.")>
	Public Property DATUMOD As Date
	<Required(ErrorMessage:="Datum do musí být zadáno.")>
	Public Property DATUMDO As Date
End Class

Public Class CISOBEDA
	<Required(ErrorMessage:="Název musí být zadán.")>
	Public Property NAZEV As String
	<Required(ErrorMessage:="Zkratka musí být zadána.")>
	Public Property ZKRATKA As String
End Class

Public Class CIVILISTA
	<Required(ErrorMessage:="Jméno musí být zadáno.")>
	Public Property JMENO As String
	<Required(ErrorMessage:="Příjmení musí být zadáno.")>
	Public Property PRIJMENI As String
End Class

''' Tabulka dětí pracovníků DETI
Public Class DETI

	<Required(ErrorMessage:="Jméno musí být zadáno.")>
	Public Property JMENO As String
	<Required(ErrorMessage:="Příjmení musí být zadáno.")>
	Public Property PRIJMENI As String
	''' <summary>
	''' Same rule as the other references: PRACOVNIK must be 1 or more, so a worker must be chosen.
	''' </summary>
	<Required>
	<Range(1, Int32.MaxValue, ErrorMessage:="Pracovník musí být vybrán.")>
	Public Property PRACOVNIK As Integer
End Class

Public Class DIETA
	<Required(ErrorMessage:="Název diety musí být zadán.")>
	Public Property NAZEV As String
End Class

Public Class DOKUMENTYKNIHADP

	<Required(ErrorMessage:="Popis dokumentu musí být zadán.")>
	Public Property POPIS As String

	<Required(ErrorMessage:="Dokument musí být vybrán.")>
	Public Property SOUBOR As String

	''' <summary>
	''' KNIHADPS must be at least 1. The value 0 produces the message asking the user to pick a
	''' book.
	''' </summary>
	<Required>
	<Range(1, Int32.MaxValue, ErrorMessage:="Vyberte, prosím, knihu DPS.")>
	Public Property KNIHADPS As Integer
End Class

Public Class DOKUMENTYUDALOST

End Class
End Namespace
