' The report class keeps CurrentID set to the ID of the record being fetched. At report start it
' loads the database configuration and user settings, attaches a new subreport with an empty data
' source, and hooks a rounding handler onto that subreport's total footer. Before each detail
' section prints, it passes the config, the settings, and the month and year of DAtumOD to
' NastavSlozenkuA_DD. ReportStart must run before printing, because both handlers read myConfig.
Imports DevExpress
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document

Partial Public Class rptAlonz
    Inherits clsWelberioReport
    Private WithEvents txtTRKOD3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTRKOD As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtZpravaProPrijemce As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents rptSub As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents txtOd As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents txtDodavatel1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOdberatel1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDodavatel2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDodavatel3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOdberatel2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOdberatel3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOdberatelPSC As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtNadpis As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Public Property Tag As String

    ''' <summary>
    ''' At EOF there is no current row, so nothing is read. Any error while reading ID is swallowed,
    ''' leaving CurrentID at its previous value.
    ''' </summary>
    Private Sub rptAlonz_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        If Not eArgs.EOF Then
            Try
                If Me.Fields("ID") IsNot Nothing Then
                    CurrentID = Me.Fields("ID").Value
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub rptAlonz_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' This is loaded before the subreport is wired, so the footer handler and
        ' Detail_BeforePrint find a config.
        myConfig = LoadDBConfig(myContext)
        myUserSettings = clsKonfiguraceUser.GetSingleton

        Dim rptSeznam As New rptSeznamUkonuNaStvrzence
        rptSub.Report = rptSeznam
        rptSub.Report.DataSource = GetEmptyDataSource()
        ' The section is found by name, so renaming it in the subreport breaks this hookup.
        AddHandler rptSeznam.Sections("gftStvrzenkaCelkem").BeforePrint, AddressOf Stvrzenky_Zaokrouhleni
    End Sub

    Private Sub Stvrzenky_Zaokrouhleni(sender As Object, e As EventArgs)
        Try
            ' Here sender is the footer section, and its controls are looked up by name through
            ' late binding.
            Dim CelkemPrice As Decimal = CType(sender.Controls("txtCelkemSum"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value
            ' For example, if Zaokrouhlit turns 123.40 into 123, the next two lines show 123 and
            ' -0.40, both formatted as currency.
            Dim CelkemPriceZaokrouhleno As Decimal = Zaokrouhlit(CelkemPrice, myConfig.ZpusobZaokrouhlovani)
            CType(sender.Controls("txtPoZaokrouhleni"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = CelkemPriceZaokrouhleno.ToString("C")
            CType(sender.Controls("txtZaokrouhleni"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = (CelkemPriceZaokrouhleno - CelkemPrice).ToString("C")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.BeforePrint
        NastavSlozenkuA_DD(Me, myConfig, myUserSettings, DAtumOD.Month, DAtumOD.Year, True)
    End Sub

End Class
