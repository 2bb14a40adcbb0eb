<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrgTras
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents picAha As System.Windows.Forms.PictureBox
    Public WithEvents _Label2_0 As System.Windows.Forms.Label
    Public WithEvents txtHledej As System.Windows.Forms.TextBox
    Public WithEvents _cmdVs_2 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents _cmdVs_1 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents _cmdVs_0 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents lstTrasyVs As System.Windows.Forms.ListBox
    Public WithEvents _cmdAdd_1 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents _cmdAdd_0 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents lstKlienti As System.Windows.Forms.ListBox
    Public WithEvents _SSTab1_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents txtHledej2 As System.Windows.Forms.TextBox
    Public WithEvents lstKlienti2 As System.Windows.Forms.ListBox
    Public WithEvents _cmdNe_2 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents _cmdNe_1 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents _cmdNe_0 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents _cmdAdd_3 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents _cmdAdd_2 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents lstTrasyNe As System.Windows.Forms.ListBox
    Public WithEvents _SSTab1_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents SSTab1 As System.Windows.Forms.TabControl
    Public WithEvents Command2 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents Command1 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents lblAha As System.Windows.Forms.Label
    Public WithEvents btnMapaVs As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnMapaNe As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbTrasyVs2 As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents cmbTrasyNe2 As DevExpress.XtraEditors.ImageComboBoxEdit

    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.picAha = New System.Windows.Forms.PictureBox()
        Me.SSTab1 = New System.Windows.Forms.TabControl()
        Me._SSTab1_TabPage0 = New System.Windows.Forms.TabPage()
        Me.cmbTrasyVs2 = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.btnMapaVs = New DevExpress.XtraEditors.SimpleButton()
        Me._Label2_0 = New System.Windows.Forms.Label()
        Me.txtHledej = New System.Windows.Forms.TextBox()
        Me._cmdVs_2 = New DevExpress.XtraEditors.SimpleButton()
        Me._cmdVs_1 = New DevExpress.XtraEditors.SimpleButton()
        Me._cmdVs_0 = New DevExpress.XtraEditors.SimpleButton()
        Me.lstTrasyVs = New System.Windows.Forms.ListBox()
        Me._cmdAdd_1 = New DevExpress.XtraEditors.SimpleButton()
        Me._cmdAdd_0 = New DevExpress.XtraEditors.SimpleButton()
        Me.lstKlienti = New System.Windows.Forms.ListBox()
        Me._SSTab1_TabPage1 = New System.Windows.Forms.TabPage()
        Me.cmbTrasyNe2 = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.btnMapaNe = New DevExpress.XtraEditors.SimpleButton()
        Me._Label2_1 = New System.Windows.Forms.Label()
        Me.txtHledej2 = New System.Windows.Forms.TextBox()
        Me.lstKlienti2 = New System.Windows.Forms.ListBox()
        Me._cmdNe_2 = New DevExpress.XtraEditors.SimpleButton()
        Me._cmdNe_1 = New DevExpress.XtraEditors.SimpleButton()
        Me._cmdNe_0 = New DevExpress.XtraEditors.SimpleButton()
        Me._cmdAdd_3 = New DevExpress.XtraEditors.SimpleButton()
        Me._cmdAdd_2 = New DevExpress.XtraEditors.SimpleButton()
        Me.lstTrasyNe = New System.Windows.Forms.ListBox()
        Me.Command2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Command1 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblAha = New System.Windows.Forms.Label()
        CType(Me.picAha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SSTab1.SuspendLayout()
        Me._SSTab1_TabPage0.SuspendLayout()
        CType(Me.cmbTrasyVs2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTab1_TabPage1.SuspendLayout()
        CType(Me.cmbTrasyNe2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picAha
        '
        Me.picAha.BackColor = System.Drawing.Color.Transparent
        Me.picAha.Cursor = System.Windows.Forms.Cursors.Default
        Me.picAha.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picAha.Image = My.Resources.tip24x24
        Me.picAha.Location = New System.Drawing.Point(9, 397)
        Me.picAha.Name = "picAha"
        Me.picAha.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picAha.Size = New System.Drawing.Size(24, 24)
        Me.picAha.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picAha.TabIndex = 24
        Me.picAha.TabStop = False
        '
        'SSTab1
        '
        Me.SSTab1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage0)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage1)
        Me.SSTab1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SSTab1.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTab1.Location = New System.Drawing.Point(6, 9)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.SelectedIndex = 0
        Me.SSTab1.Size = New System.Drawing.Size(624, 379)
        Me.SSTab1.TabIndex = 0
        '
        '_SSTab1_TabPage0
        '
        Me._SSTab1_TabPage0.Controls.Add(Me.cmbTrasyVs2)
        Me._SSTab1_TabPage0.Controls.Add(Me.btnMapaVs)
        Me._SSTab1_TabPage0.Controls.Add(Me._Label2_0)
        Me._SSTab1_TabPage0.Controls.Add(Me.txtHledej)
        Me._SSTab1_TabPage0.Controls.Add(Me._cmdVs_2)
        Me._SSTab1_TabPage0.Controls.Add(Me._cmdVs_1)
        Me._SSTab1_TabPage0.Controls.Add(Me._cmdVs_0)
        Me._SSTab1_TabPage0.Controls.Add(Me.lstTrasyVs)
        Me._SSTab1_TabPage0.Controls.Add(Me._cmdAdd_1)
        Me._SSTab1_TabPage0.Controls.Add(Me._cmdAdd_0)
        Me._SSTab1_TabPage0.Controls.Add(Me.lstKlienti)
        Me._SSTab1_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
        Me._SSTab1_TabPage0.Size = New System.Drawing.Size(616, 353)
        Me._SSTab1_TabPage0.TabIndex = 0
        Me._SSTab1_TabPage0.Text = "Všední dny"
        '
        'cmbTrasyVs2
        '
        Me.cmbTrasyVs2.Location = New System.Drawing.Point(288, 11)
        Me.cmbTrasyVs2.Name = "cmbTrasyVs2"
        Me.cmbTrasyVs2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbTrasyVs2.Properties.Appearance.Options.UseFont = True
        Me.cmbTrasyVs2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTrasyVs2.Size = New System.Drawing.Size(200, 22)
        Me.cmbTrasyVs2.TabIndex = 2
        '
        'btnMapaVs
        '
        Me.btnMapaVs.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnMapaVs.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnMapaVs.Appearance.Options.UseFont = True
        Me.btnMapaVs.Appearance.Options.UseForeColor = True
        Me.btnMapaVs.Appearance.Options.UseTextOptions = True
        Me.btnMapaVs.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnMapaVs.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnMapaVs.Image = My.Resources.map_icon
        Me.btnMapaVs.Location = New System.Drawing.Point(494, 140)
        Me.btnMapaVs.Name = "btnMapaVs"
        Me.btnMapaVs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnMapaVs.Size = New System.Drawing.Size(107, 28)
        Me.btnMapaVs.TabIndex = 10
        Me.btnMapaVs.Text = "Mapa"
        '
        '_Label2_0
        '
        Me._Label2_0.AutoSize = True
        Me._Label2_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_0.Location = New System.Drawing.Point(3, 14)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(44, 15)
        Me._Label2_0.TabIndex = 0
        Me._Label2_0.Text = "Hledej:"
        Me._Label2_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHledej
        '
        Me.txtHledej.AcceptsReturn = True
        Me.txtHledej.BackColor = System.Drawing.SystemColors.Window
        Me.txtHledej.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHledej.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtHledej.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHledej.Location = New System.Drawing.Point(53, 11)
        Me.txtHledej.Name = "txtHledej"
        Me.txtHledej.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHledej.Size = New System.Drawing.Size(153, 23)
        Me.txtHledej.TabIndex = 1
        '
        '_cmdVs_2
        '
        Me._cmdVs_2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._cmdVs_2.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdVs_2.Appearance.Options.UseFont = True
        Me._cmdVs_2.Appearance.Options.UseForeColor = True
        Me._cmdVs_2.Appearance.Options.UseTextOptions = True
        Me._cmdVs_2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me._cmdVs_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdVs_2.Image = My.Resources.tisk16x16
        Me._cmdVs_2.Location = New System.Drawing.Point(494, 106)
        Me._cmdVs_2.Name = "_cmdVs_2"
        Me._cmdVs_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdVs_2.Size = New System.Drawing.Size(107, 28)
        Me._cmdVs_2.TabIndex = 9
        Me._cmdVs_2.Text = "Tisk"
        '
        '_cmdVs_1
        '
        Me._cmdVs_1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._cmdVs_1.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdVs_1.Appearance.Options.UseFont = True
        Me._cmdVs_1.Appearance.Options.UseForeColor = True
        Me._cmdVs_1.Appearance.Options.UseTextOptions = True
        Me._cmdVs_1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me._cmdVs_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdVs_1.Image = My.Resources.dolu16x16
        Me._cmdVs_1.Location = New System.Drawing.Point(494, 72)
        Me._cmdVs_1.Name = "_cmdVs_1"
        Me._cmdVs_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdVs_1.Size = New System.Drawing.Size(107, 28)
        Me._cmdVs_1.TabIndex = 8
        Me._cmdVs_1.Text = "Níž (Ctrl+Dn)"
        '
        '_cmdVs_0
        '
        Me._cmdVs_0.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._cmdVs_0.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdVs_0.Appearance.Options.UseFont = True
        Me._cmdVs_0.Appearance.Options.UseForeColor = True
        Me._cmdVs_0.Appearance.Options.UseTextOptions = True
        Me._cmdVs_0.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me._cmdVs_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdVs_0.Image = My.Resources.nahoru16x16
        Me._cmdVs_0.Location = New System.Drawing.Point(494, 38)
        Me._cmdVs_0.Name = "_cmdVs_0"
        Me._cmdVs_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdVs_0.Size = New System.Drawing.Size(107, 28)
        Me._cmdVs_0.TabIndex = 6
        Me._cmdVs_0.Text = "Výš (Ctrl+Up)"
        '
        'lstTrasyVs
        '
        Me.lstTrasyVs.BackColor = System.Drawing.SystemColors.Window
        Me.lstTrasyVs.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstTrasyVs.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lstTrasyVs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstTrasyVs.ItemHeight = 15
        Me.lstTrasyVs.Location = New System.Drawing.Point(288, 38)
        Me.lstTrasyVs.Name = "lstTrasyVs"
        Me.lstTrasyVs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstTrasyVs.Size = New System.Drawing.Size(200, 304)
        Me.lstTrasyVs.TabIndex = 5
        '
        '_cmdAdd_1
        '
        Me._cmdAdd_1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._cmdAdd_1.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdAdd_1.Appearance.Options.UseFont = True
        Me._cmdAdd_1.Appearance.Options.UseForeColor = True
        Me._cmdAdd_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdAdd_1.Enabled = False
        Me._cmdAdd_1.Image = My.Resources.left16x16
        Me._cmdAdd_1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me._cmdAdd_1.Location = New System.Drawing.Point(212, 72)
        Me._cmdAdd_1.Name = "_cmdAdd_1"
        Me._cmdAdd_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdAdd_1.Size = New System.Drawing.Size(70, 28)
        Me._cmdAdd_1.TabIndex = 7
        '
        '_cmdAdd_0
        '
        Me._cmdAdd_0.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._cmdAdd_0.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdAdd_0.Appearance.Options.UseFont = True
        Me._cmdAdd_0.Appearance.Options.UseForeColor = True
        Me._cmdAdd_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdAdd_0.Enabled = False
        Me._cmdAdd_0.Image = My.Resources.right16x16
        Me._cmdAdd_0.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me._cmdAdd_0.Location = New System.Drawing.Point(212, 38)
        Me._cmdAdd_0.Name = "_cmdAdd_0"
        Me._cmdAdd_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdAdd_0.Size = New System.Drawing.Size(70, 28)
        Me._cmdAdd_0.TabIndex = 4
        '
        'lstKlienti
        '
        Me.lstKlienti.BackColor = System.Drawing.SystemColors.Window
        Me.lstKlienti.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstKlienti.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lstKlienti.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstKlienti.ItemHeight = 15
        Me.lstKlienti.Location = New System.Drawing.Point(6, 38)
        Me.lstKlienti.Name = "lstKlienti"
        Me.lstKlienti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstKlienti.Size = New System.Drawing.Size(200, 304)
        Me.lstKlienti.TabIndex = 3
        '
        '_SSTab1_TabPage1
        '
        Me._SSTab1_TabPage1.Controls.Add(Me.cmbTrasyNe2)
        Me._SSTab1_TabPage1.Controls.Add(Me.btnMapaNe)
        Me._SSTab1_TabPage1.Controls.Add(Me._Label2_1)
        Me._SSTab1_TabPage1.Controls.Add(Me.txtHledej2)
        Me._SSTab1_TabPage1.Controls.Add(Me.lstKlienti2)
        Me._SSTab1_TabPage1.Controls.Add(Me._cmdNe_2)
        Me._SSTab1_TabPage1.Controls.Add(Me._cmdNe_1)
        Me._SSTab1_TabPage1.Controls.Add(Me._cmdNe_0)
        Me._SSTab1_TabPage1.Controls.Add(Me._cmdAdd_3)
        Me._SSTab1_TabPage1.Controls.Add(Me._cmdAdd_2)
        Me._SSTab1_TabPage1.Controls.Add(Me.lstTrasyNe)
        Me._SSTab1_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
        Me._SSTab1_TabPage1.Size = New System.Drawing.Size(616, 353)
        Me._SSTab1_TabPage1.TabIndex = 1
        Me._SSTab1_TabPage1.Text = "So+Ne+Svátky"
        '
        'cmbTrasyNe2
        '
        Me.cmbTrasyNe2.Location = New System.Drawing.Point(288, 11)
        Me.cmbTrasyNe2.Name = "cmbTrasyNe2"
        Me.cmbTrasyNe2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbTrasyNe2.Properties.Appearance.Options.UseFont = True
        Me.cmbTrasyNe2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTrasyNe2.Size = New System.Drawing.Size(200, 22)
        Me.cmbTrasyNe2.TabIndex = 2
        '
        'btnMapaNe
        '
        Me.btnMapaNe.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnMapaNe.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnMapaNe.Appearance.Options.UseFont = True
        Me.btnMapaNe.Appearance.Options.UseForeColor = True
        Me.btnMapaNe.Appearance.Options.UseTextOptions = True
        Me.btnMapaNe.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnMapaNe.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnMapaNe.Image = My.Resources.map_icon
        Me.btnMapaNe.Location = New System.Drawing.Point(494, 140)
        Me.btnMapaNe.Name = "btnMapaNe"
        Me.btnMapaNe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnMapaNe.Size = New System.Drawing.Size(107, 28)
        Me.btnMapaNe.TabIndex = 10
        Me.btnMapaNe.Text = "Mapa"
        '
        '_Label2_1
        '
        Me._Label2_1.AutoSize = True
        Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_1.Location = New System.Drawing.Point(3, 14)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(44, 15)
        Me._Label2_1.TabIndex = 0
        Me._Label2_1.Text = "Hledej:"
        Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtHledej2
        '
        Me.txtHledej2.AcceptsReturn = True
        Me.txtHledej2.BackColor = System.Drawing.SystemColors.Window
        Me.txtHledej2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHledej2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtHledej2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHledej2.Location = New System.Drawing.Point(52, 11)
        Me.txtHledej2.Name = "txtHledej2"
        Me.txtHledej2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHledej2.Size = New System.Drawing.Size(154, 23)
        Me.txtHledej2.TabIndex = 1
        '
        'lstKlienti2
        '
        Me.lstKlienti2.BackColor = System.Drawing.SystemColors.Window
        Me.lstKlienti2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstKlienti2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lstKlienti2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstKlienti2.ItemHeight = 15
        Me.lstKlienti2.Location = New System.Drawing.Point(6, 38)
        Me.lstKlienti2.Name = "lstKlienti2"
        Me.lstKlienti2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstKlienti2.Size = New System.Drawing.Size(200, 304)
        Me.lstKlienti2.TabIndex = 3
        '
        '_cmdNe_2
        '
        Me._cmdNe_2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._cmdNe_2.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNe_2.Appearance.Options.UseFont = True
        Me._cmdNe_2.Appearance.Options.UseForeColor = True
        Me._cmdNe_2.Appearance.Options.UseTextOptions = True
        Me._cmdNe_2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me._cmdNe_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNe_2.Image = My.Resources.tisk16x16
        Me._cmdNe_2.Location = New System.Drawing.Point(494, 106)
        Me._cmdNe_2.Name = "_cmdNe_2"
        Me._cmdNe_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNe_2.Size = New System.Drawing.Size(107, 28)
        Me._cmdNe_2.TabIndex = 9
        Me._cmdNe_2.Text = "Tisk"
        '
        '_cmdNe_1
        '
        Me._cmdNe_1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._cmdNe_1.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNe_1.Appearance.Options.UseFont = True
        Me._cmdNe_1.Appearance.Options.UseForeColor = True
        Me._cmdNe_1.Appearance.Options.UseTextOptions = True
        Me._cmdNe_1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me._cmdNe_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNe_1.Image = My.Resources.dolu16x16
        Me._cmdNe_1.Location = New System.Drawing.Point(494, 72)
        Me._cmdNe_1.Name = "_cmdNe_1"
        Me._cmdNe_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNe_1.Size = New System.Drawing.Size(107, 28)
        Me._cmdNe_1.TabIndex = 8
        Me._cmdNe_1.Text = "Níž (Ctrl+Dn)"
        '
        '_cmdNe_0
        '
        Me._cmdNe_0.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._cmdNe_0.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdNe_0.Appearance.Options.UseFont = True
        Me._cmdNe_0.Appearance.Options.UseForeColor = True
        Me._cmdNe_0.Appearance.Options.UseTextOptions = True
        Me._cmdNe_0.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me._cmdNe_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdNe_0.Image = My.Resources.nahoru16x16
        Me._cmdNe_0.Location = New System.Drawing.Point(494, 38)
        Me._cmdNe_0.Name = "_cmdNe_0"
        Me._cmdNe_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdNe_0.Size = New System.Drawing.Size(107, 28)
        Me._cmdNe_0.TabIndex = 5
        Me._cmdNe_0.Text = "Výš (Ctrl+Up)"
        '
        '_cmdAdd_3
        '
        Me._cmdAdd_3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._cmdAdd_3.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdAdd_3.Appearance.Options.UseFont = True
        Me._cmdAdd_3.Appearance.Options.UseForeColor = True
        Me._cmdAdd_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdAdd_3.Enabled = False
        Me._cmdAdd_3.Image = My.Resources.left16x16
        Me._cmdAdd_3.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me._cmdAdd_3.Location = New System.Drawing.Point(212, 72)
        Me._cmdAdd_3.Name = "_cmdAdd_3"
        Me._cmdAdd_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdAdd_3.Size = New System.Drawing.Size(70, 28)
        Me._cmdAdd_3.TabIndex = 6
        '
        '_cmdAdd_2
        '
        Me._cmdAdd_2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._cmdAdd_2.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdAdd_2.Appearance.Options.UseFont = True
        Me._cmdAdd_2.Appearance.Options.UseForeColor = True
        Me._cmdAdd_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdAdd_2.Enabled = False
        Me._cmdAdd_2.Image = My.Resources.right16x16
        Me._cmdAdd_2.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me._cmdAdd_2.Location = New System.Drawing.Point(212, 38)
        Me._cmdAdd_2.Name = "_cmdAdd_2"
        Me._cmdAdd_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdAdd_2.Size = New System.Drawing.Size(70, 28)
        Me._cmdAdd_2.TabIndex = 4
        '
        'lstTrasyNe
        '
        Me.lstTrasyNe.BackColor = System.Drawing.SystemColors.Window
        Me.lstTrasyNe.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstTrasyNe.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lstTrasyNe.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstTrasyNe.ItemHeight = 15
        Me.lstTrasyNe.Location = New System.Drawing.Point(288, 38)
        Me.lstTrasyNe.Name = "lstTrasyNe"
        Me.lstTrasyNe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstTrasyNe.Size = New System.Drawing.Size(200, 304)
        Me.lstTrasyNe.TabIndex = 7
        '
        'Command2
        '
        Me.Command2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Command2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Command2.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Appearance.Options.UseFont = True
        Me.Command2.Appearance.Options.UseForeColor = True
        Me.Command2.Appearance.Options.UseTextOptions = True
        Me.Command2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Image = My.Resources.help16x16
        Me.Command2.Location = New System.Drawing.Point(530, 394)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(100, 28)
        Me.Command2.TabIndex = 2
        Me.Command2.Text = "Nápověda"
        '
        'Command1
        '
        Me.Command1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Command1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Command1.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Appearance.Options.UseFont = True
        Me.Command1.Appearance.Options.UseForeColor = True
        Me.Command1.Appearance.Options.UseTextOptions = True
        Me.Command1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Image = My.Resources.ok16x16
        Me.Command1.Location = New System.Drawing.Point(424, 394)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(100, 28)
        Me.Command1.TabIndex = 1
        Me.Command1.Text = "&Ok"
        '
        'lblAha
        '
        Me.lblAha.BackColor = System.Drawing.SystemColors.Control
        Me.lblAha.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAha.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblAha.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAha.Location = New System.Drawing.Point(39, 397)
        Me.lblAha.Name = "lblAha"
        Me.lblAha.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAha.Size = New System.Drawing.Size(196, 31)
        Me.lblAha.TabIndex = 3
        Me.lblAha.Text = "Poklepáním na seznam vpravo lze zadat klientovi poznámku ke trase."
        '
        'frmOrgTras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(642, 434)
        Me.Controls.Add(Me.picAha)
        Me.Controls.Add(Me.SSTab1)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.lblAha)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = My.Resources.organizator_tras_ikona
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(251, 169)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOrgTras"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Organizátor tras"
        CType(Me.picAha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SSTab1.ResumeLayout(False)
        Me._SSTab1_TabPage0.ResumeLayout(False)
        Me._SSTab1_TabPage0.PerformLayout()
        CType(Me.cmbTrasyVs2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTab1_TabPage1.ResumeLayout(False)
        Me._SSTab1_TabPage1.PerformLayout()
        CType(Me.cmbTrasyNe2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
