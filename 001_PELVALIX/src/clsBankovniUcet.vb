''' <summary>
''' Parses a bank account string of the form [prefix-]number/bank code into three parts and
''' validates them. When any check fails, it throws UcetException carrying every collected message.
''' The constructor first runs Parser, which splits the text and records format errors. It then runs
''' KontrolaUctu, which checks lengths and digits, pads the parts to 6 and 10 digits and applies a
''' weighted mod-11 check to each. CisloUctu and ZakladniCastBigInt read the stored parts back.
''' </summary>
Public Class clsBankovniUcet
    Public predcisli As String
    Public zakladniCast As String
    Public kodBanky As String
    Private errors As New List(Of String)

    ''' <summary>
    ''' After validation the prefix is already padded, so a prefix of "19" comes out as "000019-…".
    ''' </summary>
    Public ReadOnly Property CisloUctu As String
        Get
            If String.IsNullOrEmpty(predcisli) Then
                Return zakladniCast
            Else
                Return String.Format("{0}-{1}", predcisli, zakladniCast)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Errors from both steps are gathered first, so one exception reports all problems at once.
    ''' </summary>
    Public Sub New(ByVal ucet As String)
        Parser(ucet)
        KontrolaUctu()
        If errors.Count > 0 Then
            Throw New UcetException(errors)
        End If
    End Sub

    Private Sub Parser(ByVal ucet As String)
        'Vyhodí chybu při dlouhých číslech účtů
        'nastaveni jednotlivých částí účtu
        ucet = ucet.Trim()
        Dim oddeleniUctu() As String
        'rozdeleni uctu
        oddeleniUctu = Text.RegularExpressions.Regex.Split(ucet, "-")
        Select Case oddeleniUctu.Count
            Case 1 'rozdelene podle kodu banky
                Dim oddeleniKoduBanky() As String
                oddeleniKoduBanky = Text.RegularExpressions.Regex.Split(oddeleniUctu(0), "/")
                If oddeleniKoduBanky.Count <> 2 Then
                    errors.Add("Špatný formát bankovního účtu.")
                Else
                    ' Without a "-", the prefix is set to six zeros, which passes the later
                    ' checks.
                    predcisli = "000000"
                    zakladniCast = oddeleniKoduBanky(0)
                    kodBanky = oddeleniKoduBanky(1)
                End If
            Case 2 'rozdelene podle kodu banky a predcisli
                Dim oddeleniKoduBanky() As String
                oddeleniKoduBanky = Text.RegularExpressions.Regex.Split(oddeleniUctu(1), "/")
                If oddeleniKoduBanky.Count <> 2 Then
                    errors.Add("Špatný formát bankovního účtu.")
                Else
                    predcisli = oddeleniUctu(0)
                    zakladniCast = oddeleniKoduBanky(0)
                    kodBanky = oddeleniKoduBanky(1)
                End If
            Case Else
                errors.Add("Špatný formát bankovního účtu.")
        End Select

    End Sub
    Private Sub KontrolaUctu()
        'Chyba nemá vyhodit exception už při načteném špatném formátu účtu, protože dlouhá čísla účtů se v databázi vyskytují,
        'a při dávání účtů do databáze by se exception vyhodila zbytečně.
        If predcisli = Nothing Or zakladniCast = Nothing Then
            Exit Sub
        End If
        If predcisli.Count > 6 Then
            errors.Add("Příliš dlouhé předčíslí čísla účtu.")
        End If
        If zakladniCast.Count > 10 Or zakladniCast.Count < 2 Then
            errors.Add("Příliš krátká/dlouhá základní část čísla účtu.")
        End If

        Dim bankaregex As New Text.RegularExpressions.Regex("^[0-9]{4}$")
        If bankaregex.IsMatch(kodBanky) = False Then
            errors.Add("Kód banky čísla účtu nemá správný formát")
        End If

        Dim cisloregex As New Text.RegularExpressions.Regex("^[0-9]+$")
        If cisloregex.IsMatch(predcisli) = False Then
            errors.Add("Předčíslí čísla účtu obsahuje jiné znaky než číslice.")
        End If
        If cisloregex.IsMatch(zakladniCast) = False Then
            errors.Add("Základní část čísla účtu obsahuje jiné znaky než číslice.")
        End If

        'Převedení na 0000000000
        Dim predcisliCislo As ULong = 0
        ' Non-digit text parses as 0, but its character error has already been recorded above.
        ULong.TryParse(predcisli, predcisliCislo)
        predcisli = String.Format("{0:000000}", predcisliCislo)
        zakladniCast = String.Format("{0:0000000000}", ZakladniCastBigInt)

        Dim predcisliKoeficienty() As Integer = {10, 5, 8, 4, 2, 1}
        Dim cisloRef() As Integer = {6, 3, 7, 9, 10, 5, 8, 4, 2, 1}
        Dim soucet As Integer = 0
        For i As Integer = 0 To 5
            ' Example: "000019" gives 1*2 + 9*1 = 11, and 11 Mod 11 = 0, so it passes.
            soucet += Val(predcisli(i)) * predcisliKoeficienty(i)
        Next
        If soucet Mod 11 <> 0 Then
            errors.Add("Předčíslí čísla účtu neprošlo kontrolním algoritmem.")
        End If
        soucet = 0
        For i As Integer = 0 To 9
            ' Example: "0000000123" gives 1*4 + 2*2 + 3*1 = 11, so it passes.
            soucet += Val(zakladniCast(i)) * cisloRef(i)
        Next
        If soucet Mod 11 <> 0 Then
            errors.Add("Základní část čísla účtu neprošla kontrolním algoritmem.")
        End If

    End Sub


    ''' <summary>
    ''' Returns 0 when zakladniCast is not a valid unsigned number.
    ''' </summary>
    Public ReadOnly Property ZakladniCastBigInt As ULong
        Get
            Dim vysledek As ULong = 0
            ULong.TryParse(zakladniCast, vysledek)
            Return vysledek
        End Get
    End Property

End Class

Public Class UcetException
    Inherits Exception
    Private errors As New List(Of String)
    Public Sub New(ByVal errors As List(Of String))
        MyBase.New("Chyba čísla bankovního účtu.")
        Me.errors = errors
    End Sub
    ''' <summary>
    ''' Returns the collected messages, one per line, in place of the fixed text given to the base
    ''' constructor.
    ''' </summary>
    Public Overrides ReadOnly Property Message As String
        Get
            Dim tmpresult As New Text.StringBuilder
            For Each s In errors
                tmpresult.AppendLine(s)
            Next
            Return tmpresult.ToString
        End Get
    End Property
End Class
