<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportDialog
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
    Private WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents Cancel_Button As DevExpress.XtraEditors.SimpleButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportDialog))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New DevExpress.XtraEditors.SimpleButton
        Me.Cancel_Button = New DevExpress.XtraEditors.SimpleButton
        Me.tvwMain = New System.Windows.Forms.TreeView
        Me.imlMain = New System.Windows.Forms.ImageList(Me.components)
        Me.panJedenMesic = New System.Windows.Forms.Panel
        Me.upDownRok = New System.Windows.Forms.NumericUpDown
        Me.lblRok = New System.Windows.Forms.Label
        Me.cmbMesic = New System.Windows.Forms.ComboBox
        Me.lblMesic = New System.Windows.Forms.Label
        Me.panViceMesicu = New System.Windows.Forms.Panel
        Me.upDownRokOd = New System.Windows.Forms.NumericUpDown
        Me.cmbMesicOd = New System.Windows.Forms.ComboBox
        Me.lblDatumOd = New System.Windows.Forms.Label
        Me.upDownRokDo = New System.Windows.Forms.NumericUpDown
        Me.cmbMesicDo = New System.Windows.Forms.ComboBox
        Me.lblDatumDo = New System.Windows.Forms.Label
        Me.panJedenRok = New System.Windows.Forms.Panel
        Me.upDownRok1 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.panObdobi = New System.Windows.Forms.Panel
        Me.txtDatumOd = New System.Windows.Forms.TextBox
        Me.txtDatumDo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblOdeDne = New System.Windows.Forms.Label
        Me.panViceLet = New System.Windows.Forms.Panel
        Me.upDownRok21 = New System.Windows.Forms.NumericUpDown
        Me.lblOdRoku = New System.Windows.Forms.Label
        Me.upDownrok22 = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.panCombo = New System.Windows.Forms.Panel
        Me.lblCombo = New System.Windows.Forms.Label
        Me.cmbCombo = New PELVALIX.NullableCombo
        Me.panDatum = New System.Windows.Forms.Panel
        Me.deDatum = New DevExpress.XtraEditors.DateEdit
        Me.lblNaStvrzenkachDatum = New System.Windows.Forms.Label
        Me.panComboSearch = New System.Windows.Forms.Panel
        Me.cmbSearch = New DevExpress.XtraEditors.SearchLookUpEdit
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.Label4 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.panJedenMesic.SuspendLayout()
        CType(Me.upDownRok, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panViceMesicu.SuspendLayout()
        CType(Me.upDownRokOd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upDownRokDo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panJedenRok.SuspendLayout()
        CType(Me.upDownRok1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panObdobi.SuspendLayout()
        Me.panViceLet.SuspendLayout()
        CType(Me.upDownRok21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upDownrok22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panCombo.SuspendLayout()
        Me.panDatum.SuspendLayout()
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panComboSearch.SuspendLayout()
        CType(Me.cmbSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(354, 477)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 9
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Appearance.Options.UseTextOptions = True
        Me.OK_Button.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.OK_Button.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.Appearance.Options.UseTextOptions = True
        Me.Cancel_Button.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Image = Global.PELVALIX.My.Resources.Resources.cancel16x16
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Zrušit"
        '
        'tvwMain
        '
        Me.tvwMain.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tvwMain.FullRowSelect = True
        Me.tvwMain.HideSelection = False
        Me.tvwMain.ImageIndex = 0
        Me.tvwMain.ImageList = Me.imlMain
        Me.tvwMain.Location = New System.Drawing.Point(12, 12)
        Me.tvwMain.Name = "tvwMain"
        Me.tvwMain.SelectedImageIndex = 0
        Me.tvwMain.Size = New System.Drawing.Size(488, 363)
        Me.tvwMain.TabIndex = 0
        '
        'imlMain
        '
        Me.imlMain.ImageStream = CType(resources.GetObject("imlMain.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlMain.TransparentColor = System.Drawing.Color.Transparent
        Me.imlMain.Images.SetKeyName(0, "treeCategory.png")
        Me.imlMain.Images.SetKeyName(1, "printer.png")
        Me.imlMain.Images.SetKeyName(2, "printX22x22.png")
        '
        'panJedenMesic
        '
        Me.panJedenMesic.Controls.Add(Me.upDownRok)
        Me.panJedenMesic.Controls.Add(Me.lblRok)
        Me.panJedenMesic.Controls.Add(Me.cmbMesic)
        Me.panJedenMesic.Controls.Add(Me.lblMesic)
        Me.panJedenMesic.Location = New System.Drawing.Point(13, 84)
        Me.panJedenMesic.Name = "panJedenMesic"
        Me.panJedenMesic.Size = New System.Drawing.Size(487, 42)
        Me.panJedenMesic.TabIndex = 2
        Me.panJedenMesic.Visible = False
        '
        'upDownRok
        '
        Me.upDownRok.Location = New System.Drawing.Point(351, 11)
        Me.upDownRok.Maximum = New Decimal(New Integer() {2040, 0, 0, 0})
        Me.upDownRok.Minimum = New Decimal(New Integer() {1980, 0, 0, 0})
        Me.upDownRok.Name = "upDownRok"
        Me.upDownRok.Size = New System.Drawing.Size(59, 22)
        Me.upDownRok.TabIndex = 3
        Me.upDownRok.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.upDownRok.Value = New Decimal(New Integer() {2012, 0, 0, 0})
        '
        'lblRok
        '
        Me.lblRok.AutoSize = True
        Me.lblRok.Location = New System.Drawing.Point(316, 15)
        Me.lblRok.Name = "lblRok"
        Me.lblRok.Size = New System.Drawing.Size(30, 13)
        Me.lblRok.TabIndex = 2
        Me.lblRok.Text = "Rok:"
        '
        'cmbMesic
        '
        Me.cmbMesic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMesic.FormattingEnabled = True
        Me.cmbMesic.Items.AddRange(New Object() {"leden", "únor", "březen", "duben", "květen", "červen", "červenec", "srpen", "září", "říjen", "listopad", "prosinec"})
        Me.cmbMesic.Location = New System.Drawing.Point(63, 10)
        Me.cmbMesic.Name = "cmbMesic"
        Me.cmbMesic.Size = New System.Drawing.Size(195, 21)
        Me.cmbMesic.TabIndex = 1
        '
        'lblMesic
        '
        Me.lblMesic.AutoSize = True
        Me.lblMesic.Location = New System.Drawing.Point(12, 14)
        Me.lblMesic.Name = "lblMesic"
        Me.lblMesic.Size = New System.Drawing.Size(39, 13)
        Me.lblMesic.TabIndex = 0
        Me.lblMesic.Text = "Měsíc:"
        '
        'panViceMesicu
        '
        Me.panViceMesicu.Controls.Add(Me.upDownRokOd)
        Me.panViceMesicu.Controls.Add(Me.cmbMesicOd)
        Me.panViceMesicu.Controls.Add(Me.lblDatumOd)
        Me.panViceMesicu.Controls.Add(Me.upDownRokDo)
        Me.panViceMesicu.Controls.Add(Me.cmbMesicDo)
        Me.panViceMesicu.Controls.Add(Me.lblDatumDo)
        Me.panViceMesicu.Location = New System.Drawing.Point(13, 25)
        Me.panViceMesicu.Name = "panViceMesicu"
        Me.panViceMesicu.Size = New System.Drawing.Size(487, 42)
        Me.panViceMesicu.TabIndex = 1
        Me.panViceMesicu.Visible = False
        '
        'upDownRokOd
        '
        Me.upDownRokOd.Location = New System.Drawing.Point(166, 11)
        Me.upDownRokOd.Maximum = New Decimal(New Integer() {2040, 0, 0, 0})
        Me.upDownRokOd.Minimum = New Decimal(New Integer() {1980, 0, 0, 0})
        Me.upDownRokOd.Name = "upDownRokOd"
        Me.upDownRokOd.Size = New System.Drawing.Size(67, 22)
        Me.upDownRokOd.TabIndex = 3
        Me.upDownRokOd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.upDownRokOd.Value = New Decimal(New Integer() {2012, 0, 0, 0})
        '
        'cmbMesicOd
        '
        Me.cmbMesicOd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMesicOd.FormattingEnabled = True
        Me.cmbMesicOd.Items.AddRange(New Object() {"leden", "únor", "březen", "duben", "květen", "červen", "červenec", "srpen", "září", "říjen", "listopad", "prosinec"})
        Me.cmbMesicOd.Location = New System.Drawing.Point(40, 10)
        Me.cmbMesicOd.Name = "cmbMesicOd"
        Me.cmbMesicOd.Size = New System.Drawing.Size(120, 21)
        Me.cmbMesicOd.TabIndex = 1
        '
        'lblDatumOd
        '
        Me.lblDatumOd.AutoSize = True
        Me.lblDatumOd.Location = New System.Drawing.Point(3, 13)
        Me.lblDatumOd.Name = "lblDatumOd"
        Me.lblDatumOd.Size = New System.Drawing.Size(26, 13)
        Me.lblDatumOd.TabIndex = 0
        Me.lblDatumOd.Text = "Od:"
        '
        'upDownRokDo
        '
        Me.upDownRokDo.Location = New System.Drawing.Point(417, 11)
        Me.upDownRokDo.Maximum = New Decimal(New Integer() {2040, 0, 0, 0})
        Me.upDownRokDo.Minimum = New Decimal(New Integer() {1980, 0, 0, 0})
        Me.upDownRokDo.Name = "upDownRokDo"
        Me.upDownRokDo.Size = New System.Drawing.Size(67, 22)
        Me.upDownRokDo.TabIndex = 5
        Me.upDownRokDo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.upDownRokDo.Value = New Decimal(New Integer() {2012, 0, 0, 0})
        '
        'cmbMesicDo
        '
        Me.cmbMesicDo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMesicDo.FormattingEnabled = True
        Me.cmbMesicDo.Items.AddRange(New Object() {"leden", "únor", "březen", "duben", "květen", "červen", "červenec", "srpen", "září", "říjen", "listopad", "prosinec"})
        Me.cmbMesicDo.Location = New System.Drawing.Point(291, 10)
        Me.cmbMesicDo.Name = "cmbMesicDo"
        Me.cmbMesicDo.Size = New System.Drawing.Size(120, 21)
        Me.cmbMesicDo.TabIndex = 2
        '
        'lblDatumDo
        '
        Me.lblDatumDo.AutoSize = True
        Me.lblDatumDo.Location = New System.Drawing.Point(254, 13)
        Me.lblDatumDo.Name = "lblDatumDo"
        Me.lblDatumDo.Size = New System.Drawing.Size(25, 13)
        Me.lblDatumDo.TabIndex = 4
        Me.lblDatumDo.Text = "Do:"
        '
        'panJedenRok
        '
        Me.panJedenRok.Controls.Add(Me.upDownRok1)
        Me.panJedenRok.Controls.Add(Me.Label1)
        Me.panJedenRok.Location = New System.Drawing.Point(12, 141)
        Me.panJedenRok.Name = "panJedenRok"
        Me.panJedenRok.Size = New System.Drawing.Size(488, 42)
        Me.panJedenRok.TabIndex = 3
        Me.panJedenRok.Visible = False
        '
        'upDownRok1
        '
        Me.upDownRok1.Location = New System.Drawing.Point(320, 11)
        Me.upDownRok1.Maximum = New Decimal(New Integer() {2040, 0, 0, 0})
        Me.upDownRok1.Minimum = New Decimal(New Integer() {1980, 0, 0, 0})
        Me.upDownRok1.Name = "upDownRok1"
        Me.upDownRok1.Size = New System.Drawing.Size(91, 22)
        Me.upDownRok1.TabIndex = 1
        Me.upDownRok1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.upDownRok1.Value = New Decimal(New Integer() {2012, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(267, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Rok:"
        '
        'panObdobi
        '
        Me.panObdobi.Controls.Add(Me.txtDatumOd)
        Me.panObdobi.Controls.Add(Me.txtDatumDo)
        Me.panObdobi.Controls.Add(Me.Label2)
        Me.panObdobi.Controls.Add(Me.lblOdeDne)
        Me.panObdobi.Location = New System.Drawing.Point(13, 203)
        Me.panObdobi.Name = "panObdobi"
        Me.panObdobi.Size = New System.Drawing.Size(487, 42)
        Me.panObdobi.TabIndex = 4
        Me.panObdobi.Visible = False
        '
        'txtDatumOd
        '
        Me.txtDatumOd.Location = New System.Drawing.Point(83, 12)
        Me.txtDatumOd.Name = "txtDatumOd"
        Me.txtDatumOd.Size = New System.Drawing.Size(92, 22)
        Me.txtDatumOd.TabIndex = 1
        Me.txtDatumOd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDatumDo
        '
        Me.txtDatumDo.Location = New System.Drawing.Point(269, 12)
        Me.txtDatumDo.Name = "txtDatumDo"
        Me.txtDatumDo.Size = New System.Drawing.Size(92, 22)
        Me.txtDatumDo.TabIndex = 3
        Me.txtDatumDo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(200, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Do dne:"
        '
        'lblOdeDne
        '
        Me.lblOdeDne.AutoSize = True
        Me.lblOdeDne.Location = New System.Drawing.Point(12, 15)
        Me.lblOdeDne.Name = "lblOdeDne"
        Me.lblOdeDne.Size = New System.Drawing.Size(55, 13)
        Me.lblOdeDne.TabIndex = 0
        Me.lblOdeDne.Text = "Ode dne:"
        '
        'panViceLet
        '
        Me.panViceLet.Controls.Add(Me.upDownRok21)
        Me.panViceLet.Controls.Add(Me.lblOdRoku)
        Me.panViceLet.Controls.Add(Me.upDownrok22)
        Me.panViceLet.Controls.Add(Me.Label3)
        Me.panViceLet.Location = New System.Drawing.Point(13, 381)
        Me.panViceLet.Name = "panViceLet"
        Me.panViceLet.Size = New System.Drawing.Size(487, 42)
        Me.panViceLet.TabIndex = 6
        Me.panViceLet.Visible = False
        '
        'upDownRok21
        '
        Me.upDownRok21.Location = New System.Drawing.Point(81, 11)
        Me.upDownRok21.Maximum = New Decimal(New Integer() {2040, 0, 0, 0})
        Me.upDownRok21.Minimum = New Decimal(New Integer() {1980, 0, 0, 0})
        Me.upDownRok21.Name = "upDownRok21"
        Me.upDownRok21.Size = New System.Drawing.Size(78, 22)
        Me.upDownRok21.TabIndex = 1
        Me.upDownRok21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.upDownRok21.Value = New Decimal(New Integer() {2012, 0, 0, 0})
        '
        'lblOdRoku
        '
        Me.lblOdRoku.AutoSize = True
        Me.lblOdRoku.Location = New System.Drawing.Point(12, 14)
        Me.lblOdRoku.Name = "lblOdRoku"
        Me.lblOdRoku.Size = New System.Drawing.Size(53, 13)
        Me.lblOdRoku.TabIndex = 0
        Me.lblOdRoku.Text = "Od roku:"
        '
        'upDownrok22
        '
        Me.upDownrok22.Location = New System.Drawing.Point(264, 11)
        Me.upDownrok22.Maximum = New Decimal(New Integer() {2040, 0, 0, 0})
        Me.upDownrok22.Minimum = New Decimal(New Integer() {1980, 0, 0, 0})
        Me.upDownrok22.Name = "upDownrok22"
        Me.upDownrok22.Size = New System.Drawing.Size(74, 22)
        Me.upDownrok22.TabIndex = 3
        Me.upDownrok22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.upDownrok22.Value = New Decimal(New Integer() {2012, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(195, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Do roku:"
        '
        'panCombo
        '
        Me.panCombo.Controls.Add(Me.lblCombo)
        Me.panCombo.Controls.Add(Me.cmbCombo)
        Me.panCombo.Location = New System.Drawing.Point(13, 429)
        Me.panCombo.Name = "panCombo"
        Me.panCombo.Size = New System.Drawing.Size(487, 42)
        Me.panCombo.TabIndex = 7
        Me.panCombo.Visible = False
        '
        'lblCombo
        '
        Me.lblCombo.AutoSize = True
        Me.lblCombo.Location = New System.Drawing.Point(3, 14)
        Me.lblCombo.Name = "lblCombo"
        Me.lblCombo.Size = New System.Drawing.Size(103, 13)
        Me.lblCombo.TabIndex = 0
        Me.lblCombo.Text = "Zvolte ze seznamu:"
        '
        'cmbCombo
        '
        Me.cmbCombo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCombo.FormattingEnabled = True
        Me.cmbCombo.Location = New System.Drawing.Point(142, 11)
        Me.cmbCombo.Name = "cmbCombo"
        Me.cmbCombo.Size = New System.Drawing.Size(342, 21)
        Me.cmbCombo.TabIndex = 1
        '
        'panDatum
        '
        Me.panDatum.Controls.Add(Me.deDatum)
        Me.panDatum.Controls.Add(Me.lblNaStvrzenkachDatum)
        Me.panDatum.Location = New System.Drawing.Point(13, 477)
        Me.panDatum.Name = "panDatum"
        Me.panDatum.Size = New System.Drawing.Size(326, 29)
        Me.panDatum.TabIndex = 8
        Me.panDatum.Visible = False
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.Location = New System.Drawing.Point(223, 3)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.False
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.deDatum.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.deDatum.Size = New System.Drawing.Size(100, 20)
        Me.deDatum.TabIndex = 1
        '
        'lblNaStvrzenkachDatum
        '
        Me.lblNaStvrzenkachDatum.AutoSize = True
        Me.lblNaStvrzenkachDatum.Location = New System.Drawing.Point(3, 6)
        Me.lblNaStvrzenkachDatum.Name = "lblNaStvrzenkachDatum"
        Me.lblNaStvrzenkachDatum.Size = New System.Drawing.Size(163, 13)
        Me.lblNaStvrzenkachDatum.TabIndex = 0
        Me.lblNaStvrzenkachDatum.Text = "Na dokladech tisknout datum:"
        '
        'panComboSearch
        '
        Me.panComboSearch.Controls.Add(Me.cmbSearch)
        Me.panComboSearch.Controls.Add(Me.Label4)
        Me.panComboSearch.Location = New System.Drawing.Point(13, 262)
        Me.panComboSearch.Name = "panComboSearch"
        Me.panComboSearch.Size = New System.Drawing.Size(487, 42)
        Me.panComboSearch.TabIndex = 5
        Me.panComboSearch.Visible = False
        '
        'cmbSearch
        '
        Me.cmbSearch.EditValue = ""
        Me.cmbSearch.Location = New System.Drawing.Point(233, 11)
        Me.cmbSearch.Name = "cmbSearch"
        Me.cmbSearch.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.cmbSearch.Properties.Appearance.Options.UseFont = True
        Me.cmbSearch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.cmbSearch.Properties.NullText = ""
        Me.cmbSearch.Properties.View = Me.GridView1
        Me.cmbSearch.Size = New System.Drawing.Size(251, 20)
        Me.cmbSearch.TabIndex = 1
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Zvolte ze seznamu:"
        '
        'ReportDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(512, 518)
        Me.Controls.Add(Me.panComboSearch)
        Me.Controls.Add(Me.panDatum)
        Me.Controls.Add(Me.panCombo)
        Me.Controls.Add(Me.panViceLet)
        Me.Controls.Add(Me.panObdobi)
        Me.Controls.Add(Me.panJedenRok)
        Me.Controls.Add(Me.panViceMesicu)
        Me.Controls.Add(Me.panJedenMesic)
        Me.Controls.Add(Me.tvwMain)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Global.PELVALIX.My.Resources.Resources.tisk_ikona
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ReportDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tisková sestava"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.panJedenMesic.ResumeLayout(False)
        Me.panJedenMesic.PerformLayout()
        CType(Me.upDownRok, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panViceMesicu.ResumeLayout(False)
        Me.panViceMesicu.PerformLayout()
        CType(Me.upDownRokOd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upDownRokDo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panJedenRok.ResumeLayout(False)
        Me.panJedenRok.PerformLayout()
        CType(Me.upDownRok1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panObdobi.ResumeLayout(False)
        Me.panObdobi.PerformLayout()
        Me.panViceLet.ResumeLayout(False)
        Me.panViceLet.PerformLayout()
        CType(Me.upDownRok21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upDownrok22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panCombo.ResumeLayout(False)
        Me.panCombo.PerformLayout()
        Me.panDatum.ResumeLayout(False)
        Me.panDatum.PerformLayout()
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panComboSearch.ResumeLayout(False)
        Me.panComboSearch.PerformLayout()
        CType(Me.cmbSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents tvwMain As System.Windows.Forms.TreeView
    Private WithEvents OK_Button As DevExpress.XtraEditors.SimpleButton
    Private WithEvents imlMain As System.Windows.Forms.ImageList
    Private WithEvents panJedenMesic As System.Windows.Forms.Panel
    Private WithEvents lblMesic As System.Windows.Forms.Label
    Private WithEvents upDownRok As System.Windows.Forms.NumericUpDown
    Private WithEvents lblRok As System.Windows.Forms.Label
    Private WithEvents cmbMesic As System.Windows.Forms.ComboBox
    Private WithEvents upDownRokOd As System.Windows.Forms.NumericUpDown
    Private WithEvents cmbMesicOd As System.Windows.Forms.ComboBox
    Private WithEvents lblDatumOd As System.Windows.Forms.Label
    Private WithEvents upDownRokDo As System.Windows.Forms.NumericUpDown
    Private WithEvents cmbMesicDo As System.Windows.Forms.ComboBox
    Private WithEvents lblDatumDo As System.Windows.Forms.Label
    Private WithEvents panViceMesicu As System.Windows.Forms.Panel
    Private WithEvents panJedenRok As System.Windows.Forms.Panel
    Private WithEvents upDownRok1 As System.Windows.Forms.NumericUpDown
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents panObdobi As System.Windows.Forms.Panel
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents lblOdeDne As System.Windows.Forms.Label
    Friend WithEvents txtDatumDo As System.Windows.Forms.TextBox
    Friend WithEvents txtDatumOd As System.Windows.Forms.TextBox
    Private WithEvents panViceLet As System.Windows.Forms.Panel
    Private WithEvents upDownRok21 As System.Windows.Forms.NumericUpDown
    Private WithEvents lblOdRoku As System.Windows.Forms.Label
    Private WithEvents upDownrok22 As System.Windows.Forms.NumericUpDown
    Private WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents panCombo As System.Windows.Forms.Panel
    Friend WithEvents lblCombo As System.Windows.Forms.Label
    Friend WithEvents panDatum As System.Windows.Forms.Panel
    Friend WithEvents cmbCombo As NullableCombo
    Private WithEvents lblNaStvrzenkachDatum As System.Windows.Forms.Label
    Private WithEvents panComboSearch As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbSearch As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit

End Class
