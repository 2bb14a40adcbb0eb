Imports System.ComponentModel
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports
Partial Public Class rptAlonz
       Inherits clsWelberioReport

       <System.Diagnostics.DebuggerStepThrough()>
       Private Sub InitializeComponent()
           Dim OleDBDataSource1 As New GrapeCity.ActiveReports.Data.OleDBDataSource()
           Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptAlonz))
           Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
           Me.txtCastkaKc = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtCastkaHal1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtCastkaHal2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtSlovy = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtxVS = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtxPrajm = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtxUlice = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtxMesto = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtKc1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtKc2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtKc3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtKc4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtKc5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtKc6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtKc7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtKc8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtKc9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtKc10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtVs1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtVs2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtVs3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtVs4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtVs5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtVs6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtVs7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtVs8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtVs9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtVs10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtJm1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtJm2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtJm3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtJm4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtJm5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtJm6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtJm7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtJm8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtJm9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtJm10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtJm11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtJm12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtJm13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtJm14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtJm15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtJm16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtJm17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtPr1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtPr2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtPr3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtPr4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtPr5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtPr6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtPr7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtPr8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtPr9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtPr10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtPr11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtPr12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtPr13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtPr14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtPr15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtPr16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtPr17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUl1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUl2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUl3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUl4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUl5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUl6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUl7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUl8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUl9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUl10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUl11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUl12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUl13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUl14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUl15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUl16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUl17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtPs1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtPs2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtPs3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtPs4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtPs5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtMe1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtMe2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtMe3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtMe4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtMe5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtMe6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtMe7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtMe8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtMe9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtMe10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtMe11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtMe12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtMe13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtMe14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtMe15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtMe16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtMe17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUcel = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtSs1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtSs2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtSs3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtSs4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtSs5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtSs6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtSs7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtSs8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtSs9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtSs10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUcet7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUcet8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUcet9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUcet10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUcet11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUcet12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUcet13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUcet14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUcet15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUcet16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUcet1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUcet2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUcet3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUcet4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUcet5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtUcet6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtKod1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtKod2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtKod3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtKod4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtAdresaL1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtAdresaL2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtAdresaL3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtAdresaP1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtAdresaP2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtAdresaP3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtxUcet = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtxSS = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtTRKOD1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtTRKOD2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtTRKOD3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtTRKOD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtZpravaProPrijemce = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.rptSub = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
           Me.txtOd = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtDodavatel1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtOdberatel1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtDodavatel2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtDodavatel3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtOdberatel2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtOdberatel3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtOdberatelPSC = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.txtNadpis = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
           Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
           Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
           Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
           CType(Me.txtCastkaKc, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtCastkaHal1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtCastkaHal2, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtSlovy, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtxVS, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtxPrajm, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtxUlice, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtxMesto, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtKc1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtKc2, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtKc3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtKc4, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtKc5, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtKc6, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtKc7, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtKc8, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtKc9, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtKc10, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtVs1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtVs2, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtVs3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtVs4, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtVs5, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtVs6, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtVs7, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtVs8, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtVs9, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtVs10, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtJm1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtJm2, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtJm3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtJm4, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtJm5, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtJm6, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtJm7, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtJm8, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtJm9, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtJm10, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtJm11, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtJm12, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtJm13, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtJm14, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtJm15, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtJm16, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtJm17, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtPr1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtPr2, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtPr3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtPr4, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtPr5, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtPr6, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtPr7, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtPr8, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtPr9, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtPr10, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtPr11, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtPr12, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtPr13, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtPr14, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtPr15, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtPr16, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtPr17, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUl1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUl2, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUl3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUl4, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUl5, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUl6, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUl7, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUl8, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUl9, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUl10, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUl11, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUl12, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUl13, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUl14, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUl15, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUl16, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUl17, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtPs1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtPs2, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtPs3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtPs4, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtPs5, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtMe1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtMe2, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtMe3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtMe4, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtMe5, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtMe6, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtMe7, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtMe8, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtMe9, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtMe10, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtMe11, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtMe12, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtMe13, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtMe14, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtMe15, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtMe16, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtMe17, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUcel, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtSs1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtSs2, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtSs3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtSs4, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtSs5, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtSs6, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtSs7, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtSs8, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtSs9, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtSs10, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUcet7, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUcet8, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUcet9, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUcet10, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUcet11, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUcet12, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUcet13, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUcet14, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUcet15, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUcet16, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUcet1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUcet2, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUcet3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUcet4, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUcet5, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtUcet6, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtKod1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtKod2, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtKod3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtKod4, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtAdresaL1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtAdresaL2, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtAdresaL3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtAdresaP1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtAdresaP2, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtAdresaP3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtxUcet, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtxSS, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtTRKOD1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtTRKOD2, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtTRKOD3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtTRKOD, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtZpravaProPrijemce, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtOd, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtDodavatel1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtOdberatel1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtDodavatel2, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtDodavatel3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtOdberatel2, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtOdberatel3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtOdberatelPSC, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.txtNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
           '
           'Detail
           '
           Me.Detail.CanGrow = False
           Me.Detail.ColumnSpacing = 0.0!
           Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCastkaKc, Me.txtCastkaHal1, Me.txtCastkaHal2, Me.txtSlovy, Me.txtxVS, Me.txtxPrajm, Me.txtxUlice, Me.txtxMesto, Me.txtKc1, Me.txtKc2, Me.txtKc3, Me.txtKc4, Me.txtKc5, Me.txtKc6, Me.txtKc7, Me.txtKc8, Me.txtKc9, Me.txtKc10, Me.txtVs1, Me.txtVs2, Me.txtVs3, Me.txtVs4, Me.txtVs5, Me.txtVs6, Me.txtVs7, Me.txtVs8, Me.txtVs9, Me.txtVs10, Me.txtJm1, Me.txtJm2, Me.txtJm3, Me.txtJm4, Me.txtJm5, Me.txtJm6, Me.txtJm7, Me.txtJm8, Me.txtJm9, Me.txtJm10, Me.txtJm11, Me.txtJm12, Me.txtJm13, Me.txtJm14, Me.txtJm15, Me.txtJm16, Me.txtJm17, Me.txtPr1, Me.txtPr2, Me.txtPr3, Me.txtPr4, Me.txtPr5, Me.txtPr6, Me.txtPr7, Me.txtPr8, Me.txtPr9, Me.txtPr10, Me.txtPr11, Me.txtPr12, Me.txtPr13, Me.txtPr14, Me.txtPr15, Me.txtPr16, Me.txtPr17, Me.txtUl1, Me.txtUl2, Me.txtUl3, Me.txtUl4, Me.txtUl5, Me.txtUl6, Me.txtUl7, Me.txtUl8, Me.txtUl9, Me.txtUl10, Me.txtUl11, Me.txtUl12, Me.txtUl13, Me.txtUl14, Me.txtUl15, Me.txtUl16, Me.txtUl17, Me.txtPs1, Me.txtPs2, Me.txtPs3, Me.txtPs4, Me.txtPs5, Me.txtMe1, Me.txtMe2, Me.txtMe3, Me.txtMe4, Me.txtMe5, Me.txtMe6, Me.txtMe7, Me.txtMe8, Me.txtMe9, Me.txtMe10, Me.txtMe11, Me.txtMe12, Me.txtMe13, Me.txtMe14, Me.txtMe15, Me.txtMe16, Me.txtMe17, Me.txtUcel, Me.txtSs1, Me.txtSs2, Me.txtSs3, Me.txtSs4, Me.txtSs5, Me.txtSs6, Me.txtSs7, Me.txtSs8, Me.txtSs9, Me.txtSs10, Me.txtUcet7, Me.txtUcet8, Me.txtUcet9, Me.txtUcet10, Me.txtUcet11, Me.txtUcet12, Me.txtUcet13, Me.txtUcet14, Me.txtUcet15, Me.txtUcet16, Me.txtUcet1, Me.txtUcet2, Me.txtUcet3, Me.txtUcet4, Me.txtUcet5, Me.txtUcet6, Me.txtKod1, Me.txtKod2, Me.txtKod3, Me.txtKod4, Me.txtAdresaL1, Me.txtAdresaL2, Me.txtAdresaL3, Me.txtAdresaP1, Me.txtAdresaP2, Me.txtAdresaP3, Me.txtxUcet, Me.txtxSS, Me.txtTRKOD1, Me.txtTRKOD2, Me.txtTRKOD3, Me.txtTRKOD, Me.txtZpravaProPrijemce, Me.rptSub, Me.txtOd, Me.txtDodavatel1, Me.txtOdberatel1, Me.txtDodavatel2, Me.txtDodavatel3, Me.txtOdberatel2, Me.txtOdberatel3, Me.txtOdberatelPSC, Me.txtNadpis})
           Me.Detail.Height = 11.65354!
           Me.Detail.KeepTogether = True
           Me.Detail.Name = "Detail"
           Me.Detail.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
           '
           'txtCastkaKc
           '
           Me.txtCastkaKc.Height = 0.1965278!
           Me.txtCastkaKc.Left = 0.05196809!
           Me.txtCastkaKc.Name = "txtCastkaKc"
           Me.txtCastkaKc.Style = "font-family: 'OCR B ZAJIC'; text-align: right"
           Me.txtCastkaKc.Text = Nothing
           Me.txtCastkaKc.Top = 7.699841!
           Me.txtCastkaKc.Width = 1.377778!
           '
           'txtCastkaHal1
           '
           Me.txtCastkaHal1.Height = 0.1965278!
           Me.txtCastkaHal1.Left = 1.528357!
           Me.txtCastkaHal1.Name = "txtCastkaHal1"
           Me.txtCastkaHal1.Style = "font-family: 'OCR B ZAJIC'; text-align: right"
           Me.txtCastkaHal1.Text = Nothing
           Me.txtCastkaHal1.Top = 7.699841!
           Me.txtCastkaHal1.Width = 0.39375!
           '
           'txtCastkaHal2
           '
           Me.txtCastkaHal2.Height = 0.1965278!
           Me.txtCastkaHal2.Left = 1.528357!
           Me.txtCastkaHal2.Name = "txtCastkaHal2"
           Me.txtCastkaHal2.Style = "font-family: 'OCR B ZAJIC'; text-align: right"
           Me.txtCastkaHal2.Text = Nothing
           Me.txtCastkaHal2.Top = 7.994979!
           Me.txtCastkaHal2.Width = 0.39375!
           '
           'txtSlovy
           '
           Me.txtSlovy.CanGrow = False
           Me.txtSlovy.Height = 0.1965278!
           Me.txtSlovy.Left = 0.05196809!
           Me.txtSlovy.Name = "txtSlovy"
           Me.txtSlovy.Style = "font-family: 'OCR B ZAJIC'; font-size: 8pt; text-align: right"
           Me.txtSlovy.Text = Nothing
           Me.txtSlovy.Top = 7.994979!
           Me.txtSlovy.Width = 1.771528!
           '
           'txtxVS
           '
           Me.txtxVS.Height = 0.1965278!
           Me.txtxVS.Left = 0.05196809!
           Me.txtxVS.Name = "txtxVS"
           Me.txtxVS.Style = "font-family: 'OCR B ZAJIC'; font-size: 9pt; text-align: left"
           Me.txtxVS.Text = Nothing
           Me.txtxVS.Top = 9.569981!
           Me.txtxVS.Width = 1.476389!
           '
           'txtxPrajm
           '
           Me.txtxPrajm.DataField = "PRAJM"
           Me.txtxPrajm.Height = 0.1972222!
           Me.txtxPrajm.Left = 0.05196809!
           Me.txtxPrajm.Name = "txtxPrajm"
           Me.txtxPrajm.Style = "font-family: Arial Narrow; font-size: 9.75pt; text-align: left"
           Me.txtxPrajm.Text = Nothing
           Me.txtxPrajm.Top = 10.35678!
           Me.txtxPrajm.Width = 1.476389!
           '
           'txtxUlice
           '
           Me.txtxUlice.DataField = "ULICE"
           Me.txtxUlice.Height = 0.1965278!
           Me.txtxUlice.Left = 0.05196809!
           Me.txtxUlice.Name = "txtxUlice"
           Me.txtxUlice.Style = "font-family: Arial Narrow; font-size: 9.75pt; text-align: left; ddo-char-set: 1"
           Me.txtxUlice.Text = Nothing
           Me.txtxUlice.Top = 10.55401!
           Me.txtxUlice.Width = 1.476389!
           '
           'txtxMesto
           '
           Me.txtxMesto.DataField = "=PSC + "" "" + MESTO"
           Me.txtxMesto.Height = 0.1972222!
           Me.txtxMesto.Left = 0.05196809!
           Me.txtxMesto.Name = "txtxMesto"
           Me.txtxMesto.Style = "font-family: Arial Narrow; font-size: 9.75pt; text-align: left; ddo-char-set: 1"
           Me.txtxMesto.Text = Nothing
           Me.txtxMesto.Top = 10.75054!
           Me.txtxMesto.Width = 1.476389!
           '
           'txtKc1
           '
           Me.txtKc1.Height = 0.1965278!
           Me.txtKc1.Left = 2.512385!
           Me.txtKc1.Name = "txtKc1"
           Me.txtKc1.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtKc1.Text = "="
           Me.txtKc1.Top = 7.30609!
           Me.txtKc1.Width = 0.1972222!
           '
           'txtKc2
           '
           Me.txtKc2.Height = 0.1965278!
           Me.txtKc2.Left = 2.808218!
           Me.txtKc2.Name = "txtKc2"
           Me.txtKc2.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtKc2.Text = "="
           Me.txtKc2.Top = 7.30609!
           Me.txtKc2.Width = 0.1965278!
           '
           'txtKc3
           '
           Me.txtKc3.Height = 0.1965278!
           Me.txtKc3.Left = 3.103357!
           Me.txtKc3.Name = "txtKc3"
           Me.txtKc3.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtKc3.Text = "="
           Me.txtKc3.Top = 7.30609!
           Me.txtKc3.Width = 0.1965278!
           '
           'txtKc4
           '
           Me.txtKc4.Height = 0.1965278!
           Me.txtKc4.Left = 3.398496!
           Me.txtKc4.Name = "txtKc4"
           Me.txtKc4.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtKc4.Text = "="
           Me.txtKc4.Top = 7.30609!
           Me.txtKc4.Width = 0.1965278!
           '
           'txtKc5
           '
           Me.txtKc5.Height = 0.1965278!
           Me.txtKc5.Left = 3.693635!
           Me.txtKc5.Name = "txtKc5"
           Me.txtKc5.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtKc5.Text = Nothing
           Me.txtKc5.Top = 7.30609!
           Me.txtKc5.Width = 0.1972222!
           '
           'txtKc6
           '
           Me.txtKc6.Height = 0.1965278!
           Me.txtKc6.Left = 0.09133612!
           Me.txtKc6.Name = "txtKc6"
           Me.txtKc6.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtKc6.Text = Nothing
           Me.txtKc6.Top = 7.30609!
           Me.txtKc6.Width = 0.1972222!
           '
           'txtKc7
           '
           Me.txtKc7.Height = 0.1965278!
           Me.txtKc7.Left = 4.283913!
           Me.txtKc7.Name = "txtKc7"
           Me.txtKc7.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtKc7.Text = Nothing
           Me.txtKc7.Top = 7.30609!
           Me.txtKc7.Width = 0.1972222!
           '
           'txtKc8
           '
           Me.txtKc8.Height = 0.1965278!
           Me.txtKc8.Left = 4.579746!
           Me.txtKc8.Name = "txtKc8"
           Me.txtKc8.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtKc8.Text = Nothing
           Me.txtKc8.Top = 7.30609!
           Me.txtKc8.Width = 0.1965278!
           '
           'txtKc9
           '
           Me.txtKc9.Height = 0.1965278!
           Me.txtKc9.Left = 4.874885!
           Me.txtKc9.Name = "txtKc9"
           Me.txtKc9.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtKc9.Text = Nothing
           Me.txtKc9.Top = 7.30609!
           Me.txtKc9.Width = 0.1965278!
           '
           'txtKc10
           '
           Me.txtKc10.Height = 0.1965278!
           Me.txtKc10.Left = 5.170023!
           Me.txtKc10.Name = "txtKc10"
           Me.txtKc10.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtKc10.Text = Nothing
           Me.txtKc10.Top = 7.30609!
           Me.txtKc10.Width = 0.1972222!
           '
           'txtVs1
           '
           Me.txtVs1.Height = 0.1965278!
           Me.txtVs1.Left = 4.283913!
           Me.txtVs1.Name = "txtVs1"
           Me.txtVs1.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtVs1.Text = Nothing
           Me.txtVs1.Top = 7.994979!
           Me.txtVs1.Width = 0.1972222!
           '
           'txtVs2
           '
           Me.txtVs2.Height = 0.1965278!
           Me.txtVs2.Left = 4.579746!
           Me.txtVs2.Name = "txtVs2"
           Me.txtVs2.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtVs2.Text = Nothing
           Me.txtVs2.Top = 7.994979!
           Me.txtVs2.Width = 0.1965278!
           '
           'txtVs3
           '
           Me.txtVs3.Height = 0.1965278!
           Me.txtVs3.Left = 4.874885!
           Me.txtVs3.Name = "txtVs3"
           Me.txtVs3.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtVs3.Text = Nothing
           Me.txtVs3.Top = 7.994979!
           Me.txtVs3.Width = 0.1965278!
           '
           'txtVs4
           '
           Me.txtVs4.Height = 0.1965278!
           Me.txtVs4.Left = 5.170023!
           Me.txtVs4.Name = "txtVs4"
           Me.txtVs4.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtVs4.Text = Nothing
           Me.txtVs4.Top = 7.994979!
           Me.txtVs4.Width = 0.1972222!
           '
           'txtVs5
           '
           Me.txtVs5.Height = 0.1965278!
           Me.txtVs5.Left = 5.465163!
           Me.txtVs5.Name = "txtVs5"
           Me.txtVs5.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtVs5.Text = Nothing
           Me.txtVs5.Top = 7.994979!
           Me.txtVs5.Width = 0.1972222!
           '
           'txtVs6
           '
           Me.txtVs6.Height = 0.1965278!
           Me.txtVs6.Left = 5.760302!
           Me.txtVs6.Name = "txtVs6"
           Me.txtVs6.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtVs6.Text = Nothing
           Me.txtVs6.Top = 7.994979!
           Me.txtVs6.Width = 0.1972222!
           '
           'txtVs7
           '
           Me.txtVs7.Height = 0.1965278!
           Me.txtVs7.Left = 6.056136!
           Me.txtVs7.Name = "txtVs7"
           Me.txtVs7.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtVs7.Text = Nothing
           Me.txtVs7.Top = 7.994979!
           Me.txtVs7.Width = 0.1965278!
           '
           'txtVs8
           '
           Me.txtVs8.Height = 0.1965278!
           Me.txtVs8.Left = 6.351273!
           Me.txtVs8.Name = "txtVs8"
           Me.txtVs8.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtVs8.Text = Nothing
           Me.txtVs8.Top = 7.994979!
           Me.txtVs8.Width = 0.1965278!
           '
           'txtVs9
           '
           Me.txtVs9.Height = 0.1965278!
           Me.txtVs9.Left = 6.646412!
           Me.txtVs9.Name = "txtVs9"
           Me.txtVs9.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtVs9.Text = Nothing
           Me.txtVs9.Top = 7.994979!
           Me.txtVs9.Width = 0.1972222!
           '
           'txtVs10
           '
           Me.txtVs10.Height = 0.1965278!
           Me.txtVs10.Left = 6.941551!
           Me.txtVs10.Name = "txtVs10"
           Me.txtVs10.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtVs10.Text = Nothing
           Me.txtVs10.Top = 7.994979!
           Me.txtVs10.Width = 0.1972222!
           '
           'txtJm1
           '
           Me.txtJm1.Height = 0.1965278!
           Me.txtJm1.Left = 2.217246!
           Me.txtJm1.Name = "txtJm1"
           Me.txtJm1.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtJm1.Text = Nothing
           Me.txtJm1.Top = 9.17623!
           Me.txtJm1.Width = 0.1972222!
           '
           'txtJm2
           '
           Me.txtJm2.Height = 0.1965278!
           Me.txtJm2.Left = 2.512385!
           Me.txtJm2.Name = "txtJm2"
           Me.txtJm2.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtJm2.Text = Nothing
           Me.txtJm2.Top = 9.17623!
           Me.txtJm2.Width = 0.1972222!
           '
           'txtJm3
           '
           Me.txtJm3.Height = 0.1965278!
           Me.txtJm3.Left = 2.808218!
           Me.txtJm3.Name = "txtJm3"
           Me.txtJm3.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtJm3.Text = Nothing
           Me.txtJm3.Top = 9.17623!
           Me.txtJm3.Width = 0.1965278!
           '
           'txtJm4
           '
           Me.txtJm4.Height = 0.1965278!
           Me.txtJm4.Left = 3.103357!
           Me.txtJm4.Name = "txtJm4"
           Me.txtJm4.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtJm4.Text = Nothing
           Me.txtJm4.Top = 9.17623!
           Me.txtJm4.Width = 0.1965278!
           '
           'txtJm5
           '
           Me.txtJm5.Height = 0.1965278!
           Me.txtJm5.Left = 3.398496!
           Me.txtJm5.Name = "txtJm5"
           Me.txtJm5.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtJm5.Text = Nothing
           Me.txtJm5.Top = 9.17623!
           Me.txtJm5.Width = 0.1965278!
           '
           'txtJm6
           '
           Me.txtJm6.Height = 0.1965278!
           Me.txtJm6.Left = 3.693635!
           Me.txtJm6.Name = "txtJm6"
           Me.txtJm6.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtJm6.Text = Nothing
           Me.txtJm6.Top = 9.17623!
           Me.txtJm6.Width = 0.1972222!
           '
           'txtJm7
           '
           Me.txtJm7.Height = 0.1965278!
           Me.txtJm7.Left = 0.09133612!
           Me.txtJm7.Name = "txtJm7"
           Me.txtJm7.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtJm7.Text = Nothing
           Me.txtJm7.Top = 9.17623!
           Me.txtJm7.Width = 0.1972222!
           '
           'txtJm8
           '
           Me.txtJm8.Height = 0.1965278!
           Me.txtJm8.Left = 4.283913!
           Me.txtJm8.Name = "txtJm8"
           Me.txtJm8.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtJm8.Text = Nothing
           Me.txtJm8.Top = 9.17623!
           Me.txtJm8.Width = 0.1972222!
           '
           'txtJm9
           '
           Me.txtJm9.Height = 0.1965278!
           Me.txtJm9.Left = 4.579746!
           Me.txtJm9.Name = "txtJm9"
           Me.txtJm9.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtJm9.Text = Nothing
           Me.txtJm9.Top = 9.17623!
           Me.txtJm9.Width = 0.1965278!
           '
           'txtJm10
           '
           Me.txtJm10.Height = 0.1965278!
           Me.txtJm10.Left = 4.874885!
           Me.txtJm10.Name = "txtJm10"
           Me.txtJm10.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtJm10.Text = Nothing
           Me.txtJm10.Top = 9.17623!
           Me.txtJm10.Width = 0.1965278!
           '
           'txtJm11
           '
           Me.txtJm11.Height = 0.1965278!
           Me.txtJm11.Left = 5.170023!
           Me.txtJm11.Name = "txtJm11"
           Me.txtJm11.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtJm11.Text = Nothing
           Me.txtJm11.Top = 9.17623!
           Me.txtJm11.Width = 0.1972222!
           '
           'txtJm12
           '
           Me.txtJm12.Height = 0.1965278!
           Me.txtJm12.Left = 5.465163!
           Me.txtJm12.Name = "txtJm12"
           Me.txtJm12.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtJm12.Text = Nothing
           Me.txtJm12.Top = 9.17623!
           Me.txtJm12.Width = 0.1972222!
           '
           'txtJm13
           '
           Me.txtJm13.Height = 0.1965278!
           Me.txtJm13.Left = 5.760302!
           Me.txtJm13.Name = "txtJm13"
           Me.txtJm13.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtJm13.Text = Nothing
           Me.txtJm13.Top = 9.17623!
           Me.txtJm13.Width = 0.1972222!
           '
           'txtJm14
           '
           Me.txtJm14.Height = 0.1965278!
           Me.txtJm14.Left = 6.056136!
           Me.txtJm14.Name = "txtJm14"
           Me.txtJm14.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtJm14.Text = Nothing
           Me.txtJm14.Top = 9.17623!
           Me.txtJm14.Width = 0.1965278!
           '
           'txtJm15
           '
           Me.txtJm15.Height = 0.1965278!
           Me.txtJm15.Left = 6.351273!
           Me.txtJm15.Name = "txtJm15"
           Me.txtJm15.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtJm15.Text = Nothing
           Me.txtJm15.Top = 9.17623!
           Me.txtJm15.Width = 0.1965278!
           '
           'txtJm16
           '
           Me.txtJm16.Height = 0.1965278!
           Me.txtJm16.Left = 6.646412!
           Me.txtJm16.Name = "txtJm16"
           Me.txtJm16.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtJm16.Text = Nothing
           Me.txtJm16.Top = 9.17623!
           Me.txtJm16.Width = 0.1972222!
           '
           'txtJm17
           '
           Me.txtJm17.Height = 0.1965278!
           Me.txtJm17.Left = 6.941551!
           Me.txtJm17.Name = "txtJm17"
           Me.txtJm17.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtJm17.Text = Nothing
           Me.txtJm17.Top = 9.17623!
           Me.txtJm17.Width = 0.1972222!
           '
           'txtPr1
           '
           Me.txtPr1.Height = 0.1965278!
           Me.txtPr1.Left = 2.217246!
           Me.txtPr1.Name = "txtPr1"
           Me.txtPr1.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtPr1.Text = Nothing
           Me.txtPr1.Top = 9.471369!
           Me.txtPr1.Width = 0.1972222!
           '
           'txtPr2
           '
           Me.txtPr2.Height = 0.1965278!
           Me.txtPr2.Left = 2.512385!
           Me.txtPr2.Name = "txtPr2"
           Me.txtPr2.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtPr2.Text = Nothing
           Me.txtPr2.Top = 9.471369!
           Me.txtPr2.Width = 0.1972222!
           '
           'txtPr3
           '
           Me.txtPr3.Height = 0.1965278!
           Me.txtPr3.Left = 2.808218!
           Me.txtPr3.Name = "txtPr3"
           Me.txtPr3.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtPr3.Text = Nothing
           Me.txtPr3.Top = 9.471369!
           Me.txtPr3.Width = 0.1965278!
           '
           'txtPr4
           '
           Me.txtPr4.Height = 0.1965278!
           Me.txtPr4.Left = 3.103357!
           Me.txtPr4.Name = "txtPr4"
           Me.txtPr4.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtPr4.Text = Nothing
           Me.txtPr4.Top = 9.471369!
           Me.txtPr4.Width = 0.1965278!
           '
           'txtPr5
           '
           Me.txtPr5.Height = 0.1965278!
           Me.txtPr5.Left = 3.398496!
           Me.txtPr5.Name = "txtPr5"
           Me.txtPr5.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtPr5.Text = Nothing
           Me.txtPr5.Top = 9.471369!
           Me.txtPr5.Width = 0.1965278!
           '
           'txtPr6
           '
           Me.txtPr6.Height = 0.1965278!
           Me.txtPr6.Left = 3.693635!
           Me.txtPr6.Name = "txtPr6"
           Me.txtPr6.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtPr6.Text = Nothing
           Me.txtPr6.Top = 9.471369!
           Me.txtPr6.Width = 0.1972222!
           '
           'txtPr7
           '
           Me.txtPr7.Height = 0.1965278!
           Me.txtPr7.Left = 0.09133612!
           Me.txtPr7.Name = "txtPr7"
           Me.txtPr7.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtPr7.Text = Nothing
           Me.txtPr7.Top = 9.471369!
           Me.txtPr7.Width = 0.1972222!
           '
           'txtPr8
           '
           Me.txtPr8.Height = 0.1965278!
           Me.txtPr8.Left = 4.283913!
           Me.txtPr8.Name = "txtPr8"
           Me.txtPr8.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtPr8.Text = Nothing
           Me.txtPr8.Top = 9.471369!
           Me.txtPr8.Width = 0.1972222!
           '
           'txtPr9
           '
           Me.txtPr9.Height = 0.1965278!
           Me.txtPr9.Left = 4.579746!
           Me.txtPr9.Name = "txtPr9"
           Me.txtPr9.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtPr9.Text = Nothing
           Me.txtPr9.Top = 9.471369!
           Me.txtPr9.Width = 0.1965278!
           '
           'txtPr10
           '
           Me.txtPr10.Height = 0.1965278!
           Me.txtPr10.Left = 4.874885!
           Me.txtPr10.Name = "txtPr10"
           Me.txtPr10.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtPr10.Text = Nothing
           Me.txtPr10.Top = 9.471369!
           Me.txtPr10.Width = 0.1965278!
           '
           'txtPr11
           '
           Me.txtPr11.Height = 0.1965278!
           Me.txtPr11.Left = 5.170023!
           Me.txtPr11.Name = "txtPr11"
           Me.txtPr11.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtPr11.Text = Nothing
           Me.txtPr11.Top = 9.471369!
           Me.txtPr11.Width = 0.1972222!
           '
           'txtPr12
           '
           Me.txtPr12.Height = 0.1965278!
           Me.txtPr12.Left = 5.465163!
           Me.txtPr12.Name = "txtPr12"
           Me.txtPr12.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtPr12.Text = Nothing
           Me.txtPr12.Top = 9.471369!
           Me.txtPr12.Width = 0.1972222!
           '
           'txtPr13
           '
           Me.txtPr13.Height = 0.1965278!
           Me.txtPr13.Left = 5.760302!
           Me.txtPr13.Name = "txtPr13"
           Me.txtPr13.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtPr13.Text = Nothing
           Me.txtPr13.Top = 9.471369!
           Me.txtPr13.Width = 0.1972222!
           '
           'txtPr14
           '
           Me.txtPr14.Height = 0.1965278!
           Me.txtPr14.Left = 6.056136!
           Me.txtPr14.Name = "txtPr14"
           Me.txtPr14.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtPr14.Text = Nothing
           Me.txtPr14.Top = 9.471369!
           Me.txtPr14.Width = 0.1965278!
           '
           'txtPr15
           '
           Me.txtPr15.Height = 0.1965278!
           Me.txtPr15.Left = 6.351273!
           Me.txtPr15.Name = "txtPr15"
           Me.txtPr15.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtPr15.Text = Nothing
           Me.txtPr15.Top = 9.471369!
           Me.txtPr15.Width = 0.1965278!
           '
           'txtPr16
           '
           Me.txtPr16.Height = 0.1965278!
           Me.txtPr16.Left = 6.646412!
           Me.txtPr16.Name = "txtPr16"
           Me.txtPr16.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtPr16.Text = Nothing
           Me.txtPr16.Top = 9.471369!
           Me.txtPr16.Width = 0.1972222!
           '
           'txtPr17
           '
           Me.txtPr17.Height = 0.1965278!
           Me.txtPr17.Left = 6.941551!
           Me.txtPr17.Name = "txtPr17"
           Me.txtPr17.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtPr17.Text = Nothing
           Me.txtPr17.Top = 9.471369!
           Me.txtPr17.Width = 0.1972222!
           '
           'txtUl1
           '
           Me.txtUl1.Height = 0.1972222!
           Me.txtUl1.Left = 2.217246!
           Me.txtUl1.Name = "txtUl1"
           Me.txtUl1.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUl1.Text = Nothing
           Me.txtUl1.Top = 9.766507!
           Me.txtUl1.Width = 0.1972222!
           '
           'txtUl2
           '
           Me.txtUl2.Height = 0.1972222!
           Me.txtUl2.Left = 2.512385!
           Me.txtUl2.Name = "txtUl2"
           Me.txtUl2.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUl2.Text = Nothing
           Me.txtUl2.Top = 9.766507!
           Me.txtUl2.Width = 0.1972222!
           '
           'txtUl3
           '
           Me.txtUl3.Height = 0.1972222!
           Me.txtUl3.Left = 2.808218!
           Me.txtUl3.Name = "txtUl3"
           Me.txtUl3.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUl3.Text = Nothing
           Me.txtUl3.Top = 9.766507!
           Me.txtUl3.Width = 0.1965278!
           '
           'txtUl4
           '
           Me.txtUl4.Height = 0.1972222!
           Me.txtUl4.Left = 3.103357!
           Me.txtUl4.Name = "txtUl4"
           Me.txtUl4.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUl4.Text = Nothing
           Me.txtUl4.Top = 9.766507!
           Me.txtUl4.Width = 0.1965278!
           '
           'txtUl5
           '
           Me.txtUl5.Height = 0.1972222!
           Me.txtUl5.Left = 3.398496!
           Me.txtUl5.Name = "txtUl5"
           Me.txtUl5.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUl5.Text = Nothing
           Me.txtUl5.Top = 9.766507!
           Me.txtUl5.Width = 0.1965278!
           '
           'txtUl6
           '
           Me.txtUl6.Height = 0.1972222!
           Me.txtUl6.Left = 3.693635!
           Me.txtUl6.Name = "txtUl6"
           Me.txtUl6.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUl6.Text = Nothing
           Me.txtUl6.Top = 9.766507!
           Me.txtUl6.Width = 0.1972222!
           '
           'txtUl7
           '
           Me.txtUl7.Height = 0.1972222!
           Me.txtUl7.Left = 0.09133612!
           Me.txtUl7.Name = "txtUl7"
           Me.txtUl7.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUl7.Text = Nothing
           Me.txtUl7.Top = 9.766507!
           Me.txtUl7.Width = 0.1972222!
           '
           'txtUl8
           '
           Me.txtUl8.Height = 0.1972222!
           Me.txtUl8.Left = 4.283913!
           Me.txtUl8.Name = "txtUl8"
           Me.txtUl8.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUl8.Text = Nothing
           Me.txtUl8.Top = 9.766507!
           Me.txtUl8.Width = 0.1972222!
           '
           'txtUl9
           '
           Me.txtUl9.Height = 0.1972222!
           Me.txtUl9.Left = 4.579746!
           Me.txtUl9.Name = "txtUl9"
           Me.txtUl9.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUl9.Text = Nothing
           Me.txtUl9.Top = 9.766507!
           Me.txtUl9.Width = 0.1965278!
           '
           'txtUl10
           '
           Me.txtUl10.Height = 0.1972222!
           Me.txtUl10.Left = 4.874885!
           Me.txtUl10.Name = "txtUl10"
           Me.txtUl10.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUl10.Text = Nothing
           Me.txtUl10.Top = 9.766507!
           Me.txtUl10.Width = 0.1965278!
           '
           'txtUl11
           '
           Me.txtUl11.Height = 0.1972222!
           Me.txtUl11.Left = 5.170023!
           Me.txtUl11.Name = "txtUl11"
           Me.txtUl11.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUl11.Text = Nothing
           Me.txtUl11.Top = 9.766507!
           Me.txtUl11.Width = 0.1972222!
           '
           'txtUl12
           '
           Me.txtUl12.Height = 0.1972222!
           Me.txtUl12.Left = 5.465163!
           Me.txtUl12.Name = "txtUl12"
           Me.txtUl12.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUl12.Text = Nothing
           Me.txtUl12.Top = 9.766507!
           Me.txtUl12.Width = 0.1972222!
           '
           'txtUl13
           '
           Me.txtUl13.Height = 0.1972222!
           Me.txtUl13.Left = 5.760302!
           Me.txtUl13.Name = "txtUl13"
           Me.txtUl13.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUl13.Text = Nothing
           Me.txtUl13.Top = 9.766507!
           Me.txtUl13.Width = 0.1972222!
           '
           'txtUl14
           '
           Me.txtUl14.Height = 0.1972222!
           Me.txtUl14.Left = 6.056136!
           Me.txtUl14.Name = "txtUl14"
           Me.txtUl14.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUl14.Text = Nothing
           Me.txtUl14.Top = 9.766507!
           Me.txtUl14.Width = 0.1965278!
           '
           'txtUl15
           '
           Me.txtUl15.Height = 0.1972222!
           Me.txtUl15.Left = 6.351273!
           Me.txtUl15.Name = "txtUl15"
           Me.txtUl15.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUl15.Text = Nothing
           Me.txtUl15.Top = 9.766507!
           Me.txtUl15.Width = 0.1965278!
           '
           'txtUl16
           '
           Me.txtUl16.Height = 0.1972222!
           Me.txtUl16.Left = 6.646412!
           Me.txtUl16.Name = "txtUl16"
           Me.txtUl16.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUl16.Text = Nothing
           Me.txtUl16.Top = 9.766507!
           Me.txtUl16.Width = 0.1972222!
           '
           'txtUl17
           '
           Me.txtUl17.Height = 0.1972222!
           Me.txtUl17.Left = 6.941551!
           Me.txtUl17.Name = "txtUl17"
           Me.txtUl17.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUl17.Text = Nothing
           Me.txtUl17.Top = 9.766507!
           Me.txtUl17.Width = 0.1972222!
           '
           'txtPs1
           '
           Me.txtPs1.Height = 0.1972222!
           Me.txtPs1.Left = 2.217246!
           Me.txtPs1.Name = "txtPs1"
           Me.txtPs1.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtPs1.Text = Nothing
           Me.txtPs1.Top = 10.06165!
           Me.txtPs1.Width = 0.1972222!
           '
           'txtPs2
           '
           Me.txtPs2.Height = 0.1972222!
           Me.txtPs2.Left = 2.512385!
           Me.txtPs2.Name = "txtPs2"
           Me.txtPs2.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtPs2.Text = Nothing
           Me.txtPs2.Top = 10.06165!
           Me.txtPs2.Width = 0.1972222!
           '
           'txtPs3
           '
           Me.txtPs3.Height = 0.1972222!
           Me.txtPs3.Left = 2.808218!
           Me.txtPs3.Name = "txtPs3"
           Me.txtPs3.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtPs3.Text = Nothing
           Me.txtPs3.Top = 10.06165!
           Me.txtPs3.Width = 0.1965278!
           '
           'txtPs4
           '
           Me.txtPs4.Height = 0.1972222!
           Me.txtPs4.Left = 3.103357!
           Me.txtPs4.Name = "txtPs4"
           Me.txtPs4.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtPs4.Text = Nothing
           Me.txtPs4.Top = 10.06165!
           Me.txtPs4.Width = 0.1965278!
           '
           'txtPs5
           '
           Me.txtPs5.Height = 0.1972222!
           Me.txtPs5.Left = 3.398496!
           Me.txtPs5.Name = "txtPs5"
           Me.txtPs5.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtPs5.Text = Nothing
           Me.txtPs5.Top = 10.06165!
           Me.txtPs5.Width = 0.1965278!
           '
           'txtMe1
           '
           Me.txtMe1.Height = 0.1972222!
           Me.txtMe1.Left = 2.217246!
           Me.txtMe1.Name = "txtMe1"
           Me.txtMe1.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtMe1.Text = Nothing
           Me.txtMe1.Top = 10.35678!
           Me.txtMe1.Width = 0.1972222!
           '
           'txtMe2
           '
           Me.txtMe2.Height = 0.1972222!
           Me.txtMe2.Left = 2.512385!
           Me.txtMe2.Name = "txtMe2"
           Me.txtMe2.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtMe2.Text = Nothing
           Me.txtMe2.Top = 10.35678!
           Me.txtMe2.Width = 0.1972222!
           '
           'txtMe3
           '
           Me.txtMe3.Height = 0.1972222!
           Me.txtMe3.Left = 2.808218!
           Me.txtMe3.Name = "txtMe3"
           Me.txtMe3.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtMe3.Text = Nothing
           Me.txtMe3.Top = 10.35678!
           Me.txtMe3.Width = 0.1965278!
           '
           'txtMe4
           '
           Me.txtMe4.Height = 0.1972222!
           Me.txtMe4.Left = 3.103357!
           Me.txtMe4.Name = "txtMe4"
           Me.txtMe4.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtMe4.Text = Nothing
           Me.txtMe4.Top = 10.35678!
           Me.txtMe4.Width = 0.1965278!
           '
           'txtMe5
           '
           Me.txtMe5.Height = 0.1972222!
           Me.txtMe5.Left = 3.398496!
           Me.txtMe5.Name = "txtMe5"
           Me.txtMe5.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtMe5.Text = Nothing
           Me.txtMe5.Top = 10.35678!
           Me.txtMe5.Width = 0.1965278!
           '
           'txtMe6
           '
           Me.txtMe6.Height = 0.1972222!
           Me.txtMe6.Left = 3.693635!
           Me.txtMe6.Name = "txtMe6"
           Me.txtMe6.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtMe6.Text = Nothing
           Me.txtMe6.Top = 10.35678!
           Me.txtMe6.Width = 0.1972222!
           '
           'txtMe7
           '
           Me.txtMe7.Height = 0.1972222!
           Me.txtMe7.Left = 0.09133612!
           Me.txtMe7.Name = "txtMe7"
           Me.txtMe7.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtMe7.Text = Nothing
           Me.txtMe7.Top = 10.35678!
           Me.txtMe7.Width = 0.1972222!
           '
           'txtMe8
           '
           Me.txtMe8.Height = 0.1972222!
           Me.txtMe8.Left = 4.283913!
           Me.txtMe8.Name = "txtMe8"
           Me.txtMe8.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtMe8.Text = Nothing
           Me.txtMe8.Top = 10.35678!
           Me.txtMe8.Width = 0.1972222!
           '
           'txtMe9
           '
           Me.txtMe9.Height = 0.1972222!
           Me.txtMe9.Left = 4.579746!
           Me.txtMe9.Name = "txtMe9"
           Me.txtMe9.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtMe9.Text = Nothing
           Me.txtMe9.Top = 10.35678!
           Me.txtMe9.Width = 0.1965278!
           '
           'txtMe10
           '
           Me.txtMe10.Height = 0.1972222!
           Me.txtMe10.Left = 4.874885!
           Me.txtMe10.Name = "txtMe10"
           Me.txtMe10.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtMe10.Text = Nothing
           Me.txtMe10.Top = 10.35678!
           Me.txtMe10.Width = 0.1965278!
           '
           'txtMe11
           '
           Me.txtMe11.Height = 0.1972222!
           Me.txtMe11.Left = 5.170023!
           Me.txtMe11.Name = "txtMe11"
           Me.txtMe11.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtMe11.Text = Nothing
           Me.txtMe11.Top = 10.35678!
           Me.txtMe11.Width = 0.1972222!
           '
           'txtMe12
           '
           Me.txtMe12.Height = 0.1972222!
           Me.txtMe12.Left = 5.465163!
           Me.txtMe12.Name = "txtMe12"
           Me.txtMe12.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtMe12.Text = Nothing
           Me.txtMe12.Top = 10.35678!
           Me.txtMe12.Width = 0.1972222!
           '
           'txtMe13
           '
           Me.txtMe13.Height = 0.1972222!
           Me.txtMe13.Left = 5.760302!
           Me.txtMe13.Name = "txtMe13"
           Me.txtMe13.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtMe13.Text = Nothing
           Me.txtMe13.Top = 10.35678!
           Me.txtMe13.Width = 0.1972222!
           '
           'txtMe14
           '
           Me.txtMe14.Height = 0.1972222!
           Me.txtMe14.Left = 6.056136!
           Me.txtMe14.Name = "txtMe14"
           Me.txtMe14.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtMe14.Text = Nothing
           Me.txtMe14.Top = 10.35678!
           Me.txtMe14.Width = 0.1965278!
           '
           'txtMe15
           '
           Me.txtMe15.Height = 0.1972222!
           Me.txtMe15.Left = 6.351273!
           Me.txtMe15.Name = "txtMe15"
           Me.txtMe15.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtMe15.Text = Nothing
           Me.txtMe15.Top = 10.35678!
           Me.txtMe15.Width = 0.1965278!
           '
           'txtMe16
           '
           Me.txtMe16.Height = 0.1972222!
           Me.txtMe16.Left = 6.646412!
           Me.txtMe16.Name = "txtMe16"
           Me.txtMe16.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtMe16.Text = Nothing
           Me.txtMe16.Top = 10.35678!
           Me.txtMe16.Width = 0.1972222!
           '
           'txtMe17
           '
           Me.txtMe17.Height = 0.1972222!
           Me.txtMe17.Left = 6.941551!
           Me.txtMe17.Name = "txtMe17"
           Me.txtMe17.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtMe17.Text = Nothing
           Me.txtMe17.Top = 10.35678!
           Me.txtMe17.Width = 0.1972222!
           '
           'txtUcel
           '
           Me.txtUcel.CanGrow = False
           Me.txtUcel.Height = 0.1968504!
           Me.txtUcel.Left = 0.05196809!
           Me.txtUcel.Name = "txtUcel"
           Me.txtUcel.Style = "font-family: 'OCR B ZAJIC'; font-size: 9pt; text-align: right"
           Me.txtUcel.Text = Nothing
           Me.txtUcel.Top = 7.30609!
           Me.txtUcel.Width = 2.283465!
           '
           'txtSs1
           '
           Me.txtSs1.Height = 0.1972222!
           Me.txtSs1.Left = 4.283913!
           Me.txtSs1.Name = "txtSs1"
           Me.txtSs1.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtSs1.Text = Nothing
           Me.txtSs1.Top = 8.290118!
           Me.txtSs1.Width = 0.1972222!
           '
           'txtSs2
           '
           Me.txtSs2.Height = 0.1972222!
           Me.txtSs2.Left = 4.579746!
           Me.txtSs2.Name = "txtSs2"
           Me.txtSs2.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtSs2.Text = Nothing
           Me.txtSs2.Top = 8.290118!
           Me.txtSs2.Width = 0.1965278!
           '
           'txtSs3
           '
           Me.txtSs3.Height = 0.1972222!
           Me.txtSs3.Left = 4.874885!
           Me.txtSs3.Name = "txtSs3"
           Me.txtSs3.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtSs3.Text = Nothing
           Me.txtSs3.Top = 8.290118!
           Me.txtSs3.Width = 0.1965278!
           '
           'txtSs4
           '
           Me.txtSs4.Height = 0.1972222!
           Me.txtSs4.Left = 5.170023!
           Me.txtSs4.Name = "txtSs4"
           Me.txtSs4.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtSs4.Text = Nothing
           Me.txtSs4.Top = 8.290118!
           Me.txtSs4.Width = 0.1972222!
           '
           'txtSs5
           '
           Me.txtSs5.Height = 0.1972222!
           Me.txtSs5.Left = 5.465163!
           Me.txtSs5.Name = "txtSs5"
           Me.txtSs5.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtSs5.Text = Nothing
           Me.txtSs5.Top = 8.290118!
           Me.txtSs5.Width = 0.1972222!
           '
           'txtSs6
           '
           Me.txtSs6.Height = 0.1972222!
           Me.txtSs6.Left = 5.760302!
           Me.txtSs6.Name = "txtSs6"
           Me.txtSs6.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtSs6.Text = Nothing
           Me.txtSs6.Top = 8.290118!
           Me.txtSs6.Width = 0.1972222!
           '
           'txtSs7
           '
           Me.txtSs7.Height = 0.1972222!
           Me.txtSs7.Left = 6.056136!
           Me.txtSs7.Name = "txtSs7"
           Me.txtSs7.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtSs7.Text = Nothing
           Me.txtSs7.Top = 8.290118!
           Me.txtSs7.Width = 0.1965278!
           '
           'txtSs8
           '
           Me.txtSs8.Height = 0.1972222!
           Me.txtSs8.Left = 6.351273!
           Me.txtSs8.Name = "txtSs8"
           Me.txtSs8.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtSs8.Text = Nothing
           Me.txtSs8.Top = 8.290118!
           Me.txtSs8.Width = 0.1965278!
           '
           'txtSs9
           '
           Me.txtSs9.Height = 0.1972222!
           Me.txtSs9.Left = 6.646412!
           Me.txtSs9.Name = "txtSs9"
           Me.txtSs9.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtSs9.Text = Nothing
           Me.txtSs9.Top = 8.290118!
           Me.txtSs9.Width = 0.1972222!
           '
           'txtSs10
           '
           Me.txtSs10.Height = 0.1972222!
           Me.txtSs10.Left = 6.941551!
           Me.txtSs10.Name = "txtSs10"
           Me.txtSs10.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtSs10.Text = Nothing
           Me.txtSs10.Top = 8.290118!
           Me.txtSs10.Width = 0.1972222!
           '
           'txtUcet7
           '
           Me.txtUcet7.Height = 0.1965278!
           Me.txtUcet7.Left = 4.283913!
           Me.txtUcet7.Name = "txtUcet7"
           Me.txtUcet7.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUcet7.Text = Nothing
           Me.txtUcet7.Top = 7.699841!
           Me.txtUcet7.Width = 0.1972222!
           '
           'txtUcet8
           '
           Me.txtUcet8.Height = 0.1965278!
           Me.txtUcet8.Left = 4.579746!
           Me.txtUcet8.Name = "txtUcet8"
           Me.txtUcet8.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUcet8.Text = Nothing
           Me.txtUcet8.Top = 7.699841!
           Me.txtUcet8.Width = 0.1965278!
           '
           'txtUcet9
           '
           Me.txtUcet9.Height = 0.1965278!
           Me.txtUcet9.Left = 4.874885!
           Me.txtUcet9.Name = "txtUcet9"
           Me.txtUcet9.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUcet9.Text = Nothing
           Me.txtUcet9.Top = 7.699841!
           Me.txtUcet9.Width = 0.1965278!
           '
           'txtUcet10
           '
           Me.txtUcet10.Height = 0.1965278!
           Me.txtUcet10.Left = 5.170023!
           Me.txtUcet10.Name = "txtUcet10"
           Me.txtUcet10.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUcet10.Text = Nothing
           Me.txtUcet10.Top = 7.699841!
           Me.txtUcet10.Width = 0.1972222!
           '
           'txtUcet11
           '
           Me.txtUcet11.Height = 0.1965278!
           Me.txtUcet11.Left = 5.465163!
           Me.txtUcet11.Name = "txtUcet11"
           Me.txtUcet11.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUcet11.Text = Nothing
           Me.txtUcet11.Top = 7.699841!
           Me.txtUcet11.Width = 0.1972222!
           '
           'txtUcet12
           '
           Me.txtUcet12.Height = 0.1965278!
           Me.txtUcet12.Left = 5.760302!
           Me.txtUcet12.Name = "txtUcet12"
           Me.txtUcet12.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUcet12.Text = Nothing
           Me.txtUcet12.Top = 7.699841!
           Me.txtUcet12.Width = 0.1972222!
           '
           'txtUcet13
           '
           Me.txtUcet13.Height = 0.1965278!
           Me.txtUcet13.Left = 6.056136!
           Me.txtUcet13.Name = "txtUcet13"
           Me.txtUcet13.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUcet13.Text = Nothing
           Me.txtUcet13.Top = 7.699841!
           Me.txtUcet13.Width = 0.1965278!
           '
           'txtUcet14
           '
           Me.txtUcet14.Height = 0.1965278!
           Me.txtUcet14.Left = 6.351273!
           Me.txtUcet14.Name = "txtUcet14"
           Me.txtUcet14.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUcet14.Text = Nothing
           Me.txtUcet14.Top = 7.699841!
           Me.txtUcet14.Width = 0.1965278!
           '
           'txtUcet15
           '
           Me.txtUcet15.Height = 0.1965278!
           Me.txtUcet15.Left = 6.646412!
           Me.txtUcet15.Name = "txtUcet15"
           Me.txtUcet15.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUcet15.Text = Nothing
           Me.txtUcet15.Top = 7.699841!
           Me.txtUcet15.Width = 0.1972222!
           '
           'txtUcet16
           '
           Me.txtUcet16.Height = 0.1965278!
           Me.txtUcet16.Left = 6.941551!
           Me.txtUcet16.Name = "txtUcet16"
           Me.txtUcet16.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUcet16.Text = Nothing
           Me.txtUcet16.Top = 7.699841!
           Me.txtUcet16.Width = 0.1972222!
           '
           'txtUcet1
           '
           Me.txtUcet1.Height = 0.1965278!
           Me.txtUcet1.Left = 2.512385!
           Me.txtUcet1.Name = "txtUcet1"
           Me.txtUcet1.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUcet1.Text = Nothing
           Me.txtUcet1.Top = 7.699841!
           Me.txtUcet1.Width = 0.1972222!
           '
           'txtUcet2
           '
           Me.txtUcet2.Height = 0.1965278!
           Me.txtUcet2.Left = 2.808218!
           Me.txtUcet2.Name = "txtUcet2"
           Me.txtUcet2.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUcet2.Text = Nothing
           Me.txtUcet2.Top = 7.699841!
           Me.txtUcet2.Width = 0.1965278!
           '
           'txtUcet3
           '
           Me.txtUcet3.Height = 0.1965278!
           Me.txtUcet3.Left = 3.103357!
           Me.txtUcet3.Name = "txtUcet3"
           Me.txtUcet3.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUcet3.Text = Nothing
           Me.txtUcet3.Top = 7.699841!
           Me.txtUcet3.Width = 0.1965278!
           '
           'txtUcet4
           '
           Me.txtUcet4.Height = 0.1965278!
           Me.txtUcet4.Left = 3.398496!
           Me.txtUcet4.Name = "txtUcet4"
           Me.txtUcet4.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUcet4.Text = Nothing
           Me.txtUcet4.Top = 7.699841!
           Me.txtUcet4.Width = 0.1965278!
           '
           'txtUcet5
           '
           Me.txtUcet5.Height = 0.1965278!
           Me.txtUcet5.Left = 3.693635!
           Me.txtUcet5.Name = "txtUcet5"
           Me.txtUcet5.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUcet5.Text = Nothing
           Me.txtUcet5.Top = 7.699841!
           Me.txtUcet5.Width = 0.1972222!
           '
           'txtUcet6
           '
           Me.txtUcet6.Height = 0.1965278!
           Me.txtUcet6.Left = 0.09133612!
           Me.txtUcet6.Name = "txtUcet6"
           Me.txtUcet6.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtUcet6.Text = Nothing
           Me.txtUcet6.Top = 7.699841!
           Me.txtUcet6.Width = 0.1972222!
           '
           'txtKod1
           '
           Me.txtKod1.Height = 0.1965278!
           Me.txtKod1.Left = 2.512385!
           Me.txtKod1.Name = "txtKod1"
           Me.txtKod1.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtKod1.Text = Nothing
           Me.txtKod1.Top = 7.994979!
           Me.txtKod1.Width = 0.1972222!
           '
           'txtKod2
           '
           Me.txtKod2.Height = 0.1965278!
           Me.txtKod2.Left = 2.808218!
           Me.txtKod2.Name = "txtKod2"
           Me.txtKod2.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtKod2.Text = Nothing
           Me.txtKod2.Top = 7.994979!
           Me.txtKod2.Width = 0.1965278!
           '
           'txtKod3
           '
           Me.txtKod3.Height = 0.1965278!
           Me.txtKod3.Left = 3.103357!
           Me.txtKod3.Name = "txtKod3"
           Me.txtKod3.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtKod3.Text = Nothing
           Me.txtKod3.Top = 7.994979!
           Me.txtKod3.Width = 0.1965278!
           '
           'txtKod4
           '
           Me.txtKod4.Height = 0.1965278!
           Me.txtKod4.Left = 3.398496!
           Me.txtKod4.Name = "txtKod4"
           Me.txtKod4.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtKod4.Text = Nothing
           Me.txtKod4.Top = 7.994979!
           Me.txtKod4.Width = 0.1965278!
           '
           'txtAdresaL1
           '
           Me.txtAdresaL1.CanGrow = False
           Me.txtAdresaL1.DataField = "PRAJM"
           Me.txtAdresaL1.Height = 0.1965278!
           Me.txtAdresaL1.Left = 0.05196809!
           Me.txtAdresaL1.Name = "txtAdresaL1"
           Me.txtAdresaL1.Style = "font-family: Arial Narrow; font-size: 9.75pt; text-align: left; ddo-char-set: 1"
           Me.txtAdresaL1.Text = Nothing
           Me.txtAdresaL1.Top = 8.683868!
           Me.txtAdresaL1.Width = 1.476389!
           '
           'txtAdresaL2
           '
           Me.txtAdresaL2.CanGrow = False
           Me.txtAdresaL2.DataField = "PRAJM"
           Me.txtAdresaL2.Height = 0.1964567!
           Me.txtAdresaL2.Left = 0.05196809!
           Me.txtAdresaL2.Name = "txtAdresaL2"
           Me.txtAdresaL2.Style = "font-family: Arial Narrow; font-size: 9.75pt; text-align: left; ddo-char-set: 1"
           Me.txtAdresaL2.Text = Nothing
           Me.txtAdresaL2.Top = 8.880396!
           Me.txtAdresaL2.Width = 1.476378!
           '
           'txtAdresaL3
           '
           Me.txtAdresaL3.CanGrow = False
           Me.txtAdresaL3.DataField = "PRAJM"
           Me.txtAdresaL3.Height = 0.1965278!
           Me.txtAdresaL3.Left = 0.05196809!
           Me.txtAdresaL3.Name = "txtAdresaL3"
           Me.txtAdresaL3.Style = "font-family: Arial Narrow; font-size: 9.75pt; text-align: left; ddo-char-set: 1"
           Me.txtAdresaL3.Text = Nothing
           Me.txtAdresaL3.Top = 9.077619!
           Me.txtAdresaL3.Width = 1.476389!
           '
           'txtAdresaP1
           '
           Me.txtAdresaP1.CanGrow = False
           Me.txtAdresaP1.DataField = "PRAJM"
           Me.txtAdresaP1.Height = 0.1965278!
           Me.txtAdresaP1.Left = 1.724885!
           Me.txtAdresaP1.Name = "txtAdresaP1"
           Me.txtAdresaP1.Style = "font-family: Arial Narrow; font-size: 9.75pt; text-align: left; ddo-char-set: 1"
           Me.txtAdresaP1.Text = Nothing
           Me.txtAdresaP1.Top = 8.388729!
           Me.txtAdresaP1.Width = 1.476389!
           '
           'txtAdresaP2
           '
           Me.txtAdresaP2.CanGrow = False
           Me.txtAdresaP2.DataField = "PRAJM"
           Me.txtAdresaP2.Height = 0.1964567!
           Me.txtAdresaP2.Left = 1.724885!
           Me.txtAdresaP2.Name = "txtAdresaP2"
           Me.txtAdresaP2.Style = "font-family: Arial Narrow; font-size: 9.75pt; text-align: left; ddo-char-set: 1"
           Me.txtAdresaP2.Text = Nothing
           Me.txtAdresaP2.Top = 8.585258!
           Me.txtAdresaP2.Width = 1.476378!
           '
           'txtAdresaP3
           '
           Me.txtAdresaP3.CanGrow = False
           Me.txtAdresaP3.DataField = "PRAJM"
           Me.txtAdresaP3.Height = 0.1965278!
           Me.txtAdresaP3.Left = 1.724885!
           Me.txtAdresaP3.Name = "txtAdresaP3"
           Me.txtAdresaP3.Style = "font-family: Arial Narrow; font-size: 9.75pt; text-align: left; ddo-char-set: 1"
           Me.txtAdresaP3.Text = Nothing
           Me.txtAdresaP3.Top = 8.782479!
           Me.txtAdresaP3.Width = 1.476389!
           '
           'txtxUcet
           '
           Me.txtxUcet.DataField = "PRAJM"
           Me.txtxUcet.Height = 0.1972222!
           Me.txtxUcet.Left = 0.05196809!
           Me.txtxUcet.Name = "txtxUcet"
           Me.txtxUcet.Style = "font-family: 'OCR B ZAJIC'; font-size: 9pt; text-align: left"
           Me.txtxUcet.Text = Nothing
           Me.txtxUcet.Top = 9.372757!
           Me.txtxUcet.Width = 1.476389!
           '
           'txtxSS
           '
           Me.txtxSS.Height = 0.1972222!
           Me.txtxSS.Left = 0.05196809!
           Me.txtxSS.Name = "txtxSS"
           Me.txtxSS.Style = "font-family: 'OCR B ZAJIC'; font-size: 9pt; text-align: left"
           Me.txtxSS.Text = Nothing
           Me.txtxSS.Top = 9.766507!
           Me.txtxSS.Width = 1.476389!
           '
           'txtTRKOD1
           '
           Me.txtTRKOD1.Height = 0.1965278!
           Me.txtTRKOD1.Left = 6.646457!
           Me.txtTRKOD1.Name = "txtTRKOD1"
           Me.txtTRKOD1.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtTRKOD1.Text = Nothing
           Me.txtTRKOD1.Top = 7.305904!
           Me.txtTRKOD1.Width = 0.1972222!
           '
           'txtTRKOD2
           '
           Me.txtTRKOD2.Height = 0.1965278!
           Me.txtTRKOD2.Left = 6.941732!
           Me.txtTRKOD2.Name = "txtTRKOD2"
           Me.txtTRKOD2.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtTRKOD2.Text = Nothing
           Me.txtTRKOD2.Top = 7.305904!
           Me.txtTRKOD2.Width = 0.1972222!
           '
           'txtTRKOD3
           '
           Me.txtTRKOD3.Height = 0.1965278!
           Me.txtTRKOD3.Left = 7.237007!
           Me.txtTRKOD3.Name = "txtTRKOD3"
           Me.txtTRKOD3.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: center"
           Me.txtTRKOD3.Text = Nothing
           Me.txtTRKOD3.Top = 7.305904!
           Me.txtTRKOD3.Width = 0.1972222!
           '
           'txtTRKOD
           '
           Me.txtTRKOD.Height = 0.1965278!
           Me.txtTRKOD.Left = 6.646457!
           Me.txtTRKOD.Name = "txtTRKOD"
           Me.txtTRKOD.Style = "font-family: 'OCR B ZAJIC'; font-size: 12pt; text-align: left"
           Me.txtTRKOD.Text = Nothing
           Me.txtTRKOD.Top = 10.75118!
           Me.txtTRKOD.Width = 0.7877958!
           '
           'txtZpravaProPrijemce
           '
           Me.txtZpravaProPrijemce.CanGrow = False
           Me.txtZpravaProPrijemce.Height = 0.4921259!
           Me.txtZpravaProPrijemce.Left = 3.378741!
           Me.txtZpravaProPrijemce.Name = "txtZpravaProPrijemce"
           Me.txtZpravaProPrijemce.Style = "font-family: 'OCR B ZAJIC'; font-size: 9pt; text-align: left"
           Me.txtZpravaProPrijemce.Text = Nothing
           Me.txtZpravaProPrijemce.Top = 8.683857!
           Me.txtZpravaProPrijemce.Width = 2.362205!
           '
           'rptSub
           '
           Me.rptSub.CanGrow = False
           Me.rptSub.CanShrink = False
           Me.rptSub.CloseBorder = False
           Me.rptSub.Height = 4.669291!
           Me.rptSub.Left = 0.5905512!
           Me.rptSub.Name = "rptSub"
           Me.rptSub.Report = Nothing
           Me.rptSub.ReportName = "rptSub"
           Me.rptSub.Top = 2.417323!
           Me.rptSub.Width = 7.086614!
           '
           'txtOd
           '
           Me.txtOd.CanGrow = False
           Me.txtOd.Height = 0.2362206!
           Me.txtOd.Left = -1.117587E-08!
           Me.txtOd.Name = "txtOd"
           Me.txtOd.Style = "font-size: 9pt; font-weight: bold; vertical-align: middle; ddo-char-set: 1"
           Me.txtOd.Text = Nothing
           Me.txtOd.Top = 7.046062!
           Me.txtOd.Visible = False
           Me.txtOd.Width = 5.826771!
           '
           'txtDodavatel1
           '
           Me.txtDodavatel1.Height = 0.2604167!
           Me.txtDodavatel1.Left = 0.5893701!
           Me.txtDodavatel1.Name = "txtDodavatel1"
           Me.txtDodavatel1.Style = "font-size: 11pt; font-weight: bold; vertical-align: middle; ddo-char-set: 1"
           Me.txtDodavatel1.Text = Nothing
           Me.txtDodavatel1.Top = 0.614567!
           Me.txtDodavatel1.Width = 3.114583!
           '
           'txtOdberatel1
           '
           Me.txtOdberatel1.DataField = "PRAJM"
           Me.txtOdberatel1.Height = 0.2604167!
           Me.txtOdberatel1.Left = 4.561418!
           Me.txtOdberatel1.Name = "txtOdberatel1"
           Me.txtOdberatel1.Style = "font-size: 11pt; font-weight: bold; vertical-align: middle; ddo-char-set: 1"
           Me.txtOdberatel1.Text = Nothing
           Me.txtOdberatel1.Top = 0.614567!
           Me.txtOdberatel1.Width = 3.114583!
           '
           'txtDodavatel2
           '
           Me.txtDodavatel2.Height = 0.2604167!
           Me.txtDodavatel2.Left = 0.5893701!
           Me.txtDodavatel2.Name = "txtDodavatel2"
           Me.txtDodavatel2.Style = "vertical-align: middle"
           Me.txtDodavatel2.Text = Nothing
           Me.txtDodavatel2.Top = 0.8748031!
           Me.txtDodavatel2.Width = 3.114583!
           '
           'txtDodavatel3
           '
           Me.txtDodavatel3.Height = 0.2604167!
           Me.txtDodavatel3.Left = 0.5893701!
           Me.txtDodavatel3.Name = "txtDodavatel3"
           Me.txtDodavatel3.Style = "vertical-align: middle"
           Me.txtDodavatel3.Text = Nothing
           Me.txtDodavatel3.Top = 1.135039!
           Me.txtDodavatel3.Width = 3.114583!
           '
           'txtOdberatel2
           '
           Me.txtOdberatel2.DataField = "ULICE"
           Me.txtOdberatel2.Height = 0.2604167!
           Me.txtOdberatel2.Left = 4.561418!
           Me.txtOdberatel2.Name = "txtOdberatel2"
           Me.txtOdberatel2.Style = "vertical-align: middle"
           Me.txtOdberatel2.Text = Nothing
           Me.txtOdberatel2.Top = 0.8748031!
           Me.txtOdberatel2.Width = 3.114583!
           '
           'txtOdberatel3
           '
           Me.txtOdberatel3.DataField = "MESTO"
           Me.txtOdberatel3.Height = 0.2604167!
           Me.txtOdberatel3.Left = 5.267323!
           Me.txtOdberatel3.Name = "txtOdberatel3"
           Me.txtOdberatel3.Style = "vertical-align: middle"
           Me.txtOdberatel3.Text = Nothing
           Me.txtOdberatel3.Top = 1.135039!
           Me.txtOdberatel3.Width = 2.408678!
           '
           'txtOdberatelPSC
           '
           Me.txtOdberatelPSC.DataField = "PSC"
           Me.txtOdberatelPSC.Height = 0.2604167!
           Me.txtOdberatelPSC.Left = 4.561418!
           Me.txtOdberatelPSC.Name = "txtOdberatelPSC"
           Me.txtOdberatelPSC.Style = "vertical-align: middle"
           Me.txtOdberatelPSC.Text = Nothing
           Me.txtOdberatelPSC.Top = 1.135039!
           Me.txtOdberatelPSC.Width = 0.7059057!
           '
           'txtNadpis
           '
           Me.txtNadpis.Height = 0.2604167!
           Me.txtNadpis.Left = 0.5791339!
           Me.txtNadpis.Name = "txtNadpis"
           Me.txtNadpis.Style = "font-size: 12pt; font-weight: normal; vertical-align: middle; ddo-char-set: 1"
           Me.txtNadpis.Text = Nothing
           Me.txtNadpis.Top = 1.916536!
           Me.txtNadpis.Width = 7.096851!
           '
           'ReportHeader
           '
           Me.ReportHeader.Height = 0.0!
           Me.ReportHeader.Name = "ReportHeader"
           Me.ReportHeader.Visible = False
           '
           'ReportFooter
           '
           Me.ReportFooter.Height = 0.0!
           Me.ReportFooter.Name = "ReportFooter"
           Me.ReportFooter.Visible = False
           '
           'PageHeader
           '
           Me.PageHeader.Height = 0.0!
           Me.PageHeader.Name = "PageHeader"
           Me.PageHeader.Visible = False
           '
           'PageFooter
           '
           Me.PageFooter.Height = 0.0!
           Me.PageFooter.Name = "PageFooter"
           Me.PageFooter.Visible = False
           '
           'rptAlonz
           '
           Me.MasterReport = False
           OleDBDataSource1.ConnectionString = ""
           OleDBDataSource1.SQL = ""
           Me.DataSource = OleDBDataSource1
           Me.PageSettings.DefaultPaperSize = False
           Me.PageSettings.Margins.Bottom = 0.0!
           Me.PageSettings.Margins.Left = 0.0!
           Me.PageSettings.Margins.Right = 0.0!
           Me.PageSettings.Margins.Top = 0.0!
           Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
           Me.PageSettings.PaperHeight = 11.69291!
           Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
           Me.PageSettings.PaperWidth = 8.267716!
           Me.PrintWidth = 8.267716!
           Me.ScriptLanguage = "VB.NET"
           Me.Sections.Add(Me.ReportHeader)
           Me.Sections.Add(Me.PageHeader)
           Me.Sections.Add(Me.Detail)
           Me.Sections.Add(Me.PageFooter)
           Me.Sections.Add(Me.ReportFooter)
           Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
           Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight:" & _
                       " bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-c" & _
                       "har-set: 238", "Heading1", "Normal"))
           Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; fo" & _
                       "nt-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: " & _
                       "238", "Heading2", "Normal"))
           Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight:" & _
                       " bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-c" & _
                       "har-set: 238", "Heading3", "Normal"))
           CType(Me.txtCastkaKc, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtCastkaHal1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtCastkaHal2, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtSlovy, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtxVS, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtxPrajm, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtxUlice, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtxMesto, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtKc1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtKc2, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtKc3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtKc4, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtKc5, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtKc6, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtKc7, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtKc8, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtKc9, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtKc10, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtVs1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtVs2, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtVs3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtVs4, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtVs5, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtVs6, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtVs7, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtVs8, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtVs9, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtVs10, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtJm1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtJm2, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtJm3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtJm4, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtJm5, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtJm6, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtJm7, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtJm8, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtJm9, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtJm10, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtJm11, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtJm12, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtJm13, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtJm14, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtJm15, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtJm16, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtJm17, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtPr1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtPr2, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtPr3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtPr4, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtPr5, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtPr6, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtPr7, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtPr8, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtPr9, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtPr10, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtPr11, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtPr12, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtPr13, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtPr14, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtPr15, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtPr16, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtPr17, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUl1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUl2, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUl3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUl4, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUl5, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUl6, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUl7, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUl8, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUl9, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUl10, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUl11, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUl12, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUl13, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUl14, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUl15, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUl16, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUl17, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtPs1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtPs2, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtPs3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtPs4, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtPs5, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtMe1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtMe2, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtMe3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtMe4, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtMe5, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtMe6, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtMe7, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtMe8, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtMe9, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtMe10, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtMe11, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtMe12, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtMe13, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtMe14, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtMe15, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtMe16, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtMe17, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUcel, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtSs1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtSs2, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtSs3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtSs4, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtSs5, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtSs6, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtSs7, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtSs8, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtSs9, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtSs10, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUcet7, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUcet8, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUcet9, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUcet10, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUcet11, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUcet12, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUcet13, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUcet14, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUcet15, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUcet16, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUcet1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUcet2, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUcet3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUcet4, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUcet5, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtUcet6, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtKod1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtKod2, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtKod3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtKod4, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtAdresaL1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtAdresaL2, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtAdresaL3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtAdresaP1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtAdresaP2, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtAdresaP3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtxUcet, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtxSS, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtTRKOD1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtTRKOD2, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtTRKOD3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtTRKOD, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtZpravaProPrijemce, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtOd, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtDodavatel1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtOdberatel1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtDodavatel2, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtDodavatel3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtOdberatel2, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtOdberatel3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtOdberatelPSC, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.txtNadpis, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
       End Sub

   End Class
