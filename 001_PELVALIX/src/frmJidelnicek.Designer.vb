<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJidelnicek
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		IsInitializing = True
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		IsInitializing = False
		MDIParent = frmStart
		frmStart.Show
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
	Public WithEvents cmbKlient As System.Windows.Forms.ComboBox
	Public WithEvents cmdPrint As System.Windows.Forms.Button
	Public WithEvents cmdFind As System.Windows.Forms.Button
	Public WithEvents cmdOk As System.Windows.Forms.Button
	Public WithEvents cmdSave As System.Windows.Forms.Button
	Public WithEvents fraButtons As System.Windows.Forms.Panel
	Public WithEvents cmbPatek As System.Windows.Forms.ComboBox
	Public WithEvents _lblDenVTydnu_4 As System.Windows.Forms.Label
	Public WithEvents _fraDen_4 As System.Windows.Forms.Panel
	Public WithEvents cmbCtvrtek As System.Windows.Forms.ComboBox
	Public WithEvents _lblDenVTydnu_3 As System.Windows.Forms.Label
	Public WithEvents _fraDen_3 As System.Windows.Forms.Panel
	Public WithEvents cmbStreda As System.Windows.Forms.ComboBox
	Public WithEvents _lblDenVTydnu_2 As System.Windows.Forms.Label
	Public WithEvents _fraDen_2 As System.Windows.Forms.Panel
	Public WithEvents cmbUtery As System.Windows.Forms.ComboBox
	Public WithEvents _lblDenVTydnu_1 As System.Windows.Forms.Label
	Public WithEvents _fraDen_1 As System.Windows.Forms.Panel
	Public WithEvents cmbPondeli As System.Windows.Forms.ComboBox
	Public WithEvents _lblDenVTydnu_0 As System.Windows.Forms.Label
	Public WithEvents _fraDen_0 As System.Windows.Forms.Panel
	Public WithEvents cmbDatum As System.Windows.Forms.ComboBox
	Public WithEvents bsKlient As System.Windows.Forms.BindingSource
	Public WithEvents cmdAha As System.Windows.Forms.Button
	Public WithEvents lblPruser As System.Windows.Forms.Label
	Public WithEvents fraInfo As System.Windows.Forms.Panel
	Public WithEvents _lblPopis_1 As System.Windows.Forms.Label
	Public WithEvents _lblPopis_0 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmbKlient = New System.Windows.Forms.ComboBox()
        Me.bsKlient = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraButtons = New System.Windows.Forms.Panel()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdFind = New System.Windows.Forms.Button()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me._fraDen_4 = New System.Windows.Forms.Panel()
        Me.cmbPatek = New System.Windows.Forms.ComboBox()
        Me._lblDenVTydnu_4 = New System.Windows.Forms.Label()
        Me._fraDen_3 = New System.Windows.Forms.Panel()
        Me.cmbCtvrtek = New System.Windows.Forms.ComboBox()
        Me._lblDenVTydnu_3 = New System.Windows.Forms.Label()
        Me._fraDen_2 = New System.Windows.Forms.Panel()
        Me.cmbStreda = New System.Windows.Forms.ComboBox()
        Me._lblDenVTydnu_2 = New System.Windows.Forms.Label()
        Me._fraDen_1 = New System.Windows.Forms.Panel()
        Me.cmbUtery = New System.Windows.Forms.ComboBox()
        Me._lblDenVTydnu_1 = New System.Windows.Forms.Label()
        Me._fraDen_0 = New System.Windows.Forms.Panel()
        Me.cmbPondeli = New System.Windows.Forms.ComboBox()
        Me._lblDenVTydnu_0 = New System.Windows.Forms.Label()
        Me.cmbDatum = New System.Windows.Forms.ComboBox()
        Me.bsJidelnicek = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraInfo = New System.Windows.Forms.Panel()
        Me.cmdAha = New System.Windows.Forms.Button()
        Me.lblPruser = New System.Windows.Forms.Label()
        Me._lblPopis_1 = New System.Windows.Forms.Label()
        Me._lblPopis_0 = New System.Windows.Forms.Label()
        Me._fraDen_5 = New System.Windows.Forms.Panel()
        Me.cmbSobota = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me._fraDen_6 = New System.Windows.Forms.Panel()
        Me.cmbNedele = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblLine = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblTrasa = New System.Windows.Forms.Label()
        Me.lnkHistorieZaznamy = New System.Windows.Forms.LinkLabel()
        Me.cmbTrasa2 = New NullableImageComboBoxEdit()
        CType(Me.bsKlient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraButtons.SuspendLayout()
        Me._fraDen_4.SuspendLayout()
        Me._fraDen_3.SuspendLayout()
        Me._fraDen_2.SuspendLayout()
        Me._fraDen_1.SuspendLayout()
        Me._fraDen_0.SuspendLayout()
        CType(Me.bsJidelnicek, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraInfo.SuspendLayout()
        Me._fraDen_5.SuspendLayout()
        Me._fraDen_6.SuspendLayout()
        CType(Me.cmbTrasa2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbKlient
        '
        Me.cmbKlient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbKlient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbKlient.DataSource = Me.bsKlient
        Me.cmbKlient.DisplayMember = "PRAJM"
        Me.cmbKlient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKlient.Location = New System.Drawing.Point(69, 36)
        Me.cmbKlient.Name = "cmbKlient"
        Me.cmbKlient.Size = New System.Drawing.Size(364, 23)
        Me.cmbKlient.TabIndex = 3
        Me.cmbKlient.ValueMember = "UKONYID"
        '
        'bsKlient
        '
        Me.bsKlient.DataSource = GetType(PELVALIX.SpVyberjidelnickuResult)
        '
        'fraButtons
        '
        Me.fraButtons.BackColor = System.Drawing.SystemColors.Control
        Me.fraButtons.Controls.Add(Me.cmdPrint)
        Me.fraButtons.Controls.Add(Me.cmdFind)
        Me.fraButtons.Controls.Add(Me.cmdOk)
        Me.fraButtons.Controls.Add(Me.cmdSave)
        Me.fraButtons.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraButtons.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fraButtons.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraButtons.Location = New System.Drawing.Point(56, 359)
        Me.fraButtons.Name = "fraButtons"
        Me.fraButtons.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraButtons.Size = New System.Drawing.Size(386, 39)
        Me.fraButtons.TabIndex = 17
        Me.fraButtons.Text = "Frame1"
        '
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrint.Location = New System.Drawing.Point(0, 3)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPrint.Size = New System.Drawing.Size(90, 28)
        Me.cmdPrint.TabIndex = 0
        Me.cmdPrint.Text = "&Tisk"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'cmdFind
        '
        Me.cmdFind.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFind.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFind.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFind.Location = New System.Drawing.Point(96, 3)
        Me.cmdFind.Name = "cmdFind"
        Me.cmdFind.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFind.Size = New System.Drawing.Size(90, 28)
        Me.cmdFind.TabIndex = 1
        Me.cmdFind.Text = "&Najdi!"
        Me.cmdFind.UseVisualStyleBackColor = True
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Image = My.Resources.ok16x16
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOk.Location = New System.Drawing.Point(288, 3)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(90, 28)
        Me.cmdOk.TabIndex = 3
        Me.cmdOk.Text = "&Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSave.Location = New System.Drawing.Point(192, 3)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSave.Size = New System.Drawing.Size(90, 28)
        Me.cmdSave.TabIndex = 2
        Me.cmdSave.Text = "&Ulož!"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        '_fraDen_4
        '
        Me._fraDen_4.BackColor = System.Drawing.SystemColors.Control
        Me._fraDen_4.Controls.Add(Me.cmbPatek)
        Me._fraDen_4.Controls.Add(Me._lblDenVTydnu_4)
        Me._fraDen_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._fraDen_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._fraDen_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._fraDen_4.Location = New System.Drawing.Point(20, 228)
        Me._fraDen_4.Name = "_fraDen_4"
        Me._fraDen_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDen_4.Size = New System.Drawing.Size(422, 28)
        Me._fraDen_4.TabIndex = 12
        Me._fraDen_4.Text = "Frame1"
        '
        'cmbPatek
        '
        Me.cmbPatek.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPatek.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbPatek.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPatek.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbPatek.Location = New System.Drawing.Point(162, 3)
        Me.cmbPatek.Name = "cmbPatek"
        Me.cmbPatek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPatek.Size = New System.Drawing.Size(251, 23)
        Me.cmbPatek.TabIndex = 0
        '
        '_lblDenVTydnu_4
        '
        Me._lblDenVTydnu_4.BackColor = System.Drawing.SystemColors.Control
        Me._lblDenVTydnu_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDenVTydnu_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._lblDenVTydnu_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblDenVTydnu_4.Location = New System.Drawing.Point(0, 6)
        Me._lblDenVTydnu_4.Name = "_lblDenVTydnu_4"
        Me._lblDenVTydnu_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDenVTydnu_4.Size = New System.Drawing.Size(160, 22)
        Me._lblDenVTydnu_4.TabIndex = 1
        Me._lblDenVTydnu_4.Text = "Pátek"
        '
        '_fraDen_3
        '
        Me._fraDen_3.BackColor = System.Drawing.SystemColors.Control
        Me._fraDen_3.Controls.Add(Me.cmbCtvrtek)
        Me._fraDen_3.Controls.Add(Me._lblDenVTydnu_3)
        Me._fraDen_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._fraDen_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._fraDen_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._fraDen_3.Location = New System.Drawing.Point(20, 195)
        Me._fraDen_3.Name = "_fraDen_3"
        Me._fraDen_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDen_3.Size = New System.Drawing.Size(422, 28)
        Me._fraDen_3.TabIndex = 11
        Me._fraDen_3.Text = "Frame1"
        '
        'cmbCtvrtek
        '
        Me.cmbCtvrtek.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCtvrtek.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbCtvrtek.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCtvrtek.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbCtvrtek.Location = New System.Drawing.Point(162, 3)
        Me.cmbCtvrtek.Name = "cmbCtvrtek"
        Me.cmbCtvrtek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCtvrtek.Size = New System.Drawing.Size(251, 23)
        Me.cmbCtvrtek.TabIndex = 0
        '
        '_lblDenVTydnu_3
        '
        Me._lblDenVTydnu_3.BackColor = System.Drawing.SystemColors.Control
        Me._lblDenVTydnu_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDenVTydnu_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._lblDenVTydnu_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblDenVTydnu_3.Location = New System.Drawing.Point(0, 6)
        Me._lblDenVTydnu_3.Name = "_lblDenVTydnu_3"
        Me._lblDenVTydnu_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDenVTydnu_3.Size = New System.Drawing.Size(160, 22)
        Me._lblDenVTydnu_3.TabIndex = 1
        Me._lblDenVTydnu_3.Text = "Čtvrtek"
        '
        '_fraDen_2
        '
        Me._fraDen_2.BackColor = System.Drawing.SystemColors.Control
        Me._fraDen_2.Controls.Add(Me.cmbStreda)
        Me._fraDen_2.Controls.Add(Me._lblDenVTydnu_2)
        Me._fraDen_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._fraDen_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._fraDen_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._fraDen_2.Location = New System.Drawing.Point(20, 162)
        Me._fraDen_2.Name = "_fraDen_2"
        Me._fraDen_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDen_2.Size = New System.Drawing.Size(422, 28)
        Me._fraDen_2.TabIndex = 10
        Me._fraDen_2.Text = "Frame1"
        '
        'cmbStreda
        '
        Me.cmbStreda.BackColor = System.Drawing.SystemColors.Window
        Me.cmbStreda.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbStreda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStreda.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbStreda.Location = New System.Drawing.Point(162, 3)
        Me.cmbStreda.Name = "cmbStreda"
        Me.cmbStreda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbStreda.Size = New System.Drawing.Size(251, 23)
        Me.cmbStreda.TabIndex = 1
        '
        '_lblDenVTydnu_2
        '
        Me._lblDenVTydnu_2.BackColor = System.Drawing.SystemColors.Control
        Me._lblDenVTydnu_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDenVTydnu_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._lblDenVTydnu_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblDenVTydnu_2.Location = New System.Drawing.Point(0, 3)
        Me._lblDenVTydnu_2.Name = "_lblDenVTydnu_2"
        Me._lblDenVTydnu_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDenVTydnu_2.Size = New System.Drawing.Size(160, 22)
        Me._lblDenVTydnu_2.TabIndex = 0
        Me._lblDenVTydnu_2.Text = "Středa"
        '
        '_fraDen_1
        '
        Me._fraDen_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraDen_1.Controls.Add(Me.cmbUtery)
        Me._fraDen_1.Controls.Add(Me._lblDenVTydnu_1)
        Me._fraDen_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._fraDen_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._fraDen_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._fraDen_1.Location = New System.Drawing.Point(20, 129)
        Me._fraDen_1.Name = "_fraDen_1"
        Me._fraDen_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDen_1.Size = New System.Drawing.Size(422, 28)
        Me._fraDen_1.TabIndex = 9
        Me._fraDen_1.Text = "Frame1"
        '
        'cmbUtery
        '
        Me.cmbUtery.BackColor = System.Drawing.SystemColors.Window
        Me.cmbUtery.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbUtery.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUtery.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbUtery.Location = New System.Drawing.Point(162, 3)
        Me.cmbUtery.Name = "cmbUtery"
        Me.cmbUtery.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbUtery.Size = New System.Drawing.Size(251, 23)
        Me.cmbUtery.TabIndex = 0
        '
        '_lblDenVTydnu_1
        '
        Me._lblDenVTydnu_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblDenVTydnu_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDenVTydnu_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._lblDenVTydnu_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblDenVTydnu_1.Location = New System.Drawing.Point(0, 6)
        Me._lblDenVTydnu_1.Name = "_lblDenVTydnu_1"
        Me._lblDenVTydnu_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDenVTydnu_1.Size = New System.Drawing.Size(160, 22)
        Me._lblDenVTydnu_1.TabIndex = 1
        Me._lblDenVTydnu_1.Text = "Úterý"
        '
        '_fraDen_0
        '
        Me._fraDen_0.BackColor = System.Drawing.SystemColors.Control
        Me._fraDen_0.Controls.Add(Me.cmbPondeli)
        Me._fraDen_0.Controls.Add(Me._lblDenVTydnu_0)
        Me._fraDen_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._fraDen_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._fraDen_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._fraDen_0.Location = New System.Drawing.Point(20, 96)
        Me._fraDen_0.Name = "_fraDen_0"
        Me._fraDen_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDen_0.Size = New System.Drawing.Size(422, 28)
        Me._fraDen_0.TabIndex = 8
        Me._fraDen_0.Text = "Frame1"
        '
        'cmbPondeli
        '
        Me.cmbPondeli.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPondeli.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbPondeli.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPondeli.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbPondeli.Location = New System.Drawing.Point(162, 3)
        Me.cmbPondeli.Name = "cmbPondeli"
        Me.cmbPondeli.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPondeli.Size = New System.Drawing.Size(251, 23)
        Me.cmbPondeli.TabIndex = 0
        '
        '_lblDenVTydnu_0
        '
        Me._lblDenVTydnu_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblDenVTydnu_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDenVTydnu_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._lblDenVTydnu_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblDenVTydnu_0.Location = New System.Drawing.Point(0, 6)
        Me._lblDenVTydnu_0.Name = "_lblDenVTydnu_0"
        Me._lblDenVTydnu_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDenVTydnu_0.Size = New System.Drawing.Size(154, 22)
        Me._lblDenVTydnu_0.TabIndex = 1
        Me._lblDenVTydnu_0.Text = "Pondělí"
        '
        'cmbDatum
        '
        Me.cmbDatum.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDatum.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDatum.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.bsJidelnicek, "TydenOd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cmbDatum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDatum.Location = New System.Drawing.Point(69, 63)
        Me.cmbDatum.Name = "cmbDatum"
        Me.cmbDatum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDatum.Size = New System.Drawing.Size(88, 23)
        Me.cmbDatum.TabIndex = 5
        Me.cmbDatum.Text = "cmbDatum"
        '
        'bsJidelnicek
        '
        Me.bsJidelnicek.DataSource = GetType(PELVALIX.frmJidelnicek.Jidelnicek)
        '
        'fraInfo
        '
        Me.fraInfo.BackColor = System.Drawing.SystemColors.Control
        Me.fraInfo.Controls.Add(Me.cmdAha)
        Me.fraInfo.Controls.Add(Me.lblPruser)
        Me.fraInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraInfo.Location = New System.Drawing.Point(20, 93)
        Me.fraInfo.Name = "fraInfo"
        Me.fraInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraInfo.Size = New System.Drawing.Size(422, 163)
        Me.fraInfo.TabIndex = 7
        '
        'cmdAha
        '
        Me.cmdAha.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAha.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAha.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAha.Location = New System.Drawing.Point(3, 135)
        Me.cmdAha.Name = "cmdAha"
        Me.cmdAha.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAha.Size = New System.Drawing.Size(343, 25)
        Me.cmdAha.TabIndex = 1
        Me.cmdAha.Text = "Aha, to si budu pamatovat"
        Me.cmdAha.UseVisualStyleBackColor = True
        '
        'lblPruser
        '
        Me.lblPruser.BackColor = System.Drawing.SystemColors.Control
        Me.lblPruser.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPruser.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPruser.Location = New System.Drawing.Point(6, 6)
        Me.lblPruser.Name = "lblPruser"
        Me.lblPruser.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPruser.Size = New System.Drawing.Size(337, 121)
        Me.lblPruser.TabIndex = 0
        '
        '_lblPopis_1
        '
        Me._lblPopis_1.AutoSize = True
        Me._lblPopis_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblPopis_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPopis_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblPopis_1.Location = New System.Drawing.Point(7, 66)
        Me._lblPopis_1.Name = "_lblPopis_1"
        Me._lblPopis_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPopis_1.Size = New System.Drawing.Size(58, 15)
        Me._lblPopis_1.TabIndex = 4
        Me._lblPopis_1.Text = "Týden od:"
        Me._lblPopis_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblPopis_0
        '
        Me._lblPopis_0.AutoSize = True
        Me._lblPopis_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblPopis_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPopis_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblPopis_0.Location = New System.Drawing.Point(7, 39)
        Me._lblPopis_0.Name = "_lblPopis_0"
        Me._lblPopis_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPopis_0.Size = New System.Drawing.Size(40, 15)
        Me._lblPopis_0.TabIndex = 2
        Me._lblPopis_0.Text = "Klient:"
        Me._lblPopis_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_fraDen_5
        '
        Me._fraDen_5.BackColor = System.Drawing.SystemColors.Control
        Me._fraDen_5.Controls.Add(Me.cmbSobota)
        Me._fraDen_5.Controls.Add(Me.Label1)
        Me._fraDen_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._fraDen_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._fraDen_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._fraDen_5.Location = New System.Drawing.Point(20, 259)
        Me._fraDen_5.Name = "_fraDen_5"
        Me._fraDen_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDen_5.Size = New System.Drawing.Size(422, 28)
        Me._fraDen_5.TabIndex = 13
        Me._fraDen_5.Text = "Frame1"
        '
        'cmbSobota
        '
        Me.cmbSobota.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSobota.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSobota.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSobota.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSobota.Location = New System.Drawing.Point(162, 3)
        Me.cmbSobota.Name = "cmbSobota"
        Me.cmbSobota.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSobota.Size = New System.Drawing.Size(251, 23)
        Me.cmbSobota.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(0, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(160, 22)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Sobota"
        '
        '_fraDen_6
        '
        Me._fraDen_6.BackColor = System.Drawing.SystemColors.Control
        Me._fraDen_6.Controls.Add(Me.cmbNedele)
        Me._fraDen_6.Controls.Add(Me.Label2)
        Me._fraDen_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._fraDen_6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._fraDen_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._fraDen_6.Location = New System.Drawing.Point(20, 293)
        Me._fraDen_6.Name = "_fraDen_6"
        Me._fraDen_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraDen_6.Size = New System.Drawing.Size(422, 28)
        Me._fraDen_6.TabIndex = 14
        Me._fraDen_6.Text = "Frame1"
        '
        'cmbNedele
        '
        Me.cmbNedele.BackColor = System.Drawing.SystemColors.Window
        Me.cmbNedele.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbNedele.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNedele.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbNedele.Location = New System.Drawing.Point(162, 3)
        Me.cmbNedele.Name = "cmbNedele"
        Me.cmbNedele.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbNedele.Size = New System.Drawing.Size(251, 23)
        Me.cmbNedele.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(0, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(160, 22)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Neděle"
        '
        'lblLine
        '
        Me.lblLine.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLine.Location = New System.Drawing.Point(15, 87)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(424, 1)
        Me.lblLine.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.Label3.Location = New System.Drawing.Point(14, 331)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(424, 1)
        Me.Label3.TabIndex = 15
        '
        'lblTrasa
        '
        Me.lblTrasa.AutoSize = True
        Me.lblTrasa.BackColor = System.Drawing.SystemColors.Control
        Me.lblTrasa.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTrasa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTrasa.Location = New System.Drawing.Point(7, 12)
        Me.lblTrasa.Name = "lblTrasa"
        Me.lblTrasa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTrasa.Size = New System.Drawing.Size(36, 15)
        Me.lblTrasa.TabIndex = 0
        Me.lblTrasa.Text = "Trasa:"
        Me.lblTrasa.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lnkHistorieZaznamy
        '
        Me.lnkHistorieZaznamy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkHistorieZaznamy.AutoSize = True
        Me.lnkHistorieZaznamy.Location = New System.Drawing.Point(7, 343)
        Me.lnkHistorieZaznamy.Name = "lnkHistorieZaznamy"
        Me.lnkHistorieZaznamy.Size = New System.Drawing.Size(80, 15)
        Me.lnkHistorieZaznamy.TabIndex = 16
        Me.lnkHistorieZaznamy.TabStop = True
        Me.lnkHistorieZaznamy.Text = "Historie změn"
        '
        'cmbTrasa2
        '
        Me.cmbTrasa2.Location = New System.Drawing.Point(69, 9)
        Me.cmbTrasa2.Name = "cmbTrasa2"
        Me.cmbTrasa2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbTrasa2.Properties.Appearance.Options.UseFont = True
        Me.cmbTrasa2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTrasa2.Size = New System.Drawing.Size(364, 22)
        Me.cmbTrasa2.TabIndex = 1
        '
        'frmJidelnicek
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(455, 405)
        Me.Controls.Add(Me.cmbTrasa2)
        Me.Controls.Add(Me.lnkHistorieZaznamy)
        Me.Controls.Add(Me.lblTrasa)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblLine)
        Me.Controls.Add(Me._fraDen_6)
        Me.Controls.Add(Me._fraDen_5)
        Me.Controls.Add(Me.cmbKlient)
        Me.Controls.Add(Me.fraButtons)
        Me.Controls.Add(Me._fraDen_4)
        Me.Controls.Add(Me._fraDen_3)
        Me.Controls.Add(Me._fraDen_2)
        Me.Controls.Add(Me._fraDen_1)
        Me.Controls.Add(Me._fraDen_0)
        Me.Controls.Add(Me.cmbDatum)
        Me.Controls.Add(Me.fraInfo)
        Me.Controls.Add(Me._lblPopis_1)
        Me.Controls.Add(Me._lblPopis_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = My.Resources.hromadnazmena_ikona
        Me.Location = New System.Drawing.Point(362, 326)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmJidelnicek"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Jídelníček"
        CType(Me.bsKlient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraButtons.ResumeLayout(False)
        Me._fraDen_4.ResumeLayout(False)
        Me._fraDen_3.ResumeLayout(False)
        Me._fraDen_2.ResumeLayout(False)
        Me._fraDen_1.ResumeLayout(False)
        Me._fraDen_0.ResumeLayout(False)
        CType(Me.bsJidelnicek, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraInfo.ResumeLayout(False)
        Me._fraDen_5.ResumeLayout(False)
        Me._fraDen_6.ResumeLayout(False)
        CType(Me.cmbTrasa2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
	Friend WithEvents bsJidelnicek As System.Windows.Forms.BindingSource
	Public WithEvents _fraDen_5 As System.Windows.Forms.Panel
	Public WithEvents cmbSobota As System.Windows.Forms.ComboBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents _fraDen_6 As System.Windows.Forms.Panel
	Public WithEvents cmbNedele As System.Windows.Forms.ComboBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents lblLine As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents lblTrasa As System.Windows.Forms.Label
	Friend WithEvents lnkHistorieZaznamy As System.Windows.Forms.LinkLabel
    Friend WithEvents cmbTrasa2 As NullableImageComboBoxEdit
#End Region
End Class
