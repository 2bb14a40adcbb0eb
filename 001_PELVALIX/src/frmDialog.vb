Public Class frmDialog

    ''' <summary>
    ''' Replaces the designer caption "Dialog" with the application version text on every load.
    ''' </summary>
    Private Sub frmDialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = AplikaceVerze
    End Sub
End Class
