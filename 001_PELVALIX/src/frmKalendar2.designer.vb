<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKalendar2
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.panCoZmenit = New System.Windows.Forms.Panel()
        Me.btnDoIt = New DevExpress.XtraEditors.SimpleButton()
        Me.lblHromadnaZmena = New System.Windows.Forms.Label()
        Me.cmbAkce = New System.Windows.Forms.ComboBox()
        Me.btnTisk = New DevExpress.XtraEditors.SimpleButton()
        Me.lblSouctyPocet = New System.Windows.Forms.Label()
        Me.lblSouctyCena = New System.Windows.Forms.Label()
        Me.lblSouctyStravne = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtViceRadku = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnVicenasobne = New DevExpress.XtraEditors.SimpleButton()
        Me.gpbUkony = New System.Windows.Forms.Panel()
        Me.btnHelp = New DevExpress.XtraEditors.SimpleButton()
        Me.picTooltip = New System.Windows.Forms.PictureBox()
        Me.dgwObedy = New PELVALIX.clsBetterGridView()
        Me.DATUM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRIHLASIT = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.POCET = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MINUT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CENAUKONU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CELKEM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CENAOBEDA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.picTooltip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgwObedy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.PECE)
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Appearance.Options.UseTextOptions = True
        Me.btnOk.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnOk.Image = My.Resources.ok16x16
        Me.btnOk.Location = New System.Drawing.Point(637, 400)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(132, 27)
        Me.btnOk.TabIndex = 12
        Me.btnOk.Text = "&Ok"
        '
        'panCoZmenit
        '
        Me.panCoZmenit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panCoZmenit.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.panCoZmenit.Location = New System.Drawing.Point(637, 55)
        Me.panCoZmenit.Name = "panCoZmenit"
        Me.panCoZmenit.Size = New System.Drawing.Size(131, 28)
        Me.panCoZmenit.TabIndex = 4
        '
        'btnDoIt
        '
        Me.btnDoIt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDoIt.Appearance.Options.UseTextOptions = True
        Me.btnDoIt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnDoIt.Image = My.Resources.open16x16
        Me.btnDoIt.Location = New System.Drawing.Point(637, 89)
        Me.btnDoIt.Name = "btnDoIt"
        Me.btnDoIt.Size = New System.Drawing.Size(131, 28)
        Me.btnDoIt.TabIndex = 5
        Me.btnDoIt.Text = "Změnit!"
        '
        'lblHromadnaZmena
        '
        Me.lblHromadnaZmena.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHromadnaZmena.AutoSize = True
        Me.lblHromadnaZmena.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblHromadnaZmena.Location = New System.Drawing.Point(634, 12)
        Me.lblHromadnaZmena.Name = "lblHromadnaZmena"
        Me.lblHromadnaZmena.Size = New System.Drawing.Size(108, 15)
        Me.lblHromadnaZmena.TabIndex = 2
        Me.lblHromadnaZmena.Text = "Hromadná změna:"
        '
        'cmbAkce
        '
        Me.cmbAkce.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAkce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAkce.FormattingEnabled = True
        Me.cmbAkce.Items.AddRange(New Object() {"Přihlásit všední dny", "Přihlásit so+ne+svátky", "Přihlásit všechno", "Odhlásit všední dny", "Odhlásit so+ne+svátky", "Odhlásit všechno", "Pečovatelky", "Trasy", "Čísla oběda", "Počtu", "Ceny úkonu", "Stravného"})
        Me.cmbAkce.Location = New System.Drawing.Point(636, 28)
        Me.cmbAkce.MaxDropDownItems = 13
        Me.cmbAkce.Name = "cmbAkce"
        Me.cmbAkce.Size = New System.Drawing.Size(132, 23)
        Me.cmbAkce.TabIndex = 3
        '
        'btnTisk
        '
        Me.btnTisk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTisk.Appearance.Options.UseTextOptions = True
        Me.btnTisk.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnTisk.Image = My.Resources.tisk16x16
        Me.btnTisk.Location = New System.Drawing.Point(638, 366)
        Me.btnTisk.Name = "btnTisk"
        Me.btnTisk.Size = New System.Drawing.Size(131, 28)
        Me.btnTisk.TabIndex = 11
        Me.btnTisk.Text = "Tisk"
        '
        'lblSouctyPocet
        '
        Me.lblSouctyPocet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSouctyPocet.AutoSize = True
        Me.lblSouctyPocet.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSouctyPocet.Location = New System.Drawing.Point(637, 266)
        Me.lblSouctyPocet.Name = "lblSouctyPocet"
        Me.lblSouctyPocet.Size = New System.Drawing.Size(10, 15)
        Me.lblSouctyPocet.TabIndex = 7
        Me.lblSouctyPocet.Text = "."
        '
        'lblSouctyCena
        '
        Me.lblSouctyCena.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSouctyCena.AutoSize = True
        Me.lblSouctyCena.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSouctyCena.Location = New System.Drawing.Point(637, 279)
        Me.lblSouctyCena.Name = "lblSouctyCena"
        Me.lblSouctyCena.Size = New System.Drawing.Size(10, 15)
        Me.lblSouctyCena.TabIndex = 8
        Me.lblSouctyCena.Text = "."
        '
        'lblSouctyStravne
        '
        Me.lblSouctyStravne.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSouctyStravne.AutoSize = True
        Me.lblSouctyStravne.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSouctyStravne.Location = New System.Drawing.Point(637, 292)
        Me.lblSouctyStravne.Name = "lblSouctyStravne"
        Me.lblSouctyStravne.Size = New System.Drawing.Size(10, 15)
        Me.lblSouctyStravne.TabIndex = 9
        Me.lblSouctyStravne.Text = "."
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtViceRadku)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.btnVicenasobne)
        Me.GroupBox1.Location = New System.Drawing.Point(640, 149)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(129, 90)
        Me.GroupBox1.TabIndex = 6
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
        Me.btnVicenasobne.Appearance.Options.UseTextOptions = True
        Me.btnVicenasobne.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnVicenasobne.Image = My.Resources.novy16x16
        Me.btnVicenasobne.Location = New System.Drawing.Point(17, 50)
        Me.btnVicenasobne.Name = "btnVicenasobne"
        Me.btnVicenasobne.Size = New System.Drawing.Size(100, 28)
        Me.btnVicenasobne.TabIndex = 2
        Me.btnVicenasobne.Text = "Přidat řádky"
        '
        'gpbUkony
        '
        Me.gpbUkony.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gpbUkony.AutoScroll = True
        Me.gpbUkony.Location = New System.Drawing.Point(0, 12)
        Me.gpbUkony.Name = "gpbUkony"
        Me.gpbUkony.Size = New System.Drawing.Size(195, 415)
        Me.gpbUkony.TabIndex = 0
        '
        'btnHelp
        '
        Me.btnHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHelp.Appearance.Options.UseTextOptions = True
        Me.btnHelp.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnHelp.Image = My.Resources.help16x16
        Me.btnHelp.Location = New System.Drawing.Point(638, 333)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(130, 27)
        Me.btnHelp.TabIndex = 10
        Me.btnHelp.Text = "Nápověda"
        '
        'picTooltip
        '
        Me.picTooltip.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picTooltip.Location = New System.Drawing.Point(752, 95)
        Me.picTooltip.Name = "picTooltip"
        Me.picTooltip.Size = New System.Drawing.Size(16, 16)
        Me.picTooltip.TabIndex = 13
        Me.picTooltip.TabStop = False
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
        Me.dgwObedy.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DATUM, Me.PRIHLASIT, Me.POCET, Me.MINUT, Me.CENAUKONU, Me.CELKEM, Me.CENAOBEDA})
        Me.dgwObedy.DataSource = Me.bsData
        Me.dgwObedy.Location = New System.Drawing.Point(201, 12)
        Me.dgwObedy.Name = "dgwObedy"
        Me.dgwObedy.ShowEditingIcon = False
        Me.dgwObedy.Size = New System.Drawing.Size(427, 415)
        Me.dgwObedy.TabIndex = 1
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
        'MINUT
        '
        Me.MINUT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.MINUT.DataPropertyName = "MINUT"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "0.##"
        Me.MINUT.DefaultCellStyle = DataGridViewCellStyle3
        Me.MINUT.HeaderText = "Minut"
        Me.MINUT.Name = "MINUT"
        Me.MINUT.Width = 64
        '
        'CENAUKONU
        '
        Me.CENAUKONU.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CENAUKONU.DataPropertyName = "CENAUKONU"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "C2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.CENAUKONU.DefaultCellStyle = DataGridViewCellStyle4
        Me.CENAUKONU.HeaderText = "Cena"
        Me.CENAUKONU.Name = "CENAUKONU"
        Me.CENAUKONU.Width = 59
        '
        'CELKEM
        '
        Me.CELKEM.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CELKEM.DataPropertyName = "CELKEM"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "C2"
        Me.CELKEM.DefaultCellStyle = DataGridViewCellStyle5
        Me.CELKEM.HeaderText = "Celkem"
        Me.CELKEM.Name = "CELKEM"
        Me.CELKEM.Width = 72
        '
        'CENAOBEDA
        '
        Me.CENAOBEDA.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CENAOBEDA.DataPropertyName = "CENAOBEDA"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "C2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.CENAOBEDA.DefaultCellStyle = DataGridViewCellStyle6
        Me.CENAOBEDA.HeaderText = "Stravné"
        Me.CENAOBEDA.Name = "CENAOBEDA"
        Me.CENAOBEDA.Width = 71
        '
        'frmKalendar2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(780, 439)
        Me.Controls.Add(Me.btnDoIt)
        Me.Controls.Add(Me.picTooltip)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.gpbUkony)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblSouctyStravne)
        Me.Controls.Add(Me.lblSouctyCena)
        Me.Controls.Add(Me.lblSouctyPocet)
        Me.Controls.Add(Me.btnTisk)
        Me.Controls.Add(Me.panCoZmenit)
        Me.Controls.Add(Me.lblHromadnaZmena)
        Me.Controls.Add(Me.cmbAkce)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.dgwObedy)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = My.Resources.pece_ikona
        Me.Name = "frmKalendar2"
        Me.Text = "frmKalendar2"
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.picTooltip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgwObedy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents panCoZmenit As System.Windows.Forms.Panel
    Friend WithEvents btnDoIt As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblHromadnaZmena As System.Windows.Forms.Label
    Friend WithEvents cmbAkce As System.Windows.Forms.ComboBox
    Friend WithEvents btnTisk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DATUM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRIHLASIT As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents POCET As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MINUT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CENAUKONU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CELKEM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CENAOBEDA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblSouctyPocet As System.Windows.Forms.Label
    Friend WithEvents lblSouctyCena As System.Windows.Forms.Label
    Friend WithEvents lblSouctyStravne As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnVicenasobne As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gpbUkony As System.Windows.Forms.Panel
    Friend WithEvents dgwObedy As PELVALIX.clsBetterGridView
    Friend WithEvents btnHelp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtViceRadku As System.Windows.Forms.TextBox
    Friend WithEvents picTooltip As System.Windows.Forms.PictureBox
End Class
