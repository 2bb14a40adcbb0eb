''' <summary>
''' Report that, on start, writes the period from DatumOd to DatumDo into lblFiltr, and has
''' muzuBarvitRadkyZprincipu switched off.
''' </summary>
Public Class rptStatPOCSTAV
    Inherits clsWelberioSeasonReport
    Implements ICloneable


    Sub New()

        ' Tato volána designerem.
        InitializeComponent()
        muzuBarvitRadkyZprincipu = False
    End Sub


    Private Sub rptStatPOCSTAV_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The {0:d} format writes each date as a short date in the current culture.
        lblFiltr.Text = String.Format("Platí pro období od {0:d} do {1:d}", DatumOd, DatumDo)
    End Sub

    Function Clone() As Object Implements System.ICloneable.Clone
        ' The clone is a newly built report, so it copies nothing from this instance, not even the
        ' dates.
        Dim rpt As New rptStatPOCSTAV
        Return rpt
    End Function


End Class
