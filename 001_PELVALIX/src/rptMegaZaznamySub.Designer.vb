<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptMegaZaznamySub
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Active Reports Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptMegaZaznamySub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtPocet = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtPosledni = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPredDny = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPocet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosledni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPredDny, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.txtPocet, Me.Label9, Me.txtPosledni, Me.txtPredDny, Me.Label10, Me.Label11, Me.TextBox4})
        Me.Detail.Height = 2.048819!
        Me.Detail.Name = "Detail"
        '
        'Label4
        '
        Me.Label4.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.2362205!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label4.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label4.Text = "Celkový počet záznamů"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 1.687402!
        '
        'txtPocet
        '
        Me.txtPocet.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.txtPocet.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPocet.DataField = "POCET"
        Me.txtPocet.Height = 0.2362205!
        Me.txtPocet.Left = 1.687402!
        Me.txtPocet.Name = "txtPocet"
        Me.txtPocet.OutputFormat = resources.GetString("txtPocet.OutputFormat")
        Me.txtPocet.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtPocet.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238" &
    ""
        Me.txtPocet.Tag = ""
        Me.txtPocet.Text = "POCET"
        Me.txtPocet.Top = 0.0!
        Me.txtPocet.Width = 5.399214!
        '
        'Label9
        '
        Me.Label9.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.2362205!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.0!
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label9.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label9.Text = "Poslední záznam"
        Me.Label9.Top = 0.2362205!
        Me.Label9.Width = 1.322835!
        '
        'txtPosledni
        '
        Me.txtPosledni.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.txtPosledni.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPosledni.DataField = "DATUM"
        Me.txtPosledni.Height = 0.2362205!
        Me.txtPosledni.Left = 1.322835!
        Me.txtPosledni.Name = "txtPosledni"
        Me.txtPosledni.OutputFormat = resources.GetString("txtPosledni.OutputFormat")
        Me.txtPosledni.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtPosledni.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238" &
    ""
        Me.txtPosledni.Tag = ""
        Me.txtPosledni.Text = "DATUM"
        Me.txtPosledni.Top = 0.2362205!
        Me.txtPosledni.Width = 5.763781!
        '
        'txtPredDny
        '
        Me.txtPredDny.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.txtPredDny.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPredDny.Height = 0.9236222!
        Me.txtPredDny.Left = 1.072835!
        Me.txtPredDny.Name = "txtPredDny"
        Me.txtPredDny.OutputFormat = resources.GetString("txtPredDny.OutputFormat")
        Me.txtPredDny.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtPredDny.Style = "font-size: 50.25pt; font-weight: bold; vertical-align: middle; ddo-char-set: 238"
        Me.txtPredDny.Tag = ""
        Me.txtPredDny.Text = "XX"
        Me.txtPredDny.Top = 0.472441!
        Me.txtPredDny.Width = 6.013781!
        '
        'Label10
        '
        Me.Label10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Label10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Height = 0.9236222!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.0!
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label10.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label10.Text = "To je (dnů) starý záznam"
        Me.Label10.Top = 0.472441!
        Me.Label10.Width = 1.072835!
        '
        'Label11
        '
        Me.Label11.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Label11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Height = 0.652756!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.0!
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label11.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label11.Text = "Text posledního záznamu"
        Me.Label11.Top = 1.396063!
        Me.Label11.Width = 1.072835!
        '
        'TextBox4
        '
        Me.TextBox4.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.TextBox4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.DataField = "TEXT"
        Me.TextBox4.Height = 0.652756!
        Me.TextBox4.Left = 1.072835!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox4.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238" &
    ""
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "TEXT"
        Me.TextBox4.Top = 1.396063!
        Me.TextBox4.Width = 6.013781!
        '
        'rptMegaZaznamySub
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.086618!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPocet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosledni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPredDny, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPocet As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPosledni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPredDny As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
