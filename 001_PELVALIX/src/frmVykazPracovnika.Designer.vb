<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVykazPracovnika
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
        Me.grdTabulkaView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbPracovnik = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.btnPredDen = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNaslDen = New DevExpress.XtraEditors.SimpleButton()
        Me.conMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PracovnikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KlientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SmlouvaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UkonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MapaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnCesta = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTisk = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPracovnik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.conMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'grdTabulka
        '
        Me.grdTabulka.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdTabulka.Location = New System.Drawing.Point(12, 40)
        Me.grdTabulka.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grdTabulka.MainView = Me.grdTabulkaView
        Me.grdTabulka.Name = "grdTabulka"
        Me.grdTabulka.Size = New System.Drawing.Size(760, 309)
        Me.grdTabulka.TabIndex = 6
        Me.grdTabulka.ToolTipController = Me.ToolTipController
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
        Me.grdTabulkaView.OptionsSelection.MultiSelect = True
        Me.grdTabulkaView.OptionsView.ShowGroupPanel = False
        Me.grdTabulkaView.RowHeight = 22
        '
        'ToolTipController
        '
        Me.ToolTipController.AllowHtmlText = True
        Me.ToolTipController.AutoPopDelay = 10000
        Me.ToolTipController.CloseOnClick = DevExpress.Utils.DefaultBoolean.[False]
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(VykazPracovnikaFiltr)
        '
        'cmbPracovnik
        '
        Me.cmbPracovnik.EditValue = ""
        Me.cmbPracovnik.Location = New System.Drawing.Point(12, 12)
        Me.cmbPracovnik.Name = "cmbPracovnik"
        Me.cmbPracovnik.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmbPracovnik.Properties.Appearance.Options.UseFont = True
        Me.cmbPracovnik.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbPracovnik.Properties.NullText = "(všichni pracovníci)"
        Me.cmbPracovnik.Properties.View = Me.GridView1
        Me.cmbPracovnik.Size = New System.Drawing.Size(226, 22)
        Me.cmbPracovnik.TabIndex = 0
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'deDatum
        '
        Me.deDatum.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFiltr, "Datum", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.deDatum.EditValue = Nothing
        Me.deDatum.Location = New System.Drawing.Point(283, 12)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deDatum.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.deDatum.Properties.Appearance.Options.UseFont = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.deDatum.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Size = New System.Drawing.Size(100, 22)
        Me.deDatum.TabIndex = 2
        '
        'btnPredDen
        '
        Me.btnPredDen.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnPredDen.Appearance.Options.UseFont = True
        Me.btnPredDen.Image = My.Resources.left16x16
        Me.btnPredDen.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnPredDen.Location = New System.Drawing.Point(244, 12)
        Me.btnPredDen.Name = "btnPredDen"
        Me.btnPredDen.Size = New System.Drawing.Size(33, 22)
        Me.btnPredDen.TabIndex = 1
        '
        'btnNaslDen
        '
        Me.btnNaslDen.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnNaslDen.Appearance.Options.UseFont = True
        Me.btnNaslDen.Image = My.Resources.right16x16
        Me.btnNaslDen.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnNaslDen.Location = New System.Drawing.Point(389, 12)
        Me.btnNaslDen.Name = "btnNaslDen"
        Me.btnNaslDen.Size = New System.Drawing.Size(33, 22)
        Me.btnNaslDen.TabIndex = 3
        '
        'conMenu
        '
        Me.conMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PracovnikToolStripMenuItem, Me.KlientToolStripMenuItem, Me.SmlouvaToolStripMenuItem, Me.UkonToolStripMenuItem, Me.MapaToolStripMenuItem})
        Me.conMenu.Name = "conMenu"
        Me.conMenu.Size = New System.Drawing.Size(205, 114)
        '
        'PracovnikToolStripMenuItem
        '
        Me.PracovnikToolStripMenuItem.Image = My.Resources.pracovnik16x16
        Me.PracovnikToolStripMenuItem.Name = "PracovnikToolStripMenuItem"
        Me.PracovnikToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.PracovnikToolStripMenuItem.Text = "Otevřít kartu pracovníka"
        '
        'KlientToolStripMenuItem
        '
        Me.KlientToolStripMenuItem.Image = My.Resources.klienti16x16
        Me.KlientToolStripMenuItem.Name = "KlientToolStripMenuItem"
        Me.KlientToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.KlientToolStripMenuItem.Text = "Otevřít kartu klienta"
        '
        'SmlouvaToolStripMenuItem
        '
        Me.SmlouvaToolStripMenuItem.Image = My.Resources.smlouva16x16
        Me.SmlouvaToolStripMenuItem.Name = "SmlouvaToolStripMenuItem"
        Me.SmlouvaToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.SmlouvaToolStripMenuItem.Text = "Otevřít aktuální smlouvu"
        '
        'UkonToolStripMenuItem
        '
        Me.UkonToolStripMenuItem.Image = My.Resources.ukony16x16
        Me.UkonToolStripMenuItem.Name = "UkonToolStripMenuItem"
        Me.UkonToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.UkonToolStripMenuItem.Text = "Otevřít úkon"
        Me.UkonToolStripMenuItem.Visible = False
        '
        'MapaToolStripMenuItem
        '
        Me.MapaToolStripMenuItem.Image = My.Resources.map_icon
        Me.MapaToolStripMenuItem.Name = "MapaToolStripMenuItem"
        Me.MapaToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.MapaToolStripMenuItem.Text = "Otevřít mapu"
        '
        'btnCesta
        '
        Me.btnCesta.Appearance.Options.UseTextOptions = True
        Me.btnCesta.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnCesta.Image = My.Resources.map_icon
        Me.btnCesta.Location = New System.Drawing.Point(428, 12)
        Me.btnCesta.Name = "btnCesta"
        Me.btnCesta.Size = New System.Drawing.Size(163, 22)
        Me.btnCesta.TabIndex = 4
        Me.btnCesta.Text = "Denní cesta pracovníka"
        '
        'btnTisk
        '
        Me.btnTisk.Appearance.Options.UseTextOptions = True
        Me.btnTisk.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnTisk.Image = My.Resources.tisk16x16
        Me.btnTisk.Location = New System.Drawing.Point(597, 12)
        Me.btnTisk.Name = "btnTisk"
        Me.btnTisk.Size = New System.Drawing.Size(92, 22)
        Me.btnTisk.TabIndex = 5
        Me.btnTisk.Text = "Tisk..."
        '
        'frmVykazPracovnika
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(784, 361)
        Me.Controls.Add(Me.btnTisk)
        Me.Controls.Add(Me.btnCesta)
        Me.Controls.Add(Me.btnNaslDen)
        Me.Controls.Add(Me.btnPredDen)
        Me.Controls.Add(Me.deDatum)
        Me.Controls.Add(Me.cmbPracovnik)
        Me.Controls.Add(Me.grdTabulka)
        Me.Icon = My.Resources.pracovnik_ikona
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVykazPracovnika"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Výkaz pracovníka"
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPracovnik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.conMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grdTabulka As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdTabulkaView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bsFiltr As System.Windows.Forms.BindingSource
    Friend WithEvents cmbPracovnik As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnPredDen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNaslDen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents conMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PracovnikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KlientToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmlouvaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UkonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MapaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents btnCesta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTisk As DevExpress.XtraEditors.SimpleButton
End Class
