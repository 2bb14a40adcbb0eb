' Extends the LINQ to SQL client entity with computed display properties, the list of GDPR
' personal-data columns and partial-method hooks. The PARTNER, DVOJICE and PRVNI hooks load the
' other client with FindKlient through myContext and change that record so both sides of a pair
' stay consistent. OnValidate runs on submit. It fills null flags, checks annotations, corrects
' the pair flags, defaults fields and then calls VyhodChyby. Changes to RODNE also fill NAROZENDNE
' from it.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
<System.ComponentModel.DataAnnotations.MetadataType(GetType(Global.PELVALIX.Metadata.KLIENT))>
Partial Public Class KLIENT
    Inherits BaseBusiness
    ''' <summary>
    ''' klienti co nechtějí být anonymnizováni
    ''' </summary>
    ''' <returns></returns>
    Public ReadOnly Property NOT_ANONYM As Boolean
        Get
            Return Not ANONYM
        End Get
    End Property

    Public ReadOnly Property ANONYM_TEXT As String
        Get
            ' PSEUDO only matters once ANONYM is true. A client who was not anonymized gets the
            ' third text whatever PSEUDO holds.
            If ANONYM Then
                If PSEUDO Then
                    Return "Klient BYL pseudomizován."
                Else
                    Return "Klient BYL anonymizován."
                End If
            Else
                Return "Klient NEBYL anonymizován."
            End If
        End Get
    End Property



    Public Overrides ReadOnly Property GDPR As String()
        Get
            ' NameOf keeps these column names in step with the mapped properties if any are
            ' renamed.
            Return {NameOf(PRIJMENI), NameOf(JMENO), NameOf(TITUL), NameOf(RODNE), NameOf(NAROZENDNE), NameOf(NAROZENV), NameOf(ULICE), NameOf(MESTO), NameOf(PSC), NameOf(ULICETRV), NameOf(MESTOTRV), NameOf(PSCTRV), NameOf(TELEFON), NameOf(EMAIL), NameOf(CISLOUCTU), NameOf(FOTO)}
        End Get
    End Property

    Public ReadOnly Property PRAJM_TITUL As String
        Get
            ' An empty or missing title gives PRAJM alone, with no leading space. A title "Ing."
            ' gives "Ing. " followed by PRAJM.
            If String.IsNullOrEmpty(TITUL) Then Return PRAJM
            Return $"{TITUL} {PRAJM}"
        End Get
    End Property

    Private Sub ZkusPohlavi()
        ' Takes the first JMENA row whose JMENO matches this client's. With no match, MUZ keeps
        ' its current value.
        Dim jj As JMENA = (From j In myContext.JMENAs Where j.JMENO.Equals(JMENO) Select j).FirstOrDefault
        If jj IsNot Nothing Then MUZ = jj.MUZ
    End Sub

    Public Overrides Function ToString() As String
        Try
            ' Shows the linked district's NAZEV when it is loaded, otherwise the raw OKRSEK value.
            ' Any exception falls back to the type name.
            If OKRSEKOKRSEK IsNot Nothing Then Return String.Format("Klient - {0}, Ulice={1}, Číslo={2}, Narozen={3:d}, Okrsek={4}", PRAJM, ULICE, OSCIS, NAROZENDNE, OKRSEKOKRSEK.NAZEV)
            Return String.Format("Klient - {0}, Ulice={1}, Číslo={2}, Narozen={3:d}, Okrsek={4}", PRAJM, ULICE, OSCIS, NAROZENDNE, OKRSEK)
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function


    Public ReadOnly Property PRAJMULICE As String
        Get
            Return $"{PRAJM}, {ULICE}"
        End Get
    End Property


    Public ReadOnly Property Vek As Integer?
        Get
            If NAROZENDNE Is Nothing Then Return Nothing
            ' DateDiff with Year counts calendar-year boundaries, not completed birthdays. Someone
            ' born in December is reported as 1 in the following January.
            Return DateDiff(DateInterval.Year, NAROZENDNE.Value, Now)
        End Get
    End Property

    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        ' These defaults run before the action check, so they also apply to deletes.
        If EXPORTED Is Nothing Then EXPORTED = False
        If JEVDPS Is Nothing Then JEVDPS = False
        If DVOJICE Is Nothing Then DVOJICE = False
        'NULL JE UŽ SICE OŠETŘEN PŘI VALIDACI, ALE PROTOŽE SE TO POVEDLO, NECHÁME
        If POJISTOVNA = "" Then POJISTOVNA = Nothing
        If action = ChangeAction.None Or action = ChangeAction.Delete Then Exit Sub
        If Not validuj Then Exit Sub
        ValidujDleAnotaci()
        ' A pair flag without a partner is cleared.
        If DVOJICE AndAlso PARTNER Is Nothing Then DVOJICE = False
        If PARTNER IsNot Nothing Then
            Dim cp As KLIENT = FindKlient(PARTNER, myContext)
            ' When both partners carry the same PRVNI value, this client becomes first and the
            ' partner does not, so exactly one of the two is first.
            If PRVNI = cp.PRVNI Then
                PRVNI = True
                cp.PRVNI = False
            End If
        End If
        If Not JEVDPS Then DPS = Nothing
        ' Gender is guessed from the first name only when the record is inserted.
        If action = ChangeAction.Insert Then ZkusPohlavi() ' ZDA JE MUŽ A DÁT TO
        If OKPCILOVA Is Nothing Then OKPCILOVA = 24
        ' Reports errors only after every correction above has been applied.
        VyhodChyby()
    End Sub

    Private Sub OnCreated()
        EXPORT_MPSV = True ' Shared v mod_Empty_Insert funkci nejede
    End Sub

    Private Sub OnDPSChanging(value As Integer?)
        If value IsNot Nothing Then
            ' Copies the workplace address when DPS points to an existing workplace. Clearing DPS
            ' leaves the address as it is.
            Dim p As PRACOVISTE = FindPracoviste(value, myContext)
            If p IsNot Nothing Then
                ULICE = p.ULICE
                PSC = p.PSC
                MESTO = p.MESTO
            End If
        End If
    End Sub

    Private Sub OnDVOJICEChanged()
        ' Clearing the pair flag unlinks the partner record. This record's own PARTNER is not
        ' changed here.
        If DVOJICE = False Or DVOJICE Is Nothing Then
            If PARTNER IsNot Nothing Then
                Dim kp As KLIENT = FindKlient(PARTNER, myContext)
                If kp IsNot Nothing Then
                    kp.DVOJICE = False
                    kp.PARTNER = Nothing
                End If
            End If
        End If
    End Sub

    Private Sub OnLEKARChanging(value As String)
        Dim l As LEKAR = FindLekarByName(value, myContext)
        If l IsNot Nothing Then
            TELLEKARE = l.TELEFON
            ' Je potřeba zavolat jinak to nenaplní hodnotu klientovi do controlu
            SendPropertyChanged(NameOf(TELLEKARE))
        End If
    End Sub

    Private Sub OnPARTNERChanging(value As Integer?)
        ' Before switching to a different partner, the old partner's link and pair flag are
        ' cleared.
        If PARTNER IsNot Nothing And value IsNot Nothing Then
            Dim p As KLIENT = FindKlient(PARTNER, myContext)
            p.PARTNER = Nothing
            p.DVOJICE = False
        End If
    End Sub

    Private Sub OnPARTNERChanged()
        If PARTNER IsNot Nothing Then
            Dim p As KLIENT = FindKlient(PARTNER, myContext)
            If p IsNot Nothing Then
                ' The back-link is set only when the partner has no partner yet, so an existing
                ' pairing on that side is not overwritten.
                If p.PARTNER Is Nothing Then
                    p.PARTNER = ID
                    p.DVOJICE = True
                End If
            End If
        End If
    End Sub

    Private Sub OnPRVNIChanged()
        If PARTNER Is Nothing Then Exit Sub
        If PRVNI Then
            FindKlient(PARTNER, myContext).PRVNI = False
        Else
            FindKlient(PARTNER, myContext).PRVNI = True
        End If
    End Sub

    Private Sub OnPSCChanging(value As String)
    End Sub

    Private Sub OnRODNEChanging(value As String)
        ' Runs before the value is stored, so the birth date comes from the raw input. Input that
        ' cannot be parsed leaves NAROZENDNE unchanged.
        Dim dn As Date? = DatumZRodnehoCislaBezMezer(value)
        If dn IsNot Nothing Then NAROZENDNE = dn
    End Sub

    Private Sub OnRODNEChanged()
        RODNE = FormatujRodne(RODNE)
        ' Fills the birth date from the formatted value only if it is still empty.
        If (NAROZENDNE Is Nothing) Then NAROZENDNE = DatumZRodnehoCislaBezMezer(RODNE)
    End Sub

    Private Sub OnPSCTRVChanging(value As String)

    End Sub

End Class
