<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatum
	Inherits System.Windows.Forms.Form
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
	Public WithEvents cmdPrev As DevExpress.XtraEditors.SimpleButton
	Public WithEvents cmdNext As DevExpress.XtraEditors.SimpleButton
	Public WithEvents txtZmeny As System.Windows.Forms.TextBox
	Public WithEvents txtDatum As System.Windows.Forms.TextBox
	Public WithEvents _cmdDvojice_2 As DevExpress.XtraEditors.SimpleButton
	Public WithEvents _cmdDvojice_1 As DevExpress.XtraEditors.SimpleButton
	Public WithEvents _cmdDvojice_0 As DevExpress.XtraEditors.SimpleButton
	Public WithEvents lblZmeny As System.Windows.Forms.Label
	Public WithEvents lblDatum As System.Windows.Forms.Label
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents lblDatumX As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdPrev = New DevExpress.XtraEditors.SimpleButton
		Me.cmdNext = New DevExpress.XtraEditors.SimpleButton
		Me.txtZmeny = New System.Windows.Forms.TextBox
		Me.txtDatum = New System.Windows.Forms.TextBox
		Me._cmdDvojice_2 = New DevExpress.XtraEditors.SimpleButton
		Me._cmdDvojice_1 = New DevExpress.XtraEditors.SimpleButton
		Me._cmdDvojice_0 = New DevExpress.XtraEditors.SimpleButton
		Me.lblZmeny = New System.Windows.Forms.Label
		Me.lblDatum = New System.Windows.Forms.Label
		Me.Image1 = New System.Windows.Forms.PictureBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.lblDatumX = New System.Windows.Forms.Label
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'cmdPrev
		'
		Me.cmdPrev.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdPrev.Appearance.Options.UseForeColor = True
		Me.cmdPrev.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPrev.Image = Global.PELVALIX.My.Resources.Resources.left16x16
		Me.cmdPrev.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
		Me.cmdPrev.Location = New System.Drawing.Point(9, 63)
		Me.cmdPrev.Name = "cmdPrev"
		Me.cmdPrev.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPrev.Size = New System.Drawing.Size(45, 28)
		Me.cmdPrev.TabIndex = 6
		'
		'cmdNext
		'
		Me.cmdNext.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdNext.Appearance.Options.UseForeColor = True
		Me.cmdNext.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdNext.Image = Global.PELVALIX.My.Resources.Resources.right16x16
		Me.cmdNext.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
		Me.cmdNext.Location = New System.Drawing.Point(60, 63)
		Me.cmdNext.Name = "cmdNext"
		Me.cmdNext.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdNext.Size = New System.Drawing.Size(45, 28)
		Me.cmdNext.TabIndex = 7
		'
		'txtZmeny
		'
		Me.txtZmeny.AcceptsReturn = True
		Me.txtZmeny.BackColor = System.Drawing.SystemColors.Window
		Me.txtZmeny.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtZmeny.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtZmeny.Location = New System.Drawing.Point(326, 17)
		Me.txtZmeny.Name = "txtZmeny"
		Me.txtZmeny.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtZmeny.Size = New System.Drawing.Size(90, 23)
		Me.txtZmeny.TabIndex = 2
		'
		'txtDatum
		'
		Me.txtDatum.AcceptsReturn = True
		Me.txtDatum.BackColor = System.Drawing.SystemColors.Window
		Me.txtDatum.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDatum.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDatum.Location = New System.Drawing.Point(137, 17)
		Me.txtDatum.Name = "txtDatum"
		Me.txtDatum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDatum.Size = New System.Drawing.Size(90, 23)
		Me.txtDatum.TabIndex = 1
		'
		'_cmdDvojice_2
		'
		Me._cmdDvojice_2.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdDvojice_2.Appearance.Options.UseForeColor = True
		Me._cmdDvojice_2.Appearance.Options.UseTextOptions = True
		Me._cmdDvojice_2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me._cmdDvojice_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdDvojice_2.Image = Global.PELVALIX.My.Resources.Resources.help16x16
		Me._cmdDvojice_2.Location = New System.Drawing.Point(326, 63)
		Me._cmdDvojice_2.Name = "_cmdDvojice_2"
		Me._cmdDvojice_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdDvojice_2.Size = New System.Drawing.Size(90, 28)
		Me._cmdDvojice_2.TabIndex = 10
		Me._cmdDvojice_2.Text = "Nápověda"
		'
		'_cmdDvojice_1
		'
		Me._cmdDvojice_1.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdDvojice_1.Appearance.Options.UseForeColor = True
		Me._cmdDvojice_1.Appearance.Options.UseTextOptions = True
		Me._cmdDvojice_1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me._cmdDvojice_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdDvojice_1.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me._cmdDvojice_1.Image = Global.PELVALIX.My.Resources.Resources.cancel16x16
		Me._cmdDvojice_1.Location = New System.Drawing.Point(230, 63)
		Me._cmdDvojice_1.Name = "_cmdDvojice_1"
		Me._cmdDvojice_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdDvojice_1.Size = New System.Drawing.Size(90, 28)
		Me._cmdDvojice_1.TabIndex = 9
		Me._cmdDvojice_1.Text = "Zrušit"
		'
		'_cmdDvojice_0
		'
		Me._cmdDvojice_0.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdDvojice_0.Appearance.Options.UseForeColor = True
		Me._cmdDvojice_0.Appearance.Options.UseTextOptions = True
		Me._cmdDvojice_0.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me._cmdDvojice_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdDvojice_0.DialogResult = System.Windows.Forms.DialogResult.OK
		Me._cmdDvojice_0.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
		Me._cmdDvojice_0.Location = New System.Drawing.Point(134, 63)
		Me._cmdDvojice_0.Name = "_cmdDvojice_0"
		Me._cmdDvojice_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdDvojice_0.Size = New System.Drawing.Size(90, 28)
		Me._cmdDvojice_0.TabIndex = 8
		Me._cmdDvojice_0.Text = "Ok"
		'
		'lblZmeny
		'
		Me.lblZmeny.BackColor = System.Drawing.SystemColors.Control
		Me.lblZmeny.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblZmeny.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.lblZmeny.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblZmeny.Location = New System.Drawing.Point(303, 38)
		Me.lblZmeny.Name = "lblZmeny"
		Me.lblZmeny.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblZmeny.Size = New System.Drawing.Size(64, 13)
		Me.lblZmeny.TabIndex = 5
		'
		'lblDatum
		'
		Me.lblDatum.BackColor = System.Drawing.SystemColors.Control
		Me.lblDatum.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDatum.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.lblDatum.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDatum.Location = New System.Drawing.Point(154, 38)
		Me.lblDatum.Name = "lblDatum"
		Me.lblDatum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDatum.Size = New System.Drawing.Size(64, 13)
		Me.lblDatum.TabIndex = 4
		'
		'Image1
		'
		Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image1.Image = Global.PELVALIX.My.Resources.Resources.datum48x48
		Me.Image1.Location = New System.Drawing.Point(6, 9)
		Me.Image1.Name = "Image1"
		Me.Image1.Size = New System.Drawing.Size(48, 48)
		Me.Image1.TabIndex = 11
		Me.Image1.TabStop = False
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(246, 20)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(82, 15)
		Me.Label1.TabIndex = 3
		Me.Label1.Text = "Změny oproti:"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblDatumX
		'
		Me.lblDatumX.AutoSize = True
		Me.lblDatumX.BackColor = System.Drawing.SystemColors.Control
		Me.lblDatumX.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDatumX.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDatumX.Location = New System.Drawing.Point(67, 20)
		Me.lblDatumX.Name = "lblDatumX"
		Me.lblDatumX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDatumX.Size = New System.Drawing.Size(68, 15)
		Me.lblDatumX.TabIndex = 0
		Me.lblDatumX.Text = "Obědy dne:"
		Me.lblDatumX.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'frmDatum
		'
		Me.AcceptButton = Me._cmdDvojice_0
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton = Me._cmdDvojice_1
		Me.ClientSize = New System.Drawing.Size(428, 95)
		Me.Controls.Add(Me.cmdPrev)
		Me.Controls.Add(Me.cmdNext)
		Me.Controls.Add(Me.txtZmeny)
		Me.Controls.Add(Me.txtDatum)
		Me.Controls.Add(Me._cmdDvojice_2)
		Me.Controls.Add(Me._cmdDvojice_1)
		Me.Controls.Add(Me._cmdDvojice_0)
		Me.Controls.Add(Me.lblZmeny)
		Me.Controls.Add(Me.lblDatum)
		Me.Controls.Add(Me.Image1)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.lblDatumX)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = Global.PELVALIX.My.Resources.Resources.about_ikona
		Me.KeyPreview = True
		Me.Location = New System.Drawing.Point(211, 180)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmDatum"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Datum"
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
