' Adds a right-click "Vynulovat" menu to an ImageComboBoxEdit that clears its selection, letting
' the user return the editor to no value.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors

Public Class NullableImageComboBoxEdit
    Inherits ImageComboBoxEdit
    Public Sub ShowComboPopupMenu(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        Dim myMenu As New ContextMenu
        Dim pcVyplnene As New MenuItem
        If e.Button = MouseButtons.Right Then
            pcVyplnene.Text = "&Vynulovat"
            ' The menu item's Tag carries the clicked editor to menuitem1_Click, which sets
            ' SelectedIndex to -1 to clear it.
            pcVyplnene.Tag = sender
            myMenu.MenuItems.Add(pcVyplnene)
            AddHandler pcVyplnene.Click, AddressOf menuitem1_Click
            myMenu.Show(CType(sender, Control), New Point(e.X, e.Y))
        End If
    End Sub
    Public Sub menuitem1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim prvek As DevExpress.XtraEditors.ImageComboBoxEdit = sender.tag
        prvek.SelectedIndex = -1
        prvek.SelectedIndex = -1
    End Sub
End Class
