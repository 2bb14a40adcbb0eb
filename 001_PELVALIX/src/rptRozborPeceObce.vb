' Report that, when it starts, titles itself with the care period from DatumOd to DatumDo and
' labels the filter as covering all municipal offices; Clone yields a fresh report.
Partial Public Class rptRozborPeceObce
    Inherits clsWelberioSeasonReport
    Implements ICloneable

    Public Sub New()
        MyBase.New()

        'Volá se jako první pro návrhář sestav
        InitializeComponent()
    End Sub

#Region " Události"

    Private Sub rptRozborPece_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' DatumOd and DatumDo must be set before the report runs; the format prints day.month.year
        ' without leading zeros.
        lblNadpis.Text = String.Format("Přehled poskytnuté péče od {0:d.M.yyyy} do {1:d.M.yyyy}", DatumOd, DatumDo)
        lblFiltr.Text = "Všechny obecní úřady"
    End Sub

#End Region

#Region " ICloneable "

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' Returns a new blank report, so DatumOd, DatumDo and other settings are not carried over
        ' and must be set again.
        Return New rptRozborPeceObce
    End Function

#End Region

End Class
