''' <summary>
''' Report that writes its covered month range into the filter label at start, and whose Clone gives
''' a new instance rather than a copy.
''' </summary>
Public Class rptSeznamDluznikuViceMesicu

    Inherits clsWelberioBimonthlyReport
    Implements ICloneable

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub rptSeznamDluznikuViceMesicu_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Both dates show as full month name and year, so days never appear.
        Dim txtFiltr As String = String.Format("Období: {0:MMMM yyyy} - {1:MMMM yyyy}", DatumOd, DatumDo)
        lblFiltr.Text = txtFiltr
    End Sub

    ' pro ucely vzoru tisku
    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' The constructor runs InitializeComponent, but no property values carry over.
        Return New rptSeznamDluznikuViceMesicu()
    End Function

End Class
