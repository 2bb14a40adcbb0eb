<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptMPSV
    Inherits PELVALIX.clsWelberioReport

    'Obsahuje podrobnosti sestavy, kterou vykreslují předané datové zdroje.

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub


    'Požadováno návrhářem sestav aplikace ActiveReports
    'Lze upravovat v rozhraní návrháře sestavy aplikace ActiveReports.
    'Nepoužívejte sestavovací prvek pro editor kódu aplikace ActiveReports.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptMPSV))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Picture1 = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.txtOscis = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNarozenDne = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDnu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPRAJM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.picTecka = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.Picture2 = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOscis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNarozenDne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDnu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTecka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Picture1, Me.txtOscis, Me.txtNarozenDne, Me.txtDnu, Me.txtPRAJM, Me.picTecka, Me.Picture2, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10})
        Me.Detail.Height = 6.55625!
        Me.Detail.Name = "Detail"
        Me.Detail.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Picture1
        '
        Me.Picture1.Height = 3.385827!
        Me.Picture1.HyperLink = Nothing
        Me.Picture1.ImageBytes = CType(resources.GetObject("Picture1.ImageBytes"), Byte())
        Me.Picture1.Left = 0.02047244!
        Me.Picture1.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Picture1.Name = "Picture1"
        Me.Picture1.Top = 0!
        Me.Picture1.Width = 6.456693!
        '
        'txtOscis
        '
        Me.txtOscis.DataField = "OSCIS"
        Me.txtOscis.Height = 0.2362206!
        Me.txtOscis.Left = 1.338583!
        Me.txtOscis.Name = "txtOscis"
        Me.txtOscis.Style = "color: Red; font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.txtOscis.Text = Nothing
        Me.txtOscis.Top = 1.338583!
        Me.txtOscis.Width = 2.204724!
        '
        'txtNarozenDne
        '
        Me.txtNarozenDne.DataField = "ROK"
        Me.txtNarozenDne.Height = 0.2362205!
        Me.txtNarozenDne.Left = 1.338583!
        Me.txtNarozenDne.Name = "txtNarozenDne"
        Me.txtNarozenDne.Style = "color: Red; font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.txtNarozenDne.Text = Nothing
        Me.txtNarozenDne.Top = 1.889764!
        Me.txtNarozenDne.Width = 0.472441!
        '
        'txtDnu
        '
        Me.txtDnu.DataField = "DNU"
        Me.txtDnu.Height = 0.2362206!
        Me.txtDnu.Left = 1.338583!
        Me.txtDnu.Name = "txtDnu"
        Me.txtDnu.Style = "color: Red; font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.txtDnu.Text = Nothing
        Me.txtDnu.Top = 2.677165!
        Me.txtDnu.Width = 0.6299213!
        '
        'txtPRAJM
        '
        Me.txtPRAJM.DataField = "PRAJM"
        Me.txtPRAJM.Height = 0.2362206!
        Me.txtPRAJM.Left = 0.7874014!
        Me.txtPRAJM.Name = "txtPRAJM"
        Me.txtPRAJM.Style = "font-size: 12pt; font-weight: bold"
        Me.txtPRAJM.Text = Nothing
        Me.txtPRAJM.Top = 0.7086611!
        Me.txtPRAJM.Width = 4.881889!
        '
        'picTecka
        '
        Me.picTecka.Height = 0.07874021!
        Me.picTecka.HyperLink = Nothing
        Me.picTecka.ImageBytes = CType(resources.GetObject("picTecka.ImageBytes"), Byte())
        Me.picTecka.Left = 1.362205!
        Me.picTecka.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picTecka.Name = "picTecka"
        Me.picTecka.Top = 1.661417!
        Me.picTecka.Width = 0.07874021!
        '
        'Picture2
        '
        Me.Picture2.Height = 2.834646!
        Me.Picture2.HyperLink = Nothing
        Me.Picture2.ImageBytes = CType(resources.GetObject("Picture2.ImageBytes"), Byte())
        Me.Picture2.Left = -0.1181103!
        Me.Picture2.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Picture2.Name = "Picture2"
        Me.Picture2.Top = 3.425197!
        Me.Picture2.Width = 10.47244!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "AMBULANTNI1"
        Me.TextBox1.Height = 0.1968505!
        Me.TextBox1.Left = 2.322835!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "color: Red; font-size: 9.75pt; font-weight: bold; text-align: right; vertical-ali" & _
            "gn: middle"
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 4.291338!
        Me.TextBox1.Width = 2.165354!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "AMBULANTNI2"
        Me.TextBox2.Height = 0.1968505!
        Me.TextBox2.Left = 2.322835!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "color: Red; font-size: 9.75pt; font-weight: bold; text-align: right; vertical-ali" & _
            "gn: middle"
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Top = 4.48819!
        Me.TextBox2.Width = 2.165354!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "AMBULANTNI3"
        Me.TextBox3.Height = 0.1968505!
        Me.TextBox3.Left = 2.322835!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "color: Red; font-size: 9.75pt; font-weight: bold; text-align: right; vertical-ali" & _
            "gn: middle"
        Me.TextBox3.Text = Nothing
        Me.TextBox3.Top = 4.68504!
        Me.TextBox3.Width = 2.165354!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "AMBULANTNI4"
        Me.TextBox4.Height = 0.1968505!
        Me.TextBox4.Left = 2.322835!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "color: Red; font-size: 9.75pt; font-weight: bold; text-align: right; vertical-ali" & _
            "gn: middle"
        Me.TextBox4.Text = Nothing
        Me.TextBox4.Top = 4.881889!
        Me.TextBox4.Width = 2.165354!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "AMBULANTNI5"
        Me.TextBox5.Height = 0.1968505!
        Me.TextBox5.Left = 2.322835!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "color: Red; font-size: 9.75pt; font-weight: bold; text-align: right; vertical-ali" & _
            "gn: middle"
        Me.TextBox5.Text = Nothing
        Me.TextBox5.Top = 5.078741!
        Me.TextBox5.Width = 2.165354!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "TERENNI1"
        Me.TextBox6.Height = 0.1968505!
        Me.TextBox6.Left = 6.259842!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "color: Red; font-size: 9.75pt; font-weight: bold; text-align: right; vertical-ali" & _
            "gn: middle"
        Me.TextBox6.Text = Nothing
        Me.TextBox6.Top = 4.291338!
        Me.TextBox6.Width = 2.165354!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "TERENNI2"
        Me.TextBox7.Height = 0.1968505!
        Me.TextBox7.Left = 6.259842!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "color: Red; font-size: 9.75pt; font-weight: bold; text-align: right; vertical-ali" & _
            "gn: middle"
        Me.TextBox7.Text = Nothing
        Me.TextBox7.Top = 4.48819!
        Me.TextBox7.Width = 2.165354!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "TERENNI3"
        Me.TextBox8.Height = 0.1968505!
        Me.TextBox8.Left = 6.259842!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "color: Red; font-size: 9.75pt; font-weight: bold; text-align: right; vertical-ali" & _
            "gn: middle"
        Me.TextBox8.Text = Nothing
        Me.TextBox8.Top = 4.68504!
        Me.TextBox8.Width = 2.165354!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "TERENNI4"
        Me.TextBox9.Height = 0.1968505!
        Me.TextBox9.Left = 6.259842!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.OutputFormat = resources.GetString("TextBox9.OutputFormat")
        Me.TextBox9.Style = "color: Red; font-size: 9.75pt; font-weight: bold; text-align: right; vertical-ali" & _
            "gn: middle"
        Me.TextBox9.Text = Nothing
        Me.TextBox9.Top = 4.881889!
        Me.TextBox9.Width = 2.165354!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "TERENNI5"
        Me.TextBox10.Height = 0.1968505!
        Me.TextBox10.Left = 6.259842!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = resources.GetString("TextBox10.OutputFormat")
        Me.TextBox10.Style = "color: Red; font-size: 9.75pt; font-weight: bold; text-align: right; vertical-ali" & _
            "gn: middle"
        Me.TextBox10.Text = Nothing
        Me.TextBox10.Top = 5.078741!
        Me.TextBox10.Width = 2.165354!
        '
        'PageHeader1
        '
        Me.PageHeader1.Height = 0!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.lblZapati})
        Me.PageFooter1.Height = 0.1574803!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Dne: {RunDateTime:" & Global.Microsoft.VisualBasic.ChrW(100) & ".M.yyyy H:mm}"
        Me.ReportInfo2.Height = 0.1574803!
        Me.ReportInfo2.Left = 1.970079!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo2.Top = 0!
        Me.ReportInfo2.Width = 6.046457!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Strana {PageNumber} z {PageCount}"
        Me.ReportInfo1.Height = 0.1574803!
        Me.ReportInfo1.Left = 8.016536!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8.25pt; text-align: right"
        Me.ReportInfo1.Top = 0!
        Me.ReportInfo1.Width = 2.22874!
        '
        'lblZapati
        '
        Me.lblZapati.Height = 0.1574803!
        Me.lblZapati.HyperLink = Nothing
        Me.lblZapati.Left = 0!
        Me.lblZapati.Name = "lblZapati"
        Me.lblZapati.Style = "font-size: 8.25pt"
        Me.lblZapati.Text = "Vytvořeno programem ""Pečovatelská služba"""
        Me.lblZapati.Top = 0!
        Me.lblZapati.Width = 2.688583!
        '
        'rptMPSV
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = ""
        OleDBDataSource1.SQL = ""
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5347222!
        Me.PageSettings.Margins.Left = 0.5347222!
        Me.PageSettings.Margins.Right = 0.5347222!
        Me.PageSettings.Margins.Top = 0.5347222!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 10.24528!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold" & _
                    "; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-se" & _
                    "t: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold" & _
                    "; font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-se" & _
                    "t: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold" & _
                    "; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-se" & _
                    "t: 238", "Heading3", "Normal"))
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOscis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNarozenDne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDnu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTecka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Picture1 As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents txtOscis As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtNarozenDne As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDnu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPRAJM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents picTecka As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents Picture2 As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
