<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmStiznost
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
        Dim LABEL3 As System.Windows.Forms.Label
        Dim DATUMVYRIZENILabel As System.Windows.Forms.Label
        Dim DATUMSTIZNOSTILabel As System.Windows.Forms.Label
        Dim LABEL4 As System.Windows.Forms.Label
        Dim POPISVYRIZENILabel As System.Windows.Forms.Label
        Dim POPISSTIZNOSTILabel As System.Windows.Forms.Label
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.cmbStiznostVyrizuje = New DevExpress.XtraEditors.SearchLookUpEdit
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.cmbStiznostPrijal = New DevExpress.XtraEditors.SearchLookUpEdit
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.cmbTyp = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbOkrsek = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit
        Me.deZasobaDo = New DevExpress.XtraEditors.DateEdit
        Me.StiznostPrijalLabel = New System.Windows.Forms.Label
        Me.cmbObeznamen = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtPrijmeni = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.POPISVYRIZENITextBox = New System.Windows.Forms.TextBox
        Me.POPISSTIZNOSTITextBox = New System.Windows.Forms.TextBox
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        LABEL3 = New System.Windows.Forms.Label
        DATUMVYRIZENILabel = New System.Windows.Forms.Label
        DATUMSTIZNOSTILabel = New System.Windows.Forms.Label
        LABEL4 = New System.Windows.Forms.Label
        POPISVYRIZENILabel = New System.Windows.Forms.Label
        POPISSTIZNOSTILabel = New System.Windows.Forms.Label
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.cmbStiznostVyrizuje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbStiznostPrijal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deZasobaDo.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deZasobaDo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LABEL3
        '
        LABEL3.AutoSize = True
        LABEL3.Location = New System.Drawing.Point(7, 262)
        LABEL3.Name = "Label3"
        LABEL3.Size = New System.Drawing.Size(128, 15)
        LABEL3.TabIndex = 14
        LABEL3.Text = "Stěžovatel obeznámen:"
        '
        'DATUMVYRIZENILabel
        '
        DATUMVYRIZENILabel.AutoSize = True
        DATUMVYRIZENILabel.Location = New System.Drawing.Point(7, 231)
        DATUMVYRIZENILabel.Name = "DATUMVYRIZENILabel"
        DATUMVYRIZENILabel.Size = New System.Drawing.Size(89, 15)
        DATUMVYRIZENILabel.TabIndex = 12
        DATUMVYRIZENILabel.Text = "Datum vyřízení:"
        '
        'DATUMSTIZNOSTILabel
        '
        DATUMSTIZNOSTILabel.AutoSize = True
        DATUMSTIZNOSTILabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DATUMSTIZNOSTILabel.Location = New System.Drawing.Point(7, 46)
        DATUMSTIZNOSTILabel.Name = "DATUMSTIZNOSTILabel"
        DATUMSTIZNOSTILabel.Size = New System.Drawing.Size(97, 15)
        DATUMSTIZNOSTILabel.TabIndex = 2
        DATUMSTIZNOSTILabel.Text = "Datum stížnosti:"
        '
        'LABEL4
        '
        LABEL4.AutoSize = True
        LABEL4.Location = New System.Drawing.Point(8, 200)
        LABEL4.Name = "Label4"
        LABEL4.Size = New System.Drawing.Size(90, 15)
        LABEL4.TabIndex = 4
        LABEL4.Text = "Přijatá opatření:"
        '
        'POPISVYRIZENILabel
        '
        POPISVYRIZENILabel.AutoSize = True
        POPISVYRIZENILabel.Location = New System.Drawing.Point(8, 110)
        POPISVYRIZENILabel.Name = "POPISVYRIZENILabel"
        POPISVYRIZENILabel.Size = New System.Drawing.Size(82, 15)
        POPISVYRIZENILabel.TabIndex = 2
        POPISVYRIZENILabel.Text = "Popis vyřízení:"
        '
        'POPISSTIZNOSTILabel
        '
        POPISSTIZNOSTILabel.AutoSize = True
        POPISSTIZNOSTILabel.Location = New System.Drawing.Point(8, 10)
        POPISSTIZNOSTILabel.Name = "POPISSTIZNOSTILabel"
        POPISSTIZNOSTILabel.Size = New System.Drawing.Size(85, 15)
        POPISSTIZNOSTILabel.TabIndex = 0
        POPISSTIZNOSTILabel.Text = "Popis stížnosti:"
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(STIZNOST)
        '
        'TabControl
        '
        Me.TabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl.Controls.Add(Me.TabPage1)
        Me.TabControl.Controls.Add(Me.TabPage2)
        Me.TabControl.Location = New System.Drawing.Point(14, 14)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(612, 318)
        Me.TabControl.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.cmbStiznostVyrizuje)
        Me.TabPage1.Controls.Add(Me.cmbStiznostPrijal)
        Me.TabPage1.Controls.Add(Me.cmbTyp)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.cmbOkrsek)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.DateEdit1)
        Me.TabPage1.Controls.Add(Me.deZasobaDo)
        Me.TabPage1.Controls.Add(Me.StiznostPrijalLabel)
        Me.TabPage1.Controls.Add(Me.cmbObeznamen)
        Me.TabPage1.Controls.Add(LABEL3)
        Me.TabPage1.Controls.Add(DATUMVYRIZENILabel)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(DATUMSTIZNOSTILabel)
        Me.TabPage1.Controls.Add(Me.txtPrijmeni)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(604, 290)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Základní údaje"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'cmbStiznostVyrizuje
        '
        Me.cmbStiznostVyrizuje.EditValue = ""
        Me.cmbStiznostVyrizuje.Location = New System.Drawing.Point(152, 178)
        Me.cmbStiznostVyrizuje.Name = "cmbStiznostVyrizuje"
        Me.cmbStiznostVyrizuje.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbStiznostVyrizuje.Properties.Appearance.Options.UseFont = True
        Me.cmbStiznostVyrizuje.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStiznostVyrizuje.Properties.NullText = ""
        Me.cmbStiznostVyrizuje.Properties.View = Me.GridView1
        Me.cmbStiznostVyrizuje.Size = New System.Drawing.Size(341, 22)
        Me.cmbStiznostVyrizuje.TabIndex = 11
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'cmbStiznostPrijal
        '
        Me.cmbStiznostPrijal.EditValue = ""
        Me.cmbStiznostPrijal.Location = New System.Drawing.Point(152, 148)
        Me.cmbStiznostPrijal.Name = "cmbStiznostPrijal"
        Me.cmbStiznostPrijal.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbStiznostPrijal.Properties.Appearance.Options.UseFont = True
        Me.cmbStiznostPrijal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStiznostPrijal.Properties.NullText = ""
        Me.cmbStiznostPrijal.Properties.View = Me.SearchLookUpEdit1View
        Me.cmbStiznostPrijal.Size = New System.Drawing.Size(341, 22)
        Me.cmbStiznostPrijal.TabIndex = 9
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'cmbTyp
        '
        Me.cmbTyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTyp.FormattingEnabled = True
        Me.cmbTyp.Location = New System.Drawing.Point(152, 104)
        Me.cmbTyp.Name = "cmbTyp"
        Me.cmbTyp.Size = New System.Drawing.Size(136, 23)
        Me.cmbTyp.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(7, 107)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 15)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Typ:"
        '
        'cmbOkrsek
        '
        Me.cmbOkrsek.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOkrsek.FormattingEnabled = True
        Me.cmbOkrsek.Location = New System.Drawing.Point(152, 73)
        Me.cmbOkrsek.Name = "cmbOkrsek"
        Me.cmbOkrsek.Size = New System.Drawing.Size(238, 23)
        Me.cmbOkrsek.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 76)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 15)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Okrsek:"
        '
        'DateEdit1
        '
        Me.DateEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "DATUMVYRIZENI", True))
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(152, 227)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DateEdit1.Properties.Appearance.Options.UseFont = True
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.DateEdit1.Size = New System.Drawing.Size(136, 22)
        Me.DateEdit1.TabIndex = 13
        '
        'deZasobaDo
        '
        Me.deZasobaDo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "DATUMSTIZNOSTI", True))
        Me.deZasobaDo.EditValue = Nothing
        Me.deZasobaDo.Location = New System.Drawing.Point(152, 43)
        Me.deZasobaDo.Name = "deZasobaDo"
        Me.deZasobaDo.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deZasobaDo.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.deZasobaDo.Properties.Appearance.Options.UseFont = True
        Me.deZasobaDo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deZasobaDo.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.deZasobaDo.Size = New System.Drawing.Size(136, 22)
        Me.deZasobaDo.TabIndex = 3
        '
        'StiznostPrijalLabel
        '
        Me.StiznostPrijalLabel.AutoSize = True
        Me.StiznostPrijalLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.StiznostPrijalLabel.Location = New System.Drawing.Point(7, 151)
        Me.StiznostPrijalLabel.Name = "StiznostPrijalLabel"
        Me.StiznostPrijalLabel.Size = New System.Drawing.Size(80, 15)
        Me.StiznostPrijalLabel.TabIndex = 8
        Me.StiznostPrijalLabel.Text = "Stížnost přijal:"
        '
        'cmbObeznamen
        '
        Me.cmbObeznamen.FormattingEnabled = True
        Me.cmbObeznamen.Location = New System.Drawing.Point(152, 258)
        Me.cmbObeznamen.Name = "cmbObeznamen"
        Me.cmbObeznamen.Size = New System.Drawing.Size(238, 23)
        Me.cmbObeznamen.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 182)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 15)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Stížnost vyřizuje:"
        '
        'txtPrijmeni
        '
        Me.txtPrijmeni.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "STEZOVATEL", True))
        Me.txtPrijmeni.Location = New System.Drawing.Point(152, 12)
        Me.txtPrijmeni.Name = "txtPrijmeni"
        Me.txtPrijmeni.Size = New System.Drawing.Size(238, 23)
        Me.txtPrijmeni.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Stížnost podává:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(LABEL4)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(POPISVYRIZENILabel)
        Me.TabPage2.Controls.Add(Me.POPISVYRIZENITextBox)
        Me.TabPage2.Controls.Add(POPISSTIZNOSTILabel)
        Me.TabPage2.Controls.Add(Me.POPISSTIZNOSTITextBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(604, 290)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Texty"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "OPATRENI", True))
        Me.TextBox1.Location = New System.Drawing.Point(155, 196)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(441, 91)
        Me.TextBox1.TabIndex = 5
        '
        'POPISVYRIZENITextBox
        '
        Me.POPISVYRIZENITextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "POPISVYRIZENI", True))
        Me.POPISVYRIZENITextBox.Location = New System.Drawing.Point(155, 102)
        Me.POPISVYRIZENITextBox.Multiline = True
        Me.POPISVYRIZENITextBox.Name = "POPISVYRIZENITextBox"
        Me.POPISVYRIZENITextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.POPISVYRIZENITextBox.Size = New System.Drawing.Size(441, 91)
        Me.POPISVYRIZENITextBox.TabIndex = 3
        '
        'POPISSTIZNOSTITextBox
        '
        Me.POPISSTIZNOSTITextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "POPISSTIZNOSTI", True))
        Me.POPISSTIZNOSTITextBox.Location = New System.Drawing.Point(155, 7)
        Me.POPISSTIZNOSTITextBox.Multiline = True
        Me.POPISSTIZNOSTITextBox.Name = "POPISSTIZNOSTITextBox"
        Me.POPISSTIZNOSTITextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.POPISSTIZNOSTITextBox.Size = New System.Drawing.Size(441, 91)
        Me.POPISSTIZNOSTITextBox.TabIndex = 1
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'frmStiznost
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 385)
        Me.Controls.Add(Me.TabControl)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.stiznost
        Me.Name = "frmStiznost"
        Me.ShowInTaskbar = False
        Me.Text = "Stížnost"
        Me.Controls.SetChildIndex(Me.TabControl, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.cmbStiznostVyrizuje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbStiznostPrijal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deZasobaDo.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deZasobaDo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deZasobaDo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents StiznostPrijalLabel As System.Windows.Forms.Label
    Friend WithEvents cmbObeznamen As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPrijmeni As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents POPISVYRIZENITextBox As System.Windows.Forms.TextBox
    Friend WithEvents POPISSTIZNOSTITextBox As System.Windows.Forms.TextBox
    Friend WithEvents cmbOkrsek As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbTyp As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbStiznostPrijal As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cmbStiznostVyrizuje As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
End Class
