<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptVratky
    Inherits clsWelberioMonthlyReport

    'Poznámka: Následující procedura je vyžadována Návrhářem sestav
    'Lze ji upravit pomocí Návrháře sestav.  Pro změnu nepoužívejte editor kódu.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptVratky))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblZeDne = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblOd = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblCastka = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtOd = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtCastka = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtSlovy = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.lblPrijal = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblAdrA1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.lblNadpis2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtOd2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtCastka2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtSlovy2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.lblPrijal2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblAdrA2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblPredal = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblPredal2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.linPredal2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.linPredal = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.txtDatum = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtDatum2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtPoznamka = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZeDne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCastka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCastka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSlovy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrijal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdrA1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOd2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCastka2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSlovy2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrijal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdrA2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPredal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPredal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatum2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPoznamka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis, Me.lblZeDne, Me.lblOd, Me.lblCastka, Me.txtOd, Me.txtCastka, Me.txtSlovy, Me.lblPrijal, Me.lblAdrA1, Me.Line5, Me.lblNadpis2, Me.Label5, Me.Label6, Me.Label8, Me.txtOd2, Me.txtCastka2, Me.txtSlovy2, Me.Line9, Me.lblPrijal2, Me.lblAdrA2, Me.lblPredal, Me.lblPredal2, Me.linPredal2, Me.linPredal, Me.Line12, Me.txtDatum, Me.txtDatum2, Me.Label1, Me.txtPoznamka, Me.Label2, Me.TextBox1})
        Me.Detail.Height = 10.89514!
        Me.Detail.Name = "Detail"
        Me.Detail.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.3937007!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = "font-size: 16pt; text-align: left"
        Me.lblNadpis.Text = "Vratka"
        Me.lblNadpis.Top = 0!
        Me.lblNadpis.Width = 3.543056!
        '
        'lblZeDne
        '
        Me.lblZeDne.Height = 0.2952264!
        Me.lblZeDne.HyperLink = Nothing
        Me.lblZeDne.Left = 5.114567!
        Me.lblZeDne.Name = "lblZeDne"
        Me.lblZeDne.Style = "vertical-align: middle"
        Me.lblZeDne.Tag = "C"
        Me.lblZeDne.Text = "Ze dne:"
        Me.lblZeDne.Top = 0.3937007!
        Me.lblZeDne.Width = 0.7838583!
        '
        'lblOd
        '
        Me.lblOd.Height = 0.2951389!
        Me.lblOd.HyperLink = Nothing
        Me.lblOd.Left = 0!
        Me.lblOd.Name = "lblOd"
        Me.lblOd.Style = "vertical-align: middle"
        Me.lblOd.Tag = "C"
        Me.lblOd.Text = "Komu:"
        Me.lblOd.Top = 0.8452757!
        Me.lblOd.Width = 0.5755907!
        '
        'lblCastka
        '
        Me.lblCastka.Height = 0.2952756!
        Me.lblCastka.HyperLink = Nothing
        Me.lblCastka.Left = 0!
        Me.lblCastka.Name = "lblCastka"
        Me.lblCastka.Style = "vertical-align: middle"
        Me.lblCastka.Tag = "C"
        Me.lblCastka.Text = "Částka:"
        Me.lblCastka.Top = 0.3937007!
        Me.lblCastka.Width = 0.5755907!
        '
        'txtOd
        '
        Me.txtOd.CanGrow = False
        Me.txtOd.DataField = "KOMU"
        Me.txtOd.Height = 0.2951389!
        Me.txtOd.Left = 0.5755907!
        Me.txtOd.Name = "txtOd"
        Me.txtOd.Style = "font-weight: bold; vertical-align: middle"
        Me.txtOd.Text = Nothing
        Me.txtOd.Top = 0.8452757!
        Me.txtOd.Width = 6.903544!
        '
        'txtCastka
        '
        Me.txtCastka.DataField = "CASTKA"
        Me.txtCastka.Height = 0.2952756!
        Me.txtCastka.Left = 0.5755907!
        Me.txtCastka.Name = "txtCastka"
        Me.txtCastka.OutputFormat = resources.GetString("txtCastka.OutputFormat")
        Me.txtCastka.Style = "font-weight: bold; vertical-align: middle"
        Me.txtCastka.Text = Nothing
        Me.txtCastka.Top = 0.3937007!
        Me.txtCastka.Width = 1.094488!
        '
        'txtSlovy
        '
        Me.txtSlovy.Height = 0.2952264!
        Me.txtSlovy.Left = 1.670079!
        Me.txtSlovy.Name = "txtSlovy"
        Me.txtSlovy.Style = "vertical-align: middle"
        Me.txtSlovy.Text = Nothing
        Me.txtSlovy.Top = 0.3937007!
        Me.txtSlovy.Width = 3.444444!
        '
        'lblPrijal
        '
        Me.lblPrijal.Height = 0.1972222!
        Me.lblPrijal.HyperLink = Nothing
        Me.lblPrijal.Left = 4.724306!
        Me.lblPrijal.Name = "lblPrijal"
        Me.lblPrijal.Style = "font-style: italic; text-align: center"
        Me.lblPrijal.Tag = "C"
        Me.lblPrijal.Text = "Přijal:"
        Me.lblPrijal.Top = 4.724306!
        Me.lblPrijal.Width = 2.3625!
        '
        'lblAdrA1
        '
        Me.lblAdrA1.Height = 0.3937007!
        Me.lblAdrA1.HyperLink = Nothing
        Me.lblAdrA1.Left = 3.542914!
        Me.lblAdrA1.Name = "lblAdrA1"
        Me.lblAdrA1.Style = "font-style: italic; text-align: center"
        Me.lblAdrA1.Text = "Label3"
        Me.lblAdrA1.Top = 0!
        Me.lblAdrA1.Width = 3.936221!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 5.413195!
        Me.Line5.Width = 7.480556!
        Me.Line5.X1 = 0!
        Me.Line5.X2 = 7.480556!
        Me.Line5.Y1 = 5.413195!
        Me.Line5.Y2 = 5.413195!
        '
        'lblNadpis2
        '
        Me.lblNadpis2.ClassName = "Heading1"
        Me.lblNadpis2.Height = 0.3938437!
        Me.lblNadpis2.HyperLink = Nothing
        Me.lblNadpis2.Left = 0!
        Me.lblNadpis2.Name = "lblNadpis2"
        Me.lblNadpis2.Style = "font-size: 16pt; text-align: left"
        Me.lblNadpis2.Text = "Vratka"
        Me.lblNadpis2.Top = 5.806944!
        Me.lblNadpis2.Width = 3.543056!
        '
        'Label5
        '
        Me.Label5.Height = 0.2951389!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 5.114567!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "vertical-align: middle"
        Me.Label5.Tag = "C"
        Me.Label5.Text = "Ze dne:"
        Me.Label5.Top = 6.200788!
        Me.Label5.Width = 0.7838583!
        '
        'Label6
        '
        Me.Label6.Height = 0.2958333!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "vertical-align: middle"
        Me.Label6.Tag = "C"
        Me.Label6.Text = "Komu:"
        Me.Label6.Top = 6.568899!
        Me.Label6.Width = 0.5755907!
        '
        'Label8
        '
        Me.Label8.Height = 0.2949753!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "vertical-align: middle"
        Me.Label8.Tag = "C"
        Me.Label8.Text = "Částka:"
        Me.Label8.Top = 6.200788!
        Me.Label8.Width = 0.5755907!
        '
        'txtOd2
        '
        Me.txtOd2.CanGrow = False
        Me.txtOd2.DataField = "KOMU"
        Me.txtOd2.Height = 0.2958333!
        Me.txtOd2.Left = 0.5755907!
        Me.txtOd2.Name = "txtOd2"
        Me.txtOd2.Style = "font-weight: bold; vertical-align: middle"
        Me.txtOd2.Text = Nothing
        Me.txtOd2.Top = 6.568899!
        Me.txtOd2.Width = 6.903544!
        '
        'txtCastka2
        '
        Me.txtCastka2.DataField = "CASTKA"
        Me.txtCastka2.Height = 0.2948818!
        Me.txtCastka2.Left = 0.5755907!
        Me.txtCastka2.Name = "txtCastka2"
        Me.txtCastka2.OutputFormat = resources.GetString("txtCastka2.OutputFormat")
        Me.txtCastka2.Style = "font-weight: bold; vertical-align: middle"
        Me.txtCastka2.Text = Nothing
        Me.txtCastka2.Top = 6.200788!
        Me.txtCastka2.Width = 1.094488!
        '
        'txtSlovy2
        '
        Me.txtSlovy2.Height = 0.2951389!
        Me.txtSlovy2.Left = 1.670079!
        Me.txtSlovy2.Name = "txtSlovy2"
        Me.txtSlovy2.Style = "vertical-align: middle"
        Me.txtSlovy2.Text = Nothing
        Me.txtSlovy2.Top = 6.200788!
        Me.txtSlovy2.Width = 3.444444!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 4.724306!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 10.53125!
        Me.Line9.Width = 2.362499!
        Me.Line9.X1 = 4.724306!
        Me.Line9.X2 = 7.086805!
        Me.Line9.Y1 = 10.53125!
        Me.Line9.Y2 = 10.53125!
        '
        'lblPrijal2
        '
        Me.lblPrijal2.Height = 0.1972222!
        Me.lblPrijal2.HyperLink = Nothing
        Me.lblPrijal2.Left = 4.724306!
        Me.lblPrijal2.Name = "lblPrijal2"
        Me.lblPrijal2.Style = "font-style: italic; text-align: center"
        Me.lblPrijal2.Tag = "C"
        Me.lblPrijal2.Text = "Přijal:"
        Me.lblPrijal2.Top = 10.53125!
        Me.lblPrijal2.Width = 2.3625!
        '
        'lblAdrA2
        '
        Me.lblAdrA2.Height = 0.3937011!
        Me.lblAdrA2.HyperLink = Nothing
        Me.lblAdrA2.Left = 3.542914!
        Me.lblAdrA2.Name = "lblAdrA2"
        Me.lblAdrA2.Style = "font-style: italic; text-align: center"
        Me.lblAdrA2.Text = "Label3"
        Me.lblAdrA2.Top = 5.807087!
        Me.lblAdrA2.Width = 3.936221!
        '
        'lblPredal
        '
        Me.lblPredal.Height = 0.1972222!
        Me.lblPredal.HyperLink = Nothing
        Me.lblPredal.Left = 0!
        Me.lblPredal.Name = "lblPredal"
        Me.lblPredal.Style = "font-style: italic; text-align: center"
        Me.lblPredal.Tag = "C"
        Me.lblPredal.Text = "Předal:"
        Me.lblPredal.Top = 4.724306!
        Me.lblPredal.Width = 2.3625!
        '
        'lblPredal2
        '
        Me.lblPredal2.Height = 0.1972222!
        Me.lblPredal2.HyperLink = Nothing
        Me.lblPredal2.Left = 0!
        Me.lblPredal2.Name = "lblPredal2"
        Me.lblPredal2.Style = "font-style: italic; text-align: center"
        Me.lblPredal2.Tag = "C"
        Me.lblPredal2.Text = "Předal:"
        Me.lblPredal2.Top = 10.53125!
        Me.lblPredal2.Width = 2.3625!
        '
        'linPredal2
        '
        Me.linPredal2.Height = 0!
        Me.linPredal2.Left = 0!
        Me.linPredal2.LineWeight = 1.0!
        Me.linPredal2.Name = "linPredal2"
        Me.linPredal2.Top = 10.53125!
        Me.linPredal2.Width = 2.3625!
        Me.linPredal2.X1 = 0!
        Me.linPredal2.X2 = 2.3625!
        Me.linPredal2.Y1 = 10.53125!
        Me.linPredal2.Y2 = 10.53125!
        '
        'linPredal
        '
        Me.linPredal.Height = 0!
        Me.linPredal.Left = 0!
        Me.linPredal.LineWeight = 1.0!
        Me.linPredal.Name = "linPredal"
        Me.linPredal.Top = 4.724306!
        Me.linPredal.Width = 2.3625!
        Me.linPredal.X1 = 0!
        Me.linPredal.X2 = 2.3625!
        Me.linPredal.Y1 = 4.724306!
        Me.linPredal.Y2 = 4.724306!
        '
        'Line12
        '
        Me.Line12.Height = 0!
        Me.Line12.Left = 4.724306!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 4.724306!
        Me.Line12.Width = 2.362499!
        Me.Line12.X1 = 4.724306!
        Me.Line12.X2 = 7.086805!
        Me.Line12.Y1 = 4.724306!
        Me.Line12.Y2 = 4.724306!
        '
        'txtDatum
        '
        Me.txtDatum.DataField = "DATUM"
        Me.txtDatum.Height = 0.2952264!
        Me.txtDatum.Left = 5.898425!
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.OutputFormat = resources.GetString("txtDatum.OutputFormat")
        Me.txtDatum.Style = "vertical-align: middle"
        Me.txtDatum.Text = Nothing
        Me.txtDatum.Top = 0.39375!
        Me.txtDatum.Width = 1.58213!
        '
        'txtDatum2
        '
        Me.txtDatum2.DataField = "DATUM"
        Me.txtDatum2.Height = 0.2949753!
        Me.txtDatum2.Left = 5.898425!
        Me.txtDatum2.Name = "txtDatum2"
        Me.txtDatum2.OutputFormat = resources.GetString("txtDatum2.OutputFormat")
        Me.txtDatum2.Style = "vertical-align: middle"
        Me.txtDatum2.Text = Nothing
        Me.txtDatum2.Top = 6.200695!
        Me.txtDatum2.Width = 1.58213!
        '
        'Label1
        '
        Me.Label1.Height = 0.2951389!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "vertical-align: middle"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Pozn.:"
        Me.Label1.Top = 1.291733!
        Me.Label1.Width = 0.5755907!
        '
        'txtPoznamka
        '
        Me.txtPoznamka.CanGrow = False
        Me.txtPoznamka.DataField = "POZNAMKA"
        Me.txtPoznamka.Height = 0.2951389!
        Me.txtPoznamka.Left = 0.5755907!
        Me.txtPoznamka.Name = "txtPoznamka"
        Me.txtPoznamka.Style = "font-weight: bold; vertical-align: middle"
        Me.txtPoznamka.Text = Nothing
        Me.txtPoznamka.Top = 1.291733!
        Me.txtPoznamka.Width = 6.903544!
        '
        'Label2
        '
        Me.Label2.Height = 0.2951389!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "vertical-align: middle"
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Pozn.:"
        Me.Label2.Top = 6.989764!
        Me.Label2.Width = 0.5755907!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "POZNAMKA"
        Me.TextBox1.Height = 0.2951389!
        Me.TextBox1.Left = 0.5755907!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-weight: bold; vertical-align: middle"
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 6.989764!
        Me.TextBox1.Width = 6.903544!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.Visible = False
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.Visible = False
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'rptVratky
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
        Me.PageSettings.PaperWidth = 8.266666!
        Me.PrintWidth = 7.480708!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bo" & _
                    "ld; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char" & _
                    "-set: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bo" & _
                    "ld; font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char" & _
                    "-set: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bo" & _
                    "ld; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char" & _
                    "-set: 238", "Heading3", "Normal"))
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZeDne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCastka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCastka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSlovy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrijal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdrA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOd2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCastka2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSlovy2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrijal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdrA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPredal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPredal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatum2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPoznamka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblZeDne As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblOd As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblCastka As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtOd As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCastka As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSlovy As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPrijal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAdrA1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblNadpis2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtOd2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCastka2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSlovy2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblPrijal2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAdrA2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPredal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPredal2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents linPredal2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents linPredal As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtDatum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDatum2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPoznamka As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
End Class
