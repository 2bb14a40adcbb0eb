<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNoveHeslo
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
	Public WithEvents txtNove2 As System.Windows.Forms.TextBox
	Public WithEvents txtNove1 As System.Windows.Forms.TextBox
	Public WithEvents txtStare As System.Windows.Forms.TextBox
	Public WithEvents _cmdDvojice_2 As System.Windows.Forms.Button
	Public WithEvents _cmdDvojice_1 As System.Windows.Forms.Button
	Public WithEvents _cmdDvojice_0 As System.Windows.Forms.Button
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents lblDatum As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.txtNove2 = New System.Windows.Forms.TextBox
		Me.txtNove1 = New System.Windows.Forms.TextBox
		Me.txtStare = New System.Windows.Forms.TextBox
		Me._cmdDvojice_2 = New System.Windows.Forms.Button
		Me._cmdDvojice_1 = New System.Windows.Forms.Button
		Me._cmdDvojice_0 = New System.Windows.Forms.Button
		Me.Image1 = New System.Windows.Forms.PictureBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.lblDatum = New System.Windows.Forms.Label
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.txtNove2.AcceptsReturn = True
		Me.txtNove2.BackColor = System.Drawing.SystemColors.Window
		Me.txtNove2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNove2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.txtNove2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNove2.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtNove2.Location = New System.Drawing.Point(120, 72)
		Me.txtNove2.Name = "txtNove2"
		Me.txtNove2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.txtNove2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNove2.Size = New System.Drawing.Size(217, 23)
		Me.txtNove2.TabIndex = 5
		Me.txtNove2.Tag = "X"
		Me.txtNove1.AcceptsReturn = True
		Me.txtNove1.BackColor = System.Drawing.SystemColors.Window
		Me.txtNove1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNove1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.txtNove1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNove1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtNove1.Location = New System.Drawing.Point(120, 42)
		Me.txtNove1.Name = "txtNove1"
		Me.txtNove1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.txtNove1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNove1.Size = New System.Drawing.Size(217, 23)
		Me.txtNove1.TabIndex = 3
		Me.txtNove1.Tag = "X"
		Me.txtStare.AcceptsReturn = True
		Me.txtStare.BackColor = System.Drawing.SystemColors.Window
		Me.txtStare.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtStare.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.txtStare.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtStare.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtStare.Location = New System.Drawing.Point(120, 9)
		Me.txtStare.Name = "txtStare"
		Me.txtStare.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.txtStare.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtStare.Size = New System.Drawing.Size(217, 23)
		Me.txtStare.TabIndex = 0
		Me.txtStare.Tag = "X"
		Me._cmdDvojice_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdDvojice_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdDvojice_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me._cmdDvojice_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdDvojice_2.Location = New System.Drawing.Point(249, 102)
		Me._cmdDvojice_2.Name = "_cmdDvojice_2"
		Me._cmdDvojice_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdDvojice_2.Size = New System.Drawing.Size(90, 28)
		Me._cmdDvojice_2.TabIndex = 8
		Me._cmdDvojice_2.Tag = "X"
		Me._cmdDvojice_2.Text = "Nápověda"
		Me._cmdDvojice_2.UseVisualStyleBackColor = True
		Me._cmdDvojice_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdDvojice_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdDvojice_1.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me._cmdDvojice_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me._cmdDvojice_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdDvojice_1.Location = New System.Drawing.Point(145, 102)
		Me._cmdDvojice_1.Name = "_cmdDvojice_1"
		Me._cmdDvojice_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdDvojice_1.Size = New System.Drawing.Size(90, 28)
		Me._cmdDvojice_1.TabIndex = 7
		Me._cmdDvojice_1.Tag = "X"
		Me._cmdDvojice_1.Text = "Zrušit"
		Me._cmdDvojice_1.UseVisualStyleBackColor = True
		Me._cmdDvojice_0.BackColor = System.Drawing.SystemColors.Control
		Me._cmdDvojice_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdDvojice_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me._cmdDvojice_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdDvojice_0.Image = My.Resources.Resources.ok16x16
		Me._cmdDvojice_0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._cmdDvojice_0.Location = New System.Drawing.Point(49, 102)
		Me._cmdDvojice_0.Name = "_cmdDvojice_0"
		Me._cmdDvojice_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdDvojice_0.Size = New System.Drawing.Size(90, 28)
		Me._cmdDvojice_0.TabIndex = 6
		Me._cmdDvojice_0.Tag = "X"
		Me._cmdDvojice_0.Text = "Ok"
		Me._cmdDvojice_0.UseVisualStyleBackColor = True
		Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image1.Image = My.Resources.Resources.zmenahesla32x32
		Me.Image1.Location = New System.Drawing.Point(6, 12)
		Me.Image1.Name = "Image1"
		Me.Image1.Size = New System.Drawing.Size(32, 32)
		Me.Image1.TabIndex = 6
		Me.Image1.TabStop = False
		Me.Label2.AutoSize = True
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(17, 75)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(83, 15)
		Me.Label2.TabIndex = 4
		Me.Label2.Text = "Potvrdit heslo:"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(34, 45)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(69, 15)
		Me.Label1.TabIndex = 2
		Me.Label1.Text = "Nové heslo:"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblDatum.AutoSize = True
		Me.lblDatum.BackColor = System.Drawing.SystemColors.Control
		Me.lblDatum.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDatum.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.lblDatum.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDatum.Location = New System.Drawing.Point(34, 12)
		Me.lblDatum.Name = "lblDatum"
		Me.lblDatum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDatum.Size = New System.Drawing.Size(67, 15)
		Me.lblDatum.TabIndex = 1
		Me.lblDatum.Text = "Staré heslo:"
		Me.lblDatum.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.AcceptButton = Me._cmdDvojice_0
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton = Me._cmdDvojice_1
		Me.ClientSize = New System.Drawing.Size(349, 142)
		Me.Controls.Add(Me.txtNove2)
		Me.Controls.Add(Me.txtNove1)
		Me.Controls.Add(Me.txtStare)
		Me.Controls.Add(Me._cmdDvojice_2)
		Me.Controls.Add(Me._cmdDvojice_1)
		Me.Controls.Add(Me._cmdDvojice_0)
		Me.Controls.Add(Me.Image1)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.lblDatum)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = My.Resources.Resources.zmenahesla
		Me.KeyPreview = True
		Me.Location = New System.Drawing.Point(166, 216)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmNoveHeslo"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Změna hesla"
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

End Sub
#End Region 
End Class
