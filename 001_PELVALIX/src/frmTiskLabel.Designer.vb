<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTiskLabel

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
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.chkNeptatSe = New DevExpress.XtraEditors.CheckEdit()
        Me.grdLabels = New DevExpress.XtraGrid.GridControl()
        Me.grdLabelsView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colLabelName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOriginalText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCustomizedText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTlacitko = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPuvodni = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.btnNapoveda = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.btnStorno = New DevExpress.XtraEditors.SimpleButton()
        Me.chkZapati = New DevExpress.XtraEditors.CheckEdit()
        Me.chkBarvitRadky = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNeptatSe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdLabels, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdLabelsView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPuvodni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkZapati.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBarvitRadky.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.CustomizedLabel)
        '
        'chkNeptatSe
        '
        Me.chkNeptatSe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkNeptatSe.Location = New System.Drawing.Point(12, 391)
        Me.chkNeptatSe.Name = "chkNeptatSe"
        Me.chkNeptatSe.Properties.Caption = "Nezjišťovat konfiguraci sestavy od admina (preferuji jen svoji konfiguraci)"
        Me.chkNeptatSe.Size = New System.Drawing.Size(537, 19)
        Me.chkNeptatSe.TabIndex = 1
        '
        'grdLabels
        '
        Me.grdLabels.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdLabels.DataSource = Me.bsData
        Me.grdLabels.Location = New System.Drawing.Point(14, 14)
        Me.grdLabels.MainView = Me.grdLabelsView
        Me.grdLabels.Name = "grdLabels"
        Me.grdLabels.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.btnPuvodni})
        Me.grdLabels.Size = New System.Drawing.Size(537, 370)
        Me.grdLabels.TabIndex = 0
        Me.grdLabels.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdLabelsView})
        '
        'grdLabelsView
        '
        Me.grdLabelsView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colLabelName, Me.colOriginalText, Me.colCustomizedText, Me.colTlacitko})
        Me.grdLabelsView.GridControl = Me.grdLabels
        Me.grdLabelsView.Name = "grdLabelsView"
        Me.grdLabelsView.OptionsCustomization.AllowColumnMoving = False
        Me.grdLabelsView.OptionsCustomization.AllowColumnResizing = False
        Me.grdLabelsView.OptionsCustomization.AllowFilter = False
        Me.grdLabelsView.OptionsCustomization.AllowGroup = False
        Me.grdLabelsView.OptionsCustomization.AllowQuickHideColumns = False
        Me.grdLabelsView.OptionsCustomization.AllowSort = False
        Me.grdLabelsView.OptionsView.ShowGroupExpandCollapseButtons = False
        Me.grdLabelsView.OptionsView.ShowGroupPanel = False
        '
        'colLabelName
        '
        Me.colLabelName.FieldName = "LabelName"
        Me.colLabelName.Name = "colLabelName"
        '
        'colOriginalText
        '
        Me.colOriginalText.Caption = "Originální popisek"
        Me.colOriginalText.FieldName = "OriginalText"
        Me.colOriginalText.Name = "colOriginalText"
        Me.colOriginalText.OptionsColumn.AllowEdit = False
        Me.colOriginalText.Visible = True
        Me.colOriginalText.VisibleIndex = 0
        Me.colOriginalText.Width = 204
        '
        'colCustomizedText
        '
        Me.colCustomizedText.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colCustomizedText.AppearanceCell.Options.UseBackColor = True
        Me.colCustomizedText.Caption = "Vlastní popisek"
        Me.colCustomizedText.FieldName = "CustomizedText"
        Me.colCustomizedText.Name = "colCustomizedText"
        Me.colCustomizedText.Visible = True
        Me.colCustomizedText.VisibleIndex = 1
        Me.colCustomizedText.Width = 204
        '
        'colTlacitko
        '
        Me.colTlacitko.ColumnEdit = Me.btnPuvodni
        Me.colTlacitko.Name = "colTlacitko"
        Me.colTlacitko.Visible = True
        Me.colTlacitko.VisibleIndex = 2
        Me.colTlacitko.Width = 40
        '
        'btnPuvodni
        '
        Me.btnPuvodni.AutoHeight = False
        Me.btnPuvodni.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Původní", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "Nastavit původní popisek textového pole", Nothing, Nothing, True)})
        Me.btnPuvodni.Name = "btnPuvodni"
        Me.btnPuvodni.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'btnNapoveda
        '
        Me.btnNapoveda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNapoveda.Appearance.Options.UseTextOptions = True
        Me.btnNapoveda.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnNapoveda.Image = Global.PELVALIX.My.Resources.Resources.help16x16
        Me.btnNapoveda.Location = New System.Drawing.Point(14, 478)
        Me.btnNapoveda.Name = "btnNapoveda"
        Me.btnNapoveda.Size = New System.Drawing.Size(117, 32)
        Me.btnNapoveda.TabIndex = 4
        Me.btnNapoveda.Text = "Nápověda"
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Appearance.Options.UseTextOptions = True
        Me.btnOk.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOk.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
        Me.btnOk.Location = New System.Drawing.Point(310, 478)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(117, 32)
        Me.btnOk.TabIndex = 5
        Me.btnOk.Text = "Ok"
        '
        'btnStorno
        '
        Me.btnStorno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStorno.Appearance.Options.UseTextOptions = True
        Me.btnStorno.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnStorno.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnStorno.Image = Global.PELVALIX.My.Resources.Resources.delete16x16
        Me.btnStorno.Location = New System.Drawing.Point(434, 478)
        Me.btnStorno.Name = "btnStorno"
        Me.btnStorno.Size = New System.Drawing.Size(117, 32)
        Me.btnStorno.TabIndex = 6
        Me.btnStorno.Text = "Zrušit"
        '
        'chkZapati
        '
        Me.chkZapati.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkZapati.Location = New System.Drawing.Point(12, 420)
        Me.chkZapati.Name = "chkZapati"
        Me.chkZapati.Properties.Caption = "Zobrazit zápatí sestavy (program, datum tisku, číslo stránky) "
        Me.chkZapati.Size = New System.Drawing.Size(537, 19)
        Me.chkZapati.TabIndex = 2
        Me.chkZapati.ToolTip = "Pokud je pole zaškrtnuto, bude se tisknout zápatí stránky s různými informacemi. " &
    "(např. datum tisku)"
        '
        'chkBarvitRadky
        '
        Me.chkBarvitRadky.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkBarvitRadky.Location = New System.Drawing.Point(12, 449)
        Me.chkBarvitRadky.Name = "chkBarvitRadky"
        Me.chkBarvitRadky.Properties.Caption = "Barvit řádky (odlišovat sudé a liché řádky barvou)"
        Me.chkBarvitRadky.Size = New System.Drawing.Size(537, 19)
        Me.chkBarvitRadky.TabIndex = 3
        Me.chkBarvitRadky.ToolTip = "Pokud je pole zaškrtnuto, budou sudé řádky šedé a liché řádky bílé. Pokud není za" &
    "škrnuto, řádky zůstanou bílé."
        '
        'frmTiskLabel
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnStorno
        Me.ClientSize = New System.Drawing.Size(565, 524)
        Me.Controls.Add(Me.chkBarvitRadky)
        Me.Controls.Add(Me.chkZapati)
        Me.Controls.Add(Me.btnNapoveda)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnStorno)
        Me.Controls.Add(Me.chkNeptatSe)
        Me.Controls.Add(Me.grdLabels)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Global.PELVALIX.My.Resources.Resources.moznosti_ikona
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTiskLabel"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Přizpůsobit sestavu"
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNeptatSe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdLabels, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdLabelsView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPuvodni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkZapati.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBarvitRadky.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents bsData As BindingSource
    Friend WithEvents chkNeptatSe As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents grdLabels As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdLabelsView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colLabelName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOriginalText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCustomizedText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTlacitko As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPuvodni As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents btnNapoveda As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnStorno As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkZapati As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkBarvitRadky As DevExpress.XtraEditors.CheckEdit
End Class
