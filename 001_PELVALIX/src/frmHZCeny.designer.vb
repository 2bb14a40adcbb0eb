<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHZCeny
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		IsInitializing = True
        'This call is required by the Windows Form Designer.
        InitializeComponent()
		IsInitializing = False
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
	'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents chkDoBudoucich As System.Windows.Forms.CheckBox
    Public WithEvents txtDatumDo As System.Windows.Forms.TextBox
    Public WithEvents txtDatumOd As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents fraDatumy As System.Windows.Forms.Panel
    Public WithEvents chkDoKaret As System.Windows.Forms.CheckBox
    Public WithEvents txtNovaCena As System.Windows.Forms.TextBox
    Public WithEvents txtPuvodniCena As System.Windows.Forms.TextBox
    Public WithEvents chkDoPece As System.Windows.Forms.CheckBox
    Public WithEvents chkDoRozhodnuti As System.Windows.Forms.CheckBox
    Public WithEvents chkDoCeniku As System.Windows.Forms.CheckBox
    Public WithEvents cmdOk As System.Windows.Forms.Button
    Public WithEvents cmbUkon As System.Windows.Forms.ComboBox
    Public WithEvents cmbZmenaCeho As System.Windows.Forms.ComboBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkDoBudoucich = New System.Windows.Forms.CheckBox
        Me.fraDatumy = New System.Windows.Forms.Panel
        Me.txtDatumDo = New System.Windows.Forms.TextBox
        Me.txtDatumOd = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.chkDoKaret = New System.Windows.Forms.CheckBox
        Me.txtNovaCena = New System.Windows.Forms.TextBox
        Me.txtPuvodniCena = New System.Windows.Forms.TextBox
        Me.chkDoPece = New System.Windows.Forms.CheckBox
        Me.chkDoRozhodnuti = New System.Windows.Forms.CheckBox
        Me.chkDoCeniku = New System.Windows.Forms.CheckBox
        Me.cmdOk = New System.Windows.Forms.Button
        Me.cmbUkon = New System.Windows.Forms.ComboBox
        Me.cmbZmenaCeho = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.bsMenenyUkon = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraDatumy.SuspendLayout()
        CType(Me.bsMenenyUkon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkDoBudoucich
        '
        Me.chkDoBudoucich.AutoSize = True
        Me.chkDoBudoucich.BackColor = System.Drawing.SystemColors.Control
        Me.chkDoBudoucich.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDoBudoucich.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chkDoBudoucich.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDoBudoucich.Location = New System.Drawing.Point(12, 129)
        Me.chkDoBudoucich.Name = "chkDoBudoucich"
        Me.chkDoBudoucich.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDoBudoucich.Size = New System.Drawing.Size(228, 19)
        Me.chkDoBudoucich.TabIndex = 9
        Me.chkDoBudoucich.Text = "Přepsat na připravovaných Smlouvách"
        Me.chkDoBudoucich.UseVisualStyleBackColor = True
        Me.chkDoBudoucich.Visible = False
        '
        'fraDatumy
        '
        Me.fraDatumy.BackColor = System.Drawing.SystemColors.Control
        Me.fraDatumy.Controls.Add(Me.txtDatumDo)
        Me.fraDatumy.Controls.Add(Me.txtDatumOd)
        Me.fraDatumy.Controls.Add(Me.Label6)
        Me.fraDatumy.Controls.Add(Me.Label5)
        Me.fraDatumy.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraDatumy.Enabled = False
        Me.fraDatumy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDatumy.Location = New System.Drawing.Point(12, 207)
        Me.fraDatumy.Name = "fraDatumy"
        Me.fraDatumy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDatumy.Size = New System.Drawing.Size(349, 34)
        Me.fraDatumy.TabIndex = 12
        '
        'txtDatumDo
        '
        Me.txtDatumDo.AcceptsReturn = True
        Me.txtDatumDo.BackColor = System.Drawing.SystemColors.Window
        Me.txtDatumDo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDatumDo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDatumDo.Location = New System.Drawing.Point(254, 6)
        Me.txtDatumDo.Name = "txtDatumDo"
        Me.txtDatumDo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDatumDo.Size = New System.Drawing.Size(84, 23)
        Me.txtDatumDo.TabIndex = 3
        Me.txtDatumDo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDatumOd
        '
        Me.txtDatumOd.AcceptsReturn = True
        Me.txtDatumOd.BackColor = System.Drawing.SystemColors.Window
        Me.txtDatumOd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDatumOd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDatumOd.Location = New System.Drawing.Point(92, 6)
        Me.txtDatumOd.Name = "txtDatumOd"
        Me.txtDatumOd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDatumOd.Size = New System.Drawing.Size(84, 23)
        Me.txtDatumOd.TabIndex = 1
        Me.txtDatumOd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(199, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(51, 15)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Do data:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(8, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(52, 15)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Od data:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chkDoKaret
        '
        Me.chkDoKaret.AutoSize = True
        Me.chkDoKaret.BackColor = System.Drawing.SystemColors.Control
        Me.chkDoKaret.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDoKaret.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chkDoKaret.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDoKaret.Location = New System.Drawing.Point(12, 256)
        Me.chkDoKaret.Name = "chkDoKaret"
        Me.chkDoKaret.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDoKaret.Size = New System.Drawing.Size(155, 19)
        Me.chkDoKaret.TabIndex = 13
        Me.chkDoKaret.Text = "Přepsat v kartách klientů"
        Me.chkDoKaret.UseVisualStyleBackColor = True
        Me.chkDoKaret.Visible = False
        '
        'txtNovaCena
        '
        Me.txtNovaCena.AcceptsReturn = True
        Me.txtNovaCena.BackColor = System.Drawing.SystemColors.Window
        Me.txtNovaCena.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNovaCena.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNovaCena.Location = New System.Drawing.Point(289, 72)
        Me.txtNovaCena.Name = "txtNovaCena"
        Me.txtNovaCena.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNovaCena.Size = New System.Drawing.Size(61, 23)
        Me.txtNovaCena.TabIndex = 7
        Me.txtNovaCena.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPuvodniCena
        '
        Me.txtPuvodniCena.AcceptsReturn = True
        Me.txtPuvodniCena.BackColor = System.Drawing.SystemColors.Window
        Me.txtPuvodniCena.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPuvodniCena.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPuvodniCena.Location = New System.Drawing.Point(104, 72)
        Me.txtPuvodniCena.Name = "txtPuvodniCena"
        Me.txtPuvodniCena.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPuvodniCena.Size = New System.Drawing.Size(61, 23)
        Me.txtPuvodniCena.TabIndex = 5
        Me.txtPuvodniCena.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkDoPece
        '
        Me.chkDoPece.AutoSize = True
        Me.chkDoPece.BackColor = System.Drawing.SystemColors.Control
        Me.chkDoPece.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDoPece.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chkDoPece.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDoPece.Location = New System.Drawing.Point(12, 180)
        Me.chkDoPece.Name = "chkDoPece"
        Me.chkDoPece.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDoPece.Size = New System.Drawing.Size(158, 19)
        Me.chkDoPece.TabIndex = 11
        Me.chkDoPece.Text = "Přepsat v provedené péči"
        Me.chkDoPece.UseVisualStyleBackColor = True
        '
        'chkDoRozhodnuti
        '
        Me.chkDoRozhodnuti.AutoSize = True
        Me.chkDoRozhodnuti.BackColor = System.Drawing.SystemColors.Control
        Me.chkDoRozhodnuti.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDoRozhodnuti.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chkDoRozhodnuti.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDoRozhodnuti.Location = New System.Drawing.Point(12, 156)
        Me.chkDoRozhodnuti.Name = "chkDoRozhodnuti"
        Me.chkDoRozhodnuti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDoRozhodnuti.Size = New System.Drawing.Size(192, 19)
        Me.chkDoRozhodnuti.TabIndex = 10
        Me.chkDoRozhodnuti.Text = "Přepsat na platných Smlouvách"
        Me.chkDoRozhodnuti.UseVisualStyleBackColor = True
        '
        'chkDoCeniku
        '
        Me.chkDoCeniku.AutoSize = True
        Me.chkDoCeniku.BackColor = System.Drawing.SystemColors.Control
        Me.chkDoCeniku.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDoCeniku.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chkDoCeniku.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDoCeniku.Location = New System.Drawing.Point(12, 102)
        Me.chkDoCeniku.Name = "chkDoCeniku"
        Me.chkDoCeniku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDoCeniku.Size = New System.Drawing.Size(262, 19)
        Me.chkDoCeniku.TabIndex = 8
        Me.chkDoCeniku.Text = "Zapsat jako výchozí cenu do seznamu úkonů"
        Me.chkDoCeniku.UseVisualStyleBackColor = True
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Location = New System.Drawing.Point(257, 274)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(90, 28)
        Me.cmdOk.TabIndex = 14
        Me.cmdOk.Text = "Změnit..."
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'cmbUkon
        '
        Me.cmbUkon.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUkon.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbUkon.BackColor = System.Drawing.SystemColors.Window
        Me.cmbUkon.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbUkon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUkon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbUkon.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbUkon.Location = New System.Drawing.Point(104, 42)
        Me.cmbUkon.Name = "cmbUkon"
        Me.cmbUkon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbUkon.Size = New System.Drawing.Size(246, 23)
        Me.cmbUkon.TabIndex = 3
        '
        'cmbZmenaCeho
        '
        Me.cmbZmenaCeho.BackColor = System.Drawing.SystemColors.Window
        Me.cmbZmenaCeho.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbZmenaCeho.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbZmenaCeho.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbZmenaCeho.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbZmenaCeho.Items.AddRange(New Object() {"Úkonu", "Oběda (stravné)"})
        Me.cmbZmenaCeho.Location = New System.Drawing.Point(104, 12)
        Me.cmbZmenaCeho.Name = "cmbZmenaCeho"
        Me.cmbZmenaCeho.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbZmenaCeho.Size = New System.Drawing.Size(246, 23)
        Me.cmbZmenaCeho.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(211, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(62, 15)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Po změně:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(9, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(80, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Před změnou:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(9, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(58, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Pro úkon:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(9, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(75, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Změna ceny:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'bsMenenyUkon
        '
        Me.bsMenenyUkon.AllowNew = True
        Me.bsMenenyUkon.DataSource = GetType(frmHZCeny.MenenyUkon)
        '
        'frmHZCeny
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(362, 316)
        Me.Controls.Add(Me.chkDoBudoucich)
        Me.Controls.Add(Me.fraDatumy)
        Me.Controls.Add(Me.chkDoKaret)
        Me.Controls.Add(Me.txtNovaCena)
        Me.Controls.Add(Me.txtPuvodniCena)
        Me.Controls.Add(Me.chkDoPece)
        Me.Controls.Add(Me.chkDoRozhodnuti)
        Me.Controls.Add(Me.chkDoCeniku)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.cmbUkon)
        Me.Controls.Add(Me.cmbZmenaCeho)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = Global.PELVALIX.My.Resources.Resources.hromadnazmena_ikona
        Me.Location = New System.Drawing.Point(409, 234)
        Me.Name = "frmHZCeny"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Hromadná změna ceny"
        Me.fraDatumy.ResumeLayout(False)
        Me.fraDatumy.PerformLayout()
        CType(Me.bsMenenyUkon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

	End Sub
    Friend WithEvents bsMenenyUkon As System.Windows.Forms.BindingSource
#End Region
End Class
