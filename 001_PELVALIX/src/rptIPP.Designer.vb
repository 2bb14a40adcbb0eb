<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptIPP
    Inherits clsWelberioReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptIPP))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtPRAJM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblPohyblivost = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPohyblivost = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblDiagnoza = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDiagnoza = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtZamereni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblZamereni = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.subUkony = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.lblOscil = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtOscil = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblVlastniZdroje = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtVlastniZdroje = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblRizika = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRizika = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblHodnoceniKlient = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtHodnoceniKlient = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblHodnoceniOrganizace = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtHodnoceniOrganizace = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblPoznamka = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPoznamka = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblCokolivDalšího = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtKlicovyTelefon = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblOrganizace = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblOrganizaceNazev = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPohyblivost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPohyblivost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDiagnoza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiagnoza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZamereni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZamereni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOscil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOscil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVlastniZdroje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVlastniZdroje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRizika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRizika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHodnoceniKlient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHodnoceniKlient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHodnoceniOrganizace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHodnoceniOrganizace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPoznamka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPoznamka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCokolivDalšího, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKlicovyTelefon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOrganizace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOrganizaceNazev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRAJM, Me.Label12, Me.Label1, Me.TextBox1, Me.Label2, Me.TextBox2, Me.Line2, Me.Label3, Me.TextBox3, Me.Line3, Me.lblPohyblivost, Me.txtPohyblivost, Me.Line4, Me.lblDiagnoza, Me.txtDiagnoza, Me.Line5, Me.txtZamereni, Me.lblZamereni, Me.subUkony, Me.lblOscil, Me.txtOscil, Me.Line6, Me.Label15, Me.TextBox7, Me.Line7, Me.lblVlastniZdroje, Me.txtVlastniZdroje, Me.Line8, Me.lblRizika, Me.txtRizika, Me.Line9, Me.lblHodnoceniKlient, Me.txtHodnoceniKlient, Me.Line10, Me.lblHodnoceniOrganizace, Me.txtHodnoceniOrganizace, Me.Line11, Me.Label20, Me.TextBox12, Me.Label21, Me.TextBox13, Me.Line12, Me.lblPoznamka, Me.txtPoznamka, Me.Label23, Me.Label24, Me.Line13, Me.Line14, Me.Label4, Me.TextBox4, Me.Line15, Me.lblCokolivDalšího, Me.Label5, Me.txtKlicovyTelefon, Me.Label10, Me.TextBox5})
        Me.Detail.Height = 11.48782!
        Me.Detail.Name = "Detail"
        '
        'txtPRAJM
        '
        Me.txtPRAJM.Height = 0.2362205!
        Me.txtPRAJM.Left = 0.0!
        Me.txtPRAJM.Name = "txtPRAJM"
        Me.txtPRAJM.Style = "font-weight: bold; ddo-char-set: 1"
        Me.txtPRAJM.Text = "TITUL + PRAJM"
        Me.txtPRAJM.Top = 0.4358504!
        Me.txtPRAJM.Width = 2.362205!
        '
        'Label12
        '
        Me.Label12.ClassName = "Heading3"
        Me.Label12.Height = 0.1968504!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.0!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-weight: normal; ddo-char-set: 1"
        Me.Label12.Tag = "C"
        Me.Label12.Text = "Příjmení a jméno klienta"
        Me.Label12.Top = 0.239!
        Me.Label12.Width = 2.362205!
        '
        'Label1
        '
        Me.Label1.ClassName = "Heading3"
        Me.Label1.Height = 0.1968504!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 2.624803!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-weight: normal; ddo-char-set: 1"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Datum narození:"
        Me.Label1.Top = 0.239!
        Me.Label1.Width = 2.362205!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "NAROZENDNE"
        Me.TextBox1.Height = 0.2362205!
        Me.TextBox1.Left = 2.624803!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "font-weight: bold; ddo-char-set: 1"
        Me.TextBox1.Text = "NAROZENDNE"
        Me.TextBox1.Top = 0.4358504!
        Me.TextBox1.Width = 2.362205!
        '
        'Label2
        '
        Me.Label2.ClassName = "Heading3"
        Me.Label2.Height = 0.1968504!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 5.193307!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-weight: normal; ddo-char-set: 1"
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Telefon:"
        Me.Label2.Top = 0.239!
        Me.Label2.Width = 1.893307!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "TELEFON"
        Me.TextBox2.Height = 0.2362205!
        Me.TextBox2.Left = 5.193307!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-weight: bold; ddo-char-set: 1"
        Me.TextBox2.Text = "TELEFON"
        Me.TextBox2.Top = 0.4358504!
        Me.TextBox2.Width = 1.893307!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.0007874013!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.7909686!
        Me.Line2.Width = 7.086803!
        Me.Line2.X1 = 0.0007874013!
        Me.Line2.X2 = 7.08759!
        Me.Line2.Y1 = 0.7909686!
        Me.Line2.Y2 = 0.7909686!
        '
        'Label3
        '
        Me.Label3.ClassName = "Heading3"
        Me.Label3.Height = 0.1968504!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-weight: normal; ddo-char-set: 1"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Bydliště:"
        Me.Label3.Top = 0.8952991!
        Me.Label3.Width = 2.362205!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "ADRESA"
        Me.TextBox3.Height = 0.2362205!
        Me.TextBox3.Left = 0.0!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-weight: bold; ddo-char-set: 1"
        Me.TextBox3.Text = "ULICE"
        Me.TextBox3.Top = 1.09215!
        Me.TextBox3.Width = 7.086618!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0.0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 1.457898!
        Me.Line3.Width = 7.086805!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 7.086805!
        Me.Line3.Y1 = 1.457898!
        Me.Line3.Y2 = 1.457898!
        '
        'lblPohyblivost
        '
        Me.lblPohyblivost.ClassName = "Heading3"
        Me.lblPohyblivost.Height = 0.1968504!
        Me.lblPohyblivost.HyperLink = Nothing
        Me.lblPohyblivost.Left = 0.0!
        Me.lblPohyblivost.Name = "lblPohyblivost"
        Me.lblPohyblivost.Style = "font-weight: normal; ddo-char-set: 1"
        Me.lblPohyblivost.Tag = "C"
        Me.lblPohyblivost.Text = "Pohyblivost:"
        Me.lblPohyblivost.Top = 1.530732!
        Me.lblPohyblivost.Width = 2.362205!
        '
        'txtPohyblivost
        '
        Me.txtPohyblivost.DataField = "POHYBLIVOST"
        Me.txtPohyblivost.Height = 0.2362205!
        Me.txtPohyblivost.Left = 0.003425197!
        Me.txtPohyblivost.Name = "txtPohyblivost"
        Me.txtPohyblivost.Style = "font-weight: bold; vertical-align: top; ddo-char-set: 1"
        Me.txtPohyblivost.Text = "POHYBLIVOST"
        Me.txtPohyblivost.Top = 1.728053!
        Me.txtPohyblivost.Width = 7.086611!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0.0!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 2.040969!
        Me.Line4.Width = 7.086805!
        Me.Line4.X1 = 0.0!
        Me.Line4.X2 = 7.086805!
        Me.Line4.Y1 = 2.040969!
        Me.Line4.Y2 = 2.040969!
        '
        'lblDiagnoza
        '
        Me.lblDiagnoza.ClassName = "Heading3"
        Me.lblDiagnoza.Height = 0.1968504!
        Me.lblDiagnoza.HyperLink = Nothing
        Me.lblDiagnoza.Left = 0.0007874013!
        Me.lblDiagnoza.Name = "lblDiagnoza"
        Me.lblDiagnoza.Style = "font-weight: normal; ddo-char-set: 1"
        Me.lblDiagnoza.Tag = "C"
        Me.lblDiagnoza.Text = "Poznámky ke zdr. stavu klienta:"
        Me.lblDiagnoza.Top = 2.113803!
        Me.lblDiagnoza.Width = 2.362205!
        '
        'txtDiagnoza
        '
        Me.txtDiagnoza.DataField = "DIAGNOZA"
        Me.txtDiagnoza.Height = 0.2362205!
        Me.txtDiagnoza.Left = 0.004212598!
        Me.txtDiagnoza.Name = "txtDiagnoza"
        Me.txtDiagnoza.Style = "font-weight: bold; vertical-align: top; ddo-char-set: 1"
        Me.txtDiagnoza.Text = "DIAGNOZA"
        Me.txtDiagnoza.Top = 2.311124!
        Me.txtDiagnoza.Width = 7.086611!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0.0007874013!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 2.666166!
        Me.Line5.Width = 7.086803!
        Me.Line5.X1 = 0.0007874013!
        Me.Line5.X2 = 7.08759!
        Me.Line5.Y1 = 2.666166!
        Me.Line5.Y2 = 2.666166!
        '
        'txtZamereni
        '
        Me.txtZamereni.DataField = "ZAMERENIPECE"
        Me.txtZamereni.Height = 0.2362205!
        Me.txtZamereni.Left = 0.004212598!
        Me.txtZamereni.Name = "txtZamereni"
        Me.txtZamereni.Style = "font-weight: bold; vertical-align: top; ddo-char-set: 1"
        Me.txtZamereni.Text = "ZAMERENIPECE"
        Me.txtZamereni.Top = 2.946557!
        Me.txtZamereni.Width = 7.086611!
        '
        'lblZamereni
        '
        Me.lblZamereni.ClassName = "Heading3"
        Me.lblZamereni.Height = 0.1968504!
        Me.lblZamereni.HyperLink = Nothing
        Me.lblZamereni.Left = 0.0007874013!
        Me.lblZamereni.Name = "lblZamereni"
        Me.lblZamereni.Style = "font-weight: normal; ddo-char-set: 1"
        Me.lblZamereni.Tag = "C"
        Me.lblZamereni.Text = "Zaměření péče:"
        Me.lblZamereni.Top = 2.749237!
        Me.lblZamereni.Width = 2.362205!
        '
        'subUkony
        '
        Me.subUkony.CloseBorder = False
        Me.subUkony.Height = 0.6248035!
        Me.subUkony.Left = 0.0007874013!
        Me.subUkony.Name = "subUkony"
        Me.subUkony.Report = Nothing
        Me.subUkony.ReportName = "subUkony"
        Me.subUkony.Top = 3.270102!
        Me.subUkony.Width = 7.085826!
        '
        'lblOscil
        '
        Me.lblOscil.ClassName = "Heading3"
        Me.lblOscil.Height = 0.1968504!
        Me.lblOscil.HyperLink = Nothing
        Me.lblOscil.Left = 0.0007874013!
        Me.lblOscil.Name = "lblOscil"
        Me.lblOscil.Style = "font-weight: normal; ddo-char-set: 1"
        Me.lblOscil.Tag = "C"
        Me.lblOscil.Text = "Osobní cíl nebo cíle:"
        Me.lblOscil.Top = 3.977188!
        Me.lblOscil.Width = 2.362205!
        '
        'txtOscil
        '
        Me.txtOscil.DataField = "OSCIL"
        Me.txtOscil.Height = 0.2362205!
        Me.txtOscil.Left = 0.004212598!
        Me.txtOscil.Name = "txtOscil"
        Me.txtOscil.Style = "font-weight: bold; vertical-align: top; ddo-char-set: 1"
        Me.txtOscil.Text = "DIAGNOZA"
        Me.txtOscil.Top = 4.17451!
        Me.txtOscil.Width = 7.086611!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 0.0007874013!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 4.529552!
        Me.Line6.Width = 7.086803!
        Me.Line6.X1 = 0.0007874013!
        Me.Line6.X2 = 7.08759!
        Me.Line6.Y1 = 4.529552!
        Me.Line6.Y2 = 4.529552!
        '
        'Label15
        '
        Me.Label15.ClassName = "Heading3"
        Me.Label15.Height = 0.1968504!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.0007874013!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-weight: normal; ddo-char-set: 1"
        Me.Label15.Tag = "C"
        Me.Label15.Text = "Klíčový pracovník:"
        Me.Label15.Top = 4.666166!
        Me.Label15.Width = 2.362205!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "KLICOVY"
        Me.TextBox7.Height = 0.2362205!
        Me.TextBox7.Left = 0.004212598!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "font-weight: bold; vertical-align: top; ddo-char-set: 1"
        Me.TextBox7.Text = "DIAGNOZA"
        Me.TextBox7.Top = 4.863487!
        Me.TextBox7.Width = 3.544095!
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 0.0007874013!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 5.218528!
        Me.Line7.Width = 7.086803!
        Me.Line7.X1 = 0.0007874013!
        Me.Line7.X2 = 7.08759!
        Me.Line7.Y1 = 5.218528!
        Me.Line7.Y2 = 5.218528!
        '
        'lblVlastniZdroje
        '
        Me.lblVlastniZdroje.ClassName = "Heading3"
        Me.lblVlastniZdroje.Height = 0.1968504!
        Me.lblVlastniZdroje.HyperLink = Nothing
        Me.lblVlastniZdroje.Left = 0.001574803!
        Me.lblVlastniZdroje.Name = "lblVlastniZdroje"
        Me.lblVlastniZdroje.Style = "font-weight: normal; ddo-char-set: 1"
        Me.lblVlastniZdroje.Tag = "C"
        Me.lblVlastniZdroje.Text = "Vlastní zdroje klienta:"
        Me.lblVlastniZdroje.Top = 5.971677!
        Me.lblVlastniZdroje.Width = 2.362205!
        '
        'txtVlastniZdroje
        '
        Me.txtVlastniZdroje.DataField = "VLASTNIZDROJE"
        Me.txtVlastniZdroje.Height = 0.2362205!
        Me.txtVlastniZdroje.Left = 0.005!
        Me.txtVlastniZdroje.Name = "txtVlastniZdroje"
        Me.txtVlastniZdroje.Style = "font-weight: bold; vertical-align: top; ddo-char-set: 1"
        Me.txtVlastniZdroje.Text = "DIAGNOZA"
        Me.txtVlastniZdroje.Top = 6.169!
        Me.txtVlastniZdroje.Width = 7.086611!
        '
        'Line8
        '
        Me.Line8.Height = 0!
        Me.Line8.Left = 0.001574803!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 6.524042!
        Me.Line8.Width = 7.086807!
        Me.Line8.X1 = 0.001574803!
        Me.Line8.X2 = 7.088382!
        Me.Line8.Y1 = 6.524042!
        Me.Line8.Y2 = 6.524042!
        '
        'lblRizika
        '
        Me.lblRizika.ClassName = "Heading3"
        Me.lblRizika.Height = 0.1968504!
        Me.lblRizika.HyperLink = Nothing
        Me.lblRizika.Left = 0.002362205!
        Me.lblRizika.Name = "lblRizika"
        Me.lblRizika.Style = "font-weight: normal; ddo-char-set: 1"
        Me.lblRizika.Tag = "C"
        Me.lblRizika.Text = "Rizika:"
        Me.lblRizika.Top = 6.648843!
        Me.lblRizika.Width = 2.362205!
        '
        'txtRizika
        '
        Me.txtRizika.DataField = "RIZIKA"
        Me.txtRizika.Height = 0.2362205!
        Me.txtRizika.Left = 0.002362205!
        Me.txtRizika.Name = "txtRizika"
        Me.txtRizika.Style = "font-weight: bold; vertical-align: top; ddo-char-set: 1"
        Me.txtRizika.Text = "DIAGNOZA"
        Me.txtRizika.Top = 6.845695!
        Me.txtRizika.Width = 7.086611!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 0.002362205!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 7.201208!
        Me.Line9.Width = 7.086805!
        Me.Line9.X1 = 0.002362205!
        Me.Line9.X2 = 7.089167!
        Me.Line9.Y1 = 7.201208!
        Me.Line9.Y2 = 7.201208!
        '
        'lblHodnoceniKlient
        '
        Me.lblHodnoceniKlient.ClassName = "Heading3"
        Me.lblHodnoceniKlient.Height = 0.1968504!
        Me.lblHodnoceniKlient.HyperLink = Nothing
        Me.lblHodnoceniKlient.Left = 0.001574803!
        Me.lblHodnoceniKlient.Name = "lblHodnoceniKlient"
        Me.lblHodnoceniKlient.Style = "font-weight: normal; ddo-char-set: 1"
        Me.lblHodnoceniKlient.Tag = "C"
        Me.lblHodnoceniKlient.Text = "Hodnocení dosavadního průběhu služby klientem:"
        Me.lblHodnoceniKlient.Top = 7.26341!
        Me.lblHodnoceniKlient.Width = 4.02874!
        '
        'txtHodnoceniKlient
        '
        Me.txtHodnoceniKlient.DataField = "HODNOCENI_KLIENT"
        Me.txtHodnoceniKlient.Height = 0.2362205!
        Me.txtHodnoceniKlient.Left = 0.001574803!
        Me.txtHodnoceniKlient.Name = "txtHodnoceniKlient"
        Me.txtHodnoceniKlient.Style = "font-weight: bold; vertical-align: top; ddo-char-set: 1"
        Me.txtHodnoceniKlient.Text = "DIAGNOZA"
        Me.txtHodnoceniKlient.Top = 7.460264!
        Me.txtHodnoceniKlient.Width = 7.086611!
        '
        'Line10
        '
        Me.Line10.Height = 0!
        Me.Line10.Left = 0.001574803!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 7.815771!
        Me.Line10.Width = 7.086807!
        Me.Line10.X1 = 0.001574803!
        Me.Line10.X2 = 7.088382!
        Me.Line10.Y1 = 7.815771!
        Me.Line10.Y2 = 7.815771!
        '
        'lblHodnoceniOrganizace
        '
        Me.lblHodnoceniOrganizace.ClassName = "Heading3"
        Me.lblHodnoceniOrganizace.Height = 0.1968504!
        Me.lblHodnoceniOrganizace.HyperLink = Nothing
        Me.lblHodnoceniOrganizace.Left = 0.002362205!
        Me.lblHodnoceniOrganizace.Name = "lblHodnoceniOrganizace"
        Me.lblHodnoceniOrganizace.Style = "font-weight: normal; ddo-char-set: 1"
        Me.lblHodnoceniOrganizace.Tag = "C"
        Me.lblHodnoceniOrganizace.Text = "Hodnocení dosavadního průběhu služby poskytovatelem:"
        Me.lblHodnoceniOrganizace.Top = 7.922854!
        Me.lblHodnoceniOrganizace.Width = 4.027953!
        '
        'txtHodnoceniOrganizace
        '
        Me.txtHodnoceniOrganizace.DataField = "HODNOCENI_ORGANIZACE"
        Me.txtHodnoceniOrganizace.Height = 0.2362205!
        Me.txtHodnoceniOrganizace.Left = 0.002362205!
        Me.txtHodnoceniOrganizace.Name = "txtHodnoceniOrganizace"
        Me.txtHodnoceniOrganizace.Style = "font-weight: bold; vertical-align: top; ddo-char-set: 1"
        Me.txtHodnoceniOrganizace.Text = "DIAGNOZA"
        Me.txtHodnoceniOrganizace.Top = 8.119708!
        Me.txtHodnoceniOrganizace.Width = 7.086611!
        '
        'Line11
        '
        Me.Line11.Height = 0!
        Me.Line11.Left = 0.002362205!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 8.475223!
        Me.Line11.Width = 7.086805!
        Me.Line11.X1 = 0.002362205!
        Me.Line11.X2 = 7.089167!
        Me.Line11.Y1 = 8.475223!
        Me.Line11.Y2 = 8.475223!
        '
        'Label20
        '
        Me.Label20.ClassName = "Heading3"
        Me.Label20.Height = 0.2141732!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.001574803!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-weight: normal; ddo-char-set: 1"
        Me.Label20.Tag = "C"
        Me.Label20.Text = "Datum sestavení IPP:"
        Me.Label20.Top = 8.582702!
        Me.Label20.Width = 1.986221!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "DATUM"
        Me.TextBox12.Height = 0.2141732!
        Me.TextBox12.Left = 1.987796!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.OutputFormat = resources.GetString("TextBox12.OutputFormat")
        Me.TextBox12.Style = "font-weight: bold; ddo-char-set: 1"
        Me.TextBox12.Text = "DIAGNOZA"
        Me.TextBox12.Top = 8.582702!
        Me.TextBox12.Width = 1.420079!
        '
        'Label21
        '
        Me.Label21.ClassName = "Heading3"
        Me.Label21.Height = 0.2141732!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.680315!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-weight: normal; ddo-char-set: 1"
        Me.Label21.Tag = "C"
        Me.Label21.Text = "Datum příští revize:"
        Me.Label21.Top = 8.582702!
        Me.Label21.Width = 1.986221!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "REVIZE"
        Me.TextBox13.Height = 0.2141732!
        Me.TextBox13.Left = 5.666537!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.OutputFormat = resources.GetString("TextBox13.OutputFormat")
        Me.TextBox13.Style = "font-weight: bold; ddo-char-set: 1"
        Me.TextBox13.Text = "DIAGNOZA"
        Me.TextBox13.Top = 8.582702!
        Me.TextBox13.Width = 1.420079!
        '
        'Line12
        '
        Me.Line12.Height = 0!
        Me.Line12.Left = 0.002362206!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 8.939389!
        Me.Line12.Width = 7.086805!
        Me.Line12.X1 = 0.002362206!
        Me.Line12.X2 = 7.089167!
        Me.Line12.Y1 = 8.939389!
        Me.Line12.Y2 = 8.939389!
        '
        'lblPoznamka
        '
        Me.lblPoznamka.ClassName = "Heading3"
        Me.lblPoznamka.Height = 0.1968504!
        Me.lblPoznamka.HyperLink = Nothing
        Me.lblPoznamka.Left = 0.003149607!
        Me.lblPoznamka.Name = "lblPoznamka"
        Me.lblPoznamka.Style = "font-weight: normal; ddo-char-set: 1"
        Me.lblPoznamka.Tag = "C"
        Me.lblPoznamka.Text = "Další skutečnosti a poznámky:"
        Me.lblPoznamka.Top = 9.046473!
        Me.lblPoznamka.Width = 4.027953!
        '
        'txtPoznamka
        '
        Me.txtPoznamka.DataField = "POZNAMKA"
        Me.txtPoznamka.Height = 0.2362205!
        Me.txtPoznamka.Left = 0.003149607!
        Me.txtPoznamka.Name = "txtPoznamka"
        Me.txtPoznamka.Style = "font-weight: bold; vertical-align: top; ddo-char-set: 1"
        Me.txtPoznamka.Text = "DIAGNOZA"
        Me.txtPoznamka.Top = 9.243327!
        Me.txtPoznamka.Width = 7.086611!
        '
        'Label23
        '
        Me.Label23.ClassName = "Heading3"
        Me.Label23.Height = 0.1968504!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.0!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label23.Tag = "C"
        Me.Label23.Text = "Podpis poskytovatele"
        Me.Label23.Top = 11.29097!
        Me.Label23.Width = 3.543307!
        '
        'Label24
        '
        Me.Label24.ClassName = "Heading3"
        Me.Label24.Height = 0.1968504!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 3.544882!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label24.Tag = "C"
        Me.Label24.Text = "Podpis klienta"
        Me.Label24.Top = 11.29097!
        Me.Label24.Width = 3.543307!
        '
        'Line13
        '
        Me.Line13.Height = 0!
        Me.Line13.Left = 0.2188976!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 11.29097!
        Me.Line13.Width = 3.097245!
        Me.Line13.X1 = 0.2188976!
        Me.Line13.X2 = 3.316142!
        Me.Line13.Y1 = 11.29097!
        Me.Line13.Y2 = 11.29097!
        '
        'Line14
        '
        Me.Line14.Height = 0!
        Me.Line14.Left = 3.760631!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 11.29097!
        Me.Line14.Width = 3.097243!
        Me.Line14.X1 = 3.760631!
        Me.Line14.X2 = 6.857874!
        Me.Line14.Y1 = 11.29097!
        Me.Line14.Y2 = 11.29097!
        '
        'Label4
        '
        Me.Label4.ClassName = "Heading3"
        Me.Label4.Height = 0.1968504!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0007874013!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-weight: normal; ddo-char-set: 1"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Popis situace:"
        Me.Label4.Top = 5.281028!
        Me.Label4.Width = 2.362205!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "POPIS_SITUACE"
        Me.TextBox4.Height = 0.2362205!
        Me.TextBox4.Left = 0.004212598!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "font-weight: bold; vertical-align: top; ddo-char-set: 1"
        Me.TextBox4.Text = "POPIS_SITUACE"
        Me.TextBox4.Top = 5.47835!
        Me.TextBox4.Width = 7.086611!
        '
        'Line15
        '
        Me.Line15.Height = 0!
        Me.Line15.Left = 0.0007874013!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 5.833391!
        Me.Line15.Width = 7.086803!
        Me.Line15.X1 = 0.0007874013!
        Me.Line15.X2 = 7.08759!
        Me.Line15.Y1 = 5.833391!
        Me.Line15.Y2 = 5.833391!
        '
        'lblCokolivDalšího
        '
        Me.lblCokolivDalšího.Height = 0.780315!
        Me.lblCokolivDalšího.HyperLink = Nothing
        Me.lblCokolivDalšího.Left = 0.003149607!
        Me.lblCokolivDalšího.Name = "lblCokolivDalšího"
        Me.lblCokolivDalšího.Style = "font-weight: normal; vertical-align: top; ddo-char-set: 1"
        Me.lblCokolivDalšího.Tag = "C"
        Me.lblCokolivDalšího.Text = "Klient souhlasí se zpracováním osobních údajů."
        Me.lblCokolivDalšího.Top = 9.65908!
        Me.lblCokolivDalšího.Width = 7.080316!
        '
        'Label5
        '
        Me.Label5.ClassName = "Heading3"
        Me.Label5.Height = 0.1968504!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.916536!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-weight: normal; ddo-char-set: 1"
        Me.Label5.Tag = "C"
        Me.Label5.Text = "Telefon:"
        Me.Label5.Top = 4.666166!
        Me.Label5.Width = 2.362205!
        '
        'txtKlicovyTelefon
        '
        Me.txtKlicovyTelefon.DataField = "KLICOVYTELEFON"
        Me.txtKlicovyTelefon.Height = 0.2362205!
        Me.txtKlicovyTelefon.Left = 3.916536!
        Me.txtKlicovyTelefon.Name = "txtKlicovyTelefon"
        Me.txtKlicovyTelefon.Style = "font-weight: bold; ddo-char-set: 1"
        Me.txtKlicovyTelefon.Text = Nothing
        Me.txtKlicovyTelefon.Top = 4.863016!
        Me.txtKlicovyTelefon.Width = 3.173229!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.lblNadpis, Me.Field3, Me.Field4, Me.Label6, Me.Label7, Me.Field5, Me.Field6, Me.Label8, Me.Label9, Me.lblOrganizace, Me.lblOrganizaceNazev})
        Me.PageHeader.Height = 0.6868055!
        Me.PageHeader.Name = "PageHeader"
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.653937!
        Me.Line1.Width = 7.086805!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.086805!
        Me.Line1.Y1 = 0.653937!
        Me.Line1.Y2 = 0.653937!
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2951389!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = ""
        Me.lblNadpis.Text = "Individuální plán péče"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 7.083465!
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
        'lblOrganizace
        '
        Me.lblOrganizace.ClassName = "Heading3"
        Me.lblOrganizace.Height = 0.1968504!
        Me.lblOrganizace.HyperLink = Nothing
        Me.lblOrganizace.Left = 0.0!
        Me.lblOrganizace.Name = "lblOrganizace"
        Me.lblOrganizace.Style = "font-weight: normal; ddo-char-set: 1"
        Me.lblOrganizace.Tag = "C"
        Me.lblOrganizace.Text = "Organizace:"
        Me.lblOrganizace.Top = 0.4377953!
        Me.lblOrganizace.Width = 1.018504!
        '
        'lblOrganizaceNazev
        '
        Me.lblOrganizaceNazev.ClassName = "Heading3"
        Me.lblOrganizaceNazev.Height = 0.1968504!
        Me.lblOrganizaceNazev.HyperLink = Nothing
        Me.lblOrganizaceNazev.Left = 1.093701!
        Me.lblOrganizaceNazev.Name = "lblOrganizaceNazev"
        Me.lblOrganizaceNazev.Style = "font-weight: normal; ddo-char-set: 1"
        Me.lblOrganizaceNazev.Tag = "C"
        Me.lblOrganizaceNazev.Text = "Pečovatelská služba"
        Me.lblOrganizaceNazev.Top = 0.4377953!
        Me.lblOrganizaceNazev.Width = 5.989764!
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
        Me.ReportInfo1.Left = 4.72126!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8.25pt; text-align: right"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 2.362205!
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
        Me.lblZapati.Width = 2.362205!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
        Me.ReportInfo2.Height = 0.1574803!
        Me.ReportInfo2.Left = 2.362205!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 2.359055!
        '
        'Label10
        '
        Me.Label10.ClassName = "Heading3"
        Me.Label10.Height = 0.1968504!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.0!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-weight: normal; ddo-char-set: 1"
        Me.Label10.Tag = "C"
        Me.Label10.Text = "Pořadí:"
        Me.Label10.Top = 0.0!
        Me.Label10.Width = 0.633!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "PORADI"
        Me.TextBox5.Height = 0.197!
        Me.TextBox5.Left = 0.633!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "font-weight: bold; ddo-char-set: 1"
        Me.TextBox5.Text = "PORADI"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 2.362205!
        '
        'rptIPP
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
        Me.PrintWidth = 7.091611!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: " &
                    "bold; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238; font-" &
                    "size: 14pt", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: normal; font-variant: inherit; font-weight: " &
                    "bold; font-size-adjust: inherit; font-stretch: inherit; font-size: 13pt; ddo-cha" &
                    "r-set: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: " &
                    "bold; font-size-adjust: inherit; font-stretch: inherit; font-size: 11pt; ddo-cha" &
                    "r-set: 238", "Heading3", "Normal"))
        CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPohyblivost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPohyblivost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDiagnoza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiagnoza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZamereni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZamereni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOscil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOscil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVlastniZdroje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVlastniZdroje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRizika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRizika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHodnoceniKlient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHodnoceniKlient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHodnoceniOrganizace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHodnoceniOrganizace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPoznamka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPoznamka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCokolivDalšího, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKlicovyTelefon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOrganizace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOrganizaceNazev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtPRAJM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblPohyblivost As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPohyblivost As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblDiagnoza As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDiagnoza As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtZamereni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblZamereni As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents subUkony As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents lblOscil As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtOscil As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblVlastniZdroje As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtVlastniZdroje As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblRizika As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtRizika As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblHodnoceniKlient As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtHodnoceniKlient As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblHodnoceniOrganizace As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtHodnoceniOrganizace As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblPoznamka As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPoznamka As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblCokolivDalšího As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblOrganizace As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblOrganizaceNazev As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtKlicovyTelefon As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
