<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptMsgAktualni
    Inherits clsWelberioReport

    'Report overrides Dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptMsgAktualni))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtOD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtKlient = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRC = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStredisko = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtOSCIS = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.subInvolve = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVypracovala = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKlient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStredisko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOSCIS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVypracovala, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtOD, Me.Shape1, Me.txtKlient, Me.Label1, Me.Label4, Me.txtRC, Me.txtStredisko, Me.Label13, Me.txtOSCIS, Me.Label2, Me.TextBox1, Me.Label3, Me.TextBox2, Me.Label5, Me.TextBox3, Me.subInvolve, Me.Label6})
        Me.Detail.Height = 1.60374!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis})
        Me.ReportHeader.Height = 0.3229167!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblVypracovala, Me.Label10, Me.Label11})
        Me.ReportFooter.Height = 0.7948819!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.08333334!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2917323!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 1.387008!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = "font-size: 15.75pt; font-weight: bold; text-align: right"
        Me.lblNadpis.Text = "Nadcházející události"
        Me.lblNadpis.Top = 0!
        Me.lblNadpis.Width = 5.699607!
        '
        'txtOD
        '
        Me.txtOD.DataField = "BODY"
        Me.txtOD.Height = 0.2834646!
        Me.txtOD.Left = 0.03937007!
        Me.txtOD.Name = "txtOD"
        Me.txtOD.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtOD.Style = "font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-set: 238"
        Me.txtOD.Text = Nothing
        Me.txtOD.Top = 0.7838583!
        Me.txtOD.Width = 6.974014!
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Shape1.Height = 0.7212597!
        Me.Shape1.Left = 0.0!
        Me.Shape1.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Transparent
        Me.Shape1.LineWeight = 0.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single))
        Me.Shape1.Top = 0!
        Me.Shape1.Width = 7.086611!
        '
        'txtKlient
        '
        Me.txtKlient.DataField = "PREDMET"
        Me.txtKlient.Height = 0.2!
        Me.txtKlient.Left = 0.03937007!
        Me.txtKlient.Name = "txtKlient"
        Me.txtKlient.Style = "font-size: 12pt; font-weight: bold; ddo-char-set: 238"
        Me.txtKlient.Text = Nothing
        Me.txtKlient.Top = 0.03937007!
        Me.txtKlient.Width = 6.859449!
        '
        'Label1
        '
        Me.Label1.Height = 0.1480315!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.03937007!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 8.25pt; font-weight: bold; ddo-char-set: 238"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Datum události:"
        Me.Label1.Top = 0.3023622!
        Me.Label1.Width = 0.9062994!
        '
        'Label4
        '
        Me.Label4.Height = 0.1480315!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.34685!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 8.25pt; font-weight: bold; ddo-char-set: 238"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Vytvořil:"
        Me.Label4.Top = 0.52126!
        Me.Label4.Width = 0.6354332!
        '
        'txtRC
        '
        Me.txtRC.DataField = "DATUM_UDALOSTI"
        Me.txtRC.Height = 0.1480315!
        Me.txtRC.Left = 1.008268!
        Me.txtRC.Name = "txtRC"
        Me.txtRC.OutputFormat = resources.GetString("txtRC.OutputFormat")
        Me.txtRC.Style = "font-size: 8.25pt; ddo-char-set: 238"
        Me.txtRC.Text = Nothing
        Me.txtRC.Top = 0.3023622!
        Me.txtRC.Width = 1.218504!
        '
        'txtStredisko
        '
        Me.txtStredisko.DataField = "ORIGINATOR"
        Me.txtStredisko.Height = 0.1480315!
        Me.txtStredisko.Left = 4.982284!
        Me.txtStredisko.Name = "txtStredisko"
        Me.txtStredisko.Style = "font-size: 8.25pt; ddo-char-set: 238"
        Me.txtStredisko.Text = Nothing
        Me.txtStredisko.Top = 0.52126!
        Me.txtStredisko.Width = 1.916536!
        '
        'Label13
        '
        Me.Label13.Height = 0.1480315!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 4.34685!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 8.25pt; font-weight: bold; ddo-char-set: 238"
        Me.Label13.Tag = "C"
        Me.Label13.Text = "Závažnost:"
        Me.Label13.Top = 0.3023622!
        Me.Label13.Width = 0.6354329!
        '
        'txtOSCIS
        '
        Me.txtOSCIS.DataField = "ZAVAZNOST_TEXT"
        Me.txtOSCIS.Height = 0.1480315!
        Me.txtOSCIS.Left = 4.982284!
        Me.txtOSCIS.Name = "txtOSCIS"
        Me.txtOSCIS.Style = "font-size: 8.25pt; ddo-char-set: 238"
        Me.txtOSCIS.Text = Nothing
        Me.txtOSCIS.Top = 0.3023622!
        Me.txtOSCIS.Width = 1.916537!
        '
        'Label2
        '
        Me.Label2.Height = 0.1480315!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.03936972!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 8.25pt; font-weight: bold; ddo-char-set: 238"
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Skupina 1:"
        Me.Label2.Top = 0.52126!
        Me.Label2.Width = 0.9062994!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "SKUPINA1"
        Me.TextBox1.Height = 0.1480315!
        Me.TextBox1.Left = 1.008268!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "font-size: 8.25pt; ddo-char-set: 238"
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 0.52126!
        Me.TextBox1.Width = 1.218504!
        '
        'Label3
        '
        Me.Label3.Height = 0.1480315!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.28937!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 8.25pt; font-weight: bold; ddo-char-set: 238"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Skupina 2:"
        Me.Label3.Top = 0.52126!
        Me.Label3.Width = 0.7082674!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "SKUPINA2"
        Me.TextBox2.Height = 0.1480315!
        Me.TextBox2.Left = 2.997638!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "font-size: 8.25pt; ddo-char-set: 238"
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Top = 0.52126!
        Me.TextBox2.Width = 1.218504!
        '
        'Label5
        '
        Me.Label5.Height = 0.1480315!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.28937!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 8.25pt; font-weight: bold; ddo-char-set: 238"
        Me.Label5.Tag = "C"
        Me.Label5.Text = "Zbývá dnů:"
        Me.Label5.Top = 0.3023622!
        Me.Label5.Width = 0.708268!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "ZBYVA_DNU"
        Me.TextBox3.Height = 0.1480315!
        Me.TextBox3.Left = 2.997638!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "font-size: 8.25pt; text-align: left; ddo-char-set: 238"
        Me.TextBox3.Text = Nothing
        Me.TextBox3.Top = 0.3023622!
        Me.TextBox3.Width = 0.6350394!
        '
        'subInvolve
        '
        Me.subInvolve.CloseBorder = False
        Me.subInvolve.Height = 0.4165355!
        Me.subInvolve.Left = 0.7582681!
        Me.subInvolve.Name = "subInvolve"
        Me.subInvolve.Report = Nothing
        Me.subInvolve.ReportName = "Involve Sub"
        Me.subInvolve.Top = 1.135039!
        Me.subInvolve.Width = 4.093701!
        '
        'Label6
        '
        Me.Label6.Height = 0.2!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.03937007!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 9.75pt; font-weight: bold; vertical-align: top; ddo-char-set: 238"
        Me.Label6.Tag = "C"
        Me.Label6.Text = "Týká se:"
        Me.Label6.Top = 1.135039!
        Me.Label6.Width = 0.7188979!
        '
        'lblVypracovala
        '
        Me.lblVypracovala.Height = 0.2!
        Me.lblVypracovala.HyperLink = Nothing
        Me.lblVypracovala.Left = 0.1224411!
        Me.lblVypracovala.Name = "lblVypracovala"
        Me.lblVypracovala.Style = "font-size: 9.75pt; font-weight: normal; text-align: center; ddo-char-set: 238"
        Me.lblVypracovala.Tag = "C"
        Me.lblVypracovala.Text = ""
        Me.lblVypracovala.Top = 0.594882!
        Me.lblVypracovala.Width = 1.396063!
        '
        'Label10
        '
        Me.Label10.Height = 0.2!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 2.633071!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 9.75pt; font-weight: normal; text-align: center; ddo-char-set: 238"
        Me.Label10.Tag = "C"
        Me.Label10.Text = ""
        Me.Label10.Top = 0.594882!
        Me.Label10.Width = 1.396063!
        '
        'Label11
        '
        Me.Label11.Height = 0.2!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 5.05!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-size: 9.75pt; font-weight: normal; text-align: center; ddo-char-set: 238"
        Me.Label11.Tag = "C"
        Me.Label11.Text = "Sestavil"
        Me.Label11.Top = 0.594882!
        Me.Label11.Width = 1.396063!
        '
        'rptMsgAktualni
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.5513889!
        Me.PageSettings.Margins.Right = 0.5513889!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.PaperHeight = 11.69306!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.086618!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
                "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
                "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKlient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStredisko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOSCIS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVypracovala, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtOD As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtKlient As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtRC As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStredisko As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtOSCIS As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents subInvolve As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents lblVypracovala As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
End Class
