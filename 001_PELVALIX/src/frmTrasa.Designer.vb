<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTrasa
    Inherits frmBasicEdit
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
        Me.MdiParent = frmStart
        frmStart.Show()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub


    Public WithEvents Text2 As System.Windows.Forms.TextBox
    Public WithEvents chkVikendova As System.Windows.Forms.CheckBox
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents txtCislo As System.Windows.Forms.TextBox
    Public WithEvents bsData As System.Windows.Forms.BindingSource
    Public WithEvents txtNazev As System.Windows.Forms.TextBox
    Public WithEvents lblSkupina As System.Windows.Forms.Label
    Public WithEvents lblPoznamka As System.Windows.Forms.Label
    Public WithEvents lblZkratka As System.Windows.Forms.Label
    Public WithEvents lblNazev As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.bsData = New System.Windows.Forms.BindingSource(components)
        Me.chkVikendova = New System.Windows.Forms.CheckBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.txtCislo = New System.Windows.Forms.TextBox
        Me.txtNazev = New System.Windows.Forms.TextBox
        Me.lblSkupina = New System.Windows.Forms.Label
        Me.lblPoznamka = New System.Windows.Forms.Label
        Me.lblZkratka = New System.Windows.Forms.Label
        Me.lblNazev = New System.Windows.Forms.Label
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbBarva = New DevExpress.XtraEditors.ImageComboBoxEdit
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.cmbBarva.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.SystemColors.Window
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "SKUPINA", True))
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Location = New System.Drawing.Point(72, 38)
        Me.Text2.Name = "Text2"
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text2.Size = New System.Drawing.Size(102, 23)
        Me.Text2.TabIndex = 5
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.TRASY)
        '
        'chkVikendova
        '
        Me.chkVikendova.AutoSize = True
        Me.chkVikendova.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkVikendova.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkVikendova.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsData, "VIKENDOVA", True))
        Me.chkVikendova.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkVikendova.Location = New System.Drawing.Point(228, 40)
        Me.chkVikendova.Name = "chkVikendova"
        Me.chkVikendova.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkVikendova.Size = New System.Drawing.Size(81, 19)
        Me.chkVikendova.TabIndex = 6
        Me.chkVikendova.Text = "Víkendová"
        Me.chkVikendova.UseVisualStyleBackColor = True
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "POZNAMKA", True))
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(72, 64)
        Me.Text1.Multiline = True
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(237, 64)
        Me.Text1.TabIndex = 8
        '
        'txtCislo
        '
        Me.txtCislo.AcceptsReturn = True
        Me.txtCislo.BackColor = System.Drawing.SystemColors.Window
        Me.txtCislo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCislo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "ZKRATKA", True))
        Me.txtCislo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCislo.Location = New System.Drawing.Point(266, 12)
        Me.txtCislo.Name = "txtCislo"
        Me.txtCislo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCislo.Size = New System.Drawing.Size(43, 23)
        Me.txtCislo.TabIndex = 3
        '
        'txtNazev
        '
        Me.txtNazev.AcceptsReturn = True
        Me.txtNazev.BackColor = System.Drawing.SystemColors.Window
        Me.txtNazev.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNazev.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "NAZEV", True))
        Me.txtNazev.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNazev.Location = New System.Drawing.Point(72, 12)
        Me.txtNazev.Name = "txtNazev"
        Me.txtNazev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNazev.Size = New System.Drawing.Size(102, 23)
        Me.txtNazev.TabIndex = 1
        '
        'lblSkupina
        '
        Me.lblSkupina.AutoSize = True
        Me.lblSkupina.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSkupina.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSkupina.Location = New System.Drawing.Point(6, 41)
        Me.lblSkupina.Name = "lblSkupina"
        Me.lblSkupina.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSkupina.Size = New System.Drawing.Size(52, 15)
        Me.lblSkupina.TabIndex = 4
        Me.lblSkupina.Tag = "X"
        Me.lblSkupina.Text = "Skupina:"
        Me.lblSkupina.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPoznamka
        '
        Me.lblPoznamka.AutoSize = True
        Me.lblPoznamka.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPoznamka.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPoznamka.Location = New System.Drawing.Point(6, 78)
        Me.lblPoznamka.Name = "lblPoznamka"
        Me.lblPoznamka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPoznamka.Size = New System.Drawing.Size(65, 15)
        Me.lblPoznamka.TabIndex = 7
        Me.lblPoznamka.Tag = "X"
        Me.lblPoznamka.Text = "Poznámka:"
        Me.lblPoznamka.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblZkratka
        '
        Me.lblZkratka.AutoSize = True
        Me.lblZkratka.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblZkratka.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblZkratka.Location = New System.Drawing.Point(201, 15)
        Me.lblZkratka.Name = "lblZkratka"
        Me.lblZkratka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblZkratka.Size = New System.Drawing.Size(49, 15)
        Me.lblZkratka.TabIndex = 2
        Me.lblZkratka.Tag = "X"
        Me.lblZkratka.Text = "Zkratka:"
        Me.lblZkratka.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblNazev
        '
        Me.lblNazev.AutoSize = True
        Me.lblNazev.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNazev.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNazev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNazev.Location = New System.Drawing.Point(6, 15)
        Me.lblNazev.Name = "lblNazev"
        Me.lblNazev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNazev.Size = New System.Drawing.Size(45, 15)
        Me.lblNazev.TabIndex = 0
        Me.lblNazev.Tag = "X"
        Me.lblNazev.Text = "Název:"
        Me.lblNazev.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.TabControl1.Size = New System.Drawing.Size(384, 195)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.cmbBarva)
        Me.TabPage1.Controls.Add(Me.lblNazev)
        Me.TabPage1.Controls.Add(Me.Text2)
        Me.TabPage1.Controls.Add(Me.lblZkratka)
        Me.TabPage1.Controls.Add(Me.chkVikendova)
        Me.TabPage1.Controls.Add(Me.lblPoznamka)
        Me.TabPage1.Controls.Add(Me.Text1)
        Me.TabPage1.Controls.Add(Me.lblSkupina)
        Me.TabPage1.Controls.Add(Me.txtCislo)
        Me.TabPage1.Controls.Add(Me.txtNazev)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(376, 167)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Údaje"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 137)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 15)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Barva:"
        '
        'cmbBarva
        '
        Me.cmbBarva.Location = New System.Drawing.Point(72, 134)
        Me.cmbBarva.Name = "cmbBarva"
        Me.cmbBarva.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbBarva.Properties.Appearance.Options.UseFont = True
        Me.cmbBarva.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBarva.Size = New System.Drawing.Size(117, 22)
        Me.cmbBarva.TabIndex = 10
        '
        'frmTrasa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(408, 256)
        Me.Controls.Add(Me.TabControl1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = My.Resources.auto_ikona
        Me.Location = New System.Drawing.Point(132, 406)
        Me.Name = "frmTrasa"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = "Trasa"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.cmbBarva.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbBarva As DevExpress.XtraEditors.ImageComboBoxEdit
#End Region
End Class
