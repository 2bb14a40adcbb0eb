' Prints a period statement of receipts, with a subreport of items under each receipt and rounded
' totals per group. The constructor stores the period, group and a preloaded result list, then
' loads configuration through a data context. At ReportStart the subreport is attached and both
' totals are zeroed. Each detail row filters the stored list by its Id to feed the subreport and
' adds up those items. The group footer then shows that group's sum and its rounded value, and the
' report footer shows the accumulated grand total.
Imports System.ComponentModel
Imports GrapeCity.ActiveReports
Public Class rptRekapitulaceStvrzenek2

#Region " Declaration / Destruction "

  Private DatumOd As Date
  Private DatumDo As Date
  Private SkupinaUkonu As Integer
  Private myConfig As clsKonfigurace
  Private myContext As DDataContext = Nothing
  Private origDS As Object
  ''' <summary>
  ''' Running sum for the current group, zeroed at report start and again in each group header.
  ''' </summary>
  Private celkem As Decimal = 0
  Private celkemGrandTotal As Decimal = 0

  Public Sub New(ByVal datumOd As Date, ByVal datumDo As Date, ByVal skupinaUkonu As Integer, ByVal origDS As Object)
    MyBase.New()
    Me.DatumOd = datumOd
    Me.DatumDo = datumDo
    Me.SkupinaUkonu = skupinaUkonu
    Me.origDS = origDS
    Me.muzuBarvitRadkyZprincipu = False
    ' The context has to exist before LoadDBConfig, which reads the configuration through it; that
    ' configuration supplies the rounding mode used in GroupFooter_Format.
    Me.myContext = GetContext(False)
    Me.myConfig = LoadDBConfig(myContext)
    'Required for ActiveReport Designer support.
    InitializeComponent()

    ' The title uses only the month and year of datumOd.
    Me.lblNadpis.Text = "Vyúčtování za období " & datumOd.ToString("MMMM yyyy")
  End Sub

  Private Sub rptRekapitulaceStvrzenek2_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.ReportStart

    ' One subreport instance is created per run; Detail_Format only swaps its DataSource for each
    ' row.
    Dim clsSub As clsWelberioReport = New rptRekapitulaceStvrzenekSub
    subReportUkony.Report = clsSub
    celkem = 0
    celkemGrandTotal = 0

  End Sub


  Private Sub ghdVyuctovani_Format(ByVal sender As Object, ByVal e As EventArgs) Handles ghdVyuctovani.Format
    celkem = 0
  End Sub


  Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
    ' origDS can be any of four result list types, each keyed by Id and totalled by Celkemx. If it
    ' is none of them, the subreport keeps its previous data and celkem does not change.
    If TypeOf origDS Is List(Of SpRekapitulaceStvrzenekResult) Then
      Dim xDS As List(Of SpRekapitulaceStvrzenekResult) = (From x As SpRekapitulaceStvrzenekResult In CType(origDS, List(Of SpRekapitulaceStvrzenekResult)) Where x.Id.Value = CType(Me.Fields("Id").Value, Integer)).ToList
      subReportUkony.Report.DataSource = xDS
      celkem += (From f In xDS Select f.Celkemx.Value).Sum
    ElseIf TypeOf origDS Is List(Of SpRekapitulaceSpojenychStvrzenekResult) Then
      Dim xDS As List(Of SpRekapitulaceSpojenychStvrzenekResult) = (From x As SpRekapitulaceSpojenychStvrzenekResult In CType(origDS, List(Of SpRekapitulaceSpojenychStvrzenekResult)) Where x.Id.Value = CType(Me.Fields("Id").Value, Integer)).ToList
      subReportUkony.Report.DataSource = xDS
      celkem += (From f In xDS Select f.Celkemx.Value).Sum
    ElseIf TypeOf origDS Is List(Of SpRekapitulaceSpojenychStvrzenekDopreduResult) Then
      Dim xDS As List(Of SpRekapitulaceSpojenychStvrzenekDopreduResult) = (From x As SpRekapitulaceSpojenychStvrzenekDopreduResult In CType(origDS, List(Of SpRekapitulaceSpojenychStvrzenekDopreduResult)) Where x.Id.Value = CType(Me.Fields("Id").Value, Integer)).ToList
      subReportUkony.Report.DataSource = xDS
      celkem += (From f In xDS Select f.Celkemx.Value).Sum
    ElseIf TypeOf origDS Is List(Of SpRekapitulaceSpojenychStvrzenekDopreduVratkaResult) Then
      Dim xDS As List(Of SpRekapitulaceSpojenychStvrzenekDopreduVratkaResult) = (From x As SpRekapitulaceSpojenychStvrzenekDopreduVratkaResult In CType(origDS, List(Of SpRekapitulaceSpojenychStvrzenekDopreduVratkaResult)) Where x.Id.Value = CType(Me.Fields("Id").Value, Integer)).ToList
      subReportUkony.Report.DataSource = xDS
      celkem += (From f In xDS Select f.Celkemx.Value).Sum
    End If
    ' Adds the group's running sum as it stands after this row.
    celkemGrandTotal += celkem
  End Sub

  Private Sub GroupFooter_Format(ByVal sender As Object, ByVal e As EventArgs) Handles GroupFooter.Format
    Try
      ' If Zaokrouhlit turns 123.40 into 123, the footer shows 123.40, 123 and a rounding
      ' difference of -0.40. Any exception leaves these boxes unchanged.
      Dim xCelkemZao As Decimal = Zaokrouhlit(celkem, myConfig.ZpusobZaokrouhlovani)
      Me.txtCelkemSum.Text = Format(celkem, "c")
      Me.txtPoZaokrouhleni.Text = Format(xCelkemZao, "c")
      Me.txtZaokrouhleni.Text = Format((xCelkemZao - celkem), "c")
    Catch ex As Exception
    End Try
  End Sub

  Private Sub ReportFooter_Format(ByVal sender As Object, ByVal e As EventArgs) Handles ReportFooter.Format
    Me.txtCelkemSumReport.Text = Format(celkemGrandTotal, "c")
  End Sub

#End Region


End Class
