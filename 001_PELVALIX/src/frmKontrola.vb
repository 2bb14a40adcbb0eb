' Edits one KONTROLA record through the bsData binding source and manages the documents attached
' to it. The ID property must be set before the form loads: it opens a context and creates or
' fetches the entity. Load then binds the lookups and documents helper to that same context and
' entity, and Shown assigns the preset client to a new record. Tab events drive the rest: the
' documents grid reloads when its tab is active and saves its layout when left, and the QR tab
' builds a code for the record's client. The care link saves, rebuilds the client's month of care
' rows and opens a calendar on them.
Imports PELVALIX.Dokumenty
Imports System.Data.Linq
Friend Class frmKontrola
    Inherits frmBasicEdit
    Implements IEditForm
    ''' <summary>
    ''' Entity bound to bsData; stays Nothing until ID is set, and the ID getter reports 0 in that
    ''' case.
    ''' </summary>
    Private tatoEntita As KONTROLA = Nothing
    Private myUserSettings As clsKonfiguraceUser = Nothing
    Public isKopie As Boolean = False
    Public Klient As Integer
    Private odbery As KontrolaOdbery

    Public Sub New()
        InitializeComponent()
        ' Wired by hand rather than with Handles; Shown fires after Load, so the client is written
        ' into an entity that bsData already shows.
        AddHandler Me.Shown, AddressOf frmKontrola_Shown
    End Sub

    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Set(ByVal Value As Integer)
            ' Each ID assignment opens a context, and the entity is fetched through it, so Load's
            ' lookups and the document queries run on the same context that tracks this record.
            myContext = GetContext(True)
            ' 0 means a new, unsaved entity whose ID stays 0, which Load and Shown test to tell
            ' new records from existing ones.
            If Value = 0 Then
                tatoEntita = New KONTROLA()
            Else
                tatoEntita = FindByID(Of KONTROLA)(Value, myContext)
            End If
        End Set
        Get
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
    End Property

    ''' <summary>
    ''' A new check opened from a client card belongs to that client (Klient, set before Show); 0
    ''' means none was given.
    ''' </summary>
    Private Sub frmKontrola_Shown(sender As Object, e As EventArgs)
        If tatoEntita.ID = 0 AndAlso Klient > 0 Then tatoEntita.KLIENT = Klient
    End Sub

    Private Sub frmKontrolaEdit_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Load
        myUserSettings = clsKonfiguraceUser.GetSingleton()
        PripojSearchLookUpEdit(cmbKlienti2, KlientiCache.GetList(), bsData, "KLIENT", True, False, False, False)
        PripojComboImage(cmbDulezitost2, CreateKontrolaDulezitostDictionary(False), bsData, "DULEZITOST", CreateKontrolaDulezitostImageList(False), True)
        PripojComboText(cmbSkupina1, myContext.VwKontrolySkupina1s, "SKUPINA1", bsData, "SKUPINA1")
        PripojComboText(cmbSkupina2, myContext.VwKontrolySkupina2s, "SKUPINA2", bsData, "SKUPINA2")
        ' A new record (ID 0) gets VsechnyAktualniPecovatelky, an existing one VsichniKlicovi,
        ' both shown through their "value" column.
        PripojComboText(cmbProvedl, If(tatoEntita.ID = 0, VsechnyAktualniPecovatelky, VsichniKlicovi), "value", bsData, "PROVEDL")
        ' Created only here, so FormClosing and the document buttons rely on Load having run.
        dokument = New Dokumenty(myContext, "DOKUMENTYKONTROLA", "SpLoadDokumentKontrola", "SpSaveDokumentKontrola")
        ' The data source is attached after all lookups are bound to bsData, so they pick up the
        ' entity's values on first display.
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
        Dim cords = tatoEntita.GetGPS()
        ' The GPS label and link appear only when the entity returns coordinates.
        Dim GPSset = cords IsNot Nothing
        lblGPS.Visible = GPSset
        lnkGPS.Visible = GPSset
        If GPSset Then lnkGPS.Text = tatoEntita.GetGPS.ToString()
    End Sub

    Private Sub frmKontrola_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabKontrola.SelectedIndexChanged, Me.Activated
        ' Runs on tab change and on every activation, so documents added in separately opened
        ' document windows show up when focus returns here.
        Select Case tabKontrola.SelectedTab.Name
            Case "tabDokumenty"
                NatahniDokumenty()
        End Select
    End Sub

    ''' <summary>
    ''' Saves the grid layout both when leaving the documents tab and when the whole form loses
    ''' focus.
    ''' </summary>
    Private Sub frmKontrola_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabKontrola.Deselecting, Me.Deactivate
        Select Case tabKontrola.SelectedTab.Name
            Case "tabDokumenty"
                modDevExpress.SaveLayout(myContext, Me.grdDokumentyView, TypAgendy.KontrolyDokumenty)
        End Select

    End Sub

    Private Sub frmKontrola_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Document check runs on every close, before the context menu is released.
        dokument.KontrolaDokumentu()
        If contMenu IsNot Nothing Then contMenu.Dispose()
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate fires pending Validating handlers such as the time fields before EndEdit
        ' commits control values into the entity.
        Me.Validate()
        bsData.EndEdit()
        Return True
    End Function

    Private Sub frmHelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("Evidence_zaznamu")
    End Sub

    Private Sub txtDo_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles txtDo.Validating
        ' The incoming Cancel is put back after NaCas, so this handler never changes whether focus
        ' may leave the field.
        Dim Cancel As Boolean = eventArgs.Cancel
        NaCas(Me.txtDo)
        eventArgs.Cancel = Cancel
    End Sub

    Private Sub txtOd_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles txtOd.Validating
        Dim Cancel As Boolean = eventArgs.Cancel
        NaCas(Me.txtOd)
        eventArgs.Cancel = Cancel
    End Sub

    Private Sub lnkPece_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPece.LinkClicked
        Dim akceSQL, dotazSQL As String
        Dim prvniDen, posledniDen As Date
        Dim aUkony As UKONY

        Try
            'Save, zab. aby se nam ulozili hodiny do DB
            If Not SaveData(True) Then Exit Sub
            ' Bounds of DATUM's month: a DATUM in a 30-day month yields the 1st and the 30th via
            ' PocetDnu. A missing DATUM throws on .Value and ends in the Catch message.
            prvniDen = DateSerial(tatoEntita.DATUM.Value.Year, tatoEntita.DATUM.Value.Month, 1)
            posledniDen = DateSerial(tatoEntita.DATUM.Value.Year, tatoEntita.DATUM.Value.Month, PocetDnu(tatoEntita.DATUM.Value.Month, tatoEntita.DATUM.Value.Year))
            ' Removes this client's zero-count care rows in that month whose date lies outside the
            ' interval of their decision, before the month is regenerated.
            akceSQL = String.Format("delete pece from pece join ukony on pece.ukony = ukony.id join vwInterval on ukony.rozhodnuti = vwInterval.id " & _
                               "where pece.pocet = 0 and pece.datum between {0} and {1} and pece.datum not between vwInterval.dzahajeni and vwInterval.dukonceni and klient= {2}",
                               SQLDate(prvniDen), SQLDate(posledniDen), tatoEntita.KLIENT)
            ExecuteActionCommand(GetContext(True), akceSQL, True)

            ' Rebuilds the client's care rows for the month with the current user's settings.
            PrihlasPeciKlientovi(tatoEntita.DATUM.Value.Month, tatoEntita.DATUM.Value.Year, tatoEntita.KLIENT, clsKonfiguraceUser.GetSingleton)

            ' Any single UKONY with care in the month is enough to open the calendar; none means
            ' no active contract and the method stops.
            dotazSQL = String.Format("SELECT TOP 1 UKONY.* FROM PECE JOIN UKONY ON PECE.UKONY = UKONY.ID JOIN ROZHODNUTI ON UKONY.ROZHODNUTI = ROZHODNUTI.ID " & _
                                     "WHERE pece.datum between {0} and {1} and ROZHODNUTI.KLIENT = {2}", _
                                     SQLDate(prvniDen), SQLDate(posledniDen), tatoEntita.KLIENT)
            aUkony = myContext.ExecuteQuery(Of UKONY)(dotazSQL).FirstOrDefault
            If aUkony Is Nothing Then
                InformacniHlaseni("Klient nemá v tomto období aktivní smlouvu, nelze zobrazit kalednář pro zadávání úkonů.")
                Exit Sub
            End If

            ' Calendar opens as an MDI child positioned on the first day of the month.
            Dim frm As New frmKalendar2 With {.MdiParent = frmStart, .TytoUkony = aUkony,
                                              .Mesic = prvniDen}
            frm.Show()
        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilt on each click of the text link; the previous menu is disposed first and the last one
    ''' on close.
    ''' </summary>
    Private contMenu As ContextMenuStrip = Nothing

    Public Sub VybranyText(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The item's Tag carries the full text, which replaces TEXT.
        tatoEntita.TEXT = CType(sender, ToolStripMenuItem).Tag.ToString()
    End Sub

    Private Sub lnkVyberTextu_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnkVyberTextu.MouseClick
        ' Lists name/text pairs ordered by name; an empty list shows a hint instead of a menu.
        Dim aSeznam = (From t In myContext.KONTROLATEXTs Order By t.NAZEV Select New With {t.NAZEV, t.TEXT}).ToList

        If aSeznam.Count = 0 Then
            InformacniHlaseni("Číselník 'Texty záznamů' neobsahuje žádné položky. Přidejte texty pomocí nabídky: Nastavení / Číselníky / Texty záznamů.")
            Exit Sub
        End If

        If contMenu IsNot Nothing Then contMenu.Dispose()
        contMenu = New ContextMenuStrip()
        For Each a In aSeznam
            Dim ostrata As New ToolStripMenuItem
            ostrata.Tag = a.TEXT
            ostrata.Text = a.NAZEV
            AddHandler ostrata.Click, AddressOf VybranyText
            contMenu.Items.Add(ostrata)
        Next a

        contMenu.Show(sender, e.Location)
    End Sub
    '*******************************************************************************************************************************************
    ' Dokumenty
    '*******************************************************************************************************************************************
    Private dokument As Dokumenty
    ''' <summary>
    ''' Data and saved layout load between the begin/end calls of the grid.
    ''' </summary>
    Private Sub NatahniDokumenty()
        Dim seznamDokumentu As ISingleResult(Of SpSeznamDokumentyKontrolaResult)

        modDevExpress.BeginInitDXGrid(Me.grdDokumenty)

        ' A new record passes ID 0 here.
        seznamDokumentu = myContext.SpSeznamDokumentyKontrola(tatoEntita.ID)
        modDevExpress.NatahniDataDXGrid(Me.grdDokumenty, seznamDokumentu, myUserSettings, Nothing, False, Nothing, False)
        modDevExpress.LoadLayout(Me.grdDokumentyView, TypAgendy.KontrolyDokumenty)
        modDevExpress.EndInitDXGrid(Me.grdDokumenty)
    End Sub

    Private Sub btnPridatDokument_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPridatDokument.Click
        ' Saving first gives a new record its ID before the child document refers to it through
        ' Kontrola.
        If Not SaveData(False) Then Exit Sub
        Dim frm As New frmDokumentKontrola
        frm.ID = 0
        frm.Kontrola = Me.tatoEntita.ID
        frm.Show()
    End Sub

    Private Sub btnVlastnostiDokument_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVlastnostiDokument.Click
        If Not SaveData(False) Then Exit Sub
        ' Only a positive focused-row ID leads to opening the properties window.
        Dim idDokumentu = GetFocusedRowID(Me.grdDokumentyView, "ID")
        If idDokumentu > 0 Then
            Dim frm As New frmDokumentKontrola
            frm.ID = idDokumentu
            frm.Show()
        End If
    End Sub

    Private Sub btnOtevritDokument_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOtevritDokument.Click, grdDokumentyView.DoubleClick
        If Not SaveData(False) Then Exit Sub
        Dim idDokumentu = GetFocusedRowID(Me.grdDokumentyView, "ID")
        If idDokumentu > 0 Then
            Dim myFile As DOKUMENTYKONTROLA = Nothing
            myFile = FindByID(Of DOKUMENTYKONTROLA)(idDokumentu, myContext)
            Dim param As New DownloadDokumentParam(myFile.ID, myFile.SOUBOR, myFile.S3)
            ' Downloads the file locally and opens it with the program associated with its type;
            ' Nothing skips the open.
            Dim fi As System.IO.FileInfo = dokument.DownloadDokument(param)
            If fi IsNot Nothing Then
                System.Diagnostics.Process.Start(fi.FullName)
            End If
        End If
    End Sub

    Private Sub btnOdstranitDokument_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOdstranitDokument.Click
        If Not SaveData(False) Then Exit Sub
        Dim idDokumentu = GetFocusedRowID(Me.grdDokumentyView, "ID")
        If idDokumentu <= 0 Then Exit Sub
        If DotazovaciHlaseni("Opravdu chcete odstranit tento dokument?") = MsgBoxResult.Yes Then
            Dim myFile As DOKUMENTYKONTROLA = FindByID(Of DOKUMENTYKONTROLA)(idDokumentu, myContext)
            Dim param As New DeleteDokumentParam(myFile.ID, myFile.SOUBOR)
            ' The database row is deleted and the grid reloaded only when the file removal
            ' succeeds.
            If dokument.DeleteDokument(param) Then
                myContext.DOKUMENTYKONTROLAs.DeleteOnSubmit(myFile)
                SaveToDB(myContext, True, False)
                NatahniDokumenty()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Map helper created on first use and reused for later clicks.
    ''' </summary>
    Private mapa As clsMapa

    Private Sub lnkGPS_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkGPS.LinkClicked
        Dim cords = tatoEntita.GetGPS()
        If mapa Is Nothing Then
            mapa = New clsMapa()
        End If
        mapa.ZobrazAdresu(cords)
    End Sub

    ''' <summary>
    ''' Shares SelectedIndexChanged with frmKontrola_Activated, so both run on each tab change.
    ''' </summary>
    Private Sub tabKontrola_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tabKontrola.SelectedIndexChanged
        If tabKontrola.SelectedTab.Equals(Me.tabQR) Then
            VygenerujQRKod()
        End If
    End Sub

    Private Sub VygenerujQRKod()
        ' Without a client (Nothing or 0) there is nothing to encode, so the viewer is hidden.
        If Me.tatoEntita.KLIENT Is Nothing OrElse Me.tatoEntita.KLIENT = 0 Then
            Viewer.Visible = False
            Exit Sub
        End If
        Viewer.Visible = True
        ' Schovam managera tool stripu
        Me.Viewer.Toolbar.ToolStrip.Visible = False
        ' Vyuziu jen qr kody z kontroly
        Dim datova_cast As String = String.Format("{0}|{1}|K{2}|U-2", GlobalServerName, GlobaldbName, Me.tatoEntita.KLIENT)
        Dim QrReport As New rptQRSingle(datova_cast)
        QrReport.Run()
        Me.Viewer.Document = QrReport.Document
        Me.Viewer.ReportViewer.Zoom = -2
    End Sub


End Class
