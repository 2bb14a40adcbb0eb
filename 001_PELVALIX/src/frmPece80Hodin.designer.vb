<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPece80Hodin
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
        Me.grdKlienti = New DevExpress.XtraGrid.GridControl()
        Me.bsKlienti = New System.Windows.Forms.BindingSource(Me.components)
        Me.grdKlientiView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRAJM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colADRESA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHODIN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.grdPece = New DevExpress.XtraGrid.GridControl()
        Me.bsPece = New System.Windows.Forms.BindingSource(Me.components)
        Me.grdPeceView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOCET = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCENAUKONU = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAZEV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBARVA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUKONY_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ctlMesic = New PELVALIX.ctlMesic()
        Me.btn155 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn135 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOk = New DevExpress.XtraEditors.SimpleButton()
        Me.btnHelp = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCustom = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.grdKlienti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKlienti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdKlientiView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdPece, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPece, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdPeceView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdKlienti
        '
        Me.grdKlienti.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grdKlienti.DataSource = Me.bsKlienti
        Me.grdKlienti.Location = New System.Drawing.Point(14, 14)
        Me.grdKlienti.MainView = Me.grdKlientiView
        Me.grdKlienti.Name = "grdKlienti"
        Me.grdKlienti.Size = New System.Drawing.Size(387, 572)
        Me.grdKlienti.TabIndex = 0
        Me.grdKlienti.ToolTipController = Me.ToolTipController
        Me.grdKlienti.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdKlientiView})
        '
        'bsKlienti
        '
        Me.bsKlienti.DataSource = GetType(SpPS9BeginPece80HodinKlientiResult)
        '
        'grdKlientiView
        '
        Me.grdKlientiView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colPRAJM, Me.colADRESA, Me.colHODIN, Me.colOK})
        Me.grdKlientiView.GridControl = Me.grdKlienti
        Me.grdKlientiView.Name = "grdKlientiView"
        Me.grdKlientiView.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdKlientiView.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdKlientiView.OptionsBehavior.Editable = False
        Me.grdKlientiView.OptionsCustomization.AllowGroup = False
        Me.grdKlientiView.OptionsDetail.EnableMasterViewMode = False
        Me.grdKlientiView.OptionsView.ShowFooter = True
        Me.grdKlientiView.OptionsView.ShowGroupPanel = False
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        '
        'colPRAJM
        '
        Me.colPRAJM.Caption = "Klient"
        Me.colPRAJM.FieldName = "PRAJM"
        Me.colPRAJM.Name = "colPRAJM"
        Me.colPRAJM.Visible = True
        Me.colPRAJM.VisibleIndex = 0
        '
        'colADRESA
        '
        Me.colADRESA.Caption = "Adresa"
        Me.colADRESA.FieldName = "ADRESA"
        Me.colADRESA.Name = "colADRESA"
        Me.colADRESA.Visible = True
        Me.colADRESA.VisibleIndex = 1
        '
        'colHODIN
        '
        Me.colHODIN.Caption = "Celk. hodin"
        Me.colHODIN.DisplayFormat.FormatString = "N2"
        Me.colHODIN.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colHODIN.FieldName = "HODIN"
        Me.colHODIN.Name = "colHODIN"
        Me.colHODIN.Visible = True
        Me.colHODIN.VisibleIndex = 2
        '
        'colOK
        '
        Me.colOK.Caption = " "
        Me.colOK.FieldName = "OK"
        Me.colOK.MaxWidth = 25
        Me.colOK.MinWidth = 25
        Me.colOK.Name = "colOK"
        Me.colOK.Visible = True
        Me.colOK.VisibleIndex = 3
        Me.colOK.Width = 25
        '
        'ToolTipController
        '
        Me.ToolTipController.AllowHtmlText = True
        Me.ToolTipController.AutoPopDelay = 10000
        Me.ToolTipController.CloseOnClick = DevExpress.Utils.DefaultBoolean.[False]
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(Pece80HodinFiltr)
        '
        'grdPece
        '
        Me.grdPece.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdPece.DataSource = Me.bsPece
        Me.grdPece.Location = New System.Drawing.Point(408, 46)
        Me.grdPece.MainView = Me.grdPeceView
        Me.grdPece.Name = "grdPece"
        Me.grdPece.Size = New System.Drawing.Size(751, 540)
        Me.grdPece.TabIndex = 2
        Me.grdPece.ToolTipController = Me.ToolTipController
        Me.grdPece.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdPeceView})
        '
        'bsPece
        '
        Me.bsPece.DataSource = GetType(SpPS9BeginPece80HodinPeceResult)
        '
        'grdPeceView
        '
        Me.grdPeceView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDATUM, Me.colPOCET, Me.colCENAUKONU, Me.colNAZEV, Me.GridColumn1, Me.GridColumn2, Me.colBARVA, Me.colUKONY_ID})
        Me.grdPeceView.GridControl = Me.grdPece
        Me.grdPeceView.Name = "grdPeceView"
        Me.grdPeceView.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdPeceView.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdPeceView.OptionsBehavior.Editable = False
        Me.grdPeceView.OptionsCustomization.AllowGroup = False
        Me.grdPeceView.OptionsDetail.EnableMasterViewMode = False
        Me.grdPeceView.OptionsView.ShowFooter = True
        Me.grdPeceView.OptionsView.ShowGroupPanel = False
        '
        'colDATUM
        '
        Me.colDATUM.Caption = "Datum"
        Me.colDATUM.FieldName = "DATUM"
        Me.colDATUM.Name = "colDATUM"
        Me.colDATUM.Visible = True
        Me.colDATUM.VisibleIndex = 0
        '
        'colPOCET
        '
        Me.colPOCET.Caption = "Počet"
        Me.colPOCET.DisplayFormat.FormatString = "N2"
        Me.colPOCET.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPOCET.FieldName = "POCET"
        Me.colPOCET.Name = "colPOCET"
        Me.colPOCET.Visible = True
        Me.colPOCET.VisibleIndex = 1
        '
        'colCENAUKONU
        '
        Me.colCENAUKONU.Caption = "Cena"
        Me.colCENAUKONU.DisplayFormat.FormatString = "c"
        Me.colCENAUKONU.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colCENAUKONU.FieldName = "CENAUKONU"
        Me.colCENAUKONU.Name = "colCENAUKONU"
        Me.colCENAUKONU.Visible = True
        Me.colCENAUKONU.VisibleIndex = 3
        '
        'colNAZEV
        '
        Me.colNAZEV.Caption = "Úkon"
        Me.colNAZEV.FieldName = "NAZEV"
        Me.colNAZEV.Name = "colNAZEV"
        Me.colNAZEV.Visible = True
        Me.colNAZEV.VisibleIndex = 4
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Celkem"
        Me.GridColumn1.DisplayFormat.FormatString = "c"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.GridColumn1.FieldName = "GridColumn1"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn1", "{0:c}")})
        Me.GridColumn1.UnboundExpression = "[POCET] * [CENAUKONU]"
        Me.GridColumn1.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 6
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Minut"
        Me.GridColumn2.DisplayFormat.FormatString = "N2"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.GridColumn2.FieldName = "GridColumn2"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.UnboundExpression = "[POCET] * 60"
        Me.GridColumn2.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        '
        'colBARVA
        '
        Me.colBARVA.Caption = "Barva"
        Me.colBARVA.FieldName = "BARVA"
        Me.colBARVA.Name = "colBARVA"
        Me.colBARVA.Visible = True
        Me.colBARVA.VisibleIndex = 5
        '
        'colUKONY_ID
        '
        Me.colUKONY_ID.Caption = "GridColumn3"
        Me.colUKONY_ID.FieldName = "UKONY_ID"
        Me.colUKONY_ID.Name = "colUKONY_ID"
        Me.colUKONY_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colUKONY_ID.OptionsColumn.ShowInExpressionEditor = False
        '
        'ctlMesic
        '
        Me.ctlMesic.DataBindings.Add(New System.Windows.Forms.Binding("Obdobi", Me.bsFiltr, "Datum", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ctlMesic.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ctlMesic.Location = New System.Drawing.Point(408, 14)
        Me.ctlMesic.Margin = New System.Windows.Forms.Padding(5)
        Me.ctlMesic.Mesic = 1
        Me.ctlMesic.Name = "ctlMesic"
        Me.ctlMesic.Obdobi = New Date(2013, 1, 1, 0, 0, 0, 0)
        Me.ctlMesic.Rok = 2013
        Me.ctlMesic.Size = New System.Drawing.Size(329, 29)
        Me.ctlMesic.TabIndex = 1
        '
        'btn155
        '
        Me.btn155.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn155.Appearance.Options.UseTextOptions = True
        Me.btn155.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btn155.Image = My.Resources.right16x16
        Me.btn155.Location = New System.Drawing.Point(859, 596)
        Me.btn155.Name = "btn155"
        Me.btn155.Size = New System.Drawing.Size(147, 28)
        Me.btn155.TabIndex = 6
        Me.btn155.Text = "Upravit cenu dle smlouvy"
        '
        'btn135
        '
        Me.btn135.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn135.Appearance.Options.UseTextOptions = True
        Me.btn135.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btn135.Image = My.Resources.right16x16
        Me.btn135.Location = New System.Drawing.Point(706, 596)
        Me.btn135.Name = "btn135"
        Me.btn135.Size = New System.Drawing.Size(147, 28)
        Me.btn135.TabIndex = 5
        Me.btn135.Text = "Upravit cenu na 135 Kč"
        '
        'cmdOk
        '
        Me.cmdOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOk.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdOk.Appearance.Options.UseFont = True
        Me.cmdOk.Appearance.Options.UseTextOptions = True
        Me.cmdOk.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdOk.Image = My.Resources.ok16x16
        Me.cmdOk.Location = New System.Drawing.Point(1012, 596)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(147, 28)
        Me.cmdOk.TabIndex = 7
        Me.cmdOk.Text = "Ok"
        '
        'btnHelp
        '
        Me.btnHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnHelp.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnHelp.Appearance.Options.UseFont = True
        Me.btnHelp.Appearance.Options.UseTextOptions = True
        Me.btnHelp.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnHelp.Image = My.Resources.help16x16
        Me.btnHelp.Location = New System.Drawing.Point(14, 596)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(147, 28)
        Me.btnHelp.TabIndex = 3
        Me.btnHelp.Text = "Nápověda"
        '
        'btnCustom
        '
        Me.btnCustom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCustom.Appearance.Options.UseTextOptions = True
        Me.btnCustom.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnCustom.Image = My.Resources.right16x16
        Me.btnCustom.Location = New System.Drawing.Point(553, 596)
        Me.btnCustom.Name = "btnCustom"
        Me.btnCustom.Size = New System.Drawing.Size(147, 28)
        Me.btnCustom.TabIndex = 4
        Me.btnCustom.Text = "Upravit cenu ručně"
        '
        'frmPece80Hodin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1171, 636)
        Me.Controls.Add(Me.btnCustom)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.btn135)
        Me.Controls.Add(Me.btn155)
        Me.Controls.Add(Me.ctlMesic)
        Me.Controls.Add(Me.grdPece)
        Me.Controls.Add(Me.grdKlienti)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Icon = My.Resources.pece_ikona
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPece80Hodin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Péče nad 80 hodin"
        CType(Me.grdKlienti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKlienti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdKlientiView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdPece, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPece, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdPeceView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grdKlienti As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdKlientiView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bsKlienti As System.Windows.Forms.BindingSource
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRAJM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colADRESA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHODIN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents bsFiltr As System.Windows.Forms.BindingSource
    Friend WithEvents grdPece As DevExpress.XtraGrid.GridControl
    Friend WithEvents bsPece As System.Windows.Forms.BindingSource
    Friend WithEvents grdPeceView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOCET As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCENAUKONU As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAZEV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ctlMesic As PELVALIX.ctlMesic
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBARVA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUKONY_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents btn155 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn135 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnHelp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCustom As DevExpress.XtraEditors.SimpleButton
End Class
