' Edits one Revize record for a client in a DevExpress wizard whose editors are bound through
' bsData. The ID property must be set before the form loads: zero builds a new Revize prefilled
' from the client whose key is in Klient, any other value loads that record, and both use
' myContext, which is created on first need and then serves every query and save. Load binds the
' entity, fills the services grid and watches Revize1 so that the event checkbox follows it. Link
' labels copy single text fields from the client's latest earlier review, and two actions add
' service rows, either from the client's current services or from a chosen decision, then reload
' the grid. Saving goes through SaveData, which inserts a new record and submits it, and when the
' form closes it can also create a system event for the day before the next review.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraLayout
Imports System.Data.Linq.SqlClient
Imports DevExpress.XtraWizard
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Data.Linq
Imports DevExpress.XtraEditors.DXErrorProvider
Imports PELVALIX.SpolecneMetody
Imports PELVALIX.modDevExpress
Imports PELVALIX.modTisk
Imports PELVALIX.modul


Public Class frmIPP2
    Implements IEditForm

    ''' <summary>
    ''' The Revize being edited. It is set by ID, bound to bsData in Load and read or changed by
    ''' almost every handler, so ID must be assigned before the form is shown, or the first read of
    ''' tatoEntita fails.
    ''' </summary>
    Private tatoEntita As Revize

#Region "Vlastnosti formu"

    ''' <summary>
    ''' Vrací nebo nastavuje klíč aktuálního záznamu revize.
    ''' Při přiřazení hodnoty 0 založí novou revizi s výchozími
    ''' údaji klienta, jinak načte existující záznam z databáze.
    ''' </summary>
    Public Shadows Property ID() As Integer Implements IEditForm.ID
        Get
            Return tatoEntita.ID
        End Get
        Set(value As Integer)
            ' The context is created here because ID may be assigned before Load. The entity must
            ' come from this same context so that later submits and deletes through it track the
            ' entity.
            If myContext Is Nothing Then myContext = GetAnotherContext()
            ' Zero means a new record. Klient must already hold an existing client key: if
            ' FindByID returns Nothing, reading vybranyKlient.ID throws.
            If value = 0 Then
                tatoEntita = New Revize
                Dim vybranyKlient As KLIENT = FindByID(Of KLIENT)(Me.Klient, myContext)
                tatoEntita.KLIENT = vybranyKlient.ID
                tatoEntita.Klicovy = vybranyKlient.Klicovy
                tatoEntita.Oscil = vybranyKlient.OSCIL
                ' DATUM also bounds the earlier-review lookups in the link handlers and is the
                ' base date for the 3, 6 and 12 month buttons.
                tatoEntita.DATUM = Today
                tatoEntita.SetNew()
            Else
                tatoEntita = FindByID(Of Revize)(value, myContext)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Vrací Id klienta, pro kterého zakládáme revizi.
    ''' Pouze v okamžiku, kdy ukládáme nový záznam a
    ''' potřebujeme načíst od klienta výchozí údaje
    ''' </summary>
    Public Property Klient As Integer

    Dim myUserSettings As clsKonfiguraceUser = Nothing

#End Region


    Private WithEvents customButton As WizardButton

    Private Sub frmIPP2_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load


        myUserSettings = clsKonfiguraceUser.GetSingleton

        ' The key-worker lookup is attached to the KLICOVY column of bsData before bsData receives
        ' its data source.
        PripojSearchLookUpEditImageRIP(Me.cmbKlicovy, CreatePracovniciCombo(), bsData, "KLICOVY", False, False, False, False)

        ' For an existing record the entity is fetched again from myContext. For a new one ID
        ' reads 0 from the prefilled instance, so that instance is kept.
        If ID <> 0 Then tatoEntita = FindByID(Of Revize)(ID, myContext)

        bsData.DataSource = tatoEntita

        ' The event checkbox is offered only for a new record. Udalost reads it after a save that
        ' closes the form.
        Me.chkUdalost.Visible = tatoEntita.IsNew
        Me.NactiMrizkuCinnosti()

        ' From here on, changes to Revize1 update chkUdalost.Enabled through
        ' tatoEntita_PropertyChanged.
        AddHandler tatoEntita.PropertyChanged, AddressOf tatoEntita_PropertyChanged


        ' The go-to-step button starts hidden. WizardControl1_CustomizeCommandButtons decides on
        ' each page whether to show it and where.
        Me.customButton = New DevExpress.XtraWizard.WizardButton(Me.WizardControlIPP)
        Me.customButton.Visible = False
        Me.customButton.SetText("Přejít na krok ...")
        Me.customButton.TabIndex = 2
        Me.panCudliky.Visible = False

    End Sub

    Private Sub frmIPP_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Me.Text = $"Individuální plán péče - {FindKlient(tatoEntita.KLIENT, myContext)}"

        Try
            ' When the record is locked (ZAMEK), the wizard's child control at index 2 is
            ' disabled. Any exception here, such as the wizard having fewer children, is swallowed
            ' so the form still opens.
            Me.WizardControlIPP.Controls(2).Enabled = Not tatoEntita.ZAMEK
        Catch ex As Exception

        End Try
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate pushes the focused editor's pending value and EndEdit commits bsData, so
        ' tatoEntita holds every edit before the submit.
        Me.Validate()
        bsData.EndEdit()
        Return True
    End Function

    Protected Overrides Function SaveData(Optional AndClose As Boolean = True) As Boolean
        prepareToSave()

        Try
            ' A record whose ID is still 0 is queued for insert. The print and service buttons
            ' read tatoEntita.ID after SaveData(False) and use it as the rows' REVIZE key, so a
            ' second call does not queue the record again.
            If ID = 0 Then myContext.Revizes.InsertOnSubmit(tatoEntita)
        Catch ex As Exception
            ' A failure while queuing is shown in a balloon over the wizard and returns False, so
            ' callers skip their follow-up work.
            ZobrazChybuVBalonu(ex.ToString, Me.WizardControlIPP)
            eprError.UpdateBinding()
            Return False
        End Try

        ' With AndClose the event is created and the form closes. Otherwise it returns True and
        ' stays open, so the caller can go on with the saved record.
        If SaveToDBJenSubmit(myContext, True) Then
            If AndClose Then
                Udalost()
                Me.Close()
                Return True
            Else
                Return True
            End If

        Else
            ' On a failed submit the entity's Error text is shown and ClosedByButton is cleared
            ' before returning False.
            Me.ClosedByButton = False
            ZobrazChybuVBalonu(tatoEntita.Error, Me.WizardControlIPP)
            eprError.UpdateBinding()
            Return False
        End If

    End Function

    Private Sub WizardControl1_CustomizeCommandButtons(ByVal sender As Object, ByVal e As DevExpress.XtraWizard.CustomizeCommandButtonsEventArgs) Handles WizardControlIPP.CustomizeCommandButtons
        ' The button appears only on plain WizardPage pages of a saved record. It stays hidden for
        ' a new record (ID 0) and for other page types.
        If TypeOf e.Page Is WizardPage And tatoEntita.ID <> 0 Then
            ' The button sits at x = 10, level with the wizard's Back button.
            Me.customButton.Location = New System.Drawing.Point(10, e.PrevButton.Location.Y)
            Me.customButton.Visible = True
        Else : Me.customButton.Visible = False
        End If
    End Sub

    Private Sub customButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customButton.Click
        ' A fresh menu is built on each click, with one item per wizard page. Each item's Tag
        ' holds its page for popupMenu_Click.
        Dim popupMenu As New ContextMenu()
        For Each page As BaseWizardPage In Me.WizardControlIPP.Pages
            Dim menuItem As New MenuItem()
            menuItem.Text = page.Text
            menuItem.Tag = page
            popupMenu.MenuItems.Add(menuItem)
            AddHandler menuItem.Click, AddressOf popupMenu_Click
        Next page
        popupMenu.Show(customButton, New Point(0, customButton.Height))
    End Sub

    Private Sub popupMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Selects the tagged page directly instead of stepping through Next and Back.
        Dim WizardPage As BaseWizardPage = DirectCast((DirectCast(sender, MenuItem)).Tag, BaseWizardPage)
        Me.WizardControlIPP.SelectedPage = WizardPage
    End Sub

    Private Sub WizardControl1_CancelClick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WizardControlIPP.CancelClick
        Me.Close()
    End Sub

    Private Sub CompletionWizardPage1_PageCommit(ByVal sender As System.Object, e As System.EventArgs) Handles CompletionWizardPage1.PageCommit
        ' Uses the default AndClose = True, so finishing the wizard saves, creates the event when
        ' it is requested, and closes the form.
        SaveData()

    End Sub
    Private Sub lnkPrevzitSituaci_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPrevzitSituaci.LinkClicked

        ' Picks the client's review with the latest DATUM strictly before this one's, so reviews
        ' on the same day are not considered. If none is found, the field is left unchanged;
        ' otherwise the copied text replaces the current text.
        Dim Minule = myContext.Revizes.Where(Function(x) x.KLIENT = Me.tatoEntita.KLIENT AndAlso x.DATUM < Me.tatoEntita.DATUM).OrderByDescending(Function(x) x.DATUM).Select(Function(x) x).FirstOrDefault

        If Minule IsNot Nothing Then
            Me.tatoEntita.POPIS_SITUACE = Minule.POPIS_SITUACE
        End If

    End Sub

    Private Sub lnkPrevzitCil_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPrevzitCil.LinkClicked

        ' Same lookup as for the situation text; here the previous Oscil replaces the current one.
        Dim Minule = myContext.Revizes.Where(Function(x) x.KLIENT = Me.tatoEntita.KLIENT AndAlso x.DATUM < Me.tatoEntita.DATUM).OrderByDescending(Function(x) x.DATUM).Select(Function(x) x).FirstOrDefault

        If Minule IsNot Nothing Then
            Me.tatoEntita.Oscil = Minule.Oscil
        End If

    End Sub

    Private Sub linkLabelCasto_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkLabelCasto.LinkClicked

        Dim myMenu As ContextMenuStrip = New ContextMenuStrip
        ' The menu is disposed after it closes. Disposal is posted through BeginInvoke so it runs
        ' after the Closed event has finished.
        AddHandler myMenu.Closed, Sub(s, a) BeginInvoke(New MethodInvoker(Sub() CType(s, ContextMenuStrip).Dispose()))
        Dim myLink As LinkLabel = CType(sender, LinkLabel)
        ' Builds one item per entry of mod9.VsechnyOsobniCile and shows the menu to the right of
        ' the link.
        For Each OsobniCil As OSOBNICILE In mod9.VsechnyOsobniCile
            Dim mnuItem As New ToolStripMenuItem
            mnuItem.Text = OsobniCil.NAZEV
            mnuItem.Tag = OsobniCil
            myMenu.Items.Add(mnuItem)
            AddHandler mnuItem.Click, AddressOf mnuOsobniCil_Click
        Next
        myMenu.Show(sender, myLink.Width, 0)
    End Sub

    Sub mnuOsobniCil_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim myItem As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        With tatoEntita
            ' In VB, Nothing = "" is True, so a null Oscil is treated as empty. A non-empty text
            ' gets the chosen ZNENI on a new line: "A" plus pick "B" gives "A", newline, "B".
            If .Oscil = "" Then
                .Oscil = CType(myItem.Tag, OSOBNICILE).ZNENI
            Else
                .Oscil &= vbNewLine & CType(myItem.Tag, OSOBNICILE).ZNENI
            End If
        End With
    End Sub


    Private Sub lnkPrevzitZamereni_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPrevzitZamereni.LinkClicked

        ' Same earlier-review lookup as the other link handlers; here Zamerenipece is replaced.
        Dim Minule = myContext.Revizes.Where(Function(x) x.KLIENT = Me.tatoEntita.KLIENT AndAlso x.DATUM < Me.tatoEntita.DATUM).OrderByDescending(Function(x) x.DATUM).Select(Function(x) x).FirstOrDefault

        If Minule IsNot Nothing Then
            Me.tatoEntita.Zamerenipece = Minule.Zamerenipece
        End If

    End Sub
    Private Sub lnkPrevzitVlastniZdroje_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPrevzitVlastniZdroje.LinkClicked

        Dim Minule = myContext.Revizes.Where(Function(x) x.KLIENT = Me.tatoEntita.KLIENT AndAlso x.DATUM < Me.tatoEntita.DATUM).OrderByDescending(Function(x) x.DATUM).Select(Function(x) x).FirstOrDefault

        If Minule IsNot Nothing Then
            Me.tatoEntita.VLASTNIZDROJE = Minule.VLASTNIZDROJE
        End If

    End Sub
    Private Sub lnkPrevzitHodnoceniOrganizace_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPrevzitHodnoceniOrganizace.LinkClicked

        ' Same earlier-review lookup; here HODNOCENI_ORGANIZACE is replaced.
        Dim Minule = myContext.Revizes.Where(Function(x) x.KLIENT = Me.tatoEntita.KLIENT AndAlso x.DATUM < Me.tatoEntita.DATUM).OrderByDescending(Function(x) x.DATUM).Select(Function(x) x).FirstOrDefault

        If Minule IsNot Nothing Then
            Me.tatoEntita.HODNOCENI_ORGANIZACE = Minule.HODNOCENI_ORGANIZACE
        End If

    End Sub
    Private Sub lnkPrevzitHodnoceniKlienta_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPrevzitHodnoceniKlienta.LinkClicked

        Dim Minule = myContext.Revizes.Where(Function(x) x.KLIENT = Me.tatoEntita.KLIENT AndAlso x.DATUM < Me.tatoEntita.DATUM).OrderByDescending(Function(x) x.DATUM).Select(Function(x) x).FirstOrDefault

        If Minule IsNot Nothing Then
            Me.tatoEntita.HODNOCENI_KLIENT = Minule.HODNOCENI_KLIENT
        End If

    End Sub
    Private Sub lnkPrevzitPoznamky_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPrevzitPoznamky.LinkClicked

        Dim Minule = myContext.Revizes.Where(Function(x) x.KLIENT = Me.tatoEntita.KLIENT AndAlso x.DATUM < Me.tatoEntita.DATUM).OrderByDescending(Function(x) x.DATUM).Select(Function(x) x).FirstOrDefault

        If Minule IsNot Nothing Then
            Me.tatoEntita.Poznamka = Minule.Poznamka
        End If

    End Sub
    Private Sub lnkPrevzitRizika_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPrevzitRizika.LinkClicked

        ' Same earlier-review lookup; here RIZIKA is replaced.
        Dim Minule = myContext.Revizes.Where(Function(x) x.KLIENT = Me.tatoEntita.KLIENT AndAlso x.DATUM < Me.tatoEntita.DATUM).OrderByDescending(Function(x) x.DATUM).Select(Function(x) x).FirstOrDefault

        If Minule IsNot Nothing Then
            Me.tatoEntita.RIZIKA = Minule.RIZIKA
        End If

    End Sub

    Private Sub btnNacist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNacist2.Click

        ' Saves first without closing, so that tatoEntita.ID exists for the REVIZE key of the new
        ' rows. If the save fails, nothing is added.
        If SaveData(False) Then

            ' Reads the client's current services from VwAktualniUkonies, whose ID column is
            ' matched against the client key.
            Dim AktUkony As List(Of VwAktualniUkony) = (From c As VwAktualniUkony In myContext.VwAktualniUkonies
                Where c.ID = tatoEntita.KLIENT
                Select c).ToList

            For Each aot In AktUkony
                ' A service already in the plan (same UKON) is skipped, so repeated loads add no
                ' duplicates. Example: the plan holds 5 and 8 and the view returns 5, 8 and 12;
                ' only 12 is added.
                If tatoEntita.UKONYRs.Where(Function(F) F.UKON = aot.UKONID).Count = 0 Then
                    Dim nUkon As New UKONYR
                    nUkon.REVIZE = tatoEntita.ID
                    nUkon.UKON = aot.UKONID
                    nUkon.CETNOST = aot.CETNOST
                    tatoEntita.UKONYRs.Add(nUkon)
                End If
            Next

            SaveToDB(myContext, True, False)

            ' The grid is reloaded after the save because it comes from a stored procedure, not
            ' from UKONYRs.
            Me.NactiMrizkuCinnosti()

        End If

    End Sub

    Private Sub NactiMrizkuCinnosti()

        ' SpSeznamUkonuRevize lists the plan's services by the review key, so rows show in the
        ' grid only once they are saved. NastavTransflueci then applies the user settings to the
        ' grid view.
        Me.bsSeznamUkonu.DataSource = myContext.SpSeznamUkonuRevize(tatoEntita.ID)
        Me.grdTabulkaUkony.DataSource = Me.bsSeznamUkonu
        NastavTransflueci(grdTabulkaUkonyView, myUserSettings)

    End Sub

    Private Sub lnkJina_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkJina.LinkClicked

        If SaveData(False) Then

            ' Maps each entry's Id to its POPIS. A null Id fails at .Value, and a duplicate Id
            ' makes ToDictionary throw.
            Dim dicSmlouvy As Dictionary(Of Integer, String) = myContext.SpSeznamSmluvKlienta(tatoEntita.KLIENT).ToDictionary(Of Integer, String)(Function(F) F.Id.Value, Function(F) F.POPIS)


            Dim myMenu As ContextMenuStrip = New ContextMenuStrip
            AddHandler myMenu.Closed, Sub(s, a) BeginInvoke(New MethodInvoker(Sub() CType(s, ContextMenuStrip).Dispose()))

            For Each item In dicSmlouvy
                Dim mnuItem = New ToolStripMenuItem

                mnuItem.Tag = item.Key
                mnuItem.Text = item.Value
                AddHandler mnuItem.Click, AddressOf myMenuItem_Click
                myMenu.Items.Add(mnuItem)
            Next

            ' The menu opens at the link's top-left corner. Each item carries its key in Tag for
            ' myMenuItem_Click.
            myMenu.Show(lnkJina, 0, 0)

        End If

    End Sub

    Private Sub myMenuItem_Click(sender As Object, e As EventArgs)
        ' Tag holds the chosen key, which the query matches against ROZHODNUTI.ID.
        Dim myValue As Integer = CInt(DirectCast(sender, ToolStripMenuItem).Tag)
        ' Returns the decision's services in the VwAktualniUkony column shape. CETNOST is built
        ' from KOLIKRAT and ZAKOLIK: KOLIKRAT 2 with ZAKOLIK 1 gives "2x denně", KOLIKRAT 0 with
        ' ZAKOLIK 28 gives "měsíčně", ZAKOLIK 7 or -1 gives "týdně (vš.dny)" and 0 gives "dle
        ' potřeby". Any other ZAKOLIK adds no text.
        Dim rawSQL As String = "SELECT TOP 100000 KLIENT.ID, KLIENT.PRAJM, UKON.ID AS UKONID, UKON.NAZEV, UKONY.CENA, UKON.JEDNOTKA, CASE WHEN UKONY.KOLIKRAT <> 0 THEN CAST (UKONY.KOLIKRAT as varchar) + 'x ' ELSE '' END + CASE WHEN ZAKOLIK = 1 THEN 'denně' ELSE CASE WHEN ZAKOLIK = 7 OR ZAKOLIK = -1 THEN 'týdně (vš.dny)' ELSE CASE WHEN ZAKOLIK=28 THEN 'měsíčně' ELSE CASE WHEN ZAKOLIK = 0 THEN 'dle potřeby' ELSE '' END END END END AS CETNOST FROM KLIENT INNER JOIN ROZHODNUTI ON KLIENT.ID = ROZHODNUTI.KLIENT JOIN UKONY ON ROZHODNUTI.ID = UKONY.ROZHODNUTI JOIN UKON ON UKONY.UKON = UKON.ID WHERE ROZHODNUTI.ID = {0}"
        ' ExecuteQuery passes myValue as a parameter for {0} and maps the result columns by name
        ' onto VwAktualniUkony.
        Dim AktUkony As List(Of VwAktualniUkony) = myContext.ExecuteQuery(Of VwAktualniUkony)(rawSQL, myValue).ToList

        ' Same duplicate check by UKON as in btnNacist_Click. The record was saved when the menu
        ' was opened, so tatoEntita.ID is set.
        For Each aot In AktUkony
            If tatoEntita.UKONYRs.Where(Function(F) F.UKON = aot.UKONID).Count = 0 Then
                Dim nUkon As New UKONYR
                nUkon.REVIZE = tatoEntita.ID
                nUkon.UKON = aot.UKONID
                nUkon.CETNOST = aot.CETNOST
                tatoEntita.UKONYRs.Add(nUkon)
            End If
        Next

        SaveToDB(myContext, True, False)
        NactiMrizkuCinnosti()

    End Sub


    Private Sub grdTabulkaUkonyView_DoubleClick(sender As Object, e As EventArgs) Handles grdTabulkaUkonyView.DoubleClick

        ' Reads the key from the focused row's ID column. A value below 1, as when no data row is
        ' focused, opens nothing.
        Dim ID As Integer = GetFocusedRowID(Me.grdTabulkaUkonyView, "ID")
        If ID < 1 Then Exit Sub

        Dim f As New frmUkonyR
        f.ID = ID
        f.MdiParent = Nothing
        f.ShowDialog()

    End Sub

    Private Sub grdTabulkaUkonyView_KeyUp(sender As Object, e As KeyEventArgs) Handles grdTabulkaUkonyView.KeyUp

        If e.KeyCode = Keys.Delete Then

            Dim ID As Integer = GetFocusedRowID(Me.grdTabulkaUkonyView, "ID")
            ' The row is looked up in myContext. A key with no matching row ends the handler
            ' without asking.
            Dim myentita As UKONYR = FindUkonyR(ID, myContext)
            If myentita Is Nothing Then Exit Sub

            Message = DotazovaciHlaseni($"Opravdu chcete vyřadit z IPP úkon {myentita.NazevUkonu} včetně popisu?")
            ' Only a Yes answer deletes the row.
            If Message = MsgBoxResult.Yes Then
                Try
                    ' The row is deleted straight in the database, so the change log entry is
                    ' written by hand; the context is told of it too (its submit with the log finds
                    ' the row gone), so the plan's services no longer hold it. The trigger's abort
                    ' text is removed so that only the trigger's own message is shown.
                    myContext.ExecuteCommand("DELETE FROM UKONYR WHERE ID = {0}", myentita.ID)
                    myContext.UKONYRs.DeleteOnSubmit(myentita)
                    VytvorLogManualne(myContext, myentita, ChangeAction.Delete)
                Catch ex As System.Data.SqlClient.SqlException
                    ChyboveHlaseni(ex.Message.Replace("The transaction ended in the trigger. The batch has been aborted.", ""))
                End Try

                ' The grid is reloaded whether or not the delete succeeded.
                NactiMrizkuCinnosti()
            End If
        End If
    End Sub

    Private Sub btnTisk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTisk2.Click

        If SaveData(False) Then
            ' Saves without closing, then shows the report titled with the client's name and built
            ' from a command that carries this review's key. After that it clears ReportDD,
            ' creates the event if requested and closes the form itself.
            ZobrazReport(New rptIPP($"Individuální plán péče - {tatoEntita.KLIENTKLIENT.PRAJM_TITUL}"), $"spps9TiskRevize {tatoEntita.ID}")
            ReportDD = Nothing
            Udalost()
            Close()
        End If

    End Sub


    Private Sub btnMesic_Click(sender As Object, e As EventArgs) Handles btn12Mesicu2.Click, btn6Mesicu2.Click, btn3Mesice2.Click

        ' The interval is chosen from the button caption, tested for "3", then "6", then "12".
        ' DateAdd clamps to the month's end: a DATUM of 31 January plus 3 months gives 30 April.
        If DirectCast(sender, SimpleButton).Text.Contains("3") Then
            tatoEntita.Revize1 = DateAdd(DateInterval.Month, 3, tatoEntita.DATUM)
        ElseIf DirectCast(sender, SimpleButton).Text.Contains("6") Then
            tatoEntita.Revize1 = DateAdd(DateInterval.Month, 6, tatoEntita.DATUM)
        ElseIf DirectCast(sender, SimpleButton).Text.Contains("12") Then
            tatoEntita.Revize1 = DateAdd(DateInterval.Month, 12, tatoEntita.DATUM)
        End If

    End Sub

    Private Sub tatoEntita_PropertyChanged(sender As Object, e As PropertyChangedEventArgs)

        ' The event checkbox can be used only while a next review date is set.
        If e.PropertyName = "Revize1" Then chkUdalost.Enabled = tatoEntita.Revize1.HasValue

    End Sub

    Sub Udalost()
        ' Runs only when the checkbox is ticked and Revize1 has a value; otherwise no event is
        ' created.
        If chkUdalost.Checked Then
            If tatoEntita.Revize1.HasValue Then
                ' The event falls on the day before the review at 09:00. For example, a Revize1 of
                ' 15 March 14:30 gives 14 March 09:00.
                Dim tempDat = DateAdd(DateInterval.Day, -1, tatoEntita.Revize1.Value)
                tempDat = tempDat.Date
                Dim tempDAtum As Date = tempDat.AddHours(9)
                Dim tempNazev = "Revize IPP"
                Dim tempText As String = $"Datum revize IPP u klienta {tatoEntita.KLIENTKLIENT.PRAJM} nastane dne {tatoEntita.Revize1.Value:d}."
                Dim myklient As BaseBusiness = tatoEntita.KLIENTKLIENT
                Dim myKP As BaseBusiness = tatoEntita.KLIENTKLIENT.PRACOVNIK
                Dim mySP As BaseBusiness = Nothing

                ' This is a reference comparison. The review's worker is added as a third
                ' participant only when it is a different object from the client's key worker;
                ' otherwise the array passes Nothing in that place.
                If tatoEntita.PRACOVNIK IsNot myKP Then mySP = tatoEntita.PRACOVNIK

                Dim tempTyp As Integer = 1

                Dim msgr As Messenger = New Messenger
                msgr.VytvorSysUdalost(myContext, tempDAtum, tempNazev, tempText, {myklient, myKP, mySP}, tempTyp)

            End If
        End If


    End Sub

    Private Sub lnkHistorieZaznamy_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkHistorieZaznamy.LinkClicked
        ' Shows the change history of the loaded record.
        tatoEntita.ZobrazHistoriiZaznamu()
    End Sub

    Protected Overrides Sub HelpRequest(sender As Object, hlpevent As HelpEventArgs)
        Napoveda("")
    End Sub


End Class
