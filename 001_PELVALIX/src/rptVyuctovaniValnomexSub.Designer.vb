<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptVyuctovaniValnomexSub
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call.

    End Sub

    'ActiveReports overrides the Dispose method to clean up the report's resource usage.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

#Region "ActiveReports Designer generated code"

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim oleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptVyuctovaniValnomexSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtPOCETX = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPOCETX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPOCETX, Me.Field1, Me.Field2, Me.Field3})
        Me.Detail.Height = 0.1875!
        Me.Detail.Name = "Detail"
        '
        'GroupHeader
        '
        Me.GroupHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Label3, Me.Label4})
        Me.GroupHeader.DataField = "STATUS"
        Me.GroupHeader.Height = 0.1965278!
        Me.GroupHeader.Name = "GroupHeader"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field4, Me.Label5, Me.Line1})
        Me.GroupFooter1.Height = 0.4784722!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Label1
        '
        Me.Label1.Height = 0.1965278!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.09861111!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-weight: bold; text-align: right"
        Me.Label1.Text = "Datum"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 0.9840278!
        '
        'Label2
        '
        Me.Label2.Height = 0.1965278!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.18125!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-weight: bold; text-align: left"
        Me.Label2.Text = "Na/Za"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 0.9840278!
        '
        'Label3
        '
        Me.Label3.Height = 0.1965278!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.3625!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-weight: bold; text-align: left"
        Me.Label3.Text = "Popis"
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 0.9840278!
        '
        'Label4
        '
        Me.Label4.Height = 0.1965278!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 6.004167!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-weight: bold; text-align: right"
        Me.Label4.Text = "Částka"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 1.082639!
        '
        'txtPOCETX
        '
        Me.txtPOCETX.CanGrow = False
        Me.txtPOCETX.DataField = "DATUM"
        Me.txtPOCETX.Height = 0.2362205!
        Me.txtPOCETX.Left = 0.0!
        Me.txtPOCETX.Name = "txtPOCETX"
        Me.txtPOCETX.OutputFormat = resources.GetString("txtPOCETX.OutputFormat")
        Me.txtPOCETX.Style = "font-size: 9pt; text-align: right"
        Me.txtPOCETX.Text = "DATUM"
        Me.txtPOCETX.Top = 0.0!
        Me.txtPOCETX.Width = 1.102363!
        '
        'Field1
        '
        Me.Field1.CanGrow = False
        Me.Field1.DataField = "NAZA"
        Me.Field1.Height = 0.1965278!
        Me.Field1.Left = 1.18125!
        Me.Field1.Name = "Field1"
        Me.Field1.Style = "font-size: 9pt; text-align: left"
        Me.Field1.Text = "NAZA"
        Me.Field1.Top = 0.0!
        Me.Field1.Width = 0.9840278!
        '
        'Field2
        '
        Me.Field2.CanGrow = False
        Me.Field2.DataField = "XCASTKA"
        Me.Field2.Height = 0.1965278!
        Me.Field2.Left = 6.004167!
        Me.Field2.Name = "Field2"
        Me.Field2.OutputFormat = resources.GetString("Field2.OutputFormat")
        Me.Field2.Style = "font-size: 9pt; text-align: right"
        Me.Field2.Text = "XCASTKA"
        Me.Field2.Top = 0.0!
        Me.Field2.Width = 1.082639!
        '
        'Field3
        '
        Me.Field3.CanGrow = False
        Me.Field3.DataField = "LEGENDA"
        Me.Field3.Height = 0.1965278!
        Me.Field3.Left = 2.3625!
        Me.Field3.Name = "Field3"
        Me.Field3.Style = "font-size: 9pt; text-align: left"
        Me.Field3.Text = "LEGENDA"
        Me.Field3.Top = 0.0!
        Me.Field3.Width = 2.559028!
        '
        'Field4
        '
        Me.Field4.CanGrow = False
        Me.Field4.DataField = "XCASTKA"
        Me.Field4.Height = 0.1972222!
        Me.Field4.Left = 6.004167!
        Me.Field4.Name = "Field4"
        Me.Field4.OutputFormat = resources.GetString("Field4.OutputFormat")
        Me.Field4.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.Field4.SummaryGroup = "GroupHeader"
        Me.Field4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Field4.Text = "XCASTKA"
        Me.Field4.Top = 0.1965278!
        Me.Field4.Width = 1.082639!
        '
        'Label5
        '
        Me.Label5.Height = 0.1972222!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label5.Text = "Celkem"
        Me.Label5.Top = 0.1965278!
        Me.Label5.Width = 0.9840278!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.09861111!
        Me.Line1.Width = 7.086805!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.086805!
        Me.Line1.Y1 = 0.09861111!
        Me.Line1.Y2 = 0.09861111!
        '
        'rptVyuctovaniValnomexSub
        '
        Me.MasterReport = False
        oleDBDataSource1.ConnectionString = ""
        oleDBDataSource1.SQL = ""
        Me.DataSource = oleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.5902778!
        Me.PageSettings.Margins.Right = 0.5902778!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.68958!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.269444!
        Me.PrintWidth = 7.083333!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.GroupHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: b" & _
                    "old; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-cha" & _
                    "r-set: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: b" & _
                    "old; font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-cha" & _
                    "r-set: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: b" & _
                    "old; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-cha" & _
                    "r-set: 238", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPOCETX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
#End Region

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtPOCETX As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
