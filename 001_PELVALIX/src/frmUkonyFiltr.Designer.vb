<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUkonyFiltr
    Inherits FiltrForm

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
        Me.chkJenPlatne = New System.Windows.Forms.CheckBox()
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbSablona = New System.Windows.Forms.ComboBox()
        Me.cmbOkrsek = New System.Windows.Forms.ComboBox()
        Me.lblPecovatelka = New System.Windows.Forms.Label()
        Me.lblOkrsek = New System.Windows.Forms.Label()
        Me.cmbUkon = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbUrad = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PlatnostDatumPanel = New PELVALIX.FiltrDatumPanel()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkJenPlatne
        '
        Me.chkJenPlatne.AutoSize = True
        Me.chkJenPlatne.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsFiltr, "JenPlatne", True))
        Me.chkJenPlatne.Location = New System.Drawing.Point(129, 134)
        Me.chkJenPlatne.Name = "chkJenPlatne"
        Me.chkJenPlatne.Size = New System.Drawing.Size(188, 19)
        Me.chkJenPlatne.TabIndex = 8
        Me.chkJenPlatne.Text = "Zobrazit pouze platné smlouvy"
        Me.chkJenPlatne.UseVisualStyleBackColor = True
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(PELVALIX.UkonyFiltr)
        '
        'cmbSablona
        '
        Me.cmbSablona.FormattingEnabled = True
        Me.cmbSablona.Location = New System.Drawing.Point(129, 108)
        Me.cmbSablona.Name = "cmbSablona"
        Me.cmbSablona.Size = New System.Drawing.Size(248, 23)
        Me.cmbSablona.TabIndex = 7
        '
        'cmbOkrsek
        '
        Me.cmbOkrsek.FormattingEnabled = True
        Me.cmbOkrsek.Location = New System.Drawing.Point(129, 45)
        Me.cmbOkrsek.Name = "cmbOkrsek"
        Me.cmbOkrsek.Size = New System.Drawing.Size(248, 23)
        Me.cmbOkrsek.TabIndex = 3
        '
        'lblPecovatelka
        '
        Me.lblPecovatelka.AutoSize = True
        Me.lblPecovatelka.Location = New System.Drawing.Point(20, 111)
        Me.lblPecovatelka.Name = "lblPecovatelka"
        Me.lblPecovatelka.Size = New System.Drawing.Size(52, 15)
        Me.lblPecovatelka.TabIndex = 6
        Me.lblPecovatelka.Text = "Šablona:"
        '
        'lblOkrsek
        '
        Me.lblOkrsek.AutoSize = True
        Me.lblOkrsek.Location = New System.Drawing.Point(20, 48)
        Me.lblOkrsek.Name = "lblOkrsek"
        Me.lblOkrsek.Size = New System.Drawing.Size(46, 15)
        Me.lblOkrsek.TabIndex = 2
        Me.lblOkrsek.Text = "Okrsek:"
        '
        'cmbUkon
        '
        Me.cmbUkon.FormattingEnabled = True
        Me.cmbUkon.Location = New System.Drawing.Point(129, 14)
        Me.cmbUkon.Name = "cmbUkon"
        Me.cmbUkon.Size = New System.Drawing.Size(248, 23)
        Me.cmbUkon.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Úkon:"
        '
        'cmbUrad
        '
        Me.cmbUrad.FormattingEnabled = True
        Me.cmbUrad.Location = New System.Drawing.Point(129, 76)
        Me.cmbUrad.Name = "cmbUrad"
        Me.cmbUrad.Size = New System.Drawing.Size(248, 23)
        Me.cmbUrad.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Obecní úřad:"
        '
        'PlatnostDatumPanel
        '
        Me.PlatnostDatumPanel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PlatnostDatumPanel.Location = New System.Drawing.Point(23, 164)
        Me.PlatnostDatumPanel.Name = "PlatnostDatumPanel"
        Me.PlatnostDatumPanel.Size = New System.Drawing.Size(488, 53)
        Me.PlatnostDatumPanel.TabIndex = 9
        '
        'frmUkonyFiltr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(527, 279)
        Me.Controls.Add(Me.cmbUrad)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbUkon)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PlatnostDatumPanel)
        Me.Controls.Add(Me.chkJenPlatne)
        Me.Controls.Add(Me.cmbSablona)
        Me.Controls.Add(Me.cmbOkrsek)
        Me.Controls.Add(Me.lblPecovatelka)
        Me.Controls.Add(Me.lblOkrsek)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.filtr_ikona
        Me.Name = "frmUkonyFiltr"
        Me.ShowInTaskbar = False
        Me.Text = "Filtr úkonů"
        Me.Controls.SetChildIndex(Me.lblOkrsek, 0)
        Me.Controls.SetChildIndex(Me.lblPecovatelka, 0)
        Me.Controls.SetChildIndex(Me.cmbOkrsek, 0)
        Me.Controls.SetChildIndex(Me.cmbSablona, 0)
        Me.Controls.SetChildIndex(Me.chkJenPlatne, 0)
        Me.Controls.SetChildIndex(Me.PlatnostDatumPanel, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.cmbUkon, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.cmbUrad, 0)
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bsFiltr As System.Windows.Forms.BindingSource
    Friend WithEvents PlatnostDatumPanel As PELVALIX.FiltrDatumPanel
    Friend WithEvents chkJenPlatne As System.Windows.Forms.CheckBox
    Friend WithEvents cmbSablona As System.Windows.Forms.ComboBox
    Friend WithEvents cmbOkrsek As System.Windows.Forms.ComboBox
    Friend WithEvents lblPecovatelka As System.Windows.Forms.Label
    Friend WithEvents lblOkrsek As System.Windows.Forms.Label
    Friend WithEvents cmbUkon As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbUrad As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
