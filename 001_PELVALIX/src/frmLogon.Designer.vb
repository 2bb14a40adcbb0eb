<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmLogon
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		IsInitializing = False
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Public WithEvents cmdNapoveda As DevExpress.XtraEditors.SimpleButton
    Public WithEvents cmdZrusit As DevExpress.XtraEditors.SimpleButton
    Public WithEvents txtName As System.Windows.Forms.TextBox
    Public WithEvents txtPassword As System.Windows.Forms.TextBox
    Public WithEvents optSQL As System.Windows.Forms.RadioButton
    Public WithEvents optIntegrated As System.Windows.Forms.RadioButton
    Public WithEvents cmbServer As System.Windows.Forms.ComboBox
    Public WithEvents cmdOk As DevExpress.XtraEditors.SimpleButton
    Public WithEvents lblJmeno As System.Windows.Forms.Label
    Public WithEvents lblHeslo As System.Windows.Forms.Label
    Public WithEvents lblPouzitim As System.Windows.Forms.Label
    Public WithEvents lblServer As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdNapoveda = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdZrusit = New DevExpress.XtraEditors.SimpleButton()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.optSQL = New System.Windows.Forms.RadioButton()
        Me.optIntegrated = New System.Windows.Forms.RadioButton()
        Me.cmbServer = New System.Windows.Forms.ComboBox()
        Me.cmdOk = New DevExpress.XtraEditors.SimpleButton()
        Me.lblJmeno = New System.Windows.Forms.Label()
        Me.lblHeslo = New System.Windows.Forms.Label()
        Me.lblPouzitim = New System.Windows.Forms.Label()
        Me.lblServer = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmbDatabaze = New System.Windows.Forms.ComboBox()
        Me.lblDatabaze = New System.Windows.Forms.Label()
        Me.lblLine = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblCapsLock = New System.Windows.Forms.Label()
        Me.tmrCapsLock = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdNapoveda
        '
        Me.cmdNapoveda.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdNapoveda.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNapoveda.Appearance.Options.UseFont = True
        Me.cmdNapoveda.Appearance.Options.UseForeColor = True
        Me.cmdNapoveda.Appearance.Options.UseTextOptions = True
        Me.cmdNapoveda.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdNapoveda.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNapoveda.Image = My.Resources.Resources.help16x16
        Me.cmdNapoveda.Location = New System.Drawing.Point(203, 243)
        Me.cmdNapoveda.Name = "cmdNapoveda"
        Me.cmdNapoveda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNapoveda.Size = New System.Drawing.Size(90, 28)
        Me.cmdNapoveda.TabIndex = 17
        Me.cmdNapoveda.Text = "&Nápověda"
        '
        'cmdZrusit
        '
        Me.cmdZrusit.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdZrusit.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdZrusit.Appearance.Options.UseFont = True
        Me.cmdZrusit.Appearance.Options.UseForeColor = True
        Me.cmdZrusit.Appearance.Options.UseTextOptions = True
        Me.cmdZrusit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdZrusit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdZrusit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdZrusit.Image = My.Resources.Resources.cancel16x16
        Me.cmdZrusit.Location = New System.Drawing.Point(107, 243)
        Me.cmdZrusit.Name = "cmdZrusit"
        Me.cmdZrusit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdZrusit.Size = New System.Drawing.Size(90, 28)
        Me.cmdZrusit.TabIndex = 16
        Me.cmdZrusit.Text = "&Zrušit"
        '
        'txtName
        '
        Me.txtName.AcceptsReturn = True
        Me.txtName.BackColor = System.Drawing.SystemColors.Window
        Me.txtName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtName.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtName.Location = New System.Drawing.Point(155, 151)
        Me.txtName.Name = "txtName"
        Me.txtName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtName.Size = New System.Drawing.Size(139, 23)
        Me.txtName.TabIndex = 10
        '
        'txtPassword
        '
        Me.txtPassword.AcceptsReturn = True
        Me.txtPassword.BackColor = System.Drawing.SystemColors.Window
        Me.txtPassword.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPassword.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPassword.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPassword.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPassword.Location = New System.Drawing.Point(155, 178)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPassword.Size = New System.Drawing.Size(139, 23)
        Me.txtPassword.TabIndex = 12
        '
        'optSQL
        '
        Me.optSQL.BackColor = System.Drawing.SystemColors.Control
        Me.optSQL.Checked = True
        Me.optSQL.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSQL.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optSQL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSQL.Location = New System.Drawing.Point(21, 121)
        Me.optSQL.Name = "optSQL"
        Me.optSQL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSQL.Size = New System.Drawing.Size(211, 19)
        Me.optSQL.TabIndex = 7
        Me.optSQL.TabStop = True
        Me.optSQL.Text = "Ověření SQL serveru"
        Me.optSQL.UseVisualStyleBackColor = True
        '
        'optIntegrated
        '
        Me.optIntegrated.BackColor = System.Drawing.SystemColors.Control
        Me.optIntegrated.Cursor = System.Windows.Forms.Cursors.Default
        Me.optIntegrated.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optIntegrated.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optIntegrated.Location = New System.Drawing.Point(21, 97)
        Me.optIntegrated.Name = "optIntegrated"
        Me.optIntegrated.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optIntegrated.Size = New System.Drawing.Size(211, 19)
        Me.optIntegrated.TabIndex = 6
        Me.optIntegrated.TabStop = True
        Me.optIntegrated.Text = "Ověření WINDOWS"
        Me.optIntegrated.UseVisualStyleBackColor = True
        '
        'cmbServer
        '
        Me.cmbServer.BackColor = System.Drawing.SystemColors.Window
        Me.cmbServer.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbServer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbServer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbServer.Location = New System.Drawing.Point(155, 18)
        Me.cmbServer.Name = "cmbServer"
        Me.cmbServer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbServer.Size = New System.Drawing.Size(142, 23)
        Me.cmbServer.TabIndex = 1
        Me.cmbServer.Text = "cmbServer"
        '
        'cmdOk
        '
        Me.cmdOk.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdOk.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Appearance.Options.UseFont = True
        Me.cmdOk.Appearance.Options.UseForeColor = True
        Me.cmdOk.Appearance.Options.UseTextOptions = True
        Me.cmdOk.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.Image = My.Resources.Resources.ok16x16
        Me.cmdOk.Location = New System.Drawing.Point(11, 243)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(90, 28)
        Me.cmdOk.TabIndex = 15
        Me.cmdOk.Text = "&OK"
        '
        'lblJmeno
        '
        Me.lblJmeno.AutoSize = True
        Me.lblJmeno.BackColor = System.Drawing.SystemColors.Control
        Me.lblJmeno.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJmeno.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblJmeno.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJmeno.Location = New System.Drawing.Point(12, 154)
        Me.lblJmeno.Name = "lblJmeno"
        Me.lblJmeno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJmeno.Size = New System.Drawing.Size(94, 15)
        Me.lblJmeno.TabIndex = 9
        Me.lblJmeno.Text = "Jméno uživatele:"
        '
        'lblHeslo
        '
        Me.lblHeslo.AutoSize = True
        Me.lblHeslo.BackColor = System.Drawing.SystemColors.Control
        Me.lblHeslo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeslo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblHeslo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHeslo.Location = New System.Drawing.Point(12, 181)
        Me.lblHeslo.Name = "lblHeslo"
        Me.lblHeslo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeslo.Size = New System.Drawing.Size(40, 15)
        Me.lblHeslo.TabIndex = 11
        Me.lblHeslo.Text = "Heslo:"
        '
        'lblPouzitim
        '
        Me.lblPouzitim.AutoSize = True
        Me.lblPouzitim.BackColor = System.Drawing.SystemColors.Control
        Me.lblPouzitim.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPouzitim.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPouzitim.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPouzitim.Location = New System.Drawing.Point(18, 76)
        Me.lblPouzitim.Name = "lblPouzitim"
        Me.lblPouzitim.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPouzitim.Size = New System.Drawing.Size(98, 15)
        Me.lblPouzitim.TabIndex = 5
        Me.lblPouzitim.Text = "Připojit použitím:"
        Me.lblPouzitim.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblServer
        '
        Me.lblServer.AutoSize = True
        Me.lblServer.BackColor = System.Drawing.SystemColors.Control
        Me.lblServer.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblServer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblServer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblServer.Location = New System.Drawing.Point(63, 21)
        Me.lblServer.Name = "lblServer"
        Me.lblServer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblServer.Size = New System.Drawing.Size(65, 15)
        Me.lblServer.TabIndex = 0
        Me.lblServer.Text = "SQL server:"
        Me.lblServer.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.login32x32
        Me.PictureBox1.Location = New System.Drawing.Point(11, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'cmbDatabaze
        '
        Me.cmbDatabaze.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDatabaze.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDatabaze.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDatabaze.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbDatabaze.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDatabaze.Location = New System.Drawing.Point(155, 45)
        Me.cmbDatabaze.Name = "cmbDatabaze"
        Me.cmbDatabaze.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDatabaze.Size = New System.Drawing.Size(142, 23)
        Me.cmbDatabaze.TabIndex = 3
        Me.cmbDatabaze.Visible = False
        '
        'lblDatabaze
        '
        Me.lblDatabaze.AutoSize = True
        Me.lblDatabaze.BackColor = System.Drawing.SystemColors.Control
        Me.lblDatabaze.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDatabaze.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDatabaze.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDatabaze.Location = New System.Drawing.Point(63, 48)
        Me.lblDatabaze.Name = "lblDatabaze"
        Me.lblDatabaze.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDatabaze.Size = New System.Drawing.Size(58, 15)
        Me.lblDatabaze.TabIndex = 2
        Me.lblDatabaze.Text = "Databáze:"
        Me.lblDatabaze.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblDatabaze.Visible = False
        '
        'lblLine
        '
        Me.lblLine.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLine.Location = New System.Drawing.Point(15, 73)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(280, 1)
        Me.lblLine.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.Location = New System.Drawing.Point(15, 210)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(278, 1)
        Me.Label1.TabIndex = 13
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.DarkGray
        Me.lblVersion.Location = New System.Drawing.Point(13, 215)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(97, 15)
        Me.lblVersion.TabIndex = 14
        Me.lblVersion.Text = "Verze programu"
        '
        'lblCapsLock
        '
        Me.lblCapsLock.ForeColor = System.Drawing.Color.Red
        Me.lblCapsLock.Location = New System.Drawing.Point(155, 135)
        Me.lblCapsLock.Name = "lblCapsLock"
        Me.lblCapsLock.Size = New System.Drawing.Size(139, 13)
        Me.lblCapsLock.TabIndex = 8
        Me.lblCapsLock.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tmrCapsLock
        '
        Me.tmrCapsLock.Enabled = True
        Me.tmrCapsLock.Interval = 500
        '
        'frmLogon
        '
        Me.AcceptButton = Me.cmdOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CancelButton = Me.cmdZrusit
        Me.ClientSize = New System.Drawing.Size(309, 283)
        Me.Controls.Add(Me.lblCapsLock)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblLine)
        Me.Controls.Add(Me.lblDatabaze)
        Me.Controls.Add(Me.cmbDatabaze)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmdNapoveda)
        Me.Controls.Add(Me.cmdZrusit)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.optSQL)
        Me.Controls.Add(Me.optIntegrated)
        Me.Controls.Add(Me.cmbServer)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.lblJmeno)
        Me.Controls.Add(Me.lblHeslo)
        Me.Controls.Add(Me.lblPouzitim)
        Me.Controls.Add(Me.lblServer)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = My.Resources.Resources.login_ikona
        Me.Location = New System.Drawing.Point(235, 167)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLogon"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Připojení k SQL serveru"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Public WithEvents cmbDatabaze As System.Windows.Forms.ComboBox
    Public WithEvents lblDatabaze As System.Windows.Forms.Label
    Friend WithEvents lblLine As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblCapsLock As System.Windows.Forms.Label
    Friend WithEvents tmrCapsLock As System.Windows.Forms.Timer
#End Region
End Class
