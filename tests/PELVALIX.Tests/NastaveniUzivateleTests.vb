Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports PELVALIX
Imports Xunit

''' <summary>
''' The user's own settings (clsKonfiguraceUser, userconfig.xml beside the program): what Nastavení › Možnosti saves is read
''' back by the next start, whose migration of the legacy settings has then been done.
''' </summary>
Public Class NastaveniUzivateleTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly sql As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
    End Sub

    <Fact>
    Public Sub MoznostiKeepTheUsersOptionsAcrossARestart()
        Dim soubor = Path.Combine(PELVALIX.My.MyProject.Application.Info.DirectoryPath, "userconfig.xml")
        Dim jedinacek = GetType(clsKonfiguraceUser).GetField("_thisInstance", BindingFlags.NonPublic Or BindingFlags.Static)
        Dim puvodni = jedinacek.GetValue(Nothing)
        Dim puvodniSoubor = If(File.Exists(soubor), File.ReadAllBytes(soubor), Nothing)
        Dim start = Hlavni.Otevri(sql)
        Try
            ' a first start: no file yet, the start migrates the legacy settings (under the test runner the start stops before it)
            File.Delete(soubor)
            jedinacek.SetValue(Nothing, Nothing)
            modStart.UpgradeSettingsFromMysettingsToXML(clsKonfiguraceUser.GetSingleton)

            ' Možnosti: support login and proxy, the payment slips' first address, always ask for the template → Ok
            start.MožnostiToolStripMenuItem.PerformClick()
            Dim moznosti = Application.OpenForms.OfType(Of frmMoznosti).Single()
            moznosti.txtPodpora.Text = "novak"
            moznosti.txtProxy.Text = "http://127.0.0.1:18108"
            moznosti.txtAdresaSlozenky1.Text = "Sluzba Praha"
            moznosti.optSablonaVzdy.Checked = True
            moznosti._cmdMoznosti_0.PerformClick()

            ' a restart reads the file again; the migration is done and leaves the options alone
            jedinacek.SetValue(Nothing, Nothing)
            Assert.True(clsKonfiguraceUser.GetSingleton.zmigrovano)
            modStart.UpgradeSettingsFromMysettingsToXML(clsKonfiguraceUser.GetSingleton)
            start.MožnostiToolStripMenuItem.PerformClick()
            moznosti = Application.OpenForms.OfType(Of frmMoznosti).Single()
            Assert.Equal({"novak", "http://127.0.0.1:18108", "Sluzba Praha"}, {moznosti.txtPodpora.Text, moznosti.txtProxy.Text, moznosti.txtAdresaSlozenky1.Text})
            Assert.True(moznosti.optSablonaVzdy.Checked)
            moznosti.Close()
        Finally
            Hlavni.Zavri(start)
            jedinacek.SetValue(Nothing, puvodni)
            If puvodniSoubor Is Nothing Then File.Delete(soubor) Else File.WriteAllBytes(soubor, puvodniSoubor)
        End Try
    End Sub

End Class
