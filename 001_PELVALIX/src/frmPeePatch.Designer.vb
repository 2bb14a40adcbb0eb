<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPeePatch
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmbCtecka = New System.Windows.Forms.ComboBox()
        Me.bsCtecka = New System.Windows.Forms.BindingSource()
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.bsCteckadata = New System.Windows.Forms.BindingSource()
        Me.lblCtecka = New System.Windows.Forms.Label()
        Me.btnDo = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbRounding = New System.Windows.Forms.ComboBox()
        Me.chkDialog = New System.Windows.Forms.CheckBox()
        Me.btnTisk = New DevExpress.XtraEditors.SimpleButton()
        Me.grdTabulka = New DevExpress.XtraGrid.GridControl()
        Me.grdTabulkaView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPecovatelka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBC_TIMESTAMP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKlient = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUkon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVyznam = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBC_BARDATA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGPS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemHyperLinkEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCtecka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCteckadata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.ctecka
        Me.PictureBox1.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'cmbCtecka
        '
        Me.cmbCtecka.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCtecka.FormattingEnabled = True
        Me.cmbCtecka.Location = New System.Drawing.Point(254, 12)
        Me.cmbCtecka.Name = "cmbCtecka"
        Me.cmbCtecka.Size = New System.Drawing.Size(221, 23)
        Me.cmbCtecka.TabIndex = 1
        '
        'bsCtecka
        '
        Me.bsCtecka.DataSource = GetType(CTECKA)
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Image = My.Resources.Resources.cancel16x16
        Me.btnOk.Location = New System.Drawing.Point(675, 479)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(100, 25)
        Me.btnOk.TabIndex = 8
        Me.btnOk.Text = "Zavřít"
        '
        'bsCteckadata
        '
        Me.bsCteckadata.DataSource = GetType(CTECKADATA)
        '
        'lblCtecka
        '
        Me.lblCtecka.AutoSize = True
        Me.lblCtecka.Location = New System.Drawing.Point(110, 15)
        Me.lblCtecka.Name = "lblCtecka"
        Me.lblCtecka.Size = New System.Drawing.Size(81, 15)
        Me.lblCtecka.TabIndex = 0
        Me.lblCtecka.Text = "Zvolte čtečku:"
        '
        'btnDo
        '
        Me.btnDo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDo.Location = New System.Drawing.Point(12, 479)
        Me.btnDo.Name = "btnDo"
        Me.btnDo.Size = New System.Drawing.Size(100, 25)
        Me.btnDo.TabIndex = 6
        Me.btnDo.Text = "Zpracovat..."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(110, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(127, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Zvolte zaokrouhlování:"
        '
        'cmbRounding
        '
        Me.cmbRounding.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRounding.FormattingEnabled = True
        Me.cmbRounding.Location = New System.Drawing.Point(254, 39)
        Me.cmbRounding.Name = "cmbRounding"
        Me.cmbRounding.Size = New System.Drawing.Size(221, 23)
        Me.cmbRounding.TabIndex = 3
        '
        'chkDialog
        '
        Me.chkDialog.AutoSize = True
        Me.chkDialog.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkDialog.Checked = True
        Me.chkDialog.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDialog.Location = New System.Drawing.Point(227, 68)
        Me.chkDialog.Name = "chkDialog"
        Me.chkDialog.Size = New System.Drawing.Size(248, 19)
        Me.chkDialog.TabIndex = 4
        Me.chkDialog.Text = "Zobrazovat dialog pouze pro sporné kódy:"
        Me.chkDialog.UseVisualStyleBackColor = True
        '
        'btnTisk
        '
        Me.btnTisk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnTisk.Image = My.Resources.Resources.tisk16x16
        Me.btnTisk.Location = New System.Drawing.Point(126, 479)
        Me.btnTisk.Name = "btnTisk"
        Me.btnTisk.Size = New System.Drawing.Size(100, 25)
        Me.btnTisk.TabIndex = 7
        Me.btnTisk.Text = "Tisk..."
        '
        'grdTabulka
        '
        Me.grdTabulka.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdTabulka.DataSource = Me.bsCteckadata
        Me.grdTabulka.Location = New System.Drawing.Point(12, 107)
        Me.grdTabulka.MainView = Me.grdTabulkaView
        Me.grdTabulka.Name = "grdTabulka"
        Me.grdTabulka.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemHyperLinkEdit1})
        Me.grdTabulka.Size = New System.Drawing.Size(763, 366)
        Me.grdTabulka.TabIndex = 5
        Me.grdTabulka.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdTabulkaView})
        '
        'grdTabulkaView
        '
        Me.grdTabulkaView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colPecovatelka, Me.colBC_TIMESTAMP, Me.colKlient, Me.colUkon, Me.colVyznam, Me.colBC_BARDATA, Me.colGPS})
        Me.grdTabulkaView.GridControl = Me.grdTabulka
        Me.grdTabulkaView.Name = "grdTabulkaView"
        Me.grdTabulkaView.OptionsBehavior.Editable = False
        Me.grdTabulkaView.OptionsBehavior.ReadOnly = True
        Me.grdTabulkaView.OptionsCustomization.AllowColumnMoving = False
        Me.grdTabulkaView.OptionsCustomization.AllowFilter = False
        Me.grdTabulkaView.OptionsCustomization.AllowGroup = False
        Me.grdTabulkaView.OptionsCustomization.AllowQuickHideColumns = False
        Me.grdTabulkaView.OptionsCustomization.AllowSort = False
        Me.grdTabulkaView.OptionsDetail.EnableMasterViewMode = False
        Me.grdTabulkaView.OptionsFind.AllowFindPanel = False
        Me.grdTabulkaView.OptionsMenu.EnableColumnMenu = False
        Me.grdTabulkaView.OptionsMenu.EnableFooterMenu = False
        Me.grdTabulkaView.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdTabulkaView.OptionsMenu.ShowAutoFilterRowItem = False
        Me.grdTabulkaView.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.grdTabulkaView.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.grdTabulkaView.OptionsMenu.ShowSplitItem = False
        Me.grdTabulkaView.OptionsSelection.MultiSelect = True
        Me.grdTabulkaView.OptionsView.ShowGroupPanel = False
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        '
        'colPecovatelka
        '
        Me.colPecovatelka.Caption = "Pečovatelka"
        Me.colPecovatelka.FieldName = "myPracovnikPrajm"
        Me.colPecovatelka.Name = "colPecovatelka"
        Me.colPecovatelka.Visible = True
        Me.colPecovatelka.VisibleIndex = 0
        '
        'colBC_TIMESTAMP
        '
        Me.colBC_TIMESTAMP.Caption = "Datum"
        Me.colBC_TIMESTAMP.DisplayFormat.FormatString = "G"
        Me.colBC_TIMESTAMP.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colBC_TIMESTAMP.FieldName = "BC_TIMESTAMP"
        Me.colBC_TIMESTAMP.Name = "colBC_TIMESTAMP"
        Me.colBC_TIMESTAMP.Visible = True
        Me.colBC_TIMESTAMP.VisibleIndex = 1
        '
        'colKlient
        '
        Me.colKlient.Caption = "Klient"
        Me.colKlient.FieldName = "myKlientPRAJM"
        Me.colKlient.Name = "colKlient"
        Me.colKlient.Visible = True
        Me.colKlient.VisibleIndex = 2
        '
        'colUkon
        '
        Me.colUkon.Caption = "Úkon"
        Me.colUkon.FieldName = "myUkonNazev"
        Me.colUkon.Name = "colUkon"
        Me.colUkon.Visible = True
        Me.colUkon.VisibleIndex = 3
        '
        'colVyznam
        '
        Me.colVyznam.AppearanceCell.Options.UseTextOptions = True
        Me.colVyznam.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colVyznam.Caption = "Význam"
        Me.colVyznam.FieldName = "Druh"
        Me.colVyznam.Name = "colVyznam"
        Me.colVyznam.Visible = True
        Me.colVyznam.VisibleIndex = 4
        '
        'colBC_BARDATA
        '
        Me.colBC_BARDATA.Caption = "Data"
        Me.colBC_BARDATA.FieldName = "BC_BARDATA"
        Me.colBC_BARDATA.Name = "colBC_BARDATA"
        Me.colBC_BARDATA.Visible = True
        Me.colBC_BARDATA.VisibleIndex = 5
        '
        'colGPS
        '
        Me.colGPS.Caption = "Poloha"
        Me.colGPS.ColumnEdit = Me.RepositoryItemHyperLinkEdit1
        Me.colGPS.FieldName = "POZICE"
        Me.colGPS.Name = "colGPS"
        Me.colGPS.Visible = True
        Me.colGPS.VisibleIndex = 6
        '
        'RepositoryItemHyperLinkEdit1
        '
        Me.RepositoryItemHyperLinkEdit1.AutoHeight = False
        Me.RepositoryItemHyperLinkEdit1.Name = "RepositoryItemHyperLinkEdit1"
        '
        'frmPeePatch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(787, 514)
        Me.Controls.Add(Me.grdTabulka)
        Me.Controls.Add(Me.btnTisk)
        Me.Controls.Add(Me.chkDialog)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbRounding)
        Me.Controls.Add(Me.btnDo)
        Me.Controls.Add(Me.lblCtecka)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.cmbCtecka)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Icon = My.Resources.Resources.filtr_ikona
        Me.Name = "frmPeePatch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Synchronizace dat čtečky"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCtecka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCteckadata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmbCtecka As System.Windows.Forms.ComboBox
    Friend WithEvents bsCtecka As BindingSource
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bsCteckadata As System.Windows.Forms.BindingSource
    Friend WithEvents lblCtecka As Label
    Friend WithEvents btnDo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As Label
    Friend WithEvents cmbRounding As ComboBox
    Friend WithEvents chkDialog As CheckBox
    Friend WithEvents btnTisk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdTabulka As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdTabulkaView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPecovatelka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBC_TIMESTAMP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKlient As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUkon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVyznam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBC_BARDATA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGPS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemHyperLinkEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
End Class
