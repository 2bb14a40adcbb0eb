''' <summary>
''' Builds FAKTURA objects for one client and one month from rows returned by several payment stored
''' procedures, with one public builder per row type. Each builder copies the supplier block from
''' myConfig and looks the client up with FindKlient. It then sets the recipient, dates and heading
''' text, and lets NahradVSSS turn the configured VS and SS templates into concrete symbols. Finally
''' it adds one FAKDETAIL per item row of the month. NahradVSSS reads ID, OSCIS and OKRSEK, so those
''' must be set before it runs, and it writes the final VS back through SpRadaAktualizujVS, so every
''' build also writes to the database. The context and both settings objects are shared by all calls
''' on one instance.
''' </summary>
Public Class Faktury

    ''' <summary>
    ''' Used for the client lookup, the item procedures and the VS write-back in every builder.
    ''' </summary>
    Dim myContext As DDataContext
    ''' <summary>
    ''' Source of the supplier block, KS, the VS/SS templates and the VS prefix.
    ''' </summary>
    Dim myConfig As clsKonfigurace
    ''' <summary>
    ''' Only fsplatnost is read here, as the number of days until the due date.
    ''' </summary>
    Dim myUserSettings As clsKonfiguraceUser

    ''' <summary>
    ''' The three references are kept as given and read on every build.
    ''' </summary>
    Sub New(myContext As DDataContext, myConfig As clsKonfigurace, myUserSettings As clsKonfiguraceUser)
        Me.myContext = myContext
        Me.myConfig = myConfig
        Me.myUserSettings = myUserSettings
    End Sub

    ''' <summary>
    ''' Builds the invoice from a SpPS9BeginPlatbaResult row; unlike the linked variants it leaves
    ''' OPRIJMENI unset, and FakultativniZvlast switches to the item procedure that also returns TYP
    ''' per line.
    ''' </summary>
    Public Function FakturaUhradaKlasicky(data As SpPS9BeginPlatbaResult, mesic As Date, SkupinaUkonu As KeyValuePair(Of Integer, String), JenVyuctovani As Boolean, Duskutecneni As Date, Optional FakultativniZvlast As Boolean = False) As FAKTURA
        Dim FAKTURA As New FAKTURA
        ' Month and two-digit year without separator: March gives 03 followed by the last two
        ' digits of the year.
        FAKTURA.MesicRok = mesic.ToString("MMyy")
        FAKTURA.DNAZEV = myConfig.fnazev
        FAKTURA.DPRIJMENI = myConfig.fprijmeni
        FAKTURA.DJMENO = myConfig.fjmeno
        FAKTURA.DULICE = myConfig.fulice
        FAKTURA.DPSC = myConfig.fpsc
        FAKTURA.DMESTO = myConfig.fmesto
        FAKTURA.DICO = myConfig.fico
        FAKTURA.DDIC = myConfig.fdic
        FAKTURA.DBANKA = myConfig.fbanka
        FAKTURA.DUCET = myConfig.fucet
        ' The following lines read the client's members directly, so a client must be found for
        ' data.ID for the build to continue.
        Dim myKlient As KLIENT = FindKlient(data.ID, myContext)
        FAKTURA.ID = myKlient.ID
        ' A missing OSCIS becomes an empty string, so an OC token in the VS/SS template later
        ' simply disappears.
        FAKTURA.OSCIS = If(myKlient.OSCIS.HasValue, myKlient.OSCIS.ToString, "")
        FAKTURA.RODNE = myKlient.RODNE
        FAKTURA.OKRSEK = myKlient.OKRSEK
        ' IIf evaluates both branches and returns Object; a TRASAVS without a value gives route 0.
        FAKTURA.IDTRASY = IIf(myKlient.TRASAVS.HasValue, myKlient.TRASAVS, 0)

        ' VB string comparison treats Nothing as "", so a null title also falls through to the
        ' PRAJM name.
        If myKlient.TITUL <> "" Then
            FAKTURA.ONAZEV = String.Format("{0} {1} {2}", myKlient.TITUL, data.PRIJMENI, data.JMENO)
        Else : FAKTURA.ONAZEV = data.PRAJM
        End If
        FAKTURA.OULICE = data.ULICE
        FAKTURA.OPSC = data.PSC
        FAKTURA.OMESTO = data.MESTO
        FAKTURA.KS = myConfig.fks
        FAKTURA.DVYSTAVENI = Duskutecneni
        FAKTURA.DUSKUTECNENI = Duskutecneni
        ' Due date is the taxable date plus fsplatnost days; with fsplatnost 14 it lands 14 days
        ' after Duskutecneni, rolling into the next month when needed.
        FAKTURA.DSPLATNOSTI = DateAdd(DateInterval.Day, myUserSettings.fsplatnost, Duskutecneni)

        ' The branches differ only in the heading wording; both run the same VS/SS substitution
        ' for the first day of the month.
        If JenVyuctovani Then
            ' The month name comes from the current culture, so the heading follows the machine's
            ' language settings.
            FAKTURA.Zneni = "Provedené úkony v měsíci " & Prvniho(mesic).ToString("MMMM yyyy")
            NahradVSSS(FAKTURA, Prvniho(mesic), myContext)
        Else
            FAKTURA.Zneni = "Fakturujeme Vám za provedenou péči v měsíci " & Prvniho(mesic).ToString("MMMM yyyy")
            NahradVSSS(FAKTURA, Prvniho(mesic), myContext)
        End If
        FAKTURA.Zpusobuhrady = NTS(data.ZPUSOBUHRADY)
        FAKTURA.SDPH = data.BUDEPLATIT
        If Not FakultativniZvlast Then
            ' One FAKDETAIL per returned row, limited to the client, the Prvniho..Posledniho range
            ' and the action group key; no rows gives an invoice without lines.
            Dim myPlatby As ISingleResult(Of SpSeznamUkonuNaStvrzenceResult) = myContext.SpSeznamUkonuNaStvrzence(data.ID, Prvniho(mesic), Posledniho(mesic), CInt(SkupinaUkonu.Key))
            For Each item As SpSeznamUkonuNaStvrzenceResult In myPlatby
                Dim FAKDETAIL As New FAKDETAIL
                FAKDETAIL.POPIS = item.NAZEV
                FAKDETAIL.POCET = item.POCETX
                ' Unit price and total go into both the BEZDPH and SDPH pairs, so each line
                ' carries identical amounts in both columns.
                FAKDETAIL.BEZDPH1 = item.CENAX
                FAKDETAIL.BEZDPH = item.CELKEM
                FAKDETAIL.SDPH1 = item.CENAX
                FAKDETAIL.SDPH = item.CELKEM
                FAKDETAIL.JEDNOTKA = item.JEDNOTKA_NA_STVRZENCE
                FAKTURA.FAKDETAILs.Add(FAKDETAIL)
            Next
        Else
            ' Same mapping as above, but this procedure also supplies TYP for each row.
            Dim myPlatby As ISingleResult(Of SpSeznamUkonuNaStvrzence_FAKTULTATIVNI_ZVLASTResult) = myContext.SpSeznamUkonuNaStvrzence_FAKTULTATIVNI_ZVLAST(data.ID, Prvniho(mesic), Posledniho(mesic), CInt(SkupinaUkonu.Key))
            For Each item As SpSeznamUkonuNaStvrzence_FAKTULTATIVNI_ZVLASTResult In myPlatby
                Dim FAKDETAIL As New FAKDETAIL
                FAKDETAIL.POPIS = item.NAZEV
                FAKDETAIL.POCET = item.POCETX
                FAKDETAIL.BEZDPH1 = item.CENAX
                FAKDETAIL.BEZDPH = item.CELKEM
                FAKDETAIL.SDPH1 = item.CENAX
                FAKDETAIL.SDPH = item.CELKEM
                FAKDETAIL.JEDNOTKA = item.JEDNOTKA_NA_STVRZENCE
                ' Only this path fills FAKULTATIVNISLOVY; lines from the other procedure leave it
                ' at the FAKDETAIL default.
                FAKDETAIL.FAKULTATIVNISLOVY = item.TYP
                FAKTURA.FAKDETAILs.Add(FAKDETAIL)
            Next

        End If

        Return FAKTURA
    End Function

    ''' <summary>
    ''' Builds the invoice from a linked-payment row with the same steps as FakturaUhradaKlasicky,
    ''' additionally setting OPRIJMENI; KS is assigned after NahradVSSS, which does not read it.
    ''' </summary>
    Public Function FakturaUhradaSpojeny(data As SpPS9BeginSpojenaPlatbaResult, mesic As Date, SkupinaUkonu As KeyValuePair(Of Integer, String), JenVyuctovani As Boolean, Duskutecneni As Date, Optional FakultativniZvlast As Boolean = False) As FAKTURA
        Dim FAKTURA As New FAKTURA
        FAKTURA.MesicRok = mesic.ToString("MMyy")
        FAKTURA.DNAZEV = myConfig.fnazev
        FAKTURA.DPRIJMENI = myConfig.fprijmeni
        FAKTURA.DJMENO = myConfig.fjmeno
        FAKTURA.DULICE = myConfig.fulice
        FAKTURA.DPSC = myConfig.fpsc
        FAKTURA.DMESTO = myConfig.fmesto
        FAKTURA.DICO = myConfig.fico
        FAKTURA.DDIC = myConfig.fdic
        FAKTURA.DBANKA = myConfig.fbanka
        FAKTURA.DUCET = myConfig.fucet
        Dim myKlient As KLIENT = FindKlient(data.ID, myContext)
        FAKTURA.ID = myKlient.ID
        FAKTURA.OSCIS = If(myKlient.OSCIS.HasValue, myKlient.OSCIS.ToString, "")
        FAKTURA.RODNE = myKlient.RODNE
        FAKTURA.OKRSEK = myKlient.OKRSEK
        FAKTURA.IDTRASY = IIf(myKlient.TRASAVS.HasValue, myKlient.TRASAVS, 0)

        If myKlient.TITUL <> "" Then
            FAKTURA.ONAZEV = String.Format("{0} {1} {2}", myKlient.TITUL, data.PRIJMENI, data.JMENO)
        Else : FAKTURA.ONAZEV = data.PRAJM
        End If
        FAKTURA.OPRIJMENI = data.PRIJMENI
        FAKTURA.OULICE = data.ULICE
        FAKTURA.OPSC = data.PSC
        FAKTURA.OMESTO = data.MESTO

        If JenVyuctovani Then
            FAKTURA.Zneni = "Provedené úkony v měsíci " & Prvniho(mesic).ToString("MMMM yyyy")
            NahradVSSS(FAKTURA, Prvniho(mesic), myContext)
        Else
            FAKTURA.Zneni = "Fakturujeme Vám za provedenou péči v měsíci " & Prvniho(mesic).ToString("MMMM yyyy")
            NahradVSSS(FAKTURA, Prvniho(mesic), myContext)
        End If
        FAKTURA.KS = myConfig.fks

        FAKTURA.DVYSTAVENI = Duskutecneni
        FAKTURA.DUSKUTECNENI = Duskutecneni
        FAKTURA.DSPLATNOSTI = DateAdd(DateInterval.Day, myUserSettings.fsplatnost, Duskutecneni)

        FAKTURA.Zpusobuhrady = NTS(data.ZPUSOBUHRADY)
        FAKTURA.SDPH = data.BUDEPLATIT
        If Not FakultativniZvlast Then
            ' Linked variant of the item procedure; lines are mapped exactly as in the
            ' single-client builder.
            Dim myPlatby As ISingleResult(Of SpSeznamSpojenychUkonuNaStvrzenceResult) = myContext.SpSeznamSpojenychUkonuNaStvrzence(data.ID, Prvniho(mesic), Posledniho(mesic), CInt(SkupinaUkonu.Key))
            For Each item As SpSeznamSpojenychUkonuNaStvrzenceResult In myPlatby
                Dim FAKDETAIL As New FAKDETAIL
                FAKDETAIL.POPIS = item.NAZEV
                FAKDETAIL.POCET = item.POCETX
                FAKDETAIL.BEZDPH1 = item.CENAX
                FAKDETAIL.BEZDPH = item.CELKEM
                FAKDETAIL.SDPH1 = item.CENAX
                FAKDETAIL.SDPH = item.CELKEM
                FAKDETAIL.JEDNOTKA = item.JEDNOTKA_NA_STVRZENCE
                FAKTURA.FAKDETAILs.Add(FAKDETAIL)
            Next

        Else
            ' Linked variant that also returns TYP, copied into FAKULTATIVNISLOVY below.
            Dim myPlatby As ISingleResult(Of SpSeznamSpojenychUkonuNaStvrzence_FAKTULTATIVNI_ZVLASTResult) = myContext.SpSeznamSpojenychUkonuNaStvrzence_FAKTULTATIVNI_ZVLAST(data.ID, Prvniho(mesic), Posledniho(mesic), CInt(SkupinaUkonu.Key))
            For Each item As SpSeznamSpojenychUkonuNaStvrzence_FAKTULTATIVNI_ZVLASTResult In myPlatby
                Dim FAKDETAIL As New FAKDETAIL
                FAKDETAIL.POPIS = item.NAZEV
                FAKDETAIL.POCET = item.POCETX
                FAKDETAIL.BEZDPH1 = item.CENAX
                FAKDETAIL.BEZDPH = item.CELKEM
                FAKDETAIL.SDPH1 = item.CENAX
                FAKDETAIL.SDPH = item.CELKEM
                FAKDETAIL.JEDNOTKA = item.JEDNOTKA_NA_STVRZENCE
                FAKDETAIL.FAKULTATIVNISLOVY = item.TYP
                FAKTURA.FAKDETAILs.Add(FAKDETAIL)
            Next
        End If
        Return FAKTURA
    End Function

    ''' <summary>
    ''' Builds from a SpPS9BeginSpojenaPlatbaDopreduResult row; item lines always come from
    ''' SpSeznamSpojenychUkonuNaStvrzenceDopredu and never get FAKULTATIVNISLOVY.
    ''' </summary>
    Public Function FakturaUhradaSpojenyDopredu(data As SpPS9BeginSpojenaPlatbaDopreduResult, mesic As Date, SkupinaUkonu As KeyValuePair(Of Integer, String), JenVyuctovani As Boolean, Duskutecneni As Date, Optional FakultativniZvlast As Boolean = False) As FAKTURA
        Dim FAKTURA As New FAKTURA
        FAKTURA.MesicRok = mesic.ToString("MMyy")
        FAKTURA.DNAZEV = myConfig.fnazev
        FAKTURA.DPRIJMENI = myConfig.fprijmeni
        FAKTURA.DJMENO = myConfig.fjmeno
        FAKTURA.DULICE = myConfig.fulice
        FAKTURA.DPSC = myConfig.fpsc
        FAKTURA.DMESTO = myConfig.fmesto
        FAKTURA.DICO = myConfig.fico
        FAKTURA.DDIC = myConfig.fdic
        FAKTURA.DBANKA = myConfig.fbanka
        FAKTURA.DUCET = myConfig.fucet
        Dim myKlient As KLIENT = FindKlient(data.ID, myContext)
        FAKTURA.ID = myKlient.ID
        FAKTURA.OSCIS = If(myKlient.OSCIS.HasValue, myKlient.OSCIS.ToString, "")
        FAKTURA.RODNE = myKlient.RODNE
        FAKTURA.OKRSEK = myKlient.OKRSEK
        FAKTURA.IDTRASY = IIf(myKlient.TRASAVS.HasValue, myKlient.TRASAVS, 0)

        If myKlient.TITUL <> "" Then
            FAKTURA.ONAZEV = String.Format("{0} {1} {2}", myKlient.TITUL, data.PRIJMENI, data.JMENO)
        Else : FAKTURA.ONAZEV = data.PRAJM
        End If
        FAKTURA.OPRIJMENI = data.PRIJMENI
        FAKTURA.OULICE = data.ULICE
        FAKTURA.OPSC = data.PSC
        FAKTURA.OMESTO = data.MESTO
        FAKTURA.KS = myConfig.fks

        FAKTURA.DVYSTAVENI = Duskutecneni
        FAKTURA.DUSKUTECNENI = Duskutecneni
        FAKTURA.DSPLATNOSTI = DateAdd(DateInterval.Day, myUserSettings.fsplatnost, Duskutecneni)

        If JenVyuctovani Then
            FAKTURA.Zneni = "Provedené úkony v měsíci " & Prvniho(mesic).ToString("MMMM yyyy")
            NahradVSSS(FAKTURA, Prvniho(mesic), myContext)
        Else
            FAKTURA.Zneni = "Fakturujeme Vám za provedenou péči v měsíci " & Prvniho(mesic).ToString("MMMM yyyy")
            NahradVSSS(FAKTURA, Prvniho(mesic), myContext)
        End If
        FAKTURA.Zpusobuhrady = NTS(data.ZPUSOBUHRADY)
        FAKTURA.SDPH = data.BUDEPLATIT

        ' Same month range and group key as the other builders, with a single procedure for all
        ' lines.
        Dim myPlatby As ISingleResult(Of SpSeznamSpojenychUkonuNaStvrzenceDopreduResult) = myContext.SpSeznamSpojenychUkonuNaStvrzenceDopredu(data.ID, Prvniho(mesic), Posledniho(mesic), CInt(SkupinaUkonu.Key))
        For Each item As SpSeznamSpojenychUkonuNaStvrzenceDopreduResult In myPlatby
            Dim FAKDETAIL As New FAKDETAIL
            FAKDETAIL.POPIS = item.NAZEV
            FAKDETAIL.POCET = item.POCETX
            FAKDETAIL.BEZDPH1 = item.CENAX
            FAKDETAIL.BEZDPH = item.CELKEM
            FAKDETAIL.SDPH1 = item.CENAX
            FAKDETAIL.SDPH = item.CELKEM
            FAKDETAIL.JEDNOTKA = item.JEDNOTKA_NA_STVRZENCE
            FAKTURA.FAKDETAILs.Add(FAKDETAIL)
        Next

        Return FAKTURA
    End Function
    ''' <summary>
    ''' Builds from a SpPS9BeginSpojenaPlatbaDopreduVratkaResult row with the same steps as the
    ''' Dopredu builder, taking lines from the Vratka item procedure.
    ''' </summary>
    Public Function FakturaUhradaSpojenyDopreduVratka(data As SpPS9BeginSpojenaPlatbaDopreduVratkaResult, mesic As Date, SkupinaUkonu As KeyValuePair(Of Integer, String), JenVyuctovani As Boolean, Duskutecneni As Date, Optional FakultativniZvlast As Boolean = False) As FAKTURA
        Dim FAKTURA As New FAKTURA
        FAKTURA.MesicRok = mesic.ToString("MMyy")
        FAKTURA.DNAZEV = myConfig.fnazev
        FAKTURA.DPRIJMENI = myConfig.fprijmeni
        FAKTURA.DJMENO = myConfig.fjmeno
        FAKTURA.DULICE = myConfig.fulice
        FAKTURA.DPSC = myConfig.fpsc
        FAKTURA.DMESTO = myConfig.fmesto
        FAKTURA.DICO = myConfig.fico
        FAKTURA.DDIC = myConfig.fdic
        FAKTURA.DBANKA = myConfig.fbanka
        FAKTURA.DUCET = myConfig.fucet
        Dim myKlient As KLIENT = FindKlient(data.ID, myContext)
        FAKTURA.ID = myKlient.ID
        FAKTURA.OSCIS = If(myKlient.OSCIS.HasValue, myKlient.OSCIS.ToString, "")
        FAKTURA.RODNE = myKlient.RODNE
        FAKTURA.OKRSEK = myKlient.OKRSEK
        FAKTURA.IDTRASY = IIf(myKlient.TRASAVS.HasValue, myKlient.TRASAVS, 0)

        If myKlient.TITUL <> "" Then
            FAKTURA.ONAZEV = String.Format("{0} {1} {2}", myKlient.TITUL, data.PRIJMENI, data.JMENO)
        Else : FAKTURA.ONAZEV = data.PRAJM
        End If
        FAKTURA.OPRIJMENI = data.PRIJMENI
        FAKTURA.OULICE = data.ULICE
        FAKTURA.OPSC = data.PSC
        FAKTURA.OMESTO = data.MESTO
        FAKTURA.KS = myConfig.fks

        FAKTURA.DVYSTAVENI = Duskutecneni
        FAKTURA.DUSKUTECNENI = Duskutecneni
        FAKTURA.DSPLATNOSTI = DateAdd(DateInterval.Day, myUserSettings.fsplatnost, Duskutecneni)

        If JenVyuctovani Then
            FAKTURA.Zneni = "Provedené úkony v měsíci " & Prvniho(mesic).ToString("MMMM yyyy")
            NahradVSSS(FAKTURA, Prvniho(mesic), myContext)
        Else
            FAKTURA.Zneni = "Fakturujeme Vám za provedenou péči v měsíci " & Prvniho(mesic).ToString("MMMM yyyy")
            NahradVSSS(FAKTURA, Prvniho(mesic), myContext)
        End If
        FAKTURA.Zpusobuhrady = NTS(data.ZPUSOBUHRADY)
        FAKTURA.SDPH = data.BUDEPLATIT

        ' One FAKDETAIL per row; an empty result leaves the invoice without lines.
        Dim myPlatby As ISingleResult(Of SpSeznamSpojenychUkonuNaStvrzenceDopreduVratkaResult) = myContext.SpSeznamSpojenychUkonuNaStvrzenceDopreduVratka(data.ID, Prvniho(mesic), Posledniho(mesic), CInt(SkupinaUkonu.Key))
        For Each item As SpSeznamSpojenychUkonuNaStvrzenceDopreduVratkaResult In myPlatby
            Dim FAKDETAIL As New FAKDETAIL
            FAKDETAIL.POPIS = item.NAZEV
            FAKDETAIL.POCET = item.POCETX
            FAKDETAIL.BEZDPH1 = item.CENAX
            FAKDETAIL.BEZDPH = item.CELKEM
            FAKDETAIL.SDPH1 = item.CENAX
            FAKDETAIL.SDPH = item.CELKEM
            FAKDETAIL.JEDNOTKA = item.JEDNOTKA_NA_STVRZENCE
            FAKTURA.FAKDETAILs.Add(FAKDETAIL)
        Next

        Return FAKTURA
    End Function

    ''' <summary>
    ''' Fills in VS and SS by expanding tokens in templates, then stores the VS through a procedure;
    ''' changes go to the same FAKTURA object the caller holds.
    ''' </summary>
    Private Sub NahradVSSS(ByRef myFaktura As FAKTURA, Prvniho As Date, myContext As DDataContext)
        ' The invoice's current symbol is joined with the configured template; & yields a string
        ' even when both parts are Nothing, so VS and SS are never Nothing here.
        Dim VS As String = myFaktura.VS & myConfig.VsFaktury
        Dim SS As String = myFaktura.SS & myConfig.SSFaktury
        ' Any failure in this block is passed on to the caller, so the prefix and the write-back
        ' below do not run.
        Try
            ' yyyy is replaced before yy so a four-digit token is not split into two two-digit
            ' years; replacement is case-sensitive, so only lowercase mm is taken as the month.
            VS = Replace(VS, "yyyy", Prvniho.ToString("yyyy"))
            VS = Replace(VS, "yy", Prvniho.ToString("yy"))
            VS = Replace(VS, "mm", Prvniho.ToString("MM"))
            ' OC becomes the client's OSCIS text, e.g. template "yymmOC" with OSCIS 57 ends in 57.
            VS = Replace(VS, "OC", myFaktura.OSCIS.ToString())
            ' OK is only looked up via Udaj when the token is present, avoiding the lookup for
            ' templates without it.
            If Not String.IsNullOrEmpty(VS) AndAlso VS.Contains("OK") Then VS = Replace(VS, "OK", NTS(Udaj(myFaktura.OKRSEK, "CISLO", "OKRSEK")))
            ' RA and RB are expanded only for Typ K (ID passed first) or C (ID passed second);
            ' with any other Typ the letters stay in the symbol.
            If myFaktura.Typ = "K" Then
                If InStr(VS, "RA") > 0 Then VS = Replace(VS, "RA", NajdiRACislo(myFaktura.ID, 0, Prvniho, myContext))
                ' RB uses the same number through the 0000 format, which pads a numeric value to
                ' four digits, e.g. 42 becomes 0042.
                If InStr(VS, "RB") > 0 Then VS = Replace(VS, "RB", String.Format("{0:0000}", NajdiRACislo(myFaktura.ID, 0, Prvniho, myContext)))
            ElseIf myFaktura.Typ = "C" Then
                If InStr(VS, "RA") > 0 Then VS = Replace(VS, "RA", NajdiRACislo(0, myFaktura.ID, Prvniho, myContext))
                If InStr(VS, "RB") > 0 Then VS = Replace(VS, "RB", String.Format("{0:0000}", NajdiRACislo(0, myFaktura.ID, Prvniho, myContext)))
            End If
            ' SS goes through the same token rules as VS, in the same order.
            SS = Replace(SS, "yyyy", Prvniho.ToString("yyyy"))
            SS = Replace(SS, "yy", Prvniho.ToString("yy"))
            SS = Replace(SS, "mm", Prvniho.ToString("MM"))
            SS = Replace(SS, "OC", myFaktura.OSCIS.ToString())
            If Not String.IsNullOrEmpty(SS) Then
                If SS.Contains("OK") Then SS = Replace(SS, "OK", NTS(Udaj(myFaktura.OKRSEK, "CISLO", "OKRSEK")))
            End If
            If myFaktura.Typ = "K" Then
                If InStr(SS, "RA") > 0 Then SS = Replace(SS, "RA", NajdiRACislo(myFaktura.ID, 0, Prvniho, myContext))
                If InStr(SS, "RB") > 0 Then SS = Replace(SS, "RB", String.Format("{0:0000}", NajdiRACislo(myFaktura.ID, 0, Prvniho, myContext)))
            ElseIf myFaktura.Typ = "C" Then
                If InStr(SS, "RA") > 0 Then SS = Replace(SS, "RA", NajdiRACislo(0, myFaktura.ID, Prvniho, myContext))
                If InStr(SS, "RB") > 0 Then SS = Replace(SS, "RB", String.Format("{0:0000}", NajdiRACislo(0, myFaktura.ID, Prvniho, myContext)))
            End If
            ' Spaces, hyphens, dots and slashes are stripped from both symbols, e.g. "12-34/57"
            ' becomes "123457".
            Dim Zalomeni As String
            Zalomeni = VS
            Zalomeni = Replace(Zalomeni, " ", "")
            Zalomeni = Replace(Zalomeni, "-", "")
            Zalomeni = Replace(Zalomeni, ".", "")
            Zalomeni = Replace(Zalomeni, "/", "")
            VS = Zalomeni
            Zalomeni = SS

            Zalomeni = Replace(Zalomeni, " ", "")
            Zalomeni = Replace(Zalomeni, "-", "")
            Zalomeni = Replace(Zalomeni, ".", "")
            Zalomeni = Replace(Zalomeni, "/", "")
            SS = Zalomeni
        Catch ex As Exception
            Throw
        End Try

        ' A positive prefix is written in front as decimal text: prefix 9 and VS "123457" give
        ' "9123457"; zero or less leaves VS as is.
        If myConfig.PrefixFaktury > 0 Then
            myFaktura.VS = myConfig.PrefixFaktury.ToString & VS
        Else
            myFaktura.VS = VS
        End If
        ' The prefixed VS is stored for this ID and month, so it must be assigned to myFaktura
        ' before this call.
        myContext.SpRadaAktualizujVS(myFaktura.ID, 0, Prvniho, myFaktura.VS)
        ' SS is set on the invoice only; it is not part of the write-back above.
        myFaktura.SS = SS
    End Sub

End Class
