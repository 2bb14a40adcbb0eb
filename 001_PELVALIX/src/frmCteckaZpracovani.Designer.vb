<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCteckaZpracovani
    Inherits System.Windows.Forms.Form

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
        Me.bsCteckaZpracovani = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnOk = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmbUkon = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtCisloCtecky = New System.Windows.Forms.TextBox()
        Me.lnkGPS1 = New System.Windows.Forms.LinkLabel()
        Me.lnkGPS2 = New System.Windows.Forms.LinkLabel()
        Me.btnCesta = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.bsCteckaZpracovani, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsCteckaZpracovani
        '
        Me.bsCteckaZpracovani.DataSource = GetType(Global.PELVALIX.CTECKAZPRACOVANI)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(7, 240)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(330, 29)
        Me.btnOk.TabIndex = 22
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCteckaZpracovani, "DATUMOD", True))
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(225, 34)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(112, 23)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCteckaZpracovani, "DATUMDO", True))
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(225, 61)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(112, 23)
        Me.TextBox2.TabIndex = 5
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCteckaZpracovani, "POCETRAW", True))
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(225, 157)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(53, 23)
        Me.TextBox3.TabIndex = 14
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCteckaZpracovani, "ROUNDING", True))
        Me.TextBox4.Enabled = False
        Me.TextBox4.Location = New System.Drawing.Point(225, 184)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(53, 23)
        Me.TextBox4.TabIndex = 17
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCteckaZpracovani, "POCET", True))
        Me.TextBox5.Enabled = False
        Me.TextBox5.Location = New System.Drawing.Point(225, 211)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(53, 23)
        Me.TextBox5.TabIndex = 20
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Započetí úkonu"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 15)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Dokončení úkonu"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 165)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 15)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Přesná hodnota"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 192)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 15)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Zaokrouhlení"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 219)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 15)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Účtovaná hodnota"
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCteckaZpracovani, "JEDNOTKAUKONU", True))
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(225, 88)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(112, 23)
        Me.TextBox6.TabIndex = 8
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 15)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Jednotka"
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCteckaZpracovani, "POCET_MINUT", True))
        Me.TextBox7.Enabled = False
        Me.TextBox7.Location = New System.Drawing.Point(284, 211)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(53, 23)
        Me.TextBox7.TabIndex = 21
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCteckaZpracovani, "ROUNDING_MINUT", True))
        Me.TextBox8.Enabled = False
        Me.TextBox8.Location = New System.Drawing.Point(284, 184)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(53, 23)
        Me.TextBox8.TabIndex = 18
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCteckaZpracovani, "POCETRAW_MINUT", True))
        Me.TextBox9.Enabled = False
        Me.TextBox9.Location = New System.Drawing.Point(284, 157)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(53, 23)
        Me.TextBox9.TabIndex = 15
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 15)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Úkon"
        '
        'cmbUkon
        '
        Me.cmbUkon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUkon.Enabled = False
        Me.cmbUkon.FormattingEnabled = True
        Me.cmbUkon.Location = New System.Drawing.Point(73, 6)
        Me.cmbUkon.Name = "cmbUkon"
        Me.cmbUkon.Size = New System.Drawing.Size(264, 23)
        Me.cmbUkon.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 123)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 15)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Čtečka"
        '
        'txtCisloCtecky
        '
        Me.txtCisloCtecky.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCteckaZpracovani, "CISLOCTECKY", True))
        Me.txtCisloCtecky.Enabled = False
        Me.txtCisloCtecky.Location = New System.Drawing.Point(225, 115)
        Me.txtCisloCtecky.Name = "txtCisloCtecky"
        Me.txtCisloCtecky.Size = New System.Drawing.Size(112, 23)
        Me.txtCisloCtecky.TabIndex = 12
        Me.txtCisloCtecky.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnkGPS1
        '
        Me.lnkGPS1.AutoSize = True
        Me.lnkGPS1.Location = New System.Drawing.Point(343, 37)
        Me.lnkGPS1.Name = "lnkGPS1"
        Me.lnkGPS1.Size = New System.Drawing.Size(42, 15)
        Me.lnkGPS1.TabIndex = 2
        Me.lnkGPS1.TabStop = True
        Me.lnkGPS1.Text = "(GPS1)"
        Me.lnkGPS1.Visible = False
        '
        'lnkGPS2
        '
        Me.lnkGPS2.AutoSize = True
        Me.lnkGPS2.Location = New System.Drawing.Point(343, 64)
        Me.lnkGPS2.Name = "lnkGPS2"
        Me.lnkGPS2.Size = New System.Drawing.Size(42, 15)
        Me.lnkGPS2.TabIndex = 6
        Me.lnkGPS2.TabStop = True
        Me.lnkGPS2.Text = "(GPS2)"
        Me.lnkGPS2.Visible = False
        '
        'btnCesta
        '
        Me.btnCesta.Appearance.Options.UseTextOptions = True
        Me.btnCesta.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnCesta.Image = Global.PELVALIX.My.Resources.Resources.map_icon
        Me.btnCesta.Location = New System.Drawing.Point(343, 88)
        Me.btnCesta.Name = "btnCesta"
        Me.btnCesta.Size = New System.Drawing.Size(163, 22)
        Me.btnCesta.TabIndex = 9
        Me.btnCesta.Text = "Denní cesta pracovníka"
        '
        'frmCteckaZpracovani
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(565, 281)
        Me.Controls.Add(Me.btnCesta)
        Me.Controls.Add(Me.lnkGPS2)
        Me.Controls.Add(Me.lnkGPS1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtCisloCtecky)
        Me.Controls.Add(Me.cmbUkon)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btnOk)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Name = "frmCteckaZpracovani"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Data ze čtečky"
        CType(Me.bsCteckaZpracovani, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents bsCteckaZpracovani As System.Windows.Forms.BindingSource
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents cmbUkon As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents txtCisloCtecky As TextBox
    Friend WithEvents lnkGPS1 As LinkLabel
    Friend WithEvents lnkGPS2 As LinkLabel
    Friend WithEvents btnCesta As DevExpress.XtraEditors.SimpleButton
End Class
