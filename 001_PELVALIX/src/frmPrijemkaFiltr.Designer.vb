<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrijemkaFiltr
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
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbSklad = New System.Windows.Forms.ComboBox
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.FiltrDatumPanel1 = New PELVALIX.FiltrDatumPanel
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 15)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Sklad:"
        '
        'cmbSklad
        '
        Me.cmbSklad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSklad.FormattingEnabled = True
        Me.cmbSklad.Location = New System.Drawing.Point(117, 12)
        Me.cmbSklad.Name = "cmbSklad"
        Me.cmbSklad.Size = New System.Drawing.Size(289, 23)
        Me.cmbSklad.TabIndex = 1
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(PELVALIX.PrijemkaFiltr)
        '
        'FiltrDatumPanel1
        '
        Me.FiltrDatumPanel1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FiltrDatumPanel1.Location = New System.Drawing.Point(12, 43)
        Me.FiltrDatumPanel1.Name = "FiltrDatumPanel1"
        Me.FiltrDatumPanel1.Size = New System.Drawing.Size(418, 49)
        Me.FiltrDatumPanel1.TabIndex = 2
        '
        'frmPrijemkaFiltr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(458, 146)
        Me.Controls.Add(Me.FiltrDatumPanel1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmbSklad)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.filtr_ikona
        Me.Name = "frmPrijemkaFiltr"
        Me.ShowInTaskbar = False
        Me.Text = "Filtr příjemek"
        Me.Controls.SetChildIndex(Me.cmbSklad, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.FiltrDatumPanel1, 0)
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbSklad As System.Windows.Forms.ComboBox
    Friend WithEvents bsFiltr As System.Windows.Forms.BindingSource
    Friend WithEvents FiltrDatumPanel1 As PELVALIX.FiltrDatumPanel
End Class
