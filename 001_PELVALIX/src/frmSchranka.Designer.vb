<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSchranka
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSchranka))
        Me.ImageCollection = New DevExpress.Utils.ImageCollection(Me.components)
        Me.conOznacit = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.JakoPřečtenéToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JakoNepřečtenéToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.DůležitéToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NedůležitéToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.KopírovatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SmazatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.panLeft = New System.Windows.Forms.Panel()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFiltr = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtevrit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNapoveda = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSmazat = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOznacit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTisk = New DevExpress.XtraEditors.SimpleButton()
        Me.btnVytvořit = New DevExpress.XtraEditors.SimpleButton()
        Me.panBottom = New System.Windows.Forms.Panel()
        Me.lblSoucet = New System.Windows.Forms.Label()
        Me.lblFiltr = New System.Windows.Forms.Label()
        Me.grdTabulka = New DevExpress.XtraGrid.GridControl()
        Me.grdTabulkaView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPREDMET = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRECTENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOTIFIKACE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATUM_VYTVORENI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colORIGINATOR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATUM_UDALOSTI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBODY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZAVAZNOST_TEXT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHVEZDICKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKUPINA1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKUPINA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ToolTipUdalosti = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.conOznacit.SuspendLayout()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panLeft.SuspendLayout()
        Me.panBottom.SuspendLayout()
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageCollection
        '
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
        '
        'conOznacit
        '
        Me.conOznacit.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JakoPřečtenéToolStripMenuItem, Me.JakoNepřečtenéToolStripMenuItem, Me.ToolStripSeparator2, Me.DůležitéToolStripMenuItem, Me.NedůležitéToolStripMenuItem, Me.ToolStripSeparator1, Me.KopírovatToolStripMenuItem, Me.ToolStripSeparator3, Me.SmazatToolStripMenuItem})
        Me.conOznacit.Name = "conOznacit"
        Me.conOznacit.Size = New System.Drawing.Size(160, 154)
        '
        'JakoPřečtenéToolStripMenuItem
        '
        Me.JakoPřečtenéToolStripMenuItem.Image = My.Resources.Resources.oznacit16x16
        Me.JakoPřečtenéToolStripMenuItem.Name = "JakoPřečtenéToolStripMenuItem"
        Me.JakoPřečtenéToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.JakoPřečtenéToolStripMenuItem.Text = "Jako přečtené"
        '
        'JakoNepřečtenéToolStripMenuItem
        '
        Me.JakoNepřečtenéToolStripMenuItem.Image = My.Resources.Resources.vykricnik16x16
        Me.JakoNepřečtenéToolStripMenuItem.Name = "JakoNepřečtenéToolStripMenuItem"
        Me.JakoNepřečtenéToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.JakoNepřečtenéToolStripMenuItem.Text = "Jako nepřečtené"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(156, 6)
        '
        'DůležitéToolStripMenuItem
        '
        Me.DůležitéToolStripMenuItem.Image = My.Resources.Resources.star16x16
        Me.DůležitéToolStripMenuItem.Name = "DůležitéToolStripMenuItem"
        Me.DůležitéToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.DůležitéToolStripMenuItem.Text = "Důležité"
        '
        'NedůležitéToolStripMenuItem
        '
        Me.NedůležitéToolStripMenuItem.Name = "NedůležitéToolStripMenuItem"
        Me.NedůležitéToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.NedůležitéToolStripMenuItem.Text = "Nedůležité"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(156, 6)
        '
        'KopírovatToolStripMenuItem
        '
        Me.KopírovatToolStripMenuItem.Image = My.Resources.Resources.organizatortras16x16
        Me.KopírovatToolStripMenuItem.Name = "KopírovatToolStripMenuItem"
        Me.KopírovatToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.KopírovatToolStripMenuItem.Text = "Kopírovat"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(156, 6)
        '
        'SmazatToolStripMenuItem
        '
        Me.SmazatToolStripMenuItem.Image = My.Resources.Resources.delete16x16
        Me.SmazatToolStripMenuItem.Name = "SmazatToolStripMenuItem"
        Me.SmazatToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.SmazatToolStripMenuItem.Text = "Smazat"
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(SpMsgUdalostiResult)
        '
        'panLeft
        '
        Me.panLeft.Controls.Add(Me.btnExport)
        Me.panLeft.Controls.Add(Me.btnFiltr)
        Me.panLeft.Controls.Add(Me.btnOtevrit)
        Me.panLeft.Controls.Add(Me.btnNapoveda)
        Me.panLeft.Controls.Add(Me.btnSmazat)
        Me.panLeft.Controls.Add(Me.btnOznacit)
        Me.panLeft.Controls.Add(Me.btnTisk)
        Me.panLeft.Controls.Add(Me.btnVytvořit)
        Me.panLeft.Dock = System.Windows.Forms.DockStyle.Top
        Me.panLeft.Location = New System.Drawing.Point(0, 0)
        Me.panLeft.Name = "panLeft"
        Me.panLeft.Size = New System.Drawing.Size(842, 47)
        Me.panLeft.TabIndex = 0
        '
        'btnExport
        '
        Me.btnExport.Appearance.Options.UseTextOptions = True
        Me.btnExport.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnExport.Image = My.Resources.Resources.kalendar16x16
        Me.btnExport.Location = New System.Drawing.Point(492, 12)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(90, 28)
        Me.btnExport.TabIndex = 5
        Me.btnExport.Text = "Export..."
        Me.btnExport.ToolTip = "Export událostí do formátu iCal"
        '
        'btnFiltr
        '
        Me.btnFiltr.Appearance.Options.UseTextOptions = True
        Me.btnFiltr.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnFiltr.Image = My.Resources.Resources.filtr16x16
        Me.btnFiltr.Location = New System.Drawing.Point(396, 12)
        Me.btnFiltr.Name = "btnFiltr"
        Me.btnFiltr.Size = New System.Drawing.Size(90, 28)
        Me.btnFiltr.TabIndex = 4
        Me.btnFiltr.Text = "Filtr..."
        '
        'btnOtevrit
        '
        Me.btnOtevrit.Appearance.Options.UseTextOptions = True
        Me.btnOtevrit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnOtevrit.Image = My.Resources.Resources.open16x16
        Me.btnOtevrit.Location = New System.Drawing.Point(108, 12)
        Me.btnOtevrit.Name = "btnOtevrit"
        Me.btnOtevrit.Size = New System.Drawing.Size(90, 28)
        Me.btnOtevrit.TabIndex = 1
        Me.btnOtevrit.Text = "Otevřít"
        '
        'btnNapoveda
        '
        Me.btnNapoveda.Appearance.Options.UseTextOptions = True
        Me.btnNapoveda.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnNapoveda.Image = My.Resources.Resources.help16x16
        Me.btnNapoveda.Location = New System.Drawing.Point(684, 12)
        Me.btnNapoveda.Name = "btnNapoveda"
        Me.btnNapoveda.Size = New System.Drawing.Size(90, 28)
        Me.btnNapoveda.TabIndex = 7
        Me.btnNapoveda.Text = "Nápověda"
        '
        'btnSmazat
        '
        Me.btnSmazat.Appearance.Options.UseTextOptions = True
        Me.btnSmazat.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnSmazat.Image = My.Resources.Resources.delete16x16
        Me.btnSmazat.Location = New System.Drawing.Point(588, 12)
        Me.btnSmazat.Name = "btnSmazat"
        Me.btnSmazat.Size = New System.Drawing.Size(90, 28)
        Me.btnSmazat.TabIndex = 6
        Me.btnSmazat.Text = "Smazat"
        Me.btnSmazat.ToolTip = "Smazat událost"
        '
        'btnOznacit
        '
        Me.btnOznacit.Appearance.Options.UseTextOptions = True
        Me.btnOznacit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnOznacit.Image = My.Resources.Resources.allowed16x16
        Me.btnOznacit.Location = New System.Drawing.Point(204, 12)
        Me.btnOznacit.Name = "btnOznacit"
        Me.btnOznacit.Size = New System.Drawing.Size(90, 28)
        Me.btnOznacit.TabIndex = 2
        Me.btnOznacit.Text = "Označit..."
        '
        'btnTisk
        '
        Me.btnTisk.Appearance.Options.UseTextOptions = True
        Me.btnTisk.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnTisk.Image = My.Resources.Resources.tisk16x16
        Me.btnTisk.Location = New System.Drawing.Point(300, 12)
        Me.btnTisk.Name = "btnTisk"
        Me.btnTisk.Size = New System.Drawing.Size(90, 28)
        Me.btnTisk.TabIndex = 3
        Me.btnTisk.Text = "Tisk..."
        '
        'btnVytvořit
        '
        Me.btnVytvořit.Appearance.Options.UseTextOptions = True
        Me.btnVytvořit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnVytvořit.Image = My.Resources.Resources.novy16x16
        Me.btnVytvořit.Location = New System.Drawing.Point(12, 12)
        Me.btnVytvořit.Name = "btnVytvořit"
        Me.btnVytvořit.Size = New System.Drawing.Size(90, 28)
        Me.btnVytvořit.TabIndex = 0
        Me.btnVytvořit.Text = "Vytvořit"
        '
        'panBottom
        '
        Me.panBottom.Controls.Add(Me.lblSoucet)
        Me.panBottom.Controls.Add(Me.lblFiltr)
        Me.panBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panBottom.Location = New System.Drawing.Point(0, 462)
        Me.panBottom.Name = "panBottom"
        Me.panBottom.Size = New System.Drawing.Size(842, 24)
        Me.panBottom.TabIndex = 2
        '
        'lblSoucet
        '
        Me.lblSoucet.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSoucet.BackColor = System.Drawing.SystemColors.Control
        Me.lblSoucet.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSoucet.Location = New System.Drawing.Point(804, 5)
        Me.lblSoucet.Name = "lblSoucet"
        Me.lblSoucet.Size = New System.Drawing.Size(26, 14)
        Me.lblSoucet.TabIndex = 1
        Me.lblSoucet.Text = "..."
        Me.lblSoucet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFiltr
        '
        Me.lblFiltr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblFiltr.AutoSize = True
        Me.lblFiltr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFiltr.Location = New System.Drawing.Point(3, 6)
        Me.lblFiltr.Name = "lblFiltr"
        Me.lblFiltr.Size = New System.Drawing.Size(16, 15)
        Me.lblFiltr.TabIndex = 0
        Me.lblFiltr.Text = "..."
        '
        'grdTabulka
        '
        Me.grdTabulka.DataSource = Me.bsData
        Me.grdTabulka.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdTabulka.Location = New System.Drawing.Point(0, 47)
        Me.grdTabulka.MainView = Me.grdTabulkaView
        Me.grdTabulka.Name = "grdTabulka"
        Me.grdTabulka.Size = New System.Drawing.Size(842, 415)
        Me.grdTabulka.TabIndex = 1
        Me.grdTabulka.ToolTipController = Me.ToolTipUdalosti
        Me.grdTabulka.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdTabulkaView})
        '
        'grdTabulkaView
        '
        Me.grdTabulkaView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colPREDMET, Me.colPRECTENO, Me.colNOTIFIKACE, Me.colDATUM_VYTVORENI, Me.colORIGINATOR, Me.colDATUM_UDALOSTI, Me.colBODY, Me.colZAVAZNOST_TEXT, Me.colHVEZDICKA, Me.colSKUPINA1, Me.colSKUPINA2})
        Me.grdTabulkaView.GridControl = Me.grdTabulka
        Me.grdTabulkaView.Images = Me.ImageCollection
        Me.grdTabulkaView.Name = "grdTabulkaView"
        Me.grdTabulkaView.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdTabulkaView.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdTabulkaView.OptionsBehavior.Editable = False
        Me.grdTabulkaView.OptionsCustomization.AllowColumnMoving = False
        Me.grdTabulkaView.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdTabulkaView.OptionsSelection.MultiSelect = True
        Me.grdTabulkaView.OptionsView.ShowGroupPanel = False
        Me.grdTabulkaView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDATUM_UDALOSTI, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        '
        'colPREDMET
        '
        Me.colPREDMET.Caption = "Předmět"
        Me.colPREDMET.FieldName = "PREDMET"
        Me.colPREDMET.Name = "colPREDMET"
        Me.colPREDMET.ToolTip = "Předmět události"
        Me.colPREDMET.Visible = True
        Me.colPREDMET.VisibleIndex = 2
        Me.colPREDMET.Width = 96
        '
        'colPRECTENO
        '
        Me.colPRECTENO.FieldName = "PRECTENO"
        Me.colPRECTENO.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.colPRECTENO.ImageIndex = 0
        Me.colPRECTENO.MaxWidth = 25
        Me.colPRECTENO.MinWidth = 25
        Me.colPRECTENO.Name = "colPRECTENO"
        Me.colPRECTENO.OptionsColumn.AllowMove = False
        Me.colPRECTENO.OptionsColumn.AllowShowHide = False
        Me.colPRECTENO.OptionsColumn.AllowSize = False
        Me.colPRECTENO.OptionsColumn.FixedWidth = True
        Me.colPRECTENO.OptionsColumn.ShowCaption = False
        Me.colPRECTENO.OptionsFilter.AllowFilter = False
        Me.colPRECTENO.ToolTip = "Označuje, zda byla událost uživatelem přečtena či nikoliv"
        Me.colPRECTENO.Visible = True
        Me.colPRECTENO.VisibleIndex = 3
        Me.colPRECTENO.Width = 25
        '
        'colNOTIFIKACE
        '
        Me.colNOTIFIKACE.FieldName = "NOTIFIKACE"
        Me.colNOTIFIKACE.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.colNOTIFIKACE.ImageIndex = 7
        Me.colNOTIFIKACE.MaxWidth = 25
        Me.colNOTIFIKACE.MinWidth = 25
        Me.colNOTIFIKACE.Name = "colNOTIFIKACE"
        Me.colNOTIFIKACE.OptionsColumn.AllowShowHide = False
        Me.colNOTIFIKACE.OptionsColumn.AllowSize = False
        Me.colNOTIFIKACE.OptionsColumn.FixedWidth = True
        Me.colNOTIFIKACE.OptionsColumn.ShowCaption = False
        Me.colNOTIFIKACE.OptionsFilter.AllowFilter = False
        Me.colNOTIFIKACE.ToolTip = "Zobrazuje čas připomenutí události"
        Me.colNOTIFIKACE.Visible = True
        Me.colNOTIFIKACE.VisibleIndex = 4
        Me.colNOTIFIKACE.Width = 25
        '
        'colDATUM_VYTVORENI
        '
        Me.colDATUM_VYTVORENI.Caption = "Vytvořeno"
        Me.colDATUM_VYTVORENI.DisplayFormat.FormatString = "g"
        Me.colDATUM_VYTVORENI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colDATUM_VYTVORENI.FieldName = "DATUM_VYTVORENI"
        Me.colDATUM_VYTVORENI.Name = "colDATUM_VYTVORENI"
        Me.colDATUM_VYTVORENI.ToolTip = "Kdy byla událost vytvořena"
        Me.colDATUM_VYTVORENI.Visible = True
        Me.colDATUM_VYTVORENI.VisibleIndex = 7
        Me.colDATUM_VYTVORENI.Width = 96
        '
        'colORIGINATOR
        '
        Me.colORIGINATOR.Caption = "Vytvořil"
        Me.colORIGINATOR.FieldName = "ORIGINATOR"
        Me.colORIGINATOR.Name = "colORIGINATOR"
        Me.colORIGINATOR.ToolTip = "Kdo vytvořil událost"
        Me.colORIGINATOR.Visible = True
        Me.colORIGINATOR.VisibleIndex = 8
        Me.colORIGINATOR.Width = 96
        '
        'colDATUM_UDALOSTI
        '
        Me.colDATUM_UDALOSTI.Caption = "Datum"
        Me.colDATUM_UDALOSTI.DisplayFormat.FormatString = "g"
        Me.colDATUM_UDALOSTI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colDATUM_UDALOSTI.FieldName = "DATUM_UDALOSTI"
        Me.colDATUM_UDALOSTI.Name = "colDATUM_UDALOSTI"
        Me.colDATUM_UDALOSTI.ToolTip = "Datum a čas události"
        Me.colDATUM_UDALOSTI.Visible = True
        Me.colDATUM_UDALOSTI.VisibleIndex = 1
        Me.colDATUM_UDALOSTI.Width = 96
        '
        'colBODY
        '
        Me.colBODY.Caption = "Text náhled"
        Me.colBODY.FieldName = "BODY"
        Me.colBODY.Name = "colBODY"
        Me.colBODY.ToolTip = "Zobrazuje ve zkrácené formě text události"
        Me.colBODY.Visible = True
        Me.colBODY.VisibleIndex = 5
        Me.colBODY.Width = 96
        '
        'colZAVAZNOST_TEXT
        '
        Me.colZAVAZNOST_TEXT.AppearanceCell.Options.UseTextOptions = True
        Me.colZAVAZNOST_TEXT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colZAVAZNOST_TEXT.Caption = "Důležitost"
        Me.colZAVAZNOST_TEXT.FieldName = "ZAVAZNOST_TEXT"
        Me.colZAVAZNOST_TEXT.Name = "colZAVAZNOST_TEXT"
        Me.colZAVAZNOST_TEXT.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colZAVAZNOST_TEXT.ToolTip = "5 stupňové označení důležitosti události (podobně jako v agendě denních záznamů)"
        Me.colZAVAZNOST_TEXT.Visible = True
        Me.colZAVAZNOST_TEXT.VisibleIndex = 6
        Me.colZAVAZNOST_TEXT.Width = 96
        '
        'colHVEZDICKA
        '
        Me.colHVEZDICKA.FieldName = "HVEZDICKA"
        Me.colHVEZDICKA.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.colHVEZDICKA.ImageIndex = 1
        Me.colHVEZDICKA.MaxWidth = 25
        Me.colHVEZDICKA.MinWidth = 25
        Me.colHVEZDICKA.Name = "colHVEZDICKA"
        Me.colHVEZDICKA.OptionsColumn.AllowMove = False
        Me.colHVEZDICKA.OptionsColumn.AllowSize = False
        Me.colHVEZDICKA.OptionsColumn.FixedWidth = True
        Me.colHVEZDICKA.OptionsColumn.ShowCaption = False
        Me.colHVEZDICKA.OptionsFilter.AllowFilter = False
        Me.colHVEZDICKA.ToolTip = "Označuje události s hvězdičkou"
        Me.colHVEZDICKA.Visible = True
        Me.colHVEZDICKA.VisibleIndex = 0
        Me.colHVEZDICKA.Width = 25
        '
        'colSKUPINA1
        '
        Me.colSKUPINA1.Caption = "S1"
        Me.colSKUPINA1.FieldName = "SKUPINA1"
        Me.colSKUPINA1.Name = "colSKUPINA1"
        Me.colSKUPINA1.ToolTip = "Kategorie události Skupina 1"
        Me.colSKUPINA1.Visible = True
        Me.colSKUPINA1.VisibleIndex = 9
        Me.colSKUPINA1.Width = 65
        '
        'colSKUPINA2
        '
        Me.colSKUPINA2.Caption = "S2"
        Me.colSKUPINA2.FieldName = "SKUPINA2"
        Me.colSKUPINA2.Name = "colSKUPINA2"
        Me.colSKUPINA2.ToolTip = "Kategorie události Skupina 2"
        Me.colSKUPINA2.Visible = True
        Me.colSKUPINA2.VisibleIndex = 10
        Me.colSKUPINA2.Width = 65
        '
        'frmSchranka
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(842, 486)
        Me.Controls.Add(Me.grdTabulka)
        Me.Controls.Add(Me.panBottom)
        Me.Controls.Add(Me.panLeft)
        Me.Icon = My.Resources.Resources.hlavni_ikona_aplikace
        Me.Name = "frmSchranka"
        Me.Text = "Události uživatele"
        CType(Me.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.conOznacit.ResumeLayout(False)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panLeft.ResumeLayout(False)
        Me.panBottom.ResumeLayout(False)
        Me.panBottom.PerformLayout()
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents ImageCollection As DevExpress.Utils.ImageCollection
    Friend WithEvents conOznacit As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents JakoPřečtenéToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JakoNepřečtenéToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DůležitéToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NedůležitéToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KopírovatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SmazatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents panLeft As System.Windows.Forms.Panel
    Friend WithEvents btnFiltr As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtevrit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNapoveda As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSmazat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOznacit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTisk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnVytvořit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents panBottom As System.Windows.Forms.Panel
    Friend WithEvents lblSoucet As System.Windows.Forms.Label
    Friend WithEvents lblFiltr As System.Windows.Forms.Label
    Friend WithEvents grdTabulka As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdTabulkaView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPREDMET As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRECTENO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATUM_VYTVORENI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colORIGINATOR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATUM_UDALOSTI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBODY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZAVAZNOST_TEXT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHVEZDICKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKUPINA1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKUPINA2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colNOTIFIKACE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ToolTipUdalosti As DevExpress.Utils.ToolTipController
End Class
