' Edits one PRACOVNIK record through the form's data context. Setting ID creates a fresh context
' and either a new entity (0) or the stored one. Load then binds the combos, address and GDPR
' panels to bsPracovnik, restores the saved filter and graph choices from the user settings, and
' only then sets the entity as the data source. Each tab fills its grid when it is shown. Child
' records (career, schools, BOZP trainings) open in separate forms only after SaveData(False)
' succeeds, so they receive a stored employee ID. Closing writes the filter choices and tab
' configuration back to the settings.
Imports DevExpress.XtraEditors.Repository

Partial Friend Class frmPracovnik
    Inherits frmBasicEdit
    Implements IEditForm

#Region "Windows Form Designer generated code "
    Public WithEvents btnDiteOtevrit As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnDiteOdstranit As DevExpress.XtraEditors.SimpleButton
#End Region
	
#Region "Windows Form Designer generated code "
    Public WithEvents cmdEmail As DevExpress.XtraEditors.SimpleButton
    Public WithEvents txtEmail As System.Windows.Forms.TextBox
    Public WithEvents lblEmail As System.Windows.Forms.Label
#End Region

    ''' <summary>
    ''' The getter returns 0 while no entity exists. Load reads tatoEntita's address fields, so the
    ''' setter must run before the form is shown.
    ''' </summary>
    Public Shadows Property ID As Integer Implements IEditForm.ID
        Get
            Return If(tatoEntita Is Nothing, 0, tatoEntita.ID)
        End Get
        Set(value As Integer)
            ' Each assignment replaces the context. The entity is then created or loaded for that
            ' context, and later inserts, deletes and SaveToDB calls go through it.
            myContext = GetAnotherContext()

            If value = 0 Then
                tatoEntita = New PRACOVNIK
            Else
                tatoEntita = FindByID(Of PRACOVNIK)(value, myContext)
            End If
        End Set
    End Property

    Private Sub frmPracovnik_Load(eventSender As System.Object, eventArgs As System.EventArgs) Handles MyBase.Load
        RealUser = UserName()
        myuserSettings = clsKonfiguraceUser.GetSingleton
        ' The database-backed settings are optional. On failure they stay Nothing, the message
        ' appears only when IsIDE() is true, and FormClosing skips saving them.
        Try
            myUserSettingsDB = clsKonfiguraceUserDB.GetSingleton()
        Catch ex As Exception
            If IsIDE() Then
                ChyboveHlaseni(ex.Message)
            End If
            myUserSettingsDB = Nothing
        End Try

        IsInitializing = True

        Dim cmbGrafWithEnable = New List(Of KeyValuePair2) From {
                New KeyValuePair2(3, "3 měsíce"),
                New KeyValuePair2(6, "6 měsíců"),
                New KeyValuePair2(9, "9 měsíců"),
                New KeyValuePair2(12, "12 měsíců")}

        cmbGrafMesice.DataSource = New BindingSource(cmbGrafWithEnable, Nothing)

        Try
            ' First throws when the stored month count is not 3, 6, 9 or 12. The catch then
            ' selects the first item, so a stored 5 shows "3 měsíce".
            cmbGrafMesice.SelectedItem = cmbGrafWithEnable.Where(Function(a) a.Key = myuserSettings.GrafFiltrMesice).First
        Catch ex As Exception
            cmbGrafMesice.SelectedItem = cmbGrafWithEnable.First
        End Try

        Dim cmbGrafWidthEnable2 = New List(Of KeyValuePair2) From {
                New KeyValuePair2(1, "Hodnota péče"),
                New KeyValuePair2(2, "Vydané obědy")}

        cmbGraf.DataSource = New BindingSource(cmbGrafWidthEnable2, Nothing)

        Try
            ' The same fallback applies here: any stored key other than 1 or 2, for example 0,
            ' selects "Hodnota péče".
            cmbGraf.SelectedItem = cmbGrafWidthEnable2.Where(Function(a) a.Key = myuserSettings.GrafPracovnik).First
        Catch ex As Exception
            cmbGraf.SelectedItem = cmbGrafWidthEnable2.First
        End Try

        ' VybranyFiltrMsg is the value written back to FiltrPracovnikUdalosti when the form
        ' closes.
        VybranyFiltrMsg = myuserSettings.FiltrPracovnikUdalosti
        PripojComboDictionary(Of Integer, String)(cmbMsgFiltr, CreateMsgStatusDictionary)
        cmbMsgFiltr.SelectedValue = VybranyFiltrMsg

        ' Keys 0 to 5 are the choices for the unworked-time filter. Its selection is kept in
        ' VybranyFiltrNeodprac and saved on close.
        Dim StatusUdalosti = New Dictionary(Of Integer, String)
        StatusUdalosti.Add(0, "všechny")
        StatusUdalosti.Add(1, "posledních 10")
        StatusUdalosti.Add(2, "aktuální měsíc")
        StatusUdalosti.Add(3, "předchozí měsíc")
        StatusUdalosti.Add(4, "aktuální rok")
        StatusUdalosti.Add(5, "předchozí rok")

        VybranyFiltrNeodprac = myuserSettings.FiltrPracovnikNeodprac
        PripojComboDictionary(Of Integer, String)(cmbNeodpracFiltr, StatusUdalosti)
        cmbNeodpracFiltr.SelectedValue = VybranyFiltrNeodprac

        IsInitializing = False
        Center(Me)
        FotografiePanel.entityName = NameOf(tatoEntita)
        ' The lunch frame is shown for every settings type except Klient.
        fraObed.Visible = (myuserSettings.typ <> NastaveniTyp.Klient)

        ' Tab pages 1 to 4 are hidden unless the settings type is Uzivatel. Without the Pracovnici
        ' right they are also disabled, so both conditions can apply together.
        If myuserSettings.typ <> NastaveniTyp.Uzivatel Then
            For ii As Short = 1 To 4
                SSTab1.TabPages(ii).Visible = False
            Next
        End If

        If Not JePravo(PravaEnum.Pracovnici) Then
            SSTab1.TabPages(1).Enabled = False
            SSTab1.TabPages(2).Enabled = False
            SSTab1.TabPages(3).Enabled = False
            SSTab1.TabPages(4).Enabled = False
        End If

        ' The month and year spinners start at the current month and year.
        upDownMesic.Value = CDec(CType(Month(Now), String))
        upDownRok.Value = CDec(CType(Year(Now), String))

        'pripojeni dokumentu
        dokument = New Dokumenty(myContext, "DOKUMENTYPRACOVNIK", "SpLoadDokumentPracovnik", "SpSaveDokumentPracovnik")

        PripojCombo(cmbStav, VsechnyStavy, "key", "value", bsPracovnik, NameOf(tatoEntita.STAV))

        PripojComboImage(cmbTrasa2, CreateTrasyDictionary(myContext, False), bsPracovnik, NameOf(tatoEntita.PRACOVISTE), CreateTrasyImageList(myContext, False), True)
        cmbTrasa2.Properties.NullText = "(bez trasy)"

        PripojCombo(cmbVzdelani, CreateVzdelaniDictionary(myContext), "key", "value", bsPracovnik, NameOf(tatoEntita.VZDELANI))
        PripojComboImage(cmbPojistovna2, CreatePojistovnyDictionary(True, False), bsPracovnik, NameOf(tatoEntita.POJISTOVNA), CreatePojistovnyImageList(True, False), True)
        cmbPojistovna2.Properties.NullText = "(bez pojištovny)"

        PripojCombo(cmbTypObeda, VsechnaCislaObedu, "id", "nazev", bsPracovnik, NameOf(tatoEntita.CISOBEDA))

        MuZCiZena = New Dictionary(Of Boolean, String)
        MuZCiZena.Add(False, "Žena")
        MuZCiZena.Add(True, "Muž")

        PripojCombo(cmbPohlavi, MuZCiZena, "key", "value", bsPracovnik, NameOf(tatoEntita.MUZ))

        ' One starting point is computed from the permanent address and passed to both address
        ' controls.
        Dim vychoziBod = clsAdresyValidaceBase.VratVychoziBod(myContext, tatoEntita.MESTO, tatoEntita.ULICE, tatoEntita.PSC)

        AdresaPracovnik1.BindAll(bsPracovnik, NameOf(tatoEntita.MESTO), NameOf(tatoEntita.ULICE), NameOf(tatoEntita.PSC), NameOf(tatoEntita.ADRESA_VALID), Nothing, Nothing, vychoziBod)
        AdresaPracovnik2.BindAll(bsPracovnik, NameOf(tatoEntita.PMESTO), NameOf(tatoEntita.PULICE), NameOf(tatoEntita.PPSC), NameOf(tatoEntita.ADRESAP_VALID), Nothing, Nothing, vychoziBod)

        ' The entity is attached only after all bindings and the starting point are prepared.
        bsPracovnik.DataSource = tatoEntita

        NastavMaxLength(Me)

        myTabControl = New clsXtraTabControl(Me, SSTab1)
        If Not JePravo(PravaEnum.Dokumenty) Then
            myTabControl.NemamPravoNaZalozku(tabDokumenty)
        End If

        ' The GDPR panel is bound to the anonymised text, the not-anonymised flag and the
        ' pseudonym field of the same binding source.
        GdprPanel.Bind(bsPracovnik, NameOf(tatoEntita.ANONYM_TEXT), NameOf(tatoEntita.NOT_ANONYM), NameOf(tatoEntita.PSEUDO))

        AddHandler tatoEntita.PropertyChanged, AddressOf _tentoPracovnik_PropertyChanged

        PripojComboText(cmbSkupina1, myContext.VwPRACOVNIKSkupina1s, "SKUPINA1", bsPracovnik, NameOf(tatoEntita.Skupina1))
        PripojComboText(cmbSkupina2, myContext.VwPRACOVNIKSkupina2s, "SKUPINA2", bsPracovnik, NameOf(tatoEntita.Skupina2))

        PripojComboImage(cmbBarva, CreateBarvyDictionary, bsPracovnik, NameOf(tatoEntita.BARVA), CreateBarvyImageList, True)
        cmbBarva.Properties.NullText = "(bez barvy)"
    End Sub

    Private Sub frmPracovnik_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' FormClosing first runs the document check, then saves the tab configuration and the
        ' filter and graph choices. The database settings are saved only when they loaded at
        ' startup.
        dokument.KontrolaDokumentu()

        myTabControl.SaveKonfigurace()
        myuserSettings.FiltrPracovnikUdalosti = VybranyFiltrMsg
        ' SelectedValue is cast to KeyValuePair2, and its Key (months or graph type) is stored.
        myuserSettings.GrafFiltrMesice = CType(cmbGrafMesice.SelectedValue, KeyValuePair2).Key
        myuserSettings.GrafPracovnik = CType(cmbGraf.SelectedValue, KeyValuePair2).Key
        myuserSettings.FiltrPracovnikNeodprac = VybranyFiltrNeodprac
        myuserSettings.Save()
        If myUserSettingsDB IsNot Nothing Then
            myUserSettingsDB.Save()
        End If
    End Sub

    ''' <summary>
    ''' Only the documents and events tabs persist their grid layout. That happens when the form
    ''' loses focus while one of them is selected.
    ''' </summary>
    Private Sub frmPracovnik_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Select Case SSTab1.SelectedTabPage.Name
            Case NameOf(tabDokumenty)
                SaveLayout(myContext, grdDokumentyView, TypAgendy.Klienti_Dokumenty)
            Case NameOf(tabUdalosti)
                SaveLayout(myContext, grdUdalostiView, TypAgendy.Pracovnici_Udalosti)
        End Select
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate commits the value of the focused editor and EndEdit pushes pending binding
        ' edits into tatoEntita. Both must happen before SaveToDB submits.
        Me.Validate()
        bsPracovnik.EndEdit()
        Return True
    End Function

    Protected Overrides Function SaveData(Optional AndClose As Boolean = True) As Boolean
        prepareToSave()

        Try
            ' Only a new entity (ID 0) is queued for insert. An entity that already exists is
            ' already tracked by myContext.
            If Me.ID = 0 Then
                myContext.PRACOVNIKs.InsertOnSubmit(tatoEntita)
            End If
        Catch ex As Exception
            ZobrazChybuVBalonu(ex.ToString, SSTab1)
            Me.eprError.UpdateBinding()
            Return False
        End Try


        If SaveToDB(myContext) Then
            If AndClose Then
                Me.Close()
                Return True
            End If
            Return True
        Else
            ' On a failed save the entity's Error text is shown in a balloon over the tab control,
            ' and the error provider refreshes its bindings.
            Me.ClosedByButton = False
            ZobrazChybuVBalonu(tatoEntita.Error, SSTab1)
            Me.eprError.UpdateBinding()
            Return False
        End If


    End Function


    ''' <summary>
    ''' The handler runs on every page change and every time the form is activated. Returning from a
    ''' child edit form therefore reloads the visible tab's grid.
    ''' </summary>
    Private Sub SSTab1_SelectedIndexChanged(eventSender As System.Object, eventArgs As System.EventArgs) Handles SSTab1.SelectedPageChanged, Me.Activated
        ' The Static local is initialised once and holds the index of the tab shown before the
        ' current change.
        Static lastTab As Integer = SSTab1.SelectedTabPageIndex


        Select Case SSTab1.SelectedTabPage.Name
            Case 0

            Case NameOf(tabVzdelani)
                NatahniSkoly()
            Case NameOf(tabBOZP)
                NatahniBOZP()
            Case NameOf(tabProhlidky)
                NatahniZdravProhlidky()
            Case NameOf(tabRodina)
                NatahniDeti()

            Case NameOf(tabDokumenty)
                NatahniDokumenty()

            Case NameOf(tabVzdelavani)
                NatahniVzdelani()

            Case NameOf(tabGrafy)
                NactiGrafy()

            Case NameOf(tabUdalosti)
                NatahniUdalosti()

            Case NameOf(tabKariera)
                ' Users outside the directors' group are returned to the previous tab and get an
                ' error message instead of the career grid.
                If JeReditelka() Then
                    NatahniKarieru()
                Else
                    SSTab1.SelectedTabPageIndex = lastTab
                    ChyboveHlaseni("Pokoušíte se pracovat s kariérou, ale nemáte pro to odpovídající oprávnění. Pouze uživatelé ze skupiny <Ředitelky> smí pracovat s kariérou.")
                End If

            Case NameOf(tabNeodpracovano)
                NatahniNeodprac()
        End Select
        lastTab = SSTab1.SelectedTabPageIndex
    End Sub

    Private Sub _tentoPracovnik_PropertyChanged(sender As Object, e As System.ComponentModel.PropertyChangedEventArgs)
    End Sub

    Private Sub cmdEmail_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles cmdEmail.Click
        ' The address is wrapped in angle brackets in a mailto URI and opened through the shell.
        ' An empty field does nothing.
        If txtEmail.Text <> "" Then System.Diagnostics.Process.Start("mailto:<" + txtEmail.Text + ">")
    End Sub

    Private Sub NatahniKarieru()
        BeginInitDXGrid(grdKariera)

        ' The stored procedure result is materialised into a list before it is handed to the grid.
        ' BeginInitDXGrid and EndInitDXGrid bracket the load.
        Dim vysl As List(Of SpKarieraResult) = myContext.SpKariera(tatoEntita.ID).ToList

        NatahniDataDXGrid(grdKariera, vysl, myuserSettings, Nothing, False, Nothing, False)

        EndInitDXGrid(grdKariera)

    End Sub

    Private Sub _cmdKariera_0_Click(sender As Object, e As EventArgs) Handles cmdKarieraNova.Click
        ' The employee is saved first so that tatoEntita.ID is a stored key. The new career form
        ' receives ID 0 and that key as its owner.
        If SaveData(False) Then
            Dim frm = New frmKarieraEdit()
            frm.ID = 0
            frm.Pracovnik = tatoEntita.ID
            frm.Show()
        End If
    End Sub

    Private Sub _cmdKariera_1_Click(sender As Object, e As EventArgs) Handles cmdKarieraOtevrit.Click, grdKarieraView.DoubleClick
        If SaveData(False) Then
            ' A row opens only when the focused row yields an ID above 0. The child form is
            ' modeless, and its changes appear when this form is activated again.
            Dim vybraneID As Integer = GetFocusedRowID(grdKarieraView)
            If vybraneID > 0 AndAlso SaveData(False) Then
                Dim frm = New frmKarieraEdit()
                frm.ID = vybraneID
                frm.Show()
            End If
        End If

    End Sub

    Private Sub _cmdKariera_2_Click(sender As Object, e As EventArgs) Handles cmdKarieraOdstranit.Click

        If SaveData(False) Then
            Dim tmp = grdKarieraView.GetRow(grdKarieraView.FocusedRowHandle)
            ' Nothing happens when no row is focused, even if other rows are selected.
            If tmp Is Nothing Then Exit Sub

            If DotazovaciHlaseni($"Opravdu chcete odstranit vybrané kariéry?") = MsgBoxResult.Yes Then

                ' Every selected data row is deleted, not only the focused one. The ID is read by
                ' reflection from the row's result object.
                For ii As Integer = 0 To (grdKarieraView.DataRowCount - 1)
                    If grdKarieraView.IsRowSelected(ii) Then
                        Dim karieraID = CInt(grdKarieraView.GetRow(ii).GetType().GetProperty("ID").GetValue(grdKarieraView.GetRow(ii), Nothing))
                        Dim karieraXX As KARIERA = FindByID(Of KARIERA)(karieraID, myContext)
                        myContext.KARIERAs.DeleteOnSubmit(karieraXX)
                    End If
                Next

                ' All queued deletions are submitted in one SaveToDB call, and then the grid is
                ' reloaded.
                SaveToDB(myContext, True, False)

                NatahniKarieru()

            End If
        End If
    End Sub


    Private Sub NatahniSkoly()
        BeginInitDXGrid(grdSkola)

        ' Unlike the career list, this query result goes to the grid without being materialised
        ' first.
        Dim vysl = myContext.SpSeznamPracovnikSkoly(tatoEntita.ID)

        NatahniDataDXGrid(grdSkola, vysl, myuserSettings, Nothing, False, Nothing, False)

        EndInitDXGrid(grdSkola)
    End Sub

    Private Sub btnSkolaNova_Click(sender As Object, e As EventArgs) Handles btnSkolaNova.Click
        If SaveData(False) Then
            Dim frm = New frmSkola()
            frm.ID = 0
            frm.Pracovnik = tatoEntita.ID
            frm.Show()
        End If
    End Sub

    Private Sub btnSkolaOtevrit_Click(sender As Object, e As EventArgs) Handles btnSkolaOtevrit.Click, grdSkolaView.DoubleClick
        If SaveData(False) Then
            Dim vybraneID As Integer = GetFocusedRowID(grdSkolaView)
            If vybraneID > 0 AndAlso SaveData(False) Then
                Dim frm = New frmSkola()
                frm.ID = vybraneID
                frm.Show()
            End If
        End If
    End Sub

    Private Sub btnSkolaOdstranit_Click(sender As Object, e As EventArgs) Handles btnSkolaOdstranit.Click
        ' Only the focused school row is deleted. No save of the employee comes first, and after
        ' confirmation the deletion is submitted at once and the grid reloaded.
        Dim vybraneID As Integer = GetFocusedRowID(grdSkolaView, "ID")

        If vybraneID > 0 Then
            If DotazovaciHlaseni("Opravdu chcete smazat školu?") = MsgBoxResult.Yes Then
                Dim vzdel = FindByID(Of SKOLA)(vybraneID, myContext)
                myContext.SKOLAs.DeleteOnSubmit(vzdel)
                SaveToDB(myContext, True, False)

                NatahniSkoly()

            End If
        End If
    End Sub

    Private Sub NatahniBOZP()
        BeginInitDXGrid(grdSkoleniBOZP)

        Dim vysl = myContext.SpSeznamPracovnikSkoleniBOZP(tatoEntita.ID)

        NatahniDataDXGrid(grdSkoleniBOZP, vysl, myuserSettings, Nothing, False, Nothing, False)

        EndInitDXGrid(grdSkoleniBOZP)
    End Sub

    Private Sub btnBOZPNove_Click(sender As Object, e As EventArgs) Handles btnBOZPNove.Click
        If SaveData(False) Then
            Dim frm = New frmSkoleniBOZP()
            frm.ID = 0
            frm.Pracovnik = tatoEntita.ID
            frm.Show()
        End If
    End Sub

    Private Sub btnBOZPOtevrit_Click(sender As Object, e As EventArgs) Handles btnBOZPOtevrit.Click, grdSkoleniBOZPView.DoubleClick
        If SaveData(False) Then
            Dim vybraneID As Integer = GetFocusedRowID(grdSkoleniBOZPView)
            If vybraneID > 0 AndAlso SaveData(False) Then
                Dim frm = New frmSkoleniBOZP()
                frm.ID = vybraneID
                frm.Show()
            End If
        End If
    End Sub

    Private Sub btnBOZPOdstranit_Click(sender As Object, e As EventArgs) Handles btnBOZPOdstranit.Click
        ' This works like the school deletion but removes one SKOLENI record, the focused BOZP
        ' training, and then reloads the BOZP grid.
        Dim vybraneID As Integer = GetFocusedRowID(grdSkoleniBOZPView, "ID")

        If vybraneID > 0 Then
            If DotazovaciHlaseni("Opravdu chcete smazat školu?") = MsgBoxResult.Yes Then
                Dim skol As SKOLENI = FindByID(Of SKOLENI)(vybraneID, myContext)
                myContext.SKOLENIs.DeleteOnSubmit(skol)
                SaveToDB(myContext, True, False)

                NatahniBOZP()

            End If
        End If
    End Sub

End Class
