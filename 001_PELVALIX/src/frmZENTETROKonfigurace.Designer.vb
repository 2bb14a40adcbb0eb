<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZENTETROKonfigurace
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
        Me.bsZENTETRO = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblICO = New System.Windows.Forms.Label()
        Me.txtICO = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbSluzba = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnKraje = New System.Windows.Forms.Button()
        Me.adrAdresa = New PELVALIX.AdresaCivilista()
        Me.lblMesto = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBoxSidlo = New System.Windows.Forms.GroupBox()
        Me.panCudliky = New PELVALIX.OKCancelHelpPanel()
        CType(Me.bsZENTETRO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSidlo.SuspendLayout()
        Me.SuspendLayout()
        '
        'bsZENTETRO
        '
        Me.bsZENTETRO.DataSource = GetType(PELVALIX.ZENTETRO)
        '
        'lblICO
        '
        Me.lblICO.AutoSize = True
        Me.lblICO.Location = New System.Drawing.Point(12, 9)
        Me.lblICO.Name = "lblICO"
        Me.lblICO.Size = New System.Drawing.Size(30, 15)
        Me.lblICO.TabIndex = 0
        Me.lblICO.Text = "IČO:"
        '
        'txtICO
        '
        Me.txtICO.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsZENTETRO, "ICO", True))
        Me.txtICO.Location = New System.Drawing.Point(137, 6)
        Me.txtICO.Name = "txtICO"
        Me.txtICO.Size = New System.Drawing.Size(100, 23)
        Me.txtICO.TabIndex = 1
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsZENTETRO, "IDENTIFIKATORSLUZBY", True))
        Me.TextBox1.Location = New System.Drawing.Point(137, 33)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 23)
        Me.TextBox1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Identifikátor služby:"
        '
        'cmbSluzba
        '
        Me.cmbSluzba.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSluzba.FormattingEnabled = True
        Me.cmbSluzba.Location = New System.Drawing.Point(137, 61)
        Me.cmbSluzba.Name = "cmbSluzba"
        Me.cmbSluzba.Size = New System.Drawing.Size(270, 23)
        Me.cmbSluzba.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Druh sociální služby:"
        '
        'btnKraje
        '
        Me.btnKraje.Image = Global.PELVALIX.My.Resources.Resources.moznosti16x16
        Me.btnKraje.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKraje.Location = New System.Drawing.Point(291, 88)
        Me.btnKraje.Name = "btnKraje"
        Me.btnKraje.Size = New System.Drawing.Size(116, 28)
        Me.btnKraje.TabIndex = 6
        Me.btnKraje.Text = "Nastavit kraje"
        Me.btnKraje.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnKraje.UseVisualStyleBackColor = True
        '
        'adrAdresa
        '
        Me.adrAdresa.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.adrAdresa.Location = New System.Drawing.Point(78, 22)
        Me.adrAdresa.Name = "adrAdresa"
        Me.adrAdresa.Size = New System.Drawing.Size(336, 54)
        Me.adrAdresa.TabIndex = 2
        Me.adrAdresa.VALIDNI = Nothing
        '
        'lblMesto
        '
        Me.lblMesto.AutoSize = True
        Me.lblMesto.BackColor = System.Drawing.Color.Transparent
        Me.lblMesto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMesto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMesto.Location = New System.Drawing.Point(4, 56)
        Me.lblMesto.Name = "lblMesto"
        Me.lblMesto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMesto.Size = New System.Drawing.Size(70, 15)
        Me.lblMesto.TabIndex = 1
        Me.lblMesto.Text = "PSČ, město:"
        Me.lblMesto.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(4, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(36, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Ulice:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBoxSidlo
        '
        Me.GroupBoxSidlo.Controls.Add(Me.adrAdresa)
        Me.GroupBoxSidlo.Controls.Add(Me.Label4)
        Me.GroupBoxSidlo.Controls.Add(Me.lblMesto)
        Me.GroupBoxSidlo.Location = New System.Drawing.Point(12, 122)
        Me.GroupBoxSidlo.Name = "GroupBoxSidlo"
        Me.GroupBoxSidlo.Size = New System.Drawing.Size(420, 87)
        Me.GroupBoxSidlo.TabIndex = 7
        Me.GroupBoxSidlo.TabStop = False
        Me.GroupBoxSidlo.Text = "Sídlo"
        '
        'panCudliky
        '
        Me.panCudliky.BackColor = System.Drawing.SystemColors.Control
        Me.panCudliky.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panCudliky.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.panCudliky.Location = New System.Drawing.Point(0, 212)
        Me.panCudliky.Name = "panCudliky"
        Me.panCudliky.Size = New System.Drawing.Size(462, 37)
        Me.panCudliky.TabIndex = 8
        '
        'frmZENTETROKonfigurace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(462, 249)
        Me.Controls.Add(Me.panCudliky)
        Me.Controls.Add(Me.GroupBoxSidlo)
        Me.Controls.Add(Me.btnKraje)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbSluzba)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtICO)
        Me.Controls.Add(Me.lblICO)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Name = "frmZENTETROKonfigurace"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OK-Poskytovatel"
        CType(Me.bsZENTETRO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxSidlo.ResumeLayout(False)
        Me.GroupBoxSidlo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bsZENTETRO As System.Windows.Forms.BindingSource
    Friend WithEvents lblICO As System.Windows.Forms.Label
    Friend WithEvents txtICO As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbSluzba As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnKraje As System.Windows.Forms.Button
    Friend WithEvents adrAdresa As PELVALIX.AdresaCivilista
    Public WithEvents lblMesto As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxSidlo As System.Windows.Forms.GroupBox
    Friend WithEvents panCudliky As OKCancelHelpPanel
End Class
