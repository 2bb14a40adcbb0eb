<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJubilea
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
	Public WithEvents _optXleta_0 As System.Windows.Forms.RadioButton
	Public WithEvents txtDatumDo As System.Windows.Forms.TextBox
	Public WithEvents txtDatumOd As System.Windows.Forms.TextBox
	Public WithEvents _optXleta_2 As System.Windows.Forms.RadioButton
	Public WithEvents _optXleta_1 As System.Windows.Forms.RadioButton
	Public WithEvents _cmdX_2 As System.Windows.Forms.Button
	Public WithEvents _cmdX_1 As System.Windows.Forms.Button
	Public WithEvents _cmdX_0 As System.Windows.Forms.Button
	Public WithEvents _lblVytisknout_2 As System.Windows.Forms.Label
	Public WithEvents _lblVytisknout_1 As System.Windows.Forms.Label
	Public WithEvents _lblVytisknout_0 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._optXleta_0 = New System.Windows.Forms.RadioButton()
        Me.txtDatumDo = New System.Windows.Forms.TextBox()
        Me.txtDatumOd = New System.Windows.Forms.TextBox()
        Me._optXleta_2 = New System.Windows.Forms.RadioButton()
        Me._optXleta_1 = New System.Windows.Forms.RadioButton()
        Me._cmdX_2 = New System.Windows.Forms.Button()
        Me._cmdX_1 = New System.Windows.Forms.Button()
        Me._cmdX_0 = New System.Windows.Forms.Button()
        Me._lblVytisknout_2 = New System.Windows.Forms.Label()
        Me._lblVytisknout_1 = New System.Windows.Forms.Label()
        Me._lblVytisknout_0 = New System.Windows.Forms.Label()
        Me.lblOkrsek = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        '_optXleta_0
        '
        Me._optXleta_0.BackColor = System.Drawing.SystemColors.Control
        Me._optXleta_0.Checked = True
        Me._optXleta_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optXleta_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optXleta_0.Location = New System.Drawing.Point(66, 9)
        Me._optXleta_0.Name = "_optXleta_0"
        Me._optXleta_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optXleta_0.Size = New System.Drawing.Size(118, 18)
        Me._optXleta_0.TabIndex = 0
        Me._optXleta_0.TabStop = True
        Me._optXleta_0.Text = "všechny narozeniny"
        Me._optXleta_0.UseVisualStyleBackColor = True
        '
        'txtDatumDo
        '
        Me.txtDatumDo.AcceptsReturn = True
        Me.txtDatumDo.BackColor = System.Drawing.SystemColors.Window
        Me.txtDatumDo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDatumDo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDatumDo.Location = New System.Drawing.Point(290, 30)
        Me.txtDatumDo.Name = "txtDatumDo"
        Me.txtDatumDo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDatumDo.Size = New System.Drawing.Size(80, 23)
        Me.txtDatumDo.TabIndex = 6
        '
        'txtDatumOd
        '
        Me.txtDatumOd.AcceptsReturn = True
        Me.txtDatumOd.BackColor = System.Drawing.SystemColors.Window
        Me.txtDatumOd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDatumOd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDatumOd.Location = New System.Drawing.Point(290, 6)
        Me.txtDatumOd.Name = "txtDatumOd"
        Me.txtDatumOd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDatumOd.Size = New System.Drawing.Size(80, 23)
        Me.txtDatumOd.TabIndex = 2
        '
        '_optXleta_2
        '
        Me._optXleta_2.BackColor = System.Drawing.SystemColors.Control
        Me._optXleta_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optXleta_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optXleta_2.Location = New System.Drawing.Point(66, 53)
        Me._optXleta_2.Name = "_optXleta_2"
        Me._optXleta_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optXleta_2.Size = New System.Drawing.Size(118, 21)
        Me._optXleta_2.TabIndex = 7
        Me._optXleta_2.TabStop = True
        Me._optXleta_2.Text = "desetiletá výročí"
        Me._optXleta_2.UseVisualStyleBackColor = True
        '
        '_optXleta_1
        '
        Me._optXleta_1.BackColor = System.Drawing.SystemColors.Control
        Me._optXleta_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optXleta_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optXleta_1.Location = New System.Drawing.Point(66, 31)
        Me._optXleta_1.Name = "_optXleta_1"
        Me._optXleta_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optXleta_1.Size = New System.Drawing.Size(115, 16)
        Me._optXleta_1.TabIndex = 4
        Me._optXleta_1.TabStop = True
        Me._optXleta_1.Text = "pětiletá výročí"
        Me._optXleta_1.UseVisualStyleBackColor = True
        '
        '_cmdX_2
        '
        Me._cmdX_2.BackColor = System.Drawing.SystemColors.Control
        Me._cmdX_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdX_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdX_2.Location = New System.Drawing.Point(280, 115)
        Me._cmdX_2.Name = "_cmdX_2"
        Me._cmdX_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdX_2.Size = New System.Drawing.Size(90, 28)
        Me._cmdX_2.TabIndex = 11
        Me._cmdX_2.Text = "Nápověda"
        Me._cmdX_2.UseVisualStyleBackColor = True
        '
        '_cmdX_1
        '
        Me._cmdX_1.BackColor = System.Drawing.SystemColors.Control
        Me._cmdX_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdX_1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me._cmdX_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdX_1.Location = New System.Drawing.Point(184, 115)
        Me._cmdX_1.Name = "_cmdX_1"
        Me._cmdX_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdX_1.Size = New System.Drawing.Size(90, 28)
        Me._cmdX_1.TabIndex = 10
        Me._cmdX_1.Text = "Zrušit"
        Me._cmdX_1.UseVisualStyleBackColor = True
        '
        '_cmdX_0
        '
        Me._cmdX_0.BackColor = System.Drawing.SystemColors.Control
        Me._cmdX_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdX_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdX_0.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
        Me._cmdX_0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._cmdX_0.Location = New System.Drawing.Point(88, 115)
        Me._cmdX_0.Name = "_cmdX_0"
        Me._cmdX_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdX_0.Size = New System.Drawing.Size(90, 28)
        Me._cmdX_0.TabIndex = 9
        Me._cmdX_0.Text = "Ok"
        Me._cmdX_0.UseVisualStyleBackColor = True
        '
        '_lblVytisknout_2
        '
        Me._lblVytisknout_2.BackColor = System.Drawing.SystemColors.Control
        Me._lblVytisknout_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVytisknout_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblVytisknout_2.Location = New System.Drawing.Point(248, 33)
        Me._lblVytisknout_2.Name = "_lblVytisknout_2"
        Me._lblVytisknout_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVytisknout_2.Size = New System.Drawing.Size(36, 16)
        Me._lblVytisknout_2.TabIndex = 5
        Me._lblVytisknout_2.Text = "do"
        Me._lblVytisknout_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblVytisknout_1
        '
        Me._lblVytisknout_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblVytisknout_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVytisknout_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblVytisknout_1.Location = New System.Drawing.Point(217, 9)
        Me._lblVytisknout_1.Name = "_lblVytisknout_1"
        Me._lblVytisknout_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVytisknout_1.Size = New System.Drawing.Size(67, 16)
        Me._lblVytisknout_1.TabIndex = 1
        Me._lblVytisknout_1.Text = "v období od"
        Me._lblVytisknout_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblVytisknout_0
        '
        Me._lblVytisknout_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblVytisknout_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblVytisknout_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblVytisknout_0.Location = New System.Drawing.Point(-1, 27)
        Me._lblVytisknout_0.Name = "_lblVytisknout_0"
        Me._lblVytisknout_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblVytisknout_0.Size = New System.Drawing.Size(65, 22)
        Me._lblVytisknout_0.TabIndex = 3
        Me._lblVytisknout_0.Text = "Vytisknout"
        '
        'lblOkrsek
        '
        Me.lblOkrsek.AutoSize = True
        Me.lblOkrsek.Location = New System.Drawing.Point(63, 88)
        Me.lblOkrsek.Name = "lblOkrsek"
        Me.lblOkrsek.Size = New System.Drawing.Size(10, 15)
        Me.lblOkrsek.TabIndex = 8
        Me.lblOkrsek.Text = "."
        '
        'frmJubilea
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me._cmdX_1
        Me.ClientSize = New System.Drawing.Size(382, 155)
        Me.Controls.Add(Me.lblOkrsek)
        Me.Controls.Add(Me._optXleta_0)
        Me.Controls.Add(Me.txtDatumDo)
        Me.Controls.Add(Me.txtDatumOd)
        Me.Controls.Add(Me._optXleta_2)
        Me.Controls.Add(Me._optXleta_1)
        Me.Controls.Add(Me._cmdX_2)
        Me.Controls.Add(Me._cmdX_1)
        Me.Controls.Add(Me._cmdX_0)
        Me.Controls.Add(Me._lblVytisknout_2)
        Me.Controls.Add(Me._lblVytisknout_1)
        Me.Controls.Add(Me._lblVytisknout_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Global.PELVALIX.My.Resources.Resources.narozeniny_ikona
        Me.Location = New System.Drawing.Point(288, 314)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmJubilea"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Narozeniny"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
	Friend WithEvents lblOkrsek As System.Windows.Forms.Label
#End Region
End Class
