' Loads and saves the client edit form. On Load it reads configuration and user settings, fills
' the chart and event-filter combos, and binds the lookup combos, address, GDPR and document
' controls to bsKlient before pointing bsKlient at tatoEntita. Each tab page loads its data when
' it is selected or when the form is activated, and the grid layout of a tab is saved when that
' tab is left or the form deactivates. Closing writes the chosen filters back to the user
' settings. SaveData flushes pending edits, queues a new client for insert when ID is 0, and
' commits through SaveToDB.
Imports System.ComponentModel
Imports System.Data.Linq.SqlClient
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Partial Friend Class frmKlient
    Inherits frmBasicEdit
    Implements IEditForm

    Public WithEvents chkPlanovat As CheckBox


    Private Sub frmKlient_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load
        RealUser = UserName()

        myKonfigurace = LoadDBConfig(myContext)
        myUserSettings = clsKonfiguraceUser.GetSingleton()
        ' A failure to load the per-user database settings does not stop the form; the field is
        ' set to Nothing, and FormClosing checks for Nothing before saving it. The message is
        ' shown only when IsIDE is true.
        Try
            myUserSettingsDB = clsKonfiguraceUserDB.GetSingleton(False)
        Catch ex As Exception
            If IsIDE() Then
                ChyboveHlaseni(ex.Message)
            End If

            myUserSettingsDB = Nothing
        End Try

        myContext.Tag = "KLIENT"

        Center(Me)
        ' The tag joins the form name with the client ID, so ID 42 gives "frmKlient42" and an
        ' unsaved client gives "frmKlient0".
        Me.Tag = "frmKlient" & tatoEntita.ID

        ' The lunch frame is hidden when the user's lunch type is Zadny.
        fraObed.Visible = myUserSettings.Typ <> TypObedu.Zadny

        ' chkDPS_CheckStateChanged exits early while this flag is set. It covers only the chart
        ' and event-filter setup, because it is cleared again before the lookup bindings.
        IsInitializing = True

        upDownMesic.Text = Month(Now)
        upDownRok.Text = Year(Now)

        Dim Fltr As New List(Of KeyValuePair2)
        Fltr.Add(New KeyValuePair2(3, "3 měsíce"))
        Fltr.Add(New KeyValuePair2(6, "6 měsíců"))
        Fltr.Add(New KeyValuePair2(9, "9 měsíců"))
        Fltr.Add(New KeyValuePair2(12, "12 měsíců"))

        cmbGrafMesice.DataSource = New BindingSource(Fltr, Nothing)

        ' First throws when no item has the saved key, so a saved value such as 5 falls back to
        ' the first entry, 3 months.
        Try
            cmbGrafMesice.SelectedItem = (From kvp As KeyValuePair2 In Fltr Where kvp.Key = myUserSettings.GrafFiltrMesice).First()
        Catch ex As Exception
            cmbGrafMesice.SelectedItem = Fltr.First()
        End Try


        Dim lstGraf As New List(Of KeyValuePair2)
        lstGraf.Add(New KeyValuePair2(1, "Hodnota péče"))
        lstGraf.Add(New KeyValuePair2(5, "Hodnota péče dle druhu"))
        lstGraf.Add(New KeyValuePair2(2, "Odebrané úkony"))
        lstGraf.Add(New KeyValuePair2(3, "Základní a fakultativní"))
        lstGraf.Add(New KeyValuePair2(4, "Vydané obědy"))


        cmbGraf.DataSource = New BindingSource(lstGraf, Nothing)

        ' The chart keys are not listed in numeric order (1, 5, 2, 3, 4), so the selection goes by
        ' key and not by position. A key that is not found falls back to the first chart.
        Try
            cmbGraf.SelectedItem = (From kvp As KeyValuePair2 In lstGraf Where kvp.Key = myUserSettings.GrafKlient).First()
        Catch ex As Exception
            cmbGraf.SelectedItem = lstGraf.First()
        End Try

        ' The chosen event filter is kept in VybranyFiltrMsg, and FormClosing stores it back in
        ' the user settings.
        VybranyFiltrMsg = myUserSettings.FiltrKlientUdalosti

        PripojComboDictionary(cmbMsgFiltr, CreateMsgStatusDictionary())
        cmbMsgFiltr.SelectedValue = VybranyFiltrMsg


        IsInitializing = False

        UpDownMesicPece.Text = Month(Now)
        UpDownRokPece.Text = Year(Now)

        FotografiePanel1.entityName = "tatoEntita"

        ' Each combo is bound to a bsKlient column by name. bsKlient gets tatoEntita as its data
        ' source only after all these bindings are set up.
        PripojCombo(cmbDPS, VsechnaDPS, "ID", "NAZEV", bsKlient, "DPS")
        PripojCombo(cmbDieta, VsechnyDiety, "ID", "NAZEV", bsKlient, "DIETA")
        PripojCombo(cmbKlic, VsechnyKlice, "ID", "NAZEV", bsKlient, "KLIC")
        PripojSearchLookUpEditImageRIP(cmbKlicovy, CreatePracovniciCombo(), bsKlient, "KLICOVY", True, False, False, False)
        PripojComboImage(cmbOkrsek2, CreateOkrsekDictionary(myContext, False), bsKlient, "OKRSEK", CreateOkrsekImageList(myContext, False), True)
        cmbOkrsek2.Properties.NullText = "(bez okrsku)"
        PripojSearchLookUpEditImageRIP(cmbPecovatelka, CreatePracovniciCombo(), bsKlient, "PECOVATELKA", True, False, False, False)
        PripojCombo(cmbPohyb, VsechnyPohyblivosti, "ID", "NAZEV", bsKlient, "POHYBLIVOST")
        PripojComboImage(cmbPojistovna2, CreatePojistovnyDictionary(True, False), bsKlient, "POJISTOVNA", CreatePojistovnyImageList(True, False), True)
        cmbPojistovna2.Properties.NullText = "(bez pojištovny)"
        PripojCombo(cmbRSablona, VsechnyRSablony, "ID", "NAZEV", bsKlient, "RSABLONA")
        PripojCombo(cmbSlozenka, VsechnyZpusobyPlaceni, "ID", "PLACENI1", bsKlient, "SLOZENKA")
        PripojCombo(cmbStav, VsechnyStavy, "key", "value", bsKlient, "STAV")
        PripojComboImage(cmbTrasaVs2, CreateTrasyDictionary(myContext, False), bsKlient, "TRASAVS", CreateTrasyImageList(myContext, False), True)
        cmbTrasaVs2.Properties.NullText = "(bez trasy)"
        PripojComboImage(cmbTrasaNe2, CreateTrasyDictionary(myContext, False), bsKlient, "TRASANE", CreateTrasyImageList(myContext, False), True)
        cmbTrasaNe2.Properties.NullText = "(bez trasy)"
        PripojCombo(cmbTypBytu, VsechnyTypyBytu, "ID", "NAZEV", bsKlient, "TYPBYTU")
        PripojCombo(cmbVelBytu, VsechnyVelikostiBytu, "ID", "NAZEV", bsKlient, "VELBYTU")
        PripojCombo(cmbZTPTP, VsechnyZTPTP, "ID", "NAZEV", bsKlient, "ZTPTP")
        PripojCombo(cmbDonator, VsichniDonatori, "id", "nazev", bsKlient, "DONATOR")
        PripojCombo(cmbTypObeda, VsechnaCislaObedu, "id", "nazev", bsKlient, "CISOBEDA")
        PripojCombo(cmbTypObedaNe, VsechnaCislaObedu, "id", "nazev", bsKlient, "CISOBEDANE")


        ' Only target groups marked NABIZET are offered, ordered by ID.
        Dim qOKPcilova = myContext.OKPCILOVAs.Where(Function(sk) sk.NABIZET = True).OrderBy(Function(sk) sk.ID).Select(Function(sk) sk)
        PripojCombo(cmbZENTETRO, qOKPcilova, "ID", "NAZEV", bsKlient, "OKPCILOVA")


        Dim qZdrojKontaktu = From zk In myContext.ZdrojKontaktus Select zk
        PripojCombo(cmbZdrojkontaktu, qZdrojKontaktu, "ID", "NAZEV", bsKlient, "ZDROJKONTAKTU")

        PripojComboImage(cmbMuzZena, CreatePohlaviDictionary(), bsKlient, "MUZ", CreatePohlaviImageList(), True)
        cmbMuzZena.Properties.NullText = "(není)"


        PripojComboText(cmbSkupina1, myContext.VwKlientSkupina1s, "SKUPINA1", bsKlient, "Skupina1")
        PripojComboText(cmbSkupina2, myContext.VwKlientSkupina2s, "SKUPINA2", bsKlient, "Skupina2")

        ' The lunch procedures are fetched for this client and today's date. For a new client the
        ' ID passed is 0.
        Dim RVysl = myContext.SpPS9ObedoveUkony(tatoEntita.ID, Today())
        bsObedove.DataSource = RVysl
        cmbUkon.DisplayMember = "nazev"
        cmbUkon.ValueMember = "id"
        cmbUkon.DataSource = bsObedove

        Dim vychoziBod As GPS
        ' Stored coordinates are used only when the address is validated and LAT and LNG are both
        ' present and non-zero. With LAT 0, for example, the starting point is derived from city,
        ' street and postal code.
        If tatoEntita.ADRESA_VALID IsNot Nothing AndAlso tatoEntita.LAT IsNot Nothing AndAlso tatoEntita.LNG IsNot Nothing AndAlso tatoEntita.ADRESA_VALID.Value AndAlso tatoEntita.LAT.Value <> 0 AndAlso tatoEntita.LNG.Value <> 0 Then
            vychoziBod = New GPS With {.LAT = tatoEntita.LAT.Value, .LNG = tatoEntita.LNG.Value}
        Else
            vychoziBod = clsAdresyValidaceBase.VratVychoziBod(myContext, tatoEntita.MESTO, tatoEntita.ULICE, tatoEntita.PSC)
        End If
        adrAdresa.BindAll(bsKlient, "MESTO", "ULICE", "PSC", "ADRESA_VALID", "LAT", "LNG", vychoziBod)
        ' The permanent address has no coordinate columns, so Nothing is passed for them, but it
        ' shares the same starting point.
        adrAdresaTrv.BindAll(bsKlient, "MESTOTRV", "ULICETRV", "PSCTRV", "ADRESATRV_VALID", Nothing, Nothing, vychoziBod)

        ' This combo is bound to the user settings, not to the client, so its value is stored with
        ' myUserSettings.
        Dim bsUser As New BindingSource With {.DataSource = myUserSettings}
        PripojComboImage(cmbKontrolaPrecteno, CreatePrectenoNeprectenoDictionary(), bsUser, "FiltrKlientKontrolyPrecteno", CreatePrectenoNeprectenoImageList(), True)


        bsKlient.DataSource = tatoEntita



        ' Runs after all bindings are in place, so the length limits apply to the bound editors.
        NastavMaxLength(Me)

        dokument = New Dokumenty(myContext, "DOKUMENTYKLIENT", "SpLoadDokumentKlient", "SpSaveDokumentKlient")
        ' The title changes only for a saved client. The age is added when Vek has a value, giving
        ' "PRAJM - (82 let)".
        If tatoEntita.ID <> 0 Then
            If tatoEntita.Vek IsNot Nothing Then
                Me.Text = $"{tatoEntita.PRAJM} - ({tatoEntita.Vek} let)"
            Else
                Me.Text = tatoEntita.PRAJM
            End If
        End If
        myTabControl = New clsXtraTabControl(Me, SSTabKlient)

        GdprPanel.Bind(bsKlient, "ANONYM_TEXT", "NOT_ANONYM", "PSEUDO")

        AddHandler tatoEntita.PropertyChanged, AddressOf Me.myKlient_PropertyChanged

        NastavToolTipDalsi()

        ' Only users with the accounting right can change the interruption checkbox.
        chkPrerusit.Enabled = JePravo(PravaEnum.Uctovani, "")
    End Sub
    ''' <summary>
    ''' Hides the tabs the user has no right to, using the tab control created in Load. Any
    ''' exception is swallowed unless running in the IDE.
    ''' </summary>
    Private Sub frmKlient_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            If Not JePravo(PravaEnum.Setreni, "") Then
                myTabControl.NemamPravoNaZalozku(tabUvodniSetreni)
            End If
            If Not JePravo(PravaEnum.Kontroly, "") Then
                myTabControl.NemamPravoNaZalozku(tabKontroly)
            End If
            If Not JePravo(PravaEnum.Kontakty, "") Then
                myTabControl.NemamPravoNaZalozku(tabKontakty)
            End If
            If Not JePravo(PravaEnum.Smlouvy, "") Then
                myTabControl.NemamPravoNaZalozku(tabSmlouvy)
            End If
            If Not JePravo(PravaEnum.STANDARDY, "") Then
                myTabControl.NemamPravoNaZalozku(tabStandardy)
            End If
            If Not JePravo(PravaEnum.Dokumenty, "") Then
                myTabControl.NemamPravoNaZalozku(tabDokumenty)
            End If
            If Not JePravo(PravaEnum.ZamkyKlient, "") Then
                myTabControl.NemamPravoNaZalozku(tabZamky)
            End If
        Catch ex As Exception

            If IsIDE() Then
                ChyboveHlaseni(ex.Message)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The chart combos have no ValueMember, so SelectedValue is the KeyValuePair2 item itself, and
    ''' its Key is saved.
    ''' </summary>
    Private Sub frmKlient_FormClosing(eventSender As Object, eventArgs As FormClosingEventArgs) Handles Me.FormClosing
        dokument.KontrolaDokumentu()

        myTabControl.SaveKonfigurace()
        myUserSettings.FiltrKlientUdalosti = VybranyFiltrMsg
        myUserSettings.GrafFiltrMesice = DirectCast(cmbGrafMesice.SelectedValue, KeyValuePair2).Key
        myUserSettings.GrafKlient = DirectCast(cmbGraf.SelectedValue, KeyValuePair2).Key
        myUserSettings.Save()

        ' The database settings are saved only if they loaded successfully in Load.
        If myUserSettingsDB IsNot Nothing Then
            myUserSettingsDB.Save()
        End If

        Dim Cancel As Boolean = eventArgs.Cancel
        Dim UnloadMode As CloseReason = eventArgs.CloseReason

        eventArgs.Cancel = Cancel
    End Sub
    ''' <summary>
    ''' Also runs when a tab is being left, so the layout of the grid on the outgoing tab is saved.
    ''' Tabs without a grid, such as tabUkony or tabGrafy, fall through. tabOstatni saves the loans
    ''' grid.
    ''' </summary>
    Private Sub frmKlient_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate, SSTabKlient.Deselecting
        Select Case SSTabKlient.SelectedTabPage.Name
            Case "tabSmlouvy"
                SaveLayout(myContext, grdSmlouvyView, TypAgendy.Klienti_Smlouvy)
            Case "tabZavislost"
                SaveLayout(myContext, grdZavislostView, TypAgendy.Klienti_Zavislost)
            Case "tabKontroly"
                SaveLayout(myContext, grdKontrolaView, TypAgendy.Klienti_Kontrola)
            Case "tabKontakty"
                SaveLayout(myContext, grdKontaktyView, TypAgendy.Klienti_Kontakty)
            Case "tabStandardy"
                SaveLayout(myContext, grdIPPView, TypAgendy.Klienti_IPP)
            Case "tabDokumenty"
                SaveLayout(myContext, grdDokumentyView, TypAgendy.Klienti_Dokumenty)
            Case "tabUdalosti"
                SaveLayout(myContext, grdUdalostiView, TypAgendy.Klienti_Udalosti)
            Case "tabZamky"
                SaveLayout(myContext, grdZamkyView, TypAgendy.Klienti_Zamky)
            Case "tabOstatni"
                SaveLayout(myContext, grdZapujckyView, TypAgendy.Klienti_Zapujcky)

        End Select

    End Sub
    ''' <summary>
    ''' Validate commits the focused editor. EndEdit then pushes pending edits into tatoEntita and
    ''' the lunch list. The function always returns True.
    ''' </summary>
    Protected Overrides Function prepareToSave() As Boolean
        Me.Validate()
        bsKlient.EndEdit()
        bsObedove.EndEdit()

        Return True

    End Function
    Protected Overrides Function SaveData(Optional AndClose As Boolean = True) As Boolean
        Dim vysledek As Boolean
        prepareToSave()
        Try
            ' ID 0 means the client is not in the database yet, so it is queued for insert before
            ' the commit.
            If ID = 0 Then
                myContext.KLIENTs.InsertOnSubmit(tatoEntita)
            End If
        Catch ex As Exception
            ZobrazChybuVBalonu(ex.ToString, SSTabKlient)
            eprError.UpdateBinding()
            Return False
        End Try

        ' When the save fails, the form stays open and the entity's Error text is shown over the
        ' tab control. Both branches of AndClose return True.
        If SaveToDB(myContext, True, False) Then
            If AndClose Then
                Me.Close()
                vysledek = True
            Else
                vysledek = True
            End If
        Else
            ClosedByButton = False

            ZobrazChybuVBalonu(tatoEntita.Error, SSTabKlient)
            eprError.UpdateBinding()

            vysledek = False
        End If
        Return vysledek

    End Function
    ''' <summary>
    ''' Runs on every form activation as well as on a tab change, so the selected tab's data is
    ''' reloaded each time the form regains focus.
    ''' </summary>
    Private Sub SSTab1_SelectedIndexChanged(eventSender As Object, eventArgs As EventArgs) Handles Me.Activated, SSTabKlient.SelectedPageChanged
        Select Case SSTabKlient.SelectedTabPage.Name
            Case "tabUkony"
                NatazeniUkonu()

                ' Without the contracts right, the procedure buttons are disabled after the list
                ' loads.
                If Not JePravo(PravaEnum.Smlouvy, "") Then
                    cmdNovyUkon.Enabled = False
                    cmdOtevritUkon.Enabled = False
                    cmdOdstranitUkon.Enabled = False
                End If
            Case "tabKontroly"
                NatazeniKontrol()
            Case "tabKontakty"
                NatazeniKontaktu()
            Case "tabSmlouvy"

                NatazeniSmluv()
            Case "tabStandardy"
                NactiIPP()
            Case "tabDokumenty"
                NatahniDokumenty()
            Case "tabOstatni"
                NactiZapujcky()
            Case "tabZavislost"
                NatazeniZavislosti()
            Case "tabGrafy"
                NactiGrafy()
            Case "tabUdalosti"
                NatahniUdalosti()
            Case "tabZamky"
                NactiZamky()
            Case "tabGDPR"
                ' The database function decides whether anonymisation is allowed, and .Value reads
                ' its nullable result.
                If myContext.FnAnonymizacePovolenaKlient(tatoEntita.ID).Value Then
                    GdprPanel.PovolitAnonymizaci()
                Else
                    GdprPanel.ZakazatAnonymizaci("Aby klient mohl být anonymizován nebo pseudomizován musí mít ukončenou smlouvu nebo nemít žádnou smlouvu.")
                End If
        End Select
    End Sub

    Private Sub chkDPS_CheckStateChanged(eventSender As Object, eventArgs As EventArgs) Handles chkDPS.CheckStateChanged
        ' Skipped while IsInitializing is set, so setting up the form does not toggle the DPS
        ' combo.
        If IsInitializing Then Exit Sub

        cmbDPS.Visible = chkDPS.CheckState = CheckState.Checked
    End Sub
    Private Sub myKlient_PropertyChanged(ByVal sender As Object, ByVal e As PropertyChangedEventArgs)

    End Sub

#Region "Public Property Accessors - for simulating FORMS behaviour"
    ''' <summary>
    ''' The getter reads the client's ID. The setter only acts when no context exists yet: it then
    ''' opens a new context and loads the KLIENT with that ID into tatoEntita. Otherwise the value
    ''' is ignored.
    ''' </summary>
    Public Shadows Property ID As Integer Implements IEditForm.ID
        Get
            Return tatoEntita.ID
        End Get
        Set(value As Integer)
            If myContext Is Nothing Then
                myContext = GetAnotherContext()
                tatoEntita = FindByID(Of KLIENT)(value, myContext)
            End If
        End Set
    End Property


#End Region

End Class
