<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDlouho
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
	Public WithEvents picAha As System.Windows.Forms.PictureBox
	Public WithEvents txtOD As System.Windows.Forms.TextBox
	Public WithEvents txtDo As System.Windows.Forms.TextBox
	Public WithEvents _cmdDvojice_2 As System.Windows.Forms.Button
	Public WithEvents _cmdDvojice_1 As System.Windows.Forms.Button
	Public WithEvents _cmdDvojice_0 As System.Windows.Forms.Button
	Public WithEvents lblAha As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label42 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.picAha = New System.Windows.Forms.PictureBox
		Me.txtOD = New System.Windows.Forms.TextBox
		Me.txtDo = New System.Windows.Forms.TextBox
		Me._cmdDvojice_2 = New System.Windows.Forms.Button
		Me._cmdDvojice_1 = New System.Windows.Forms.Button
		Me._cmdDvojice_0 = New System.Windows.Forms.Button
		Me.lblAha = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label42 = New System.Windows.Forms.Label
		CType(Me.picAha, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.picAha.BackColor = System.Drawing.Color.Transparent
		Me.picAha.Cursor = System.Windows.Forms.Cursors.Default
		Me.picAha.ForeColor = System.Drawing.SystemColors.WindowText
		Me.picAha.Image = Global.PELVALIX.My.Resources.Resources.tip24x24
		Me.picAha.Location = New System.Drawing.Point(9, 6)
		Me.picAha.Name = "picAha"
		Me.picAha.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.picAha.Size = New System.Drawing.Size(24, 24)
		Me.picAha.TabIndex = 7
		Me.picAha.TabStop = False
		Me.txtOD.AcceptsReturn = True
		Me.txtOD.BackColor = System.Drawing.SystemColors.Window
		Me.txtOD.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtOD.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtOD.Location = New System.Drawing.Point(81, 66)
		Me.txtOD.Name = "txtOD"
		Me.txtOD.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtOD.Size = New System.Drawing.Size(84, 23)
		Me.txtOD.TabIndex = 2
		Me.txtOD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.txtDo.AcceptsReturn = True
		Me.txtDo.BackColor = System.Drawing.SystemColors.Window
		Me.txtDo.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDo.Location = New System.Drawing.Point(211, 66)
		Me.txtDo.Name = "txtDo"
		Me.txtDo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDo.Size = New System.Drawing.Size(77, 23)
		Me.txtDo.TabIndex = 4
		Me.txtDo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._cmdDvojice_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdDvojice_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdDvojice_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdDvojice_2.Location = New System.Drawing.Point(198, 102)
		Me._cmdDvojice_2.Name = "_cmdDvojice_2"
		Me._cmdDvojice_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdDvojice_2.Size = New System.Drawing.Size(90, 28)
		Me._cmdDvojice_2.TabIndex = 7
		Me._cmdDvojice_2.Text = "Nápověda"
		Me._cmdDvojice_2.UseVisualStyleBackColor = True
		Me._cmdDvojice_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdDvojice_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdDvojice_1.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me._cmdDvojice_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdDvojice_1.Location = New System.Drawing.Point(102, 102)
		Me._cmdDvojice_1.Name = "_cmdDvojice_1"
		Me._cmdDvojice_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdDvojice_1.Size = New System.Drawing.Size(90, 28)
		Me._cmdDvojice_1.TabIndex = 6
		Me._cmdDvojice_1.Text = "Zrušit"
		Me._cmdDvojice_1.UseVisualStyleBackColor = True
		Me._cmdDvojice_0.BackColor = System.Drawing.SystemColors.Control
		Me._cmdDvojice_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdDvojice_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdDvojice_0.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
		Me._cmdDvojice_0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._cmdDvojice_0.Location = New System.Drawing.Point(5, 102)
		Me._cmdDvojice_0.Name = "_cmdDvojice_0"
		Me._cmdDvojice_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdDvojice_0.Size = New System.Drawing.Size(90, 28)
		Me._cmdDvojice_0.TabIndex = 5
		Me._cmdDvojice_0.Text = "Ok"
		Me._cmdDvojice_0.UseVisualStyleBackColor = True
		Me.lblAha.BackColor = System.Drawing.SystemColors.Control
		Me.lblAha.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAha.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAha.Location = New System.Drawing.Point(39, 6)
		Me.lblAha.Name = "lblAha"
		Me.lblAha.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAha.Size = New System.Drawing.Size(249, 46)
		Me.lblAha.TabIndex = 0
		Me.lblAha.Text = "Zobrazit seznam klientů, kteří mají na platném rozhodnutí úkon svázaný s obědem, a" & _
			"le v uvedeném období neodebrali žádný oběd."
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(50, 69)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(26, 15)
		Me.Label1.TabIndex = 1
		Me.Label1.Text = "Od:"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label42.AutoSize = True
		Me.Label42.BackColor = System.Drawing.SystemColors.Control
		Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label42.Location = New System.Drawing.Point(181, 69)
		Me.Label42.Name = "Label42"
		Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label42.Size = New System.Drawing.Size(25, 15)
		Me.Label42.TabIndex = 3
		Me.Label42.Text = "Do:"
		Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton = Me._cmdDvojice_1
		Me.ClientSize = New System.Drawing.Size(315, 136)
		Me.Controls.Add(Me.picAha)
		Me.Controls.Add(Me.txtOD)
		Me.Controls.Add(Me.txtDo)
		Me.Controls.Add(Me._cmdDvojice_2)
		Me.Controls.Add(Me._cmdDvojice_1)
		Me.Controls.Add(Me._cmdDvojice_0)
		Me.Controls.Add(Me.lblAha)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label42)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = Global.PELVALIX.My.Resources.Resources.jidlo_ikona
		Me.KeyPreview = True
		Me.Location = New System.Drawing.Point(190, 199)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmDlouho"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Dlouho neodebrané obědy"
		CType(Me.picAha, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
