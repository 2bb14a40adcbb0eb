<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmObedFiltr
    Inherits PELVALIX.FiltrForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblOkrsek = New System.Windows.Forms.Label()
        Me.lblTrasa = New System.Windows.Forms.Label()
        Me.cmbOkrsek = New System.Windows.Forms.ComboBox()
        Me.cmbTrasa = New System.Windows.Forms.ComboBox()
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblObdobi = New System.Windows.Forms.Label()
        Me.cmbStravnici = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MesicRok1 = New PELVALIX.mesicRok()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblOkrsek
        '
        Me.lblOkrsek.AutoSize = True
        Me.lblOkrsek.Location = New System.Drawing.Point(9, 76)
        Me.lblOkrsek.Name = "lblOkrsek"
        Me.lblOkrsek.Size = New System.Drawing.Size(46, 15)
        Me.lblOkrsek.TabIndex = 4
        Me.lblOkrsek.Text = "Okrsek:"
        '
        'lblTrasa
        '
        Me.lblTrasa.AutoSize = True
        Me.lblTrasa.Location = New System.Drawing.Point(9, 105)
        Me.lblTrasa.Name = "lblTrasa"
        Me.lblTrasa.Size = New System.Drawing.Size(36, 15)
        Me.lblTrasa.TabIndex = 6
        Me.lblTrasa.Text = "Trasa:"
        '
        'cmbOkrsek
        '
        Me.cmbOkrsek.FormattingEnabled = True
        Me.cmbOkrsek.Location = New System.Drawing.Point(113, 73)
        Me.cmbOkrsek.Name = "cmbOkrsek"
        Me.cmbOkrsek.Size = New System.Drawing.Size(251, 23)
        Me.cmbOkrsek.TabIndex = 5
        '
        'cmbTrasa
        '
        Me.cmbTrasa.FormattingEnabled = True
        Me.cmbTrasa.Location = New System.Drawing.Point(113, 102)
        Me.cmbTrasa.Name = "cmbTrasa"
        Me.cmbTrasa.Size = New System.Drawing.Size(251, 23)
        Me.cmbTrasa.TabIndex = 7
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(PELVALIX.ObedFiltr)
        '
        'lblObdobi
        '
        Me.lblObdobi.AutoSize = True
        Me.lblObdobi.Location = New System.Drawing.Point(9, 17)
        Me.lblObdobi.Name = "lblObdobi"
        Me.lblObdobi.Size = New System.Drawing.Size(50, 15)
        Me.lblObdobi.TabIndex = 0
        Me.lblObdobi.Text = "Období:"
        '
        'cmbStravnici
        '
        Me.cmbStravnici.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStravnici.FormattingEnabled = True
        Me.cmbStravnici.Location = New System.Drawing.Point(113, 44)
        Me.cmbStravnici.Name = "cmbStravnici"
        Me.cmbStravnici.Size = New System.Drawing.Size(251, 23)
        Me.cmbStravnici.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Strávníci:"
        '
        'MesicRok1
        '
        Me.MesicRok1.DataBindings.Add(New System.Windows.Forms.Binding("Datum", Me.bsFiltr, "Mesic", True))
        Me.MesicRok1.Datum = New Date(1990, 1, 1, 0, 0, 0, 0)
        Me.MesicRok1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MesicRok1.Location = New System.Drawing.Point(113, 12)
        Me.MesicRok1.Name = "MesicRok1"
        Me.MesicRok1.Size = New System.Drawing.Size(251, 26)
        Me.MesicRok1.TabIndex = 8
        '
        'frmObedFiltr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(396, 178)
        Me.Controls.Add(Me.MesicRok1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbStravnici)
        Me.Controls.Add(Me.lblObdobi)
        Me.Controls.Add(Me.cmbTrasa)
        Me.Controls.Add(Me.cmbOkrsek)
        Me.Controls.Add(Me.lblTrasa)
        Me.Controls.Add(Me.lblOkrsek)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.filtr_ikona
        Me.Name = "frmObedFiltr"
        Me.ShowInTaskbar = False
        Me.Text = "Filtr v obědech"
        Me.Controls.SetChildIndex(Me.lblOkrsek, 0)
        Me.Controls.SetChildIndex(Me.lblTrasa, 0)
        Me.Controls.SetChildIndex(Me.cmbOkrsek, 0)
        Me.Controls.SetChildIndex(Me.cmbTrasa, 0)
        Me.Controls.SetChildIndex(Me.lblObdobi, 0)
        Me.Controls.SetChildIndex(Me.cmbStravnici, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.MesicRok1, 0)
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblOkrsek As Label
    Friend WithEvents lblTrasa As Label
    Friend WithEvents cmbOkrsek As ComboBox
    Friend WithEvents cmbTrasa As ComboBox
    Friend WithEvents bsFiltr As BindingSource
    Friend WithEvents lblObdobi As Label
    Friend WithEvents cmbStravnici As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents MesicRok1 As mesicRok
End Class
