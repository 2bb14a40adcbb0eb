<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZamekKlientHromadny
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ctlMesic = New PELVALIX.ctlMesic
        Me.lblDPS = New System.Windows.Forms.Label
        Me.cmbDPS = New System.Windows.Forms.ComboBox
        Me.lblOdeDne = New System.Windows.Forms.Label
        Me.OkCancelHelpPanel = New PELVALIX.OKCancelHelpPanel
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(LOCK_KLIENT)
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(10, 10)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(421, 112)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(413, 86)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Údaje"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.ctlMesic)
        Me.GroupBox2.Controls.Add(Me.lblDPS)
        Me.GroupBox2.Controls.Add(Me.cmbDPS)
        Me.GroupBox2.Controls.Add(Me.lblOdeDne)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(404, 75)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Zamknout záznamy"
        '
        'ctlMesic
        '
        Me.ctlMesic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctlMesic.DataBindings.Add(New System.Windows.Forms.Binding("Obdobi", Me.bsData, "MESIC", True))
        Me.ctlMesic.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ctlMesic.Location = New System.Drawing.Point(73, 16)
        Me.ctlMesic.Mesic = 1
        Me.ctlMesic.Name = "ctlMesic"
        Me.ctlMesic.Obdobi = New Date(2013, 1, 1, 0, 0, 0, 0)
        Me.ctlMesic.Rok = 2013
        Me.ctlMesic.Size = New System.Drawing.Size(242, 25)
        Me.ctlMesic.TabIndex = 1
        '
        'lblDPS
        '
        Me.lblDPS.AutoSize = True
        Me.lblDPS.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDPS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDPS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDPS.Location = New System.Drawing.Point(3, 50)
        Me.lblDPS.Name = "lblDPS"
        Me.lblDPS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDPS.Size = New System.Drawing.Size(69, 15)
        Me.lblDPS.TabIndex = 2
        Me.lblDPS.Text = "Typ zámku:"
        Me.lblDPS.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbDPS
        '
        Me.cmbDPS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDPS.FormattingEnabled = True
        Me.cmbDPS.Location = New System.Drawing.Point(73, 47)
        Me.cmbDPS.Name = "cmbDPS"
        Me.cmbDPS.Size = New System.Drawing.Size(307, 21)
        Me.cmbDPS.TabIndex = 3
        '
        'lblOdeDne
        '
        Me.lblOdeDne.AutoSize = True
        Me.lblOdeDne.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOdeDne.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOdeDne.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOdeDne.Location = New System.Drawing.Point(3, 22)
        Me.lblOdeDne.Name = "lblOdeDne"
        Me.lblOdeDne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOdeDne.Size = New System.Drawing.Size(42, 15)
        Me.lblOdeDne.TabIndex = 0
        Me.lblOdeDne.Text = "Měsíc:"
        Me.lblOdeDne.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'OkCancelHelpPanel
        '
        Me.OkCancelHelpPanel.BackColor = System.Drawing.SystemColors.Control
        Me.OkCancelHelpPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.OkCancelHelpPanel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OkCancelHelpPanel.Location = New System.Drawing.Point(0, 128)
        Me.OkCancelHelpPanel.Name = "OkCancelHelpPanel"
        Me.OkCancelHelpPanel.Size = New System.Drawing.Size(441, 37)
        Me.OkCancelHelpPanel.TabIndex = 1
        '
        'frmZamekKlientHromadny
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(441, 165)
        Me.Controls.Add(Me.OkCancelHelpPanel)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = My.Resources.Resources.hlavni_ikona_aplikace
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZamekKlientHromadny"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Zámek péče hromadný"
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents lblDPS As System.Windows.Forms.Label
    Friend WithEvents cmbDPS As System.Windows.Forms.ComboBox
    Public WithEvents lblOdeDne As System.Windows.Forms.Label
    Friend WithEvents ctlMesic As PELVALIX.ctlMesic
    Friend WithEvents OkCancelHelpPanel As PELVALIX.OKCancelHelpPanel
End Class
