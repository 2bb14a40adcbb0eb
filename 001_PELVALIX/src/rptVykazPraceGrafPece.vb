''' <summary>
''' An ActiveReports report that shows the worker name from the constructor and the DatumOd–DatumDo
''' period in its filter label. When the report starts, it gives the chart the report's own
''' DataSource, and it colours the chart's first two series before the header prints. Clone builds a
''' new report from the stored worker name alone.
''' </summary>
Public Class rptVykazPraceGrafPece
    Implements ICloneable
    Dim pracovnik As String

    Public Sub New(ByVal pracovnik As String)
        ' This call is required by the designer.
        InitializeComponent()

        Me.pracovnik = pracovnik
    End Sub


    Private Sub rptVykazPrace_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        lblFiltr.Text = String.Format("Pracovník: {0}, období: {1:d} - {2:d}", pracovnik, DatumOd, DatumDo)
        GrafControl.DataSource = DataSource
    End Sub

    ''' <summary>
    ''' This relies on the chart having at least two series, because Series.Item(1) fails if there
    ''' is only one.
    ''' </summary>
    Private Sub ReportHeader_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportHeader.BeforePrint
        'nastavení barvy první série
        For Each p As GrapeCity.ActiveReports.Chart.DataPoint In GrafControl.Series.Item(0).Points
            p.Backdrop = New GrapeCity.ActiveReports.Chart.Graphics.Backdrop(Color.SkyBlue)
        Next

        'nastavení barvy druhé série
        For Each p As GrapeCity.ActiveReports.Chart.DataPoint In GrafControl.Series.Item(1).Points
            p.Backdrop = New GrapeCity.ActiveReports.Chart.Graphics.Backdrop(Color.SandyBrown)
        Next

    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        Return New rptVykazPraceGrafPece(pracovnik)
    End Function
End Class
