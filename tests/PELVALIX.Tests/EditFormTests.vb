Imports System.Windows.Forms
Imports PELVALIX
Imports Xunit

''' <summary>
''' The edit forms of 001 on Mono, each opened as its register opens it (an MDI child of the logged-in main window),
''' typed into and closed with OK or Zrušit. One test per cause: the designer's bindings find their record, an empty value
''' reaches a Nullable field (and a combo's Parse handler) as Nothing, a Boolean shows as a check box and back, what is typed
''' reaches the record on OK, format strings apply and are read back, a form taken out of the main window opens as a dialog,
''' the care allowance saves through frmBasicEdit's SaveData, which stops where a form's prepareToSave refuses.
''' </summary>
Public Class EditFormTests
    Implements IClassFixture(Of StandInServer), IDisposable

    Private ReadOnly sql As StandInServer
    Private ReadOnly hlavni As frmStart
    Private ReadOnly db As DDataContext

    Public Sub New(sql As StandInServer)
        Me.sql = sql
        ' frmStart's Load logs in through frmLogon; the message boxes of the runner's own version are closed.
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
        PELVALIX.My.MyProject.Forms.frmStart = Nothing
        hlavni = PELVALIX.My.MyProject.Forms.frmStart
        Dim ulozenyServer As String = modStart.LoadFromRegistry("UsedServer", ".")
        Using prihlaseni As New Timer With {.Interval = 200}
            AddHandler prihlaseni.Tick, Sub()
                                            For Each f In Application.OpenForms.OfType(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                                f.Close()
                                            Next
                                            Dim logon = Application.OpenForms.OfType(Of frmLogon).FirstOrDefault(Function(f) f.Visible AndAlso f.txtPassword.Text = "")
                                            If logon Is Nothing Then Exit Sub
                                            logon.cmbServer.Text = sql.Address
                                            logon.txtName.Text = StandInServer.User
                                            logon.txtPassword.Text = StandInServer.Password
                                            logon.cmdOk.PerformClick()
                                        End Sub
            prihlaseni.Start()
            hlavni.Show()
            prihlaseni.Stop()
        End Using
        modStart.SaveToRegistry("UsedServer", ulozenyServer)
        db = mod9.GetAnotherContext()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Zavirej(Sub()
                    For Each f In Application.OpenForms.OfType(Of frmBasicEdit).ToList()
                        f.Close()
                    Next
                    hlavni.Close()
                End Sub)
        PELVALIX.My.MyProject.Forms.frmStart = Nothing
    End Sub

    ''' <summary>Shows the form as its register does; gives back the dialogs that came up (an exception shows one).</summary>
    Private Shared Function Otevri(f As frmBasicEdit) As List(Of String)
        Return Zavirej(Sub()
                           f.Show()
                           Application.DoEvents()
                       End Sub)
    End Function

    ''' <summary>The user clicks into a box and types; the cursor stays there.</summary>
    Private Shared Sub Napis(f As frmBasicEdit, box As Control, text As String)
        f.ActiveControl = box
        box.Text = text
    End Sub

    Private Shared Function Ok(f As frmBasicEdit) As List(Of String)
        Return Zavirej(Sub() f.panCudliky.cmdOK.PerformClick())
    End Function

    Private Function NovyKlient() As KLIENT
        Dim klient As New KLIENT With {.JMENO = "Jan", .PRIJMENI = "Novák", .OKRSEK = db.OKRSEKs.First.ID}
        db.KLIENTs.InsertOnSubmit(klient)
        db.SubmitChanges()
        Return klient
    End Function

    <Fact>
    Public Sub AStoredContractShowsItsValuesAndZrusitClosesIt()
        Dim smlouva = modul.PrazdneRozhodnuti(NovyKlient().ID, db)
        smlouva.DPODANI = New Date(2026, 12, 1)
        smlouva.CJEDNACI = "12"
        db.SubmitChanges()

        Dim f As New frmSmlouva
        f.ID = smlouva.ID
        Assert.Empty(Otevri(f))
        Assert.Equal(New Date(2026, 12, 1), Date.Parse(f.txtDatumNavrhu.Text))
        Assert.Equal("12", f.txtCjednaci.Text)

        Zavirej(Sub() f.panCudliky.cmdZrusit.PerformClick())
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub AnEmptySpinEditOrComboStoresNothingInTheWorkplace()
        ' a new workplace with no district chosen (the combo's Parse handler gets Nothing) and a flat category set by the spin editor
        Dim f As New frmPracoviste
        f.ID = 0
        Assert.Empty(Otevri(f))
        Napis(f, f.txtNazev, "DPS Sever")
        Napis(f, f.SpinEdit1.MaskBox, "3")
        Assert.Empty(Ok(f))
        Dim pracoviste = mod9.GetAnotherContext().PRACOVISTEs.Single(Function(p) p.NAZEV = "DPS Sever")
        Assert.Equal(CByte(3), pracoviste.KATBYTU.GetValueOrDefault())
        Assert.Null(pracoviste.OKRSEK)

        ' the spin editor emptied again
        f = New frmPracoviste
        f.ID = pracoviste.ID
        Assert.Empty(Otevri(f))
        Assert.Equal(3D, f.SpinEdit1.EditValue)
        Napis(f, f.SpinEdit1.MaskBox, "")
        Assert.Empty(Ok(f))
        Assert.True(f.IsDisposed)
        Assert.Null(mod9.GetAnotherContext().PRACOVISTEs.Single(Function(p) p.ID = pracoviste.ID).KATBYTU)
    End Sub

    <Fact>
    Public Sub ATargetGroupShowsItsFlagsAsTickedBoxesAndStoresAnUntickedOne()
        Dim senioři = db.OKPCILOVAs.Single(Function(c) c.VYCHOZI)
        Dim f As New frmCilova
        f.ID = senioři.ID
        Assert.Empty(Otevri(f))
        Assert.Equal(CheckState.Checked, f.chkNabizet.CheckState)
        Assert.Equal(CheckState.Checked, f.chkvychozi.CheckState)

        f.chkvychozi.CheckState = CheckState.Unchecked     ' the user's click
        Assert.Empty(Ok(f))
        Assert.False(mod9.GetAnotherContext().OKPCILOVAs.Single(Function(c) c.ID = senioři.ID).VYCHOZI)
    End Sub

    <Fact>
    Public Sub TheNamesTypedIntoANewWorkerAreSavedOnOkAndAnEmptyOneIsRefused()
        Dim f As New frmPracovnik
        f.ID = 0
        Assert.Empty(Otevri(f))
        Ok(f)
        Assert.False(f.IsDisposed)
        Assert.False(mod9.GetAnotherContext().PRACOVNIKs.Any())

        Napis(f, f.txtJmeno, "Eva")
        Napis(f, f.txtPrijmeni, "Horáková")
        Ok(f)
        Assert.True(f.IsDisposed)
        Dim pracovnik = mod9.GetAnotherContext().PRACOVNIKs.Single()
        Assert.Equal("Horáková Eva", pracovnik.PRIJMENI & " " & pracovnik.JMENO)
    End Sub

    <Fact>
    Public Sub AServiceShowsItsPriceInItsFormatAndReadsATypedOneBack()
        Dim ukon = db.UKONs.First(Function(u) u.BEZNACENA = 135D)
        Dim f As New frmUkon
        f.ID = ukon.ID
        Assert.Empty(Otevri(f))
        Assert.Equal(135D.ToString("C2"), f.TextBox2.Text)

        Napis(f, f.TextBox2, 140D.ToString("C2"))
        Assert.Empty(Ok(f))
        Assert.Equal(140D, mod9.GetAnotherContext().UKONs.Single(Function(u) u.ID = ukon.ID).BEZNACENA.Value)

        ' a new service, whose combos have no choice yet, opens without an error
        f = New frmUkon
        f.ID = 0
        Assert.Empty(Otevri(f))
    End Sub

    <Fact>
    Public Sub AContractServiceGivenByDaysIsSaved()
        Dim smlouva = modul.PrazdneRozhodnuti(NovyKlient().ID, db)
        db.SubmitChanges()
        Dim f As New frmUkony
        f.ID = 0
        f.RozhodnutiID = smlouva.ID
        Assert.Empty(Otevri(f))
        f.cmbUkon2.EditValue = db.UKONs.First.ID
        f.cmbCetnostJak.SelectedValue = 5      ' the days' boxes come up
        Application.DoEvents()
        f._chkDen_1.CheckState = CheckState.Checked
        Assert.Empty(Ok(f))

        Dim ulozeny = mod9.GetAnotherContext().UKONies.Single(Function(u) u.ROZHODNUTI = smlouva.ID)
        Assert.Equal(CShort(-1), ulozeny.ZAKOLIK)
        Assert.True(ulozeny._1)
    End Sub

    <Fact>
    Public Sub AServiceOutsideTheRecordsOpensAsADialogFromItsRegister()
        ' The register's Nový takes the form out of the main window and shows it with ShowDialog.
        Dim ukon = db.UKONs.First
        Dim register As New frmBeginKlient2 With {.Agenda = TypAgendy.UkonyMimoEvid}
        Zavirej(Sub() register.Show())
        Dim vyplneno = False
        Using hlidac As New Timer With {.Interval = 200}
            AddHandler hlidac.Tick, Sub()
                                        Dim f = Application.OpenForms.OfType(Of frmUkonMimoEvid).FirstOrDefault(Function(x) x.Visible)
                                        If f Is Nothing Then Exit Sub
                                        hlidac.Stop()
                                        f.cmbUkon.SelectedValue = ukon.ID
                                        vyplneno = True
                                        f.panCudliky.cmdOK.PerformClick()
                                        If Not f.IsDisposed Then f.Close()
                                    End Sub
            hlidac.Start()
            register.cmdNovy.PerformClick()
        End Using
        register.Close()
        Assert.True(vyplneno)
        Assert.Equal(ukon.ID, mod9.GetAnotherContext().STAT_UKONies.Single().UKON)
    End Sub

    <Fact>
    Public Sub ANewCareAllowanceIsSavedForItsClient()
        Dim klient = NovyKlient()
        Dim f As New frmZavislost
        f.ID = 0
        f.Klient = klient.ID
        Assert.Empty(Otevri(f))
        Assert.Empty(Ok(f))
        Assert.True(f.IsDisposed)
        Assert.Single(mod9.GetAnotherContext().ZAVISLOSTs.Where(Function(z) z.KLIENT = klient.ID))
    End Sub

    <Fact>
    Public Sub AnAgendaLockTheFormRefusesIsNotSaved()
        ' The IPP agenda is already locked to this day: frmZamekIPP's prepareToSave refuses, so OK saves no second lock.
        db.REVIZE_ZAMEKs.InsertOnSubmit(New REVIZE_ZAMEK With {.DATUM = New Date(2026, 11, 30)})
        db.SubmitChanges()
        Dim f As New frmZamekIPP
        f.ID = 0
        Assert.Empty(Otevri(f))
        f.deDatum.EditValue = New Date(2026, 11, 30)
        Assert.Single(Ok(f))
        Assert.False(f.IsDisposed)
        Assert.Single(mod9.GetAnotherContext().REVIZE_ZAMEKs)
    End Sub

End Class
