' Splits a street line into street name and house numbers, and judges whether the number is marked
' with an "ev. č."-style prefix. AdresaParser.ParseAdresaUlice breaks the text into words and lets
' ObsahujeEvidecniCislo strip any such marker words from that list. It then sorts the remaining
' words into name, first number and number after a slash. ZiskatAdresu builds a clsAdresa from a
' FindUliceResult row, either by parsing its street text or by taking its separate number fields.
' JeSpravnyFormatAdresy runs form input through the same parser.
Imports System.Text.RegularExpressions

Public Class clsAdresa
    Implements IEqualityComparer
    'fce vola formular
    Public Interface FormAdresa
        Sub ChybnyFormatUliceHlaseni()
    End Interface
    Private _ulice As String
    Private _cisPopisneEvidencni As String
    Private _cisOrientacni As String
    Private _mesto As String
    Private _psc As Integer
    Private _JePopisne As Boolean

    Public Property ulice() As String
        Get
            Return _ulice
        End Get
        Set(ByVal value As String)
            _ulice = value
        End Set
    End Property

    Public Property cisPopisneEvidencni() As String
        Get
            Return _cisPopisneEvidencni
        End Get
        Set(ByVal value As String)
            _cisPopisneEvidencni = value
        End Set
    End Property

    Public Property cisOrientacni() As String
        Get
            Return _cisOrientacni
        End Get
        Set(ByVal value As String)
            _cisOrientacni = value
        End Set
    End Property

    Public Property mesto() As String
        Get
            Return _mesto
        End Get
        Set(ByVal value As String)
            _mesto = value
        End Set
    End Property

    Public Property psc() As Integer
        Get
            Return _psc
        End Get
        Set(ByVal value As Integer)
            _psc = value
        End Set
    End Property

    Public Property JePopisne As Boolean
        Get
            Return _JePopisne
        End Get
        Set(value As Boolean)
            _JePopisne = value
        End Set
    End Property


    ''' <summary>
    ''' With ulice "Dlouhá", cisPopisneEvidencni "12" and cisOrientacni "3" this gives "Dlouhá
    ''' 12/3". When cisOrientacni is empty or "0", it gives "Dlouhá 12".
    ''' </summary>
    Public ReadOnly Property UlicePlusCisla As String
        Get
            Dim tmpresult As String
            If String.IsNullOrEmpty(cisOrientacni) OrElse cisOrientacni = "0" Then
                tmpresult = String.Format("{0} {1}", ulice, cisPopisneEvidencni)
            Else
                tmpresult = String.Format("{0} {1}/{2}", ulice, cisPopisneEvidencni, cisOrientacni)
            End If
            Return tmpresult
        End Get
    End Property


    Public Sub New()

    End Sub

    ''' <summary>
    ''' Both house numbers start as Nothing. A psc that is not a whole number leaves intpsc at 0, so
    ''' psc becomes 0.
    ''' </summary>
    Public Sub New(ByVal ulice As String, ByVal mesto As String, ByVal psc As String)
        Me.ulice = ulice
        Me.cisPopisneEvidencni = Nothing
        Me.cisOrientacni = Nothing
        Me.mesto = mesto

        Dim intpsc As Integer
        Integer.TryParse(psc, intpsc)
        Me.psc = intpsc
    End Sub
    Public Overrides Function ToString() As String
        Return String.Format("{0} {1} {2} {3}", ulice, cisPopisneEvidencni, psc, mesto)
    End Function

    ''' <summary>
    ''' Compares town, street, PSC and both house numbers; JePopisne is not part of the comparison.
    ''' </summary>
    Public Function Equals1(ByVal x As Object, ByVal y As Object) As Boolean Implements IEqualityComparer.Equals
        Dim tmpx As clsAdresa
        Dim tmpy As clsAdresa
        tmpx = x
        tmpy = y

        If tmpx.mesto = tmpy.mesto And tmpx.ulice = tmpy.ulice And tmpx.psc = tmpy.psc And tmpx.cisPopisneEvidencni = tmpy.cisPopisneEvidencni And tmpx.cisOrientacni = tmpy.cisOrientacni Then
            Return True
        End If

        Return False
    End Function

    Public Function GetHashCode1(ByVal obj As Object) As Integer Implements IEqualityComparer.GetHashCode
        Return GetHashCode()
    End Function

End Class

Public Class AdresaParser
    ''' <summary>
    ''' Example: "Nová ev. č. 15/2a" splits into Nová, ev., č., 15/2a. The marker pair is removed
    ''' and JePopisne becomes False, leaving ulice "Nová", cisPopisneEvidencni "15" and
    ''' cisOrientacni "2a".
    ''' </summary>
    Public Function ParseAdresaUlice(ByVal ulice As String) As clsAdresa
        ulice = Trim(ulice)
        Dim adresa As New clsAdresa

        Dim slova As List(Of String) = ParseSlova(ulice)
        adresa.JePopisne = Not ObsahujeEvidecniCislo(slova)

        'Ne každá adresa na vstupu obsahuje evidenční číslo, a musí se tudíž testovat. 
        'Pokud v řetězci ulice obsahuje evidenční číslo, nastavují se samostatně proměnné proměnné

        For Each retezec In slova
            ' Only the first slash splits. The text before it is the first number and everything
            ' after it, letters included, is the second.
            If retezec.Contains("/") Then
                Dim index As Integer = retezec.IndexOf("/")
                'Uzivatel je idiot - zada '23/k'
                Try
                    adresa.cisPopisneEvidencni = retezec.Substring(0, index)
                    'i ha*no vyrazime
                Catch ex As InvalidCastException
                    adresa.cisPopisneEvidencni = ""
                End Try

                adresa.cisOrientacni = retezec.Substring(index + 1, retezec.Length - index - 1)
            Else
                Dim value As Integer = 0
                If Integer.TryParse(retezec, value) Then
                    ' The integer is stored back as text, so "007" becomes "7". If several plain
                    ' numbers appear, the last one wins.
                    adresa.cisPopisneEvidencni = Integer.Parse(retezec)
                Else
                    ' Words that are not numbers are joined with single spaces into the street
                    ' name, so "Na Příkopě 5" keeps "Na Příkopě".
                    If adresa.ulice = Nothing Then
                        adresa.ulice = retezec
                    Else
                        adresa.ulice = String.Format("{0} {1}", adresa.ulice, retezec)
                    End If
                End If
            End If
        Next

        Return adresa
    End Function
    Private Function ParseSlova(ByVal retezec As String) As List(Of String)
        'Rozděluje adresu na jednotlivá slova
        Dim slova As List(Of String)
        slova = Regex.Split(retezec, "\s+").ToList
        Return slova
    End Function
    ''' <summary>
    ''' The list is ByRef and the matched marker words are removed from it in place. That is why the
    ''' caller's loop never treats them as street words. Only the first marker found is removed.
    ''' </summary>
    Private Function ObsahujeEvidecniCislo(ByRef slova As List(Of String)) As Boolean
        Dim vysledek As Boolean = False
        Dim prefixECislo() = New String() {"e.č.", "ev.č.", "evi.č.",
                                           "e.čí.", "ev.čí.", "evi.čí.",
                                           "e.čís.", "ev.čís.", "evi.čís."}
        Dim prefixE() = New String() {"e.", "ev.", "evi."}
        Dim sufixCislo() = New String() {"č.", "čí.", "čís.", "čis.", "cis."}
        ' Starting at -2 means a suffix word at index 0 would need index1 = -1, so a suffix
        ' without a preceding "e."-style word never counts.
        Dim index1 As Integer = -2
        For idx As Integer = 0 To slova.Count - 1
            ' Matching is exact and case-sensitive, so "Ev.č." or "ev. č" are not recognised.
            If prefixECislo.Contains(slova(idx)) Then
                slova.RemoveAt(idx)
                Return True
            End If
            If prefixE.Contains(slova(idx)) Then
                index1 = idx
            ElseIf sufixCislo.Contains(slova(idx)) Then
                Dim index2 As Integer
                index2 = idx
                If index2 = index1 + 1 Then
                    slova.RemoveAt(index2)
                    slova.RemoveAt(index1)
                    Return True
                End If
            End If

        Next

        Return vysledek
    End Function
    ''' <summary>
    ''' PSC must have a value, because .Value is read before any branch. The free-text street is
    ''' parsed only when ULICE is filled and OP is empty.
    ''' </summary>
    Public Function ZiskatAdresu(ByRef res As FindUliceResult) As clsAdresa
        Dim adresa As New clsAdresa

        adresa.psc = res.PSC.Value
        If Not String.IsNullOrEmpty(res.ULICE) And String.IsNullOrEmpty(res.OP) Then
            adresa = ParseAdresaUlice(res.ULICE)
            adresa.mesto = res.OBEC
            adresa.psc = res.PSC.Value
        Else
            adresa.cisPopisneEvidencni = res.OP
            adresa.cisOrientacni = res.OO

            If res.POPISNE_CISLO IsNot Nothing Then
                ' A missing POPISNE_CISLO defaults to True.
                adresa.JePopisne = res.POPISNE_CISLO.Value
            Else
                adresa.JePopisne = True
            End If

            If res.ULICE Is Nothing Then
                'Dovnitrní části vybrané obce
                adresa.ulice = res.CAST
                adresa.mesto = res.OBEC
            Else
                ' When CAST contains the OBEC text, CAST is used as the town.
                If res.CAST IsNot Nothing AndAlso res.CAST.Contains(res.OBEC) Then
                    'Pokud se jedná o celou obec, kde jsou jen vnitřní části mající název stejný jako obec
                    adresa.ulice = res.ULICE
                    adresa.mesto = res.CAST
                Else

                    adresa.ulice = res.ULICE
                    adresa.mesto = res.OBEC
                End If
            End If
        End If

        Return adresa
    End Function


    ''' <summary>
    ''' Valid needs a street word, a house number, a non-blank town and a PSC of exactly five
    ''' digits. "110 00" fails because of the space.
    ''' </summary>
    Public Function JeSpravnyFormatAdresy(ByVal mesto As String, ByVal ulice As String, ByVal psc As String) As Boolean
        Dim adresa As clsAdresa
        adresa = ParseAdresaUlice(ulice)
        ' The number check uses VB string equality, so Nothing counts the same as "".
        If adresa.ulice Is Nothing Or adresa.cisPopisneEvidencni = "" Then
            Return False
        End If
        If String.IsNullOrWhiteSpace(mesto) Then
            Return False
        End If
        Dim PSCre As New Regex("^[0-9]{5}$")
        If Not PSCre.IsMatch(psc) Then
            Return False
        End If

        Return True
    End Function

End Class
