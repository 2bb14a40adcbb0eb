' Stand-in for SignLib.Certificates: DigitalCertificate.LoadCertificate lets the user pick a
' signing certificate (one with a private key) from the current user's personal store (My) in a
' plain WinForms list.
Imports System.Drawing
Imports System.Security.Cryptography.X509Certificates
Imports System.Windows.Forms

Namespace SignLib.Certificates

    Public Class DigitalCertificate

        ' onlyValid leaves out certificates outside their validity dates; subjectFilter, when not
        ' empty, keeps those whose subject contains it. Returns Nothing when the user cancels.
        Public Shared Function LoadCertificate(ByVal onlyValid As Boolean, ByVal subjectFilter As String, ByVal title As String, ByVal message As String) As X509Certificate2
            Dim certificates As New List(Of X509Certificate2)
            Dim store As New X509Store(StoreName.My, StoreLocation.CurrentUser)
            Try
                store.Open(OpenFlags.ReadOnly Or OpenFlags.OpenExistingOnly)
                For Each certificate In store.Certificates
                    If Not certificate.HasPrivateKey Then Continue For
                    If onlyValid AndAlso (certificate.NotBefore > Now OrElse certificate.NotAfter < Now) Then Continue For
                    If Not String.IsNullOrEmpty(subjectFilter) AndAlso certificate.Subject.IndexOf(subjectFilter, StringComparison.OrdinalIgnoreCase) < 0 Then Continue For
                    certificates.Add(certificate)
                Next
            Finally
                store.Close()
            End Try

            Using dialog As New Form(), label As New Label(), list As New ListBox(), ok As New Button(), cancel As New Button()
                dialog.Text = title
                dialog.ClientSize = New Size(480, 300)
                dialog.FormBorderStyle = FormBorderStyle.FixedDialog
                dialog.StartPosition = FormStartPosition.CenterParent
                dialog.MinimizeBox = False
                dialog.MaximizeBox = False
                label.Text = message
                label.SetBounds(12, 12, 456, 30)
                list.SetBounds(12, 48, 456, 200)
                For Each certificate In certificates
                    list.Items.Add(String.Format("{0} ({1}), platný do {2:d}", certificate.GetNameInfo(X509NameType.SimpleName, False), certificate.GetNameInfo(X509NameType.SimpleName, True), certificate.NotAfter))
                Next
                If list.Items.Count > 0 Then list.SelectedIndex = 0
                ok.Text = "OK"
                ok.DialogResult = DialogResult.OK
                ok.SetBounds(300, 260, 80, 28)
                cancel.Text = "Storno"
                cancel.DialogResult = DialogResult.Cancel
                cancel.SetBounds(388, 260, 80, 28)
                AddHandler list.DoubleClick, Sub() dialog.DialogResult = DialogResult.OK
                dialog.Controls.AddRange(New Control() {label, list, ok, cancel})
                dialog.AcceptButton = ok
                dialog.CancelButton = cancel
                If dialog.ShowDialog() <> DialogResult.OK OrElse list.SelectedIndex < 0 Then Return Nothing
                Return certificates(list.SelectedIndex)
            End Using
        End Function

    End Class

End Namespace
