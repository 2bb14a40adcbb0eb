<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptStvrzenky3
    Inherits PELVALIX.clsStvrzenkaBase

    'Required by the ActiveReports Designer 
    Private components As System.ComponentModel.IContainer
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents lblCislo As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblZeDne As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblOd As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblCastka As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCislo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOd As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCastka As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSlovy As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblVpravo As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAdrA1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents linSeparator As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents rptSub As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents lblSS As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSS As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblVlevo As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDatum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents linPlaceholder As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtPoznamka As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Public WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Clean up any resources being used.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Required method for ActiveReport Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptStvrzenky3))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblCislo = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblZeDne = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblOd = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblCastka = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCislo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOd = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCastka = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSlovy = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblVpravo = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblAdrA1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.linSeparator = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.rptSub = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.lblSS = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSS = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblVlevo = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDatum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.linPlaceholder = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtPoznamka = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCislo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZeDne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCastka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCislo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCastka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSlovy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVpravo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdrA1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVlevo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPoznamka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis, Me.lblCislo, Me.lblZeDne, Me.lblOd, Me.lblCastka, Me.txtCislo, Me.txtOd, Me.txtCastka, Me.txtSlovy, Me.lblVpravo, Me.lblAdrA1, Me.linSeparator, Me.rptSub, Me.lblSS, Me.txtSS, Me.lblVlevo, Me.txtDatum, Me.linPlaceholder, Me.txtPoznamka})
        Me.Detail.Height = 3.503472!
        Me.Detail.Name = "Detail"
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.3152778!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = "font-size: 16pt; text-align: left"
        Me.lblNadpis.Text = "Stvrzenka za mmmm yyyy"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 3.306944!
        '
        'lblCislo
        '
        Me.lblCislo.Height = 0.2362205!
        Me.lblCislo.HyperLink = Nothing
        Me.lblCislo.Left = 0.0!
        Me.lblCislo.Name = "lblCislo"
        Me.lblCislo.Style = "font-size: 9pt; vertical-align: middle"
        Me.lblCislo.Tag = "C"
        Me.lblCislo.Text = "Číslo:"
        Me.lblCislo.Top = 0.3937007!
        Me.lblCislo.Width = 0.472441!
        '
        'lblZeDne
        '
        Me.lblZeDne.Height = 0.2362205!
        Me.lblZeDne.HyperLink = Nothing
        Me.lblZeDne.Left = 6.062993!
        Me.lblZeDne.Name = "lblZeDne"
        Me.lblZeDne.Style = "font-size: 9pt; vertical-align: middle"
        Me.lblZeDne.Tag = "C"
        Me.lblZeDne.Text = "Ze dne:"
        Me.lblZeDne.Top = 0.3937007!
        Me.lblZeDne.Width = 0.6299216!
        '
        'lblOd
        '
        Me.lblOd.Height = 0.2362206!
        Me.lblOd.HyperLink = Nothing
        Me.lblOd.Left = 1.338583!
        Me.lblOd.Name = "lblOd"
        Me.lblOd.Style = "font-size: 9pt; vertical-align: middle"
        Me.lblOd.Tag = "C"
        Me.lblOd.Text = "Od:"
        Me.lblOd.Top = 0.6299213!
        Me.lblOd.Width = 0.3149606!
        '
        'lblCastka
        '
        Me.lblCastka.Height = 0.2362205!
        Me.lblCastka.HyperLink = Nothing
        Me.lblCastka.Left = 1.338583!
        Me.lblCastka.Name = "lblCastka"
        Me.lblCastka.Style = "font-size: 9pt; vertical-align: middle"
        Me.lblCastka.Tag = "C"
        Me.lblCastka.Text = "Částka:"
        Me.lblCastka.Top = 0.3937007!
        Me.lblCastka.Width = 0.5511812!
        '
        'txtCislo
        '
        Me.txtCislo.Height = 0.2362205!
        Me.txtCislo.Left = 0.472441!
        Me.txtCislo.Name = "txtCislo"
        Me.txtCislo.Style = "font-size: 9pt; vertical-align: middle"
        Me.txtCislo.Text = Nothing
        Me.txtCislo.Top = 0.3937007!
        Me.txtCislo.Width = 0.7874014!
        '
        'txtOd
        '
        Me.txtOd.CanGrow = False
        Me.txtOd.Height = 0.2362206!
        Me.txtOd.Left = 1.653544!
        Me.txtOd.Name = "txtOd"
        Me.txtOd.Style = "font-size: 9pt; font-weight: bold; vertical-align: middle; ddo-char-set: 1"
        Me.txtOd.Text = Nothing
        Me.txtOd.Top = 0.6299213!
        Me.txtOd.Width = 5.826771!
        '
        'txtCastka
        '
        Me.txtCastka.DataField = "BUDEPLATIT"
        Me.txtCastka.Height = 0.2362205!
        Me.txtCastka.Left = 1.889764!
        Me.txtCastka.Name = "txtCastka"
        Me.txtCastka.OutputFormat = resources.GetString("txtCastka.OutputFormat")
        Me.txtCastka.Style = "font-size: 9pt; font-weight: bold; vertical-align: middle; ddo-char-set: 1"
        Me.txtCastka.Text = Nothing
        Me.txtCastka.Top = 0.3937007!
        Me.txtCastka.Width = 0.8661417!
        '
        'txtSlovy
        '
        Me.txtSlovy.Height = 0.2362205!
        Me.txtSlovy.Left = 2.755905!
        Me.txtSlovy.Name = "txtSlovy"
        Me.txtSlovy.Style = "font-size: 9pt; vertical-align: middle"
        Me.txtSlovy.Text = Nothing
        Me.txtSlovy.Top = 0.3937007!
        Me.txtSlovy.Width = 3.307087!
        '
        'lblVpravo
        '
        Me.lblVpravo.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblVpravo.Height = 0.1968504!
        Me.lblVpravo.HyperLink = Nothing
        Me.lblVpravo.Left = 4.111024!
        Me.lblVpravo.Name = "lblVpravo"
        Me.lblVpravo.Style = "font-style: italic; text-align: center"
        Me.lblVpravo.Tag = "C"
        Me.lblVpravo.Text = "Přijal:"
        Me.lblVpravo.Top = 2.755905!
        Me.lblVpravo.Width = 3.149606!
        '
        'lblAdrA1
        '
        Me.lblAdrA1.Height = 0.3149606!
        Me.lblAdrA1.HyperLink = Nothing
        Me.lblAdrA1.Left = 3.307087!
        Me.lblAdrA1.Name = "lblAdrA1"
        Me.lblAdrA1.Style = "font-style: italic; text-align: center"
        Me.lblAdrA1.Tag = "C"
        Me.lblAdrA1.Text = "Adresa"
        Me.lblAdrA1.Top = 0.0!
        Me.lblAdrA1.Width = 4.173229!
        '
        'linSeparator
        '
        Me.linSeparator.Height = 0.0!
        Me.linSeparator.Left = 0.0!
        Me.linSeparator.LineWeight = 1.0!
        Me.linSeparator.Name = "linSeparator"
        Me.linSeparator.Top = 3.464567!
        Me.linSeparator.Width = 7.480313!
        Me.linSeparator.X1 = 0.0!
        Me.linSeparator.X2 = 7.480313!
        Me.linSeparator.Y1 = 3.464567!
        Me.linSeparator.Y2 = 3.464567!
        '
        'rptSub
        '
        Me.rptSub.CanGrow = False
        Me.rptSub.CanShrink = False
        Me.rptSub.CloseBorder = False
        Me.rptSub.Height = 1.496063!
        Me.rptSub.Left = 0.07874014!
        Me.rptSub.Name = "rptSub"
        Me.rptSub.Report = Nothing
        Me.rptSub.Top = 1.102363!
        Me.rptSub.Width = 7.322833!
        '
        'lblSS
        '
        Me.lblSS.Height = 0.2362206!
        Me.lblSS.HyperLink = Nothing
        Me.lblSS.Left = 0.0!
        Me.lblSS.Name = "lblSS"
        Me.lblSS.Style = "font-size: 9pt; vertical-align: middle"
        Me.lblSS.Tag = "C"
        Me.lblSS.Text = Nothing
        Me.lblSS.Top = 0.6299213!
        Me.lblSS.Width = 0.472441!
        '
        'txtSS
        '
        Me.txtSS.Height = 0.2362206!
        Me.txtSS.Left = 0.472441!
        Me.txtSS.Name = "txtSS"
        Me.txtSS.Style = "font-size: 9pt; vertical-align: middle"
        Me.txtSS.Text = Nothing
        Me.txtSS.Top = 0.6299213!
        Me.txtSS.Width = 0.7874014!
        '
        'lblVlevo
        '
        Me.lblVlevo.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblVlevo.Height = 0.1968504!
        Me.lblVlevo.HyperLink = Nothing
        Me.lblVlevo.Left = 0.1574803!
        Me.lblVlevo.Name = "lblVlevo"
        Me.lblVlevo.Style = "font-style: italic; text-align: center"
        Me.lblVlevo.Tag = "C"
        Me.lblVlevo.Text = "Předal:"
        Me.lblVlevo.Top = 2.755905!
        Me.lblVlevo.Width = 3.149606!
        '
        'txtDatum
        '
        Me.txtDatum.Height = 0.2362205!
        Me.txtDatum.Left = 6.692914!
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.Style = "font-size: 9pt; vertical-align: middle"
        Me.txtDatum.Text = Nothing
        Me.txtDatum.Top = 0.3937007!
        Me.txtDatum.Width = 0.7874014!
        '
        'linPlaceholder
        '
        Me.linPlaceholder.Height = 3.503937!
        Me.linPlaceholder.Left = 0.0!
        Me.linPlaceholder.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.linPlaceholder.LineWeight = 1.0!
        Me.linPlaceholder.Name = "linPlaceholder"
        Me.linPlaceholder.Top = 0.0!
        Me.linPlaceholder.Width = 0.0!
        Me.linPlaceholder.X1 = 0.0!
        Me.linPlaceholder.X2 = 0.0!
        Me.linPlaceholder.Y1 = 0.0!
        Me.linPlaceholder.Y2 = 3.503937!
        '
        'txtPoznamka
        '
        Me.txtPoznamka.CanGrow = False
        Me.txtPoznamka.Height = 0.2362204!
        Me.txtPoznamka.Left = 0.07874014!
        Me.txtPoznamka.Name = "txtPoznamka"
        Me.txtPoznamka.Style = "font-size: 9pt; vertical-align: middle"
        Me.txtPoznamka.Text = Nothing
        Me.txtPoznamka.Top = 0.8661417!
        Me.txtPoznamka.Width = 7.322833!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.Visible = False
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.Visible = False
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'rptStvrzenky3
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = ""
        OleDBDataSource1.SQL = ""
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.39375!
        Me.PageSettings.Margins.Left = 0.39375!
        Me.PageSettings.Margins.Right = 0.39375!
        Me.PageSettings.Margins.Top = 0.39375!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.480313!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bo" &
                    "ld; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-" &
                    "set: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bo" &
                    "ld; font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-" &
                    "set: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bo" &
                    "ld; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-" &
                    "set: 238", "Heading3", "Normal"))
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCislo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZeDne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCastka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCislo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCastka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSlovy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVpravo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdrA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVlevo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPoznamka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
