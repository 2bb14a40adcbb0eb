Partial Class frmMoznosti
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMoznosti))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtPodpora = New System.Windows.Forms.TextBox()
        Me.txtProxy = New System.Windows.Forms.TextBox()
        Me._cmdMoznosti_3 = New System.Windows.Forms.Button()
        Me._cmdMoznosti_2 = New System.Windows.Forms.Button()
        Me._cmdMoznosti_1 = New System.Windows.Forms.Button()
        Me._cmdMoznosti_0 = New System.Windows.Forms.Button()
        Me.tabMoznosti = New System.Windows.Forms.TabControl()
        Me.tabSlozenky = New System.Windows.Forms.TabPage()
        Me.Frame9 = New System.Windows.Forms.GroupBox()
        Me.txtAtopAlonz = New System.Windows.Forms.TextBox()
        Me.lblZpravaProPrijemce = New System.Windows.Forms.Label()
        Me.txtZpravaProPrijemce = New System.Windows.Forms.TextBox()
        Me.lblUcelPlatby = New System.Windows.Forms.Label()
        Me.txtUcelPlatby = New System.Windows.Forms.TextBox()
        Me.cmdPosta = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtTRKOD = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtAdresaSlozenky1 = New System.Windows.Forms.TextBox()
        Me.txtAdresaSlozenky3 = New System.Windows.Forms.TextBox()
        Me.txtAdresaSlozenky2 = New System.Windows.Forms.TextBox()
        Me.txtUcetSlozenky = New System.Windows.Forms.TextBox()
        Me.txtALeft = New System.Windows.Forms.TextBox()
        Me.txtATop = New System.Windows.Forms.TextBox()
        Me.lblLevyOkraj = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Frame17 = New System.Windows.Forms.GroupBox()
        Me.optCislovaniSlozenek0 = New System.Windows.Forms.RadioButton()
        Me.optCislovaniSlozenek1 = New System.Windows.Forms.RadioButton()
        Me.txtCislovaniSlozenekVs = New System.Windows.Forms.TextBox()
        Me.chkUseSSSlozenky = New System.Windows.Forms.CheckBox()
        Me.txtCislovaniSlozenekSS = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tabObedy = New System.Windows.Forms.TabPage()
        Me.Frame10 = New System.Windows.Forms.GroupBox()
        Me.chkPoznamkaKTrase = New System.Windows.Forms.CheckBox()
        Me.txtCenaPrNE = New System.Windows.Forms.TextBox()
        Me.txtCenaPrVS = New System.Windows.Forms.TextBox()
        Me.txtCenaNe = New System.Windows.Forms.TextBox()
        Me.txtCenaVs = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblTip = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblCenaVs = New System.Windows.Forms.Label()
        Me.tabSetreniASmlouvy = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lnkVychoziCesta = New System.Windows.Forms.LinkLabel()
        Me.lblCestaKSablone = New System.Windows.Forms.Label()
        Me.lnkNastavit = New System.Windows.Forms.LinkLabel()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.cmdSablony = New System.Windows.Forms.Button()
        Me.optSablonaNikdy = New System.Windows.Forms.RadioButton()
        Me.optSablonaVzdy = New System.Windows.Forms.RadioButton()
        Me.optSablonaKdyzNedostupna = New System.Windows.Forms.RadioButton()
        Me.fraRozhodnuti = New System.Windows.Forms.GroupBox()
        Me.cmdMore = New System.Windows.Forms.Button()
        Me.lblRozhodnutiSeNyni = New System.Windows.Forms.Label()
        Me.fraSetreni = New System.Windows.Forms.GroupBox()
        Me.txtCisloSetreni = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tabPodpora = New System.Windows.Forms.TabPage()
        Me.fraTisk = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.tabPC = New System.Windows.Forms.TabPage()
        Me.optPocitacMistni = New System.Windows.Forms.RadioButton()
        Me.optPocitacPokladna = New System.Windows.Forms.RadioButton()
        Me.optPocitacMistniSObedy = New System.Windows.Forms.RadioButton()
        Me.optPocitacObedy = New System.Windows.Forms.RadioButton()
        Me.optPocitacCentralni = New System.Windows.Forms.RadioButton()
        Me._lblPopis_0 = New System.Windows.Forms.Label()
        Me._lblPopis_5 = New System.Windows.Forms.Label()
        Me._lblPopis_1 = New System.Windows.Forms.Label()
        Me._lblPopis_2 = New System.Windows.Forms.Label()
        Me._lblPopis_3 = New System.Windows.Forms.Label()
        Me.tabStvrzenky = New System.Windows.Forms.TabPage()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblNadpisStvrzenkyObedy = New System.Windows.Forms.Label()
        Me.txtNadpisStvrzenkyObedy = New System.Windows.Forms.TextBox()
        Me.lblNadpisStvrzenkyPriklad = New System.Windows.Forms.Label()
        Me.lblNadpisStvrzenky = New System.Windows.Forms.Label()
        Me.txtNadpisStvrzenkyUkony = New System.Windows.Forms.TextBox()
        Me.chkNovyFormatHodinStvrzenka = New System.Windows.Forms.CheckBox()
        Me.fraCislovaniStvrzenek = New System.Windows.Forms.GroupBox()
        Me.optCislovaniStvrzenek0 = New System.Windows.Forms.RadioButton()
        Me.optCislovaniStvrzenek1 = New System.Windows.Forms.RadioButton()
        Me.txtCislovaniStvrzenekVS = New System.Windows.Forms.TextBox()
        Me.chkUseSS = New System.Windows.Forms.CheckBox()
        Me.txtCislovaniStvrzenekSS = New System.Windows.Forms.TextBox()
        Me.lblCislovaniLegenda = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tabOffice = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtEmailPredmet = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblEmailTextInfo = New System.Windows.Forms.Label()
        Me.btnEmailTextVychozi = New System.Windows.Forms.Button()
        Me.txtEmailText = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.btnThunderbird = New System.Windows.Forms.Button()
        Me.txtThunderbird = New System.Windows.Forms.TextBox()
        Me.bsKonfiguraceUser = New System.Windows.Forms.BindingSource(Me.components)
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.picOutlook = New System.Windows.Forms.PictureBox()
        Me.optThunderbird = New System.Windows.Forms.RadioButton()
        Me.optOutlook = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.optWord = New System.Windows.Forms.RadioButton()
        Me.optWriter = New System.Windows.Forms.RadioButton()
        Me.tabFakturace = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.grpIsDoc = New System.Windows.Forms.GroupBox()
        Me.btnIBAN = New System.Windows.Forms.Button()
        Me.txtDucet = New System.Windows.Forms.TextBox()
        Me.lblFucet = New System.Windows.Forms.Label()
        Me.txtDNazev = New System.Windows.Forms.TextBox()
        Me.txtDPSC = New System.Windows.Forms.TextBox()
        Me.txtDMesto = New System.Windows.Forms.TextBox()
        Me.txtDUlice = New System.Windows.Forms.TextBox()
        Me.txtDICO = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.chkNovyFormatHodinFaktura = New System.Windows.Forms.CheckBox()
        Me.cmbFakturaPrijemceID = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtSSFaktury = New System.Windows.Forms.TextBox()
        Me.txtVsFaktury = New System.Windows.Forms.TextBox()
        Me.lblSS = New System.Windows.Forms.Label()
        Me.lblVs = New System.Windows.Forms.Label()
        Me.txtPrefix = New PELVALIX.IntegerTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.udSplatnost = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtFKs = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblJmeno = New System.Windows.Forms.Label()
        Me.tabPlocha = New System.Windows.Forms.TabPage()
        Me.cmbDlazdiceTrzby = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cmbNevyuziji = New System.Windows.Forms.ComboBox()
        Me.lblNevyuzivajici = New System.Windows.Forms.Label()
        Me.cmbNarozeniny = New System.Windows.Forms.ComboBox()
        Me.lblNarozeniny = New System.Windows.Forms.Label()
        Me.tabZaokrouhlovani = New System.Windows.Forms.TabPage()
        Me.cmbZaokrouhlovani = New System.Windows.Forms.ComboBox()
        Me.lblZaokrouhlovani = New System.Windows.Forms.Label()
        Me.tabSIPO = New System.Windows.Forms.TabPage()
        Me.txtSipoOffset = New PELVALIX.IntegerTextBox()
        Me.lblSIPOOffset = New System.Windows.Forms.Label()
        Me.lblSIPOKodPoplatku = New System.Windows.Forms.Label()
        Me.lblSIPOCisloOrganizace = New System.Windows.Forms.Label()
        Me.txtSIPOKodPoplatku = New PELVALIX.IntegerTextBox()
        Me.txtSIPOCisloOrganizace = New PELVALIX.IntegerTextBox()
        Me.tabProgram = New System.Windows.Forms.TabPage()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.trbPruhlednost = New DevExpress.XtraEditors.TrackBarControl()
        Me.picSudyRadek = New System.Windows.Forms.PictureBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.picLichyRadek = New System.Windows.Forms.PictureBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.picAktivniRadek = New System.Windows.Forms.PictureBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.picOznacenyRadek = New System.Windows.Forms.PictureBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.picBarvaPozadiTab = New System.Windows.Forms.PictureBox()
        Me.lblBarva = New System.Windows.Forms.Label()
        Me.grdTabulka = New DevExpress.XtraGrid.GridControl()
        Me.grdTabulkaView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnPuvodniBarvy = New DevExpress.XtraEditors.SimpleButton()
        Me.tabOstatní = New System.Windows.Forms.TabPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.chkGoogleMaps = New DevExpress.XtraEditors.CheckEdit()
        Me.chkOpenStreetMap = New DevExpress.XtraEditors.CheckEdit()
        Me.chkMapyCz = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.chkMPSVZamestnanciPomery = New DevExpress.XtraEditors.CheckEdit()
        Me.lblServisniModul = New System.Windows.Forms.Label()
        Me.btnServisniModul = New System.Windows.Forms.Button()
        Me.Image2 = New System.Windows.Forms.PictureBox()
        Me.tabMoznosti.SuspendLayout()
        Me.tabSlozenky.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me.Frame17.SuspendLayout()
        Me.tabObedy.SuspendLayout()
        Me.Frame10.SuspendLayout()
        Me.tabSetreniASmlouvy.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.fraRozhodnuti.SuspendLayout()
        Me.fraSetreni.SuspendLayout()
        Me.tabPodpora.SuspendLayout()
        Me.fraTisk.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPC.SuspendLayout()
        Me.tabStvrzenky.SuspendLayout()
        Me.fraCislovaniStvrzenek.SuspendLayout()
        Me.tabOffice.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.bsKonfiguraceUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOutlook, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.tabFakturace.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpIsDoc.SuspendLayout()
        CType(Me.udSplatnost, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPlocha.SuspendLayout()
        Me.tabZaokrouhlovani.SuspendLayout()
        Me.tabSIPO.SuspendLayout()
        Me.tabProgram.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbPruhlednost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbPruhlednost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSudyRadek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLichyRadek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAktivniRadek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOznacenyRadek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBarvaPozadiTab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabOstatní.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.chkGoogleMaps.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOpenStreetMap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMapyCz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.chkMPSVZamestnanciPomery.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtPodpora
        '
        Me.txtPodpora.AcceptsReturn = True
        Me.txtPodpora.BackColor = System.Drawing.SystemColors.Window
        Me.txtPodpora.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPodpora.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPodpora.Location = New System.Drawing.Point(273, 24)
        Me.txtPodpora.Name = "txtPodpora"
        Me.txtPodpora.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPodpora.Size = New System.Drawing.Size(178, 23)
        Me.txtPodpora.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.txtPodpora, "E-mail pro posílání sestav")
        '
        'txtProxy
        '
        Me.txtProxy.AcceptsReturn = True
        Me.txtProxy.BackColor = System.Drawing.SystemColors.Window
        Me.txtProxy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtProxy.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProxy.Location = New System.Drawing.Point(273, 51)
        Me.txtProxy.Name = "txtProxy"
        Me.txtProxy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtProxy.Size = New System.Drawing.Size(178, 23)
        Me.txtProxy.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.txtProxy, "E-mail pro posílání sestav")
        '
        '_cmdMoznosti_3
        '
        Me._cmdMoznosti_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._cmdMoznosti_3.BackColor = System.Drawing.SystemColors.Control
        Me._cmdMoznosti_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMoznosti_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._cmdMoznosti_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMoznosti_3.Location = New System.Drawing.Point(493, 353)
        Me._cmdMoznosti_3.Name = "_cmdMoznosti_3"
        Me._cmdMoznosti_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMoznosti_3.Size = New System.Drawing.Size(90, 28)
        Me._cmdMoznosti_3.TabIndex = 4
        Me._cmdMoznosti_3.Text = "Použít"
        Me._cmdMoznosti_3.UseVisualStyleBackColor = True
        '
        '_cmdMoznosti_2
        '
        Me._cmdMoznosti_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._cmdMoznosti_2.BackColor = System.Drawing.SystemColors.Control
        Me._cmdMoznosti_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMoznosti_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._cmdMoznosti_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMoznosti_2.Location = New System.Drawing.Point(379, 353)
        Me._cmdMoznosti_2.Name = "_cmdMoznosti_2"
        Me._cmdMoznosti_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMoznosti_2.Size = New System.Drawing.Size(90, 28)
        Me._cmdMoznosti_2.TabIndex = 3
        Me._cmdMoznosti_2.Text = "Nápověda"
        Me._cmdMoznosti_2.UseVisualStyleBackColor = True
        '
        '_cmdMoznosti_1
        '
        Me._cmdMoznosti_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._cmdMoznosti_1.BackColor = System.Drawing.SystemColors.Control
        Me._cmdMoznosti_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMoznosti_1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me._cmdMoznosti_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._cmdMoznosti_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMoznosti_1.Location = New System.Drawing.Point(283, 353)
        Me._cmdMoznosti_1.Name = "_cmdMoznosti_1"
        Me._cmdMoznosti_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMoznosti_1.Size = New System.Drawing.Size(90, 28)
        Me._cmdMoznosti_1.TabIndex = 2
        Me._cmdMoznosti_1.Text = "Zrušit"
        Me._cmdMoznosti_1.UseVisualStyleBackColor = True
        '
        '_cmdMoznosti_0
        '
        Me._cmdMoznosti_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._cmdMoznosti_0.BackColor = System.Drawing.SystemColors.Control
        Me._cmdMoznosti_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdMoznosti_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._cmdMoznosti_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdMoznosti_0.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
        Me._cmdMoznosti_0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._cmdMoznosti_0.Location = New System.Drawing.Point(187, 353)
        Me._cmdMoznosti_0.Name = "_cmdMoznosti_0"
        Me._cmdMoznosti_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdMoznosti_0.Size = New System.Drawing.Size(90, 28)
        Me._cmdMoznosti_0.TabIndex = 1
        Me._cmdMoznosti_0.Text = "Ok"
        Me._cmdMoznosti_0.UseVisualStyleBackColor = True
        '
        'tabMoznosti
        '
        Me.tabMoznosti.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabMoznosti.Controls.Add(Me.tabSlozenky)
        Me.tabMoznosti.Controls.Add(Me.tabObedy)
        Me.tabMoznosti.Controls.Add(Me.tabSetreniASmlouvy)
        Me.tabMoznosti.Controls.Add(Me.tabPodpora)
        Me.tabMoznosti.Controls.Add(Me.tabPC)
        Me.tabMoznosti.Controls.Add(Me.tabStvrzenky)
        Me.tabMoznosti.Controls.Add(Me.tabOffice)
        Me.tabMoznosti.Controls.Add(Me.tabFakturace)
        Me.tabMoznosti.Controls.Add(Me.tabPlocha)
        Me.tabMoznosti.Controls.Add(Me.tabZaokrouhlovani)
        Me.tabMoznosti.Controls.Add(Me.tabSIPO)
        Me.tabMoznosti.Controls.Add(Me.tabProgram)
        Me.tabMoznosti.Controls.Add(Me.tabOstatní)
        Me.tabMoznosti.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tabMoznosti.ItemSize = New System.Drawing.Size(42, 18)
        Me.tabMoznosti.Location = New System.Drawing.Point(12, 12)
        Me.tabMoznosti.Name = "tabMoznosti"
        Me.tabMoznosti.SelectedIndex = 3
        Me.tabMoznosti.Size = New System.Drawing.Size(571, 335)
        Me.tabMoznosti.TabIndex = 0
        '
        'tabSlozenky
        '
        Me.tabSlozenky.BackColor = System.Drawing.Color.Transparent
        Me.tabSlozenky.Controls.Add(Me.Frame9)
        Me.tabSlozenky.Controls.Add(Me.Frame17)
        Me.tabSlozenky.Location = New System.Drawing.Point(4, 22)
        Me.tabSlozenky.Name = "tabSlozenky"
        Me.tabSlozenky.Size = New System.Drawing.Size(563, 309)
        Me.tabSlozenky.TabIndex = 0
        Me.tabSlozenky.Text = "Složenky"
        Me.tabSlozenky.UseVisualStyleBackColor = True
        '
        'Frame9
        '
        Me.Frame9.BackColor = System.Drawing.SystemColors.Control
        Me.Frame9.Controls.Add(Me.txtAtopAlonz)
        Me.Frame9.Controls.Add(Me.lblZpravaProPrijemce)
        Me.Frame9.Controls.Add(Me.txtZpravaProPrijemce)
        Me.Frame9.Controls.Add(Me.lblUcelPlatby)
        Me.Frame9.Controls.Add(Me.txtUcelPlatby)
        Me.Frame9.Controls.Add(Me.cmdPosta)
        Me.Frame9.Controls.Add(Me.Label5)
        Me.Frame9.Controls.Add(Me.txtTRKOD)
        Me.Frame9.Controls.Add(Me.Label8)
        Me.Frame9.Controls.Add(Me.Label9)
        Me.Frame9.Controls.Add(Me.Label21)
        Me.Frame9.Controls.Add(Me.Label23)
        Me.Frame9.Controls.Add(Me.txtAdresaSlozenky1)
        Me.Frame9.Controls.Add(Me.txtAdresaSlozenky3)
        Me.Frame9.Controls.Add(Me.txtAdresaSlozenky2)
        Me.Frame9.Controls.Add(Me.txtUcetSlozenky)
        Me.Frame9.Controls.Add(Me.txtALeft)
        Me.Frame9.Controls.Add(Me.txtATop)
        Me.Frame9.Controls.Add(Me.lblLevyOkraj)
        Me.Frame9.Controls.Add(Me.Label12)
        Me.Frame9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame9.Location = New System.Drawing.Point(3, 5)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(556, 147)
        Me.Frame9.TabIndex = 0
        Me.Frame9.TabStop = False
        Me.Frame9.Text = "Složenky"
        '
        'txtAtopAlonz
        '
        Me.txtAtopAlonz.AcceptsReturn = True
        Me.txtAtopAlonz.BackColor = System.Drawing.SystemColors.Window
        Me.txtAtopAlonz.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAtopAlonz.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtAtopAlonz.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAtopAlonz.Location = New System.Drawing.Point(406, 45)
        Me.txtAtopAlonz.Name = "txtAtopAlonz"
        Me.txtAtopAlonz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAtopAlonz.Size = New System.Drawing.Size(40, 23)
        Me.txtAtopAlonz.TabIndex = 9
        Me.txtAtopAlonz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblZpravaProPrijemce
        '
        Me.lblZpravaProPrijemce.AutoSize = True
        Me.lblZpravaProPrijemce.BackColor = System.Drawing.SystemColors.Control
        Me.lblZpravaProPrijemce.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblZpravaProPrijemce.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZpravaProPrijemce.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblZpravaProPrijemce.Location = New System.Drawing.Point(215, 75)
        Me.lblZpravaProPrijemce.Name = "lblZpravaProPrijemce"
        Me.lblZpravaProPrijemce.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblZpravaProPrijemce.Size = New System.Drawing.Size(116, 15)
        Me.lblZpravaProPrijemce.TabIndex = 14
        Me.lblZpravaProPrijemce.Text = "Zpráva pro příjemce:"
        Me.lblZpravaProPrijemce.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtZpravaProPrijemce
        '
        Me.txtZpravaProPrijemce.AcceptsReturn = True
        Me.txtZpravaProPrijemce.BackColor = System.Drawing.SystemColors.Window
        Me.txtZpravaProPrijemce.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZpravaProPrijemce.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtZpravaProPrijemce.Location = New System.Drawing.Point(360, 72)
        Me.txtZpravaProPrijemce.Name = "txtZpravaProPrijemce"
        Me.txtZpravaProPrijemce.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtZpravaProPrijemce.Size = New System.Drawing.Size(178, 23)
        Me.txtZpravaProPrijemce.TabIndex = 15
        '
        'lblUcelPlatby
        '
        Me.lblUcelPlatby.AutoSize = True
        Me.lblUcelPlatby.BackColor = System.Drawing.SystemColors.Control
        Me.lblUcelPlatby.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblUcelPlatby.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUcelPlatby.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUcelPlatby.Location = New System.Drawing.Point(215, 102)
        Me.lblUcelPlatby.Name = "lblUcelPlatby"
        Me.lblUcelPlatby.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUcelPlatby.Size = New System.Drawing.Size(69, 15)
        Me.lblUcelPlatby.TabIndex = 18
        Me.lblUcelPlatby.Text = "Účel platby:"
        Me.lblUcelPlatby.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUcelPlatby
        '
        Me.txtUcelPlatby.AcceptsReturn = True
        Me.txtUcelPlatby.BackColor = System.Drawing.SystemColors.Window
        Me.txtUcelPlatby.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUcelPlatby.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUcelPlatby.Location = New System.Drawing.Point(360, 99)
        Me.txtUcelPlatby.Name = "txtUcelPlatby"
        Me.txtUcelPlatby.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUcelPlatby.Size = New System.Drawing.Size(178, 23)
        Me.txtUcelPlatby.TabIndex = 19
        '
        'cmdPosta
        '
        Me.cmdPosta.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPosta.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPosta.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdPosta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPosta.Location = New System.Drawing.Point(474, 13)
        Me.cmdPosta.Name = "cmdPosta"
        Me.cmdPosta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPosta.Size = New System.Drawing.Size(64, 22)
        Me.cmdPosta.TabIndex = 0
        Me.cmdPosta.Text = "Emitace..."
        Me.cmdPosta.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(447, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(45, 15)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Tr. kód:"
        '
        'txtTRKOD
        '
        Me.txtTRKOD.AcceptsReturn = True
        Me.txtTRKOD.BackColor = System.Drawing.SystemColors.Window
        Me.txtTRKOD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTRKOD.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtTRKOD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTRKOD.Location = New System.Drawing.Point(498, 45)
        Me.txtTRKOD.Name = "txtTRKOD"
        Me.txtTRKOD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTRKOD.Size = New System.Drawing.Size(40, 23)
        Me.txtTRKOD.TabIndex = 11
        Me.txtTRKOD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(3, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(61, 19)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Adresa 1:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(3, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(61, 19)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Adresa 3:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(3, 49)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(55, 15)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "Adresa 2:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(3, 102)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(34, 15)
        Me.Label23.TabIndex = 16
        Me.Label23.Text = "Účet:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAdresaSlozenky1
        '
        Me.txtAdresaSlozenky1.AcceptsReturn = True
        Me.txtAdresaSlozenky1.BackColor = System.Drawing.SystemColors.Window
        Me.txtAdresaSlozenky1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAdresaSlozenky1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAdresaSlozenky1.Location = New System.Drawing.Point(81, 18)
        Me.txtAdresaSlozenky1.Name = "txtAdresaSlozenky1"
        Me.txtAdresaSlozenky1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAdresaSlozenky1.Size = New System.Drawing.Size(114, 23)
        Me.txtAdresaSlozenky1.TabIndex = 3
        '
        'txtAdresaSlozenky3
        '
        Me.txtAdresaSlozenky3.AcceptsReturn = True
        Me.txtAdresaSlozenky3.BackColor = System.Drawing.SystemColors.Window
        Me.txtAdresaSlozenky3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAdresaSlozenky3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAdresaSlozenky3.Location = New System.Drawing.Point(81, 72)
        Me.txtAdresaSlozenky3.Name = "txtAdresaSlozenky3"
        Me.txtAdresaSlozenky3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAdresaSlozenky3.Size = New System.Drawing.Size(114, 23)
        Me.txtAdresaSlozenky3.TabIndex = 13
        '
        'txtAdresaSlozenky2
        '
        Me.txtAdresaSlozenky2.AcceptsReturn = True
        Me.txtAdresaSlozenky2.BackColor = System.Drawing.SystemColors.Window
        Me.txtAdresaSlozenky2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAdresaSlozenky2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAdresaSlozenky2.Location = New System.Drawing.Point(81, 45)
        Me.txtAdresaSlozenky2.Name = "txtAdresaSlozenky2"
        Me.txtAdresaSlozenky2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAdresaSlozenky2.Size = New System.Drawing.Size(114, 23)
        Me.txtAdresaSlozenky2.TabIndex = 6
        '
        'txtUcetSlozenky
        '
        Me.txtUcetSlozenky.AcceptsReturn = True
        Me.txtUcetSlozenky.BackColor = System.Drawing.SystemColors.Window
        Me.txtUcetSlozenky.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUcetSlozenky.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUcetSlozenky.Location = New System.Drawing.Point(81, 99)
        Me.txtUcetSlozenky.Name = "txtUcetSlozenky"
        Me.txtUcetSlozenky.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUcetSlozenky.Size = New System.Drawing.Size(114, 23)
        Me.txtUcetSlozenky.TabIndex = 17
        '
        'txtALeft
        '
        Me.txtALeft.AcceptsReturn = True
        Me.txtALeft.BackColor = System.Drawing.SystemColors.Window
        Me.txtALeft.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtALeft.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtALeft.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtALeft.Location = New System.Drawing.Point(360, 17)
        Me.txtALeft.Name = "txtALeft"
        Me.txtALeft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtALeft.Size = New System.Drawing.Size(40, 23)
        Me.txtALeft.TabIndex = 2
        Me.txtALeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtATop
        '
        Me.txtATop.AcceptsReturn = True
        Me.txtATop.BackColor = System.Drawing.SystemColors.Window
        Me.txtATop.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtATop.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtATop.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtATop.Location = New System.Drawing.Point(360, 45)
        Me.txtATop.Name = "txtATop"
        Me.txtATop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtATop.Size = New System.Drawing.Size(40, 23)
        Me.txtATop.TabIndex = 8
        Me.txtATop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLevyOkraj
        '
        Me.lblLevyOkraj.AutoSize = True
        Me.lblLevyOkraj.BackColor = System.Drawing.SystemColors.Control
        Me.lblLevyOkraj.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLevyOkraj.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblLevyOkraj.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLevyOkraj.Location = New System.Drawing.Point(215, 20)
        Me.lblLevyOkraj.Name = "lblLevyOkraj"
        Me.lblLevyOkraj.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLevyOkraj.Size = New System.Drawing.Size(91, 15)
        Me.lblLevyOkraj.TabIndex = 4
        Me.lblLevyOkraj.Text = "Levý okraj (cm):"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(215, 49)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(136, 15)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Horní okraj / alonž (cm):"
        '
        'Frame17
        '
        Me.Frame17.BackColor = System.Drawing.SystemColors.Control
        Me.Frame17.Controls.Add(Me.optCislovaniSlozenek0)
        Me.Frame17.Controls.Add(Me.optCislovaniSlozenek1)
        Me.Frame17.Controls.Add(Me.txtCislovaniSlozenekVs)
        Me.Frame17.Controls.Add(Me.chkUseSSSlozenky)
        Me.Frame17.Controls.Add(Me.txtCislovaniSlozenekSS)
        Me.Frame17.Controls.Add(Me.Label7)
        Me.Frame17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Frame17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame17.Location = New System.Drawing.Point(3, 158)
        Me.Frame17.Name = "Frame17"
        Me.Frame17.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame17.Size = New System.Drawing.Size(556, 127)
        Me.Frame17.TabIndex = 1
        Me.Frame17.TabStop = False
        Me.Frame17.Text = "Číslování složenek"
        '
        'optCislovaniSlozenek0
        '
        Me.optCislovaniSlozenek0.BackColor = System.Drawing.SystemColors.Control
        Me.optCislovaniSlozenek0.Checked = True
        Me.optCislovaniSlozenek0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCislovaniSlozenek0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optCislovaniSlozenek0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCislovaniSlozenek0.Location = New System.Drawing.Point(18, 21)
        Me.optCislovaniSlozenek0.Name = "optCislovaniSlozenek0"
        Me.optCislovaniSlozenek0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCislovaniSlozenek0.Size = New System.Drawing.Size(198, 19)
        Me.optCislovaniSlozenek0.TabIndex = 0
        Me.optCislovaniSlozenek0.TabStop = True
        Me.optCislovaniSlozenek0.Text = "Původní (číslo klienta+mm+yy)"
        Me.optCislovaniSlozenek0.UseVisualStyleBackColor = True
        '
        'optCislovaniSlozenek1
        '
        Me.optCislovaniSlozenek1.BackColor = System.Drawing.SystemColors.Control
        Me.optCislovaniSlozenek1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCislovaniSlozenek1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optCislovaniSlozenek1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCislovaniSlozenek1.Location = New System.Drawing.Point(18, 39)
        Me.optCislovaniSlozenek1.Name = "optCislovaniSlozenek1"
        Me.optCislovaniSlozenek1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCislovaniSlozenek1.Size = New System.Drawing.Size(61, 19)
        Me.optCislovaniSlozenek1.TabIndex = 1
        Me.optCislovaniSlozenek1.TabStop = True
        Me.optCislovaniSlozenek1.Text = "Vlastní"
        Me.optCislovaniSlozenek1.UseVisualStyleBackColor = True
        '
        'txtCislovaniSlozenekVs
        '
        Me.txtCislovaniSlozenekVs.AcceptsReturn = True
        Me.txtCislovaniSlozenekVs.BackColor = System.Drawing.SystemColors.Window
        Me.txtCislovaniSlozenekVs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCislovaniSlozenekVs.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCislovaniSlozenekVs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCislovaniSlozenekVs.Location = New System.Drawing.Point(81, 42)
        Me.txtCislovaniSlozenekVs.Name = "txtCislovaniSlozenekVs"
        Me.txtCislovaniSlozenekVs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCislovaniSlozenekVs.Size = New System.Drawing.Size(135, 23)
        Me.txtCislovaniSlozenekVs.TabIndex = 2
        '
        'chkUseSSSlozenky
        '
        Me.chkUseSSSlozenky.AutoSize = True
        Me.chkUseSSSlozenky.BackColor = System.Drawing.SystemColors.Control
        Me.chkUseSSSlozenky.Checked = True
        Me.chkUseSSSlozenky.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkUseSSSlozenky.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkUseSSSlozenky.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chkUseSSSlozenky.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkUseSSSlozenky.Location = New System.Drawing.Point(18, 69)
        Me.chkUseSSSlozenky.Name = "chkUseSSSlozenky"
        Me.chkUseSSSlozenky.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkUseSSSlozenky.Size = New System.Drawing.Size(206, 19)
        Me.chkUseSSSlozenky.TabIndex = 3
        Me.chkUseSSSlozenky.Text = "Používat rovněž specifický symbol"
        Me.chkUseSSSlozenky.UseVisualStyleBackColor = True
        '
        'txtCislovaniSlozenekSS
        '
        Me.txtCislovaniSlozenekSS.AcceptsReturn = True
        Me.txtCislovaniSlozenekSS.BackColor = System.Drawing.SystemColors.Window
        Me.txtCislovaniSlozenekSS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCislovaniSlozenekSS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCislovaniSlozenekSS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCislovaniSlozenekSS.Location = New System.Drawing.Point(81, 91)
        Me.txtCislovaniSlozenekSS.Name = "txtCislovaniSlozenekSS"
        Me.txtCislovaniSlozenekSS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCislovaniSlozenekSS.Size = New System.Drawing.Size(135, 23)
        Me.txtCislovaniSlozenekSS.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(228, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(325, 113)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = resources.GetString("Label7.Text")
        '
        'tabObedy
        '
        Me.tabObedy.Controls.Add(Me.Frame10)
        Me.tabObedy.Location = New System.Drawing.Point(4, 22)
        Me.tabObedy.Name = "tabObedy"
        Me.tabObedy.Size = New System.Drawing.Size(563, 309)
        Me.tabObedy.TabIndex = 1
        Me.tabObedy.Text = "Obědy"
        Me.tabObedy.UseVisualStyleBackColor = True
        '
        'Frame10
        '
        Me.Frame10.BackColor = System.Drawing.SystemColors.Control
        Me.Frame10.Controls.Add(Me.chkPoznamkaKTrase)
        Me.Frame10.Controls.Add(Me.txtCenaPrNE)
        Me.Frame10.Controls.Add(Me.txtCenaPrVS)
        Me.Frame10.Controls.Add(Me.txtCenaNe)
        Me.Frame10.Controls.Add(Me.txtCenaVs)
        Me.Frame10.Controls.Add(Me.Label3)
        Me.Frame10.Controls.Add(Me.Label2)
        Me.Frame10.Controls.Add(Me.lblTip)
        Me.Frame10.Controls.Add(Me.Label1)
        Me.Frame10.Controls.Add(Me.lblCenaVs)
        Me.Frame10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Frame10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame10.Location = New System.Drawing.Point(3, 3)
        Me.Frame10.Name = "Frame10"
        Me.Frame10.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame10.Size = New System.Drawing.Size(556, 282)
        Me.Frame10.TabIndex = 0
        Me.Frame10.TabStop = False
        Me.Frame10.Text = "Cena"
        '
        'chkPoznamkaKTrase
        '
        Me.chkPoznamkaKTrase.AutoSize = True
        Me.chkPoznamkaKTrase.Location = New System.Drawing.Point(233, 103)
        Me.chkPoznamkaKTrase.Name = "chkPoznamkaKTrase"
        Me.chkPoznamkaKTrase.Size = New System.Drawing.Size(285, 19)
        Me.chkPoznamkaKTrase.TabIndex = 8
        Me.chkPoznamkaKTrase.Text = "Na stvrzenky za obědy tisknout Poznámku k trase"
        Me.chkPoznamkaKTrase.UseVisualStyleBackColor = True
        '
        'txtCenaPrNE
        '
        Me.txtCenaPrNE.AcceptsReturn = True
        Me.txtCenaPrNE.BackColor = System.Drawing.SystemColors.Window
        Me.txtCenaPrNE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCenaPrNE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCenaPrNE.Location = New System.Drawing.Point(150, 99)
        Me.txtCenaPrNE.Name = "txtCenaPrNE"
        Me.txtCenaPrNE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCenaPrNE.Size = New System.Drawing.Size(58, 23)
        Me.txtCenaPrNE.TabIndex = 7
        Me.txtCenaPrNE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCenaPrVS
        '
        Me.txtCenaPrVS.AcceptsReturn = True
        Me.txtCenaPrVS.BackColor = System.Drawing.SystemColors.Window
        Me.txtCenaPrVS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCenaPrVS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCenaPrVS.Location = New System.Drawing.Point(150, 72)
        Me.txtCenaPrVS.Name = "txtCenaPrVS"
        Me.txtCenaPrVS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCenaPrVS.Size = New System.Drawing.Size(58, 23)
        Me.txtCenaPrVS.TabIndex = 5
        Me.txtCenaPrVS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCenaNe
        '
        Me.txtCenaNe.AcceptsReturn = True
        Me.txtCenaNe.BackColor = System.Drawing.SystemColors.Window
        Me.txtCenaNe.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCenaNe.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCenaNe.Location = New System.Drawing.Point(150, 42)
        Me.txtCenaNe.Name = "txtCenaNe"
        Me.txtCenaNe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCenaNe.Size = New System.Drawing.Size(58, 23)
        Me.txtCenaNe.TabIndex = 3
        Me.txtCenaNe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCenaVs
        '
        Me.txtCenaVs.AcceptsReturn = True
        Me.txtCenaVs.BackColor = System.Drawing.SystemColors.Window
        Me.txtCenaVs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCenaVs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCenaVs.Location = New System.Drawing.Point(150, 15)
        Me.txtCenaVs.Name = "txtCenaVs"
        Me.txtCenaVs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCenaVs.Size = New System.Drawing.Size(58, 23)
        Me.txtCenaVs.TabIndex = 1
        Me.txtCenaVs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(7, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(109, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Pracovníci víkendy:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(7, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(125, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Pracovníci všední den:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTip
        '
        Me.lblTip.BackColor = System.Drawing.SystemColors.Control
        Me.lblTip.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTip.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTip.Location = New System.Drawing.Point(10, 161)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTip.Size = New System.Drawing.Size(466, 62)
        Me.lblTip.TabIndex = 9
        Me.lblTip.Text = "Změníte-li cenu oběda, nepromítne se tato změna do existujících záznamů. Týká se p" &
    "ouze nových záznamů, a to ještě jen těch, u nichž jste při vyplňování ceny oběda" &
    " v kartě klienta nechali nuly."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(7, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(87, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Klienti víkendy:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCenaVs
        '
        Me.lblCenaVs.AutoSize = True
        Me.lblCenaVs.BackColor = System.Drawing.SystemColors.Control
        Me.lblCenaVs.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCenaVs.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCenaVs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCenaVs.Location = New System.Drawing.Point(7, 18)
        Me.lblCenaVs.Name = "lblCenaVs"
        Me.lblCenaVs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCenaVs.Size = New System.Drawing.Size(103, 15)
        Me.lblCenaVs.TabIndex = 0
        Me.lblCenaVs.Text = "Klienti všední den:"
        Me.lblCenaVs.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tabSetreniASmlouvy
        '
        Me.tabSetreniASmlouvy.BackColor = System.Drawing.Color.Transparent
        Me.tabSetreniASmlouvy.Controls.Add(Me.GroupBox3)
        Me.tabSetreniASmlouvy.Controls.Add(Me.Frame2)
        Me.tabSetreniASmlouvy.Controls.Add(Me.fraRozhodnuti)
        Me.tabSetreniASmlouvy.Controls.Add(Me.fraSetreni)
        Me.tabSetreniASmlouvy.Location = New System.Drawing.Point(4, 22)
        Me.tabSetreniASmlouvy.Name = "tabSetreniASmlouvy"
        Me.tabSetreniASmlouvy.Size = New System.Drawing.Size(563, 309)
        Me.tabSetreniASmlouvy.TabIndex = 2
        Me.tabSetreniASmlouvy.Text = "Šetření a Smlouvy"
        Me.tabSetreniASmlouvy.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lnkVychoziCesta)
        Me.GroupBox3.Controls.Add(Me.lblCestaKSablone)
        Me.GroupBox3.Controls.Add(Me.lnkNastavit)
        Me.GroupBox3.Location = New System.Drawing.Point(14, 214)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(535, 59)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Cesta k šablonám"
        '
        'lnkVychoziCesta
        '
        Me.lnkVychoziCesta.AutoSize = True
        Me.lnkVychoziCesta.Location = New System.Drawing.Point(482, 17)
        Me.lnkVychoziCesta.Name = "lnkVychoziCesta"
        Me.lnkVychoziCesta.Size = New System.Drawing.Size(48, 15)
        Me.lnkVychoziCesta.TabIndex = 2
        Me.lnkVychoziCesta.TabStop = True
        Me.lnkVychoziCesta.Text = "Výchozí"
        '
        'lblCestaKSablone
        '
        Me.lblCestaKSablone.Location = New System.Drawing.Point(7, 17)
        Me.lblCestaKSablone.Name = "lblCestaKSablone"
        Me.lblCestaKSablone.Size = New System.Drawing.Size(322, 39)
        Me.lblCestaKSablone.TabIndex = 0
        Me.lblCestaKSablone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lnkNastavit
        '
        Me.lnkNastavit.AutoSize = True
        Me.lnkNastavit.Location = New System.Drawing.Point(399, 17)
        Me.lnkNastavit.Name = "lnkNastavit"
        Me.lnkNastavit.Size = New System.Drawing.Size(50, 15)
        Me.lnkNastavit.TabIndex = 1
        Me.lnkNastavit.TabStop = True
        Me.lnkNastavit.Text = "Nastavit"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.cmdSablony)
        Me.Frame2.Controls.Add(Me.optSablonaNikdy)
        Me.Frame2.Controls.Add(Me.optSablonaVzdy)
        Me.Frame2.Controls.Add(Me.optSablonaKdyzNedostupna)
        Me.Frame2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(15, 125)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(534, 83)
        Me.Frame2.TabIndex = 2
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Export do textového editoru"
        '
        'cmdSablony
        '
        Me.cmdSablony.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSablony.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSablony.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdSablony.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSablony.Location = New System.Drawing.Point(401, 38)
        Me.cmdSablony.Name = "cmdSablony"
        Me.cmdSablony.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSablony.Size = New System.Drawing.Size(123, 25)
        Me.cmdSablony.TabIndex = 2
        Me.cmdSablony.Text = "Upravit šablonu ..."
        Me.cmdSablony.UseVisualStyleBackColor = True
        '
        'optSablonaNikdy
        '
        Me.optSablonaNikdy.AutoSize = True
        Me.optSablonaNikdy.BackColor = System.Drawing.SystemColors.Control
        Me.optSablonaNikdy.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSablonaNikdy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optSablonaNikdy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSablonaNikdy.Location = New System.Drawing.Point(9, 15)
        Me.optSablonaNikdy.Name = "optSablonaNikdy"
        Me.optSablonaNikdy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSablonaNikdy.Size = New System.Drawing.Size(216, 19)
        Me.optSablonaNikdy.TabIndex = 0
        Me.optSablonaNikdy.TabStop = True
        Me.optSablonaNikdy.Text = "Nikdy se neptat na umístění šablony"
        Me.optSablonaNikdy.UseVisualStyleBackColor = True
        '
        'optSablonaVzdy
        '
        Me.optSablonaVzdy.AutoSize = True
        Me.optSablonaVzdy.BackColor = System.Drawing.SystemColors.Control
        Me.optSablonaVzdy.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSablonaVzdy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optSablonaVzdy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSablonaVzdy.Location = New System.Drawing.Point(9, 38)
        Me.optSablonaVzdy.Name = "optSablonaVzdy"
        Me.optSablonaVzdy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSablonaVzdy.Size = New System.Drawing.Size(197, 19)
        Me.optSablonaVzdy.TabIndex = 1
        Me.optSablonaVzdy.TabStop = True
        Me.optSablonaVzdy.Text = "Vždy se ptát na umístění šablony"
        Me.optSablonaVzdy.UseVisualStyleBackColor = True
        '
        'optSablonaKdyzNedostupna
        '
        Me.optSablonaKdyzNedostupna.AutoSize = True
        Me.optSablonaKdyzNedostupna.BackColor = System.Drawing.SystemColors.Control
        Me.optSablonaKdyzNedostupna.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSablonaKdyzNedostupna.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optSablonaKdyzNedostupna.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSablonaKdyzNedostupna.Location = New System.Drawing.Point(9, 60)
        Me.optSablonaKdyzNedostupna.Name = "optSablonaKdyzNedostupna"
        Me.optSablonaKdyzNedostupna.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSablonaKdyzNedostupna.Size = New System.Drawing.Size(287, 19)
        Me.optSablonaKdyzNedostupna.TabIndex = 3
        Me.optSablonaKdyzNedostupna.TabStop = True
        Me.optSablonaKdyzNedostupna.Text = "Ptát se na umístění šablony, pokud je nedostupná"
        Me.optSablonaKdyzNedostupna.UseVisualStyleBackColor = True
        '
        'fraRozhodnuti
        '
        Me.fraRozhodnuti.BackColor = System.Drawing.SystemColors.Control
        Me.fraRozhodnuti.Controls.Add(Me.cmdMore)
        Me.fraRozhodnuti.Controls.Add(Me.lblRozhodnutiSeNyni)
        Me.fraRozhodnuti.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fraRozhodnuti.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraRozhodnuti.Location = New System.Drawing.Point(15, 71)
        Me.fraRozhodnuti.Name = "fraRozhodnuti"
        Me.fraRozhodnuti.Padding = New System.Windows.Forms.Padding(0)
        Me.fraRozhodnuti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraRozhodnuti.Size = New System.Drawing.Size(534, 48)
        Me.fraRozhodnuti.TabIndex = 1
        Me.fraRozhodnuti.TabStop = False
        Me.fraRozhodnuti.Text = "Smlouvy"
        '
        'cmdMore
        '
        Me.cmdMore.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMore.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMore.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdMore.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMore.Location = New System.Drawing.Point(401, 15)
        Me.cmdMore.Name = "cmdMore"
        Me.cmdMore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMore.Size = New System.Drawing.Size(123, 25)
        Me.cmdMore.TabIndex = 0
        Me.cmdMore.Text = "Nastavit..."
        Me.cmdMore.UseVisualStyleBackColor = True
        '
        'lblRozhodnutiSeNyni
        '
        Me.lblRozhodnutiSeNyni.BackColor = System.Drawing.SystemColors.Control
        Me.lblRozhodnutiSeNyni.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRozhodnutiSeNyni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRozhodnutiSeNyni.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRozhodnutiSeNyni.Location = New System.Drawing.Point(6, 21)
        Me.lblRozhodnutiSeNyni.Name = "lblRozhodnutiSeNyni"
        Me.lblRozhodnutiSeNyni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRozhodnutiSeNyni.Size = New System.Drawing.Size(322, 22)
        Me.lblRozhodnutiSeNyni.TabIndex = 1
        Me.lblRozhodnutiSeNyni.Text = "Smlouvy se nyní nastavují v samostatném okně. "
        '
        'fraSetreni
        '
        Me.fraSetreni.BackColor = System.Drawing.SystemColors.Control
        Me.fraSetreni.Controls.Add(Me.txtCisloSetreni)
        Me.fraSetreni.Controls.Add(Me.Label4)
        Me.fraSetreni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fraSetreni.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSetreni.Location = New System.Drawing.Point(15, 13)
        Me.fraSetreni.Name = "fraSetreni"
        Me.fraSetreni.Padding = New System.Windows.Forms.Padding(0)
        Me.fraSetreni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSetreni.Size = New System.Drawing.Size(534, 52)
        Me.fraSetreni.TabIndex = 0
        Me.fraSetreni.TabStop = False
        Me.fraSetreni.Text = "Šetření"
        '
        'txtCisloSetreni
        '
        Me.txtCisloSetreni.AcceptsReturn = True
        Me.txtCisloSetreni.BackColor = System.Drawing.SystemColors.Window
        Me.txtCisloSetreni.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCisloSetreni.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCisloSetreni.Location = New System.Drawing.Point(401, 20)
        Me.txtCisloSetreni.Name = "txtCisloSetreni"
        Me.txtCisloSetreni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCisloSetreni.Size = New System.Drawing.Size(123, 23)
        Me.txtCisloSetreni.TabIndex = 1
        Me.txtCisloSetreni.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(230, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(147, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Číslo následujícího šetření:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tabPodpora
        '
        Me.tabPodpora.Controls.Add(Me.fraTisk)
        Me.tabPodpora.Location = New System.Drawing.Point(4, 22)
        Me.tabPodpora.Name = "tabPodpora"
        Me.tabPodpora.Size = New System.Drawing.Size(563, 309)
        Me.tabPodpora.TabIndex = 3
        Me.tabPodpora.Text = "Podpora"
        Me.tabPodpora.UseVisualStyleBackColor = True
        '
        'fraTisk
        '
        Me.fraTisk.BackColor = System.Drawing.SystemColors.Control
        Me.fraTisk.Controls.Add(Me.Label19)
        Me.fraTisk.Controls.Add(Me.txtProxy)
        Me.fraTisk.Controls.Add(Me.Label6)
        Me.fraTisk.Controls.Add(Me.PictureBox1)
        Me.fraTisk.Controls.Add(Me.txtPodpora)
        Me.fraTisk.Controls.Add(Me.Label35)
        Me.fraTisk.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fraTisk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraTisk.Location = New System.Drawing.Point(12, 33)
        Me.fraTisk.Name = "fraTisk"
        Me.fraTisk.Padding = New System.Windows.Forms.Padding(0)
        Me.fraTisk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTisk.Size = New System.Drawing.Size(472, 133)
        Me.fraTisk.TabIndex = 0
        Me.fraTisk.TabStop = False
        Me.fraTisk.Text = "Uživatelská podpora"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(12, 54)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(105, 15)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Proxy server (je-li):"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(41, 98)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(428, 32)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Pokud zde správně vyplníte přihlašovací jméno pro stahování nových verzí programu," &
    " bude Vás aplikace informovat o stavu Vaší uživatelské podpory."
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.Image = Global.PELVALIX.My.Resources.Resources.tip24x24
        Me.PictureBox1.Location = New System.Drawing.Point(11, 98)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.TabIndex = 25
        Me.PictureBox1.TabStop = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(12, 27)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(254, 15)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Přihlašovací jméno pro stahování nových verzí:"
        '
        'tabPC
        '
        Me.tabPC.Controls.Add(Me.optPocitacMistni)
        Me.tabPC.Controls.Add(Me.optPocitacPokladna)
        Me.tabPC.Controls.Add(Me.optPocitacMistniSObedy)
        Me.tabPC.Controls.Add(Me.optPocitacObedy)
        Me.tabPC.Controls.Add(Me.optPocitacCentralni)
        Me.tabPC.Controls.Add(Me._lblPopis_0)
        Me.tabPC.Controls.Add(Me._lblPopis_5)
        Me.tabPC.Controls.Add(Me._lblPopis_1)
        Me.tabPC.Controls.Add(Me._lblPopis_2)
        Me.tabPC.Controls.Add(Me._lblPopis_3)
        Me.tabPC.Location = New System.Drawing.Point(4, 22)
        Me.tabPC.Name = "tabPC"
        Me.tabPC.Size = New System.Drawing.Size(563, 309)
        Me.tabPC.TabIndex = 4
        Me.tabPC.Text = "PC"
        Me.tabPC.UseVisualStyleBackColor = True
        '
        'optPocitacMistni
        '
        Me.optPocitacMistni.BackColor = System.Drawing.SystemColors.Control
        Me.optPocitacMistni.Checked = True
        Me.optPocitacMistni.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPocitacMistni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optPocitacMistni.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPocitacMistni.Location = New System.Drawing.Point(9, 24)
        Me.optPocitacMistni.Name = "optPocitacMistni"
        Me.optPocitacMistni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPocitacMistni.Size = New System.Drawing.Size(112, 19)
        Me.optPocitacMistni.TabIndex = 0
        Me.optPocitacMistni.TabStop = True
        Me.optPocitacMistni.Text = "Místní okrsek"
        Me.optPocitacMistni.UseVisualStyleBackColor = True
        '
        'optPocitacPokladna
        '
        Me.optPocitacPokladna.BackColor = System.Drawing.SystemColors.Control
        Me.optPocitacPokladna.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPocitacPokladna.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optPocitacPokladna.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPocitacPokladna.Location = New System.Drawing.Point(9, 210)
        Me.optPocitacPokladna.Name = "optPocitacPokladna"
        Me.optPocitacPokladna.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPocitacPokladna.Size = New System.Drawing.Size(106, 33)
        Me.optPocitacPokladna.TabIndex = 8
        Me.optPocitacPokladna.Text = "Pokladna"
        Me.optPocitacPokladna.UseVisualStyleBackColor = True
        '
        'optPocitacMistniSObedy
        '
        Me.optPocitacMistniSObedy.BackColor = System.Drawing.SystemColors.Control
        Me.optPocitacMistniSObedy.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPocitacMistniSObedy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optPocitacMistniSObedy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPocitacMistniSObedy.Location = New System.Drawing.Point(9, 62)
        Me.optPocitacMistniSObedy.Name = "optPocitacMistniSObedy"
        Me.optPocitacMistniSObedy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPocitacMistniSObedy.Size = New System.Drawing.Size(112, 51)
        Me.optPocitacMistniSObedy.TabIndex = 2
        Me.optPocitacMistniSObedy.Text = "Okrsek s obědy"
        Me.optPocitacMistniSObedy.UseVisualStyleBackColor = True
        '
        'optPocitacObedy
        '
        Me.optPocitacObedy.BackColor = System.Drawing.SystemColors.Control
        Me.optPocitacObedy.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPocitacObedy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optPocitacObedy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPocitacObedy.Location = New System.Drawing.Point(9, 119)
        Me.optPocitacObedy.Name = "optPocitacObedy"
        Me.optPocitacObedy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPocitacObedy.Size = New System.Drawing.Size(115, 44)
        Me.optPocitacObedy.TabIndex = 4
        Me.optPocitacObedy.Text = "Evidence obědů"
        Me.optPocitacObedy.UseVisualStyleBackColor = True
        '
        'optPocitacCentralni
        '
        Me.optPocitacCentralni.BackColor = System.Drawing.SystemColors.Control
        Me.optPocitacCentralni.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPocitacCentralni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optPocitacCentralni.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPocitacCentralni.Location = New System.Drawing.Point(9, 169)
        Me.optPocitacCentralni.Name = "optPocitacCentralni"
        Me.optPocitacCentralni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPocitacCentralni.Size = New System.Drawing.Size(112, 35)
        Me.optPocitacCentralni.TabIndex = 6
        Me.optPocitacCentralni.Text = "Centrální počítač"
        Me.optPocitacCentralni.UseVisualStyleBackColor = True
        '
        '_lblPopis_0
        '
        Me._lblPopis_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblPopis_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPopis_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._lblPopis_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblPopis_0.Location = New System.Drawing.Point(127, 13)
        Me._lblPopis_0.Name = "_lblPopis_0"
        Me._lblPopis_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPopis_0.Size = New System.Drawing.Size(362, 54)
        Me._lblPopis_0.TabIndex = 1
        Me._lblPopis_0.Text = "Počítač, na kterém se budou evidovat úkony, ale ne obědy. Z tohoto počítače je mož" &
    "no nahrát data na počítač 'Evidence obědů'."
        '
        '_lblPopis_5
        '
        Me._lblPopis_5.BackColor = System.Drawing.SystemColors.Control
        Me._lblPopis_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPopis_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._lblPopis_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblPopis_5.Location = New System.Drawing.Point(132, 218)
        Me._lblPopis_5.Name = "_lblPopis_5"
        Me._lblPopis_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPopis_5.Size = New System.Drawing.Size(362, 25)
        Me._lblPopis_5.TabIndex = 9
        Me._lblPopis_5.Text = "PC přebírá všechnu evidenci z importovaných dat."
        '
        '_lblPopis_1
        '
        Me._lblPopis_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblPopis_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPopis_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._lblPopis_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblPopis_1.Location = New System.Drawing.Point(127, 78)
        Me._lblPopis_1.Name = "_lblPopis_1"
        Me._lblPopis_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPopis_1.Size = New System.Drawing.Size(362, 35)
        Me._lblPopis_1.TabIndex = 3
        Me._lblPopis_1.Text = "Použijte pro počítač, na kterém se budou evidovat jak úkony, tak i obědy."
        '
        '_lblPopis_2
        '
        Me._lblPopis_2.BackColor = System.Drawing.SystemColors.Control
        Me._lblPopis_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPopis_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._lblPopis_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblPopis_2.Location = New System.Drawing.Point(130, 132)
        Me._lblPopis_2.Name = "_lblPopis_2"
        Me._lblPopis_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPopis_2.Size = New System.Drawing.Size(362, 31)
        Me._lblPopis_2.TabIndex = 5
        Me._lblPopis_2.Text = "Použijte, pokud se na tomto počítači budou evidovat pouze obědy."
        '
        '_lblPopis_3
        '
        Me._lblPopis_3.BackColor = System.Drawing.SystemColors.Control
        Me._lblPopis_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPopis_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._lblPopis_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblPopis_3.Location = New System.Drawing.Point(132, 173)
        Me._lblPopis_3.Name = "_lblPopis_3"
        Me._lblPopis_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPopis_3.Size = New System.Drawing.Size(362, 28)
        Me._lblPopis_3.TabIndex = 7
        Me._lblPopis_3.Text = "Použijte pro počítač, na němž se evidují centrální data."
        '
        'tabStvrzenky
        '
        Me.tabStvrzenky.Controls.Add(Me.Label20)
        Me.tabStvrzenky.Controls.Add(Me.lblNadpisStvrzenkyObedy)
        Me.tabStvrzenky.Controls.Add(Me.txtNadpisStvrzenkyObedy)
        Me.tabStvrzenky.Controls.Add(Me.lblNadpisStvrzenkyPriklad)
        Me.tabStvrzenky.Controls.Add(Me.lblNadpisStvrzenky)
        Me.tabStvrzenky.Controls.Add(Me.txtNadpisStvrzenkyUkony)
        Me.tabStvrzenky.Controls.Add(Me.chkNovyFormatHodinStvrzenka)
        Me.tabStvrzenky.Controls.Add(Me.fraCislovaniStvrzenek)
        Me.tabStvrzenky.Controls.Add(Me.Label10)
        Me.tabStvrzenky.Location = New System.Drawing.Point(4, 22)
        Me.tabStvrzenky.Name = "tabStvrzenky"
        Me.tabStvrzenky.Size = New System.Drawing.Size(563, 309)
        Me.tabStvrzenky.TabIndex = 5
        Me.tabStvrzenky.Text = "Stvrzenky"
        Me.tabStvrzenky.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(373, 54)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(125, 15)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "například ""Stvrzenka"". "
        '
        'lblNadpisStvrzenkyObedy
        '
        Me.lblNadpisStvrzenkyObedy.AutoSize = True
        Me.lblNadpisStvrzenkyObedy.Location = New System.Drawing.Point(18, 54)
        Me.lblNadpisStvrzenkyObedy.Name = "lblNadpisStvrzenkyObedy"
        Me.lblNadpisStvrzenkyObedy.Size = New System.Drawing.Size(143, 15)
        Me.lblNadpisStvrzenkyObedy.TabIndex = 3
        Me.lblNadpisStvrzenkyObedy.Text = "Nadpis stvrzenky (obědy):"
        '
        'txtNadpisStvrzenkyObedy
        '
        Me.txtNadpisStvrzenkyObedy.AcceptsReturn = True
        Me.txtNadpisStvrzenkyObedy.BackColor = System.Drawing.SystemColors.Window
        Me.txtNadpisStvrzenkyObedy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNadpisStvrzenkyObedy.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNadpisStvrzenkyObedy.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNadpisStvrzenkyObedy.Location = New System.Drawing.Point(181, 51)
        Me.txtNadpisStvrzenkyObedy.Name = "txtNadpisStvrzenkyObedy"
        Me.txtNadpisStvrzenkyObedy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNadpisStvrzenkyObedy.Size = New System.Drawing.Size(154, 23)
        Me.txtNadpisStvrzenkyObedy.TabIndex = 4
        '
        'lblNadpisStvrzenkyPriklad
        '
        Me.lblNadpisStvrzenkyPriklad.AutoSize = True
        Me.lblNadpisStvrzenkyPriklad.Location = New System.Drawing.Point(373, 21)
        Me.lblNadpisStvrzenkyPriklad.Name = "lblNadpisStvrzenkyPriklad"
        Me.lblNadpisStvrzenkyPriklad.Size = New System.Drawing.Size(125, 15)
        Me.lblNadpisStvrzenkyPriklad.TabIndex = 2
        Me.lblNadpisStvrzenkyPriklad.Text = "například ""Stvrzenka"". "
        '
        'lblNadpisStvrzenky
        '
        Me.lblNadpisStvrzenky.AutoSize = True
        Me.lblNadpisStvrzenky.Location = New System.Drawing.Point(18, 21)
        Me.lblNadpisStvrzenky.Name = "lblNadpisStvrzenky"
        Me.lblNadpisStvrzenky.Size = New System.Drawing.Size(143, 15)
        Me.lblNadpisStvrzenky.TabIndex = 0
        Me.lblNadpisStvrzenky.Text = "Nadpis stvrzenky (úkony):"
        '
        'txtNadpisStvrzenkyUkony
        '
        Me.txtNadpisStvrzenkyUkony.AcceptsReturn = True
        Me.txtNadpisStvrzenkyUkony.BackColor = System.Drawing.SystemColors.Window
        Me.txtNadpisStvrzenkyUkony.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNadpisStvrzenkyUkony.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNadpisStvrzenkyUkony.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNadpisStvrzenkyUkony.Location = New System.Drawing.Point(181, 18)
        Me.txtNadpisStvrzenkyUkony.Name = "txtNadpisStvrzenkyUkony"
        Me.txtNadpisStvrzenkyUkony.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNadpisStvrzenkyUkony.Size = New System.Drawing.Size(154, 23)
        Me.txtNadpisStvrzenkyUkony.TabIndex = 1
        '
        'chkNovyFormatHodinStvrzenka
        '
        Me.chkNovyFormatHodinStvrzenka.AutoSize = True
        Me.chkNovyFormatHodinStvrzenka.Location = New System.Drawing.Point(21, 266)
        Me.chkNovyFormatHodinStvrzenka.Name = "chkNovyFormatHodinStvrzenka"
        Me.chkNovyFormatHodinStvrzenka.Size = New System.Drawing.Size(431, 19)
        Me.chkNovyFormatHodinStvrzenka.TabIndex = 8
        Me.chkNovyFormatHodinStvrzenka.Text = "Používat u stvrzenek formátování času (1:30) namísto desetinných čísel (1,50)"
        Me.chkNovyFormatHodinStvrzenka.UseVisualStyleBackColor = True
        '
        'fraCislovaniStvrzenek
        '
        Me.fraCislovaniStvrzenek.BackColor = System.Drawing.SystemColors.Control
        Me.fraCislovaniStvrzenek.Controls.Add(Me.optCislovaniStvrzenek0)
        Me.fraCislovaniStvrzenek.Controls.Add(Me.optCislovaniStvrzenek1)
        Me.fraCislovaniStvrzenek.Controls.Add(Me.txtCislovaniStvrzenekVS)
        Me.fraCislovaniStvrzenek.Controls.Add(Me.chkUseSS)
        Me.fraCislovaniStvrzenek.Controls.Add(Me.txtCislovaniStvrzenekSS)
        Me.fraCislovaniStvrzenek.Controls.Add(Me.lblCislovaniLegenda)
        Me.fraCislovaniStvrzenek.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fraCislovaniStvrzenek.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraCislovaniStvrzenek.Location = New System.Drawing.Point(3, 127)
        Me.fraCislovaniStvrzenek.Name = "fraCislovaniStvrzenek"
        Me.fraCislovaniStvrzenek.Padding = New System.Windows.Forms.Padding(0)
        Me.fraCislovaniStvrzenek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCislovaniStvrzenek.Size = New System.Drawing.Size(556, 121)
        Me.fraCislovaniStvrzenek.TabIndex = 7
        Me.fraCislovaniStvrzenek.TabStop = False
        Me.fraCislovaniStvrzenek.Text = "Číslování stvrzenek"
        '
        'optCislovaniStvrzenek0
        '
        Me.optCislovaniStvrzenek0.BackColor = System.Drawing.SystemColors.Control
        Me.optCislovaniStvrzenek0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCislovaniStvrzenek0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optCislovaniStvrzenek0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCislovaniStvrzenek0.Location = New System.Drawing.Point(18, 21)
        Me.optCislovaniStvrzenek0.Name = "optCislovaniStvrzenek0"
        Me.optCislovaniStvrzenek0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCislovaniStvrzenek0.Size = New System.Drawing.Size(217, 19)
        Me.optCislovaniStvrzenek0.TabIndex = 0
        Me.optCislovaniStvrzenek0.TabStop = True
        Me.optCislovaniStvrzenek0.Text = "Původní (číslo klienta+mm+yy)"
        Me.optCislovaniStvrzenek0.UseVisualStyleBackColor = True
        '
        'optCislovaniStvrzenek1
        '
        Me.optCislovaniStvrzenek1.BackColor = System.Drawing.SystemColors.Control
        Me.optCislovaniStvrzenek1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCislovaniStvrzenek1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.optCislovaniStvrzenek1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCislovaniStvrzenek1.Location = New System.Drawing.Point(18, 42)
        Me.optCislovaniStvrzenek1.Name = "optCislovaniStvrzenek1"
        Me.optCislovaniStvrzenek1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCislovaniStvrzenek1.Size = New System.Drawing.Size(61, 19)
        Me.optCislovaniStvrzenek1.TabIndex = 1
        Me.optCislovaniStvrzenek1.TabStop = True
        Me.optCislovaniStvrzenek1.Text = "Vlastní"
        Me.optCislovaniStvrzenek1.UseVisualStyleBackColor = True
        '
        'txtCislovaniStvrzenekVS
        '
        Me.txtCislovaniStvrzenekVS.AcceptsReturn = True
        Me.txtCislovaniStvrzenekVS.BackColor = System.Drawing.SystemColors.Window
        Me.txtCislovaniStvrzenekVS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCislovaniStvrzenekVS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCislovaniStvrzenekVS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCislovaniStvrzenekVS.Location = New System.Drawing.Point(81, 43)
        Me.txtCislovaniStvrzenekVS.Name = "txtCislovaniStvrzenekVS"
        Me.txtCislovaniStvrzenekVS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCislovaniStvrzenekVS.Size = New System.Drawing.Size(154, 23)
        Me.txtCislovaniStvrzenekVS.TabIndex = 2
        '
        'chkUseSS
        '
        Me.chkUseSS.BackColor = System.Drawing.SystemColors.Control
        Me.chkUseSS.Checked = True
        Me.chkUseSS.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkUseSS.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkUseSS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chkUseSS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkUseSS.Location = New System.Drawing.Point(18, 72)
        Me.chkUseSS.Name = "chkUseSS"
        Me.chkUseSS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkUseSS.Size = New System.Drawing.Size(217, 16)
        Me.chkUseSS.TabIndex = 3
        Me.chkUseSS.Text = "Používat rovněž specifický symbol"
        Me.chkUseSS.UseVisualStyleBackColor = True
        '
        'txtCislovaniStvrzenekSS
        '
        Me.txtCislovaniStvrzenekSS.AcceptsReturn = True
        Me.txtCislovaniStvrzenekSS.BackColor = System.Drawing.SystemColors.Window
        Me.txtCislovaniStvrzenekSS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCislovaniStvrzenekSS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCislovaniStvrzenekSS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCislovaniStvrzenekSS.Location = New System.Drawing.Point(81, 93)
        Me.txtCislovaniStvrzenekSS.Name = "txtCislovaniStvrzenekSS"
        Me.txtCislovaniStvrzenekSS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCislovaniStvrzenekSS.Size = New System.Drawing.Size(154, 23)
        Me.txtCislovaniStvrzenekSS.TabIndex = 5
        '
        'lblCislovaniLegenda
        '
        Me.lblCislovaniLegenda.BackColor = System.Drawing.SystemColors.Control
        Me.lblCislovaniLegenda.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCislovaniLegenda.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCislovaniLegenda.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCislovaniLegenda.Location = New System.Drawing.Point(249, 15)
        Me.lblCislovaniLegenda.Name = "lblCislovaniLegenda"
        Me.lblCislovaniLegenda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCislovaniLegenda.Size = New System.Drawing.Size(304, 97)
        Me.lblCislovaniLegenda.TabIndex = 4
        Me.lblCislovaniLegenda.Text = resources.GetString("lblCislovaniLegenda.Text")
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(18, 75)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(512, 49)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Ostatní informace na Stvrzence se nyní nastavují přímo v okně náhledu před tiskem " &
    "pomocí tlačítka ""Přizpůsobit""."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tabOffice
        '
        Me.tabOffice.Controls.Add(Me.GroupBox4)
        Me.tabOffice.Controls.Add(Me.GroupBox2)
        Me.tabOffice.Location = New System.Drawing.Point(4, 22)
        Me.tabOffice.Name = "tabOffice"
        Me.tabOffice.Size = New System.Drawing.Size(563, 309)
        Me.tabOffice.TabIndex = 6
        Me.tabOffice.Text = "Kancelářský balík"
        Me.tabOffice.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtEmailPredmet)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.lblEmailTextInfo)
        Me.GroupBox4.Controls.Add(Me.btnEmailTextVychozi)
        Me.GroupBox4.Controls.Add(Me.txtEmailText)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.btnThunderbird)
        Me.GroupBox4.Controls.Add(Me.txtThunderbird)
        Me.GroupBox4.Controls.Add(Me.PictureBox3)
        Me.GroupBox4.Controls.Add(Me.picOutlook)
        Me.GroupBox4.Controls.Add(Me.optThunderbird)
        Me.GroupBox4.Controls.Add(Me.optOutlook)
        Me.GroupBox4.Location = New System.Drawing.Point(17, 85)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(546, 221)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Posílat e-maily prostřednictvím"
        '
        'txtEmailPredmet
        '
        Me.txtEmailPredmet.Location = New System.Drawing.Point(122, 111)
        Me.txtEmailPredmet.Name = "txtEmailPredmet"
        Me.txtEmailPredmet.Size = New System.Drawing.Size(310, 23)
        Me.txtEmailPredmet.TabIndex = 5
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(10, 115)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(97, 13)
        Me.Label25.TabIndex = 4
        Me.Label25.Text = "Předmět v emailu:"
        '
        'lblEmailTextInfo
        '
        Me.lblEmailTextInfo.Location = New System.Drawing.Point(438, 137)
        Me.lblEmailTextInfo.Name = "lblEmailTextInfo"
        Me.lblEmailTextInfo.Size = New System.Drawing.Size(102, 46)
        Me.lblEmailTextInfo.TabIndex = 7
        Me.lblEmailTextInfo.Text = "Povolená makra:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "yy, yyyy, mm, mmmm"
        '
        'btnEmailTextVychozi
        '
        Me.btnEmailTextVychozi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEmailTextVychozi.BackColor = System.Drawing.SystemColors.Control
        Me.btnEmailTextVychozi.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnEmailTextVychozi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnEmailTextVychozi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnEmailTextVychozi.Image = Global.PELVALIX.My.Resources.Resources.autoupdate16x16
        Me.btnEmailTextVychozi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEmailTextVychozi.Location = New System.Drawing.Point(438, 186)
        Me.btnEmailTextVychozi.Name = "btnEmailTextVychozi"
        Me.btnEmailTextVychozi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnEmailTextVychozi.Size = New System.Drawing.Size(90, 28)
        Me.btnEmailTextVychozi.TabIndex = 9
        Me.btnEmailTextVychozi.Text = "Výchozí"
        Me.btnEmailTextVychozi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEmailTextVychozi.UseVisualStyleBackColor = True
        '
        'txtEmailText
        '
        Me.txtEmailText.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtEmailText.Location = New System.Drawing.Point(122, 143)
        Me.txtEmailText.Multiline = True
        Me.txtEmailText.Name = "txtEmailText"
        Me.txtEmailText.Size = New System.Drawing.Size(310, 71)
        Me.txtEmailText.TabIndex = 8
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(10, 143)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(75, 13)
        Me.Label24.TabIndex = 6
        Me.Label24.Text = "Text v emailu:"
        '
        'btnThunderbird
        '
        Me.btnThunderbird.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnThunderbird.BackColor = System.Drawing.SystemColors.Control
        Me.btnThunderbird.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnThunderbird.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnThunderbird.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnThunderbird.Image = Global.PELVALIX.My.Resources.Resources.autoupdate16x16
        Me.btnThunderbird.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnThunderbird.Location = New System.Drawing.Point(441, 73)
        Me.btnThunderbird.Name = "btnThunderbird"
        Me.btnThunderbird.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnThunderbird.Size = New System.Drawing.Size(90, 28)
        Me.btnThunderbird.TabIndex = 3
        Me.btnThunderbird.Text = "Najít..."
        Me.btnThunderbird.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnThunderbird.UseVisualStyleBackColor = True
        '
        'txtThunderbird
        '
        Me.txtThunderbird.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKonfiguraceUser, "ThunderbirdExe", True))
        Me.txtThunderbird.Location = New System.Drawing.Point(122, 78)
        Me.txtThunderbird.Name = "txtThunderbird"
        Me.txtThunderbird.Size = New System.Drawing.Size(310, 23)
        Me.txtThunderbird.TabIndex = 2
        '
        'bsKonfiguraceUser
        '
        Me.bsKonfiguraceUser.DataSource = GetType(PELVALIX.clsKonfiguraceUser)
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.PELVALIX.My.Resources.Resources.thunderbird16x16
        Me.PictureBox3.Location = New System.Drawing.Point(152, 56)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'picOutlook
        '
        Me.picOutlook.Image = Global.PELVALIX.My.Resources.Resources.outlook16x16
        Me.picOutlook.Location = New System.Drawing.Point(143, 33)
        Me.picOutlook.Name = "picOutlook"
        Me.picOutlook.Size = New System.Drawing.Size(16, 16)
        Me.picOutlook.TabIndex = 2
        Me.picOutlook.TabStop = False
        '
        'optThunderbird
        '
        Me.optThunderbird.AutoSize = True
        Me.optThunderbird.Location = New System.Drawing.Point(23, 55)
        Me.optThunderbird.Name = "optThunderbird"
        Me.optThunderbird.Size = New System.Drawing.Size(131, 19)
        Me.optThunderbird.TabIndex = 1
        Me.optThunderbird.Text = "Mozilla ThunderBird"
        Me.optThunderbird.UseVisualStyleBackColor = True
        '
        'optOutlook
        '
        Me.optOutlook.AutoSize = True
        Me.optOutlook.Checked = True
        Me.optOutlook.Location = New System.Drawing.Point(23, 32)
        Me.optOutlook.Name = "optOutlook"
        Me.optOutlook.Size = New System.Drawing.Size(122, 19)
        Me.optOutlook.TabIndex = 0
        Me.optOutlook.TabStop = True
        Me.optOutlook.Text = "Microsoft Outlook"
        Me.optOutlook.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.optWord)
        Me.GroupBox2.Controls.Add(Me.optWriter)
        Me.GroupBox2.Location = New System.Drawing.Point(17, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(525, 76)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Exportovat texty do"
        '
        'optWord
        '
        Me.optWord.AutoSize = True
        Me.optWord.Location = New System.Drawing.Point(23, 47)
        Me.optWord.Name = "optWord"
        Me.optWord.Size = New System.Drawing.Size(191, 19)
        Me.optWord.TabIndex = 1
        Me.optWord.Text = "Aplikace Microsoft Office Word"
        Me.optWord.UseVisualStyleBackColor = True
        '
        'optWriter
        '
        Me.optWriter.AutoSize = True
        Me.optWriter.Checked = True
        Me.optWriter.Location = New System.Drawing.Point(23, 22)
        Me.optWriter.Name = "optWriter"
        Me.optWriter.Size = New System.Drawing.Size(166, 19)
        Me.optWriter.TabIndex = 0
        Me.optWriter.TabStop = True
        Me.optWriter.Text = "Aplikace LibreOffice Writer"
        Me.optWriter.UseVisualStyleBackColor = True
        '
        'tabFakturace
        '
        Me.tabFakturace.Controls.Add(Me.GroupBox1)
        Me.tabFakturace.Location = New System.Drawing.Point(4, 22)
        Me.tabFakturace.Name = "tabFakturace"
        Me.tabFakturace.Size = New System.Drawing.Size(563, 309)
        Me.tabFakturace.TabIndex = 7
        Me.tabFakturace.Text = "Fakturace"
        Me.tabFakturace.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.grpIsDoc)
        Me.GroupBox1.Controls.Add(Me.chkNovyFormatHodinFaktura)
        Me.GroupBox1.Controls.Add(Me.cmbFakturaPrijemceID)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.txtSSFaktury)
        Me.GroupBox1.Controls.Add(Me.txtVsFaktury)
        Me.GroupBox1.Controls.Add(Me.lblSS)
        Me.GroupBox1.Controls.Add(Me.lblVs)
        Me.GroupBox1.Controls.Add(Me.txtPrefix)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.udSplatnost)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.txtFKs)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.lblJmeno)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(556, 303)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Údaje o dodavateli"
        '
        'grpIsDoc
        '
        Me.grpIsDoc.Controls.Add(Me.btnIBAN)
        Me.grpIsDoc.Controls.Add(Me.txtDucet)
        Me.grpIsDoc.Controls.Add(Me.lblFucet)
        Me.grpIsDoc.Controls.Add(Me.txtDNazev)
        Me.grpIsDoc.Controls.Add(Me.txtDPSC)
        Me.grpIsDoc.Controls.Add(Me.txtDMesto)
        Me.grpIsDoc.Controls.Add(Me.txtDUlice)
        Me.grpIsDoc.Controls.Add(Me.txtDICO)
        Me.grpIsDoc.Controls.Add(Me.Label17)
        Me.grpIsDoc.Controls.Add(Me.Label16)
        Me.grpIsDoc.Controls.Add(Me.Label15)
        Me.grpIsDoc.Controls.Add(Me.Label14)
        Me.grpIsDoc.Controls.Add(Me.Label13)
        Me.grpIsDoc.Location = New System.Drawing.Point(9, 102)
        Me.grpIsDoc.Name = "grpIsDoc"
        Me.grpIsDoc.Size = New System.Drawing.Size(530, 100)
        Me.grpIsDoc.TabIndex = 7
        Me.grpIsDoc.TabStop = False
        Me.grpIsDoc.Text = "Údaje pro IsDoc"
        '
        'btnIBAN
        '
        Me.btnIBAN.Location = New System.Drawing.Point(218, 74)
        Me.btnIBAN.Name = "btnIBAN"
        Me.btnIBAN.Size = New System.Drawing.Size(51, 22)
        Me.btnIBAN.TabIndex = 10
        Me.btnIBAN.Text = "IBAN"
        Me.btnIBAN.UseVisualStyleBackColor = True
        '
        'txtDucet
        '
        Me.txtDucet.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDucet.Location = New System.Drawing.Point(91, 74)
        Me.txtDucet.Name = "txtDucet"
        Me.txtDucet.Size = New System.Drawing.Size(122, 22)
        Me.txtDucet.TabIndex = 9
        '
        'lblFucet
        '
        Me.lblFucet.AutoSize = True
        Me.lblFucet.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFucet.Location = New System.Drawing.Point(14, 77)
        Me.lblFucet.Name = "lblFucet"
        Me.lblFucet.Size = New System.Drawing.Size(61, 13)
        Me.lblFucet.TabIndex = 8
        Me.lblFucet.Text = "Číslo účtu:"
        '
        'txtDNazev
        '
        Me.txtDNazev.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDNazev.Location = New System.Drawing.Point(91, 47)
        Me.txtDNazev.Name = "txtDNazev"
        Me.txtDNazev.Size = New System.Drawing.Size(122, 22)
        Me.txtDNazev.TabIndex = 6
        '
        'txtDPSC
        '
        Me.txtDPSC.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDPSC.Location = New System.Drawing.Point(388, 74)
        Me.txtDPSC.Name = "txtDPSC"
        Me.txtDPSC.Size = New System.Drawing.Size(122, 22)
        Me.txtDPSC.TabIndex = 12
        '
        'txtDMesto
        '
        Me.txtDMesto.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDMesto.Location = New System.Drawing.Point(388, 46)
        Me.txtDMesto.Name = "txtDMesto"
        Me.txtDMesto.Size = New System.Drawing.Size(122, 22)
        Me.txtDMesto.TabIndex = 5
        '
        'txtDUlice
        '
        Me.txtDUlice.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDUlice.Location = New System.Drawing.Point(388, 20)
        Me.txtDUlice.Name = "txtDUlice"
        Me.txtDUlice.Size = New System.Drawing.Size(122, 22)
        Me.txtDUlice.TabIndex = 3
        '
        'txtDICO
        '
        Me.txtDICO.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDICO.Location = New System.Drawing.Point(91, 20)
        Me.txtDICO.Name = "txtDICO"
        Me.txtDICO.Size = New System.Drawing.Size(122, 22)
        Me.txtDICO.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(331, 77)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(29, 13)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "PSČ:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(331, 50)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(42, 13)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "Město:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(331, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 13)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Ulice:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(14, 50)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 13)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Název:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(14, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "IČ:"
        '
        'chkNovyFormatHodinFaktura
        '
        Me.chkNovyFormatHodinFaktura.AutoSize = True
        Me.chkNovyFormatHodinFaktura.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chkNovyFormatHodinFaktura.Location = New System.Drawing.Point(12, 258)
        Me.chkNovyFormatHodinFaktura.Name = "chkNovyFormatHodinFaktura"
        Me.chkNovyFormatHodinFaktura.Size = New System.Drawing.Size(398, 17)
        Me.chkNovyFormatHodinFaktura.TabIndex = 14
        Me.chkNovyFormatHodinFaktura.Text = "Používat u faktur formátování času (1:30) namísto desetinných čísel (1,50)"
        Me.chkNovyFormatHodinFaktura.UseVisualStyleBackColor = True
        '
        'cmbFakturaPrijemceID
        '
        Me.cmbFakturaPrijemceID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFakturaPrijemceID.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbFakturaPrijemceID.FormattingEnabled = True
        Me.cmbFakturaPrijemceID.Location = New System.Drawing.Point(223, 236)
        Me.cmbFakturaPrijemceID.Name = "cmbFakturaPrijemceID"
        Me.cmbFakturaPrijemceID.Size = New System.Drawing.Size(115, 21)
        Me.cmbFakturaPrijemceID.TabIndex = 13
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label36.Location = New System.Drawing.Point(9, 239)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(208, 13)
        Me.Label36.TabIndex = 12
        Me.Label36.Text = "Identifikační položka klienta (příjemce):"
        '
        'txtSSFaktury
        '
        Me.txtSSFaktury.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSSFaktury.Location = New System.Drawing.Point(397, 75)
        Me.txtSSFaktury.Name = "txtSSFaktury"
        Me.txtSSFaktury.Size = New System.Drawing.Size(122, 22)
        Me.txtSSFaktury.TabIndex = 6
        '
        'txtVsFaktury
        '
        Me.txtVsFaktury.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVsFaktury.Location = New System.Drawing.Point(397, 48)
        Me.txtVsFaktury.Name = "txtVsFaktury"
        Me.txtVsFaktury.Size = New System.Drawing.Size(122, 22)
        Me.txtVsFaktury.TabIndex = 4
        '
        'lblSS
        '
        Me.lblSS.AutoSize = True
        Me.lblSS.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSS.Location = New System.Drawing.Point(340, 78)
        Me.lblSS.Name = "lblSS"
        Me.lblSS.Size = New System.Drawing.Size(22, 13)
        Me.lblSS.TabIndex = 5
        Me.lblSS.Text = "SS:"
        '
        'lblVs
        '
        Me.lblVs.AutoSize = True
        Me.lblVs.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVs.Location = New System.Drawing.Point(340, 51)
        Me.lblVs.Name = "lblVs"
        Me.lblVs.Size = New System.Drawing.Size(23, 13)
        Me.lblVs.TabIndex = 3
        Me.lblVs.Text = "VS:"
        '
        'txtPrefix
        '
        Me.txtPrefix.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrefix.Location = New System.Drawing.Point(397, 20)
        Me.txtPrefix.Name = "txtPrefix"
        Me.txtPrefix.Size = New System.Drawing.Size(122, 22)
        Me.txtPrefix.TabIndex = 1
        Me.txtPrefix.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.Location = New System.Drawing.Point(340, 23)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(38, 13)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Prefix:"
        '
        'udSplatnost
        '
        Me.udSplatnost.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.udSplatnost.Location = New System.Drawing.Point(249, 209)
        Me.udSplatnost.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.udSplatnost.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.udSplatnost.Name = "udSplatnost"
        Me.udSplatnost.Size = New System.Drawing.Size(74, 22)
        Me.udSplatnost.TabIndex = 11
        Me.udSplatnost.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(187, 211)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(59, 13)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "Splatnost:"
        '
        'txtFKs
        '
        Me.txtFKs.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtFKs.Location = New System.Drawing.Point(100, 208)
        Me.txtFKs.Name = "txtFKs"
        Me.txtFKs.Size = New System.Drawing.Size(76, 22)
        Me.txtFKs.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(9, 211)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(81, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Konst. symbol:"
        '
        'lblJmeno
        '
        Me.lblJmeno.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblJmeno.Location = New System.Drawing.Point(6, 23)
        Me.lblJmeno.Name = "lblJmeno"
        Me.lblJmeno.Size = New System.Drawing.Size(295, 43)
        Me.lblJmeno.TabIndex = 2
        Me.lblJmeno.Text = "Údaje o dodavateli se nyní nastavují přímo v okně náhledu před tiskem pomocí tlačít" &
    "ka ""Přizpůsobit"". To platí i pro sestavu ""Vyúčtování poskytnutých služeb""."
        '
        'tabPlocha
        '
        Me.tabPlocha.Controls.Add(Me.cmbDlazdiceTrzby)
        Me.tabPlocha.Controls.Add(Me.Label22)
        Me.tabPlocha.Controls.Add(Me.cmbNevyuziji)
        Me.tabPlocha.Controls.Add(Me.lblNevyuzivajici)
        Me.tabPlocha.Controls.Add(Me.cmbNarozeniny)
        Me.tabPlocha.Controls.Add(Me.lblNarozeniny)
        Me.tabPlocha.Location = New System.Drawing.Point(4, 22)
        Me.tabPlocha.Name = "tabPlocha"
        Me.tabPlocha.Size = New System.Drawing.Size(563, 309)
        Me.tabPlocha.TabIndex = 8
        Me.tabPlocha.Text = "Informační plocha"
        Me.tabPlocha.UseVisualStyleBackColor = True
        '
        'cmbDlazdiceTrzby
        '
        Me.cmbDlazdiceTrzby.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDlazdiceTrzby.FormattingEnabled = True
        Me.cmbDlazdiceTrzby.Items.AddRange(New Object() {"vůbec nezobrazovat", "když nevyužijí 3 měsíce", "když nevyužijí 6 měsíců"})
        Me.cmbDlazdiceTrzby.Location = New System.Drawing.Point(276, 78)
        Me.cmbDlazdiceTrzby.Name = "cmbDlazdiceTrzby"
        Me.cmbDlazdiceTrzby.Size = New System.Drawing.Size(218, 23)
        Me.cmbDlazdiceTrzby.TabIndex = 5
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(3, 81)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(83, 15)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "Dlaždice tržby:"
        '
        'cmbNevyuziji
        '
        Me.cmbNevyuziji.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNevyuziji.FormattingEnabled = True
        Me.cmbNevyuziji.Items.AddRange(New Object() {"vůbec nezobrazovat", "když nevyužijí 3 měsíce", "když nevyužijí 6 měsíců"})
        Me.cmbNevyuziji.Location = New System.Drawing.Point(276, 49)
        Me.cmbNevyuziji.Name = "cmbNevyuziji"
        Me.cmbNevyuziji.Size = New System.Drawing.Size(218, 23)
        Me.cmbNevyuziji.TabIndex = 3
        '
        'lblNevyuzivajici
        '
        Me.lblNevyuzivajici.AutoSize = True
        Me.lblNevyuzivajici.Location = New System.Drawing.Point(3, 52)
        Me.lblNevyuzivajici.Name = "lblNevyuzivajici"
        Me.lblNevyuzivajici.Size = New System.Drawing.Size(214, 15)
        Me.lblNevyuzivajici.TabIndex = 2
        Me.lblNevyuzivajici.Text = "Zobrazovat klienty nevyužívající službu:"
        '
        'cmbNarozeniny
        '
        Me.cmbNarozeniny.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNarozeniny.FormattingEnabled = True
        Me.cmbNarozeniny.Items.AddRange(New Object() {"všechny (každý rok)", "kulaté (po 5 letech)", "kulaté (po 10 letech)"})
        Me.cmbNarozeniny.Location = New System.Drawing.Point(276, 18)
        Me.cmbNarozeniny.Name = "cmbNarozeniny"
        Me.cmbNarozeniny.Size = New System.Drawing.Size(218, 23)
        Me.cmbNarozeniny.TabIndex = 1
        '
        'lblNarozeniny
        '
        Me.lblNarozeniny.AutoSize = True
        Me.lblNarozeniny.Location = New System.Drawing.Point(3, 21)
        Me.lblNarozeniny.Name = "lblNarozeniny"
        Me.lblNarozeniny.Size = New System.Drawing.Size(238, 15)
        Me.lblNarozeniny.TabIndex = 0
        Me.lblNarozeniny.Text = "Na informační ploše zobrazovat narozeniny:"
        '
        'tabZaokrouhlovani
        '
        Me.tabZaokrouhlovani.Controls.Add(Me.cmbZaokrouhlovani)
        Me.tabZaokrouhlovani.Controls.Add(Me.lblZaokrouhlovani)
        Me.tabZaokrouhlovani.Location = New System.Drawing.Point(4, 22)
        Me.tabZaokrouhlovani.Name = "tabZaokrouhlovani"
        Me.tabZaokrouhlovani.Size = New System.Drawing.Size(563, 309)
        Me.tabZaokrouhlovani.TabIndex = 9
        Me.tabZaokrouhlovani.Text = "Zaokrouhlování"
        Me.tabZaokrouhlovani.UseVisualStyleBackColor = True
        '
        'cmbZaokrouhlovani
        '
        Me.cmbZaokrouhlovani.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbZaokrouhlovani.FormattingEnabled = True
        Me.cmbZaokrouhlovani.Items.AddRange(New Object() {"Dolů", "Matematicky", "Nahoru"})
        Me.cmbZaokrouhlovani.Location = New System.Drawing.Point(264, 21)
        Me.cmbZaokrouhlovani.Name = "cmbZaokrouhlovani"
        Me.cmbZaokrouhlovani.Size = New System.Drawing.Size(212, 23)
        Me.cmbZaokrouhlovani.TabIndex = 1
        '
        'lblZaokrouhlovani
        '
        Me.lblZaokrouhlovani.AutoSize = True
        Me.lblZaokrouhlovani.Location = New System.Drawing.Point(17, 25)
        Me.lblZaokrouhlovani.Name = "lblZaokrouhlovani"
        Me.lblZaokrouhlovani.Size = New System.Drawing.Size(239, 15)
        Me.lblZaokrouhlovani.TabIndex = 0
        Me.lblZaokrouhlovani.Text = "Zaokrouhlování stvrzenek, složenek a faktur:"
        '
        'tabSIPO
        '
        Me.tabSIPO.Controls.Add(Me.txtSipoOffset)
        Me.tabSIPO.Controls.Add(Me.lblSIPOOffset)
        Me.tabSIPO.Controls.Add(Me.lblSIPOKodPoplatku)
        Me.tabSIPO.Controls.Add(Me.lblSIPOCisloOrganizace)
        Me.tabSIPO.Controls.Add(Me.txtSIPOKodPoplatku)
        Me.tabSIPO.Controls.Add(Me.txtSIPOCisloOrganizace)
        Me.tabSIPO.Location = New System.Drawing.Point(4, 22)
        Me.tabSIPO.Name = "tabSIPO"
        Me.tabSIPO.Size = New System.Drawing.Size(563, 309)
        Me.tabSIPO.TabIndex = 10
        Me.tabSIPO.Text = "SIPO"
        Me.tabSIPO.UseVisualStyleBackColor = True
        '
        'txtSipoOffset
        '
        Me.txtSipoOffset.Location = New System.Drawing.Point(327, 74)
        Me.txtSipoOffset.MaxLength = 3
        Me.txtSipoOffset.Name = "txtSipoOffset"
        Me.txtSipoOffset.Size = New System.Drawing.Size(223, 23)
        Me.txtSipoOffset.TabIndex = 5
        Me.txtSipoOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSIPOOffset
        '
        Me.lblSIPOOffset.AutoSize = True
        Me.lblSIPOOffset.Location = New System.Drawing.Point(14, 77)
        Me.lblSIPOOffset.Name = "lblSIPOOffset"
        Me.lblSIPOOffset.Size = New System.Drawing.Size(128, 15)
        Me.lblSIPOOffset.TabIndex = 4
        Me.lblSIPOOffset.Text = "Posun platby (měsíců):"
        '
        'lblSIPOKodPoplatku
        '
        Me.lblSIPOKodPoplatku.AutoSize = True
        Me.lblSIPOKodPoplatku.Location = New System.Drawing.Point(14, 50)
        Me.lblSIPOKodPoplatku.Name = "lblSIPOKodPoplatku"
        Me.lblSIPOKodPoplatku.Size = New System.Drawing.Size(255, 15)
        Me.lblSIPOKodPoplatku.TabIndex = 2
        Me.lblSIPOKodPoplatku.Text = "Kód poplatku (max. 3 místa, pro PS typicky 48):"
        '
        'lblSIPOCisloOrganizace
        '
        Me.lblSIPOCisloOrganizace.AutoSize = True
        Me.lblSIPOCisloOrganizace.Location = New System.Drawing.Point(14, 23)
        Me.lblSIPOCisloOrganizace.Name = "lblSIPOCisloOrganizace"
        Me.lblSIPOCisloOrganizace.Size = New System.Drawing.Size(152, 15)
        Me.lblSIPOCisloOrganizace.TabIndex = 0
        Me.lblSIPOCisloOrganizace.Text = "Číslo organizace (6 místné):"
        '
        'txtSIPOKodPoplatku
        '
        Me.txtSIPOKodPoplatku.Location = New System.Drawing.Point(327, 47)
        Me.txtSIPOKodPoplatku.MaxLength = 3
        Me.txtSIPOKodPoplatku.Name = "txtSIPOKodPoplatku"
        Me.txtSIPOKodPoplatku.Size = New System.Drawing.Size(223, 23)
        Me.txtSIPOKodPoplatku.TabIndex = 3
        Me.txtSIPOKodPoplatku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSIPOCisloOrganizace
        '
        Me.txtSIPOCisloOrganizace.Location = New System.Drawing.Point(327, 20)
        Me.txtSIPOCisloOrganizace.MaxLength = 6
        Me.txtSIPOCisloOrganizace.Name = "txtSIPOCisloOrganizace"
        Me.txtSIPOCisloOrganizace.Size = New System.Drawing.Size(223, 23)
        Me.txtSIPOCisloOrganizace.TabIndex = 1
        Me.txtSIPOCisloOrganizace.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tabProgram
        '
        Me.tabProgram.Controls.Add(Me.Label29)
        Me.tabProgram.Controls.Add(Me.PictureBox2)
        Me.tabProgram.Controls.Add(Me.Label30)
        Me.tabProgram.Controls.Add(Me.trbPruhlednost)
        Me.tabProgram.Controls.Add(Me.picSudyRadek)
        Me.tabProgram.Controls.Add(Me.Label31)
        Me.tabProgram.Controls.Add(Me.picLichyRadek)
        Me.tabProgram.Controls.Add(Me.Label32)
        Me.tabProgram.Controls.Add(Me.picAktivniRadek)
        Me.tabProgram.Controls.Add(Me.Label33)
        Me.tabProgram.Controls.Add(Me.picOznacenyRadek)
        Me.tabProgram.Controls.Add(Me.Label34)
        Me.tabProgram.Controls.Add(Me.picBarvaPozadiTab)
        Me.tabProgram.Controls.Add(Me.lblBarva)
        Me.tabProgram.Controls.Add(Me.grdTabulka)
        Me.tabProgram.Controls.Add(Me.btnPuvodniBarvy)
        Me.tabProgram.Location = New System.Drawing.Point(4, 22)
        Me.tabProgram.Name = "tabProgram"
        Me.tabProgram.Size = New System.Drawing.Size(563, 309)
        Me.tabProgram.TabIndex = 11
        Me.tabProgram.Text = "Program"
        Me.tabProgram.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Blue
        Me.Label29.Location = New System.Drawing.Point(387, 3)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(162, 32)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "Pomocí kliknutí na pole s barvou můžete barvu změnit."
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.PELVALIX.My.Resources.Resources.idea
        Me.PictureBox2.Location = New System.Drawing.Point(349, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.TabIndex = 159
        Me.PictureBox2.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label30.Location = New System.Drawing.Point(349, 158)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(181, 15)
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "Průhlednost zvýrazněných řádků:"
        '
        'trbPruhlednost
        '
        Me.trbPruhlednost.EditValue = 10
        Me.trbPruhlednost.Location = New System.Drawing.Point(352, 177)
        Me.trbPruhlednost.Name = "trbPruhlednost"
        Me.trbPruhlednost.Properties.Maximum = 100
        Me.trbPruhlednost.Properties.Minimum = 9
        Me.trbPruhlednost.Properties.SmallChange = 5
        Me.trbPruhlednost.Properties.TickFrequency = 10
        Me.trbPruhlednost.Size = New System.Drawing.Size(200, 45)
        Me.trbPruhlednost.TabIndex = 6
        Me.trbPruhlednost.Value = 10
        '
        'picSudyRadek
        '
        Me.picSudyRadek.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picSudyRadek.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Me.bsKonfiguraceUser, "BarvaSudyRadekTab", True))
        Me.picSudyRadek.Location = New System.Drawing.Point(352, 281)
        Me.picSudyRadek.Name = "picSudyRadek"
        Me.picSudyRadek.Size = New System.Drawing.Size(200, 21)
        Me.picSudyRadek.TabIndex = 156
        Me.picSudyRadek.TabStop = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.Location = New System.Drawing.Point(349, 265)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(68, 15)
        Me.Label31.TabIndex = 9
        Me.Label31.Text = "Sudý řádek:"
        '
        'picLichyRadek
        '
        Me.picLichyRadek.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picLichyRadek.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Me.bsKonfiguraceUser, "BarvaLichyRadekTab", True))
        Me.picLichyRadek.Location = New System.Drawing.Point(352, 241)
        Me.picLichyRadek.Name = "picLichyRadek"
        Me.picLichyRadek.Size = New System.Drawing.Size(200, 21)
        Me.picLichyRadek.TabIndex = 154
        Me.picLichyRadek.TabStop = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label32.Location = New System.Drawing.Point(349, 225)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(70, 15)
        Me.Label32.TabIndex = 8
        Me.Label32.Text = "Lichý řádek:"
        '
        'picAktivniRadek
        '
        Me.picAktivniRadek.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picAktivniRadek.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Me.bsKonfiguraceUser, "BarvaAktivniRadekTab", True))
        Me.picAktivniRadek.Location = New System.Drawing.Point(352, 94)
        Me.picAktivniRadek.Name = "picAktivniRadek"
        Me.picAktivniRadek.Size = New System.Drawing.Size(200, 21)
        Me.picAktivniRadek.TabIndex = 152
        Me.picAktivniRadek.TabStop = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label33.Location = New System.Drawing.Point(349, 78)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(79, 15)
        Me.Label33.TabIndex = 3
        Me.Label33.Text = "Aktivní řádek:"
        '
        'picOznacenyRadek
        '
        Me.picOznacenyRadek.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picOznacenyRadek.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Me.bsKonfiguraceUser, "BarvaOznacenyRadekTab", True))
        Me.picOznacenyRadek.Location = New System.Drawing.Point(352, 134)
        Me.picOznacenyRadek.Name = "picOznacenyRadek"
        Me.picOznacenyRadek.Size = New System.Drawing.Size(200, 21)
        Me.picOznacenyRadek.TabIndex = 150
        Me.picOznacenyRadek.TabStop = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.Location = New System.Drawing.Point(349, 118)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(94, 15)
        Me.Label34.TabIndex = 4
        Me.Label34.Text = "Označený řádek:"
        '
        'picBarvaPozadiTab
        '
        Me.picBarvaPozadiTab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picBarvaPozadiTab.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Me.bsKonfiguraceUser, "BarvaPozadiTab", True))
        Me.picBarvaPozadiTab.Location = New System.Drawing.Point(352, 54)
        Me.picBarvaPozadiTab.Name = "picBarvaPozadiTab"
        Me.picBarvaPozadiTab.Size = New System.Drawing.Size(200, 21)
        Me.picBarvaPozadiTab.TabIndex = 148
        Me.picBarvaPozadiTab.TabStop = False
        '
        'lblBarva
        '
        Me.lblBarva.AutoSize = True
        Me.lblBarva.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBarva.Location = New System.Drawing.Point(349, 38)
        Me.lblBarva.Name = "lblBarva"
        Me.lblBarva.Size = New System.Drawing.Size(119, 15)
        Me.lblBarva.TabIndex = 2
        Me.lblBarva.Text = "Barva pozadí tabulek:"
        '
        'grdTabulka
        '
        Me.grdTabulka.Location = New System.Drawing.Point(3, 3)
        Me.grdTabulka.MainView = Me.grdTabulkaView
        Me.grdTabulka.Name = "grdTabulka"
        Me.grdTabulka.Size = New System.Drawing.Size(340, 200)
        Me.grdTabulka.TabIndex = 0
        Me.grdTabulka.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdTabulkaView})
        '
        'grdTabulkaView
        '
        Me.grdTabulkaView.GridControl = Me.grdTabulka
        Me.grdTabulkaView.Name = "grdTabulkaView"
        Me.grdTabulkaView.OptionsBehavior.Editable = False
        Me.grdTabulkaView.OptionsBehavior.ReadOnly = True
        Me.grdTabulkaView.OptionsSelection.MultiSelect = True
        Me.grdTabulkaView.OptionsView.ShowGroupPanel = False
        '
        'btnPuvodniBarvy
        '
        Me.btnPuvodniBarvy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPuvodniBarvy.Appearance.Options.UseTextOptions = True
        Me.btnPuvodniBarvy.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnPuvodniBarvy.Image = Global.PELVALIX.My.Resources.Resources.refresh16x16
        Me.btnPuvodniBarvy.Location = New System.Drawing.Point(7, 209)
        Me.btnPuvodniBarvy.Name = "btnPuvodniBarvy"
        Me.btnPuvodniBarvy.Size = New System.Drawing.Size(126, 28)
        Me.btnPuvodniBarvy.TabIndex = 7
        Me.btnPuvodniBarvy.Text = "Původní barvy"
        '
        'tabOstatní
        '
        Me.tabOstatní.Controls.Add(Me.GroupBox11)
        Me.tabOstatní.Controls.Add(Me.GroupBox8)
        Me.tabOstatní.Controls.Add(Me.lblServisniModul)
        Me.tabOstatní.Controls.Add(Me.btnServisniModul)
        Me.tabOstatní.Location = New System.Drawing.Point(4, 22)
        Me.tabOstatní.Name = "tabOstatní"
        Me.tabOstatní.Padding = New System.Windows.Forms.Padding(3)
        Me.tabOstatní.Size = New System.Drawing.Size(563, 309)
        Me.tabOstatní.TabIndex = 12
        Me.tabOstatní.Text = "Ostatní"
        Me.tabOstatní.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.chkGoogleMaps)
        Me.GroupBox11.Controls.Add(Me.chkOpenStreetMap)
        Me.GroupBox11.Controls.Add(Me.chkMapyCz)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 111)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(361, 49)
        Me.GroupBox11.TabIndex = 3
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Mapové podklady pro zobrazování adres a tras"
        '
        'chkGoogleMaps
        '
        Me.chkGoogleMaps.Location = New System.Drawing.Point(202, 20)
        Me.chkGoogleMaps.Name = "chkGoogleMaps"
        Me.chkGoogleMaps.Properties.AutoWidth = True
        Me.chkGoogleMaps.Properties.Caption = "Google Maps"
        Me.chkGoogleMaps.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.chkGoogleMaps.Properties.RadioGroupIndex = 10
        Me.chkGoogleMaps.Size = New System.Drawing.Size(84, 19)
        Me.chkGoogleMaps.TabIndex = 2
        Me.chkGoogleMaps.TabStop = False
        '
        'chkOpenStreetMap
        '
        Me.chkOpenStreetMap.Location = New System.Drawing.Point(87, 20)
        Me.chkOpenStreetMap.Name = "chkOpenStreetMap"
        Me.chkOpenStreetMap.Properties.AutoWidth = True
        Me.chkOpenStreetMap.Properties.Caption = "OpenStreetMap"
        Me.chkOpenStreetMap.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.chkOpenStreetMap.Properties.RadioGroupIndex = 10
        Me.chkOpenStreetMap.Size = New System.Drawing.Size(99, 19)
        Me.chkOpenStreetMap.TabIndex = 1
        Me.chkOpenStreetMap.TabStop = False
        '
        'chkMapyCz
        '
        Me.chkMapyCz.Location = New System.Drawing.Point(6, 20)
        Me.chkMapyCz.Name = "chkMapyCz"
        Me.chkMapyCz.Properties.AutoWidth = True
        Me.chkMapyCz.Properties.Caption = "Mapy.cz"
        Me.chkMapyCz.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.chkMapyCz.Properties.RadioGroupIndex = 10
        Me.chkMapyCz.Size = New System.Drawing.Size(63, 19)
        Me.chkMapyCz.TabIndex = 0
        Me.chkMapyCz.TabStop = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.chkMPSVZamestnanciPomery)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 38)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(478, 67)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Vykazování na MPSV"
        '
        'chkMPSVZamestnanciPomery
        '
        Me.chkMPSVZamestnanciPomery.Location = New System.Drawing.Point(6, 20)
        Me.chkMPSVZamestnanciPomery.Name = "chkMPSVZamestnanciPomery"
        Me.chkMPSVZamestnanciPomery.Properties.Appearance.Options.UseTextOptions = True
        Me.chkMPSVZamestnanciPomery.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.chkMPSVZamestnanciPomery.Properties.Caption = "Vykazovat zaměstnance pouze s pracovním poměrem (při nezaškrtnutí se vykazují všic" &
    "hni pracovníci s příznakem 'Vykazovat na MPSV')"
        Me.chkMPSVZamestnanciPomery.Size = New System.Drawing.Size(466, 31)
        Me.chkMPSVZamestnanciPomery.TabIndex = 0
        Me.chkMPSVZamestnanciPomery.TabStop = False
        '
        'lblServisniModul
        '
        Me.lblServisniModul.AutoSize = True
        Me.lblServisniModul.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblServisniModul.Location = New System.Drawing.Point(6, 13)
        Me.lblServisniModul.Name = "lblServisniModul"
        Me.lblServisniModul.Size = New System.Drawing.Size(88, 15)
        Me.lblServisniModul.TabIndex = 0
        Me.lblServisniModul.Text = "Servisní modul:"
        '
        'btnServisniModul
        '
        Me.btnServisniModul.Location = New System.Drawing.Point(189, 6)
        Me.btnServisniModul.Name = "btnServisniModul"
        Me.btnServisniModul.Size = New System.Drawing.Size(146, 26)
        Me.btnServisniModul.TabIndex = 1
        Me.btnServisniModul.Text = "Spustit modul"
        Me.btnServisniModul.UseVisualStyleBackColor = True
        '
        'Image2
        '
        Me.Image2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image2.Image = Global.PELVALIX.My.Resources.Resources.moznosti32x32
        Me.Image2.Location = New System.Drawing.Point(12, 353)
        Me.Image2.Name = "Image2"
        Me.Image2.Size = New System.Drawing.Size(32, 32)
        Me.Image2.TabIndex = 24
        Me.Image2.TabStop = False
        '
        'frmMoznosti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me._cmdMoznosti_1
        Me.ClientSize = New System.Drawing.Size(595, 393)
        Me.Controls.Add(Me._cmdMoznosti_3)
        Me.Controls.Add(Me._cmdMoznosti_2)
        Me.Controls.Add(Me._cmdMoznosti_1)
        Me.Controls.Add(Me._cmdMoznosti_0)
        Me.Controls.Add(Me.tabMoznosti)
        Me.Controls.Add(Me.Image2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Global.PELVALIX.My.Resources.Resources.moznosti_ikona
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(901, 178)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMoznosti"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Možnosti"
        Me.tabMoznosti.ResumeLayout(False)
        Me.tabSlozenky.ResumeLayout(False)
        Me.Frame9.ResumeLayout(False)
        Me.Frame9.PerformLayout()
        Me.Frame17.ResumeLayout(False)
        Me.Frame17.PerformLayout()
        Me.tabObedy.ResumeLayout(False)
        Me.Frame10.ResumeLayout(False)
        Me.Frame10.PerformLayout()
        Me.tabSetreniASmlouvy.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.fraRozhodnuti.ResumeLayout(False)
        Me.fraSetreni.ResumeLayout(False)
        Me.fraSetreni.PerformLayout()
        Me.tabPodpora.ResumeLayout(False)
        Me.fraTisk.ResumeLayout(False)
        Me.fraTisk.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPC.ResumeLayout(False)
        Me.tabStvrzenky.ResumeLayout(False)
        Me.tabStvrzenky.PerformLayout()
        Me.fraCislovaniStvrzenek.ResumeLayout(False)
        Me.fraCislovaniStvrzenek.PerformLayout()
        Me.tabOffice.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.bsKonfiguraceUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOutlook, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.tabFakturace.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpIsDoc.ResumeLayout(False)
        Me.grpIsDoc.PerformLayout()
        CType(Me.udSplatnost, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPlocha.ResumeLayout(False)
        Me.tabPlocha.PerformLayout()
        Me.tabZaokrouhlovani.ResumeLayout(False)
        Me.tabZaokrouhlovani.PerformLayout()
        Me.tabSIPO.ResumeLayout(False)
        Me.tabSIPO.PerformLayout()
        Me.tabProgram.ResumeLayout(False)
        Me.tabProgram.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbPruhlednost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbPruhlednost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSudyRadek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLichyRadek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAktivniRadek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOznacenyRadek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBarvaPozadiTab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabOstatní.ResumeLayout(False)
        Me.tabOstatní.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.chkGoogleMaps.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOpenStreetMap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMapyCz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.chkMPSVZamestnanciPomery.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
