' Report that builds its filter caption from the inherited DatumOd and DatumDo dates plus the
' pecovatelka string given at construction, and blanks two footer labels when the footer is
' formatted.
Partial Public Class rptCasPodklady
    Inherits clsWelberioSeasonReport
    Implements ICloneable

    Private pecovatelka As String

    Public Sub New(ByVal pecovatelka As String)

        ' This call is required by the designer.
        InitializeComponent()
        Me.pecovatelka = pecovatelka
    End Sub

    Private Sub rptCasPodklady_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' The {0:d} format prints both dates as short dates in the current culture.
        lblFiltr.Text = String.Format("Za období: {0:d} - {1:d}, {2}", DatumOd, DatumDo, pecovatelka)
    End Sub

    Private Sub ReportFooter_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportFooter.Format
        Try
            ' Any failed lookup or cast here is caught and ignored, so formatting continues.
            CType(Me.Sections("ReportFooter").Controls("lblZaznamu"), GrapeCity.ActiveReports.SectionReportModel.Label).Text = ""
            CType(Me.Sections("ReportFooter").Controls("lblTisteno"), GrapeCity.ActiveReports.SectionReportModel.Label).Text = ""

        Catch ex As Exception
        End Try
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' The copy receives only the pecovatelka value.
        Return New rptCasPodklady(pecovatelka)
    End Function
End Class
