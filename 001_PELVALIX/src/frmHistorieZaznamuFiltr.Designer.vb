<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHistorieZaznamuFiltr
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
        Me.cmbPocetZaznamu = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FiltrDatumPanel1 = New PELVALIX.FiltrDatumPanel()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(PELVALIX.ZaznamyFiltr)
        '
        'cmbPocetZaznamu
        '
        Me.cmbPocetZaznamu.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbPocetZaznamu.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbPocetZaznamu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPocetZaznamu.FormattingEnabled = True
        Me.cmbPocetZaznamu.Location = New System.Drawing.Point(152, 67)
        Me.cmbPocetZaznamu.Name = "cmbPocetZaznamu"
        Me.cmbPocetZaznamu.Size = New System.Drawing.Size(189, 23)
        Me.cmbPocetZaznamu.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(119, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Max. počet záznamů:"
        '
        'FiltrDatumPanel1
        '
        Me.FiltrDatumPanel1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FiltrDatumPanel1.Location = New System.Drawing.Point(12, 12)
        Me.FiltrDatumPanel1.Name = "FiltrDatumPanel1"
        Me.FiltrDatumPanel1.Size = New System.Drawing.Size(418, 49)
        Me.FiltrDatumPanel1.TabIndex = 6
        '
        'frmHistorieZaznamuFiltr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(472, 151)
        Me.Controls.Add(Me.FiltrDatumPanel1)
        Me.Controls.Add(Me.cmbPocetZaznamu)
        Me.Controls.Add(Me.Label3)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.filtr_ikona
        Me.Name = "frmHistorieZaznamuFiltr"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Filtr historie záznamů"
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.cmbPocetZaznamu, 0)
        Me.Controls.SetChildIndex(Me.FiltrDatumPanel1, 0)
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbPocetZaznamu As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents bsFiltr As System.Windows.Forms.BindingSource
    Friend WithEvents FiltrDatumPanel1 As FiltrDatumPanel
End Class
