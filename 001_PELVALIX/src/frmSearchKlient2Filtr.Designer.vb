Option Explicit On
Option Strict On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmSearchKlient2Filtr
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        IsInitializing = False
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(Disposing As Boolean)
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
    Public WithEvents bsVysledek As BindingSource
    Public WithEvents _cmdHledani_2 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents _cmdHledani_1 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents _cmdHledani_0 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.bsVysledek = New System.Windows.Forms.BindingSource(components)
        Me._cmdHledani_2 = New DevExpress.XtraEditors.SimpleButton()
        Me._cmdHledani_1 = New DevExpress.XtraEditors.SimpleButton()
        Me._cmdHledani_0 = New DevExpress.XtraEditors.SimpleButton()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.chkVsichni = New DevExpress.XtraEditors.CheckEdit()
        Me.bsFiltr = New System.Windows.Forms.BindingSource(components)
        Me.chkPlatnaSmlouva = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.bsVysledek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVsichni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPlatnaSmlouva.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsVysledek
        '
        Me.bsVysledek.DataSource = GetType(SpSeznamKlientuComboCheckSumResult1)
        '
        '_cmdHledani_2
        '
        Me._cmdHledani_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._cmdHledani_2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._cmdHledani_2.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdHledani_2.Appearance.Options.UseFont = True
        Me._cmdHledani_2.Appearance.Options.UseForeColor = True
        Me._cmdHledani_2.Appearance.Options.UseTextOptions = True
        Me._cmdHledani_2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me._cmdHledani_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdHledani_2.Image = Global.PELVALIX.My.Resources.Resources.help16x16
        Me._cmdHledani_2.Location = New System.Drawing.Point(276, 69)
        Me._cmdHledani_2.Name = "_cmdHledani_2"
        Me._cmdHledani_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdHledani_2.Size = New System.Drawing.Size(90, 28)
        Me._cmdHledani_2.TabIndex = 5
        Me._cmdHledani_2.Tag = "X"
        Me._cmdHledani_2.Text = "Nápověda"
        '
        '_cmdHledani_1
        '
        Me._cmdHledani_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._cmdHledani_1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._cmdHledani_1.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdHledani_1.Appearance.Options.UseFont = True
        Me._cmdHledani_1.Appearance.Options.UseForeColor = True
        Me._cmdHledani_1.Appearance.Options.UseTextOptions = True
        Me._cmdHledani_1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me._cmdHledani_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdHledani_1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me._cmdHledani_1.Image = Global.PELVALIX.My.Resources.Resources.cancel16x16
        Me._cmdHledani_1.Location = New System.Drawing.Point(180, 69)
        Me._cmdHledani_1.Name = "_cmdHledani_1"
        Me._cmdHledani_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdHledani_1.Size = New System.Drawing.Size(90, 28)
        Me._cmdHledani_1.TabIndex = 4
        Me._cmdHledani_1.Tag = "X"
        Me._cmdHledani_1.Text = "Zrušit"
        '
        '_cmdHledani_0
        '
        Me._cmdHledani_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._cmdHledani_0.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._cmdHledani_0.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdHledani_0.Appearance.Options.UseFont = True
        Me._cmdHledani_0.Appearance.Options.UseForeColor = True
        Me._cmdHledani_0.Appearance.Options.UseTextOptions = True
        Me._cmdHledani_0.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me._cmdHledani_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdHledani_0.DialogResult = System.Windows.Forms.DialogResult.OK
        Me._cmdHledani_0.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
        Me._cmdHledani_0.Location = New System.Drawing.Point(84, 69)
        Me._cmdHledani_0.Name = "_cmdHledani_0"
        Me._cmdHledani_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdHledani_0.Size = New System.Drawing.Size(90, 28)
        Me._cmdHledani_0.TabIndex = 3
        Me._cmdHledani_0.Tag = "X"
        Me._cmdHledani_0.Text = "Ok"
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = Global.PELVALIX.My.Resources.Resources.filtr32x32
        Me.Image1.Location = New System.Drawing.Point(6, 12)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 4
        Me.Image1.TabStop = False
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Location = New System.Drawing.Point(55, 12)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ID", "ID", 34, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Klient", "Klient", 36, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Adresa", "Adresa", 44, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Status", "Status", 41, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Os_číSlo", "Os. číslo", 53, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Okrsek", "Okrsek", 43, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit1.Properties.DataSource = Me.bsVysledek
        Me.LookUpEdit1.Properties.DisplayMember = "Klient"
        Me.LookUpEdit1.Properties.ValueMember = "ID"
        Me.LookUpEdit1.Size = New System.Drawing.Size(311, 20)
        Me.LookUpEdit1.TabIndex = 0
        '
        'chkVsichni
        '
        Me.chkVsichni.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFiltr, "Vsechny", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkVsichni.Location = New System.Drawing.Point(53, 38)
        Me.chkVsichni.Name = "chkVsichni"
        Me.chkVsichni.Properties.Caption = "Všichni klienti"
        Me.chkVsichni.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.chkVsichni.Properties.RadioGroupIndex = 1
        Me.chkVsichni.Size = New System.Drawing.Size(94, 19)
        Me.chkVsichni.TabIndex = 1
        Me.chkVsichni.TabStop = False
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(PELVALIX.SearchKlientFiltr)
        '
        'chkPlatnaSmlouva
        '
        Me.chkPlatnaSmlouva.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFiltr, "JenPlatne", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkPlatnaSmlouva.Location = New System.Drawing.Point(153, 38)
        Me.chkPlatnaSmlouva.Name = "chkPlatnaSmlouva"
        Me.chkPlatnaSmlouva.Properties.Caption = "Jen s platnou smlouvou"
        Me.chkPlatnaSmlouva.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.chkPlatnaSmlouva.Properties.RadioGroupIndex = 1
        Me.chkPlatnaSmlouva.Size = New System.Drawing.Size(141, 19)
        Me.chkPlatnaSmlouva.TabIndex = 2
        Me.chkPlatnaSmlouva.TabStop = False
        '
        'frmSearchKlient2Filtr
        '
        Me.AcceptButton = Me._cmdHledani_0
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me._cmdHledani_1
        Me.ClientSize = New System.Drawing.Size(378, 109)
        Me.Controls.Add(Me.chkPlatnaSmlouva)
        Me.Controls.Add(Me.chkVsichni)
        Me.Controls.Add(Me.LookUpEdit1)
        Me.Controls.Add(Me._cmdHledani_2)
        Me.Controls.Add(Me._cmdHledani_1)
        Me.Controls.Add(Me._cmdHledani_0)
        Me.Controls.Add(Me.Image1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Global.PELVALIX.My.Resources.Resources.filtr_ikona
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(321, 321)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSearchKlient2Filtr"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Hledání"
        CType(Me.bsVysledek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVsichni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPlatnaSmlouva.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents chkVsichni As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPlatnaSmlouva As DevExpress.XtraEditors.CheckEdit
    Public WithEvents bsFiltr As BindingSource
End Class
