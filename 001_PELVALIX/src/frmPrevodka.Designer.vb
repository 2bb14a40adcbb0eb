<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrevodka
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		IsInitializing = True
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		IsInitializing = False
		Me.MdiParent = My.Forms.frmStart
		My.Forms.frmStart.Show()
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
	Public WithEvents cmbPopis As System.Windows.Forms.ComboBox
	Public WithEvents cmbTo As System.Windows.Forms.ComboBox
	Public WithEvents txtDatum As System.Windows.Forms.TextBox
	Public WithEvents txtCislo As System.Windows.Forms.TextBox
	Public WithEvents _cmdX_1 As System.Windows.Forms.Button
	Public WithEvents _cmdX_2 As System.Windows.Forms.Button
	Public WithEvents _cmdX_0 As System.Windows.Forms.Button
	Public WithEvents lblDodOdb As System.Windows.Forms.Label
	Public WithEvents _Label3_2 As System.Windows.Forms.Label
	Public WithEvents _Label3_0 As System.Windows.Forms.Label
	Public WithEvents lblCislo As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmbPopis = New System.Windows.Forms.ComboBox
		Me.cmbTo = New System.Windows.Forms.ComboBox
		Me.txtDatum = New System.Windows.Forms.TextBox
		Me.txtCislo = New System.Windows.Forms.TextBox
		Me._cmdX_1 = New System.Windows.Forms.Button
		Me._cmdX_2 = New System.Windows.Forms.Button
		Me._cmdX_0 = New System.Windows.Forms.Button
		Me.lblDodOdb = New System.Windows.Forms.Label
		Me._Label3_2 = New System.Windows.Forms.Label
		Me._Label3_0 = New System.Windows.Forms.Label
		Me.lblCislo = New System.Windows.Forms.Label
		Me.dbgData2 = New System.Windows.Forms.DataGridView
		Me.cmbSklad = New System.Windows.Forms.ComboBox
		Me.lblSklad = New System.Windows.Forms.Label
		CType(Me.dbgData2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.cmbPopis.BackColor = System.Drawing.SystemColors.Window
		Me.cmbPopis.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbPopis.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbPopis.Items.AddRange(New Object() {"", "Zápůjčka"})
		Me.cmbPopis.Location = New System.Drawing.Point(300, 9)
		Me.cmbPopis.Name = "cmbPopis"
		Me.cmbPopis.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbPopis.Size = New System.Drawing.Size(142, 23)
		Me.cmbPopis.TabIndex = 5
		Me.cmbTo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
		Me.cmbTo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
		Me.cmbTo.BackColor = System.Drawing.SystemColors.Window
		Me.cmbTo.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbTo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbTo.Location = New System.Drawing.Point(51, 39)
		Me.cmbTo.Name = "cmbTo"
		Me.cmbTo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbTo.Size = New System.Drawing.Size(391, 23)
		Me.cmbTo.Sorted = True
		Me.cmbTo.TabIndex = 7
        Me.txtDatum.AcceptsReturn = True
        Me.txtDatum.BackColor = System.Drawing.SystemColors.Window
        Me.txtDatum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDatum.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDatum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDatum.Location = New System.Drawing.Point(51, 9)
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDatum.Size = New System.Drawing.Size(64, 23)
        Me.txtDatum.TabIndex = 0
        Me.txtDatum.Tag = "X"
        Me.txtCislo.AcceptsReturn = True
        Me.txtCislo.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtCislo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCislo.Enabled = False
        Me.txtCislo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCislo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCislo.Location = New System.Drawing.Point(156, 9)
        Me.txtCislo.Name = "txtCislo"
        Me.txtCislo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCislo.Size = New System.Drawing.Size(67, 23)
        Me.txtCislo.TabIndex = 3
        Me.txtCislo.Tag = "X"
        Me.txtCislo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._cmdX_1.BackColor = System.Drawing.SystemColors.Control
        Me._cmdX_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdX_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdX_1.Location = New System.Drawing.Point(256, 259)
        Me._cmdX_1.Name = "_cmdX_1"
        Me._cmdX_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdX_1.Size = New System.Drawing.Size(90, 28)
        Me._cmdX_1.TabIndex = 12
        Me._cmdX_1.Text = "&Zrušit"
        Me._cmdX_1.UseVisualStyleBackColor = True
        Me._cmdX_2.BackColor = System.Drawing.SystemColors.Control
        Me._cmdX_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdX_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdX_2.Location = New System.Drawing.Point(352, 259)
        Me._cmdX_2.Name = "_cmdX_2"
        Me._cmdX_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdX_2.Size = New System.Drawing.Size(90, 28)
        Me._cmdX_2.TabIndex = 13
        Me._cmdX_2.Text = "&Nápověda"
        Me._cmdX_2.UseVisualStyleBackColor = True
		Me._cmdX_0.BackColor = System.Drawing.SystemColors.Control
		Me._cmdX_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdX_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdX_0.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
		Me._cmdX_0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._cmdX_0.Location = New System.Drawing.Point(160, 259)
		Me._cmdX_0.Name = "_cmdX_0"
		Me._cmdX_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdX_0.Size = New System.Drawing.Size(90, 28)
		Me._cmdX_0.TabIndex = 11
		Me._cmdX_0.Text = "&Ok"
		Me._cmdX_0.UseVisualStyleBackColor = True
		Me.lblDodOdb.AutoSize = True
		Me.lblDodOdb.BackColor = System.Drawing.SystemColors.Control
		Me.lblDodOdb.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDodOdb.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.lblDodOdb.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDodOdb.Location = New System.Drawing.Point(258, 12)
		Me.lblDodOdb.Name = "lblDodOdb"
		Me.lblDodOdb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDodOdb.Size = New System.Drawing.Size(39, 15)
		Me.lblDodOdb.TabIndex = 4
		Me.lblDodOdb.Text = "Popis:"
		Me.lblDodOdb.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label3_2.AutoSize = True
		Me._Label3_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label3_2.Location = New System.Drawing.Point(8, 42)
		Me._Label3_2.Name = "_Label3_2"
		Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_2.Size = New System.Drawing.Size(40, 15)
		Me._Label3_2.TabIndex = 6
		Me._Label3_2.Text = "Klient:"
		Me._Label3_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label3_0.AutoSize = True
		Me._Label3_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label3_0.Location = New System.Drawing.Point(8, 12)
		Me._Label3_0.Name = "_Label3_0"
		Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_0.Size = New System.Drawing.Size(46, 15)
		Me._Label3_0.TabIndex = 1
		Me._Label3_0.Text = "Datum:"
		Me.lblCislo.AutoSize = True
		Me.lblCislo.BackColor = System.Drawing.SystemColors.Control
		Me.lblCislo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCislo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.lblCislo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCislo.Location = New System.Drawing.Point(117, 12)
		Me.lblCislo.Name = "lblCislo"
		Me.lblCislo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCislo.Size = New System.Drawing.Size(36, 15)
		Me.lblCislo.TabIndex = 2
		Me.lblCislo.Text = "Číslo:"
		Me.lblCislo.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.dbgData2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.dbgData2.Location = New System.Drawing.Point(12, 93)
		Me.dbgData2.Name = "dbgData2"
		Me.dbgData2.Size = New System.Drawing.Size(430, 160)
		Me.dbgData2.TabIndex = 10
		Me.cmbSklad.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
		Me.cmbSklad.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
		Me.cmbSklad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbSklad.FormattingEnabled = True
		Me.cmbSklad.Location = New System.Drawing.Point(51, 66)
		Me.cmbSklad.Name = "cmbSklad"
		Me.cmbSklad.Size = New System.Drawing.Size(391, 23)
		Me.cmbSklad.TabIndex = 9
		Me.lblSklad.AutoSize = True
		Me.lblSklad.BackColor = System.Drawing.SystemColors.Control
		Me.lblSklad.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSklad.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.lblSklad.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSklad.Location = New System.Drawing.Point(8, 69)
		Me.lblSklad.Name = "lblSklad"
		Me.lblSklad.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSklad.Size = New System.Drawing.Size(38, 15)
		Me.lblSklad.TabIndex = 8
		Me.lblSklad.Text = "Sklad:"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(456, 297)
		Me.Controls.Add(Me.cmbSklad)
		Me.Controls.Add(Me.lblSklad)
		Me.Controls.Add(Me.dbgData2)
		Me.Controls.Add(Me.cmbPopis)
		Me.Controls.Add(Me.cmbTo)
		Me.Controls.Add(Me.txtDatum)
		Me.Controls.Add(Me.txtCislo)
		Me.Controls.Add(Me._cmdX_1)
		Me.Controls.Add(Me._cmdX_2)
		Me.Controls.Add(Me._cmdX_0)
		Me.Controls.Add(Me.lblDodOdb)
		Me.Controls.Add(Me._Label3_2)
		Me.Controls.Add(Me._Label3_0)
		Me.Controls.Add(Me.lblCislo)
		Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Global.PELVALIX.My.Resources.Resources.prevodka_ikona
		Me.Location = New System.Drawing.Point(314, 150)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmPrevodka"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Zápůjčka"
		CType(Me.dbgData2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
	Friend WithEvents dbgData2 As System.Windows.Forms.DataGridView
	Friend WithEvents cmbSklad As System.Windows.Forms.ComboBox
	Public WithEvents lblSklad As System.Windows.Forms.Label
#End Region 
End Class
