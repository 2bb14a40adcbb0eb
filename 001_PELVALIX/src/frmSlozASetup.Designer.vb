<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSlozASetup
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		IsInitializing = False
	End Sub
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
	Public WithEvents txtNazevSouboru As System.Windows.Forms.TextBox
	Public WithEvents txtCisloSmlouvy As System.Windows.Forms.TextBox
	Public WithEvents cmdHelp As System.Windows.Forms.Button
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents cmdOk As System.Windows.Forms.Button
	Public WithEvents cmbZpusobDistribuce As System.Windows.Forms.ComboBox
	Public WithEvents txtPscMajitele As System.Windows.Forms.TextBox
	Public WithEvents txtObecMajitele As System.Windows.Forms.TextBox
	Public WithEvents txtUliceMajitele As System.Windows.Forms.TextBox
	Public WithEvents txtAdresaMajitele2 As System.Windows.Forms.TextBox
	Public WithEvents txtAdresaMajitele1 As System.Windows.Forms.TextBox
	Public WithEvents txtNazevASidloBanky As System.Windows.Forms.TextBox
	Public WithEvents txtKS As System.Windows.Forms.TextBox
	Public WithEvents txtKodBanky As System.Windows.Forms.TextBox
	Public WithEvents txtUcet2 As System.Windows.Forms.TextBox
	Public WithEvents txtUcet1 As System.Windows.Forms.TextBox
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents lblPipisek As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.txtNazevSouboru = New System.Windows.Forms.TextBox()
		Me.txtCisloSmlouvy = New System.Windows.Forms.TextBox()
		Me.cmdHelp = New System.Windows.Forms.Button()
		Me.cmdCancel = New System.Windows.Forms.Button()
		Me.cmdOk = New System.Windows.Forms.Button()
		Me.cmbZpusobDistribuce = New System.Windows.Forms.ComboBox()
		Me.txtPscMajitele = New System.Windows.Forms.TextBox()
		Me.txtObecMajitele = New System.Windows.Forms.TextBox()
		Me.txtUliceMajitele = New System.Windows.Forms.TextBox()
		Me.txtAdresaMajitele2 = New System.Windows.Forms.TextBox()
		Me.txtAdresaMajitele1 = New System.Windows.Forms.TextBox()
		Me.txtNazevASidloBanky = New System.Windows.Forms.TextBox()
		Me.txtKS = New System.Windows.Forms.TextBox()
		Me.txtKodBanky = New System.Windows.Forms.TextBox()
		Me.txtUcet2 = New System.Windows.Forms.TextBox()
		Me.txtUcet1 = New System.Windows.Forms.TextBox()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.lblPipisek = New System.Windows.Forms.Label()
		Me.SuspendLayout()
		Me.txtNazevSouboru.AcceptsReturn = True
		Me.txtNazevSouboru.BackColor = System.Drawing.SystemColors.Window
		Me.txtNazevSouboru.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNazevSouboru.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.txtNazevSouboru.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNazevSouboru.Location = New System.Drawing.Point(166, 258)
		Me.txtNazevSouboru.Name = "txtNazevSouboru"
		Me.txtNazevSouboru.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNazevSouboru.Size = New System.Drawing.Size(211, 21)
		Me.txtNazevSouboru.TabIndex = 26
		Me.txtCisloSmlouvy.AcceptsReturn = True
		Me.txtCisloSmlouvy.BackColor = System.Drawing.SystemColors.Window
		Me.txtCisloSmlouvy.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCisloSmlouvy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.txtCisloSmlouvy.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCisloSmlouvy.Location = New System.Drawing.Point(166, 234)
		Me.txtCisloSmlouvy.Name = "txtCisloSmlouvy"
		Me.txtCisloSmlouvy.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCisloSmlouvy.Size = New System.Drawing.Size(211, 21)
		Me.txtCisloSmlouvy.TabIndex = 24
		Me.cmdHelp.BackColor = System.Drawing.SystemColors.Control
		Me.cmdHelp.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdHelp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdHelp.Location = New System.Drawing.Point(382, 80)
		Me.cmdHelp.Name = "cmdHelp"
		Me.cmdHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdHelp.Size = New System.Drawing.Size(90, 28)
		Me.cmdHelp.TabIndex = 11
		Me.cmdHelp.Text = "&Nápověda"
		Me.cmdHelp.UseVisualStyleBackColor = True
		Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCancel.Location = New System.Drawing.Point(382, 46)
		Me.cmdCancel.Name = "cmdCancel"
		Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCancel.Size = New System.Drawing.Size(90, 28)
		Me.cmdCancel.TabIndex = 7
		Me.cmdCancel.Text = "&Zrušit"
		Me.cmdCancel.UseVisualStyleBackColor = True
		Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOk.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
		Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdOk.Location = New System.Drawing.Point(382, 12)
		Me.cmdOk.Name = "cmdOk"
		Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOk.Size = New System.Drawing.Size(90, 28)
		Me.cmdOk.TabIndex = 4
		Me.cmdOk.Text = "&Ok"
		Me.cmdOk.UseVisualStyleBackColor = True
		Me.cmbZpusobDistribuce.BackColor = System.Drawing.SystemColors.Window
		Me.cmbZpusobDistribuce.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbZpusobDistribuce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbZpusobDistribuce.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbZpusobDistribuce.Location = New System.Drawing.Point(166, 210)
		Me.cmbZpusobDistribuce.Name = "cmbZpusobDistribuce"
		Me.cmbZpusobDistribuce.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbZpusobDistribuce.Size = New System.Drawing.Size(211, 23)
		Me.cmbZpusobDistribuce.TabIndex = 22
		Me.txtPscMajitele.AcceptsReturn = True
		Me.txtPscMajitele.BackColor = System.Drawing.SystemColors.Window
		Me.txtPscMajitele.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPscMajitele.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.txtPscMajitele.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPscMajitele.Location = New System.Drawing.Point(166, 186)
		Me.txtPscMajitele.Name = "txtPscMajitele"
		Me.txtPscMajitele.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPscMajitele.Size = New System.Drawing.Size(211, 21)
		Me.txtPscMajitele.TabIndex = 20
		Me.txtObecMajitele.AcceptsReturn = True
		Me.txtObecMajitele.BackColor = System.Drawing.SystemColors.Window
		Me.txtObecMajitele.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtObecMajitele.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.txtObecMajitele.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtObecMajitele.Location = New System.Drawing.Point(166, 162)
		Me.txtObecMajitele.Name = "txtObecMajitele"
		Me.txtObecMajitele.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtObecMajitele.Size = New System.Drawing.Size(211, 21)
		Me.txtObecMajitele.TabIndex = 18
		Me.txtUliceMajitele.AcceptsReturn = True
		Me.txtUliceMajitele.BackColor = System.Drawing.SystemColors.Window
		Me.txtUliceMajitele.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUliceMajitele.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.txtUliceMajitele.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUliceMajitele.Location = New System.Drawing.Point(166, 138)
		Me.txtUliceMajitele.Name = "txtUliceMajitele"
		Me.txtUliceMajitele.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUliceMajitele.Size = New System.Drawing.Size(211, 21)
		Me.txtUliceMajitele.TabIndex = 16
		Me.txtAdresaMajitele2.AcceptsReturn = True
		Me.txtAdresaMajitele2.BackColor = System.Drawing.SystemColors.Window
		Me.txtAdresaMajitele2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAdresaMajitele2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.txtAdresaMajitele2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAdresaMajitele2.Location = New System.Drawing.Point(166, 114)
		Me.txtAdresaMajitele2.Name = "txtAdresaMajitele2"
		Me.txtAdresaMajitele2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAdresaMajitele2.Size = New System.Drawing.Size(211, 21)
		Me.txtAdresaMajitele2.TabIndex = 14
		Me.txtAdresaMajitele1.AcceptsReturn = True
		Me.txtAdresaMajitele1.BackColor = System.Drawing.SystemColors.Window
		Me.txtAdresaMajitele1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAdresaMajitele1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.txtAdresaMajitele1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAdresaMajitele1.Location = New System.Drawing.Point(166, 90)
		Me.txtAdresaMajitele1.Name = "txtAdresaMajitele1"
		Me.txtAdresaMajitele1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAdresaMajitele1.Size = New System.Drawing.Size(211, 21)
		Me.txtAdresaMajitele1.TabIndex = 12
		Me.txtNazevASidloBanky.AcceptsReturn = True
		Me.txtNazevASidloBanky.BackColor = System.Drawing.SystemColors.Window
		Me.txtNazevASidloBanky.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNazevASidloBanky.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.txtNazevASidloBanky.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNazevASidloBanky.Location = New System.Drawing.Point(166, 66)
		Me.txtNazevASidloBanky.Name = "txtNazevASidloBanky"
		Me.txtNazevASidloBanky.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNazevASidloBanky.Size = New System.Drawing.Size(211, 21)
		Me.txtNazevASidloBanky.TabIndex = 9
		Me.txtKS.AcceptsReturn = True
		Me.txtKS.BackColor = System.Drawing.SystemColors.Window
		Me.txtKS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtKS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.txtKS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtKS.Location = New System.Drawing.Point(166, 42)
		Me.txtKS.Name = "txtKS"
		Me.txtKS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtKS.Size = New System.Drawing.Size(55, 21)
		Me.txtKS.TabIndex = 6
		Me.txtKodBanky.AcceptsReturn = True
		Me.txtKodBanky.BackColor = System.Drawing.SystemColors.Window
		Me.txtKodBanky.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtKodBanky.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.txtKodBanky.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtKodBanky.Location = New System.Drawing.Point(322, 15)
		Me.txtKodBanky.Name = "txtKodBanky"
		Me.txtKodBanky.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtKodBanky.Size = New System.Drawing.Size(55, 21)
		Me.txtKodBanky.TabIndex = 3
		Me.txtUcet2.AcceptsReturn = True
		Me.txtUcet2.BackColor = System.Drawing.SystemColors.Window
		Me.txtUcet2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUcet2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.txtUcet2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUcet2.Location = New System.Drawing.Point(226, 15)
		Me.txtUcet2.Name = "txtUcet2"
		Me.txtUcet2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUcet2.Size = New System.Drawing.Size(91, 21)
		Me.txtUcet2.TabIndex = 2
		Me.txtUcet1.AcceptsReturn = True
		Me.txtUcet1.BackColor = System.Drawing.SystemColors.Window
		Me.txtUcet1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUcet1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.txtUcet1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUcet1.Location = New System.Drawing.Point(166, 15)
		Me.txtUcet1.Name = "txtUcet1"
		Me.txtUcet1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUcet1.Size = New System.Drawing.Size(55, 21)
		Me.txtUcet1.TabIndex = 1
		Me.Label10.AutoSize = True
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(21, 258)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(111, 13)
		Me.Label10.TabIndex = 25
		Me.Label10.Text = "Název výst. souboru:"
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(65, 234)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(67, 13)
		Me.Label1.TabIndex = 23
		Me.Label1.Text = "Číslo klienta:"
		Me.Label9.AutoSize = True
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(37, 210)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(95, 13)
		Me.Label9.TabIndex = 21
		Me.Label9.Text = "Způsob distribuce:"
		Me.Label8.AutoSize = True
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(38, 186)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(94, 13)
		Me.Label8.TabIndex = 19
		Me.Label8.Text = "PSČ majitele účtu:"
		Me.Label7.AutoSize = True
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(32, 162)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(100, 13)
		Me.Label7.TabIndex = 17
		Me.Label7.Text = "Obec majitele účtu:"
		Me.Label6.AutoSize = True
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(35, 138)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(97, 13)
		Me.Label6.TabIndex = 15
		Me.Label6.Text = "Ulice majitele účtu:"
		Me.Label5.AutoSize = True
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(10, 114)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(122, 13)
		Me.Label5.TabIndex = 13
		Me.Label5.Text = "Název majitele účtu (2):"
		Me.Label4.AutoSize = True
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(10, 90)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(122, 13)
		Me.Label4.TabIndex = 10
		Me.Label4.Text = "Název majitele účtu (1):"
		Me.Label3.AutoSize = True
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(26, 66)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(106, 13)
		Me.Label3.TabIndex = 8
		Me.Label3.Text = "Název a sídlo banky:"
		Me.Label2.AutoSize = True
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(34, 42)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(98, 13)
		Me.Label2.TabIndex = 5
		Me.Label2.Text = "Konstantní symbol:"
		Me.lblPipisek.AutoSize = True
		Me.lblPipisek.BackColor = System.Drawing.SystemColors.Control
		Me.lblPipisek.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblPipisek.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.lblPipisek.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPipisek.Location = New System.Drawing.Point(7, 15)
		Me.lblPipisek.Name = "lblPipisek"
		Me.lblPipisek.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblPipisek.Size = New System.Drawing.Size(125, 13)
		Me.lblPipisek.TabIndex = 0
		Me.lblPipisek.Text = "Předčíslí/č.ú./kód banky:"
		Me.AcceptButton = Me.cmdOk
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton = Me.cmdCancel
		Me.ClientSize = New System.Drawing.Size(484, 329)
		Me.Controls.Add(Me.txtNazevSouboru)
		Me.Controls.Add(Me.txtCisloSmlouvy)
		Me.Controls.Add(Me.cmdHelp)
		Me.Controls.Add(Me.cmdCancel)
		Me.Controls.Add(Me.cmdOk)
		Me.Controls.Add(Me.cmbZpusobDistribuce)
		Me.Controls.Add(Me.txtPscMajitele)
		Me.Controls.Add(Me.txtObecMajitele)
		Me.Controls.Add(Me.txtUliceMajitele)
		Me.Controls.Add(Me.txtAdresaMajitele2)
		Me.Controls.Add(Me.txtAdresaMajitele1)
		Me.Controls.Add(Me.txtNazevASidloBanky)
		Me.Controls.Add(Me.txtKS)
		Me.Controls.Add(Me.txtKodBanky)
		Me.Controls.Add(Me.txtUcet2)
		Me.Controls.Add(Me.txtUcet1)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.lblPipisek)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = Global.PELVALIX.My.Resources.Resources.moznosti_ikona
		Me.Location = New System.Drawing.Point(293, 231)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmSlozASetup"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Nastavení PK 'A' pro emitaci"
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
