<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPeceDetail
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents cmbCisObeda As NullableCombo
    Public WithEvents txtCenaobeda As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents lblTrasa As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents fraObed As System.Windows.Forms.GroupBox
    Public WithEvents bsPece As System.Windows.Forms.BindingSource
    Public WithEvents _cmdJakaPece_2 As System.Windows.Forms.Button
    Public WithEvents _cmdJakaPece_1 As System.Windows.Forms.Button
    Public WithEvents _cmdJakaPece_0 As System.Windows.Forms.Button
    Public WithEvents lblUkon As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.bsPece = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraObed = New System.Windows.Forms.GroupBox()
        Me.cmbCisObeda = New PELVALIX.NullableCombo()
        Me.txtCenaobeda = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblTrasa = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me._cmdJakaPece_2 = New System.Windows.Forms.Button()
        Me._cmdJakaPece_1 = New System.Windows.Forms.Button()
        Me._cmdJakaPece_0 = New System.Windows.Forms.Button()
        Me.lblUkon = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblKlient = New System.Windows.Forms.Label()
        Me.lblNazevKlienta = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmbPecovatelka = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.txtMinut = New System.Windows.Forms.TextBox()
        Me.txtPocet = New System.Windows.Forms.TextBox()
        Me.txtDatum = New System.Windows.Forms.TextBox()
        Me.txtCena = New System.Windows.Forms.TextBox()
        Me.lblMinut = New System.Windows.Forms.Label()
        Me.lblPocet = New System.Windows.Forms.Label()
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.lblCena = New System.Windows.Forms.Label()
        Me.lblPecovatelka = New System.Windows.Forms.Label()
        Me.lnkMesic = New System.Windows.Forms.LinkLabel()
        Me.cmbTrasa2 = New PELVALIX.NullableImageComboBoxEdit()
        CType(Me.bsPece, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraObed.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.cmbPecovatelka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTrasa2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsPece
        '
        Me.bsPece.DataSource = GetType(PELVALIX.PECE)
        '
        'fraObed
        '
        Me.fraObed.BackColor = System.Drawing.SystemColors.Control
        Me.fraObed.Controls.Add(Me.cmbTrasa2)
        Me.fraObed.Controls.Add(Me.cmbCisObeda)
        Me.fraObed.Controls.Add(Me.txtCenaobeda)
        Me.fraObed.Controls.Add(Me.Label3)
        Me.fraObed.Controls.Add(Me.lblTrasa)
        Me.fraObed.Controls.Add(Me.Label2)
        Me.fraObed.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fraObed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraObed.Location = New System.Drawing.Point(12, 174)
        Me.fraObed.Name = "fraObed"
        Me.fraObed.Padding = New System.Windows.Forms.Padding(0)
        Me.fraObed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraObed.Size = New System.Drawing.Size(348, 107)
        Me.fraObed.TabIndex = 5
        Me.fraObed.TabStop = False
        Me.fraObed.Text = "Oběd"
        '
        'cmbCisObeda
        '
        Me.cmbCisObeda.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbCisObeda.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbCisObeda.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCisObeda.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbCisObeda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCisObeda.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbCisObeda.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbCisObeda.Location = New System.Drawing.Point(86, 72)
        Me.cmbCisObeda.Name = "cmbCisObeda"
        Me.cmbCisObeda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCisObeda.Size = New System.Drawing.Size(246, 23)
        Me.cmbCisObeda.TabIndex = 5
        '
        'txtCenaobeda
        '
        Me.txtCenaobeda.AcceptsReturn = True
        Me.txtCenaobeda.BackColor = System.Drawing.SystemColors.Window
        Me.txtCenaobeda.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCenaobeda.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPece, "CENAOBEDA", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "C2"))
        Me.txtCenaobeda.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCenaobeda.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCenaobeda.Location = New System.Drawing.Point(86, 17)
        Me.txtCenaobeda.Name = "txtCenaobeda"
        Me.txtCenaobeda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCenaobeda.Size = New System.Drawing.Size(76, 23)
        Me.txtCenaobeda.TabIndex = 1
        Me.txtCenaobeda.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(7, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(64, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Typ oběda:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTrasa
        '
        Me.lblTrasa.AutoSize = True
        Me.lblTrasa.BackColor = System.Drawing.SystemColors.Control
        Me.lblTrasa.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTrasa.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTrasa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTrasa.Location = New System.Drawing.Point(7, 48)
        Me.lblTrasa.Name = "lblTrasa"
        Me.lblTrasa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTrasa.Size = New System.Drawing.Size(36, 15)
        Me.lblTrasa.TabIndex = 2
        Me.lblTrasa.Text = "Trasa:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(7, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(51, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Cena:"
        '
        '_cmdJakaPece_2
        '
        Me._cmdJakaPece_2.BackColor = System.Drawing.SystemColors.Control
        Me._cmdJakaPece_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdJakaPece_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._cmdJakaPece_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdJakaPece_2.Location = New System.Drawing.Point(271, 309)
        Me._cmdJakaPece_2.Name = "_cmdJakaPece_2"
        Me._cmdJakaPece_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdJakaPece_2.Size = New System.Drawing.Size(90, 28)
        Me._cmdJakaPece_2.TabIndex = 9
        Me._cmdJakaPece_2.Text = "Nápověda"
        Me._cmdJakaPece_2.UseVisualStyleBackColor = True
        '
        '_cmdJakaPece_1
        '
        Me._cmdJakaPece_1.BackColor = System.Drawing.SystemColors.Control
        Me._cmdJakaPece_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdJakaPece_1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me._cmdJakaPece_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._cmdJakaPece_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdJakaPece_1.Location = New System.Drawing.Point(175, 309)
        Me._cmdJakaPece_1.Name = "_cmdJakaPece_1"
        Me._cmdJakaPece_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdJakaPece_1.Size = New System.Drawing.Size(90, 28)
        Me._cmdJakaPece_1.TabIndex = 8
        Me._cmdJakaPece_1.Text = "Zrušit"
        Me._cmdJakaPece_1.UseVisualStyleBackColor = True
        '
        '_cmdJakaPece_0
        '
        Me._cmdJakaPece_0.BackColor = System.Drawing.SystemColors.Control
        Me._cmdJakaPece_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdJakaPece_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._cmdJakaPece_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdJakaPece_0.Image = My.Resources.ok16x16
        Me._cmdJakaPece_0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._cmdJakaPece_0.Location = New System.Drawing.Point(79, 309)
        Me._cmdJakaPece_0.Name = "_cmdJakaPece_0"
        Me._cmdJakaPece_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdJakaPece_0.Size = New System.Drawing.Size(90, 28)
        Me._cmdJakaPece_0.TabIndex = 7
        Me._cmdJakaPece_0.Text = "Ok"
        Me._cmdJakaPece_0.UseVisualStyleBackColor = True
        '
        'lblUkon
        '
        Me.lblUkon.BackColor = System.Drawing.SystemColors.Control
        Me.lblUkon.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblUkon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUkon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUkon.Location = New System.Drawing.Point(97, 36)
        Me.lblUkon.Name = "lblUkon"
        Me.lblUkon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUkon.Size = New System.Drawing.Size(263, 22)
        Me.lblUkon.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(19, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(38, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Úkon:"
        '
        'lblKlient
        '
        Me.lblKlient.AutoSize = True
        Me.lblKlient.BackColor = System.Drawing.SystemColors.Control
        Me.lblKlient.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKlient.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKlient.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKlient.Location = New System.Drawing.Point(19, 9)
        Me.lblKlient.Name = "lblKlient"
        Me.lblKlient.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKlient.Size = New System.Drawing.Size(40, 15)
        Me.lblKlient.TabIndex = 0
        Me.lblKlient.Text = "Klient:"
        '
        'lblNazevKlienta
        '
        Me.lblNazevKlienta.BackColor = System.Drawing.SystemColors.Control
        Me.lblNazevKlienta.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNazevKlienta.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNazevKlienta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNazevKlienta.Location = New System.Drawing.Point(95, 9)
        Me.lblNazevKlienta.Name = "lblNazevKlienta"
        Me.lblNazevKlienta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNazevKlienta.Size = New System.Drawing.Size(262, 22)
        Me.lblNazevKlienta.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.cmbPecovatelka)
        Me.GroupBox1.Controls.Add(Me.txtMinut)
        Me.GroupBox1.Controls.Add(Me.txtPocet)
        Me.GroupBox1.Controls.Add(Me.txtDatum)
        Me.GroupBox1.Controls.Add(Me.txtCena)
        Me.GroupBox1.Controls.Add(Me.lblMinut)
        Me.GroupBox1.Controls.Add(Me.lblPocet)
        Me.GroupBox1.Controls.Add(Me.lblDatum)
        Me.GroupBox1.Controls.Add(Me.lblCena)
        Me.GroupBox1.Controls.Add(Me.lblPecovatelka)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(12, 61)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(348, 107)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Úkon"
        '
        'cmbPecovatelka
        '
        Me.cmbPecovatelka.EditValue = ""
        Me.cmbPecovatelka.Location = New System.Drawing.Point(86, 17)
        Me.cmbPecovatelka.Name = "cmbPecovatelka"
        Me.cmbPecovatelka.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPecovatelka.Properties.NullText = ""
        Me.cmbPecovatelka.Properties.View = Me.SearchLookUpEdit1View
        Me.cmbPecovatelka.Size = New System.Drawing.Size(246, 20)
        Me.cmbPecovatelka.TabIndex = 0
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'txtMinut
        '
        Me.txtMinut.AcceptsReturn = True
        Me.txtMinut.BackColor = System.Drawing.SystemColors.Window
        Me.txtMinut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMinut.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPece, "MINUT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "N0"))
        Me.txtMinut.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMinut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMinut.Location = New System.Drawing.Point(243, 72)
        Me.txtMinut.Name = "txtMinut"
        Me.txtMinut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMinut.Size = New System.Drawing.Size(89, 23)
        Me.txtMinut.TabIndex = 9
        Me.txtMinut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMinut.Visible = False
        '
        'txtPocet
        '
        Me.txtPocet.AcceptsReturn = True
        Me.txtPocet.BackColor = System.Drawing.SystemColors.Window
        Me.txtPocet.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPocet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPece, "POCET", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "0.##"))
        Me.txtPocet.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPocet.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPocet.Location = New System.Drawing.Point(86, 72)
        Me.txtPocet.Name = "txtPocet"
        Me.txtPocet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPocet.Size = New System.Drawing.Size(76, 23)
        Me.txtPocet.TabIndex = 7
        Me.txtPocet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDatum
        '
        Me.txtDatum.AcceptsReturn = True
        Me.txtDatum.BackColor = System.Drawing.SystemColors.Window
        Me.txtDatum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDatum.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPece, "DATUM", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "d"))
        Me.txtDatum.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDatum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDatum.Location = New System.Drawing.Point(243, 45)
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDatum.Size = New System.Drawing.Size(89, 23)
        Me.txtDatum.TabIndex = 5
        Me.txtDatum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCena
        '
        Me.txtCena.AcceptsReturn = True
        Me.txtCena.BackColor = System.Drawing.SystemColors.Window
        Me.txtCena.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCena.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPece, "CENAUKONU", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "C2"))
        Me.txtCena.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCena.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCena.Location = New System.Drawing.Point(86, 45)
        Me.txtCena.Name = "txtCena"
        Me.txtCena.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCena.Size = New System.Drawing.Size(76, 23)
        Me.txtCena.TabIndex = 2
        Me.txtCena.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMinut
        '
        Me.lblMinut.AutoSize = True
        Me.lblMinut.BackColor = System.Drawing.SystemColors.Control
        Me.lblMinut.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMinut.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMinut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMinut.Location = New System.Drawing.Point(195, 75)
        Me.lblMinut.Name = "lblMinut"
        Me.lblMinut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMinut.Size = New System.Drawing.Size(42, 15)
        Me.lblMinut.TabIndex = 8
        Me.lblMinut.Text = "Minut:"
        Me.lblMinut.Visible = False
        '
        'lblPocet
        '
        Me.lblPocet.AutoSize = True
        Me.lblPocet.BackColor = System.Drawing.SystemColors.Control
        Me.lblPocet.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPocet.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPocet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPocet.Location = New System.Drawing.Point(7, 75)
        Me.lblPocet.Name = "lblPocet"
        Me.lblPocet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPocet.Size = New System.Drawing.Size(40, 15)
        Me.lblPocet.TabIndex = 6
        Me.lblPocet.Text = "Počet:"
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.BackColor = System.Drawing.SystemColors.Control
        Me.lblDatum.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDatum.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDatum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDatum.Location = New System.Drawing.Point(195, 47)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDatum.Size = New System.Drawing.Size(46, 15)
        Me.lblDatum.TabIndex = 3
        Me.lblDatum.Text = "Datum:"
        '
        'lblCena
        '
        Me.lblCena.AutoSize = True
        Me.lblCena.BackColor = System.Drawing.SystemColors.Control
        Me.lblCena.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCena.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCena.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCena.Location = New System.Drawing.Point(7, 48)
        Me.lblCena.Name = "lblCena"
        Me.lblCena.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCena.Size = New System.Drawing.Size(37, 15)
        Me.lblCena.TabIndex = 4
        Me.lblCena.Text = "Cena:"
        '
        'lblPecovatelka
        '
        Me.lblPecovatelka.BackColor = System.Drawing.SystemColors.Control
        Me.lblPecovatelka.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPecovatelka.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPecovatelka.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPecovatelka.Location = New System.Drawing.Point(7, 19)
        Me.lblPecovatelka.Name = "lblPecovatelka"
        Me.lblPecovatelka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPecovatelka.Size = New System.Drawing.Size(73, 19)
        Me.lblPecovatelka.TabIndex = 1
        Me.lblPecovatelka.Text = "Pečovatelka:"
        '
        'lnkMesic
        '
        Me.lnkMesic.AutoSize = True
        Me.lnkMesic.Location = New System.Drawing.Point(95, 284)
        Me.lnkMesic.Name = "lnkMesic"
        Me.lnkMesic.Size = New System.Drawing.Size(172, 15)
        Me.lnkMesic.TabIndex = 6
        Me.lnkMesic.TabStop = True
        Me.lnkMesic.Text = "Zobrazit kalendář na celý měsíc"
        '
        'cmbTrasa2
        '
        Me.cmbTrasa2.Location = New System.Drawing.Point(86, 45)
        Me.cmbTrasa2.Name = "cmbTrasa2"
        Me.cmbTrasa2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbTrasa2.Properties.Appearance.Options.UseFont = True
        Me.cmbTrasa2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTrasa2.Size = New System.Drawing.Size(246, 22)
        Me.cmbTrasa2.TabIndex = 3
        '
        'frmPeceDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me._cmdJakaPece_1
        Me.ClientSize = New System.Drawing.Size(373, 349)
        Me.Controls.Add(Me.lnkMesic)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblNazevKlienta)
        Me.Controls.Add(Me.lblKlient)
        Me.Controls.Add(Me.fraObed)
        Me.Controls.Add(Me._cmdJakaPece_2)
        Me.Controls.Add(Me._cmdJakaPece_1)
        Me.Controls.Add(Me._cmdJakaPece_0)
        Me.Controls.Add(Me.lblUkon)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = My.Resources.pece_ikona
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(888, 355)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPeceDetail"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Detail péče"
        CType(Me.bsPece, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraObed.ResumeLayout(False)
        Me.fraObed.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.cmbPecovatelka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTrasa2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents lblKlient As System.Windows.Forms.Label
    Public WithEvents lblNazevKlienta As System.Windows.Forms.Label
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents txtMinut As System.Windows.Forms.TextBox
    Public WithEvents txtPocet As System.Windows.Forms.TextBox
    Public WithEvents txtDatum As System.Windows.Forms.TextBox
    Public WithEvents txtCena As System.Windows.Forms.TextBox
    Public WithEvents lblMinut As System.Windows.Forms.Label
    Public WithEvents lblPocet As System.Windows.Forms.Label
    Public WithEvents lblDatum As System.Windows.Forms.Label
    Public WithEvents lblCena As System.Windows.Forms.Label
    Public WithEvents lblPecovatelka As System.Windows.Forms.Label
    Friend WithEvents lnkMesic As LinkLabel
    Friend WithEvents cmbPecovatelka As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cmbTrasa2 As NullableImageComboBoxEdit
End Class
