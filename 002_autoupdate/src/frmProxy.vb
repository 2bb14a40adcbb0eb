''' <summary>
''' Dialog form whose OK button handler just closes the window.
''' </summary>
Public Class frmProxy

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub
End Class
