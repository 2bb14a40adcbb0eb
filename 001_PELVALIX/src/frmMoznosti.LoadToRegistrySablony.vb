' Backs the options dialog: on load it reads a per-user settings singleton and a database
' configuration object into the form's controls, and ToRegistry writes the controls back into both
' and persists them. Most controls are filled and read by hand, in matching load and save code,
' while a few go through the bsKonfiguraceUser binding source, which is why saving first ends
' edits on it. The colour pickers, the transparency track bar and the restore button change the
' shared settings object at once and repaint a preview grid of sample rows. Mouse handlers on that
' grid select row ranges by dragging. Other handlers build a menu of template files, set the
' template folder, show the IBAN of the typed account and open help or service windows.
Option Explicit On

Partial Friend Class frmMoznosti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies every control into myUserSettings and myConfig and persists them, the database
    ''' configuration through SaveDBConfig and then the user settings through Save. Any exception,
    ''' for example CSng on a non-numeric text box, jumps to the catch, which shows the message.
    ''' Assignments made before the failure stay on the in-memory objects, but the remaining steps,
    ''' including Save, are skipped.
    ''' </summary>
    Public Sub ToRegistry()
        ' Validate and EndEdit run first so values in data-bound controls, such as the
        ' tile-revenue combo bound through bsKonfiguraceUser, are committed into myUserSettings
        ' before Save writes it.
        Me.Validate()
        Me.bsKonfiguraceUser.EndEdit()

        Try

            With myUserSettings
                .podporalogin = txtPodpora.Text
                .proxy = txtProxy.Text

                ' These conversions throw on text that cannot be parsed, which ends the whole save
                ' in the catch block.
                .aleft = CSng(txtALeft.Text)
                .atop = CSng(txtATop.Text)
                .atopalonz = CSng(txtAtopAlonz.Text)
                .atrkod = txtTRKOD.Text
                .vs = CDec(txtCenaVs.Text)
                .ne = CDec(txtCenaNe.Text)
                .prvs = CDec(txtCenaPrVS.Text)
                .prne = CDec(txtCenaPrNE.Text)
                ' CStr of a CheckState gives its numeric value as text, e.g. Checked becomes "1";
                ' frmMoznosti_Load turns it back with Val.
                .poznamkaktrase = CStr(chkPoznamkaKTrase.CheckState)


                ' The machine type is a code from 0 to 4, one per radio button, mirroring the
                ' checks in frmMoznosti_Load; if no button were checked the stored code would stay
                ' as it was.
                If optPocitacMistni.Checked Then
                    .typ = 0
                End If
                If optPocitacMistniSObedy.Checked Then
                    .typ = 1
                End If
                If optPocitacObedy.Checked Then
                    .typ = 2
                End If
                If optPocitacCentralni.Checked Then
                    .typ = 3
                End If
                If optPocitacPokladna.Checked Then
                    .typ = 4
                End If

                ' Receipt numbering mode is stored as "0" when the first option is chosen and "1"
                ' otherwise; load treats any value other than "0" as the second option.
                .cstyp = CStr(IIf(optCislovaniStvrzenek0.Checked, "0", "1"))
                .csvs = txtCislovaniStvrzenekVS.Text
                ' Stored as CheckState number text; load maps "0" to unchecked and every other
                ' value to checked.
                .csusess = CStr(chkUseSS.CheckState)
                .csss = txtCislovaniStvrzenekSS.Text
                .NadpisStvrzenkyUkony = txtNadpisStvrzenkyUkony.Text
                .NadpisStvrzenkyObedy = txtNadpisStvrzenkyObedy.Text

                ' The three options are tested separately; the checked one sets the enum, and with
                ' none checked the earlier value is kept.
                If optSablonaNikdy.Checked = True Then
                    .ooaskfortemplate = clsKonfiguraceUser.AskForTemplateEnum.AFTNever
                End If
                If optSablonaVzdy.Checked = True Then
                    .ooaskfortemplate = clsKonfiguraceUser.AskForTemplateEnum.AFTAlways
                End If
                If optSablonaKdyzNedostupna.Checked = True Then
                    .ooaskfortemplate = clsKonfiguraceUser.AskForTemplateEnum.AFTIfNotAvailable
                End If

                .cstypslozenka = CStr(IIf(optCislovaniSlozenek0.Checked, "0", "1"))
                .csvsslozenka = txtCislovaniSlozenekVs.Text
                .csusessslozenka = CStr(chkUseSSSlozenky.CheckState)
                .csssslozenka = txtCislovaniSlozenekSS.Text
                .adresa1slozenka = txtAdresaSlozenky1.Text
                .adresa2slozenka = txtAdresaSlozenky2.Text
                .adresa3slozenka = txtAdresaSlozenky3.Text
                .ucetslozenka = txtUcetSlozenky.Text

                ' The office-package flag is the inverse of the first option: True whenever that
                ' option is not checked.
                If optWord.Checked = True Then
                    .kancelarskyBalikOOO = False
                Else : .kancelarskyBalikOOO = True
                End If

                If optOutlook.Checked = True Then
                    .MailyOutlook = True
                Else : .MailyOutlook = False
                End If

                myConfig.emailPredmet = txtEmailPredmet.Text
                myConfig.emailtext = txtEmailText.Text

                ' SelectedIndex is stored directly, so these settings are positions in the combo
                ' lists; no selection would store -1.
                .narozeniny = cmbNarozeniny.SelectedIndex
                .nevyuzivajici = cmbNevyuziji.SelectedIndex

                ' The rounding mode is the combo index cast to the enum, so the combo's item order
                ' must match the enum's values; load does the reverse cast.
                myConfig.ZpusobZaokrouhlovani = CType(cmbZaokrouhlovani.SelectedIndex, clsKonfigurace.ZpusobZaokrouhlovaniEnum)

                ' Non-numeric prefix text is ignored and the previous prefix kept, unlike
                ' SIPOOffset below, whose CInt throws and aborts the save.
                If IsNumeric(txtPrefix.Text) Then myConfig.PrefixFaktury = CInt(txtPrefix.Text)
                myConfig.VsFaktury = txtVsFaktury.Text
                myConfig.SSFaktury = txtSSFaktury.Text

                ' The combo is bound to a list of KeyValuePair2 with no value member, so
                ' SelectedValue is the selected pair itself; only its Key (0 to 4) is stored.
                myConfig.FakturaPrijemceID = CType(cmbFakturaPrijemceID.SelectedValue, KeyValuePair2).Key

                myConfig.SlozenkaUcelPlatby = txtUcelPlatby.Text
                myConfig.SlozenkaZpravaProPrijemce = txtZpravaProPrijemce.Text

                myConfig.SIPOCisloOrganizace = txtSIPOCisloOrganizace.Text
                myConfig.SIPOKodPoplatku = txtSIPOKodPoplatku.Text
                myConfig.SIPOOffset = CInt(txtSipoOffset.Text)

                myConfig.fks = txtFKs.Text

                myConfig.NovyFormatHodinFaktura = chkNovyFormatHodinFaktura.Checked
                myConfig.NovyFormatHodinStvrzenka = chkNovyFormatHodinStvrzenka.Checked

                myConfig.fico = Me.txtDICO.Text
                myConfig.fnazev = Me.txtDNazev.Text
                myConfig.fucet = Me.txtDucet.Text
                myConfig.fulice = Me.txtDUlice.Text
                myConfig.fmesto = Me.txtDMesto.Text
                myConfig.fpsc = Me.txtDPSC.Text

                myConfig.MPSVZamestnanciPomery = chkMPSVZamestnanciPomery.Checked

                myConfig.MapyPodkladyMapyCz = chkMapyCz.Checked
                myConfig.MapyPodkladyGoogleMaps = chkGoogleMaps.Checked
                myConfig.MapyPodkladyOpenStreet = chkOpenStreetMap.Checked

                ' The database configuration is saved here, before the transparency and due-days
                ' values and the user Save, so a failure in SaveDBConfig leaves the user settings
                ' unsaved.
                SaveDBConfig(Me.myContext, Me.myConfig)

                Me.myUserSettings.PRUHLEDNOST = Me.trbPruhlednost.Value

                ' NumericUpDown.Value is a Decimal while the setting holds a Double; load converts
                ' back with CDec.
                Me.myUserSettings.fsplatnost = CDbl(udSplatnost.Value)

                .Save()
            End With

        Catch ex As Exception
            ChyboveHlaseni("{0} Nastavení nebylo uloženo.", ex.Message)
        End Try

    End Sub

    Private Sub cmdPosta_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPosta.Click
        ' Opens the postal-order setup form modally through its default instance.
        frmSlozASetup.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds a fresh context menu on each click: an item that opens the template folder, a
    ''' separator, then one item per template file found there, whose Click handler depends on the
    ''' extension (.stw and .ott go to UpravitSablonuOOO, .dot and .dotx to UpravitSablonuWord).
    ''' </summary>
    Private Sub cmdSablony_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSablony.Click

        Dim cms As New ContextMenuStrip()
        ' Disposal is posted with BeginInvoke rather than done inside Closed, so the menu is not
        ' disposed while its own Closed event is still being raised; each menu built here is
        ' disposed once it closes.
        AddHandler cms.Closed, Sub(s, ev) Me.BeginInvoke(New MethodInvoker(AddressOf cms.Dispose))
        Dim tsmi As New ToolStripMenuItem()


        Dim di As New System.IO.DirectoryInfo(myUserSettings.cestaksablonam)
        Dim fiWstw() As System.IO.FileInfo
        Dim fiOtt() As System.IO.FileInfo
        Dim fiDot() As System.IO.FileInfo
        Dim fiDotx() As System.IO.FileInfo
        Dim fi As System.IO.FileInfo

        fiWstw = di.GetFiles("*.stw")
        fiOtt = di.GetFiles("*.ott")
        fiDot = di.GetFiles("*.dot")
        fiDotx = di.GetFiles("*.dotx")

        tsmi.Text = "Otevřít složku šablon..."
        AddHandler tsmi.Click, AddressOf OtevritSlozkuSablon
        cms.Items.Add(tsmi)

        cms.Items.Add(New ToolStripSeparator)

        For Each fi In fiWstw
            Dim tsi As New ToolStripMenuItem()
            ' Item text is the bare file name; the click handlers rebuild the full path from it,
            ' so the text must stay exactly the file name.
            tsi.Text = fi.Name
            AddHandler tsi.Click, AddressOf UpravitSablonuOOO
            cms.Items.Add(tsi)
        Next

        For Each fi In fiOtt
            Dim tsi As New ToolStripMenuItem()
            tsi.Text = fi.Name
            AddHandler tsi.Click, AddressOf UpravitSablonuOOO
            cms.Items.Add(tsi)
        Next

        For Each fi In fiDot
            Dim tsi As New ToolStripMenuItem()
            tsi.Text = fi.Name
            AddHandler tsi.Click, AddressOf UpravitSablonuWord
            cms.Items.Add(tsi)
        Next

        For Each fi In fiDotx
            Dim tsi As New ToolStripMenuItem()
            tsi.Text = fi.Name
            AddHandler tsi.Click, AddressOf UpravitSablonuWord
            cms.Items.Add(tsi)
        Next

        ' Shows the menu at the click position relative to the button, or below the button when
        ' it is activated from the keyboard.
        Dim mea As MouseEventArgs = TryCast(eventArgs, MouseEventArgs)
        Dim pos As Point = If(mea IsNot Nothing, New Point(mea.X, mea.Y), New Point(0, CType(eventSender, Control).Height))
        cms.Show(CType(eventSender, Control), pos)

    End Sub

    ''' <summary>
    ''' Shared handler for template items: sender is the clicked menu item, and its text is joined
    ''' to the template folder, e.g. folder C:\T and item a.ott give C:\T\a.ott.
    ''' </summary>
    Public Sub UpravitSablonuOOO(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim aCesta As String
        aCesta = System.IO.Path.Combine(myUserSettings.cestaksablonam, CType(sender, ToolStripMenuItem).Text)
        OtevritSablonuOOOProUpravy(aCesta)
    End Sub

    Public Sub UpravitSablonuWord(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim aCesta As String
        aCesta = System.IO.Path.Combine(myUserSettings.cestaksablonam, CType(sender, ToolStripMenuItem).Text)
        OtevritSablonuWordProUpravy(aCesta)
    End Sub

    ''' <summary>
    ''' Has no parameters yet serves as a Click handler, which VB's relaxed delegate conversion
    ''' allows. Process.Start on a folder path lets the shell open that folder.
    ''' </summary>
    Public Sub OtevritSlozkuSablon()

        Process.Start(myUserSettings.cestaksablonam)

    End Sub

    ''' <summary>
    ''' Loads the database configuration and the settings singleton, fills every control from them,
    ''' binds the preview grid and the binding source, and clears loading last.
    ''' </summary>
    Private Sub frmMoznosti_Load(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' myContext is kept on the form because ToRegistry saves myConfig through the same
        ' context.
        myContext = GetContext(False)
        myConfig = LoadDBConfig(myContext)
        myUserSettings = clsKonfiguraceUser.GetSingleton
        cmbNarozeniny.SelectedIndex = myUserSettings.narozeniny
        cmbNevyuziji.SelectedIndex = myUserSettings.nevyuzivajici

        ' Unless the caller asked to ignore it, the tab remembered in MoznostiTab is reopened.
        If Me.ignoreMostRecentTab = False Then
            Me.tabMoznosti.SelectedIndex = myUserSettings.MoznostiTab
        End If

        Center(Me)

        Me.txtPodpora.Text = myUserSettings.podporalogin
        Me.txtProxy.Text = myUserSettings.proxy

        Me.txtALeft.Text = CStr(myUserSettings.aleft)
        Me.txtATop.Text = CStr(myUserSettings.atop)
        Me.txtAtopAlonz.Text = CStr(myUserSettings.atopalonz)
        Me.txtTRKOD.Text = myUserSettings.atrkod
        Me.txtCenaVs.Text = CStr(myUserSettings.vs)
        Me.txtCenaNe.Text = CStr(myUserSettings.ne)
        Me.txtCenaPrVS.Text = CStr(myUserSettings.prvs)
        Me.txtCenaPrNE.Text = CStr(myUserSettings.prne)

        ' Val turns the stored numeric text back into the CheckState value written by ToRegistry.
        Me.chkPoznamkaKTrase.CheckState = CType(Val(myUserSettings.poznamkaktrase), System.Windows.Forms.CheckState)

        If myUserSettings.typ = 0 Then Me.optPocitacMistni.Checked = True
        If myUserSettings.typ = 1 Then Me.optPocitacMistniSObedy.Checked = True
        If myUserSettings.typ = 2 Then Me.optPocitacObedy.Checked = True
        If myUserSettings.typ = 3 Then Me.optPocitacCentralni.Checked = True
        If myUserSettings.typ = 4 Then Me.optPocitacPokladna.Checked = True

        If myUserSettings.cstyp = "0" Then
            Me.optCislovaniStvrzenek0.Checked = True
        Else : Me.optCislovaniStvrzenek1.Checked = True
        End If

        Me.txtCislovaniStvrzenekVS.Text = myUserSettings.csvs
        ' Any stored value other than "0" shows as checked, so an indeterminate state saved as "2"
        ' reloads as checked.
        Me.chkUseSS.CheckState = CType(IIf(myUserSettings.csusess = "0", CheckState.Unchecked, CheckState.Checked), System.Windows.Forms.CheckState)
        Me.txtCislovaniStvrzenekSS.Text = myUserSettings.csss

        Me.txtNadpisStvrzenkyUkony.Text = myUserSettings.NadpisStvrzenkyUkony
        Me.txtNadpisStvrzenkyObedy.Text = myUserSettings.NadpisStvrzenkyObedy

        If myUserSettings.ooaskfortemplate = clsKonfiguraceUser.AskForTemplateEnum.AFTNever Then Me.optSablonaNikdy.Checked = True
        If myUserSettings.ooaskfortemplate = clsKonfiguraceUser.AskForTemplateEnum.AFTAlways Then Me.optSablonaVzdy.Checked = True
        If myUserSettings.ooaskfortemplate = clsKonfiguraceUser.AskForTemplateEnum.AFTIfNotAvailable Then Me.optSablonaKdyzNedostupna.Checked = True

        If myUserSettings.cstypslozenka = "0" Then
            Me.optCislovaniSlozenek0.Checked = True
        Else : Me.optCislovaniSlozenek1.Checked = True
        End If

        Me.txtCislovaniSlozenekVs.Text = myUserSettings.csvsslozenka
        Me.chkUseSSSlozenky.CheckState = CType(IIf(myUserSettings.csusessslozenka = "0", CheckState.Unchecked, CheckState.Checked), System.Windows.Forms.CheckState)
        Me.txtCislovaniSlozenekSS.Text = myUserSettings.csssslozenka
        Me.txtAdresaSlozenky1.Text = myUserSettings.adresa1slozenka
        Me.txtAdresaSlozenky2.Text = myUserSettings.adresa2slozenka
        Me.txtAdresaSlozenky3.Text = myUserSettings.adresa3slozenka
        Me.txtUcetSlozenky.Text = myUserSettings.ucetslozenka

        Me.txtDICO.Text = myConfig.fico
        Me.txtDNazev.Text = myConfig.fnazev
        Me.txtDucet.Text = myConfig.fucet
        Me.txtDUlice.Text = myConfig.fulice
        Me.txtDMesto.Text = myConfig.fmesto
        Me.txtDPSC.Text = myConfig.fpsc

        If myUserSettings.kancelarskyBalikOOO = True Then
            Me.optWriter.Checked = True
        Else : Me.optWord.Checked = True
        End If

        If myUserSettings.MailyOutlook = True Then
            Me.optOutlook.Checked = True
        Else : Me.optThunderbird.Checked = True
        End If

        Me.txtEmailPredmet.Text = myConfig.emailPredmet
        ' Line breaks are stored as line feeds or CR-LF; both are turned into Environment.NewLine so the
        ' multiline text box shows them. On save the text is written back as edited, without
        ' converting back.
        Me.txtEmailText.Text = myConfig.emailtext.Replace(vbCrLf, vbLf).Replace(vbLf, Environment.NewLine)

        Me.cmbZaokrouhlovani.SelectedIndex = CInt(myConfig.ZpusobZaokrouhlovani)

        Me.txtPrefix.Text = CStr(myConfig.PrefixFaktury)
        Me.txtVsFaktury.Text = myConfig.VsFaktury
        Me.txtSSFaktury.Text = myConfig.SSFaktury
        Me.txtZpravaProPrijemce.Text = myConfig.SlozenkaZpravaProPrijemce
        Me.txtUcelPlatby.Text = myConfig.SlozenkaUcelPlatby

        Me.txtSIPOCisloOrganizace.Text = myConfig.SIPOCisloOrganizace
        Me.txtSIPOKodPoplatku.Text = myConfig.SIPOKodPoplatku
        Me.txtSipoOffset.Text = CStr(myConfig.SIPOOffset)

        Me.txtFKs.Text = myConfig.fks

        Me.chkNovyFormatHodinFaktura.Checked = myConfig.NovyFormatHodinFaktura
        Me.chkNovyFormatHodinStvrzenka.Checked = myConfig.NovyFormatHodinStvrzenka

        ' The recipient-identifier choices; keys 0 to 4 are what ToRegistry stores in
        ' FakturaPrijemceID.
        Dim aList As New List(Of KeyValuePair2)
        aList.Add(New KeyValuePair2(0, "(nic)"))
        aList.Add(New KeyValuePair2(1, "Příjmení + ulice"))
        aList.Add(New KeyValuePair2(2, "Osobní číslo"))
        aList.Add(New KeyValuePair2(3, "Rodné číslo"))
        aList.Add(New KeyValuePair2(4, "Interní ID"))
        cmbFakturaPrijemceID.DataSource = New BindingSource(aList, Nothing)
        Try
            ' First throws when no key matches the stored value, e.g. 7; the catch then selects
            ' the first entry, key 0.
            cmbFakturaPrijemceID.SelectedItem = aList.Where(Function(f) f.Key = myConfig.FakturaPrijemceID).First
        Catch ex As Exception
            cmbFakturaPrijemceID.SelectedItem = aList.First
        End Try

        Me.udSplatnost.Value = CDec(myUserSettings.fsplatnost)

        Me.lblCestaKSablone.Text = myUserSettings.cestaksablonam

        Me.chkMPSVZamestnanciPomery.Checked = myConfig.MPSVZamestnanciPomery

        Me.chkMapyCz.Checked = myConfig.MapyPodkladyMapyCz
        Me.chkGoogleMaps.Checked = myConfig.MapyPodkladyGoogleMaps
        Me.chkOpenStreetMap.Checked = myConfig.MapyPodkladyOpenStreet

        myUserSettings = clsKonfiguraceUser.GetSingleton
        ' The binding source is attached after the manual filling, so its bound controls use the
        ' same singleton instance the rest of the form edits.
        Me.bsKonfiguraceUser.DataSource = myUserSettings
        ' Setting the track bar here does not repaint the grid, because its change handler returns
        ' while loading is set.
        Me.trbPruhlednost.Value = myUserSettings.PRUHLEDNOST

        ' The preview grid shows fixed sample rows so colour and transparency choices can be seen.
        Me.tabulkaData = Me.CreateTestData

        Me.NactiTabulku()

        Dim aKombo As New Dictionary(Of Integer, String)
        aKombo.Add(1, "aktualní měsíc")
        aKombo.Add(2, "předchozí měsíc")
        ' Binds the tile-revenue combo (keys 1 and 2) to the DlazdiceTrzby member of the settings
        ' through the binding source, so ToRegistry's EndEdit commits it.
        PripojCombo(Me.cmbDlazdiceTrzby, aKombo, "key", "value", Me.bsKonfiguraceUser, "DlazdiceTrzby")


        ' Cleared last so the transparency handler starts reacting only after everything is in
        ' place.
        loading = False

    End Sub

    Private Sub chkUseSS_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkUseSS.CheckStateChanged
        If IsInitializing Then Exit Sub
        ' The specific-symbol text box is shown only while the box is fully checked; indeterminate
        ' hides it.
        Me.txtCislovaniStvrzenekSS.Visible = Me.chkUseSS.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    Private Sub chkUseSSSlozenky_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkUseSSSlozenky.CheckStateChanged
        If IsInitializing Then Exit Sub
        Me.txtCislovaniSlozenekSS.Visible = Me.chkUseSSSlozenky.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

    Private Sub optCislovaniStvrzenek_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optCislovaniStvrzenek0.CheckedChanged, optCislovaniStvrzenek1.CheckedChanged
        If IsInitializing Then Exit Sub
        ' Both radio buttons share this handler and a change fires for the button losing its check
        ' too; acting only for the checked sender handles each switch once. The variable-symbol
        ' box is shown only for option 1.
        If eventSender.Checked Then
            Me.txtCislovaniStvrzenekVS.Visible = Me.optCislovaniStvrzenek1.Checked
        End If
    End Sub

    Private Sub optCislovaniSlozenek_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optCislovaniSlozenek0.CheckedChanged, optCislovaniSlozenek1.CheckedChanged
        If IsInitializing Then Exit Sub
        If eventSender.Checked Then
            Me.txtCislovaniSlozenekVs.Visible = Me.optCislovaniSlozenek1.Checked
        End If
    End Sub

    Private Sub _cmdMoznosti_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdMoznosti_0.Click
        ' Saves, then closes the dialog.
        Me.ToRegistry()
        Me.Close()
    End Sub

    Private Sub _cmdMoznosti_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdMoznosti_1.Click
        ' Closes without calling ToRegistry; values already set on the shared settings object
        ' (template folder, colours, transparency) remain in memory but are not written.
        Me.Close()
    End Sub

    Private Sub _cmdMoznosti_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdMoznosti_3.Click
        ' Saves while keeping the dialog open.
        Me.ToRegistry()
    End Sub

    Private Sub lnkVychoziCesta_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkVychoziCesta.LinkClicked
        ' The helper resets cestaksablonam on the settings object; the label is then refreshed
        ' from it.
        NastavVychoziCestuKSablonam(myUserSettings)
        Me.lblCestaKSablone.Text = myUserSettings.cestaksablonam
    End Sub

    Private Sub lnkNastavit_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNastavit.LinkClicked
        ' The chosen folder goes into the settings object at once and is persisted by the next
        ' ToRegistry; cancelling the dialog leaves the path unchanged.
        Dim fdb As New FolderBrowserDialog
        fdb.RootFolder = Environment.SpecialFolder.Desktop
        fdb.SelectedPath = myUserSettings.cestaksablonam
        fdb.Description = "Zvolte složku pro šablony"
        If fdb.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            myUserSettings.cestaksablonam = fdb.SelectedPath
            Me.lblCestaKSablone.Text = myUserSettings.cestaksablonam
        End If
        fdb = Nothing
    End Sub

    Private Function CreateTestData() As List(Of TestData)
        Return New List(Of TestData) From {
            New TestData("Anderson", "Thomas", "Manhattanská 85"),
            New TestData("Don", "Quijote", "U Mlýna 5"),
            New TestData("Neruda", "Jan", "Malostranská 855"),
            New TestData("Trójská", "Helena", "Hřbitovní 12"),
            New TestData("Arnold", "Rimmer", "Červená 1")}
    End Function

    ''' <summary>
    ''' Loads tabulkaData into the preview grid between the begin and end initialisation helpers.
    ''' </summary>
    Private Sub NactiTabulku()
        BeginInitDXGrid(grdTabulka)

        NatahniDataDXGrid(grdTabulka, tabulkaData,
                          myUserSettings,
                          Nothing, False,
                          Nothing, False)

        EndInitDXGrid(grdTabulka)
    End Sub


    ''' <summary>
    ''' Applies the background colour to the empty area of the preview view and hands the remaining
    ''' styling to NastavTransflueci with the current settings; each colour and transparency handler
    ''' calls this after changing the settings.
    ''' </summary>
    Private Sub UpravBarvyTabulky()

        Me.grdTabulkaView.Appearance.Empty.BackColor = myUserSettings.BarvaPozadiTab

        NastavTransflueci(Me.grdTabulkaView, myUserSettings)

    End Sub

    ''' <summary>
    ''' The colour pickers share one pattern: start from the stored colour, and on OK store the new
    ''' one, refresh the binding source's controls with ResetBindings(False) (values only, not
    ''' structure), then repaint the preview.
    ''' </summary>
    Private Sub picBarvaPozadiTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picBarvaPozadiTab.Click

        Dim dlgCD As System.Windows.Forms.ColorDialog = New System.Windows.Forms.ColorDialog()
        dlgCD.Color = myUserSettings.BarvaPozadiTab

        If dlgCD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            myUserSettings.BarvaPozadiTab = dlgCD.Color
            Me.bsKonfiguraceUser.ResetBindings(False)
            UpravBarvyTabulky()
        End If

    End Sub

    Private Sub picOznacenyRadek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picOznacenyRadek.Click

        Dim dlgCD As System.Windows.Forms.ColorDialog = New System.Windows.Forms.ColorDialog()
        dlgCD.Color = myUserSettings.BarvaOznacenyRadekTab

        If dlgCD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            myUserSettings.BarvaOznacenyRadekTab = dlgCD.Color
            Me.bsKonfiguraceUser.ResetBindings(False)
            UpravBarvyTabulky()
        End If

    End Sub

    Private Sub picAktivniRadek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picAktivniRadek.Click

        Dim dlgCD As System.Windows.Forms.ColorDialog = New System.Windows.Forms.ColorDialog()
        dlgCD.Color = myUserSettings.BarvaAktivniRadekTab

        If dlgCD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            myUserSettings.BarvaAktivniRadekTab = dlgCD.Color
            Me.bsKonfiguraceUser.ResetBindings(False)
            UpravBarvyTabulky()
        End If

    End Sub

    ''' <summary>
    ''' Copies the track bar into PRUHLEDNOST and repaints, giving a live preview; skipped while the
    ''' form is loading.
    ''' </summary>
    Private Sub trbPruhlednost_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbPruhlednost.EditValueChanged
        If loading Then Exit Sub
        myUserSettings.PRUHLEDNOST = Me.trbPruhlednost.Value

        UpravBarvyTabulky()
    End Sub

    Private Sub picLichyRadek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picLichyRadek.Click

        Dim dlgCD As System.Windows.Forms.ColorDialog = New System.Windows.Forms.ColorDialog()
        dlgCD.Color = myUserSettings.BarvaLichyRadekTab

        If dlgCD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            myUserSettings.BarvaLichyRadekTab = dlgCD.Color
            Me.bsKonfiguraceUser.ResetBindings(False)
            UpravBarvyTabulky()
        End If

    End Sub


    Private Sub picSudyRadek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picSudyRadek.Click

        Dim dlgCD As System.Windows.Forms.ColorDialog = New System.Windows.Forms.ColorDialog()
        dlgCD.Color = myUserSettings.BarvaSudyRadekTab

        If dlgCD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            myUserSettings.BarvaSudyRadekTab = dlgCD.Color
            Me.bsKonfiguraceUser.ResetBindings(False)
            UpravBarvyTabulky()
        End If

    End Sub

    ''' <summary>
    ''' Restores the default colours; alpha 255 makes each of them opaque.
    ''' </summary>
    Private Sub btnPuvodniBarvy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPuvodniBarvy.Click

        With myUserSettings
            .BarvaPozadiTab = Drawing.Color.FromArgb(CType(255, Byte), CType(192, Byte), CType(192, Byte), CType(192, Byte))
            .BarvaAktivniRadekTab = Drawing.Color.FromArgb(CType(255, Byte), CType(0, Byte), CType(0, Byte), CType(240, Byte))
            .BarvaOznacenyRadekTab = Drawing.Color.FromArgb(CType(255, Byte), CType(0, Byte), CType(0, Byte), CType(240, Byte))
            ' Transparency is reset through the track bar; ToRegistry copies the track bar's value
            ' into PRUHLEDNOST on save.
            Me.trbPruhlednost.Value = 88
            .BarvaLichyRadekTab = Color.White
            .BarvaSudyRadekTab = Color.GhostWhite
            Me.bsKonfiguraceUser.ResetBindings(False)
            UpravBarvyTabulky()
        End With

    End Sub


    ''' <summary>
    ''' Replaces the selection with the range between the two handles; negative handles, such as the
    ''' -1 used when no drag is active, are ignored. BeginSelection and EndSelection batch the clear
    ''' and select into one selection change.
    ''' </summary>
    Private Sub SelectRows(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal startRow As Integer, ByVal endRow As Integer)
        If (startRow > -1 AndAlso endRow > -1) Then
            view.BeginSelection()
            view.ClearSelection()
            view.SelectRange(startRow, endRow)
            view.EndSelection()
        End If
    End Sub

    ''' <summary>
    ''' The hit test returns the handle of the row under the point; away from a data row the handle
    ''' is negative.
    ''' </summary>
    Private Function GetRowAt(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal x As Integer, ByVal y As Integer) As Integer
        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(New Point(x, y))
        Return info.RowHandle
    End Function


    ''' <summary>
    ''' Drag selection: MouseDown records the start row, MouseMove reselects from it whenever the
    ''' row under the cursor changes, and MouseUp resets both handles to -1 so later moves select
    ''' nothing. Example: press on row 1 and move to row 3 to select rows 1 to 3; moving back to row
    ''' 2 clears and selects rows 1 to 2.
    ''' </summary>
    Private Sub gridView1_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles grdTabulkaView.MouseDown
        StartRowHandle = GetRowAt(TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView), e.X, e.Y)
    End Sub

    Private Sub gridView1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles grdTabulkaView.MouseMove
        Dim newRowHandle As Integer = GetRowAt(TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView), e.X, e.Y)
        ' Comparing with the last row keeps the selection from being rebuilt on every pixel of
        ' movement.
        If CurrentRowHandle <> newRowHandle Then
            CurrentRowHandle = newRowHandle
            SelectRows(TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView), StartRowHandle, CurrentRowHandle)
        End If
    End Sub

    Private Sub gridView1_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles grdTabulkaView.MouseUp
        StartRowHandle = -1
        CurrentRowHandle = -1
    End Sub

    Private Sub btnServisniModul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServisniModul.Click
        ' Only users with the administrator right reach the service form; others get a notice.
        If JePravo(PravaEnum.Spravce, "") Then
            Dim aServis As New frmServis
            aServis.ShowDialog()
        Else
            InformacniHlaseni("Tento modul je určen pouze administrátorovi")
        End If
    End Sub


    Private Sub _cmdMoznosti_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdMoznosti_2.Click
        ' The help topic follows the selected tab, with a general topic for any other tab.
        If Me.tabMoznosti.SelectedTab Is Me.tabSetreniASmlouvy Then
            Napoveda("Sablony_prizpusobeni")
        ElseIf Me.tabMoznosti.SelectedTab Is Me.tabSIPO Then
            Napoveda("SIPO")
        ElseIf Me.tabMoznosti.SelectedTab Is Me.tabFakturace Then
            Napoveda("Cislovani_faktur")
        Else
            Napoveda("nastaveni")
        End If
    End Sub

    ''' <summary>
    ''' Shows the IBAN for the account currently typed in the text box, not the value saved in the
    ''' configuration.
    ''' </summary>
    Private Sub btnIBAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIBAN.Click
        Dim aBankUcet As clsBankovniUcet

        Try
            ' The constructor splits the text into bank code, prefix and base number; a malformed
            ' account raises UcetException, which is reported before returning.
            aBankUcet = New clsBankovniUcet(Me.txtDucet.Text)
        Catch ex As UcetException
            ChyboveHlaseni("{0} Nastavte správně bankovní účet v Možnostech programu na záložce 'Fakturace'.", ex.Message)
            Exit Sub
        End Try

        Dim iban As SinKien.IBAN4Net.Iban
        Try
            ' The builder assembles a Czech IBAN from the parsed parts; any exception from it is
            ' reported and the method ends without showing a result.
            iban = New SinKien.IBAN4Net.IbanBuilder().
                    CountryCode(SinKien.IBAN4Net.CountryCode.GetCountryCode("CZ")).
                    BankCode(aBankUcet.kodBanky).
                    AccountNumberPrefix(aBankUcet.predcisli).
                    AccountNumber(aBankUcet.zakladniCast).
                    Build()
        Catch ex As Exception
            ChyboveHlaseni("{0} Chyba při převodu čísla účtu na IBAN", ex.Message)
            Exit Sub
        End Try

        InformacniHlaseni(iban.ToString)

    End Sub

End Class
