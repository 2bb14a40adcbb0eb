<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUdalostExport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUdalostExport))
        Me.btnRun = New System.Windows.Forms.Button()
        Me.txtText = New System.Windows.Forms.Label()
        Me.panTlacitka = New System.Windows.Forms.Panel()
        Me.btnNapoveda = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.picObrazek = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.panTlacitka.SuspendLayout()
        CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnRun
        '
        Me.btnRun.DialogResult = System.Windows.Forms.DialogResult.Retry
        Me.btnRun.Image = Global.PELVALIX.My.Resources.Resources.kalendar16x16
        Me.btnRun.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRun.Location = New System.Drawing.Point(176, 7)
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Size = New System.Drawing.Size(100, 30)
        Me.btnRun.TabIndex = 1
        Me.btnRun.Text = "Otevřít"
        Me.btnRun.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRun.UseVisualStyleBackColor = True
        '
        'txtText
        '
        Me.txtText.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtText.BackColor = System.Drawing.SystemColors.Control
        Me.txtText.Location = New System.Drawing.Point(50, 12)
        Me.txtText.Name = "txtText"
        Me.txtText.Size = New System.Drawing.Size(438, 111)
        Me.txtText.TabIndex = 0
        Me.txtText.Text = "[text]"
        '
        'panTlacitka
        '
        Me.panTlacitka.Controls.Add(Me.btnRun)
        Me.panTlacitka.Controls.Add(Me.btnNapoveda)
        Me.panTlacitka.Controls.Add(Me.btn2)
        Me.panTlacitka.Controls.Add(Me.btn1)
        Me.panTlacitka.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panTlacitka.Location = New System.Drawing.Point(0, 80)
        Me.panTlacitka.Name = "panTlacitka"
        Me.panTlacitka.Size = New System.Drawing.Size(500, 49)
        Me.panTlacitka.TabIndex = 1
        '
        'btnNapoveda
        '
        Me.btnNapoveda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNapoveda.Image = Global.PELVALIX.My.Resources.Resources.help16x16
        Me.btnNapoveda.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNapoveda.Location = New System.Drawing.Point(12, 7)
        Me.btnNapoveda.Name = "btnNapoveda"
        Me.btnNapoveda.Size = New System.Drawing.Size(100, 30)
        Me.btnNapoveda.TabIndex = 0
        Me.btnNapoveda.Text = "Nápověda"
        Me.btnNapoveda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnNapoveda.UseVisualStyleBackColor = True
        '
        'btn2
        '
        Me.btn2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn2.Location = New System.Drawing.Point(388, 7)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(100, 30)
        Me.btn2.TabIndex = 3
        Me.btn2.Text = "Storno"
        Me.btn2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn2.UseVisualStyleBackColor = True
        '
        'btn1
        '
        Me.btn1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btn1.Image = Global.PELVALIX.My.Resources.Resources.disk
        Me.btn1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn1.Location = New System.Drawing.Point(282, 7)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(100, 30)
        Me.btn1.TabIndex = 2
        Me.btn1.Text = "Uložit jako..."
        Me.btn1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn1.UseVisualStyleBackColor = True
        '
        'picObrazek
        '
        Me.picObrazek.Image = Global.PELVALIX.My.Resources.Resources.kalendar32x32
        Me.picObrazek.InitialImage = Nothing
        Me.picObrazek.Location = New System.Drawing.Point(12, 12)
        Me.picObrazek.Name = "picObrazek"
        Me.picObrazek.Size = New System.Drawing.Size(32, 32)
        Me.picObrazek.TabIndex = 0
        Me.picObrazek.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtText)
        Me.Panel1.Controls.Add(Me.picObrazek)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(500, 129)
        Me.Panel1.TabIndex = 0
        '
        'frmUdalostExport
        '
        Me.AcceptButton = Me.btn1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btn2
        Me.ClientSize = New System.Drawing.Size(500, 129)
        Me.Controls.Add(Me.panTlacitka)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Global.PELVALIX.My.Resources.Resources.hlavni_ikona_aplikace
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUdalostExport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Export do kalendáře"
        Me.panTlacitka.ResumeLayout(False)
        CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnRun As Button
    Public WithEvents txtText As Label
    Protected WithEvents panTlacitka As Panel
    Public WithEvents btnNapoveda As Button
    Public WithEvents btn2 As Button
    Public WithEvents btn1 As Button
    Public WithEvents picObrazek As PictureBox
    Protected WithEvents Panel1 As Panel
End Class
