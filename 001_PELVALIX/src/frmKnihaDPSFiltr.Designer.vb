<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKnihaDPSFiltr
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
        Me.lblDPS = New System.Windows.Forms.Label()
        Me.cmbDPS = New System.Windows.Forms.ComboBox()
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.FiltrDatumPanel1 = New PELVALIX.FiltrDatumPanel()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDPS
        '
        Me.lblDPS.AutoSize = True
        Me.lblDPS.Location = New System.Drawing.Point(12, 15)
        Me.lblDPS.Name = "lblDPS"
        Me.lblDPS.Size = New System.Drawing.Size(31, 15)
        Me.lblDPS.TabIndex = 0
        Me.lblDPS.Text = "DPS:"
        '
        'cmbDPS
        '
        Me.cmbDPS.FormattingEnabled = True
        Me.cmbDPS.Location = New System.Drawing.Point(117, 12)
        Me.cmbDPS.Name = "cmbDPS"
        Me.cmbDPS.Size = New System.Drawing.Size(213, 23)
        Me.cmbDPS.TabIndex = 1
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(PELVALIX.KnihaDPSFiltr)
        '
        'FiltrDatumPanel1
        '
        Me.FiltrDatumPanel1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FiltrDatumPanel1.Location = New System.Drawing.Point(12, 41)
        Me.FiltrDatumPanel1.Name = "FiltrDatumPanel1"
        Me.FiltrDatumPanel1.Size = New System.Drawing.Size(418, 49)
        Me.FiltrDatumPanel1.TabIndex = 2
        '
        'frmKnihaDPSFiltr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(468, 145)
        Me.Controls.Add(Me.FiltrDatumPanel1)
        Me.Controls.Add(Me.cmbDPS)
        Me.Controls.Add(Me.lblDPS)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.filtr_ikona
        Me.Name = "frmKnihaDPSFiltr"
        Me.ShowInTaskbar = False
        Me.Text = "Filtr v knize DPS"
        Me.Controls.SetChildIndex(Me.lblDPS, 0)
        Me.Controls.SetChildIndex(Me.cmbDPS, 0)
        Me.Controls.SetChildIndex(Me.FiltrDatumPanel1, 0)
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblDPS As Label
    Friend WithEvents cmbDPS As ComboBox
    Friend WithEvents bsFiltr As BindingSource
    Friend WithEvents FiltrDatumPanel1 As PELVALIX.FiltrDatumPanel
End Class
