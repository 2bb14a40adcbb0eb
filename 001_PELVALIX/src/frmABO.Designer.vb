<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmABO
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
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition3 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition4 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.colROZDIL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPriradit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.repAkce = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.bsAkce = New System.Windows.Forms.BindingSource(Me.components)
        Me.colCastka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.WizardControl = New DevExpress.XtraWizard.WizardControl()
        Me.WelcomeWizardPage1 = New DevExpress.XtraWizard.WelcomeWizardPage()
        Me.wp01VyberSouboru = New DevExpress.XtraWizard.WizardPage()
        Me.lblFileInfo = New System.Windows.Forms.Label()
        Me.lblABOException = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSoubor = New System.Windows.Forms.TextBox()
        Me.btnVybratSoubor = New DevExpress.XtraEditors.SimpleButton()
        Me.CompletionWizardPage1 = New DevExpress.XtraWizard.CompletionWizardPage()
        Me.lblShrnuti = New System.Windows.Forms.Label()
        Me.wp02VypisDokladu = New DevExpress.XtraWizard.WizardPage()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.bsABO = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbPokladna = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.grdTabulka = New DevExpress.XtraGrid.GridControl()
        Me.bsVypis = New System.Windows.Forms.BindingSource(Me.components)
        Me.grdTabulkaView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUcetProtistrany = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatumValuty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDoplnujiciUdaj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatumSplatnosti = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKLIENT_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKLIENT_PRAJM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAPLATIT_UKONY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAPLATIT_STRAVA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCELKEM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.conTabulka = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ExportDoMSExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportDoOpenOfficecalcToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.repAkce, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAkce, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WizardControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardControl.SuspendLayout()
        Me.wp01VyberSouboru.SuspendLayout()
        Me.CompletionWizardPage1.SuspendLayout()
        Me.wp02VypisDokladu.SuspendLayout()
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsABO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsVypis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.conTabulka.SuspendLayout()
        Me.SuspendLayout()
        '
        'colROZDIL
        '
        Me.colROZDIL.Caption = "Rozdíl"
        Me.colROZDIL.DisplayFormat.FormatString = "c"
        Me.colROZDIL.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colROZDIL.FieldName = "colROZDIL"
        Me.colROZDIL.Name = "colROZDIL"
        Me.colROZDIL.OptionsColumn.AllowEdit = False
        Me.colROZDIL.ToolTip = "Rozdíl mezi částkou z ABO souboru a částkou k zaplacení"
        Me.colROZDIL.UnboundExpression = "ToDecimal([Castka]) - ToDecimal([MAPLATIT_UKONY]) - ToDecimal([MAPLATIT_STRAVA])" & " " & "- ToDecimal([MAVRATKA])"
        Me.colROZDIL.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.colROZDIL.Visible = True
        Me.colROZDIL.VisibleIndex = 11
        '
        'colPriradit
        '
        Me.colPriradit.Caption = "Akce"
        Me.colPriradit.ColumnEdit = Me.repAkce
        Me.colPriradit.FieldName = "Priradit"
        Me.colPriradit.Name = "colPriradit"
        Me.colPriradit.ToolTip = "Způsob jakým bude naloženo s platbou z ABO souboru"
        Me.colPriradit.Visible = True
        Me.colPriradit.VisibleIndex = 12
        '
        'repAkce
        '
        Me.repAkce.AutoHeight = False
        Me.repAkce.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFit
        Me.repAkce.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repAkce.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Value", "Akce")})
        Me.repAkce.DataSource = Me.bsAkce
        Me.repAkce.DisplayMember = "Value"
        Me.repAkce.DropDownRows = 2
        Me.repAkce.Name = "repAkce"
        Me.repAkce.NullText = ""
        Me.repAkce.ValueMember = "Key"
        '
        'colCastka
        '
        Me.colCastka.AppearanceCell.Font = New System.Drawing.Font("Segoe Ui", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.colCastka.AppearanceCell.Options.UseFont = True
        Me.colCastka.Caption = "Částka"
        Me.colCastka.DisplayFormat.FormatString = "c"
        Me.colCastka.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colCastka.FieldName = "Castka"
        Me.colCastka.Name = "colCastka"
        Me.colCastka.OptionsColumn.AllowEdit = False
        Me.colCastka.OptionsColumn.ReadOnly = True
        Me.colCastka.ToolTip = "Částka z ABO souboru"
        Me.colCastka.Visible = True
        Me.colCastka.VisibleIndex = 7
        '
        'WizardControl
        '
        Me.WizardControl.CancelText = "Storno"
        Me.WizardControl.Controls.Add(Me.WelcomeWizardPage1)
        Me.WizardControl.Controls.Add(Me.wp01VyberSouboru)
        Me.WizardControl.Controls.Add(Me.CompletionWizardPage1)
        Me.WizardControl.Controls.Add(Me.wp02VypisDokladu)
        Me.WizardControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WizardControl.FinishText = "Do&končit"
        Me.WizardControl.HelpText = "&Nápověda"
        Me.WizardControl.HelpVisible = True
        Me.WizardControl.Location = New System.Drawing.Point(0, 0)
        Me.WizardControl.Name = "WizardControl"
        Me.WizardControl.NextText = "&Další >"
        Me.WizardControl.Pages.AddRange(New DevExpress.XtraWizard.BaseWizardPage() {Me.WelcomeWizardPage1, Me.wp01VyberSouboru, Me.wp02VypisDokladu, Me.CompletionWizardPage1})
        Me.WizardControl.PreviousText = "< &Předchozí"
        Me.WizardControl.Size = New System.Drawing.Size(884, 462)
        '
        'WelcomeWizardPage1
        '
        Me.WelcomeWizardPage1.IntroductionText = "Tento průvodce jednoduše vytvoří platby klientů za úkony a stravu ze souboru ABO."
        Me.WelcomeWizardPage1.Name = "WelcomeWizardPage1"
        Me.WelcomeWizardPage1.ProceedText = "Pro pokračování klikněte na tlačítko Další"
        Me.WelcomeWizardPage1.Size = New System.Drawing.Size(667, 329)
        Me.WelcomeWizardPage1.Text = "Vítejte v průvodci importem souboru ABO"
        '
        'wp01VyberSouboru
        '
        Me.wp01VyberSouboru.Controls.Add(Me.lblFileInfo)
        Me.wp01VyberSouboru.Controls.Add(Me.lblABOException)
        Me.wp01VyberSouboru.Controls.Add(Me.Label1)
        Me.wp01VyberSouboru.Controls.Add(Me.txtSoubor)
        Me.wp01VyberSouboru.Controls.Add(Me.btnVybratSoubor)
        Me.wp01VyberSouboru.DescriptionText = "Vyberte prosím soubor ve formátu ABO, který bude naimportován."
        Me.wp01VyberSouboru.Name = "wp01VyberSouboru"
        Me.wp01VyberSouboru.Size = New System.Drawing.Size(852, 317)
        Me.wp01VyberSouboru.Text = "Výběr souboru ABO"
        '
        'lblFileInfo
        '
        Me.lblFileInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblFileInfo.Location = New System.Drawing.Point(3, 83)
        Me.lblFileInfo.Name = "lblFileInfo"
        Me.lblFileInfo.Size = New System.Drawing.Size(846, 172)
        Me.lblFileInfo.TabIndex = 3
        Me.lblFileInfo.Text = "..."
        '
        'lblABOException
        '
        Me.lblABOException.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblABOException.ForeColor = System.Drawing.Color.Red
        Me.lblABOException.Location = New System.Drawing.Point(3, 255)
        Me.lblABOException.Name = "lblABOException"
        Me.lblABOException.Size = New System.Drawing.Size(846, 62)
        Me.lblABOException.TabIndex = 4
        Me.lblABOException.Text = "..."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Název souboru:"
        '
        'txtSoubor
        '
        Me.txtSoubor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSoubor.Location = New System.Drawing.Point(3, 16)
        Me.txtSoubor.Name = "txtSoubor"
        Me.txtSoubor.ReadOnly = True
        Me.txtSoubor.Size = New System.Drawing.Size(846, 23)
        Me.txtSoubor.TabIndex = 1
        Me.txtSoubor.Text = "(ABO soubor nebyl vybrán)"
        '
        'btnVybratSoubor
        '
        Me.btnVybratSoubor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVybratSoubor.Appearance.Options.UseTextOptions = True
        Me.btnVybratSoubor.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnVybratSoubor.Image = Global.PELVALIX.My.Resources.Resources.autoupdate16x16
        Me.btnVybratSoubor.Location = New System.Drawing.Point(724, 42)
        Me.btnVybratSoubor.Name = "btnVybratSoubor"
        Me.btnVybratSoubor.Size = New System.Drawing.Size(125, 27)
        Me.btnVybratSoubor.TabIndex = 2
        Me.btnVybratSoubor.Text = "Vybrat soubor..."
        '
        'CompletionWizardPage1
        '
        Me.CompletionWizardPage1.AllowBack = False
        Me.CompletionWizardPage1.Controls.Add(Me.lblShrnuti)
        Me.CompletionWizardPage1.FinishText = "Úspěšně jste vytvořili platby za úkony a stravu klientů."
        Me.CompletionWizardPage1.Name = "CompletionWizardPage1"
        Me.CompletionWizardPage1.ProceedText = "Pro ukončení průvodce, klikněte na tlačítko Dokončit"
        Me.CompletionWizardPage1.Size = New System.Drawing.Size(667, 329)
        Me.CompletionWizardPage1.Text = "Shrnutí"
        '
        'lblShrnuti
        '
        Me.lblShrnuti.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblShrnuti.Location = New System.Drawing.Point(3, 79)
        Me.lblShrnuti.Name = "lblShrnuti"
        Me.lblShrnuti.Size = New System.Drawing.Size(661, 172)
        Me.lblShrnuti.TabIndex = 0
        Me.lblShrnuti.Text = "..."
        '
        'wp02VypisDokladu
        '
        Me.wp02VypisDokladu.Controls.Add(Me.deDatum)
        Me.wp02VypisDokladu.Controls.Add(Me.Label3)
        Me.wp02VypisDokladu.Controls.Add(Me.cmbPokladna)
        Me.wp02VypisDokladu.Controls.Add(Me.Label2)
        Me.wp02VypisDokladu.Controls.Add(Me.grdTabulka)
        Me.wp02VypisDokladu.DescriptionText = "Vyberte doklady, které chcete použít jako transakce k pokladně"
        Me.wp02VypisDokladu.Name = "wp02VypisDokladu"
        Me.wp02VypisDokladu.Size = New System.Drawing.Size(852, 317)
        Me.wp02VypisDokladu.Text = "Výpis dokladů ze souboru"
        '
        'deDatum
        '
        Me.deDatum.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsABO, "POKLADNA_DATUM", True))
        Me.deDatum.EditValue = Nothing
        Me.deDatum.Location = New System.Drawing.Point(404, 4)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Size = New System.Drawing.Size(100, 20)
        Me.deDatum.TabIndex = 3
        Me.deDatum.Visible = False
        '
        'bsABO
        '
        Me.bsABO.DataSource = GetType(ABO)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe Ui", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(351, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Datum:"
        Me.Label3.Visible = False
        '
        'cmbPokladna
        '
        Me.cmbPokladna.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPokladna.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbPokladna.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPokladna.Font = New System.Drawing.Font("Segoe Ui", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbPokladna.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbPokladna.Location = New System.Drawing.Point(74, 3)
        Me.cmbPokladna.Name = "cmbPokladna"
        Me.cmbPokladna.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPokladna.Size = New System.Drawing.Size(251, 23)
        Me.cmbPokladna.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe Ui", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Pokladna:"
        '
        'grdTabulka
        '
        Me.grdTabulka.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdTabulka.DataSource = Me.bsVypis
        Me.grdTabulka.Location = New System.Drawing.Point(0, 30)
        Me.grdTabulka.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grdTabulka.MainView = Me.grdTabulkaView
        Me.grdTabulka.Name = "grdTabulka"
        Me.grdTabulka.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.repAkce})
        Me.grdTabulka.Size = New System.Drawing.Size(852, 287)
        Me.grdTabulka.TabIndex = 4
        Me.grdTabulka.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdTabulkaView})
        '
        'bsVypis
        '
        Me.bsVypis.DataSource = GetType(ABOPlatebniTransakce)
        '
        'grdTabulkaView
        '
        Me.grdTabulkaView.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.grdTabulkaView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUcetProtistrany, Me.colCastka, Me.colVS, Me.colKS, Me.colSS, Me.colDatumValuty, Me.colDoplnujiciUdaj, Me.colDatumSplatnosti, Me.colKLIENT_ID, Me.colKLIENT_PRAJM, Me.colPriradit, Me.colMAPLATIT_UKONY, Me.colMAPLATIT_STRAVA, Me.colCELKEM, Me.colROZDIL})
        StyleFormatCondition1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        StyleFormatCondition1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        StyleFormatCondition1.Appearance.Options.UseFont = True
        StyleFormatCondition1.Appearance.Options.UseForeColor = True
        StyleFormatCondition1.Column = Me.colROZDIL
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        StyleFormatCondition1.Expression = "ToDecimal([colROZDIL]) == 0"
        StyleFormatCondition2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        StyleFormatCondition2.Appearance.ForeColor = System.Drawing.Color.Red
        StyleFormatCondition2.Appearance.Options.UseFont = True
        StyleFormatCondition2.Appearance.Options.UseForeColor = True
        StyleFormatCondition2.Column = Me.colROZDIL
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        StyleFormatCondition2.Expression = "ToDecimal([colROZDIL]) <> 0"
        StyleFormatCondition3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        StyleFormatCondition3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        StyleFormatCondition3.Appearance.Options.UseFont = True
        StyleFormatCondition3.Appearance.Options.UseForeColor = True
        StyleFormatCondition3.Column = Me.colPriradit
        StyleFormatCondition3.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        StyleFormatCondition3.Expression = "[Priradit]  ==  True"
        StyleFormatCondition4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        StyleFormatCondition4.Appearance.Options.UseForeColor = True
        StyleFormatCondition4.Column = Me.colPriradit
        StyleFormatCondition4.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        StyleFormatCondition4.Expression = "[Priradit]  ==  False"
        Me.grdTabulkaView.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2, StyleFormatCondition3, StyleFormatCondition4})
        Me.grdTabulkaView.GridControl = Me.grdTabulka
        Me.grdTabulkaView.Name = "grdTabulkaView"
        Me.grdTabulkaView.OptionsCustomization.AllowGroup = False
        Me.grdTabulkaView.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdTabulkaView.OptionsView.ShowGroupPanel = False
        Me.grdTabulkaView.PaintStyleName = "WindowsXP"
        Me.grdTabulkaView.RowHeight = 22
        Me.grdTabulkaView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPriradit, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colUcetProtistrany
        '
        Me.colUcetProtistrany.Caption = "Účet protistrany"
        Me.colUcetProtistrany.FieldName = "UcetProtistrany"
        Me.colUcetProtistrany.Name = "colUcetProtistrany"
        Me.colUcetProtistrany.OptionsColumn.AllowEdit = False
        Me.colUcetProtistrany.OptionsColumn.ReadOnly = True
        Me.colUcetProtistrany.Visible = True
        Me.colUcetProtistrany.VisibleIndex = 1
        '
        'colVS
        '
        Me.colVS.FieldName = "VS"
        Me.colVS.Name = "colVS"
        Me.colVS.OptionsColumn.AllowEdit = False
        Me.colVS.OptionsColumn.ReadOnly = True
        Me.colVS.ToolTip = "Variabilní symbol"
        Me.colVS.Visible = True
        Me.colVS.VisibleIndex = 2
        '
        'colKS
        '
        Me.colKS.FieldName = "KS"
        Me.colKS.Name = "colKS"
        Me.colKS.OptionsColumn.AllowEdit = False
        Me.colKS.OptionsColumn.ReadOnly = True
        Me.colKS.ToolTip = "Konstatní symbol"
        Me.colKS.Visible = True
        Me.colKS.VisibleIndex = 3
        '
        'colSS
        '
        Me.colSS.FieldName = "SS"
        Me.colSS.Name = "colSS"
        Me.colSS.OptionsColumn.AllowEdit = False
        Me.colSS.OptionsColumn.ReadOnly = True
        Me.colSS.ToolTip = "Specifický symbol"
        Me.colSS.Visible = True
        Me.colSS.VisibleIndex = 4
        '
        'colDatumValuty
        '
        Me.colDatumValuty.FieldName = "DatumValuty"
        Me.colDatumValuty.Name = "colDatumValuty"
        Me.colDatumValuty.OptionsColumn.AllowEdit = False
        '
        'colDoplnujiciUdaj
        '
        Me.colDoplnujiciUdaj.Caption = "Text"
        Me.colDoplnujiciUdaj.FieldName = "DoplnujiciUdaj"
        Me.colDoplnujiciUdaj.Name = "colDoplnujiciUdaj"
        Me.colDoplnujiciUdaj.OptionsColumn.AllowEdit = False
        Me.colDoplnujiciUdaj.OptionsColumn.ReadOnly = True
        Me.colDoplnujiciUdaj.ToolTip = "Popis platby"
        Me.colDoplnujiciUdaj.Visible = True
        Me.colDoplnujiciUdaj.VisibleIndex = 5
        '
        'colDatumSplatnosti
        '
        Me.colDatumSplatnosti.Caption = "Splatnost"
        Me.colDatumSplatnosti.FieldName = "DatumSplatnosti"
        Me.colDatumSplatnosti.Name = "colDatumSplatnosti"
        Me.colDatumSplatnosti.OptionsColumn.AllowEdit = False
        Me.colDatumSplatnosti.ToolTip = "Datum splatnosti platby"
        Me.colDatumSplatnosti.Visible = True
        Me.colDatumSplatnosti.VisibleIndex = 6
        '
        'colKLIENT_ID
        '
        Me.colKLIENT_ID.FieldName = "KLIENT_ID"
        Me.colKLIENT_ID.Name = "colKLIENT_ID"
        Me.colKLIENT_ID.OptionsColumn.AllowEdit = False
        '
        'colKLIENT_PRAJM
        '
        Me.colKLIENT_PRAJM.Caption = "Klient"
        Me.colKLIENT_PRAJM.FieldName = "KLIENT_PRAJM"
        Me.colKLIENT_PRAJM.Name = "colKLIENT_PRAJM"
        Me.colKLIENT_PRAJM.OptionsColumn.AllowEdit = False
        Me.colKLIENT_PRAJM.OptionsColumn.ReadOnly = True
        Me.colKLIENT_PRAJM.ToolTip = "Přiřazený klient k platbě z ABO souboru"
        Me.colKLIENT_PRAJM.Visible = True
        Me.colKLIENT_PRAJM.VisibleIndex = 0
        '
        'colMAPLATIT_UKONY
        '
        Me.colMAPLATIT_UKONY.Caption = "Úkony"
        Me.colMAPLATIT_UKONY.DisplayFormat.FormatString = "c"
        Me.colMAPLATIT_UKONY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colMAPLATIT_UKONY.FieldName = "MAPLATIT_UKONY"
        Me.colMAPLATIT_UKONY.Name = "colMAPLATIT_UKONY"
        Me.colMAPLATIT_UKONY.OptionsColumn.AllowEdit = False
        Me.colMAPLATIT_UKONY.ToolTip = "Kolik má klient aktuálně zaplatit za úkony"
        Me.colMAPLATIT_UKONY.Visible = True
        Me.colMAPLATIT_UKONY.VisibleIndex = 8
        '
        'colMAPLATIT_STRAVA
        '
        Me.colMAPLATIT_STRAVA.Caption = "Strava"
        Me.colMAPLATIT_STRAVA.DisplayFormat.FormatString = "c"
        Me.colMAPLATIT_STRAVA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colMAPLATIT_STRAVA.FieldName = "MAPLATIT_STRAVA"
        Me.colMAPLATIT_STRAVA.Name = "colMAPLATIT_STRAVA"
        Me.colMAPLATIT_STRAVA.OptionsColumn.AllowEdit = False
        Me.colMAPLATIT_STRAVA.ToolTip = "Kolik má klient aktuálně zaplatit za stravu"
        Me.colMAPLATIT_STRAVA.Visible = True
        Me.colMAPLATIT_STRAVA.VisibleIndex = 9
        '
        'colCELKEM
        '
        Me.colCELKEM.Caption = "Celkem"
        Me.colCELKEM.DisplayFormat.FormatString = "c"
        Me.colCELKEM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colCELKEM.FieldName = "colCELKEM"
        Me.colCELKEM.Name = "colCELKEM"
        Me.colCELKEM.OptionsColumn.AllowEdit = False
        Me.colCELKEM.ToolTip = "Kolik má klient celkem zaplatit"
        Me.colCELKEM.UnboundExpression = "ToDecimal([MAPLATIT_UKONY]) + ToDecimal([MAPLATIT_STRAVA]) + ToDecimal([MAVRATKA]" &
    ")"
        Me.colCELKEM.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.colCELKEM.Visible = True
        Me.colCELKEM.VisibleIndex = 10
        '
        'conTabulka
        '
        Me.conTabulka.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportDoMSExcelToolStripMenuItem, Me.ExportDoOpenOfficecalcToolStripMenuItem})
        Me.conTabulka.Name = "conTabulka"
        Me.conTabulka.Size = New System.Drawing.Size(214, 48)
        '
        'ExportDoMSExcelToolStripMenuItem
        '
        Me.ExportDoMSExcelToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.excel16x16
        Me.ExportDoMSExcelToolStripMenuItem.Name = "ExportDoMSExcelToolStripMenuItem"
        Me.ExportDoMSExcelToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.ExportDoMSExcelToolStripMenuItem.Text = "&Export do MS Excel"
        '
        'ExportDoOpenOfficecalcToolStripMenuItem
        '
        Me.ExportDoOpenOfficecalcToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.oo_calc
        Me.ExportDoOpenOfficecalcToolStripMenuItem.Name = "ExportDoOpenOfficecalcToolStripMenuItem"
        Me.ExportDoOpenOfficecalcToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.ExportDoOpenOfficecalcToolStripMenuItem.Text = "&Export do LibreOffice calc"
        '
        'frmABO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(884, 462)
        Me.Controls.Add(Me.WizardControl)
        Me.Font = New System.Drawing.Font("Segoe Ui", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Icon = Global.PELVALIX.My.Resources.Resources.hromadnazmena_ikona
        Me.MinimizeBox = False
        Me.Name = "frmABO"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import souboru formátu ABO"
        CType(Me.repAkce, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAkce, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WizardControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardControl.ResumeLayout(False)
        Me.wp01VyberSouboru.ResumeLayout(False)
        Me.wp01VyberSouboru.PerformLayout()
        Me.CompletionWizardPage1.ResumeLayout(False)
        Me.wp02VypisDokladu.ResumeLayout(False)
        Me.wp02VypisDokladu.PerformLayout()
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsABO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsVypis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.conTabulka.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WizardControl As DevExpress.XtraWizard.WizardControl
    Friend WithEvents WelcomeWizardPage1 As DevExpress.XtraWizard.WelcomeWizardPage
    Friend WithEvents wp01VyberSouboru As DevExpress.XtraWizard.WizardPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSoubor As System.Windows.Forms.TextBox
    Friend WithEvents btnVybratSoubor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CompletionWizardPage1 As DevExpress.XtraWizard.CompletionWizardPage
    Friend WithEvents lblABOException As System.Windows.Forms.Label
    Friend WithEvents wp02VypisDokladu As DevExpress.XtraWizard.WizardPage
    Friend WithEvents grdTabulka As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdTabulkaView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bsVypis As System.Windows.Forms.BindingSource
    Friend WithEvents colUcetProtistrany As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCastka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatumValuty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDoplnujiciUdaj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatumSplatnosti As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKLIENT_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKLIENT_PRAJM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPriradit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents bsAkce As System.Windows.Forms.BindingSource
    Friend WithEvents repAkce As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents bsABO As System.Windows.Forms.BindingSource
    Public WithEvents cmbPokladna As System.Windows.Forms.ComboBox
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents colMAPLATIT_UKONY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAPLATIT_STRAVA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCELKEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colROZDIL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblFileInfo As System.Windows.Forms.Label
    Friend WithEvents lblShrnuti As System.Windows.Forms.Label
    Friend WithEvents conTabulka As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ExportDoMSExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportDoOpenOfficecalcToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
