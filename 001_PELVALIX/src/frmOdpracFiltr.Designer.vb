<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOdpracFiltr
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
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.MesicRok1 = New PELVALIX.mesicRok()
        Me.lblObdobi = New System.Windows.Forms.Label()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(PELVALIX.OdpracFiltr)
        '
        'MesicRok1
        '
        Me.MesicRok1.DataBindings.Add(New System.Windows.Forms.Binding("Datum", Me.bsFiltr, "Mesic", True))
        Me.MesicRok1.Datum = New Date(1990, 1, 1, 0, 0, 0, 0)
        Me.MesicRok1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MesicRok1.Location = New System.Drawing.Point(123, 21)
        Me.MesicRok1.Name = "MesicRok1"
        Me.MesicRok1.Size = New System.Drawing.Size(251, 26)
        Me.MesicRok1.TabIndex = 3
        '
        'lblObdobi
        '
        Me.lblObdobi.AutoSize = True
        Me.lblObdobi.Location = New System.Drawing.Point(17, 27)
        Me.lblObdobi.Name = "lblObdobi"
        Me.lblObdobi.Size = New System.Drawing.Size(50, 15)
        Me.lblObdobi.TabIndex = 2
        Me.lblObdobi.Text = "Období:"
        '
        'frmOdpracFiltr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(394, 119)
        Me.Controls.Add(Me.MesicRok1)
        Me.Controls.Add(Me.lblObdobi)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.filtr_ikona
        Me.Name = "frmOdpracFiltr"
        Me.ShowInTaskbar = False
        Me.Text = "Filtr směn"
        Me.Controls.SetChildIndex(Me.lblObdobi, 0)
        Me.Controls.SetChildIndex(Me.MesicRok1, 0)
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bsFiltr As BindingSource
    Friend WithEvents MesicRok1 As mesicRok
    Friend WithEvents lblObdobi As Label
End Class
