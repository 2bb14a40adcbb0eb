<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FiltrForm
    Inherits System.Windows.Forms.Form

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
        Me.Panel = New System.Windows.Forms.Panel()
        Me.cmdPouzitFiltr = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdVypnoutFiltr = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel
        '
        Me.Panel.Controls.Add(Me.cmdPouzitFiltr)
        Me.Panel.Controls.Add(Me.cmdVypnoutFiltr)
        Me.Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel.Location = New System.Drawing.Point(0, 189)
        Me.Panel.Name = "Panel"
        Me.Panel.Size = New System.Drawing.Size(422, 48)
        Me.Panel.TabIndex = 0
        '
        'cmdPouzitFiltr
        '
        Me.cmdPouzitFiltr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPouzitFiltr.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdPouzitFiltr.Appearance.Options.UseFont = True
        Me.cmdPouzitFiltr.Appearance.Options.UseTextOptions = True
        Me.cmdPouzitFiltr.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdPouzitFiltr.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdPouzitFiltr.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
        Me.cmdPouzitFiltr.Location = New System.Drawing.Point(184, 8)
        Me.cmdPouzitFiltr.Name = "cmdPouzitFiltr"
        Me.cmdPouzitFiltr.Size = New System.Drawing.Size(110, 28)
        Me.cmdPouzitFiltr.TabIndex = 0
        Me.cmdPouzitFiltr.Text = "Použít filtr"
        '
        'cmdVypnoutFiltr
        '
        Me.cmdVypnoutFiltr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdVypnoutFiltr.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdVypnoutFiltr.Appearance.Options.UseFont = True
        Me.cmdVypnoutFiltr.Appearance.Options.UseTextOptions = True
        Me.cmdVypnoutFiltr.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdVypnoutFiltr.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdVypnoutFiltr.Image = Global.PELVALIX.My.Resources.Resources.cancel16x16
        Me.cmdVypnoutFiltr.Location = New System.Drawing.Point(300, 8)
        Me.cmdVypnoutFiltr.Name = "cmdVypnoutFiltr"
        Me.cmdVypnoutFiltr.Size = New System.Drawing.Size(110, 28)
        Me.cmdVypnoutFiltr.TabIndex = 1
        Me.cmdVypnoutFiltr.Text = "Vypnout filtr"
        '
        'FiltrForm
        '
        Me.AcceptButton = Me.cmdPouzitFiltr
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(422, 237)
        Me.Controls.Add(Me.Panel)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Global.PELVALIX.My.Resources.Resources.filtr_ikona
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FiltrForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Filtr"
        Me.Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel As System.Windows.Forms.Panel
    Friend WithEvents cmdPouzitFiltr As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVypnoutFiltr As DevExpress.XtraEditors.SimpleButton
End Class
