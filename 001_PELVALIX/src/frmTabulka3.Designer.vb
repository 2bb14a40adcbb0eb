<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTabulka3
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
        Me.components = New System.ComponentModel.Container()
        Me.grdTabulka = New DevExpress.XtraGrid.GridControl()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.grdTabulkaView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKlient = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colANONYM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPSEUDO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.panRight = New System.Windows.Forms.Panel()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroupPlatby = New DevExpress.XtraNavBar.NavBarGroup()
        Me.itemStvrzenky1A4 = New DevExpress.XtraNavBar.NavBarItem()
        Me.itemStvrzenky2A4 = New DevExpress.XtraNavBar.NavBarItem()
        Me.itemStvrzenky3A4 = New DevExpress.XtraNavBar.NavBarItem()
        Me.itemFaktura = New DevExpress.XtraNavBar.NavBarItem()
        Me.itemFakturaFakultativniZvlast = New DevExpress.XtraNavBar.NavBarItem()
        Me.cmdNapoveda = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOk = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdFiltr = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOtevrit = New DevExpress.XtraEditors.SimpleButton()
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnPece = New DevExpress.XtraEditors.SimpleButton()
        Me.lblKlient = New DevExpress.XtraEditors.LabelControl()
        Me.btnPlatby = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPokladna = New DevExpress.XtraEditors.SimpleButton()
        Me.lc = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.btnSmlouva = New DevExpress.XtraEditors.SimpleButton()
        Me.panUkonyLayout = New System.Windows.Forms.FlowLayoutPanel()
        Me.panMain = New System.Windows.Forms.Panel()
        Me.btnDalsiMesic = New DevExpress.XtraEditors.CheckButton()
        Me.btnAktMesic = New DevExpress.XtraEditors.CheckButton()
        Me.btnPredMesic = New DevExpress.XtraEditors.CheckButton()
        Me.panUkony = New System.Windows.Forms.Panel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lblFiltr = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Panel = New System.Windows.Forms.Panel()
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panRight.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panMain.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'grdTabulka
        '
        Me.grdTabulka.DataSource = Me.bsData
        Me.grdTabulka.Dock = System.Windows.Forms.DockStyle.Left
        Me.grdTabulka.Location = New System.Drawing.Point(0, 0)
        Me.grdTabulka.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grdTabulka.MainView = Me.grdTabulkaView
        Me.grdTabulka.Name = "grdTabulka"
        Me.grdTabulka.Size = New System.Drawing.Size(373, 551)
        Me.grdTabulka.TabIndex = 0
        Me.grdTabulka.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdTabulkaView})
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.SpPs9KlientiLightResult)
        '
        'grdTabulkaView
        '
        Me.grdTabulkaView.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.grdTabulkaView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colKlient, Me.colANONYM, Me.colPSEUDO})
        Me.grdTabulkaView.GridControl = Me.grdTabulka
        Me.grdTabulkaView.Name = "grdTabulkaView"
        Me.grdTabulkaView.OptionsBehavior.Editable = False
        Me.grdTabulkaView.OptionsBehavior.ReadOnly = True
        Me.grdTabulkaView.OptionsCustomization.AllowGroup = False
        Me.grdTabulkaView.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdTabulkaView.OptionsSelection.MultiSelect = True
        Me.grdTabulkaView.OptionsView.ShowGroupPanel = False
        Me.grdTabulkaView.PaintStyleName = "WindowsXP"
        Me.grdTabulkaView.RowHeight = 22
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        '
        'colKlient
        '
        Me.colKlient.FieldName = "Klient"
        Me.colKlient.Name = "colKlient"
        Me.colKlient.Visible = True
        Me.colKlient.VisibleIndex = 0
        '
        'colANONYM
        '
        Me.colANONYM.FieldName = "ANONYM"
        Me.colANONYM.Name = "colANONYM"
        '
        'colPSEUDO
        '
        Me.colPSEUDO.FieldName = "PSEUDO"
        Me.colPSEUDO.Name = "colPSEUDO"
        '
        'panRight
        '
        Me.panRight.Controls.Add(Me.NavBarControl1)
        Me.panRight.Controls.Add(Me.cmdNapoveda)
        Me.panRight.Controls.Add(Me.cmdOk)
        Me.panRight.Controls.Add(Me.cmdFiltr)
        Me.panRight.Controls.Add(Me.cmdOtevrit)
        Me.panRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.panRight.Location = New System.Drawing.Point(934, 0)
        Me.panRight.Name = "panRight"
        Me.panRight.Size = New System.Drawing.Size(177, 551)
        Me.panRight.TabIndex = 7
        Me.panRight.TabStop = True
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroupPlatby
        Me.NavBarControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroupPlatby})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.itemStvrzenky2A4, Me.itemStvrzenky1A4, Me.itemStvrzenky3A4, Me.itemFaktura, Me.itemFakturaFakultativniZvlast})
        Me.NavBarControl1.Location = New System.Drawing.Point(3, 171)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 170
        Me.NavBarControl1.Size = New System.Drawing.Size(170, 431)
        Me.NavBarControl1.TabIndex = 4
        Me.NavBarControl1.Text = "NavBarControl1"
        '
        'NavBarGroupPlatby
        '
        Me.NavBarGroupPlatby.Caption = "Tisk. sestavy"
        Me.NavBarGroupPlatby.Expanded = True
        Me.NavBarGroupPlatby.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.itemStvrzenky1A4), New DevExpress.XtraNavBar.NavBarItemLink(Me.itemStvrzenky2A4), New DevExpress.XtraNavBar.NavBarItemLink(Me.itemStvrzenky3A4), New DevExpress.XtraNavBar.NavBarItemLink(Me.itemFaktura), New DevExpress.XtraNavBar.NavBarItemLink(Me.itemFakturaFakultativniZvlast)})
        Me.NavBarGroupPlatby.Name = "NavBarGroupPlatby"
        Me.NavBarGroupPlatby.SmallImage = My.Resources.Resources.prachy16x16
        '
        'itemStvrzenky1A4
        '
        Me.itemStvrzenky1A4.Caption = "Stvrzenka 1 na A4"
        Me.itemStvrzenky1A4.Name = "itemStvrzenky1A4"
        '
        'itemStvrzenky2A4
        '
        Me.itemStvrzenky2A4.Caption = "Stvrzenky 2 na A4"
        Me.itemStvrzenky2A4.Name = "itemStvrzenky2A4"
        '
        'itemStvrzenky3A4
        '
        Me.itemStvrzenky3A4.Caption = "Stvrzenky 3 na A4"
        Me.itemStvrzenky3A4.Name = "itemStvrzenky3A4"
        '
        'itemFaktura
        '
        Me.itemFaktura.Caption = "Faktura"
        Me.itemFaktura.Name = "itemFaktura"
        '
        'itemFakturaFakultativniZvlast
        '
        Me.itemFakturaFakultativniZvlast.Caption = "Faktura (fakult.)"
        Me.itemFakturaFakultativniZvlast.Name = "itemFakturaFakultativniZvlast"
        '
        'cmdNapoveda
        '
        Me.cmdNapoveda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNapoveda.Appearance.Options.UseTextOptions = True
        Me.cmdNapoveda.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdNapoveda.Image = My.Resources.Resources.help16x16
        Me.cmdNapoveda.Location = New System.Drawing.Point(16, 132)
        Me.cmdNapoveda.Name = "cmdNapoveda"
        Me.cmdNapoveda.Size = New System.Drawing.Size(147, 32)
        Me.cmdNapoveda.TabIndex = 3
        Me.cmdNapoveda.Text = "Nápověda"
        '
        'cmdOk
        '
        Me.cmdOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOk.Appearance.Options.UseTextOptions = True
        Me.cmdOk.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdOk.Image = My.Resources.Resources.ok16x16
        Me.cmdOk.Location = New System.Drawing.Point(16, 92)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(147, 32)
        Me.cmdOk.TabIndex = 2
        Me.cmdOk.Text = "Ok"
        '
        'cmdFiltr
        '
        Me.cmdFiltr.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdFiltr.Appearance.Options.UseTextOptions = True
        Me.cmdFiltr.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdFiltr.Image = My.Resources.Resources.filtr16x16
        Me.cmdFiltr.Location = New System.Drawing.Point(16, 53)
        Me.cmdFiltr.Name = "cmdFiltr"
        Me.cmdFiltr.Size = New System.Drawing.Size(147, 32)
        Me.cmdFiltr.TabIndex = 1
        Me.cmdFiltr.Text = "Filtr..."
        '
        'cmdOtevrit
        '
        Me.cmdOtevrit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOtevrit.Appearance.Options.UseTextOptions = True
        Me.cmdOtevrit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdOtevrit.Image = My.Resources.Resources.open16x16
        Me.cmdOtevrit.Location = New System.Drawing.Point(16, 14)
        Me.cmdOtevrit.Name = "cmdOtevrit"
        Me.cmdOtevrit.Size = New System.Drawing.Size(147, 32)
        Me.cmdOtevrit.TabIndex = 0
        Me.cmdOtevrit.Text = "Otevřít..."
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(PELVALIX.KlientFiltr)
        '
        'btnPece
        '
        Me.btnPece.Appearance.Options.UseTextOptions = True
        Me.btnPece.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPece.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnPece.Image = My.Resources.Resources.pece32x32
        Me.btnPece.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnPece.Location = New System.Drawing.Point(167, 0)
        Me.btnPece.Name = "btnPece"
        Me.btnPece.Size = New System.Drawing.Size(160, 83)
        Me.btnPece.TabIndex = 1
        Me.btnPece.Text = "Péče (akt. měsíc)"
        '
        'lblKlient
        '
        Me.lblKlient.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKlient.Location = New System.Drawing.Point(380, 14)
        Me.lblKlient.Name = "lblKlient"
        Me.lblKlient.Size = New System.Drawing.Size(47, 16)
        Me.lblKlient.TabIndex = 1
        Me.lblKlient.Text = "(klient)"
        '
        'btnPlatby
        '
        Me.btnPlatby.Appearance.Options.UseTextOptions = True
        Me.btnPlatby.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPlatby.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnPlatby.Image = My.Resources.Resources.prachy32x32
        Me.btnPlatby.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnPlatby.Location = New System.Drawing.Point(0, 90)
        Me.btnPlatby.Name = "btnPlatby"
        Me.btnPlatby.Size = New System.Drawing.Size(160, 99)
        Me.btnPlatby.TabIndex = 2
        Me.btnPlatby.Text = "Platby za úkony (akt. měsíc)"
        '
        'btnPokladna
        '
        Me.btnPokladna.Appearance.Options.UseTextOptions = True
        Me.btnPokladna.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPokladna.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnPokladna.Image = My.Resources.Resources.pokladna32x32
        Me.btnPokladna.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnPokladna.Location = New System.Drawing.Point(167, 90)
        Me.btnPokladna.Name = "btnPokladna"
        Me.btnPokladna.Size = New System.Drawing.Size(160, 99)
        Me.btnPokladna.TabIndex = 3
        Me.btnPokladna.Text = "Pokladna (akt. měsíc)"
        '
        'lc
        '
        Me.lc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lc.Location = New System.Drawing.Point(0, 196)
        Me.lc.Name = "lc"
        Me.lc.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1240, 183, 250, 350)
        Me.lc.Root = Me.LayoutControlGroup1
        Me.lc.Size = New System.Drawing.Size(324, 254)
        Me.lc.TabIndex = 4
        Me.lc.Text = "LayoutControl1"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "InfoPanel"
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 1, 2, 1)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(324, 254)
        Me.LayoutControlGroup1.Text = "Dodatečné informace"
        '
        'btnSmlouva
        '
        Me.btnSmlouva.Appearance.Options.UseTextOptions = True
        Me.btnSmlouva.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSmlouva.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnSmlouva.Image = My.Resources.Resources.smlouva32x32
        Me.btnSmlouva.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnSmlouva.Location = New System.Drawing.Point(0, 0)
        Me.btnSmlouva.Name = "btnSmlouva"
        Me.btnSmlouva.Size = New System.Drawing.Size(160, 83)
        Me.btnSmlouva.TabIndex = 0
        Me.btnSmlouva.Text = "Aktuální smlouva"
        '
        'panUkonyLayout
        '
        Me.panUkonyLayout.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panUkonyLayout.AutoScroll = True
        Me.panUkonyLayout.AutoSize = True
        Me.panUkonyLayout.Location = New System.Drawing.Point(3, 6)
        Me.panUkonyLayout.Name = "panUkonyLayout"
        Me.panUkonyLayout.Size = New System.Drawing.Size(543, 22)
        Me.panUkonyLayout.TabIndex = 6
        '
        'panMain
        '
        Me.panMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panMain.Controls.Add(Me.btnPlatby)
        Me.panMain.Controls.Add(Me.btnPece)
        Me.panMain.Controls.Add(Me.btnSmlouva)
        Me.panMain.Controls.Add(Me.lc)
        Me.panMain.Controls.Add(Me.btnPokladna)
        Me.panMain.Location = New System.Drawing.Point(3, 32)
        Me.panMain.Name = "panMain"
        Me.panMain.Size = New System.Drawing.Size(543, 453)
        Me.panMain.TabIndex = 9
        '
        'btnDalsiMesic
        '
        Me.btnDalsiMesic.AllowFocus = False
        Me.btnDalsiMesic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDalsiMesic.GroupIndex = 1
        Me.btnDalsiMesic.Location = New System.Drawing.Point(821, 25)
        Me.btnDalsiMesic.Name = "btnDalsiMesic"
        Me.btnDalsiMesic.Size = New System.Drawing.Size(105, 27)
        Me.btnDalsiMesic.TabIndex = 4
        Me.btnDalsiMesic.TabStop = False
        Me.btnDalsiMesic.Text = "(další měsíc)"
        '
        'btnAktMesic
        '
        Me.btnAktMesic.AllowFocus = False
        Me.btnAktMesic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAktMesic.GroupIndex = 1
        Me.btnAktMesic.Location = New System.Drawing.Point(709, 25)
        Me.btnAktMesic.Name = "btnAktMesic"
        Me.btnAktMesic.Size = New System.Drawing.Size(105, 27)
        Me.btnAktMesic.TabIndex = 3
        Me.btnAktMesic.TabStop = False
        Me.btnAktMesic.Text = "(akt. měsíc)"
        '
        'btnPredMesic
        '
        Me.btnPredMesic.AllowFocus = False
        Me.btnPredMesic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPredMesic.GroupIndex = 1
        Me.btnPredMesic.Location = New System.Drawing.Point(597, 25)
        Me.btnPredMesic.Name = "btnPredMesic"
        Me.btnPredMesic.Size = New System.Drawing.Size(105, 27)
        Me.btnPredMesic.TabIndex = 2
        Me.btnPredMesic.TabStop = False
        Me.btnPredMesic.Text = "(před měsíc)"
        '
        'panUkony
        '
        Me.panUkony.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panUkony.AutoSize = True
        Me.panUkony.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.panUkony.Location = New System.Drawing.Point(383, 39)
        Me.panUkony.Name = "panUkony"
        Me.panUkony.Size = New System.Drawing.Size(0, 0)
        Me.panUkony.TabIndex = 8
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(380, 39)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(39, 15)
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "Úkony:"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblFiltr})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 551)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1111, 22)
        Me.StatusStrip1.TabIndex = 10
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblFiltr
        '
        Me.lblFiltr.Name = "lblFiltr"
        Me.lblFiltr.Size = New System.Drawing.Size(16, 17)
        Me.lblFiltr.Text = "..."
        '
        'Panel
        '
        Me.Panel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel.AutoScroll = True
        Me.Panel.Controls.Add(Me.panUkonyLayout)
        Me.Panel.Controls.Add(Me.panMain)
        Me.Panel.Location = New System.Drawing.Point(380, 60)
        Me.Panel.Name = "Panel"
        Me.Panel.Size = New System.Drawing.Size(551, 488)
        Me.Panel.TabIndex = 11
        '
        'frmTabulka3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1111, 573)
        Me.Controls.Add(Me.Panel)
        Me.Controls.Add(Me.grdTabulka)
        Me.Controls.Add(Me.lblKlient)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btnPredMesic)
        Me.Controls.Add(Me.btnAktMesic)
        Me.Controls.Add(Me.btnDalsiMesic)
        Me.Controls.Add(Me.panRight)
        Me.Controls.Add(Me.panUkony)
        Me.Controls.Add(Me.StatusStrip1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Icon = My.Resources.Resources.hlavni_ikona_aplikace
        Me.Name = "frmTabulka3"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Seznam"
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panRight.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panMain.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel.ResumeLayout(False)
        Me.Panel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdTabulka As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdTabulkaView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents panRight As System.Windows.Forms.Panel
    Friend WithEvents bsFiltr As System.Windows.Forms.BindingSource

    Friend WithEvents cmdNapoveda As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdFiltr As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdOtevrit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKlient As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colANONYM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPSEUDO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPece As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblKlient As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPlatby As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPokladna As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lc As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents btnSmlouva As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents panUkonyLayout As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents panMain As System.Windows.Forms.Panel
    Friend WithEvents panUkony As System.Windows.Forms.Panel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnDalsiMesic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnAktMesic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnPredMesic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroupPlatby As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents itemStvrzenky2A4 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents itemStvrzenky1A4 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents itemStvrzenky3A4 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents itemFaktura As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents itemFakturaFakultativniZvlast As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lblFiltr As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Panel As System.Windows.Forms.Panel
End Class
