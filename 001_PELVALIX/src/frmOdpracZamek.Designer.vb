<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOdpracZamek
    Inherits frmBasicEdit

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
        Me.components = New System.ComponentModel.Container()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.tabUkon = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.lblNazev = New System.Windows.Forms.Label()
        Me.ctlMesic = New PELVALIX.ctlMesic()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabUkon.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(ODPRAC_ZAMEK)
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'tabUkon
        '
        Me.tabUkon.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabUkon.Controls.Add(Me.TabPage1)
        Me.tabUkon.Location = New System.Drawing.Point(12, 12)
        Me.tabUkon.Name = "tabUkon"
        Me.tabUkon.SelectedIndex = 0
        Me.tabUkon.Size = New System.Drawing.Size(372, 81)
        Me.tabUkon.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ctlMesic)
        Me.TabPage1.Controls.Add(Me.lblNazev)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(364, 53)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Základní údaje"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'lblNazev
        '
        Me.lblNazev.AutoSize = True
        Me.lblNazev.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNazev.Location = New System.Drawing.Point(14, 19)
        Me.lblNazev.Name = "lblNazev"
        Me.lblNazev.Size = New System.Drawing.Size(42, 15)
        Me.lblNazev.TabIndex = 0
        Me.lblNazev.Text = "Měsíc:"
        '
        'ctlMesic
        '
        Me.ctlMesic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctlMesic.DataBindings.Add(New System.Windows.Forms.Binding("Obdobi", Me.bsData, "MESIC", True))
        Me.ctlMesic.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ctlMesic.Location = New System.Drawing.Point(64, 14)
        Me.ctlMesic.Margin = New System.Windows.Forms.Padding(4)
        Me.ctlMesic.Mesic = 1
        Me.ctlMesic.Name = "ctlMesic"
        Me.ctlMesic.Obdobi = New Date(2013, 1, 1, 0, 0, 0, 0)
        Me.ctlMesic.Rok = 2013
        Me.ctlMesic.Size = New System.Drawing.Size(282, 25)
        Me.ctlMesic.TabIndex = 1
        '
        'frmOdpracZamek
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(396, 142)
        Me.Controls.Add(Me.tabUkon)
        Me.Name = "frmOdpracZamek"
        Me.Text = "Uzávěrka docházky"
        Me.Controls.SetChildIndex(Me.tabUkon, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabUkon.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents tabUkon As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents lblNazev As System.Windows.Forms.Label
    Friend WithEvents ctlMesic As PELVALIX.ctlMesic
End Class
