' Builds a composite report for one client. The constructor records the client and opens a data
' context. The ReportStart handler then fills every subreport placeholder before rendering. Each
' section runs its own stored procedure for that client. When a section returns no rows it gets an
' rptMegaBlankSub showing a hint on where that data is entered; otherwise it gets its dedicated
' subreport bound to the fetched rows. The basic-data section reuses this report's own DataSource,
' and the one context is shared by all queries and passed to the events subreport.
Partial Public Class rptMegaSestavaMain
    Inherits clsWelberioReport

    ''' <summary>
    ''' Client ID that filters every section query; set once in the constructor and never changed.
    ''' </summary>
    Private klientID As Integer
    ''' <summary>
    ''' Context created at construction and reused by every stored-procedure call in ReportStart, so
    ''' the report must be constructed before it starts.
    ''' </summary>
    Private myContext As DDataContext

    Sub New(ByVal klientID As Integer)
        InitializeComponent()

        Me.klientID = klientID
        ' Turns off the inherited muzuBarvitRadkyZprincipu setting for this report.
        Me.muzuBarvitRadkyZprincipu = False
        Me.myContext = GetContext(True)

    End Sub

    Private Sub rptMegaSestavaMain_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' The basic-data subreport has no query of its own and is bound to the same DataSource as
        ' this report, so whatever the caller assigns there drives this section.
        Me.rptZaklUdaje.Report = New rptMegaZaklUdajeSub
        Me.rptZaklUdaje.Report.DataSource = Me.DataSource


        ' ToList runs the procedure once, so the Count check and the bound subreport see the same
        ' rows. Every section below repeats this fetch, check and bind pattern.
        Dim LPP = myContext.SpPrintMegaSestavaKlientPP(Me.klientID).ToList

        If LPP.Count = 0 Then
            Me.rptPP.Report = New rptMegaBlankSub("[Klient nemá nastavené žádné příspěvky na péči. Příspěvky lze nastavit v kartě klienta na záložce PnP.]")
        Else
            Me.rptPP.Report = New rptMegaPPSub
            Me.rptPP.Report.DataSource = LPP
        End If


        Dim LADL = myContext.SpPrintMegaSestavaKlientADL(Me.klientID).ToList

        If LADL.Count = 0 Then
            Me.rptADL.Report = New rptMegaBlankSub("[Klient nemá nastavené žádné testy soběstačnosti (ADL). Testy lze vytvářet v agendě Testů soběstačností. Agendu najdete v nabídce: Kartotéky / Testy soběstačnosti.]")
        Else
            Me.rptADL.Report = New rptMegaADLSub
            Me.rptADL.Report.DataSource = LADL
        End If

        Dim LIADL = myContext.SpPrintMegaSestavaKlientIADL(Me.klientID).ToList

        If LIADL.Count = 0 Then
            Me.rptIADL.Report = New rptMegaBlankSub("[Klient nemá nastavené žádné testy soběstačnosti (IADL). Testy lze vytvářet v agendě Testů soběstačností. Agendu najdete v nabídce: Kartotéky / Testy soběstačnosti.]")
        Else
            Me.rptIADL.Report = New rptMegaIADLSub
            Me.rptIADL.Report.DataSource = LIADL
        End If

        Dim LUkony = myContext.SpPrintMegaSestavaKlientUkony(Me.klientID).ToList

        If LUkony.Count = 0 Then
            Me.rptUkony.Report = New rptMegaBlankSub("[Klient nemá platnou smlouvu. Smlouvy lze vytvářet v kartě klienta na záložce Smlouvy.]")
        Else
            Me.rptUkony.Report = New rptMegaUkonySub
            Me.rptUkony.Report.DataSource = LUkony
        End If

        Dim LUkonyHist = myContext.SpPrintMegaSestavaKlientUkonyHistoricke(Me.klientID).ToList

        If LUkonyHist.Count = 0 Then
            Me.rptUkonyHist.Report = New rptMegaBlankSub("[Klient nemá žádnou historickou smlouvu. Smlouvy lze vytvářet v kartě klienta na záložce Smlouvy.]")
        Else
            Me.rptUkonyHist.Report = New rptMegaUkonyHistSub
            Me.rptUkonyHist.Report.DataSource = LUkonyHist
        End If

        Dim LKontrola = myContext.SpPrintMegaSestavaKlientKontrola(Me.klientID).ToList

        ' Unlike the other sections, emptiness here is decided by POCET in the first returned row
        ' rather than by the row count, so this relies on the procedure always returning at least
        ' one row. For example, a single row with POCET 0 gives the blank placeholder; otherwise
        ' those same check rows become the records subreport's data.
        If LKontrola.FirstOrDefault.POCET = 0 Then
            Me.rptZaznamy.Report = New rptMegaBlankSub("[Klient nemá žádné záznamy. Záznamy lze vytvářet v kartě klienta na záložce Záznamy.]")
        Else
            Me.rptZaznamy.Report = New rptMegaZaznamySub
            Me.rptZaznamy.Report.DataSource = LKontrola
        End If


        Dim LKontakty = myContext.SpPrintMegaSestavaKlientKontakty(Me.klientID).ToList

        If LKontakty.Count = 0 Then
            Me.rptKontakty.Report = New rptMegaBlankSub("[Klient nemá žádné kontakty. Kontakty na klienta lze vytvářet v kartě klienta na záložce Kontakty.]")
        Else
            Me.rptKontakty.Report = New rptMegaKontakty
            Me.rptKontakty.Report.DataSource = LKontakty
        End If


        Dim LIPP = myContext.SpPrintMegaSestavaKlientIPP(Me.klientID).ToList

        If LIPP.Count = 0 Then
            Me.rptIPP.Report = New rptMegaBlankSub("[Klient nemá žádné plány. Individuální plány klienta lze vytvářet v kartě klienta na záložce IPP.]")
        Else
            Me.rptIPP.Report = New rptMegaIPPSub
            Me.rptIPP.Report.DataSource = LIPP
        End If

        Dim LDokumenty = myContext.SpPrintMegaSestavaKlientDokumenty(Me.klientID).ToList

        If LDokumenty.Count = 0 Then
            Me.rptDokumenty.Report = New rptMegaBlankSub("[Klient nemá žádné evidované dokumenty. Dokumenty z počítače lze klientovi vkládat v kartě klienta na záložce Dokumenty.]")
        Else
            Me.rptDokumenty.Report = New rptMegaDokumentySub
            Me.rptDokumenty.Report.DataSource = LDokumenty
        End If

        ' Events are the only query also filtered by the current user name. Their subreport also
        ' receives the shared context and the client ID through its constructor.
        Dim user = UserName()
        Dim LUdalosti = myContext.SpPrintMegaSestavaKlientUdalosti(Me.klientID, user).ToList

        If LUdalosti.Count = 0 Then
            Me.rptUdalosti.Report = New rptMegaBlankSub("[Klient nemá žádné naplánované události. Události lze vytvořit přímo v kartě klienta na záložce Události NEBO v nabídce Soubor / Události.]")
        Else
            Me.rptUdalosti.Report = New rptMegaUdalostiSub(myContext, Me.klientID)
            Me.rptUdalosti.Report.DataSource = LUdalosti
        End If

        ' The placeholder text covers two cases, no care at all or care with no creating worker,
        ' because the procedure returns nothing in either.
        Dim LPracovnici = myContext.SpPrintMegaSestavaKlientPecePracovnici(Me.klientID).ToList

        If LPracovnici.Count = 0 Then
            Me.rptPracovnici.Report = New rptMegaBlankSub("[Klient nemá žádnou péči nebo nemá pracovníka, který mu péči vytvořil. Péči vytvoříte v agendě Péče, kterou najdete v nabídce Kartotéky / Péče.]")
        Else
            Me.rptPracovnici.Report = New rptMegaPracovniciSub
            Me.rptPracovnici.Report.DataSource = LPracovnici
        End If

        Dim LPece = myContext.SpPrintMegaSestavaKlientPece(Me.klientID).ToList

        If LPece.Count = 0 Then
            Me.rptPece.Report = New rptMegaBlankSub("[Klient nemá žádnou péči. Péči vytvoříte v agendě Péče, kterou najdete v nabídce Kartotéky / Péče.]")
        Else
            Me.rptPece.Report = New rptMegaPeceSub
            Me.rptPece.Report.DataSource = LPece
        End If

        ' The monthly care section shows the same empty message as the care section above, because
        ' both describe missing care records.
        Dim LPeceMesic = myContext.SpPrintMegaSestavaKlientPeceMesic(Me.klientID).ToList

        If LPeceMesic.Count = 0 Then
            Me.rptPeceMesic.Report = New rptMegaBlankSub("[Klient nemá žádnou péči. Péči vytvoříte v agendě Péče, kterou najdete v nabídce Kartotéky / Péče.]")
        Else
            Me.rptPeceMesic.Report = New rptMegaPeceMesicSub
            Me.rptPeceMesic.Report.DataSource = LPeceMesic
        End If


    End Sub

End Class
