<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmBeginDen
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cmdNovy As DevExpress.XtraEditors.SimpleButton
	Public WithEvents Tv As System.Windows.Forms.TreeView
	Public WithEvents cdmDatum As DevExpress.XtraEditors.SimpleButton
	Public WithEvents txtHledej As System.Windows.Forms.TextBox
	Public WithEvents cmdOtevrit As DevExpress.XtraEditors.SimpleButton
	Public WithEvents cmdHelp As DevExpress.XtraEditors.SimpleButton
	Public WithEvents cmdOk As DevExpress.XtraEditors.SimpleButton
	Public WithEvents cmdTisk As DevExpress.XtraEditors.SimpleButton
	Public WithEvents fraTlacitka As System.Windows.Forms.Panel
	Public WithEvents lblZmeny As System.Windows.Forms.Label
	Public WithEvents lblDatum As System.Windows.Forms.Label
	Public WithEvents ImageList1 As System.Windows.Forms.ImageList
	Public WithEvents lblHledej As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdNovy = New DevExpress.XtraEditors.SimpleButton()
        Me.Tv = New System.Windows.Forms.TreeView()
        Me.cdmDatum = New DevExpress.XtraEditors.SimpleButton()
        Me.txtHledej = New System.Windows.Forms.TextBox()
        Me.cmdOtevrit = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdHelp = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOk = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdTisk = New DevExpress.XtraEditors.SimpleButton()
        Me.fraTlacitka = New System.Windows.Forms.Panel()
        Me.lblZmeny = New System.Windows.Forms.Label()
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.lblHledej = New System.Windows.Forms.Label()
        Me.btnMapa = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSipkaVpravo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSipkaVlevo = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'cmdNovy
        '
        Me.cmdNovy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNovy.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNovy.Appearance.Options.UseForeColor = True
        Me.cmdNovy.Appearance.Options.UseTextOptions = True
        Me.cmdNovy.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdNovy.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNovy.Image = Global.PELVALIX.My.Resources.Resources.novy16x16
        Me.cmdNovy.Location = New System.Drawing.Point(423, 51)
        Me.cmdNovy.Name = "cmdNovy"
        Me.cmdNovy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNovy.Size = New System.Drawing.Size(90, 28)
        Me.cmdNovy.TabIndex = 6
        Me.cmdNovy.Text = "Nový..."
        Me.cmdNovy.Visible = False
        '
        'Tv
        '
        Me.Tv.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tv.HideSelection = False
        Me.Tv.Location = New System.Drawing.Point(18, 51)
        Me.Tv.Name = "Tv"
        Me.Tv.Size = New System.Drawing.Size(396, 204)
        Me.Tv.TabIndex = 4
        '
        'cdmDatum
        '
        Me.cdmDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cdmDatum.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cdmDatum.Appearance.Options.UseForeColor = True
        Me.cdmDatum.Appearance.Options.UseTextOptions = True
        Me.cdmDatum.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cdmDatum.Cursor = System.Windows.Forms.Cursors.Default
        Me.cdmDatum.Image = Global.PELVALIX.My.Resources.Resources.plachta16x16
        Me.cdmDatum.Location = New System.Drawing.Point(423, 85)
        Me.cdmDatum.Name = "cdmDatum"
        Me.cdmDatum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cdmDatum.Size = New System.Drawing.Size(90, 28)
        Me.cdmDatum.TabIndex = 8
        Me.cdmDatum.Text = "Datum..."
        '
        'txtHledej
        '
        Me.txtHledej.AcceptsReturn = True
        Me.txtHledej.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHledej.BackColor = System.Drawing.SystemColors.Window
        Me.txtHledej.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHledej.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHledej.Location = New System.Drawing.Point(353, 27)
        Me.txtHledej.Name = "txtHledej"
        Me.txtHledej.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHledej.Size = New System.Drawing.Size(61, 23)
        Me.txtHledej.TabIndex = 3
        '
        'cmdOtevrit
        '
        Me.cmdOtevrit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOtevrit.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOtevrit.Appearance.Options.UseForeColor = True
        Me.cmdOtevrit.Appearance.Options.UseTextOptions = True
        Me.cmdOtevrit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdOtevrit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOtevrit.Image = Global.PELVALIX.My.Resources.Resources.open16x16
        Me.cmdOtevrit.Location = New System.Drawing.Point(423, 119)
        Me.cmdOtevrit.Name = "cmdOtevrit"
        Me.cmdOtevrit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOtevrit.Size = New System.Drawing.Size(90, 28)
        Me.cmdOtevrit.TabIndex = 9
        Me.cmdOtevrit.Text = "Otevřít..."
        '
        'cmdHelp
        '
        Me.cmdHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdHelp.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHelp.Appearance.Options.UseForeColor = True
        Me.cmdHelp.Appearance.Options.UseTextOptions = True
        Me.cmdHelp.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHelp.Image = Global.PELVALIX.My.Resources.Resources.help16x16
        Me.cmdHelp.Location = New System.Drawing.Point(423, 221)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHelp.Size = New System.Drawing.Size(90, 28)
        Me.cmdHelp.TabIndex = 12
        Me.cmdHelp.Text = "Nápověda"
        '
        'cmdOk
        '
        Me.cmdOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOk.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Appearance.Options.UseForeColor = True
        Me.cmdOk.Appearance.Options.UseTextOptions = True
        Me.cmdOk.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
        Me.cmdOk.Location = New System.Drawing.Point(423, 187)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(90, 28)
        Me.cmdOk.TabIndex = 11
        Me.cmdOk.Text = "Ok"
        '
        'cmdTisk
        '
        Me.cmdTisk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdTisk.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTisk.Appearance.Options.UseForeColor = True
        Me.cmdTisk.Appearance.Options.UseTextOptions = True
        Me.cmdTisk.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdTisk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTisk.Image = Global.PELVALIX.My.Resources.Resources.tisk16x16
        Me.cmdTisk.Location = New System.Drawing.Point(423, 153)
        Me.cmdTisk.Name = "cmdTisk"
        Me.cmdTisk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTisk.Size = New System.Drawing.Size(90, 28)
        Me.cmdTisk.TabIndex = 10
        Me.cmdTisk.Text = "Tisk..."
        '
        'fraTlacitka
        '
        Me.fraTlacitka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.fraTlacitka.BackColor = System.Drawing.SystemColors.Control
        Me.fraTlacitka.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraTlacitka.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraTlacitka.Location = New System.Drawing.Point(18, 254)
        Me.fraTlacitka.Name = "fraTlacitka"
        Me.fraTlacitka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTlacitka.Size = New System.Drawing.Size(394, 28)
        Me.fraTlacitka.TabIndex = 13
        '
        'lblZmeny
        '
        Me.lblZmeny.BackColor = System.Drawing.SystemColors.Control
        Me.lblZmeny.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblZmeny.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZmeny.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblZmeny.Location = New System.Drawing.Point(18, 27)
        Me.lblZmeny.Name = "lblZmeny"
        Me.lblZmeny.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblZmeny.Size = New System.Drawing.Size(265, 19)
        Me.lblZmeny.TabIndex = 1
        Me.lblZmeny.Text = "Datum..."
        '
        'lblDatum
        '
        Me.lblDatum.BackColor = System.Drawing.SystemColors.Control
        Me.lblDatum.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDatum.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDatum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDatum.Location = New System.Drawing.Point(18, 3)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDatum.Size = New System.Drawing.Size(262, 22)
        Me.lblDatum.TabIndex = 0
        Me.lblDatum.Text = "Datum..."
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'lblHledej
        '
        Me.lblHledej.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHledej.BackColor = System.Drawing.SystemColors.Control
        Me.lblHledej.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHledej.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHledej.Location = New System.Drawing.Point(289, 30)
        Me.lblHledej.Name = "lblHledej"
        Me.lblHledej.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHledej.Size = New System.Drawing.Size(62, 16)
        Me.lblHledej.TabIndex = 2
        Me.lblHledej.Text = "Hledej:"
        '
        'btnMapa
        '
        Me.btnMapa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMapa.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnMapa.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnMapa.Appearance.Options.UseFont = True
        Me.btnMapa.Appearance.Options.UseForeColor = True
        Me.btnMapa.Appearance.Options.UseTextOptions = True
        Me.btnMapa.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnMapa.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnMapa.Image = Global.PELVALIX.My.Resources.Resources.map_icon
        Me.btnMapa.Location = New System.Drawing.Point(423, 255)
        Me.btnMapa.Name = "btnMapa"
        Me.btnMapa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnMapa.Size = New System.Drawing.Size(90, 28)
        Me.btnMapa.TabIndex = 14
        Me.btnMapa.Text = "Mapa"
        '
        'btnSipkaVpravo
        '
        Me.btnSipkaVpravo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSipkaVpravo.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSipkaVpravo.Appearance.Options.UseForeColor = True
        Me.btnSipkaVpravo.Appearance.Options.UseTextOptions = True
        Me.btnSipkaVpravo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnSipkaVpravo.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSipkaVpravo.Image = Global.PELVALIX.My.Resources.Resources.right16x16
        Me.btnSipkaVpravo.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnSipkaVpravo.Location = New System.Drawing.Point(473, 51)
        Me.btnSipkaVpravo.Name = "btnSipkaVpravo"
        Me.btnSipkaVpravo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSipkaVpravo.Size = New System.Drawing.Size(40, 28)
        Me.btnSipkaVpravo.TabIndex = 7
        Me.btnSipkaVpravo.ToolTip = "Přejít na následující den"
        '
        'btnSipkaVlevo
        '
        Me.btnSipkaVlevo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSipkaVlevo.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSipkaVlevo.Appearance.Options.UseForeColor = True
        Me.btnSipkaVlevo.Appearance.Options.UseTextOptions = True
        Me.btnSipkaVlevo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnSipkaVlevo.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSipkaVlevo.Image = Global.PELVALIX.My.Resources.Resources.left16x16
        Me.btnSipkaVlevo.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnSipkaVlevo.Location = New System.Drawing.Point(423, 51)
        Me.btnSipkaVlevo.Name = "btnSipkaVlevo"
        Me.btnSipkaVlevo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSipkaVlevo.Size = New System.Drawing.Size(40, 28)
        Me.btnSipkaVlevo.TabIndex = 5
        Me.btnSipkaVlevo.ToolTip = ","
        '
        'frmBeginDen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(525, 296)
        Me.Controls.Add(Me.btnSipkaVlevo)
        Me.Controls.Add(Me.btnSipkaVpravo)
        Me.Controls.Add(Me.btnMapa)
        Me.Controls.Add(Me.cmdNovy)
        Me.Controls.Add(Me.Tv)
        Me.Controls.Add(Me.cdmDatum)
        Me.Controls.Add(Me.txtHledej)
        Me.Controls.Add(Me.cmdOtevrit)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.cmdTisk)
        Me.Controls.Add(Me.fraTlacitka)
        Me.Controls.Add(Me.lblZmeny)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.lblHledej)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Icon = Global.PELVALIX.My.Resources.Resources.jidlo_ikona
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(227, 265)
        Me.Name = "frmBeginDen"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Denní evidence obědů"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents btnMapa As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnSipkaVpravo As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnSipkaVlevo As DevExpress.XtraEditors.SimpleButton
#End Region
End Class
