<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSearchKlient2
	Inherits System.Windows.Forms.Form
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
	Public WithEvents bsVysledek As System.Windows.Forms.BindingSource
	Public WithEvents _cmdHledani_2 As System.Windows.Forms.Button
	Public WithEvents _cmdHledani_1 As System.Windows.Forms.Button
	Public WithEvents _cmdHledani_0 As System.Windows.Forms.Button
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.bsVysledek = New System.Windows.Forms.BindingSource(Me.components)
        Me._cmdHledani_2 = New System.Windows.Forms.Button
        Me._cmdHledani_1 = New System.Windows.Forms.Button
        Me._cmdHledani_0 = New System.Windows.Forms.Button
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit
        Me.SearchLookUpEdit = New DevExpress.XtraEditors.SearchLookUpEdit
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView
        CType(Me.bsVysledek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_cmdHledani_2
        '
        Me._cmdHledani_2.BackColor = System.Drawing.SystemColors.Control
        Me._cmdHledani_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdHledani_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._cmdHledani_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdHledani_2.Location = New System.Drawing.Point(276, 49)
        Me._cmdHledani_2.Name = "_cmdHledani_2"
        Me._cmdHledani_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdHledani_2.Size = New System.Drawing.Size(90, 28)
        Me._cmdHledani_2.TabIndex = 4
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
        Me._cmdHledani_1.Location = New System.Drawing.Point(180, 49)
        Me._cmdHledani_1.Name = "_cmdHledani_1"
        Me._cmdHledani_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdHledani_1.Size = New System.Drawing.Size(90, 28)
        Me._cmdHledani_1.TabIndex = 3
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
        Me._cmdHledani_0.Image = My.Resources.ok16x16
        Me._cmdHledani_0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._cmdHledani_0.Location = New System.Drawing.Point(84, 49)
        Me._cmdHledani_0.Name = "_cmdHledani_0"
        Me._cmdHledani_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdHledani_0.Size = New System.Drawing.Size(90, 28)
        Me._cmdHledani_0.TabIndex = 2
        Me._cmdHledani_0.Tag = "X"
        Me._cmdHledani_0.Text = "Ok"
        Me._cmdHledani_0.UseVisualStyleBackColor = True
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = My.Resources.filtr32x32
        Me.Image1.Location = New System.Drawing.Point(6, 12)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 4
        Me.Image1.TabStop = False
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Location = New System.Drawing.Point(55, 12)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.DataSource = Me.bsVysledek
        Me.LookUpEdit1.Properties.DisplayMember = "NAZEV"
        Me.LookUpEdit1.Properties.ValueMember = "ID"
        Me.LookUpEdit1.Size = New System.Drawing.Size(311, 20)
        Me.LookUpEdit1.TabIndex = 0
        '
        'SearchLookUpEdit
        '
        Me.SearchLookUpEdit.EditValue = ""
        Me.SearchLookUpEdit.Location = New System.Drawing.Point(217, 21)
        Me.SearchLookUpEdit.Name = "SearchLookUpEdit"
        Me.SearchLookUpEdit.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SearchLookUpEdit.Properties.Appearance.Options.UseFont = True
        Me.SearchLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SearchLookUpEdit.Properties.NullText = ""
        Me.SearchLookUpEdit.Properties.View = Me.SearchLookUpEdit1View
        Me.SearchLookUpEdit.Size = New System.Drawing.Size(149, 22)
        Me.SearchLookUpEdit.TabIndex = 1
        Me.SearchLookUpEdit.Visible = False
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'frmSearchKlient2
        '
        Me.AcceptButton = Me._cmdHledani_0
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me._cmdHledani_1
        Me.ClientSize = New System.Drawing.Size(378, 93)
        Me.Controls.Add(Me.SearchLookUpEdit)
        Me.Controls.Add(Me.LookUpEdit1)
        Me.Controls.Add(Me._cmdHledani_2)
        Me.Controls.Add(Me._cmdHledani_1)
        Me.Controls.Add(Me._cmdHledani_0)
        Me.Controls.Add(Me.Image1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = My.Resources.filtr_ikona
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(321, 321)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSearchKlient2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Hledání"
        CType(Me.bsVysledek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents SearchLookUpEdit As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
#End Region
End Class
