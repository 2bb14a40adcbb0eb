<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrevodkaFiltr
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
        Me.components = New System.ComponentModel.Container
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.FiltrDatumPanel1 = New PELVALIX.FiltrDatumPanel
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(PELVALIX.ZapujckaFiltr)
        '
        'FiltrDatumPanel1
        '
        Me.FiltrDatumPanel1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FiltrDatumPanel1.Location = New System.Drawing.Point(12, 12)
        Me.FiltrDatumPanel1.Name = "FiltrDatumPanel1"
        Me.FiltrDatumPanel1.Size = New System.Drawing.Size(418, 49)
        Me.FiltrDatumPanel1.TabIndex = 3
        '
        'frmPrevodkaFiltr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(454, 118)
        Me.Controls.Add(Me.FiltrDatumPanel1)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.filtr_ikona
        Me.Name = "frmPrevodkaFiltr"
        Me.ShowInTaskbar = False
        Me.Text = "Filtr zápůjček"
        Me.Controls.SetChildIndex(Me.FiltrDatumPanel1, 0)
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bsFiltr As System.Windows.Forms.BindingSource
    Friend WithEvents FiltrDatumPanel1 As PELVALIX.FiltrDatumPanel
End Class
