''' <summary>
''' Lays out one card per record, showing the BARCODE field as a QR code next to txtUkon; values
''' containing "|M|" get a larger, higher barcode, no text wrapping and a dark blue frame.
''' </summary>
Public Class rptQRUkony
    Inherits clsWelberioMonthlyReport
    Implements ICloneable

    ''' <summary>
    ''' Kept after construction so Clone can rebuild the same font variant.
    ''' </summary>
    Dim velkePismo As Boolean

    Public Sub New(Optional velkePismo As Boolean = False)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        muzuBarvitRadkyZprincipu = False
        Me.velkePismo = velkePismo
        If velkePismo Then
            ' The band is made 10% taller so the 12pt text fits.
            Detail.Height *= 1.1
            txtUkon.Style = "font-size: 12pt"
        End If

    End Sub
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        If CStr(Fields("BARCODE").Value).Contains("|M|") Then
            Barcode1.Height = 1.2
            Barcode1.Left = 0.8
            Barcode1.Top = 0.3
            Barcode1.Width = 1.2
            txtUkon.WrapMode = GrapeCity.ActiveReports.Drawing.WrapMode.NoWrap
            shaCtverec.LineColor = Drawing.Color.DarkBlue
        Else
            Barcode1.Height = 1
            Barcode1.Left = 0.891
            Barcode1.Top = 0.493
            Barcode1.Width = 1.0

            txtUkon.WrapMode = GrapeCity.ActiveReports.Drawing.WrapMode.WordWrap
            shaCtverec.LineColor = Drawing.Color.Black
        End If
        ' Set after the branch, so both layouts encode the same raw field value.
        Barcode1.Text = modQR.QRURL(Fields("BARCODE").Value)
    End Sub

    ''' <summary>
    ''' Only the font flag carries over; the new report gets its layout from its constructor.
    ''' </summary>
    Public Function Clone() As Object Implements ICloneable.Clone
        Dim r As New rptQRUkony(velkePismo)
        Return r
    End Function

End Class
