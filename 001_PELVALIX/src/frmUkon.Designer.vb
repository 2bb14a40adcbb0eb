<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUkon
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabUkon = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.btnZrušitBarvu = New System.Windows.Forms.Button()
        Me.chkAktualni = New System.Windows.Forms.CheckBox()
        Me.txtVychoziPocet = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cmbForma = New PELVALIX.NullableCombo()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cmbVyhlaskovaKategorie = New PELVALIX.NullableCombo()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.chkObedovy = New System.Windows.Forms.CheckBox()
        Me.cmbSkupinaUkonu = New PELVALIX.NullableCombo()
        Me.gbSvazany = New System.Windows.Forms.GroupBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.picBarva = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNazevUkonu = New System.Windows.Forms.TextBox()
        Me.lblNazev = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.grpFakultativni = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cmbKategorieF = New PELVALIX.NullableCombo()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DATUMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CENADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UKONHsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.chkZahajeni = New System.Windows.Forms.CheckBox()
        Me.chkUkonceni = New System.Windows.Forms.CheckBox()
        Me.tabKategorizace = New System.Windows.Forms.TabPage()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblSkupiny = New System.Windows.Forms.Label()
        Me.cmbSkupina2 = New System.Windows.Forms.ComboBox()
        Me.cmbSkupina1 = New System.Windows.Forms.ComboBox()
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabUkon.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.gbSvazany.SuspendLayout()
        CType(Me.picBarva, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.grpFakultativni.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UKONHsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.tabKategorizace.SuspendLayout()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.UKON)
        '
        'tabUkon
        '
        Me.tabUkon.Controls.Add(Me.TabPage1)
        Me.tabUkon.Controls.Add(Me.TabPage2)
        Me.tabUkon.Controls.Add(Me.TabPage3)
        Me.tabUkon.Controls.Add(Me.TabPage4)
        Me.tabUkon.Controls.Add(Me.tabKategorizace)
        Me.tabUkon.Location = New System.Drawing.Point(12, 12)
        Me.tabUkon.Name = "tabUkon"
        Me.tabUkon.SelectedIndex = 0
        Me.tabUkon.Size = New System.Drawing.Size(439, 433)
        Me.tabUkon.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnZrušitBarvu)
        Me.TabPage1.Controls.Add(Me.chkAktualni)
        Me.TabPage1.Controls.Add(Me.txtVychoziPocet)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.CheckBox2)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.cmbForma)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.cmbVyhlaskovaKategorie)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.chkObedovy)
        Me.TabPage1.Controls.Add(Me.cmbSkupinaUkonu)
        Me.TabPage1.Controls.Add(Me.gbSvazany)
        Me.TabPage1.Controls.Add(Me.picBarva)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.TextBox10)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.CheckBox1)
        Me.TabPage1.Controls.Add(Me.TextBox8)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.TextBox6)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.TextBox7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.TextBox5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txtNazevUkonu)
        Me.TabPage1.Controls.Add(Me.lblNazev)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(431, 405)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Úkon"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'btnZrušitBarvu
        '
        Me.btnZrušitBarvu.Location = New System.Drawing.Point(358, 178)
        Me.btnZrušitBarvu.Name = "btnZrušitBarvu"
        Me.btnZrušitBarvu.Size = New System.Drawing.Size(18, 22)
        Me.btnZrušitBarvu.TabIndex = 22
        Me.btnZrušitBarvu.Text = "x"
        Me.ToolTip.SetToolTip(Me.btnZrušitBarvu, "Vymaže barvu")
        Me.btnZrušitBarvu.UseVisualStyleBackColor = True
        '
        'chkAktualni
        '
        Me.chkAktualni.AutoSize = True
        Me.chkAktualni.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAktualni.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsData, "AKTUALNI", True))
        Me.chkAktualni.Location = New System.Drawing.Point(204, 47)
        Me.chkAktualni.Name = "chkAktualni"
        Me.chkAktualni.Size = New System.Drawing.Size(160, 19)
        Me.chkAktualni.TabIndex = 2
        Me.chkAktualni.Text = "Úkon se aktuálně používá"
        Me.chkAktualni.UseVisualStyleBackColor = True
        '
        'txtVychoziPocet
        '
        Me.txtVychoziPocet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "VYCHOZIPOCET", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "0.####"))
        Me.txtVychoziPocet.Location = New System.Drawing.Point(291, 151)
        Me.txtVychoziPocet.Name = "txtVychoziPocet"
        Me.txtVychoziPocet.Size = New System.Drawing.Size(61, 23)
        Me.txtVychoziPocet.TabIndex = 18
        Me.txtVychoziPocet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(165, 154)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(84, 15)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "Výchozí počet:"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsData, "PRINT_BARCODE", True))
        Me.CheckBox2.Location = New System.Drawing.Point(218, 205)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(143, 19)
        Me.CheckBox2.TabIndex = 24
        Me.CheckBox2.Text = "Tisknout čárové kódy?"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(27, 376)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(44, 15)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "Forma:"
        '
        'cmbForma
        '
        Me.cmbForma.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbForma.FormattingEnabled = True
        Me.cmbForma.Location = New System.Drawing.Point(90, 373)
        Me.cmbForma.Name = "cmbForma"
        Me.cmbForma.Size = New System.Drawing.Size(335, 23)
        Me.cmbForma.TabIndex = 32
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(27, 349)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 15)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "Kategorie:"
        '
        'cmbVyhlaskovaKategorie
        '
        Me.cmbVyhlaskovaKategorie.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVyhlaskovaKategorie.FormattingEnabled = True
        Me.cmbVyhlaskovaKategorie.Location = New System.Drawing.Point(90, 346)
        Me.cmbVyhlaskovaKategorie.Name = "cmbVyhlaskovaKategorie"
        Me.cmbVyhlaskovaKategorie.Size = New System.Drawing.Size(335, 23)
        Me.cmbVyhlaskovaKategorie.TabIndex = 30
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(27, 321)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 15)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "Skupina:"
        '
        'chkObedovy
        '
        Me.chkObedovy.AutoSize = True
        Me.chkObedovy.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkObedovy.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsData, "OBEDOVY", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkObedovy.Location = New System.Drawing.Point(192, 228)
        Me.chkObedovy.Name = "chkObedovy"
        Me.chkObedovy.Size = New System.Drawing.Size(170, 19)
        Me.chkObedovy.TabIndex = 25
        Me.chkObedovy.Text = "Je úkon svázaný s obědem?"
        Me.chkObedovy.UseVisualStyleBackColor = True
        '
        'cmbSkupinaUkonu
        '
        Me.cmbSkupinaUkonu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkupinaUkonu.FormattingEnabled = True
        Me.cmbSkupinaUkonu.Location = New System.Drawing.Point(90, 318)
        Me.cmbSkupinaUkonu.Name = "cmbSkupinaUkonu"
        Me.cmbSkupinaUkonu.Size = New System.Drawing.Size(335, 23)
        Me.cmbSkupinaUkonu.TabIndex = 28
        '
        'gbSvazany
        '
        Me.gbSvazany.Controls.Add(Me.TextBox12)
        Me.gbSvazany.Controls.Add(Me.Label12)
        Me.gbSvazany.Controls.Add(Me.TextBox11)
        Me.gbSvazany.Controls.Add(Me.Label11)
        Me.gbSvazany.Controls.Add(Me.TextBox9)
        Me.gbSvazany.Controls.Add(Me.Label10)
        Me.gbSvazany.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.bsData, "OBEDOVY", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.gbSvazany.Enabled = False
        Me.gbSvazany.Location = New System.Drawing.Point(29, 231)
        Me.gbSvazany.Name = "gbSvazany"
        Me.gbSvazany.Size = New System.Drawing.Size(332, 81)
        Me.gbSvazany.TabIndex = 26
        Me.gbSvazany.TabStop = False
        Me.gbSvazany.Text = "Úkon svázaný s obědem"
        '
        'TextBox12
        '
        Me.TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "OBED_NA_STVRZENCE", True))
        Me.TextBox12.Location = New System.Drawing.Point(81, 47)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(242, 23)
        Me.TextBox12.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(7, 50)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 15)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Na stvrzence:"
        '
        'TextBox11
        '
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "SLEVADVOJICIKC", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "C2"))
        Me.TextBox11.Location = New System.Drawing.Point(262, 20)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(61, 23)
        Me.TextBox11.TabIndex = 3
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(186, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(75, 15)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Sleva dvojici:"
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "CENAOBEDA", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "C2"))
        Me.TextBox9.Location = New System.Drawing.Point(81, 20)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(58, 23)
        Me.TextBox9.TabIndex = 1
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 15)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Stravné:"
        '
        'picBarva
        '
        Me.picBarva.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picBarva.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Me.bsData, "xBARVA", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.picBarva.Location = New System.Drawing.Point(220, 178)
        Me.picBarva.Name = "picBarva"
        Me.picBarva.Size = New System.Drawing.Size(132, 21)
        Me.picBarva.TabIndex = 115
        Me.picBarva.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(165, 181)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 15)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Barva:"
        '
        'TextBox10
        '
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "DOTACE", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "C2"))
        Me.TextBox10.Location = New System.Drawing.Point(101, 178)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(58, 23)
        Me.TextBox10.TabIndex = 20
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(27, 181)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 15)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Dotace:"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsData, "FAKULTATIVNI", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.Location = New System.Drawing.Point(73, 205)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(92, 19)
        Me.CheckBox1.TabIndex = 23
        Me.CheckBox1.Text = "Fakultativní?"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "CAS", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "N0"))
        Me.TextBox8.Location = New System.Drawing.Point(101, 151)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(58, 23)
        Me.TextBox8.TabIndex = 16
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(27, 154)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 15)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Odhad času:"
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "JEDNOTKA_NA_STVRZENCE", True))
        Me.TextBox6.Location = New System.Drawing.Point(291, 124)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(61, 23)
        Me.TextBox6.TabIndex = 14
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(165, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 15)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Jednotka na stvrzence:"
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "ZKRATKA", True))
        Me.TextBox7.Location = New System.Drawing.Point(101, 124)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(58, 23)
        Me.TextBox7.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(27, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 15)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Zkratka:"
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "JEDNOTKA", True))
        Me.TextBox4.Location = New System.Drawing.Point(291, 97)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(61, 23)
        Me.TextBox4.TabIndex = 10
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(165, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 15)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Jednotka:"
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "CISLO", True))
        Me.TextBox5.Location = New System.Drawing.Point(101, 97)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(58, 23)
        Me.TextBox5.TabIndex = 8
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(27, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 15)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Číslo:"
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "LIMITCENA", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "C2"))
        Me.TextBox3.Location = New System.Drawing.Point(291, 70)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(61, 23)
        Me.TextBox3.TabIndex = 6
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(165, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Maximální cena:"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "BEZNACENA", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "C2"))
        Me.TextBox2.Location = New System.Drawing.Point(101, 70)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(58, 23)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Běžná cena:"
        '
        'txtNazevUkonu
        '
        Me.txtNazevUkonu.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "NAZEV", True))
        Me.txtNazevUkonu.Location = New System.Drawing.Point(101, 21)
        Me.txtNazevUkonu.Name = "txtNazevUkonu"
        Me.txtNazevUkonu.Size = New System.Drawing.Size(251, 23)
        Me.txtNazevUkonu.TabIndex = 1
        '
        'lblNazev
        '
        Me.lblNazev.AutoSize = True
        Me.lblNazev.Location = New System.Drawing.Point(27, 24)
        Me.lblNazev.Name = "lblNazev"
        Me.lblNazev.Size = New System.Drawing.Size(42, 15)
        Me.lblNazev.TabIndex = 0
        Me.lblNazev.Text = "Název:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.grpFakultativni)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(431, 405)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "OK - poskytovatel"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'grpFakultativni
        '
        Me.grpFakultativni.Controls.Add(Me.Label17)
        Me.grpFakultativni.Controls.Add(Me.cmbKategorieF)
        Me.grpFakultativni.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.bsData, "FAKULTATIVNI", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.grpFakultativni.Location = New System.Drawing.Point(18, 32)
        Me.grpFakultativni.Name = "grpFakultativni"
        Me.grpFakultativni.Size = New System.Drawing.Size(334, 65)
        Me.grpFakultativni.TabIndex = 0
        Me.grpFakultativni.TabStop = False
        Me.grpFakultativni.Text = "Fakultativní činnosti"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(13, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 15)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Kategorie:"
        '
        'cmbKategorieF
        '
        Me.cmbKategorieF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKategorieF.FormattingEnabled = True
        Me.cmbKategorieF.Location = New System.Drawing.Point(76, 20)
        Me.cmbKategorieF.Name = "cmbKategorieF"
        Me.cmbKategorieF.Size = New System.Drawing.Size(251, 23)
        Me.cmbKategorieF.TabIndex = 1
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridView1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(431, 405)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Historie cen"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DATUMDataGridViewTextBoxColumn, Me.CENADataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.UKONHsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(425, 352)
        Me.DataGridView1.TabIndex = 0
        '
        'DATUMDataGridViewTextBoxColumn
        '
        Me.DATUMDataGridViewTextBoxColumn.DataPropertyName = "DATUM"
        Me.DATUMDataGridViewTextBoxColumn.HeaderText = "Datum od"
        Me.DATUMDataGridViewTextBoxColumn.Name = "DATUMDataGridViewTextBoxColumn"
        '
        'CENADataGridViewTextBoxColumn
        '
        Me.CENADataGridViewTextBoxColumn.DataPropertyName = "CENA"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "0.##"
        Me.CENADataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.CENADataGridViewTextBoxColumn.HeaderText = "Cena"
        Me.CENADataGridViewTextBoxColumn.Name = "CENADataGridViewTextBoxColumn"
        '
        'UKONHsBindingSource
        '
        Me.UKONHsBindingSource.DataMember = "UKONHs"
        Me.UKONHsBindingSource.DataSource = Me.bsData
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.chkZahajeni)
        Me.TabPage4.Controls.Add(Me.chkUkonceni)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(431, 405)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Čtečky - docházka"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'chkZahajeni
        '
        Me.chkZahajeni.AutoSize = True
        Me.chkZahajeni.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsData, "ZAHAJENI", True))
        Me.chkZahajeni.Location = New System.Drawing.Point(31, 39)
        Me.chkZahajeni.Name = "chkZahajeni"
        Me.chkZahajeni.Size = New System.Drawing.Size(280, 19)
        Me.chkZahajeni.TabIndex = 0
        Me.chkZahajeni.Text = "Považovat tento úkon za zahájení pracovní doby"
        Me.chkZahajeni.UseVisualStyleBackColor = True
        '
        'chkUkonceni
        '
        Me.chkUkonceni.AutoSize = True
        Me.chkUkonceni.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsData, "UKONCENI", True))
        Me.chkUkonceni.Location = New System.Drawing.Point(31, 93)
        Me.chkUkonceni.Name = "chkUkonceni"
        Me.chkUkonceni.Size = New System.Drawing.Size(286, 19)
        Me.chkUkonceni.TabIndex = 1
        Me.chkUkonceni.Text = "Považovat tento úkon za ukončení pracovní doby"
        Me.chkUkonceni.UseVisualStyleBackColor = True
        '
        'tabKategorizace
        '
        Me.tabKategorizace.Controls.Add(Me.Label18)
        Me.tabKategorizace.Controls.Add(Me.lblSkupiny)
        Me.tabKategorizace.Controls.Add(Me.cmbSkupina2)
        Me.tabKategorizace.Controls.Add(Me.cmbSkupina1)
        Me.tabKategorizace.Location = New System.Drawing.Point(4, 24)
        Me.tabKategorizace.Name = "tabKategorizace"
        Me.tabKategorizace.Padding = New System.Windows.Forms.Padding(3)
        Me.tabKategorizace.Size = New System.Drawing.Size(431, 405)
        Me.tabKategorizace.TabIndex = 4
        Me.tabKategorizace.Text = "Kategorizace"
        Me.tabKategorizace.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(15, 45)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(61, 15)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "Skupina 2:"
        '
        'lblSkupiny
        '
        Me.lblSkupiny.AutoSize = True
        Me.lblSkupiny.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSkupiny.Location = New System.Drawing.Point(15, 18)
        Me.lblSkupiny.Name = "lblSkupiny"
        Me.lblSkupiny.Size = New System.Drawing.Size(61, 15)
        Me.lblSkupiny.TabIndex = 0
        Me.lblSkupiny.Text = "Skupina 1:"
        '
        'cmbSkupina2
        '
        Me.cmbSkupina2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "SKUPINA2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cmbSkupina2.FormattingEnabled = True
        Me.cmbSkupina2.Location = New System.Drawing.Point(140, 42)
        Me.cmbSkupina2.Name = "cmbSkupina2"
        Me.cmbSkupina2.Size = New System.Drawing.Size(140, 23)
        Me.cmbSkupina2.TabIndex = 3
        '
        'cmbSkupina1
        '
        Me.cmbSkupina1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "SKUPINA1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cmbSkupina1.FormattingEnabled = True
        Me.cmbSkupina1.Location = New System.Drawing.Point(140, 15)
        Me.cmbSkupina1.Name = "cmbSkupina1"
        Me.cmbSkupina1.Size = New System.Drawing.Size(140, 23)
        Me.cmbSkupina1.TabIndex = 1
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'frmUkon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(468, 491)
        Me.Controls.Add(Me.tabUkon)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.ukony_ikona
        Me.Name = "frmUkon"
        Me.ShowInTaskbar = False
        Me.Text = "Poskytovaný úkon"
        Me.Controls.SetChildIndex(Me.tabUkon, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabUkon.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.gbSvazany.ResumeLayout(False)
        Me.gbSvazany.PerformLayout()
        CType(Me.picBarva, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.grpFakultativni.ResumeLayout(False)
        Me.grpFakultativni.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UKONHsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.tabKategorizace.ResumeLayout(False)
        Me.tabKategorizace.PerformLayout()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents tabUkon As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents txtVychoziPocet As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cmbForma As NullableCombo
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cmbVyhlaskovaKategorie As NullableCombo
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents chkObedovy As System.Windows.Forms.CheckBox
    Friend WithEvents cmbSkupinaUkonu As NullableCombo
    Friend WithEvents gbSvazany As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents picBarva As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNazevUkonu As System.Windows.Forms.TextBox
    Friend WithEvents lblNazev As System.Windows.Forms.Label
    Friend WithEvents grpFakultativni As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmbKategorieF As NullableCombo
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents UKONHsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DATUMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CENADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents chkZahajeni As System.Windows.Forms.CheckBox
    Friend WithEvents chkUkonceni As System.Windows.Forms.CheckBox
    Friend WithEvents chkAktualni As System.Windows.Forms.CheckBox
    Friend WithEvents tabKategorizace As System.Windows.Forms.TabPage
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblSkupiny As System.Windows.Forms.Label
    Friend WithEvents cmbSkupina2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSkupina1 As System.Windows.Forms.ComboBox
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnZrušitBarvu As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
