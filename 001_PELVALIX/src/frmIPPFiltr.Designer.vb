<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIPPFiltr
    Inherits PELVALIX.FiltrForm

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
        Me.cmbStatus = New System.Windows.Forms.ComboBox()
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbOkrsek = New System.Windows.Forms.ComboBox()
        Me.lblOkrsek = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.PlatnostDatumPanel = New PELVALIX.clsFiltrDatumPanel()
        Me.cmbStatusIPP = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RevizeDatumPanel = New PELVALIX.clsFiltrDatumPanel()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.FormattingEnabled = True
        Me.cmbStatus.Location = New System.Drawing.Point(134, 78)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(213, 23)
        Me.cmbStatus.TabIndex = 2
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(PELVALIX.IPPFiltr)
        '
        'cmbOkrsek
        '
        Me.cmbOkrsek.FormattingEnabled = True
        Me.cmbOkrsek.Location = New System.Drawing.Point(134, 107)
        Me.cmbOkrsek.Name = "cmbOkrsek"
        Me.cmbOkrsek.Size = New System.Drawing.Size(213, 23)
        Me.cmbOkrsek.TabIndex = 4
        '
        'lblOkrsek
        '
        Me.lblOkrsek.AutoSize = True
        Me.lblOkrsek.Location = New System.Drawing.Point(9, 110)
        Me.lblOkrsek.Name = "lblOkrsek"
        Me.lblOkrsek.Size = New System.Drawing.Size(46, 15)
        Me.lblOkrsek.TabIndex = 3
        Me.lblOkrsek.Text = "Okrsek:"
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Location = New System.Drawing.Point(9, 81)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(42, 15)
        Me.lblStatus.TabIndex = 1
        Me.lblStatus.Text = "Status:"
        '
        'PlatnostDatumPanel
        '
        Me.PlatnostDatumPanel.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.PlatnostDatumPanel.Location = New System.Drawing.Point(12, 12)
        Me.PlatnostDatumPanel.Name = "PlatnostDatumPanel"
        Me.PlatnostDatumPanel.Size = New System.Drawing.Size(487, 60)
        Me.PlatnostDatumPanel.TabIndex = 0
        '
        'cmbStatusIPP
        '
        Me.cmbStatusIPP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatusIPP.FormattingEnabled = True
        Me.cmbStatusIPP.Location = New System.Drawing.Point(134, 136)
        Me.cmbStatusIPP.Name = "cmbStatusIPP"
        Me.cmbStatusIPP.Size = New System.Drawing.Size(213, 23)
        Me.cmbStatusIPP.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 139)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 15)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Status IPP:"
        '
        'RevizeDatumPanel
        '
        Me.RevizeDatumPanel.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.RevizeDatumPanel.Location = New System.Drawing.Point(12, 165)
        Me.RevizeDatumPanel.Name = "RevizeDatumPanel"
        Me.RevizeDatumPanel.Size = New System.Drawing.Size(487, 60)
        Me.RevizeDatumPanel.TabIndex = 7
        '
        'frmIPPFiltr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(511, 276)
        Me.Controls.Add(Me.RevizeDatumPanel)
        Me.Controls.Add(Me.cmbStatusIPP)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PlatnostDatumPanel)
        Me.Controls.Add(Me.cmbStatus)
        Me.Controls.Add(Me.cmbOkrsek)
        Me.Controls.Add(Me.lblOkrsek)
        Me.Controls.Add(Me.lblStatus)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = Global.PELVALIX.My.Resources.Resources.filtr_ikona
        Me.Name = "frmIPPFiltr"
        Me.ShowInTaskbar = False
        Me.Text = "Filtr IPP"
        Me.Controls.SetChildIndex(Me.lblStatus, 0)
        Me.Controls.SetChildIndex(Me.lblOkrsek, 0)
        Me.Controls.SetChildIndex(Me.cmbOkrsek, 0)
        Me.Controls.SetChildIndex(Me.cmbStatus, 0)
        Me.Controls.SetChildIndex(Me.PlatnostDatumPanel, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.cmbStatusIPP, 0)
        Me.Controls.SetChildIndex(Me.RevizeDatumPanel, 0)
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents cmbStatus As System.Windows.Forms.ComboBox
    Friend WithEvents bsFiltr As System.Windows.Forms.BindingSource
    Friend WithEvents cmbOkrsek As System.Windows.Forms.ComboBox
    Friend WithEvents lblOkrsek As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents PlatnostDatumPanel As PELVALIX.clsFiltrDatumPanel
    Friend WithEvents cmbStatusIPP As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RevizeDatumPanel As PELVALIX.clsFiltrDatumPanel
End Class
