<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSpravaUzivatelu
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		IsInitializing = False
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
	Public WithEvents chkSmlouvy As System.Windows.Forms.CheckBox
	Public WithEvents chkStandardy As System.Windows.Forms.CheckBox
	Public WithEvents chkKontakty As System.Windows.Forms.CheckBox
	Public WithEvents chkKontroly As System.Windows.Forms.CheckBox
    Public WithEvents chkSetreni As System.Windows.Forms.CheckBox
    Public WithEvents chkZamky As System.Windows.Forms.CheckBox
	Public WithEvents cmdDelete As System.Windows.Forms.Button
	Public WithEvents chkUkony As System.Windows.Forms.CheckBox
	Public WithEvents cmdOk As System.Windows.Forms.Button
	Public WithEvents chkPracovnici As System.Windows.Forms.CheckBox
	Public WithEvents chkSpravce As System.Windows.Forms.CheckBox
	Public WithEvents lstUzivatele As System.Windows.Forms.ListBox
	Public WithEvents cmdNewUser As System.Windows.Forms.Button
	Public WithEvents txtHeslo As System.Windows.Forms.TextBox
	Public WithEvents txtJmeno As System.Windows.Forms.TextBox
	Public WithEvents lblJakNaTomJsem As System.Windows.Forms.Label
	Public WithEvents lblSeznam As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents lblJmeno As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkSmlouvy = New System.Windows.Forms.CheckBox()
        Me.chkStandardy = New System.Windows.Forms.CheckBox()
        Me.chkKontakty = New System.Windows.Forms.CheckBox()
        Me.chkKontroly = New System.Windows.Forms.CheckBox()
        Me.chkSetreni = New System.Windows.Forms.CheckBox()
        Me.chkZamky = New System.Windows.Forms.CheckBox()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.chkUkony = New System.Windows.Forms.CheckBox()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.chkPracovnici = New System.Windows.Forms.CheckBox()
        Me.chkSpravce = New System.Windows.Forms.CheckBox()
        Me.lstUzivatele = New System.Windows.Forms.ListBox()
        Me.cmdNewUser = New System.Windows.Forms.Button()
        Me.txtHeslo = New System.Windows.Forms.TextBox()
        Me.txtJmeno = New System.Windows.Forms.TextBox()
        Me.lblJakNaTomJsem = New System.Windows.Forms.Label()
        Me.lblSeznam = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblJmeno = New System.Windows.Forms.Label()
        Me.txtOkrsky = New System.Windows.Forms.TextBox()
        Me.lblOkrsek = New System.Windows.Forms.Label()
        Me.lblPokladny = New System.Windows.Forms.Label()
        Me.txtPokladny = New System.Windows.Forms.TextBox()
        Me.lblLine = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkStiznosti = New System.Windows.Forms.CheckBox()
        Me.btnNapoveda = New System.Windows.Forms.Button()
        Me.chkGDPR = New System.Windows.Forms.CheckBox()
        Me.chkLidskeZdroje = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'chkSmlouvy
        '
        Me.chkSmlouvy.AutoSize = True
        Me.chkSmlouvy.BackColor = System.Drawing.SystemColors.Control
        Me.chkSmlouvy.Checked = True
        Me.chkSmlouvy.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkSmlouvy.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSmlouvy.Enabled = False
        Me.chkSmlouvy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSmlouvy.Location = New System.Drawing.Point(168, 309)
        Me.chkSmlouvy.Name = "chkSmlouvy"
        Me.chkSmlouvy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSmlouvy.Size = New System.Drawing.Size(220, 19)
        Me.chkSmlouvy.TabIndex = 17
        Me.chkSmlouvy.Text = "Právo pracovat se smlouvami klientů"
        Me.chkSmlouvy.UseVisualStyleBackColor = True
        '
        'chkStandardy
        '
        Me.chkStandardy.AutoSize = True
        Me.chkStandardy.BackColor = System.Drawing.SystemColors.Control
        Me.chkStandardy.Checked = True
        Me.chkStandardy.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkStandardy.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkStandardy.Enabled = False
        Me.chkStandardy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkStandardy.Location = New System.Drawing.Point(168, 285)
        Me.chkStandardy.Name = "chkStandardy"
        Me.chkStandardy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkStandardy.Size = New System.Drawing.Size(133, 19)
        Me.chkStandardy.TabIndex = 16
        Me.chkStandardy.Text = "Právo pracovat s IPP"
        Me.chkStandardy.UseVisualStyleBackColor = True
        '
        'chkKontakty
        '
        Me.chkKontakty.AutoSize = True
        Me.chkKontakty.BackColor = System.Drawing.SystemColors.Control
        Me.chkKontakty.Checked = True
        Me.chkKontakty.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkKontakty.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkKontakty.Enabled = False
        Me.chkKontakty.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkKontakty.Location = New System.Drawing.Point(168, 261)
        Me.chkKontakty.Name = "chkKontakty"
        Me.chkKontakty.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkKontakty.Size = New System.Drawing.Size(201, 19)
        Me.chkKontakty.TabIndex = 15
        Me.chkKontakty.Text = "Právo pracovat s kontakty klientů"
        Me.chkKontakty.UseVisualStyleBackColor = True
        '
        'chkKontroly
        '
        Me.chkKontroly.AutoSize = True
        Me.chkKontroly.BackColor = System.Drawing.SystemColors.Control
        Me.chkKontroly.Checked = True
        Me.chkKontroly.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkKontroly.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkKontroly.Enabled = False
        Me.chkKontroly.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkKontroly.Location = New System.Drawing.Point(168, 237)
        Me.chkKontroly.Name = "chkKontroly"
        Me.chkKontroly.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkKontroly.Size = New System.Drawing.Size(207, 19)
        Me.chkKontroly.TabIndex = 14
        Me.chkKontroly.Text = "Právo pracovat se záznamy klientů"
        Me.chkKontroly.UseVisualStyleBackColor = True
        '
        'chkSetreni
        '
        Me.chkSetreni.AutoSize = True
        Me.chkSetreni.BackColor = System.Drawing.SystemColors.Control
        Me.chkSetreni.Checked = True
        Me.chkSetreni.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkSetreni.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSetreni.Enabled = False
        Me.chkSetreni.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSetreni.Location = New System.Drawing.Point(168, 213)
        Me.chkSetreni.Name = "chkSetreni"
        Me.chkSetreni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSetreni.Size = New System.Drawing.Size(192, 19)
        Me.chkSetreni.TabIndex = 13
        Me.chkSetreni.Text = "Právo pracovat se soc. šetřením"
        Me.chkSetreni.UseVisualStyleBackColor = True
        '
        'chkZamky
        '
        Me.chkZamky.AutoSize = True
        Me.chkZamky.BackColor = System.Drawing.SystemColors.Control
        Me.chkZamky.Checked = True
        Me.chkZamky.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkZamky.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkZamky.Enabled = False
        Me.chkZamky.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkZamky.Location = New System.Drawing.Point(168, 189)
        Me.chkZamky.Name = "chkZamky"
        Me.chkZamky.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkZamky.Size = New System.Drawing.Size(153, 19)
        Me.chkZamky.TabIndex = 12
        Me.chkZamky.Text = "Právo nastavovat zámky"
        Me.chkZamky.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDelete.Location = New System.Drawing.Point(279, 462)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDelete.Size = New System.Drawing.Size(136, 25)
        Me.cmdDelete.TabIndex = 25
        Me.cmdDelete.Text = "Odstranit uživatele"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'chkUkony
        '
        Me.chkUkony.BackColor = System.Drawing.SystemColors.Control
        Me.chkUkony.Checked = True
        Me.chkUkony.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkUkony.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkUkony.Enabled = False
        Me.chkUkony.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkUkony.Location = New System.Drawing.Point(168, 165)
        Me.chkUkony.Name = "chkUkony"
        Me.chkUkony.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkUkony.Size = New System.Drawing.Size(247, 19)
        Me.chkUkony.TabIndex = 11
        Me.chkUkony.Text = "Právo nastavovat sazebník úkonů"
        Me.chkUkony.UseVisualStyleBackColor = True
        '
        'cmdOk
        '
        Me.cmdOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOk.Location = New System.Drawing.Point(283, 509)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(136, 25)
        Me.cmdOk.TabIndex = 28
        Me.cmdOk.Text = "Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'chkPracovnici
        '
        Me.chkPracovnici.BackColor = System.Drawing.SystemColors.Control
        Me.chkPracovnici.Checked = True
        Me.chkPracovnici.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkPracovnici.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPracovnici.Enabled = False
        Me.chkPracovnici.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPracovnici.Location = New System.Drawing.Point(168, 141)
        Me.chkPracovnici.Name = "chkPracovnici"
        Me.chkPracovnici.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPracovnici.Size = New System.Drawing.Size(247, 19)
        Me.chkPracovnici.TabIndex = 10
        Me.chkPracovnici.Text = "Právo vidět údaje pracovníků"
        Me.chkPracovnici.UseVisualStyleBackColor = True
        '
        'chkSpravce
        '
        Me.chkSpravce.BackColor = System.Drawing.SystemColors.Control
        Me.chkSpravce.Checked = True
        Me.chkSpravce.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkSpravce.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSpravce.Enabled = False
        Me.chkSpravce.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSpravce.Location = New System.Drawing.Point(168, 117)
        Me.chkSpravce.Name = "chkSpravce"
        Me.chkSpravce.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSpravce.Size = New System.Drawing.Size(247, 19)
        Me.chkSpravce.TabIndex = 9
        Me.chkSpravce.Text = "Právo přidělovat práva podřízeným"
        Me.chkSpravce.UseVisualStyleBackColor = True
        '
        'lstUzivatele
        '
        Me.lstUzivatele.BackColor = System.Drawing.SystemColors.Window
        Me.lstUzivatele.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstUzivatele.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstUzivatele.ItemHeight = 15
        Me.lstUzivatele.Location = New System.Drawing.Point(12, 96)
        Me.lstUzivatele.Name = "lstUzivatele"
        Me.lstUzivatele.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstUzivatele.Size = New System.Drawing.Size(148, 289)
        Me.lstUzivatele.TabIndex = 7
        '
        'cmdNewUser
        '
        Me.cmdNewUser.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNewUser.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNewUser.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNewUser.Location = New System.Drawing.Point(279, 12)
        Me.cmdNewUser.Name = "cmdNewUser"
        Me.cmdNewUser.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNewUser.Size = New System.Drawing.Size(136, 25)
        Me.cmdNewUser.TabIndex = 4
        Me.cmdNewUser.Text = "Založit nového uživatele"
        Me.cmdNewUser.UseVisualStyleBackColor = True
        '
        'txtHeslo
        '
        Me.txtHeslo.AcceptsReturn = True
        Me.txtHeslo.BackColor = System.Drawing.SystemColors.Window
        Me.txtHeslo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeslo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHeslo.Location = New System.Drawing.Point(201, 13)
        Me.txtHeslo.Name = "txtHeslo"
        Me.txtHeslo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHeslo.Size = New System.Drawing.Size(72, 23)
        Me.txtHeslo.TabIndex = 3
        '
        'txtJmeno
        '
        Me.txtJmeno.AcceptsReturn = True
        Me.txtJmeno.BackColor = System.Drawing.SystemColors.Window
        Me.txtJmeno.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJmeno.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJmeno.Location = New System.Drawing.Point(60, 13)
        Me.txtJmeno.Name = "txtJmeno"
        Me.txtJmeno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJmeno.Size = New System.Drawing.Size(83, 23)
        Me.txtJmeno.TabIndex = 1
        '
        'lblJakNaTomJsem
        '
        Me.lblJakNaTomJsem.BackColor = System.Drawing.SystemColors.Control
        Me.lblJakNaTomJsem.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJakNaTomJsem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJakNaTomJsem.Location = New System.Drawing.Point(171, 99)
        Me.lblJakNaTomJsem.Name = "lblJakNaTomJsem"
        Me.lblJakNaTomJsem.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJakNaTomJsem.Size = New System.Drawing.Size(199, 13)
        Me.lblJakNaTomJsem.TabIndex = 8
        '
        'lblSeznam
        '
        Me.lblSeznam.BackColor = System.Drawing.SystemColors.Control
        Me.lblSeznam.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSeznam.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSeznam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSeznam.Location = New System.Drawing.Point(12, 63)
        Me.lblSeznam.Name = "lblSeznam"
        Me.lblSeznam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSeznam.Size = New System.Drawing.Size(300, 19)
        Me.lblSeznam.TabIndex = 6
        Me.lblSeznam.Text = "Seznam mnou vytvořených uživatelů"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(158, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(40, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Heslo:"
        '
        'lblJmeno
        '
        Me.lblJmeno.AutoSize = True
        Me.lblJmeno.BackColor = System.Drawing.SystemColors.Control
        Me.lblJmeno.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJmeno.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJmeno.Location = New System.Drawing.Point(12, 18)
        Me.lblJmeno.Name = "lblJmeno"
        Me.lblJmeno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJmeno.Size = New System.Drawing.Size(45, 15)
        Me.lblJmeno.TabIndex = 0
        Me.lblJmeno.Text = "Jméno:"
        '
        'txtOkrsky
        '
        Me.txtOkrsky.AcceptsReturn = True
        Me.txtOkrsky.BackColor = System.Drawing.SystemColors.Window
        Me.txtOkrsky.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOkrsky.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOkrsky.Location = New System.Drawing.Point(331, 405)
        Me.txtOkrsky.Name = "txtOkrsky"
        Me.txtOkrsky.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOkrsky.Size = New System.Drawing.Size(84, 23)
        Me.txtOkrsky.TabIndex = 22
        '
        'lblOkrsek
        '
        Me.lblOkrsek.AutoSize = True
        Me.lblOkrsek.BackColor = System.Drawing.SystemColors.Control
        Me.lblOkrsek.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOkrsek.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOkrsek.Location = New System.Drawing.Point(167, 408)
        Me.lblOkrsek.Name = "lblOkrsek"
        Me.lblOkrsek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOkrsek.Size = New System.Drawing.Size(133, 15)
        Me.lblOkrsek.TabIndex = 21
        Me.lblOkrsek.Text = "Omezit práva na okrsky:"
        '
        'lblPokladny
        '
        Me.lblPokladny.AutoSize = True
        Me.lblPokladny.BackColor = System.Drawing.SystemColors.Control
        Me.lblPokladny.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPokladny.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPokladny.Location = New System.Drawing.Point(167, 435)
        Me.lblPokladny.Name = "lblPokladny"
        Me.lblPokladny.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPokladny.Size = New System.Drawing.Size(148, 15)
        Me.lblPokladny.TabIndex = 23
        Me.lblPokladny.Text = "Omezit práva na pokladny:"
        '
        'txtPokladny
        '
        Me.txtPokladny.AcceptsReturn = True
        Me.txtPokladny.BackColor = System.Drawing.SystemColors.Window
        Me.txtPokladny.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPokladny.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPokladny.Location = New System.Drawing.Point(331, 432)
        Me.txtPokladny.Name = "txtPokladny"
        Me.txtPokladny.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPokladny.Size = New System.Drawing.Size(84, 23)
        Me.txtPokladny.TabIndex = 24
        '
        'lblLine
        '
        Me.lblLine.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLine.Location = New System.Drawing.Point(18, 51)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(400, 1)
        Me.lblLine.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.Location = New System.Drawing.Point(22, 497)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 1)
        Me.Label2.TabIndex = 26
        '
        'chkStiznosti
        '
        Me.chkStiznosti.AutoSize = True
        Me.chkStiznosti.BackColor = System.Drawing.SystemColors.Control
        Me.chkStiznosti.Checked = True
        Me.chkStiznosti.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkStiznosti.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkStiznosti.Enabled = False
        Me.chkStiznosti.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkStiznosti.Location = New System.Drawing.Point(168, 332)
        Me.chkStiznosti.Name = "chkStiznosti"
        Me.chkStiznosti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkStiznosti.Size = New System.Drawing.Size(176, 19)
        Me.chkStiznosti.TabIndex = 18
        Me.chkStiznosti.Text = "Právo pracovat se stížnostmi"
        Me.chkStiznosti.UseVisualStyleBackColor = True
        '
        'btnNapoveda
        '
        Me.btnNapoveda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNapoveda.BackColor = System.Drawing.SystemColors.Control
        Me.btnNapoveda.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnNapoveda.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNapoveda.Image = Global.PELVALIX.My.Resources.Resources.help16x16
        Me.btnNapoveda.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNapoveda.Location = New System.Drawing.Point(12, 509)
        Me.btnNapoveda.Name = "btnNapoveda"
        Me.btnNapoveda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnNapoveda.Size = New System.Drawing.Size(103, 25)
        Me.btnNapoveda.TabIndex = 27
        Me.btnNapoveda.Text = "Nápověda"
        Me.btnNapoveda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnNapoveda.UseVisualStyleBackColor = True
        '
        'chkGDPR
        '
        Me.chkGDPR.AutoSize = True
        Me.chkGDPR.BackColor = System.Drawing.SystemColors.Control
        Me.chkGDPR.Checked = True
        Me.chkGDPR.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkGDPR.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkGDPR.Enabled = False
        Me.chkGDPR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGDPR.Location = New System.Drawing.Point(168, 355)
        Me.chkGDPR.Name = "chkGDPR"
        Me.chkGDPR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkGDPR.Size = New System.Drawing.Size(175, 19)
        Me.chkGDPR.TabIndex = 19
        Me.chkGDPR.Text = "Právo anonymizovat (GDPR)"
        Me.chkGDPR.UseVisualStyleBackColor = True
        '
        'chkLidskeZdroje
        '
        Me.chkLidskeZdroje.AutoSize = True
        Me.chkLidskeZdroje.BackColor = System.Drawing.SystemColors.Control
        Me.chkLidskeZdroje.Checked = True
        Me.chkLidskeZdroje.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkLidskeZdroje.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkLidskeZdroje.Enabled = False
        Me.chkLidskeZdroje.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLidskeZdroje.Location = New System.Drawing.Point(168, 380)
        Me.chkLidskeZdroje.Name = "chkLidskeZdroje"
        Me.chkLidskeZdroje.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkLidskeZdroje.Size = New System.Drawing.Size(200, 19)
        Me.chkLidskeZdroje.TabIndex = 20
        Me.chkLidskeZdroje.Text = "Právo na agendu Lidských zdrojů"
        Me.chkLidskeZdroje.UseVisualStyleBackColor = True
        '
        'frmSpravaUzivatelu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(427, 542)
        Me.Controls.Add(Me.chkLidskeZdroje)
        Me.Controls.Add(Me.chkGDPR)
        Me.Controls.Add(Me.btnNapoveda)
        Me.Controls.Add(Me.chkStiznosti)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblLine)
        Me.Controls.Add(Me.lblPokladny)
        Me.Controls.Add(Me.txtPokladny)
        Me.Controls.Add(Me.lblOkrsek)
        Me.Controls.Add(Me.txtOkrsky)
        Me.Controls.Add(Me.chkSmlouvy)
        Me.Controls.Add(Me.chkStandardy)
        Me.Controls.Add(Me.chkKontakty)
        Me.Controls.Add(Me.chkKontroly)
        Me.Controls.Add(Me.chkSetreni)
        Me.Controls.Add(Me.chkZamky)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.chkUkony)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.chkPracovnici)
        Me.Controls.Add(Me.chkSpravce)
        Me.Controls.Add(Me.lstUzivatele)
        Me.Controls.Add(Me.cmdNewUser)
        Me.Controls.Add(Me.txtHeslo)
        Me.Controls.Add(Me.txtJmeno)
        Me.Controls.Add(Me.lblJakNaTomJsem)
        Me.Controls.Add(Me.lblSeznam)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblJmeno)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Icon = Global.PELVALIX.My.Resources.Resources.spravauzivatelu_ikona
        Me.Location = New System.Drawing.Point(601, 380)
        Me.Name = "frmSpravaUzivatelu"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Uživatelé"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents txtOkrsky As System.Windows.Forms.TextBox
    Public WithEvents lblOkrsek As System.Windows.Forms.Label
    Public WithEvents lblPokladny As System.Windows.Forms.Label
    Public WithEvents txtPokladny As System.Windows.Forms.TextBox
    Friend WithEvents lblLine As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents chkStiznosti As System.Windows.Forms.CheckBox
    Public WithEvents btnNapoveda As System.Windows.Forms.Button
    Public WithEvents chkGDPR As System.Windows.Forms.CheckBox
    Public WithEvents chkLidskeZdroje As System.Windows.Forms.CheckBox
#End Region
End Class
