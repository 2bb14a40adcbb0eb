<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOdprac
    Inherits frmBasicEdit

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
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabOdprac = New DevExpress.XtraTab.XtraTabControl()
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.picDoGPS = New System.Windows.Forms.PictureBox()
        Me.picOdGPS = New System.Windows.Forms.PictureBox()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.deDatumOd = New DevExpress.XtraEditors.DateEdit()
        Me.lblPracovnik = New System.Windows.Forms.Label()
        Me.cmbPracovnik = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.txtPoznamka = New System.Windows.Forms.TextBox()
        Me.lblPoznamka = New System.Windows.Forms.Label()
        Me.lblDatumDo = New System.Windows.Forms.Label()
        Me.lblNazev = New System.Windows.Forms.Label()
        Me.tabPlanRano = New DevExpress.XtraTab.XtraTabPage()
        Me.btnRanoDolu = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRanoNahoru = New DevExpress.XtraEditors.SimpleButton()
        Me.grdPlanRano = New DevExpress.XtraGrid.GridControl()
        Me.grdPlanRanoView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabPlanPoledne = New DevExpress.XtraTab.XtraTabPage()
        Me.btnPoledneDolu = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPoledneNahoru = New DevExpress.XtraEditors.SimpleButton()
        Me.grdPlanPoledne = New DevExpress.XtraGrid.GridControl()
        Me.grdPlanPoledneView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabPlanVecer = New DevExpress.XtraTab.XtraTabPage()
        Me.btnVecerDolu = New DevExpress.XtraEditors.SimpleButton()
        Me.btnVecerNahoru = New DevExpress.XtraEditors.SimpleButton()
        Me.grdPlanVecer = New DevExpress.XtraGrid.GridControl()
        Me.grdPlanVecerView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.bsPlanRano = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsPlanPoledne = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsPlanVecer = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabOdprac, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabOdprac.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.picDoGPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOdGPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumOd.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPracovnik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPlanRano.SuspendLayout()
        CType(Me.grdPlanRano, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdPlanRanoView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPlanPoledne.SuspendLayout()
        CType(Me.grdPlanPoledne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdPlanPoledneView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPlanVecer.SuspendLayout()
        CType(Me.grdPlanVecer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdPlanVecerView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPlanRano, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPlanPoledne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPlanVecer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(ODPRAC)
        '
        'tabOdprac
        '
        Me.tabOdprac.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabOdprac.Location = New System.Drawing.Point(12, 12)
        Me.tabOdprac.Name = "tabOdprac"
        Me.tabOdprac.SelectedTabPage = Me.TabPage1
        Me.tabOdprac.Size = New System.Drawing.Size(853, 472)
        Me.tabOdprac.TabIndex = 0
        Me.tabOdprac.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage1, Me.tabPlanRano, Me.tabPlanPoledne, Me.tabPlanVecer})
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.picDoGPS)
        Me.TabPage1.Controls.Add(Me.picOdGPS)
        Me.TabPage1.Controls.Add(Me.DateEdit1)
        Me.TabPage1.Controls.Add(Me.deDatumOd)
        Me.TabPage1.Controls.Add(Me.lblPracovnik)
        Me.TabPage1.Controls.Add(Me.cmbPracovnik)
        Me.TabPage1.Controls.Add(Me.txtPoznamka)
        Me.TabPage1.Controls.Add(Me.lblPoznamka)
        Me.TabPage1.Controls.Add(Me.lblDatumDo)
        Me.TabPage1.Controls.Add(Me.lblNazev)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(847, 444)
        Me.TabPage1.Text = "Základní údaje"
        '
        'picDoGPS
        '
        Me.picDoGPS.Image = Global.PELVALIX.My.Resources.Resources.map_icon
        Me.picDoGPS.Location = New System.Drawing.Point(338, 75)
        Me.picDoGPS.Name = "picDoGPS"
        Me.picDoGPS.Size = New System.Drawing.Size(16, 16)
        Me.picDoGPS.TabIndex = 9
        Me.picDoGPS.TabStop = False
        '
        'picOdGPS
        '
        Me.picOdGPS.Image = Global.PELVALIX.My.Resources.Resources.map_icon
        Me.picOdGPS.Location = New System.Drawing.Point(338, 47)
        Me.picOdGPS.Name = "picOdGPS"
        Me.picOdGPS.Size = New System.Drawing.Size(16, 16)
        Me.picOdGPS.TabIndex = 8
        Me.picOdGPS.TabStop = False
        '
        'DateEdit1
        '
        Me.DateEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "DATUMDO", True))
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(156, 74)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.DateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DateEdit1.Properties.Appearance.Options.UseFont = True
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.DisplayFormat.FormatString = "g"
        Me.DateEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Properties.Mask.EditMask = "g"
        Me.DateEdit1.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit1.Properties.VistaEditTime = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit1.Properties.VistaTimeProperties.DisplayFormat.FormatString = "t"
        Me.DateEdit1.Properties.VistaTimeProperties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat = True
        Me.DateEdit1.Size = New System.Drawing.Size(176, 20)
        Me.DateEdit1.TabIndex = 5
        '
        'deDatumOd
        '
        Me.deDatumOd.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "DATUMOD", True))
        Me.deDatumOd.EditValue = Nothing
        Me.deDatumOd.Location = New System.Drawing.Point(156, 46)
        Me.deDatumOd.Name = "deDatumOd"
        Me.deDatumOd.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deDatumOd.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.deDatumOd.Properties.Appearance.Options.UseFont = True
        Me.deDatumOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumOd.Properties.DisplayFormat.FormatString = "g"
        Me.deDatumOd.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.deDatumOd.Properties.Mask.EditMask = "g"
        Me.deDatumOd.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deDatumOd.Properties.VistaEditTime = DevExpress.Utils.DefaultBoolean.[True]
        Me.deDatumOd.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumOd.Properties.VistaTimeProperties.DisplayFormat.FormatString = "t"
        Me.deDatumOd.Properties.VistaTimeProperties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.deDatumOd.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat = True
        Me.deDatumOd.Size = New System.Drawing.Size(176, 20)
        Me.deDatumOd.TabIndex = 3
        '
        'lblPracovnik
        '
        Me.lblPracovnik.AutoSize = True
        Me.lblPracovnik.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPracovnik.Location = New System.Drawing.Point(17, 20)
        Me.lblPracovnik.Name = "lblPracovnik"
        Me.lblPracovnik.Size = New System.Drawing.Size(65, 15)
        Me.lblPracovnik.TabIndex = 0
        Me.lblPracovnik.Text = "Pracovník:"
        '
        'cmbPracovnik
        '
        Me.cmbPracovnik.EditValue = ""
        Me.cmbPracovnik.Location = New System.Drawing.Point(156, 17)
        Me.cmbPracovnik.Name = "cmbPracovnik"
        Me.cmbPracovnik.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbPracovnik.Properties.Appearance.Options.UseFont = True
        Me.cmbPracovnik.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPracovnik.Properties.NullText = ""
        Me.cmbPracovnik.Properties.View = Me.SearchLookUpEdit1View
        Me.cmbPracovnik.Size = New System.Drawing.Size(176, 22)
        Me.cmbPracovnik.TabIndex = 1
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'txtPoznamka
        '
        Me.txtPoznamka.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "POZNAMKA", True))
        Me.txtPoznamka.Location = New System.Drawing.Point(156, 100)
        Me.txtPoznamka.Name = "txtPoznamka"
        Me.txtPoznamka.Size = New System.Drawing.Size(176, 23)
        Me.txtPoznamka.TabIndex = 7
        '
        'lblPoznamka
        '
        Me.lblPoznamka.AutoSize = True
        Me.lblPoznamka.Location = New System.Drawing.Point(17, 104)
        Me.lblPoznamka.Name = "lblPoznamka"
        Me.lblPoznamka.Size = New System.Drawing.Size(65, 15)
        Me.lblPoznamka.TabIndex = 6
        Me.lblPoznamka.Text = "Poznámka:"
        '
        'lblDatumDo
        '
        Me.lblDatumDo.AutoSize = True
        Me.lblDatumDo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDatumDo.Location = New System.Drawing.Point(17, 76)
        Me.lblDatumDo.Name = "lblDatumDo"
        Me.lblDatumDo.Size = New System.Drawing.Size(94, 15)
        Me.lblDatumDo.TabIndex = 4
        Me.lblDatumDo.Text = "Datum a čas do:"
        '
        'lblNazev
        '
        Me.lblNazev.AutoSize = True
        Me.lblNazev.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNazev.Location = New System.Drawing.Point(17, 48)
        Me.lblNazev.Name = "lblNazev"
        Me.lblNazev.Size = New System.Drawing.Size(94, 15)
        Me.lblNazev.TabIndex = 2
        Me.lblNazev.Text = "Datum a čas od:"
        '
        'tabPlanRano
        '
        Me.tabPlanRano.Controls.Add(Me.btnRanoDolu)
        Me.tabPlanRano.Controls.Add(Me.btnRanoNahoru)
        Me.tabPlanRano.Controls.Add(Me.grdPlanRano)
        Me.tabPlanRano.Name = "tabPlanRano"
        Me.tabPlanRano.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPlanRano.Size = New System.Drawing.Size(847, 444)
        Me.tabPlanRano.Text = "Dopoledne"
        '
        'btnRanoDolu
        '
        Me.btnRanoDolu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRanoDolu.Appearance.Options.UseTextOptions = True
        Me.btnRanoDolu.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnRanoDolu.Image = Global.PELVALIX.My.Resources.Resources.dolu16x16
        Me.btnRanoDolu.Location = New System.Drawing.Point(729, 45)
        Me.btnRanoDolu.Name = "btnRanoDolu"
        Me.btnRanoDolu.Size = New System.Drawing.Size(112, 32)
        Me.btnRanoDolu.TabIndex = 2
        Me.btnRanoDolu.Text = "Dolu"
        Me.btnRanoDolu.ToolTip = "Posune záložku níže"
        '
        'btnRanoNahoru
        '
        Me.btnRanoNahoru.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRanoNahoru.Appearance.Options.UseTextOptions = True
        Me.btnRanoNahoru.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnRanoNahoru.Image = Global.PELVALIX.My.Resources.Resources.nahoru16x16
        Me.btnRanoNahoru.Location = New System.Drawing.Point(729, 6)
        Me.btnRanoNahoru.Name = "btnRanoNahoru"
        Me.btnRanoNahoru.Size = New System.Drawing.Size(112, 32)
        Me.btnRanoNahoru.TabIndex = 1
        Me.btnRanoNahoru.Text = "Nahoru"
        Me.btnRanoNahoru.ToolTip = "Posune záložku výše"
        '
        'grdPlanRano
        '
        Me.grdPlanRano.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdPlanRano.Location = New System.Drawing.Point(6, 6)
        Me.grdPlanRano.MainView = Me.grdPlanRanoView
        Me.grdPlanRano.Name = "grdPlanRano"
        Me.grdPlanRano.Size = New System.Drawing.Size(717, 432)
        Me.grdPlanRano.TabIndex = 0
        Me.grdPlanRano.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdPlanRanoView})
        '
        'grdPlanRanoView
        '
        Me.grdPlanRanoView.GridControl = Me.grdPlanRano
        Me.grdPlanRanoView.Name = "grdPlanRanoView"
        Me.grdPlanRanoView.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdPlanRanoView.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdPlanRanoView.OptionsCustomization.AllowGroup = False
        Me.grdPlanRanoView.OptionsCustomization.AllowSort = False
        Me.grdPlanRanoView.OptionsView.ShowGroupPanel = False
        '
        'tabPlanPoledne
        '
        Me.tabPlanPoledne.Controls.Add(Me.btnPoledneDolu)
        Me.tabPlanPoledne.Controls.Add(Me.btnPoledneNahoru)
        Me.tabPlanPoledne.Controls.Add(Me.grdPlanPoledne)
        Me.tabPlanPoledne.Name = "tabPlanPoledne"
        Me.tabPlanPoledne.Size = New System.Drawing.Size(847, 444)
        Me.tabPlanPoledne.Text = "V poledne"
        '
        'btnPoledneDolu
        '
        Me.btnPoledneDolu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPoledneDolu.Appearance.Options.UseTextOptions = True
        Me.btnPoledneDolu.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnPoledneDolu.Image = Global.PELVALIX.My.Resources.Resources.dolu16x16
        Me.btnPoledneDolu.Location = New System.Drawing.Point(729, 45)
        Me.btnPoledneDolu.Name = "btnPoledneDolu"
        Me.btnPoledneDolu.Size = New System.Drawing.Size(112, 32)
        Me.btnPoledneDolu.TabIndex = 2
        Me.btnPoledneDolu.Text = "Dolu"
        Me.btnPoledneDolu.ToolTip = "Posune záložku níže"
        '
        'btnPoledneNahoru
        '
        Me.btnPoledneNahoru.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPoledneNahoru.Appearance.Options.UseTextOptions = True
        Me.btnPoledneNahoru.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnPoledneNahoru.Image = Global.PELVALIX.My.Resources.Resources.nahoru16x16
        Me.btnPoledneNahoru.Location = New System.Drawing.Point(729, 6)
        Me.btnPoledneNahoru.Name = "btnPoledneNahoru"
        Me.btnPoledneNahoru.Size = New System.Drawing.Size(112, 32)
        Me.btnPoledneNahoru.TabIndex = 1
        Me.btnPoledneNahoru.Text = "Nahoru"
        Me.btnPoledneNahoru.ToolTip = "Posune záložku výše"
        '
        'grdPlanPoledne
        '
        Me.grdPlanPoledne.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdPlanPoledne.Location = New System.Drawing.Point(6, 6)
        Me.grdPlanPoledne.MainView = Me.grdPlanPoledneView
        Me.grdPlanPoledne.Name = "grdPlanPoledne"
        Me.grdPlanPoledne.Size = New System.Drawing.Size(717, 432)
        Me.grdPlanPoledne.TabIndex = 0
        Me.grdPlanPoledne.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdPlanPoledneView})
        '
        'grdPlanPoledneView
        '
        Me.grdPlanPoledneView.GridControl = Me.grdPlanPoledne
        Me.grdPlanPoledneView.Name = "grdPlanPoledneView"
        Me.grdPlanPoledneView.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdPlanPoledneView.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdPlanPoledneView.OptionsCustomization.AllowGroup = False
        Me.grdPlanPoledneView.OptionsCustomization.AllowSort = False
        Me.grdPlanPoledneView.OptionsView.ShowGroupPanel = False
        '
        'tabPlanVecer
        '
        Me.tabPlanVecer.Controls.Add(Me.btnVecerDolu)
        Me.tabPlanVecer.Controls.Add(Me.btnVecerNahoru)
        Me.tabPlanVecer.Controls.Add(Me.grdPlanVecer)
        Me.tabPlanVecer.Name = "tabPlanVecer"
        Me.tabPlanVecer.Size = New System.Drawing.Size(847, 444)
        Me.tabPlanVecer.Text = "Odpoledne"
        '
        'btnVecerDolu
        '
        Me.btnVecerDolu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVecerDolu.Appearance.Options.UseTextOptions = True
        Me.btnVecerDolu.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnVecerDolu.Image = Global.PELVALIX.My.Resources.Resources.dolu16x16
        Me.btnVecerDolu.Location = New System.Drawing.Point(729, 45)
        Me.btnVecerDolu.Name = "btnVecerDolu"
        Me.btnVecerDolu.Size = New System.Drawing.Size(112, 32)
        Me.btnVecerDolu.TabIndex = 2
        Me.btnVecerDolu.Text = "Dolu"
        Me.btnVecerDolu.ToolTip = "Posune záložku níže"
        '
        'btnVecerNahoru
        '
        Me.btnVecerNahoru.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVecerNahoru.Appearance.Options.UseTextOptions = True
        Me.btnVecerNahoru.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnVecerNahoru.Image = Global.PELVALIX.My.Resources.Resources.nahoru16x16
        Me.btnVecerNahoru.Location = New System.Drawing.Point(729, 6)
        Me.btnVecerNahoru.Name = "btnVecerNahoru"
        Me.btnVecerNahoru.Size = New System.Drawing.Size(112, 32)
        Me.btnVecerNahoru.TabIndex = 1
        Me.btnVecerNahoru.Text = "Nahoru"
        Me.btnVecerNahoru.ToolTip = "Posune záložku výše"
        '
        'grdPlanVecer
        '
        Me.grdPlanVecer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdPlanVecer.Location = New System.Drawing.Point(6, 6)
        Me.grdPlanVecer.MainView = Me.grdPlanVecerView
        Me.grdPlanVecer.Name = "grdPlanVecer"
        Me.grdPlanVecer.Size = New System.Drawing.Size(717, 432)
        Me.grdPlanVecer.TabIndex = 0
        Me.grdPlanVecer.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdPlanVecerView})
        '
        'grdPlanVecerView
        '
        Me.grdPlanVecerView.GridControl = Me.grdPlanVecer
        Me.grdPlanVecerView.Name = "grdPlanVecerView"
        Me.grdPlanVecerView.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdPlanVecerView.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdPlanVecerView.OptionsCustomization.AllowGroup = False
        Me.grdPlanVecerView.OptionsCustomization.AllowSort = False
        Me.grdPlanVecerView.OptionsView.ShowGroupPanel = False
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'frmOdprac
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(877, 533)
        Me.Controls.Add(Me.tabOdprac)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.pece_ikona
        Me.Name = "frmOdprac"
        Me.ShowInTaskbar = False
        Me.Text = "Směna"
        Me.Controls.SetChildIndex(Me.tabOdprac, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabOdprac, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabOdprac.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.picDoGPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOdGPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumOd.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPracovnik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPlanRano.ResumeLayout(False)
        CType(Me.grdPlanRano, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdPlanRanoView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPlanPoledne.ResumeLayout(False)
        CType(Me.grdPlanPoledne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdPlanPoledneView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPlanVecer.ResumeLayout(False)
        CType(Me.grdPlanVecer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdPlanVecerView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPlanRano, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPlanPoledne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPlanVecer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents tabOdprac As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblPoznamka As System.Windows.Forms.Label
    Friend WithEvents lblDatumDo As System.Windows.Forms.Label
    Friend WithEvents lblNazev As System.Windows.Forms.Label
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtPoznamka As System.Windows.Forms.TextBox
    Friend WithEvents lblPracovnik As System.Windows.Forms.Label
    Friend WithEvents cmbPracovnik As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deDatumOd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents picDoGPS As System.Windows.Forms.PictureBox
    Friend WithEvents picOdGPS As System.Windows.Forms.PictureBox
    Friend WithEvents tabPlanRano As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnRanoDolu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRanoNahoru As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdPlanRano As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdPlanRanoView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bsPlanRano As System.Windows.Forms.BindingSource
    Friend WithEvents tabPlanPoledne As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabPlanVecer As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnPoledneDolu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPoledneNahoru As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdPlanPoledne As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdPlanPoledneView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnVecerDolu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnVecerNahoru As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdPlanVecer As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdPlanVecerView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bsPlanPoledne As System.Windows.Forms.BindingSource
    Friend WithEvents bsPlanVecer As System.Windows.Forms.BindingSource
End Class
