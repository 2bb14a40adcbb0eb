Imports System.Windows.Forms
Imports PELVALIX
Imports Xunit

''' <summary>
''' The client register (Kartotéky › Klienti): a client entered in the new-client wizard (frmNovyKlient2, direct entry)
''' is saved through the wizard's own commit and is listed by the register's procedure with the register's default filter.
''' </summary>
Public Class ClientRegisterTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly sql As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
    End Sub

    ''' <summary>Presses the wizard's Next (on the last page Finish) button, as the user does.</summary>
    Private Shared Sub Dalsi(wizard As frmNovyKlient2)
        Dim pruvodce = wizard.WizardControlKlient
        Dim tlacitko = Najdi(pruvodce, Function(c) TypeOf c Is DevExpress.XtraEditors.SimpleButton AndAlso
                                                   (c.Text = pruvodce.NextText OrElse c.Text = pruvodce.FinishText))
        DirectCast(tlacitko, DevExpress.XtraEditors.SimpleButton).PerformClick()
    End Sub

    Private Shared Function Najdi(rodic As Control, podminka As Func(Of Control, Boolean)) As Control
        For Each c As Control In rodic.Controls
            If podminka(c) Then Return c
            Dim v = Najdi(c, podminka)
            If v IsNot Nothing Then Return v
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub AClientEnteredInTheNewClientWizardIsListedInTheClientRegister()
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))

        Using wizard As New frmNovyKlient2
            wizard.Show()
            Dalsi(wizard)          ' welcome → source of the data ("Zadat přímo" is preset)
            Dalsi(wizard)          ' → direct entry
            wizard.txtJmenoPrimo.Text = "Jan"
            wizard.txtPrijmeniPrimo.Text = "Dvořák"
            wizard.deNarozen.EditValue = New Date(1938, 5, 17)
            ' the user tabs from field to field, which writes each into the wizard's data (Mono has no ContainerControl.Validate)
            For Each pole As Control In {wizard.txtJmenoPrimo, wizard.txtPrijmeniPrimo, wizard.deNarozen}
                pole.DataBindings(0).WriteValue()
            Next
            Dalsi(wizard)          ' → completion (the entry is checked and queued)
            wizard.chkZobrazitKartu.Checked = False
            Dalsi(wizard)          ' finish: the wizard saves the client
        End Using

        Dim filtr As New KlientFiltr
        Dim register = mod9.GetAnotherContext().SpPs9Klienti(filtr.Status, filtr.Okrsek, filtr.Klicovy, filtr.Pecovatelka, filtr.Trasavs, filtr.DPS, filtr.Ulice,
                                                             filtr.PSC, filtr.Mesto, filtr.Lekar, filtr.Klic, filtr.Ukon, filtr.Pouzeukon, filtr.Donator,
                                                             filtr.Skupina1, filtr.Skupina2).ToList()
        Dim radek = Assert.Single(register, Function(r) r.PříJmení = "Dvořák Jan")
        Assert.Equal(New Date(1938, 5, 17), radek.DatumNarození.Value)
        Assert.Equal(1, radek.OsobníčíSlo.Value)
        Assert.Equal("Muž", radek.Pohlaví)              ' the gender comes from the first name
    End Sub

End Class
