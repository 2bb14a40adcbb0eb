' Runs the "open" action of the agenda grid, raised both by the open button and by every key
' release in the grid view. It first saves the grid layout, then lets only Enter through from the
' keyboard, reads the focused row's ID and branches on the current `Agenda`. Most agendas open a
' detail form seeded with that ID. Payment agendas instead reload this same grid as the `Pece2023`
' agenda, whose rows in turn open a calendar. The `Dokumenty` agenda downloads the selected file
' and launches it. The handler depends on form state kept outside it: `Agenda`, `Filtr`,
' `myContext` and the lazily created document handler fields.
Imports System.Data.SqlClient

Imports DevExpress.Data
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Linq.Dynamic
Imports System.Linq.Expressions
Imports System.Text.Json
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports IcsGapi
Imports Minio
Imports Newtonsoft.Json.Linq

Imports PELVALIX.Mailing
Imports PELVALIX.User
Imports SerializationElements

Partial Public Class frmBeginKlient2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A single handler serves two events with different argument types, so the keyboard branch
    ''' below must check the runtime type of `e` before treating it as `KeyEventArgs`.
    ''' </summary>
    Private Sub cmdOtevrit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOtevrit.Click, grdTabulkaView.KeyUp
        ' Layout is saved before any filtering, so it runs on every key release in the grid, not
        ' only when a record is actually opened.
        UlozLayoutDB()

        If Not IsNothing(sender) AndAlso sender.Equals(grdTabulkaView) And e.GetType = GetType(KeyEventArgs) Then
            Dim e_KeyEventArgs As KeyEventArgs = e ' Where e is EventArgs
            ' `AndAlso` binds tighter than `OrElse`, so this returns for any key other than Enter,
            ' or for Enter pressed in the POZNAMKA column of the payment and meal agendas.
            ' Example: Enter in POZNAMKA under `Platba_Spojeny` returns and opens nothing, while
            ' Enter in any other column continues.
            If e_KeyEventArgs.KeyCode <> Keys.Enter OrElse (Agenda = TypAgendy.Platba_Klasicky Or Agenda = TypAgendy.Platba_Spojeny Or Agenda = TypAgendy.Platba_Spojeny_Dopredu Or Agenda = TypAgendy.Platba_Spojeny_Dopredu_Vratka Or Agenda = TypAgendy.Obedy) AndAlso grdTabulkaView.FocusedColumn.FieldName = "POZNAMKA" Then
                Return
            Else
                ' Marks the Enter as handled, so later key processing does not act on it as well.
                e_KeyEventArgs.SuppressKeyPress = True
            End If
        End If


        ' The ID always comes from the "ID" column, even for agendas that later read another
        ' column (ID_NAZEV, UKONYID, Doklad). An ID of 0 ends the handler before any branch runs.
        Dim id As Integer = GetFocusedRowID(grdTabulkaView, "ID")

        If id = 0 Then Return

        Select Case Agenda


            Case TypAgendy.Uzivatele
                Dim frmA As New frmUzivatel
                ' Users are opened by the ID_NAZEV column value, not by the numeric ID read above.
                frmA.ID = GetFocusedRowValue(grdTabulkaView, "ID_NAZEV")
                frmA.Show()

            Case TypAgendy.Klienti
                ' Clients are shown through the shared client card with an entity loaded from
                ' `myContext`, rather than through a form given only the ID.
                ZobrazKartuKlienta(FindKlient(id, myContext))

            Case TypAgendy.Kontakty
                Dim frm As New frmKontakt
                frm.ID = id
                frm.Show()

            Case TypAgendy.KnihaDPS
                Dim frm As New frmKnihaDPS
                frm.ID = id
                frm.Show()

            Case TypAgendy.Kontroly
                Dim frm As New frmKontrola
                frm.ID = id
                frm.Show()

            Case TypAgendy.KontrolyTexty
                Dim frm As New frmKontrolaText
                frm.ID = id
                frm.Show()

            Case TypAgendy.KontrolyDokumenty

            Case TypAgendy.Trasy
                Dim frm As New frmTrasa
                frm.ID = id
                frm.Show()

            Case TypAgendy.Setreni

                Dim frm As New frmSetreni2
                frm.ID = id
                frm.Show()

            Case TypAgendy.Obedy

                ' `Filtr` must be an `ObedFiltr` while the agenda is `Obedy`; otherwise `CType`
                ' throws. The focused row must likewise be a `SpPS9BeginObedNEWResult`.
                Dim f = CType(Filtr, ObedFiltr)
                Dim obed = CType(grdTabulkaView.GetFocusedRow, SpPS9BeginObedNEWResult)

                Dim pracovnik As Integer = obed.PRACOVNIK
                ' PRACOVNIK picks how `obed.ID` is interpreted: 0 treats it as a client key in the
                ' query, 1 loads it with `FindPracovnik`, 2 loads it with `FindCivilista`. Any
                ' other value opens nothing.
                Select Case pracovnik

                    Case 0

                        ' Collects the client's UKONY rows that have PECE entries dated within the
                        ' filter's inclusive `prvniho`–`posledniho` range and whose UKON is
                        ' flagged OBEDOVY.
                        Dim dotaz = From uk In myContext.UKONies
                                    Join pec In myContext.PECEs On uk.ID Equals pec.UKONY
                                    Where uk.ROZHODNUTIROZHODNUTI.KLIENT = obed.ID And pec.DATUM >= f.prvniho And pec.DATUM <= f.posledniho And uk.UKONUKON.OBEDOVY = True

                        ' `Distinct` collapses the join to one row per UKONY, because each UKONY
                        ' can match many PECE dates.
                        Dim ec = From p In dotaz Select p.uk Distinct
                        For Each u In ec
                            ' Calendars open as MDI children of `frmStart`, starting at the
                            ' filter's first day.
                            Dim fk As New frmKalendar2 With {.MdiParent = frmStart}
                            fk.TytoUkony = u
                            fk.Mesic = f.prvniho
                            fk.Show()
                            ' Returning inside the loop means only the first matching UKONY gets a
                            ' calendar. When the query finds nothing, no window opens.
                            Return
                        Next

                    Case 1
                        Dim fk As New frmKalendarP With {.MdiParent = frmStart}
                        fk.TentoPracovnik = FindPracovnik(obed.ID, myContext)
                        fk.Mesic = f.prvniho

                        fk.Show()

                    Case 2
                        Dim fk As New frmKalendarC With {.MdiParent = frmStart}
                        fk.TentoCivilista = FindCivilista(obed.ID, myContext)
                        fk.Mesic = f.prvniho

                        fk.Show()

                    Case Else

                End Select

            Case TypAgendy.Pece

            Case TypAgendy.Smlouvy
                Dim pr As PravaEnum = PravaEnum.Smlouvy
                ' Contracts require the `Smlouvy` right. Without it, `JePravoChyboveHlaseni`
                ' reports the missing right and nothing opens.
                If JePravo(pr, "") Then
                    Dim frm As New frmSmlouva

                    frm.ID = id
                    frm.Show()
                Else
                    JePravoChyboveHlaseni(pr)
                End If

            Case TypAgendy.Pracovnici
                Dim frm As New frmPracovnik
                frm.ID = id
                frm.Show()

            Case TypAgendy.Smeny
                ' The TYP column picks the form: "O" opens `frmOdprac`, "N" opens `frmNeodprac`,
                ' and any other value opens nothing.
                If GetFocusedRowValue(grdTabulkaView, "TYP").ToString = "O" Then
                    Dim frm As New frmOdprac
                    frm.ID = id
                    frm.Show()
                ElseIf GetFocusedRowValue(grdTabulkaView, "TYP").ToString = "N" Then
                    Dim frm As New frmNeodprac
                    frm.ID = id
                    frm.Show()
                End If

            Case TypAgendy.SmenyZamek

            Case TypAgendy.PlanKlienti

            ' Both cash-desk agendas open the same form by row ID.
            Case TypAgendy.Pokladna_JedenKlient, TypAgendy.Pokladna_VsichniKlienti
                Dim frm As New frmPokladna()
                frm.ID = id
                frm.Show()

            Case TypAgendy.Platba_Klasicky
                ' Each of the four payment agendas follows the same steps: check the `Uctovani`
                ' right, take the month from the `PlatbaFiltr`, then reload this grid as
                ' `Pece2023` filtered to the focused client. Opening a row there reaches the
                ' `Pece2023` branch below.
                Dim pr As PravaEnum = PravaEnum.Uctovani
                If JePravo(pr, "") Then

                    Dim f = CType(Filtr, PlatbaFiltr)
                    ' `KLIENT` is set to the row ID, so in payment agendas the "ID" column holds
                    ' the client key.
                    Dim fpece As New PeceFiltr With {.Mesic = f.prvniho, .KLIENT = id}
                    ' Replaces the current grid content and agenda instead of opening a new
                    ' window. The next open action is therefore handled as `Pece2023`.
                    NahrajAgendu(TypAgendy.Pece2023, fpece)

                Else
                    JePravoChyboveHlaseni(pr)
                End If

            Case TypAgendy.Platba_Spojeny
                ' Same flow as `Platba_Klasicky`: the `Uctovani` right is required, then the grid
                ' is reloaded with the client's care records for the filter month.
                Dim pr As PravaEnum = PravaEnum.Uctovani
                If JePravo(pr, "") Then

                    Dim f = CType(Filtr, PlatbaFiltr)
                    Dim fpece As New PeceFiltr With {.Mesic = f.prvniho, .KLIENT = id}
                    NahrajAgendu(TypAgendy.Pece2023, fpece)

                Else
                    JePravoChyboveHlaseni(pr)
                End If

            Case TypAgendy.Platba_Spojeny_Dopredu
                ' Same flow again for the forward variant: it requires `Uctovani` and reloads care
                ' for the focused client and month.
                Dim pr As PravaEnum = PravaEnum.Uctovani
                If JePravo(pr, "") Then
                    Dim f = CType(Filtr, PlatbaFiltr)
                    Dim fpece As New PeceFiltr With {.Mesic = f.prvniho, .KLIENT = id}
                    NahrajAgendu(TypAgendy.Pece2023, fpece)

                Else
                    JePravoChyboveHlaseni(pr)
                End If
            Case TypAgendy.Platba_Spojeny_Dopredu_Vratka
                ' Same flow for the refund variant: it requires `Uctovani` and reloads care for
                ' the focused client and month.
                Dim pr As PravaEnum = PravaEnum.Uctovani
                If JePravo(pr, "") Then
                    Dim f = CType(Filtr, PlatbaFiltr)
                    Dim fpece As New PeceFiltr With {.Mesic = f.prvniho, .KLIENT = id}
                    NahrajAgendu(TypAgendy.Pece2023, fpece)

                Else
                    JePravoChyboveHlaseni(pr)
                End If

            Case TypAgendy.Ukony
                Dim frm As New frmUkon
                frm.ID = id
                frm.Show()

            Case TypAgendy.UkonySmlouvy
                Dim frm As New frmUkony
                frm.ID = id
                frm.Show()

            Case TypAgendy.CiloveSkupiny
                Dim frm As New frmCilova
                frm.ID = id
                frm.Show()


            Case TypAgendy.Zamky
                Dim frm As New frmZamek
                frm.ID = id
                frm.Show()

            Case TypAgendy.ZamkyKlienti

            Case TypAgendy.ZamkyKontroly

            Case TypAgendy.ZamkyIPP

            Case TypAgendy.TestySobestacnosti
                Dim frm As New frmTestSobestacnost
                frm.ID = id
                frm.Show()

            Case TypAgendy.Klienti_Smlouvy

            Case TypAgendy.Zavislost
                Dim frm As New frmZavislost
                frm.ID = id
                frm.Show()

            ' The agendas listed from here to `HistorieTisku` have empty branches. For them the
            ' handler only saves the layout and swallows the Enter.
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
                frm.ID = id
                frm.Show()

            Case TypAgendy.Civilisti

                Dim frmA As New frmCivilista
                frmA.ID = id
                frmA.Show()

            Case TypAgendy.Cisobeda

                Dim frmA As New frmCisobeda
                frmA.ID = id
                frmA.Show()


            Case TypAgendy.VzdelavaciAktivita

                Dim frmA As New frmVzdelavani
                frmA.ID = id
                frmA.Show()

            Case TypAgendy.KSS
                ' The KSS card opens only with a valid KSS licence; otherwise an error message is
                ' shown. The related lookup agendas below open without this check.
                If GetLicenceKSS.Validni Then
                    Dim frm As New frmKSS
                    frm.ID = id
                    frm.Show()
                Else
                    ChyboveHlaseni("Nemáte licenci pro agendu 'Karta sociálních služeb'. Pokud byste ji chtěli obdržet, kontaktujte nás prosíme na telefonu 600 000 000.")
                End If
            Case TypAgendy.KSS_ZpusobyPodpory
                Dim frm As New frmKSSZpusobPodpory
                frm.ID = id
                frm.Show()
            Case TypAgendy.KSS_Rizika
                Dim frm As New frmKSSRiziko
                frm.ID = id
                frm.Show()
            Case TypAgendy.KSS_Pomucky
                Dim frm As New frmKSSPomucka
                frm.ID = id
                frm.Show()
            Case TypAgendy.MsgUdalosti

            Case TypAgendy.Pracoviste
                Dim frm As New frmPracoviste
                frm.ID = id
                frm.Show()

            Case TypAgendy.Okrsky
                Dim frm As New frmOkrsek
                frm.ID = id
                frm.Show()

            Case TypAgendy.SkupinyUkonu

                Dim frmA As New frmSkupinaUkonu
                frmA.ID = id
                frmA.Show()

            Case TypAgendy.KategorieUkonu
                Dim frm As New frmUkonKategorie
                frm.ID = id
                frm.Show()

            Case TypAgendy.OsobniCile
                Dim frmA As New frmOsobniCil
                frmA.ID = id
                frmA.Show()

            Case TypAgendy.ObecniUrady
                Dim frmA As New frmObecniUrad
                frmA.ID = id
                frmA.Show()

            Case TypAgendy.ZpusobyPlaceni
                Dim frmA As New frmZpusobPlaceni
                frmA.ID = id
                frmA.Show()

            Case TypAgendy.Klice
                Dim frmA As New frmKlic
                frmA.ID = id
                frmA.Show()

            Case TypAgendy.Duchody
                Dim frmA As New frmDuchod
                frmA.ID = id
                frmA.Show()

            Case TypAgendy.TypyBytu

                Dim frmA As New frmTypBytu
                frmA.ID = id
                frmA.Show()
            Case TypAgendy.VelikostiBytu

                Dim frmA As New frmVelikostBytu
                frmA.ID = id
                frmA.Show()
            Case TypAgendy.Pohyblivost

                Dim frmA As New frmPohyblivost
                frmA.ID = id
                frmA.Show()

            Case TypAgendy.Diety
                Dim frmA As New frmDieta
                frmA.ID = id
                frmA.Show()
            Case TypAgendy.Lekari
                Dim frmA As New frmLekar
                frmA.ID = id
                frmA.Show()


            Case TypAgendy.DuvodyUkonceni
                Dim frmA As New frmUkonceni
                frmA.ID = id
                frmA.Show()


            Case TypAgendy.Funkce
                Dim frmA As New frmFunkce
                frmA.ID = id
                frmA.Show()

            Case TypAgendy.Svatky
                Dim frm As New frmSvatky
                frm.ID = id
                frm.Show()

            Case TypAgendy.Pokladny
                Dim frm As New frmDruhPokladna
                frm.ID = id
                frm.Show()

            Case TypAgendy.ZdrojKontaktu
                Dim frm As New frmZdrojKontaktu
                frm.ID = id
                frm.Show()
            Case TypAgendy.PlatyPracovniku
                Dim frm As New frmPlat
                frm.ID = id
                frm.Show()

            Case TypAgendy.ZivMinVyziva
                Dim frm As New frmZivMinVyziva
                frm.ID = id
                frm.Show()

            Case TypAgendy.ZivMinDomacnost
                Dim frm As New frmZivMinDomacnost
                frm.ID = id
                frm.Show()

            Case TypAgendy.Prispevovatele
                Dim frm As New frmDonor
                frm.ID = id
                frm.Show()

            Case TypAgendy.Auta
                Dim frm As New frmAuto
                frm.ID = id
                frm.Show()

            Case TypAgendy.Paliva
                Dim frm As New frmPalivo
                frm.ID = id
                frm.Show()

            Case TypAgendy.Tankovani
                Dim frm As New frmTankovani
                frm.ID = id
                frm.Show()

            Case TypAgendy.Prijemky
                ' Receipts are opened by the document number in the Doklad column. A row without
                ' one stops the handler.
                Dim vizdok = GetFocusedRowValue(grdTabulkaView, "Doklad")
                If vizdok = Nothing Then Return
                Dim frm As New frmPrijemka

                frm.VizDoklad = vizdok
                ' `frmPrijemka` serves both receipts and issues; `typ` 1 here and -1 for issues
                ' tells them apart.
                frm.typ = 1
                frm.Show()

            Case TypAgendy.Vydejky
                Dim vizdok = GetFocusedRowValue(grdTabulkaView, "Doklad")
                If vizdok = Nothing Then Return
                Dim frm As New frmPrijemka

                frm.VizDoklad = vizdok
                frm.typ = -1
                frm.Show()

            Case TypAgendy.Zapujcky
                ' Loans also open by document number, but in the transfer form.
                Dim vizdok = GetFocusedRowValue(grdTabulkaView, "Doklad")
                If vizdok = Nothing Then Return
                Dim frm As New frmPrevodka

                frm.VizDoklad = vizdok
                frm.Show()

            Case TypAgendy.PolozkySkladu
                Dim frm As New frmPolozkaSkladu
                frm.ID = id
                frm.Show()

            Case TypAgendy.Sklady
                Dim frm As New frmSklad
                frm.ID = id
                frm.Show()

            Case TypAgendy.UkonyMimoEvid

                Dim frm As New frmUkonMimoEvid
                frm.ID = id
                ' Clearing `MdiParent` makes the form top-level, which WinForms requires before
                ' `ShowDialog`; an MDI child cannot be shown modally. This is the only branch that
                ' blocks until its form closes.
                frm.MdiParent = Nothing
                frm.ShowDialog()

            Case TypAgendy.Dokumenty
                Dim kontext As DDataContext
                ' `kontext` is a fresh local, so this always fetches a new context from
                ' `mod9.GetContext(True)` for the document lookups below.
                If kontext Is Nothing Then kontext = mod9.GetContext(True)
                ' The row's Agenda text picks the document table: Klient, Pracovník, Kniha DPS,
                ' Záznamy or Události. Any other text does nothing.
                Select Case CStr(GetFocusedRowValue(grdTabulkaView, "Agenda"))
                    Case "Klient"
                        ' The handler for each category is created on first use with its table and
                        ' load/save procedure names, then kept in a form field and reused on later
                        ' opens.
                        If dokumentKlient Is Nothing Then dokumentKlient = New Dokumenty(kontext, "DOKUMENTYKLIENT", "SpLoadDokumentKlient", "SpSaveDokumentKlient")
                        Dim obj As DOKUMENTYKLIENT = Nothing
                        obj = FindDokumentKlient(id, kontext)

                        ' The download parameters carry the record ID, stored file name and S3
                        ' value, which `DownloadDokument` needs to fetch the file.
                        Dim des As New DownloadDokumentParam(obj.ID, obj.SOUBOR, obj.S3)
                        Dim fi As IO.FileInfo = dokumentKlient.DownloadDokument(des)
                        ' A Nothing result means no local file is available, so nothing is
                        ' launched.
                        If fi Is Nothing Then Return
                        Try
                            ' Starting the file path opens it in the application associated with
                            ' its type. Launch failures, such as having no associated application,
                            ' are shown as an error message instead of escaping the handler.
                            Process.Start(fi.FullName)
                        Catch ex As Exception
                            ChyboveHlaseni(ex.Message)
                        End Try

                    Case "Pracovník"
                        ' Worker documents follow the same pattern: lazy handler, record lookup,
                        ' download, then launch.
                        If dokumentPracovnik Is Nothing Then dokumentPracovnik = New Dokumenty(kontext, "DOKUMENTYPRACOVNIK", "SpLoadDokumentPracovnik", "SpSaveDokumentPracovnik")
                        Dim obj As DOKUMENTYPRACOVNIK = Nothing
                        obj = FindDokumentPracovnik(id, kontext)

                        Dim des As New DownloadDokumentParam(obj.ID, obj.SOUBOR, obj.S3)
                        Dim fi As IO.FileInfo = dokumentPracovnik.DownloadDokument(des)

                        If fi Is Nothing Then Return
                        Try
                            Process.Start(fi.FullName)
                        Catch ex As Exception
                            ChyboveHlaseni(ex.Message)
                        End Try

                    Case "Kniha DPS"
                        ' Kniha DPS documents load their entity through the generic `FindByID`
                        ' with the DOKUMENTYKNIHADP type.
                        If dokumentKnihaDPS Is Nothing Then dokumentKnihaDPS = New Dokumenty(kontext, "DOKUMENTYKNIHADPS", "SpLoadDokumentKnihaDPS", "SpSaveDokumentKnihaDPS")
                        Dim obj As DOKUMENTYKNIHADP = Nothing
                        obj = FindByID(Of DOKUMENTYKNIHADP)(id, kontext)

                        Dim des As New DownloadDokumentParam(obj.ID, obj.SOUBOR, obj.S3)
                        Dim fi As IO.FileInfo = dokumentKnihaDPS.DownloadDokument(des)
                        If fi Is Nothing Then Return
                        Try
                            Process.Start(fi.FullName)
                        Catch ex As Exception
                            ChyboveHlaseni(ex.Message)
                        End Try

                    Case "Záznamy"
                        ' This handler is built on `myContext`, while the record itself is loaded
                        ' through the fresh `kontext`.
                        If dokumentKontrola Is Nothing Then dokumentKontrola = New Dokumenty(myContext, "DOKUMENTYKONTROLA", "SpLoadDokumentKontrola", "SpSaveDokumentKontrola")
                        Dim obj As DOKUMENTYKONTROLA = Nothing
                        obj = FindByID(Of DOKUMENTYKONTROLA)(id, kontext)

                        Dim des As New DownloadDokumentParam(obj.ID, obj.SOUBOR, obj.S3)
                        Dim fi As IO.FileInfo = dokumentKontrola.DownloadDokument(des)
                        If fi Is Nothing Then Return
                        Try
                            Process.Start(fi.FullName)
                        Catch ex As Exception
                            ChyboveHlaseni(ex.Message)
                        End Try

                    Case "Události"
                        ' The event document handler is likewise built on `myContext`, with the
                        ' record read through `kontext`.
                        If dokumentUdalosti Is Nothing Then dokumentUdalosti = New Dokumenty(myContext, "DOKUMENTYUDALOST", "SpLoadDokumentUdalost", "SpSaveDokumentUdalost")
                        Dim obj As DOKUMENTYUDALOST = Nothing
                        obj = FindByID(Of DOKUMENTYUDALOST)(id, kontext)

                        Dim des As New DownloadDokumentParam(obj.ID, obj.SOUBOR, obj.S3)
                        Dim fi As IO.FileInfo = dokumentUdalosti.DownloadDokument(des)
                        If fi Is Nothing Then Return
                        Try
                            Process.Start(fi.FullName)
                        Catch ex As Exception
                            ChyboveHlaseni(ex.Message)
                        End Try

                End Select

            Case TypAgendy.IPP
                Dim frm As New frmIPP2
                frm.ID = id
                frm.Show()


            Case TypAgendy.Pece2023
                Dim f = CType(Filtr, PeceFiltr)
                Dim fk As New frmKalendar2 With {.MdiParent = frmStart}
                ' Care rows open by UKONYID, not by the row ID. The row ID still has to be
                ' non-zero to get this far.
                Dim idu = GetFocusedRowID(grdTabulkaView, "UKONYID")
                fk.TytoUkony = FindUkony(idu, myContext)

                ' The calendar month comes from the `PeceFiltr`. When this agenda was reached from
                ' a payment, that is the payment filter's first day.
                fk.Mesic = f.prvniho
                fk.Show()


            ' Agendas without a branch fall through silently after the layout save.
            Case Else
        End Select
    End Sub


End Class
