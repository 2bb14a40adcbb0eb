''' <summary>
''' Produces a landscape A4 section report with one group per employee ID. Each group header shows
''' the employee's personal fields, and the detail section holds a subreport of that employee's
''' trainings. The constructor stores the date range, opens a data context, sets the title and
''' preloads the education code-to-text map. It also attaches one training subreport instance.
''' During rendering, the group header's Format event translates the education code through the map.
''' The detail's Format event runs the stored procedure for the current ID and range, then either
''' binds the subreport to the result or hides it.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptMPSV_Zamestnanci2013
    Inherits clsWelberioReport

    ''' <summary>
    ''' Maps an education code to its display text; filled once in the constructor and read only by
    ''' GroupHeaderZamestnanec_Format.
    ''' </summary>
    Private vzdelani As Dictionary(Of Integer, String)
    ''' <summary>
    ''' Context from GetContext(True), used by Detail_Format for every record; the dictionary is
    ''' built from a separate GetContext(False) context.
    ''' </summary>
    Private DB As DDataContext
    ''' <summary>
    ''' Period bounds passed unchanged as the first two stored-procedure arguments for every
    ''' employee.
    ''' </summary>
    Private datumOd As Date
    Private datumDo As Date

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptMPSV_Zamestnanci2013))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.subVzdelavani = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.GroupHeaderZamestnanec = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtVzdelani = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.GroupFooterZamestnanec = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVzdelani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.subVzdelavani})
        Me.Detail.Height = 0.3771653!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label4
        '
        Me.Label4.Height = 0.1791339!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label4.Style = "font-family: Microsoft Sans Serif; font-size: 9pt; font-weight: bold; text-align:" & _
            " left; text-justify: auto; ddo-char-set: 238"
        Me.Label4.Text = "Vzdělávání:"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 1.217323!
        '
        'subVzdelavani
        '
        Me.subVzdelavani.CloseBorder = False
        Me.subVzdelavani.Height = 0.1980315!
        Me.subVzdelavani.Left = 0.2188977!
        Me.subVzdelavani.Name = "subVzdelavani"
        Me.subVzdelavani.Report = Nothing
        Me.subVzdelavani.ReportName = "subVzdelavani"
        Me.subVzdelavani.Top = 0.1791338!
        Me.subVzdelavani.Width = 7.343701!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis})
        Me.ReportHeader.Height = 0.3438157!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2917323!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = "font-size: 15.75pt; font-weight: bold; text-align: left"
        Me.lblNadpis.Text = "Podklady zaměstnanci"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 7.95984!
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.lblZapati, Me.ReportInfo2})
        Me.PageFooter.Height = 0.1574803!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Strana {PageNumber} z {PageCount}"
        Me.ReportInfo1.Height = 0.1574803!
        Me.ReportInfo1.Left = 8.368507!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8.25pt; text-align: right"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 2.143434!
        '
        'lblZapati
        '
        Me.lblZapati.Height = 0.1574803!
        Me.lblZapati.HyperLink = Nothing
        Me.lblZapati.Left = 0.0!
        Me.lblZapati.Name = "lblZapati"
        Me.lblZapati.Style = "font-size: 8.25pt"
        Me.lblZapati.Text = "Vytvořeno programem ""Pečovatelská služba"""
        Me.lblZapati.Top = 0.0!
        Me.lblZapati.Width = 2.66811!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
        Me.ReportInfo2.Height = 0.1574803!
        Me.ReportInfo2.Left = 1.970079!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 6.398426!
        '
        'GroupHeaderZamestnanec
        '
        Me.GroupHeaderZamestnanec.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupHeaderZamestnanec.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox2, Me.TextBox3, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.txtVzdelani, Me.Label3, Me.Label5, Me.Label7, Me.Label9, Me.Label10, Me.Label11, Me.Label14})
        Me.GroupHeaderZamestnanec.DataField = "ID"
        Me.GroupHeaderZamestnanec.Height = 0.3937007!
        Me.GroupHeaderZamestnanec.KeepTogether = True
        Me.GroupHeaderZamestnanec.Name = "GroupHeaderZamestnanec"
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "PRAJM"
        Me.TextBox2.Height = 0.1791339!
        Me.TextBox2.Left = 0.8228347!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox2.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" & _
            "lign: left; ddo-char-set: 1"
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 1.645669!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "POHLAVI"
        Me.TextBox3.Height = 0.1791339!
        Me.TextBox3.Left = 2.975591!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox3.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" & _
            "lign: left; ddo-char-set: 238"
        Me.TextBox3.Text = Nothing
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 0.4755907!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "NAROZENDNE"
        Me.TextBox5.Height = 0.1791339!
        Me.TextBox5.Left = 0.6901575!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox5.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" & _
            "lign: left; ddo-char-set: 238"
        Me.TextBox5.Text = Nothing
        Me.TextBox5.Top = 0.2145668!
        Me.TextBox5.Width = 0.6901577!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "OSCIS"
        Me.TextBox6.Height = 0.1791339!
        Me.TextBox6.Left = 4.265748!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox6.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" & _
            "lign: left; ddo-char-set: 238"
        Me.TextBox6.Text = Nothing
        Me.TextBox6.Top = 0.0!
        Me.TextBox6.Width = 1.058662!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "PRAXE"
        Me.TextBox7.Height = 0.1791339!
        Me.TextBox7.Left = 4.917323!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox7.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" & _
            "lign: left; ddo-char-set: 1"
        Me.TextBox7.Text = Nothing
        Me.TextBox7.Top = 0.2145668!
        Me.TextBox7.Width = 0.8283465!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "POCET_LET"
        Me.TextBox8.Height = 0.1791339!
        Me.TextBox8.Left = 7.150396!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox8.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" & _
            "lign: left; ddo-char-set: 238"
        Me.TextBox8.Text = Nothing
        Me.TextBox8.Top = 0.2145668!
        Me.TextBox8.Width = 0.8094486!
        '
        'txtVzdelani
        '
        Me.txtVzdelani.Height = 0.1791339!
        Me.txtVzdelani.Left = 2.040551!
        Me.txtVzdelani.Name = "txtVzdelani"
        Me.txtVzdelani.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtVzdelani.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" & _
            "lign: left; ddo-char-set: 238"
        Me.txtVzdelani.Text = Nothing
        Me.txtVzdelani.Top = 0.2145668!
        Me.txtVzdelani.Width = 2.218898!
        '
        'Label3
        '
        Me.Label3.Height = 0.1791339!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label3.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" & _
            "lign: left; text-justify: auto; ddo-char-set: 238"
        Me.Label3.Text = "Zaměstnanec:"
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 0.8228347!
        '
        'Label5
        '
        Me.Label5.Height = 0.1791339!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.5!
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label5.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" & _
            "lign: left; text-justify: auto; ddo-char-set: 238"
        Me.Label5.Text = "Pohlaví:"
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 0.4755907!
        '
        'Label7
        '
        Me.Label7.Height = 0.1791339!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.0!
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label7.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" & _
            "lign: left; text-justify: auto; ddo-char-set: 238"
        Me.Label7.Text = "Narozen:"
        Me.Label7.Top = 0.2145668!
        Me.Label7.Width = 0.6901577!
        '
        'Label9
        '
        Me.Label9.Height = 0.1791339!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 3.707088!
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label9.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" & _
            "lign: left; text-justify: auto; ddo-char-set: 238"
        Me.Label9.Text = "Os. číslo:"
        Me.Label9.Top = 0.0!
        Me.Label9.Width = 0.5586619!
        '
        'Label10
        '
        Me.Label10.Height = 0.1791339!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 1.467323!
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label10.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" & _
            "lign: left; text-justify: auto; ddo-char-set: 238"
        Me.Label10.Text = "Vzdělání:"
        Me.Label10.Top = 0.2145668!
        Me.Label10.Width = 0.5732284!
        '
        'Label11
        '
        Me.Label11.Height = 0.1791339!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 4.328741!
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label11.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" & _
            "lign: left; text-justify: auto; ddo-char-set: 238"
        Me.Label11.Text = "Let praxe:"
        Me.Label11.Top = 0.2145668!
        Me.Label11.Width = 0.5885825!
        '
        'Label14
        '
        Me.Label14.Height = 0.1791339!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 5.861812!
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label14.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" & _
            "lign: left; text-justify: auto; ddo-char-set: 238"
        Me.Label14.Text = "Počet let prac. poměru:"
        Me.Label14.Top = 0.2145668!
        Me.Label14.Width = 1.288583!
        '
        'GroupFooterZamestnanec
        '
        Me.GroupFooterZamestnanec.Height = 0.1145833!
        Me.GroupFooterZamestnanec.Name = "GroupFooterZamestnanec"
        '
        'rptMPSV_Zamestnanci2013
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.5513889!
        Me.PageSettings.Margins.Right = 0.5513889!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 10.51181!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeaderZamestnanec)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooterZamestnanec)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; f" & _
                    "ont-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVzdelani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' WithEvents is required on Detail and GroupHeaderZamestnanec for the Handles clauses below to
    ''' attach their Format handlers.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents subVzdelavani As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents GroupHeaderZamestnanec As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooterZamestnanec As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVzdelani As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' InitializeComponent must run first because it creates lblNadpis and subVzdelavani; touching
    ''' them earlier would throw NullReferenceException.
    ''' </summary>
    Sub New(ByVal datumOd As Date, ByVal datumDo As Date)
        MyBase.new()
        InitializeComponent()
        ' Me. is needed because the parameters shadow the fields of the same names.
        Me.datumOd = datumOd
        Me.datumDo = datumDo

        Me.DB = mod9.GetContext(True)
        ' Only the year of datumOd appears in the title, even if the period spans two years.
        lblNadpis.Text = $"Podklady zaměstnanci {datumOd.Year}"

        ' Loaded once here so group headers look up the education text without a query each.
        vzdelani = CreateVzdelaniDictionary(mod9.GetContext(False))

        ' Set after InitializeComponent, which creates subVzdelavani; this one instance is rebound
        ' for every employee.
        subVzdelavani.Report = New rptZamestnanciSubVzdelavani
    End Sub
    ''' <summary>
    ''' A header prints each time ID changes, so rows must arrive ordered by ID or one employee
    ''' splits into several groups.
    ''' </summary>
    Private Sub GroupHeaderZamestnanec_Format(sender As Object, e As EventArgs) Handles GroupHeaderZamestnanec.Format
        ' VZDELANI must be a key of vzdelani; an unknown code makes the indexer throw and stops
        ' the report.
        Me.txtVzdelani.Text = vzdelani(CInt(Me.Fields("VZDELANI").Value))
    End Sub
    ''' <summary>
    ''' Runs once per detail record and queries the trainings of that record's employee ID within
    ''' datumOd to datumDo.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' ToArray reads the stored-procedure result once, because a LINQ to SQL result can be
        ' enumerated only one time, and both Count and the subreport binding read it.
        Dim data = DB.SpMPSV2014_Zamestnanci_Vzdelavani(
            New Date?(Me.datumOd),
            New Date?(Me.datumDo),
            New Integer?(CInt(Me.Fields("ID").Value))).ToArray

        ' Reset for every record, because the same subreport control is reused and a previous
        ' employee without trainings left it hidden.
        subVzdelavani.Visible = True
        ' When there are zero rows, the subreport is hidden but Label4 "Vzdělávání:" still prints.
        ' For example, an employee with no trainings in the range shows the label with nothing
        ' under it.
        If data.Count > 0 Then
            ' A nonempty array replaces whatever DataSource the previous employee left on the
            ' shared subreport.
            subVzdelavani.Report.DataSource = data
        Else
            ' The old DataSource stays attached, but the subreport does not print because it is
            ' hidden.
            subVzdelavani.Visible = False
        End If


    End Sub
End Class
