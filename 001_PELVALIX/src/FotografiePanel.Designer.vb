<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FotografiePanel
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
        Me.picEdit = New DevExpress.XtraEditors.PictureEdit()
        Me.btnZadneFoto = New DevExpress.XtraEditors.SimpleButton()
        Me.lblInstrukce = New System.Windows.Forms.Label()
        Me.btnVybratFoto = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTiskKarty = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTiskFotky = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.picEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picEdit
        '
        Me.picEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picEdit.BackgroundImage = Global.PELVALIX.My.Resources.Resources.person_icon
        Me.picEdit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picEdit.Location = New System.Drawing.Point(0, 0)
        Me.picEdit.Name = "picEdit"
        Me.picEdit.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picEdit.Properties.Appearance.Options.UseBackColor = True
        Me.picEdit.Properties.InitialImage = Nothing
        Me.picEdit.Properties.NullText = " "
        Me.picEdit.Properties.ReadOnly = True
        Me.picEdit.Properties.ShowScrollBars = True
        Me.picEdit.Properties.ShowZoomSubMenu = DevExpress.Utils.DefaultBoolean.[True]
        Me.picEdit.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.picEdit.Size = New System.Drawing.Size(287, 189)
        Me.picEdit.TabIndex = 30
        '
        'btnZadneFoto
        '
        Me.btnZadneFoto.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.btnZadneFoto.Appearance.Options.UseFont = True
        Me.btnZadneFoto.Appearance.Options.UseTextOptions = True
        Me.btnZadneFoto.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnZadneFoto.Image = Global.PELVALIX.My.Resources.Resources.delete16x16
        Me.btnZadneFoto.Location = New System.Drawing.Point(389, 35)
        Me.btnZadneFoto.Name = "btnZadneFoto"
        Me.btnZadneFoto.Size = New System.Drawing.Size(90, 28)
        Me.btnZadneFoto.TabIndex = 29
        Me.btnZadneFoto.Text = "Žádná !"
        '
        'lblInstrukce
        '
        Me.lblInstrukce.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInstrukce.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblInstrukce.Location = New System.Drawing.Point(293, 0)
        Me.lblInstrukce.Name = "lblInstrukce"
        Me.lblInstrukce.Size = New System.Drawing.Size(217, 32)
        Me.lblInstrukce.TabIndex = 27
        Me.lblInstrukce.Text = "Fotografie by měla být do 10 MB a mělo by jít o soubor jpg nebo png." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'btnVybratFoto
        '
        Me.btnVybratFoto.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.btnVybratFoto.Appearance.Options.UseFont = True
        Me.btnVybratFoto.Appearance.Options.UseTextOptions = True
        Me.btnVybratFoto.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnVybratFoto.Image = Global.PELVALIX.My.Resources.Resources.autoupdate16x16
        Me.btnVybratFoto.Location = New System.Drawing.Point(293, 35)
        Me.btnVybratFoto.Name = "btnVybratFoto"
        Me.btnVybratFoto.Size = New System.Drawing.Size(90, 28)
        Me.btnVybratFoto.TabIndex = 28
        Me.btnVybratFoto.Text = "Vybrat..."
        '
        'btnTiskKarty
        '
        Me.btnTiskKarty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnTiskKarty.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.btnTiskKarty.Appearance.Options.UseFont = True
        Me.btnTiskKarty.Appearance.Options.UseTextOptions = True
        Me.btnTiskKarty.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnTiskKarty.Image = Global.PELVALIX.My.Resources.Resources.tisk16x16
        Me.btnTiskKarty.Location = New System.Drawing.Point(293, 158)
        Me.btnTiskKarty.Name = "btnTiskKarty"
        Me.btnTiskKarty.Size = New System.Drawing.Size(126, 28)
        Me.btnTiskKarty.TabIndex = 32
        Me.btnTiskKarty.Text = "Tisk karty..."
        '
        'btnTiskFotky
        '
        Me.btnTiskFotky.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnTiskFotky.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.btnTiskFotky.Appearance.Options.UseFont = True
        Me.btnTiskFotky.Appearance.Options.UseTextOptions = True
        Me.btnTiskFotky.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnTiskFotky.Image = Global.PELVALIX.My.Resources.Resources.tisk16x16
        Me.btnTiskFotky.Location = New System.Drawing.Point(293, 124)
        Me.btnTiskFotky.Name = "btnTiskFotky"
        Me.btnTiskFotky.Size = New System.Drawing.Size(126, 28)
        Me.btnTiskFotky.TabIndex = 31
        Me.btnTiskFotky.Text = "Tisk fotky..."
        '
        'FotografiePanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnTiskKarty)
        Me.Controls.Add(Me.btnTiskFotky)
        Me.Controls.Add(Me.picEdit)
        Me.Controls.Add(Me.btnZadneFoto)
        Me.Controls.Add(Me.lblInstrukce)
        Me.Controls.Add(Me.btnVybratFoto)
        Me.Name = "FotografiePanel"
        Me.Size = New System.Drawing.Size(510, 189)
        CType(Me.picEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picEdit As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnZadneFoto As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblInstrukce As System.Windows.Forms.Label
    Friend WithEvents btnVybratFoto As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTiskKarty As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTiskFotky As DevExpress.XtraEditors.SimpleButton

End Class
