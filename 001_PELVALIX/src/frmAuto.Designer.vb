<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAuto
    Inherits frmBasicEdit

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
        Me.tabAuto = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.speZimaSilnice = New DevExpress.XtraEditors.SpinEdit()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblZimaSilnice = New System.Windows.Forms.Label()
        Me.speZimaMesto = New DevExpress.XtraEditors.SpinEdit()
        Me.lblZimaMesto = New System.Windows.Forms.Label()
        Me.txtSPZ = New System.Windows.Forms.TextBox()
        Me.lblSPZ = New System.Windows.Forms.Label()
        Me.speLetoSilnice = New DevExpress.XtraEditors.SpinEdit()
        Me.lblLetoSilnice = New System.Windows.Forms.Label()
        Me.speLetoMesto = New DevExpress.XtraEditors.SpinEdit()
        Me.lblLetomesto = New System.Windows.Forms.Label()
        Me.lblPalivo = New System.Windows.Forms.Label()
        Me.cmbPalivo = New System.Windows.Forms.ComboBox()
        Me.txtPopis = New System.Windows.Forms.TextBox()
        Me.lblPopis = New System.Windows.Forms.Label()
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.tabAuto.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.speZimaSilnice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.speZimaMesto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.speLetoSilnice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.speLetoMesto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabAuto
        '
        Me.tabAuto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabAuto.Controls.Add(Me.TabPage1)
        Me.tabAuto.Location = New System.Drawing.Point(14, 14)
        Me.tabAuto.Name = "tabAuto"
        Me.tabAuto.SelectedIndex = 0
        Me.tabAuto.Size = New System.Drawing.Size(470, 267)
        Me.tabAuto.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.speZimaSilnice)
        Me.TabPage1.Controls.Add(Me.lblZimaSilnice)
        Me.TabPage1.Controls.Add(Me.speZimaMesto)
        Me.TabPage1.Controls.Add(Me.lblZimaMesto)
        Me.TabPage1.Controls.Add(Me.txtSPZ)
        Me.TabPage1.Controls.Add(Me.lblSPZ)
        Me.TabPage1.Controls.Add(Me.speLetoSilnice)
        Me.TabPage1.Controls.Add(Me.lblLetoSilnice)
        Me.TabPage1.Controls.Add(Me.speLetoMesto)
        Me.TabPage1.Controls.Add(Me.lblLetomesto)
        Me.TabPage1.Controls.Add(Me.lblPalivo)
        Me.TabPage1.Controls.Add(Me.cmbPalivo)
        Me.TabPage1.Controls.Add(Me.txtPopis)
        Me.TabPage1.Controls.Add(Me.lblPopis)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(462, 239)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Základní údaje"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'speZimaSilnice
        '
        Me.speZimaSilnice.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "ZS", True))
        Me.speZimaSilnice.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.speZimaSilnice.Location = New System.Drawing.Point(180, 170)
        Me.speZimaSilnice.Name = "speZimaSilnice"
        Me.speZimaSilnice.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.speZimaSilnice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.speZimaSilnice.Properties.DisplayFormat.FormatString = "N2"
        Me.speZimaSilnice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.speZimaSilnice.Properties.Mask.EditMask = "N2"
        Me.speZimaSilnice.Properties.MaxValue = New Decimal(New Integer() {214748, 0, 0, 0})
        Me.speZimaSilnice.Properties.MinValue = New Decimal(New Integer() {214748, 0, 0, -2147483648})
        Me.speZimaSilnice.Properties.NullText = "(žádná)"
        Me.speZimaSilnice.Properties.NullValuePrompt = "(žádná)"
        Me.speZimaSilnice.Size = New System.Drawing.Size(75, 20)
        Me.speZimaSilnice.TabIndex = 11
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.Auto)
        '
        'lblZimaSilnice
        '
        Me.lblZimaSilnice.AutoSize = True
        Me.lblZimaSilnice.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZimaSilnice.Location = New System.Drawing.Point(12, 173)
        Me.lblZimaSilnice.Name = "lblZimaSilnice"
        Me.lblZimaSilnice.Size = New System.Drawing.Size(121, 15)
        Me.lblZimaSilnice.TabIndex = 10
        Me.lblZimaSilnice.Text = "Spotřeba zima silnice:"
        '
        'speZimaMesto
        '
        Me.speZimaMesto.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "ZM", True))
        Me.speZimaMesto.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.speZimaMesto.Location = New System.Drawing.Point(180, 140)
        Me.speZimaMesto.Name = "speZimaMesto"
        Me.speZimaMesto.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.speZimaMesto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.speZimaMesto.Properties.DisplayFormat.FormatString = "N2"
        Me.speZimaMesto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.speZimaMesto.Properties.Mask.EditMask = "N2"
        Me.speZimaMesto.Properties.MaxValue = New Decimal(New Integer() {214748, 0, 0, 0})
        Me.speZimaMesto.Properties.MinValue = New Decimal(New Integer() {214748, 0, 0, -2147483648})
        Me.speZimaMesto.Properties.NullText = "(žádná)"
        Me.speZimaMesto.Properties.NullValuePrompt = "(žádná)"
        Me.speZimaMesto.Size = New System.Drawing.Size(75, 20)
        Me.speZimaMesto.TabIndex = 9
        '
        'lblZimaMesto
        '
        Me.lblZimaMesto.AutoSize = True
        Me.lblZimaMesto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZimaMesto.Location = New System.Drawing.Point(12, 143)
        Me.lblZimaMesto.Name = "lblZimaMesto"
        Me.lblZimaMesto.Size = New System.Drawing.Size(121, 15)
        Me.lblZimaMesto.TabIndex = 8
        Me.lblZimaMesto.Text = "Spotřeba zima město:"
        '
        'txtSPZ
        '
        Me.txtSPZ.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "SPZ", True))
        Me.txtSPZ.Location = New System.Drawing.Point(180, 20)
        Me.txtSPZ.Name = "txtSPZ"
        Me.txtSPZ.Size = New System.Drawing.Size(263, 23)
        Me.txtSPZ.TabIndex = 1
        '
        'lblSPZ
        '
        Me.lblSPZ.AutoSize = True
        Me.lblSPZ.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSPZ.Location = New System.Drawing.Point(12, 23)
        Me.lblSPZ.Name = "lblSPZ"
        Me.lblSPZ.Size = New System.Drawing.Size(31, 15)
        Me.lblSPZ.TabIndex = 0
        Me.lblSPZ.Text = "SPZ:"
        '
        'speLetoSilnice
        '
        Me.speLetoSilnice.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "LS", True))
        Me.speLetoSilnice.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.speLetoSilnice.Location = New System.Drawing.Point(180, 110)
        Me.speLetoSilnice.Name = "speLetoSilnice"
        Me.speLetoSilnice.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.speLetoSilnice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.speLetoSilnice.Properties.DisplayFormat.FormatString = "N2"
        Me.speLetoSilnice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.speLetoSilnice.Properties.Mask.EditMask = "N2"
        Me.speLetoSilnice.Properties.MaxValue = New Decimal(New Integer() {214748, 0, 0, 0})
        Me.speLetoSilnice.Properties.MinValue = New Decimal(New Integer() {214748, 0, 0, -2147483648})
        Me.speLetoSilnice.Properties.NullText = "(žádná)"
        Me.speLetoSilnice.Properties.NullValuePrompt = "(žádná)"
        Me.speLetoSilnice.Size = New System.Drawing.Size(75, 20)
        Me.speLetoSilnice.TabIndex = 7
        '
        'lblLetoSilnice
        '
        Me.lblLetoSilnice.AutoSize = True
        Me.lblLetoSilnice.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblLetoSilnice.Location = New System.Drawing.Point(12, 113)
        Me.lblLetoSilnice.Name = "lblLetoSilnice"
        Me.lblLetoSilnice.Size = New System.Drawing.Size(116, 15)
        Me.lblLetoSilnice.TabIndex = 6
        Me.lblLetoSilnice.Text = "Spotřeba léto silnice:"
        '
        'speLetoMesto
        '
        Me.speLetoMesto.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "LM", True))
        Me.speLetoMesto.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.speLetoMesto.Location = New System.Drawing.Point(180, 80)
        Me.speLetoMesto.Name = "speLetoMesto"
        Me.speLetoMesto.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.speLetoMesto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.speLetoMesto.Properties.DisplayFormat.FormatString = "N2"
        Me.speLetoMesto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.speLetoMesto.Properties.Mask.EditMask = "N2"
        Me.speLetoMesto.Properties.MaxValue = New Decimal(New Integer() {214748, 0, 0, 0})
        Me.speLetoMesto.Properties.MinValue = New Decimal(New Integer() {214748, 0, 0, -2147483648})
        Me.speLetoMesto.Properties.NullText = "(žádná)"
        Me.speLetoMesto.Properties.NullValuePrompt = "(žádná)"
        Me.speLetoMesto.Size = New System.Drawing.Size(75, 20)
        Me.speLetoMesto.TabIndex = 5
        '
        'lblLetomesto
        '
        Me.lblLetomesto.AutoSize = True
        Me.lblLetomesto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblLetomesto.Location = New System.Drawing.Point(12, 83)
        Me.lblLetomesto.Name = "lblLetomesto"
        Me.lblLetomesto.Size = New System.Drawing.Size(116, 15)
        Me.lblLetomesto.TabIndex = 4
        Me.lblLetomesto.Text = "Spotřeba léto město:"
        '
        'lblPalivo
        '
        Me.lblPalivo.AutoSize = True
        Me.lblPalivo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPalivo.Location = New System.Drawing.Point(12, 203)
        Me.lblPalivo.Name = "lblPalivo"
        Me.lblPalivo.Size = New System.Drawing.Size(42, 15)
        Me.lblPalivo.TabIndex = 12
        Me.lblPalivo.Text = "Palivo:"
        '
        'cmbPalivo
        '
        Me.cmbPalivo.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPalivo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbPalivo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPalivo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbPalivo.Items.AddRange(New Object() {"Svobodný(á)", "Ženatý(Vdaná)", "Rozvedený(á)", "Vdovec(Vdova)"})
        Me.cmbPalivo.Location = New System.Drawing.Point(180, 200)
        Me.cmbPalivo.Name = "cmbPalivo"
        Me.cmbPalivo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPalivo.Size = New System.Drawing.Size(263, 23)
        Me.cmbPalivo.TabIndex = 13
        '
        'txtPopis
        '
        Me.txtPopis.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "POPIS", True))
        Me.txtPopis.Location = New System.Drawing.Point(180, 50)
        Me.txtPopis.Name = "txtPopis"
        Me.txtPopis.Size = New System.Drawing.Size(263, 23)
        Me.txtPopis.TabIndex = 3
        '
        'lblPopis
        '
        Me.lblPopis.AutoSize = True
        Me.lblPopis.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPopis.Location = New System.Drawing.Point(12, 53)
        Me.lblPopis.Name = "lblPopis"
        Me.lblPopis.Size = New System.Drawing.Size(39, 15)
        Me.lblPopis.TabIndex = 2
        Me.lblPopis.Text = "Popis:"
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'frmAuto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(498, 330)
        Me.Controls.Add(Me.tabAuto)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.auto_ikona
        Me.Name = "frmAuto"
        Me.Text = "Auto"
        Me.Controls.SetChildIndex(Me.tabAuto, 0)
        Me.tabAuto.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.speZimaSilnice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.speZimaMesto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.speLetoSilnice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.speLetoMesto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabAuto As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents speLetoSilnice As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents lblLetoSilnice As System.Windows.Forms.Label
    Friend WithEvents speLetoMesto As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblLetomesto As System.Windows.Forms.Label
    Friend WithEvents lblPalivo As System.Windows.Forms.Label
    Public WithEvents cmbPalivo As System.Windows.Forms.ComboBox
    Friend WithEvents txtPopis As System.Windows.Forms.TextBox
    Friend WithEvents lblPopis As System.Windows.Forms.Label
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtSPZ As System.Windows.Forms.TextBox
    Friend WithEvents lblSPZ As System.Windows.Forms.Label
    Friend WithEvents speZimaSilnice As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblZimaSilnice As System.Windows.Forms.Label
    Friend WithEvents speZimaMesto As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblZimaMesto As System.Windows.Forms.Label
End Class
