<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKontakt
    Inherits frmBasicEdit

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        My.Forms.frmStart.Show()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents txtStat As System.Windows.Forms.TextBox
    Public WithEvents txtEmail As System.Windows.Forms.TextBox
    Public WithEvents cmdEmail As DevExpress.XtraEditors.SimpleButton
    Public WithEvents chkVychozi As System.Windows.Forms.CheckBox
    Public WithEvents cmbVztah As System.Windows.Forms.ComboBox
    Public WithEvents cmbTypKontaktu As System.Windows.Forms.ComboBox
    Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents txtTel2 As System.Windows.Forms.TextBox
    Public WithEvents txtPoznamka As System.Windows.Forms.TextBox
    Public WithEvents tpTelefon As System.Windows.Forms.TextBox
    Public WithEvents txtJmeno As FirstCapitalTextBox
    Public WithEvents txtPrijmeni As FirstCapitalTextBox
	Public WithEvents bsData As System.Windows.Forms.BindingSource
    Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents lblMobil As System.Windows.Forms.Label
	Public WithEvents lblTel2 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents lblMesto As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtStat = New System.Windows.Forms.TextBox()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.cmdEmail = New DevExpress.XtraEditors.SimpleButton()
        Me.chkVychozi = New System.Windows.Forms.CheckBox()
        Me.cmbVztah = New System.Windows.Forms.ComboBox()
        Me.cmbTypKontaktu = New System.Windows.Forms.ComboBox()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.txtTel2 = New System.Windows.Forms.TextBox()
        Me.txtPoznamka = New System.Windows.Forms.TextBox()
        Me.tpTelefon = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblMobil = New System.Windows.Forms.Label()
        Me.lblTel2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblMesto = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.txtPrijmeni = New PELVALIX.FirstCapitalTextBox()
        Me.txtJmeno = New PELVALIX.FirstCapitalTextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtHeslo = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.gbx = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.GdprPanel = New PELVALIX.GDPRPanel()
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.adrAdresa = New PELVALIX.AdresaCivilista()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.gbx.SuspendLayout()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtStat
        '
        Me.txtStat.AcceptsReturn = True
        Me.txtStat.BackColor = System.Drawing.SystemColors.Window
        Me.txtStat.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "STAT", True))
        Me.txtStat.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStat.Location = New System.Drawing.Point(89, 98)
        Me.txtStat.Name = "txtStat"
        Me.txtStat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStat.Size = New System.Drawing.Size(106, 23)
        Me.txtStat.TabIndex = 8
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.KONTAKT)
        '
        'txtEmail
        '
        Me.txtEmail.AcceptsReturn = True
        Me.txtEmail.BackColor = System.Drawing.SystemColors.Window
        Me.txtEmail.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "EMAIL", True))
        Me.txtEmail.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEmail.Location = New System.Drawing.Point(89, 185)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEmail.Size = New System.Drawing.Size(287, 23)
        Me.txtEmail.TabIndex = 16
        '
        'cmdEmail
        '
        Me.cmdEmail.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmdEmail.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEmail.Appearance.Options.UseFont = True
        Me.cmdEmail.Appearance.Options.UseForeColor = True
        Me.cmdEmail.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEmail.Image = Global.PELVALIX.My.Resources.Resources.mail16x16
        Me.cmdEmail.ImageLocation = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.cmdEmail.Location = New System.Drawing.Point(382, 185)
        Me.cmdEmail.Name = "cmdEmail"
        Me.cmdEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEmail.Size = New System.Drawing.Size(26, 23)
        Me.cmdEmail.TabIndex = 17
        '
        'chkVychozi
        '
        Me.chkVychozi.AutoSize = True
        Me.chkVychozi.BackColor = System.Drawing.Color.Transparent
        Me.chkVychozi.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkVychozi.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsData, "JEVYCHOZI", True))
        Me.chkVychozi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkVychozi.Location = New System.Drawing.Point(89, 395)
        Me.chkVychozi.Name = "chkVychozi"
        Me.chkVychozi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkVychozi.Size = New System.Drawing.Size(147, 19)
        Me.chkVychozi.TabIndex = 24
        Me.chkVychozi.Text = "Toto je výchozí kontakt"
        Me.chkVychozi.UseVisualStyleBackColor = False
        '
        'cmbVztah
        '
        Me.cmbVztah.BackColor = System.Drawing.SystemColors.Window
        Me.cmbVztah.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbVztah.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVztah.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbVztah.Location = New System.Drawing.Point(89, 243)
        Me.cmbVztah.Name = "cmbVztah"
        Me.cmbVztah.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbVztah.Size = New System.Drawing.Size(319, 23)
        Me.cmbVztah.TabIndex = 21
        '
        'cmbTypKontaktu
        '
        Me.cmbTypKontaktu.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTypKontaktu.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTypKontaktu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTypKontaktu.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTypKontaktu.Location = New System.Drawing.Point(89, 214)
        Me.cmbTypKontaktu.Name = "cmbTypKontaktu"
        Me.cmbTypKontaktu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTypKontaktu.Size = New System.Drawing.Size(319, 23)
        Me.cmbTypKontaktu.TabIndex = 19
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "MOBIL", True))
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(89, 156)
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(118, 23)
        Me.Text1.TabIndex = 14
        '
        'txtTel2
        '
        Me.txtTel2.AcceptsReturn = True
        Me.txtTel2.BackColor = System.Drawing.SystemColors.Window
        Me.txtTel2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "TEL2", True))
        Me.txtTel2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTel2.Location = New System.Drawing.Point(302, 127)
        Me.txtTel2.Name = "txtTel2"
        Me.txtTel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTel2.Size = New System.Drawing.Size(106, 23)
        Me.txtTel2.TabIndex = 12
        '
        'txtPoznamka
        '
        Me.txtPoznamka.AcceptsReturn = True
        Me.txtPoznamka.BackColor = System.Drawing.SystemColors.Window
        Me.txtPoznamka.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPoznamka.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "TEXT", True))
        Me.txtPoznamka.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPoznamka.Location = New System.Drawing.Point(89, 272)
        Me.txtPoznamka.Multiline = True
        Me.txtPoznamka.Name = "txtPoznamka"
        Me.txtPoznamka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPoznamka.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPoznamka.Size = New System.Drawing.Size(319, 117)
        Me.txtPoznamka.TabIndex = 23
        '
        'tpTelefon
        '
        Me.tpTelefon.AcceptsReturn = True
        Me.tpTelefon.BackColor = System.Drawing.SystemColors.Window
        Me.tpTelefon.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tpTelefon.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "TELEFON", True))
        Me.tpTelefon.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tpTelefon.Location = New System.Drawing.Point(89, 127)
        Me.tpTelefon.Name = "tpTelefon"
        Me.tpTelefon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tpTelefon.Size = New System.Drawing.Size(118, 23)
        Me.tpTelefon.TabIndex = 10
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(15, 101)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(30, 15)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Stát:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(15, 188)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(44, 15)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "E-mail:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMobil
        '
        Me.lblMobil.AutoSize = True
        Me.lblMobil.BackColor = System.Drawing.Color.Transparent
        Me.lblMobil.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMobil.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMobil.Location = New System.Drawing.Point(15, 157)
        Me.lblMobil.Name = "lblMobil"
        Me.lblMobil.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMobil.Size = New System.Drawing.Size(41, 15)
        Me.lblMobil.TabIndex = 13
        Me.lblMobil.Text = "Mobil:"
        Me.lblMobil.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTel2
        '
        Me.lblTel2.AutoSize = True
        Me.lblTel2.BackColor = System.Drawing.Color.Transparent
        Me.lblTel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTel2.Location = New System.Drawing.Point(224, 130)
        Me.lblTel2.Name = "lblTel2"
        Me.lblTel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTel2.Size = New System.Drawing.Size(57, 15)
        Me.lblTel2.TabIndex = 11
        Me.lblTel2.Text = "Telefon 2:"
        Me.lblTel2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(15, 244)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(39, 15)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Vztah:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(15, 217)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(29, 15)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Typ:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(15, 273)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(65, 15)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Poznámky:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(15, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(48, 15)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Telefon:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(15, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(36, 15)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Ulice:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMesto
        '
        Me.lblMesto.AutoSize = True
        Me.lblMesto.BackColor = System.Drawing.Color.Transparent
        Me.lblMesto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMesto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMesto.Location = New System.Drawing.Point(15, 72)
        Me.lblMesto.Name = "lblMesto"
        Me.lblMesto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMesto.Size = New System.Drawing.Size(70, 15)
        Me.lblMesto.TabIndex = 5
        Me.lblMesto.Text = "PSČ, město:"
        Me.lblMesto.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(15, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(45, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Jméno:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(224, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(56, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Příjmení:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(451, 456)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.adrAdresa)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.txtStat)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txtEmail)
        Me.TabPage1.Controls.Add(Me.lblMesto)
        Me.TabPage1.Controls.Add(Me.cmdEmail)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.chkVychozi)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.cmbVztah)
        Me.TabPage1.Controls.Add(Me.cmbTypKontaktu)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Text1)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.txtTel2)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.lblTel2)
        Me.TabPage1.Controls.Add(Me.txtPoznamka)
        Me.TabPage1.Controls.Add(Me.lblMobil)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.tpTelefon)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.txtPrijmeni)
        Me.TabPage1.Controls.Add(Me.txtJmeno)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(443, 428)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Údaje"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtPrijmeni
        '
        Me.txtPrijmeni.AcceptsReturn = True
        Me.txtPrijmeni.BackColor = System.Drawing.SystemColors.Window
        Me.txtPrijmeni.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPrijmeni.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "PRIJMENI", True))
        Me.txtPrijmeni.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPrijmeni.Location = New System.Drawing.Point(302, 9)
        Me.txtPrijmeni.Name = "txtPrijmeni"
        Me.txtPrijmeni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPrijmeni.Size = New System.Drawing.Size(106, 23)
        Me.txtPrijmeni.TabIndex = 3
        '
        'txtJmeno
        '
        Me.txtJmeno.AcceptsReturn = True
        Me.txtJmeno.BackColor = System.Drawing.SystemColors.Window
        Me.txtJmeno.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJmeno.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "JMENO", True))
        Me.txtJmeno.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJmeno.Location = New System.Drawing.Point(89, 9)
        Me.txtJmeno.Name = "txtJmeno"
        Me.txtJmeno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJmeno.Size = New System.Drawing.Size(118, 23)
        Me.txtJmeno.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtHeslo)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.gbx)
        Me.TabPage2.Controls.Add(Me.GdprPanel)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(443, 397)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "GDPR"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtHeslo
        '
        Me.txtHeslo.AcceptsReturn = True
        Me.txtHeslo.BackColor = System.Drawing.SystemColors.Window
        Me.txtHeslo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeslo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "HESLO", True))
        Me.txtHeslo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHeslo.Location = New System.Drawing.Point(246, 221)
        Me.txtHeslo.Name = "txtHeslo"
        Me.txtHeslo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHeslo.Size = New System.Drawing.Size(177, 23)
        Me.txtHeslo.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(243, 205)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(126, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Heslo pro komunikaci:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'gbx
        '
        Me.gbx.Controls.Add(Me.TextBox1)
        Me.gbx.Controls.Add(Me.RadioGroup1)
        Me.gbx.Location = New System.Drawing.Point(6, 194)
        Me.gbx.Name = "gbx"
        Me.gbx.Size = New System.Drawing.Size(231, 154)
        Me.gbx.TabIndex = 1
        Me.gbx.TabStop = False
        Me.gbx.Text = "Poskytovat informace o klientovi"
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "INFORMOVAT_TEXT", True))
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.bsData, "INFORMOVAT_OMEZENE", True))
        Me.TextBox1.Location = New System.Drawing.Point(24, 72)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(201, 76)
        Me.TextBox1.TabIndex = 1
        '
        'RadioGroup1
        '
        Me.RadioGroup1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "INFORMOVAT", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioGroup1.Location = New System.Drawing.Point(6, 20)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "všechny"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "omezeně")})
        Me.RadioGroup1.Size = New System.Drawing.Size(95, 46)
        Me.RadioGroup1.TabIndex = 0
        '
        'GdprPanel
        '
        Me.GdprPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GdprPanel.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.GdprPanel.Location = New System.Drawing.Point(3, 3)
        Me.GdprPanel.Name = "GdprPanel"
        Me.GdprPanel.Size = New System.Drawing.Size(455, 185)
        Me.GdprPanel.TabIndex = 0
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'adrAdresa
        '
        Me.adrAdresa.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.adrAdresa.Location = New System.Drawing.Point(89, 38)
        Me.adrAdresa.Name = "adrAdresa"
        Me.adrAdresa.Size = New System.Drawing.Size(336, 54)
        Me.adrAdresa.TabIndex = 6
        Me.adrAdresa.VALIDNI = Nothing
        '
        'frmKontakt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(475, 513)
        Me.Controls.Add(Me.TabControl1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = Global.PELVALIX.My.Resources.Resources.kontakt_ikona
        Me.Location = New System.Drawing.Point(358, 304)
        Me.Name = "frmKontakt"
        Me.Text = "Kontakt klienta"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.gbx.ResumeLayout(False)
        Me.gbx.PerformLayout()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GdprPanel As GDPRPanel
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents gbx As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Public WithEvents txtHeslo As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents adrAdresa As AdresaCivilista
#End Region
End Class
