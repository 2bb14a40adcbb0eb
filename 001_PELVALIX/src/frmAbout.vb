''' <summary>
''' "O systému": název, verze, autorská práva, společnost a popis programu z údajů sestavení.
''' </summary>
Public Class frmAbout

    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With My.Application.Info
            Me.Text = String.Format("O systému {0}", .Title)
            Me.lblNazev.Text = .ProductName
            Me.lblVerze.Text = String.Format("Verze {0}", .Version)
            Me.lblCopyright.Text = .Copyright
            Me.lblSpolecnost.Text = .CompanyName
            Me.txtPopis.Text = .Description
        End With
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

End Class
