<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSmlouva
    Inherits frmBasicEdit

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
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents bsData As System.Windows.Forms.BindingSource
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSmlouva))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtUkonyDo = New System.Windows.Forms.TextBox()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblPeci = New System.Windows.Forms.Label()
        Me.lblPrajm = New System.Windows.Forms.Label()
        Me.cmbTypPece = New System.Windows.Forms.ComboBox()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Text3 = New System.Windows.Forms.TextBox()
        Me.txtCisloDodatku = New IntegerTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtDatumNavrhu = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtDatumVydani = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtUkonyOd = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtCjednaci = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.gbUkony = New System.Windows.Forms.GroupBox()
        Me.grdUkony = New DevExpress.XtraGrid.GridControl()
        Me.grdUkonyView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnPridatViceUkonu = New DevExpress.XtraEditors.SimpleButton()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.lnkCenikove = New System.Windows.Forms.LinkLabel()
        Me.btnSmazatUkon = New DevExpress.XtraEditors.SimpleButton()
        Me.btnZmenitUkon = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPridatUkon = New DevExpress.XtraEditors.SimpleButton()
        Me.chkZdarma = New System.Windows.Forms.CheckBox()
        Me.cmbUkonceni = New NullableCombo()
        Me.chkUdalost = New System.Windows.Forms.CheckBox()
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.tabControl = New System.Windows.Forms.TabControl()
        Me.tabUdaje = New System.Windows.Forms.TabPage()
        Me.tabQR = New System.Windows.Forms.TabPage()
        Me.lnkMultiQR = New System.Windows.Forms.LinkLabel()
        Me.grdQr = New DevExpress.XtraGrid.GridControl()
        Me.grdQrView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnQrDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnQrEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnQrAdd = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        Me.gbUkony.SuspendLayout()
        CType(Me.grdUkony, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdUkonyView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabControl.SuspendLayout()
        Me.tabUdaje.SuspendLayout()
        Me.tabQR.SuspendLayout()
        CType(Me.grdQr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdQrView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtUkonyDo
        '
        Me.txtUkonyDo.AcceptsReturn = True
        Me.txtUkonyDo.BackColor = System.Drawing.SystemColors.Window
        Me.txtUkonyDo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUkonyDo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "DUKONCENI", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "d"))
        Me.txtUkonyDo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkonyDo.Location = New System.Drawing.Point(345, 56)
        Me.txtUkonyDo.Name = "txtUkonyDo"
        Me.txtUkonyDo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUkonyDo.Size = New System.Drawing.Size(117, 23)
        Me.txtUkonyDo.TabIndex = 8
        Me.txtUkonyDo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtUkonyDo, "Vyplňujte, pouze pokud má klient smlouvu na dobu určitou")
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.ROZHODNUTI)
        '
        'lblPeci
        '
        Me.lblPeci.AutoSize = True
        Me.lblPeci.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPeci.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPeci.Location = New System.Drawing.Point(6, 113)
        Me.lblPeci.Name = "lblPeci"
        Me.lblPeci.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPeci.Size = New System.Drawing.Size(32, 15)
        Me.lblPeci.TabIndex = 13
        Me.lblPeci.Text = "Péči:"
        '
        'lblPrajm
        '
        Me.lblPrajm.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPrajm.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPrajm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPrajm.Location = New System.Drawing.Point(6, 3)
        Me.lblPrajm.Name = "lblPrajm"
        Me.lblPrajm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrajm.Size = New System.Drawing.Size(615, 22)
        Me.lblPrajm.TabIndex = 0
        Me.lblPrajm.Text = "KLIENT"
        '
        'cmbTypPece
        '
        Me.cmbTypPece.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTypPece.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTypPece.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTypPece.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTypPece.Location = New System.Drawing.Point(108, 110)
        Me.cmbTypPece.Name = "cmbTypPece"
        Me.cmbTypPece.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTypPece.Size = New System.Drawing.Size(117, 23)
        Me.cmbTypPece.TabIndex = 14
        '
        'Frame1
        '
        Me.Frame1.Controls.Add(Me.Text3)
        Me.Frame1.Controls.Add(Me.txtCisloDodatku)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label16)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(4, 137)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(617, 49)
        Me.Frame1.TabIndex = 16
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Jestliže se jedná o dodatek"
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.SystemColors.Window
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "dsmlouvy", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, ""))
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.Location = New System.Drawing.Point(508, 17)
        Me.Text3.Name = "Text3"
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3.Size = New System.Drawing.Size(94, 23)
        Me.Text3.TabIndex = 3
        '
        'txtCisloDodatku
        '
        Me.txtCisloDodatku.AcceptsReturn = True
        Me.txtCisloDodatku.BackColor = System.Drawing.SystemColors.Window
        Me.txtCisloDodatku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCisloDodatku.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "cdodatku", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "N0"))
        Me.txtCisloDodatku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCisloDodatku.Location = New System.Drawing.Point(112, 17)
        Me.txtCisloDodatku.Name = "txtCisloDodatku"
        Me.txtCisloDodatku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCisloDodatku.Size = New System.Drawing.Size(235, 23)
        Me.txtCisloDodatku.TabIndex = 1
        Me.txtCisloDodatku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(353, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(141, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Datum původní smlouvy:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(11, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(83, 15)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Číslo dodatku:"
        '
        'txtDatumNavrhu
        '
        Me.txtDatumNavrhu.AcceptsReturn = True
        Me.txtDatumNavrhu.BackColor = System.Drawing.SystemColors.Window
        Me.txtDatumNavrhu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDatumNavrhu.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "DPODANI", True))
        Me.txtDatumNavrhu.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDatumNavrhu.Location = New System.Drawing.Point(108, 28)
        Me.txtDatumNavrhu.Name = "txtDatumNavrhu"
        Me.txtDatumNavrhu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDatumNavrhu.Size = New System.Drawing.Size(117, 23)
        Me.txtDatumNavrhu.TabIndex = 2
        Me.txtDatumNavrhu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(6, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(71, 15)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Žádost dne:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(238, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(75, 15)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Vydáno dne:"
        '
        'txtDatumVydani
        '
        Me.txtDatumVydani.AcceptsReturn = True
        Me.txtDatumVydani.BackColor = System.Drawing.SystemColors.Window
        Me.txtDatumVydani.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDatumVydani.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "DROZHODNUTI", True))
        Me.txtDatumVydani.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDatumVydani.Location = New System.Drawing.Point(345, 29)
        Me.txtDatumVydani.Name = "txtDatumVydani"
        Me.txtDatumVydani.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDatumVydani.Size = New System.Drawing.Size(117, 23)
        Me.txtDatumVydani.TabIndex = 4
        Me.txtDatumVydani.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(6, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(51, 15)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Platí od:"
        '
        'txtUkonyOd
        '
        Me.txtUkonyOd.AcceptsReturn = True
        Me.txtUkonyOd.BackColor = System.Drawing.SystemColors.Window
        Me.txtUkonyOd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUkonyOd.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "DZAHAJENI", True))
        Me.txtUkonyOd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkonyOd.Location = New System.Drawing.Point(108, 56)
        Me.txtUkonyOd.Name = "txtUkonyOd"
        Me.txtUkonyOd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUkonyOd.Size = New System.Drawing.Size(117, 23)
        Me.txtUkonyOd.TabIndex = 6
        Me.txtUkonyOd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(238, 59)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(50, 15)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Platí do:"
        '
        'txtCjednaci
        '
        Me.txtCjednaci.AcceptsReturn = True
        Me.txtCjednaci.BackColor = System.Drawing.SystemColors.Window
        Me.txtCjednaci.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCjednaci.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "CJEDNACI", True))
        Me.txtCjednaci.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCjednaci.Location = New System.Drawing.Point(108, 83)
        Me.txtCjednaci.Name = "txtCjednaci"
        Me.txtCjednaci.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCjednaci.Size = New System.Drawing.Size(117, 23)
        Me.txtCjednaci.TabIndex = 11
        Me.txtCjednaci.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(6, 86)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(84, 15)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Číslo smlouvy:"
        '
        'gbUkony
        '
        Me.gbUkony.Controls.Add(Me.grdUkony)
        Me.gbUkony.Controls.Add(Me.btnPridatViceUkonu)
        Me.gbUkony.Controls.Add(Me.LinkLabel1)
        Me.gbUkony.Controls.Add(Me.lnkCenikove)
        Me.gbUkony.Controls.Add(Me.btnSmazatUkon)
        Me.gbUkony.Controls.Add(Me.btnZmenitUkon)
        Me.gbUkony.Controls.Add(Me.btnPridatUkon)
        Me.gbUkony.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbUkony.Location = New System.Drawing.Point(4, 192)
        Me.gbUkony.Name = "gbUkony"
        Me.gbUkony.Padding = New System.Windows.Forms.Padding(0)
        Me.gbUkony.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbUkony.Size = New System.Drawing.Size(620, 280)
        Me.gbUkony.TabIndex = 17
        Me.gbUkony.TabStop = False
        Me.gbUkony.Text = "Nasmlouvané úkony"
        '
        'grdUkony
        '
        Me.grdUkony.Location = New System.Drawing.Point(3, 19)
        Me.grdUkony.MainView = Me.grdUkonyView
        Me.grdUkony.Name = "grdUkony"
        Me.grdUkony.Size = New System.Drawing.Size(614, 224)
        Me.grdUkony.TabIndex = 0
        Me.grdUkony.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdUkonyView})
        '
        'grdUkonyView
        '
        Me.grdUkonyView.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.grdUkonyView.GridControl = Me.grdUkony
        Me.grdUkonyView.Name = "grdUkonyView"
        Me.grdUkonyView.OptionsBehavior.Editable = False
        Me.grdUkonyView.OptionsBehavior.ReadOnly = True
        Me.grdUkonyView.OptionsCustomization.AllowGroup = False
        Me.grdUkonyView.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdUkonyView.OptionsSelection.MultiSelect = True
        Me.grdUkonyView.OptionsView.ShowGroupPanel = False
        Me.grdUkonyView.RowHeight = 22
        '
        'btnPridatViceUkonu
        '
        Me.btnPridatViceUkonu.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPridatViceUkonu.Appearance.Options.UseForeColor = True
        Me.btnPridatViceUkonu.Appearance.Options.UseTextOptions = True
        Me.btnPridatViceUkonu.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnPridatViceUkonu.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnPridatViceUkonu.Image = CType(resources.GetObject("btnPridatViceUkonu.Image"), System.Drawing.Image)
        Me.btnPridatViceUkonu.Location = New System.Drawing.Point(335, 249)
        Me.btnPridatViceUkonu.Name = "btnPridatViceUkonu"
        Me.btnPridatViceUkonu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnPridatViceUkonu.Size = New System.Drawing.Size(90, 28)
        Me.btnPridatViceUkonu.TabIndex = 4
        Me.btnPridatViceUkonu.Text = "Přidat úkony"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(5, 262)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(212, 15)
        Me.LinkLabel1.TabIndex = 2
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Přidat všechny úkony z platné smlouvy"
        '
        'lnkCenikove
        '
        Me.lnkCenikove.AutoSize = True
        Me.lnkCenikove.Location = New System.Drawing.Point(5, 245)
        Me.lnkCenikove.Name = "lnkCenikove"
        Me.lnkCenikove.Size = New System.Drawing.Size(183, 15)
        Me.lnkCenikove.TabIndex = 1
        Me.lnkCenikove.TabStop = True
        Me.lnkCenikove.Text = "Aktualizovat cenami ze sazebníku"
        '
        'btnSmazatUkon
        '
        Me.btnSmazatUkon.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSmazatUkon.Appearance.Options.UseForeColor = True
        Me.btnSmazatUkon.Appearance.Options.UseTextOptions = True
        Me.btnSmazatUkon.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnSmazatUkon.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSmazatUkon.Image = My.Resources.Resources.delete16x16
        Me.btnSmazatUkon.Location = New System.Drawing.Point(527, 249)
        Me.btnSmazatUkon.Name = "btnSmazatUkon"
        Me.btnSmazatUkon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSmazatUkon.Size = New System.Drawing.Size(90, 28)
        Me.btnSmazatUkon.TabIndex = 6
        Me.btnSmazatUkon.Text = "Smazat úkon"
        '
        'btnZmenitUkon
        '
        Me.btnZmenitUkon.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnZmenitUkon.Appearance.Options.UseForeColor = True
        Me.btnZmenitUkon.Appearance.Options.UseTextOptions = True
        Me.btnZmenitUkon.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnZmenitUkon.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnZmenitUkon.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnZmenitUkon.Image = My.Resources.Resources.open16x16
        Me.btnZmenitUkon.Location = New System.Drawing.Point(431, 249)
        Me.btnZmenitUkon.Name = "btnZmenitUkon"
        Me.btnZmenitUkon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnZmenitUkon.Size = New System.Drawing.Size(90, 28)
        Me.btnZmenitUkon.TabIndex = 5
        Me.btnZmenitUkon.Text = "Změnit úkon"
        '
        'btnPridatUkon
        '
        Me.btnPridatUkon.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPridatUkon.Appearance.Options.UseForeColor = True
        Me.btnPridatUkon.Appearance.Options.UseTextOptions = True
        Me.btnPridatUkon.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnPridatUkon.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnPridatUkon.Image = CType(resources.GetObject("btnPridatUkon.Image"), System.Drawing.Image)
        Me.btnPridatUkon.Location = New System.Drawing.Point(239, 249)
        Me.btnPridatUkon.Name = "btnPridatUkon"
        Me.btnPridatUkon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnPridatUkon.Size = New System.Drawing.Size(90, 28)
        Me.btnPridatUkon.TabIndex = 3
        Me.btnPridatUkon.Text = "Přidat úkon"
        '
        'chkZdarma
        '
        Me.chkZdarma.AutoSize = True
        Me.chkZdarma.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsData, "JEZDARMA", True))
        Me.chkZdarma.Location = New System.Drawing.Point(234, 87)
        Me.chkZdarma.Name = "chkZdarma"
        Me.chkZdarma.Size = New System.Drawing.Size(280, 19)
        Me.chkZdarma.TabIndex = 12
        Me.chkZdarma.Text = "Zaškrtněte, pokud má klient nárok na PS zdarma"
        Me.chkZdarma.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkZdarma.UseVisualStyleBackColor = True
        '
        'cmbUkonceni
        '
        Me.cmbUkonceni.BackColor = System.Drawing.SystemColors.Window
        Me.cmbUkonceni.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbUkonceni.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUkonceni.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbUkonceni.Location = New System.Drawing.Point(234, 110)
        Me.cmbUkonceni.Name = "cmbUkonceni"
        Me.cmbUkonceni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbUkonceni.Size = New System.Drawing.Size(387, 23)
        Me.cmbUkonceni.TabIndex = 15
        '
        'chkUdalost
        '
        Me.chkUdalost.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.bsData, "IsNew", True))
        Me.chkUdalost.Enabled = False
        Me.chkUdalost.Location = New System.Drawing.Point(468, 29)
        Me.chkUdalost.Name = "chkUdalost"
        Me.chkUdalost.Size = New System.Drawing.Size(169, 50)
        Me.chkUdalost.TabIndex = 9
        Me.chkUdalost.Text = "Připomenout datum skončení platnosti pomocí Událostí"
        Me.chkUdalost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkUdalost.UseVisualStyleBackColor = True
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'tabControl
        '
        Me.tabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabControl.Controls.Add(Me.tabUdaje)
        Me.tabControl.Controls.Add(Me.tabQR)
        Me.tabControl.Location = New System.Drawing.Point(12, 12)
        Me.tabControl.Name = "tabControl"
        Me.tabControl.SelectedIndex = 0
        Me.tabControl.Size = New System.Drawing.Size(645, 509)
        Me.tabControl.TabIndex = 0
        '
        'tabUdaje
        '
        Me.tabUdaje.Controls.Add(Me.lblPrajm)
        Me.tabUdaje.Controls.Add(Me.cmbUkonceni)
        Me.tabUdaje.Controls.Add(Me.chkUdalost)
        Me.tabUdaje.Controls.Add(Me.chkZdarma)
        Me.tabUdaje.Controls.Add(Me.Frame1)
        Me.tabUdaje.Controls.Add(Me.gbUkony)
        Me.tabUdaje.Controls.Add(Me.cmbTypPece)
        Me.tabUdaje.Controls.Add(Me.txtCjednaci)
        Me.tabUdaje.Controls.Add(Me.lblPeci)
        Me.tabUdaje.Controls.Add(Me.Label15)
        Me.tabUdaje.Controls.Add(Me.txtDatumNavrhu)
        Me.tabUdaje.Controls.Add(Me.txtUkonyDo)
        Me.tabUdaje.Controls.Add(Me.Label4)
        Me.tabUdaje.Controls.Add(Me.Label7)
        Me.tabUdaje.Controls.Add(Me.Label5)
        Me.tabUdaje.Controls.Add(Me.txtUkonyOd)
        Me.tabUdaje.Controls.Add(Me.txtDatumVydani)
        Me.tabUdaje.Controls.Add(Me.Label6)
        Me.tabUdaje.Location = New System.Drawing.Point(4, 24)
        Me.tabUdaje.Name = "tabUdaje"
        Me.tabUdaje.Padding = New System.Windows.Forms.Padding(3)
        Me.tabUdaje.Size = New System.Drawing.Size(637, 481)
        Me.tabUdaje.TabIndex = 0
        Me.tabUdaje.Text = "Základní údaje"
        Me.tabUdaje.UseVisualStyleBackColor = True
        '
        'tabQR
        '
        Me.tabQR.Controls.Add(Me.lnkMultiQR)
        Me.tabQR.Controls.Add(Me.grdQr)
        Me.tabQR.Controls.Add(Me.btnQrDelete)
        Me.tabQR.Controls.Add(Me.btnQrEdit)
        Me.tabQR.Controls.Add(Me.btnQrAdd)
        Me.tabQR.Location = New System.Drawing.Point(4, 24)
        Me.tabQR.Name = "tabQR"
        Me.tabQR.Padding = New System.Windows.Forms.Padding(3)
        Me.tabQR.Size = New System.Drawing.Size(637, 481)
        Me.tabQR.TabIndex = 1
        Me.tabQR.Text = "QR"
        Me.tabQR.UseVisualStyleBackColor = True
        '
        'lnkMultiQR
        '
        Me.lnkMultiQR.AutoSize = True
        Me.lnkMultiQR.Location = New System.Drawing.Point(6, 463)
        Me.lnkMultiQR.Name = "lnkMultiQR"
        Me.lnkMultiQR.Size = New System.Drawing.Size(236, 15)
        Me.lnkMultiQR.TabIndex = 5
        Me.lnkMultiQR.TabStop = True
        Me.lnkMultiQR.Text = "Přidat všechny QR kódy z poslední smlouvy"
        '
        'grdQr
        '
        Me.grdQr.Location = New System.Drawing.Point(3, 3)
        Me.grdQr.MainView = Me.grdQrView
        Me.grdQr.Name = "grdQr"
        Me.grdQr.Size = New System.Drawing.Size(514, 457)
        Me.grdQr.TabIndex = 4
        Me.grdQr.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdQrView})
        '
        'grdQrView
        '
        Me.grdQrView.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.grdQrView.GridControl = Me.grdQr
        Me.grdQrView.Name = "grdQrView"
        Me.grdQrView.OptionsBehavior.Editable = False
        Me.grdQrView.OptionsBehavior.ReadOnly = True
        Me.grdQrView.OptionsCustomization.AllowGroup = False
        Me.grdQrView.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdQrView.OptionsSelection.MultiSelect = True
        Me.grdQrView.OptionsView.ShowGroupPanel = False
        Me.grdQrView.RowHeight = 22
        '
        'btnQrDelete
        '
        Me.btnQrDelete.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnQrDelete.Appearance.Options.UseForeColor = True
        Me.btnQrDelete.Appearance.Options.UseTextOptions = True
        Me.btnQrDelete.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnQrDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnQrDelete.Image = My.Resources.Resources.delete16x16
        Me.btnQrDelete.Location = New System.Drawing.Point(523, 74)
        Me.btnQrDelete.Name = "btnQrDelete"
        Me.btnQrDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnQrDelete.Size = New System.Drawing.Size(108, 28)
        Me.btnQrDelete.TabIndex = 3
        Me.btnQrDelete.Text = "Smazat QR"
        '
        'btnQrEdit
        '
        Me.btnQrEdit.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnQrEdit.Appearance.Options.UseForeColor = True
        Me.btnQrEdit.Appearance.Options.UseTextOptions = True
        Me.btnQrEdit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnQrEdit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnQrEdit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQrEdit.Image = My.Resources.Resources.open16x16
        Me.btnQrEdit.Location = New System.Drawing.Point(523, 40)
        Me.btnQrEdit.Name = "btnQrEdit"
        Me.btnQrEdit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnQrEdit.Size = New System.Drawing.Size(108, 28)
        Me.btnQrEdit.TabIndex = 2
        Me.btnQrEdit.Text = "Změnit QR"
        '
        'btnQrAdd
        '
        Me.btnQrAdd.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnQrAdd.Appearance.Options.UseForeColor = True
        Me.btnQrAdd.Appearance.Options.UseTextOptions = True
        Me.btnQrAdd.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnQrAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnQrAdd.Image = CType(resources.GetObject("btnQrAdd.Image"), System.Drawing.Image)
        Me.btnQrAdd.Location = New System.Drawing.Point(523, 6)
        Me.btnQrAdd.Name = "btnQrAdd"
        Me.btnQrAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnQrAdd.Size = New System.Drawing.Size(108, 28)
        Me.btnQrAdd.TabIndex = 1
        Me.btnQrAdd.Text = "Přidat QR"
        '
        'frmSmlouva
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(669, 570)
        Me.Controls.Add(Me.tabControl)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = My.Resources.Resources.smlouva_ikona
        Me.Location = New System.Drawing.Point(155, 131)
        Me.Name = "frmSmlouva"
        Me.Text = "Smlouva"
        Me.Controls.SetChildIndex(Me.tabControl, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.gbUkony.ResumeLayout(False)
        Me.gbUkony.PerformLayout()
        CType(Me.grdUkony, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdUkonyView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabControl.ResumeLayout(False)
        Me.tabUdaje.ResumeLayout(False)
        Me.tabUdaje.PerformLayout()
        Me.tabQR.ResumeLayout(False)
        Me.tabQR.PerformLayout()
        CType(Me.grdQr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdQrView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents lblPeci As System.Windows.Forms.Label
    Public WithEvents lblPrajm As System.Windows.Forms.Label
    Public WithEvents cmbTypPece As System.Windows.Forms.ComboBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Text3 As System.Windows.Forms.TextBox
    Public WithEvents txtCisloDodatku As IntegerTextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents txtDatumNavrhu As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents txtDatumVydani As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents txtUkonyOd As System.Windows.Forms.TextBox
    Public WithEvents txtUkonyDo As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents txtCjednaci As System.Windows.Forms.TextBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents gbUkony As System.Windows.Forms.GroupBox
    Public WithEvents btnSmazatUkon As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnZmenitUkon As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnPridatUkon As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkZdarma As System.Windows.Forms.CheckBox
    Public WithEvents cmbUkonceni As NullableCombo
    Friend WithEvents lnkCenikove As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents chkUdalost As System.Windows.Forms.CheckBox
    Public WithEvents btnPridatViceUkonu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents tabControl As System.Windows.Forms.TabControl
    Friend WithEvents tabUdaje As System.Windows.Forms.TabPage
    Friend WithEvents grdUkony As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdUkonyView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tabQR As System.Windows.Forms.TabPage
    Public WithEvents btnQrDelete As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnQrEdit As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnQrAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdQr As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdQrView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lnkMultiQR As System.Windows.Forms.LinkLabel
End Class
