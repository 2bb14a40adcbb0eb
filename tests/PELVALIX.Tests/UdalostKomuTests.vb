Imports System.Windows.Forms
Imports PELVALIX
Imports Xunit

''' <summary>
''' An event's recipients (frmUdalostUser, tab Komu) are given their alert level in the grid's Upozornění
''' cell, which opens its editor and is stored with the event.
''' </summary>
Public Class UdalostKomuTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly sql As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
    End Sub

    <Fact>
    Public Sub ARecipientIsGivenAMandatoryMessageInTheKomuGrid()
        Dim start = Hlavni.Otevri(sql)
        Try
            ' Soubor › Události › Vytvořit (frmSchranka), tab Komu: the logged-in user is the recipient
            Dim f = New frmUdalostUser() With {.ID = 0}
            f.Show()
            f.tabData.SelectedTab = f.tabOdber
            Dim komu = f.grdTabulka.Controls.OfType(Of DataGridView)().Single()
            komu.CurrentCell = komu.Rows(0).Cells(komu.Columns("colSEVERITY").Index)
            ' F2 on the cell and "blokující" picked from its drop-down
            Assert.True(komu.BeginEdit(True))
            CType(komu.EditingControl, ComboBox).SelectedItem = "blokující"
            komu.EndEdit()
            Zavirej(Sub() f.panCudliky.cmdOK.PerformClick())
            Assert.Equal(2, mod9.GetAnotherContext().MSG_ODBERs.Single().SEVERITY)
        Finally
            Hlavni.Zavri(start)
        End Try
    End Sub

End Class
