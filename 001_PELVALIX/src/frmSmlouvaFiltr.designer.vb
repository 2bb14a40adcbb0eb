<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSmlouvaFiltr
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
        Me.lblOkrsek = New System.Windows.Forms.Label()
        Me.lblPecovatelka = New System.Windows.Forms.Label()
        Me.cmbOkrsek = New System.Windows.Forms.ComboBox()
        Me.cmbSablona = New System.Windows.Forms.ComboBox()
        Me.chkJenPlatne = New System.Windows.Forms.CheckBox()
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlatnostDatumPanel = New PELVALIX.FiltrDatumPanel()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblOkrsek
        '
        Me.lblOkrsek.AutoSize = True
        Me.lblOkrsek.Location = New System.Drawing.Point(9, 15)
        Me.lblOkrsek.Name = "lblOkrsek"
        Me.lblOkrsek.Size = New System.Drawing.Size(46, 15)
        Me.lblOkrsek.TabIndex = 0
        Me.lblOkrsek.Text = "Okrsek:"
        '
        'lblPecovatelka
        '
        Me.lblPecovatelka.AutoSize = True
        Me.lblPecovatelka.Location = New System.Drawing.Point(9, 44)
        Me.lblPecovatelka.Name = "lblPecovatelka"
        Me.lblPecovatelka.Size = New System.Drawing.Size(52, 15)
        Me.lblPecovatelka.TabIndex = 2
        Me.lblPecovatelka.Text = "Šablona:"
        '
        'cmbOkrsek
        '
        Me.cmbOkrsek.FormattingEnabled = True
        Me.cmbOkrsek.Location = New System.Drawing.Point(118, 12)
        Me.cmbOkrsek.Name = "cmbOkrsek"
        Me.cmbOkrsek.Size = New System.Drawing.Size(213, 23)
        Me.cmbOkrsek.TabIndex = 1
        '
        'cmbSablona
        '
        Me.cmbSablona.FormattingEnabled = True
        Me.cmbSablona.Location = New System.Drawing.Point(118, 41)
        Me.cmbSablona.Name = "cmbSablona"
        Me.cmbSablona.Size = New System.Drawing.Size(213, 23)
        Me.cmbSablona.TabIndex = 3
        '
        'chkJenPlatne
        '
        Me.chkJenPlatne.AutoSize = True
        Me.chkJenPlatne.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsFiltr, "JenPlatne", True))
        Me.chkJenPlatne.Location = New System.Drawing.Point(118, 70)
        Me.chkJenPlatne.Name = "chkJenPlatne"
        Me.chkJenPlatne.Size = New System.Drawing.Size(188, 19)
        Me.chkJenPlatne.TabIndex = 4
        Me.chkJenPlatne.Text = "Zobrazit pouze platné smlouvy"
        Me.chkJenPlatne.UseVisualStyleBackColor = True
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(PELVALIX.SmlouvaFiltr)
        '
        'PlatnostDatumPanel
        '
        Me.PlatnostDatumPanel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PlatnostDatumPanel.Location = New System.Drawing.Point(12, 95)
        Me.PlatnostDatumPanel.Name = "PlatnostDatumPanel"
        Me.PlatnostDatumPanel.Size = New System.Drawing.Size(429, 53)
        Me.PlatnostDatumPanel.TabIndex = 5
        '
        'frmSmlouvaFiltr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(451, 199)
        Me.Controls.Add(Me.PlatnostDatumPanel)
        Me.Controls.Add(Me.chkJenPlatne)
        Me.Controls.Add(Me.cmbSablona)
        Me.Controls.Add(Me.cmbOkrsek)
        Me.Controls.Add(Me.lblPecovatelka)
        Me.Controls.Add(Me.lblOkrsek)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.filtr_ikona
        Me.Name = "frmSmlouvaFiltr"
        Me.ShowInTaskbar = False
        Me.Text = "Filtr ve smlouvách"
        Me.Controls.SetChildIndex(Me.lblOkrsek, 0)
        Me.Controls.SetChildIndex(Me.lblPecovatelka, 0)
        Me.Controls.SetChildIndex(Me.cmbOkrsek, 0)
        Me.Controls.SetChildIndex(Me.cmbSablona, 0)
        Me.Controls.SetChildIndex(Me.chkJenPlatne, 0)
        Me.Controls.SetChildIndex(Me.PlatnostDatumPanel, 0)
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblOkrsek As System.Windows.Forms.Label
    Friend WithEvents lblPecovatelka As System.Windows.Forms.Label
    Friend WithEvents cmbOkrsek As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSablona As System.Windows.Forms.ComboBox
    Friend WithEvents bsFiltr As System.Windows.Forms.BindingSource
    Friend WithEvents chkJenPlatne As System.Windows.Forms.CheckBox
    Friend WithEvents PlatnostDatumPanel As PELVALIX.FiltrDatumPanel
End Class
