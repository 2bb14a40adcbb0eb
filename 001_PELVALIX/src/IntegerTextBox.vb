Imports System.Linq
Imports System.Windows.Forms
Public Class IntegerTextBox
    Inherits TextBox

    Private Sub IntegerTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Control characters such as Backspace pass so editing still works.
        If Not Char.IsControl(e.KeyChar) And Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub IntegerTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.TextChanged
        ' Pasted text skips KeyPress, so text that is not all digits is cleared entirely.
        If Not Me.Text.All(AddressOf Char.IsDigit) Then
            Me.Text = ""
        End If
    End Sub

End Class
