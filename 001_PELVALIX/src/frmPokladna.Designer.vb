<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPokladna
    Inherits PELVALIX.frmBasicEdit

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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents cmbSloupec As System.Windows.Forms.ComboBox
    Public WithEvents txtPoznamky As System.Windows.Forms.TextBox
    Public WithEvents txtDatum As System.Windows.Forms.TextBox
    Public WithEvents bsData As System.Windows.Forms.BindingSource
    Public WithEvents lblZaObdobi As System.Windows.Forms.Label
    Public WithEvents lblStatus As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmbSloupec = New System.Windows.Forms.ComboBox
        Me.txtPoznamky = New System.Windows.Forms.TextBox
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtDatum = New System.Windows.Forms.TextBox
        Me.lblZaObdobi = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.cmbPokladna = New System.Windows.Forms.ComboBox
        Me.lblPokladna = New System.Windows.Forms.Label
        Me.cmbStravnik2 = New DevExpress.XtraEditors.SearchLookUpEdit
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.MesicRok1 = New PELVALIX.mesicRok
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbStravnik2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbSloupec
        '
        Me.cmbSloupec.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSloupec.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSloupec.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSloupec.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbSloupec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSloupec.Location = New System.Drawing.Point(115, 69)
        Me.cmbSloupec.Name = "cmbSloupec"
        Me.cmbSloupec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSloupec.Size = New System.Drawing.Size(251, 23)
        Me.cmbSloupec.TabIndex = 5
        '
        'txtPoznamky
        '
        Me.txtPoznamky.AcceptsReturn = True
        Me.txtPoznamky.BackColor = System.Drawing.SystemColors.Window
        Me.txtPoznamky.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPoznamky.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "POZNAMKA", True))
        Me.txtPoznamky.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPoznamky.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPoznamky.Location = New System.Drawing.Point(115, 155)
        Me.txtPoznamky.Multiline = True
        Me.txtPoznamky.Name = "txtPoznamky"
        Me.txtPoznamky.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPoznamky.Size = New System.Drawing.Size(251, 21)
        Me.txtPoznamky.TabIndex = 13
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.POKLADNA)
        '
        'txtDatum
        '
        Me.txtDatum.AcceptsReturn = True
        Me.txtDatum.BackColor = System.Drawing.SystemColors.Window
        Me.txtDatum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDatum.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "DATUM", True))
        Me.txtDatum.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDatum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDatum.Location = New System.Drawing.Point(115, 98)
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDatum.Size = New System.Drawing.Size(91, 23)
        Me.txtDatum.TabIndex = 7
        Me.txtDatum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblZaObdobi
        '
        Me.lblZaObdobi.AutoSize = True
        Me.lblZaObdobi.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblZaObdobi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZaObdobi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblZaObdobi.Location = New System.Drawing.Point(13, 41)
        Me.lblZaObdobi.Name = "lblZaObdobi"
        Me.lblZaObdobi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblZaObdobi.Size = New System.Drawing.Size(64, 15)
        Me.lblZaObdobi.TabIndex = 2
        Me.lblZaObdobi.Text = "Za období:"
        Me.lblZaObdobi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatus.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatus.Location = New System.Drawing.Point(13, 130)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatus.Size = New System.Drawing.Size(88, 15)
        Me.lblStatus.TabIndex = 10
        Me.lblStatus.Text = "Přijato/vydáno:"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(13, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(77, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Typ operace:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(13, 158)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(65, 15)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Poznámky:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(231, 101)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(46, 15)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Částka:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(13, 101)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(48, 15)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Datum:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "CASTKA", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "C2"))
        Me.TextBox1.Location = New System.Drawing.Point(283, 98)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(83, 23)
        Me.TextBox1.TabIndex = 9
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbPokladna
        '
        Me.cmbPokladna.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPokladna.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbPokladna.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPokladna.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbPokladna.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbPokladna.Location = New System.Drawing.Point(115, 6)
        Me.cmbPokladna.Name = "cmbPokladna"
        Me.cmbPokladna.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPokladna.Size = New System.Drawing.Size(251, 23)
        Me.cmbPokladna.TabIndex = 1
        '
        'lblPokladna
        '
        Me.lblPokladna.AutoSize = True
        Me.lblPokladna.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPokladna.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPokladna.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPokladna.Location = New System.Drawing.Point(13, 9)
        Me.lblPokladna.Name = "lblPokladna"
        Me.lblPokladna.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPokladna.Size = New System.Drawing.Size(60, 15)
        Me.lblPokladna.TabIndex = 0
        Me.lblPokladna.Text = "Pokladna:"
        Me.lblPokladna.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbStravnik2
        '
        Me.cmbStravnik2.EditValue = ""
        Me.cmbStravnik2.Location = New System.Drawing.Point(115, 127)
        Me.cmbStravnik2.Name = "cmbStravnik2"
        Me.cmbStravnik2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmbStravnik2.Properties.Appearance.Options.UseFont = True
        Me.cmbStravnik2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStravnik2.Properties.NullText = ""
        Me.cmbStravnik2.Properties.View = Me.GridView1
        Me.cmbStravnik2.Size = New System.Drawing.Size(251, 22)
        Me.cmbStravnik2.TabIndex = 11
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'MesicRok1
        '
        Me.MesicRok1.DataBindings.Add(New System.Windows.Forms.Binding("Datum", Me.bsData, "OBDOBI", True))
        Me.MesicRok1.Datum = New Date(1990, 1, 1, 0, 0, 0, 0)
        Me.MesicRok1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MesicRok1.Location = New System.Drawing.Point(115, 36)
        Me.MesicRok1.Margin = New System.Windows.Forms.Padding(4)
        Me.MesicRok1.Name = "MesicRok1"
        Me.MesicRok1.Size = New System.Drawing.Size(250, 26)
        Me.MesicRok1.TabIndex = 3
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(414, 211)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lblPokladna)
        Me.TabPage1.Controls.Add(Me.cmbStravnik2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.cmbPokladna)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.MesicRok1)
        Me.TabPage1.Controls.Add(Me.lblStatus)
        Me.TabPage1.Controls.Add(Me.cmbSloupec)
        Me.TabPage1.Controls.Add(Me.lblZaObdobi)
        Me.TabPage1.Controls.Add(Me.txtPoznamky)
        Me.TabPage1.Controls.Add(Me.txtDatum)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(406, 183)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Údaje"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'frmPokladna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(438, 272)
        Me.Controls.Add(Me.TabControl1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = My.Resources.Resources.pokladna
        Me.Location = New System.Drawing.Point(209, 397)
        Me.Name = "frmPokladna"
        Me.Text = "Pokladní kniha"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbStravnik2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MesicRok1 As PELVALIX.mesicRok
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Public WithEvents cmbPokladna As System.Windows.Forms.ComboBox
    Public WithEvents lblPokladna As System.Windows.Forms.Label
    Friend WithEvents cmbStravnik2 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
End Class
