<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUdalostUser
    Inherits PELVALIX.frmBasicEdit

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUdalostUser))
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.bsOdbery = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsInvolve = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImageCollection = New DevExpress.Utils.ImageCollection(Me.components)
        Me.tabData = New System.Windows.Forms.TabControl()
        Me.tabUdaje = New System.Windows.Forms.TabPage()
        Me.cmbNotifikace = New DevExpress.XtraEditors.LookUpEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbDulezitost = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbSkupina2 = New System.Windows.Forms.ComboBox()
        Me.cmbSkupina1 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.lblZobrazitNejdrive = New System.Windows.Forms.Label()
        Me.txtBody = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPredmetUdalosti = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tabOdber = New System.Windows.Forms.TabPage()
        Me.btnFiltrovat = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOdznacitViditelne = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOznacitViditelne = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOdznacitVse = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOznacitVse = New DevExpress.XtraEditors.SimpleButton()
        Me.grdTabulka = New DevExpress.XtraGrid.GridControl()
        Me.grdTabulkaView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colJMENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVYBRAN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSEVERITY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.repSeverity = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colPRECTENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRECTENO_KDY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabInvolve = New System.Windows.Forms.TabPage()
        Me.btnInvolveOtevrit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInvolvePridatKlienta = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInvolveOdebrat = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInvolvePridatPrac = New DevExpress.XtraEditors.SimpleButton()
        Me.grdInvolve = New DevExpress.XtraGrid.GridControl()
        Me.grdInvolveView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colENTITA_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colENTITA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvolveJmeno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabDokumenty = New System.Windows.Forms.TabPage()
        Me.grdDokumenty = New DevExpress.XtraGrid.GridControl()
        Me.grdDokumentyView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnOtevritDokument = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPridatDokument = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOdstranitDokument = New DevExpress.XtraEditors.SimpleButton()
        Me.btnVlastnostiDokument = New DevExpress.XtraEditors.SimpleButton()
        Me.bsMyOdber = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsOdbery, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsInvolve, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabData.SuspendLayout()
        Me.tabUdaje.SuspendLayout()
        CType(Me.cmbNotifikace.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabOdber.SuspendLayout()
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repSeverity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabInvolve.SuspendLayout()
        CType(Me.grdInvolve, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdInvolveView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDokumenty.SuspendLayout()
        CType(Me.grdDokumenty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDokumentyView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsMyOdber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.MSG_UDALOST)
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'bsOdbery
        '
        '
        'bsInvolve
        '
        Me.bsInvolve.DataMember = "MSG_INVOLVEs"
        Me.bsInvolve.DataSource = Me.bsData
        '
        'ImageCollection
        '
        Me.ImageCollection.ImageStream = CType(resources.GetObject("ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection.Images.SetKeyName(0, "posta16x16.png")
        Me.ImageCollection.Images.SetKeyName(1, "oznameni16x16.png")
        Me.ImageCollection.Images.SetKeyName(2, "stop16x16.png")
        Me.ImageCollection.Images.SetKeyName(3, "glasses")
        '
        'tabData
        '
        Me.tabData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabData.Controls.Add(Me.tabUdaje)
        Me.tabData.Controls.Add(Me.tabOdber)
        Me.tabData.Controls.Add(Me.tabInvolve)
        Me.tabData.Controls.Add(Me.tabDokumenty)
        Me.tabData.Location = New System.Drawing.Point(14, 14)
        Me.tabData.Name = "tabData"
        Me.tabData.SelectedIndex = 0
        Me.tabData.Size = New System.Drawing.Size(602, 370)
        Me.tabData.TabIndex = 0
        '
        'tabUdaje
        '
        Me.tabUdaje.Controls.Add(Me.cmbNotifikace)
        Me.tabUdaje.Controls.Add(Me.Label3)
        Me.tabUdaje.Controls.Add(Me.btnExport)
        Me.tabUdaje.Controls.Add(Me.cmbDulezitost)
        Me.tabUdaje.Controls.Add(Me.Label5)
        Me.tabUdaje.Controls.Add(Me.cmbSkupina2)
        Me.tabUdaje.Controls.Add(Me.cmbSkupina1)
        Me.tabUdaje.Controls.Add(Me.Label4)
        Me.tabUdaje.Controls.Add(Me.DateEdit1)
        Me.tabUdaje.Controls.Add(Me.lblZobrazitNejdrive)
        Me.tabUdaje.Controls.Add(Me.txtBody)
        Me.tabUdaje.Controls.Add(Me.Label2)
        Me.tabUdaje.Controls.Add(Me.txtPredmetUdalosti)
        Me.tabUdaje.Controls.Add(Me.Label1)
        Me.tabUdaje.Location = New System.Drawing.Point(4, 24)
        Me.tabUdaje.Name = "tabUdaje"
        Me.tabUdaje.Padding = New System.Windows.Forms.Padding(3)
        Me.tabUdaje.Size = New System.Drawing.Size(594, 342)
        Me.tabUdaje.TabIndex = 0
        Me.tabUdaje.Text = "Základní údaje"
        Me.tabUdaje.UseVisualStyleBackColor = True
        '
        'cmbNotifikace
        '
        Me.cmbNotifikace.Location = New System.Drawing.Point(415, 38)
        Me.cmbNotifikace.Name = "cmbNotifikace"
        Me.cmbNotifikace.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbNotifikace.Properties.NullText = ""
        Me.cmbNotifikace.Properties.PopupFormMinSize = New System.Drawing.Size(0, 220)
        Me.cmbNotifikace.Size = New System.Drawing.Size(170, 20)
        Me.cmbNotifikace.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(330, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Připomenutí:"
        '
        'btnExport
        '
        Me.btnExport.Appearance.Options.UseTextOptions = True
        Me.btnExport.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnExport.Image = My.Resources.kalendar16x16
        Me.btnExport.Location = New System.Drawing.Point(7, 301)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(138, 32)
        Me.btnExport.TabIndex = 13
        Me.btnExport.Text = "Export..."
        Me.btnExport.ToolTip = "Export událostí do formátu iCal"
        '
        'cmbDulezitost
        '
        Me.cmbDulezitost.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDulezitost.FormattingEnabled = True
        Me.cmbDulezitost.Location = New System.Drawing.Point(152, 37)
        Me.cmbDulezitost.Name = "cmbDulezitost"
        Me.cmbDulezitost.Size = New System.Drawing.Size(170, 23)
        Me.cmbDulezitost.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 15)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Důležitost:"
        '
        'cmbSkupina2
        '
        Me.cmbSkupina2.FormattingEnabled = True
        Me.cmbSkupina2.Location = New System.Drawing.Point(329, 68)
        Me.cmbSkupina2.Name = "cmbSkupina2"
        Me.cmbSkupina2.Size = New System.Drawing.Size(170, 23)
        Me.cmbSkupina2.TabIndex = 8
        '
        'cmbSkupina1
        '
        Me.cmbSkupina1.FormattingEnabled = True
        Me.cmbSkupina1.Location = New System.Drawing.Point(152, 68)
        Me.cmbSkupina1.Name = "cmbSkupina1"
        Me.cmbSkupina1.Size = New System.Drawing.Size(170, 23)
        Me.cmbSkupina1.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 15)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Skupiny:"
        '
        'DateEdit1
        '
        Me.DateEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "DATUM_UDALOSTI", True))
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(152, 7)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.DisplayFormat.FormatString = "g"
        Me.DateEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Properties.Mask.EditMask = "g"
        Me.DateEdit1.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit1.Properties.VistaEditTime = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit1.Properties.VistaTimeProperties.DisplayFormat.FormatString = "t"
        Me.DateEdit1.Properties.VistaTimeProperties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Size = New System.Drawing.Size(170, 20)
        Me.DateEdit1.TabIndex = 1
        '
        'lblZobrazitNejdrive
        '
        Me.lblZobrazitNejdrive.AutoSize = True
        Me.lblZobrazitNejdrive.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZobrazitNejdrive.Location = New System.Drawing.Point(7, 10)
        Me.lblZobrazitNejdrive.Name = "lblZobrazitNejdrive"
        Me.lblZobrazitNejdrive.Size = New System.Drawing.Size(77, 15)
        Me.lblZobrazitNejdrive.TabIndex = 0
        Me.lblZobrazitNejdrive.Text = "Datum a čas:"
        '
        'txtBody
        '
        Me.txtBody.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "BODY", True))
        Me.txtBody.Location = New System.Drawing.Point(152, 130)
        Me.txtBody.Multiline = True
        Me.txtBody.Name = "txtBody"
        Me.txtBody.Size = New System.Drawing.Size(394, 201)
        Me.txtBody.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 134)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 15)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Zpráva:"
        '
        'txtPredmetUdalosti
        '
        Me.txtPredmetUdalosti.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "PREDMET", True))
        Me.txtPredmetUdalosti.Location = New System.Drawing.Point(152, 99)
        Me.txtPredmetUdalosti.Name = "txtPredmetUdalosti"
        Me.txtPredmetUdalosti.Size = New System.Drawing.Size(394, 23)
        Me.txtPredmetUdalosti.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 15)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Předmět:"
        '
        'tabOdber
        '
        Me.tabOdber.Controls.Add(Me.btnFiltrovat)
        Me.tabOdber.Controls.Add(Me.btnOdznacitViditelne)
        Me.tabOdber.Controls.Add(Me.btnOznacitViditelne)
        Me.tabOdber.Controls.Add(Me.btnOdznacitVse)
        Me.tabOdber.Controls.Add(Me.btnOznacitVse)
        Me.tabOdber.Controls.Add(Me.grdTabulka)
        Me.tabOdber.Location = New System.Drawing.Point(4, 24)
        Me.tabOdber.Name = "tabOdber"
        Me.tabOdber.Padding = New System.Windows.Forms.Padding(3)
        Me.tabOdber.Size = New System.Drawing.Size(594, 342)
        Me.tabOdber.TabIndex = 1
        Me.tabOdber.Text = "Komu"
        Me.tabOdber.UseVisualStyleBackColor = True
        '
        'btnFiltrovat
        '
        Me.btnFiltrovat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFiltrovat.Appearance.Options.UseTextOptions = True
        Me.btnFiltrovat.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnFiltrovat.Image = My.Resources.filtr16x16
        Me.btnFiltrovat.Location = New System.Drawing.Point(455, 7)
        Me.btnFiltrovat.Name = "btnFiltrovat"
        Me.btnFiltrovat.Size = New System.Drawing.Size(131, 32)
        Me.btnFiltrovat.TabIndex = 1
        Me.btnFiltrovat.Text = "&Filtrovat"
        '
        'btnOdznacitViditelne
        '
        Me.btnOdznacitViditelne.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOdznacitViditelne.Appearance.Options.UseTextOptions = True
        Me.btnOdznacitViditelne.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnOdznacitViditelne.Image = My.Resources.odznacit16x16
        Me.btnOdznacitViditelne.Location = New System.Drawing.Point(455, 164)
        Me.btnOdznacitViditelne.Name = "btnOdznacitViditelne"
        Me.btnOdznacitViditelne.Size = New System.Drawing.Size(131, 32)
        Me.btnOdznacitViditelne.TabIndex = 5
        Me.btnOdznacitViditelne.Text = "Odznačit viditelné"
        '
        'btnOznacitViditelne
        '
        Me.btnOznacitViditelne.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOznacitViditelne.Appearance.Options.UseTextOptions = True
        Me.btnOznacitViditelne.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnOznacitViditelne.Image = My.Resources.oznacit16x16
        Me.btnOznacitViditelne.Location = New System.Drawing.Point(455, 85)
        Me.btnOznacitViditelne.Name = "btnOznacitViditelne"
        Me.btnOznacitViditelne.Size = New System.Drawing.Size(131, 32)
        Me.btnOznacitViditelne.TabIndex = 3
        Me.btnOznacitViditelne.Text = "Označit viditelné"
        '
        'btnOdznacitVse
        '
        Me.btnOdznacitVse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOdznacitVse.Appearance.Options.UseTextOptions = True
        Me.btnOdznacitVse.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnOdznacitVse.Image = My.Resources.odznacit16x16
        Me.btnOdznacitVse.Location = New System.Drawing.Point(455, 125)
        Me.btnOdznacitVse.Name = "btnOdznacitVse"
        Me.btnOdznacitVse.Size = New System.Drawing.Size(131, 32)
        Me.btnOdznacitVse.TabIndex = 4
        Me.btnOdznacitVse.Text = "Odznačit vše"
        '
        'btnOznacitVse
        '
        Me.btnOznacitVse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOznacitVse.Appearance.Options.UseTextOptions = True
        Me.btnOznacitVse.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnOznacitVse.Image = My.Resources.oznacit16x16
        Me.btnOznacitVse.Location = New System.Drawing.Point(455, 46)
        Me.btnOznacitVse.Name = "btnOznacitVse"
        Me.btnOznacitVse.Size = New System.Drawing.Size(131, 32)
        Me.btnOznacitVse.TabIndex = 2
        Me.btnOznacitVse.Text = "Označit &vše"
        '
        'grdTabulka
        '
        Me.grdTabulka.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdTabulka.DataSource = Me.bsOdbery
        Me.grdTabulka.Location = New System.Drawing.Point(3, 3)
        Me.grdTabulka.MainView = Me.grdTabulkaView
        Me.grdTabulka.Name = "grdTabulka"
        Me.grdTabulka.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.repSeverity})
        Me.grdTabulka.Size = New System.Drawing.Size(444, 333)
        Me.grdTabulka.TabIndex = 0
        Me.grdTabulka.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdTabulkaView})
        '
        'grdTabulkaView
        '
        Me.grdTabulkaView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colJMENO, Me.colVYBRAN, Me.colSEVERITY, Me.colPRECTENO, Me.colPRECTENO_KDY})
        Me.grdTabulkaView.GridControl = Me.grdTabulka
        Me.grdTabulkaView.Images = Me.ImageCollection
        Me.grdTabulkaView.Name = "grdTabulkaView"
        Me.grdTabulkaView.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdTabulkaView.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdTabulkaView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colJMENO, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colJMENO
        '
        Me.colJMENO.Caption = "Uživatel"
        Me.colJMENO.FieldName = "JMENO"
        Me.colJMENO.Name = "colJMENO"
        Me.colJMENO.OptionsColumn.AllowEdit = False
        Me.colJMENO.ToolTip = "Jméno uživatele"
        Me.colJMENO.Visible = True
        Me.colJMENO.VisibleIndex = 1
        Me.colJMENO.Width = 200
        '
        'colVYBRAN
        '
        Me.colVYBRAN.Caption = " "
        Me.colVYBRAN.FieldName = "VYBRAN"
        Me.colVYBRAN.MaxWidth = 20
        Me.colVYBRAN.Name = "colVYBRAN"
        Me.colVYBRAN.Visible = True
        Me.colVYBRAN.VisibleIndex = 0
        Me.colVYBRAN.Width = 20
        '
        'colSEVERITY
        '
        Me.colSEVERITY.Caption = "Upozornění"
        Me.colSEVERITY.ColumnEdit = Me.repSeverity
        Me.colSEVERITY.FieldName = "SEVERITY"
        Me.colSEVERITY.MinWidth = 80
        Me.colSEVERITY.Name = "colSEVERITY"
        Me.colSEVERITY.ToolTip = "Stupeň upozornění uživatele"
        Me.colSEVERITY.Visible = True
        Me.colSEVERITY.VisibleIndex = 2
        Me.colSEVERITY.Width = 80
        '
        'repSeverity
        '
        Me.repSeverity.AutoHeight = False
        Me.repSeverity.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repSeverity.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("standardní", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("oznámení", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("blokující", 2, 2)})
        Me.repSeverity.Name = "repSeverity"
        Me.repSeverity.SmallImages = Me.ImageCollection
        '
        'colPRECTENO
        '
        Me.colPRECTENO.Caption = "Přečteno"
        Me.colPRECTENO.FieldName = "PRECTENO"
        Me.colPRECTENO.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.colPRECTENO.ImageIndex = 3
        Me.colPRECTENO.MaxWidth = 25
        Me.colPRECTENO.MinWidth = 25
        Me.colPRECTENO.Name = "colPRECTENO"
        Me.colPRECTENO.OptionsColumn.AllowEdit = False
        Me.colPRECTENO.OptionsColumn.AllowMove = False
        Me.colPRECTENO.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colPRECTENO.OptionsColumn.ShowCaption = False
        Me.colPRECTENO.OptionsFilter.AllowFilter = False
        Me.colPRECTENO.ToolTip = "Přečetl uživatel událost"
        Me.colPRECTENO.Visible = True
        Me.colPRECTENO.VisibleIndex = 3
        Me.colPRECTENO.Width = 25
        '
        'colPRECTENO_KDY
        '
        Me.colPRECTENO_KDY.Caption = "Kdy"
        Me.colPRECTENO_KDY.DisplayFormat.FormatString = "g"
        Me.colPRECTENO_KDY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPRECTENO_KDY.FieldName = "PRECTENO_KDY"
        Me.colPRECTENO_KDY.MinWidth = 95
        Me.colPRECTENO_KDY.Name = "colPRECTENO_KDY"
        Me.colPRECTENO_KDY.OptionsColumn.AllowEdit = False
        Me.colPRECTENO_KDY.OptionsColumn.AllowMove = False
        Me.colPRECTENO_KDY.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colPRECTENO_KDY.OptionsFilter.AllowFilter = False
        Me.colPRECTENO_KDY.ToolTip = "Kdy přečteno"
        Me.colPRECTENO_KDY.Visible = True
        Me.colPRECTENO_KDY.VisibleIndex = 4
        Me.colPRECTENO_KDY.Width = 100
        '
        'tabInvolve
        '
        Me.tabInvolve.Controls.Add(Me.btnInvolveOtevrit)
        Me.tabInvolve.Controls.Add(Me.btnInvolvePridatKlienta)
        Me.tabInvolve.Controls.Add(Me.btnInvolveOdebrat)
        Me.tabInvolve.Controls.Add(Me.btnInvolvePridatPrac)
        Me.tabInvolve.Controls.Add(Me.grdInvolve)
        Me.tabInvolve.Location = New System.Drawing.Point(4, 24)
        Me.tabInvolve.Name = "tabInvolve"
        Me.tabInvolve.Padding = New System.Windows.Forms.Padding(3)
        Me.tabInvolve.Size = New System.Drawing.Size(594, 342)
        Me.tabInvolve.TabIndex = 2
        Me.tabInvolve.Text = "Týká se"
        Me.tabInvolve.UseVisualStyleBackColor = True
        '
        'btnInvolveOtevrit
        '
        Me.btnInvolveOtevrit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInvolveOtevrit.Appearance.Options.UseTextOptions = True
        Me.btnInvolveOtevrit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnInvolveOtevrit.Image = My.Resources.open16x16
        Me.btnInvolveOtevrit.Location = New System.Drawing.Point(455, 85)
        Me.btnInvolveOtevrit.Name = "btnInvolveOtevrit"
        Me.btnInvolveOtevrit.Size = New System.Drawing.Size(131, 32)
        Me.btnInvolveOtevrit.TabIndex = 3
        Me.btnInvolveOtevrit.Text = "Otevřít"
        Me.btnInvolveOtevrit.ToolTip = "Otevřít kartu klienta nebo pracovníka"
        '
        'btnInvolvePridatKlienta
        '
        Me.btnInvolvePridatKlienta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInvolvePridatKlienta.Appearance.Options.UseTextOptions = True
        Me.btnInvolvePridatKlienta.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnInvolvePridatKlienta.Image = My.Resources.klienti16x16
        Me.btnInvolvePridatKlienta.Location = New System.Drawing.Point(455, 7)
        Me.btnInvolvePridatKlienta.Name = "btnInvolvePridatKlienta"
        Me.btnInvolvePridatKlienta.Size = New System.Drawing.Size(131, 32)
        Me.btnInvolvePridatKlienta.TabIndex = 1
        Me.btnInvolvePridatKlienta.Text = "Přidat klienta"
        '
        'btnInvolveOdebrat
        '
        Me.btnInvolveOdebrat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInvolveOdebrat.Appearance.Options.UseTextOptions = True
        Me.btnInvolveOdebrat.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnInvolveOdebrat.Image = My.Resources.odznacit16x16
        Me.btnInvolveOdebrat.Location = New System.Drawing.Point(455, 125)
        Me.btnInvolveOdebrat.Name = "btnInvolveOdebrat"
        Me.btnInvolveOdebrat.Size = New System.Drawing.Size(131, 32)
        Me.btnInvolveOdebrat.TabIndex = 4
        Me.btnInvolveOdebrat.Text = "Odebrat"
        '
        'btnInvolvePridatPrac
        '
        Me.btnInvolvePridatPrac.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInvolvePridatPrac.Appearance.Options.UseTextOptions = True
        Me.btnInvolvePridatPrac.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnInvolvePridatPrac.Image = My.Resources.pracovnik16x16
        Me.btnInvolvePridatPrac.Location = New System.Drawing.Point(455, 46)
        Me.btnInvolvePridatPrac.Name = "btnInvolvePridatPrac"
        Me.btnInvolvePridatPrac.Size = New System.Drawing.Size(131, 32)
        Me.btnInvolvePridatPrac.TabIndex = 2
        Me.btnInvolvePridatPrac.Text = "Přidat pracovníka"
        '
        'grdInvolve
        '
        Me.grdInvolve.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdInvolve.DataSource = Me.bsInvolve
        Me.grdInvolve.Location = New System.Drawing.Point(3, 3)
        Me.grdInvolve.MainView = Me.grdInvolveView
        Me.grdInvolve.Name = "grdInvolve"
        Me.grdInvolve.Size = New System.Drawing.Size(444, 333)
        Me.grdInvolve.TabIndex = 0
        Me.grdInvolve.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdInvolveView})
        '
        'grdInvolveView
        '
        Me.grdInvolveView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID1, Me.colENTITA_ID, Me.colENTITA, Me.colInvolveJmeno})
        Me.grdInvolveView.GridControl = Me.grdInvolve
        Me.grdInvolveView.GroupCount = 1
        Me.grdInvolveView.Name = "grdInvolveView"
        Me.grdInvolveView.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdInvolveView.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdInvolveView.OptionsBehavior.Editable = False
        Me.grdInvolveView.OptionsCustomization.AllowGroup = False
        Me.grdInvolveView.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdInvolveView.OptionsView.ShowGroupPanel = False
        Me.grdInvolveView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colENTITA, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colInvolveJmeno, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colID1
        '
        Me.colID1.FieldName = "ID"
        Me.colID1.Name = "colID1"
        '
        'colENTITA_ID
        '
        Me.colENTITA_ID.FieldName = "ENTITA_ID"
        Me.colENTITA_ID.Name = "colENTITA_ID"
        '
        'colENTITA
        '
        Me.colENTITA.Caption = "Skupina"
        Me.colENTITA.FieldName = "ENTITA"
        Me.colENTITA.Name = "colENTITA"
        Me.colENTITA.Visible = True
        Me.colENTITA.VisibleIndex = 0
        '
        'colInvolveJmeno
        '
        Me.colInvolveJmeno.Caption = "Týká se"
        Me.colInvolveJmeno.Name = "colInvolveJmeno"
        Me.colInvolveJmeno.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colInvolveJmeno.ToolTip = "Jméno koho se to týká"
        Me.colInvolveJmeno.Visible = True
        Me.colInvolveJmeno.VisibleIndex = 0
        '
        'tabDokumenty
        '
        Me.tabDokumenty.Controls.Add(Me.grdDokumenty)
        Me.tabDokumenty.Controls.Add(Me.btnOtevritDokument)
        Me.tabDokumenty.Controls.Add(Me.btnPridatDokument)
        Me.tabDokumenty.Controls.Add(Me.btnOdstranitDokument)
        Me.tabDokumenty.Controls.Add(Me.btnVlastnostiDokument)
        Me.tabDokumenty.Location = New System.Drawing.Point(4, 24)
        Me.tabDokumenty.Name = "tabDokumenty"
        Me.tabDokumenty.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDokumenty.Size = New System.Drawing.Size(594, 342)
        Me.tabDokumenty.TabIndex = 3
        Me.tabDokumenty.Text = "Dokumenty"
        Me.tabDokumenty.UseVisualStyleBackColor = True
        '
        'grdDokumenty
        '
        Me.grdDokumenty.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDokumenty.Location = New System.Drawing.Point(3, 5)
        Me.grdDokumenty.MainView = Me.grdDokumentyView
        Me.grdDokumenty.Name = "grdDokumenty"
        Me.grdDokumenty.Size = New System.Drawing.Size(444, 332)
        Me.grdDokumenty.TabIndex = 0
        Me.grdDokumenty.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdDokumentyView})
        '
        'grdDokumentyView
        '
        Me.grdDokumentyView.GridControl = Me.grdDokumenty
        Me.grdDokumentyView.Name = "grdDokumentyView"
        Me.grdDokumentyView.OptionsBehavior.Editable = False
        Me.grdDokumentyView.OptionsBehavior.ReadOnly = True
        Me.grdDokumentyView.OptionsSelection.MultiSelect = True
        '
        'btnOtevritDokument
        '
        Me.btnOtevritDokument.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtevritDokument.Appearance.Options.UseTextOptions = True
        Me.btnOtevritDokument.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnOtevritDokument.Image = My.Resources.ok16x16
        Me.btnOtevritDokument.Location = New System.Drawing.Point(455, 85)
        Me.btnOtevritDokument.Name = "btnOtevritDokument"
        Me.btnOtevritDokument.Size = New System.Drawing.Size(131, 32)
        Me.btnOtevritDokument.TabIndex = 3
        Me.btnOtevritDokument.Text = "Otevřít"
        Me.btnOtevritDokument.ToolTip = "Otevřít dokument"
        '
        'btnPridatDokument
        '
        Me.btnPridatDokument.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPridatDokument.Appearance.Options.UseTextOptions = True
        Me.btnPridatDokument.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnPridatDokument.Image = My.Resources.autoupdate16x16
        Me.btnPridatDokument.Location = New System.Drawing.Point(455, 7)
        Me.btnPridatDokument.Name = "btnPridatDokument"
        Me.btnPridatDokument.Size = New System.Drawing.Size(131, 32)
        Me.btnPridatDokument.TabIndex = 1
        Me.btnPridatDokument.Text = "Přidat..."
        Me.btnPridatDokument.ToolTip = "Přidat dokument z počítače"
        '
        'btnOdstranitDokument
        '
        Me.btnOdstranitDokument.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOdstranitDokument.Appearance.Options.UseTextOptions = True
        Me.btnOdstranitDokument.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnOdstranitDokument.Image = My.Resources.delete16x16
        Me.btnOdstranitDokument.Location = New System.Drawing.Point(455, 125)
        Me.btnOdstranitDokument.Name = "btnOdstranitDokument"
        Me.btnOdstranitDokument.Size = New System.Drawing.Size(131, 32)
        Me.btnOdstranitDokument.TabIndex = 4
        Me.btnOdstranitDokument.Text = "Odstranit"
        Me.btnOdstranitDokument.ToolTip = "Odstranit dokument"
        '
        'btnVlastnostiDokument
        '
        Me.btnVlastnostiDokument.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVlastnostiDokument.Appearance.Options.UseTextOptions = True
        Me.btnVlastnostiDokument.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnVlastnostiDokument.Image = My.Resources.open16x16
        Me.btnVlastnostiDokument.Location = New System.Drawing.Point(455, 46)
        Me.btnVlastnostiDokument.Name = "btnVlastnostiDokument"
        Me.btnVlastnostiDokument.Size = New System.Drawing.Size(131, 32)
        Me.btnVlastnostiDokument.TabIndex = 2
        Me.btnVlastnostiDokument.Text = "Vlastnosti..."
        Me.btnVlastnostiDokument.ToolTip = "Vlastnosti dokumentu"
        '
        'bsMyOdber
        '
        Me.bsMyOdber.DataSource = GetType(PELVALIX.msgUzivatelOdber)
        '
        'frmUdalostUser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(630, 434)
        Me.Controls.Add(Me.tabData)
        Me.Name = "frmUdalostUser"
        Me.Text = "Uživatelská událost"
        Me.Controls.SetChildIndex(Me.tabData, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsOdbery, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsInvolve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabData.ResumeLayout(False)
        Me.tabUdaje.ResumeLayout(False)
        Me.tabUdaje.PerformLayout()
        CType(Me.cmbNotifikace.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabOdber.ResumeLayout(False)
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repSeverity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabInvolve.ResumeLayout(False)
        CType(Me.grdInvolve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdInvolveView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDokumenty.ResumeLayout(False)
        CType(Me.grdDokumenty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDokumentyView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsMyOdber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents bsOdbery As System.Windows.Forms.BindingSource
    Friend WithEvents bsInvolve As System.Windows.Forms.BindingSource
    Friend WithEvents ImageCollection As DevExpress.Utils.ImageCollection
    Friend WithEvents tabData As System.Windows.Forms.TabControl
    Friend WithEvents tabUdaje As System.Windows.Forms.TabPage
    Friend WithEvents cmbDulezitost As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbSkupina2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSkupina1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblZobrazitNejdrive As System.Windows.Forms.Label
    Friend WithEvents txtBody As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPredmetUdalosti As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tabOdber As System.Windows.Forms.TabPage
    Friend WithEvents btnFiltrovat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOdznacitViditelne As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOznacitViditelne As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOdznacitVse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOznacitVse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdTabulka As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdTabulkaView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colJMENO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVYBRAN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSEVERITY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents repSeverity As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colPRECTENO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRECTENO_KDY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tabInvolve As System.Windows.Forms.TabPage
    Friend WithEvents btnInvolveOtevrit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInvolvePridatKlienta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInvolveOdebrat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInvolvePridatPrac As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdInvolve As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdInvolveView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colENTITA_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colENTITA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInvolveJmeno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tabDokumenty As System.Windows.Forms.TabPage
    Friend WithEvents grdDokumenty As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdDokumentyView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnOtevritDokument As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPridatDokument As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOdstranitDokument As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnVlastnostiDokument As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbNotifikace As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents bsMyOdber As System.Windows.Forms.BindingSource
End Class
