' Handles the New button of the main table: it first saves the grid layout, then branches on the
' current Agenda and starts creating a record of that kind. Most branches open an editor with ID 0
' (an empty string for users). Several first ask the user to pick a client in frmSearchKlient2,
' filled from KlientiCache, and pass the pick on to the editor. Contracts are created and saved in
' myContext before their editor opens, the cash desk editor is seeded from the current Filtr, and
' a few agendas show a context menu or a message instead of a form.
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGauges.Win.Gauges.Circular
Imports DevExpress.XtraTreeList.Menu
Partial Public Class frmBeginKlient2
    Inherits System.Windows.Forms.Form

#Region "CMD Novy"


    ''' <summary>
    ''' Volá se přes Handles.
    ''' </summary>
    Private Sub cmdNovy_Click(sender As Object, e As EventArgs) Handles cmdNovy.Click
        ' Runs before the Select for every agenda, so the layout is stored even when the chosen
        ' branch does nothing or leaves early through Exit Sub.
        UlozLayoutDB()
        Select Case Agenda
            Case TypAgendy.Uzivatele
                Dim frm As New frmUzivatel
                ' The user editor takes its ID as a string, so a new user is marked by an empty
                ' string rather than 0.
                frm.ID = ""
                frm.Show()

            Case TypAgendy.Klienti
                ZobrazNovehoKlienta()


            Case TypAgendy.Kontakty
                ' frmTabulka2_Deactivate is called directly, with Nothing for both arguments,
                ' before the search dialog opens. The Zavislost and ZamkyKlienti branches pick a
                ' client without this call.
                Call frmTabulka2_Deactivate(Nothing, Nothing)
                Dim frmSearch As New frmSearchKlient2
                ' The list offered for picking comes from KlientiCache.GetList, not from
                ' myContext.
                frmSearch.VlastniDataSource = KlientiCache.GetList
                ' DialogResult and Vysledek are read from the search form after this call returns.
                frmSearch.ShowDialog("Zvolte klienta pro vytvoření Kontaktu")
                ' Any result other than Cancel continues, so a dialog closed with OK, or with any
                ' other non-Cancel result, opens a contact editor bound to frmSearch.Vysledek.
                If frmSearch.DialogResult <> Windows.Forms.DialogResult.Cancel Then
                    Dim frm As New frmKontakt
                    frm.ID = 0
                    frm.Klient = frmSearch.Vysledek
                    frm.Show()
                End If

            Case TypAgendy.KnihaDPS
                ' Referencing the form class by name uses its VB default instance. Repeated clicks
                ' therefore reset and show one shared frmKnihaDPS instead of creating a new
                ' window, and the same holds for frmKontrola, frmTrasa, frmSmlouva, frmPokladna
                ' and the other forms used this way.
                frmKnihaDPS.ID = 0
                frmKnihaDPS.Show()

            Case TypAgendy.Kontroly
                Call frmTabulka2_Deactivate(Nothing, Nothing)
                frmKontrola.ID = 0
                frmKontrola.Show()

            Case TypAgendy.KontrolyTexty
                frmKontrolaText.ID = 0
                frmKontrolaText.Show()

            ' KontrolyDokumenty has an empty body and does not fall into the Trasy case below,
            ' because VB Case blocks never fall through. Every empty Case in this Select likewise
            ' ends the handler after only the layout save.
            Case TypAgendy.KontrolyDokumenty
            Case TypAgendy.Trasy
                frmTrasa.ID = 0
                frmTrasa.Show()
            Case TypAgendy.Setreni
                frmSetreni2.ID = 0
                frmSetreni2.Show()
            Case TypAgendy.Obedy

            Case TypAgendy.Pece

            Case TypAgendy.Smlouvy
                Call frmTabulka2_Deactivate(Nothing, Nothing)
                Dim frmSearch As New frmSearchKlient2
                frmSearch.VlastniDataSource = KlientiCache.GetList
                frmSearch.ShowDialog("Zvolte klienta pro sestavení Smlouvy")
                If frmSearch.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub
                Dim r As New ROZHODNUTI
                ' The chosen client is looked up in myContext so that its two template fields can
                ' be copied onto the new decision returned by PrazdneRozhodnuti.
                Dim kl As KLIENT = FindKlient(frmSearch.Vysledek, myContext)
                r = PrazdneRozhodnuti(frmSearch.Vysledek, myContext)
                r.RSABLONARSABLONA = kl.RSABLONARSABLONA
                r.RSABLONA = kl.RSABLONA
                ' SetNew is called after the template fields are copied and before the save.
                r.SetNew()

                ' The new decision is written to the database before frmSmlouva opens. The editor
                ' then receives r.ID as read after this save, instead of the ID 0 that the other
                ' editors get.
                SaveToDB(myContext, True, False)

                frmSmlouva.ID = r.ID
                frmSmlouva.Show()


            Case TypAgendy.Pracovnici
                Dim frm As New frmPracovnik
                frm.ID = 0
                frm.Show()

            Case TypAgendy.Smeny
                ' Opens conSmeny anchored at the button's top-left corner, point (0, 0) in button
                ' coordinates, and creates no record itself.
                conSmeny.Show(cmdNovy, New Point(0, 0))
            Case TypAgendy.SmenyZamek
                Dim frm As New frmOdpracZamek
                frm.ID = 0
                frm.Show()
            Case TypAgendy.PlanKlienti

            Case TypAgendy.Pokladna_JedenKlient, TypAgendy.Pokladna_VsichniKlienti

                ' ID 0 is set for both cash desk agendas; only the field set next depends on which
                ' of the two is active.
                frmPokladna.ID = 0

                If Agenda = TypAgendy.Pokladna_VsichniKlienti Then
                    ' CType requires Filtr to hold a PokladnaFiltr here, or a
                    ' PokladnaFiltrJedenKlient in the other branch, and throws
                    ' InvalidCastException otherwise. prvniho is copied into Obdobi, and klientid
                    ' into Stravnik.
                    frmPokladna.Obdobi = CType(Filtr, PokladnaFiltr).prvniho
                ElseIf Agenda = TypAgendy.Pokladna_JedenKlient Then
                    frmPokladna.Stravnik = CType(Filtr, PokladnaFiltrJedenKlient).klientid
                End If
                frmPokladna.Show()


            Case TypAgendy.Platba_Klasicky

            Case TypAgendy.Platba_Spojeny

            Case TypAgendy.Platba_Spojeny_Dopredu

            Case TypAgendy.Platba_Spojeny_Dopredu_Vratka


            Case TypAgendy.Ukony
                Call frmTabulka2_Deactivate(Nothing, Nothing)
                frmUkon.ID = 0
                frmUkon.Show()


            Case TypAgendy.UkonySmlouvy

            Case TypAgendy.CiloveSkupiny

            Case TypAgendy.Zamky
                Call frmTabulka2_Deactivate(Nothing, Nothing)
                Dim frm As New frmZamek
                frm.ID = 0
                frm.Show()
            Case TypAgendy.ZamkyKlienti
                Dim frmSearch As New frmSearchKlient2
                frmSearch.VlastniDataSource = KlientiCache.GetList
                frmSearch.ShowDialog("Zvolte klienta pro vytvoření zámku péče")
                If frmSearch.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub

                Dim frm As New frmZamekKlient
                frm.ID = 0
                frm.Klient = frmSearch.Vysledek
                frm.Show()
            Case TypAgendy.ZamkyKontroly
                Dim frm As New frmZamekKontrola
                frm.ID = 0
                frm.Show()
            Case TypAgendy.ZamkyIPP
                Dim frm As New frmZamekIPP
                frm.ID = 0
                frm.Show()
            Case TypAgendy.TestySobestacnosti
                ' Like the shift and document agendas, this shows a context menu at the button's
                ' top-left corner instead of opening an editor.
                conHodnoceniSobestacnosti.Show(cmdNovy, New Point(0, 0))

            Case TypAgendy.Klienti_Smlouvy

            Case TypAgendy.Zavislost
                Dim frmSearch As New frmSearchKlient2
                frmSearch.VlastniDataSource = KlientiCache.GetList
                frmSearch.ShowDialog("Zvolte klienta pro vytvoření záznamu o příspěvku na péči.")
                If frmSearch.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub
                Dim frm As New frmZavislost
                frm.ID = 0
                frm.Klient = frmSearch.Vysledek
                frm.Show()

            Case TypAgendy.Klienti_Zavislost

            Case TypAgendy.Klienti_Kontrola

            Case TypAgendy.Klienti_Kontakty

            Case TypAgendy.Klienti_IPP

            Case TypAgendy.Klienti_Udalosti

            Case TypAgendy.Klienti_Dokumenty

            Case TypAgendy.Klienti_Zapujcky

            Case TypAgendy.Klienti_Zamky

            Case TypAgendy.Pracovnici_Dokumenty

            Case TypAgendy.Pracovnici_Udalosti

            Case TypAgendy.HistoriePrihlaseni

            Case TypAgendy.HistorieZaznamu

            Case TypAgendy.HistorieTisku

            Case TypAgendy.Stiznosti
                Dim frm As New frmStiznost
                frm.ID = 0
                frm.Show()
            Case TypAgendy.Civilisti
                Dim frm As New frmCivilista
                frm.ID = 0
                frm.Show()
            Case TypAgendy.Cisobeda
                Dim frm As New frmCisobeda
                frm.ID = 0
                frm.Show()
            Case TypAgendy.VzdelavaciAktivita
                ' Only this branch guards form creation. An exception from constructing or showing
                ' frmVzdelavani is reported through ChyboveHlaseni with its message, and the
                ' handler then ends normally.
                Try
                    Dim frm As New frmVzdelavani
                    frm.ID = 0
                    frm.Show()

                Catch ex As Exception
                    ChyboveHlaseni(ex.Message)
                End Try

            Case TypAgendy.KSS
                ' The licence is checked before anything else in this branch. Without a valid
                ' licence no search dialog opens, and the handler leaves after the error message.
                If Not GetLicenceKSS.Validni Then
                    ChyboveHlaseni("Nemáte licenci pro agendu 'Karta sociálních služeb'. Pokud byste ji chtěli obdržet, kontaktujte nás prosíme na telefonu 600 000 000.")
                    Exit Sub
                End If
                Call frmTabulka2_Deactivate(Nothing, Nothing)
                Dim frmSearch As New frmSearchKlient2
                frmSearch.VlastniDataSource = KlientiCache.GetList
                frmSearch.ShowDialog("Zvolte klienta pro sestavení Karty sociálních služeb")
                If frmSearch.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub
                Dim frm As New frmKSS
                frm.ID = 0
                frm.Klient = frmSearch.Vysledek
                frm.Show()
            Case TypAgendy.KSS_ZpusobyPodpory
                Dim frm As New frmKSSZpusobPodpory
                frm.ID = 0
                frm.Show()
            Case TypAgendy.KSS_Rizika
                Dim frm As New frmKSSRiziko
                frm.ID = 0
                frm.Show()
            Case TypAgendy.KSS_Pomucky
                Dim frm As New frmKSSPomucka
                frm.ID = 0
                frm.Show()

            Case TypAgendy.MsgUdalosti
            Case TypAgendy.Pracoviste
                Dim frm As New frmPracoviste
                frm.ID = 0
                frm.Show()
            Case TypAgendy.Okrsky
                Dim frm As New frmOkrsek
                frm.ID = 0
                frm.Show()
            Case TypAgendy.SkupinyUkonu
                Dim frm As New frmSkupinaUkonu
                frm.ID = 0
                frm.Show()
            Case TypAgendy.KategorieUkonu
                Dim frm As New frmUkonKategorie
                frm.ID = 0
                frm.Show()
            Case TypAgendy.OsobniCile
                Dim frm As New frmOsobniCil
                frm.ID = 0
                frm.Show()
            Case TypAgendy.ObecniUrady
                Dim frm As New frmObecniUrad
                frm.ID = 0
                frm.Show()
            Case TypAgendy.ZpusobyPlaceni
                Dim frm As New frmZpusobPlaceni
                frm.ID = 0
                frm.Show()
            Case TypAgendy.Klice
                Dim frm As New frmKlic
                frm.ID = 0
                frm.Show()
            Case TypAgendy.Duchody
                Dim frm As New frmDuchod
                frm.ID = 0
                frm.Show()
            Case TypAgendy.TypyBytu
                Dim frm As New frmTypBytu
                frm.ID = 0
                frm.Show()
            Case TypAgendy.VelikostiBytu
                Dim frm As New frmVelikostBytu
                frm.ID = 0
                frm.Show()
            Case TypAgendy.Pohyblivost
                Dim frm As New frmPohyblivost
                frm.ID = 0
                frm.Show()
            Case TypAgendy.Diety
                Dim frm As New frmDieta
                frm.ID = 0
                frm.Show()
            Case TypAgendy.Lekari
                Dim frm As New frmLekar
                frm.ID = 0
                frm.Show()
            Case TypAgendy.DuvodyUkonceni
                Dim frm As New frmUkonceni
                frm.ID = 0
                frm.Show()
            Case TypAgendy.Funkce
                Dim frm As New frmFunkce
                frm.ID = 0
                frm.Show()
            Case TypAgendy.Svatky
                Dim frm As New frmSvatky
                frm.ID = 0
                frm.Show()
            Case TypAgendy.Pokladny
                Dim frm As New frmDruhPokladna
                frm.ID = 0
                frm.Show()
            Case TypAgendy.ZdrojKontaktu
                Dim frm As New frmZdrojKontaktu
                frm.ID = 0
                frm.Show()
            Case TypAgendy.PlatyPracovniku
                Dim frm As New frmPlat
                frm.ID = 0
                frm.Show()

            Case TypAgendy.ZivMinVyziva
                ' Rows cannot be added to either living-minimum table, so both agendas only show
                ' an information message and create nothing.
                InformacniHlaseni("Do tabulky životních minim nelze přidávat řádky. Zde smíte pouze měnit částku.")
            Case TypAgendy.ZivMinDomacnost
                InformacniHlaseni("Do tabulky životních minim nelze přidávat řádky. Zde smíte pouze měnit částku.")
            Case TypAgendy.Prispevovatele
                Dim frm As New frmDonor
                frm.ID = 0
                frm.Show()
            Case TypAgendy.Auta
                Dim frm As New frmAuto
                frm.ID = 0
                frm.Show()
            Case TypAgendy.Paliva
                Dim frm As New frmPalivo
                frm.ID = 0
                frm.Show()
            Case TypAgendy.Tankovani
                Dim frm As New frmTankovani
                frm.ID = 0
                frm.Show()
            Case TypAgendy.Prijemky
                Dim frm As New frmPrijemka
                ' Prijemky and Vydejky share frmPrijemka, which gets typ 1 for the first and -1
                ' for the second. No ID is set for either.
                frm.typ = 1
                frm.Show()
            Case TypAgendy.Vydejky
                Dim frm As New frmPrijemka
                frm.typ = -1
                frm.Show()
            Case TypAgendy.Zapujcky
                ' frmPrevodka is shown without setting an ID.
                Dim frm As New frmPrevodka
                frm.Show()
            Case TypAgendy.PolozkySkladu
                Dim frm As New frmPolozkaSkladu
                frm.ID = 0
                frm.Show()
            Case TypAgendy.Sklady
                Dim frm As New frmSklad
                frm.ID = 0
                frm.Show()
            Case TypAgendy.UkonyMimoEvid
                Dim frmEdit As New frmUkonMimoEvid
                frmEdit.ID = 0
                ' Clearing MdiParent and opening with ShowDialog makes this editor modal, so the
                ' handler waits here until it closes, unlike the editors opened with Show.
                frmEdit.MdiParent = Nothing
                frmEdit.ShowDialog()
            Case TypAgendy.Dokumenty
                conDokumenty.Show(cmdNovy, New Point(0, 0))
            Case TypAgendy.IPP
                Call frmTabulka2_Deactivate(Nothing, Nothing)
                Dim frmSearch As New frmSearchKlient2
                frmSearch.VlastniDataSource = KlientiCache.GetList
                frmSearch.ShowDialog("Zvolte klienta pro sestavení IPP")
                If frmSearch.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub
                ' Unlike the other client-based editors, frmIPP2 gets the ID of the client entity
                ' found in myContext rather than frmSearch.Vysledek itself.
                Dim c As KLIENT = FindKlient(frmSearch.Vysledek, myContext)
                Dim frm As New frmIPP2
                frm.Klient = c.ID
                frm.ID = 0
                frm.Show()


        End Select
    End Sub

#End Region
End Class
