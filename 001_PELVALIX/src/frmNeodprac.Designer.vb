<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNeodprac
    Inherits PELVALIX.frmBasicEdit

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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabUkon = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblDuvod = New System.Windows.Forms.Label()
        Me.cmbDuvod = New PELVALIX.NullableCombo()
        Me.lblDatumDo = New System.Windows.Forms.Label()
        Me.lblNazev = New System.Windows.Forms.Label()
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.picDoGPS = New System.Windows.Forms.PictureBox()
        Me.picOdGPS = New System.Windows.Forms.PictureBox()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabUkon.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDoGPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOdGPS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.NEODPRAC)
        '
        'tabUkon
        '
        Me.tabUkon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabUkon.Controls.Add(Me.TabPage1)
        Me.tabUkon.Location = New System.Drawing.Point(12, 12)
        Me.tabUkon.Name = "tabUkon"
        Me.tabUkon.SelectedIndex = 0
        Me.tabUkon.Size = New System.Drawing.Size(381, 135)
        Me.tabUkon.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.picDoGPS)
        Me.TabPage1.Controls.Add(Me.picOdGPS)
        Me.TabPage1.Controls.Add(Me.DateEdit1)
        Me.TabPage1.Controls.Add(Me.deDatum)
        Me.TabPage1.Controls.Add(Me.lblDuvod)
        Me.TabPage1.Controls.Add(Me.cmbDuvod)
        Me.TabPage1.Controls.Add(Me.lblDatumDo)
        Me.TabPage1.Controls.Add(Me.lblNazev)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(373, 107)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Základní údaje"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DateEdit1
        '
        Me.DateEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "DATUMDO", True))
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(156, 45)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.DateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DateEdit1.Properties.Appearance.Options.UseFont = True
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.DisplayFormat.FormatString = "g"
        Me.DateEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Properties.EditFormat.FormatString = "dddd dd. MMMM yyyy"
        Me.DateEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Properties.Mask.EditMask = "g"
        Me.DateEdit1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit1.Size = New System.Drawing.Size(176, 22)
        Me.DateEdit1.TabIndex = 3
        '
        'deDatum
        '
        Me.deDatum.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "DATUMOD", True))
        Me.deDatum.EditValue = Nothing
        Me.deDatum.Location = New System.Drawing.Point(156, 17)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deDatum.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.deDatum.Properties.Appearance.Options.UseFont = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.DisplayFormat.FormatString = "g"
        Me.deDatum.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.deDatum.Properties.EditFormat.FormatString = "dddd dd. MMMM yyyy"
        Me.deDatum.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.deDatum.Properties.Mask.EditMask = "g"
        Me.deDatum.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Size = New System.Drawing.Size(176, 22)
        Me.deDatum.TabIndex = 1
        '
        'lblDuvod
        '
        Me.lblDuvod.AutoSize = True
        Me.lblDuvod.Location = New System.Drawing.Point(17, 76)
        Me.lblDuvod.Name = "lblDuvod"
        Me.lblDuvod.Size = New System.Drawing.Size(45, 15)
        Me.lblDuvod.TabIndex = 4
        Me.lblDuvod.Text = "Důvod:"
        '
        'cmbDuvod
        '
        Me.cmbDuvod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDuvod.FormattingEnabled = True
        Me.cmbDuvod.Location = New System.Drawing.Point(156, 73)
        Me.cmbDuvod.Name = "cmbDuvod"
        Me.cmbDuvod.Size = New System.Drawing.Size(176, 23)
        Me.cmbDuvod.TabIndex = 5
        '
        'lblDatumDo
        '
        Me.lblDatumDo.AutoSize = True
        Me.lblDatumDo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDatumDo.Location = New System.Drawing.Point(17, 48)
        Me.lblDatumDo.Name = "lblDatumDo"
        Me.lblDatumDo.Size = New System.Drawing.Size(65, 15)
        Me.lblDatumDo.TabIndex = 2
        Me.lblDatumDo.Text = "Datum do:"
        '
        'lblNazev
        '
        Me.lblNazev.AutoSize = True
        Me.lblNazev.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNazev.Location = New System.Drawing.Point(17, 20)
        Me.lblNazev.Name = "lblNazev"
        Me.lblNazev.Size = New System.Drawing.Size(65, 15)
        Me.lblNazev.TabIndex = 0
        Me.lblNazev.Text = "Datum od:"
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'picDoGPS
        '
        Me.picDoGPS.Image = Global.PELVALIX.My.Resources.Resources.map_icon
        Me.picDoGPS.Location = New System.Drawing.Point(338, 47)
        Me.picDoGPS.Name = "picDoGPS"
        Me.picDoGPS.Size = New System.Drawing.Size(16, 16)
        Me.picDoGPS.TabIndex = 11
        Me.picDoGPS.TabStop = False
        '
        'picOdGPS
        '
        Me.picOdGPS.Image = Global.PELVALIX.My.Resources.Resources.map_icon
        Me.picOdGPS.Location = New System.Drawing.Point(338, 19)
        Me.picOdGPS.Name = "picOdGPS"
        Me.picOdGPS.Size = New System.Drawing.Size(16, 16)
        Me.picOdGPS.TabIndex = 10
        Me.picOdGPS.TabStop = False
        '
        'frmNeodprac
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(405, 196)
        Me.Controls.Add(Me.tabUkon)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.pece_ikona
        Me.Name = "frmNeodprac"
        Me.ShowInTaskbar = False
        Me.Text = "Neodpracované dny"
        Me.Controls.SetChildIndex(Me.tabUkon, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabUkon.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDoGPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOdGPS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents tabUkon As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents lblDuvod As System.Windows.Forms.Label
    Friend WithEvents cmbDuvod As PELVALIX.NullableCombo
    Friend WithEvents lblDatumDo As System.Windows.Forms.Label
    Friend WithEvents lblNazev As System.Windows.Forms.Label
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents picDoGPS As System.Windows.Forms.PictureBox
    Friend WithEvents picOdGPS As System.Windows.Forms.PictureBox
End Class
