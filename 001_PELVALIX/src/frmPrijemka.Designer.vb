<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrijemka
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
	Public WithEvents txtDodavatel As System.Windows.Forms.TextBox
    Public WithEvents txtDatum As System.Windows.Forms.TextBox
    Public WithEvents _cmdX_1 As System.Windows.Forms.Button
	Public WithEvents _cmdX_3 As System.Windows.Forms.Button
	Public WithEvents _cmdX_0 As System.Windows.Forms.Button
	Public WithEvents txtCislo As System.Windows.Forms.TextBox
	Public WithEvents lblDodOdb As System.Windows.Forms.Label
	Public WithEvents lblSoucty As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents lblCislo As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtDodavatel = New System.Windows.Forms.TextBox
        Me.bsHlavickaPrijemky = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtDatum = New System.Windows.Forms.TextBox
        Me._cmdX_1 = New System.Windows.Forms.Button
        Me._cmdX_3 = New System.Windows.Forms.Button
        Me._cmdX_0 = New System.Windows.Forms.Button
        Me.txtCislo = New System.Windows.Forms.TextBox
        Me.lblDodOdb = New System.Windows.Forms.Label
        Me.lblSoucty = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblCislo = New System.Windows.Forms.Label
        Me.dbgData2 = New System.Windows.Forms.DataGridView
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblSklad = New System.Windows.Forms.Label
        Me.cmbSklad = New System.Windows.Forms.ComboBox
        CType(Me.bsHlavickaPrijemky, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbgData2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtDodavatel
        '
        Me.txtDodavatel.AcceptsReturn = True
        Me.txtDodavatel.BackColor = System.Drawing.SystemColors.Window
        Me.txtDodavatel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDodavatel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsHlavickaPrijemky, "Dodavatel", True))
        Me.txtDodavatel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDodavatel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDodavatel.Location = New System.Drawing.Point(306, 9)
        Me.txtDodavatel.Name = "txtDodavatel"
        Me.txtDodavatel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDodavatel.Size = New System.Drawing.Size(139, 21)
        Me.txtDodavatel.TabIndex = 5
        Me.txtDodavatel.Tag = "X"
        '
        'bsHlavickaPrijemky
        '
        Me.bsHlavickaPrijemky.DataSource = GetType(PELVALIX.frmPrijemka.HlavickaPrijemky)
        '
        'txtDatum
        '
        Me.txtDatum.AcceptsReturn = True
        Me.txtDatum.BackColor = System.Drawing.SystemColors.Window
        Me.txtDatum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDatum.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsHlavickaPrijemky, "Datum", True))
        Me.txtDatum.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDatum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDatum.Location = New System.Drawing.Point(56, 9)
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDatum.Size = New System.Drawing.Size(64, 21)
        Me.txtDatum.TabIndex = 0
        Me.txtDatum.Tag = "X"
        '
        '_cmdX_1
        '
        Me._cmdX_1.BackColor = System.Drawing.SystemColors.Control
        Me._cmdX_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdX_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdX_1.Location = New System.Drawing.Point(259, 256)
        Me._cmdX_1.Name = "_cmdX_1"
        Me._cmdX_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdX_1.Size = New System.Drawing.Size(90, 28)
        Me._cmdX_1.TabIndex = 11
        Me._cmdX_1.Text = "&Zrušit"
        Me._cmdX_1.UseVisualStyleBackColor = True
        '
        '_cmdX_3
        '
        Me._cmdX_3.BackColor = System.Drawing.SystemColors.Control
        Me._cmdX_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdX_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdX_3.Location = New System.Drawing.Point(355, 256)
        Me._cmdX_3.Name = "_cmdX_3"
        Me._cmdX_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdX_3.Size = New System.Drawing.Size(90, 28)
        Me._cmdX_3.TabIndex = 12
        Me._cmdX_3.Text = "&Nápověda"
        Me._cmdX_3.UseVisualStyleBackColor = True
        '
        '_cmdX_0
        '
        Me._cmdX_0.BackColor = System.Drawing.SystemColors.Control
        Me._cmdX_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdX_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdX_0.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
        Me._cmdX_0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._cmdX_0.Location = New System.Drawing.Point(163, 256)
        Me._cmdX_0.Name = "_cmdX_0"
        Me._cmdX_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdX_0.Size = New System.Drawing.Size(90, 28)
        Me._cmdX_0.TabIndex = 10
        Me._cmdX_0.Text = "&Ok"
        Me._cmdX_0.UseVisualStyleBackColor = True
        '
        'txtCislo
        '
        Me.txtCislo.AcceptsReturn = True
        Me.txtCislo.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtCislo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCislo.Enabled = False
        Me.txtCislo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCislo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCislo.Location = New System.Drawing.Point(165, 9)
        Me.txtCislo.Name = "txtCislo"
        Me.txtCislo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCislo.Size = New System.Drawing.Size(52, 21)
        Me.txtCislo.TabIndex = 3
        Me.txtCislo.Tag = "X"
        Me.txtCislo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDodOdb
        '
        Me.lblDodOdb.AutoSize = True
        Me.lblDodOdb.BackColor = System.Drawing.SystemColors.Control
        Me.lblDodOdb.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDodOdb.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDodOdb.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDodOdb.Location = New System.Drawing.Point(238, 12)
        Me.lblDodOdb.Name = "lblDodOdb"
        Me.lblDodOdb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDodOdb.Size = New System.Drawing.Size(62, 13)
        Me.lblDodOdb.TabIndex = 4
        Me.lblDodOdb.Text = "Dod./Odb.:"
        Me.lblDodOdb.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSoucty
        '
        Me.lblSoucty.BackColor = System.Drawing.SystemColors.Control
        Me.lblSoucty.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSoucty.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSoucty.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSoucty.Location = New System.Drawing.Point(249, 234)
        Me.lblSoucty.Name = "lblSoucty"
        Me.lblSoucty.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSoucty.Size = New System.Drawing.Size(196, 19)
        Me.lblSoucty.TabIndex = 9
        Me.lblSoucty.Text = "Celkem: "
        Me.lblSoucty.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(12, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(45, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Datum:"
        '
        'lblCislo
        '
        Me.lblCislo.AutoSize = True
        Me.lblCislo.BackColor = System.Drawing.SystemColors.Control
        Me.lblCislo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCislo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCislo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCislo.Location = New System.Drawing.Point(126, 12)
        Me.lblCislo.Name = "lblCislo"
        Me.lblCislo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCislo.Size = New System.Drawing.Size(33, 13)
        Me.lblCislo.TabIndex = 2
        Me.lblCislo.Text = "Číslo:"
        Me.lblCislo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'dbgData2
        '
        Me.dbgData2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbgData2.Location = New System.Drawing.Point(12, 65)
        Me.dbgData2.Name = "dbgData2"
        Me.dbgData2.Size = New System.Drawing.Size(432, 169)
        Me.dbgData2.TabIndex = 8
        '
        'lblSklad
        '
        Me.lblSklad.AutoSize = True
        Me.lblSklad.BackColor = System.Drawing.SystemColors.Control
        Me.lblSklad.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSklad.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSklad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSklad.Location = New System.Drawing.Point(14, 42)
        Me.lblSklad.Name = "lblSklad"
        Me.lblSklad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSklad.Size = New System.Drawing.Size(36, 13)
        Me.lblSklad.TabIndex = 6
        Me.lblSklad.Text = "Sklad:"
        '
        'cmbSklad
        '
        Me.cmbSklad.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbSklad.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbSklad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSklad.FormattingEnabled = True
        Me.cmbSklad.Location = New System.Drawing.Point(56, 39)
        Me.cmbSklad.Name = "cmbSklad"
        Me.cmbSklad.Size = New System.Drawing.Size(387, 23)
        Me.cmbSklad.TabIndex = 7
        '
        'frmPrijemka
        '
        Me.AcceptButton = Me._cmdX_0
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(456, 296)
        Me.Controls.Add(Me.cmbSklad)
        Me.Controls.Add(Me.lblSklad)
        Me.Controls.Add(Me.dbgData2)
        Me.Controls.Add(Me.txtDodavatel)
        Me.Controls.Add(Me.txtDatum)
        Me.Controls.Add(Me._cmdX_1)
        Me.Controls.Add(Me._cmdX_3)
        Me.Controls.Add(Me._cmdX_0)
        Me.Controls.Add(Me.txtCislo)
        Me.Controls.Add(Me.lblDodOdb)
        Me.Controls.Add(Me.lblSoucty)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblCislo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Global.PELVALIX.My.Resources.Resources.prevodka_ikona
        Me.Location = New System.Drawing.Point(141, 88)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPrijemka"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Příjemka"
        CType(Me.bsHlavickaPrijemky, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbgData2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dbgData2 As System.Windows.Forms.DataGridView
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Public WithEvents lblSklad As System.Windows.Forms.Label
    Friend WithEvents cmbSklad As System.Windows.Forms.ComboBox
    Friend WithEvents bsHlavickaPrijemky As System.Windows.Forms.BindingSource
#End Region
End Class
