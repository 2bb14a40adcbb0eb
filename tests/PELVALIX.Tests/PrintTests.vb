Imports System.Windows.Forms
Imports PELVALIX
Imports Xunit

''' <summary>
''' The agenda window's Tisk button (frmBeginKlient2.cmdTisk_Click) for the client agenda: it offers the client reports in
''' frmReportDialog2 and shows the chosen one in frmTisk, built from the rows marked in the grid.
''' </summary>
Public Class PrintTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly sql As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
    End Sub

    <Fact>
    Public Sub TiskInTheClientAgendaShowsTheListOfTheMarkedClients()
        ' The program's start on a fresh main window (an earlier test may have made the default one, and Mono leaves it
        ' disabled after a modal dialog shown meanwhile): frmStart's Load logs in through frmLogon, then the clients are
        ' written through the program's data layer. Under the test runner My.Application.Info is the runner's (2.9), so the
        ' start warns that the database is newer: that message box is closed.
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
        PELVALIX.My.MyProject.Forms.frmStart = Nothing
        Dim hlavni = PELVALIX.My.MyProject.Forms.frmStart
        Dim ulozenyServer As String = modStart.LoadFromRegistry("UsedServer", ".")
        Try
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
            Dim db = mod9.GetAnotherContext()
            Dim klienti = {New KLIENT With {.PRIJMENI = "Adamová", .JMENO = "Anna"},
                           New KLIENT With {.PRIJMENI = "Bartoš", .JMENO = "Petr"},
                           New KLIENT With {.PRIJMENI = "Cibulka", .JMENO = "Jan"}}
            db.KLIENTs.InsertAllOnSubmit(klienti)
            db.SubmitChanges()

            modul.NahrajAgendu(TypAgendy.Klienti)
            Application.DoEvents()
            Dim agenda = hlavni.MdiChildren.OfType(Of frmBeginKlient2).Single()
            agenda.Filtr = New KlientFiltr()
            Dim view = agenda.grdTabulkaView
            Assert.Equal(3, view.DataRowCount)
            ' the user marks Adamová and Cibulka
            view.ClearSelection()
            For i = 0 To view.DataRowCount - 1
                If CInt(view.GetRowCellValue(i, "ID")) <> klienti(1).ID Then view.SelectRow(i)
            Next

            clsKonfiguraceUser.GetSingleton.zvolenasestava = "Seznam klientů"
            Dim nabizena As String = Nothing
            Using hlidac As New Timer With {.Interval = 200}
                AddHandler hlidac.Tick, Sub()
                                            For Each f As Form In Application.OpenForms
                                                If TypeOf f Is frmReportDialog2 AndAlso f.Visible Then
                                                    nabizena = DirectCast(f, frmReportDialog2).SelectedReport
                                                    f.DialogResult = DialogResult.OK
                                                    Exit For
                                                End If
                                            Next
                                        End Sub
                hlidac.Start()
                agenda.cmdTisk.PerformClick()
                hlidac.Stop()
            End Using
            Assert.Equal("Seznam klientů", nabizena)

            Dim tisk = Application.OpenForms.OfType(Of frmTisk).Single()
            Dim texty = tisk.viewer.Document.Pages.SelectMany(Function(p) p.Texts).ToList()
            Assert.Contains(texty, Function(t) t.Contains("Adamová Anna"))
            Assert.Contains(texty, Function(t) t.Contains("Cibulka Jan"))
            Assert.DoesNotContain(texty, Function(t) t.Contains("Bartoš"))
        Finally
            For Each f In Application.OpenForms.OfType(Of Form).Where(Function(x) TypeOf x Is frmTisk OrElse TypeOf x Is frmBeginKlient2).ToList()
                f.Close()
            Next
            hlavni.Close()
            modStart.SaveToRegistry("UsedServer", ulozenyServer)
        End Try
    End Sub

End Class
