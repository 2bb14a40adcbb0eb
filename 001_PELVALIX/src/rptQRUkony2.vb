' Report whose detail rows each show a QR barcode built by modQR.QRURL from the BARCODE field.
Imports GrapeCity.ActiveReports.Document.Section


Public Class rptQRUkony2 : Inherits clsWelberioMonthlyReport : Implements ICloneable

    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
        muzuBarvitRadkyZprincipu = False
    End Sub

    ''' <summary>
    ''' Runs for each detail row before it is laid out, so every barcode follows the current record.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        'Kvůli QR kódu
        Me.Barcode1.Text = PELVALIX.modQR.QRURL(CStr(Me.Fields("BARCODE").Value))

    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        Return New rptQRUkony2()
    End Function

End Class
