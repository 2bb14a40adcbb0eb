' Prints each detail row with its barcode control set from that row's BARCODE field, passed
' through modQR.QRURL.
Partial Public Class rptQRTrasa
    Inherits clsWelberioReport
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
        muzuBarvitRadkyZprincipu = False
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Barcode1.Text = modQR.QRURL(CStr(Fields("BARCODE").Value))
    End Sub
End Class
