<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKarieraEdit
    Inherits PELVALIX.frmBasicEdit
#Region "Windows Form Designer generated code "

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
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents bsData As System.Windows.Forms.BindingSource
    Public WithEvents _txtCoJeJine_6 As System.Windows.Forms.TextBox
    Public WithEvents _txtMzda_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtMzda_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtMzda_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtMzda_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtMzda_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtMzda_0 As System.Windows.Forms.TextBox
    Public WithEvents txtStupen As System.Windows.Forms.TextBox
    Public WithEvents txtTrida As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents fraMzda As System.Windows.Forms.GroupBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraMzda = New System.Windows.Forms.GroupBox
        Me._txtCoJeJine_6 = New System.Windows.Forms.TextBox
        Me._txtMzda_5 = New System.Windows.Forms.TextBox
        Me._txtMzda_4 = New System.Windows.Forms.TextBox
        Me._txtMzda_3 = New System.Windows.Forms.TextBox
        Me._txtMzda_2 = New System.Windows.Forms.TextBox
        Me._txtMzda_1 = New System.Windows.Forms.TextBox
        Me._txtMzda_0 = New System.Windows.Forms.TextBox
        Me.txtStupen = New System.Windows.Forms.TextBox
        Me.txtTrida = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.deDatum = New DevExpress.XtraEditors.DateEdit
        Me.nudUvazek = New System.Windows.Forms.NumericUpDown
        Me.cmbPracPozice = New DevExpress.XtraEditors.LookUpEdit
        Me.bsPracovniPozice = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.cmbFormaZENTETRO = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtRozsah = New System.Windows.Forms.TextBox
        Me.cmbFunkce = New System.Windows.Forms.ComboBox
        Me.cmbRezim = New System.Windows.Forms.ComboBox
        Me.txtUvazek = New System.Windows.Forms.TextBox
        Me.cmbForma = New System.Windows.Forms.ComboBox
        Me.txtPoznamky = New System.Windows.Forms.TextBox
        Me.cmbPracoviste = New PELVALIX.NullableCombo
        Me.lblRezim = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblOd = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.tabAuto = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraMzda.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUvazek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPracPozice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPracovniPozice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAuto.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(KARIERA)
        '
        'fraMzda
        '
        Me.fraMzda.Controls.Add(Me._txtCoJeJine_6)
        Me.fraMzda.Controls.Add(Me._txtMzda_5)
        Me.fraMzda.Controls.Add(Me._txtMzda_4)
        Me.fraMzda.Controls.Add(Me._txtMzda_3)
        Me.fraMzda.Controls.Add(Me._txtMzda_2)
        Me.fraMzda.Controls.Add(Me._txtMzda_1)
        Me.fraMzda.Controls.Add(Me._txtMzda_0)
        Me.fraMzda.Controls.Add(Me.txtStupen)
        Me.fraMzda.Controls.Add(Me.txtTrida)
        Me.fraMzda.Controls.Add(Me.Label10)
        Me.fraMzda.Controls.Add(Me.Label9)
        Me.fraMzda.Controls.Add(Me.Label6)
        Me.fraMzda.Controls.Add(Me.Label5)
        Me.fraMzda.Controls.Add(Me.Label4)
        Me.fraMzda.Controls.Add(Me.Label3)
        Me.fraMzda.Controls.Add(Me.Label2)
        Me.fraMzda.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMzda.Location = New System.Drawing.Point(331, 3)
        Me.fraMzda.Name = "fraMzda"
        Me.fraMzda.Padding = New System.Windows.Forms.Padding(0)
        Me.fraMzda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMzda.Size = New System.Drawing.Size(157, 359)
        Me.fraMzda.TabIndex = 1
        Me.fraMzda.TabStop = False
        Me.fraMzda.Text = "Mzda"
        '
        '_txtCoJeJine_6
        '
        Me._txtCoJeJine_6.AcceptsReturn = True
        Me._txtCoJeJine_6.BackColor = System.Drawing.SystemColors.Window
        Me._txtCoJeJine_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtCoJeJine_6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "COJEJINE", True))
        Me._txtCoJeJine_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtCoJeJine_6.Location = New System.Drawing.Point(20, 219)
        Me._txtCoJeJine_6.Multiline = True
        Me._txtCoJeJine_6.Name = "_txtCoJeJine_6"
        Me._txtCoJeJine_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtCoJeJine_6.Size = New System.Drawing.Size(68, 23)
        Me._txtCoJeJine_6.TabIndex = 14
        Me._txtCoJeJine_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMzda_5
        '
        Me._txtMzda_5.AcceptsReturn = True
        Me._txtMzda_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtMzda_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMzda_5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "JINE", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "C0"))
        Me._txtMzda_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtMzda_5.Location = New System.Drawing.Point(94, 219)
        Me._txtMzda_5.Multiline = True
        Me._txtMzda_5.Name = "_txtMzda_5"
        Me._txtMzda_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMzda_5.Size = New System.Drawing.Size(49, 23)
        Me._txtMzda_5.TabIndex = 15
        Me._txtMzda_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMzda_4
        '
        Me._txtMzda_4.AcceptsReturn = True
        Me._txtMzda_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtMzda_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMzda_4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "ZASMENY", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "C0"))
        Me._txtMzda_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtMzda_4.Location = New System.Drawing.Point(94, 190)
        Me._txtMzda_4.Multiline = True
        Me._txtMzda_4.Name = "_txtMzda_4"
        Me._txtMzda_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMzda_4.Size = New System.Drawing.Size(49, 23)
        Me._txtMzda_4.TabIndex = 13
        Me._txtMzda_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMzda_3
        '
        Me._txtMzda_3.AcceptsReturn = True
        Me._txtMzda_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtMzda_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMzda_3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "ZAVEDENI", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "C0"))
        Me._txtMzda_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtMzda_3.Location = New System.Drawing.Point(94, 161)
        Me._txtMzda_3.Multiline = True
        Me._txtMzda_3.Name = "_txtMzda_3"
        Me._txtMzda_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMzda_3.Size = New System.Drawing.Size(49, 23)
        Me._txtMzda_3.TabIndex = 11
        Me._txtMzda_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMzda_2
        '
        Me._txtMzda_2.AcceptsReturn = True
        Me._txtMzda_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtMzda_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMzda_2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "OSOBNI", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "C0"))
        Me._txtMzda_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtMzda_2.Location = New System.Drawing.Point(94, 132)
        Me._txtMzda_2.Multiline = True
        Me._txtMzda_2.Name = "_txtMzda_2"
        Me._txtMzda_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMzda_2.Size = New System.Drawing.Size(49, 23)
        Me._txtMzda_2.TabIndex = 9
        Me._txtMzda_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMzda_1
        '
        Me._txtMzda_1.AcceptsReturn = True
        Me._txtMzda_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtMzda_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMzda_1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "RIZIKO", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "C0"))
        Me._txtMzda_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtMzda_1.Location = New System.Drawing.Point(94, 103)
        Me._txtMzda_1.Multiline = True
        Me._txtMzda_1.Name = "_txtMzda_1"
        Me._txtMzda_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMzda_1.Size = New System.Drawing.Size(49, 23)
        Me._txtMzda_1.TabIndex = 7
        Me._txtMzda_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_txtMzda_0
        '
        Me._txtMzda_0.AcceptsReturn = True
        Me._txtMzda_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtMzda_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMzda_0.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "ZAKLAD", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "C0"))
        Me._txtMzda_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtMzda_0.Location = New System.Drawing.Point(94, 74)
        Me._txtMzda_0.Multiline = True
        Me._txtMzda_0.Name = "_txtMzda_0"
        Me._txtMzda_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMzda_0.Size = New System.Drawing.Size(49, 23)
        Me._txtMzda_0.TabIndex = 5
        Me._txtMzda_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStupen
        '
        Me.txtStupen.AcceptsReturn = True
        Me.txtStupen.BackColor = System.Drawing.SystemColors.Window
        Me.txtStupen.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStupen.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "STUPEN", True))
        Me.txtStupen.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStupen.Location = New System.Drawing.Point(94, 45)
        Me.txtStupen.Name = "txtStupen"
        Me.txtStupen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStupen.Size = New System.Drawing.Size(22, 23)
        Me.txtStupen.TabIndex = 3
        Me.txtStupen.Text = "1"
        Me.txtStupen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTrida
        '
        Me.txtTrida.AcceptsReturn = True
        Me.txtTrida.BackColor = System.Drawing.SystemColors.Window
        Me.txtTrida.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTrida.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "TRIDA", True))
        Me.txtTrida.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTrida.Location = New System.Drawing.Point(94, 16)
        Me.txtTrida.Name = "txtTrida"
        Me.txtTrida.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTrida.Size = New System.Drawing.Size(22, 23)
        Me.txtTrida.TabIndex = 1
        Me.txtTrida.Text = "1"
        Me.txtTrida.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(12, 193)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(61, 15)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Za směny:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(12, 164)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(61, 15)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Za vedení:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(12, 135)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(48, 15)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Osobní:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(12, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(53, 15)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Rizikový:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(12, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(45, 15)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Základ:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(12, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(47, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Stupeň:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(12, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(76, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Platová třída:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DateEdit1)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.deDatum)
        Me.GroupBox1.Controls.Add(Me.nudUvazek)
        Me.GroupBox1.Controls.Add(Me.cmbPracPozice)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.cmbFormaZENTETRO)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtRozsah)
        Me.GroupBox1.Controls.Add(Me.cmbFunkce)
        Me.GroupBox1.Controls.Add(Me.cmbRezim)
        Me.GroupBox1.Controls.Add(Me.txtUvazek)
        Me.GroupBox1.Controls.Add(Me.cmbForma)
        Me.GroupBox1.Controls.Add(Me.txtPoznamky)
        Me.GroupBox1.Controls.Add(Me.cmbPracoviste)
        Me.GroupBox1.Controls.Add(Me.lblRezim)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.lblOd)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(322, 359)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Zařazení"
        '
        'DateEdit1
        '
        Me.DateEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "DATUMDO", True))
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(205, 161)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DateEdit1.Properties.Appearance.Options.UseFont = True
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.DateEdit1.Size = New System.Drawing.Size(82, 22)
        Me.DateEdit1.TabIndex = 12
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(6, 219)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(81, 15)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "Úvazek (ZENTETRO):"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'deDatum
        '
        Me.deDatum.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "DATUMOD", True))
        Me.deDatum.EditValue = Nothing
        Me.deDatum.Location = New System.Drawing.Point(110, 161)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.deDatum.Properties.Appearance.Options.UseFont = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.deDatum.Size = New System.Drawing.Size(82, 22)
        Me.deDatum.TabIndex = 11
        '
        'nudUvazek
        '
        Me.nudUvazek.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.bsData, "UVAZEK_ZENTETRO", True))
        Me.nudUvazek.DecimalPlaces = 4
        Me.nudUvazek.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudUvazek.Location = New System.Drawing.Point(110, 217)
        Me.nudUvazek.Margin = New System.Windows.Forms.Padding(2)
        Me.nudUvazek.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudUvazek.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.nudUvazek.Name = "nudUvazek"
        Me.nudUvazek.Size = New System.Drawing.Size(64, 23)
        Me.nudUvazek.TabIndex = 17
        Me.nudUvazek.Value = New Decimal(New Integer() {1, 0, 0, 262144})
        '
        'cmbPracPozice
        '
        Me.cmbPracPozice.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "PRACOVNI_POZICE", True))
        Me.cmbPracPozice.Location = New System.Drawing.Point(110, 47)
        Me.cmbPracPozice.Margin = New System.Windows.Forms.Padding(2)
        Me.cmbPracPozice.Name = "cmbPracPozice"
        Me.cmbPracPozice.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmbPracPozice.Properties.Appearance.Options.UseFont = True
        Me.cmbPracPozice.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cmbPracPozice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPracPozice.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ID", "Kód", 10, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CLENENI", "Členění", 30, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SKUPINA", "Skupina", 40, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("NAZEV", "Název pracovní pozice", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbPracPozice.Properties.DataSource = Me.bsPracovniPozice
        Me.cmbPracPozice.Properties.DisplayMember = "NAZEV"
        Me.cmbPracPozice.Properties.NullText = "[vyberte pracovní pozici]"
        Me.cmbPracPozice.Properties.NullValuePrompt = "[vyberte pracovní pozici]"
        Me.cmbPracPozice.Properties.NullValuePromptShowForEmptyValue = True
        Me.cmbPracPozice.Properties.ValueMember = "ID"
        Me.cmbPracPozice.Size = New System.Drawing.Size(177, 22)
        Me.cmbPracPozice.TabIndex = 3
        '
        'bsPracovniPozice
        '
        Me.bsPracovniPozice.DataSource = GetType(PRACOVNI_POZICE)
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(6, 50)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(81, 15)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "Pozice (ZENTETRO):"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(195, 247)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(50, 15)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "hod/rok"
        '
        'cmbFormaZENTETRO
        '
        Me.cmbFormaZENTETRO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFormaZENTETRO.Location = New System.Drawing.Point(110, 132)
        Me.cmbFormaZENTETRO.Name = "cmbFormaZENTETRO"
        Me.cmbFormaZENTETRO.Size = New System.Drawing.Size(177, 23)
        Me.cmbFormaZENTETRO.TabIndex = 9
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 247)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(79, 15)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "Rozsah práce:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(6, 135)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(80, 15)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Forma (ZENTETRO):"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtRozsah
        '
        Me.txtRozsah.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "ROZSAH", True))
        Me.txtRozsah.Location = New System.Drawing.Point(110, 244)
        Me.txtRozsah.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRozsah.Name = "txtRozsah"
        Me.txtRozsah.Size = New System.Drawing.Size(81, 23)
        Me.txtRozsah.TabIndex = 19
        '
        'cmbFunkce
        '
        Me.cmbFunkce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFunkce.Location = New System.Drawing.Point(110, 19)
        Me.cmbFunkce.Name = "cmbFunkce"
        Me.cmbFunkce.Size = New System.Drawing.Size(177, 23)
        Me.cmbFunkce.TabIndex = 1
        '
        'cmbRezim
        '
        Me.cmbRezim.BackColor = System.Drawing.SystemColors.Window
        Me.cmbRezim.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbRezim.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRezim.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbRezim.Location = New System.Drawing.Point(110, 272)
        Me.cmbRezim.Name = "cmbRezim"
        Me.cmbRezim.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbRezim.Size = New System.Drawing.Size(177, 23)
        Me.cmbRezim.TabIndex = 22
        '
        'txtUvazek
        '
        Me.txtUvazek.AcceptsReturn = True
        Me.txtUvazek.BackColor = System.Drawing.SystemColors.Window
        Me.txtUvazek.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUvazek.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "UVAZEK", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "N0"))
        Me.txtUvazek.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUvazek.Location = New System.Drawing.Point(110, 189)
        Me.txtUvazek.Name = "txtUvazek"
        Me.txtUvazek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUvazek.Size = New System.Drawing.Size(40, 23)
        Me.txtUvazek.TabIndex = 14
        '
        'cmbForma
        '
        Me.cmbForma.BackColor = System.Drawing.SystemColors.Window
        Me.cmbForma.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbForma.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "FORMA", True))
        Me.cmbForma.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbForma.Items.AddRange(New Object() {"Hlavní pracovní poměr", "Vedlejší pracovní poměr", "Dohoda o provedení práce", "Dohoda o pracovní činnosti", "OSVČ"})
        Me.cmbForma.Location = New System.Drawing.Point(110, 103)
        Me.cmbForma.Name = "cmbForma"
        Me.cmbForma.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbForma.Size = New System.Drawing.Size(177, 23)
        Me.cmbForma.TabIndex = 7
        Me.cmbForma.Text = "Combo1"
        '
        'txtPoznamky
        '
        Me.txtPoznamky.AcceptsReturn = True
        Me.txtPoznamky.BackColor = System.Drawing.SystemColors.Window
        Me.txtPoznamky.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPoznamky.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "POZNAMKA", True))
        Me.txtPoznamky.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPoznamky.Location = New System.Drawing.Point(110, 301)
        Me.txtPoznamky.Multiline = True
        Me.txtPoznamky.Name = "txtPoznamky"
        Me.txtPoznamky.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPoznamky.Size = New System.Drawing.Size(177, 47)
        Me.txtPoznamky.TabIndex = 24
        '
        'cmbPracoviste
        '
        Me.cmbPracoviste.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPracoviste.Location = New System.Drawing.Point(110, 74)
        Me.cmbPracoviste.Name = "cmbPracoviste"
        Me.cmbPracoviste.Size = New System.Drawing.Size(177, 23)
        Me.cmbPracoviste.TabIndex = 5
        '
        'lblRezim
        '
        Me.lblRezim.AutoSize = True
        Me.lblRezim.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRezim.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRezim.Location = New System.Drawing.Point(6, 275)
        Me.lblRezim.Name = "lblRezim"
        Me.lblRezim.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRezim.Size = New System.Drawing.Size(42, 15)
        Me.lblRezim.TabIndex = 21
        Me.lblRezim.Text = "Režim:"
        Me.lblRezim.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(156, 192)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(85, 15)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "hodin za týden"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(6, 192)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(47, 15)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "Úvazek:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblOd
        '
        Me.lblOd.AutoSize = True
        Me.lblOd.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOd.Location = New System.Drawing.Point(6, 164)
        Me.lblOd.Name = "lblOd"
        Me.lblOd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOd.Size = New System.Drawing.Size(82, 15)
        Me.lblOd.TabIndex = 10
        Me.lblOd.Text = "Datum od-do:"
        Me.lblOd.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(6, 106)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(76, 15)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Forma práce:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(6, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(50, 15)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Funkce:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(6, 77)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(64, 15)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Pracoviště:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(6, 304)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(65, 15)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Poznámky:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tabAuto
        '
        Me.tabAuto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabAuto.Controls.Add(Me.TabPage1)
        Me.tabAuto.Location = New System.Drawing.Point(12, 12)
        Me.tabAuto.Name = "tabAuto"
        Me.tabAuto.SelectedIndex = 0
        Me.tabAuto.Size = New System.Drawing.Size(510, 397)
        Me.tabAuto.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.fraMzda)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(502, 369)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Základní údaje"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'frmKarieraEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(534, 458)
        Me.Controls.Add(Me.tabAuto)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = Global.PELVALIX.My.Resources.Resources.kariera_dvalidi_ikona
        Me.Location = New System.Drawing.Point(224, 192)
        Me.Name = "frmKarieraEdit"
        Me.Text = "Kariéra - pracovní zařazení"
        Me.Controls.SetChildIndex(Me.tabAuto, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraMzda.ResumeLayout(False)
        Me.fraMzda.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUvazek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPracPozice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPracovniPozice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAuto.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents cmbFunkce As System.Windows.Forms.ComboBox
    Public WithEvents cmbRezim As System.Windows.Forms.ComboBox
    Public WithEvents txtUvazek As System.Windows.Forms.TextBox
    Public WithEvents cmbForma As System.Windows.Forms.ComboBox
    Public WithEvents txtPoznamky As System.Windows.Forms.TextBox
    Public WithEvents cmbPracoviste As NullableCombo
    Public WithEvents lblRezim As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents lblOd As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents cmbFormaZENTETRO As System.Windows.Forms.ComboBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtRozsah As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmbPracPozice As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents bsPracovniPozice As System.Windows.Forms.BindingSource
    Public WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents nudUvazek As System.Windows.Forms.NumericUpDown
    Friend WithEvents tabAuto As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
#End Region
End Class
