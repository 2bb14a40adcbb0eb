<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptSeznamUkonuNaStvrzence2kp
    Inherits PELVALIX.clsWelberioReport

    'Form invalidates the Dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSeznamUkonuNaStvrzence2kp))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.gftStvrzenkaCelkem = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.txtNAZEV = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPOCETX = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtCENAX = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtCELKEM = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.lblKrat = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Field2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPOCETX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCENAX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCELKEM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKrat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNAZEV, Me.txtPOCETX, Me.txtCENAX, Me.txtCELKEM, Me.lblKrat, Me.Label1, Me.Field3})
        Me.Detail.Height = 0.1736111!
        Me.Detail.Name = "Detail"
        '
        'GroupHeader
        '
        Me.GroupHeader.Height = 0.0!
        Me.GroupHeader.Name = "GroupHeader"
        '
        'gftStvrzenkaCelkem
        '
        Me.gftStvrzenkaCelkem.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field1, Me.Line1, Me.Field2})
        Me.gftStvrzenkaCelkem.Height = 0.3958333!
        Me.gftStvrzenkaCelkem.Name = "gftStvrzenkaCelkem"
        '
        'txtNAZEV
        '
        Me.txtNAZEV.DataField = "NAZEV"
        Me.txtNAZEV.Height = 0.1736111!
        Me.txtNAZEV.Left = 0.4923611!
        Me.txtNAZEV.Name = "txtNAZEV"
        Me.txtNAZEV.Style = "font-size: 9pt; vertical-align: middle"
        Me.txtNAZEV.Text = "NAZEV"
        Me.txtNAZEV.Top = 0.0!
        Me.txtNAZEV.Width = 3.050694!
        '
        'txtPOCETX
        '
        Me.txtPOCETX.CanGrow = False
        Me.txtPOCETX.DataField = "POCET"
        Me.txtPOCETX.Height = 0.1736111!
        Me.txtPOCETX.Left = 3.543056!
        Me.txtPOCETX.Name = "txtPOCETX"
        Me.txtPOCETX.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.txtPOCETX.Text = Nothing
        Me.txtPOCETX.Top = 0.0!
        Me.txtPOCETX.Width = 0.6888889!
        '
        'txtCENAX
        '
        Me.txtCENAX.CanGrow = False
        Me.txtCENAX.DataField = "CENA"
        Me.txtCENAX.Height = 0.1736111!
        Me.txtCENAX.Left = 4.429167!
        Me.txtCENAX.Name = "txtCENAX"
        Me.txtCENAX.OutputFormat = resources.GetString("txtCENAX.OutputFormat")
        Me.txtCENAX.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.txtCENAX.Text = Nothing
        Me.txtCENAX.Top = 0.0!
        Me.txtCENAX.Width = 0.5902778!
        '
        'txtCELKEM
        '
        Me.txtCELKEM.CanGrow = False
        Me.txtCELKEM.DataField = "CELKEM"
        Me.txtCELKEM.Height = 0.1736111!
        Me.txtCELKEM.Left = 5.216667!
        Me.txtCELKEM.Name = "txtCELKEM"
        Me.txtCELKEM.OutputFormat = resources.GetString("txtCELKEM.OutputFormat")
        Me.txtCELKEM.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.txtCELKEM.Text = "CELKEM"
        Me.txtCELKEM.Top = 0.0!
        Me.txtCELKEM.Width = 0.7875!
        '
        'lblKrat
        '
        Me.lblKrat.Height = 0.1736111!
        Me.lblKrat.HyperLink = Nothing
        Me.lblKrat.Left = 4.231945!
        Me.lblKrat.Name = "lblKrat"
        Me.lblKrat.Style = "font-size: 9pt; font-weight: bold; text-align: center; vertical-align: middle"
        Me.lblKrat.Text = "x"
        Me.lblKrat.Top = 0.0!
        Me.lblKrat.Width = 0.1972222!
        '
        'Label1
        '
        Me.Label1.Height = 0.1736111!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.019444!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 9pt; font-weight: bold; text-align: center; vertical-align: middle"
        Me.Label1.Text = "="
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 0.1972222!
        '
        'Field3
        '
        Me.Field3.CanGrow = False
        Me.Field3.DataField = "KOD"
        Me.Field3.Height = 0.1736111!
        Me.Field3.Left = 0.0!
        Me.Field3.Name = "Field3"
        Me.Field3.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.Field3.Text = "CENAX"
        Me.Field3.Top = 0.0!
        Me.Field3.Width = 0.4923611!
        '
        'Field1
        '
        Me.Field1.CanGrow = False
        Me.Field1.DataField = "CELKEM"
        Me.Field1.Height = 0.1972222!
        Me.Field1.Left = 4.822917!
        Me.Field1.Name = "Field1"
        Me.Field1.OutputFormat = resources.GetString("Field1.OutputFormat")
        Me.Field1.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.Field1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Field1.Text = "CELKEM"
        Me.Field1.Top = 0.1965278!
        Me.Field1.Width = 1.18125!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.09861111!
        Me.Line1.Width = 6.004167!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 6.004167!
        Me.Line1.Y1 = 0.09861111!
        Me.Line1.Y2 = 0.09861111!
        '
        'Field2
        '
        Me.Field2.Height = 0.1972222!
        Me.Field2.Left = 0.0!
        Me.Field2.Name = "Field2"
        Me.Field2.Style = "font-size: 12pt; font-weight: bold"
        Me.Field2.Text = "Celkem:"
        Me.Field2.Top = 0.1965278!
        Me.Field2.Width = 3.542914!
        '
        'rptSeznamUkonuNaStvrzence2kp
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
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.68958!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.269444!
        Me.PrintWidth = 6.6875!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.GroupHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.gftStvrzenkaCelkem)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; " & _
                    "font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: " & _
                    "238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; " & _
                    "font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: " & _
                    "238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; " & _
                    "font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: " & _
                    "238", "Heading3", "Normal"))
        CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPOCETX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCENAX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCELKEM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKrat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtNAZEV As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPOCETX As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCENAX As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCELKEM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblKrat As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents gftStvrzenkaCelkem As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Field1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Field2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
