''' <summary>
''' Renders a chart of care totals per caregiver. When the report starts, the chart is bound to the
''' report's own data source and the heading shows the date range. Just before the footer prints,
''' the first series gets one fresh legend, a random colour per point and legend text showing each
''' point's share of the series total.
''' </summary>
Public Class rptGrafPecePecovatele
  Implements ICloneable

  Public Sub New()
    MyBase.New()

    'This call is required by the ActiveReports Designer.
    InitializeComponent()


  End Sub

  Private Sub rptGrafPecePecovatele_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
    Me.graf.DataSource = Me.DataSource
    lblNadpis.Text = String.Format("Přehled péče dle pečovatelů, {0:d} - {1:d}", DatumOd, DatumDo)
  End Sub

  Private Sub ReportFooter_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportFooter.BeforePrint
    Dim leg As New GrapeCity.ActiveReports.Chart.Legend
    ' Clearing first makes the new legend the chart's only one.
    Me.graf.Legends.Clear()
    Me.graf.Legends.Add(leg)


    Me.graf.Series(0).Legend = leg
    ' The sum of every point's first Y value divides each share, so points of 3 and 1 show 75% and
    ' 25%.
    Dim sum As Decimal = 0
    For Each point As GrapeCity.ActiveReports.Chart.DataPoint In Me.graf.Series(0).Points
      sum = sum + point.YValues(0)
    Next

    Dim random As New System.Random()
    For Each point As GrapeCity.ActiveReports.Chart.DataPoint In Me.graf.Series(0).Points
      Dim colorR As Integer = random.[Next](0, 255)
      Dim colorG As Integer = random.[Next](0, 255)
      Dim colorB As Integer = random.[Next](0, 255)
      Dim theBackdrop As New GrapeCity.ActiveReports.Chart.Graphics.Backdrop(Color.FromArgb(colorR, colorG, colorB))

      point.Backdrop = theBackdrop
      point.DisplayInLegend = True
      point.LegendText = CStr(point.XValue) & " - " & Format(point.YValues(0) / sum, "percent")
    Next
  End Sub

  Public Overloads Function Clone() As Object Implements System.ICloneable.Clone
    ' Builds a fresh report from the designer layout with no data source set.
    Return New rptGrafPecePecovatele()
  End Function


End Class
