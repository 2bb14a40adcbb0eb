<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKSSPolozka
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
        Me.bsPomuckyZajisteni = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.lblIPPPopis = New System.Windows.Forms.LinkLabel()
        Me.lblIPPRizika = New System.Windows.Forms.LinkLabel()
        Me.linkLabelRizika = New System.Windows.Forms.LinkLabel()
        Me.linkLabelPodpora = New System.Windows.Forms.LinkLabel()
        Me.linkLabelUpravitSeznamRizik = New System.Windows.Forms.LinkLabel()
        Me.linkLabelUpravitSeznamPodpory = New System.Windows.Forms.LinkLabel()
        Me.cmbIntenzita = New System.Windows.Forms.ComboBox()
        Me.cmbZajisti = New System.Windows.Forms.ComboBox()
        Me.cmbUkon = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtDetailPotreba = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtRizika = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtZpusobPodpory = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtKSS = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tabPomucky = New System.Windows.Forms.TabPage()
        Me.linkLabelUpravitSeznamPomucek = New System.Windows.Forms.LinkLabel()
        Me.grdTabulka = New DevExpress.XtraGrid.GridControl()
        Me.bsPomucky = New System.Windows.Forms.BindingSource(Me.components)
        Me.grdTabulkaView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKSSPOLOZKY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAZEV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmbPomucky = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colZAJISTENI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.repZajisteni = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colKSSPOLOZKYKSSPOLOZKY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.deleteColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ToolTipPomucky = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.bsPomuckyZajisteni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.tabPomucky.SuspendLayout()
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPomucky, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPomucky, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repZajisteni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsPomuckyZajisteni
        '
        Me.bsPomuckyZajisteni.DataSource = GetType(PELVALIX.PomuckaZajisteni)
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.KSSPOLOZKY)
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.tabPomucky)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(689, 385)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lblIPPPopis)
        Me.TabPage1.Controls.Add(Me.lblIPPRizika)
        Me.TabPage1.Controls.Add(Me.linkLabelRizika)
        Me.TabPage1.Controls.Add(Me.linkLabelPodpora)
        Me.TabPage1.Controls.Add(Me.linkLabelUpravitSeznamRizik)
        Me.TabPage1.Controls.Add(Me.linkLabelUpravitSeznamPodpory)
        Me.TabPage1.Controls.Add(Me.cmbIntenzita)
        Me.TabPage1.Controls.Add(Me.cmbZajisti)
        Me.TabPage1.Controls.Add(Me.cmbUkon)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.txtDetailPotreba)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.txtRizika)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.txtZpusobPodpory)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.txtKSS)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(681, 357)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Základní údaje"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'lblIPPPopis
        '
        Me.lblIPPPopis.AutoSize = True
        Me.lblIPPPopis.Location = New System.Drawing.Point(327, 99)
        Me.lblIPPPopis.Name = "lblIPPPopis"
        Me.lblIPPPopis.Size = New System.Drawing.Size(100, 15)
        Me.lblIPPPopis.TabIndex = 9
        Me.lblIPPPopis.TabStop = True
        Me.lblIPPPopis.Text = "Načíst popis z IPP"
        '
        'lblIPPRizika
        '
        Me.lblIPPRizika.AutoSize = True
        Me.lblIPPRizika.Location = New System.Drawing.Point(159, 202)
        Me.lblIPPRizika.Name = "lblIPPRizika"
        Me.lblIPPRizika.Size = New System.Drawing.Size(98, 15)
        Me.lblIPPRizika.TabIndex = 13
        Me.lblIPPRizika.TabStop = True
        Me.lblIPPRizika.Text = "Načíst rizika z IPP"
        '
        'linkLabelRizika
        '
        Me.linkLabelRizika.AutoSize = True
        Me.linkLabelRizika.Location = New System.Drawing.Point(52, 202)
        Me.linkLabelRizika.Name = "linkLabelRizika"
        Me.linkLabelRizika.Size = New System.Drawing.Size(112, 15)
        Me.linkLabelRizika.TabIndex = 12
        Me.linkLabelRizika.TabStop = True
        Me.linkLabelRizika.Text = "(vybrat ze seznamu)"
        '
        'linkLabelPodpora
        '
        Me.linkLabelPodpora.AutoSize = True
        Me.linkLabelPodpora.Location = New System.Drawing.Point(220, 99)
        Me.linkLabelPodpora.Name = "linkLabelPodpora"
        Me.linkLabelPodpora.Size = New System.Drawing.Size(112, 15)
        Me.linkLabelPodpora.TabIndex = 8
        Me.linkLabelPodpora.TabStop = True
        Me.linkLabelPodpora.Text = "(vybrat ze seznamu)"
        '
        'linkLabelUpravitSeznamRizik
        '
        Me.linkLabelUpravitSeznamRizik.AutoSize = True
        Me.linkLabelUpravitSeznamRizik.Location = New System.Drawing.Point(563, 202)
        Me.linkLabelUpravitSeznamRizik.Name = "linkLabelUpravitSeznamRizik"
        Me.linkLabelUpravitSeznamRizik.Size = New System.Drawing.Size(112, 15)
        Me.linkLabelUpravitSeznamRizik.TabIndex = 14
        Me.linkLabelUpravitSeznamRizik.TabStop = True
        Me.linkLabelUpravitSeznamRizik.Text = "Upravit seznam rizik"
        '
        'linkLabelUpravitSeznamPodpory
        '
        Me.linkLabelUpravitSeznamPodpory.AutoSize = True
        Me.linkLabelUpravitSeznamPodpory.Location = New System.Drawing.Point(491, 97)
        Me.linkLabelUpravitSeznamPodpory.Name = "linkLabelUpravitSeznamPodpory"
        Me.linkLabelUpravitSeznamPodpory.Size = New System.Drawing.Size(184, 15)
        Me.linkLabelUpravitSeznamPodpory.TabIndex = 6
        Me.linkLabelUpravitSeznamPodpory.TabStop = True
        Me.linkLabelUpravitSeznamPodpory.Text = "Upravit seznam způsobů podpory"
        '
        'cmbIntenzita
        '
        Me.cmbIntenzita.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbIntenzita.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbIntenzita.BackColor = System.Drawing.SystemColors.Window
        Me.cmbIntenzita.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbIntenzita.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIntenzita.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbIntenzita.Location = New System.Drawing.Point(119, 331)
        Me.cmbIntenzita.Name = "cmbIntenzita"
        Me.cmbIntenzita.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbIntenzita.Size = New System.Drawing.Size(243, 23)
        Me.cmbIntenzita.TabIndex = 19
        '
        'cmbZajisti
        '
        Me.cmbZajisti.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbZajisti.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbZajisti.BackColor = System.Drawing.SystemColors.Window
        Me.cmbZajisti.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbZajisti.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbZajisti.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbZajisti.Location = New System.Drawing.Point(119, 305)
        Me.cmbZajisti.Name = "cmbZajisti"
        Me.cmbZajisti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbZajisti.Size = New System.Drawing.Size(243, 23)
        Me.cmbZajisti.TabIndex = 17
        '
        'cmbUkon
        '
        Me.cmbUkon.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUkon.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbUkon.BackColor = System.Drawing.SystemColors.Window
        Me.cmbUkon.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbUkon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUkon.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbUkon.Location = New System.Drawing.Point(119, 59)
        Me.cmbUkon.Name = "cmbUkon"
        Me.cmbUkon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbUkon.Size = New System.Drawing.Size(556, 23)
        Me.cmbUkon.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 62)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 15)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Úkon:"
        '
        'txtDetailPotreba
        '
        Me.txtDetailPotreba.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "POTREBANAZEV", True))
        Me.txtDetailPotreba.Location = New System.Drawing.Point(119, 33)
        Me.txtDetailPotreba.Name = "txtDetailPotreba"
        Me.txtDetailPotreba.ReadOnly = True
        Me.txtDetailPotreba.Size = New System.Drawing.Size(556, 23)
        Me.txtDetailPotreba.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 15)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Detailní potřeba:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 334)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 15)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Intenzita péče:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 308)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 15)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Kdo podporu zajistí:"
        '
        'txtRizika
        '
        Me.txtRizika.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "RIZIKA", True))
        Me.txtRizika.Location = New System.Drawing.Point(119, 218)
        Me.txtRizika.Multiline = True
        Me.txtRizika.Name = "txtRizika"
        Me.txtRizika.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtRizika.Size = New System.Drawing.Size(556, 81)
        Me.txtRizika.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 202)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 15)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Rizika:"
        '
        'txtZpusobPodpory
        '
        Me.txtZpusobPodpory.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "ZPUSOBPODPORY", True))
        Me.txtZpusobPodpory.Location = New System.Drawing.Point(119, 115)
        Me.txtZpusobPodpory.Multiline = True
        Me.txtZpusobPodpory.Name = "txtZpusobPodpory"
        Me.txtZpusobPodpory.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtZpusobPodpory.Size = New System.Drawing.Size(556, 81)
        Me.txtZpusobPodpory.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(208, 15)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Způsob podpory podle přání a potřeb:"
        '
        'txtKSS
        '
        Me.txtKSS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "KSSNAZEV", True))
        Me.txtKSS.Location = New System.Drawing.Point(119, 6)
        Me.txtKSS.Name = "txtKSS"
        Me.txtKSS.ReadOnly = True
        Me.txtKSS.Size = New System.Drawing.Size(556, 23)
        Me.txtKSS.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Karta sociální služby:"
        '
        'tabPomucky
        '
        Me.tabPomucky.Controls.Add(Me.linkLabelUpravitSeznamPomucek)
        Me.tabPomucky.Controls.Add(Me.grdTabulka)
        Me.tabPomucky.Location = New System.Drawing.Point(4, 24)
        Me.tabPomucky.Name = "tabPomucky"
        Me.tabPomucky.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPomucky.Size = New System.Drawing.Size(681, 357)
        Me.tabPomucky.TabIndex = 1
        Me.tabPomucky.Text = "Pomůcky"
        Me.tabPomucky.UseVisualStyleBackColor = True
        '
        'linkLabelUpravitSeznamPomucek
        '
        Me.linkLabelUpravitSeznamPomucek.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.linkLabelUpravitSeznamPomucek.AutoSize = True
        Me.linkLabelUpravitSeznamPomucek.Location = New System.Drawing.Point(548, 343)
        Me.linkLabelUpravitSeznamPomucek.Name = "linkLabelUpravitSeznamPomucek"
        Me.linkLabelUpravitSeznamPomucek.Size = New System.Drawing.Size(141, 15)
        Me.linkLabelUpravitSeznamPomucek.TabIndex = 1
        Me.linkLabelUpravitSeznamPomucek.TabStop = True
        Me.linkLabelUpravitSeznamPomucek.Text = "Upravit seznam pomůcek"
        '
        'grdTabulka
        '
        Me.grdTabulka.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdTabulka.DataSource = Me.bsPomucky
        Me.grdTabulka.Location = New System.Drawing.Point(3, 3)
        Me.grdTabulka.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grdTabulka.MainView = Me.grdTabulkaView
        Me.grdTabulka.Name = "grdTabulka"
        Me.grdTabulka.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cmbPomucky, Me.repZajisteni})
        Me.grdTabulka.Size = New System.Drawing.Size(672, 337)
        Me.grdTabulka.TabIndex = 0
        Me.grdTabulka.ToolTipController = Me.ToolTipPomucky
        Me.grdTabulka.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdTabulkaView})
        '
        'bsPomucky
        '
        Me.bsPomucky.DataMember = "KSSPOLOZKYPOMUCKies"
        Me.bsPomucky.DataSource = Me.bsData
        '
        'grdTabulkaView
        '
        Me.grdTabulkaView.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.grdTabulkaView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colKSSPOLOZKY, Me.colNAZEV, Me.colZAJISTENI, Me.colKSSPOLOZKYKSSPOLOZKY, Me.deleteColumn})
        Me.grdTabulkaView.GridControl = Me.grdTabulka
        Me.grdTabulkaView.Name = "grdTabulkaView"
        Me.grdTabulkaView.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.grdTabulkaView.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.grdTabulkaView.OptionsCustomization.AllowGroup = False
        Me.grdTabulkaView.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdTabulkaView.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.grdTabulkaView.OptionsView.ShowGroupPanel = False
        Me.grdTabulkaView.PaintStyleName = "WindowsXP"
        Me.grdTabulkaView.RowHeight = 22
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        '
        'colKSSPOLOZKY
        '
        Me.colKSSPOLOZKY.FieldName = "KSSPOLOZKY"
        Me.colKSSPOLOZKY.Name = "colKSSPOLOZKY"
        '
        'colNAZEV
        '
        Me.colNAZEV.Caption = "Název pomůcky"
        Me.colNAZEV.ColumnEdit = Me.cmbPomucky
        Me.colNAZEV.FieldName = "NAZEV"
        Me.colNAZEV.Name = "colNAZEV"
        Me.colNAZEV.Visible = True
        Me.colNAZEV.VisibleIndex = 0
        '
        'cmbPomucky
        '
        Me.cmbPomucky.AutoHeight = False
        Me.cmbPomucky.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPomucky.Name = "cmbPomucky"
        '
        'colZAJISTENI
        '
        Me.colZAJISTENI.Caption = "Zajištění"
        Me.colZAJISTENI.ColumnEdit = Me.repZajisteni
        Me.colZAJISTENI.FieldName = "ZAJISTENI"
        Me.colZAJISTENI.Name = "colZAJISTENI"
        Me.colZAJISTENI.Visible = True
        Me.colZAJISTENI.VisibleIndex = 1
        '
        'repZajisteni
        '
        Me.repZajisteni.AutoHeight = False
        Me.repZajisteni.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repZajisteni.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("VALUE", "Zajištění pomůcky", 54, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.repZajisteni.DataSource = Me.bsPomuckyZajisteni
        Me.repZajisteni.DisplayMember = "VALUE"
        Me.repZajisteni.Name = "repZajisteni"
        Me.repZajisteni.NullText = "[vyberte zajištění pomůcky]"
        Me.repZajisteni.ValueMember = "VALUE"
        '
        'colKSSPOLOZKYKSSPOLOZKY
        '
        Me.colKSSPOLOZKYKSSPOLOZKY.FieldName = "KSSPOLOZKYKSSPOLOZKY"
        Me.colKSSPOLOZKYKSSPOLOZKY.Name = "colKSSPOLOZKYKSSPOLOZKY"
        '
        'deleteColumn
        '
        Me.deleteColumn.MaxWidth = 20
        Me.deleteColumn.Name = "deleteColumn"
        Me.deleteColumn.OptionsColumn.AllowEdit = False
        Me.deleteColumn.OptionsColumn.AllowMove = False
        Me.deleteColumn.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.deleteColumn.OptionsColumn.FixedWidth = True
        Me.deleteColumn.ToolTip = "Kliknutím na červený křížek odstraníte pomůcku"
        Me.deleteColumn.Visible = True
        Me.deleteColumn.VisibleIndex = 2
        Me.deleteColumn.Width = 20
        '
        'frmKSSPolozka
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(713, 440)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = My.Resources.tree_ikona
        Me.Name = "frmKSSPolozka"
        Me.Text = "Položka sociální karty"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.bsPomuckyZajisteni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.tabPomucky.ResumeLayout(False)
        Me.tabPomucky.PerformLayout()
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPomucky, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPomucky, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repZajisteni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents txtKSS As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtRizika As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtZpusobPodpory As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDetailPotreba As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents cmbUkon As System.Windows.Forms.ComboBox
    Friend WithEvents tabPomucky As System.Windows.Forms.TabPage
    Friend WithEvents grdTabulka As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdTabulkaView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bsPomucky As System.Windows.Forms.BindingSource
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKSSPOLOZKY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAZEV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZAJISTENI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKSSPOLOZKYKSSPOLOZKY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents deleteColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ToolTipPomucky As DevExpress.Utils.ToolTipController
    Public WithEvents cmbZajisti As System.Windows.Forms.ComboBox
    Public WithEvents cmbIntenzita As System.Windows.Forms.ComboBox
    Friend WithEvents bsPomuckyZajisteni As System.Windows.Forms.BindingSource
    Friend WithEvents linkLabelUpravitSeznamRizik As System.Windows.Forms.LinkLabel
    Friend WithEvents linkLabelUpravitSeznamPodpory As System.Windows.Forms.LinkLabel
    Friend WithEvents linkLabelRizika As System.Windows.Forms.LinkLabel
    Friend WithEvents linkLabelPodpora As System.Windows.Forms.LinkLabel
    Friend WithEvents linkLabelUpravitSeznamPomucek As System.Windows.Forms.LinkLabel
    Friend WithEvents cmbPomucky As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents repZajisteni As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents lblIPPRizika As System.Windows.Forms.LinkLabel
    Friend WithEvents lblIPPPopis As System.Windows.Forms.LinkLabel
End Class
