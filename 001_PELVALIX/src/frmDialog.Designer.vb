<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDialog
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
        Me.panTlacitka = New System.Windows.Forms.Panel()
        Me.btnNapoveda = New DevExpress.XtraEditors.SimpleButton()
        Me.btn2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn1 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtText = New System.Windows.Forms.Label()
        Me.picObrazek = New System.Windows.Forms.PictureBox()
        Me.panTlacitka.SuspendLayout()
        CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panTlacitka
        '
        Me.panTlacitka.Controls.Add(Me.btnNapoveda)
        Me.panTlacitka.Controls.Add(Me.btn2)
        Me.panTlacitka.Controls.Add(Me.btn1)
        Me.panTlacitka.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panTlacitka.Location = New System.Drawing.Point(0, 81)
        Me.panTlacitka.Name = "panTlacitka"
        Me.panTlacitka.Size = New System.Drawing.Size(386, 49)
        Me.panTlacitka.TabIndex = 1
        '
        'btnNapoveda
        '
        Me.btnNapoveda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNapoveda.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnNapoveda.Appearance.Options.UseFont = True
        Me.btnNapoveda.Appearance.Options.UseTextOptions = True
        Me.btnNapoveda.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnNapoveda.Image = Global.PELVALIX.My.Resources.Resources.help16x16
        Me.btnNapoveda.Location = New System.Drawing.Point(12, 7)
        Me.btnNapoveda.Name = "btnNapoveda"
        Me.btnNapoveda.Size = New System.Drawing.Size(100, 30)
        Me.btnNapoveda.TabIndex = 0
        Me.btnNapoveda.Text = "Nápověda"
        Me.btnNapoveda.Visible = False
        '
        'btn2
        '
        Me.btn2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btn2.Appearance.Options.UseFont = True
        Me.btn2.Appearance.Options.UseTextOptions = True
        Me.btn2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btn2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn2.Image = Global.PELVALIX.My.Resources.Resources.delete16x16
        Me.btn2.Location = New System.Drawing.Point(274, 7)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(100, 30)
        Me.btn2.TabIndex = 2
        Me.btn2.Text = "..."
        '
        'btn1
        '
        Me.btn1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btn1.Appearance.Options.UseFont = True
        Me.btn1.Appearance.Options.UseTextOptions = True
        Me.btn1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btn1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btn1.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
        Me.btn1.Location = New System.Drawing.Point(168, 7)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(100, 30)
        Me.btn1.TabIndex = 1
        Me.btn1.Text = "..."
        '
        'txtText
        '
        Me.txtText.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtText.BackColor = System.Drawing.SystemColors.Control
        Me.txtText.Location = New System.Drawing.Point(50, 12)
        Me.txtText.Name = "txtText"
        Me.txtText.Size = New System.Drawing.Size(324, 66)
        Me.txtText.TabIndex = 0
        Me.txtText.Text = "[text]"
        '
        'picObrazek
        '
        Me.picObrazek.Image = Global.PELVALIX.My.Resources.Resources.allowed32x32
        Me.picObrazek.Location = New System.Drawing.Point(12, 12)
        Me.picObrazek.Name = "picObrazek"
        Me.picObrazek.Size = New System.Drawing.Size(32, 32)
        Me.picObrazek.TabIndex = 3
        Me.picObrazek.TabStop = False
        '
        'frmDialog
        '
        Me.AcceptButton = Me.btn1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btn2
        Me.ClientSize = New System.Drawing.Size(386, 130)
        Me.Controls.Add(Me.txtText)
        Me.Controls.Add(Me.picObrazek)
        Me.Controls.Add(Me.panTlacitka)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Global.PELVALIX.My.Resources.Resources.hlavni_ikona_aplikace
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dialog"
        Me.panTlacitka.ResumeLayout(False)
        CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
	Protected WithEvents panTlacitka As System.Windows.Forms.Panel
	Public WithEvents btnNapoveda As DevExpress.XtraEditors.SimpleButton
	Public WithEvents btn2 As DevExpress.XtraEditors.SimpleButton
	Public WithEvents btn1 As DevExpress.XtraEditors.SimpleButton
	Public WithEvents txtText As System.Windows.Forms.Label
	Public WithEvents picObrazek As System.Windows.Forms.PictureBox
End Class
