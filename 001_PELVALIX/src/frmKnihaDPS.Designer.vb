<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKnihaDPS
    Inherits frmBasicEdit

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents tpTelefon As System.Windows.Forms.TextBox
    Public WithEvents txtPrijmeniPribuzny As FirstCapitalTextBox
    Public WithEvents txtJmenoPribuzny As FirstCapitalTextBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents fraDrive As System.Windows.Forms.GroupBox
	Public WithEvents bsData As System.Windows.Forms.BindingSource
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.tpTelefon = New System.Windows.Forms.TextBox()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtPrijmeniPribuzny = New PELVALIX.FirstCapitalTextBox()
        Me.txtJmenoPribuzny = New PELVALIX.FirstCapitalTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.fraDrive = New System.Windows.Forms.GroupBox()
        Me.adrDrive = New PELVALIX.AdresaPracovnik()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtPoznamky = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtNarozendne = New System.Windows.Forms.TextBox()
        Me.lblNarozenDne = New System.Windows.Forms.Label()
        Me.lblDPS = New System.Windows.Forms.Label()
        Me.cmbDPS = New System.Windows.Forms.ComboBox()
        Me.txtMobil = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtDo = New System.Windows.Forms.TextBox()
        Me.txtRC = New System.Windows.Forms.TextBox()
        Me.Text5 = New System.Windows.Forms.TextBox()
        Me.txtOd = New System.Windows.Forms.TextBox()
        Me.txtCisloBytu = New PELVALIX.IntegerTextBox()
        Me.txtJmeno = New PELVALIX.FirstCapitalTextBox()
        Me.txtPrijmeni = New PELVALIX.FirstCapitalTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkMaPS = New System.Windows.Forms.CheckBox()
        Me.cmbStupen = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabUdaje = New System.Windows.Forms.TabPage()
        Me.tabDokumenty = New System.Windows.Forms.TabPage()
        Me.grdDokumenty = New DevExpress.XtraGrid.GridControl()
        Me.grdDokumentyView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnOtevritDokument = New DevExpress.XtraEditors.SimpleButton()
        Me.btnVlastnostiDokument = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOdstranitDokument = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPridatDokument = New DevExpress.XtraEditors.SimpleButton()
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.adrPR = New PELVALIX.AdresaPracovnik()
        Me.Frame1.SuspendLayout()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDrive.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabUdaje.SuspendLayout()
        Me.tabDokumenty.SuspendLayout()
        CType(Me.grdDokumenty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDokumentyView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.Transparent
        Me.Frame1.Controls.Add(Me.adrPR)
        Me.Frame1.Controls.Add(Me.tpTelefon)
        Me.Frame1.Controls.Add(Me.txtPrijmeniPribuzny)
        Me.Frame1.Controls.Add(Me.txtJmenoPribuzny)
        Me.Frame1.Controls.Add(Me.Label15)
        Me.Frame1.Controls.Add(Me.Label14)
        Me.Frame1.Controls.Add(Me.Label13)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(6, 209)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(551, 81)
        Me.Frame1.TabIndex = 2
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Nejbližší příbuzný (je-li)"
        '
        'tpTelefon
        '
        Me.tpTelefon.AcceptsReturn = True
        Me.tpTelefon.BackColor = System.Drawing.SystemColors.Window
        Me.tpTelefon.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tpTelefon.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "PRTEL", True))
        Me.tpTelefon.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tpTelefon.Location = New System.Drawing.Point(320, 16)
        Me.tpTelefon.Name = "tpTelefon"
        Me.tpTelefon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tpTelefon.Size = New System.Drawing.Size(111, 23)
        Me.tpTelefon.TabIndex = 1
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.KNIHADP)
        '
        'txtPrijmeniPribuzny
        '
        Me.txtPrijmeniPribuzny.AcceptsReturn = True
        Me.txtPrijmeniPribuzny.BackColor = System.Drawing.SystemColors.Window
        Me.txtPrijmeniPribuzny.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPrijmeniPribuzny.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "PRPRIJMENI", True))
        Me.txtPrijmeniPribuzny.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPrijmeniPribuzny.Location = New System.Drawing.Point(65, 18)
        Me.txtPrijmeniPribuzny.Name = "txtPrijmeniPribuzny"
        Me.txtPrijmeniPribuzny.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPrijmeniPribuzny.Size = New System.Drawing.Size(91, 23)
        Me.txtPrijmeniPribuzny.TabIndex = 2
        '
        'txtJmenoPribuzny
        '
        Me.txtJmenoPribuzny.AcceptsReturn = True
        Me.txtJmenoPribuzny.BackColor = System.Drawing.SystemColors.Window
        Me.txtJmenoPribuzny.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJmenoPribuzny.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "PRJMENO", True))
        Me.txtJmenoPribuzny.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJmenoPribuzny.Location = New System.Drawing.Point(210, 16)
        Me.txtJmenoPribuzny.Name = "txtJmenoPribuzny"
        Me.txtJmenoPribuzny.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJmenoPribuzny.Size = New System.Drawing.Size(46, 23)
        Me.txtJmenoPribuzny.TabIndex = 0
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(275, 19)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(27, 15)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Tel.:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(11, 21)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(54, 15)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Příjmení:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(162, 19)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(45, 15)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Jméno:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'fraDrive
        '
        Me.fraDrive.BackColor = System.Drawing.Color.Transparent
        Me.fraDrive.Controls.Add(Me.adrDrive)
        Me.fraDrive.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDrive.Location = New System.Drawing.Point(6, 149)
        Me.fraDrive.Name = "fraDrive"
        Me.fraDrive.Padding = New System.Windows.Forms.Padding(0)
        Me.fraDrive.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDrive.Size = New System.Drawing.Size(551, 54)
        Me.fraDrive.TabIndex = 1
        Me.fraDrive.TabStop = False
        Me.fraDrive.Text = "Dřívější bydliště"
        '
        'adrDrive
        '
        Me.adrDrive.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.adrDrive.Location = New System.Drawing.Point(7, 21)
        Me.adrDrive.Name = "adrDrive"
        Me.adrDrive.Size = New System.Drawing.Size(520, 24)
        Me.adrDrive.TabIndex = 0
        Me.adrDrive.VALIDNI = CType(Nothing, Boolean?)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.txtPoznamky)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(6, 352)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(442, 90)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Poznámky"
        '
        'txtPoznamky
        '
        Me.txtPoznamky.AcceptsReturn = True
        Me.txtPoznamky.BackColor = System.Drawing.SystemColors.Window
        Me.txtPoznamky.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPoznamky.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "POZNAMKA", True))
        Me.txtPoznamky.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPoznamky.Location = New System.Drawing.Point(14, 17)
        Me.txtPoznamky.Multiline = True
        Me.txtPoznamky.Name = "txtPoznamky"
        Me.txtPoznamky.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPoznamky.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPoznamky.Size = New System.Drawing.Size(417, 60)
        Me.txtPoznamky.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.txtNarozendne)
        Me.GroupBox2.Controls.Add(Me.lblNarozenDne)
        Me.GroupBox2.Controls.Add(Me.lblDPS)
        Me.GroupBox2.Controls.Add(Me.cmbDPS)
        Me.GroupBox2.Controls.Add(Me.txtMobil)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.txtDo)
        Me.GroupBox2.Controls.Add(Me.txtRC)
        Me.GroupBox2.Controls.Add(Me.Text5)
        Me.GroupBox2.Controls.Add(Me.txtOd)
        Me.GroupBox2.Controls.Add(Me.txtCisloBytu)
        Me.GroupBox2.Controls.Add(Me.txtJmeno)
        Me.GroupBox2.Controls.Add(Me.txtPrijmeni)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(551, 137)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Současnost"
        '
        'txtNarozendne
        '
        Me.txtNarozendne.AcceptsReturn = True
        Me.txtNarozendne.BackColor = System.Drawing.SystemColors.Window
        Me.txtNarozendne.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNarozendne.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "NAROZENDNE", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.txtNarozendne.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNarozendne.Location = New System.Drawing.Point(84, 74)
        Me.txtNarozendne.Name = "txtNarozendne"
        Me.txtNarozendne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNarozendne.Size = New System.Drawing.Size(113, 23)
        Me.txtNarozendne.TabIndex = 13
        '
        'lblNarozenDne
        '
        Me.lblNarozenDne.AutoSize = True
        Me.lblNarozenDne.BackColor = System.Drawing.Color.Transparent
        Me.lblNarozenDne.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNarozenDne.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNarozenDne.Location = New System.Drawing.Point(7, 77)
        Me.lblNarozenDne.Name = "lblNarozenDne"
        Me.lblNarozenDne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNarozenDne.Size = New System.Drawing.Size(54, 15)
        Me.lblNarozenDne.TabIndex = 12
        Me.lblNarozenDne.Text = "Dat. nar.:"
        Me.lblNarozenDne.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDPS
        '
        Me.lblDPS.AutoSize = True
        Me.lblDPS.BackColor = System.Drawing.Color.Transparent
        Me.lblDPS.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDPS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDPS.Location = New System.Drawing.Point(7, 106)
        Me.lblDPS.Name = "lblDPS"
        Me.lblDPS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDPS.Size = New System.Drawing.Size(69, 15)
        Me.lblDPS.TabIndex = 18
        Me.lblDPS.Text = "Bydlí v DPS:"
        Me.lblDPS.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbDPS
        '
        Me.cmbDPS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDPS.FormattingEnabled = True
        Me.cmbDPS.Location = New System.Drawing.Point(84, 103)
        Me.cmbDPS.Name = "cmbDPS"
        Me.cmbDPS.Size = New System.Drawing.Size(293, 23)
        Me.cmbDPS.TabIndex = 19
        '
        'txtMobil
        '
        Me.txtMobil.AcceptsReturn = True
        Me.txtMobil.BackColor = System.Drawing.SystemColors.Window
        Me.txtMobil.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMobil.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "MOBIL", True))
        Me.txtMobil.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMobil.Location = New System.Drawing.Point(466, 45)
        Me.txtMobil.Name = "txtMobil"
        Me.txtMobil.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMobil.Size = New System.Drawing.Size(70, 23)
        Me.txtMobil.TabIndex = 11
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(207, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(47, 15)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Jméno:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDo
        '
        Me.txtDo.AcceptsReturn = True
        Me.txtDo.BackColor = System.Drawing.SystemColors.Window
        Me.txtDo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "KONEC", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.txtDo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDo.Location = New System.Drawing.Point(466, 74)
        Me.txtDo.Name = "txtDo"
        Me.txtDo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDo.Size = New System.Drawing.Size(70, 23)
        Me.txtDo.TabIndex = 17
        '
        'txtRC
        '
        Me.txtRC.AcceptsReturn = True
        Me.txtRC.BackColor = System.Drawing.SystemColors.Window
        Me.txtRC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "RC", True))
        Me.txtRC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRC.Location = New System.Drawing.Point(84, 45)
        Me.txtRC.Name = "txtRC"
        Me.txtRC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRC.Size = New System.Drawing.Size(113, 23)
        Me.txtRC.TabIndex = 7
        '
        'Text5
        '
        Me.Text5.AcceptsReturn = True
        Me.Text5.BackColor = System.Drawing.SystemColors.Window
        Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "TELEFON", True))
        Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.Location = New System.Drawing.Point(266, 45)
        Me.Text5.Name = "Text5"
        Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text5.Size = New System.Drawing.Size(111, 23)
        Me.Text5.TabIndex = 9
        '
        'txtOd
        '
        Me.txtOd.AcceptsReturn = True
        Me.txtOd.BackColor = System.Drawing.SystemColors.Window
        Me.txtOd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOd.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "NASTUP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.txtOd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOd.Location = New System.Drawing.Point(266, 74)
        Me.txtOd.Name = "txtOd"
        Me.txtOd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOd.Size = New System.Drawing.Size(111, 23)
        Me.txtOd.TabIndex = 15
        '
        'txtCisloBytu
        '
        Me.txtCisloBytu.AcceptsReturn = True
        Me.txtCisloBytu.BackColor = System.Drawing.SystemColors.Window
        Me.txtCisloBytu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCisloBytu.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "CBYTU", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.txtCisloBytu.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCisloBytu.Location = New System.Drawing.Point(466, 16)
        Me.txtCisloBytu.Name = "txtCisloBytu"
        Me.txtCisloBytu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCisloBytu.Size = New System.Drawing.Size(31, 23)
        Me.txtCisloBytu.TabIndex = 5
        Me.txtCisloBytu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtJmeno
        '
        Me.txtJmeno.AcceptsReturn = True
        Me.txtJmeno.BackColor = System.Drawing.SystemColors.Window
        Me.txtJmeno.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJmeno.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "JMENO", True))
        Me.txtJmeno.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJmeno.Location = New System.Drawing.Point(266, 16)
        Me.txtJmeno.Name = "txtJmeno"
        Me.txtJmeno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJmeno.Size = New System.Drawing.Size(111, 23)
        Me.txtJmeno.TabIndex = 4
        '
        'txtPrijmeni
        '
        Me.txtPrijmeni.AcceptsReturn = True
        Me.txtPrijmeni.BackColor = System.Drawing.SystemColors.Window
        Me.txtPrijmeni.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPrijmeni.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "PRIJMENI", True))
        Me.txtPrijmeni.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPrijmeni.Location = New System.Drawing.Point(84, 16)
        Me.txtPrijmeni.Name = "txtPrijmeni"
        Me.txtPrijmeni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPrijmeni.Size = New System.Drawing.Size(113, 23)
        Me.txtPrijmeni.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(397, 50)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(41, 15)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "Mobil:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(397, 77)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(53, 15)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "Bydlí do:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(207, 48)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(48, 15)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "Telefon:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(207, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(53, 15)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Bydlí od:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(7, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(71, 15)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Rodné číslo:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(397, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(63, 15)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Číslo bytu:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(7, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(56, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Příjmení:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.chkMaPS)
        Me.GroupBox3.Controls.Add(Me.cmbStupen)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(6, 296)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(442, 50)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Péče"
        '
        'chkMaPS
        '
        Me.chkMaPS.AutoSize = True
        Me.chkMaPS.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkMaPS.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsData, "MAPS", True))
        Me.chkMaPS.Location = New System.Drawing.Point(301, 21)
        Me.chkMaPS.Name = "chkMaPS"
        Me.chkMaPS.Size = New System.Drawing.Size(119, 19)
        Me.chkMaPS.TabIndex = 2
        Me.chkMaPS.Text = "Má zavedenou PS"
        Me.chkMaPS.UseVisualStyleBackColor = True
        '
        'cmbStupen
        '
        Me.cmbStupen.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsData, "ZAVISLOST", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cmbStupen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStupen.FormattingEnabled = True
        Me.cmbStupen.Items.AddRange(New Object() {"0 - žádná závislost", "1 - lehká závislost", "2 - středně těžká závislost", "3 - těžká závislost", "4 - úplná závislost"})
        Me.cmbStupen.Location = New System.Drawing.Point(65, 18)
        Me.cmbStupen.Name = "cmbStupen"
        Me.cmbStupen.Size = New System.Drawing.Size(231, 23)
        Me.cmbStupen.TabIndex = 0
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(11, 21)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(56, 15)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Závislost:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tabUdaje)
        Me.TabControl1.Controls.Add(Me.tabDokumenty)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(571, 479)
        Me.TabControl1.TabIndex = 0
        '
        'tabUdaje
        '
        Me.tabUdaje.Controls.Add(Me.GroupBox2)
        Me.tabUdaje.Controls.Add(Me.GroupBox3)
        Me.tabUdaje.Controls.Add(Me.fraDrive)
        Me.tabUdaje.Controls.Add(Me.Frame1)
        Me.tabUdaje.Controls.Add(Me.GroupBox1)
        Me.tabUdaje.Location = New System.Drawing.Point(4, 24)
        Me.tabUdaje.Name = "tabUdaje"
        Me.tabUdaje.Padding = New System.Windows.Forms.Padding(3)
        Me.tabUdaje.Size = New System.Drawing.Size(563, 451)
        Me.tabUdaje.TabIndex = 0
        Me.tabUdaje.Text = "Údaje"
        Me.tabUdaje.UseVisualStyleBackColor = True
        '
        'tabDokumenty
        '
        Me.tabDokumenty.Controls.Add(Me.grdDokumenty)
        Me.tabDokumenty.Controls.Add(Me.btnOtevritDokument)
        Me.tabDokumenty.Controls.Add(Me.btnVlastnostiDokument)
        Me.tabDokumenty.Controls.Add(Me.btnOdstranitDokument)
        Me.tabDokumenty.Controls.Add(Me.btnPridatDokument)
        Me.tabDokumenty.Location = New System.Drawing.Point(4, 24)
        Me.tabDokumenty.Name = "tabDokumenty"
        Me.tabDokumenty.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDokumenty.Size = New System.Drawing.Size(563, 451)
        Me.tabDokumenty.TabIndex = 1
        Me.tabDokumenty.Text = "Dokumenty"
        Me.tabDokumenty.UseVisualStyleBackColor = True
        '
        'grdDokumenty
        '
        Me.grdDokumenty.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDokumenty.Location = New System.Drawing.Point(3, 3)
        Me.grdDokumenty.MainView = Me.grdDokumentyView
        Me.grdDokumenty.Name = "grdDokumenty"
        Me.grdDokumenty.Size = New System.Drawing.Size(416, 445)
        Me.grdDokumenty.TabIndex = 0
        Me.grdDokumenty.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdDokumentyView})
        '
        'grdDokumentyView
        '
        Me.grdDokumentyView.GridControl = Me.grdDokumenty
        Me.grdDokumentyView.Name = "grdDokumentyView"
        Me.grdDokumentyView.OptionsBehavior.Editable = False
        Me.grdDokumentyView.OptionsBehavior.ReadOnly = True
        Me.grdDokumentyView.OptionsSelection.MultiSelect = True
        '
        'btnOtevritDokument
        '
        Me.btnOtevritDokument.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtevritDokument.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnOtevritDokument.Appearance.Options.UseFont = True
        Me.btnOtevritDokument.Appearance.Options.UseTextOptions = True
        Me.btnOtevritDokument.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnOtevritDokument.Image = My.Resources.Resources.ok16x16
        Me.btnOtevritDokument.Location = New System.Drawing.Point(425, 69)
        Me.btnOtevritDokument.Name = "btnOtevritDokument"
        Me.btnOtevritDokument.Size = New System.Drawing.Size(135, 27)
        Me.btnOtevritDokument.TabIndex = 3
        Me.btnOtevritDokument.Text = "Otevřít dokument"
        '
        'btnVlastnostiDokument
        '
        Me.btnVlastnostiDokument.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVlastnostiDokument.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnVlastnostiDokument.Appearance.Options.UseFont = True
        Me.btnVlastnostiDokument.Appearance.Options.UseTextOptions = True
        Me.btnVlastnostiDokument.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnVlastnostiDokument.Image = My.Resources.Resources.open16x16
        Me.btnVlastnostiDokument.Location = New System.Drawing.Point(425, 36)
        Me.btnVlastnostiDokument.Name = "btnVlastnostiDokument"
        Me.btnVlastnostiDokument.Size = New System.Drawing.Size(135, 27)
        Me.btnVlastnostiDokument.TabIndex = 2
        Me.btnVlastnostiDokument.Text = "Vlastnosti…"
        '
        'btnOdstranitDokument
        '
        Me.btnOdstranitDokument.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOdstranitDokument.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnOdstranitDokument.Appearance.Options.UseFont = True
        Me.btnOdstranitDokument.Appearance.Options.UseTextOptions = True
        Me.btnOdstranitDokument.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnOdstranitDokument.Image = My.Resources.Resources.delete16x16
        Me.btnOdstranitDokument.Location = New System.Drawing.Point(425, 102)
        Me.btnOdstranitDokument.Name = "btnOdstranitDokument"
        Me.btnOdstranitDokument.Size = New System.Drawing.Size(135, 27)
        Me.btnOdstranitDokument.TabIndex = 4
        Me.btnOdstranitDokument.Text = "Odstranit dokument"
        '
        'btnPridatDokument
        '
        Me.btnPridatDokument.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPridatDokument.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnPridatDokument.Appearance.Options.UseFont = True
        Me.btnPridatDokument.Appearance.Options.UseTextOptions = True
        Me.btnPridatDokument.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnPridatDokument.Image = My.Resources.Resources.novy16x16
        Me.btnPridatDokument.Location = New System.Drawing.Point(425, 3)
        Me.btnPridatDokument.Name = "btnPridatDokument"
        Me.btnPridatDokument.Size = New System.Drawing.Size(135, 27)
        Me.btnPridatDokument.TabIndex = 1
        Me.btnPridatDokument.Text = "Přidat dokument…"
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'adrPR
        '
        Me.adrPR.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.adrPR.Location = New System.Drawing.Point(7, 49)
        Me.adrPR.Name = "adrPR"
        Me.adrPR.Size = New System.Drawing.Size(520, 24)
        Me.adrPR.TabIndex = 6
        Me.adrPR.VALIDNI = CType(Nothing, Boolean?)
        '
        'frmKnihaDPS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(595, 537)
        Me.Controls.Add(Me.TabControl1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = My.Resources.Resources.dps_ikona
        Me.Location = New System.Drawing.Point(380, 407)
        Me.Name = "frmKnihaDPS"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = "Nový obyvatel DPS"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDrive.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.tabUdaje.ResumeLayout(False)
        Me.tabDokumenty.ResumeLayout(False)
        CType(Me.grdDokumenty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDokumentyView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents txtPoznamky As System.Windows.Forms.TextBox
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents lblDPS As System.Windows.Forms.Label
    Friend WithEvents cmbDPS As System.Windows.Forms.ComboBox
    Public WithEvents txtMobil As System.Windows.Forms.TextBox
    Public WithEvents txtDo As System.Windows.Forms.TextBox
    Public WithEvents txtRC As System.Windows.Forms.TextBox
    Public WithEvents Text5 As System.Windows.Forms.TextBox
    Public WithEvents txtOd As System.Windows.Forms.TextBox
    Public WithEvents txtCisloBytu As IntegerTextBox
    Public WithEvents txtJmeno As FirstCapitalTextBox
    Public WithEvents txtPrijmeni As FirstCapitalTextBox
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cmbStupen As System.Windows.Forms.ComboBox
    Friend WithEvents chkMaPS As System.Windows.Forms.CheckBox
    Public WithEvents txtNarozendne As System.Windows.Forms.TextBox
    Public WithEvents lblNarozenDne As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents tabUdaje As TabPage
    Friend WithEvents tabDokumenty As TabPage
    Friend WithEvents btnOtevritDokument As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnVlastnostiDokument As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOdstranitDokument As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPridatDokument As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents eprError As ErrorProvider
    Friend WithEvents grdDokumenty As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdDokumentyView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents adrDrive As AdresaPracovnik
    Friend WithEvents adrPR As AdresaPracovnik
End Class
