<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPokladnaFiltr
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
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblObdobi = New System.Windows.Forms.Label()
        Me.cmbDruhPokladny = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MesicRok1 = New PELVALIX.mesicRok()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(PELVALIX.PokladnaFiltr)
        '
        'lblObdobi
        '
        Me.lblObdobi.AutoSize = True
        Me.lblObdobi.Location = New System.Drawing.Point(14, 18)
        Me.lblObdobi.Name = "lblObdobi"
        Me.lblObdobi.Size = New System.Drawing.Size(50, 15)
        Me.lblObdobi.TabIndex = 0
        Me.lblObdobi.Text = "Období:"
        '
        'cmbDruhPokladny
        '
        Me.cmbDruhPokladny.FormattingEnabled = True
        Me.cmbDruhPokladny.Location = New System.Drawing.Point(118, 44)
        Me.cmbDruhPokladny.Name = "cmbDruhPokladny"
        Me.cmbDruhPokladny.Size = New System.Drawing.Size(251, 23)
        Me.cmbDruhPokladny.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Pokladna:"
        '
        'MesicRok1
        '
        Me.MesicRok1.DataBindings.Add(New System.Windows.Forms.Binding("Datum", Me.bsFiltr, "Mesic", True))
        Me.MesicRok1.Datum = New Date(1990, 1, 1, 0, 0, 0, 0)
        Me.MesicRok1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MesicRok1.Location = New System.Drawing.Point(118, 12)
        Me.MesicRok1.Name = "MesicRok1"
        Me.MesicRok1.Size = New System.Drawing.Size(251, 26)
        Me.MesicRok1.TabIndex = 9
        '
        'frmPokladnaFiltr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(388, 125)
        Me.Controls.Add(Me.MesicRok1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbDruhPokladny)
        Me.Controls.Add(Me.lblObdobi)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.filtr_ikona
        Me.Name = "frmPokladnaFiltr"
        Me.ShowInTaskbar = False
        Me.Text = "Filtr v pokladně"
        Me.Controls.SetChildIndex(Me.lblObdobi, 0)
        Me.Controls.SetChildIndex(Me.cmbDruhPokladny, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.MesicRok1, 0)
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents bsFiltr As BindingSource
    Public Sub New()
        ' This call is required by the designer.
        isInitializing = True
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        isInitializing = False
    End Sub

    Friend WithEvents lblObdobi As Label
    Friend WithEvents cmbDruhPokladny As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents MesicRok1 As mesicRok
End Class
