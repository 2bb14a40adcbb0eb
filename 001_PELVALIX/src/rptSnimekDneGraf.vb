' Renders one worker's day as a chart whose legend shows each point's share of the total, colours
' the points, and adds a detail subreport in the footer. Both data queries use DatumOd and the
' worker ID passed to the constructor.
Imports GrapeCity.ActiveReports.Chart.Graphics

Public Class rptSnimekDneGraf
    Implements ICloneable

    Private pracovnikID As Integer
    Private pracovnik As String

    Public Sub New(ByVal pracovnik As String, ByVal pracovnikID As Integer)

        InitializeComponent()
        Me.pracovnik = pracovnik
        Me.pracovnikID = pracovnikID
    End Sub

    Private Sub rptSnimekDneGraf_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        lblFiltr.Text = String.Format("Pracovník: {0}, Datum {1:d}", pracovnik, DatumOd)
        Dim DetailData = GetContext(False).SpPrintOdpracSnimekDneGraf(DatumOd, pracovnikID).ToList()
        GrafControl.DataSource = Me.DataSource
        GrafControl.Legends.Clear()
        Dim lgd As New GrapeCity.ActiveReports.Chart.Legend()
        GrafControl.Legends.Add(lgd)
        GrafControl.Series(0).Legend = lgd
        ' Sum of every point's first Y value, used as the denominator for the legend shares; for
        ' example, points of 3 and 1 give 4, so their shares are 75% and 25%.
        Dim soucet As Decimal = 0
        For Each pt As GrapeCity.ActiveReports.Chart.DataPoint In GrafControl.Series(0).Points
            soucet += CDec(pt.YValues(0))
        Next

        Dim RND As New Random
        Dim nec = Color.Crimson
        For Each cqp As GrapeCity.ActiveReports.Chart.DataPoint In GrafControl.Series(0).Points
            cqp.DisplayInLegend = True
            cqp.LegendText = cqp.XValue.ToString & " - " & Format(cqp.YValues(0) / soucet, "percent")
            Dim elcolor As GrapeCity.ActiveReports.Chart.Graphics.Backdrop
            ' Colour is chosen in this order: crimson for "Nečinnost", then the BARVA of the first
            ' DetailData row whose NAZEV equals the point's X value, then a random green tone.
            If cqp.LegendText.StartsWith("Nečinnost") Then
                elcolor = New Backdrop(nec)
            Else
                Dim Barva = DetailData.Where(Function(d) d.NAZEV = cqp.XValue).Select(Function(d) d.BARVA).FirstOrDefault
                If Barva.HasValue Then
                    ' ORing with &HFF000000 sets the alpha byte so the stored colour is fully
                    ' opaque.
                    elcolor = New Backdrop(Color.FromArgb(Barva.Value Or &HFF000000))
                Else
                    ' Red and blue are equal (0–119) and green is 125–254, so the fallback colour
                    ' is always a shade of green.
                    Dim r = RND.Next(0, 120)
                    Dim g = RND.Next(125, 255)
                    elcolor = New Backdrop(Color.FromArgb(r, g, r))
                End If
            End If
            cqp.Backdrop = elcolor
        Next
    End Sub


    Private Sub ReportFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportFooter.Format
        subDetailni.Report = New rptSnimekDneSub()
        subDetailni.Report.DataSource = GetAnotherContext().SpPrintOdpracSnimekDneGrafDetail(DatumOd, pracovnikID).ToList()
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' Only the worker name and ID are carried over; the clone is a fresh report built through
        ' the constructor.
        Return New rptSnimekDneGraf(Me.pracovnik, Me.pracovnikID)
    End Function
End Class
