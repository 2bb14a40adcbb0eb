' Lets the user pick an executable through a file dialog and store its path in the user settings,
' then refreshes the bound settings view; a second button puts the default e-mail text back.
Imports System.IO

Partial Friend Class frmMoznosti
    Inherits System.Windows.Forms.Form

    Private Sub btnThunderbird_Click(sender As System.Object, e As System.EventArgs) Handles btnThunderbird.Click
        Dim rozbalovaciSeznam As New OpenFileDialog()
        rozbalovaciSeznam.Title = "Najít aplikaci ThunderBird"
        rozbalovaciSeznam.FileName = ""
        rozbalovaciSeznam.Filter = "Programy (*.exe)|*.exe"

        Dim myExe As String
        If rozbalovaciSeznam.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            myExe = rozbalovaciSeznam.FileName
            ' The dialog may still return a path that does not exist, so the file is checked
            ' first; on failure an error is shown and the stored setting is left unchanged.
            If File.Exists(myExe) Then
                myUserSettings.ThunderbirdExe = myExe
                ' Passing False refreshes only values, not the schema, so bound controls show the
                ' new path.
                bsKonfiguraceUser.ResetBindings(False)
            Else
                ChyboveHlaseni(String.Format("Soubor: '{0}' neexistuje. Vyberte prosím jiný soubor.", myExe))
            End If
        End If
    End Sub


    Private Sub btnEmailTextVychozi_Click(sender As System.Object, e As System.EventArgs) Handles btnEmailTextVychozi.Click
        ' Replaces whatever the user typed in the box.
        txtEmailText.Text = "Posíláme Vám vyúčtování péče za měsíc mmmm/yyyy."
    End Sub

End Class
