<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptMegaZaklUdajeSub
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'UPOZORNĚNÍ: Následující procedura je vyžadována programem Návrhář sestav Active Reports
    'Může být upravována pomocí programu Návrhář sestav Active Reports.  
    'Needitujte ji pomocí editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptMegaZaklUdajeSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.picFoto = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFoto = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPohlavi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPohlavi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox8, Me.Label10, Me.Label7, Me.TextBox6, Me.picFoto, Me.Label5, Me.txtPohlavi, Me.TextBox1, Me.Label1, Me.TextBox5, Me.Label6, Me.txtFoto, Me.Label3, Me.TextBox3, Me.Label4, Me.TextBox2, Me.Label2, Me.TextBox4, Me.Label8, Me.TextBox7, Me.Label9, Me.TextBox9, Me.Label11, Me.Label12, Me.TextBox10, Me.Label13, Me.TextBox11, Me.Label14, Me.TextBox12, Me.Label15, Me.TextBox13})
        Me.Detail.Height = 5.275591!
        Me.Detail.Name = "Detail"
        '
        'TextBox9
        '
        Me.TextBox9.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.TextBox9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.DataField = "OKRSEK"
        Me.TextBox9.Height = 0.2362205!
        Me.TextBox9.Left = 1.968504!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox9.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox9.Tag = "[Okrsek nebyl nastaven. Okrsek lze nastavit v kartě klienta na záložce Údaje.]"
        Me.TextBox9.Text = "OKRSEK"
        Me.TextBox9.Top = 4.094489!
        Me.TextBox9.Width = 5.118111!
        '
        'Label11
        '
        Me.Label11.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.Label11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Height = 0.2362205!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.0!
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label11.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label11.Text = "Okrsek"
        Me.Label11.Top = 4.094489!
        Me.Label11.Width = 1.968504!
        '
        'TextBox8
        '
        Me.TextBox8.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.TextBox8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.DataField = "STAV"
        Me.TextBox8.Height = 0.2362205!
        Me.TextBox8.Left = 1.968504!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox8.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox8.Tag = "[Rodinný stav nebyl nastaven. Stav lze nastavit v kartě klienta na záložce Údaje.]"
        Me.TextBox8.Text = "STAV"
        Me.TextBox8.Top = 3.858268!
        Me.TextBox8.Width = 5.118111!
        '
        'Label10
        '
        Me.Label10.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.Label10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Height = 0.2362205!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.0!
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label10.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label10.Text = "Rodinný stav"
        Me.Label10.Top = 3.858268!
        Me.Label10.Width = 1.968504!
        '
        'Label9
        '
        Me.Label9.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.2362205!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.0!
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label9.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label9.Text = "Místo narození"
        Me.Label9.Top = 3.622047!
        Me.Label9.Width = 1.968504!
        '
        'TextBox7
        '
        Me.TextBox7.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.TextBox7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.DataField = "NAROZENV"
        Me.TextBox7.Height = 0.2362205!
        Me.TextBox7.Left = 1.968504!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox7.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox7.Tag = "[Místo narození nebylo nastaveno. Místo narození lze nastavit v kartě klienta na záložce Údaje.]"
        Me.TextBox7.Text = "NAROZENV"
        Me.TextBox7.Top = 3.622047!
        Me.TextBox7.Width = 5.118111!
        '
        'Label8
        '
        Me.Label8.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.Label8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 0.2362205!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.0!
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label8.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label8.Text = "Narozen"
        Me.Label8.Top = 3.385827!
        Me.Label8.Width = 1.968504!
        '
        'TextBox4
        '
        Me.TextBox4.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.TextBox4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.DataField = "NAROZENDNE"
        Me.TextBox4.Height = 0.2362205!
        Me.TextBox4.Left = 1.968504!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox4.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox4.Tag = "[Datum narození nebylo nastaveno. Datum lze nastavit v kartě klienta na záložce Údaje.]"
        Me.TextBox4.Text = "NAROZENDNE"
        Me.TextBox4.Top = 3.385827!
        Me.TextBox4.Width = 5.118111!
        '
        'Label7
        '
        Me.Label7.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.Label7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.2362205!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 1.192093E-07!
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label7.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label7.Text = "Email"
        Me.Label7.Top = 3.149606!
        Me.Label7.Width = 1.968504!
        '
        'TextBox6
        '
        Me.TextBox6.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.TextBox6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.DataField = "EMAIL"
        Me.TextBox6.Height = 0.2362205!
        Me.TextBox6.Left = 1.968504!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox6.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox6.Tag = "[Email klienta nebyl nastaven. Email lze nastavit v kartě klienta na záložce Údaje.]"
        Me.TextBox6.Text = "EMAIL"
        Me.TextBox6.Top = 3.149606!
        Me.TextBox6.Width = 5.118111!
        '
        'picFoto
        '
        Me.picFoto.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.picFoto.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.picFoto.DataField = "FOTO"
        Me.picFoto.Height = 1.968504!
        Me.picFoto.HyperLink = Nothing
        Me.picFoto.ImageData = Nothing
        Me.picFoto.Left = 1.968504!
        Me.picFoto.Name = "picFoto"
        Me.picFoto.PictureAlignment = GrapeCity.ActiveReports.SectionReportModel.PictureAlignment.TopLeft
        Me.picFoto.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.picFoto.Title = "dddd"
        Me.picFoto.Top = 0.7086615!
        Me.picFoto.Width = 5.118111!
        '
        'Label2
        '
        Me.Label2.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.Label2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.2362205!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.384186E-07!
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label2.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label2.Text = "Telefon"
        Me.Label2.Top = 2.913386!
        Me.Label2.Width = 1.968504!
        '
        'TextBox2
        '
        Me.TextBox2.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.TextBox2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.DataField = "TELEFON"
        Me.TextBox2.Height = 0.2362205!
        Me.TextBox2.Left = 1.968504!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox2.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox2.Tag = "[Telefon klienta nebyl nastaven. Telefon lze nastavit v kartě klienta na záložce Údaje.]"
        Me.TextBox2.Text = "TELEFON"
        Me.TextBox2.Top = 2.913386!
        Me.TextBox2.Width = 5.11811!
        '
        'TextBox3
        '
        Me.TextBox3.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.TextBox3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.DataField = "ADRESA"
        Me.TextBox3.Height = 0.2362205!
        Me.TextBox3.Left = 1.968504!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox3.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox3.Tag = "[Adresa nebyla nastavena. Adresu lze nastavit v kartě klienta na záložce Údaje.]"
        Me.TextBox3.Text = "ADRESA"
        Me.TextBox3.Top = 2.677166!
        Me.TextBox3.Width = 5.118111!
        '
        'Label4
        '
        Me.Label4.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.2362205!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.192093E-07!
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label4.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label4.Text = "Adresa"
        Me.Label4.Top = 2.677166!
        Me.Label4.Width = 1.968504!
        '
        'Label3
        '
        Me.Label3.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.Label3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 1.968504!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.192093E-07!
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label3.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label3.Text = "Fotografie"
        Me.Label3.Top = 0.7086615!
        Me.Label3.Width = 1.968504!
        '
        'txtFoto
        '
        Me.txtFoto.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.txtFoto.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFoto.Height = 1.968504!
        Me.txtFoto.Left = 1.968504!
        Me.txtFoto.Name = "txtFoto"
        Me.txtFoto.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 1)
        Me.txtFoto.Style = "color: LightCoral; font-size: 9.75pt; font-weight: normal; vertical-align: bottom; ddo-char-set: 238"
        Me.txtFoto.Text = "FOTO"
        Me.txtFoto.Top = 0.7086615!
        Me.txtFoto.Width = 5.11811!
        '
        'Label6
        '
        Me.Label6.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.Label6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.2362205!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.0!
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label6.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label6.Text = "Rodné číslo"
        Me.Label6.Top = 0.472441!
        Me.Label6.Width = 1.968504!
        '
        'TextBox5
        '
        Me.TextBox5.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.TextBox5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.DataField = "RODNE"
        Me.TextBox5.Height = 0.2362205!
        Me.TextBox5.Left = 1.968504!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox5.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox5.Tag = "[Rodné číslo nebylo nastaveno. Rodné číslo lze nastavit v kartě klienta na záložce Údaje.]"
        Me.TextBox5.Text = "RODNE"
        Me.TextBox5.Top = 0.472441!
        Me.TextBox5.Width = 5.118111!
        '
        'TextBox1
        '
        Me.TextBox1.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.TextBox1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.DataField = "OSCIS"
        Me.TextBox1.Height = 0.2362205!
        Me.TextBox1.Left = 1.968504!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox1.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox1.Tag = "[Osobní číslo nebylo nastaveno. Osobní číslo lze nastavit v kartě klienta na záložce Údaje.]"
        Me.TextBox1.Text = "OSCIS"
        Me.TextBox1.Top = 0.2362205!
        Me.TextBox1.Width = 5.11811!
        '
        'Label1
        '
        Me.Label1.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.2362205!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label1.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label1.Text = "Osobní číslo"
        Me.Label1.Top = 0.2362205!
        Me.Label1.Width = 1.968504!
        '
        'Label5
        '
        Me.Label5.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.Label5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.2362205!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label5.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label5.Text = "Pohlaví"
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 1.968504!
        '
        'txtPohlavi
        '
        Me.txtPohlavi.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.txtPohlavi.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPohlavi.DataField = "POHLAVI"
        Me.txtPohlavi.Height = 0.2362205!
        Me.txtPohlavi.Left = 1.968504!
        Me.txtPohlavi.Name = "txtPohlavi"
        Me.txtPohlavi.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtPohlavi.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238"
        Me.txtPohlavi.Tag = "[Pohlaví klienta nebylo nastaveno. Pohlaví lze nastavit v kartě klienta na záložce Údaje.]"
        Me.txtPohlavi.Text = "POHLAVI"
        Me.txtPohlavi.Top = 0.0!
        Me.txtPohlavi.Width = 5.118111!
        '
        'Label12
        '
        Me.Label12.Border.TopColor = System.Drawing.Color.FromArgb(95, 158, 160)
        Me.Label12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.2362205!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.0!
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label12.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label12.Text = "Pečovatelka"
        Me.Label12.Top = 4.330709!
        Me.Label12.Width = 1.968504!
        '
        'TextBox10
        '
        Me.TextBox10.Border.TopColor = System.Drawing.Color.FromArgb(95, 158, 160)
        Me.TextBox10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.DataField = "PECOVATELKA"
        Me.TextBox10.Height = 0.2362205!
        Me.TextBox10.Left = 1.968504!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox10.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox10.Tag = "[Pečovatelka nebyla nastavena. Pečovatelku lze nastavit v kartě klienta na záložce Údaje.]"
        Me.TextBox10.Text = "PECOVATELKA"
        Me.TextBox10.Top = 4.330709!
        Me.TextBox10.Width = 5.118111!
        '
        'Label13
        '
        Me.Label13.Border.TopColor = System.Drawing.Color.FromArgb(95, 158, 160)
        Me.Label13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.2362205!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.0!
        Me.Label13.Name = "Label13"
        Me.Label13.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label13.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label13.Text = "Cílová skupina"
        Me.Label13.Top = 4.566929!
        Me.Label13.Width = 1.968504!
        '
        'TextBox11
        '
        Me.TextBox11.Border.TopColor = System.Drawing.Color.FromArgb(95, 158, 160)
        Me.TextBox11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.DataField = "OKPCILOVA"
        Me.TextBox11.Height = 0.2362205!
        Me.TextBox11.Left = 1.968504!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox11.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox11.Tag = "[Cílová skupina nebyla nastavena. Cílovou skupinu lze nastavit v kartě klienta na záložce Údaje.]"
        Me.TextBox11.Text = "OKPCILOVA"
        Me.TextBox11.Top = 4.566929!
        Me.TextBox11.Width = 5.118111!
        '
        'Label14
        '
        Me.Label14.Border.TopColor = System.Drawing.Color.FromArgb(95, 158, 160)
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.2362205!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.0!
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label14.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label14.Text = "Skupina 1"
        Me.Label14.Top = 4.80315!
        Me.Label14.Width = 1.968504!
        '
        'TextBox12
        '
        Me.TextBox12.Border.TopColor = System.Drawing.Color.FromArgb(95, 158, 160)
        Me.TextBox12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.DataField = "SKUPINA1"
        Me.TextBox12.Height = 0.2362205!
        Me.TextBox12.Left = 1.968504!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox12.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox12.Tag = "[Skupina 1 nebyla nastavena. Skupiny lze nastavit v kartě klienta na záložce Další.]"
        Me.TextBox12.Text = "SKUPINA1"
        Me.TextBox12.Top = 4.80315!
        Me.TextBox12.Width = 5.118111!
        '
        'Label15
        '
        Me.Label15.Border.TopColor = System.Drawing.Color.FromArgb(95, 158, 160)
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.2362205!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.0!
        Me.Label15.Name = "Label15"
        Me.Label15.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label15.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label15.Text = "Skupina 2"
        Me.Label15.Top = 5.039371!
        Me.Label15.Width = 1.968504!
        '
        'TextBox13
        '
        Me.TextBox13.Border.TopColor = System.Drawing.Color.FromArgb(95, 158, 160)
        Me.TextBox13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.DataField = "SKUPINA2"
        Me.TextBox13.Height = 0.2362205!
        Me.TextBox13.Left = 1.968504!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox13.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox13.Tag = "[Skupina 2 nebyla nastavena. Skupiny lze nastavit v kartě klienta na záložce Další.]"
        Me.TextBox13.Text = "SKUPINA2"
        Me.TextBox13.Top = 5.039371!
        Me.TextBox13.Width = 5.118111!
        '
        'rptMegaZaklUdajeSub
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.086616!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPohlavi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    '''<summary>
    ''' Clean up any resources being used.
    '''</summary>
    '''<param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents picFoto As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents txtFoto As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPohlavi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
