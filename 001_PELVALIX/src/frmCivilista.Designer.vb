<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCivilista
    Inherits frmBasicEdit

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.SSTab1 = New System.Windows.Forms.TabControl
        Me.tabUdaje = New System.Windows.Forms.TabPage
        Me.AdresaCivilista = New AdresaCivilista
        Me.lblPscmesto = New System.Windows.Forms.Label
        Me.lblUlice = New System.Windows.Forms.Label
        Me.txtJmeno = New FirstCapitalTextBox
        Me.chkAktualni = New System.Windows.Forms.CheckBox
        Me.txtPrijmeni = New FirstCapitalTextBox
        Me.lblJmeno = New System.Windows.Forms.Label
        Me.txtOscis = New IntegerTextBox
        Me.lblOscis = New System.Windows.Forms.Label
        Me.lblPrijmeni = New System.Windows.Forms.Label
        Me.tabObedy = New System.Windows.Forms.TabPage
        Me.fraUpresnit = New System.Windows.Forms.GroupBox
        Me.cmbTrasa2 = New NullableImageComboBoxEdit
        Me.cmbTypObeda = New NullableCombo
        Me.lbltypObeda = New System.Windows.Forms.Label
        Me.lblTrasaRozvozu = New System.Windows.Forms.Label
        Me.fraCeny = New System.Windows.Forms.GroupBox
        Me.txtCenaVikend = New System.Windows.Forms.TextBox
        Me.txtCenaVsedniDny = New System.Windows.Forms.TextBox
        Me.lblCenaVikden = New System.Windows.Forms.Label
        Me.lblCenaVsedniDny = New System.Windows.Forms.Label
        Me.fraObed = New System.Windows.Forms.GroupBox
        Me.cmdPrihlasit = New DevExpress.XtraEditors.SimpleButton
        Me.upDownMesic = New System.Windows.Forms.NumericUpDown
        Me.upDownRok = New System.Windows.Forms.NumericUpDown
        Me.lblMesic = New System.Windows.Forms.Label
        Me.lblRok = New System.Windows.Forms.Label
        Me.tabPagePoznamky = New System.Windows.Forms.TabPage
        Me.Label37 = New System.Windows.Forms.Label
        Me.txtPoznamky = New System.Windows.Forms.TextBox
        Me.Picture1 = New System.Windows.Forms.PictureBox
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SSTab1.SuspendLayout()
        Me.tabUdaje.SuspendLayout()
        Me.tabObedy.SuspendLayout()
        Me.fraUpresnit.SuspendLayout()
        CType(Me.cmbTrasa2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCeny.SuspendLayout()
        Me.fraObed.SuspendLayout()
        CType(Me.upDownMesic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upDownRok, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPagePoznamky.SuspendLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(CIVILISTA)
        '
        'SSTab1
        '
        Me.SSTab1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SSTab1.Controls.Add(Me.tabUdaje)
        Me.SSTab1.Controls.Add(Me.tabObedy)
        Me.SSTab1.Controls.Add(Me.tabPagePoznamky)
        Me.SSTab1.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTab1.Location = New System.Drawing.Point(14, 14)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.SelectedIndex = 0
        Me.SSTab1.Size = New System.Drawing.Size(760, 373)
        Me.SSTab1.TabIndex = 0
        '
        'tabUdaje
        '
        Me.tabUdaje.Controls.Add(Me.AdresaCivilista)
        Me.tabUdaje.Controls.Add(Me.lblPscmesto)
        Me.tabUdaje.Controls.Add(Me.lblUlice)
        Me.tabUdaje.Controls.Add(Me.txtJmeno)
        Me.tabUdaje.Controls.Add(Me.chkAktualni)
        Me.tabUdaje.Controls.Add(Me.txtPrijmeni)
        Me.tabUdaje.Controls.Add(Me.lblJmeno)
        Me.tabUdaje.Controls.Add(Me.txtOscis)
        Me.tabUdaje.Controls.Add(Me.lblOscis)
        Me.tabUdaje.Controls.Add(Me.lblPrijmeni)
        Me.tabUdaje.Location = New System.Drawing.Point(4, 22)
        Me.tabUdaje.Name = "tabUdaje"
        Me.tabUdaje.Size = New System.Drawing.Size(752, 347)
        Me.tabUdaje.TabIndex = 0
        Me.tabUdaje.Text = "Údaje"
        Me.tabUdaje.UseVisualStyleBackColor = True
        '
        'AdresaCivilista
        '
        Me.AdresaCivilista.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.AdresaCivilista.Location = New System.Drawing.Point(117, 107)
        Me.AdresaCivilista.Name = "AdresaCivilista"
        Me.AdresaCivilista.Size = New System.Drawing.Size(336, 54)
        Me.AdresaCivilista.TabIndex = 8
        Me.AdresaCivilista.VALIDNI = Nothing
        '
        'lblPscmesto
        '
        Me.lblPscmesto.AutoSize = True
        Me.lblPscmesto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPscmesto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPscmesto.Location = New System.Drawing.Point(16, 142)
        Me.lblPscmesto.Name = "lblPscmesto"
        Me.lblPscmesto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPscmesto.Size = New System.Drawing.Size(70, 15)
        Me.lblPscmesto.TabIndex = 7
        Me.lblPscmesto.Text = "PSČ, město:"
        Me.lblPscmesto.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblUlice
        '
        Me.lblUlice.AutoSize = True
        Me.lblUlice.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblUlice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUlice.Location = New System.Drawing.Point(16, 111)
        Me.lblUlice.Name = "lblUlice"
        Me.lblUlice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUlice.Size = New System.Drawing.Size(36, 15)
        Me.lblUlice.TabIndex = 6
        Me.lblUlice.Text = "Ulice:"
        Me.lblUlice.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtJmeno
        '
        Me.txtJmeno.AcceptsReturn = True
        Me.txtJmeno.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJmeno.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "JMENO", True))
        Me.txtJmeno.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJmeno.Location = New System.Drawing.Point(117, 17)
        Me.txtJmeno.Name = "txtJmeno"
        Me.txtJmeno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJmeno.Size = New System.Drawing.Size(123, 23)
        Me.txtJmeno.TabIndex = 1
        '
        'chkAktualni
        '
        Me.chkAktualni.AutoSize = True
        Me.chkAktualni.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAktualni.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsData, "AKTUALNI", True))
        Me.chkAktualni.Location = New System.Drawing.Point(20, 264)
        Me.chkAktualni.Name = "chkAktualni"
        Me.chkAktualni.Size = New System.Drawing.Size(146, 19)
        Me.chkAktualni.TabIndex = 9
        Me.chkAktualni.Text = "Cizí strávník je aktuální"
        Me.chkAktualni.UseVisualStyleBackColor = False
        '
        'txtPrijmeni
        '
        Me.txtPrijmeni.AcceptsReturn = True
        Me.txtPrijmeni.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPrijmeni.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "PRIJMENI", True))
        Me.txtPrijmeni.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPrijmeni.Location = New System.Drawing.Point(117, 47)
        Me.txtPrijmeni.Name = "txtPrijmeni"
        Me.txtPrijmeni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPrijmeni.Size = New System.Drawing.Size(123, 23)
        Me.txtPrijmeni.TabIndex = 3
        '
        'lblJmeno
        '
        Me.lblJmeno.AutoSize = True
        Me.lblJmeno.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJmeno.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblJmeno.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJmeno.Location = New System.Drawing.Point(16, 21)
        Me.lblJmeno.Name = "lblJmeno"
        Me.lblJmeno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJmeno.Size = New System.Drawing.Size(47, 15)
        Me.lblJmeno.TabIndex = 0
        Me.lblJmeno.Text = "Jméno:"
        Me.lblJmeno.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtOscis
        '
        Me.txtOscis.AcceptsReturn = True
        Me.txtOscis.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOscis.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "OSCIS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.txtOscis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOscis.Location = New System.Drawing.Point(117, 77)
        Me.txtOscis.Name = "txtOscis"
        Me.txtOscis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOscis.Size = New System.Drawing.Size(123, 23)
        Me.txtOscis.TabIndex = 5
        '
        'lblOscis
        '
        Me.lblOscis.AutoSize = True
        Me.lblOscis.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOscis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOscis.Location = New System.Drawing.Point(16, 81)
        Me.lblOscis.Name = "lblOscis"
        Me.lblOscis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOscis.Size = New System.Drawing.Size(75, 15)
        Me.lblOscis.TabIndex = 4
        Me.lblOscis.Text = "Osobní číslo:"
        Me.lblOscis.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPrijmeni
        '
        Me.lblPrijmeni.AutoSize = True
        Me.lblPrijmeni.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPrijmeni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPrijmeni.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPrijmeni.Location = New System.Drawing.Point(16, 51)
        Me.lblPrijmeni.Name = "lblPrijmeni"
        Me.lblPrijmeni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrijmeni.Size = New System.Drawing.Size(56, 15)
        Me.lblPrijmeni.TabIndex = 2
        Me.lblPrijmeni.Text = "Příjmení:"
        Me.lblPrijmeni.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tabObedy
        '
        Me.tabObedy.Controls.Add(Me.fraUpresnit)
        Me.tabObedy.Controls.Add(Me.fraCeny)
        Me.tabObedy.Controls.Add(Me.fraObed)
        Me.tabObedy.Location = New System.Drawing.Point(4, 22)
        Me.tabObedy.Name = "tabObedy"
        Me.tabObedy.Size = New System.Drawing.Size(752, 347)
        Me.tabObedy.TabIndex = 1
        Me.tabObedy.Text = "Obědy"
        Me.tabObedy.UseVisualStyleBackColor = True
        '
        'fraUpresnit
        '
        Me.fraUpresnit.Controls.Add(Me.cmbTrasa2)
        Me.fraUpresnit.Controls.Add(Me.cmbTypObeda)
        Me.fraUpresnit.Controls.Add(Me.lbltypObeda)
        Me.fraUpresnit.Controls.Add(Me.lblTrasaRozvozu)
        Me.fraUpresnit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraUpresnit.Location = New System.Drawing.Point(3, 73)
        Me.fraUpresnit.Name = "fraUpresnit"
        Me.fraUpresnit.Padding = New System.Windows.Forms.Padding(0)
        Me.fraUpresnit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraUpresnit.Size = New System.Drawing.Size(404, 114)
        Me.fraUpresnit.TabIndex = 1
        Me.fraUpresnit.TabStop = False
        Me.fraUpresnit.Text = "Upřesnit"
        '
        'cmbTrasa2
        '
        Me.cmbTrasa2.Location = New System.Drawing.Point(140, 25)
        Me.cmbTrasa2.Name = "cmbTrasa2"
        Me.cmbTrasa2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbTrasa2.Properties.Appearance.Options.UseFont = True
        Me.cmbTrasa2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbTrasa2.Size = New System.Drawing.Size(193, 22)
        Me.cmbTrasa2.TabIndex = 1
        '
        'cmbTypObeda
        '
        Me.cmbTypObeda.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTypObeda.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTypObeda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTypObeda.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTypObeda.Location = New System.Drawing.Point(140, 73)
        Me.cmbTypObeda.Name = "cmbTypObeda"
        Me.cmbTypObeda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTypObeda.Size = New System.Drawing.Size(193, 23)
        Me.cmbTypObeda.TabIndex = 3
        '
        'lbltypObeda
        '
        Me.lbltypObeda.AutoSize = True
        Me.lbltypObeda.Location = New System.Drawing.Point(17, 76)
        Me.lbltypObeda.Name = "lbltypObeda"
        Me.lbltypObeda.Size = New System.Drawing.Size(64, 15)
        Me.lbltypObeda.TabIndex = 2
        Me.lbltypObeda.Text = "Typ oběda:"
        '
        'lblTrasaRozvozu
        '
        Me.lblTrasaRozvozu.AutoSize = True
        Me.lblTrasaRozvozu.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTrasaRozvozu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTrasaRozvozu.Location = New System.Drawing.Point(17, 28)
        Me.lblTrasaRozvozu.Name = "lblTrasaRozvozu"
        Me.lblTrasaRozvozu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTrasaRozvozu.Size = New System.Drawing.Size(80, 15)
        Me.lblTrasaRozvozu.TabIndex = 0
        Me.lblTrasaRozvozu.Text = "Trasa rozvozu:"
        Me.lblTrasaRozvozu.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'fraCeny
        '
        Me.fraCeny.Controls.Add(Me.txtCenaVikend)
        Me.fraCeny.Controls.Add(Me.txtCenaVsedniDny)
        Me.fraCeny.Controls.Add(Me.lblCenaVikden)
        Me.fraCeny.Controls.Add(Me.lblCenaVsedniDny)
        Me.fraCeny.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraCeny.Location = New System.Drawing.Point(3, 3)
        Me.fraCeny.Name = "fraCeny"
        Me.fraCeny.Padding = New System.Windows.Forms.Padding(0)
        Me.fraCeny.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCeny.Size = New System.Drawing.Size(404, 60)
        Me.fraCeny.TabIndex = 0
        Me.fraCeny.TabStop = False
        Me.fraCeny.Text = "Cena oběda"
        '
        'txtCenaVikend
        '
        Me.txtCenaVikend.AcceptsReturn = True
        Me.txtCenaVikend.BackColor = System.Drawing.SystemColors.Window
        Me.txtCenaVikend.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCenaVikend.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "CENAOBEDANE", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "C2"))
        Me.txtCenaVikend.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCenaVikend.Location = New System.Drawing.Point(297, 24)
        Me.txtCenaVikend.Name = "txtCenaVikend"
        Me.txtCenaVikend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCenaVikend.Size = New System.Drawing.Size(84, 23)
        Me.txtCenaVikend.TabIndex = 3
        Me.txtCenaVikend.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCenaVsedniDny
        '
        Me.txtCenaVsedniDny.AcceptsReturn = True
        Me.txtCenaVsedniDny.BackColor = System.Drawing.SystemColors.Window
        Me.txtCenaVsedniDny.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCenaVsedniDny.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "CENAOBEDAVS", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "C2"))
        Me.txtCenaVsedniDny.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCenaVsedniDny.Location = New System.Drawing.Point(110, 24)
        Me.txtCenaVsedniDny.Name = "txtCenaVsedniDny"
        Me.txtCenaVsedniDny.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCenaVsedniDny.Size = New System.Drawing.Size(84, 23)
        Me.txtCenaVsedniDny.TabIndex = 1
        Me.txtCenaVsedniDny.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCenaVikden
        '
        Me.lblCenaVikden.AutoSize = True
        Me.lblCenaVikden.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCenaVikden.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCenaVikden.Location = New System.Drawing.Point(222, 28)
        Me.lblCenaVikden.Name = "lblCenaVikden"
        Me.lblCenaVikden.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCenaVikden.Size = New System.Drawing.Size(64, 15)
        Me.lblCenaVikden.TabIndex = 2
        Me.lblCenaVikden.Text = "O víkendu:"
        Me.lblCenaVikden.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCenaVsedniDny
        '
        Me.lblCenaVsedniDny.AutoSize = True
        Me.lblCenaVsedniDny.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCenaVsedniDny.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCenaVsedniDny.Location = New System.Drawing.Point(10, 28)
        Me.lblCenaVsedniDny.Name = "lblCenaVsedniDny"
        Me.lblCenaVsedniDny.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCenaVsedniDny.Size = New System.Drawing.Size(82, 15)
        Me.lblCenaVsedniDny.TabIndex = 0
        Me.lblCenaVsedniDny.Text = "Ve všední dny:"
        Me.lblCenaVsedniDny.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'fraObed
        '
        Me.fraObed.Controls.Add(Me.cmdPrihlasit)
        Me.fraObed.Controls.Add(Me.upDownMesic)
        Me.fraObed.Controls.Add(Me.upDownRok)
        Me.fraObed.Controls.Add(Me.lblMesic)
        Me.fraObed.Controls.Add(Me.lblRok)
        Me.fraObed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraObed.Location = New System.Drawing.Point(3, 213)
        Me.fraObed.Name = "fraObed"
        Me.fraObed.Padding = New System.Windows.Forms.Padding(0)
        Me.fraObed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraObed.Size = New System.Drawing.Size(404, 63)
        Me.fraObed.TabIndex = 2
        Me.fraObed.TabStop = False
        Me.fraObed.Text = "Přihlášení / odhlášení"
        '
        'cmdPrihlasit
        '
        Me.cmdPrihlasit.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmdPrihlasit.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrihlasit.Appearance.Options.UseFont = True
        Me.cmdPrihlasit.Appearance.Options.UseForeColor = True
        Me.cmdPrihlasit.Appearance.Options.UseTextOptions = True
        Me.cmdPrihlasit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdPrihlasit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPrihlasit.Image = Global.PELVALIX.My.Resources.Resources.kalendar16x16
        Me.cmdPrihlasit.Location = New System.Drawing.Point(276, 19)
        Me.cmdPrihlasit.Name = "cmdPrihlasit"
        Me.cmdPrihlasit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPrihlasit.Size = New System.Drawing.Size(105, 32)
        Me.cmdPrihlasit.TabIndex = 4
        Me.cmdPrihlasit.Text = "Přihlásit ..."
        '
        'upDownMesic
        '
        Me.upDownMesic.Location = New System.Drawing.Point(54, 24)
        Me.upDownMesic.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.upDownMesic.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.upDownMesic.Name = "upDownMesic"
        Me.upDownMesic.Size = New System.Drawing.Size(36, 23)
        Me.upDownMesic.TabIndex = 0
        Me.upDownMesic.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'upDownRok
        '
        Me.upDownRok.Location = New System.Drawing.Point(153, 24)
        Me.upDownRok.Maximum = New Decimal(New Integer() {2050, 0, 0, 0})
        Me.upDownRok.Minimum = New Decimal(New Integer() {1990, 0, 0, 0})
        Me.upDownRok.Name = "upDownRok"
        Me.upDownRok.Size = New System.Drawing.Size(62, 23)
        Me.upDownRok.TabIndex = 3
        Me.upDownRok.Value = New Decimal(New Integer() {1990, 0, 0, 0})
        '
        'lblMesic
        '
        Me.lblMesic.AutoSize = True
        Me.lblMesic.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMesic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMesic.Location = New System.Drawing.Point(14, 28)
        Me.lblMesic.Name = "lblMesic"
        Me.lblMesic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMesic.Size = New System.Drawing.Size(41, 15)
        Me.lblMesic.TabIndex = 1
        Me.lblMesic.Text = "Měsíc:"
        Me.lblMesic.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRok
        '
        Me.lblRok.AutoSize = True
        Me.lblRok.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRok.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRok.Location = New System.Drawing.Point(112, 28)
        Me.lblRok.Name = "lblRok"
        Me.lblRok.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRok.Size = New System.Drawing.Size(30, 15)
        Me.lblRok.TabIndex = 2
        Me.lblRok.Text = "Rok:"
        Me.lblRok.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tabPagePoznamky
        '
        Me.tabPagePoznamky.Controls.Add(Me.Label37)
        Me.tabPagePoznamky.Controls.Add(Me.txtPoznamky)
        Me.tabPagePoznamky.Controls.Add(Me.Picture1)
        Me.tabPagePoznamky.Location = New System.Drawing.Point(4, 22)
        Me.tabPagePoznamky.Name = "tabPagePoznamky"
        Me.tabPagePoznamky.Size = New System.Drawing.Size(752, 347)
        Me.tabPagePoznamky.TabIndex = 2
        Me.tabPagePoznamky.Text = "Poznámky"
        Me.tabPagePoznamky.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(46, 25)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(524, 15)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Sem napište poznámky, které svou povahou nepatří do žádné z kolonek na předchozíc" & _
            "h záložkách."
        '
        'txtPoznamky
        '
        Me.txtPoznamky.AcceptsReturn = True
        Me.txtPoznamky.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtPoznamky.BackColor = System.Drawing.SystemColors.Window
        Me.txtPoznamky.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPoznamky.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "POZNAMKA", True))
        Me.txtPoznamky.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPoznamky.Location = New System.Drawing.Point(3, 46)
        Me.txtPoznamky.Multiline = True
        Me.txtPoznamky.Name = "txtPoznamky"
        Me.txtPoznamky.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPoznamky.Size = New System.Drawing.Size(746, 298)
        Me.txtPoznamky.TabIndex = 1
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.Color.Transparent
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Image = Global.PELVALIX.My.Resources.Resources.poznamka32x32
        Me.Picture1.Location = New System.Drawing.Point(3, 3)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(37, 37)
        Me.Picture1.TabIndex = 105
        Me.Picture1.TabStop = False
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'frmCivilista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(786, 436)
        Me.Controls.Add(Me.SSTab1)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.civilista_ikona
        Me.Name = "frmCivilista"
        Me.ShowInTaskbar = False
        Me.Text = "Cizí strávník"
        Me.Controls.SetChildIndex(Me.SSTab1, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SSTab1.ResumeLayout(False)
        Me.tabUdaje.ResumeLayout(False)
        Me.tabUdaje.PerformLayout()
        Me.tabObedy.ResumeLayout(False)
        Me.fraUpresnit.ResumeLayout(False)
        Me.fraUpresnit.PerformLayout()
        CType(Me.cmbTrasa2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCeny.ResumeLayout(False)
        Me.fraCeny.PerformLayout()
        Me.fraObed.ResumeLayout(False)
        Me.fraObed.PerformLayout()
        CType(Me.upDownMesic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upDownRok, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPagePoznamky.ResumeLayout(False)
        Me.tabPagePoznamky.PerformLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents bsData As System.Windows.Forms.BindingSource
    Public WithEvents SSTab1 As System.Windows.Forms.TabControl
    Public WithEvents tabUdaje As System.Windows.Forms.TabPage
    Friend WithEvents chkAktualni As System.Windows.Forms.CheckBox
    Public WithEvents txtJmeno As PELVALIX.FirstCapitalTextBox
    Public WithEvents txtPrijmeni As PELVALIX.FirstCapitalTextBox
    Public WithEvents lblJmeno As System.Windows.Forms.Label
    Public WithEvents lblPrijmeni As System.Windows.Forms.Label
    Public WithEvents txtOscis As PELVALIX.IntegerTextBox
    Public WithEvents lblOscis As System.Windows.Forms.Label
    Public WithEvents tabObedy As System.Windows.Forms.TabPage
    Public WithEvents fraUpresnit As System.Windows.Forms.GroupBox
    Public WithEvents lblTrasaRozvozu As System.Windows.Forms.Label
    Public WithEvents fraCeny As System.Windows.Forms.GroupBox
    Public WithEvents txtCenaVikend As System.Windows.Forms.TextBox
    Public WithEvents txtCenaVsedniDny As System.Windows.Forms.TextBox
    Public WithEvents lblCenaVikden As System.Windows.Forms.Label
    Public WithEvents lblCenaVsedniDny As System.Windows.Forms.Label
    Public WithEvents fraObed As System.Windows.Forms.GroupBox
    Public WithEvents cmdPrihlasit As DevExpress.XtraEditors.SimpleButton
    Public WithEvents upDownMesic As System.Windows.Forms.NumericUpDown
    Public WithEvents upDownRok As System.Windows.Forms.NumericUpDown
    Public WithEvents lblMesic As System.Windows.Forms.Label
    Public WithEvents lblRok As System.Windows.Forms.Label
    Public WithEvents tabPagePoznamky As System.Windows.Forms.TabPage
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents txtPoznamky As System.Windows.Forms.TextBox
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    Public WithEvents cmbTypObeda As PELVALIX.NullableCombo
    Friend WithEvents lbltypObeda As System.Windows.Forms.Label
    Public WithEvents lblPscmesto As System.Windows.Forms.Label
    Public WithEvents lblUlice As System.Windows.Forms.Label
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents AdresaCivilista As AdresaCivilista
    Friend WithEvents cmbTrasa2 As Global.PELVALIX.NullableImageComboBoxEdit
End Class
