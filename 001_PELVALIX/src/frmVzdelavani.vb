''' <summary>
''' Edit form for one VZDELAVANI record and its participating workers, which are stored as
''' VZDELAVANI_PRACOVNIK link rows. Setting ID opens a data context and either creates a new entity
''' or loads the existing one. Load then binds the combos and bsData to that entity. The participant
''' grid reloads whenever the form is activated or the participants tab is selected. NastaveniGUI
''' switches fields and buttons according to FORMA and STAV. Adding participants only proceeds after
''' SaveData succeeds, and the new link rows are keyed by tatoEntita.ID.
''' </summary>
Public Class frmVzdelavani
    Inherits frmBasicEdit
    Implements IEditForm

    Private myUzivatelKonfigurace As clsKonfiguraceUser = Nothing

    ''' <summary>
    ''' Stays True until Load has finished binding, so any combo SelectedIndexChanged raised during
    ''' PripojCombo leaves NastaveniGUI doing nothing.
    ''' </summary>
    Private loading As Boolean = True

    Public Overrides Property ID As Integer Implements IEditForm.ID
        Get
            If (tatoEntita Is Nothing) Then
                ' Nothing converted to Integer is 0, so callers get 0 when no entity is set.
                Return Nothing
            Else
                Return tatoEntita.ID
            End If
        End Get
        Set(ByVal value As Integer)
            ' Every assignment opens a new context. The combos, participant queries and saves all
            ' reuse this same myContext.
            myContext = GetContext(True)
            ' An ID of 0 means a new, unsaved record.
            If value = 0 Then
                tatoEntita = New VZDELAVANI
            Else
                tatoEntita = FindByID(Of VZDELAVANI)(value, myContext)
            End If
        End Set
    End Property

    Private tatoEntita As VZDELAVANI

    Private Sub frmVzdelavani_Load(sender As Object, e As EventArgs) Handles Me.Load
        myUzivatelKonfigurace = clsKonfiguraceUser.GetSingleton


        PripojCombo(cmbStav, CreateVzdelavaciAktivityStavDictionary(), "key", "value", bsData, "STAV")
        PripojCombo(cmbForma, CreateVzdelavaciAktivityDictionary(myContext), "key", "value", bsData, "FORMA")
        ' Set after the combos are wired to the STAV and FORMA fields of bsData.
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)

        ' nastavení komponent

        MdiParent = frmStart

        ' The flag is cleared first so the following call actually applies the layout.
        loading = False
        NastaveniGUI(tatoEntita)
    End Sub

    ''' <summary>
    ''' Handles both Activated and tab changes. It refetches only while the participants tab is
    ''' showing, so returning to the form refreshes the list.
    ''' </summary>
    Private Sub frmKlient_Activated(sender As Object, e As EventArgs) Handles Me.Activated, TabControl.SelectedIndexChanged
        Select Case TabControl.SelectedTab.Name
            Case "tabUcastnici"
                NactiUcastniky()
        End Select
    End Sub


    Private Sub NastaveniGUI(ByVal vzdel As VZDELAVANI)
        If loading = True Then Exit Sub
        ' FORMA 5 shows the description at fixed coordinates in place of the target group. Every
        ' other value shows the target group.
        Select Case vzdel.FORMA
            Case 5 'vlastní vzdělávání
                lblPopis.Location = New System.Drawing.Point(10, 190)
                txtPopis.Location = New System.Drawing.Point(126, 187)
                lblPopis.Visible = True
                txtPopis.Visible = True
                lblCilovaSkupina.Visible = False
                txtCilovaSkupina.Visible = False
            Case Else
                lblPopis.Visible = False
                txtPopis.Visible = False
                lblCilovaSkupina.Visible = True
                txtCilovaSkupina.Visible = True
        End Select

        ' nastavení přidávání a odebírání účastníků
        Select Case vzdel.STAV = 1
            Case True
                btnPracovnikPridat.Enabled = True
                btnPracovnikOdstranit.Enabled = True
                Return
        End Select

        ' pokud je stav v plánu, nebo proběhlé, nelze pracovníky odebírat ani přidávat
        Select Case vzdel.STAV = 2 Or vzdel.STAV = 3
            Case True
                btnPracovnikPridat.Enabled = False
                btnPracovnikOdstranit.Enabled = False
                Return
        End Select


    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate commits the focused control's pending value, and EndEdit pushes the bound
        ' values into tatoEntita.
        Validate()
        bsData.EndEdit()

        Return True

    End Function

    Private Sub cmbForma_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbStav.SelectedIndexChanged, cmbForma.SelectedIndexChanged
        NastaveniGUI(tatoEntita)
    End Sub

    Private Sub NactiUcastniky()
        BeginInitDXGrid(grdTabulka)
        ' Passes the current entity's ID. For a new entity that ID may still be 0.
        Dim query = myContext.SpSeznamVzdelavaniUcastnici(tatoEntita.ID)
        NatahniDataDXGrid(grdTabulka, query, myUzivatelKonfigurace, New String() {"PRACOVNIK_ID", "PRACOVNIK_BARVA"}, False, Nothing, False)
        ' Draws a colour-circle column from PRACOVNIK_BARVA.
        CreateGridColumnBarevneKoleckoRIP(grdTabulkaView, "PracovníK", "PRACOVNIK_BARVA", False)
        grdTabulkaView.BestFitColumns()
        EndInitDXGrid(grdTabulka)
    End Sub

    Private Sub btnNovy_Click(sender As Object, e As EventArgs) Handles btnPracovnikPridat.Click
        If SaveData(False) Then
            ' IDs of workers already linked. For example, if workers 3 and 7 are linked, the
            ' picker offers everyone else, ordered by name and then by number.
            Dim zadaniPracovnici = (From u In myContext.SpSeznamVzdelavaniUcastnici(tatoEntita.ID) Select u.PRACOVNIK_ID).ToArray
            Dim myList = (From p In VsechnyPecovatelkyList Where Not zadaniPracovnici.Contains(p.ID) Order By p.PracovníK, p.Os_číSlo
                Select New With {.Vybrat = False, .ID = p.ID, .Pracovník = p.PracovníK, .Číslo = p.Os_číSlo,
                                    .Status = p.Status,
                                    .Barva = p.BARVA}).ToList

            ' When nobody is left to add, the user sees a message and no dialog opens.
            If myList.Count = 0 Then
                InformacniHlaseni("Vzdělávací aktivita již obsahuje všechny pracovníky. Není koho přidávat.")
                Return
            End If

            Dim vybrHodnoty As New BindingSource
            vybrHodnoty.DataSource = myList
            Dim formVyber = New frmSeznam(vybrHodnoty, "Vybrat", "ID", "Vzdělávací aktivita již obsahuje všechny pracovníky. Není koho přidávat.")
            formVyber.MdiParent = Nothing
            formVyber.ShowDialog()
            Dim vybranePridat = formVyber.GetVybraneHodnoty

            ' vytvoření vazeb mezi pracovníky a vzdělání
            Dim vp_zapis As New List(Of VZDELAVANI_PRACOVNIK)
            ' One link row is created per selected worker ID. If nothing was selected, nothing is
            ' inserted, but SaveToDB still runs.
            For Each pracovnikId As Integer In vybranePridat
                Dim nova As New VZDELAVANI_PRACOVNIK
                nova.VZDELAVANI = tatoEntita.ID
                nova.PRACOVNIK = pracovnikId
                vp_zapis.Add(nova)
            Next
            myContext.VZDELAVANI_PRACOVNIKs.InsertAllOnSubmit(vp_zapis)
            SaveToDB(myContext, True, False)

            formVyber.Dispose()

            NactiUcastniky()
        End If
    End Sub

    Private Sub btnOdstranit_Click(sender As Object, e As EventArgs) Handles btnPracovnikOdstranit.Click
        ' Proceeds only if some row has focus. The deletion itself acts on every selected row.
        If Not grdTabulkaView.GetRow(grdTabulkaView.FocusedRowHandle) Is Nothing Then
            If DotazovaciHlaseni(String.Format("Opravdu chcete odstranit vybrané pracovníky ze vzdělávací aktivity?")) = MsgBoxResult.Yes Then
                For idx = 0 To grdTabulkaView.DataRowCount - 1
                    If grdTabulkaView.IsRowSelected(idx) Then
                        ' The row's ID is read by reflection from its "ID" property and then
                        ' looked up in myContext, so DeleteOnSubmit receives an entity tracked by
                        ' this context.
                        Dim radek = FindVzdelavaniPracovnik(CInt(grdTabulkaView.GetRow(idx).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(idx), Nothing)), myContext)
                        myContext.VZDELAVANI_PRACOVNIKs.DeleteOnSubmit(radek)
                    End If
                Next
                SaveToDB(myContext, True, False)
                NactiUcastniky()
            End If
        End If
    End Sub

    Private Sub frmHelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        ' Opens the help topic for this form.
        Napoveda("Vzdelavaci_aktivity")
    End Sub
End Class
