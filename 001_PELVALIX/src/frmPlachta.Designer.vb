<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlachta
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		isInitializing = True
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		isInitializing = False
		MdiParent = frmStart
		frmStart.Show()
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
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CtlMesic1 = New PELVALIX.ctlMesic
        Me.lnkPredpokladatPracovniky = New System.Windows.Forms.LinkLabel
        Me.gbTrasa = New System.Windows.Forms.GroupBox
        Me.cmbTrasa2 = New PELVALIX.NullableImageComboBoxEdit
        Me.cmbUkon = New System.Windows.Forms.ComboBox
        Me.cmbTrasa = New System.Windows.Forms.ComboBox
        Me.gbPoradi = New System.Windows.Forms.GroupBox
        Me.optAbeceda = New System.Windows.Forms.RadioButton
        Me.optPoradi = New System.Windows.Forms.RadioButton
        Me.cmdHelp = New System.Windows.Forms.Button
        Me.cmdTisk = New System.Windows.Forms.Button
        Me.cmdOk = New System.Windows.Forms.Button
        Me.dbgSoucty = New System.Windows.Forms.DataGridView
        Me.dbgObedy = New PELVALIX.clsBetterGridView
        Me.Panel1.SuspendLayout()
        Me.gbTrasa.SuspendLayout()
        CType(Me.cmbTrasa2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbPoradi.SuspendLayout()
        CType(Me.dbgSoucty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbgObedy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CtlMesic1)
        Me.Panel1.Controls.Add(Me.lnkPredpokladatPracovniky)
        Me.Panel1.Controls.Add(Me.gbTrasa)
        Me.Panel1.Controls.Add(Me.gbPoradi)
        Me.Panel1.Controls.Add(Me.cmdHelp)
        Me.Panel1.Controls.Add(Me.cmdTisk)
        Me.Panel1.Controls.Add(Me.cmdOk)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 323)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(963, 70)
        Me.Panel1.TabIndex = 2
        '
        'CtlMesic1
        '
        Me.CtlMesic1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CtlMesic1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CtlMesic1.Location = New System.Drawing.Point(460, 41)
        Me.CtlMesic1.Mesic = 1
        Me.CtlMesic1.Name = "CtlMesic1"
        Me.CtlMesic1.Obdobi = New Date(2013, 1, 1, 0, 0, 0, 0)
        Me.CtlMesic1.Rok = 2013
        Me.CtlMesic1.Size = New System.Drawing.Size(238, 29)
        Me.CtlMesic1.TabIndex = 6
        '
        'lnkPredpokladatPracovniky
        '
        Me.lnkPredpokladatPracovniky.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkPredpokladatPracovniky.AutoSize = True
        Me.lnkPredpokladatPracovniky.Location = New System.Drawing.Point(460, 25)
        Me.lnkPredpokladatPracovniky.Name = "lnkPredpokladatPracovniky"
        Me.lnkPredpokladatPracovniky.Size = New System.Drawing.Size(97, 15)
        Me.lnkPredpokladatPracovniky.TabIndex = 1
        Me.lnkPredpokladatPracovniky.TabStop = True
        Me.lnkPredpokladatPracovniky.Text = "Předpokládat vše"
        '
        'gbTrasa
        '
        Me.gbTrasa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gbTrasa.Controls.Add(Me.cmbTrasa2)
        Me.gbTrasa.Controls.Add(Me.cmbUkon)
        Me.gbTrasa.Controls.Add(Me.cmbTrasa)
        Me.gbTrasa.Location = New System.Drawing.Point(210, 0)
        Me.gbTrasa.Name = "gbTrasa"
        Me.gbTrasa.Size = New System.Drawing.Size(244, 67)
        Me.gbTrasa.TabIndex = 0
        Me.gbTrasa.TabStop = False
        Me.gbTrasa.Text = "Trasa a úkon"
        '
        'cmbTrasa2
        '
        Me.cmbTrasa2.Location = New System.Drawing.Point(112, 14)
        Me.cmbTrasa2.Name = "cmbTrasa2"
        Me.cmbTrasa2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbTrasa2.Properties.Appearance.Options.UseFont = True
        Me.cmbTrasa2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cmbTrasa2.Size = New System.Drawing.Size(69, 22)
        Me.cmbTrasa2.TabIndex = 0
        Me.cmbTrasa2.Visible = False
        '
        'cmbUkon
        '
        Me.cmbUkon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUkon.FormattingEnabled = True
        Me.cmbUkon.Location = New System.Drawing.Point(4, 40)
        Me.cmbUkon.Name = "cmbUkon"
        Me.cmbUkon.Size = New System.Drawing.Size(228, 23)
        Me.cmbUkon.TabIndex = 2
        '
        'cmbTrasa
        '
        Me.cmbTrasa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTrasa.FormattingEnabled = True
        Me.cmbTrasa.Location = New System.Drawing.Point(4, 14)
        Me.cmbTrasa.Name = "cmbTrasa"
        Me.cmbTrasa.Size = New System.Drawing.Size(228, 23)
        Me.cmbTrasa.TabIndex = 0
        '
        'gbPoradi
        '
        Me.gbPoradi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gbPoradi.Controls.Add(Me.optAbeceda)
        Me.gbPoradi.Controls.Add(Me.optPoradi)
        Me.gbPoradi.Location = New System.Drawing.Point(3, 22)
        Me.gbPoradi.Name = "gbPoradi"
        Me.gbPoradi.Size = New System.Drawing.Size(205, 45)
        Me.gbPoradi.TabIndex = 2
        Me.gbPoradi.TabStop = False
        Me.gbPoradi.Text = "Řadit podle"
        '
        'optAbeceda
        '
        Me.optAbeceda.AutoSize = True
        Me.optAbeceda.Location = New System.Drawing.Point(10, 19)
        Me.optAbeceda.Name = "optAbeceda"
        Me.optAbeceda.Size = New System.Drawing.Size(71, 19)
        Me.optAbeceda.TabIndex = 0
        Me.optAbeceda.TabStop = True
        Me.optAbeceda.Text = "Abecedy"
        Me.optAbeceda.UseVisualStyleBackColor = True
        '
        'optPoradi
        '
        Me.optPoradi.AutoSize = True
        Me.optPoradi.Location = New System.Drawing.Point(101, 19)
        Me.optPoradi.Name = "optPoradi"
        Me.optPoradi.Size = New System.Drawing.Size(103, 19)
        Me.optPoradi.TabIndex = 1
        Me.optPoradi.TabStop = True
        Me.optPoradi.Text = "Pořadí na trase"
        Me.optPoradi.UseVisualStyleBackColor = True
        '
        'cmdHelp
        '
        Me.cmdHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHelp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHelp.Location = New System.Drawing.Point(875, 37)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHelp.Size = New System.Drawing.Size(76, 25)
        Me.cmdHelp.TabIndex = 5
        Me.cmdHelp.Text = "Nápověda"
        Me.cmdHelp.UseVisualStyleBackColor = True
        '
        'cmdTisk
        '
        Me.cmdTisk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdTisk.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTisk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTisk.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdTisk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTisk.Image = My.Resources.tisk16x16
        Me.cmdTisk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdTisk.Location = New System.Drawing.Point(793, 37)
        Me.cmdTisk.Name = "cmdTisk"
        Me.cmdTisk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTisk.Size = New System.Drawing.Size(76, 25)
        Me.cmdTisk.TabIndex = 4
        Me.cmdTisk.Text = "Tisk"
        Me.cmdTisk.UseVisualStyleBackColor = True
        '
        'cmdOk
        '
        Me.cmdOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Image = My.Resources.ok16x16
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOk.Location = New System.Drawing.Point(712, 37)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(76, 25)
        Me.cmdOk.TabIndex = 3
        Me.cmdOk.Text = "Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'dbgSoucty
        '
        Me.dbgSoucty.AllowUserToAddRows = False
        Me.dbgSoucty.AllowUserToDeleteRows = False
        Me.dbgSoucty.AllowUserToResizeColumns = False
        Me.dbgSoucty.AllowUserToResizeRows = False
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dbgSoucty.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dbgSoucty.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbgSoucty.ColumnHeadersVisible = False
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dbgSoucty.DefaultCellStyle = DataGridViewCellStyle12
        Me.dbgSoucty.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dbgSoucty.Location = New System.Drawing.Point(0, 301)
        Me.dbgSoucty.MultiSelect = False
        Me.dbgSoucty.Name = "dbgSoucty"
        Me.dbgSoucty.ReadOnly = True
        Me.dbgSoucty.RowHeadersVisible = False
        Me.dbgSoucty.RowHeadersWidth = 4
        Me.dbgSoucty.Size = New System.Drawing.Size(963, 22)
        Me.dbgSoucty.TabIndex = 1
        '
        'dbgObedy
        '
        Me.dbgObedy.AllowUserToAddRows = False
        Me.dbgObedy.AllowUserToDeleteRows = False
        Me.dbgObedy.AllowUserToResizeColumns = False
        Me.dbgObedy.AllowUserToResizeRows = False
        Me.dbgObedy.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbgObedy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dbgObedy.Location = New System.Drawing.Point(0, 0)
        Me.dbgObedy.Name = "dbgObedy"
        Me.dbgObedy.RowHeadersVisible = False
        Me.dbgObedy.RowHeadersWidth = 4
        Me.dbgObedy.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dbgObedy.Size = New System.Drawing.Size(963, 301)
        Me.dbgObedy.TabIndex = 0
        '
        'frmPlachta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(963, 393)
        Me.Controls.Add(Me.dbgObedy)
        Me.Controls.Add(Me.dbgSoucty)
        Me.Controls.Add(Me.Panel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Icon = My.Resources.plachta_ikona
        Me.Location = New System.Drawing.Point(223, 172)
        Me.Name = "frmPlachta"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Plachta"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.gbTrasa.ResumeLayout(False)
        CType(Me.cmbTrasa2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbPoradi.ResumeLayout(False)
        Me.gbPoradi.PerformLayout()
        CType(Me.dbgSoucty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbgObedy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents cmdHelp As System.Windows.Forms.Button
    Public WithEvents cmdTisk As System.Windows.Forms.Button
    Public WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents dbgSoucty As System.Windows.Forms.DataGridView
    Friend WithEvents gbPoradi As System.Windows.Forms.GroupBox
    Friend WithEvents optAbeceda As System.Windows.Forms.RadioButton
    Friend WithEvents optPoradi As System.Windows.Forms.RadioButton
    Friend WithEvents gbTrasa As System.Windows.Forms.GroupBox
    Friend WithEvents cmbTrasa As System.Windows.Forms.ComboBox
    Friend WithEvents lnkPredpokladatPracovniky As System.Windows.Forms.LinkLabel
    Friend WithEvents dbgObedy As clsBetterGridView
    Friend WithEvents CtlMesic1 As ctlMesic
    Friend WithEvents cmbUkon As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTrasa2 As NullableImageComboBoxEdit
#End Region
End Class
