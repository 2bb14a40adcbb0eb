<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKSS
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
        Dim StyleFormatCondition1 As DevExpress.XtraTreeList.StyleFormatConditions.StyleFormatCondition = New DevExpress.XtraTreeList.StyleFormatConditions.StyleFormatCondition()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKSS))
        Me.columnDetailuPouzito = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.lblZobrazitAktualniIPP = New System.Windows.Forms.LinkLabel()
        Me.SplitContainer = New System.Windows.Forms.SplitContainer()
        Me.TreeList = New DevExpress.XtraTreeList.TreeList()
        Me.columnTema = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.columnID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.columnTyp = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.columnDetailCelkem = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.ImagesTree = New DevExpress.Utils.ImageCollection(Me.components)
        Me.grdTabulka = New DevExpress.XtraGrid.GridControl()
        Me.grdTabulkaView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.panRight = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmdOdstranit = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOtevrit = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdNovy = New DevExpress.XtraEditors.SimpleButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtKlient = New System.Windows.Forms.TextBox()
        Me.tabPokyny = New System.Windows.Forms.TabPage()
        Me.txtZakladniPokyny = New System.Windows.Forms.TextBox()
        Me.tabPrani = New System.Windows.Forms.TabPage()
        Me.txtZakladniPrani = New System.Windows.Forms.TextBox()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer.Panel1.SuspendLayout()
        Me.SplitContainer.Panel2.SuspendLayout()
        Me.SplitContainer.SuspendLayout()
        CType(Me.TreeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagesTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panRight.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPokyny.SuspendLayout()
        Me.tabPrani.SuspendLayout()
        Me.SuspendLayout()
        '
        'columnDetailuPouzito
        '
        Me.columnDetailuPouzito.Caption = "Detailů"
        Me.columnDetailuPouzito.FieldName = "DetailuPouzito"
        Me.columnDetailuPouzito.Name = "columnDetailuPouzito"
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.KSS)
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'deDatum
        '
        Me.deDatum.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "DATUM", True))
        Me.deDatum.EditValue = Nothing
        Me.deDatum.Location = New System.Drawing.Point(53, 12)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deDatum.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.deDatum.Properties.Appearance.Options.UseFont = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Size = New System.Drawing.Size(106, 22)
        Me.deDatum.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(165, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Klient:"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.tabPokyny)
        Me.TabControl1.Controls.Add(Me.tabPrani)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(956, 434)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lblZobrazitAktualniIPP)
        Me.TabPage1.Controls.Add(Me.SplitContainer)
        Me.TabPage1.Controls.Add(Me.panRight)
        Me.TabPage1.Controls.Add(Me.cmdOdstranit)
        Me.TabPage1.Controls.Add(Me.cmdOtevrit)
        Me.TabPage1.Controls.Add(Me.cmdNovy)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.txtKlient)
        Me.TabPage1.Controls.Add(Me.deDatum)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(948, 406)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Základní údaje"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'lblZobrazitAktualniIPP
        '
        Me.lblZobrazitAktualniIPP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblZobrazitAktualniIPP.AutoSize = True
        Me.lblZobrazitAktualniIPP.Location = New System.Drawing.Point(822, 137)
        Me.lblZobrazitAktualniIPP.Name = "lblZobrazitAktualniIPP"
        Me.lblZobrazitAktualniIPP.Size = New System.Drawing.Size(115, 15)
        Me.lblZobrazitAktualniIPP.TabIndex = 20
        Me.lblZobrazitAktualniIPP.TabStop = True
        Me.lblZobrazitAktualniIPP.Text = "Zobrazit aktuální IPP"
        '
        'SplitContainer
        '
        Me.SplitContainer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer.Location = New System.Drawing.Point(6, 38)
        Me.SplitContainer.Name = "SplitContainer"
        '
        'SplitContainer.Panel1
        '
        Me.SplitContainer.Panel1.Controls.Add(Me.TreeList)
        '
        'SplitContainer.Panel2
        '
        Me.SplitContainer.Panel2.Controls.Add(Me.grdTabulka)
        Me.SplitContainer.Size = New System.Drawing.Size(813, 364)
        Me.SplitContainer.SplitterDistance = 260
        Me.SplitContainer.TabIndex = 4
        '
        'TreeList
        '
        Me.TreeList.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.columnTema, Me.columnID, Me.columnTyp, Me.columnDetailuPouzito, Me.columnDetailCelkem})
        Me.TreeList.Dock = System.Windows.Forms.DockStyle.Fill
        StyleFormatCondition1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        StyleFormatCondition1.Appearance.Options.UseFont = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        StyleFormatCondition1.Expression = "[DetailuPouzito] > 0"
        Me.TreeList.FormatConditions.AddRange(New DevExpress.XtraTreeList.StyleFormatConditions.StyleFormatCondition() {StyleFormatCondition1})
        Me.TreeList.Location = New System.Drawing.Point(0, 0)
        Me.TreeList.Name = "TreeList"
        Me.TreeList.OptionsBehavior.Editable = False
        Me.TreeList.OptionsView.ShowHorzLines = False
        Me.TreeList.OptionsView.ShowVertLines = False
        Me.TreeList.Size = New System.Drawing.Size(260, 364)
        Me.TreeList.StateImageList = Me.ImagesTree
        Me.TreeList.TabIndex = 0
        '
        'columnTema
        '
        Me.columnTema.Caption = "Téma"
        Me.columnTema.FieldName = "NAZEV"
        Me.columnTema.MinWidth = 33
        Me.columnTema.Name = "columnTema"
        Me.columnTema.Visible = True
        Me.columnTema.VisibleIndex = 0
        '
        'columnID
        '
        Me.columnID.Caption = "ID"
        Me.columnID.FieldName = "ID"
        Me.columnID.Name = "columnID"
        '
        'columnTyp
        '
        Me.columnTyp.Caption = "Typ"
        Me.columnTyp.FieldName = "TYP"
        Me.columnTyp.Name = "columnTyp"
        '
        'columnDetailCelkem
        '
        Me.columnDetailCelkem.Caption = "Celkem"
        Me.columnDetailCelkem.FieldName = "DetailuCelkem"
        Me.columnDetailCelkem.Name = "columnDetailCelkem"
        '
        'ImagesTree
        '
        Me.ImagesTree.ImageStream = CType(resources.GetObject("ImagesTree.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImagesTree.Images.SetKeyName(0, "slozka_modra")
        Me.ImagesTree.Images.SetKeyName(1, "slozka_gold")
        Me.ImagesTree.Images.SetKeyName(2, "plugin")
        Me.ImagesTree.Images.SetKeyName(3, "slozka_zelena")
        Me.ImagesTree.InsertImage(My.Resources.Resources.plugin_zluty16x16, "plugin_zluty", GetType(My.Resources.Resources), 4)
        Me.ImagesTree.Images.SetKeyName(4, "plugin_zluty")
        '
        'grdTabulka
        '
        Me.grdTabulka.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdTabulka.Location = New System.Drawing.Point(0, 0)
        Me.grdTabulka.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grdTabulka.MainView = Me.grdTabulkaView
        Me.grdTabulka.Name = "grdTabulka"
        Me.grdTabulka.Size = New System.Drawing.Size(549, 364)
        Me.grdTabulka.TabIndex = 0
        Me.grdTabulka.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdTabulkaView})
        '
        'grdTabulkaView
        '
        Me.grdTabulkaView.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.grdTabulkaView.GridControl = Me.grdTabulka
        Me.grdTabulkaView.Name = "grdTabulkaView"
        Me.grdTabulkaView.OptionsBehavior.Editable = False
        Me.grdTabulkaView.OptionsBehavior.ReadOnly = True
        Me.grdTabulkaView.OptionsCustomization.AllowGroup = False
        Me.grdTabulkaView.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdTabulkaView.OptionsView.ShowGroupPanel = False
        Me.grdTabulkaView.PaintStyleName = "WindowsXP"
        Me.grdTabulkaView.RowHeight = 22
        '
        'panRight
        '
        Me.panRight.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panRight.Controls.Add(Me.Label3)
        Me.panRight.Controls.Add(Me.PictureBox1)
        Me.panRight.Location = New System.Drawing.Point(825, 153)
        Me.panRight.Name = "panRight"
        Me.panRight.Size = New System.Drawing.Size(117, 249)
        Me.panRight.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(3, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 44)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Vyberte z levého panelu název potřeby"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.plugin32x32
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'cmdOdstranit
        '
        Me.cmdOdstranit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOdstranit.Appearance.Options.UseTextOptions = True
        Me.cmdOdstranit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdOdstranit.Image = My.Resources.Resources.delete16x16
        Me.cmdOdstranit.Location = New System.Drawing.Point(825, 106)
        Me.cmdOdstranit.Name = "cmdOdstranit"
        Me.cmdOdstranit.Size = New System.Drawing.Size(117, 28)
        Me.cmdOdstranit.TabIndex = 7
        Me.cmdOdstranit.Text = "Odstranit"
        '
        'cmdOtevrit
        '
        Me.cmdOtevrit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOtevrit.Appearance.Options.UseTextOptions = True
        Me.cmdOtevrit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdOtevrit.Image = My.Resources.Resources.open16x16
        Me.cmdOtevrit.Location = New System.Drawing.Point(825, 72)
        Me.cmdOtevrit.Name = "cmdOtevrit"
        Me.cmdOtevrit.Size = New System.Drawing.Size(117, 28)
        Me.cmdOtevrit.TabIndex = 6
        Me.cmdOtevrit.Text = "Otevřít..."
        '
        'cmdNovy
        '
        Me.cmdNovy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNovy.Appearance.Options.UseTextOptions = True
        Me.cmdNovy.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdNovy.Image = My.Resources.Resources.novy16x16
        Me.cmdNovy.Location = New System.Drawing.Point(825, 38)
        Me.cmdNovy.Name = "cmdNovy"
        Me.cmdNovy.Size = New System.Drawing.Size(117, 28)
        Me.cmdNovy.TabIndex = 5
        Me.cmdNovy.Text = "Nový..."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Datum:"
        '
        'txtKlient
        '
        Me.txtKlient.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKlient.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "KLIENTPRAJM", True))
        Me.txtKlient.Location = New System.Drawing.Point(207, 12)
        Me.txtKlient.Name = "txtKlient"
        Me.txtKlient.ReadOnly = True
        Me.txtKlient.Size = New System.Drawing.Size(735, 23)
        Me.txtKlient.TabIndex = 3
        '
        'tabPokyny
        '
        Me.tabPokyny.Controls.Add(Me.txtZakladniPokyny)
        Me.tabPokyny.Location = New System.Drawing.Point(4, 24)
        Me.tabPokyny.Name = "tabPokyny"
        Me.tabPokyny.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPokyny.Size = New System.Drawing.Size(948, 406)
        Me.tabPokyny.TabIndex = 1
        Me.tabPokyny.Text = "Základní pokyny"
        Me.tabPokyny.UseVisualStyleBackColor = True
        '
        'txtZakladniPokyny
        '
        Me.txtZakladniPokyny.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "Zakladnipokyny", True))
        Me.txtZakladniPokyny.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtZakladniPokyny.Location = New System.Drawing.Point(3, 3)
        Me.txtZakladniPokyny.Multiline = True
        Me.txtZakladniPokyny.Name = "txtZakladniPokyny"
        Me.txtZakladniPokyny.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtZakladniPokyny.Size = New System.Drawing.Size(942, 400)
        Me.txtZakladniPokyny.TabIndex = 0
        '
        'tabPrani
        '
        Me.tabPrani.Controls.Add(Me.txtZakladniPrani)
        Me.tabPrani.Location = New System.Drawing.Point(4, 24)
        Me.tabPrani.Name = "tabPrani"
        Me.tabPrani.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPrani.Size = New System.Drawing.Size(948, 406)
        Me.tabPrani.TabIndex = 2
        Me.tabPrani.Text = "Základní přání uživatele"
        Me.tabPrani.UseVisualStyleBackColor = True
        '
        'txtZakladniPrani
        '
        Me.txtZakladniPrani.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "Zakladnipraniuzivatele", True))
        Me.txtZakladniPrani.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtZakladniPrani.Location = New System.Drawing.Point(3, 3)
        Me.txtZakladniPrani.Multiline = True
        Me.txtZakladniPrani.Name = "txtZakladniPrani"
        Me.txtZakladniPrani.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtZakladniPrani.Size = New System.Drawing.Size(942, 400)
        Me.txtZakladniPrani.TabIndex = 0
        '
        'frmKSS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(980, 489)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.Icon = My.Resources.Resources.tree_ikona
        Me.Name = "frmKSS"
        Me.Text = "Karta sociálních služeb klienta"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.SplitContainer.Panel1.ResumeLayout(False)
        Me.SplitContainer.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer.ResumeLayout(False)
        CType(Me.TreeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagesTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panRight.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPokyny.ResumeLayout(False)
        Me.tabPokyny.PerformLayout()
        Me.tabPrani.ResumeLayout(False)
        Me.tabPrani.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtKlient As System.Windows.Forms.TextBox
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TreeList As DevExpress.XtraTreeList.TreeList
    Friend WithEvents columnTema As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents grdTabulka As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdTabulkaView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents columnID As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents columnTyp As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents cmdOdstranit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdOtevrit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdNovy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents panRight As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ImagesTree As DevExpress.Utils.ImageCollection
    Friend WithEvents columnDetailuPouzito As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents columnDetailCelkem As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents SplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents tabPokyny As System.Windows.Forms.TabPage
    Friend WithEvents txtZakladniPokyny As System.Windows.Forms.TextBox
    Friend WithEvents tabPrani As System.Windows.Forms.TabPage
    Friend WithEvents txtZakladniPrani As System.Windows.Forms.TextBox
    Friend WithEvents lblZobrazitAktualniIPP As System.Windows.Forms.LinkLabel
End Class
