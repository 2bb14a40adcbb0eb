<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKontrola
    Inherits PELVALIX.frmBasicEdit

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents txtDo As PELVALIX.TimeTextBox
    Public WithEvents txtOd As PELVALIX.TimeTextBox
    Public WithEvents cmbProvedl As System.Windows.Forms.ComboBox
    Public WithEvents txtText As System.Windows.Forms.TextBox
    Public WithEvents bsData As System.Windows.Forms.BindingSource
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKontrola))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbProvedl = New System.Windows.Forms.ComboBox
        Me.txtText = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblKlient = New System.Windows.Forms.Label
        Me.txtMisto = New System.Windows.Forms.TextBox
        Me.lblMisto = New System.Windows.Forms.Label
        Me.txtUcel = New System.Windows.Forms.TextBox
        Me.lblUcel = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lnkPece = New System.Windows.Forms.LinkLabel
        Me.cmbSkupina2 = New System.Windows.Forms.ComboBox
        Me.cmbSkupina1 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.lnkVyberTextu = New System.Windows.Forms.LinkLabel
        Me.txtDo = New PELVALIX.TimeTextBox
        Me.txtOd = New PELVALIX.TimeTextBox
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.tabKontrola = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.lblGPS = New System.Windows.Forms.Label
        Me.lnkGPS = New System.Windows.Forms.LinkLabel
        Me.cmbDulezitost2 = New DevExpress.XtraEditors.ImageComboBoxEdit
        Me.deDatum = New DevExpress.XtraEditors.DateEdit
        Me.cmbKlienti2 = New DevExpress.XtraEditors.SearchLookUpEdit
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.tabDokumenty = New System.Windows.Forms.TabPage
        Me.grdDokumenty = New DevExpress.XtraGrid.GridControl
        Me.grdDokumentyView = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.btnOtevritDokument = New DevExpress.XtraEditors.SimpleButton
        Me.btnVlastnostiDokument = New DevExpress.XtraEditors.SimpleButton
        Me.btnOdstranitDokument = New DevExpress.XtraEditors.SimpleButton
        Me.btnPridatDokument = New DevExpress.XtraEditors.SimpleButton
        Me.tabQR = New System.Windows.Forms.TabPage
        Me.Label8 = New System.Windows.Forms.Label
        Me.Viewer = New GrapeCity.ActiveReports.Viewer.Win.Viewer
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabKontrola.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.cmbDulezitost2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbKlienti2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDokumenty.SuspendLayout()
        CType(Me.grdDokumenty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDokumentyView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabQR.SuspendLayout()
        Me.SuspendLayout()
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.KONTROLA)
        '
        'cmbProvedl
        '
        Me.cmbProvedl.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbProvedl.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbProvedl.BackColor = System.Drawing.SystemColors.Window
        Me.cmbProvedl.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbProvedl.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "PROVEDL", True))
        Me.cmbProvedl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbProvedl.Location = New System.Drawing.Point(92, 73)
        Me.cmbProvedl.Name = "cmbProvedl"
        Me.cmbProvedl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbProvedl.Size = New System.Drawing.Size(417, 23)
        Me.cmbProvedl.TabIndex = 9
        '
        'txtText
        '
        Me.txtText.AcceptsReturn = True
        Me.txtText.BackColor = System.Drawing.SystemColors.Window
        Me.txtText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtText.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "TEXT", True))
        Me.txtText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtText.Location = New System.Drawing.Point(92, 227)
        Me.txtText.Multiline = True
        Me.txtText.Name = "txtText"
        Me.txtText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtText.Size = New System.Drawing.Size(417, 187)
        Me.txtText.TabIndex = 21
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(380, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(25, 15)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Do:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(218, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(46, 15)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Čas od:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(16, 230)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(31, 15)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Text:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(16, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(50, 15)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Provedl:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(48, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Datum:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKlient
        '
        Me.lblKlient.AutoSize = True
        Me.lblKlient.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKlient.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKlient.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKlient.Location = New System.Drawing.Point(16, 14)
        Me.lblKlient.Name = "lblKlient"
        Me.lblKlient.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKlient.Size = New System.Drawing.Size(43, 15)
        Me.lblKlient.TabIndex = 0
        Me.lblKlient.Text = "Klient:"
        Me.lblKlient.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMisto
        '
        Me.txtMisto.AcceptsReturn = True
        Me.txtMisto.BackColor = System.Drawing.SystemColors.Window
        Me.txtMisto.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMisto.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "MISTO", True))
        Me.txtMisto.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMisto.Location = New System.Drawing.Point(92, 167)
        Me.txtMisto.MaxLength = 200
        Me.txtMisto.Name = "txtMisto"
        Me.txtMisto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMisto.Size = New System.Drawing.Size(417, 23)
        Me.txtMisto.TabIndex = 16
        '
        'lblMisto
        '
        Me.lblMisto.AutoSize = True
        Me.lblMisto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMisto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMisto.Location = New System.Drawing.Point(16, 170)
        Me.lblMisto.Name = "lblMisto"
        Me.lblMisto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMisto.Size = New System.Drawing.Size(40, 15)
        Me.lblMisto.TabIndex = 15
        Me.lblMisto.Text = "Místo:"
        Me.lblMisto.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtUcel
        '
        Me.txtUcel.AcceptsReturn = True
        Me.txtUcel.BackColor = System.Drawing.SystemColors.Window
        Me.txtUcel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUcel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "VEC", True))
        Me.txtUcel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUcel.Location = New System.Drawing.Point(92, 196)
        Me.txtUcel.MaxLength = 200
        Me.txtUcel.Name = "txtUcel"
        Me.txtUcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUcel.Size = New System.Drawing.Size(417, 23)
        Me.txtUcel.TabIndex = 18
        '
        'lblUcel
        '
        Me.lblUcel.AutoSize = True
        Me.lblUcel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblUcel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUcel.Location = New System.Drawing.Point(16, 199)
        Me.lblUcel.Name = "lblUcel"
        Me.lblUcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUcel.Size = New System.Drawing.Size(28, 15)
        Me.lblUcel.TabIndex = 17
        Me.lblUcel.Text = "Věc:"
        Me.lblUcel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(16, 108)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(62, 15)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Důležitost:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lnkPece
        '
        Me.lnkPece.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkPece.AutoSize = True
        Me.lnkPece.Location = New System.Drawing.Point(7, 483)
        Me.lnkPece.Name = "lnkPece"
        Me.lnkPece.Size = New System.Drawing.Size(82, 15)
        Me.lnkPece.TabIndex = 1
        Me.lnkPece.TabStop = True
        Me.lnkPece.Text = "Evidence péče"
        '
        'cmbSkupina2
        '
        Me.cmbSkupina2.FormattingEnabled = True
        Me.cmbSkupina2.Location = New System.Drawing.Point(260, 136)
        Me.cmbSkupina2.Name = "cmbSkupina2"
        Me.cmbSkupina2.Size = New System.Drawing.Size(160, 23)
        Me.cmbSkupina2.TabIndex = 14
        '
        'cmbSkupina1
        '
        Me.cmbSkupina1.FormattingEnabled = True
        Me.cmbSkupina1.Location = New System.Drawing.Point(92, 136)
        Me.cmbSkupina1.Name = "cmbSkupina1"
        Me.cmbSkupina1.Size = New System.Drawing.Size(160, 23)
        Me.cmbSkupina1.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 139)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 15)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Skupiny:"
        '
        'lnkVyberTextu
        '
        Me.lnkVyberTextu.AutoSize = True
        Me.lnkVyberTextu.Location = New System.Drawing.Point(16, 245)
        Me.lnkVyberTextu.Name = "lnkVyberTextu"
        Me.lnkVyberTextu.Size = New System.Drawing.Size(48, 15)
        Me.lnkVyberTextu.TabIndex = 20
        Me.lnkVyberTextu.TabStop = True
        Me.lnkVyberTextu.Text = "(vybrat)"
        '
        'txtDo
        '
        Me.txtDo.AcceptsReturn = True
        Me.txtDo.BackColor = System.Drawing.SystemColors.Window
        Me.txtDo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "CASDO", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "t"))
        Me.txtDo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDo.Location = New System.Drawing.Point(415, 42)
        Me.txtDo.Name = "txtDo"
        Me.txtDo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDo.Size = New System.Drawing.Size(94, 23)
        Me.txtDo.TabIndex = 7
        '
        'txtOd
        '
        Me.txtOd.AcceptsReturn = True
        Me.txtOd.BackColor = System.Drawing.SystemColors.Window
        Me.txtOd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOd.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "CASOD", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "t"))
        Me.txtOd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOd.Location = New System.Drawing.Point(276, 42)
        Me.txtOd.Name = "txtOd"
        Me.txtOd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOd.Size = New System.Drawing.Size(94, 23)
        Me.txtOd.TabIndex = 5
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'tabKontrola
        '
        Me.tabKontrola.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabKontrola.Controls.Add(Me.TabPage1)
        Me.tabKontrola.Controls.Add(Me.tabDokumenty)
        Me.tabKontrola.Controls.Add(Me.tabQR)
        Me.tabKontrola.Location = New System.Drawing.Point(12, 12)
        Me.tabKontrola.Name = "tabKontrola"
        Me.tabKontrola.SelectedIndex = 0
        Me.tabKontrola.Size = New System.Drawing.Size(546, 468)
        Me.tabKontrola.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lblGPS)
        Me.TabPage1.Controls.Add(Me.lnkGPS)
        Me.TabPage1.Controls.Add(Me.cmbDulezitost2)
        Me.TabPage1.Controls.Add(Me.deDatum)
        Me.TabPage1.Controls.Add(Me.cmbKlienti2)
        Me.TabPage1.Controls.Add(Me.lblKlient)
        Me.TabPage1.Controls.Add(Me.lnkVyberTextu)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.cmbSkupina2)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.cmbSkupina1)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.txtText)
        Me.TabPage1.Controls.Add(Me.txtUcel)
        Me.TabPage1.Controls.Add(Me.cmbProvedl)
        Me.TabPage1.Controls.Add(Me.lblUcel)
        Me.TabPage1.Controls.Add(Me.txtOd)
        Me.TabPage1.Controls.Add(Me.txtMisto)
        Me.TabPage1.Controls.Add(Me.txtDo)
        Me.TabPage1.Controls.Add(Me.lblMisto)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(538, 440)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Základní údaje"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'lblGPS
        '
        Me.lblGPS.AutoSize = True
        Me.lblGPS.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGPS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGPS.Location = New System.Drawing.Point(16, 417)
        Me.lblGPS.Name = "lblGPS"
        Me.lblGPS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGPS.Size = New System.Drawing.Size(74, 15)
        Me.lblGPS.TabIndex = 22
        Me.lblGPS.Text = "Poloha (QR):"
        Me.lblGPS.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lnkGPS
        '
        Me.lnkGPS.AutoSize = True
        Me.lnkGPS.Location = New System.Drawing.Point(89, 417)
        Me.lnkGPS.Name = "lnkGPS"
        Me.lnkGPS.Size = New System.Drawing.Size(36, 15)
        Me.lnkGPS.TabIndex = 23
        Me.lnkGPS.TabStop = True
        Me.lnkGPS.Text = "(GPS)"
        Me.lnkGPS.Visible = False
        '
        'cmbDulezitost2
        '
        Me.cmbDulezitost2.Location = New System.Drawing.Point(92, 105)
        Me.cmbDulezitost2.Name = "cmbDulezitost2"
        Me.cmbDulezitost2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmbDulezitost2.Properties.Appearance.Options.UseFont = True
        Me.cmbDulezitost2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDulezitost2.Size = New System.Drawing.Size(417, 22)
        Me.cmbDulezitost2.TabIndex = 11
        '
        'deDatum
        '
        Me.deDatum.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "DATUM", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.deDatum.EditValue = Nothing
        Me.deDatum.Location = New System.Drawing.Point(92, 42)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deDatum.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.deDatum.Properties.Appearance.Options.UseFont = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Size = New System.Drawing.Size(120, 22)
        Me.deDatum.TabIndex = 3
        '
        'cmbKlienti2
        '
        Me.cmbKlienti2.EditValue = ""
        Me.cmbKlienti2.Location = New System.Drawing.Point(92, 11)
        Me.cmbKlienti2.Name = "cmbKlienti2"
        Me.cmbKlienti2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKlienti2.Properties.Appearance.Options.UseFont = True
        Me.cmbKlienti2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbKlienti2.Properties.NullText = ""
        Me.cmbKlienti2.Properties.View = Me.SearchLookUpEdit1View
        Me.cmbKlienti2.Size = New System.Drawing.Size(417, 22)
        Me.cmbKlienti2.TabIndex = 1
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'tabDokumenty
        '
        Me.tabDokumenty.Controls.Add(Me.grdDokumenty)
        Me.tabDokumenty.Controls.Add(Me.btnOtevritDokument)
        Me.tabDokumenty.Controls.Add(Me.btnVlastnostiDokument)
        Me.tabDokumenty.Controls.Add(Me.btnOdstranitDokument)
        Me.tabDokumenty.Controls.Add(Me.btnPridatDokument)
        Me.tabDokumenty.Location = New System.Drawing.Point(4, 24)
        Me.tabDokumenty.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tabDokumenty.Name = "tabDokumenty"
        Me.tabDokumenty.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tabDokumenty.Size = New System.Drawing.Size(538, 440)
        Me.tabDokumenty.TabIndex = 1
        Me.tabDokumenty.Text = "Dokumenty"
        Me.tabDokumenty.UseVisualStyleBackColor = True
        '
        'grdDokumenty
        '
        Me.grdDokumenty.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdDokumenty.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.grdDokumenty.Location = New System.Drawing.Point(7, 4)
        Me.grdDokumenty.MainView = Me.grdDokumentyView
        Me.grdDokumenty.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.grdDokumenty.Name = "grdDokumenty"
        Me.grdDokumenty.Size = New System.Drawing.Size(373, 416)
        Me.grdDokumenty.TabIndex = 0
        Me.grdDokumenty.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdDokumentyView})
        '
        'grdDokumentyView
        '
        Me.grdDokumentyView.GridControl = Me.grdDokumenty
        Me.grdDokumentyView.Name = "grdDokumentyView"
        Me.grdDokumentyView.OptionsBehavior.Editable = False
        Me.grdDokumentyView.OptionsBehavior.[ReadOnly] = True
        Me.grdDokumentyView.OptionsSelection.MultiSelect = True
        '
        'btnOtevritDokument
        '
        Me.btnOtevritDokument.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtevritDokument.Appearance.Options.UseTextOptions = True
        Me.btnOtevritDokument.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnOtevritDokument.Image = CType(resources.GetObject("btnOtevritDokument.Image"), System.Drawing.Image)
        Me.btnOtevritDokument.Location = New System.Drawing.Point(386, 66)
        Me.btnOtevritDokument.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnOtevritDokument.Name = "btnOtevritDokument"
        Me.btnOtevritDokument.Size = New System.Drawing.Size(146, 27)
        Me.btnOtevritDokument.TabIndex = 3
        Me.btnOtevritDokument.Text = "Otevřít dokument"
        '
        'btnVlastnostiDokument
        '
        Me.btnVlastnostiDokument.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVlastnostiDokument.Appearance.Options.UseTextOptions = True
        Me.btnVlastnostiDokument.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnVlastnostiDokument.Image = Global.PELVALIX.My.Resources.Resources.open16x16
        Me.btnVlastnostiDokument.Location = New System.Drawing.Point(386, 35)
        Me.btnVlastnostiDokument.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnVlastnostiDokument.Name = "btnVlastnostiDokument"
        Me.btnVlastnostiDokument.Size = New System.Drawing.Size(146, 27)
        Me.btnVlastnostiDokument.TabIndex = 2
        Me.btnVlastnostiDokument.Text = "Vlastnosti dokumentu…"
        '
        'btnOdstranitDokument
        '
        Me.btnOdstranitDokument.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOdstranitDokument.Appearance.Options.UseTextOptions = True
        Me.btnOdstranitDokument.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnOdstranitDokument.Image = CType(resources.GetObject("btnOdstranitDokument.Image"), System.Drawing.Image)
        Me.btnOdstranitDokument.Location = New System.Drawing.Point(386, 97)
        Me.btnOdstranitDokument.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnOdstranitDokument.Name = "btnOdstranitDokument"
        Me.btnOdstranitDokument.Size = New System.Drawing.Size(146, 27)
        Me.btnOdstranitDokument.TabIndex = 4
        Me.btnOdstranitDokument.Text = "Odstranit dokument"
        '
        'btnPridatDokument
        '
        Me.btnPridatDokument.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPridatDokument.Appearance.Options.UseTextOptions = True
        Me.btnPridatDokument.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnPridatDokument.Image = CType(resources.GetObject("btnPridatDokument.Image"), System.Drawing.Image)
        Me.btnPridatDokument.Location = New System.Drawing.Point(386, 4)
        Me.btnPridatDokument.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnPridatDokument.Name = "btnPridatDokument"
        Me.btnPridatDokument.Size = New System.Drawing.Size(146, 27)
        Me.btnPridatDokument.TabIndex = 1
        Me.btnPridatDokument.Text = "Přidat dokument…"
        '
        'tabQR
        '
        Me.tabQR.Controls.Add(Me.Label8)
        Me.tabQR.Controls.Add(Me.Viewer)
        Me.tabQR.Location = New System.Drawing.Point(4, 24)
        Me.tabQR.Name = "tabQR"
        Me.tabQR.Padding = New System.Windows.Forms.Padding(3)
        Me.tabQR.Size = New System.Drawing.Size(538, 440)
        Me.tabQR.TabIndex = 2
        Me.tabQR.Text = "QR"
        Me.tabQR.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(6, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(406, 15)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Naskenujte QR kód pro vytvoření nového záznamu (zaznam.example):"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Viewer
        '
        Me.Viewer.CurrentPage = 0
        Me.Viewer.Location = New System.Drawing.Point(6, 32)
        Me.Viewer.Name = "Viewer"
        Me.Viewer.PreviewPages = 0
        Me.Viewer.Sidebar.ParametersPanel.ContextMenu = Nothing
        Me.Viewer.Sidebar.ParametersPanel.Text = "Parameters"
        Me.Viewer.Sidebar.ParametersPanel.Width = 200
        Me.Viewer.Sidebar.SearchPanel.ContextMenu = Nothing
        Me.Viewer.Sidebar.SearchPanel.Text = "Search results"
        Me.Viewer.Sidebar.SearchPanel.Width = 200
        Me.Viewer.Sidebar.ThumbnailsPanel.ContextMenu = Nothing
        Me.Viewer.Sidebar.ThumbnailsPanel.Text = "Page thumbnails"
        Me.Viewer.Sidebar.ThumbnailsPanel.Width = 200
        Me.Viewer.Sidebar.ThumbnailsPanel.Zoom = 0.1R
        Me.Viewer.Sidebar.TocPanel.ContextMenu = Nothing
        Me.Viewer.Sidebar.TocPanel.Expanded = True
        Me.Viewer.Sidebar.TocPanel.Text = "Document map"
        Me.Viewer.Sidebar.TocPanel.Width = 200
        Me.Viewer.Sidebar.Width = 200
        Me.Viewer.Size = New System.Drawing.Size(350, 350)
        Me.Viewer.TabIndex = 1
        '
        'frmKontrola
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(570, 536)
        Me.Controls.Add(Me.tabKontrola)
        Me.Controls.Add(Me.lnkPece)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = Global.PELVALIX.My.Resources.Resources.kontrola_ikona
        Me.Location = New System.Drawing.Point(364, 294)
        Me.Name = "frmKontrola"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = "Záznam"
        Me.Controls.SetChildIndex(Me.lnkPece, 0)
        Me.Controls.SetChildIndex(Me.tabKontrola, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabKontrola.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.cmbDulezitost2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbKlienti2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDokumenty.ResumeLayout(False)
        CType(Me.grdDokumenty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDokumentyView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabQR.ResumeLayout(False)
        Me.tabQR.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents lblKlient As System.Windows.Forms.Label
    Public WithEvents txtMisto As System.Windows.Forms.TextBox
    Public WithEvents lblMisto As System.Windows.Forms.Label
    Public WithEvents txtUcel As System.Windows.Forms.TextBox
    Public WithEvents lblUcel As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lnkPece As System.Windows.Forms.LinkLabel
    Friend WithEvents cmbSkupina2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSkupina1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lnkVyberTextu As System.Windows.Forms.LinkLabel
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents tabKontrola As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents cmbKlienti2 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tabDokumenty As System.Windows.Forms.TabPage
    Friend WithEvents grdDokumenty As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdDokumentyView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnOtevritDokument As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnVlastnostiDokument As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOdstranitDokument As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPridatDokument As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cmbDulezitost2 As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents tabQR As System.Windows.Forms.TabPage
    Friend WithEvents Viewer As GrapeCity.ActiveReports.Viewer.Win.Viewer
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents lblGPS As System.Windows.Forms.Label
    Friend WithEvents lnkGPS As System.Windows.Forms.LinkLabel
End Class
