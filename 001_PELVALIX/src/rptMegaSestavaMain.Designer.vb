Imports GrapeCity.ActiveReports

'-----------------------------------------------------------------------------
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptMegaSestavaMain
    Inherits PELVALIX.clsWelberioReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptMegaSestavaMain))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.rptZaklUdaje = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        Me.PageBreak1 = New GrapeCity.ActiveReports.SectionReportModel.PageBreak
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.rptPP = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageBreak2 = New GrapeCity.ActiveReports.SectionReportModel.PageBreak
        Me.rptADL = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageBreak3 = New GrapeCity.ActiveReports.SectionReportModel.PageBreak
        Me.rptIADL = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageBreak4 = New GrapeCity.ActiveReports.SectionReportModel.PageBreak
        Me.rptUkony = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.rptUkonyHist = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        Me.PageBreak5 = New GrapeCity.ActiveReports.SectionReportModel.PageBreak
        Me.rptZaznamy = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageBreak6 = New GrapeCity.ActiveReports.SectionReportModel.PageBreak
        Me.rptKontakty = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageBreak7 = New GrapeCity.ActiveReports.SectionReportModel.PageBreak
        Me.rptIPP = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageBreak8 = New GrapeCity.ActiveReports.SectionReportModel.PageBreak
        Me.rptDokumenty = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageBreak9 = New GrapeCity.ActiveReports.SectionReportModel.PageBreak
        Me.rptUdalosti = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageBreak10 = New GrapeCity.ActiveReports.SectionReportModel.PageBreak
        Me.rptPracovnici = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageBreak11 = New GrapeCity.ActiveReports.SectionReportModel.PageBreak
        Me.rptPece = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.txtPrajm = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageBreak12 = New GrapeCity.ActiveReports.SectionReportModel.PageBreak
        Me.rptPeceMesic = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrajm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label11, Me.Label1, Me.rptZaklUdaje, Me.PageBreak1, Me.Label2, Me.rptPP, Me.Label3, Me.PageBreak2, Me.rptADL, Me.Label4, Me.PageBreak3, Me.rptIADL, Me.Label5, Me.PageBreak4, Me.rptUkony, Me.Label10, Me.rptUkonyHist, Me.PageBreak5, Me.rptZaznamy, Me.Label12, Me.PageBreak6, Me.rptKontakty, Me.Label13, Me.PageBreak7, Me.rptIPP, Me.Label14, Me.PageBreak8, Me.rptDokumenty, Me.Label15, Me.PageBreak9, Me.rptUdalosti, Me.Label16, Me.PageBreak10, Me.rptPracovnici, Me.Label17, Me.PageBreak11, Me.rptPece, Me.Label18, Me.PageBreak12, Me.rptPeceMesic})
        Me.Detail.Height = 8.262724!
        Me.Detail.Name = "Detail"
        '
        'Label11
        '
        Me.Label11.Height = 0.303937!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.0!
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New GrapeCity.ActiveReports.PaddingEx(5, 0, 1, 0)
        Me.Label11.Style = "background-color: CadetBlue; color: White; font-size: 14pt; vertical-align: midd" & _
            "le; ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label11.Text = "Záznamy o průběhu péče"
        Me.Label11.Top = 3.621873!
        Me.Label11.Width = 7.086611!
        '
        'Label1
        '
        Me.Label1.Height = 0.303937!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New GrapeCity.ActiveReports.PaddingEx(5, 0, 1, 0)
        Me.Label1.Style = "background-color: CadetBlue; color: White; font-size: 14pt; vertical-align: midd" & _
            "le; ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label1.Text = "Příspěvek na péči"
        Me.Label1.Top = 0.5968505!
        Me.Label1.Width = 7.086611!
        '
        'rptZaklUdaje
        '
        Me.rptZaklUdaje.CloseBorder = False
        Me.rptZaklUdaje.Height = 0.2200788!
        Me.rptZaklUdaje.Left = 0.0!
        Me.rptZaklUdaje.Name = "rptZaklUdaje"
        Me.rptZaklUdaje.Report = Nothing
        Me.rptZaklUdaje.ReportName = "rptZaklUdaje"
        Me.rptZaklUdaje.Top = 0.303937!
        Me.rptZaklUdaje.Width = 7.086614!
        '
        'PageBreak1
        '
        Me.PageBreak1.Height = 0.01!
        Me.PageBreak1.Left = 0.0!
        Me.PageBreak1.Name = "PageBreak1"
        Me.PageBreak1.Size = New System.Drawing.SizeF(6.5!, 0.01!)
        Me.PageBreak1.Top = 0.5968505!
        Me.PageBreak1.Visible = False
        Me.PageBreak1.Width = 6.5!
        '
        'Label2
        '
        Me.Label2.Height = 0.303937!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New GrapeCity.ActiveReports.PaddingEx(5, 0, 1, 0)
        Me.Label2.Style = "background-color: CadetBlue; color: White; font-size: 14pt; vertical-align: midd" & _
            "le; ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label2.Text = "Základní údaje"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 7.086614!
        '
        'rptPP
        '
        Me.rptPP.CloseBorder = False
        Me.rptPP.Height = 0.2200788!
        Me.rptPP.Left = 0.0!
        Me.rptPP.Name = "rptPP"
        Me.rptPP.Report = Nothing
        Me.rptPP.ReportName = "rptPP"
        Me.rptPP.Top = 0.9007875!
        Me.rptPP.Width = 7.086611!
        '
        'Label3
        '
        Me.Label3.Height = 0.303937!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New GrapeCity.ActiveReports.PaddingEx(5, 0, 1, 0)
        Me.Label3.Style = "background-color: CadetBlue; color: White; font-size: 14pt; vertical-align: midd" & _
            "le; ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label3.Text = "Testy soběstačnosti - Barthelův test základních všedních činností (ADL) "
        Me.Label3.Top = 1.208268!
        Me.Label3.Width = 7.086611!
        '
        'PageBreak2
        '
        Me.PageBreak2.Height = 0.01!
        Me.PageBreak2.Left = 0.0!
        Me.PageBreak2.Name = "PageBreak2"
        Me.PageBreak2.Size = New System.Drawing.SizeF(6.5!, 0.01!)
        Me.PageBreak2.Top = 1.208268!
        Me.PageBreak2.Visible = False
        Me.PageBreak2.Width = 6.5!
        '
        'rptADL
        '
        Me.rptADL.CloseBorder = False
        Me.rptADL.Height = 0.2200788!
        Me.rptADL.Left = 0.0!
        Me.rptADL.Name = "rptADL"
        Me.rptADL.Report = Nothing
        Me.rptADL.ReportName = "rptADL"
        Me.rptADL.Top = 1.512205!
        Me.rptADL.Width = 7.086611!
        '
        'Label4
        '
        Me.Label4.Height = 0.303937!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(5, 0, 1, 0)
        Me.Label4.Style = "background-color: CadetBlue; color: White; font-size: 14pt; vertical-align: midd" & _
            "le; ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label4.Text = "Testy soběstačnosti - Test instrumentálních všed. činností (IADL) "
        Me.Label4.Top = 1.809055!
        Me.Label4.Width = 7.086611!
        '
        'PageBreak3
        '
        Me.PageBreak3.Height = 0.01!
        Me.PageBreak3.Left = 0.0!
        Me.PageBreak3.Name = "PageBreak3"
        Me.PageBreak3.Size = New System.Drawing.SizeF(6.5!, 0.01!)
        Me.PageBreak3.Top = 1.808426!
        Me.PageBreak3.Visible = False
        Me.PageBreak3.Width = 6.5!
        '
        'rptIADL
        '
        Me.rptIADL.CloseBorder = False
        Me.rptIADL.Height = 0.2200788!
        Me.rptIADL.Left = 0.0!
        Me.rptIADL.Name = "rptIADL"
        Me.rptIADL.Report = Nothing
        Me.rptIADL.ReportName = "rptIADL"
        Me.rptIADL.Top = 2.112992!
        Me.rptIADL.Width = 7.086611!
        '
        'Label5
        '
        Me.Label5.Height = 0.303937!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New GrapeCity.ActiveReports.PaddingEx(5, 0, 1, 0)
        Me.Label5.Style = "background-color: CadetBlue; color: White; font-size: 14pt; vertical-align: midd" & _
            "le; ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label5.Text = "Nasmlouvané úkony (aktuální)"
        Me.Label5.Top = 2.448032!
        Me.Label5.Width = 7.086611!
        '
        'PageBreak4
        '
        Me.PageBreak4.Height = 0.01!
        Me.PageBreak4.Left = 0.0!
        Me.PageBreak4.Name = "PageBreak4"
        Me.PageBreak4.Size = New System.Drawing.SizeF(6.5!, 0.01!)
        Me.PageBreak4.Top = 2.44731!
        Me.PageBreak4.Visible = False
        Me.PageBreak4.Width = 6.5!
        '
        'rptUkony
        '
        Me.rptUkony.CloseBorder = False
        Me.rptUkony.Height = 0.2200788!
        Me.rptUkony.Left = 0.0!
        Me.rptUkony.Name = "rptUkony"
        Me.rptUkony.Report = Nothing
        Me.rptUkony.ReportName = "rptUkony"
        Me.rptUkony.Top = 2.751969!
        Me.rptUkony.Width = 7.086611!
        '
        'Label10
        '
        Me.Label10.Height = 0.303937!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.0!
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New GrapeCity.ActiveReports.PaddingEx(5, 0, 1, 0)
        Me.Label10.Style = "background-color: CadetBlue; color: White; font-size: 14pt; vertical-align: midd" & _
            "le; ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label10.Text = "Nasmlouvané úkony (historicky)"
        Me.Label10.Top = 3.034548!
        Me.Label10.Width = 7.086611!
        '
        'rptUkonyHist
        '
        Me.rptUkonyHist.CloseBorder = False
        Me.rptUkonyHist.Height = 0.2200788!
        Me.rptUkonyHist.Left = 0.0!
        Me.rptUkonyHist.Name = "rptUkonyHist"
        Me.rptUkonyHist.Report = Nothing
        Me.rptUkonyHist.ReportName = "rptUkonyHist"
        Me.rptUkonyHist.Top = 3.338485!
        Me.rptUkonyHist.Width = 7.086611!
        '
        'PageBreak5
        '
        Me.PageBreak5.Height = 0.05555556!
        Me.PageBreak5.Left = 0.0!
        Me.PageBreak5.Name = "PageBreak5"
        Me.PageBreak5.Size = New System.Drawing.SizeF(6.5!, 0.05555556!)
        Me.PageBreak5.Top = 3.621064!
        Me.PageBreak5.Visible = False
        Me.PageBreak5.Width = 6.5!
        '
        'rptZaznamy
        '
        Me.rptZaznamy.CloseBorder = False
        Me.rptZaznamy.Height = 0.2200788!
        Me.rptZaznamy.Left = 0.0!
        Me.rptZaznamy.Name = "rptZaznamy"
        Me.rptZaznamy.Report = Nothing
        Me.rptZaznamy.ReportName = "rptZaznamy"
        Me.rptZaznamy.Top = 3.92581!
        Me.rptZaznamy.Width = 7.086611!
        '
        'Label12
        '
        Me.Label12.Height = 0.303937!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.0!
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New GrapeCity.ActiveReports.PaddingEx(5, 0, 1, 0)
        Me.Label12.Style = "background-color: CadetBlue; color: White; font-size: 14pt; vertical-align: midd" & _
            "le; ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label12.Text = "Kontaktní osoby"
        Me.Label12.Top = 4.209428!
        Me.Label12.Width = 7.086611!
        '
        'PageBreak6
        '
        Me.PageBreak6.Height = 0.05555556!
        Me.PageBreak6.Left = 0.0!
        Me.PageBreak6.Name = "PageBreak6"
        Me.PageBreak6.Size = New System.Drawing.SizeF(6.5!, 0.05555556!)
        Me.PageBreak6.Top = 4.208389!
        Me.PageBreak6.Visible = False
        Me.PageBreak6.Width = 6.5!
        '
        'rptKontakty
        '
        Me.rptKontakty.CloseBorder = False
        Me.rptKontakty.Height = 0.2200788!
        Me.rptKontakty.Left = 0.0!
        Me.rptKontakty.Name = "rptKontakty"
        Me.rptKontakty.Report = Nothing
        Me.rptKontakty.ReportName = "rptKontakty"
        Me.rptKontakty.Top = 4.513366!
        Me.rptKontakty.Width = 7.086611!
        '
        'Label13
        '
        Me.Label13.Height = 0.303937!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.0!
        Me.Label13.Name = "Label13"
        Me.Label13.Padding = New GrapeCity.ActiveReports.PaddingEx(5, 0, 1, 0)
        Me.Label13.Style = "background-color: CadetBlue; color: White; font-size: 14pt; vertical-align: midd" & _
            "le; ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label13.Text = "Individuální plánování péče"
        Me.Label13.Top = 4.79704!
        Me.Label13.Width = 7.086611!
        '
        'PageBreak7
        '
        Me.PageBreak7.Height = 0.05555556!
        Me.PageBreak7.Left = 0.0!
        Me.PageBreak7.Name = "PageBreak7"
        Me.PageBreak7.Size = New System.Drawing.SizeF(6.5!, 0.05555556!)
        Me.PageBreak7.Top = 4.795945!
        Me.PageBreak7.Visible = False
        Me.PageBreak7.Width = 6.5!
        '
        'rptIPP
        '
        Me.rptIPP.CloseBorder = False
        Me.rptIPP.Height = 0.2200788!
        Me.rptIPP.Left = 0.0!
        Me.rptIPP.Name = "rptIPP"
        Me.rptIPP.Report = Nothing
        Me.rptIPP.ReportName = "rptIPP"
        Me.rptIPP.Top = 5.100978!
        Me.rptIPP.Width = 7.086611!
        '
        'Label14
        '
        Me.Label14.Height = 0.303937!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.0!
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New GrapeCity.ActiveReports.PaddingEx(5, 0, 1, 0)
        Me.Label14.Style = "background-color: CadetBlue; color: White; font-size: 14pt; vertical-align: midd" & _
            "le; ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label14.Text = "Evidované dokumenty klienta"
        Me.Label14.Top = 5.384764!
        Me.Label14.Width = 7.086611!
        '
        'PageBreak8
        '
        Me.PageBreak8.Height = 0.05555556!
        Me.PageBreak8.Left = 0.0!
        Me.PageBreak8.Name = "PageBreak8"
        Me.PageBreak8.Size = New System.Drawing.SizeF(6.5!, 0.05555556!)
        Me.PageBreak8.Top = 5.383557!
        Me.PageBreak8.Visible = False
        Me.PageBreak8.Width = 6.5!
        '
        'rptDokumenty
        '
        Me.rptDokumenty.CloseBorder = False
        Me.rptDokumenty.Height = 0.2200788!
        Me.rptDokumenty.Left = 0.0!
        Me.rptDokumenty.Name = "rptDokumenty"
        Me.rptDokumenty.Report = Nothing
        Me.rptDokumenty.ReportName = "rptDokumenty"
        Me.rptDokumenty.Top = 5.688702!
        Me.rptDokumenty.Width = 7.086611!
        '
        'Label15
        '
        Me.Label15.Height = 0.303937!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.0!
        Me.Label15.Name = "Label15"
        Me.Label15.Padding = New GrapeCity.ActiveReports.PaddingEx(5, 0, 1, 0)
        Me.Label15.Style = "background-color: CadetBlue; color: White; font-size: 14pt; vertical-align: midd" & _
            "le; ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label15.Text = "Události týkající se klienta"
        Me.Label15.Top = 5.972713!
        Me.Label15.Width = 7.086611!
        '
        'PageBreak9
        '
        Me.PageBreak9.Height = 0.05555556!
        Me.PageBreak9.Left = 0.0!
        Me.PageBreak9.Name = "PageBreak9"
        Me.PageBreak9.Size = New System.Drawing.SizeF(6.5!, 0.05555556!)
        Me.PageBreak9.Top = 5.971281!
        Me.PageBreak9.Visible = False
        Me.PageBreak9.Width = 6.5!
        '
        'rptUdalosti
        '
        Me.rptUdalosti.CloseBorder = False
        Me.rptUdalosti.Height = 0.2200788!
        Me.rptUdalosti.Left = 0.0!
        Me.rptUdalosti.Name = "rptUdalosti"
        Me.rptUdalosti.Report = Nothing
        Me.rptUdalosti.ReportName = "rptUdalosti"
        Me.rptUdalosti.Top = 6.27665!
        Me.rptUdalosti.Width = 7.086611!
        '
        'Label16
        '
        Me.Label16.Height = 0.303937!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.0!
        Me.Label16.Name = "Label16"
        Me.Label16.Padding = New GrapeCity.ActiveReports.PaddingEx(5, 0, 1, 0)
        Me.Label16.Style = "background-color: CadetBlue; color: White; font-size: 14pt; vertical-align: midd" & _
            "le; ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label16.Text = "Pracovníci v" & ChrW(&HA0) & "přímé péči, kteří se starají o tohoto klienta"
        Me.Label16.Top = 6.561109!
        Me.Label16.Width = 7.086611!
        '
        'PageBreak10
        '
        Me.PageBreak10.Height = 0.05555556!
        Me.PageBreak10.Left = 0.0!
        Me.PageBreak10.Name = "PageBreak10"
        Me.PageBreak10.Size = New System.Drawing.SizeF(6.5!, 0.05555556!)
        Me.PageBreak10.Top = 6.559229!
        Me.PageBreak10.Visible = False
        Me.PageBreak10.Width = 6.5!
        '
        'rptPracovnici
        '
        Me.rptPracovnici.CloseBorder = False
        Me.rptPracovnici.Height = 0.2200788!
        Me.rptPracovnici.Left = 0.0!
        Me.rptPracovnici.Name = "rptPracovnici"
        Me.rptPracovnici.Report = Nothing
        Me.rptPracovnici.ReportName = "rptPracovnici"
        Me.rptPracovnici.Top = 6.865046!
        Me.rptPracovnici.Width = 7.086611!
        '
        'Label17
        '
        Me.Label17.Height = 0.303937!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.0!
        Me.Label17.Name = "Label17"
        Me.Label17.Padding = New GrapeCity.ActiveReports.PaddingEx(5, 0, 1, 0)
        Me.Label17.Style = "background-color: CadetBlue; color: White; font-size: 14pt; vertical-align: midd" & _
            "le; ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label17.Text = "Poskytnutá péče dle úkonů (historicky)"
        Me.Label17.Top = 7.149706!
        Me.Label17.Width = 7.086611!
        '
        'PageBreak11
        '
        Me.PageBreak11.Height = 0.05555556!
        Me.PageBreak11.Left = 0.0!
        Me.PageBreak11.Name = "PageBreak11"
        Me.PageBreak11.Size = New System.Drawing.SizeF(6.5!, 0.05555556!)
        Me.PageBreak11.Top = 7.147625!
        Me.PageBreak11.Visible = False
        Me.PageBreak11.Width = 6.5!
        '
        'rptPece
        '
        Me.rptPece.CloseBorder = False
        Me.rptPece.Height = 0.2200788!
        Me.rptPece.Left = 0.0!
        Me.rptPece.Name = "rptPece"
        Me.rptPece.Report = Nothing
        Me.rptPece.ReportName = "rptPece"
        Me.rptPece.Top = 7.453643!
        Me.rptPece.Width = 7.086611!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPrajm})
        Me.ReportHeader.Height = 0.4299213!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'txtPrajm
        '
        Me.txtPrajm.CanGrow = False
        Me.txtPrajm.DataField = "PRAJM"
        Me.txtPrajm.Height = 0.4299213!
        Me.txtPrajm.Left = 0.0!
        Me.txtPrajm.Name = "txtPrajm"
        Me.txtPrajm.Padding = New GrapeCity.ActiveReports.PaddingEx(5, 0, 1, 0)
        Me.txtPrajm.Style = "background-color: #547ABA; color: White; font-size: 16pt; font-weight: bold; dd" & _
            "o-char-set: 1"
        Me.txtPrajm.Text = "PRAJM"
        Me.txtPrajm.Top = 0.0!
        Me.txtPrajm.Width = 7.086614!
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field3, Me.Field4, Me.Label6, Me.Label7, Me.Field5, Me.Field6, Me.Label8, Me.Label9})
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Field3
        '
        Me.Field3.Height = 0.1965278!
        Me.Field3.Left = 10.23611!
        Me.Field3.Name = "Field3"
        Me.Field3.Style = "text-align: right"
        Me.Field3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Field3.Text = "999"
        Me.Field3.Top = 0.0!
        Me.Field3.Width = 0.2951389!
        '
        'Field4
        '
        Me.Field4.Height = 0.1965278!
        Me.Field4.Left = 9.74375!
        Me.Field4.Name = "Field4"
        Me.Field4.Style = "text-align: right"
        Me.Field4.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Field4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Field4.Text = "999"
        Me.Field4.Top = 0.0!
        Me.Field4.Width = 0.2958333!
        '
        'Label6
        '
        Me.Label6.Height = 0.1965278!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 10.03958!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "text-align: center"
        Me.Label6.Text = "z"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 0.1965278!
        '
        'Label7
        '
        Me.Label7.Height = 0.1965278!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 9.153472!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "text-align: right"
        Me.Label7.Text = "Strana"
        Me.Label7.Top = 0.0!
        Me.Label7.Width = 0.5902778!
        '
        'Field5
        '
        Me.Field5.Height = 0.1965278!
        Me.Field5.Left = 10.23611!
        Me.Field5.Name = "Field5"
        Me.Field5.Style = "text-align: right"
        Me.Field5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Field5.Text = "999"
        Me.Field5.Top = 0.0!
        Me.Field5.Width = 0.2951389!
        '
        'Field6
        '
        Me.Field6.Height = 0.1965278!
        Me.Field6.Left = 9.74375!
        Me.Field6.Name = "Field6"
        Me.Field6.Style = "text-align: right"
        Me.Field6.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Field6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Field6.Text = "999"
        Me.Field6.Top = 0.0!
        Me.Field6.Width = 0.2958333!
        '
        'Label8
        '
        Me.Label8.Height = 0.1965278!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 10.03958!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "text-align: center"
        Me.Label8.Text = "z"
        Me.Label8.Top = 0.0!
        Me.Label8.Width = 0.1965278!
        '
        'Label9
        '
        Me.Label9.Height = 0.1965278!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 9.153472!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "text-align: right"
        Me.Label9.Text = "Strana"
        Me.Label9.Top = 0.0!
        Me.Label9.Width = 0.5902778!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label18
        '
        Me.Label18.Height = 0.303937!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.0!
        Me.Label18.Name = "Label18"
        Me.Label18.Padding = New GrapeCity.ActiveReports.PaddingEx(5, 0, 1, 0)
        Me.Label18.Style = "background-color: CadetBlue; color: White; font-size: 14pt; vertical-align: midd" & _
            "le; ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label18.Text = "Poskytnutá péče dle měsíců (historicky)"
        Me.Label18.Top = 7.738708!
        Me.Label18.Width = 7.086611!
        '
        'PageBreak12
        '
        Me.PageBreak12.Height = 0.05555556!
        Me.PageBreak12.Left = 0.0!
        Me.PageBreak12.Name = "PageBreak12"
        Me.PageBreak12.Size = New System.Drawing.SizeF(7.086614!, 0.05555556!)
        Me.PageBreak12.Top = 7.736222!
        Me.PageBreak12.Visible = False
        Me.PageBreak12.Width = 7.086614!
        '
        'rptPeceMesic
        '
        Me.rptPeceMesic.CloseBorder = False
        Me.rptPeceMesic.Height = 0.2200788!
        Me.rptPeceMesic.Left = 0.0!
        Me.rptPeceMesic.Name = "rptPeceMesic"
        Me.rptPeceMesic.Report = Nothing
        Me.rptPeceMesic.ReportName = "rptPeceMesic"
        Me.rptPeceMesic.Top = 8.042645!
        Me.rptPeceMesic.Width = 7.086611!
        '
        'rptMegaSestavaMain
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
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.086614!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-" & _
                    "size-adjust: inherit; font-stretch: inherit; font-family: ""Arial""; ddo-char-s" & _
                    "et: 238", "Heading1", "Normal"))
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrajm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents rptZaklUdaje As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents txtPrajm As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageBreak1 As GrapeCity.ActiveReports.SectionReportModel.PageBreak
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents rptPP As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageBreak2 As GrapeCity.ActiveReports.SectionReportModel.PageBreak
    Private WithEvents rptADL As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageBreak3 As GrapeCity.ActiveReports.SectionReportModel.PageBreak
    Private WithEvents rptIADL As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageBreak4 As GrapeCity.ActiveReports.SectionReportModel.PageBreak
    Private WithEvents rptUkony As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents rptUkonyHist As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents PageBreak5 As GrapeCity.ActiveReports.SectionReportModel.PageBreak
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents rptZaznamy As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageBreak6 As GrapeCity.ActiveReports.SectionReportModel.PageBreak
    Private WithEvents rptKontakty As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageBreak7 As GrapeCity.ActiveReports.SectionReportModel.PageBreak
    Private WithEvents rptIPP As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageBreak8 As GrapeCity.ActiveReports.SectionReportModel.PageBreak
    Private WithEvents rptDokumenty As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageBreak9 As GrapeCity.ActiveReports.SectionReportModel.PageBreak
    Private WithEvents rptUdalosti As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageBreak10 As GrapeCity.ActiveReports.SectionReportModel.PageBreak
    Private WithEvents rptPracovnici As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageBreak11 As GrapeCity.ActiveReports.SectionReportModel.PageBreak
    Private WithEvents rptPece As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageBreak12 As GrapeCity.ActiveReports.SectionReportModel.PageBreak
    Private WithEvents rptPeceMesic As GrapeCity.ActiveReports.SectionReportModel.SubReport
End Class
'-----------------------------------------------------------------------------
