<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDispecerQR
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDispecerQR))
        Me.altQR = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.btnZvuk = New DevExpress.XtraEditors.CheckButton
        Me.lbxQR = New DevExpress.XtraEditors.ImageListBoxControl
        Me.imgQR = New DevExpress.Utils.ImageCollection(Me.components)
        Me.ToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.conMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PracovnikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KlientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SmlouvaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UkonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MapaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.btnCas5 = New DevExpress.XtraEditors.CheckButton
        Me.btnCas30 = New DevExpress.XtraEditors.CheckButton
        Me.btnCas10 = New DevExpress.XtraEditors.CheckButton
        Me.btnCas60 = New DevExpress.XtraEditors.CheckButton
        Me.lblStatus = New System.Windows.Forms.Label
        Me.picStatus = New System.Windows.Forms.PictureBox
        CType(Me.lbxQR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgQR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.conMenu.SuspendLayout()
        CType(Me.picStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'altQR
        '
        Me.altQR.AutoFormDelay = 30000
        Me.altQR.AutoHeight = True
        Me.altQR.FormLocation = DevExpress.XtraBars.Alerter.AlertFormLocation.TopLeft
        Me.altQR.FormMaxCount = 5
        Me.altQR.ShowPinButton = False
        '
        'btnZvuk
        '
        Me.btnZvuk.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnZvuk.Appearance.Options.UseFont = True
        Me.btnZvuk.Image = Global.PELVALIX.My.Resources.Resources.soundX64x64
        Me.btnZvuk.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnZvuk.Location = New System.Drawing.Point(12, 9)
        Me.btnZvuk.Name = "btnZvuk"
        Me.btnZvuk.Size = New System.Drawing.Size(100, 100)
        Me.btnZvuk.TabIndex = 0
        Me.btnZvuk.Text = "fhghj"
        '
        'lbxQR
        '
        Me.lbxQR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbxQR.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lbxQR.Appearance.Options.UseFont = True
        Me.lbxQR.DisplayMember = "SHORT_INFO"
        Me.lbxQR.ImageIndexMember = "IS_NEW"
        Me.lbxQR.ImageList = Me.imgQR
        Me.lbxQR.Location = New System.Drawing.Point(12, 115)
        Me.lbxQR.Name = "lbxQR"
        Me.lbxQR.Size = New System.Drawing.Size(205, 167)
        Me.lbxQR.TabIndex = 5
        Me.lbxQR.ToolTipController = Me.ToolTipController
        '
        'imgQR
        '
        Me.imgQR.ImageStream = CType(resources.GetObject("imgQR.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.imgQR.Images.SetKeyName(0, "exclamation3s.png")
        '
        'ToolTipController
        '
        Me.ToolTipController.AllowHtmlText = True
        Me.ToolTipController.AutoPopDelay = 10000
        Me.ToolTipController.CloseOnClick = DevExpress.Utils.DefaultBoolean.[False]
        '
        'conMenu
        '
        Me.conMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PracovnikToolStripMenuItem, Me.KlientToolStripMenuItem, Me.SmlouvaToolStripMenuItem, Me.UkonToolStripMenuItem, Me.MapaToolStripMenuItem})
        Me.conMenu.Name = "conMenu"
        Me.conMenu.Size = New System.Drawing.Size(205, 114)
        '
        'PracovnikToolStripMenuItem
        '
        Me.PracovnikToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.pracovnik16x16
        Me.PracovnikToolStripMenuItem.Name = "PracovnikToolStripMenuItem"
        Me.PracovnikToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.PracovnikToolStripMenuItem.Text = "Otevřít kartu pracovníka"
        '
        'KlientToolStripMenuItem
        '
        Me.KlientToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.klienti16x16
        Me.KlientToolStripMenuItem.Name = "KlientToolStripMenuItem"
        Me.KlientToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.KlientToolStripMenuItem.Text = "Otevřít kartu klienta"
        '
        'SmlouvaToolStripMenuItem
        '
        Me.SmlouvaToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.smlouva16x16
        Me.SmlouvaToolStripMenuItem.Name = "SmlouvaToolStripMenuItem"
        Me.SmlouvaToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.SmlouvaToolStripMenuItem.Text = "Otevřít aktuální smlouvu"
        '
        'UkonToolStripMenuItem
        '
        Me.UkonToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.ukony16x16
        Me.UkonToolStripMenuItem.Name = "UkonToolStripMenuItem"
        Me.UkonToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.UkonToolStripMenuItem.Text = "Otevřít úkon"
        Me.UkonToolStripMenuItem.Visible = False
        '
        'MapaToolStripMenuItem
        '
        Me.MapaToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.map_icon
        Me.MapaToolStripMenuItem.Name = "MapaToolStripMenuItem"
        Me.MapaToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.MapaToolStripMenuItem.Text = "Otevřít mapu"
        '
        'btnCas5
        '
        Me.btnCas5.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnCas5.Appearance.Options.UseFont = True
        Me.btnCas5.GroupIndex = 1
        Me.btnCas5.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnCas5.Location = New System.Drawing.Point(122, 9)
        Me.btnCas5.Name = "btnCas5"
        Me.btnCas5.Size = New System.Drawing.Size(45, 45)
        Me.btnCas5.TabIndex = 1
        Me.btnCas5.TabStop = False
        Me.btnCas5.Text = "5"
        '
        'btnCas30
        '
        Me.btnCas30.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnCas30.Appearance.Options.UseFont = True
        Me.btnCas30.GroupIndex = 1
        Me.btnCas30.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnCas30.Location = New System.Drawing.Point(122, 64)
        Me.btnCas30.Name = "btnCas30"
        Me.btnCas30.Size = New System.Drawing.Size(45, 45)
        Me.btnCas30.TabIndex = 3
        Me.btnCas30.TabStop = False
        Me.btnCas30.Text = "30"
        '
        'btnCas10
        '
        Me.btnCas10.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnCas10.Appearance.Options.UseFont = True
        Me.btnCas10.GroupIndex = 1
        Me.btnCas10.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnCas10.Location = New System.Drawing.Point(173, 9)
        Me.btnCas10.Name = "btnCas10"
        Me.btnCas10.Size = New System.Drawing.Size(45, 45)
        Me.btnCas10.TabIndex = 2
        Me.btnCas10.TabStop = False
        Me.btnCas10.Text = "10"
        '
        'btnCas60
        '
        Me.btnCas60.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnCas60.Appearance.Options.UseFont = True
        Me.btnCas60.GroupIndex = 1
        Me.btnCas60.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnCas60.Location = New System.Drawing.Point(173, 64)
        Me.btnCas60.Name = "btnCas60"
        Me.btnCas60.Size = New System.Drawing.Size(45, 45)
        Me.btnCas60.TabIndex = 4
        Me.btnCas60.TabStop = False
        Me.btnCas60.Text = "60"
        '
        'lblStatus
        '
        Me.lblStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.lblStatus.Location = New System.Drawing.Point(30, 287)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(75, 13)
        Me.lblStatus.TabIndex = 6
        Me.lblStatus.Text = "Zkus ToolTip!"
        '
        'picStatus
        '
        Me.picStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picStatus.Location = New System.Drawing.Point(12, 285)
        Me.picStatus.Name = "picStatus"
        Me.picStatus.Size = New System.Drawing.Size(16, 16)
        Me.picStatus.TabIndex = 7
        Me.picStatus.TabStop = False
        '
        'frmDispecerQR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(229, 307)
        Me.Controls.Add(Me.picStatus)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.btnCas60)
        Me.Controls.Add(Me.btnCas10)
        Me.Controls.Add(Me.btnCas30)
        Me.Controls.Add(Me.btnCas5)
        Me.Controls.Add(Me.lbxQR)
        Me.Controls.Add(Me.btnZvuk)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.pracovnik_ikona
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDispecerQR"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "QR Dispečer"
        CType(Me.lbxQR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgQR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.conMenu.ResumeLayout(False)
        CType(Me.picStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents altQR As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents btnZvuk As DevExpress.XtraEditors.CheckButton
    Friend WithEvents lbxQR As DevExpress.XtraEditors.ImageListBoxControl
    Friend WithEvents imgQR As DevExpress.Utils.ImageCollection
    Friend WithEvents btnCas5 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnCas30 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnCas10 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnCas60 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents picStatus As System.Windows.Forms.PictureBox
    Friend WithEvents conMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PracovnikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KlientToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmlouvaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UkonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MapaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
