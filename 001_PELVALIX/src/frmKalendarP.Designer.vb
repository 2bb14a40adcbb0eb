<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKalendarP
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgwObedy = New PELVALIX.clsBetterGridView()
        Me.DATUM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRIHLASIT = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.POCET = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CENAOBEDA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnOk = New System.Windows.Forms.Button()
        Me.panCoZmenit = New System.Windows.Forms.Panel()
        Me.btnDoIt = New System.Windows.Forms.Button()
        Me.lblHromadnaZmena = New System.Windows.Forms.Label()
        Me.cmbAkce = New System.Windows.Forms.ComboBox()
        Me.btnTisk = New System.Windows.Forms.Button()
        Me.lblSouctyPocet = New System.Windows.Forms.Label()
        Me.lblSouctyCena = New System.Windows.Forms.Label()
        Me.lblSouctyStravne = New System.Windows.Forms.Label()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtViceRadku = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnVicenasobne = New System.Windows.Forms.Button()
        CType(Me.dgwObedy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgwObedy
        '
        Me.dgwObedy.AllowUserToAddRows = False
        Me.dgwObedy.AllowUserToDeleteRows = False
        Me.dgwObedy.AllowUserToResizeColumns = False
        Me.dgwObedy.AllowUserToResizeRows = False
        Me.dgwObedy.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgwObedy.AutoGenerateColumns = False
        Me.dgwObedy.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgwObedy.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DATUM, Me.PRIHLASIT, Me.POCET, Me.CENAOBEDA})
        Me.dgwObedy.DataSource = Me.bsData
        Me.dgwObedy.Location = New System.Drawing.Point(12, 12)
        Me.dgwObedy.Name = "dgwObedy"
        Me.dgwObedy.ShowEditingIcon = False
        Me.dgwObedy.Size = New System.Drawing.Size(267, 342)
        Me.dgwObedy.TabIndex = 0
        '
        'DATUM
        '
        Me.DATUM.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DATUM.DataPropertyName = "DATUM"
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DATUM.DefaultCellStyle = DataGridViewCellStyle1
        Me.DATUM.HeaderText = "Datum"
        Me.DATUM.Name = "DATUM"
        Me.DATUM.ReadOnly = True
        Me.DATUM.Width = 68
        '
        'PRIHLASIT
        '
        Me.PRIHLASIT.DataPropertyName = "OBEDPRIHLASEN"
        Me.PRIHLASIT.FalseValue = "false"
        Me.PRIHLASIT.HeaderText = ""
        Me.PRIHLASIT.MinimumWidth = 30
        Me.PRIHLASIT.Name = "PRIHLASIT"
        Me.PRIHLASIT.TrueValue = "true"
        Me.PRIHLASIT.Width = 30
        '
        'POCET
        '
        Me.POCET.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.POCET.DataPropertyName = "POCET"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "0.##"
        Me.POCET.DefaultCellStyle = DataGridViewCellStyle2
        Me.POCET.HeaderText = "Počet"
        Me.POCET.Name = "POCET"
        Me.POCET.Width = 62
        '
        'CENAOBEDA
        '
        Me.CENAOBEDA.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CENAOBEDA.DataPropertyName = "CENAOBEDA"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "C2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.CENAOBEDA.DefaultCellStyle = DataGridViewCellStyle3
        Me.CENAOBEDA.HeaderText = "Stravné"
        Me.CENAOBEDA.Name = "CENAOBEDA"
        Me.CENAOBEDA.Width = 71
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.OBEDYP)
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Location = New System.Drawing.Point(288, 327)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(132, 27)
        Me.btnOk.TabIndex = 11
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'panCoZmenit
        '
        Me.panCoZmenit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panCoZmenit.Location = New System.Drawing.Point(288, 55)
        Me.panCoZmenit.Name = "panCoZmenit"
        Me.panCoZmenit.Size = New System.Drawing.Size(131, 28)
        Me.panCoZmenit.TabIndex = 3
        '
        'btnDoIt
        '
        Me.btnDoIt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDoIt.Location = New System.Drawing.Point(288, 89)
        Me.btnDoIt.Name = "btnDoIt"
        Me.btnDoIt.Size = New System.Drawing.Size(132, 28)
        Me.btnDoIt.TabIndex = 4
        Me.btnDoIt.Text = "Změnit!"
        Me.btnDoIt.UseVisualStyleBackColor = True
        '
        'lblHromadnaZmena
        '
        Me.lblHromadnaZmena.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHromadnaZmena.AutoSize = True
        Me.lblHromadnaZmena.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblHromadnaZmena.Location = New System.Drawing.Point(285, 12)
        Me.lblHromadnaZmena.Name = "lblHromadnaZmena"
        Me.lblHromadnaZmena.Size = New System.Drawing.Size(110, 13)
        Me.lblHromadnaZmena.TabIndex = 1
        Me.lblHromadnaZmena.Text = "Hromadná změna:"
        '
        'cmbAkce
        '
        Me.cmbAkce.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAkce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAkce.FormattingEnabled = True
        Me.cmbAkce.Items.AddRange(New Object() {"Přihlásit všední dny", "Přihlásit so+ne+svátky", "Přihlásit všechno", "Odhlásit všední dny", "Odhlásit so+ne+svátky", "Odhlásit všechno", "Trasy", "Čísla oběda", "Počtu", "Stravného"})
        Me.cmbAkce.Location = New System.Drawing.Point(287, 28)
        Me.cmbAkce.Name = "cmbAkce"
        Me.cmbAkce.Size = New System.Drawing.Size(132, 23)
        Me.cmbAkce.TabIndex = 2
        '
        'btnTisk
        '
        Me.btnTisk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTisk.Image = My.Resources.Resources.tisk16x16
        Me.btnTisk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTisk.Location = New System.Drawing.Point(289, 293)
        Me.btnTisk.Name = "btnTisk"
        Me.btnTisk.Size = New System.Drawing.Size(131, 28)
        Me.btnTisk.TabIndex = 10
        Me.btnTisk.Text = "Tisk"
        Me.btnTisk.UseVisualStyleBackColor = True
        '
        'lblSouctyPocet
        '
        Me.lblSouctyPocet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSouctyPocet.AutoSize = True
        Me.lblSouctyPocet.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSouctyPocet.Location = New System.Drawing.Point(286, 213)
        Me.lblSouctyPocet.Name = "lblSouctyPocet"
        Me.lblSouctyPocet.Size = New System.Drawing.Size(10, 13)
        Me.lblSouctyPocet.TabIndex = 6
        Me.lblSouctyPocet.Text = "."
        '
        'lblSouctyCena
        '
        Me.lblSouctyCena.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSouctyCena.AutoSize = True
        Me.lblSouctyCena.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSouctyCena.Location = New System.Drawing.Point(286, 226)
        Me.lblSouctyCena.Name = "lblSouctyCena"
        Me.lblSouctyCena.Size = New System.Drawing.Size(10, 13)
        Me.lblSouctyCena.TabIndex = 7
        Me.lblSouctyCena.Text = "."
        '
        'lblSouctyStravne
        '
        Me.lblSouctyStravne.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSouctyStravne.AutoSize = True
        Me.lblSouctyStravne.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSouctyStravne.Location = New System.Drawing.Point(286, 239)
        Me.lblSouctyStravne.Name = "lblSouctyStravne"
        Me.lblSouctyStravne.Size = New System.Drawing.Size(10, 13)
        Me.lblSouctyStravne.TabIndex = 8
        Me.lblSouctyStravne.Text = "."
        '
        'btnHelp
        '
        Me.btnHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHelp.Image = My.Resources.Resources.help16x16
        Me.btnHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHelp.Location = New System.Drawing.Point(287, 260)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(130, 27)
        Me.btnHelp.TabIndex = 9
        Me.btnHelp.Text = "Nápověda"
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtViceRadku)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.btnVicenasobne)
        Me.GroupBox1.Location = New System.Drawing.Point(289, 123)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(129, 90)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Vícenásobný úkon"
        '
        'txtViceRadku
        '
        Me.txtViceRadku.Location = New System.Drawing.Point(42, 23)
        Me.txtViceRadku.Name = "txtViceRadku"
        Me.txtViceRadku.Size = New System.Drawing.Size(75, 23)
        Me.txtViceRadku.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Dny:"
        '
        'btnVicenasobne
        '
        Me.btnVicenasobne.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVicenasobne.Location = New System.Drawing.Point(17, 50)
        Me.btnVicenasobne.Name = "btnVicenasobne"
        Me.btnVicenasobne.Size = New System.Drawing.Size(100, 28)
        Me.btnVicenasobne.TabIndex = 2
        Me.btnVicenasobne.Text = "Přidat řádky"
        Me.btnVicenasobne.UseVisualStyleBackColor = True
        '
        'frmKalendarP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(431, 366)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.lblSouctyStravne)
        Me.Controls.Add(Me.lblSouctyCena)
        Me.Controls.Add(Me.lblSouctyPocet)
        Me.Controls.Add(Me.btnTisk)
        Me.Controls.Add(Me.panCoZmenit)
        Me.Controls.Add(Me.btnDoIt)
        Me.Controls.Add(Me.lblHromadnaZmena)
        Me.Controls.Add(Me.cmbAkce)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.dgwObedy)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Icon = My.Resources.Resources.pece_ikona
        Me.Name = "frmKalendarP"
        Me.Text = "frmKalendarP"
        CType(Me.dgwObedy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents panCoZmenit As System.Windows.Forms.Panel
    Friend WithEvents btnDoIt As System.Windows.Forms.Button
    Friend WithEvents lblHromadnaZmena As System.Windows.Forms.Label
    Friend WithEvents cmbAkce As System.Windows.Forms.ComboBox
    Friend WithEvents btnTisk As System.Windows.Forms.Button
    Friend WithEvents lblSouctyPocet As System.Windows.Forms.Label
    Friend WithEvents lblSouctyCena As System.Windows.Forms.Label
    Friend WithEvents lblSouctyStravne As System.Windows.Forms.Label
    Friend WithEvents DATUM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRIHLASIT As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents POCET As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CENAOBEDA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgwObedy As PELVALIX.clsBetterGridView
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtViceRadku As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnVicenasobne As System.Windows.Forms.Button

End Class
