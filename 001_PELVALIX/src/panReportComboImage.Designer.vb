<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class panReportComboImage
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.lblCombo = New System.Windows.Forms.Label()
        Me.cmbCombo = New DevExpress.XtraEditors.ImageComboBoxEdit()
        CType(Me.cmbCombo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCombo
        '
        Me.lblCombo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCombo.AutoSize = True
        Me.lblCombo.Location = New System.Drawing.Point(233, 6)
        Me.lblCombo.Name = "lblCombo"
        Me.lblCombo.Size = New System.Drawing.Size(99, 13)
        Me.lblCombo.TabIndex = 0
        Me.lblCombo.Text = "Zvolte ze seznamu:"
        '
        'cmbCombo
        '
        Me.cmbCombo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbCombo.Location = New System.Drawing.Point(338, 3)
        Me.cmbCombo.Name = "cmbCombo"
        Me.cmbCombo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCombo.Size = New System.Drawing.Size(256, 20)
        Me.cmbCombo.TabIndex = 1
        '
        'panReportComboImage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.cmbCombo)
        Me.Controls.Add(Me.lblCombo)
        Me.Name = "panReportComboImage"
        Me.Size = New System.Drawing.Size(597, 29)
        CType(Me.cmbCombo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCombo As System.Windows.Forms.Label
    Friend WithEvents cmbCombo As DevExpress.XtraEditors.ImageComboBoxEdit

End Class
