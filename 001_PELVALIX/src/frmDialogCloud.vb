''' <summary>
''' Dialog whose title shows AplikaceVerze and whose help button opens the "Cloud" help topic.
''' </summary>
Public Class frmDialogCloud
    Private Sub frmDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = AplikaceVerze
    End Sub

    Private Sub btnNapoveda_Click(sender As System.Object, e As System.EventArgs) Handles btnNapoveda.Click
        Napoveda("Cloud")
    End Sub
End Class
