' Runs a wizard that collects a new client's district, name, surname and birth data into a bound
' NovyKlientData object. The data is either typed in directly or prefilled from an
' investigation-book entry or a DPS-book resident. The page-changing handler sends the source page
' to the matching entry page, and each entry page goes straight on to the completion page. Next on
' an entry page validates the data, then isValid copies it into the KLIENT entity and queues it
' for insertion. Committing the completion page saves the client and can open its card.
Imports DevExpress.XtraWizard

Public Class frmNovyKlient2
    ''' <summary>
    ''' Wizard state bound to every page through bsWizard. It is created in Load, before any page
    ''' handler uses it.
    ''' </summary>
    Dim data As NovyKlientData
    Dim myContext As DDataContext = Nothing
    ''' <summary>
    ''' Entity filled in stages: the book selection handlers set address and DPS fields, isValid
    ''' sets the identity fields and queues it, and PageCommit saves it.
    ''' </summary>
    Dim mujNovyKlient As New KLIENT
    ''' <summary>
    ''' District id-to-name map and its colour images, built once on the first page change and
    ''' shared by all three district combos.
    ''' </summary>
    Dim okrsky As Dictionary(Of Integer, String)
    Dim okrskyBarvy As ImageList

    Private Sub frmNovyKlient2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        data = New NovyKlientData
        bsWizard.DataSource = data
    End Sub

    ''' <summary>
    ''' Book rows are cached when their page is first shown, so returning to that page does not
    ''' query again.
    ''' </summary>
    Private setreni As List(Of SETRENI)
    Private knihaDPS As List(Of KNIHADP)

    Private Sub WizardControlKlient_SelectedPageChanging(sender As Object, e As WizardPageChangingEventArgs) Handles WizardControlKlient.SelectedPageChanging
        ' Leaving the source page forward: unless direct entry was chosen, jump to the book page
        ' for the chosen source; otherwise the wizard's default next page is kept.
        If e.PrevPage.Equals(WizardPageZdroj) AndAlso (e.Direction = Direction.Forward) Then
            If Not data.PRIMO_ZADAT Then
                If data.Z_KNIHY_SETRENI Then
                    e.Page = WizardPageSetreny
                ElseIf data.Z_KNIHY_DPS Then
                    e.Page = WizardPageDPS
                End If
            End If
        End If

        ' Forward from any entry page goes straight to completion. Back from a book page returns
        ' to the source page.
        If e.PrevPage.Equals(WizardPageKlient) AndAlso (e.Direction = Direction.Forward) Then
            e.Page = CompletionWizardPage1
        End If

        If e.PrevPage.Equals(WizardPageSetreny) Then
            If e.Direction = Direction.Forward Then
                e.Page = CompletionWizardPage1
            Else
                e.Page = WizardPageZdroj
            End If
        End If

        If e.PrevPage.Equals(WizardPageDPS) Then
            If e.Direction = Direction.Forward Then
                e.Page = CompletionWizardPage1
            Else
                e.Page = WizardPageZdroj
            End If
        End If

        ' Back from completion returns to the entry page for the chosen source, mirroring the
        ' forward jumps; with no flag set, the default previous page is used.
        If e.PrevPage.Equals(CompletionWizardPage1) AndAlso e.Direction = Direction.Backward Then
            If data.PRIMO_ZADAT Then
                e.Page = WizardPageKlient
            ElseIf data.Z_KNIHY_SETRENI Then
                e.Page = WizardPageSetreny
            ElseIf data.Z_KNIHY_DPS Then
                e.Page = WizardPageDPS
            End If
        End If
    End Sub

    Private Sub WizardControlKlient_NextClick(sender As Object, e As WizardCommandButtonClickEventArgs) Handles WizardControlKlient.NextClick
        ' Only the three entry pages validate. Validate and EndEdit push pending control edits
        ' into data before it is checked.
        If e.Page.Equals(WizardPageKlient) Or e.Page.Equals(WizardPageSetreny) Or e.Page.Equals(WizardPageDPS) Then
            Validate()
            bsWizard.EndEdit()

            Dim vse_ok = True
            'Kontrola zadaných hodnot
            erpMain.Clear()

            ' Each error is set on the matching control on all three pages, because the same data
            ' fields are bound on each page and only the current one is visible.
            If (data.OKRSEK = 0) OrElse (data.OKRSEK = Nothing) Then
                erpMain.SetError(cmbOkrsekPrimo, "Okrsek klienta musí být vybrán.")
                erpMain.SetError(cmbOkrsekSetreni, "Okrsek klienta musí být vybrán.")
                erpMain.SetError(cmbOkrsekDPS, "Okrsek klienta musí být vybrán.")
                vse_ok = False
            End If

            If String.IsNullOrWhiteSpace(data.JMENO) Then
                erpMain.SetError(txtJmenoPrimo, "Jméno klienta musí být zadáno.")
                erpMain.SetError(txtJmenoSetreny, "Jméno klienta musí být zadáno.")
                erpMain.SetError(txtJmenoDPS, "Jméno klienta musí být zadáno.")
                vse_ok = False
            End If

            If String.IsNullOrWhiteSpace(data.PRIJMENI) Then
                erpMain.SetError(txtPrijmeniPrimo, "Příjmení klienta musí být zadáno.")
                erpMain.SetError(txtPrijmeniSetreny, "Příjmení klienta musí být zadáno.")
                erpMain.SetError(txtPrijmeniDPS, "Příjmení klienta musí být zadáno.")
                vse_ok = False
            End If

            ' Either a birth number or a birth date is enough; the error appears only when both
            ' are missing.
            If (String.IsNullOrWhiteSpace(data.RODNECISLO)) And (data.NAROZEN.HasValue = False) Then
                erpMain.SetError(deNarozen, "Datum narození musí být zadáno.")
                erpMain.SetError(deNarozenSetreny, "Datum narození musí být zadáno.")
                erpMain.SetError(deNarozenDPS, "Datum narození musí být zadáno.")
                vse_ok = False
            End If

            If vse_ok = False Then
                ' Setting Handled keeps the wizard on the current page.
                e.Handled = True
            Else
                ' Kontroly zadaných hodnot probíhají před isValid, protože isValid s prázdným datem narození padala.
                If Not isValid() Then
                    ' Update textboxes
                    erpMain.UpdateBinding()
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Public Function isValid() As Boolean
        ' ID is reset to 0 on each call, so the new-client branch below is the one taken.
        mujNovyKlient.ID = 0
        mujNovyKlient.OKRSEK = data.OKRSEK
        mujNovyKlient.JMENO = data.JMENO
        mujNovyKlient.PRIJMENI = data.PRIJMENI
        mujNovyKlient.RODNE = data.RODNECISLO
        mujNovyKlient.NAROZENDNE = data.NAROZEN
        ' myContext is replaced here; the entity is queued on this context, and PageCommit saves
        ' through it.
        myContext = GetContext(False)
        Try 'Kontrola, zda už klient náhodou není v databázi.
            ' Duplicate check on name, surname and birth date. A match only shows a warning and
            ' does not stop the wizard, and query errors are ignored.
            Dim kli = From kl In myContext.KLIENTs Where (kl.JMENO = mujNovyKlient.JMENO) And (kl.PRIJMENI = mujNovyKlient.PRIJMENI) And (kl.NAROZENDNE = mujNovyKlient.NAROZENDNE) Select kl
            If kli.ToList.Count > 0 Then
                ChyboveHlaseni("Zdá se, že klient s tímto jménem, příjmením a datem narození je již v databázi obsažen. To může být shoda jmen nebo situace, kdy se pokoušíte vložit klienta do databáze podruhé.")
            End If
        Catch ex As Exception
            ' Kdyz to selze, tak nedelej nic....
        End Try

        ' The lowest-ID template becomes the new client's default RSABLONA.
        Dim common_sablona = (From sab In myContext.RSABLONAs Order By sab.ID Select sab).First 'Načtu si první šablonu jako základnu.

        Try 'Pokus o uložení do databáze.
            If mujNovyKlient.ID = 0 Then 'Klient je nový.
                If common_sablona IsNot Nothing Then mujNovyKlient.RSABLONA = common_sablona.ID
                ' NextClick rejects a missing or zero district before calling isValid, so OKRSEK
                ' is expected to hold a value here.
                mujNovyKlient.OSCIS = CisloKlienta(myContext, mujNovyKlient.OKRSEK.Value)
                ' The insert is only queued; nothing is written until PageCommit calls SaveToDB.
                myContext.KLIENTs.InsertOnSubmit(mujNovyKlient)
                Return True
            Else 'Klient již v databázi je.
                Return True
            End If
        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
            Return False
        End Try
    End Function

    Private Sub WizardControl1_CancelClick(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles WizardControlKlient.CancelClick
        Close()
    End Sub

    Private Sub CompletionWizardPage1_PageCommit(sender As Object, e As EventArgs) Handles CompletionWizardPage1.PageCommit
        Try    'Pokus o uložení do databáze.
            myContext.KLIENTs.InsertOnSubmit(mujNovyKlient)
            ' After a successful save, the client is looked up by ID through GetContext(False),
            ' and its card opens if the checkbox is ticked. The form closes whether or not saving
            ' succeeded.
            If SaveToDB(myContext, True, False) Then
                If chkZobrazitKartu.Checked = True Then ZobrazKartuKlienta(FindKlient(mujNovyKlient.ID, GetContext(False)))
            End If
        Catch ex As Exception
            ChyboveHlaseni(ex.ToString)
        End Try
        Close()
    End Sub

    Private Sub WizardControlKlient_SelectedPageChanged(sender As Object, e As WizardPageChangedEventArgs) Handles WizardControlKlient.SelectedPageChanged
        ' Runs on every page change, but the context and the district lists are created only once.
        If myContext Is Nothing Then myContext = GetAnotherContext()

        If okrsky Is Nothing Then
            okrsky = CreateOkrsekDictionaryPrava(myContext)
            okrskyBarvy = CreateOkrsekImageListPrava(myContext)
        End If

        If e.Page.Equals(WizardPageKlient) Then
            Try
                ' Each entry to this page preselects the first district. With an empty dictionary,
                ' First throws; that is swallowed, and OKRSEK stays as it was.
                data.OKRSEK = okrsky.First.Key
            Catch ex As Exception

            End Try

            PripojComboImage(cmbOkrsekPrimo, okrsky, bsWizard, "OKRSEK", okrskyBarvy, True)
            cmbOkrsekPrimo.Properties.NullText = "(bez okrsku)"

        ElseIf e.Page.Equals(WizardPageSetreny) Then
            If setreni Is Nothing Then
                setreni = (From setr In myContext.SETRENIs Order By setr.PRAJM Select setr).ToList
            End If
            ' A new BindingSource over the cached list is made on each visit; picking an entry
            ' triggers the selection handler that fills the form.
            Dim bsSetrenylist As New BindingSource With {.DataSource = setreni}
            cmbSetreni.DataSource = bsSetrenylist
            cmbSetreni.DisplayMember = "PRAJM"

            PripojComboImage(cmbOkrsekSetreni, okrsky, bsWizard, "OKRSEK", okrskyBarvy, True)
            cmbOkrsekSetreni.Properties.NullText = "(bez okrsku)"

        ElseIf e.Page.Equals(WizardPageDPS) Then
            If knihaDPS Is Nothing Then
                knihaDPS = (From obyv In myContext.KNIHADPS Order By obyv.PRAJM Select obyv).ToList
            End If
            Dim bsOvywatelDPSlist As New BindingSource With {.DataSource = knihaDPS}
            cmbDPS.DataSource = bsOvywatelDPSlist
            cmbDPS.DisplayMember = "PRAJM"

            PripojComboImage(cmbOkrsekDPS, okrsky, bsWizard, "OKRSEK", okrskyBarvy, True)
            cmbOkrsekDPS.Properties.NullText = "(bez okrsku)"
        End If
    End Sub

    Private Sub cmbSetrenySetreni_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbSetreni.SelectedValueChanged
        If cmbSetreni.SelectedItem IsNot Nothing Then
            ' Identity fields go into data so they are shown and validated. Address, phone, note
            ' and state go straight onto the entity, and isValid leaves them untouched.
            If data.Z_KNIHY_SETRENI = True Then 'Uživatel si vybral založení nového klienta z knihy šetření.

                Dim setren As SETRENI = CType(cmbSetreni.SelectedItem, SETRENI)

                data.PRIJMENI = setren.PRIJMENI
                data.JMENO = setren.JMENO
                data.NAROZEN = setren.NAROZENDNE
                data.RODNECISLO = setren.RODNE
                mujNovyKlient.ULICE = setren.ULICE
                mujNovyKlient.PSC = setren.PSC
                mujNovyKlient.MESTO = setren.MESTO
                mujNovyKlient.TELEFON = setren.TELEFON
                mujNovyKlient.POZNAMKA = setren.POZNAMKA
                mujNovyKlient.STAV = setren.STAV

            End If

            ' Refreshes the bound controls so the copied values appear.
            bsWizard.ResetBindings(False)
        End If
    End Sub

    Private Sub cmbObyvatelDPS_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbDPS.SelectedValueChanged
        If cmbDPS.SelectedItem IsNot Nothing Then
            If data.Z_KNIHY_DPS = True Then 'Uživatel si vybral založení nového klienta z knihy DPS.

                Dim apc As KNIHADP = CType(cmbDPS.SelectedItem, KNIHADP)

                data.PRIJMENI = apc.PRIJMENI
                data.JMENO = apc.JMENO
                ' No birth date is copied; the birth number alone satisfies the NextClick birth
                ' check.
                data.RODNECISLO = apc.RC
                mujNovyKlient.JEVDPS = True
                mujNovyKlient.DPS = apc.DPS

                ' The resident's DPS value is matched against PRACOVISTE IDs to take the workplace
                ' address. If nothing matches, the address fields keep their earlier values.
                Dim apc_pracoviste = (From PRACOVISTE In myContext.PRACOVISTEs Where PRACOVISTE.ID = apc.DPS Select PRACOVISTE).FirstOrDefault

                If apc_pracoviste IsNot Nothing Then
                    mujNovyKlient.ULICE = apc_pracoviste.ULICE
                    mujNovyKlient.MESTO = apc_pracoviste.MESTO
                    mujNovyKlient.PSC = apc_pracoviste.PSC
                    ' The workplace's district, when set, replaces the one picked in the combo.
                    If apc_pracoviste.OKRSEK.HasValue Then data.OKRSEK = apc_pracoviste.OKRSEK.Value
                End If
            End If

            bsWizard.ResetBindings(False)
        End If
    End Sub
End Class
