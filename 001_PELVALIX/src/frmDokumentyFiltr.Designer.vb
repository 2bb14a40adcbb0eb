<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDokumentyFiltr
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
        Me.FiltrDatumPanel = New PELVALIX.clsFiltrDatumPanel()
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbAgenda = New System.Windows.Forms.ComboBox()
        Me.lblStatus = New System.Windows.Forms.Label()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FiltrDatumPanel
        '
        Me.FiltrDatumPanel.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.FiltrDatumPanel.Location = New System.Drawing.Point(14, 14)
        Me.FiltrDatumPanel.Name = "FiltrDatumPanel"
        Me.FiltrDatumPanel.Size = New System.Drawing.Size(488, 53)
        Me.FiltrDatumPanel.TabIndex = 0
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(PELVALIX.VzdelavaniFiltr)
        '
        'cmbAgenda
        '
        Me.cmbAgenda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAgenda.FormattingEnabled = True
        Me.cmbAgenda.Location = New System.Drawing.Point(136, 74)
        Me.cmbAgenda.Name = "cmbAgenda"
        Me.cmbAgenda.Size = New System.Drawing.Size(184, 23)
        Me.cmbAgenda.TabIndex = 2
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Location = New System.Drawing.Point(12, 77)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(51, 15)
        Me.lblStatus.TabIndex = 1
        Me.lblStatus.Text = "Agenda:"
        '
        'frmDokumentyFiltr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(520, 157)
        Me.Controls.Add(Me.cmbAgenda)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.FiltrDatumPanel)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.filtr_ikona
        Me.Name = "frmDokumentyFiltr"
        Me.ShowInTaskbar = False
        Me.Text = "Filtr dokumentů"
        Me.Controls.SetChildIndex(Me.FiltrDatumPanel, 0)
        Me.Controls.SetChildIndex(Me.lblStatus, 0)
        Me.Controls.SetChildIndex(Me.cmbAgenda, 0)
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FiltrDatumPanel As clsFiltrDatumPanel
    Friend WithEvents bsFiltr As System.Windows.Forms.BindingSource
    Friend WithEvents cmbAgenda As System.Windows.Forms.ComboBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
End Class
