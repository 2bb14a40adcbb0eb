<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSearchKlient
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		IsInitializing = True
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		'Add any initialization after the InitializeComponent() call
		IsInitializing = False
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
	Public WithEvents cmbKlient As System.Windows.Forms.ComboBox
	Public WithEvents bsVysledek As System.Windows.Forms.BindingSource
	Public WithEvents _cmdHledani_2 As System.Windows.Forms.Button
	Public WithEvents _cmdHledani_1 As System.Windows.Forms.Button
	Public WithEvents _cmdHledani_0 As System.Windows.Forms.Button
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmbKlient = New System.Windows.Forms.ComboBox
		Me.bsVysledek = New System.Windows.Forms.BindingSource(Me.components)
		Me._cmdHledani_2 = New System.Windows.Forms.Button
		Me._cmdHledani_1 = New System.Windows.Forms.Button
		Me._cmdHledani_0 = New System.Windows.Forms.Button
		Me.Image1 = New System.Windows.Forms.PictureBox
		CType(Me.bsVysledek, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'cmbKlient
		'
		Me.cmbKlient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
		Me.cmbKlient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
		Me.cmbKlient.BackColor = System.Drawing.SystemColors.Window
		Me.cmbKlient.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbKlient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbKlient.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbKlient.Location = New System.Drawing.Point(48, 9)
		Me.cmbKlient.Name = "cmbKlient"
		Me.cmbKlient.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbKlient.Size = New System.Drawing.Size(319, 23)
		Me.cmbKlient.TabIndex = 0
		'
		'_cmdHledani_2
		'
		Me._cmdHledani_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdHledani_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdHledani_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me._cmdHledani_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdHledani_2.Location = New System.Drawing.Point(277, 39)
		Me._cmdHledani_2.Name = "_cmdHledani_2"
		Me._cmdHledani_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdHledani_2.Size = New System.Drawing.Size(90, 28)
		Me._cmdHledani_2.TabIndex = 3
		Me._cmdHledani_2.Tag = "X"
		Me._cmdHledani_2.Text = "Nápověda"
		Me._cmdHledani_2.UseVisualStyleBackColor = True
		'
		'_cmdHledani_1
		'
		Me._cmdHledani_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdHledani_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdHledani_1.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me._cmdHledani_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me._cmdHledani_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdHledani_1.Location = New System.Drawing.Point(181, 39)
		Me._cmdHledani_1.Name = "_cmdHledani_1"
		Me._cmdHledani_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdHledani_1.Size = New System.Drawing.Size(90, 28)
		Me._cmdHledani_1.TabIndex = 2
		Me._cmdHledani_1.Tag = "X"
		Me._cmdHledani_1.Text = "Zrušit"
		Me._cmdHledani_1.UseVisualStyleBackColor = True
		'
		'_cmdHledani_0
		'
		Me._cmdHledani_0.BackColor = System.Drawing.SystemColors.Control
		Me._cmdHledani_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdHledani_0.DialogResult = System.Windows.Forms.DialogResult.OK
		Me._cmdHledani_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me._cmdHledani_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdHledani_0.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
		Me._cmdHledani_0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._cmdHledani_0.Location = New System.Drawing.Point(85, 39)
		Me._cmdHledani_0.Name = "_cmdHledani_0"
		Me._cmdHledani_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdHledani_0.Size = New System.Drawing.Size(90, 28)
		Me._cmdHledani_0.TabIndex = 1
		Me._cmdHledani_0.Tag = "X"
		Me._cmdHledani_0.Text = "Ok"
		Me._cmdHledani_0.UseVisualStyleBackColor = True
		'
		'Image1
		'
		Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image1.Image = Global.PELVALIX.My.Resources.Resources.filtr32x32
		Me.Image1.Location = New System.Drawing.Point(6, 12)
		Me.Image1.Name = "Image1"
		Me.Image1.Size = New System.Drawing.Size(32, 32)
		Me.Image1.TabIndex = 4
		Me.Image1.TabStop = False
		'
		'frmSearchKlient
		'
		Me.AcceptButton = Me._cmdHledani_0
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton = Me._cmdHledani_1
		Me.ClientSize = New System.Drawing.Size(378, 79)
		Me.Controls.Add(Me.cmbKlient)
		Me.Controls.Add(Me._cmdHledani_2)
		Me.Controls.Add(Me._cmdHledani_1)
		Me.Controls.Add(Me._cmdHledani_0)
		Me.Controls.Add(Me.Image1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = Global.PELVALIX.My.Resources.Resources.filtr_ikona
		Me.KeyPreview = True
		Me.Location = New System.Drawing.Point(321, 321)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmSearchKlient"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Hledání"
		CType(Me.bsVysledek, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
