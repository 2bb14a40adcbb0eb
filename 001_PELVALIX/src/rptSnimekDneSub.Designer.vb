<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptSnimekDneSub
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSnimekDneSub))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtNAZEV = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnDirection = GrapeCity.ActiveReports.SectionReportModel.ColumnDirection.AcrossDown
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNAZEV, Me.TextBox1, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox2, Me.TextBox10})
        Me.Detail.Height = 0.2303150!
        Me.Detail.Name = "Detail"
        '
        'txtNAZEV
        '
        Me.txtNAZEV.DataField = "DATUMOD"
        Me.txtNAZEV.Height = 0.2303150!
        Me.txtNAZEV.Left = 5.849!
        Me.txtNAZEV.Name = "txtNAZEV"
        Me.txtNAZEV.OutputFormat = resources.GetString("txtNAZEV.OutputFormat")
        Me.txtNAZEV.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.txtNAZEV.Style = "text-align: right; vertical-align: middle"
        Me.txtNAZEV.Text = "DATUMOD"
        Me.txtNAZEV.Top = 0.0!
        Me.txtNAZEV.Width = 0.97789!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "NAZEV"
        Me.TextBox1.Height = 0.2303150!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.TextBox1.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 1"
        Me.TextBox1.Text = "NAZEV"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 4.54!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "JEDNOTKA"
        Me.TextBox4.Height = 0.2303150!
        Me.TextBox4.Left = 8.204!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.TextBox4.Style = "text-align: right; vertical-align: middle"
        Me.TextBox4.Text = "JEDNOTKA"
        Me.TextBox4.Top = 0.0!
        Me.TextBox4.Width = 0.518898!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "POCET"
        Me.TextBox5.Height = 0.2303150!
        Me.TextBox5.Left = 7.577!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.TextBox5.Style = "text-align: right; vertical-align: middle"
        Me.TextBox5.Text = "POCET"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 0.6270002!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "CENAUKONU"
        Me.TextBox6.Height = 0.2303150!
        Me.TextBox6.Left = 8.723001!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.TextBox6.Style = "text-align: right; vertical-align: middle"
        Me.TextBox6.Text = "CENAUKONU"
        Me.TextBox6.Top = 0.0!
        Me.TextBox6.Width = 0.783267!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "CELKEM"
        Me.TextBox7.Height = 0.2303150!
        Me.TextBox7.Left = 9.506001!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.TextBox7.Style = "text-align: right; vertical-align: middle"
        Me.TextBox7.Text = "CELKEM"
        Me.TextBox7.Top = 0.0!
        Me.TextBox7.Width = 0.927!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "HODIN"
        Me.TextBox2.Height = 0.2303150!
        Me.TextBox2.Left = 6.827!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.TextBox2.Style = "text-align: right; vertical-align: middle"
        Me.TextBox2.Text = "HODIN"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 0.75!
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = False
        Me.TextBox10.DataField = "KLIENT"
        Me.TextBox10.Height = 0.2303150!
        Me.TextBox10.Left = 4.54!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = resources.GetString("TextBox10.OutputFormat")
        Me.TextBox10.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.TextBox10.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 1"
        Me.TextBox10.Text = "KLIENT"
        Me.TextBox10.Top = 0.0!
        Me.TextBox10.Width = 1.309!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label12, Me.Label1, Me.Label2, Me.Label4, Me.Label5, Me.Label6, Me.Label3, Me.Label8})
        Me.GroupHeader1.Height = 0.2952205!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label12
        '
        Me.Label12.Border.BottomColor = System.Drawing.Color.Gray
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Medium
        Me.Label12.ClassName = "Heading2"
        Me.Label12.Height = 0.2362205!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 5.849!
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.Label12.Style = "font-family: Arial; text-align: right; ddo-char-set: 1"
        Me.Label12.Tag = "C"
        Me.Label12.Text = "Zahájen"
        Me.Label12.Top = 0.059!
        Me.Label12.Width = 0.977891!
        '
        'Label1
        '
        Me.Label1.Border.BottomColor = System.Drawing.Color.Gray
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Medium
        Me.Label1.ClassName = "Heading2"
        Me.Label1.Height = 0.2362205!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.Label1.Style = "font-family: Arial; ddo-char-set: 1"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Úkon"
        Me.Label1.Top = 0.059!
        Me.Label1.Width = 4.54!
        '
        'Label2
        '
        Me.Label2.Border.BottomColor = System.Drawing.Color.Gray
        Me.Label2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Medium
        Me.Label2.ClassName = "Heading2"
        Me.Label2.Height = 0.2362205!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 8.204!
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.Label2.Style = "font-family: Arial; text-align: right; ddo-char-set: 1"
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Jedn."
        Me.Label2.Top = 0.059!
        Me.Label2.Width = 0.518898!
        '
        'Label4
        '
        Me.Label4.Border.BottomColor = System.Drawing.Color.Gray
        Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Medium
        Me.Label4.ClassName = "Heading2"
        Me.Label4.Height = 0.2362205!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 8.723001!
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.Label4.Style = "font-family: Arial; text-align: right; ddo-char-set: 1"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Cena"
        Me.Label4.Top = 0.059!
        Me.Label4.Width = 0.7832689!
        '
        'Label5
        '
        Me.Label5.Border.BottomColor = System.Drawing.Color.Gray
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Medium
        Me.Label5.ClassName = "Heading2"
        Me.Label5.Height = 0.2362205!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 9.506001!
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.Label5.Style = "font-family: Arial; text-align: right; ddo-char-set: 1"
        Me.Label5.Tag = "C"
        Me.Label5.Text = "Celkem"
        Me.Label5.Top = 0.059!
        Me.Label5.Width = 0.9270315!
        '
        'Label6
        '
        Me.Label6.Border.BottomColor = System.Drawing.Color.Gray
        Me.Label6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Medium
        Me.Label6.ClassName = "Heading2"
        Me.Label6.Height = 0.2362205!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 6.827!
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.Label6.Style = "font-family: Arial; text-align: right; ddo-char-set: 1"
        Me.Label6.Tag = "C"
        Me.Label6.Text = "Hodin"
        Me.Label6.Top = 0.059!
        Me.Label6.Width = 0.75!
        '
        'Label3
        '
        Me.Label3.Border.BottomColor = System.Drawing.Color.Gray
        Me.Label3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Medium
        Me.Label3.ClassName = "Heading2"
        Me.Label3.Height = 0.2362205!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 7.577!
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.Label3.Style = "font-family: Arial; text-align: right; ddo-char-set: 1"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Počet"
        Me.Label3.Top = 0.059!
        Me.Label3.Width = 0.6270005!
        '
        'Label8
        '
        Me.Label8.Border.BottomColor = System.Drawing.Color.Gray
        Me.Label8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Medium
        Me.Label8.ClassName = "Heading2"
        Me.Label8.Height = 0.2362205!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.54!
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.Label8.Style = "font-family: Arial; ddo-char-set: 1"
        Me.Label8.Tag = "C"
        Me.Label8.Text = "Klient"
        Me.Label8.Top = 0.059!
        Me.Label8.Width = 1.309!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox9, Me.TextBox3, Me.Label7, Me.TextBox8})
        Me.GroupFooter1.Height = 0.2303150!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'TextBox9
        '
        Me.TextBox9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Thin
        Me.TextBox9.DataField = "POCET"
        Me.TextBox9.Height = 0.2303150!
        Me.TextBox9.Left = 7.577!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.OutputFormat = resources.GetString("TextBox9.OutputFormat")
        Me.TextBox9.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.TextBox9.Style = "font-size: 10pt; font-weight: bold; text-align: right; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.TextBox9.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox9.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox9.Text = "POCET"
        Me.TextBox9.Top = 0.0!
        Me.TextBox9.Width = 0.6269999!
        '
        'TextBox3
        '
        Me.TextBox3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Thin
        Me.TextBox3.DataField = "HODIN"
        Me.TextBox3.Height = 0.2303150!
        Me.TextBox3.Left = 6.827!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.TextBox3.Style = "font-size: 10pt; font-weight: bold; text-align: right; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.TextBox3.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox3.Text = "HODIN"
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 0.75!
        '
        'Label7
        '
        Me.Label7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Thin
        Me.Label7.ClassName = "Heading2"
        Me.Label7.Height = 0.23!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.0!
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.Label7.Style = "font-family: Arial; ddo-char-set: 1"
        Me.Label7.Tag = "C"
        Me.Label7.Text = "Celkem"
        Me.Label7.Top = 0.0!
        Me.Label7.Width = 6.827!
        '
        'TextBox8
        '
        Me.TextBox8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Thin
        Me.TextBox8.DataField = "CELKEM"
        Me.TextBox8.Height = 0.2303150!
        Me.TextBox8.Left = 8.204!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.TextBox8.Style = "font-size: 10pt; font-weight: bold; text-align: right; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.TextBox8.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox8.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox8.Text = "CELKEM"
        Me.TextBox8.Top = 0.0!
        Me.TextBox8.Width = 2.229257!
        '
        'rptSnimekDneSub
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = ""
        OleDBDataSource1.SQL = ""
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.5902778!
        Me.PageSettings.Margins.Right = 0.5902778!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 10.43326!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bol" & _
                    "d; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-s" & _
                    "et: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; " & _
                    "font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set:" & _
                    " 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bol" & _
                    "d; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-s" & _
                    "et: 238", "Heading3", "Normal"))
        CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtNAZEV As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
