<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmObedyPDetail
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
	Public WithEvents txtCenaobeda As System.Windows.Forms.TextBox
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Text3 As System.Windows.Forms.TextBox
	Public WithEvents txtDatum As System.Windows.Forms.TextBox
	Public WithEvents bsData As System.Windows.Forms.BindingSource
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents lblTrasa As System.Windows.Forms.Label
	Public WithEvents lblUkon As System.Windows.Forms.Label
	Public WithEvents lblPocet As System.Windows.Forms.Label
	Public WithEvents lblPoznamka As System.Windows.Forms.Label
	Public WithEvents lblDatum As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents cmbCisObeda As NullableCombo
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()

        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtCenaobeda = New System.Windows.Forms.TextBox()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Text3 = New System.Windows.Forms.TextBox()
        Me.txtDatum = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblTrasa = New System.Windows.Forms.Label()
        Me.lblUkon = New System.Windows.Forms.Label()
        Me.lblPocet = New System.Windows.Forms.Label()
        Me.lblPoznamka = New System.Windows.Forms.Label()
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.llblKalendar = New System.Windows.Forms.LinkLabel()
        Me.cmbCisObeda = New PELVALIX.NullableCombo()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.cmbTrasa2 = New PELVALIX.NullableImageComboBoxEdit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTrasa2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtCenaobeda
        '
        Me.txtCenaobeda.AcceptsReturn = True
        Me.txtCenaobeda.BackColor = System.Drawing.SystemColors.Window
        Me.txtCenaobeda.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCenaobeda.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "CENAOBEDA", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "C2"))
        Me.txtCenaobeda.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCenaobeda.Location = New System.Drawing.Point(89, 40)
        Me.txtCenaobeda.Name = "txtCenaobeda"
        Me.txtCenaobeda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCenaobeda.Size = New System.Drawing.Size(52, 23)
        Me.txtCenaobeda.TabIndex = 3
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.OBEDYP)
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "POCET", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "0.##"))
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(89, 69)
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(52, 23)
        Me.Text1.TabIndex = 7
        Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.SystemColors.Window
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "POZNAMKA", True))
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.Location = New System.Drawing.Point(89, 156)
        Me.Text3.Name = "Text3"
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3.Size = New System.Drawing.Size(213, 23)
        Me.Text3.TabIndex = 13
        '
        'txtDatum
        '
        Me.txtDatum.AcceptsReturn = True
        Me.txtDatum.BackColor = System.Drawing.SystemColors.Window
        Me.txtDatum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDatum.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "DATUM", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "d"))
        Me.txtDatum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDatum.Location = New System.Drawing.Point(226, 40)
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDatum.Size = New System.Drawing.Size(76, 23)
        Me.txtDatum.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(9, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(28, 15)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Typ:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(9, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(37, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Cena:"
        '
        'lblTrasa
        '
        Me.lblTrasa.AutoSize = True
        Me.lblTrasa.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTrasa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTrasa.Location = New System.Drawing.Point(9, 101)
        Me.lblTrasa.Name = "lblTrasa"
        Me.lblTrasa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTrasa.Size = New System.Drawing.Size(64, 15)
        Me.lblTrasa.TabIndex = 8
        Me.lblTrasa.Text = "Pracoviště:"
        '
        'lblUkon
        '
        Me.lblUkon.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblUkon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUkon.Location = New System.Drawing.Point(86, 13)
        Me.lblUkon.Name = "lblUkon"
        Me.lblUkon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUkon.Size = New System.Drawing.Size(178, 19)
        Me.lblUkon.TabIndex = 1
        Me.lblUkon.Text = "Dovážka oběda pro pracovníky"
        '
        'lblPocet
        '
        Me.lblPocet.AutoSize = True
        Me.lblPocet.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPocet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPocet.Location = New System.Drawing.Point(9, 72)
        Me.lblPocet.Name = "lblPocet"
        Me.lblPocet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPocet.Size = New System.Drawing.Size(40, 15)
        Me.lblPocet.TabIndex = 6
        Me.lblPocet.Text = "Počet:"
        '
        'lblPoznamka
        '
        Me.lblPoznamka.AutoSize = True
        Me.lblPoznamka.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPoznamka.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPoznamka.Location = New System.Drawing.Point(9, 159)
        Me.lblPoznamka.Name = "lblPoznamka"
        Me.lblPoznamka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPoznamka.Size = New System.Drawing.Size(65, 15)
        Me.lblPoznamka.TabIndex = 12
        Me.lblPoznamka.Text = "Poznámka:"
        '
        'lblDatum
        '
        Me.lblDatum.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDatum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDatum.Location = New System.Drawing.Point(175, 43)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDatum.Size = New System.Drawing.Size(50, 16)
        Me.lblDatum.TabIndex = 4
        Me.lblDatum.Text = "Datum:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(9, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(40, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Úkon:"
        '
        'llblKalendar
        '
        Me.llblKalendar.AutoSize = True
        Me.llblKalendar.Location = New System.Drawing.Point(86, 182)
        Me.llblKalendar.Name = "llblKalendar"
        Me.llblKalendar.Size = New System.Drawing.Size(172, 15)
        Me.llblKalendar.TabIndex = 14
        Me.llblKalendar.TabStop = True
        Me.llblKalendar.Text = "Zobrazit kalendář na celý měsíc"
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
        Me.cmbCisObeda.Location = New System.Drawing.Point(89, 127)
        Me.cmbCisObeda.Name = "cmbCisObeda"
        Me.cmbCisObeda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCisObeda.Size = New System.Drawing.Size(213, 23)
        Me.cmbCisObeda.TabIndex = 11
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(393, 235)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.cmbTrasa2)
        Me.TabPage1.Controls.Add(Me.lblUkon)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.llblKalendar)
        Me.TabPage1.Controls.Add(Me.lblDatum)
        Me.TabPage1.Controls.Add(Me.cmbCisObeda)
        Me.TabPage1.Controls.Add(Me.lblPoznamka)
        Me.TabPage1.Controls.Add(Me.txtCenaobeda)
        Me.TabPage1.Controls.Add(Me.lblPocet)
        Me.TabPage1.Controls.Add(Me.lblTrasa)
        Me.TabPage1.Controls.Add(Me.Text1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Text3)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.txtDatum)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(385, 207)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Údaje"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'cmbTrasa2
        '
        Me.cmbTrasa2.Location = New System.Drawing.Point(89, 98)
        Me.cmbTrasa2.Name = "cmbTrasa2"
        Me.cmbTrasa2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbTrasa2.Properties.Appearance.Options.UseFont = True
        Me.cmbTrasa2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTrasa2.Size = New System.Drawing.Size(213, 22)
        Me.cmbTrasa2.TabIndex = 9
        '
        'frmObedyPDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(417, 296)
        Me.Controls.Add(Me.TabControl1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = Global.PELVALIX.My.Resources.Resources.jidlo_ikona
        Me.Location = New System.Drawing.Point(523, 191)
        Me.Name = "frmObedyPDetail"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Detail oběda pracovníka"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTrasa2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents llblKalendar As System.Windows.Forms.LinkLabel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents cmbTrasa2 As PELVALIX.NullableImageComboBoxEdit
#End Region
End Class
