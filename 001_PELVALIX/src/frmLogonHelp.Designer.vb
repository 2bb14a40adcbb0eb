<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogonHelp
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
        Me.btnKonec = New DevExpress.XtraEditors.SimpleButton()
        Me.btnChyba = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPodpora = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblNapis = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnKonec
        '
        Me.btnKonec.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKonec.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnKonec.Appearance.Options.UseFont = True
        Me.btnKonec.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnKonec.Image = Global.PELVALIX.My.Resources.Resources.cancel16x16
        Me.btnKonec.Location = New System.Drawing.Point(220, 195)
        Me.btnKonec.Name = "btnKonec"
        Me.btnKonec.Size = New System.Drawing.Size(131, 33)
        Me.btnKonec.TabIndex = 1
        Me.btnKonec.Text = "Ukončit aplikaci"
        '
        'btnChyba
        '
        Me.btnChyba.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChyba.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnChyba.Appearance.Options.UseFont = True
        Me.btnChyba.Image = Global.PELVALIX.My.Resources.Resources.vykricnik16x16
        Me.btnChyba.Location = New System.Drawing.Point(358, 195)
        Me.btnChyba.Name = "btnChyba"
        Me.btnChyba.Size = New System.Drawing.Size(131, 33)
        Me.btnChyba.TabIndex = 2
        Me.btnChyba.Text = "Zobrazit chybu"
        '
        'btnPodpora
        '
        Me.btnPodpora.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPodpora.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnPodpora.Appearance.Options.UseFont = True
        Me.btnPodpora.Image = Global.PELVALIX.My.Resources.Resources.podpora16x16
        Me.btnPodpora.Location = New System.Drawing.Point(496, 195)
        Me.btnPodpora.Name = "btnPodpora"
        Me.btnPodpora.Size = New System.Drawing.Size(131, 33)
        Me.btnPodpora.TabIndex = 3
        Me.btnPodpora.Text = "Spustit podporu"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.PELVALIX.My.Resources.Resources.ochrana64x64
        Me.PictureBox1.Location = New System.Drawing.Point(14, 14)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(76, 75)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'lblNapis
        '
        Me.lblNapis.AllowHtmlString = True
        Me.lblNapis.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNapis.Location = New System.Drawing.Point(97, 14)
        Me.lblNapis.Name = "lblNapis"
        Me.lblNapis.Size = New System.Drawing.Size(408, 15)
        Me.lblNapis.TabIndex = 0
        Me.lblNapis.Text = "Aplikace hlásí chybu při přihlášení do databáze, a proto nemůže být spuštěna."
        '
        'frmLogonHelp
        '
        Me.AcceptButton = Me.btnKonec
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnKonec
        Me.ClientSize = New System.Drawing.Size(640, 242)
        Me.Controls.Add(Me.lblNapis)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnPodpora)
        Me.Controls.Add(Me.btnChyba)
        Me.Controls.Add(Me.btnKonec)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Global.PELVALIX.My.Resources.Resources.hlavni_ikona_aplikace
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLogonHelp"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pomoc s přihlášením"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnKonec As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnChyba As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPodpora As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents lblNapis As DevExpress.XtraEditors.LabelControl
End Class
