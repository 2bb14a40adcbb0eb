<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUkony
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents txtCenaObeda As System.Windows.Forms.TextBox
	Public WithEvents txtCAS As IntegerTextBox
	Public WithEvents fraZadavat As System.Windows.Forms.GroupBox
	Public WithEvents _chkDen_7 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDen_6 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDen_5 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDen_4 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDen_3 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDen_2 As System.Windows.Forms.CheckBox
	Public WithEvents _chkDen_1 As System.Windows.Forms.CheckBox
	Public WithEvents fraMaska As System.Windows.Forms.Panel
	Public WithEvents txtCena As System.Windows.Forms.TextBox
	Public WithEvents lblCenaObedaKc As System.Windows.Forms.Label
	Public WithEvents lblCenaObeda As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents lblJednotka As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtCenaObeda = New System.Windows.Forms.TextBox()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraZadavat = New System.Windows.Forms.GroupBox()
        Me.txtCetnostSlovy = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtKolikrat = New System.Windows.Forms.TextBox()
        Me.lblKolikrat = New System.Windows.Forms.Label()
        Me.cmbCetnostJak = New System.Windows.Forms.ComboBox()
        Me.fraMaska = New System.Windows.Forms.Panel()
        Me.chkVeSvatek = New System.Windows.Forms.CheckBox()
        Me._chkDen_7 = New System.Windows.Forms.CheckBox()
        Me._chkDen_6 = New System.Windows.Forms.CheckBox()
        Me._chkDen_5 = New System.Windows.Forms.CheckBox()
        Me._chkDen_4 = New System.Windows.Forms.CheckBox()
        Me._chkDen_3 = New System.Windows.Forms.CheckBox()
        Me._chkDen_2 = New System.Windows.Forms.CheckBox()
        Me._chkDen_1 = New System.Windows.Forms.CheckBox()
        Me.txtCena = New System.Windows.Forms.TextBox()
        Me.lblCenaObedaKc = New System.Windows.Forms.Label()
        Me.lblCenaObeda = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblJednotka = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDotace = New System.Windows.Forms.TextBox()
        Me.lblDotace = New System.Windows.Forms.Label()
        Me.txtVychoziPocet = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblVychoziPecovatelka = New System.Windows.Forms.Label()
        Me.txtCAS = New PELVALIX.IntegerTextBox()
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.cmbVychoziPecovatelka2 = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cmbUkon2 = New DevExpress.XtraEditors.ImageComboBoxEdit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraZadavat.SuspendLayout()
        Me.fraMaska.SuspendLayout()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbVychoziPecovatelka2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbUkon2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtCenaObeda
        '
        Me.txtCenaObeda.AcceptsReturn = True
        Me.txtCenaObeda.BackColor = System.Drawing.SystemColors.Window
        Me.txtCenaObeda.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCenaObeda.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "CENAOBEDA", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "N2"))
        Me.txtCenaObeda.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCenaObeda.Location = New System.Drawing.Point(59, 60)
        Me.txtCenaObeda.Name = "txtCenaObeda"
        Me.txtCenaObeda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCenaObeda.Size = New System.Drawing.Size(61, 23)
        Me.txtCenaObeda.TabIndex = 9
        Me.txtCenaObeda.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.UKONY)
        '
        'fraZadavat
        '
        Me.fraZadavat.BackColor = System.Drawing.SystemColors.Control
        Me.fraZadavat.Controls.Add(Me.txtCetnostSlovy)
        Me.fraZadavat.Controls.Add(Me.Label3)
        Me.fraZadavat.Controls.Add(Me.txtKolikrat)
        Me.fraZadavat.Controls.Add(Me.lblKolikrat)
        Me.fraZadavat.Controls.Add(Me.cmbCetnostJak)
        Me.fraZadavat.Controls.Add(Me.fraMaska)
        Me.fraZadavat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraZadavat.Location = New System.Drawing.Point(12, 158)
        Me.fraZadavat.Name = "fraZadavat"
        Me.fraZadavat.Padding = New System.Windows.Forms.Padding(0)
        Me.fraZadavat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraZadavat.Size = New System.Drawing.Size(421, 141)
        Me.fraZadavat.TabIndex = 16
        Me.fraZadavat.TabStop = False
        Me.fraZadavat.Text = "Předpokládaná četnost úkonů"
        '
        'txtCetnostSlovy
        '
        Me.txtCetnostSlovy.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "CETNOSTSLOVY", True))
        Me.txtCetnostSlovy.Location = New System.Drawing.Point(179, 107)
        Me.txtCetnostSlovy.Name = "txtCetnostSlovy"
        Me.txtCetnostSlovy.Size = New System.Drawing.Size(231, 23)
        Me.txtCetnostSlovy.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 109)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(145, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Četnost slovy na smlouvě:"
        '
        'txtKolikrat
        '
        Me.txtKolikrat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "KOLIKRAT", True))
        Me.txtKolikrat.Location = New System.Drawing.Point(56, 46)
        Me.txtKolikrat.Name = "txtKolikrat"
        Me.txtKolikrat.Size = New System.Drawing.Size(37, 23)
        Me.txtKolikrat.TabIndex = 2
        Me.txtKolikrat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblKolikrat
        '
        Me.lblKolikrat.AutoSize = True
        Me.lblKolikrat.Location = New System.Drawing.Point(3, 49)
        Me.lblKolikrat.Name = "lblKolikrat"
        Me.lblKolikrat.Size = New System.Drawing.Size(50, 15)
        Me.lblKolikrat.TabIndex = 1
        Me.lblKolikrat.Text = "Kolikrát:"
        '
        'cmbCetnostJak
        '
        Me.cmbCetnostJak.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCetnostJak.FormattingEnabled = True
        Me.cmbCetnostJak.Location = New System.Drawing.Point(57, 17)
        Me.cmbCetnostJak.Name = "cmbCetnostJak"
        Me.cmbCetnostJak.Size = New System.Drawing.Size(353, 23)
        Me.cmbCetnostJak.TabIndex = 0
        '
        'fraMaska
        '
        Me.fraMaska.BackColor = System.Drawing.SystemColors.Control
        Me.fraMaska.Controls.Add(Me.chkVeSvatek)
        Me.fraMaska.Controls.Add(Me._chkDen_7)
        Me.fraMaska.Controls.Add(Me._chkDen_6)
        Me.fraMaska.Controls.Add(Me._chkDen_5)
        Me.fraMaska.Controls.Add(Me._chkDen_4)
        Me.fraMaska.Controls.Add(Me._chkDen_3)
        Me.fraMaska.Controls.Add(Me._chkDen_2)
        Me.fraMaska.Controls.Add(Me._chkDen_1)
        Me.fraMaska.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraMaska.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMaska.Location = New System.Drawing.Point(6, 73)
        Me.fraMaska.Name = "fraMaska"
        Me.fraMaska.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMaska.Size = New System.Drawing.Size(404, 28)
        Me.fraMaska.TabIndex = 3
        Me.fraMaska.Text = "Frame1"
        '
        'chkVeSvatek
        '
        Me.chkVeSvatek.AutoSize = True
        Me.chkVeSvatek.BackColor = System.Drawing.SystemColors.Control
        Me.chkVeSvatek.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkVeSvatek.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsData, "TAKEVESVATEK", True))
        Me.chkVeSvatek.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkVeSvatek.Location = New System.Drawing.Point(355, 3)
        Me.chkVeSvatek.Name = "chkVeSvatek"
        Me.chkVeSvatek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkVeSvatek.Size = New System.Drawing.Size(39, 19)
        Me.chkVeSvatek.TabIndex = 7
        Me.chkVeSvatek.TabStop = False
        Me.chkVeSvatek.Text = "SV"
        Me.chkVeSvatek.UseVisualStyleBackColor = True
        '
        '_chkDen_7
        '
        Me._chkDen_7.AutoSize = True
        Me._chkDen_7.BackColor = System.Drawing.SystemColors.Control
        Me._chkDen_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDen_7.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsData, "_7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._chkDen_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkDen_7.Location = New System.Drawing.Point(303, 3)
        Me._chkDen_7.Name = "_chkDen_7"
        Me._chkDen_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDen_7.Size = New System.Drawing.Size(41, 19)
        Me._chkDen_7.TabIndex = 6
        Me._chkDen_7.Text = "Ne"
        Me._chkDen_7.UseVisualStyleBackColor = True
        '
        '_chkDen_6
        '
        Me._chkDen_6.AutoSize = True
        Me._chkDen_6.BackColor = System.Drawing.SystemColors.Control
        Me._chkDen_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDen_6.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsData, "_6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._chkDen_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkDen_6.Location = New System.Drawing.Point(251, 3)
        Me._chkDen_6.Name = "_chkDen_6"
        Me._chkDen_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDen_6.Size = New System.Drawing.Size(39, 19)
        Me._chkDen_6.TabIndex = 5
        Me._chkDen_6.Text = "So"
        Me._chkDen_6.UseVisualStyleBackColor = True
        '
        '_chkDen_5
        '
        Me._chkDen_5.AutoSize = True
        Me._chkDen_5.BackColor = System.Drawing.SystemColors.Control
        Me._chkDen_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDen_5.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsData, "_5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._chkDen_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkDen_5.Location = New System.Drawing.Point(200, 3)
        Me._chkDen_5.Name = "_chkDen_5"
        Me._chkDen_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDen_5.Size = New System.Drawing.Size(39, 19)
        Me._chkDen_5.TabIndex = 4
        Me._chkDen_5.Text = "Pá"
        Me._chkDen_5.UseVisualStyleBackColor = True
        '
        '_chkDen_4
        '
        Me._chkDen_4.AutoSize = True
        Me._chkDen_4.BackColor = System.Drawing.SystemColors.Control
        Me._chkDen_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDen_4.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsData, "_4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._chkDen_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkDen_4.Location = New System.Drawing.Point(150, 3)
        Me._chkDen_4.Name = "_chkDen_4"
        Me._chkDen_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDen_4.Size = New System.Drawing.Size(38, 19)
        Me._chkDen_4.TabIndex = 3
        Me._chkDen_4.Text = "Čt"
        Me._chkDen_4.UseVisualStyleBackColor = True
        '
        '_chkDen_3
        '
        Me._chkDen_3.AutoSize = True
        Me._chkDen_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkDen_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDen_3.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsData, "_3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._chkDen_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkDen_3.Location = New System.Drawing.Point(101, 3)
        Me._chkDen_3.Name = "_chkDen_3"
        Me._chkDen_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDen_3.Size = New System.Drawing.Size(36, 19)
        Me._chkDen_3.TabIndex = 2
        Me._chkDen_3.Text = "St"
        Me._chkDen_3.UseVisualStyleBackColor = True
        '
        '_chkDen_2
        '
        Me._chkDen_2.AutoSize = True
        Me._chkDen_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkDen_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDen_2.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsData, "_2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._chkDen_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkDen_2.Location = New System.Drawing.Point(51, 3)
        Me._chkDen_2.Name = "_chkDen_2"
        Me._chkDen_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDen_2.Size = New System.Drawing.Size(38, 19)
        Me._chkDen_2.TabIndex = 1
        Me._chkDen_2.Text = "Út"
        Me._chkDen_2.UseVisualStyleBackColor = True
        '
        '_chkDen_1
        '
        Me._chkDen_1.AutoSize = True
        Me._chkDen_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkDen_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkDen_1.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsData, "_1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._chkDen_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkDen_1.Location = New System.Drawing.Point(8, 3)
        Me._chkDen_1.Name = "_chkDen_1"
        Me._chkDen_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkDen_1.Size = New System.Drawing.Size(40, 19)
        Me._chkDen_1.TabIndex = 0
        Me._chkDen_1.Text = "Po"
        Me._chkDen_1.UseVisualStyleBackColor = True
        '
        'txtCena
        '
        Me.txtCena.AcceptsReturn = True
        Me.txtCena.BackColor = System.Drawing.SystemColors.Window
        Me.txtCena.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCena.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "CENA", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "N2"))
        Me.txtCena.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCena.Location = New System.Drawing.Point(59, 33)
        Me.txtCena.Name = "txtCena"
        Me.txtCena.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCena.Size = New System.Drawing.Size(61, 23)
        Me.txtCena.TabIndex = 6
        Me.txtCena.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCenaObedaKc
        '
        Me.lblCenaObedaKc.BackColor = System.Drawing.SystemColors.Control
        Me.lblCenaObedaKc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCenaObedaKc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCenaObedaKc.Location = New System.Drawing.Point(126, 63)
        Me.lblCenaObedaKc.Name = "lblCenaObedaKc"
        Me.lblCenaObedaKc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCenaObedaKc.Size = New System.Drawing.Size(51, 16)
        Me.lblCenaObedaKc.TabIndex = 10
        Me.lblCenaObedaKc.Text = "Kč"
        '
        'lblCenaObeda
        '
        Me.lblCenaObeda.AutoSize = True
        Me.lblCenaObeda.BackColor = System.Drawing.SystemColors.Control
        Me.lblCenaObeda.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCenaObeda.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCenaObeda.Location = New System.Drawing.Point(12, 63)
        Me.lblCenaObeda.Name = "lblCenaObeda"
        Me.lblCenaObeda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCenaObeda.Size = New System.Drawing.Size(39, 15)
        Me.lblCenaObeda.TabIndex = 7
        Me.lblCenaObeda.Text = "Oběd:"
        Me.lblCenaObeda.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(183, 35)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(144, 15)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Odhad času (v minutách):"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblJednotka
        '
        Me.lblJednotka.BackColor = System.Drawing.SystemColors.Control
        Me.lblJednotka.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJednotka.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJednotka.Location = New System.Drawing.Point(126, 37)
        Me.lblJednotka.Name = "lblJednotka"
        Me.lblJednotka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJednotka.Size = New System.Drawing.Size(51, 16)
        Me.lblJednotka.TabIndex = 4
        Me.lblJednotka.Text = "Kč"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(12, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(37, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Cena:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(42, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Název:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDotace
        '
        Me.txtDotace.AcceptsReturn = True
        Me.txtDotace.BackColor = System.Drawing.SystemColors.Window
        Me.txtDotace.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDotace.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "DOTACE", True))
        Me.txtDotace.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDotace.Location = New System.Drawing.Point(367, 59)
        Me.txtDotace.Name = "txtDotace"
        Me.txtDotace.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDotace.Size = New System.Drawing.Size(55, 23)
        Me.txtDotace.TabIndex = 8
        Me.txtDotace.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDotace
        '
        Me.lblDotace.AutoSize = True
        Me.lblDotace.BackColor = System.Drawing.SystemColors.Control
        Me.lblDotace.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDotace.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDotace.Location = New System.Drawing.Point(183, 63)
        Me.lblDotace.Name = "lblDotace"
        Me.lblDotace.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDotace.Size = New System.Drawing.Size(47, 15)
        Me.lblDotace.TabIndex = 11
        Me.lblDotace.Text = "Dotace:"
        Me.lblDotace.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtVychoziPocet
        '
        Me.txtVychoziPocet.AcceptsReturn = True
        Me.txtVychoziPocet.BackColor = System.Drawing.SystemColors.Window
        Me.txtVychoziPocet.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVychoziPocet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "VYCHOZIPOCET", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "0.####"))
        Me.txtVychoziPocet.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVychoziPocet.Location = New System.Drawing.Point(367, 86)
        Me.txtVychoziPocet.Name = "txtVychoziPocet"
        Me.txtVychoziPocet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVychoziPocet.Size = New System.Drawing.Size(55, 23)
        Me.txtVychoziPocet.TabIndex = 13
        Me.txtVychoziPocet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(183, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(144, 15)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Výchozí počet v kalendáři:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVychoziPecovatelka
        '
        Me.lblVychoziPecovatelka.AutoSize = True
        Me.lblVychoziPecovatelka.BackColor = System.Drawing.SystemColors.Control
        Me.lblVychoziPecovatelka.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVychoziPecovatelka.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVychoziPecovatelka.Location = New System.Drawing.Point(15, 116)
        Me.lblVychoziPecovatelka.Name = "lblVychoziPecovatelka"
        Me.lblVychoziPecovatelka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVychoziPecovatelka.Size = New System.Drawing.Size(117, 15)
        Me.lblVychoziPecovatelka.TabIndex = 14
        Me.lblVychoziPecovatelka.Text = "Výchozí pečovatelka:"
        Me.lblVychoziPecovatelka.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCAS
        '
        Me.txtCAS.AcceptsReturn = True
        Me.txtCAS.BackColor = System.Drawing.SystemColors.Window
        Me.txtCAS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCAS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "CAS", True))
        Me.txtCAS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCAS.Location = New System.Drawing.Point(367, 32)
        Me.txtCAS.Name = "txtCAS"
        Me.txtCAS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCAS.Size = New System.Drawing.Size(55, 23)
        Me.txtCAS.TabIndex = 5
        Me.txtCAS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'cmbVychoziPecovatelka2
        '
        Me.cmbVychoziPecovatelka2.EditValue = ""
        Me.cmbVychoziPecovatelka2.Location = New System.Drawing.Point(171, 113)
        Me.cmbVychoziPecovatelka2.Name = "cmbVychoziPecovatelka2"
        Me.cmbVychoziPecovatelka2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmbVychoziPecovatelka2.Properties.Appearance.Options.UseFont = True
        Me.cmbVychoziPecovatelka2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbVychoziPecovatelka2.Properties.NullText = ""
        Me.cmbVychoziPecovatelka2.Properties.View = Me.GridView1
        Me.cmbVychoziPecovatelka2.Size = New System.Drawing.Size(251, 22)
        Me.cmbVychoziPecovatelka2.TabIndex = 15
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'cmbUkon2
        '
        Me.cmbUkon2.Location = New System.Drawing.Point(60, 6)
        Me.cmbUkon2.Name = "cmbUkon2"
        Me.cmbUkon2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbUkon2.Properties.Appearance.Options.UseFont = True
        Me.cmbUkon2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbUkon2.Size = New System.Drawing.Size(362, 22)
        Me.cmbUkon2.TabIndex = 1
        '
        'frmUkony
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(443, 344)
        Me.Controls.Add(Me.cmbUkon2)
        Me.Controls.Add(Me.cmbVychoziPecovatelka2)
        Me.Controls.Add(Me.lblVychoziPecovatelka)
        Me.Controls.Add(Me.txtVychoziPocet)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblDotace)
        Me.Controls.Add(Me.txtDotace)
        Me.Controls.Add(Me.txtCenaObeda)
        Me.Controls.Add(Me.txtCAS)
        Me.Controls.Add(Me.fraZadavat)
        Me.Controls.Add(Me.txtCena)
        Me.Controls.Add(Me.lblCenaObedaKc)
        Me.Controls.Add(Me.lblCenaObeda)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblJednotka)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = Global.PELVALIX.My.Resources.Resources.pece_ikona
        Me.Location = New System.Drawing.Point(226, 135)
        Me.Name = "frmUkony"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = "Úkon"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.lblJednotka, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.lblCenaObeda, 0)
        Me.Controls.SetChildIndex(Me.lblCenaObedaKc, 0)
        Me.Controls.SetChildIndex(Me.txtCena, 0)
        Me.Controls.SetChildIndex(Me.fraZadavat, 0)
        Me.Controls.SetChildIndex(Me.txtCAS, 0)
        Me.Controls.SetChildIndex(Me.txtCenaObeda, 0)
        Me.Controls.SetChildIndex(Me.txtDotace, 0)
        Me.Controls.SetChildIndex(Me.lblDotace, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.txtVychoziPocet, 0)
        Me.Controls.SetChildIndex(Me.lblVychoziPecovatelka, 0)
        Me.Controls.SetChildIndex(Me.cmbVychoziPecovatelka2, 0)
        Me.Controls.SetChildIndex(Me.cmbUkon2, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraZadavat.ResumeLayout(False)
        Me.fraZadavat.PerformLayout()
        Me.fraMaska.ResumeLayout(False)
        Me.fraMaska.PerformLayout()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbVychoziPecovatelka2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbUkon2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
	Friend WithEvents cmbCetnostJak As System.Windows.Forms.ComboBox
	Friend WithEvents txtKolikrat As System.Windows.Forms.TextBox
	Friend WithEvents lblKolikrat As System.Windows.Forms.Label
	Public WithEvents chkVeSvatek As System.Windows.Forms.CheckBox
    Public WithEvents txtDotace As System.Windows.Forms.TextBox
    Public WithEvents lblDotace As System.Windows.Forms.Label
    Friend WithEvents txtCetnostSlovy As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents txtVychoziPocet As System.Windows.Forms.TextBox
	Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents lblVychoziPecovatelka As System.Windows.Forms.Label
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents cmbVychoziPecovatelka2 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cmbUkon2 As DevExpress.XtraEditors.ImageComboBoxEdit
End Class
