<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTestSobestacnost
    Inherits frmBasicEdit
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblKlient = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.tabADL = New System.Windows.Forms.TabPage()
        Me.XtraScrollableControlADL = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.tabIADL = New System.Windows.Forms.TabPage()
        Me.XtraScrollableControlIADL = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.txtText = New System.Windows.Forms.TextBox()
        Me.lblUcel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblTypTestu = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.nudBody = New System.Windows.Forms.NumericUpDown()
        Me.chkVlastniUzivatel = New DevExpress.XtraEditors.CheckEdit()
        Me.chkVyplnenimTestu = New DevExpress.XtraEditors.CheckEdit()
        Me.lblPocetBodu = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblHodnoceniText = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblOkrsek = New System.Windows.Forms.Label()
        Me.cmbKlient2 = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.eprError = New PELVALIX.ErrorProviderWithCount(Me.components)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.tabADL.SuspendLayout()
        Me.tabIADL.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.nudBody, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVlastniUzivatel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVyplnenimTestu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbKlient2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.TEST_KLIENT)
        '
        'lblKlient
        '
        Me.lblKlient.AutoSize = True
        Me.lblKlient.BackColor = System.Drawing.SystemColors.Control
        Me.lblKlient.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKlient.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKlient.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKlient.Location = New System.Drawing.Point(14, 10)
        Me.lblKlient.Name = "lblKlient"
        Me.lblKlient.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKlient.Size = New System.Drawing.Size(43, 15)
        Me.lblKlient.TabIndex = 0
        Me.lblKlient.Text = "Klient:"
        Me.lblKlient.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(14, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(48, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Datum:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'deDatum
        '
        Me.deDatum.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "DATUM", True))
        Me.deDatum.EditValue = Nothing
        Me.deDatum.Location = New System.Drawing.Point(115, 39)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deDatum.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.deDatum.Properties.Appearance.Options.UseFont = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Size = New System.Drawing.Size(117, 22)
        Me.deDatum.TabIndex = 3
        '
        'TabControl
        '
        Me.TabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl.Controls.Add(Me.tabADL)
        Me.TabControl.Controls.Add(Me.tabIADL)
        Me.TabControl.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.bsData, "VYPLNI_TEST_UZIVATEL", True))
        Me.TabControl.Location = New System.Drawing.Point(14, 217)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(847, 355)
        Me.TabControl.TabIndex = 14
        '
        'tabADL
        '
        Me.tabADL.Controls.Add(Me.XtraScrollableControlADL)
        Me.tabADL.Location = New System.Drawing.Point(4, 24)
        Me.tabADL.Name = "tabADL"
        Me.tabADL.Padding = New System.Windows.Forms.Padding(3)
        Me.tabADL.Size = New System.Drawing.Size(839, 327)
        Me.tabADL.TabIndex = 0
        Me.tabADL.Text = "ADL"
        Me.tabADL.ToolTipText = "Barthelův test základních všedních činností"
        Me.tabADL.UseVisualStyleBackColor = True
        '
        'XtraScrollableControlADL
        '
        Me.XtraScrollableControlADL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControlADL.Location = New System.Drawing.Point(3, 3)
        Me.XtraScrollableControlADL.Name = "XtraScrollableControlADL"
        Me.XtraScrollableControlADL.Size = New System.Drawing.Size(833, 321)
        Me.XtraScrollableControlADL.TabIndex = 0
        '
        'tabIADL
        '
        Me.tabIADL.Controls.Add(Me.XtraScrollableControlIADL)
        Me.tabIADL.Location = New System.Drawing.Point(4, 24)
        Me.tabIADL.Name = "tabIADL"
        Me.tabIADL.Padding = New System.Windows.Forms.Padding(3)
        Me.tabIADL.Size = New System.Drawing.Size(839, 327)
        Me.tabIADL.TabIndex = 1
        Me.tabIADL.Text = "IADL"
        Me.tabIADL.ToolTipText = "Test instrumentálních všedních činností"
        Me.tabIADL.UseVisualStyleBackColor = True
        '
        'XtraScrollableControlIADL
        '
        Me.XtraScrollableControlIADL.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.XtraScrollableControlIADL.Appearance.Options.UseBackColor = True
        Me.XtraScrollableControlIADL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControlIADL.Location = New System.Drawing.Point(3, 3)
        Me.XtraScrollableControlIADL.Name = "XtraScrollableControlIADL"
        Me.XtraScrollableControlIADL.Size = New System.Drawing.Size(833, 321)
        Me.XtraScrollableControlIADL.TabIndex = 0
        '
        'txtText
        '
        Me.txtText.AcceptsReturn = True
        Me.txtText.BackColor = System.Drawing.SystemColors.Window
        Me.txtText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtText.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "TEXT", True))
        Me.txtText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtText.Location = New System.Drawing.Point(117, 98)
        Me.txtText.MaxLength = 100
        Me.txtText.Name = "txtText"
        Me.txtText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtText.Size = New System.Drawing.Size(459, 23)
        Me.txtText.TabIndex = 9
        '
        'lblUcel
        '
        Me.lblUcel.AutoSize = True
        Me.lblUcel.BackColor = System.Drawing.SystemColors.Control
        Me.lblUcel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblUcel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUcel.Location = New System.Drawing.Point(14, 102)
        Me.lblUcel.Name = "lblUcel"
        Me.lblUcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUcel.Size = New System.Drawing.Size(65, 15)
        Me.lblUcel.TabIndex = 8
        Me.lblUcel.Text = "Poznámka:"
        Me.lblUcel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(14, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(61, 15)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Typ testu:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTypTestu
        '
        Me.lblTypTestu.AutoSize = True
        Me.lblTypTestu.BackColor = System.Drawing.SystemColors.Control
        Me.lblTypTestu.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTypTestu.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "TypTestu", True))
        Me.lblTypTestu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTypTestu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTypTestu.Location = New System.Drawing.Point(113, 72)
        Me.lblTypTestu.Name = "lblTypTestu"
        Me.lblTypTestu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTypTestu.Size = New System.Drawing.Size(16, 15)
        Me.lblTypTestu.TabIndex = 7
        Me.lblTypTestu.Text = "..."
        Me.lblTypTestu.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.nudBody)
        Me.GroupBox1.Controls.Add(Me.chkVlastniUzivatel)
        Me.GroupBox1.Controls.Add(Me.chkVyplnenimTestu)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 128)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(271, 82)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Způsob hodnocení soběstačnosti"
        '
        'nudBody
        '
        Me.nudBody.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.bsData, "BODY_UZIVATEL", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.nudBody.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.bsData, "VYPLNI_BODY_UZIVATEL", True))
        Me.nudBody.Location = New System.Drawing.Point(175, 50)
        Me.nudBody.Name = "nudBody"
        Me.nudBody.Size = New System.Drawing.Size(83, 23)
        Me.nudBody.TabIndex = 2
        '
        'chkVlastniUzivatel
        '
        Me.chkVlastniUzivatel.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "VYPLNI_BODY_UZIVATEL", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkVlastniUzivatel.Location = New System.Drawing.Point(7, 51)
        Me.chkVlastniUzivatel.Name = "chkVlastniUzivatel"
        Me.chkVlastniUzivatel.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.chkVlastniUzivatel.Properties.Appearance.Options.UseFont = True
        Me.chkVlastniUzivatel.Properties.Caption = "Vlastním určením bodů:"
        Me.chkVlastniUzivatel.Properties.CheckStyle = CType((-1), DevExpress.XtraEditors.Controls.CheckStyles)
        Me.chkVlastniUzivatel.Properties.RadioGroupIndex = 1
        Me.chkVlastniUzivatel.Size = New System.Drawing.Size(161, 20)
        Me.chkVlastniUzivatel.TabIndex = 1
        Me.chkVlastniUzivatel.TabStop = False
        '
        'chkVyplnenimTestu
        '
        Me.chkVyplnenimTestu.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "VYPLNI_TEST_UZIVATEL", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkVyplnenimTestu.Location = New System.Drawing.Point(7, 22)
        Me.chkVyplnenimTestu.Name = "chkVyplnenimTestu"
        Me.chkVyplnenimTestu.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.chkVyplnenimTestu.Properties.Appearance.Options.UseFont = True
        Me.chkVyplnenimTestu.Properties.Caption = "Vyplněním testu"
        Me.chkVyplnenimTestu.Properties.CheckStyle = CType((-1), DevExpress.XtraEditors.Controls.CheckStyles)
        Me.chkVyplnenimTestu.Properties.RadioGroupIndex = 1
        Me.chkVyplnenimTestu.Size = New System.Drawing.Size(162, 20)
        Me.chkVyplnenimTestu.TabIndex = 0
        Me.chkVyplnenimTestu.TabStop = False
        '
        'lblPocetBodu
        '
        Me.lblPocetBodu.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "PocetBodu", True))
        Me.lblPocetBodu.Font = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPocetBodu.Location = New System.Drawing.Point(483, 147)
        Me.lblPocetBodu.Name = "lblPocetBodu"
        Me.lblPocetBodu.Size = New System.Drawing.Size(93, 63)
        Me.lblPocetBodu.TabIndex = 12
        Me.lblPocetBodu.Text = "100"
        Me.lblPocetBodu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(483, 126)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(93, 15)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Počet bodů:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblHodnoceniText
        '
        Me.lblHodnoceniText.BackColor = System.Drawing.SystemColors.Control
        Me.lblHodnoceniText.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHodnoceniText.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "HodnoceniText", True))
        Me.lblHodnoceniText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblHodnoceniText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHodnoceniText.Location = New System.Drawing.Point(411, 210)
        Me.lblHodnoceniText.Name = "lblHodnoceniText"
        Me.lblHodnoceniText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHodnoceniText.Size = New System.Drawing.Size(239, 28)
        Me.lblHodnoceniText.TabIndex = 13
        Me.lblHodnoceniText.Text = "....."
        Me.lblHodnoceniText.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(338, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(50, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Okrsek:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblOkrsek
        '
        Me.lblOkrsek.AutoSize = True
        Me.lblOkrsek.BackColor = System.Drawing.SystemColors.Control
        Me.lblOkrsek.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOkrsek.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "OKRSEK_NAZEV", True))
        Me.lblOkrsek.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOkrsek.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOkrsek.Location = New System.Drawing.Point(404, 42)
        Me.lblOkrsek.Name = "lblOkrsek"
        Me.lblOkrsek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOkrsek.Size = New System.Drawing.Size(16, 15)
        Me.lblOkrsek.TabIndex = 5
        Me.lblOkrsek.Text = "..."
        Me.lblOkrsek.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbKlient2
        '
        Me.cmbKlient2.EditValue = ""
        Me.cmbKlient2.Location = New System.Drawing.Point(115, 7)
        Me.cmbKlient2.Name = "cmbKlient2"
        Me.cmbKlient2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmbKlient2.Properties.Appearance.Options.UseFont = True
        Me.cmbKlient2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbKlient2.Properties.NullText = ""
        Me.cmbKlient2.Properties.View = Me.SearchLookUpEdit1View
        Me.cmbKlient2.Size = New System.Drawing.Size(460, 22)
        Me.cmbKlient2.TabIndex = 1
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'frmTestSobestacnost
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(875, 625)
        Me.Controls.Add(Me.cmbKlient2)
        Me.Controls.Add(Me.lblOkrsek)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblHodnoceniText)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblPocetBodu)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblTypTestu)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtText)
        Me.Controls.Add(Me.lblUcel)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.deDatum)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblKlient)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.checklist_ikona
        Me.Name = "frmTestSobestacnost"
        Me.ShowInTaskbar = False
        Me.Text = "Test soběstačnosti"
        Me.Controls.SetChildIndex(Me.lblKlient, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.deDatum, 0)
        Me.Controls.SetChildIndex(Me.TabControl, 0)
        Me.Controls.SetChildIndex(Me.lblUcel, 0)
        Me.Controls.SetChildIndex(Me.txtText, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.lblTypTestu, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.lblPocetBodu, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.lblHodnoceniText, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.lblOkrsek, 0)
        Me.Controls.SetChildIndex(Me.cmbKlient2, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.tabADL.ResumeLayout(False)
        Me.tabIADL.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.nudBody, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVlastniUzivatel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVyplnenimTestu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbKlient2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
    Public WithEvents bsData As System.Windows.Forms.BindingSource
    Public WithEvents lblKlient As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents tabADL As System.Windows.Forms.TabPage
    Friend WithEvents tabIADL As System.Windows.Forms.TabPage
    Friend WithEvents eprError As PELVALIX.ErrorProviderWithCount
    Public WithEvents txtText As System.Windows.Forms.TextBox
    Public WithEvents lblUcel As System.Windows.Forms.Label
    Friend WithEvents XtraScrollableControlADL As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents XtraScrollableControlIADL As DevExpress.XtraEditors.XtraScrollableControl
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents lblTypTestu As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkVlastniUzivatel As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkVyplnenimTestu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents nudBody As System.Windows.Forms.NumericUpDown
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblPocetBodu As System.Windows.Forms.Label
    Public WithEvents lblHodnoceniText As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents lblOkrsek As System.Windows.Forms.Label
    Friend WithEvents cmbKlient2 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
End Class
