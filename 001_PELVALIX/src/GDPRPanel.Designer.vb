<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GDPRPanel
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GDPRPanel))
        Me.btnPseudomizace = New DevExpress.XtraEditors.SimpleButton()
        Me.lblStavGDPR = New System.Windows.Forms.Label()
        Me.LabelControl1 = New System.Windows.Forms.Label()
        Me.btnOsobniData = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDeanonymizovat = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAnonymizovat = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnNapoveda = New DevExpress.XtraEditors.SimpleButton()
        Me.lblPovoleni = New System.Windows.Forms.Label()
        Me.LabelControl3 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnPseudomizace
        '
        Me.btnPseudomizace.Image = My.Resources.Resources.lock_yellow32x32
        Me.btnPseudomizace.Location = New System.Drawing.Point(189, 3)
        Me.btnPseudomizace.Name = "btnPseudomizace"
        Me.btnPseudomizace.Size = New System.Drawing.Size(180, 42)
        Me.btnPseudomizace.TabIndex = 1
        Me.btnPseudomizace.Text = "Pseudomizovat"
        Me.btnPseudomizace.ToolTip = resources.GetString("btnPseudomizace.ToolTip")
        '
        'lblStavGDPR
        '
        Me.lblStavGDPR.AutoSize = True
        Me.lblStavGDPR.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblStavGDPR.Location = New System.Drawing.Point(100, 0)
        Me.lblStavGDPR.Name = "lblStavGDPR"
        Me.lblStavGDPR.Size = New System.Drawing.Size(16, 13)
        Me.lblStavGDPR.TabIndex = 1
        Me.lblStavGDPR.Text = "..."
        '
        'LabelControl1
        '
        Me.LabelControl1.AutoSize = True
        Me.LabelControl1.Location = New System.Drawing.Point(3, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(97, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Stav anonymizace:"
        '
        'btnOsobniData
        '
        Me.btnOsobniData.Image = My.Resources.Resources.zoom_blue32x32
        Me.btnOsobniData.Location = New System.Drawing.Point(189, 51)
        Me.btnOsobniData.Name = "btnOsobniData"
        Me.btnOsobniData.Size = New System.Drawing.Size(180, 42)
        Me.btnOsobniData.TabIndex = 3
        Me.btnOsobniData.Text = "Zobrazit osobní data"
        Me.btnOsobniData.ToolTip = resources.GetString("btnOsobniData.ToolTip")
        '
        'btnDeanonymizovat
        '
        Me.btnDeanonymizovat.Image = My.Resources.Resources.lock_green32x32
        Me.btnDeanonymizovat.Location = New System.Drawing.Point(3, 51)
        Me.btnDeanonymizovat.Name = "btnDeanonymizovat"
        Me.btnDeanonymizovat.Size = New System.Drawing.Size(180, 42)
        Me.btnDeanonymizovat.TabIndex = 2
        Me.btnDeanonymizovat.Text = "Depseudomizovat"
        Me.btnDeanonymizovat.ToolTip = resources.GetString("btnDeanonymizovat.ToolTip")
        '
        'btnAnonymizovat
        '
        Me.btnAnonymizovat.Image = My.Resources.Resources.lock_red32x32
        Me.btnAnonymizovat.Location = New System.Drawing.Point(3, 3)
        Me.btnAnonymizovat.Name = "btnAnonymizovat"
        Me.btnAnonymizovat.Size = New System.Drawing.Size(180, 42)
        Me.btnAnonymizovat.TabIndex = 0
        Me.btnAnonymizovat.Text = "Anonymizovat"
        Me.btnAnonymizovat.ToolTip = resources.GetString("btnAnonymizovat.ToolTip")
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnAnonymizovat)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnPseudomizace)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnDeanonymizovat)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnOsobniData)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnNapoveda)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 38)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(382, 150)
        Me.FlowLayoutPanel1.TabIndex = 2
        '
        'btnNapoveda
        '
        Me.btnNapoveda.Image = My.Resources.Resources.help32x32
        Me.btnNapoveda.Location = New System.Drawing.Point(3, 99)
        Me.btnNapoveda.Name = "btnNapoveda"
        Me.btnNapoveda.Size = New System.Drawing.Size(180, 42)
        Me.btnNapoveda.TabIndex = 4
        Me.btnNapoveda.Text = "Nápověda k anonymizaci"
        '
        'lblPovoleni
        '
        Me.lblPovoleni.AutoSize = True
        Me.lblPovoleni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPovoleni.Location = New System.Drawing.Point(123, 19)
        Me.lblPovoleni.Name = "lblPovoleni"
        Me.lblPovoleni.Size = New System.Drawing.Size(16, 13)
        Me.lblPovoleni.TabIndex = 4
        Me.lblPovoleni.Text = "..."
        '
        'LabelControl3
        '
        Me.LabelControl3.AutoSize = True
        Me.LabelControl3.Location = New System.Drawing.Point(3, 19)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(120, 13)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "Anonymizace povolena:"
        '
        'GDPRPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblPovoleni)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.lblStavGDPR)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "GDPRPanel"
        Me.Size = New System.Drawing.Size(382, 188)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblStavGDPR As System.Windows.Forms.Label
    Friend WithEvents LabelControl1 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Public WithEvents btnPseudomizace As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnOsobniData As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnDeanonymizovat As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnAnonymizovat As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnNapoveda As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblPovoleni As Label
    Friend WithEvents LabelControl3 As Label
End Class
