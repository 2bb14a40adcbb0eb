<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmObdobiLib
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		IsInitializing = True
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
	Public WithEvents txtDatumOd As System.Windows.Forms.TextBox
	Public WithEvents txtDatumDo As System.Windows.Forms.TextBox
	Public WithEvents _cmdDvojice_2 As System.Windows.Forms.Button
	Public WithEvents cmdZrusit As System.Windows.Forms.Button
	Public WithEvents cmdOk As System.Windows.Forms.Button
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
	Public WithEvents lblOd As System.Windows.Forms.Label
	Public WithEvents lblDo As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtDatumOd = New System.Windows.Forms.TextBox()
        Me.bsDvaDatumy = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtDatumDo = New System.Windows.Forms.TextBox()
        Me._cmdDvojice_2 = New System.Windows.Forms.Button()
        Me.cmdZrusit = New System.Windows.Forms.Button()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.lblOd = New System.Windows.Forms.Label()
        Me.lblDo = New System.Windows.Forms.Label()
        Me.mrOdDo = New PELVALIX.mesicRok()
        CType(Me.bsDvaDatumy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtDatumOd
        '
        Me.txtDatumOd.AcceptsReturn = True
        Me.txtDatumOd.BackColor = System.Drawing.SystemColors.Window
        Me.txtDatumOd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDatumOd.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsDvaDatumy, "DatumOd", True))
        Me.txtDatumOd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDatumOd.Location = New System.Drawing.Point(113, 12)
        Me.txtDatumOd.Name = "txtDatumOd"
        Me.txtDatumOd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDatumOd.Size = New System.Drawing.Size(76, 23)
        Me.txtDatumOd.TabIndex = 1
        Me.txtDatumOd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'bsDvaDatumy
        '
        Me.bsDvaDatumy.DataSource = GetType(frmObdobiLib.DvaDatumy)
        '
        'txtDatumDo
        '
        Me.txtDatumDo.AcceptsReturn = True
        Me.txtDatumDo.BackColor = System.Drawing.SystemColors.Window
        Me.txtDatumDo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDatumDo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsDvaDatumy, "DatumDo", True))
        Me.txtDatumDo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDatumDo.Location = New System.Drawing.Point(236, 12)
        Me.txtDatumDo.Name = "txtDatumDo"
        Me.txtDatumDo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDatumDo.Size = New System.Drawing.Size(76, 23)
        Me.txtDatumDo.TabIndex = 3
        Me.txtDatumDo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_cmdDvojice_2
        '
        Me._cmdDvojice_2.BackColor = System.Drawing.SystemColors.Control
        Me._cmdDvojice_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdDvojice_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdDvojice_2.Location = New System.Drawing.Point(222, 85)
        Me._cmdDvojice_2.Name = "_cmdDvojice_2"
        Me._cmdDvojice_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdDvojice_2.Size = New System.Drawing.Size(90, 28)
        Me._cmdDvojice_2.TabIndex = 7
        Me._cmdDvojice_2.Text = "Nápověda"
        Me._cmdDvojice_2.UseVisualStyleBackColor = True
        '
        'cmdZrusit
        '
        Me.cmdZrusit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdZrusit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdZrusit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdZrusit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdZrusit.Location = New System.Drawing.Point(126, 85)
        Me.cmdZrusit.Name = "cmdZrusit"
        Me.cmdZrusit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdZrusit.Size = New System.Drawing.Size(90, 28)
        Me.cmdZrusit.TabIndex = 6
        Me.cmdZrusit.Text = "Zrušit"
        Me.cmdZrusit.UseVisualStyleBackColor = True
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOk.Location = New System.Drawing.Point(30, 85)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(90, 28)
        Me.cmdOk.TabIndex = 5
        Me.cmdOk.Text = "Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = Global.PELVALIX.My.Resources.Resources.datum48x48
        Me.Image1.Location = New System.Drawing.Point(17, 12)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(48, 48)
        Me.Image1.TabIndex = 5
        Me.Image1.TabStop = False
        '
        'lblOd
        '
        Me.lblOd.AutoSize = True
        Me.lblOd.BackColor = System.Drawing.SystemColors.Control
        Me.lblOd.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOd.Location = New System.Drawing.Point(82, 15)
        Me.lblOd.Name = "lblOd"
        Me.lblOd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOd.Size = New System.Drawing.Size(26, 15)
        Me.lblOd.TabIndex = 0
        Me.lblOd.Text = "Od:"
        Me.lblOd.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDo
        '
        Me.lblDo.AutoSize = True
        Me.lblDo.BackColor = System.Drawing.SystemColors.Control
        Me.lblDo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDo.Location = New System.Drawing.Point(206, 16)
        Me.lblDo.Name = "lblDo"
        Me.lblDo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDo.Size = New System.Drawing.Size(25, 15)
        Me.lblDo.TabIndex = 2
        Me.lblDo.Text = "Do:"
        Me.lblDo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'mrOdDo
        '
        Me.mrOdDo.DataBindings.Add(New System.Windows.Forms.Binding("Datum", Me.bsDvaDatumy, "DatumOd", True))
        Me.mrOdDo.Datum = New Date(1990, 1, 1, 0, 0, 0, 0)
        Me.mrOdDo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.mrOdDo.Location = New System.Drawing.Point(113, 39)
        Me.mrOdDo.Name = "mrOdDo"
        Me.mrOdDo.Size = New System.Drawing.Size(199, 26)
        Me.mrOdDo.TabIndex = 4
        Me.mrOdDo.Visible = False
        '
        'frmObdobiLib
        '
        Me.AcceptButton = Me.cmdOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.cmdZrusit
        Me.ClientSize = New System.Drawing.Size(327, 125)
        Me.Controls.Add(Me.mrOdDo)
        Me.Controls.Add(Me.txtDatumOd)
        Me.Controls.Add(Me.txtDatumDo)
        Me.Controls.Add(Me._cmdDvojice_2)
        Me.Controls.Add(Me.cmdZrusit)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.lblOd)
        Me.Controls.Add(Me.lblDo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Global.PELVALIX.My.Resources.Resources.about_ikona
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(158, 237)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmObdobiLib"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Období"
        CType(Me.bsDvaDatumy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bsDvaDatumy As BindingSource
    Friend WithEvents mrOdDo As mesicRok
#End Region
End Class
