Partial Class frmPracovnik
    Inherits frmBasicEdit

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPracovnik))
        Dim SideBySideBarSeriesLabel1 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SSTab1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabUdaje = New DevExpress.XtraTab.XtraTabPage()
        Me.fraOsobni = New System.Windows.Forms.GroupBox()
        Me.cmdEmail = New DevExpress.XtraEditors.SimpleButton()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.bsPracovnik = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.cmbPojistovna2 = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.cmbPohlavi = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.RC = New System.Windows.Forms.TextBox()
        Me.cmbStav = New System.Windows.Forms.ComboBox()
        Me.txtDatNar = New System.Windows.Forms.TextBox()
        Me.Text10 = New System.Windows.Forms.TextBox()
        Me.txtZdravi = New System.Windows.Forms.TextBox()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.AdresaPracovnik2 = New PELVALIX.AdresaPracovnik()
        Me.tpPTelefon = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.fraTrvale = New System.Windows.Forms.GroupBox()
        Me.AdresaPracovnik1 = New PELVALIX.AdresaPracovnik()
        Me.tpTelefon = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Text6 = New System.Windows.Forms.TextBox()
        Me.txtStatniPrislusnost = New System.Windows.Forms.TextBox()
        Me.txtNarodnost = New System.Windows.Forms.TextBox()
        Me.txtJmeno = New PELVALIX.FirstCapitalTextBox()
        Me.txtPrijmeni = New PELVALIX.FirstCapitalTextBox()
        Me.Text9 = New System.Windows.Forms.TextBox()
        Me.lblTitul = New System.Windows.Forms.Label()
        Me.lblZdravi = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblStatniPrislusnost = New System.Windows.Forms.Label()
        Me.lblNarodnost = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblNarozenV = New System.Windows.Forms.Label()
        Me.lblRodinnyStav = New System.Windows.Forms.Label()
        Me.tabUdaje2 = New DevExpress.XtraTab.XtraTabPage()
        Me.fraFiremni = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cmbBarva = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblSkupiny = New System.Windows.Forms.Label()
        Me.cmbSkupina2 = New System.Windows.Forms.ComboBox()
        Me.cmbSkupina1 = New System.Windows.Forms.ComboBox()
        Me.txtIPPTelefon = New System.Windows.Forms.TextBox()
        Me.lblIPPTelefon = New System.Windows.Forms.Label()
        Me.chkVykazovatNaMPSV = New System.Windows.Forms.CheckBox()
        Me.chkAktualni = New System.Windows.Forms.CheckBox()
        Me.Text14 = New System.Windows.Forms.TextBox()
        Me.Text13 = New System.Windows.Forms.TextBox()
        Me.Text12 = New System.Windows.Forms.TextBox()
        Me.txtOscis = New PELVALIX.IntegerTextBox()
        Me.lblCisloPruazu = New System.Windows.Forms.Label()
        Me.lblPrukaz2 = New System.Windows.Forms.Label()
        Me.lblPrukaz1 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tabFotografie = New DevExpress.XtraTab.XtraTabPage()
        Me.FotografiePanel = New FotografiePanel()
        Me.tabKariera = New DevExpress.XtraTab.XtraTabPage()
        Me.grdKariera = New DevExpress.XtraGrid.GridControl()
        Me.grdKarieraView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cmdKarieraNova = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdKarieraOtevrit = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdKarieraOdstranit = New DevExpress.XtraEditors.SimpleButton()
        Me.tabVzdelani = New DevExpress.XtraTab.XtraTabPage()
        Me.fraSkoly = New System.Windows.Forms.GroupBox()
        Me.grdSkola = New DevExpress.XtraGrid.GridControl()
        Me.grdSkolaView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnSkolaNova = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSkolaOtevrit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSkolaOdstranit = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbVzdelani = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.txtJineJazyky = New System.Windows.Forms.TextBox()
        Me._chkJazyky_2 = New System.Windows.Forms.CheckBox()
        Me._chkJazyky_1 = New System.Windows.Forms.CheckBox()
        Me._chkJazyky_0 = New System.Windows.Forms.CheckBox()
        Me.lblJineJazyky = New System.Windows.Forms.Label()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me._chkRP_5 = New System.Windows.Forms.CheckBox()
        Me._chkRP_4 = New System.Windows.Forms.CheckBox()
        Me._chkRP_3 = New System.Windows.Forms.CheckBox()
        Me._chkRP_2 = New System.Windows.Forms.CheckBox()
        Me._chkRP_1 = New System.Windows.Forms.CheckBox()
        Me._chkRP_0 = New System.Windows.Forms.CheckBox()
        Me.tabBOZP = New DevExpress.XtraTab.XtraTabPage()
        Me.btnBOZPNove = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBOZPOtevrit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBOZPOdstranit = New DevExpress.XtraEditors.SimpleButton()
        Me.grdSkoleniBOZP = New DevExpress.XtraGrid.GridControl()
        Me.grdSkoleniBOZPView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabProhlidky = New DevExpress.XtraTab.XtraTabPage()
        Me.btnZdravotniProhlidkyNova = New DevExpress.XtraEditors.SimpleButton()
        Me.btnZdravotniProhlidkyOtevrit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnZdravotniProhlidkyOdstranit = New DevExpress.XtraEditors.SimpleButton()
        Me.grdZdravotniProhlidky = New DevExpress.XtraGrid.GridControl()
        Me.grdZdravotniProhlidkyView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabRodina = New DevExpress.XtraTab.XtraTabPage()
        Me.fraDeti = New System.Windows.Forms.GroupBox()
        Me.btnDiteNove = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDiteOtevrit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDiteOdstranit = New DevExpress.XtraEditors.SimpleButton()
        Me.grdDeti = New DevExpress.XtraGrid.GridControl()
        Me.grdDetiView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.fraPartner = New System.Windows.Forms.GroupBox()
        Me.Text7 = New System.Windows.Forms.TextBox()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.fraKontakt = New System.Windows.Forms.GroupBox()
        Me.Text8 = New System.Windows.Forms.TextBox()
        Me.Text3 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tabObedy = New DevExpress.XtraTab.XtraTabPage()
        Me.fraUpresnit = New System.Windows.Forms.GroupBox()
        Me.cmbTrasa2 = New PELVALIX.NullableImageComboBoxEdit()
        Me.cmbTypObeda = New PELVALIX.NullableCombo()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.chkMaObedy = New System.Windows.Forms.CheckBox()
        Me.fraCeny = New System.Windows.Forms.GroupBox()
        Me.Text16 = New System.Windows.Forms.TextBox()
        Me.Text15 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.fraObed = New System.Windows.Forms.GroupBox()
        Me.cmdPrihlasit = New DevExpress.XtraEditors.SimpleButton()
        Me.upDownMesic = New System.Windows.Forms.NumericUpDown()
        Me.upDownRok = New System.Windows.Forms.NumericUpDown()
        Me.lblMesic = New System.Windows.Forms.Label()
        Me.lblRok = New System.Windows.Forms.Label()
        Me.tabGrafy = New DevExpress.XtraTab.XtraTabPage()
        Me.cmbGraf = New System.Windows.Forms.ComboBox()
        Me.cmbGrafMesice = New System.Windows.Forms.ComboBox()
        Me.chrMain = New DevExpress.XtraCharts.ChartControl()
        Me.tabNeodpracovano = New DevExpress.XtraTab.XtraTabPage()
        Me.cmbNeodpracFiltr = New System.Windows.Forms.ComboBox()
        Me.grdNeodprac = New DevExpress.XtraGrid.GridControl()
        Me.grdNeodpracView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnNeodpracNovy = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNeodpracOtevrit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNeodpracOdstranit = New DevExpress.XtraEditors.SimpleButton()
        Me.tabVzdelavani = New DevExpress.XtraTab.XtraTabPage()
        Me.grdVzdelani = New DevExpress.XtraGrid.GridControl()
        Me.grdVzdelaniView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnVzdelaniOtevrit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnVzdelaniOdebrat = New DevExpress.XtraEditors.SimpleButton()
        Me.btnVzdelaniPridat = New DevExpress.XtraEditors.SimpleButton()
        Me.tabDokumenty = New DevExpress.XtraTab.XtraTabPage()
        Me.grdDokumenty = New DevExpress.XtraGrid.GridControl()
        Me.grdDokumentyView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnOtevritDokument = New DevExpress.XtraEditors.SimpleButton()
        Me.btnVlastnostiDokument = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOdstranitDokument = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPridatDokument = New DevExpress.XtraEditors.SimpleButton()
        Me.tabUdalosti = New DevExpress.XtraTab.XtraTabPage()
        Me.btnMsgNova = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbMsgFiltr = New System.Windows.Forms.ComboBox()
        Me.btnMsgSmazat = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMsgOtevrit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMsgUdalosti = New DevExpress.XtraEditors.SimpleButton()
        Me.grdUdalosti = New DevExpress.XtraGrid.GridControl()
        Me.grdUdalostiView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ImageCollection = New DevExpress.Utils.ImageCollection(Me.components)
        Me.tabPoznamky = New DevExpress.XtraTab.XtraTabPage()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtPoznamky = New System.Windows.Forms.TextBox()
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.tabGDPR = New DevExpress.XtraTab.XtraTabPage()
        Me.GdprPanel = New GDPRPanel()
        Me.conGrafy = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ExportovatDoPDFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportovatDoWorduToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportovatDoPNGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.conUdalosti = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.JakoPřečtenéToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JakoNepřečtenéToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.DůležitéToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NedůležitéToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.KopírovatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SmazatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.SSTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SSTab1.SuspendLayout()
        Me.tabUdaje.SuspendLayout()
        Me.fraOsobni.SuspendLayout()
        CType(Me.bsPracovnik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPojistovna2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        Me.fraTrvale.SuspendLayout()
        Me.tabUdaje2.SuspendLayout()
        Me.fraFiremni.SuspendLayout()
        CType(Me.cmbBarva.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabFotografie.SuspendLayout()
        Me.tabKariera.SuspendLayout()
        CType(Me.grdKariera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdKarieraView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabVzdelani.SuspendLayout()
        Me.fraSkoly.SuspendLayout()
        CType(Me.grdSkola, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdSkolaView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame2.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.tabBOZP.SuspendLayout()
        CType(Me.grdSkoleniBOZP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdSkoleniBOZPView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabProhlidky.SuspendLayout()
        CType(Me.grdZdravotniProhlidky, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdZdravotniProhlidkyView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabRodina.SuspendLayout()
        Me.fraDeti.SuspendLayout()
        CType(Me.grdDeti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDetiView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPartner.SuspendLayout()
        Me.fraKontakt.SuspendLayout()
        Me.tabObedy.SuspendLayout()
        Me.fraUpresnit.SuspendLayout()
        CType(Me.cmbTrasa2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCeny.SuspendLayout()
        Me.fraObed.SuspendLayout()
        CType(Me.upDownMesic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upDownRok, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGrafy.SuspendLayout()
        CType(Me.chrMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabNeodpracovano.SuspendLayout()
        CType(Me.grdNeodprac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdNeodpracView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabVzdelavani.SuspendLayout()
        CType(Me.grdVzdelani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdVzdelaniView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.tabDokumenty.SuspendLayout()
        CType(Me.grdDokumenty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDokumentyView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabUdalosti.SuspendLayout()
        CType(Me.grdUdalosti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdUdalostiView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPoznamky.SuspendLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGDPR.SuspendLayout()
        Me.conGrafy.SuspendLayout()
        Me.conUdalosti.SuspendLayout()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SSTab1
        '
        Me.SSTab1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SSTab1.Location = New System.Drawing.Point(9, 12)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.SelectedTabPage = Me.tabUdaje
        Me.SSTab1.Size = New System.Drawing.Size(622, 327)
        Me.SSTab1.TabIndex = 0
        Me.SSTab1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabUdaje, Me.tabUdaje2, Me.tabFotografie, Me.tabKariera, Me.tabVzdelani, Me.tabBOZP, Me.tabProhlidky, Me.tabRodina, Me.tabObedy, Me.tabGrafy, Me.tabNeodpracovano, Me.tabVzdelavani, Me.tabDokumenty, Me.tabUdalosti, Me.tabPoznamky, Me.tabGDPR})
        '
        'tabUdaje
        '
        Me.tabUdaje.Controls.Add(Me.fraOsobni)
        Me.tabUdaje.Name = "tabUdaje"
        Me.tabUdaje.Size = New System.Drawing.Size(616, 299)
        Me.tabUdaje.Text = "Údaje"
        '
        'fraOsobni
        '
        Me.fraOsobni.Controls.Add(Me.cmdEmail)
        Me.fraOsobni.Controls.Add(Me.txtEmail)
        Me.fraOsobni.Controls.Add(Me.lblEmail)
        Me.fraOsobni.Controls.Add(Me.cmbPojistovna2)
        Me.fraOsobni.Controls.Add(Me.cmbPohlavi)
        Me.fraOsobni.Controls.Add(Me.Label26)
        Me.fraOsobni.Controls.Add(Me.Label25)
        Me.fraOsobni.Controls.Add(Me.RC)
        Me.fraOsobni.Controls.Add(Me.cmbStav)
        Me.fraOsobni.Controls.Add(Me.txtDatNar)
        Me.fraOsobni.Controls.Add(Me.Text10)
        Me.fraOsobni.Controls.Add(Me.txtZdravi)
        Me.fraOsobni.Controls.Add(Me.Frame1)
        Me.fraOsobni.Controls.Add(Me.fraTrvale)
        Me.fraOsobni.Controls.Add(Me.Text6)
        Me.fraOsobni.Controls.Add(Me.txtStatniPrislusnost)
        Me.fraOsobni.Controls.Add(Me.txtNarodnost)
        Me.fraOsobni.Controls.Add(Me.txtJmeno)
        Me.fraOsobni.Controls.Add(Me.txtPrijmeni)
        Me.fraOsobni.Controls.Add(Me.Text9)
        Me.fraOsobni.Controls.Add(Me.lblTitul)
        Me.fraOsobni.Controls.Add(Me.lblZdravi)
        Me.fraOsobni.Controls.Add(Me.Label7)
        Me.fraOsobni.Controls.Add(Me.lblStatniPrislusnost)
        Me.fraOsobni.Controls.Add(Me.lblNarodnost)
        Me.fraOsobni.Controls.Add(Me.Label1)
        Me.fraOsobni.Controls.Add(Me.Label2)
        Me.fraOsobni.Controls.Add(Me.Label3)
        Me.fraOsobni.Controls.Add(Me.Label8)
        Me.fraOsobni.Controls.Add(Me.lblNarozenV)
        Me.fraOsobni.Controls.Add(Me.lblRodinnyStav)
        Me.fraOsobni.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOsobni.Location = New System.Drawing.Point(3, 3)
        Me.fraOsobni.Name = "fraOsobni"
        Me.fraOsobni.Padding = New System.Windows.Forms.Padding(0)
        Me.fraOsobni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraOsobni.Size = New System.Drawing.Size(610, 293)
        Me.fraOsobni.TabIndex = 0
        Me.fraOsobni.TabStop = False
        Me.fraOsobni.Text = "Osobní"
        '
        'cmdEmail
        '
        Me.cmdEmail.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEmail.Appearance.Options.UseForeColor = True
        Me.cmdEmail.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEmail.Image = My.Resources.mail16x16
        Me.cmdEmail.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdEmail.Location = New System.Drawing.Point(549, 267)
        Me.cmdEmail.Name = "cmdEmail"
        Me.cmdEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEmail.Size = New System.Drawing.Size(23, 23)
        Me.cmdEmail.TabIndex = 30
        '
        'txtEmail
        '
        Me.txtEmail.AcceptsReturn = True
        Me.txtEmail.BackColor = System.Drawing.SystemColors.Window
        Me.txtEmail.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "EMAIL", True))
        Me.txtEmail.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEmail.Location = New System.Drawing.Point(385, 267)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEmail.Size = New System.Drawing.Size(158, 23)
        Me.txtEmail.TabIndex = 29
        '
        'bsPracovnik
        '
        Me.bsPracovnik.DataSource = GetType(Global.PELVALIX.PRACOVNIK)
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEmail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEmail.Location = New System.Drawing.Point(294, 270)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEmail.Size = New System.Drawing.Size(44, 15)
        Me.lblEmail.TabIndex = 28
        Me.lblEmail.Text = "E-mail:"
        Me.lblEmail.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbPojistovna2
        '
        Me.cmbPojistovna2.Location = New System.Drawing.Point(432, 239)
        Me.cmbPojistovna2.Name = "cmbPojistovna2"
        Me.cmbPojistovna2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmbPojistovna2.Properties.Appearance.Options.UseFont = True
        Me.cmbPojistovna2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPojistovna2.Size = New System.Drawing.Size(140, 22)
        Me.cmbPojistovna2.TabIndex = 25
        '
        'cmbPohlavi
        '
        Me.cmbPohlavi.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPohlavi.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbPohlavi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPohlavi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbPohlavi.Location = New System.Drawing.Point(129, 209)
        Me.cmbPohlavi.Name = "cmbPohlavi"
        Me.cmbPohlavi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPohlavi.Size = New System.Drawing.Size(145, 23)
        Me.cmbPohlavi.TabIndex = 19
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(9, 212)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(49, 15)
        Me.Label26.TabIndex = 18
        Me.Label26.Text = "Pohlaví:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(294, 242)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(120, 15)
        Me.Label25.TabIndex = 24
        Me.Label25.Text = "Zdravotní pojišťovna:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RC
        '
        Me.RC.AcceptsReturn = True
        Me.RC.BackColor = System.Drawing.SystemColors.Window
        Me.RC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "RODNE", True))
        Me.RC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RC.Location = New System.Drawing.Point(78, 17)
        Me.RC.Name = "RC"
        Me.RC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RC.Size = New System.Drawing.Size(91, 23)
        Me.RC.TabIndex = 1
        '
        'cmbStav
        '
        Me.cmbStav.BackColor = System.Drawing.SystemColors.Window
        Me.cmbStav.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbStav.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStav.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbStav.Items.AddRange(New Object() {"Svobodná", "Vdaná", "Rozvedená", "Vdova"})
        Me.cmbStav.Location = New System.Drawing.Point(129, 238)
        Me.cmbStav.Name = "cmbStav"
        Me.cmbStav.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbStav.Size = New System.Drawing.Size(145, 23)
        Me.cmbStav.TabIndex = 23
        '
        'txtDatNar
        '
        Me.txtDatNar.AcceptsReturn = True
        Me.txtDatNar.BackColor = System.Drawing.SystemColors.Window
        Me.txtDatNar.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDatNar.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "NAROZENDNE", True))
        Me.txtDatNar.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDatNar.Location = New System.Drawing.Point(432, 151)
        Me.txtDatNar.Name = "txtDatNar"
        Me.txtDatNar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDatNar.Size = New System.Drawing.Size(140, 23)
        Me.txtDatNar.TabIndex = 13
        '
        'Text10
        '
        Me.Text10.AcceptsReturn = True
        Me.Text10.BackColor = System.Drawing.SystemColors.Window
        Me.Text10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "TITUL", True))
        Me.Text10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text10.Location = New System.Drawing.Point(208, 17)
        Me.Text10.Name = "Text10"
        Me.Text10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text10.Size = New System.Drawing.Size(36, 23)
        Me.Text10.TabIndex = 3
        '
        'txtZdravi
        '
        Me.txtZdravi.AcceptsReturn = True
        Me.txtZdravi.BackColor = System.Drawing.SystemColors.Window
        Me.txtZdravi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZdravi.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "ZDRAVI", True))
        Me.txtZdravi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtZdravi.Location = New System.Drawing.Point(432, 209)
        Me.txtZdravi.Name = "txtZdravi"
        Me.txtZdravi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtZdravi.Size = New System.Drawing.Size(140, 23)
        Me.txtZdravi.TabIndex = 21
        '
        'Frame1
        '
        Me.Frame1.Controls.Add(Me.AdresaPracovnik2)
        Me.Frame1.Controls.Add(Me.tpPTelefon)
        Me.Frame1.Controls.Add(Me.Label11)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(9, 96)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(598, 49)
        Me.Frame1.TabIndex = 9
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Přechodné bydliště"
        '
        'AdresaPracovnik2
        '
        Me.AdresaPracovnik2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.AdresaPracovnik2.Location = New System.Drawing.Point(3, 21)
        Me.AdresaPracovnik2.Name = "AdresaPracovnik2"
        Me.AdresaPracovnik2.Size = New System.Drawing.Size(446, 21)
        Me.AdresaPracovnik2.TabIndex = 0
        Me.AdresaPracovnik2.VALIDNI = Nothing
        '
        'tpPTelefon
        '
        Me.tpPTelefon.AcceptsReturn = True
        Me.tpPTelefon.BackColor = System.Drawing.SystemColors.Window
        Me.tpPTelefon.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tpPTelefon.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "PTELEFON", True))
        Me.tpPTelefon.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tpPTelefon.Location = New System.Drawing.Point(503, 21)
        Me.tpPTelefon.Name = "tpPTelefon"
        Me.tpPTelefon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tpPTelefon.Size = New System.Drawing.Size(92, 23)
        Me.tpPTelefon.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(450, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(48, 15)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Telefon:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'fraTrvale
        '
        Me.fraTrvale.Controls.Add(Me.AdresaPracovnik1)
        Me.fraTrvale.Controls.Add(Me.tpTelefon)
        Me.fraTrvale.Controls.Add(Me.Label10)
        Me.fraTrvale.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraTrvale.Location = New System.Drawing.Point(9, 45)
        Me.fraTrvale.Name = "fraTrvale"
        Me.fraTrvale.Padding = New System.Windows.Forms.Padding(0)
        Me.fraTrvale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTrvale.Size = New System.Drawing.Size(598, 49)
        Me.fraTrvale.TabIndex = 8
        Me.fraTrvale.TabStop = False
        Me.fraTrvale.Text = "Trvalé bydliště"
        '
        'AdresaPracovnik1
        '
        Me.AdresaPracovnik1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.AdresaPracovnik1.Location = New System.Drawing.Point(3, 20)
        Me.AdresaPracovnik1.Name = "AdresaPracovnik1"
        Me.AdresaPracovnik1.Size = New System.Drawing.Size(446, 21)
        Me.AdresaPracovnik1.TabIndex = 0
        Me.AdresaPracovnik1.VALIDNI = Nothing
        '
        'tpTelefon
        '
        Me.tpTelefon.AcceptsReturn = True
        Me.tpTelefon.BackColor = System.Drawing.SystemColors.Window
        Me.tpTelefon.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tpTelefon.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "TELEFON", True))
        Me.tpTelefon.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tpTelefon.Location = New System.Drawing.Point(503, 18)
        Me.tpTelefon.Name = "tpTelefon"
        Me.tpTelefon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tpTelefon.Size = New System.Drawing.Size(92, 23)
        Me.tpTelefon.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(450, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(48, 15)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Telefon:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Text6
        '
        Me.Text6.AcceptsReturn = True
        Me.Text6.BackColor = System.Drawing.SystemColors.Window
        Me.Text6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "OPCIS", True))
        Me.Text6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.Location = New System.Drawing.Point(129, 267)
        Me.Text6.Name = "Text6"
        Me.Text6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text6.Size = New System.Drawing.Size(145, 23)
        Me.Text6.TabIndex = 27
        '
        'txtStatniPrislusnost
        '
        Me.txtStatniPrislusnost.AcceptsReturn = True
        Me.txtStatniPrislusnost.BackColor = System.Drawing.SystemColors.Window
        Me.txtStatniPrislusnost.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStatniPrislusnost.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "STPRISLUSNOST", True))
        Me.txtStatniPrislusnost.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStatniPrislusnost.Location = New System.Drawing.Point(129, 180)
        Me.txtStatniPrislusnost.Name = "txtStatniPrislusnost"
        Me.txtStatniPrislusnost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStatniPrislusnost.Size = New System.Drawing.Size(145, 23)
        Me.txtStatniPrislusnost.TabIndex = 15
        '
        'txtNarodnost
        '
        Me.txtNarodnost.AcceptsReturn = True
        Me.txtNarodnost.BackColor = System.Drawing.SystemColors.Window
        Me.txtNarodnost.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNarodnost.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "NARODNOST", True))
        Me.txtNarodnost.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNarodnost.Location = New System.Drawing.Point(129, 151)
        Me.txtNarodnost.Name = "txtNarodnost"
        Me.txtNarodnost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNarodnost.Size = New System.Drawing.Size(145, 23)
        Me.txtNarodnost.TabIndex = 11
        '
        'txtJmeno
        '
        Me.txtJmeno.AcceptsReturn = True
        Me.txtJmeno.BackColor = System.Drawing.SystemColors.Window
        Me.txtJmeno.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJmeno.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "JMENO", True))
        Me.txtJmeno.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJmeno.Location = New System.Drawing.Point(306, 17)
        Me.txtJmeno.Name = "txtJmeno"
        Me.txtJmeno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJmeno.Size = New System.Drawing.Size(90, 23)
        Me.txtJmeno.TabIndex = 5
        '
        'txtPrijmeni
        '
        Me.txtPrijmeni.AcceptsReturn = True
        Me.txtPrijmeni.BackColor = System.Drawing.SystemColors.Window
        Me.txtPrijmeni.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPrijmeni.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "PRIJMENI", True))
        Me.txtPrijmeni.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPrijmeni.Location = New System.Drawing.Point(473, 17)
        Me.txtPrijmeni.Name = "txtPrijmeni"
        Me.txtPrijmeni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPrijmeni.Size = New System.Drawing.Size(92, 23)
        Me.txtPrijmeni.TabIndex = 7
        '
        'Text9
        '
        Me.Text9.AcceptsReturn = True
        Me.Text9.BackColor = System.Drawing.SystemColors.Window
        Me.Text9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "NAROZENV", True))
        Me.Text9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text9.Location = New System.Drawing.Point(432, 180)
        Me.Text9.Name = "Text9"
        Me.Text9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text9.Size = New System.Drawing.Size(140, 23)
        Me.Text9.TabIndex = 17
        '
        'lblTitul
        '
        Me.lblTitul.AutoSize = True
        Me.lblTitul.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitul.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitul.Location = New System.Drawing.Point(175, 20)
        Me.lblTitul.Name = "lblTitul"
        Me.lblTitul.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitul.Size = New System.Drawing.Size(33, 15)
        Me.lblTitul.TabIndex = 2
        Me.lblTitul.Text = "Titul:"
        Me.lblTitul.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblZdravi
        '
        Me.lblZdravi.AutoSize = True
        Me.lblZdravi.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblZdravi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblZdravi.Location = New System.Drawing.Point(294, 212)
        Me.lblZdravi.Name = "lblZdravi"
        Me.lblZdravi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblZdravi.Size = New System.Drawing.Size(85, 15)
        Me.lblZdravi.TabIndex = 20
        Me.lblZdravi.Text = "Zdravotní stav:"
        Me.lblZdravi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(9, 270)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(55, 15)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "Číslo OP:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStatniPrislusnost
        '
        Me.lblStatniPrislusnost.AutoSize = True
        Me.lblStatniPrislusnost.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatniPrislusnost.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatniPrislusnost.Location = New System.Drawing.Point(9, 183)
        Me.lblStatniPrislusnost.Name = "lblStatniPrislusnost"
        Me.lblStatniPrislusnost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatniPrislusnost.Size = New System.Drawing.Size(83, 15)
        Me.lblStatniPrislusnost.TabIndex = 14
        Me.lblStatniPrislusnost.Text = "St. příslušnost:"
        Me.lblStatniPrislusnost.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNarodnost
        '
        Me.lblNarodnost.AutoSize = True
        Me.lblNarodnost.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNarodnost.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNarodnost.Location = New System.Drawing.Point(9, 154)
        Me.lblNarodnost.Name = "lblNarodnost"
        Me.lblNarodnost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNarodnost.Size = New System.Drawing.Size(66, 15)
        Me.lblNarodnost.TabIndex = 10
        Me.lblNarodnost.Text = "Národnost:"
        Me.lblNarodnost.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(252, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(47, 15)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Jméno:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(410, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(56, 15)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Příjmení:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(9, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(67, 19)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Rodné číslo:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(294, 154)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(77, 15)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Narozen dne:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblNarozenV
        '
        Me.lblNarozenV.AutoSize = True
        Me.lblNarozenV.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNarozenV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNarozenV.Location = New System.Drawing.Point(294, 183)
        Me.lblNarozenV.Name = "lblNarozenV"
        Me.lblNarozenV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNarozenV.Size = New System.Drawing.Size(63, 15)
        Me.lblNarozenV.TabIndex = 16
        Me.lblNarozenV.Text = "Narozen v:"
        Me.lblNarozenV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRodinnyStav
        '
        Me.lblRodinnyStav.AutoSize = True
        Me.lblRodinnyStav.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRodinnyStav.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRodinnyStav.Location = New System.Drawing.Point(9, 241)
        Me.lblRodinnyStav.Name = "lblRodinnyStav"
        Me.lblRodinnyStav.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRodinnyStav.Size = New System.Drawing.Size(78, 15)
        Me.lblRodinnyStav.TabIndex = 22
        Me.lblRodinnyStav.Text = "Rodinný stav:"
        Me.lblRodinnyStav.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tabUdaje2
        '
        Me.tabUdaje2.Controls.Add(Me.fraFiremni)
        Me.tabUdaje2.Name = "tabUdaje2"
        Me.tabUdaje2.Size = New System.Drawing.Size(616, 299)
        Me.tabUdaje2.Text = "Údaje2"
        '
        'fraFiremni
        '
        Me.fraFiremni.Controls.Add(Me.Label13)
        Me.fraFiremni.Controls.Add(Me.cmbBarva)
        Me.fraFiremni.Controls.Add(Me.Label9)
        Me.fraFiremni.Controls.Add(Me.lblSkupiny)
        Me.fraFiremni.Controls.Add(Me.cmbSkupina2)
        Me.fraFiremni.Controls.Add(Me.cmbSkupina1)
        Me.fraFiremni.Controls.Add(Me.txtIPPTelefon)
        Me.fraFiremni.Controls.Add(Me.lblIPPTelefon)
        Me.fraFiremni.Controls.Add(Me.chkVykazovatNaMPSV)
        Me.fraFiremni.Controls.Add(Me.chkAktualni)
        Me.fraFiremni.Controls.Add(Me.Text14)
        Me.fraFiremni.Controls.Add(Me.Text13)
        Me.fraFiremni.Controls.Add(Me.Text12)
        Me.fraFiremni.Controls.Add(Me.txtOscis)
        Me.fraFiremni.Controls.Add(Me.lblCisloPruazu)
        Me.fraFiremni.Controls.Add(Me.lblPrukaz2)
        Me.fraFiremni.Controls.Add(Me.lblPrukaz1)
        Me.fraFiremni.Controls.Add(Me.Label14)
        Me.fraFiremni.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraFiremni.Location = New System.Drawing.Point(12, 15)
        Me.fraFiremni.Name = "fraFiremni"
        Me.fraFiremni.Padding = New System.Windows.Forms.Padding(0)
        Me.fraFiremni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraFiremni.Size = New System.Drawing.Size(592, 270)
        Me.fraFiremni.TabIndex = 0
        Me.fraFiremni.TabStop = False
        Me.fraFiremni.Text = "Firemní údaje"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Label13.Location = New System.Drawing.Point(381, 81)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(37, 13)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Barva:"
        '
        'cmbBarva
        '
        Me.cmbBarva.Location = New System.Drawing.Point(424, 78)
        Me.cmbBarva.Name = "cmbBarva"
        Me.cmbBarva.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBarva.Size = New System.Drawing.Size(117, 20)
        Me.cmbBarva.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 200)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 15)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Skupina 2:"
        '
        'lblSkupiny
        '
        Me.lblSkupiny.AutoSize = True
        Me.lblSkupiny.Location = New System.Drawing.Point(16, 171)
        Me.lblSkupiny.Name = "lblSkupiny"
        Me.lblSkupiny.Size = New System.Drawing.Size(61, 15)
        Me.lblSkupiny.TabIndex = 14
        Me.lblSkupiny.Text = "Skupina 1:"
        '
        'cmbSkupina2
        '
        Me.cmbSkupina2.FormattingEnabled = True
        Me.cmbSkupina2.Location = New System.Drawing.Point(189, 197)
        Me.cmbSkupina2.Name = "cmbSkupina2"
        Me.cmbSkupina2.Size = New System.Drawing.Size(129, 23)
        Me.cmbSkupina2.TabIndex = 17
        '
        'cmbSkupina1
        '
        Me.cmbSkupina1.FormattingEnabled = True
        Me.cmbSkupina1.Location = New System.Drawing.Point(189, 168)
        Me.cmbSkupina1.Name = "cmbSkupina1"
        Me.cmbSkupina1.Size = New System.Drawing.Size(129, 23)
        Me.cmbSkupina1.TabIndex = 15
        '
        'txtIPPTelefon
        '
        Me.txtIPPTelefon.AcceptsReturn = True
        Me.txtIPPTelefon.BackColor = System.Drawing.SystemColors.Window
        Me.txtIPPTelefon.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIPPTelefon.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "IPPTELEFON", True))
        Me.txtIPPTelefon.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIPPTelefon.Location = New System.Drawing.Point(189, 139)
        Me.txtIPPTelefon.Name = "txtIPPTelefon"
        Me.txtIPPTelefon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtIPPTelefon.Size = New System.Drawing.Size(129, 23)
        Me.txtIPPTelefon.TabIndex = 13
        '
        'lblIPPTelefon
        '
        Me.lblIPPTelefon.AutoSize = True
        Me.lblIPPTelefon.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIPPTelefon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIPPTelefon.Location = New System.Drawing.Point(16, 142)
        Me.lblIPPTelefon.Name = "lblIPPTelefon"
        Me.lblIPPTelefon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIPPTelefon.Size = New System.Drawing.Size(84, 15)
        Me.lblIPPTelefon.TabIndex = 12
        Me.lblIPPTelefon.Text = "Telefon na IPP:"
        Me.lblIPPTelefon.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chkVykazovatNaMPSV
        '
        Me.chkVykazovatNaMPSV.AutoSize = True
        Me.chkVykazovatNaMPSV.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkVykazovatNaMPSV.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsPracovnik, "VYKAZ_MPSV", True))
        Me.chkVykazovatNaMPSV.Location = New System.Drawing.Point(378, 54)
        Me.chkVykazovatNaMPSV.Name = "chkVykazovatNaMPSV"
        Me.chkVykazovatNaMPSV.Size = New System.Drawing.Size(129, 19)
        Me.chkVykazovatNaMPSV.TabIndex = 5
        Me.chkVykazovatNaMPSV.Text = "Vykazovat na MPSV"
        Me.chkVykazovatNaMPSV.UseVisualStyleBackColor = True
        '
        'chkAktualni
        '
        Me.chkAktualni.AutoSize = True
        Me.chkAktualni.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAktualni.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsPracovnik, "AKTUALNI", True))
        Me.chkAktualni.Location = New System.Drawing.Point(378, 25)
        Me.chkAktualni.Name = "chkAktualni"
        Me.chkAktualni.Size = New System.Drawing.Size(135, 19)
        Me.chkAktualni.TabIndex = 2
        Me.chkAktualni.Text = "Pracovník je aktuální"
        Me.chkAktualni.UseVisualStyleBackColor = True
        '
        'Text14
        '
        Me.Text14.AcceptsReturn = True
        Me.Text14.BackColor = System.Drawing.SystemColors.Window
        Me.Text14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "CPRUKAZU", True))
        Me.Text14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text14.Location = New System.Drawing.Point(189, 52)
        Me.Text14.Name = "Text14"
        Me.Text14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text14.Size = New System.Drawing.Size(129, 23)
        Me.Text14.TabIndex = 4
        '
        'Text13
        '
        Me.Text13.AcceptsReturn = True
        Me.Text13.BackColor = System.Drawing.SystemColors.Window
        Me.Text13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "VRACENIPRUKAZU", True))
        Me.Text13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text13.Location = New System.Drawing.Point(189, 110)
        Me.Text13.Name = "Text13"
        Me.Text13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text13.Size = New System.Drawing.Size(129, 23)
        Me.Text13.TabIndex = 11
        '
        'Text12
        '
        Me.Text12.AcceptsReturn = True
        Me.Text12.BackColor = System.Drawing.SystemColors.Window
        Me.Text12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "VYDANIPRUKAZU", True))
        Me.Text12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text12.Location = New System.Drawing.Point(189, 81)
        Me.Text12.Name = "Text12"
        Me.Text12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text12.Size = New System.Drawing.Size(129, 23)
        Me.Text12.TabIndex = 8
        '
        'txtOscis
        '
        Me.txtOscis.AcceptsReturn = True
        Me.txtOscis.BackColor = System.Drawing.SystemColors.Window
        Me.txtOscis.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOscis.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "OSCIS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.txtOscis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOscis.Location = New System.Drawing.Point(189, 23)
        Me.txtOscis.Name = "txtOscis"
        Me.txtOscis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOscis.Size = New System.Drawing.Size(129, 23)
        Me.txtOscis.TabIndex = 1
        '
        'lblCisloPruazu
        '
        Me.lblCisloPruazu.AutoSize = True
        Me.lblCisloPruazu.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCisloPruazu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCisloPruazu.Location = New System.Drawing.Point(15, 55)
        Me.lblCisloPruazu.Name = "lblCisloPruazu"
        Me.lblCisloPruazu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCisloPruazu.Size = New System.Drawing.Size(81, 15)
        Me.lblCisloPruazu.TabIndex = 3
        Me.lblCisloPruazu.Text = "Číslo průkazu:"
        Me.lblCisloPruazu.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPrukaz2
        '
        Me.lblPrukaz2.AutoSize = True
        Me.lblPrukaz2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPrukaz2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPrukaz2.Location = New System.Drawing.Point(16, 113)
        Me.lblPrukaz2.Name = "lblPrukaz2"
        Me.lblPrukaz2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrukaz2.Size = New System.Drawing.Size(106, 15)
        Me.lblPrukaz2.TabIndex = 10
        Me.lblPrukaz2.Text = "Průkaz vrácen dne:"
        Me.lblPrukaz2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPrukaz1
        '
        Me.lblPrukaz1.AutoSize = True
        Me.lblPrukaz1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPrukaz1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPrukaz1.Location = New System.Drawing.Point(16, 84)
        Me.lblPrukaz1.Name = "lblPrukaz1"
        Me.lblPrukaz1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrukaz1.Size = New System.Drawing.Size(103, 15)
        Me.lblPrukaz1.TabIndex = 7
        Me.lblPrukaz1.Text = "Průkaz vydán dne:"
        Me.lblPrukaz1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(15, 26)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(75, 15)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Osobní číslo:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tabFotografie
        '
        Me.tabFotografie.Controls.Add(Me.FotografiePanel)
        Me.tabFotografie.Name = "tabFotografie"
        Me.tabFotografie.Padding = New System.Windows.Forms.Padding(3)
        Me.tabFotografie.Size = New System.Drawing.Size(616, 299)
        Me.tabFotografie.Text = "Foto"
        '
        'FotografiePanel
        '
        Me.FotografiePanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FotografiePanel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FotografiePanel.Location = New System.Drawing.Point(3, 3)
        Me.FotografiePanel.Margin = New System.Windows.Forms.Padding(4)
        Me.FotografiePanel.Name = "FotografiePanel"
        Me.FotografiePanel.Size = New System.Drawing.Size(609, 292)
        Me.FotografiePanel.TabIndex = 0
        '
        'tabKariera
        '
        Me.tabKariera.Controls.Add(Me.grdKariera)
        Me.tabKariera.Controls.Add(Me.cmdKarieraNova)
        Me.tabKariera.Controls.Add(Me.cmdKarieraOtevrit)
        Me.tabKariera.Controls.Add(Me.cmdKarieraOdstranit)
        Me.tabKariera.Name = "tabKariera"
        Me.tabKariera.Size = New System.Drawing.Size(616, 299)
        Me.tabKariera.Text = "Kariéra"
        '
        'grdKariera
        '
        Me.grdKariera.Location = New System.Drawing.Point(3, 3)
        Me.grdKariera.MainView = Me.grdKarieraView
        Me.grdKariera.Name = "grdKariera"
        Me.grdKariera.Size = New System.Drawing.Size(512, 293)
        Me.grdKariera.TabIndex = 0
        Me.grdKariera.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdKarieraView})
        '
        'grdKarieraView
        '
        Me.grdKarieraView.GridControl = Me.grdKariera
        Me.grdKarieraView.Name = "grdKarieraView"
        Me.grdKarieraView.OptionsBehavior.Editable = False
        Me.grdKarieraView.OptionsBehavior.ReadOnly = True
        Me.grdKarieraView.OptionsSelection.MultiSelect = True
        Me.grdKarieraView.OptionsView.ShowGroupPanel = False
        '
        'cmdKarieraNova
        '
        Me.cmdKarieraNova.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKarieraNova.Appearance.Options.UseForeColor = True
        Me.cmdKarieraNova.Appearance.Options.UseTextOptions = True
        Me.cmdKarieraNova.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdKarieraNova.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKarieraNova.Image = My.Resources.novy16x16
        Me.cmdKarieraNova.Location = New System.Drawing.Point(521, 3)
        Me.cmdKarieraNova.Name = "cmdKarieraNova"
        Me.cmdKarieraNova.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKarieraNova.Size = New System.Drawing.Size(90, 28)
        Me.cmdKarieraNova.TabIndex = 1
        Me.cmdKarieraNova.Text = "Nová..."
        '
        'cmdKarieraOtevrit
        '
        Me.cmdKarieraOtevrit.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKarieraOtevrit.Appearance.Options.UseForeColor = True
        Me.cmdKarieraOtevrit.Appearance.Options.UseTextOptions = True
        Me.cmdKarieraOtevrit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdKarieraOtevrit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKarieraOtevrit.Image = My.Resources.open16x16
        Me.cmdKarieraOtevrit.Location = New System.Drawing.Point(521, 37)
        Me.cmdKarieraOtevrit.Name = "cmdKarieraOtevrit"
        Me.cmdKarieraOtevrit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKarieraOtevrit.Size = New System.Drawing.Size(90, 28)
        Me.cmdKarieraOtevrit.TabIndex = 2
        Me.cmdKarieraOtevrit.Text = "Otevřít..."
        '
        'cmdKarieraOdstranit
        '
        Me.cmdKarieraOdstranit.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKarieraOdstranit.Appearance.Options.UseForeColor = True
        Me.cmdKarieraOdstranit.Appearance.Options.UseTextOptions = True
        Me.cmdKarieraOdstranit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdKarieraOdstranit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKarieraOdstranit.Image = My.Resources.delete16x16
        Me.cmdKarieraOdstranit.Location = New System.Drawing.Point(521, 71)
        Me.cmdKarieraOdstranit.Name = "cmdKarieraOdstranit"
        Me.cmdKarieraOdstranit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKarieraOdstranit.Size = New System.Drawing.Size(90, 28)
        Me.cmdKarieraOdstranit.TabIndex = 3
        Me.cmdKarieraOdstranit.Text = "Odstranit..."
        '
        'tabVzdelani
        '
        Me.tabVzdelani.Controls.Add(Me.fraSkoly)
        Me.tabVzdelani.Controls.Add(Me.Frame2)
        Me.tabVzdelani.Controls.Add(Me.Frame3)
        Me.tabVzdelani.Name = "tabVzdelani"
        Me.tabVzdelani.Size = New System.Drawing.Size(616, 299)
        Me.tabVzdelani.Text = "Vzdělání"
        '
        'fraSkoly
        '
        Me.fraSkoly.Controls.Add(Me.grdSkola)
        Me.fraSkoly.Controls.Add(Me.btnSkolaNova)
        Me.fraSkoly.Controls.Add(Me.btnSkolaOtevrit)
        Me.fraSkoly.Controls.Add(Me.btnSkolaOdstranit)
        Me.fraSkoly.Controls.Add(Me.cmbVzdelani)
        Me.fraSkoly.Controls.Add(Me.Label24)
        Me.fraSkoly.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSkoly.Location = New System.Drawing.Point(3, 3)
        Me.fraSkoly.Name = "fraSkoly"
        Me.fraSkoly.Padding = New System.Windows.Forms.Padding(0)
        Me.fraSkoly.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSkoly.Size = New System.Drawing.Size(608, 166)
        Me.fraSkoly.TabIndex = 0
        Me.fraSkoly.TabStop = False
        Me.fraSkoly.Text = "Školy a školení"
        '
        'grdSkola
        '
        Me.grdSkola.Location = New System.Drawing.Point(6, 43)
        Me.grdSkola.MainView = Me.grdSkolaView
        Me.grdSkola.Name = "grdSkola"
        Me.grdSkola.Size = New System.Drawing.Size(503, 120)
        Me.grdSkola.TabIndex = 2
        Me.grdSkola.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdSkolaView})
        '
        'grdSkolaView
        '
        Me.grdSkolaView.GridControl = Me.grdSkola
        Me.grdSkolaView.Name = "grdSkolaView"
        Me.grdSkolaView.OptionsBehavior.Editable = False
        Me.grdSkolaView.OptionsBehavior.ReadOnly = True
        Me.grdSkolaView.OptionsSelection.MultiSelect = True
        Me.grdSkolaView.OptionsView.ShowGroupPanel = False
        '
        'btnSkolaNova
        '
        Me.btnSkolaNova.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSkolaNova.Appearance.Options.UseForeColor = True
        Me.btnSkolaNova.Appearance.Options.UseTextOptions = True
        Me.btnSkolaNova.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSkolaNova.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSkolaNova.Image = My.Resources.novy16x16
        Me.btnSkolaNova.Location = New System.Drawing.Point(515, 44)
        Me.btnSkolaNova.Name = "btnSkolaNova"
        Me.btnSkolaNova.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSkolaNova.Size = New System.Drawing.Size(90, 28)
        Me.btnSkolaNova.TabIndex = 3
        Me.btnSkolaNova.Text = "Nové..."
        '
        'btnSkolaOtevrit
        '
        Me.btnSkolaOtevrit.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSkolaOtevrit.Appearance.Options.UseForeColor = True
        Me.btnSkolaOtevrit.Appearance.Options.UseTextOptions = True
        Me.btnSkolaOtevrit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSkolaOtevrit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSkolaOtevrit.Image = My.Resources.open16x16
        Me.btnSkolaOtevrit.Location = New System.Drawing.Point(515, 78)
        Me.btnSkolaOtevrit.Name = "btnSkolaOtevrit"
        Me.btnSkolaOtevrit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSkolaOtevrit.Size = New System.Drawing.Size(90, 28)
        Me.btnSkolaOtevrit.TabIndex = 4
        Me.btnSkolaOtevrit.Text = "Otevřít..."
        '
        'btnSkolaOdstranit
        '
        Me.btnSkolaOdstranit.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSkolaOdstranit.Appearance.Options.UseForeColor = True
        Me.btnSkolaOdstranit.Appearance.Options.UseTextOptions = True
        Me.btnSkolaOdstranit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSkolaOdstranit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSkolaOdstranit.Image = My.Resources.delete16x16
        Me.btnSkolaOdstranit.Location = New System.Drawing.Point(515, 112)
        Me.btnSkolaOdstranit.Name = "btnSkolaOdstranit"
        Me.btnSkolaOdstranit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSkolaOdstranit.Size = New System.Drawing.Size(90, 28)
        Me.btnSkolaOdstranit.TabIndex = 5
        Me.btnSkolaOdstranit.Text = "Odstranit..."
        '
        'cmbVzdelani
        '
        Me.cmbVzdelani.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVzdelani.FormattingEnabled = True
        Me.cmbVzdelani.Location = New System.Drawing.Point(160, 17)
        Me.cmbVzdelani.Name = "cmbVzdelani"
        Me.cmbVzdelani.Size = New System.Drawing.Size(205, 23)
        Me.cmbVzdelani.TabIndex = 1
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(3, 20)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(151, 15)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Nejvyšší dosažené vzdělání:"
        '
        'Frame2
        '
        Me.Frame2.Controls.Add(Me.txtJineJazyky)
        Me.Frame2.Controls.Add(Me._chkJazyky_2)
        Me.Frame2.Controls.Add(Me._chkJazyky_1)
        Me.Frame2.Controls.Add(Me._chkJazyky_0)
        Me.Frame2.Controls.Add(Me.lblJineJazyky)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(3, 175)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(608, 58)
        Me.Frame2.TabIndex = 1
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Jazyky"
        '
        'txtJineJazyky
        '
        Me.txtJineJazyky.AcceptsReturn = True
        Me.txtJineJazyky.BackColor = System.Drawing.SystemColors.Window
        Me.txtJineJazyky.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJineJazyky.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "JAZYK", True))
        Me.txtJineJazyky.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJineJazyky.Location = New System.Drawing.Point(375, 24)
        Me.txtJineJazyky.Name = "txtJineJazyky"
        Me.txtJineJazyky.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJineJazyky.Size = New System.Drawing.Size(208, 23)
        Me.txtJineJazyky.TabIndex = 4
        '
        '_chkJazyky_2
        '
        Me._chkJazyky_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkJazyky_2.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsPracovnik, "RJ", True))
        Me._chkJazyky_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkJazyky_2.Location = New System.Drawing.Point(231, 24)
        Me._chkJazyky_2.Name = "_chkJazyky_2"
        Me._chkJazyky_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkJazyky_2.Size = New System.Drawing.Size(103, 19)
        Me._chkJazyky_2.TabIndex = 2
        Me._chkJazyky_2.Text = "Ruština"
        Me._chkJazyky_2.UseVisualStyleBackColor = True
        '
        '_chkJazyky_1
        '
        Me._chkJazyky_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkJazyky_1.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsPracovnik, "NJ", True))
        Me._chkJazyky_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkJazyky_1.Location = New System.Drawing.Point(126, 24)
        Me._chkJazyky_1.Name = "_chkJazyky_1"
        Me._chkJazyky_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkJazyky_1.Size = New System.Drawing.Size(100, 19)
        Me._chkJazyky_1.TabIndex = 1
        Me._chkJazyky_1.Text = "Němčina"
        Me._chkJazyky_1.UseVisualStyleBackColor = True
        '
        '_chkJazyky_0
        '
        Me._chkJazyky_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkJazyky_0.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsPracovnik, "AJ", True))
        Me._chkJazyky_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkJazyky_0.Location = New System.Drawing.Point(18, 24)
        Me._chkJazyky_0.Name = "_chkJazyky_0"
        Me._chkJazyky_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkJazyky_0.Size = New System.Drawing.Size(100, 19)
        Me._chkJazyky_0.TabIndex = 0
        Me._chkJazyky_0.Text = "Angličtina"
        Me._chkJazyky_0.UseVisualStyleBackColor = True
        '
        'lblJineJazyky
        '
        Me.lblJineJazyky.AutoSize = True
        Me.lblJineJazyky.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJineJazyky.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJineJazyky.Location = New System.Drawing.Point(340, 27)
        Me.lblJineJazyky.Name = "lblJineJazyky"
        Me.lblJineJazyky.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJineJazyky.Size = New System.Drawing.Size(30, 15)
        Me.lblJineJazyky.TabIndex = 3
        Me.lblJineJazyky.Text = "Jiné:"
        Me.lblJineJazyky.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame3
        '
        Me.Frame3.Controls.Add(Me._chkRP_5)
        Me.Frame3.Controls.Add(Me._chkRP_4)
        Me.Frame3.Controls.Add(Me._chkRP_3)
        Me.Frame3.Controls.Add(Me._chkRP_2)
        Me.Frame3.Controls.Add(Me._chkRP_1)
        Me.Frame3.Controls.Add(Me._chkRP_0)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(3, 239)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(608, 58)
        Me.Frame3.TabIndex = 2
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Řidičský průkaz"
        '
        '_chkRP_5
        '
        Me._chkRP_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkRP_5.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsPracovnik, "T", True))
        Me._chkRP_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkRP_5.Location = New System.Drawing.Point(489, 24)
        Me._chkRP_5.Name = "_chkRP_5"
        Me._chkRP_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkRP_5.Size = New System.Drawing.Size(88, 19)
        Me._chkRP_5.TabIndex = 5
        Me._chkRP_5.Text = "T (traktor)"
        Me._chkRP_5.UseVisualStyleBackColor = True
        '
        '_chkRP_4
        '
        Me._chkRP_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkRP_4.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsPracovnik, "E", True))
        Me._chkRP_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkRP_4.Location = New System.Drawing.Point(396, 24)
        Me._chkRP_4.Name = "_chkRP_4"
        Me._chkRP_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkRP_4.Size = New System.Drawing.Size(88, 19)
        Me._chkRP_4.TabIndex = 4
        Me._chkRP_4.Text = "E (návěs)"
        Me._chkRP_4.UseVisualStyleBackColor = True
        '
        '_chkRP_3
        '
        Me._chkRP_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkRP_3.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsPracovnik, "D", True))
        Me._chkRP_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkRP_3.Location = New System.Drawing.Point(300, 24)
        Me._chkRP_3.Name = "_chkRP_3"
        Me._chkRP_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkRP_3.Size = New System.Drawing.Size(88, 19)
        Me._chkRP_3.TabIndex = 3
        Me._chkRP_3.Text = "D (autobus)"
        Me._chkRP_3.UseVisualStyleBackColor = True
        '
        '_chkRP_2
        '
        Me._chkRP_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkRP_2.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsPracovnik, "C", True))
        Me._chkRP_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkRP_2.Location = New System.Drawing.Point(207, 24)
        Me._chkRP_2.Name = "_chkRP_2"
        Me._chkRP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkRP_2.Size = New System.Drawing.Size(88, 19)
        Me._chkRP_2.TabIndex = 2
        Me._chkRP_2.Text = "C (nákl. auto)"
        Me._chkRP_2.UseVisualStyleBackColor = True
        '
        '_chkRP_1
        '
        Me._chkRP_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkRP_1.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsPracovnik, "B", True))
        Me._chkRP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkRP_1.Location = New System.Drawing.Point(111, 24)
        Me._chkRP_1.Name = "_chkRP_1"
        Me._chkRP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkRP_1.Size = New System.Drawing.Size(88, 19)
        Me._chkRP_1.TabIndex = 1
        Me._chkRP_1.Text = "B (os. auto)"
        Me._chkRP_1.UseVisualStyleBackColor = True
        '
        '_chkRP_0
        '
        Me._chkRP_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkRP_0.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsPracovnik, "A", True))
        Me._chkRP_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkRP_0.Location = New System.Drawing.Point(18, 24)
        Me._chkRP_0.Name = "_chkRP_0"
        Me._chkRP_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkRP_0.Size = New System.Drawing.Size(88, 19)
        Me._chkRP_0.TabIndex = 0
        Me._chkRP_0.Text = "A (motocykl)"
        Me._chkRP_0.UseVisualStyleBackColor = True
        '
        'tabBOZP
        '
        Me.tabBOZP.Controls.Add(Me.btnBOZPNove)
        Me.tabBOZP.Controls.Add(Me.btnBOZPOtevrit)
        Me.tabBOZP.Controls.Add(Me.btnBOZPOdstranit)
        Me.tabBOZP.Controls.Add(Me.grdSkoleniBOZP)
        Me.tabBOZP.Name = "tabBOZP"
        Me.tabBOZP.Size = New System.Drawing.Size(616, 299)
        Me.tabBOZP.Text = "BOZP"
        '
        'btnBOZPNove
        '
        Me.btnBOZPNove.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnBOZPNove.Appearance.Options.UseForeColor = True
        Me.btnBOZPNove.Appearance.Options.UseTextOptions = True
        Me.btnBOZPNove.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnBOZPNove.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnBOZPNove.Image = My.Resources.novy16x16
        Me.btnBOZPNove.Location = New System.Drawing.Point(523, 3)
        Me.btnBOZPNove.Name = "btnBOZPNove"
        Me.btnBOZPNove.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnBOZPNove.Size = New System.Drawing.Size(90, 28)
        Me.btnBOZPNove.TabIndex = 1
        Me.btnBOZPNove.Text = "Nové..."
        '
        'btnBOZPOtevrit
        '
        Me.btnBOZPOtevrit.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnBOZPOtevrit.Appearance.Options.UseForeColor = True
        Me.btnBOZPOtevrit.Appearance.Options.UseTextOptions = True
        Me.btnBOZPOtevrit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnBOZPOtevrit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnBOZPOtevrit.Image = My.Resources.open16x16
        Me.btnBOZPOtevrit.Location = New System.Drawing.Point(523, 37)
        Me.btnBOZPOtevrit.Name = "btnBOZPOtevrit"
        Me.btnBOZPOtevrit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnBOZPOtevrit.Size = New System.Drawing.Size(90, 28)
        Me.btnBOZPOtevrit.TabIndex = 2
        Me.btnBOZPOtevrit.Text = "Otevřít..."
        '
        'btnBOZPOdstranit
        '
        Me.btnBOZPOdstranit.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnBOZPOdstranit.Appearance.Options.UseForeColor = True
        Me.btnBOZPOdstranit.Appearance.Options.UseTextOptions = True
        Me.btnBOZPOdstranit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnBOZPOdstranit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnBOZPOdstranit.Image = My.Resources.delete16x16
        Me.btnBOZPOdstranit.Location = New System.Drawing.Point(523, 71)
        Me.btnBOZPOdstranit.Name = "btnBOZPOdstranit"
        Me.btnBOZPOdstranit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnBOZPOdstranit.Size = New System.Drawing.Size(90, 28)
        Me.btnBOZPOdstranit.TabIndex = 3
        Me.btnBOZPOdstranit.Text = "Odstranit..."
        '
        'grdSkoleniBOZP
        '
        Me.grdSkoleniBOZP.Location = New System.Drawing.Point(3, 3)
        Me.grdSkoleniBOZP.MainView = Me.grdSkoleniBOZPView
        Me.grdSkoleniBOZP.Name = "grdSkoleniBOZP"
        Me.grdSkoleniBOZP.Size = New System.Drawing.Size(514, 293)
        Me.grdSkoleniBOZP.TabIndex = 0
        Me.grdSkoleniBOZP.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdSkoleniBOZPView})
        '
        'grdSkoleniBOZPView
        '
        Me.grdSkoleniBOZPView.GridControl = Me.grdSkoleniBOZP
        Me.grdSkoleniBOZPView.Name = "grdSkoleniBOZPView"
        Me.grdSkoleniBOZPView.OptionsBehavior.Editable = False
        Me.grdSkoleniBOZPView.OptionsBehavior.ReadOnly = True
        Me.grdSkoleniBOZPView.OptionsSelection.MultiSelect = True
        Me.grdSkoleniBOZPView.OptionsView.ShowGroupPanel = False
        '
        'tabProhlidky
        '
        Me.tabProhlidky.Controls.Add(Me.btnZdravotniProhlidkyNova)
        Me.tabProhlidky.Controls.Add(Me.btnZdravotniProhlidkyOtevrit)
        Me.tabProhlidky.Controls.Add(Me.btnZdravotniProhlidkyOdstranit)
        Me.tabProhlidky.Controls.Add(Me.grdZdravotniProhlidky)
        Me.tabProhlidky.Name = "tabProhlidky"
        Me.tabProhlidky.Size = New System.Drawing.Size(616, 299)
        Me.tabProhlidky.Text = "Zdrav. prohlídky"
        '
        'btnZdravotniProhlidkyNova
        '
        Me.btnZdravotniProhlidkyNova.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnZdravotniProhlidkyNova.Appearance.Options.UseForeColor = True
        Me.btnZdravotniProhlidkyNova.Appearance.Options.UseTextOptions = True
        Me.btnZdravotniProhlidkyNova.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnZdravotniProhlidkyNova.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnZdravotniProhlidkyNova.Image = My.Resources.novy16x16
        Me.btnZdravotniProhlidkyNova.Location = New System.Drawing.Point(523, 3)
        Me.btnZdravotniProhlidkyNova.Name = "btnZdravotniProhlidkyNova"
        Me.btnZdravotniProhlidkyNova.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnZdravotniProhlidkyNova.Size = New System.Drawing.Size(90, 28)
        Me.btnZdravotniProhlidkyNova.TabIndex = 1
        Me.btnZdravotniProhlidkyNova.Text = "Nové..."
        '
        'btnZdravotniProhlidkyOtevrit
        '
        Me.btnZdravotniProhlidkyOtevrit.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnZdravotniProhlidkyOtevrit.Appearance.Options.UseForeColor = True
        Me.btnZdravotniProhlidkyOtevrit.Appearance.Options.UseTextOptions = True
        Me.btnZdravotniProhlidkyOtevrit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnZdravotniProhlidkyOtevrit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnZdravotniProhlidkyOtevrit.Image = My.Resources.open16x16
        Me.btnZdravotniProhlidkyOtevrit.Location = New System.Drawing.Point(523, 37)
        Me.btnZdravotniProhlidkyOtevrit.Name = "btnZdravotniProhlidkyOtevrit"
        Me.btnZdravotniProhlidkyOtevrit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnZdravotniProhlidkyOtevrit.Size = New System.Drawing.Size(90, 28)
        Me.btnZdravotniProhlidkyOtevrit.TabIndex = 2
        Me.btnZdravotniProhlidkyOtevrit.Text = "Otevřít..."
        '
        'btnZdravotniProhlidkyOdstranit
        '
        Me.btnZdravotniProhlidkyOdstranit.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnZdravotniProhlidkyOdstranit.Appearance.Options.UseForeColor = True
        Me.btnZdravotniProhlidkyOdstranit.Appearance.Options.UseTextOptions = True
        Me.btnZdravotniProhlidkyOdstranit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnZdravotniProhlidkyOdstranit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnZdravotniProhlidkyOdstranit.Image = My.Resources.delete16x16
        Me.btnZdravotniProhlidkyOdstranit.Location = New System.Drawing.Point(523, 71)
        Me.btnZdravotniProhlidkyOdstranit.Name = "btnZdravotniProhlidkyOdstranit"
        Me.btnZdravotniProhlidkyOdstranit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnZdravotniProhlidkyOdstranit.Size = New System.Drawing.Size(90, 28)
        Me.btnZdravotniProhlidkyOdstranit.TabIndex = 3
        Me.btnZdravotniProhlidkyOdstranit.Text = "Odstranit..."
        '
        'grdZdravotniProhlidky
        '
        Me.grdZdravotniProhlidky.Location = New System.Drawing.Point(3, 3)
        Me.grdZdravotniProhlidky.MainView = Me.grdZdravotniProhlidkyView
        Me.grdZdravotniProhlidky.Name = "grdZdravotniProhlidky"
        Me.grdZdravotniProhlidky.Size = New System.Drawing.Size(514, 293)
        Me.grdZdravotniProhlidky.TabIndex = 0
        Me.grdZdravotniProhlidky.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdZdravotniProhlidkyView})
        '
        'grdZdravotniProhlidkyView
        '
        Me.grdZdravotniProhlidkyView.GridControl = Me.grdZdravotniProhlidky
        Me.grdZdravotniProhlidkyView.Name = "grdZdravotniProhlidkyView"
        Me.grdZdravotniProhlidkyView.OptionsBehavior.Editable = False
        Me.grdZdravotniProhlidkyView.OptionsBehavior.ReadOnly = True
        Me.grdZdravotniProhlidkyView.OptionsSelection.MultiSelect = True
        Me.grdZdravotniProhlidkyView.OptionsView.ShowGroupPanel = False
        '
        'tabRodina
        '
        Me.tabRodina.Controls.Add(Me.fraDeti)
        Me.tabRodina.Controls.Add(Me.fraPartner)
        Me.tabRodina.Controls.Add(Me.fraKontakt)
        Me.tabRodina.Name = "tabRodina"
        Me.tabRodina.Size = New System.Drawing.Size(616, 299)
        Me.tabRodina.Text = "Rodina"
        '
        'fraDeti
        '
        Me.fraDeti.Controls.Add(Me.btnDiteNove)
        Me.fraDeti.Controls.Add(Me.btnDiteOtevrit)
        Me.fraDeti.Controls.Add(Me.btnDiteOdstranit)
        Me.fraDeti.Controls.Add(Me.grdDeti)
        Me.fraDeti.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDeti.Location = New System.Drawing.Point(3, 64)
        Me.fraDeti.Name = "fraDeti"
        Me.fraDeti.Padding = New System.Windows.Forms.Padding(0)
        Me.fraDeti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDeti.Size = New System.Drawing.Size(607, 127)
        Me.fraDeti.TabIndex = 1
        Me.fraDeti.TabStop = False
        Me.fraDeti.Text = "Děti"
        '
        'btnDiteNove
        '
        Me.btnDiteNove.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDiteNove.Appearance.Options.UseForeColor = True
        Me.btnDiteNove.Appearance.Options.UseTextOptions = True
        Me.btnDiteNove.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnDiteNove.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnDiteNove.Image = My.Resources.novy16x16
        Me.btnDiteNove.Location = New System.Drawing.Point(514, 19)
        Me.btnDiteNove.Name = "btnDiteNove"
        Me.btnDiteNove.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnDiteNove.Size = New System.Drawing.Size(90, 28)
        Me.btnDiteNove.TabIndex = 1
        Me.btnDiteNove.Text = "Nové..."
        '
        'btnDiteOtevrit
        '
        Me.btnDiteOtevrit.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDiteOtevrit.Appearance.Options.UseForeColor = True
        Me.btnDiteOtevrit.Appearance.Options.UseTextOptions = True
        Me.btnDiteOtevrit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnDiteOtevrit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnDiteOtevrit.Image = My.Resources.open16x16
        Me.btnDiteOtevrit.Location = New System.Drawing.Point(514, 53)
        Me.btnDiteOtevrit.Name = "btnDiteOtevrit"
        Me.btnDiteOtevrit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnDiteOtevrit.Size = New System.Drawing.Size(90, 28)
        Me.btnDiteOtevrit.TabIndex = 2
        Me.btnDiteOtevrit.Text = "Otevřít..."
        '
        'btnDiteOdstranit
        '
        Me.btnDiteOdstranit.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDiteOdstranit.Appearance.Options.UseForeColor = True
        Me.btnDiteOdstranit.Appearance.Options.UseTextOptions = True
        Me.btnDiteOdstranit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnDiteOdstranit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnDiteOdstranit.Image = My.Resources.delete16x16
        Me.btnDiteOdstranit.Location = New System.Drawing.Point(514, 87)
        Me.btnDiteOdstranit.Name = "btnDiteOdstranit"
        Me.btnDiteOdstranit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnDiteOdstranit.Size = New System.Drawing.Size(90, 28)
        Me.btnDiteOdstranit.TabIndex = 3
        Me.btnDiteOdstranit.Text = "Odstranit..."
        '
        'grdDeti
        '
        Me.grdDeti.Location = New System.Drawing.Point(3, 19)
        Me.grdDeti.MainView = Me.grdDetiView
        Me.grdDeti.Name = "grdDeti"
        Me.grdDeti.Size = New System.Drawing.Size(505, 105)
        Me.grdDeti.TabIndex = 0
        Me.grdDeti.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdDetiView})
        '
        'grdDetiView
        '
        Me.grdDetiView.GridControl = Me.grdDeti
        Me.grdDetiView.Name = "grdDetiView"
        Me.grdDetiView.OptionsBehavior.Editable = False
        Me.grdDetiView.OptionsBehavior.ReadOnly = True
        Me.grdDetiView.OptionsSelection.MultiSelect = True
        Me.grdDetiView.OptionsView.ShowGroupPanel = False
        '
        'fraPartner
        '
        Me.fraPartner.Controls.Add(Me.Text7)
        Me.fraPartner.Controls.Add(Me.Text2)
        Me.fraPartner.Controls.Add(Me.Label21)
        Me.fraPartner.Controls.Add(Me.Label12)
        Me.fraPartner.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraPartner.Location = New System.Drawing.Point(3, 3)
        Me.fraPartner.Name = "fraPartner"
        Me.fraPartner.Padding = New System.Windows.Forms.Padding(0)
        Me.fraPartner.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPartner.Size = New System.Drawing.Size(607, 55)
        Me.fraPartner.TabIndex = 0
        Me.fraPartner.TabStop = False
        Me.fraPartner.Text = "Partner(ka)"
        '
        'Text7
        '
        Me.Text7.AcceptsReturn = True
        Me.Text7.BackColor = System.Drawing.SystemColors.Window
        Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "POZNPARTNERA", True))
        Me.Text7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text7.Location = New System.Drawing.Point(394, 21)
        Me.Text7.Name = "Text7"
        Me.Text7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text7.Size = New System.Drawing.Size(199, 23)
        Me.Text7.TabIndex = 3
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.SystemColors.Window
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "JMENOPARTNERA", True))
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Location = New System.Drawing.Point(112, 21)
        Me.Text2.Name = "Text2"
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text2.Size = New System.Drawing.Size(198, 23)
        Me.Text2.TabIndex = 1
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(323, 24)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(65, 15)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "Poznámka:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(7, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(101, 15)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Jméno a příjmení:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'fraKontakt
        '
        Me.fraKontakt.Controls.Add(Me.Text8)
        Me.fraKontakt.Controls.Add(Me.Text3)
        Me.fraKontakt.Controls.Add(Me.Label22)
        Me.fraKontakt.Controls.Add(Me.Label20)
        Me.fraKontakt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraKontakt.Location = New System.Drawing.Point(3, 197)
        Me.fraKontakt.Name = "fraKontakt"
        Me.fraKontakt.Padding = New System.Windows.Forms.Padding(0)
        Me.fraKontakt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraKontakt.Size = New System.Drawing.Size(607, 55)
        Me.fraKontakt.TabIndex = 2
        Me.fraKontakt.TabStop = False
        Me.fraKontakt.Text = "Jiné kontakty"
        '
        'Text8
        '
        Me.Text8.AcceptsReturn = True
        Me.Text8.BackColor = System.Drawing.SystemColors.Window
        Me.Text8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "POZNKONTAKTU", True))
        Me.Text8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text8.Location = New System.Drawing.Point(388, 24)
        Me.Text8.Name = "Text8"
        Me.Text8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text8.Size = New System.Drawing.Size(205, 23)
        Me.Text8.TabIndex = 3
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.SystemColors.Window
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "JMENOKONTAKTU", True))
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.Location = New System.Drawing.Point(113, 24)
        Me.Text3.Name = "Text3"
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3.Size = New System.Drawing.Size(197, 23)
        Me.Text3.TabIndex = 1
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(317, 27)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(65, 15)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "Poznámka:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(6, 27)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(101, 15)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Jméno a příjmení:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tabObedy
        '
        Me.tabObedy.Controls.Add(Me.fraUpresnit)
        Me.tabObedy.Controls.Add(Me.chkMaObedy)
        Me.tabObedy.Controls.Add(Me.fraCeny)
        Me.tabObedy.Controls.Add(Me.fraObed)
        Me.tabObedy.Name = "tabObedy"
        Me.tabObedy.Size = New System.Drawing.Size(616, 299)
        Me.tabObedy.Text = "Obědy"
        '
        'fraUpresnit
        '
        Me.fraUpresnit.Controls.Add(Me.cmbTrasa2)
        Me.fraUpresnit.Controls.Add(Me.cmbTypObeda)
        Me.fraUpresnit.Controls.Add(Me.Label27)
        Me.fraUpresnit.Controls.Add(Me.Label23)
        Me.fraUpresnit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraUpresnit.Location = New System.Drawing.Point(18, 110)
        Me.fraUpresnit.Name = "fraUpresnit"
        Me.fraUpresnit.Padding = New System.Windows.Forms.Padding(0)
        Me.fraUpresnit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraUpresnit.Size = New System.Drawing.Size(409, 107)
        Me.fraUpresnit.TabIndex = 2
        Me.fraUpresnit.TabStop = False
        Me.fraUpresnit.Text = "Upřesnit"
        '
        'cmbTrasa2
        '
        Me.cmbTrasa2.Location = New System.Drawing.Point(116, 24)
        Me.cmbTrasa2.Name = "cmbTrasa2"
        Me.cmbTrasa2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbTrasa2.Properties.Appearance.Options.UseFont = True
        Me.cmbTrasa2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTrasa2.Size = New System.Drawing.Size(166, 22)
        Me.cmbTrasa2.TabIndex = 1
        '
        'cmbTypObeda
        '
        Me.cmbTypObeda.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTypObeda.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTypObeda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTypObeda.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTypObeda.Location = New System.Drawing.Point(116, 63)
        Me.cmbTypObeda.Name = "cmbTypObeda"
        Me.cmbTypObeda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTypObeda.Size = New System.Drawing.Size(166, 23)
        Me.cmbTypObeda.TabIndex = 3
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(12, 66)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(64, 15)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "Typ oběda:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(9, 27)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(82, 15)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Na pracoviště:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chkMaObedy
        '
        Me.chkMaObedy.Checked = True
        Me.chkMaObedy.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkMaObedy.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMaObedy.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsPracovnik, "MAOBEDY", True))
        Me.chkMaObedy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMaObedy.Location = New System.Drawing.Point(16, 24)
        Me.chkMaObedy.Name = "chkMaObedy"
        Me.chkMaObedy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMaObedy.Size = New System.Drawing.Size(127, 22)
        Me.chkMaObedy.TabIndex = 0
        Me.chkMaObedy.Text = "Dostává obědy"
        Me.chkMaObedy.UseVisualStyleBackColor = True
        '
        'fraCeny
        '
        Me.fraCeny.Controls.Add(Me.Text16)
        Me.fraCeny.Controls.Add(Me.Text15)
        Me.fraCeny.Controls.Add(Me.Label29)
        Me.fraCeny.Controls.Add(Me.Label31)
        Me.fraCeny.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraCeny.Location = New System.Drawing.Point(18, 52)
        Me.fraCeny.Name = "fraCeny"
        Me.fraCeny.Padding = New System.Windows.Forms.Padding(0)
        Me.fraCeny.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCeny.Size = New System.Drawing.Size(310, 52)
        Me.fraCeny.TabIndex = 1
        Me.fraCeny.TabStop = False
        Me.fraCeny.Text = "Cena oběda"
        '
        'Text16
        '
        Me.Text16.AcceptsReturn = True
        Me.Text16.BackColor = System.Drawing.SystemColors.Window
        Me.Text16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "CENAOBEDANE", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "C2"))
        Me.Text16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text16.Location = New System.Drawing.Point(237, 21)
        Me.Text16.Name = "Text16"
        Me.Text16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text16.Size = New System.Drawing.Size(58, 23)
        Me.Text16.TabIndex = 3
        Me.Text16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text15
        '
        Me.Text15.AcceptsReturn = True
        Me.Text15.BackColor = System.Drawing.SystemColors.Window
        Me.Text15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "CENAOBEDAVS", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "C2"))
        Me.Text15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text15.Location = New System.Drawing.Point(99, 21)
        Me.Text15.Name = "Text15"
        Me.Text15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text15.Size = New System.Drawing.Size(55, 23)
        Me.Text15.TabIndex = 1
        Me.Text15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(172, 24)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(64, 15)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "O víkendu:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(9, 24)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(82, 15)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Ve všední dny:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'fraObed
        '
        Me.fraObed.Controls.Add(Me.cmdPrihlasit)
        Me.fraObed.Controls.Add(Me.upDownMesic)
        Me.fraObed.Controls.Add(Me.upDownRok)
        Me.fraObed.Controls.Add(Me.lblMesic)
        Me.fraObed.Controls.Add(Me.lblRok)
        Me.fraObed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraObed.Location = New System.Drawing.Point(18, 223)
        Me.fraObed.Name = "fraObed"
        Me.fraObed.Padding = New System.Windows.Forms.Padding(0)
        Me.fraObed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraObed.Size = New System.Drawing.Size(310, 55)
        Me.fraObed.TabIndex = 3
        Me.fraObed.TabStop = False
        Me.fraObed.Text = "Přihlášení / odhlášení"
        '
        'cmdPrihlasit
        '
        Me.cmdPrihlasit.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrihlasit.Appearance.Options.UseForeColor = True
        Me.cmdPrihlasit.Appearance.Options.UseTextOptions = True
        Me.cmdPrihlasit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdPrihlasit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPrihlasit.Image = My.Resources.kalendar16x16
        Me.cmdPrihlasit.Location = New System.Drawing.Point(205, 17)
        Me.cmdPrihlasit.Name = "cmdPrihlasit"
        Me.cmdPrihlasit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPrihlasit.Size = New System.Drawing.Size(90, 28)
        Me.cmdPrihlasit.TabIndex = 4
        Me.cmdPrihlasit.Text = "Přihlásit ..."
        '
        'upDownMesic
        '
        Me.upDownMesic.Location = New System.Drawing.Point(59, 21)
        Me.upDownMesic.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.upDownMesic.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.upDownMesic.Name = "upDownMesic"
        Me.upDownMesic.Size = New System.Drawing.Size(31, 23)
        Me.upDownMesic.TabIndex = 1
        Me.upDownMesic.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'upDownRok
        '
        Me.upDownRok.Location = New System.Drawing.Point(132, 21)
        Me.upDownRok.Maximum = New Decimal(New Integer() {2050, 0, 0, 0})
        Me.upDownRok.Minimum = New Decimal(New Integer() {1990, 0, 0, 0})
        Me.upDownRok.Name = "upDownRok"
        Me.upDownRok.Size = New System.Drawing.Size(53, 23)
        Me.upDownRok.TabIndex = 3
        Me.upDownRok.Value = New Decimal(New Integer() {1990, 0, 0, 0})
        '
        'lblMesic
        '
        Me.lblMesic.AutoSize = True
        Me.lblMesic.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMesic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMesic.Location = New System.Drawing.Point(12, 24)
        Me.lblMesic.Name = "lblMesic"
        Me.lblMesic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMesic.Size = New System.Drawing.Size(41, 15)
        Me.lblMesic.TabIndex = 0
        Me.lblMesic.Text = "Měsíc:"
        Me.lblMesic.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRok
        '
        Me.lblRok.AutoSize = True
        Me.lblRok.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRok.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRok.Location = New System.Drawing.Point(96, 24)
        Me.lblRok.Name = "lblRok"
        Me.lblRok.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRok.Size = New System.Drawing.Size(30, 15)
        Me.lblRok.TabIndex = 2
        Me.lblRok.Text = "Rok:"
        Me.lblRok.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tabGrafy
        '
        Me.tabGrafy.Controls.Add(Me.cmbGraf)
        Me.tabGrafy.Controls.Add(Me.cmbGrafMesice)
        Me.tabGrafy.Controls.Add(Me.chrMain)
        Me.tabGrafy.Name = "tabGrafy"
        Me.tabGrafy.Padding = New System.Windows.Forms.Padding(3)
        Me.tabGrafy.Size = New System.Drawing.Size(616, 299)
        Me.tabGrafy.Text = "Graf"
        '
        'cmbGraf
        '
        Me.cmbGraf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbGraf.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGraf.FormattingEnabled = True
        Me.cmbGraf.Location = New System.Drawing.Point(448, 6)
        Me.cmbGraf.Name = "cmbGraf"
        Me.cmbGraf.Size = New System.Drawing.Size(160, 23)
        Me.cmbGraf.TabIndex = 1
        '
        'cmbGrafMesice
        '
        Me.cmbGrafMesice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbGrafMesice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGrafMesice.FormattingEnabled = True
        Me.cmbGrafMesice.Location = New System.Drawing.Point(282, 6)
        Me.cmbGrafMesice.Name = "cmbGrafMesice"
        Me.cmbGrafMesice.Size = New System.Drawing.Size(160, 23)
        Me.cmbGrafMesice.TabIndex = 0
        '
        'chrMain
        '
        Me.chrMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chrMain.Location = New System.Drawing.Point(0, 33)
        Me.chrMain.Name = "chrMain"
        Me.chrMain.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        SideBySideBarSeriesLabel1.LineVisible = True
        Me.chrMain.SeriesTemplate.Label = SideBySideBarSeriesLabel1
        Me.chrMain.Size = New System.Drawing.Size(614, 268)
        Me.chrMain.TabIndex = 2
        '
        'tabNeodpracovano
        '
        Me.tabNeodpracovano.Controls.Add(Me.cmbNeodpracFiltr)
        Me.tabNeodpracovano.Controls.Add(Me.grdNeodprac)
        Me.tabNeodpracovano.Controls.Add(Me.btnNeodpracNovy)
        Me.tabNeodpracovano.Controls.Add(Me.btnNeodpracOtevrit)
        Me.tabNeodpracovano.Controls.Add(Me.btnNeodpracOdstranit)
        Me.tabNeodpracovano.Name = "tabNeodpracovano"
        Me.tabNeodpracovano.Size = New System.Drawing.Size(616, 299)
        Me.tabNeodpracovano.Text = "Neodprac."
        '
        'cmbNeodpracFiltr
        '
        Me.cmbNeodpracFiltr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbNeodpracFiltr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNeodpracFiltr.FormattingEnabled = True
        Me.cmbNeodpracFiltr.Location = New System.Drawing.Point(3, 273)
        Me.cmbNeodpracFiltr.Name = "cmbNeodpracFiltr"
        Me.cmbNeodpracFiltr.Size = New System.Drawing.Size(123, 23)
        Me.cmbNeodpracFiltr.TabIndex = 4
        '
        'grdNeodprac
        '
        Me.grdNeodprac.Location = New System.Drawing.Point(3, 3)
        Me.grdNeodprac.MainView = Me.grdNeodpracView
        Me.grdNeodprac.Name = "grdNeodprac"
        Me.grdNeodprac.Size = New System.Drawing.Size(512, 264)
        Me.grdNeodprac.TabIndex = 0
        Me.grdNeodprac.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdNeodpracView})
        '
        'grdNeodpracView
        '
        Me.grdNeodpracView.GridControl = Me.grdNeodprac
        Me.grdNeodpracView.Name = "grdNeodpracView"
        Me.grdNeodpracView.OptionsBehavior.Editable = False
        Me.grdNeodpracView.OptionsBehavior.ReadOnly = True
        Me.grdNeodpracView.OptionsSelection.MultiSelect = True
        Me.grdNeodpracView.OptionsView.ShowGroupPanel = False
        '
        'btnNeodpracNovy
        '
        Me.btnNeodpracNovy.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNeodpracNovy.Appearance.Options.UseForeColor = True
        Me.btnNeodpracNovy.Appearance.Options.UseTextOptions = True
        Me.btnNeodpracNovy.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnNeodpracNovy.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnNeodpracNovy.Image = My.Resources.novy16x16
        Me.btnNeodpracNovy.Location = New System.Drawing.Point(521, 3)
        Me.btnNeodpracNovy.Name = "btnNeodpracNovy"
        Me.btnNeodpracNovy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnNeodpracNovy.Size = New System.Drawing.Size(90, 28)
        Me.btnNeodpracNovy.TabIndex = 1
        Me.btnNeodpracNovy.Text = "Nová..."
        '
        'btnNeodpracOtevrit
        '
        Me.btnNeodpracOtevrit.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNeodpracOtevrit.Appearance.Options.UseForeColor = True
        Me.btnNeodpracOtevrit.Appearance.Options.UseTextOptions = True
        Me.btnNeodpracOtevrit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnNeodpracOtevrit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnNeodpracOtevrit.Image = My.Resources.open16x16
        Me.btnNeodpracOtevrit.Location = New System.Drawing.Point(521, 37)
        Me.btnNeodpracOtevrit.Name = "btnNeodpracOtevrit"
        Me.btnNeodpracOtevrit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnNeodpracOtevrit.Size = New System.Drawing.Size(90, 28)
        Me.btnNeodpracOtevrit.TabIndex = 2
        Me.btnNeodpracOtevrit.Text = "Otevřít..."
        '
        'btnNeodpracOdstranit
        '
        Me.btnNeodpracOdstranit.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNeodpracOdstranit.Appearance.Options.UseForeColor = True
        Me.btnNeodpracOdstranit.Appearance.Options.UseTextOptions = True
        Me.btnNeodpracOdstranit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnNeodpracOdstranit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnNeodpracOdstranit.Image = My.Resources.delete16x16
        Me.btnNeodpracOdstranit.Location = New System.Drawing.Point(521, 71)
        Me.btnNeodpracOdstranit.Name = "btnNeodpracOdstranit"
        Me.btnNeodpracOdstranit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnNeodpracOdstranit.Size = New System.Drawing.Size(90, 28)
        Me.btnNeodpracOdstranit.TabIndex = 3
        Me.btnNeodpracOdstranit.Text = "Odstranit..."
        '
        'tabVzdelavani
        '
        Me.tabVzdelavani.Controls.Add(Me.grdVzdelani)
        Me.tabVzdelavani.Controls.Add(Me.Panel2)
        Me.tabVzdelavani.Name = "tabVzdelavani"
        Me.tabVzdelavani.Padding = New System.Windows.Forms.Padding(3)
        Me.tabVzdelavani.Size = New System.Drawing.Size(616, 299)
        Me.tabVzdelavani.Text = "Vzdělávání"
        '
        'grdVzdelani
        '
        Me.grdVzdelani.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdVzdelani.Location = New System.Drawing.Point(3, 3)
        Me.grdVzdelani.MainView = Me.grdVzdelaniView
        Me.grdVzdelani.Name = "grdVzdelani"
        Me.grdVzdelani.Size = New System.Drawing.Size(610, 258)
        Me.grdVzdelani.TabIndex = 0
        Me.grdVzdelani.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdVzdelaniView})
        '
        'grdVzdelaniView
        '
        Me.grdVzdelaniView.GridControl = Me.grdVzdelani
        Me.grdVzdelaniView.Name = "grdVzdelaniView"
        Me.grdVzdelaniView.OptionsBehavior.Editable = False
        Me.grdVzdelaniView.OptionsBehavior.ReadOnly = True
        Me.grdVzdelaniView.OptionsSelection.MultiSelect = True
        Me.grdVzdelaniView.OptionsView.ShowGroupPanel = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnVzdelaniOtevrit)
        Me.Panel2.Controls.Add(Me.btnVzdelaniOdebrat)
        Me.Panel2.Controls.Add(Me.btnVzdelaniPridat)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(3, 261)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(610, 35)
        Me.Panel2.TabIndex = 1
        '
        'btnVzdelaniOtevrit
        '
        Me.btnVzdelaniOtevrit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVzdelaniOtevrit.Appearance.Options.UseTextOptions = True
        Me.btnVzdelaniOtevrit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnVzdelaniOtevrit.Image = My.Resources.open16x16
        Me.btnVzdelaniOtevrit.Location = New System.Drawing.Point(376, 5)
        Me.btnVzdelaniOtevrit.Name = "btnVzdelaniOtevrit"
        Me.btnVzdelaniOtevrit.Size = New System.Drawing.Size(113, 27)
        Me.btnVzdelaniOtevrit.TabIndex = 1
        Me.btnVzdelaniOtevrit.Text = "Otevřít..."
        '
        'btnVzdelaniOdebrat
        '
        Me.btnVzdelaniOdebrat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVzdelaniOdebrat.Appearance.Options.UseTextOptions = True
        Me.btnVzdelaniOdebrat.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnVzdelaniOdebrat.Image = CType(resources.GetObject("btnVzdelaniOdebrat.Image"), System.Drawing.Image)
        Me.btnVzdelaniOdebrat.Location = New System.Drawing.Point(495, 5)
        Me.btnVzdelaniOdebrat.Name = "btnVzdelaniOdebrat"
        Me.btnVzdelaniOdebrat.Size = New System.Drawing.Size(113, 27)
        Me.btnVzdelaniOdebrat.TabIndex = 2
        Me.btnVzdelaniOdebrat.Text = "Odebrat"
        '
        'btnVzdelaniPridat
        '
        Me.btnVzdelaniPridat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVzdelaniPridat.Appearance.Options.UseTextOptions = True
        Me.btnVzdelaniPridat.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnVzdelaniPridat.Image = CType(resources.GetObject("btnVzdelaniPridat.Image"), System.Drawing.Image)
        Me.btnVzdelaniPridat.Location = New System.Drawing.Point(257, 5)
        Me.btnVzdelaniPridat.Name = "btnVzdelaniPridat"
        Me.btnVzdelaniPridat.Size = New System.Drawing.Size(113, 27)
        Me.btnVzdelaniPridat.TabIndex = 0
        Me.btnVzdelaniPridat.Text = "Přidat..."
        '
        'tabDokumenty
        '
        Me.tabDokumenty.Controls.Add(Me.grdDokumenty)
        Me.tabDokumenty.Controls.Add(Me.btnOtevritDokument)
        Me.tabDokumenty.Controls.Add(Me.btnVlastnostiDokument)
        Me.tabDokumenty.Controls.Add(Me.btnOdstranitDokument)
        Me.tabDokumenty.Controls.Add(Me.btnPridatDokument)
        Me.tabDokumenty.Name = "tabDokumenty"
        Me.tabDokumenty.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDokumenty.Size = New System.Drawing.Size(616, 299)
        Me.tabDokumenty.Text = "Dokumenty"
        '
        'grdDokumenty
        '
        Me.grdDokumenty.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDokumenty.Location = New System.Drawing.Point(6, 6)
        Me.grdDokumenty.MainView = Me.grdDokumentyView
        Me.grdDokumenty.Name = "grdDokumenty"
        Me.grdDokumenty.Size = New System.Drawing.Size(450, 287)
        Me.grdDokumenty.TabIndex = 0
        Me.grdDokumenty.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdDokumentyView})
        '
        'grdDokumentyView
        '
        Me.grdDokumentyView.GridControl = Me.grdDokumenty
        Me.grdDokumentyView.Name = "grdDokumentyView"
        Me.grdDokumentyView.OptionsBehavior.Editable = False
        Me.grdDokumentyView.OptionsBehavior.ReadOnly = True
        Me.grdDokumentyView.OptionsSelection.MultiSelect = True
        '
        'btnOtevritDokument
        '
        Me.btnOtevritDokument.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtevritDokument.Appearance.Options.UseTextOptions = True
        Me.btnOtevritDokument.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnOtevritDokument.Image = CType(resources.GetObject("btnOtevritDokument.Image"), System.Drawing.Image)
        Me.btnOtevritDokument.Location = New System.Drawing.Point(462, 72)
        Me.btnOtevritDokument.Name = "btnOtevritDokument"
        Me.btnOtevritDokument.Size = New System.Drawing.Size(146, 27)
        Me.btnOtevritDokument.TabIndex = 3
        Me.btnOtevritDokument.Text = "Otevřít dokument"
        '
        'btnVlastnostiDokument
        '
        Me.btnVlastnostiDokument.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVlastnostiDokument.Appearance.Options.UseTextOptions = True
        Me.btnVlastnostiDokument.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnVlastnostiDokument.Image = My.Resources.open16x16
        Me.btnVlastnostiDokument.Location = New System.Drawing.Point(462, 39)
        Me.btnVlastnostiDokument.Name = "btnVlastnostiDokument"
        Me.btnVlastnostiDokument.Size = New System.Drawing.Size(146, 27)
        Me.btnVlastnostiDokument.TabIndex = 2
        Me.btnVlastnostiDokument.Text = "Vlastnosti dokumentu…"
        '
        'btnOdstranitDokument
        '
        Me.btnOdstranitDokument.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOdstranitDokument.Appearance.Options.UseTextOptions = True
        Me.btnOdstranitDokument.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnOdstranitDokument.Image = CType(resources.GetObject("btnOdstranitDokument.Image"), System.Drawing.Image)
        Me.btnOdstranitDokument.Location = New System.Drawing.Point(462, 105)
        Me.btnOdstranitDokument.Name = "btnOdstranitDokument"
        Me.btnOdstranitDokument.Size = New System.Drawing.Size(146, 27)
        Me.btnOdstranitDokument.TabIndex = 4
        Me.btnOdstranitDokument.Text = "Odstranit dokument"
        '
        'btnPridatDokument
        '
        Me.btnPridatDokument.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPridatDokument.Appearance.Options.UseTextOptions = True
        Me.btnPridatDokument.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPridatDokument.Image = CType(resources.GetObject("btnPridatDokument.Image"), System.Drawing.Image)
        Me.btnPridatDokument.Location = New System.Drawing.Point(462, 6)
        Me.btnPridatDokument.Name = "btnPridatDokument"
        Me.btnPridatDokument.Size = New System.Drawing.Size(146, 27)
        Me.btnPridatDokument.TabIndex = 1
        Me.btnPridatDokument.Text = "Přidat dokument…"
        '
        'tabUdalosti
        '
        Me.tabUdalosti.Controls.Add(Me.btnMsgNova)
        Me.tabUdalosti.Controls.Add(Me.cmbMsgFiltr)
        Me.tabUdalosti.Controls.Add(Me.btnMsgSmazat)
        Me.tabUdalosti.Controls.Add(Me.btnMsgOtevrit)
        Me.tabUdalosti.Controls.Add(Me.btnMsgUdalosti)
        Me.tabUdalosti.Controls.Add(Me.grdUdalosti)
        Me.tabUdalosti.Name = "tabUdalosti"
        Me.tabUdalosti.Padding = New System.Windows.Forms.Padding(3)
        Me.tabUdalosti.Size = New System.Drawing.Size(616, 299)
        Me.tabUdalosti.Text = "Události"
        '
        'btnMsgNova
        '
        Me.btnMsgNova.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMsgNova.Appearance.Options.UseTextOptions = True
        Me.btnMsgNova.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnMsgNova.Image = CType(resources.GetObject("btnMsgNova.Image"), System.Drawing.Image)
        Me.btnMsgNova.Location = New System.Drawing.Point(225, 268)
        Me.btnMsgNova.Name = "btnMsgNova"
        Me.btnMsgNova.Size = New System.Drawing.Size(95, 27)
        Me.btnMsgNova.TabIndex = 2
        Me.btnMsgNova.Text = "Nová..."
        '
        'cmbMsgFiltr
        '
        Me.cmbMsgFiltr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbMsgFiltr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMsgFiltr.FormattingEnabled = True
        Me.cmbMsgFiltr.Location = New System.Drawing.Point(6, 270)
        Me.cmbMsgFiltr.Name = "cmbMsgFiltr"
        Me.cmbMsgFiltr.Size = New System.Drawing.Size(165, 23)
        Me.cmbMsgFiltr.TabIndex = 1
        '
        'btnMsgSmazat
        '
        Me.btnMsgSmazat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMsgSmazat.Appearance.Options.UseTextOptions = True
        Me.btnMsgSmazat.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnMsgSmazat.Image = CType(resources.GetObject("btnMsgSmazat.Image"), System.Drawing.Image)
        Me.btnMsgSmazat.Location = New System.Drawing.Point(518, 268)
        Me.btnMsgSmazat.Name = "btnMsgSmazat"
        Me.btnMsgSmazat.Size = New System.Drawing.Size(90, 27)
        Me.btnMsgSmazat.TabIndex = 5
        Me.btnMsgSmazat.Text = "Smazat"
        '
        'btnMsgOtevrit
        '
        Me.btnMsgOtevrit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMsgOtevrit.Appearance.Options.UseTextOptions = True
        Me.btnMsgOtevrit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnMsgOtevrit.Image = My.Resources.open16x16
        Me.btnMsgOtevrit.Location = New System.Drawing.Point(326, 268)
        Me.btnMsgOtevrit.Name = "btnMsgOtevrit"
        Me.btnMsgOtevrit.Size = New System.Drawing.Size(90, 27)
        Me.btnMsgOtevrit.TabIndex = 3
        Me.btnMsgOtevrit.Text = "Otevřít..."
        '
        'btnMsgUdalosti
        '
        Me.btnMsgUdalosti.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMsgUdalosti.Appearance.Options.UseTextOptions = True
        Me.btnMsgUdalosti.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnMsgUdalosti.Image = My.Resources.posta16x16
        Me.btnMsgUdalosti.Location = New System.Drawing.Point(422, 268)
        Me.btnMsgUdalosti.Name = "btnMsgUdalosti"
        Me.btnMsgUdalosti.Size = New System.Drawing.Size(90, 27)
        Me.btnMsgUdalosti.TabIndex = 4
        Me.btnMsgUdalosti.Text = "Události"
        '
        'grdUdalosti
        '
        Me.grdUdalosti.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdUdalosti.Location = New System.Drawing.Point(3, 3)
        Me.grdUdalosti.MainView = Me.grdUdalostiView
        Me.grdUdalosti.Name = "grdUdalosti"
        Me.grdUdalosti.Size = New System.Drawing.Size(608, 259)
        Me.grdUdalosti.TabIndex = 0
        Me.grdUdalosti.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdUdalostiView})
        '
        'grdUdalostiView
        '
        Me.grdUdalostiView.GridControl = Me.grdUdalosti
        Me.grdUdalostiView.Images = Me.ImageCollection
        Me.grdUdalostiView.Name = "grdUdalostiView"
        Me.grdUdalostiView.OptionsBehavior.Editable = False
        Me.grdUdalostiView.OptionsBehavior.ReadOnly = True
        Me.grdUdalostiView.OptionsSelection.MultiSelect = True
        '
        'ImageCollection
        '
        Me.ImageCollection.ImageStream = CType(resources.GetObject("ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection.InsertImage(My.Resources.glasses16x16, "glasses16x16", GetType(My.Resources.Resources), 0)
        Me.ImageCollection.Images.SetKeyName(0, "glasses16x16")
        Me.ImageCollection.InsertImage(My.Resources.star16x16, "star16x16", GetType(My.Resources.Resources), 1)
        Me.ImageCollection.Images.SetKeyName(1, "star16x16")
        Me.ImageCollection.InsertImage(My.Resources.exclamation1, "exclamation1", GetType(My.Resources.Resources), 2)
        Me.ImageCollection.Images.SetKeyName(2, "exclamation1")
        Me.ImageCollection.InsertImage(My.Resources.exclamation2, "exclamation2", GetType(My.Resources.Resources), 3)
        Me.ImageCollection.Images.SetKeyName(3, "exclamation2")
        Me.ImageCollection.InsertImage(My.Resources.exclamation3, "exclamation3", GetType(My.Resources.Resources), 4)
        Me.ImageCollection.Images.SetKeyName(4, "exclamation3")
        Me.ImageCollection.InsertImage(My.Resources.exclamation4, "exclamation4", GetType(My.Resources.Resources), 5)
        Me.ImageCollection.Images.SetKeyName(5, "exclamation4")
        Me.ImageCollection.InsertImage(My.Resources.exclamation5, "exclamation5", GetType(My.Resources.Resources), 6)
        Me.ImageCollection.Images.SetKeyName(6, "exclamation5")
        '
        'tabPoznamky
        '
        Me.tabPoznamky.Controls.Add(Me.Label37)
        Me.tabPoznamky.Controls.Add(Me.txtPoznamky)
        Me.tabPoznamky.Controls.Add(Me.Picture1)
        Me.tabPoznamky.Name = "tabPoznamky"
        Me.tabPoznamky.Size = New System.Drawing.Size(616, 299)
        Me.tabPoznamky.Text = "Poznámky"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(41, 20)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(524, 15)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Sem napište poznámky, které svou povahou nepatří do žádné z kolonek na předchozíc" &
    "h záložkách."
        '
        'txtPoznamky
        '
        Me.txtPoznamky.AcceptsReturn = True
        Me.txtPoznamky.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPoznamky.BackColor = System.Drawing.SystemColors.Window
        Me.txtPoznamky.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPoznamky.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPracovnik, "POZNAMKA", True))
        Me.txtPoznamky.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPoznamky.Location = New System.Drawing.Point(3, 38)
        Me.txtPoznamky.Multiline = True
        Me.txtPoznamky.Name = "txtPoznamky"
        Me.txtPoznamky.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPoznamky.Size = New System.Drawing.Size(610, 258)
        Me.txtPoznamky.TabIndex = 1
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.Color.Transparent
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Image = My.Resources.poznamka32x32
        Me.Picture1.Location = New System.Drawing.Point(3, 3)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(32, 32)
        Me.Picture1.TabIndex = 105
        Me.Picture1.TabStop = False
        '
        'tabGDPR
        '
        Me.tabGDPR.Controls.Add(Me.GdprPanel)
        Me.tabGDPR.Name = "tabGDPR"
        Me.tabGDPR.Size = New System.Drawing.Size(616, 299)
        Me.tabGDPR.Text = "GDPR"
        '
        'GdprPanel
        '
        Me.GdprPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GdprPanel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GdprPanel.Location = New System.Drawing.Point(0, 0)
        Me.GdprPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.GdprPanel.Name = "GdprPanel"
        Me.GdprPanel.Size = New System.Drawing.Size(616, 299)
        Me.GdprPanel.TabIndex = 0
        '
        'conGrafy
        '
        Me.conGrafy.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportovatDoPDFToolStripMenuItem, Me.ExportovatDoWorduToolStripMenuItem, Me.ExportovatDoPNGToolStripMenuItem})
        Me.conGrafy.Name = "conGrafy"
        Me.conGrafy.Size = New System.Drawing.Size(201, 70)
        '
        'ExportovatDoPDFToolStripMenuItem
        '
        Me.ExportovatDoPDFToolStripMenuItem.Image = My.Resources.pdf16x16
        Me.ExportovatDoPDFToolStripMenuItem.Name = "ExportovatDoPDFToolStripMenuItem"
        Me.ExportovatDoPDFToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ExportovatDoPDFToolStripMenuItem.Text = "Exportovat do PDF"
        '
        'ExportovatDoWorduToolStripMenuItem
        '
        Me.ExportovatDoWorduToolStripMenuItem.Image = My.Resources.word16x16
        Me.ExportovatDoWorduToolStripMenuItem.Name = "ExportovatDoWorduToolStripMenuItem"
        Me.ExportovatDoWorduToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ExportovatDoWorduToolStripMenuItem.Text = "Exportovat do Wordu"
        '
        'ExportovatDoPNGToolStripMenuItem
        '
        Me.ExportovatDoPNGToolStripMenuItem.Image = My.Resources.tiff16x16
        Me.ExportovatDoPNGToolStripMenuItem.Name = "ExportovatDoPNGToolStripMenuItem"
        Me.ExportovatDoPNGToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ExportovatDoPNGToolStripMenuItem.Text = "Exportovat jako obrázek"
        '
        'conUdalosti
        '
        Me.conUdalosti.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JakoPřečtenéToolStripMenuItem, Me.JakoNepřečtenéToolStripMenuItem, Me.ToolStripSeparator2, Me.DůležitéToolStripMenuItem, Me.NedůležitéToolStripMenuItem, Me.ToolStripSeparator1, Me.KopírovatToolStripMenuItem, Me.ToolStripSeparator3, Me.SmazatToolStripMenuItem})
        Me.conUdalosti.Name = "conOznacit"
        Me.conUdalosti.Size = New System.Drawing.Size(160, 154)
        '
        'JakoPřečtenéToolStripMenuItem
        '
        Me.JakoPřečtenéToolStripMenuItem.Image = My.Resources.oznacit16x16
        Me.JakoPřečtenéToolStripMenuItem.Name = "JakoPřečtenéToolStripMenuItem"
        Me.JakoPřečtenéToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.JakoPřečtenéToolStripMenuItem.Text = "Jako přečtené"
        '
        'JakoNepřečtenéToolStripMenuItem
        '
        Me.JakoNepřečtenéToolStripMenuItem.Image = My.Resources.vykricnik16x16
        Me.JakoNepřečtenéToolStripMenuItem.Name = "JakoNepřečtenéToolStripMenuItem"
        Me.JakoNepřečtenéToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.JakoNepřečtenéToolStripMenuItem.Text = "Jako nepřečtené"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(156, 6)
        '
        'DůležitéToolStripMenuItem
        '
        Me.DůležitéToolStripMenuItem.Image = My.Resources.star16x16
        Me.DůležitéToolStripMenuItem.Name = "DůležitéToolStripMenuItem"
        Me.DůležitéToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.DůležitéToolStripMenuItem.Text = "Důležité"
        '
        'NedůležitéToolStripMenuItem
        '
        Me.NedůležitéToolStripMenuItem.Name = "NedůležitéToolStripMenuItem"
        Me.NedůležitéToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.NedůležitéToolStripMenuItem.Text = "Nedůležité"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(156, 6)
        '
        'KopírovatToolStripMenuItem
        '
        Me.KopírovatToolStripMenuItem.Image = My.Resources.organizatortras16x16
        Me.KopírovatToolStripMenuItem.Name = "KopírovatToolStripMenuItem"
        Me.KopírovatToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.KopírovatToolStripMenuItem.Text = "Kopírovat"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(156, 6)
        '
        'SmazatToolStripMenuItem
        '
        Me.SmazatToolStripMenuItem.Image = CType(resources.GetObject("SmazatToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SmazatToolStripMenuItem.Name = "SmazatToolStripMenuItem"
        Me.SmazatToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.SmazatToolStripMenuItem.Text = "Smazat"
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsPracovnik
        '
        'frmPracovnik
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(643, 385)
        Me.Controls.Add(Me.SSTab1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = My.Resources.pracovnik_ikona
        Me.Location = New System.Drawing.Point(211, 153)
        Me.Name = "frmPracovnik"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = "Pracovník"
        Me.Controls.SetChildIndex(Me.SSTab1, 0)
        CType(Me.SSTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SSTab1.ResumeLayout(False)
        Me.tabUdaje.ResumeLayout(False)
        Me.fraOsobni.ResumeLayout(False)
        Me.fraOsobni.PerformLayout()
        CType(Me.bsPracovnik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPojistovna2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.fraTrvale.ResumeLayout(False)
        Me.fraTrvale.PerformLayout()
        Me.tabUdaje2.ResumeLayout(False)
        Me.fraFiremni.ResumeLayout(False)
        Me.fraFiremni.PerformLayout()
        CType(Me.cmbBarva.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabFotografie.ResumeLayout(False)
        Me.tabKariera.ResumeLayout(False)
        CType(Me.grdKariera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdKarieraView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabVzdelani.ResumeLayout(False)
        Me.fraSkoly.ResumeLayout(False)
        Me.fraSkoly.PerformLayout()
        CType(Me.grdSkola, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdSkolaView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.tabBOZP.ResumeLayout(False)
        CType(Me.grdSkoleniBOZP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdSkoleniBOZPView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabProhlidky.ResumeLayout(False)
        CType(Me.grdZdravotniProhlidky, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdZdravotniProhlidkyView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabRodina.ResumeLayout(False)
        Me.fraDeti.ResumeLayout(False)
        CType(Me.grdDeti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDetiView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPartner.ResumeLayout(False)
        Me.fraPartner.PerformLayout()
        Me.fraKontakt.ResumeLayout(False)
        Me.fraKontakt.PerformLayout()
        Me.tabObedy.ResumeLayout(False)
        Me.fraUpresnit.ResumeLayout(False)
        Me.fraUpresnit.PerformLayout()
        CType(Me.cmbTrasa2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCeny.ResumeLayout(False)
        Me.fraCeny.PerformLayout()
        Me.fraObed.ResumeLayout(False)
        Me.fraObed.PerformLayout()
        CType(Me.upDownMesic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upDownRok, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGrafy.ResumeLayout(False)
        CType(SideBySideBarSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chrMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabNeodpracovano.ResumeLayout(False)
        CType(Me.grdNeodprac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdNeodpracView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabVzdelavani.ResumeLayout(False)
        CType(Me.grdVzdelani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdVzdelaniView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.tabDokumenty.ResumeLayout(False)
        CType(Me.grdDokumenty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDokumentyView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabUdalosti.ResumeLayout(False)
        CType(Me.grdUdalosti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdUdalostiView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPoznamky.ResumeLayout(False)
        Me.tabPoznamky.PerformLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGDPR.ResumeLayout(False)
        Me.conGrafy.ResumeLayout(False)
        Me.conUdalosti.ResumeLayout(False)
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
