<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptFakturaDetail_Zvlast
    Inherits clsWelberioReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptFakturaDetail_Zvlast))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtPopis = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPocet = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBezDPH1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSDPH = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPocet = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblJCena = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPopis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.gftStvrzenkaCelkem = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtCelkemSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtZaokrouhleni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPoZaokrouhleni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.grpZakladniFakultativni = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtZakladniFakultativni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtPopis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPocet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBezDPH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSDPH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPocet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJCena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPopis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCelkemSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZaokrouhleni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPoZaokrouhleni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZakladniFakultativni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPopis, Me.txtPocet, Me.txtBezDPH1, Me.txtSDPH, Me.TextBox2})
        Me.Detail.Height = 0.1574803!
        Me.Detail.Name = "Detail"
        '
        'txtPopis
        '
        Me.txtPopis.DataField = "POPIS"
        Me.txtPopis.Height = 0.1574803!
        Me.txtPopis.Left = 0.07874014!
        Me.txtPopis.Name = "txtPopis"
        Me.txtPopis.Text = "POPIS"
        Me.txtPopis.Top = 0.0!
        Me.txtPopis.Width = 3.937008!
        '
        'txtPocet
        '
        Me.txtPocet.DataField = "POCET"
        Me.txtPocet.Height = 0.1574803!
        Me.txtPocet.Left = 4.094488!
        Me.txtPocet.Name = "txtPocet"
        Me.txtPocet.OutputFormat = resources.GetString("txtPocet.OutputFormat")
        Me.txtPocet.Style = "text-align: right"
        Me.txtPocet.Text = "POCET"
        Me.txtPocet.Top = 0.0!
        Me.txtPocet.Width = 0.5291342!
        '
        'txtBezDPH1
        '
        Me.txtBezDPH1.DataField = "BEZDPH1"
        Me.txtBezDPH1.Height = 0.1574803!
        Me.txtBezDPH1.Left = 5.200394!
        Me.txtBezDPH1.Name = "txtBezDPH1"
        Me.txtBezDPH1.OutputFormat = resources.GetString("txtBezDPH1.OutputFormat")
        Me.txtBezDPH1.Style = "text-align: right"
        Me.txtBezDPH1.Text = "BEZDPH1"
        Me.txtBezDPH1.Top = 0.0!
        Me.txtBezDPH1.Width = 0.8267716!
        '
        'txtSDPH
        '
        Me.txtSDPH.DataField = "SDPH"
        Me.txtSDPH.Height = 0.1574803!
        Me.txtSDPH.Left = 6.062993!
        Me.txtSDPH.Name = "txtSDPH"
        Me.txtSDPH.OutputFormat = resources.GetString("txtSDPH.OutputFormat")
        Me.txtSDPH.Style = "text-align: right"
        Me.txtSDPH.Text = "SDPH"
        Me.txtSDPH.Top = 0.0!
        Me.txtSDPH.Width = 1.181102!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "JEDNOTKA"
        Me.TextBox2.Height = 0.1574803!
        Me.TextBox2.Left = 4.67126!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "text-align: right"
        Me.TextBox2.Text = "POCET"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 0.5291342!
        '
        'GroupHeader
        '
        Me.GroupHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label3, Me.lblPocet, Me.lblJCena, Me.lblPopis, Me.Line1})
        Me.GroupHeader.Height = 0.3131945!
        Me.GroupHeader.Name = "GroupHeader"
        '
        'Label3
        '
        Me.Label3.Height = 0.2362205!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 6.062993!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.Label3.Text = "Cena celkem"
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 1.181102!
        '
        'lblPocet
        '
        Me.lblPocet.Height = 0.2362205!
        Me.lblPocet.HyperLink = Nothing
        Me.lblPocet.Left = 4.094488!
        Me.lblPocet.Name = "lblPocet"
        Me.lblPocet.Style = "font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.lblPocet.Text = "Počet"
        Me.lblPocet.Top = 0.0!
        Me.lblPocet.Width = 0.5291345!
        '
        'lblJCena
        '
        Me.lblJCena.Height = 0.2362205!
        Me.lblJCena.HyperLink = Nothing
        Me.lblJCena.Left = 5.200394!
        Me.lblJCena.Name = "lblJCena"
        Me.lblJCena.Style = "font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.lblJCena.Text = "J. cena"
        Me.lblJCena.Top = 0.0!
        Me.lblJCena.Width = 0.8267716!
        '
        'lblPopis
        '
        Me.lblPopis.Height = 0.2362205!
        Me.lblPopis.HyperLink = Nothing
        Me.lblPopis.Left = 0.07874014!
        Me.lblPopis.Name = "lblPopis"
        Me.lblPopis.Style = "font-weight: bold; ddo-char-set: 1"
        Me.lblPopis.Text = "Popis"
        Me.lblPopis.Top = 0.0!
        Me.lblPopis.Width = 3.070866!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.2755905!
        Me.Line1.Width = 7.322833!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.322833!
        Me.Line1.Y1 = 0.2755905!
        Me.Line1.Y2 = 0.2755905!
        '
        'gftStvrzenkaCelkem
        '
        Me.gftStvrzenkaCelkem.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCelkemSum, Me.Line2, Me.Label5, Me.txtZaokrouhleni, Me.txtPoZaokrouhleni, Me.Label1, Me.Label2})
        Me.gftStvrzenkaCelkem.Height = 0.3149606!
        Me.gftStvrzenkaCelkem.KeepTogether = True
        Me.gftStvrzenkaCelkem.Name = "gftStvrzenkaCelkem"
        '
        'txtCelkemSum
        '
        Me.txtCelkemSum.DataField = "SDPH"
        Me.txtCelkemSum.Height = 0.2362205!
        Me.txtCelkemSum.Left = 0.7086611!
        Me.txtCelkemSum.Name = "txtCelkemSum"
        Me.txtCelkemSum.OutputFormat = resources.GetString("txtCelkemSum.OutputFormat")
        Me.txtCelkemSum.Style = "font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtCelkemSum.SummaryGroup = "GroupHeader"
        Me.txtCelkemSum.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtCelkemSum.Text = "SDPH"
        Me.txtCelkemSum.Top = 0.07874014!
        Me.txtCelkemSum.Width = 0.7874014!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.03937007!
        Me.Line2.Width = 7.322833!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 7.322833!
        Me.Line2.Y1 = 0.03937007!
        Me.Line2.Y2 = 0.03937007!
        '
        'Label5
        '
        Me.Label5.Height = 0.2362205!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.07874014!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-weight: normal; ddo-char-set: 1"
        Me.Label5.Text = "Celkem:"
        Me.Label5.Top = 0.07874014!
        Me.Label5.Width = 0.6299213!
        '
        'txtZaokrouhleni
        '
        Me.txtZaokrouhleni.Height = 0.2362205!
        Me.txtZaokrouhleni.Left = 3.385827!
        Me.txtZaokrouhleni.Name = "txtZaokrouhleni"
        Me.txtZaokrouhleni.OutputFormat = resources.GetString("txtZaokrouhleni.OutputFormat")
        Me.txtZaokrouhleni.Style = "font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtZaokrouhleni.Text = "zaokrouhleni"
        Me.txtZaokrouhleni.Top = 0.07874014!
        Me.txtZaokrouhleni.Width = 0.8661417!
        '
        'txtPoZaokrouhleni
        '
        Me.txtPoZaokrouhleni.Height = 0.2362205!
        Me.txtPoZaokrouhleni.Left = 6.062993!
        Me.txtPoZaokrouhleni.Name = "txtPoZaokrouhleni"
        Me.txtPoZaokrouhleni.OutputFormat = resources.GetString("txtPoZaokrouhleni.OutputFormat")
        Me.txtPoZaokrouhleni.Style = "font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.txtPoZaokrouhleni.Text = "pozaokrouhleni"
        Me.txtPoZaokrouhleni.Top = 0.07874014!
        Me.txtPoZaokrouhleni.Width = 1.181102!
        '
        'Label1
        '
        Me.Label1.Height = 0.2362205!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 2.440945!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-weight: normal; ddo-char-set: 1"
        Me.Label1.Text = "Zaokrouhlení:"
        Me.Label1.Top = 0.07874014!
        Me.Label1.Width = 0.944882!
        '
        'Label2
        '
        Me.Label2.Height = 0.2362205!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.96063!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-weight: normal; ddo-char-set: 1"
        Me.Label2.Text = "Po zaokrouhlení:"
        Me.Label2.Top = 0.07874014!
        Me.Label2.Width = 1.102362!
        '
        'grpZakladniFakultativni
        '
        Me.grpZakladniFakultativni.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtZakladniFakultativni})
        Me.grpZakladniFakultativni.DataField = "fakultativnislovy"
        Me.grpZakladniFakultativni.Height = 0.1770833!
        Me.grpZakladniFakultativni.Name = "grpZakladniFakultativni"
        '
        'txtZakladniFakultativni
        '
        Me.txtZakladniFakultativni.DataField = "FAKULTATIVNISLOVY"
        Me.txtZakladniFakultativni.Height = 0.2!
        Me.txtZakladniFakultativni.Left = 0.07874014!
        Me.txtZakladniFakultativni.Name = "txtZakladniFakultativni"
        Me.txtZakladniFakultativni.Text = Nothing
        Me.txtZakladniFakultativni.Top = 0.0!
        Me.txtZakladniFakultativni.Width = 1.666535!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.Label7})
        Me.GroupFooter1.Height = 0.25!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "SDPH"
        Me.TextBox1.Height = 0.1574803!
        Me.TextBox1.Left = 6.062993!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.TextBox1.SummaryGroup = "grpZakladniFakultativni"
        Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox1.Text = "SDPH"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 1.181102!
        '
        'Label7
        '
        Me.Label7.Height = 0.2!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.07874014!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-weight: bold; ddo-char-set: 1"
        Me.Label7.Text = "Celkem"
        Me.Label7.Top = 0.0!
        Me.Label7.Width = 1.0!
        '
        'rptFakturaDetail_Zvlast
        '
        Me.MasterReport = False
        Me.BARVITRADKY = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.312417!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.GroupHeader)
        Me.Sections.Add(Me.grpZakladniFakultativni)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.gftStvrzenkaCelkem)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" & _
                    "al; color: Black; font-size: 9pt; ddo-char-set: 238; vertical-align: middle", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtPopis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPocet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBezDPH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSDPH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPocet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJCena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPopis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCelkemSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZaokrouhleni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPoZaokrouhleni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZakladniFakultativni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtPopis As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPocet As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBezDPH1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSDPH As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPocet As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblJCena As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPopis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents gftStvrzenkaCelkem As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtCelkemSum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtZaokrouhleni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPoZaokrouhleni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents grpZakladniFakultativni As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents txtZakladniFakultativni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
