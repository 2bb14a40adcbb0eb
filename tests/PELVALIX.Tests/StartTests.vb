Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The program's start: My.Application creates frmStart, whose Load opens frmLogon; a login that
''' can't reach a server ends in the program's own help dialog.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub TheStartOffersTheLoginAndALoginWithoutAServerEndsInItsHelpDialog()
        Dim hlavni As PELVALIX.frmStart = PELVALIX.My.MyProject.Forms.frmStart
        Assert.NotNull(hlavni)
        Dim napovedaVidena As Boolean = False
        ' The login saves the server it was given; the user's own choice is put back afterwards.
        Dim ulozenyServer As String = PELVALIX.modStart.LoadFromRegistry("UsedServer", ".")
        Using logon As New PELVALIX.frmLogon, hlidac As New Timer With {.Interval = 200}
            AddHandler hlidac.Tick, Sub()
                                        For Each f As Form In Application.OpenForms
                                            If TypeOf f Is PELVALIX.frmLogonHelp Then
                                                napovedaVidena = True
                                                f.Close()
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            logon.Show()
            Assert.False(logon.Ok)
            Assert.False(String.IsNullOrEmpty(logon.cmbServer.Text))
            Assert.Equal("Pecovatelska sluzba", logon.txtName.Text)

            logon.cmbServer.Text = "127.0.0.1,1"
            logon.txtPassword.Text = "x"
            hlidac.Start()
            logon.cmdOk.PerformClick()
            hlidac.Stop()
            Assert.False(logon.Ok)
            Assert.True(napovedaVidena)
        End Using
        PELVALIX.modStart.SaveToRegistry("UsedServer", ulozenyServer)
    End Sub

End Class
