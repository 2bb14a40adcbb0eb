Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The period dialog (frmObdobiLib) that the report menus show before a report.
''' </summary>
Public Class ObdobiTests

    ''' <summary>
    ''' Stops the period dialog's OK when a date is cleared and checks that the dialog stays open.
    ''' </summary>
    <Fact>
    Public Sub OkWithAClearedDateKeepsThePeriodDialogOpen()
        Using f As New PELVALIX.frmObdobiLib
            Dim zpravy As List(Of String) = Nothing
            Dim poOk As DialogResult
            ' ShowDialog blocks until the dialog closes, so the timer's tick does the work from
            ' inside its modal loop; 200 ms gives the dialog time to appear.
            Using hlidac As New Timer With {.Interval = 200}
                AddHandler hlidac.Tick, Sub()
                                            ' Stopped first, so the tick runs once even if the
                                            ' click below pumps messages.
                                            hlidac.Stop()
                                            f.txtDatumOd.Text = ""
                                            zpravy = Zavirej(Sub() f.cmdOk.PerformClick())
                                            poOk = f.DialogResult
                                            ' DialogResult still None means OK left the dialog
                                            ' open, so Cancel closes it and ShowDialog returns;
                                            ' without this the test would hang.
                                            If poOk = DialogResult.None Then f.cmdZrusit.PerformClick()
                                        End Sub
                hlidac.Start()
                Assert.Equal(DialogResult.Cancel, f.ShowDialog())
            End Using
            ' Zavirej's list must hold exactly one entry from the rejected OK.
            Assert.Single(zpravy)
            Assert.Equal(DialogResult.None, poOk)
        End Using
    End Sub

End Class
