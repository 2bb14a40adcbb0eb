Partial Class frmBeginKlient2
    Inherits System.Windows.Forms.Form

    'Poznámka: následující procedura je vyžadována programem Windows Form Designer
    'Může být modifikována pomocí programu Windows Form Designer.  
    'Neupravovat pomocí editoru zdrojového kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBeginKlient2))
        Me.lblFiltr = New System.Windows.Forms.Label()
        Me.panBottom = New System.Windows.Forms.Panel()
        Me.lblSoucet = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.panRight = New System.Windows.Forms.Panel()
        Me.lc = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.cmdNapoveda = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOk = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOdstranit = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdFiltr = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdTisk = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOtevrit = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdNovy = New DevExpress.XtraEditors.SimpleButton()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.grdTabulka = New PELVALIX.TabulkaControl()
        Me.grdTabulkaView = New PELVALIX.TabulkaGridView()
        Me.ToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.panTop = New System.Windows.Forms.Panel()
        Me.ctlMesic = New PELVALIX.ctlMesic()
        Me.btnPredepsat = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOznacitZpusobUhrady = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPeceCiUhrady = New DevExpress.XtraEditors.SimpleButton()
        Me.ctlDatum = New PELVALIX.ctlDatum()
        Me.btnPredpokladatVsePece = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOrganizatorTras = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPredpokladatVseObedy = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbRaditPokladnu = New System.Windows.Forms.ComboBox()
        Me.conHodnoceniSobestacnosti = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ADLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IADLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.conDokumenty = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DokProKlientaTool = New System.Windows.Forms.ToolStripMenuItem()
        Me.DokProPracovnikaTool = New System.Windows.Forms.ToolStripMenuItem()
        Me.conUkony = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OtevřítKartuKlientaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtevřítSmlouvuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtevřítÚkonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.conSmeny = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuOdprac = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNeodprac = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageCollection = New DevExpress.Utils.ImageCollection(Me.components)
        Me.panBottom.SuspendLayout()
        Me.panRight.SuspendLayout()
        CType(Me.lc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panTop.SuspendLayout()
        Me.conHodnoceniSobestacnosti.SuspendLayout()
        Me.conDokumenty.SuspendLayout()
        Me.conUkony.SuspendLayout()
        Me.conSmeny.SuspendLayout()
        CType(Me.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'lblFiltr
        Me.lblFiltr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblFiltr.AutoSize = True
        Me.lblFiltr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFiltr.Location = New System.Drawing.Point(3, 7)
        Me.lblFiltr.Name = "lblFiltr"
        Me.lblFiltr.Size = New System.Drawing.Size(16, 15)
        Me.lblFiltr.TabIndex = 0
        Me.lblFiltr.Text = "..."
        'panBottom
        Me.panBottom.Controls.Add(Me.lblFiltr)
        Me.panBottom.Controls.Add(Me.lblSoucet)
        Me.panBottom.Controls.Add(Me.Label1)
        Me.panBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panBottom.Location = New System.Drawing.Point(0, 448)
        Me.panBottom.Name = "panBottom"
        Me.panBottom.Size = New System.Drawing.Size(622, 28)
        Me.panBottom.TabIndex = 2
        'lblSoucet
        Me.lblSoucet.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSoucet.BackColor = System.Drawing.SystemColors.Control
        Me.lblSoucet.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSoucet.Location = New System.Drawing.Point(33, 7)
        Me.lblSoucet.Name = "lblSoucet"
        Me.lblSoucet.Size = New System.Drawing.Size(579, 16)
        Me.lblSoucet.TabIndex = 2
        Me.lblSoucet.Text = "..."
        Me.lblSoucet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label1
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(824, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "..."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'panRight
        Me.panRight.Controls.Add(Me.lc)
        Me.panRight.Controls.Add(Me.cmdNapoveda)
        Me.panRight.Controls.Add(Me.cmdOk)
        Me.panRight.Controls.Add(Me.cmdOdstranit)
        Me.panRight.Controls.Add(Me.cmdFiltr)
        Me.panRight.Controls.Add(Me.cmdTisk)
        Me.panRight.Controls.Add(Me.cmdOtevrit)
        Me.panRight.Controls.Add(Me.cmdNovy)
        Me.panRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.panRight.Location = New System.Drawing.Point(622, 46)
        Me.panRight.Name = "panRight"
        Me.panRight.Size = New System.Drawing.Size(173, 430)
        Me.panRight.TabIndex = 3
        'lc
        Me.lc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lc.Location = New System.Drawing.Point(12, 258)
        Me.lc.Name = "lc"
        Me.lc.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1240, 183, 250, 350)
        Me.lc.Root = Me.LayoutControlGroup1
        Me.lc.Size = New System.Drawing.Size(147, 161)
        Me.lc.TabIndex = 7
        Me.lc.Text = "LayoutControl1"
        'LayoutControlGroup1
        Me.LayoutControlGroup1.AppearanceGroup.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlGroup1.AppearanceTabPage.Header.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.LayoutControlGroup1.AppearanceTabPage.Header.Options.UseFont = True
        Me.LayoutControlGroup1.AppearanceTabPage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.LayoutControlGroup1.AppearanceTabPage.HeaderActive.Options.UseFont = True
        Me.LayoutControlGroup1.AppearanceTabPage.HeaderDisabled.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.LayoutControlGroup1.AppearanceTabPage.HeaderDisabled.Options.UseFont = True
        Me.LayoutControlGroup1.AppearanceTabPage.HeaderHotTracked.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.LayoutControlGroup1.AppearanceTabPage.HeaderHotTracked.Options.UseFont = True
        Me.LayoutControlGroup1.AppearanceTabPage.PageClient.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.LayoutControlGroup1.AppearanceTabPage.PageClient.Options.UseFont = True
        Me.LayoutControlGroup1.CustomizationFormText = "InfoPanel"
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 1, 2, 1)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(147, 161)
        Me.LayoutControlGroup1.Text = "InfoPanel"
        'cmdNapoveda
        Me.cmdNapoveda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNapoveda.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdNapoveda.Appearance.Options.UseFont = True
        Me.cmdNapoveda.Appearance.Options.UseTextOptions = True
        Me.cmdNapoveda.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdNapoveda.Image = My.Resources.Resources.help16x16
        Me.cmdNapoveda.Location = New System.Drawing.Point(12, 218)
        Me.cmdNapoveda.Name = "cmdNapoveda"
        Me.cmdNapoveda.Size = New System.Drawing.Size(147, 28)
        Me.cmdNapoveda.TabIndex = 6
        Me.cmdNapoveda.Text = "Nápověda"
        'cmdOk
        Me.cmdOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOk.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdOk.Appearance.Options.UseFont = True
        Me.cmdOk.Appearance.Options.UseTextOptions = True
        Me.cmdOk.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdOk.Image = My.Resources.Resources.ok16x16
        Me.cmdOk.Location = New System.Drawing.Point(12, 184)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(147, 28)
        Me.cmdOk.TabIndex = 5
        Me.cmdOk.Text = "Ok"
        'cmdOdstranit
        Me.cmdOdstranit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOdstranit.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdOdstranit.Appearance.Options.UseFont = True
        Me.cmdOdstranit.Appearance.Options.UseTextOptions = True
        Me.cmdOdstranit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdOdstranit.Image = My.Resources.Resources.delete16x16
        Me.cmdOdstranit.Location = New System.Drawing.Point(12, 150)
        Me.cmdOdstranit.Name = "cmdOdstranit"
        Me.cmdOdstranit.Size = New System.Drawing.Size(147, 28)
        Me.cmdOdstranit.TabIndex = 4
        Me.cmdOdstranit.Text = "Odstranit"
        'cmdFiltr
        Me.cmdFiltr.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdFiltr.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdFiltr.Appearance.Options.UseFont = True
        Me.cmdFiltr.Appearance.Options.UseTextOptions = True
        Me.cmdFiltr.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdFiltr.Image = My.Resources.Resources.filtr16x16
        Me.cmdFiltr.Location = New System.Drawing.Point(12, 116)
        Me.cmdFiltr.Name = "cmdFiltr"
        Me.cmdFiltr.Size = New System.Drawing.Size(147, 28)
        Me.cmdFiltr.TabIndex = 3
        Me.cmdFiltr.Text = "Filtr..."
        'cmdTisk
        Me.cmdTisk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdTisk.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdTisk.Appearance.Options.UseFont = True
        Me.cmdTisk.Appearance.Options.UseTextOptions = True
        Me.cmdTisk.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdTisk.Image = My.Resources.Resources.tisk16x16
        Me.cmdTisk.Location = New System.Drawing.Point(12, 82)
        Me.cmdTisk.Name = "cmdTisk"
        Me.cmdTisk.Size = New System.Drawing.Size(147, 28)
        Me.cmdTisk.TabIndex = 2
        Me.cmdTisk.Text = "Tisk..."
        'cmdOtevrit
        Me.cmdOtevrit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOtevrit.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdOtevrit.Appearance.Options.UseFont = True
        Me.cmdOtevrit.Appearance.Options.UseTextOptions = True
        Me.cmdOtevrit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdOtevrit.Image = My.Resources.Resources.open16x16
        Me.cmdOtevrit.Location = New System.Drawing.Point(12, 48)
        Me.cmdOtevrit.Name = "cmdOtevrit"
        Me.cmdOtevrit.Size = New System.Drawing.Size(147, 28)
        Me.cmdOtevrit.TabIndex = 1
        Me.cmdOtevrit.Text = "Otevřít..."
        'cmdNovy
        Me.cmdNovy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNovy.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdNovy.Appearance.Options.UseFont = True
        Me.cmdNovy.Appearance.Options.UseTextOptions = True
        Me.cmdNovy.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdNovy.Image = My.Resources.Resources.novy16x16
        Me.cmdNovy.Location = New System.Drawing.Point(12, 14)
        Me.cmdNovy.Name = "cmdNovy"
        Me.cmdNovy.Size = New System.Drawing.Size(147, 28)
        Me.cmdNovy.TabIndex = 0
        Me.cmdNovy.Text = "Nový..."
        'grdTabulka
        Me.grdTabulka.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdTabulka.Location = New System.Drawing.Point(0, 46)
        Me.grdTabulka.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grdTabulka.MainView = Me.grdTabulkaView
        Me.grdTabulka.Name = "grdTabulka"
        Me.grdTabulka.Size = New System.Drawing.Size(622, 402)
        Me.grdTabulka.TabIndex = 1
        Me.grdTabulka.ToolTipController = Me.ToolTipController
        Me.grdTabulka.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdTabulkaView})
        'grdTabulkaView
        Me.grdTabulkaView.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.grdTabulkaView.GridControl = Me.grdTabulka
        Me.grdTabulkaView.Images = Me.ImageCollection
        Me.grdTabulkaView.Name = "grdTabulkaView"
        Me.grdTabulkaView.OptionsBehavior.Editable = False
        Me.grdTabulkaView.OptionsBehavior.ReadOnly = True
        Me.grdTabulkaView.OptionsCustomization.AllowGroup = False
        Me.grdTabulkaView.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdTabulkaView.OptionsSelection.MultiSelect = True
        Me.grdTabulkaView.OptionsView.ShowGroupPanel = False
        Me.grdTabulkaView.PaintStyleName = "WindowsXP"
        Me.grdTabulkaView.RowHeight = 22
        'ToolTipController
        Me.ToolTipController.AllowHtmlText = True
        Me.ToolTipController.AutoPopDelay = 10000
        Me.ToolTipController.CloseOnClick = DevExpress.Utils.DefaultBoolean.[False]
        'panTop
        Me.panTop.Controls.Add(Me.ctlMesic)
        Me.panTop.Controls.Add(Me.btnPredepsat)
        Me.panTop.Controls.Add(Me.btnOznacitZpusobUhrady)
        Me.panTop.Controls.Add(Me.btnPeceCiUhrady)
        Me.panTop.Controls.Add(Me.ctlDatum)
        Me.panTop.Controls.Add(Me.btnPredpokladatVsePece)
        Me.panTop.Controls.Add(Me.btnOrganizatorTras)
        Me.panTop.Controls.Add(Me.btnPredpokladatVseObedy)
        Me.panTop.Controls.Add(Me.cmbRaditPokladnu)
        Me.panTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.panTop.Location = New System.Drawing.Point(0, 0)
        Me.panTop.Name = "panTop"
        Me.panTop.Size = New System.Drawing.Size(795, 46)
        Me.panTop.TabIndex = 0
        'ctlMesic
        Me.ctlMesic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctlMesic.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ctlMesic.Location = New System.Drawing.Point(496, 6)
        Me.ctlMesic.Margin = New System.Windows.Forms.Padding(4)
        Me.ctlMesic.Mesic = 1
        Me.ctlMesic.Name = "ctlMesic"
        Me.ctlMesic.Obdobi = New Date(2013, 1, 1, 0, 0, 0, 0)
        Me.ctlMesic.Rok = 2013
        Me.ctlMesic.Size = New System.Drawing.Size(282, 25)
        Me.ctlMesic.TabIndex = 0
        Me.ctlMesic.Visible = False
        'btnPredepsat
        Me.btnPredepsat.Appearance.Options.UseTextOptions = True
        Me.btnPredepsat.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPredepsat.Location = New System.Drawing.Point(490, 7)
        Me.btnPredepsat.Name = "btnPredepsat"
        Me.btnPredepsat.Size = New System.Drawing.Size(152, 32)
        Me.btnPredepsat.TabIndex = 6
        Me.btnPredepsat.Text = "Do pokladny..."
        Me.btnPredepsat.ToolTip = "Předepíše zde uvedené částky jako závazek klienta do modulu ""Pokladna"""
        Me.btnPredepsat.Visible = False
        'btnOznacitZpusobUhrady
        Me.btnOznacitZpusobUhrady.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnOznacitZpusobUhrady.Appearance.Options.UseFont = True
        Me.btnOznacitZpusobUhrady.Appearance.Options.UseTextOptions = True
        Me.btnOznacitZpusobUhrady.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnOznacitZpusobUhrady.Location = New System.Drawing.Point(331, 7)
        Me.btnOznacitZpusobUhrady.Name = "btnOznacitZpusobUhrady"
        Me.btnOznacitZpusobUhrady.Size = New System.Drawing.Size(152, 32)
        Me.btnOznacitZpusobUhrady.TabIndex = 5
        Me.btnOznacitZpusobUhrady.Text = "Označit..."
        Me.btnOznacitZpusobUhrady.Visible = False
        'btnPeceCiUhrady
        Me.btnPeceCiUhrady.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPeceCiUhrady.Appearance.Options.UseFont = True
        Me.btnPeceCiUhrady.Appearance.Options.UseTextOptions = True
        Me.btnPeceCiUhrady.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPeceCiUhrady.Location = New System.Drawing.Point(173, 7)
        Me.btnPeceCiUhrady.Name = "btnPeceCiUhrady"
        Me.btnPeceCiUhrady.Size = New System.Drawing.Size(152, 32)
        Me.btnPeceCiUhrady.TabIndex = 4
        Me.btnPeceCiUhrady.Text = "Úhrady..."
        Me.btnPeceCiUhrady.Visible = False
        'ctlDatum
        Me.ctlDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctlDatum.Datum = New Date(2024, 6, 13, 0, 0, 0, 0)
        Me.ctlDatum.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ctlDatum.Location = New System.Drawing.Point(513, 7)
        Me.ctlDatum.Name = "ctlDatum"
        Me.ctlDatum.Size = New System.Drawing.Size(265, 24)
        Me.ctlDatum.TabIndex = 8
        Me.ctlDatum.Visible = False
        'btnPredpokladatVsePece
        Me.btnPredpokladatVsePece.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPredpokladatVsePece.Appearance.Options.UseFont = True
        Me.btnPredpokladatVsePece.Appearance.Options.UseTextOptions = True
        Me.btnPredpokladatVsePece.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPredpokladatVsePece.Location = New System.Drawing.Point(14, 7)
        Me.btnPredpokladatVsePece.Name = "btnPredpokladatVsePece"
        Me.btnPredpokladatVsePece.Size = New System.Drawing.Size(152, 32)
        Me.btnPredpokladatVsePece.TabIndex = 1
        Me.btnPredpokladatVsePece.Text = "Předpokládat vše..."
        Me.btnPredpokladatVsePece.Visible = False
        'btnOrganizatorTras
        Me.btnOrganizatorTras.Appearance.Options.UseTextOptions = True
        Me.btnOrganizatorTras.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnOrganizatorTras.Location = New System.Drawing.Point(14, 7)
        Me.btnOrganizatorTras.Name = "btnOrganizatorTras"
        Me.btnOrganizatorTras.Size = New System.Drawing.Size(152, 32)
        Me.btnOrganizatorTras.TabIndex = 2
        Me.btnOrganizatorTras.Text = "Zorganizovat trasy..."
        Me.btnOrganizatorTras.Visible = False
        'btnPredpokladatVseObedy
        Me.btnPredpokladatVseObedy.Appearance.Options.UseTextOptions = True
        Me.btnPredpokladatVseObedy.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPredpokladatVseObedy.Location = New System.Drawing.Point(14, 7)
        Me.btnPredpokladatVseObedy.Name = "btnPredpokladatVseObedy"
        Me.btnPredpokladatVseObedy.Size = New System.Drawing.Size(152, 32)
        Me.btnPredpokladatVseObedy.TabIndex = 3
        Me.btnPredpokladatVseObedy.Text = "Předpokládat vše..."
        'cmbRaditPokladnu
        Me.cmbRaditPokladnu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbRaditPokladnu.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbRaditPokladnu.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbRaditPokladnu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRaditPokladnu.FormattingEnabled = True
        Me.cmbRaditPokladnu.Items.AddRange(New Object() {"Řadit podle datumu a jména", "Řadit podle pořadí při zadávání", "Řadit podle jména", "Řadit podle částky a jména", "Řadit podle částky a datumu", "Řadit podle datumu a částky"})
        Me.cmbRaditPokladnu.Location = New System.Drawing.Point(496, 7)
        Me.cmbRaditPokladnu.Name = "cmbRaditPokladnu"
        Me.cmbRaditPokladnu.Size = New System.Drawing.Size(282, 23)
        Me.cmbRaditPokladnu.TabIndex = 7
        Me.cmbRaditPokladnu.Visible = False
        'conHodnoceniSobestacnosti
        Me.conHodnoceniSobestacnosti.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.conHodnoceniSobestacnosti.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ADLToolStripMenuItem, Me.IADLToolStripMenuItem})
        Me.conHodnoceniSobestacnosti.Name = "conHodnoceniSobestacnosti"
        Me.conHodnoceniSobestacnosti.Size = New System.Drawing.Size(334, 48)
        'ADLToolStripMenuItem
        Me.ADLToolStripMenuItem.Name = "ADLToolStripMenuItem"
        Me.ADLToolStripMenuItem.Size = New System.Drawing.Size(333, 22)
        Me.ADLToolStripMenuItem.Text = "Barthelův test základních všedních činností (ADL)"
        'IADLToolStripMenuItem
        Me.IADLToolStripMenuItem.Name = "IADLToolStripMenuItem"
        Me.IADLToolStripMenuItem.Size = New System.Drawing.Size(333, 22)
        Me.IADLToolStripMenuItem.Text = "Test instrumentálních všedních činností (IADL)"
        'conDokumenty
        Me.conDokumenty.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.conDokumenty.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DokProKlientaTool, Me.DokProPracovnikaTool})
        Me.conDokumenty.Name = "conHodnoceniSobestacnosti"
        Me.conDokumenty.Size = New System.Drawing.Size(217, 56)
        'DokProKlientaTool
        Me.DokProKlientaTool.Image = My.Resources.Resources.klienti16x16
        Me.DokProKlientaTool.Name = "DokProKlientaTool"
        Me.DokProKlientaTool.Size = New System.Drawing.Size(216, 26)
        Me.DokProKlientaTool.Text = "Dokument pro klienta"
        'DokProPracovnikaTool
        Me.DokProPracovnikaTool.Image = My.Resources.Resources.pracovnik16x16
        Me.DokProPracovnikaTool.Name = "DokProPracovnikaTool"
        Me.DokProPracovnikaTool.Size = New System.Drawing.Size(216, 26)
        Me.DokProPracovnikaTool.Text = "Dokument pro pracovníka"
        'conUkony
        Me.conUkony.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.conUkony.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OtevřítKartuKlientaToolStripMenuItem, Me.OtevřítSmlouvuToolStripMenuItem, Me.OtevřítÚkonToolStripMenuItem})
        Me.conUkony.Name = "conUkony"
        Me.conUkony.Size = New System.Drawing.Size(183, 82)
        'OtevřítKartuKlientaToolStripMenuItem
        Me.OtevřítKartuKlientaToolStripMenuItem.Image = My.Resources.Resources.klienti16x16
        Me.OtevřítKartuKlientaToolStripMenuItem.Name = "OtevřítKartuKlientaToolStripMenuItem"
        Me.OtevřítKartuKlientaToolStripMenuItem.Size = New System.Drawing.Size(182, 26)
        Me.OtevřítKartuKlientaToolStripMenuItem.Text = "Otevřít kartu klienta"
        'OtevřítSmlouvuToolStripMenuItem
        Me.OtevřítSmlouvuToolStripMenuItem.Image = My.Resources.Resources.smlouva16x16
        Me.OtevřítSmlouvuToolStripMenuItem.Name = "OtevřítSmlouvuToolStripMenuItem"
        Me.OtevřítSmlouvuToolStripMenuItem.Size = New System.Drawing.Size(182, 26)
        Me.OtevřítSmlouvuToolStripMenuItem.Text = "Otevřít smlouvu"
        'OtevřítÚkonToolStripMenuItem
        Me.OtevřítÚkonToolStripMenuItem.Image = My.Resources.Resources.ukony16x16
        Me.OtevřítÚkonToolStripMenuItem.Name = "OtevřítÚkonToolStripMenuItem"
        Me.OtevřítÚkonToolStripMenuItem.Size = New System.Drawing.Size(182, 26)
        Me.OtevřítÚkonToolStripMenuItem.Text = "Otevřít úkon"
        'conSmeny
        Me.conSmeny.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.conSmeny.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOdprac, Me.mnuNeodprac})
        Me.conSmeny.Name = "conSmeny"
        Me.conSmeny.Size = New System.Drawing.Size(160, 48)
        Me.conSmeny.Text = "conSmeny"
        'mnuOdprac
        Me.mnuOdprac.Name = "mnuOdprac"
        Me.mnuOdprac.Size = New System.Drawing.Size(159, 22)
        Me.mnuOdprac.Text = "Směna"
        'mnuNeodprac
        Me.mnuNeodprac.Name = "mnuNeodprac"
        Me.mnuNeodprac.Size = New System.Drawing.Size(159, 22)
        Me.mnuNeodprac.Text = "Neodpracováno"
        'ImageCollection
        Me.ImageCollection.ImageStream = CType(resources.GetObject("ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection.InsertImage(My.Resources.Resources.glasses16x16, "glasses16x16", GetType(My.Resources.Resources), 0)
        Me.ImageCollection.Images.SetKeyName(0, "glasses16x16")
        Me.ImageCollection.InsertImage(My.Resources.Resources.star16x16, "star16x16", GetType(My.Resources.Resources), 1)
        Me.ImageCollection.Images.SetKeyName(1, "star16x16")
        Me.ImageCollection.InsertImage(My.Resources.Resources.exclamation1, "exclamation1", GetType(My.Resources.Resources), 2)
        Me.ImageCollection.Images.SetKeyName(2, "exclamation1")
        Me.ImageCollection.InsertImage(My.Resources.Resources.exclamation2, "exclamation2", GetType(My.Resources.Resources), 3)
        Me.ImageCollection.Images.SetKeyName(3, "exclamation2")
        Me.ImageCollection.InsertImage(My.Resources.Resources.exclamation3, "exclamation3", GetType(My.Resources.Resources), 4)
        Me.ImageCollection.Images.SetKeyName(4, "exclamation3")
        Me.ImageCollection.InsertImage(My.Resources.Resources.exclamation4, "exclamation4", GetType(My.Resources.Resources), 5)
        Me.ImageCollection.Images.SetKeyName(5, "exclamation4")
        Me.ImageCollection.InsertImage(My.Resources.Resources.exclamation5, "exclamation5", GetType(My.Resources.Resources), 6)
        Me.ImageCollection.Images.SetKeyName(6, "exclamation5")
        Me.ImageCollection.InsertImage(My.Resources.Resources.zvonek16x16, "zvonek16x16", GetType(My.Resources.Resources), 7)
        Me.ImageCollection.Images.SetKeyName(7, "zvonek16x16")
        'frmBeginKlient2
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(795, 476)
        Me.Controls.Add(Me.grdTabulka)
        Me.Controls.Add(Me.panBottom)
        Me.Controls.Add(Me.panRight)
        Me.Controls.Add(Me.panTop)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Name = "frmBeginKlient2"
        Me.Text = "Tabulka"
        Me.panBottom.ResumeLayout(False)
        Me.panBottom.PerformLayout()
        Me.panRight.ResumeLayout(False)
        CType(Me.lc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panTop.ResumeLayout(False)
        Me.conHodnoceniSobestacnosti.ResumeLayout(False)
        Me.conDokumenty.ResumeLayout(False)
        Me.conUkony.ResumeLayout(False)
        Me.conSmeny.ResumeLayout(False)
        CType(Me.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
