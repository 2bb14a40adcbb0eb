' Configures this form for one agenda chosen from TypAgendy, so a single window can serve many
' record lists. The Agenda property is the single entry point: its setter makes sure a context
' exists, hands the agenda to the grdTabulka grid, stores it in _agenda and then adjusts the
' window icon, the top panel and the toolbar buttons. Each branch sets only the controls it names,
' so anything it leaves alone keeps the state it had from the designer or from an earlier
' assignment. Agendas that need a period or extra actions keep panTop showing; most plain lists
' hide it.
Partial Public Class frmBeginKlient2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reading returns the stored _agenda. Writing is what reconfigures the form, so callers should
    ''' assign it before showing the form and should not rely on a second assignment to undo
    ''' settings made by the first.
    ''' </summary>
    Public Property Agenda() As TypAgendy
        Get
            Return _agenda
        End Get
        Set(ByVal value As TypAgendy)
            ' The context is fetched with GetContext(False) only while myContext is Nothing, so an
            ' existing context is kept and only the first assignment creates one.
            If myContext Is Nothing Then myContext = GetContext(False)
            ' The grid receives the new agenda before _agenda is updated and before any control is
            ' adjusted.
            grdTabulka.Agenda = value

            _agenda = value
            ' Select Case runs exactly one matching branch and never falls through; there is no
            ' Case Else, so an agenda not listed here changes nothing beyond the grid and _agenda.
            Select Case _agenda

                ' Most branches follow the same pattern: pick an icon and hide panTop. They differ
                ' only in which resource icon they use.
                Case TypAgendy.Zavislost
                    Me.Icon = My.Resources.klienti_ikona
                    Me.panTop.Visible = False
                Case TypAgendy.KategorieUkonu
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.IPP
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.Dokumenty
                    Me.Icon = My.Resources.dokumenty_ikona
                    Me.panTop.Visible = False
                Case TypAgendy.UkonyMimoEvid
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.Sklady
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.PolozkySkladu
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.Zapujcky
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.Vydejky
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.Prijemky
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.Tankovani
                    Me.Icon = My.Resources.tankovani_ikona
                    Me.panTop.Visible = False
                Case TypAgendy.Paliva
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.Auta
                    Me.Icon = My.Resources.auto_ikona
                    Me.panTop.Visible = False
                Case TypAgendy.Prispevovatele
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.ZivMinVyziva
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.ZivMinDomacnost
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.PlatyPracovniku
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.ZdrojKontaktu
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.Pokladny
                    Me.Icon = My.Resources.pokladna_ikona
                    Me.panTop.Visible = False
                Case TypAgendy.Svatky
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.Funkce
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.DuvodyUkonceni
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.Lekari
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.Diety
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.Pohyblivost
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.VelikostiBytu
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.TypyBytu
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.Duchody
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.Klice
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.ZpusobyPlaceni
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.ObecniUrady
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.OsobniCile
                    Me.Icon = My.Resources.hlavni_ikona_aplikace
                    Me.panTop.Visible = False
                Case TypAgendy.SkupinyUkonu
                    Me.Icon = My.Resources.skupiny_ikona
                    Me.panTop.Visible = False
                Case TypAgendy.Okrsky
                    Me.Icon = My.Resources.okrsek_ikona
                    Me.panTop.Visible = False
                Case TypAgendy.Pracoviste
                    Me.Icon = My.Resources.pracoviste_ikona
                    Me.panTop.Visible = False
                ' Four agendas share one branch and therefore get the same tree icon and hidden
                ' panel.
                Case TypAgendy.KSS, TypAgendy.KSS_ZpusobyPodpory, TypAgendy.KSS_Rizika, TypAgendy.KSS_Pomucky
                    Me.Icon = My.Resources.tree_ikona
                    Me.panTop.Visible = False

                Case TypAgendy.VzdelavaciAktivita
                    Me.Icon = My.Resources.vzdelavani_ikona
                    Me.panTop.Visible = False
                ' Besides hiding the panel, this branch disables New, Filter, Print and Delete,
                ' leaving Open as the only enabled command among those named here.
                Case TypAgendy.CiloveSkupiny
                    Me.Icon = My.Resources.klienti_ikona
                    Me.panTop.Visible = False
                    Me.cmdNovy.Enabled = False
                    Me.cmdFiltr.Enabled = False
                    Me.cmdTisk.Enabled = False
                    Me.cmdOdstranit.Enabled = False
                Case TypAgendy.Ukony
                    Me.Icon = My.Resources.ukony_ikona
                    Me.panTop.Visible = False
                ' Disables New, Open, Print and Delete; Filter is not touched, so it stays enabled
                ' if it was enabled before.
                Case TypAgendy.HistoriePrihlaseni
                    Me.Icon = My.Resources.login_ikona
                    Me.panTop.Visible = False
                    Me.cmdNovy.Enabled = False
                    Me.cmdOtevrit.Enabled = False
                    Me.cmdTisk.Enabled = False
                    Me.cmdOdstranit.Enabled = False
                ' Print and record history get the same icon and the same four disabled commands
                ' as login history.
                Case TypAgendy.HistorieTisku, TypAgendy.HistorieZaznamu
                    Me.Icon = My.Resources.login_ikona
                    Me.panTop.Visible = False
                    Me.cmdNovy.Enabled = False
                    Me.cmdOtevrit.Enabled = False
                    Me.cmdTisk.Enabled = False
                    Me.cmdOdstranit.Enabled = False
                ' Clients and Contacts hide the three prescribe/assume buttons as well as the top
                ' panel, even though these buttons are only shown by other branches.
                Case TypAgendy.Klienti
                    Me.Icon = My.Resources.klienti_ikona
                    Me.btnPredepsat.Visible = False
                    Me.btnPredpokladatVsePece.Visible = False
                    Me.btnPredpokladatVseObedy.Visible = False
                    Me.panTop.Visible = False
                Case TypAgendy.Kontakty
                    Me.Icon = My.Resources.klienti_ikona
                    Me.btnPredepsat.Visible = False
                    Me.btnPredpokladatVsePece.Visible = False
                    Me.btnPredpokladatVseObedy.Visible = False
                    Me.panTop.Visible = False

                Case TypAgendy.Pracovnici
                    Me.Icon = My.Resources.pracovnik_ikona
                    Me.panTop.Visible = False
                ' Unlike most branches, this one leaves panTop visible and shows the month
                ' selector ctlMesic on it.
                Case TypAgendy.Smeny
                    Me.Icon = My.Resources.smeny
                    Me.ctlMesic.Visible = True
                    Me.btnPredepsat.Visible = False
                    Me.btnPredpokladatVsePece.Visible = False
                    Me.btnPredpokladatVseObedy.Visible = False
                ' Same icon as the shift agenda, but the panel is hidden, so the month selector is
                ' not offered here.
                Case TypAgendy.SmenyZamek
                    Me.Icon = My.Resources.smeny
                    Me.btnPredepsat.Visible = False
                    Me.btnPredpokladatVsePece.Visible = False
                    Me.btnPredpokladatVseObedy.Visible = False
                    Me.panTop.Visible = False
                ' Keeps panTop visible and shows the date selector ctlDatum instead of the month
                ' selector.
                Case TypAgendy.PlanKlienti
                    Me.Icon = My.Resources.smeny
                    Me.ctlDatum.Visible = True
                    Me.btnPredepsat.Visible = False
                    Me.btnPredpokladatVsePece.Visible = False
                    Me.btnPredpokladatVseObedy.Visible = False
                Case TypAgendy.Civilisti
                    Me.Icon = My.Resources.civilista_ikona
                    Me.panTop.Visible = False
                Case TypAgendy.Cisobeda
                    Me.Icon = My.Resources.civilista_ikona
                    Me.panTop.Visible = False
                Case TypAgendy.KnihaDPS
                    Me.Icon = My.Resources.dps_ikona
                    Me.panTop.Visible = False
                Case TypAgendy.Kontroly
                    Me.Icon = My.Resources.kontrola_ikona
                    Me.panTop.Visible = False
                Case TypAgendy.KontrolyTexty
                    Me.Icon = My.Resources.kontrola_ikona
                    Me.panTop.Visible = False
                ' Keeps the panel visible and shows the route organiser button; Filter is disabled
                ' for this agenda.
                Case TypAgendy.Trasy
                    Me.Icon = My.Resources.auto_ikona
                    Me.btnOrganizatorTras.Visible = True
                    Me.cmdFiltr.Enabled = False
                    Me.btnPredepsat.Visible = False
                    Me.btnPredpokladatVsePece.Visible = False
                    Me.btnPredpokladatVseObedy.Visible = False
                Case TypAgendy.Setreni
                    Me.Icon = My.Resources.setreni_ikona
                    Me.panTop.Visible = False
                ' Shows the buttons for assuming all lunches, marking the payment method and
                ' prescribing, plus the month selector. New and Delete are disabled.
                Case TypAgendy.Obedy
                    Me.Icon = My.Resources.jidlo_ikona
                    Me.btnPredpokladatVseObedy.Visible = True
                    Me.btnOznacitZpusobUhrady.Visible = True
                    Me.btnPredepsat.Visible = True

                    Me.btnPredpokladatVsePece.Visible = False
                    Me.cmdNovy.Enabled = False
                    Me.cmdOdstranit.Enabled = False
                    Me.ctlMesic.Visible = True
                ' Mirror of the lunch branch for care: only the assume-all-care button is shown.
                ' btnPeceCiUhrady is revealed and turned into a payments button.
                Case TypAgendy.Pece2023
                    Me.Icon = My.Resources.pece_ikona
                    Me.btnPredpokladatVsePece.Visible = True
                    Me.btnPredpokladatVseObedy.Visible = False
                    Me.btnPeceCiUhrady.Visible = True
                    ' The same button is relabelled per agenda: here it reads Úhrady with the
                    ' money image, while the payment branches below set it to Péče with the care
                    ' image. Its text and image therefore reflect whichever of those branches ran
                    ' last.
                    Me.btnPeceCiUhrady.Text = "Úhrady..."
                    Me.btnPeceCiUhrady.Image = My.Resources.prachy16x16
                    Me.cmdNovy.Enabled = False
                    Me.cmdOdstranit.Enabled = False
                    Me.btnPredepsat.Visible = False
                    Me.ctlMesic.Visible = True
                ' Filter is explicitly enabled here, which matters only if an earlier assignment
                ' disabled it.
                Case TypAgendy.Smlouvy
                    Me.Icon = My.Resources.smlouva_ikona
                    Me.cmdFiltr.Enabled = True
                    Me.panTop.Visible = False
                ' Contract tasks allow filtering but disable New and Delete, so rows can be
                ' browsed and opened but not added or removed from this list.
                Case TypAgendy.UkonySmlouvy
                    Me.Icon = My.Resources.ukony_ikona
                    Me.cmdFiltr.Enabled = True
                    Me.cmdNovy.Enabled = False
                    Me.cmdOdstranit.Enabled = False
                    Me.panTop.Visible = False
                ' The all-clients cash view keeps panTop and shows both the sort combo
                ' cmbRaditPokladnu and the month selector.
                Case TypAgendy.Pokladna_VsichniKlienti

                    Me.Icon = My.Resources.pokladna
                    Me.btnPredepsat.Visible = False
                    Me.btnPredpokladatVseObedy.Visible = False
                    Me.btnPredpokladatVsePece.Visible = False
                    Me.cmbRaditPokladnu.Visible = True
                    ' Places the month selector just left of the sort combo with a 5-pixel gap.
                    ' For example, a combo at Left 400 and a selector 150 wide give 400 - 5 - 150
                    ' = 245. The combo must already be in its final position for this to line up.
                    Me.ctlMesic.Left = Me.cmbRaditPokladnu.Left - 5 - Me.ctlMesic.Width
                    Me.ctlMesic.Visible = True

                ' The single-client cash view uses the same icon but hides the panel, so neither
                ' the sort combo nor the month selector is shown.
                Case TypAgendy.Pokladna_JedenKlient
                    Me.Icon = My.Resources.pokladna
                    Me.panTop.Visible = False

                ' All four payment variants share one configuration: payment-method and prescribe
                ' buttons, the month selector, and btnPeceCiUhrady relabelled for care.
                Case TypAgendy.Platba_Klasicky, TypAgendy.Platba_Spojeny, TypAgendy.Platba_Spojeny_Dopredu, TypAgendy.Platba_Spojeny_Dopredu_Vratka
                    Me.Icon = My.Resources.prachy_ikona
                    Me.btnOznacitZpusobUhrady.Visible = True
                    Me.btnPredepsat.Visible = True

                    Me.btnPredpokladatVseObedy.Visible = False
                    Me.btnPredpokladatVsePece.Visible = False
                    Me.btnPeceCiUhrady.Visible = True

                    Me.ctlMesic.Visible = True
                    Me.btnPeceCiUhrady.Text = "Péče..."
                    Me.btnPeceCiUhrady.Image = My.Resources.pece16x16
                ' Only hides one button; the icon and panTop are left exactly as they were.
                Case TypAgendy.Uzivatele
                    Me.btnPredpokladatVseObedy.Visible = False
                ' This branch has no statements, so these agendas deliberately match here and
                ' change nothing beyond the grid and _agenda. The designer state, including icon
                ' and panel, stays in effect.
                Case TypAgendy.KontrolyDokumenty, TypAgendy.Pece, TypAgendy.Klienti_Smlouvy, TypAgendy.Klienti_Zavislost, TypAgendy.Klienti_Kontrola, TypAgendy.Klienti_Kontakty, TypAgendy.Klienti_IPP, TypAgendy.Klienti_Udalosti, TypAgendy.Klienti_Dokumenty, TypAgendy.Klienti_Zapujcky, TypAgendy.Klienti_Zamky, TypAgendy.Pracovnici_Dokumenty, TypAgendy.Pracovnici_Udalosti, TypAgendy.MsgUdalosti

                ' The four lock agendas below are configured identically: user-management icon,
                ' Filter disabled and the panel hidden.
                Case TypAgendy.Zamky
                    Me.Icon = My.Resources.spravauzivatelu_ikona
                    Me.cmdFiltr.Enabled = False
                    Me.panTop.Visible = False
                Case TypAgendy.ZamkyKlienti
                    Me.Icon = My.Resources.spravauzivatelu_ikona
                    Me.cmdFiltr.Enabled = False
                    Me.panTop.Visible = False
                Case TypAgendy.ZamkyKontroly
                    Me.Icon = My.Resources.spravauzivatelu_ikona
                    Me.cmdFiltr.Enabled = False
                    Me.panTop.Visible = False
                Case TypAgendy.ZamkyIPP
                    Me.Icon = My.Resources.spravauzivatelu_ikona
                    Me.cmdFiltr.Enabled = False
                    Me.panTop.Visible = False
                ' Self-sufficiency tests and complaints, like the remaining plain lists, only set
                ' their own icon and hide the top panel.
                Case TypAgendy.TestySobestacnosti
                    Me.Icon = My.Resources.checklist_ikona
                    Me.panTop.Visible = False
                Case TypAgendy.Stiznosti
                    Me.Icon = My.Resources.stiznost
                    Me.panTop.Visible = False

            End Select
        End Set
    End Property

End Class
