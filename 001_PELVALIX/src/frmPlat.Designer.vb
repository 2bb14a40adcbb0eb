<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlat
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
        Me.components = New System.ComponentModel.Container
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.SpinEdit10 = New DevExpress.XtraEditors.SpinEdit
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label10 = New System.Windows.Forms.Label
        Me.SpinEdit11 = New DevExpress.XtraEditors.SpinEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.SpinEdit12 = New DevExpress.XtraEditors.SpinEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.SpinEdit13 = New DevExpress.XtraEditors.SpinEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.SpinEdit14 = New DevExpress.XtraEditors.SpinEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.SpinEdit15 = New DevExpress.XtraEditors.SpinEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.SpinEdit9 = New DevExpress.XtraEditors.SpinEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.SpinEdit8 = New DevExpress.XtraEditors.SpinEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.SpinEdit7 = New DevExpress.XtraEditors.SpinEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.SpinEdit6 = New DevExpress.XtraEditors.SpinEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.SpinEdit5 = New DevExpress.XtraEditors.SpinEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.SpinEdit4 = New DevExpress.XtraEditors.SpinEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.SpinEdit3 = New DevExpress.XtraEditors.SpinEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.SpinEdit2 = New DevExpress.XtraEditors.SpinEdit
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.SpinEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(422, 278)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SpinEdit10)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.SpinEdit11)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.SpinEdit12)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.SpinEdit13)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.SpinEdit14)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.SpinEdit15)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.SpinEdit9)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.SpinEdit8)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.SpinEdit7)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.SpinEdit6)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.SpinEdit5)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.SpinEdit4)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.SpinEdit3)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.SpinEdit2)
        Me.TabPage1.Controls.Add(Me.SpinEdit1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(414, 252)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Základní údaje"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'SpinEdit10
        '
        Me.SpinEdit10.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "TRIDA12", True))
        Me.SpinEdit10.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit10.Location = New System.Drawing.Point(275, 224)
        Me.SpinEdit10.Name = "SpinEdit10"
        Me.SpinEdit10.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.SpinEdit10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.SpinEdit10.Properties.DisplayFormat.FormatString = "C2"
        Me.SpinEdit10.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.SpinEdit10.Properties.Mask.EditMask = "C2"
        Me.SpinEdit10.Properties.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.SpinEdit10.Properties.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.SpinEdit10.Properties.NullText = "(žádná)"
        Me.SpinEdit10.Properties.NullValuePrompt = "(žádná)"
        Me.SpinEdit10.Properties.NullValuePromptShowForEmptyValue = True
        Me.SpinEdit10.Size = New System.Drawing.Size(105, 20)
        Me.SpinEdit10.TabIndex = 29
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.PLATY)
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(208, 227)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 13)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "Třída 12:"
        '
        'SpinEdit11
        '
        Me.SpinEdit11.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "TRIDA11", True))
        Me.SpinEdit11.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit11.Location = New System.Drawing.Point(275, 198)
        Me.SpinEdit11.Name = "SpinEdit11"
        Me.SpinEdit11.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.SpinEdit11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.SpinEdit11.Properties.DisplayFormat.FormatString = "C2"
        Me.SpinEdit11.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.SpinEdit11.Properties.Mask.EditMask = "C2"
        Me.SpinEdit11.Properties.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.SpinEdit11.Properties.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.SpinEdit11.Properties.NullText = "(žádná)"
        Me.SpinEdit11.Properties.NullValuePrompt = "(žádná)"
        Me.SpinEdit11.Properties.NullValuePromptShowForEmptyValue = True
        Me.SpinEdit11.Size = New System.Drawing.Size(105, 20)
        Me.SpinEdit11.TabIndex = 25
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(208, 201)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 13)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Třída 11:"
        '
        'SpinEdit12
        '
        Me.SpinEdit12.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "TRIDA10", True))
        Me.SpinEdit12.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit12.Location = New System.Drawing.Point(275, 172)
        Me.SpinEdit12.Name = "SpinEdit12"
        Me.SpinEdit12.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.SpinEdit12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.SpinEdit12.Properties.DisplayFormat.FormatString = "C2"
        Me.SpinEdit12.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.SpinEdit12.Properties.Mask.EditMask = "C2"
        Me.SpinEdit12.Properties.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.SpinEdit12.Properties.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.SpinEdit12.Properties.NullText = "(žádná)"
        Me.SpinEdit12.Properties.NullValuePrompt = "(žádná)"
        Me.SpinEdit12.Properties.NullValuePromptShowForEmptyValue = True
        Me.SpinEdit12.Size = New System.Drawing.Size(105, 20)
        Me.SpinEdit12.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(208, 175)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 13)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "Třída 10:"
        '
        'SpinEdit13
        '
        Me.SpinEdit13.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "TRIDA9", True))
        Me.SpinEdit13.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit13.Location = New System.Drawing.Point(275, 146)
        Me.SpinEdit13.Name = "SpinEdit13"
        Me.SpinEdit13.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.SpinEdit13.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.SpinEdit13.Properties.DisplayFormat.FormatString = "C2"
        Me.SpinEdit13.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.SpinEdit13.Properties.Mask.EditMask = "C2"
        Me.SpinEdit13.Properties.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.SpinEdit13.Properties.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.SpinEdit13.Properties.NullText = "(žádná)"
        Me.SpinEdit13.Properties.NullValuePrompt = "(žádná)"
        Me.SpinEdit13.Properties.NullValuePromptShowForEmptyValue = True
        Me.SpinEdit13.Size = New System.Drawing.Size(105, 20)
        Me.SpinEdit13.TabIndex = 17
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(208, 149)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 13)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "Třída 9:"
        '
        'SpinEdit14
        '
        Me.SpinEdit14.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "TRIDA8", True))
        Me.SpinEdit14.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit14.Location = New System.Drawing.Point(275, 120)
        Me.SpinEdit14.Name = "SpinEdit14"
        Me.SpinEdit14.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.SpinEdit14.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.SpinEdit14.Properties.DisplayFormat.FormatString = "C2"
        Me.SpinEdit14.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.SpinEdit14.Properties.Mask.EditMask = "C2"
        Me.SpinEdit14.Properties.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.SpinEdit14.Properties.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.SpinEdit14.Properties.NullText = "(žádná)"
        Me.SpinEdit14.Properties.NullValuePrompt = "(žádná)"
        Me.SpinEdit14.Properties.NullValuePromptShowForEmptyValue = True
        Me.SpinEdit14.Size = New System.Drawing.Size(105, 20)
        Me.SpinEdit14.TabIndex = 13
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(208, 123)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(46, 13)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "Třída 8:"
        '
        'SpinEdit15
        '
        Me.SpinEdit15.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "TRIDA7", True))
        Me.SpinEdit15.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit15.Location = New System.Drawing.Point(275, 94)
        Me.SpinEdit15.Name = "SpinEdit15"
        Me.SpinEdit15.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.SpinEdit15.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.SpinEdit15.Properties.DisplayFormat.FormatString = "C2"
        Me.SpinEdit15.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.SpinEdit15.Properties.Mask.EditMask = "C2"
        Me.SpinEdit15.Properties.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.SpinEdit15.Properties.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.SpinEdit15.Properties.NullText = "(žádná)"
        Me.SpinEdit15.Properties.NullValuePrompt = "(žádná)"
        Me.SpinEdit15.Properties.NullValuePromptShowForEmptyValue = True
        Me.SpinEdit15.Size = New System.Drawing.Size(105, 20)
        Me.SpinEdit15.TabIndex = 9
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(208, 97)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 13)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "Třída 7:"
        '
        'SpinEdit9
        '
        Me.SpinEdit9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "TRIDA6", True))
        Me.SpinEdit9.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit9.Location = New System.Drawing.Point(73, 224)
        Me.SpinEdit9.Name = "SpinEdit9"
        Me.SpinEdit9.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.SpinEdit9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.SpinEdit9.Properties.DisplayFormat.FormatString = "C2"
        Me.SpinEdit9.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.SpinEdit9.Properties.Mask.EditMask = "C2"
        Me.SpinEdit9.Properties.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.SpinEdit9.Properties.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.SpinEdit9.Properties.NullText = "(žádná)"
        Me.SpinEdit9.Properties.NullValuePrompt = "(žádná)"
        Me.SpinEdit9.Properties.NullValuePromptShowForEmptyValue = True
        Me.SpinEdit9.Size = New System.Drawing.Size(105, 20)
        Me.SpinEdit9.TabIndex = 27
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 227)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 13)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Třída 6:"
        '
        'SpinEdit8
        '
        Me.SpinEdit8.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "TRIDA5", True))
        Me.SpinEdit8.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit8.Location = New System.Drawing.Point(73, 198)
        Me.SpinEdit8.Name = "SpinEdit8"
        Me.SpinEdit8.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.SpinEdit8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.SpinEdit8.Properties.DisplayFormat.FormatString = "C2"
        Me.SpinEdit8.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.SpinEdit8.Properties.Mask.EditMask = "C2"
        Me.SpinEdit8.Properties.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.SpinEdit8.Properties.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.SpinEdit8.Properties.NullText = "(žádná)"
        Me.SpinEdit8.Properties.NullValuePrompt = "(žádná)"
        Me.SpinEdit8.Properties.NullValuePromptShowForEmptyValue = True
        Me.SpinEdit8.Size = New System.Drawing.Size(105, 20)
        Me.SpinEdit8.TabIndex = 23
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 201)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Třída 5:"
        '
        'SpinEdit7
        '
        Me.SpinEdit7.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "TRIDA4", True))
        Me.SpinEdit7.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit7.Location = New System.Drawing.Point(73, 172)
        Me.SpinEdit7.Name = "SpinEdit7"
        Me.SpinEdit7.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.SpinEdit7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.SpinEdit7.Properties.DisplayFormat.FormatString = "C2"
        Me.SpinEdit7.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.SpinEdit7.Properties.Mask.EditMask = "C2"
        Me.SpinEdit7.Properties.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.SpinEdit7.Properties.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.SpinEdit7.Properties.NullText = "(žádná)"
        Me.SpinEdit7.Properties.NullValuePrompt = "(žádná)"
        Me.SpinEdit7.Properties.NullValuePromptShowForEmptyValue = True
        Me.SpinEdit7.Size = New System.Drawing.Size(105, 20)
        Me.SpinEdit7.TabIndex = 19
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 175)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Třída 4:"
        '
        'SpinEdit6
        '
        Me.SpinEdit6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "TRIDA3", True))
        Me.SpinEdit6.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit6.Location = New System.Drawing.Point(73, 146)
        Me.SpinEdit6.Name = "SpinEdit6"
        Me.SpinEdit6.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.SpinEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.SpinEdit6.Properties.DisplayFormat.FormatString = "C2"
        Me.SpinEdit6.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.SpinEdit6.Properties.Mask.EditMask = "C2"
        Me.SpinEdit6.Properties.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.SpinEdit6.Properties.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.SpinEdit6.Properties.NullText = "(žádná)"
        Me.SpinEdit6.Properties.NullValuePrompt = "(žádná)"
        Me.SpinEdit6.Properties.NullValuePromptShowForEmptyValue = True
        Me.SpinEdit6.Size = New System.Drawing.Size(105, 20)
        Me.SpinEdit6.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 149)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Třída 3:"
        '
        'SpinEdit5
        '
        Me.SpinEdit5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "TRIDA2", True))
        Me.SpinEdit5.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit5.Location = New System.Drawing.Point(73, 120)
        Me.SpinEdit5.Name = "SpinEdit5"
        Me.SpinEdit5.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.SpinEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.SpinEdit5.Properties.DisplayFormat.FormatString = "C2"
        Me.SpinEdit5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.SpinEdit5.Properties.Mask.EditMask = "C2"
        Me.SpinEdit5.Properties.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.SpinEdit5.Properties.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.SpinEdit5.Properties.NullText = "(žádná)"
        Me.SpinEdit5.Properties.NullValuePrompt = "(žádná)"
        Me.SpinEdit5.Properties.NullValuePromptShowForEmptyValue = True
        Me.SpinEdit5.Size = New System.Drawing.Size(105, 20)
        Me.SpinEdit5.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Třída 2:"
        '
        'SpinEdit4
        '
        Me.SpinEdit4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "TRIDA1", True))
        Me.SpinEdit4.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit4.Location = New System.Drawing.Point(73, 94)
        Me.SpinEdit4.Name = "SpinEdit4"
        Me.SpinEdit4.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.SpinEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.SpinEdit4.Properties.DisplayFormat.FormatString = "C2"
        Me.SpinEdit4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.SpinEdit4.Properties.Mask.EditMask = "C2"
        Me.SpinEdit4.Properties.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.SpinEdit4.Properties.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.SpinEdit4.Properties.NullText = "(žádná)"
        Me.SpinEdit4.Properties.NullValuePrompt = "(žádná)"
        Me.SpinEdit4.Properties.NullValuePromptShowForEmptyValue = True
        Me.SpinEdit4.Size = New System.Drawing.Size(105, 20)
        Me.SpinEdit4.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Třída 1:"
        '
        'SpinEdit3
        '
        Me.SpinEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "STUPEN", True))
        Me.SpinEdit3.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit3.Location = New System.Drawing.Point(73, 68)
        Me.SpinEdit3.Name = "SpinEdit3"
        Me.SpinEdit3.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.SpinEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.SpinEdit3.Properties.Mask.EditMask = "N00"
        Me.SpinEdit3.Properties.MaxValue = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SpinEdit3.Properties.NullText = "(žádná)"
        Me.SpinEdit3.Properties.NullValuePrompt = "(žádná)"
        Me.SpinEdit3.Properties.NullValuePromptShowForEmptyValue = True
        Me.SpinEdit3.Size = New System.Drawing.Size(63, 20)
        Me.SpinEdit3.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Stupeň:"
        '
        'SpinEdit2
        '
        Me.SpinEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "PRAXEDO", True))
        Me.SpinEdit2.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit2.Location = New System.Drawing.Point(73, 42)
        Me.SpinEdit2.Name = "SpinEdit2"
        Me.SpinEdit2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.SpinEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.SpinEdit2.Properties.Mask.EditMask = "N00"
        Me.SpinEdit2.Properties.MaxValue = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SpinEdit2.Properties.NullText = "(žádná)"
        Me.SpinEdit2.Properties.NullValuePrompt = "(žádná)"
        Me.SpinEdit2.Properties.NullValuePromptShowForEmptyValue = True
        Me.SpinEdit2.Size = New System.Drawing.Size(63, 20)
        Me.SpinEdit2.TabIndex = 3
        '
        'SpinEdit1
        '
        Me.SpinEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "PRAXEOD", True))
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit1.Location = New System.Drawing.Point(73, 16)
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.SpinEdit1.Properties.Mask.EditMask = "N00"
        Me.SpinEdit1.Properties.MaxValue = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SpinEdit1.Properties.NullText = "(žádná)"
        Me.SpinEdit1.Properties.NullValuePrompt = "(žádná)"
        Me.SpinEdit1.Properties.NullValuePromptShowForEmptyValue = True
        Me.SpinEdit1.Size = New System.Drawing.Size(63, 20)
        Me.SpinEdit1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Praxe do:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Praxe od:"
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'frmPlat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(446, 333)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmPlat"
        Me.Text = "Plat pracovníků"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.SpinEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEdit3 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SpinEdit2 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEdit4 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SpinEdit10 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents SpinEdit11 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents SpinEdit12 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents SpinEdit13 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents SpinEdit14 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents SpinEdit15 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents SpinEdit9 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SpinEdit8 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents SpinEdit7 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SpinEdit6 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SpinEdit5 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
