''' <summary>
''' Lets the user reprice one chosen item in bulk by building a call to a stored procedure from the
''' form's inputs. Picking what to change in cmbZmenaCeho sets Rezim, and the Rezim setter refills
''' cmbUkon, offering either every item or only those with OBEDOVY set. In the OBEDOVY mode the
''' setter also shows chkDoKaret. On OK, VseOK validates the inputs, and cmdOk_Click then builds the
''' command and runs it on the context taken in Load. After that it logs the change and closes the
''' form.
''' </summary>
Friend Class frmHZCeny
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Both change handlers read this flag and ignore control changes while it is True.
    ''' </summary>
    Private IsInitializing As Boolean
    ''' <summary>
    ''' Holds the backing value for Rezim; assign through Rezim so that the combo is rebound.
    ''' </summary>
    Private myRezim As RezimZmenyEnum
    ''' <summary>
    ''' Obtained in Load and shared by the price command and its log entry, so Load must run before
    ''' OK is clicked.
    ''' </summary>
    Private myContext As DDataContext = Nothing
    Private myMenenyUkon As New MenenyUkon
    Public Property Rezim() As RezimZmenyEnum
        Get
            Rezim = myRezim
        End Get
        Set(ByVal value As RezimZmenyEnum)
            myRezim = value
            ' A value that matches neither mode is stored, but the combo and chkDoKaret are left
            ' as they were.
            If value = Modul.RezimZmenyEnum.RezimZmenyUkonu Then
                PripojCombo(cmbUkon, VsechnyUkony, "ID", "NAZEV", bsMenenyUkon, "MENENYUKON")
                chkDoKaret.Visible = False
            ElseIf value = Modul.RezimZmenyEnum.RezimZmenyObeda Then
                ' chkDoKaret is shown only here because only the spZmenCenuObeda call sends
                ' @DoKaret.
                PripojCombo(cmbUkon, VsechnyUkony.Where(Function(p) p.OBEDOVY = True), "ID", "NAZEV", bsMenenyUkon, "MENENYUKON")
                chkDoKaret.Visible = True
            End If
        End Set
    End Property

    ''' <summary>
    ''' Wraps a single UKON behind the cwl property, with no extra logic.
    ''' </summary>
    Public Class MenenyUkon
        Private _menenyUkon As UKON
        Public Property cwl As UKON
            Get
                Return _menenyUkon
            End Get
            Set(ByVal value As UKON)
                _menenyUkon = value
            End Set
        End Property

    End Class
''' <summary>
''' Runs the checks in order, shows the first failing message and returns False. It tests only for
''' empty text, so text like "abc" passes here and fails later, in cmdOk_Click.
''' </summary>
Public Function VseOK() As Boolean
    If cmbUkon.Text = "" Then ' Pokud nebyl zvolen úkon, tak chyba.
        InformacniHlaseni("Musíte zvolit nějaký úkon k přecenění.")
        VseOK = False
        Exit Function
    End If
    If txtPuvodniCena.Text = "" Or txtNovaCena.Text = "" Then ' Pokud cena nebyla zadána, tak chyba.
        InformacniHlaseni("Musíte zadat jak původní, tak i novou cenu.")
        VseOK = False
        Exit Function
    End If
    If chkDoPece.CheckState = CheckState.Checked Then ' Pokud je zvolena změna v péči, tak musí být vyplněna i doba.
        If txtDatumOd.Text = "" Or txtDatumDo.Text = "" Then
            InformacniHlaseni("Pokud chcete upravit cenu v péči, musíte zadat oba datumy. " & "Chcete-li upravit záznamy od jisté doby dopředu, zadejte <Do data> jako datum v budoucnosti.")
            VseOK = False
            Exit Function
        End If
    End If
    If Rezim = RezimZmenyEnum.RezimZmenyObeda Then ' v rezimu zmeny obeda
        ' In this mode chkDoKaret counts as a valid target, so ticking only that box passes.
        If chkDoCeniku.CheckState = CheckState.Unchecked And chkDoRozhodnuti.CheckState = CheckState.Unchecked And chkDoPece.CheckState = CheckState.Unchecked And chkDoKaret.CheckState = CheckState.Unchecked And chkDoBudoucich.CheckState = CheckState.Unchecked Then
            InformacniHlaseni("Musíte zvolit alespoň jedno místo, kde bude úprava provedena.")
            VseOK = False
            Exit Function
        End If
    Else
        ' Here chkDoKaret is left out, so a tick left on it from the other mode does not satisfy
        ' this check. A Rezim that matches neither mode skips the target check altogether.
        If Rezim = RezimZmenyEnum.RezimZmenyUkonu Then
            If chkDoCeniku.CheckState = CheckState.Unchecked And chkDoRozhodnuti.CheckState = CheckState.Unchecked And chkDoPece.CheckState = CheckState.Unchecked And chkDoBudoucich.CheckState = CheckState.Unchecked Then
                InformacniHlaseni("Musíte zvolit alespoň jedno místo, kde bude úprava provedena.")
                VseOK = False
                Exit Function
            End If
        End If
    End If
    VseOK = True
End Function

Private Sub cmbZmenaCeho_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmbZmenaCeho.SelectedIndexChanged
    If Not IsInitializing Then
        ' Maps the list position to the enum by adding one, so index 0 becomes value 1; the
        ' combo's item order must therefore follow the enum numbering.
        Rezim = cmbZmenaCeho.SelectedIndex + 1
    End If
End Sub

Private Sub cmdOk_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdOk.Click
    If Not VseOK() Then Exit Sub ' Je-li něco v nepořádku, pak chlap zpátky až do startu.
    Try
        Dim sSQL As String
        ' Both branches build the same parameter list; this one also adds @DoKaret. Each checkbox
        ' becomes a literal 1 or 0.
        If Rezim = RezimZmenyEnum.RezimZmenyObeda Then
            ' A non-numeric price or date makes CDec or CDate throw here; the Catch below takes it
            ' and shows the error, leaving the form open.
            sSQL = "spZmenCenuObeda @UkonID = " & CType(cmbUkon.SelectedItem, UKON).ID & ", @StaraCena=" & NaAmeriku(CDec(txtPuvodniCena.Text))
            sSQL = sSQL & ", @NovaCena=" & NaAmeriku(CDec(txtNovaCena.Text)) & ", @DoSeznamu=" & IIf(chkDoCeniku.CheckState = CheckState.Checked, "1", "0") & ", @DoRozhodnuti=" & IIf(chkDoRozhodnuti.CheckState = CheckState.Checked, "1", "0") & ", @DoBudoucich=" & IIf(chkDoBudoucich.CheckState = CheckState.Checked, "1", "0") & ", @DoPece=" & IIf(chkDoPece.CheckState = CheckState.Checked, "1", "0")
            If chkDoPece.CheckState = CheckState.Checked Then
                ' The dates are sent only when chkDoPece is ticked; otherwise both are sent as
                ' NULL.
                sSQL = sSQL & ", @DoPeceOd=" & SQLDate(CDate(txtDatumOd.Text)) & ", @DoPeceDo=" & SQLDate(CDate(txtDatumDo.Text))
            Else
                sSQL = sSQL & ", @DoPeceOd=NULL, @DoPeceDo=NULL"
            End If
            sSQL = sSQL & ", @DoKaret=" & IIf(chkDoKaret.CheckState = CheckState.Checked, "1", "0")
            ' The @Okrsek value is passed inside single quotes.
            sSQL = sSQL & ", @Okrsek='" & PravaNaOkrsek("", False) & "'"
        Else
            sSQL = "spZmenCenuUkonu @UkonID = " & CType(cmbUkon.SelectedItem, UKON).ID & ", @StaraCena=" & NaAmeriku(CDec(txtPuvodniCena.Text))
            sSQL = sSQL & ", @NovaCena=" & NaAmeriku(CDec(txtNovaCena.Text)) & ", @DoSeznamu=" & IIf(chkDoCeniku.CheckState = CheckState.Checked, "1", "0") & ", @DoRozhodnuti=" & IIf(chkDoRozhodnuti.CheckState = CheckState.Checked, "1", "0") & ", @DoBudoucich=" & IIf(chkDoBudoucich.CheckState = CheckState.Checked, "1", "0") & ", @DoPece=" & IIf(chkDoPece.CheckState = CheckState.Checked, "1", "0")
            If chkDoPece.CheckState = CheckState.Checked Then
                sSQL = sSQL & ", @DoPeceOd=" & SQLDate(CDate(txtDatumOd.Text)) & ", @DoPeceDo=" & SQLDate(CDate(txtDatumDo.Text))
            Else
                sSQL = sSQL & ", @DoPeceOd=NULL, @DoPeceDo=NULL"
            End If
            sSQL = sSQL & ", @Okrsek='" & PravaNaOkrsek("", False) & "'"
        End If
        ' Success is judged below by Err.Number, while an exception thrown by the call goes to the
        ' Catch.
        ExecuteActionCommand(myContext, sSQL, False)
        If Err.Number = 0 Then
            InformacniHlaseni("Příkaz byl proveden.")
            ' The log entry is written only on success and records the item name and both prices
            ' exactly as typed.
            VytvorLogManualne(myContext, "PECE", System.Data.Linq.ChangeAction.[Update], String.Format("Hromadná změna ceny - Úkon={0}, Původní={1}, Nová={2}", CType(cmbUkon.SelectedItem, UKON).NAZEV, txtPuvodniCena.Text, txtNovaCena.Text), 0)
        Else
            ChyboveHlaseni("Příkaz byl vrácen. Došlo k chybě č. " & Err.Number & ", '" & Err.Description & "'.")
        End If
    Catch ex As Exception
        ' Exit Sub skips the Close, so the user can correct the input and try again.
        ChyboveHlaseni("Příkaz nebyl proveden. Došlo k chybě: '" & ex.Message & "'.")
        Exit Sub
    End Try
    ' Runs on success and on error alike.
    Me.Close()
End Sub
''' <summary>
''' Sets the context before selecting index 0, because that selection fires
''' cmbZmenaCeho_SelectedIndexChanged, which sets Rezim and fills cmbUkon.
''' </summary>
Private Sub frmHZCeny_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load
    Center(Me)
    myContext = GetAnotherContext()
    cmbZmenaCeho.SelectedIndex = 0
End Sub

Private Sub chkDoPece_CheckStateChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkDoPece.CheckStateChanged
    If Not IsInitializing Then
        ' The date frame is editable only while chkDoPece is ticked, which matches the date check
        ' in VseOK.
        fraDatumy.Enabled = chkDoPece.CheckState = CheckState.Checked
    End If
End Sub
End Class
