<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OKCancelHelpPanel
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
    Friend WithEvents btnNapoveda As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lnkHistorieZaznamy As System.Windows.Forms.LinkLabel
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdZrusit = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNapoveda = New DevExpress.XtraEditors.SimpleButton()
        Me.lnkHistorieZaznamy = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'cmdZrusit
        '
        Me.cmdZrusit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdZrusit.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmdZrusit.Appearance.Options.UseFont = True
        Me.cmdZrusit.Appearance.Options.UseTextOptions = True
        Me.cmdZrusit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdZrusit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdZrusit.Image = Global.PELVALIX.My.Resources.Resources.cancel16x16
        Me.cmdZrusit.Location = New System.Drawing.Point(366, 6)
        Me.cmdZrusit.Name = "cmdZrusit"
        Me.cmdZrusit.Size = New System.Drawing.Size(100, 28)
        Me.cmdZrusit.TabIndex = 5
        Me.cmdZrusit.Text = "&Zrušit"
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmdOK.Appearance.Options.UseFont = True
        Me.cmdOK.Appearance.Options.UseTextOptions = True
        Me.cmdOK.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOK.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
        Me.cmdOK.Location = New System.Drawing.Point(260, 6)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(100, 28)
        Me.cmdOK.TabIndex = 4
        Me.cmdOK.Text = "&Ok"
        '
        'btnNapoveda
        '
        Me.btnNapoveda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNapoveda.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnNapoveda.Appearance.Options.UseFont = True
        Me.btnNapoveda.Appearance.Options.UseTextOptions = True
        Me.btnNapoveda.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnNapoveda.Image = Global.PELVALIX.My.Resources.Resources.help16x16
        Me.btnNapoveda.Location = New System.Drawing.Point(3, 6)
        Me.btnNapoveda.Name = "btnNapoveda"
        Me.btnNapoveda.Size = New System.Drawing.Size(100, 28)
        Me.btnNapoveda.TabIndex = 2
        Me.btnNapoveda.Text = "Nápo&věda"
        '
        'lnkHistorieZaznamy
        '
        Me.lnkHistorieZaznamy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkHistorieZaznamy.AutoSize = True
        Me.lnkHistorieZaznamy.Location = New System.Drawing.Point(109, 15)
        Me.lnkHistorieZaznamy.Name = "lnkHistorieZaznamy"
        Me.lnkHistorieZaznamy.Size = New System.Drawing.Size(80, 15)
        Me.lnkHistorieZaznamy.TabIndex = 7
        Me.lnkHistorieZaznamy.TabStop = True
        Me.lnkHistorieZaznamy.Text = "Historie změn"
        '
        'OKCancelHelpPanel
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.lnkHistorieZaznamy)
        Me.Controls.Add(Me.btnNapoveda)
        Me.Controls.Add(Me.cmdZrusit)
        Me.Controls.Add(Me.cmdOK)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Name = "OKCancelHelpPanel"
        Me.Size = New System.Drawing.Size(469, 37)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdZrusit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdOK As DevExpress.XtraEditors.SimpleButton

End Class
