' Menu handlers of the main form. They open detail forms for workers, contracts and care acts,
' copy shift records, and edit document numbers and document marks. They also run the ABO import
' and export, and add or remove month locks and per-client locks. Most handlers take their input
' from the menu item's Tag or from the focused or marked rows of grdTabulkaView, and check a right
' through JePravo where one is needed. They change rows in the shared myContext, then call
' SaveToDB, and many also call Natazeni. The lock handlers build the month range from the current
' Filtr and, after saving, pass that same range to StartThreadZamky.
Imports PELVALIX.modDevExpress
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports PELVALIX.modOO
Imports System.IO
Imports System.Data.Linq
Imports PELVALIX.modPoradac.modTypPlatby

Partial Public Class frmBeginKlient2
    Inherits System.Windows.Forms.Form

    Private Sub mnuPece80Hodin_Click(sender As Object, e As EventArgs)
        Dim frm As New frmPece80Hodin : frm.Show()
    End Sub

    ''' <summary>
    ''' The worker picker is shown modally, so nothing else happens until it closes; Cancel exits
    ''' before frmOdprac is created. As the prompt says, a shift is to be created, so the form gets
    ''' ID 0 and the chosen worker as Pracovnik.
    ''' </summary>
    Private Sub mnuOdprac_Click(sender As Object, e As EventArgs) Handles mnuOdprac.Click
        Dim frm As New frmSearchKlient2
        frm.VlastniDataSource = VsechnyPecovatelkyList
        frm.ShowDialog("Zvolte pracovníka, pro kterého bude vytvořena směna.")
        If frm.DialogResult = DialogResult.Cancel Then Exit Sub
        Dim frms As New frmOdprac
        frms.ID = 0
        frms.Pracovnik = frm.Vysledek
        frms.Show()
    End Sub
    ''' <summary>
    ''' Same flow as mnuOdprac_Click, but the chosen worker is passed to frmNeodprac, the absence
    ''' form, which also gets ID 0.
    ''' </summary>
    Private Sub mnuNeodprac_Click(sender As Object, e As EventArgs) Handles mnuNeodprac.Click
        Dim frm As New frmSearchKlient2
        frm.VlastniDataSource = VsechnyPecovatelkyList
        frm.ShowDialog("Zvolte pracovníka, pro kterého bude vytvořena nepřítomnost.")
        If frm.DialogResult = DialogResult.Cancel Then Exit Sub
        Dim frms As New frmNeodprac
        frms.ID = 0
        frms.Pracovnik = frm.Vysledek
        frms.Show()
    End Sub

    ''' <summary>
    ''' The worker card opens only when the sender is a ToolStripMenuItem whose Tag holds an
    ''' Integer, which becomes the form's ID; any other sender or Tag is ignored without a message.
    ''' </summary>
    Private Sub mnuKartaPracovnika_Click(sender As Object, e As EventArgs)
        If TypeOf sender Is ToolStripMenuItem Then
            Dim tmp As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
            If TypeOf tmp.Tag Is Integer Then
                Dim m As Integer = CType(tmp.Tag, Integer)
                Dim frm As New frmPracovnik
                frm.ID = m
                frm.Show()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Without the ZamkySmeny right, an error message is shown instead of loading the SmenyZamek
    ''' agenda.
    ''' </summary>
    Private Sub mnuZamkySmena_Click(sender As Object, e As EventArgs)
        If JePravo(PravaEnum.ZamkySmeny, "") Then
            NahrajAgendu(TypAgendy.SmenyZamek, Nothing)
        Else
            Modul.ChyboveHlaseni("Nemáte právo nastavovat zámky.")
        End If

    End Sub

    ''' <summary>
    ''' Copies the focused shift. An ID of zero or less means there is nothing usable to copy. The
    ''' record is loaded and copied through the context from GetAnotherContext rather than
    ''' myContext. A negative ID from VytvorKopii stops before the copy's form is opened.
    ''' </summary>
    Private Sub mnuKopirovatSmenu_Click(sender As Object, e As EventArgs)
        Dim id As Integer = GetFocusedRowID(grdTabulkaView, "ID")
        If id <= 0 Then Return
        Dim myContext2 As DDataContext = GetAnotherContext()
        Dim o As ODPRAC = FindByID(Of ODPRAC)(id, myContext2)
        Dim id2 As Integer = o.VytvorKopii(myContext2)
        ' Only a non-negative copy ID reaches frmOdprac, which then shows the new copy rather than
        ' the source row.
        If id2 < 0 Then Exit Sub

        Dim frms As New frmOdprac
        frms.ID = id2
        frms.Show()
    End Sub

    ''' <summary>
    ''' All marked rows are passed as one ID array to clsOdpracovano.VytvorKopie on a separate
    ''' context, then Natazeni runs; no form is opened for the copies.
    ''' </summary>
    Private Sub mnuKopirovatSmenuOznacene_Click(sender As Object, e As EventArgs)
        Dim ids() As Integer = SeznamPoleID(grdTabulkaView, MetodaVyberuEnum.Oznacene)
        Dim myContext2 As DDataContext = GetAnotherContext()
        Dim nop As New clsOdpracovano
        nop.VytvorKopie(ids, myContext2)
        Natazeni()
    End Sub

    ''' <summary>
    ''' Same pattern as the single-day bulk copy, but through VytvorKopieViceDnu.
    ''' </summary>
    Private Sub mnuKopirovatSmenuOznaceneDny_Click(sender As Object, e As EventArgs)
        Dim ids() As Integer = SeznamPoleID(grdTabulkaView, MetodaVyberuEnum.Oznacene)
        Dim myContext2 As DDataContext = GetAnotherContext()
        Dim nop As New clsOdpracovano
        nop.VytvorKopieViceDnu(ids, myContext2)
        Natazeni()
    End Sub
    ''' <summary>
    ''' Same pattern again, through VytvorKopieViceDnuPracovnik.
    ''' </summary>
    Private Sub mnuKopirovatSmenuPracovnici_Click(sender As Object, e As EventArgs)
        Dim ids() As Integer = SeznamPoleID(grdTabulkaView, MetodaVyberuEnum.Oznacene)
        Dim myContext2 As DDataContext = GetAnotherContext()
        Dim nop As New clsOdpracovano
        nop.VytvorKopieViceDnuPracovnik(ids, myContext2)
        Natazeni()
    End Sub

    ''' <summary>
    ''' Here the Tag holds a client ID, not a contract ID. SpKlientAktualniSmlouva supplies the
    ''' client's current contract. If it returns no row, or a row with a null ID, the user is told
    ''' the client has no current contract. That check comes before the Smlouvy right is tested.
    ''' </summary>
    Private Sub mnuSmlouva_Click(sender As Object, e As EventArgs)
        If TypeOf sender Is ToolStripMenuItem Then
            Dim tmp As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
            If TypeOf tmp.Tag Is Integer Then
                Dim s As Integer = CType(tmp.Tag, Integer)
                Dim res As SpKlientAktualniSmlouvaResult = myContext.SpKlientAktualniSmlouva(s).FirstOrDefault
                If res IsNot Nothing AndAlso res.ID IsNot Nothing Then
                    Dim p As PravaEnum = PravaEnum.Smlouvy
                    If JePravo(p, "") Then
                        ' frmTabulka2_Deactivate is called directly, with Nothing for both
                        ' arguments, before the contract form opens.
                        frmTabulka2_Deactivate(Nothing, Nothing)
                        Dim frm As New frmSmlouva
                        frm.ID = res.ID
                        frm.Show()
                    Else
                        JePravoChyboveHlaseni(p)
                    End If
                Else
                    InformacniHlaseni("Klient nemá aktuální smlouvu.")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike mnuSmlouva_Click, the Tag already holds the contract ID, so no stored-procedure
    ''' lookup is made; only the Smlouvy right is checked.
    ''' </summary>
    Private Sub mnuSmlouvaID_Click(sender As Object, e As EventArgs)
        If TypeOf sender Is ToolStripMenuItem Then
            Dim tmp As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
            If TypeOf tmp.Tag Is Integer Then
                Dim sID As Integer = CType(tmp.Tag, Integer)
                Dim p As PravaEnum = PravaEnum.Smlouvy
                If JePravo(p, "") Then
                    frmTabulka2_Deactivate(Nothing, Nothing)
                    Dim frm As New frmSmlouva
                    frm.ID = sID
                    frm.Show()
                Else
                    JePravoChyboveHlaseni(p)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the act form from an integer Tag. No right is checked here.
    ''' </summary>
    Private Sub mnuUkon_Click(sender As Object, e As EventArgs)
        If TypeOf sender Is ToolStripMenuItem Then
            Dim tmp As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
            If TypeOf tmp.Tag Is Integer Then
                Dim sID As Integer = CType(tmp.Tag, Integer)

                frmTabulka2_Deactivate(Nothing, Nothing)
                Dim frm As New frmUkon
                frm.ID = sID
                frm.Show()

            End If
        End If
    End Sub

    ''' <summary>
    ''' The Tag holds the RADA row itself. NajdiRACislo, called with the row's client and date,
    ''' supplies a free number that is shown as a hint and the row's current CISLO is the default.
    ''' Text that fails IsNumeric is rejected before any query runs.
    ''' </summary>
    Private Sub mnuZmenitCisloDokladu_Click(sender As Object, e As EventArgs)
        Dim blc As RADA = CType(sender.tag, RADA)
        Dim volne As Integer = NajdiRACislo(blc.KLIENT, 0, blc.DATUM, myContext).Value
        Dim bld As String = InputBox(String.Format("Zadejte číslo dokladu (volné je {0})", volne), "Číslování dokladů", CStr(blc.CISLO))
        If IsNumeric(bld) = False Then
            InformacniHlaseni("Přidělení nového čísla dokladu se nezdařilo. Je třeba zadat číslo, ne text!")
            Exit Sub
        End If
        ' The uniqueness check is per calendar year, not per month. For example, number 15 for a
        ' row dated in 2023 is refused if any RADA with KLIENT above zero and any date in 2023
        ' already has CISLO 15. The message then names that client and month.
        Dim r = (From Rady In myContext.RADAs
                Where Rady.DATUM.Year.Equals(blc.DATUM.Year) And Rady.CISLO.Equals(CInt(bld)) And Rady.KLIENT > 0
                Select Rady).FirstOrDefault
        If r IsNot Nothing Then
            Dim k = FindByID(Of KLIENT)(r.KLIENT, myContext)
            InformacniHlaseni(String.Format("Tohle číslo už někdo má ({0} v měsíci {1:MMMM yyyy})", k.PRAJM, r.DATUM))
            Exit Sub
        End If
        ' The new number is written to the same tracked row, so SaveToDB stores it as an update.
        blc.CISLO = CInt(bld)
        SaveToDB(myContext, True, False)
        InformacniHlaseni(String.Format("Nové číslo {0} bylo přiděleno", CInt(bld)))
    End Sub
    ''' <summary>
    ''' Deletes the RADA row passed in the Tag; a Nothing Tag does nothing, and there is no
    ''' confirmation prompt.
    ''' </summary>
    Private Sub mnuSmazatCisloDokladu_Click(sender As Object, e As EventArgs)
        Dim r As RADA = CType(sender.tag, RADA)
        If r IsNot Nothing Then
            myContext.RADAs.DeleteOnSubmit(r)
            SaveToDB(myContext, True, False)
            InformacniHlaseni(String.Format("Číslo dokladu bylo odstraněno a klient je bez čísla dokladu."))
        End If
    End Sub

    ''' <summary>
    ''' The Tag holds a client ID; zero means no client and exits. The month comes from Filtr, which
    ''' must then be a PlatbaFiltr, or CType throws. The agenda is stored as a Byte.
    ''' </summary>
    Private Sub mnuOznacitDoklad_Click(sender As Object, e As EventArgs)
        Dim KlientID As Integer = CInt(sender.tag)
        If KlientID = 0 Then Exit Sub

        Dim mesic As Date = CType(Filtr, PlatbaFiltr).Mesic
        Dim agendaCislo As Byte = CByte(AgendaToInteger(Agenda))
        Dim d As New DOKLAD With {
            .KLIENT = KlientID,
            .DATUM = mesic,
            .AGENDA = agendaCislo
        }
        Dim defaultpoznamka As String = "(zadejte poznámku)"
        Dim poznamka As String = InputBox("Poznámka", "Přidat poznámku", defaultpoznamka)
        ' An unchanged placeholder or Cancel (InputBox gives "") skips the insert.
        If poznamka <> defaultpoznamka AndAlso poznamka <> "" Then
            ' Only the first 10 characters of the note are kept; for example "zaplaceno hotove" is
            ' stored as "zaplaceno ".
            d.POZNAMKA = Microsoft.VisualBasic.Left(poznamka, 10)
            myContext.DOKLADs.InsertOnSubmit(d)
            SaveToDB(myContext, True, False)
            Natazeni()
            ' After the reload, focus moves to the POZNAMKA column.
            grdTabulkaView.FocusedColumn = grdTabulkaView.Columns("POZNAMKA")
        End If

    End Sub
    ''' <summary>
    ''' The value read from the Tag is passed to FindByID(Of DOKLAD), and the row it returns is
    ''' deleted, then saved and reloaded. Zero exits first.
    ''' </summary>
    Private Sub mnuOdznacitDoklad_Click(sender As Object, e As EventArgs)
        Dim KlientID As Integer = CInt(sender.tag)
        If KlientID = 0 Then Exit Sub

        Dim d As DOKLAD = FindByID(Of DOKLAD)(KlientID, myContext)
        myContext.DOKLADs.DeleteOnSubmit(d)
        SaveToDB(myContext, True, False)
        Natazeni()
    End Sub
    ''' <summary>
    ''' Calls ExportFakturPDF with today's date and False.
    ''' </summary>
    Private Sub mnuFakturyExportPDF_Click(sender As Object, e As EventArgs)
        ExportFakturPDF(Today, False)
    End Sub
    ''' <summary>
    ''' The Tag, converted to a string, becomes the Uzivatel whose password the dialog changes.
    ''' </summary>
    Private Sub mnuZmenaHesla_Click(sender As Object, e As EventArgs)
        Dim frm As New frmNoveHesloCizimu With {.Uzivatel = CStr(sender.tag)}
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' frmABO receives the current filter and agenda; Natazeni runs after the dialog closes,
    ''' whatever its result.
    ''' </summary>
    Private Sub mnuImportABO_Click(sender As Object, e As EventArgs)
        Dim frm As New frmABO(Filtr, Me.Agenda)
        frm.ShowDialog()
        Natazeni()
    End Sub
    ''' <summary>
    ''' The payment date range comes from prvniho and posledniho of either a PlatbaFiltr or an
    ''' ObedFiltr. The rounding mode goes from config through a string to a Byte, and the marked
    ''' grid IDs are passed as a list. Create and Write run in either case.
    ''' </summary>
    Private Sub mnuExportABO_Click(sender As Object, e As EventArgs)
        Dim abo As New clsABOWriter(Me.Agenda)
        If TypeOf _filtr Is PlatbaFiltr Then
            With CType(Filtr, PlatbaFiltr)
                abo.SetPolozkyPlatby(.prvniho, .posledniho, CByte(CStr(myConfig.ZpusobZaokrouhlovani)), 0, SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID"))
            End With
        ElseIf TypeOf _filtr Is ObedFiltr Then
            With CType(Filtr, ObedFiltr)
                abo.SetPolozkyPlatby(.prvniho, .posledniho, CByte(CStr(myConfig.ZpusobZaokrouhlovani)), 0, SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID"))
            End With
        End If
        abo.Create()
        abo.Write()
    End Sub
    ''' <summary>
    ''' Only the Pece2023 agenda is handled; for any other agenda the click does nothing. The range
    ''' runs from the filter month to Posledniho of that month. Every LOCK whose start and end match
    ''' that range exactly is deleted. A lock with any other range is not found, which is why the
    ''' message points to the Locks window.
    ''' </summary>
    Private Sub mnuOdemknout_Click(sender As Object, e As EventArgs)
        If JePravo(PravaEnum.ZamkyPece, "") Then
            Dim dtod As Date
            Dim dtdo As Date
            Select Case Agenda
                Case TypAgendy.Pece2023
                    dtod = CType(Filtr, PeceFiltr).Mesic
                    dtdo = Posledniho(CType(Filtr, PeceFiltr).Mesic)

                    Dim temp = From l In myContext.LOCKs Where l.DATUMOD.Equals(dtod) And l.DATUMDO.Equals(dtdo)
                    Dim locks As List(Of LOCK) = (From l In temp Select l).ToList
                    If locks.Count = 0 Then
                        InformacniHlaseni("Nebyl nalezen zámek od prvního do posledního, zkuste odemknout péči ručně z okna Zámků.")
                        Exit Sub
                    End If

                    For Each jedentenlock In locks
                        myContext.LOCKs.DeleteOnSubmit(jedentenlock)
                    Next
                    SaveToDB(myContext, True, False)
                    InformacniHlaseni(String.Format("Měsíc {0:MMMM yyyy} byl odemčen a je přístupný pro úpravy.", dtod))
                    StartThreadZamky(dtod, dtdo)

            End Select
        End If
    End Sub

    ''' <summary>
    ''' A new LOCK is inserted without looking for existing ones, so locking the same month twice
    ''' adds two rows; unlocking deletes all rows with that range.
    ''' </summary>
    Private Sub mnuZamknout_Click(sender As Object, e As EventArgs)
        If JePravo(PravaEnum.ZamkyPece, "") Then
            Dim dtod As Date
            Dim dtdo As Date
            Select Case Agenda
                Case TypAgendy.Pece2023
                    dtod = CType(Filtr, PeceFiltr).Mesic
                    dtdo = Posledniho(CType(Filtr, PeceFiltr).Mesic)

                    Dim l As New LOCK With {.DATUMOD = dtod, .DATUMDO = dtdo}
                    myContext.LOCKs.InsertOnSubmit(l)
                    SaveToDB(myContext, True, False)
                    InformacniHlaseni(String.Format("Měsíc {0:MMMM yyyy} byl zamčen.", dtod))
                    StartThreadZamky(dtod, dtdo)

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Client ID and name are read from the focused row before the ZamkyKlient right is checked.
    ''' Only locks for that client whose start and end exactly match the Pece2023 filter month are
    ''' removed.
    ''' </summary>
    Private Sub mnuOdemknoutKlient_Click(sender As Object, e As EventArgs)
        Dim klid As Integer = GetFocusedRowID(grdTabulkaView, "ID")
        Dim klnm As String = GetFocusedRowValue(grdTabulkaView, "PRAJM").ToString
        If Not JePravo(PravaEnum.ZamkyKlient, "") Then
            JePravoChyboveHlaseni(PravaEnum.ZamkyKlient)
            Exit Sub
        End If
        Dim dtod As Date
        Dim dtdo As Date
        Select Case Agenda
            Case TypAgendy.Pece2023
                dtod = CType(Filtr, PeceFiltr).Mesic
                dtdo = Posledniho(CType(Filtr, PeceFiltr).Mesic)

                Dim locks As List(Of LOCK_KLIENT) = (From l In myContext.LOCK_KLIENTs Where l.KLIENT = klid And l.DATUMOD.Equals(dtod) And l.DATUMDO.Equals(dtdo) Select l).ToList
                If locks.Count = 0 Then
                    InformacniHlaseni("Nebyl nalezen zámek od prvního do posledního, zkuste odemknout péči ručně z karty klienta.")
                    Exit Sub
                End If

                For Each jedentenlock In locks
                    myContext.LOCK_KLIENTs.DeleteOnSubmit(jedentenlock)
                Next
                SaveToDB(myContext, True, False)
                StartThreadZamky(dtod, dtdo)

        End Select
    End Sub

    ''' <summary>
    ''' Adds a LOCK_KLIENT row for the focused client over the filter month, whether or not one
    ''' already exists, then saves and starts StartThreadZamky for that range.
    ''' </summary>
    Private Sub mnuZamknoutKlient_Click(sender As Object, e As EventArgs)
        Dim klid As Integer = GetFocusedRowID(grdTabulkaView, "ID")
        Dim klnm As String = GetFocusedRowValue(grdTabulkaView, "PRAJM").ToString
        If Not JePravo(PravaEnum.ZamkyKlient, "") Then
            JePravoChyboveHlaseni(PravaEnum.ZamkyKlient)
            Exit Sub
        End If
        Dim dtod As Date
        Dim dtdo As Date
        Select Case Agenda
            Case TypAgendy.Pece2023
                dtod = CType(Filtr, PeceFiltr).Mesic
                dtdo = Posledniho(CType(Filtr, PeceFiltr).Mesic)

                Dim l As New LOCK_KLIENT With {.KLIENT = klid, .DATUMOD = dtod, .DATUMDO = dtdo}
                myContext.LOCK_KLIENTs.InsertOnSubmit(l)
                SaveToDB(myContext, True, False)
                StartThreadZamky(dtod, dtdo)

        End Select
    End Sub
    ''' <summary>
    ''' Filtr must be a PeceFiltr here, since Agenda is not checked before the cast. From the
    ''' dialog's entity only TYPZAMKU is used. Clients are identified by the marked row IDs, passed
    ''' to SpZamekKlientCreate as one string.
    ''' </summary>
    Private Sub mnuZamknoutKlientOznacene_Click(sender As Object, e As EventArgs)
        If Not JePravo(PravaEnum.ZamkyKlient, "") Then
            JePravoChyboveHlaseni(PravaEnum.ZamkyKlient)
            Exit Sub
        End If
        Dim dtod As Date = CType(Filtr, PeceFiltr).Mesic
        Dim dtdo As Date = Posledniho(CType(Filtr, PeceFiltr).Mesic)
        Dim frm As New frmZamekKlientHromadny
        frm.SetMesic(dtod, dtdo)
        If frm.ShowDialog = DialogResult.OK Then
            Dim zamek As LOCK_KLIENT = frm.TatoEntita
            Dim klienti As String = SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID")
            Dim myr As IMultipleResults = myContext.SpZamekKlientCreate(klienti, dtod, dtdo, zamek.TYPZAMKU)
            Dim res1 As List(Of SpZamekKlientCreateResult) = myr.GetResult(Of SpZamekKlientCreateResult).ToList
            Dim res2 As List(Of SpZamekKlientCreateResult) = myr.GetResult(Of SpZamekKlientCreateResult).ToList
            Natazeni()
        End If
    End Sub
    ''' <summary>
    ''' Removes client locks for all marked rows through SpZamekKlientUnlock, with no prompt and no
    ''' Agenda check; Filtr must be a PeceFiltr.
    ''' </summary>
    Private Sub mnuOdemknoutKlientOznacene_Click(sender As Object, e As EventArgs)
        If Not JePravo(PravaEnum.ZamkyKlient, "") Then
            JePravoChyboveHlaseni(PravaEnum.ZamkyKlient)
            Exit Sub
        End If
        Dim dtod As Date = CType(Filtr, PeceFiltr).Mesic
        Dim dtdo As Date = Posledniho(CType(Filtr, PeceFiltr).Mesic)
        Dim klienti As String = SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID")
        myContext.SpZamekKlientUnlock(klienti, dtod, dtdo)
        Natazeni()
    End Sub
    ''' <summary>
    ''' Exports grdTabulkaView through modOO.ExportDxGrid with False as the second argument.
    ''' </summary>
    Private Sub toolmyODSExport_Click(sender As Object, e As EventArgs)
        modOO.ExportDxGrid(grdTabulkaView, False)
    End Sub
End Class
