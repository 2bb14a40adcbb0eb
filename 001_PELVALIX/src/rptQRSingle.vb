''' <summary>
''' Report showing one barcode whose text is the URL that modQR.QRURL builds from the given code.
''' </summary>
Public Class rptQRSingle
    Public Sub New(qrKod As String)
        Me.InitializeComponent()

        Me.Barcode1.Text = PELVALIX.modQR.QRURL(qrKod)
    End Sub
End Class
