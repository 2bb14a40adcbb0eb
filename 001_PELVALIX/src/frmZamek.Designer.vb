<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZamek
    Inherits PELVALIX.frmBasicEdit

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents bsData As System.Windows.Forms.BindingSource
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        frmStart.Show()
    End Sub
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.dtpDoDne = New System.Windows.Forms.DateTimePicker()
        Me.dtpOdeDne = New System.Windows.Forms.DateTimePicker()
        Me.lblDPS = New System.Windows.Forms.Label()
        Me.cmbDPS = New System.Windows.Forms.ComboBox()
        Me.lblDoDne = New System.Windows.Forms.Label()
        Me.lblOdeDne = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.LOCK)
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.dtpDoDne)
        Me.GroupBox2.Controls.Add(Me.dtpOdeDne)
        Me.GroupBox2.Controls.Add(Me.lblDPS)
        Me.GroupBox2.Controls.Add(Me.cmbDPS)
        Me.GroupBox2.Controls.Add(Me.lblDoDne)
        Me.GroupBox2.Controls.Add(Me.lblOdeDne)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(467, 108)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Zamknout záznamy"
        '
        'dtpDoDne
        '
        Me.dtpDoDne.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.bsData, "DATUMDo", True))
        Me.dtpDoDne.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDoDne.Location = New System.Drawing.Point(74, 47)
        Me.dtpDoDne.MaxDate = New Date(2030, 12, 31, 0, 0, 0, 0)
        Me.dtpDoDne.MinDate = New Date(1980, 1, 1, 0, 0, 0, 0)
        Me.dtpDoDne.Name = "dtpDoDne"
        Me.dtpDoDne.Size = New System.Drawing.Size(103, 23)
        Me.dtpDoDne.TabIndex = 3
        '
        'dtpOdeDne
        '
        Me.dtpOdeDne.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.bsData, "DATUMOD", True))
        Me.dtpOdeDne.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpOdeDne.Location = New System.Drawing.Point(74, 18)
        Me.dtpOdeDne.MaxDate = New Date(2030, 12, 31, 0, 0, 0, 0)
        Me.dtpOdeDne.MinDate = New Date(1980, 1, 1, 0, 0, 0, 0)
        Me.dtpOdeDne.Name = "dtpOdeDne"
        Me.dtpOdeDne.Size = New System.Drawing.Size(103, 23)
        Me.dtpOdeDne.TabIndex = 1
        '
        'lblDPS
        '
        Me.lblDPS.AutoSize = True
        Me.lblDPS.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDPS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDPS.Location = New System.Drawing.Point(6, 77)
        Me.lblDPS.Name = "lblDPS"
        Me.lblDPS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDPS.Size = New System.Drawing.Size(66, 15)
        Me.lblDPS.TabIndex = 4
        Me.lblDPS.Text = "Typ zámku:"
        Me.lblDPS.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbDPS
        '
        Me.cmbDPS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDPS.FormattingEnabled = True
        Me.cmbDPS.Location = New System.Drawing.Point(74, 74)
        Me.cmbDPS.Name = "cmbDPS"
        Me.cmbDPS.Size = New System.Drawing.Size(357, 23)
        Me.cmbDPS.TabIndex = 5
        '
        'lblDoDne
        '
        Me.lblDoDne.AutoSize = True
        Me.lblDoDne.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDoDne.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDoDne.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDoDne.Location = New System.Drawing.Point(5, 53)
        Me.lblDoDne.Name = "lblDoDne"
        Me.lblDoDne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDoDne.Size = New System.Drawing.Size(50, 15)
        Me.lblDoDne.TabIndex = 2
        Me.lblDoDne.Text = "Do dne:"
        Me.lblDoDne.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblOdeDne
        '
        Me.lblOdeDne.AutoSize = True
        Me.lblOdeDne.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOdeDne.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOdeDne.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOdeDne.Location = New System.Drawing.Point(3, 24)
        Me.lblOdeDne.Name = "lblOdeDne"
        Me.lblOdeDne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOdeDne.Size = New System.Drawing.Size(57, 15)
        Me.lblOdeDne.TabIndex = 0
        Me.lblOdeDne.Text = "Ode dne:"
        Me.lblOdeDne.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(487, 148)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(479, 120)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Údaje"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'frmZamek
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(511, 209)
        Me.Controls.Add(Me.TabControl1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = Global.PELVALIX.My.Resources.Resources.spravauzivatelu_ikona
        Me.Location = New System.Drawing.Point(380, 407)
        Me.Name = "frmZamek"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = "Zámek agendy péče"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents lblDPS As System.Windows.Forms.Label
    Friend WithEvents cmbDPS As System.Windows.Forms.ComboBox
    Public WithEvents lblDoDne As System.Windows.Forms.Label
    Public WithEvents lblOdeDne As System.Windows.Forms.Label
    Friend WithEvents dtpDoDne As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpOdeDne As System.Windows.Forms.DateTimePicker
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
End Class
