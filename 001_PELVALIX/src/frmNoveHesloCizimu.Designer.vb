<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNoveHesloCizimu
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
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
	Public WithEvents txtNove2 As System.Windows.Forms.TextBox
	Public WithEvents txtNove1 As System.Windows.Forms.TextBox
	Public WithEvents cmdNapoveda As System.Windows.Forms.Button
	Public WithEvents cmdZrusit As System.Windows.Forms.Button
	Public WithEvents cmdOk As System.Windows.Forms.Button
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container
Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
Me.txtNove2 = New System.Windows.Forms.TextBox
Me.txtNove1 = New System.Windows.Forms.TextBox
Me.cmdNapoveda = New System.Windows.Forms.Button
Me.cmdZrusit = New System.Windows.Forms.Button
Me.cmdOk = New System.Windows.Forms.Button
Me.Image1 = New System.Windows.Forms.PictureBox
Me.Label2 = New System.Windows.Forms.Label
Me.Label1 = New System.Windows.Forms.Label
Me.lblMinimum = New System.Windows.Forms.Label
CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
Me.txtNove2.AcceptsReturn = True
Me.txtNove2.BackColor = System.Drawing.SystemColors.Window
Me.txtNove2.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtNove2.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
Me.txtNove2.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtNove2.ImeMode = System.Windows.Forms.ImeMode.Disable
Me.txtNove2.Location = New System.Drawing.Point(147, 64)
Me.txtNove2.Name = "txtNove2"
Me.txtNove2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
Me.txtNove2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtNove2.Size = New System.Drawing.Size(181, 21)
Me.txtNove2.TabIndex = 4
Me.txtNove2.Tag = "X"
Me.txtNove1.AcceptsReturn = True
Me.txtNove1.BackColor = System.Drawing.SystemColors.Window
Me.txtNove1.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtNove1.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
Me.txtNove1.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtNove1.ImeMode = System.Windows.Forms.ImeMode.Disable
Me.txtNove1.Location = New System.Drawing.Point(147, 12)
Me.txtNove1.Name = "txtNove1"
Me.txtNove1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
Me.txtNove1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtNove1.Size = New System.Drawing.Size(181, 21)
Me.txtNove1.TabIndex = 1
Me.txtNove1.Tag = "X"
Me.cmdNapoveda.BackColor = System.Drawing.SystemColors.Control
Me.cmdNapoveda.Cursor = System.Windows.Forms.Cursors.Default
Me.cmdNapoveda.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
Me.cmdNapoveda.ForeColor = System.Drawing.SystemColors.ControlText
Me.cmdNapoveda.Location = New System.Drawing.Point(238, 103)
Me.cmdNapoveda.Name = "cmdNapoveda"
Me.cmdNapoveda.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmdNapoveda.Size = New System.Drawing.Size(90, 28)
Me.cmdNapoveda.TabIndex = 7
Me.cmdNapoveda.Tag = "X"
Me.cmdNapoveda.Text = "Nápověda"
Me.cmdNapoveda.UseVisualStyleBackColor = True
Me.cmdZrusit.BackColor = System.Drawing.SystemColors.Control
Me.cmdZrusit.Cursor = System.Windows.Forms.Cursors.Default
Me.cmdZrusit.DialogResult = System.Windows.Forms.DialogResult.Cancel
Me.cmdZrusit.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
Me.cmdZrusit.ForeColor = System.Drawing.SystemColors.ControlText
Me.cmdZrusit.Location = New System.Drawing.Point(134, 103)
Me.cmdZrusit.Name = "cmdZrusit"
Me.cmdZrusit.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmdZrusit.Size = New System.Drawing.Size(90, 28)
Me.cmdZrusit.TabIndex = 6
Me.cmdZrusit.Tag = "X"
Me.cmdZrusit.Text = "Zrušit"
Me.cmdZrusit.UseVisualStyleBackColor = True
Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
Me.cmdOk.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
Me.cmdOk.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
Me.cmdOk.Location = New System.Drawing.Point(38, 103)
Me.cmdOk.Name = "cmdOk"
Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmdOk.Size = New System.Drawing.Size(90, 28)
Me.cmdOk.TabIndex = 5
Me.cmdOk.Tag = "X"
Me.cmdOk.Text = "Ok"
Me.cmdOk.UseVisualStyleBackColor = True
Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
Me.Image1.Image = Global.PELVALIX.My.Resources.Resources.zmenahesla32x32
Me.Image1.Location = New System.Drawing.Point(6, 12)
Me.Image1.Name = "Image1"
Me.Image1.Size = New System.Drawing.Size(32, 32)
Me.Image1.TabIndex = 6
Me.Image1.TabStop = False
Me.Label2.AutoSize = True
Me.Label2.BackColor = System.Drawing.SystemColors.Control
Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label2.Location = New System.Drawing.Point(58, 67)
Me.Label2.Name = "Label2"
Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label2.Size = New System.Drawing.Size(77, 13)
Me.Label2.TabIndex = 3
Me.Label2.Text = "Potvrdit heslo:"
Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
Me.Label1.AutoSize = True
Me.Label1.BackColor = System.Drawing.SystemColors.Control
Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label1.Location = New System.Drawing.Point(58, 15)
Me.Label1.Name = "Label1"
Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label1.Size = New System.Drawing.Size(64, 13)
Me.Label1.TabIndex = 0
Me.Label1.Text = "Nové heslo:"
Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
Me.lblMinimum.AutoSize = True
Me.lblMinimum.BackColor = System.Drawing.SystemColors.Control
Me.lblMinimum.Cursor = System.Windows.Forms.Cursors.Default
Me.lblMinimum.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
Me.lblMinimum.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblMinimum.Location = New System.Drawing.Point(144, 36)
Me.lblMinimum.Name = "lblMinimum"
Me.lblMinimum.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblMinimum.Size = New System.Drawing.Size(101, 13)
Me.lblMinimum.TabIndex = 2
Me.lblMinimum.Text = "(minimálně 4 znaky)"
Me.lblMinimum.TextAlign = System.Drawing.ContentAlignment.TopRight
Me.AcceptButton = Me.cmdOk
Me.AutoScaleDimensions = New System.Drawing.SizeF(96!, 96!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
Me.BackColor = System.Drawing.SystemColors.Control
Me.CancelButton = Me.cmdZrusit
Me.ClientSize = New System.Drawing.Size(345, 143)
Me.Controls.Add(Me.lblMinimum)
Me.Controls.Add(Me.txtNove2)
Me.Controls.Add(Me.txtNove1)
Me.Controls.Add(Me.cmdNapoveda)
Me.Controls.Add(Me.cmdZrusit)
Me.Controls.Add(Me.cmdOk)
Me.Controls.Add(Me.Image1)
Me.Controls.Add(Me.Label2)
Me.Controls.Add(Me.Label1)
Me.Cursor = System.Windows.Forms.Cursors.Default
Me.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
Me.Icon = Global.PELVALIX.My.Resources.Resources.zmenahesla
Me.KeyPreview = True
Me.Location = New System.Drawing.Point(166, 216)
Me.MaximizeBox = False
Me.MinimizeBox = False
Me.Name = "frmNoveHesloCizimu"
Me.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.ShowInTaskbar = False
Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
Me.Text = "Změna hesla"
CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
    Public WithEvents lblMinimum As System.Windows.Forms.Label
#End Region
End Class
