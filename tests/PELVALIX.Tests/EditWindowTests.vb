Imports System.Reflection
Imports System.Windows.Forms
Imports PELVALIX
Imports Xunit

''' <summary>
''' The program's registers and edit windows on Mono, inside the started program (frmStart logged in
''' through frmLogon, as PrintTests starts it): a new event lists the client it concerns and takes a date typed with dots,
''' the OK/Zrušit band of an edit form sits below its content, every Nový of complaints opens a window, a contract service
''' takes price and time of the chosen service and is saved, the period pickers show the agenda's period, and the client register lists
''' a client added while its new-client wizard was open once the wizard closes.
''' </summary>
Public Class EditWindowTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly sql As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
    End Sub

    Private Shared Function NovyKlient(prijmeni As String, jmeno As String) As KLIENT
        Dim db = mod9.GetAnotherContext()
        Dim klient As New KLIENT With {.PRIJMENI = prijmeni, .JMENO = jmeno, .OKRSEK = db.OKRSEKs.First.ID}
        db.KLIENTs.InsertOnSubmit(klient)
        db.SubmitChanges()
        Return klient
    End Function

    ''' <summary>Types the text into the box as the keyboard does (one WM_CHAR a character).</summary>
    Private Shared Sub Napis(box As TextBox, text As String)
        Dim wndProc = GetType(Control).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic)
        For Each znak In text
            wndProc.Invoke(box, {System.Windows.Forms.Message.Create(box.Handle, &H102, New IntPtr(AscW(znak)), IntPtr.Zero)})
        Next
    End Sub

    <Fact>
    Public Sub ANewEventListsTheClientItConcerns()
        Dim klient = NovyKlient("Dvořák", "Jan")
        VHlavnimOkne(sql, Sub(hlavni)
                         Dim udalost As New frmUdalostUser With {.ID = 0}
                         udalost.Show()
                         udalost.PridatInvolve(Nothing, klient)
                         ' the links are grouped and sorted by their shown names, which the form reads from each row
                         Assert.Equal("Dvořák Jan", udalost.grdInvolveView.GetRowCellDisplayText(0, udalost.colInvolveJmeno))
                         udalost.panCudliky.cmdZrusit.PerformClick()
                         Assert.True(udalost.IsDisposed)
                     End Sub)
    End Sub

    <Fact>
    Public Sub ADateTypedWithDotsOverwritesTheMaskedDate()
        VHlavnimOkne(sql, Sub(hlavni)
                         Dim udalost As New frmUdalostUser With {.ID = 0}
                         udalost.Show()
                         Dim datum = udalost.DateEdit1
                         datum.EditValue = New Date(2026, 12, 15, 9, 30, 0)
                         datum.MaskBox.Focus()
                         datum.MaskBox.Select(0, 0)
                         Napis(datum.MaskBox, "1.1.2027")
                         udalost.txtPredmetUdalosti.Focus()
                         Assert.Equal(New Date(2027, 1, 1, 9, 30, 0), datum.EditValue)
                         udalost.panCudliky.cmdZrusit.PerformClick()
                     End Sub)
    End Sub

    <Fact>
    Public Sub TheOkCancelBandOfAnEditFormSitsBelowItsContent()
        VHlavnimOkne(sql, Sub(hlavni)
                         Dim zaznam As New frmKontrola With {.ID = 0}
                         zaznam.Show()
                         Assert.Equal(zaznam.ClientSize.Height, zaznam.panCudliky.Bottom)
                         Assert.True(zaznam.panCudliky.Top >= zaznam.tabKontrola.Bottom)
                         Assert.True(zaznam.panCudliky.cmdOK.Right <= zaznam.ClientSize.Width)
                         zaznam.panCudliky.cmdZrusit.PerformClick()
                     End Sub)
    End Sub

    <Fact>
    Public Sub EveryNewComplaintOpensItsOwnWindow()
        VHlavnimOkne(sql, Sub(hlavni)
                         modul.NahrajAgendu(TypAgendy.Stiznosti)
                         Dim agenda = hlavni.MdiChildren.OfType(Of frmBeginKlient2).Single()
                         agenda.cmdNovy.PerformClick()
                         agenda.cmdNovy.PerformClick()
                         Assert.Equal(2, hlavni.MdiChildren.OfType(Of frmStiznost).Count())
                     End Sub)
    End Sub

    <Fact>
    Public Sub AContractServiceTakesPriceAndTimeOfTheChosenServiceAndIsSaved()
        Dim klient = NovyKlient("Nová", "Eva")
        Dim db = mod9.GetAnotherContext()
        Dim smlouva = modul.PrazdneRozhodnuti(klient.ID, db)
        db.SubmitChanges()
        ' a lunch service (the form offers it the calendar frequencies only), then a service on chosen days
        Dim obed = db.UKONs.First(Function(u) u.OBEDOVY)
        Dim nakup = db.UKONs.First(Function(u) Not u.OBEDOVY)
        VHlavnimOkne(sql, Sub(hlavni)
                         Dim sluzba As New frmUkony With {.ID = 0, .RozhodnutiID = smlouva.ID}
                         sluzba.Show()
                         sluzba.cmbUkon2.EditValue = obed.ID
                         Assert.Equal(obed.BEZNACENA.Value, Decimal.Parse(sluzba.txtCena.Text))
                         Assert.Equal(CStr(obed.CAS), sluzba.txtCAS.Text)
                         sluzba.cmbUkon2.EditValue = nakup.ID
                         sluzba.panCudliky.cmdOK.PerformClick()
                         Assert.True(sluzba.IsDisposed)
                     End Sub)
        Dim ulozena = mod9.GetAnotherContext().UKONies.Single(Function(u) u.ROZHODNUTI = smlouva.ID)
        Assert.Equal(nakup.ID, ulozena.UKON)
        Assert.Equal(nakup.BEZNACENA, ulozena.CENA)
        Assert.Equal(-1S, ulozena.ZAKOLIK.Value)
    End Sub

    <Fact>
    Public Sub ThePeriodPickersOfTheAgendasShowTheAgendasPeriod()
        VHlavnimOkne(sql, Sub(hlavni)
                         modul.NahrajAgendu(TypAgendy.Obedy)
                         Dim obedy = hlavni.MdiChildren.OfType(Of frmBeginKlient2).Single(Function(f) f.Agenda = TypAgendy.Obedy)
                         Dim obdobi = DirectCast(obedy.Filtr, ObedFiltr).Mesic
                         Assert.Equal(obdobi.Month, CInt(obedy.ctlMesic.cmbMesicOd.SelectedValue))
                         Assert.Equal(obdobi.Year, CInt(obedy.ctlMesic.nudRokOd.Value))
                         modul.NahrajAgendu(TypAgendy.PlanKlienti)
                         Dim plan = hlavni.MdiChildren.OfType(Of frmBeginKlient2).Single(Function(f) f.Agenda = TypAgendy.PlanKlienti)
                         Assert.Equal(DirectCast(plan.Filtr, PlanKlientiFiltr).DatumOd.Date, plan.ctlDatum.deDatumOd.DateTime.Date)
                     End Sub)
    End Sub

    <Fact>
    Public Sub TheClientRegisterListsAClientAddedWhileItsWizardWasOpen()
        VHlavnimOkne(sql, Sub(hlavni)
                         modul.NahrajAgendu(TypAgendy.Klienti)
                         Dim agenda = hlavni.MdiChildren.OfType(Of frmBeginKlient2).Single()
                         agenda.Filtr = New KlientFiltr()
                         Dim predtim = agenda.grdTabulkaView.DataRowCount
                         agenda.cmdNovy.PerformClick()
                         Dim pruvodce = Application.OpenForms.OfType(Of frmNovyKlient2).Single()
                         NovyKlient("Malá", "Eva")         ' what the wizard stores
                         pruvodce.Close()
                         Assert.Equal(predtim + 1, agenda.grdTabulkaView.DataRowCount)
                     End Sub)
    End Sub

End Class
