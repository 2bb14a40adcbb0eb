Partial Class frmKlient
    Inherits frmBasicEdit

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKlient))
        Dim SideBySideBarSeriesLabel4 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblDatumSmlouvy = New System.Windows.Forms.Label()
        Me.btnPridelit = New DevExpress.XtraEditors.SimpleButton()
        Me.SSTabKlient = New DevExpress.XtraTab.XtraTabControl()
        Me.tabUdaje = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmbOkrsek2 = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.cmbMuzZena = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.cmbPecovatelka = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnzastupceDel = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdZastupce = New DevExpress.XtraEditors.SimpleButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtOSCIS = New PELVALIX.IntegerTextBox()
        Me.bsKlient = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtSIPO = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtDatNar = New System.Windows.Forms.TextBox()
        Me.txtSpisovaZn = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cmbStav = New PELVALIX.NullableCombo()
        Me.Text9 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmdEmail = New DevExpress.XtraEditors.SimpleButton()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.tpTelefon = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.fraOsobni = New System.Windows.Forms.GroupBox()
        Me.adrAdresaTrv = New PELVALIX.AdresaKlientTrv()
        Me.adrAdresa = New PELVALIX.AdresaKlient()
        Me.chkDPS = New System.Windows.Forms.CheckBox()
        Me.txtRC = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbDPS = New System.Windows.Forms.ComboBox()
        Me.txtPrijmeni = New PELVALIX.FirstCapitalTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtJmeno = New PELVALIX.FirstCapitalTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtTitul = New System.Windows.Forms.TextBox()
        Me.lblTitul = New System.Windows.Forms.Label()
        Me.chkMuz = New System.Windows.Forms.CheckBox()
        Me.fraDvojice = New System.Windows.Forms.GroupBox()
        Me.cmbZENTETRO = New System.Windows.Forms.ComboBox()
        Me.tabUdajeDalsi = New DevExpress.XtraTab.XtraTabPage()
        Me.btnORPZobrazit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnORP2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.btnORP1 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblSkupiny = New System.Windows.Forms.Label()
        Me.cmbSkupina2 = New System.Windows.Forms.ComboBox()
        Me.cmbSkupina1 = New System.Windows.Forms.ComboBox()
        Me.tabFotografie = New DevExpress.XtraTab.XtraTabPage()
        Me.FotografiePanel1 = New PELVALIX.FotografiePanel()
        Me.tabZavislost = New DevExpress.XtraTab.XtraTabPage()
        Me.grdZavislost = New DevExpress.XtraGrid.GridControl()
        Me.grdZavislostView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cmdOdstranitZavislost = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOtevritZavislost = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdNovaZavislost = New DevExpress.XtraEditors.SimpleButton()
        Me.tabUkony = New DevExpress.XtraTab.XtraTabPage()
        Me.fraPece = New System.Windows.Forms.GroupBox()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.chkPrerusit = New System.Windows.Forms.CheckBox()
        Me.cmdPece = New DevExpress.XtraEditors.SimpleButton()
        Me.UpDownMesicPece = New System.Windows.Forms.NumericUpDown()
        Me.UpDownRokPece = New System.Windows.Forms.NumericUpDown()
        Me.lblAha = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.tvUkon = New System.Windows.Forms.TreeView()
        Me.cmdNovyUkon = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOtevritUkon = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOdstranitUkon = New DevExpress.XtraEditors.SimpleButton()
        Me.tabUvodniSetreni = New DevExpress.XtraTab.XtraTabPage()
        Me.grpZdrojKontaktu = New System.Windows.Forms.GroupBox()
        Me.cmbZdrojkontaktu = New System.Windows.Forms.ComboBox()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.chkVytah = New System.Windows.Forms.CheckBox()
        Me.cmbVelBytu = New System.Windows.Forms.ComboBox()
        Me.cmbTypBytu = New System.Windows.Forms.ComboBox()
        Me.txtPatro = New System.Windows.Forms.TextBox()
        Me.txtKategorie = New PELVALIX.IntegerTextBox()
        Me.lblNajem = New System.Windows.Forms.Label()
        Me.lblPatro = New System.Windows.Forms.Label()
        Me.lblKategorie = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Frame9 = New System.Windows.Forms.GroupBox()
        Me.lblUcet = New System.Windows.Forms.Label()
        Me.txtUcet = New PELVALIX.UcetTextBox()
        Me.cmbSlozenka = New PELVALIX.NullableCombo()
        Me.fraKlic = New System.Windows.Forms.GroupBox()
        Me.chkZadvermi = New System.Windows.Forms.CheckBox()
        Me.cmbKlic = New PELVALIX.NullableCombo()
        Me.txtKlic = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.cmbPojistovna2 = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me.chkBezmocnost = New System.Windows.Forms.CheckBox()
        Me.cmbPohyb = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.fraLekar = New System.Windows.Forms.GroupBox()
        Me.btnLekari = New DevExpress.XtraEditors.SimpleButton()
        Me.txtLekar = New System.Windows.Forms.TextBox()
        Me.txtTellekare = New System.Windows.Forms.TextBox()
        Me.lblJmenoLekare = New System.Windows.Forms.Label()
        Me.lblTelefonLekare = New System.Windows.Forms.Label()
        Me.fraDiagnoza = New System.Windows.Forms.GroupBox()
        Me.Text22 = New System.Windows.Forms.TextBox()
        Me.fraZTP = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cmbZTPTP = New PELVALIX.NullableCombo()
        Me.frmDieta = New System.Windows.Forms.GroupBox()
        Me.cmbDieta = New PELVALIX.NullableCombo()
        Me.lblTypDiety = New System.Windows.Forms.Label()
        Me.tabKontroly = New DevExpress.XtraTab.XtraTabPage()
        Me.cmbKontrolaPrecteno = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.btnZaznamKopie = New DevExpress.XtraEditors.SimpleButton()
        Me.grdKontrola = New DevExpress.XtraGrid.GridControl()
        Me.grdKontrolaView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ImageCollection = New DevExpress.Utils.ImageCollection(Me.components)
        Me._cmdKontrola_3 = New DevExpress.XtraEditors.SimpleButton()
        Me._cmdKontrola_2 = New DevExpress.XtraEditors.SimpleButton()
        Me._cmdKontrola_1 = New DevExpress.XtraEditors.SimpleButton()
        Me._cmdKontrola_0 = New DevExpress.XtraEditors.SimpleButton()
        Me.tabKontakty = New DevExpress.XtraTab.XtraTabPage()
        Me.grdKontakty = New DevExpress.XtraGrid.GridControl()
        Me.grdKontaktyView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me._cmdKontakt_0 = New DevExpress.XtraEditors.SimpleButton()
        Me._cmdKontakt_1 = New DevExpress.XtraEditors.SimpleButton()
        Me._cmdKontakt_2 = New DevExpress.XtraEditors.SimpleButton()
        Me.tabObedy = New DevExpress.XtraTab.XtraTabPage()
        Me.Frame8 = New System.Windows.Forms.GroupBox()
        Me.dbcDonor = New System.Windows.Forms.ComboBox()
        Me.cmdDonor = New DevExpress.XtraEditors.SimpleButton()
        Me.Frame5 = New System.Windows.Forms.GroupBox()
        Me.cmbTrasaNe2 = New PELVALIX.NullableImageComboBoxEdit()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cmbTypObedaNe = New PELVALIX.NullableCombo()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.fraObed = New System.Windows.Forms.GroupBox()
        Me.cmbUkon = New System.Windows.Forms.ComboBox()
        Me.cmdPrihlasit = New DevExpress.XtraEditors.SimpleButton()
        Me.upDownMesic = New System.Windows.Forms.NumericUpDown()
        Me.upDownRok = New System.Windows.Forms.NumericUpDown()
        Me.lblUkon = New System.Windows.Forms.Label()
        Me.lblRok = New System.Windows.Forms.Label()
        Me.lblMesic = New System.Windows.Forms.Label()
        Me.fraCeny = New System.Windows.Forms.GroupBox()
        Me.txtCenaObedaVS = New System.Windows.Forms.TextBox()
        Me.txtCenaObedaNe = New System.Windows.Forms.TextBox()
        Me.Image2 = New System.Windows.Forms.PictureBox()
        Me.lblTip = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.fraTrasa = New System.Windows.Forms.GroupBox()
        Me.cmbTrasaVs2 = New PELVALIX.NullableImageComboBoxEdit()
        Me.cmbTypObeda = New PELVALIX.NullableCombo()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.tabSmlouvy = New DevExpress.XtraTab.XtraTabPage()
        Me.grdSmlovy = New DevExpress.XtraGrid.GridControl()
        Me.grdSmlouvyView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.chkMPSV = New DevExpress.XtraEditors.CheckEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lnkUkoncitVztah = New System.Windows.Forms.LinkLabel()
        Me.lblDonator = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cmdOtevritSmlouvu = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOdstranitSmlouvu = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdNovaSmlouva = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdTiskSmlouvy = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbRSablona = New System.Windows.Forms.ComboBox()
        Me.txtDSmlouvy = New System.Windows.Forms.TextBox()
        Me.txtCDodatku = New PELVALIX.IntegerTextBox()
        Me.cmbDonator = New PELVALIX.NullableCombo()
        Me.tabGrafy = New DevExpress.XtraTab.XtraTabPage()
        Me.cmbGraf = New System.Windows.Forms.ComboBox()
        Me.cmbGrafMesice = New System.Windows.Forms.ComboBox()
        Me.chrMain = New DevExpress.XtraCharts.ChartControl()
        Me.tabStandardy = New DevExpress.XtraTab.XtraTabPage()
        Me.grdIPP = New DevExpress.XtraGrid.GridControl()
        Me.grdIPPView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnKopirovatPlan = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbKlicovy = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnTiskIPP = New DevExpress.XtraEditors.SimpleButton()
        Me.linkLabelCasto = New System.Windows.Forms.LinkLabel()
        Me.btnOdstraninPlan = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTiskIPPOffice = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovyPlan = New DevExpress.XtraEditors.SimpleButton()
        Me.linkLabelUpravitSeznamCilu = New System.Windows.Forms.LinkLabel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblOscil = New System.Windows.Forms.Label()
        Me.txtOsCil = New System.Windows.Forms.TextBox()
        Me.tabMapa = New DevExpress.XtraTab.XtraTabPage()
        Me.lnkGoogle = New System.Windows.Forms.LinkLabel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblVyska = New System.Windows.Forms.Label()
        Me.btnVyska = New DevExpress.XtraEditors.SimpleButton()
        Me.lnkSeznam = New System.Windows.Forms.LinkLabel()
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
        Me.tabOstatni = New DevExpress.XtraTab.XtraTabPage()
        Me.grdZapujcky = New DevExpress.XtraGrid.GridControl()
        Me.grdZapujckyView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.TextBox()
        Me.txtPoznamky = New System.Windows.Forms.TextBox()
        Me.tabZamky = New DevExpress.XtraTab.XtraTabPage()
        Me.btnZamekTisk = New DevExpress.XtraEditors.SimpleButton()
        Me.btnZamekNovy = New DevExpress.XtraEditors.SimpleButton()
        Me.btnZamekSmazat = New DevExpress.XtraEditors.SimpleButton()
        Me.grdZamky = New DevExpress.XtraGrid.GridControl()
        Me.grdZamkyView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabGDPR = New DevExpress.XtraTab.XtraTabPage()
        Me.GdprPanel = New PELVALIX.GDPRPanel()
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
        Me.conKontroly = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuZaznamPrecteno = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuZaznamNeprecteno = New System.Windows.Forms.ToolStripMenuItem()
        Me.chkPlanovat = New System.Windows.Forms.CheckBox()
        CType(Me.SSTabKlient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SSTabKlient.SuspendLayout()
        Me.tabUdaje.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.cmbOkrsek2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbMuzZena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPecovatelka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKlient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraOsobni.SuspendLayout()
        Me.fraDvojice.SuspendLayout()
        Me.tabUdajeDalsi.SuspendLayout()
        Me.tabFotografie.SuspendLayout()
        Me.tabZavislost.SuspendLayout()
        CType(Me.grdZavislost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdZavislostView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabUkony.SuspendLayout()
        Me.fraPece.SuspendLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownMesicPece, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDownRokPece, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame3.SuspendLayout()
        Me.tabUvodniSetreni.SuspendLayout()
        Me.grpZdrojKontaktu.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me.fraKlic.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.cmbPojistovna2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame4.SuspendLayout()
        Me.fraLekar.SuspendLayout()
        Me.fraDiagnoza.SuspendLayout()
        Me.fraZTP.SuspendLayout()
        Me.frmDieta.SuspendLayout()
        Me.tabKontroly.SuspendLayout()
        CType(Me.cmbKontrolaPrecteno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdKontrola, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdKontrolaView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabKontakty.SuspendLayout()
        CType(Me.grdKontakty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdKontaktyView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabObedy.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.Frame5.SuspendLayout()
        CType(Me.cmbTrasaNe2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraObed.SuspendLayout()
        CType(Me.upDownMesic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upDownRok, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCeny.SuspendLayout()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTrasa.SuspendLayout()
        CType(Me.cmbTrasaVs2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSmlouvy.SuspendLayout()
        CType(Me.grdSmlovy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdSmlouvyView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMPSV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGrafy.SuspendLayout()
        CType(Me.chrMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabStandardy.SuspendLayout()
        CType(Me.grdIPP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdIPPView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbKlicovy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMapa.SuspendLayout()
        Me.tabDokumenty.SuspendLayout()
        CType(Me.grdDokumenty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDokumentyView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabUdalosti.SuspendLayout()
        CType(Me.grdUdalosti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdUdalostiView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabOstatni.SuspendLayout()
        CType(Me.grdZapujcky, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdZapujckyView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabZamky.SuspendLayout()
        CType(Me.grdZamky, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdZamkyView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGDPR.SuspendLayout()
        Me.conGrafy.SuspendLayout()
        Me.conUdalosti.SuspendLayout()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.conKontroly.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblDatumSmlouvy
        '
        Me.lblDatumSmlouvy.AutoSize = True
        Me.lblDatumSmlouvy.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDatumSmlouvy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDatumSmlouvy.Location = New System.Drawing.Point(5, 260)
        Me.lblDatumSmlouvy.Name = "lblDatumSmlouvy"
        Me.lblDatumSmlouvy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDatumSmlouvy.Size = New System.Drawing.Size(141, 15)
        Me.lblDatumSmlouvy.TabIndex = 10
        Me.lblDatumSmlouvy.Text = "Datum původní smlouvy:"
        Me.lblDatumSmlouvy.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblDatumSmlouvy, "Některé vydáváající úřady používají dvě čísla na rozhodnutí. Toto je to druhé.")
        '
        'btnPridelit
        '
        Me.btnPridelit.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPridelit.Appearance.Options.UseForeColor = True
        Me.btnPridelit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnPridelit.Location = New System.Drawing.Point(142, 205)
        Me.btnPridelit.Name = "btnPridelit"
        Me.btnPridelit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnPridelit.Size = New System.Drawing.Size(23, 23)
        Me.btnPridelit.TabIndex = 21
        Me.btnPridelit.Text = "..."
        Me.ToolTip1.SetToolTip(Me.btnPridelit, "Navrhnout nové osobní číslo")
        '
        'SSTabKlient
        '
        Me.SSTabKlient.Location = New System.Drawing.Point(12, 12)
        Me.SSTabKlient.Name = "SSTabKlient"
        Me.SSTabKlient.SelectedTabPage = Me.tabUdaje
        Me.SSTabKlient.Size = New System.Drawing.Size(622, 313)
        Me.SSTabKlient.TabIndex = 0
        Me.SSTabKlient.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabUdaje, Me.tabUdajeDalsi, Me.tabFotografie, Me.tabZavislost, Me.tabUkony, Me.tabUvodniSetreni, Me.tabKontroly, Me.tabKontakty, Me.tabObedy, Me.tabSmlouvy, Me.tabGrafy, Me.tabStandardy, Me.tabMapa, Me.tabDokumenty, Me.tabUdalosti, Me.tabOstatni, Me.tabZamky, Me.tabGDPR})
        '
        'tabUdaje
        '
        Me.tabUdaje.Controls.Add(Me.GroupBox1)
        Me.tabUdaje.Controls.Add(Me.fraOsobni)
        Me.tabUdaje.Controls.Add(Me.fraDvojice)
        Me.tabUdaje.Name = "tabUdaje"
        Me.tabUdaje.Size = New System.Drawing.Size(616, 285)
        Me.tabUdaje.Text = "Údaje"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbOkrsek2)
        Me.GroupBox1.Controls.Add(Me.cmbMuzZena)
        Me.GroupBox1.Controls.Add(Me.cmbPecovatelka)
        Me.GroupBox1.Controls.Add(Me.btnzastupceDel)
        Me.GroupBox1.Controls.Add(Me.btnPridelit)
        Me.GroupBox1.Controls.Add(Me.cmdZastupce)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtOSCIS)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.txtSIPO)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.txtDatNar)
        Me.GroupBox1.Controls.Add(Me.txtSpisovaZn)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.cmbStav)
        Me.GroupBox1.Controls.Add(Me.Text9)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.cmdEmail)
        Me.GroupBox1.Controls.Add(Me.txtEmail)
        Me.GroupBox1.Controls.Add(Me.lblEmail)
        Me.GroupBox1.Controls.Add(Me.tpTelefon)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Location = New System.Drawing.Point(331, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(276, 232)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ostatní"
        '
        'cmbOkrsek2
        '
        Me.cmbOkrsek2.Location = New System.Drawing.Point(78, 126)
        Me.cmbOkrsek2.Name = "cmbOkrsek2"
        Me.cmbOkrsek2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbOkrsek2.Properties.Appearance.Options.UseFont = True
        Me.cmbOkrsek2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbOkrsek2.Size = New System.Drawing.Size(185, 22)
        Me.cmbOkrsek2.TabIndex = 13
        '
        'cmbMuzZena
        '
        Me.cmbMuzZena.Location = New System.Drawing.Point(78, 98)
        Me.cmbMuzZena.Name = "cmbMuzZena"
        Me.cmbMuzZena.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbMuzZena.Properties.Appearance.Options.UseFont = True
        Me.cmbMuzZena.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMuzZena.Size = New System.Drawing.Size(88, 22)
        Me.cmbMuzZena.TabIndex = 10
        '
        'cmbPecovatelka
        '
        Me.cmbPecovatelka.EditValue = ""
        Me.cmbPecovatelka.Location = New System.Drawing.Point(78, 152)
        Me.cmbPecovatelka.Name = "cmbPecovatelka"
        Me.cmbPecovatelka.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbPecovatelka.Properties.Appearance.Options.UseFont = True
        Me.cmbPecovatelka.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPecovatelka.Properties.NullText = ""
        Me.cmbPecovatelka.Properties.View = Me.SearchLookUpEdit1View
        Me.cmbPecovatelka.Size = New System.Drawing.Size(185, 22)
        Me.cmbPecovatelka.TabIndex = 14
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'btnzastupceDel
        '
        Me.btnzastupceDel.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnzastupceDel.Appearance.Options.UseForeColor = True
        Me.btnzastupceDel.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnzastupceDel.Location = New System.Drawing.Point(240, 205)
        Me.btnzastupceDel.Name = "btnzastupceDel"
        Me.btnzastupceDel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnzastupceDel.Size = New System.Drawing.Size(23, 23)
        Me.btnzastupceDel.TabIndex = 23
        Me.btnzastupceDel.Text = "x"
        '
        'cmdZastupce
        '
        Me.cmdZastupce.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdZastupce.Appearance.Options.UseForeColor = True
        Me.cmdZastupce.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdZastupce.Location = New System.Drawing.Point(172, 205)
        Me.cmdZastupce.Name = "cmdZastupce"
        Me.cmdZastupce.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdZastupce.Size = New System.Drawing.Size(64, 23)
        Me.cmdZastupce.TabIndex = 22
        Me.cmdZastupce.Text = "Zák. zást."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(6, 101)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(60, 15)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "M/Ž, stav:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtOSCIS
        '
        Me.txtOSCIS.AcceptsReturn = True
        Me.txtOSCIS.BackColor = System.Drawing.SystemColors.Window
        Me.txtOSCIS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOSCIS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "oscis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.txtOSCIS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOSCIS.Location = New System.Drawing.Point(78, 205)
        Me.txtOSCIS.Name = "txtOSCIS"
        Me.txtOSCIS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOSCIS.Size = New System.Drawing.Size(58, 23)
        Me.txtOSCIS.TabIndex = 19
        '
        'bsKlient
        '
        Me.bsKlient.DataSource = GetType(PELVALIX.KLIENT)
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(5, 212)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(75, 15)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "Osobní číslo:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(6, 155)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(73, 15)
        Me.Label36.TabIndex = 15
        Me.Label36.Text = "Pečovatelka:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtSIPO
        '
        Me.txtSIPO.AcceptsReturn = True
        Me.txtSIPO.BackColor = System.Drawing.SystemColors.Window
        Me.txtSIPO.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSIPO.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "sipo", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, ""))
        Me.txtSIPO.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSIPO.Location = New System.Drawing.Point(172, 179)
        Me.txtSIPO.Name = "txtSIPO"
        Me.txtSIPO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSIPO.Size = New System.Drawing.Size(91, 23)
        Me.txtSIPO.TabIndex = 18
        Me.txtSIPO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(6, 128)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(46, 15)
        Me.Label34.TabIndex = 12
        Me.Label34.Text = "Okrsek:"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDatNar
        '
        Me.txtDatNar.AcceptsReturn = True
        Me.txtDatNar.BackColor = System.Drawing.SystemColors.Window
        Me.txtDatNar.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDatNar.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "narozendne", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "d"))
        Me.txtDatNar.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDatNar.Location = New System.Drawing.Point(78, 71)
        Me.txtDatNar.Name = "txtDatNar"
        Me.txtDatNar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDatNar.Size = New System.Drawing.Size(65, 23)
        Me.txtDatNar.TabIndex = 6
        Me.txtDatNar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSpisovaZn
        '
        Me.txtSpisovaZn.AcceptsReturn = True
        Me.txtSpisovaZn.BackColor = System.Drawing.SystemColors.Window
        Me.txtSpisovaZn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpisovaZn.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "spisovazn", True))
        Me.txtSpisovaZn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSpisovaZn.Location = New System.Drawing.Point(78, 179)
        Me.txtSpisovaZn.Name = "txtSpisovaZn"
        Me.txtSpisovaZn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSpisovaZn.Size = New System.Drawing.Size(88, 23)
        Me.txtSpisovaZn.TabIndex = 16
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(6, 182)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(73, 15)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = "SpisZn,SIPO:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(6, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(54, 15)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Narozen:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbStav
        '
        Me.cmbStav.BackColor = System.Drawing.SystemColors.Window
        Me.cmbStav.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbStav.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStav.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbStav.Items.AddRange(New Object() {"Svobodný(á)", "Ženatý(Vdaná)", "Rozvedený(á)", "Vdovec(Vdova)"})
        Me.cmbStav.Location = New System.Drawing.Point(172, 98)
        Me.cmbStav.Name = "cmbStav"
        Me.cmbStav.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbStav.Size = New System.Drawing.Size(91, 23)
        Me.cmbStav.TabIndex = 11
        '
        'Text9
        '
        Me.Text9.AcceptsReturn = True
        Me.Text9.BackColor = System.Drawing.SystemColors.Window
        Me.Text9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "narozenv", True))
        Me.Text9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text9.Location = New System.Drawing.Point(172, 71)
        Me.Text9.Name = "Text9"
        Me.Text9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text9.Size = New System.Drawing.Size(91, 23)
        Me.Text9.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(149, 74)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(16, 15)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "v:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmdEmail
        '
        Me.cmdEmail.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEmail.Appearance.Options.UseForeColor = True
        Me.cmdEmail.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEmail.Image = My.Resources.Resources.mail16x16
        Me.cmdEmail.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdEmail.Location = New System.Drawing.Point(240, 44)
        Me.cmdEmail.Name = "cmdEmail"
        Me.cmdEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEmail.Size = New System.Drawing.Size(23, 23)
        Me.cmdEmail.TabIndex = 4
        '
        'txtEmail
        '
        Me.txtEmail.AcceptsReturn = True
        Me.txtEmail.BackColor = System.Drawing.SystemColors.Window
        Me.txtEmail.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "email", True))
        Me.txtEmail.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEmail.Location = New System.Drawing.Point(78, 44)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEmail.Size = New System.Drawing.Size(158, 23)
        Me.txtEmail.TabIndex = 3
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEmail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEmail.Location = New System.Drawing.Point(6, 47)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEmail.Size = New System.Drawing.Size(44, 15)
        Me.lblEmail.TabIndex = 2
        Me.lblEmail.Text = "E-mail:"
        Me.lblEmail.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tpTelefon
        '
        Me.tpTelefon.AcceptsReturn = True
        Me.tpTelefon.BackColor = System.Drawing.SystemColors.Window
        Me.tpTelefon.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tpTelefon.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "telefon", True))
        Me.tpTelefon.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tpTelefon.Location = New System.Drawing.Point(78, 17)
        Me.tpTelefon.Name = "tpTelefon"
        Me.tpTelefon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tpTelefon.Size = New System.Drawing.Size(185, 23)
        Me.tpTelefon.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(6, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(48, 15)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Telefon:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'fraOsobni
        '
        Me.fraOsobni.Controls.Add(Me.adrAdresaTrv)
        Me.fraOsobni.Controls.Add(Me.adrAdresa)
        Me.fraOsobni.Controls.Add(Me.chkDPS)
        Me.fraOsobni.Controls.Add(Me.txtRC)
        Me.fraOsobni.Controls.Add(Me.Label3)
        Me.fraOsobni.Controls.Add(Me.cmbDPS)
        Me.fraOsobni.Controls.Add(Me.txtPrijmeni)
        Me.fraOsobni.Controls.Add(Me.Label2)
        Me.fraOsobni.Controls.Add(Me.txtJmeno)
        Me.fraOsobni.Controls.Add(Me.Label1)
        Me.fraOsobni.Controls.Add(Me.txtTitul)
        Me.fraOsobni.Controls.Add(Me.lblTitul)
        Me.fraOsobni.Controls.Add(Me.chkMuz)
        Me.fraOsobni.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOsobni.Location = New System.Drawing.Point(8, 3)
        Me.fraOsobni.Name = "fraOsobni"
        Me.fraOsobni.Padding = New System.Windows.Forms.Padding(0)
        Me.fraOsobni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraOsobni.Size = New System.Drawing.Size(317, 232)
        Me.fraOsobni.TabIndex = 0
        Me.fraOsobni.TabStop = False
        Me.fraOsobni.Text = "Osobní"
        '
        'adrAdresaTrv
        '
        Me.adrAdresaTrv.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.adrAdresaTrv.Location = New System.Drawing.Point(0, 175)
        Me.adrAdresaTrv.Name = "adrAdresaTrv"
        Me.adrAdresaTrv.Size = New System.Drawing.Size(305, 52)
        Me.adrAdresaTrv.TabIndex = 12
        Me.adrAdresaTrv.VALIDNI = Nothing
        '
        'adrAdresa
        '
        Me.adrAdresa.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.adrAdresa.Location = New System.Drawing.Point(0, 97)
        Me.adrAdresa.Name = "adrAdresa"
        Me.adrAdresa.Size = New System.Drawing.Size(305, 73)
        Me.adrAdresa.TabIndex = 11
        Me.adrAdresa.VALIDNI = Nothing
        '
        'chkDPS
        '
        Me.chkDPS.AutoSize = True
        Me.chkDPS.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkDPS.Checked = True
        Me.chkDPS.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkDPS.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDPS.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsKlient, "JEVDPS", True))
        Me.chkDPS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDPS.Location = New System.Drawing.Point(10, 73)
        Me.chkDPS.Name = "chkDPS"
        Me.chkDPS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDPS.Size = New System.Drawing.Size(90, 19)
        Me.chkDPS.TabIndex = 9
        Me.chkDPS.Text = "Bydlí v DPS?"
        Me.chkDPS.UseVisualStyleBackColor = True
        '
        'txtRC
        '
        Me.txtRC.AcceptsReturn = True
        Me.txtRC.BackColor = System.Drawing.SystemColors.Window
        Me.txtRC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "RODNE", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.txtRC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRC.Location = New System.Drawing.Point(229, 17)
        Me.txtRC.Name = "txtRC"
        Me.txtRC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRC.Size = New System.Drawing.Size(76, 23)
        Me.txtRC.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(198, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(25, 15)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "RČ:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbDPS
        '
        Me.cmbDPS.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDPS.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDPS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDPS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDPS.Location = New System.Drawing.Point(100, 71)
        Me.cmbDPS.Name = "cmbDPS"
        Me.cmbDPS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDPS.Size = New System.Drawing.Size(205, 23)
        Me.cmbDPS.TabIndex = 10
        '
        'txtPrijmeni
        '
        Me.txtPrijmeni.AcceptsReturn = True
        Me.txtPrijmeni.BackColor = System.Drawing.SystemColors.Window
        Me.txtPrijmeni.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPrijmeni.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "prijmeni", True))
        Me.txtPrijmeni.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPrijmeni.Location = New System.Drawing.Point(229, 43)
        Me.txtPrijmeni.Name = "txtPrijmeni"
        Me.txtPrijmeni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPrijmeni.Size = New System.Drawing.Size(76, 23)
        Me.txtPrijmeni.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(166, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(54, 15)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Příjmení:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtJmeno
        '
        Me.txtJmeno.AcceptsReturn = True
        Me.txtJmeno.BackColor = System.Drawing.SystemColors.Window
        Me.txtJmeno.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJmeno.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "jmeno", True))
        Me.txtJmeno.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJmeno.Location = New System.Drawing.Point(79, 44)
        Me.txtJmeno.Name = "txtJmeno"
        Me.txtJmeno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJmeno.Size = New System.Drawing.Size(75, 23)
        Me.txtJmeno.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(25, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(45, 15)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Jméno:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTitul
        '
        Me.txtTitul.AcceptsReturn = True
        Me.txtTitul.BackColor = System.Drawing.SystemColors.Window
        Me.txtTitul.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTitul.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "TITUL", True))
        Me.txtTitul.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTitul.Location = New System.Drawing.Point(79, 17)
        Me.txtTitul.Name = "txtTitul"
        Me.txtTitul.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTitul.Size = New System.Drawing.Size(75, 23)
        Me.txtTitul.TabIndex = 2
        '
        'lblTitul
        '
        Me.lblTitul.AutoSize = True
        Me.lblTitul.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitul.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitul.Location = New System.Drawing.Point(42, 20)
        Me.lblTitul.Name = "lblTitul"
        Me.lblTitul.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitul.Size = New System.Drawing.Size(33, 15)
        Me.lblTitul.TabIndex = 1
        Me.lblTitul.Text = "Titul:"
        Me.lblTitul.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chkMuz
        '
        Me.chkMuz.Checked = True
        Me.chkMuz.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkMuz.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMuz.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsKlient, "muz", True))
        Me.chkMuz.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMuz.Location = New System.Drawing.Point(7, 20)
        Me.chkMuz.Name = "chkMuz"
        Me.chkMuz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMuz.Size = New System.Drawing.Size(14, 15)
        Me.chkMuz.TabIndex = 0
        Me.chkMuz.TabStop = False
        Me.chkMuz.Tag = ""
        Me.chkMuz.Text = "Muž"
        Me.chkMuz.UseVisualStyleBackColor = True
        Me.chkMuz.Visible = False
        '
        'fraDvojice
        '
        Me.fraDvojice.Controls.Add(Me.cmbZENTETRO)
        Me.fraDvojice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDvojice.Location = New System.Drawing.Point(8, 241)
        Me.fraDvojice.Name = "fraDvojice"
        Me.fraDvojice.Padding = New System.Windows.Forms.Padding(0)
        Me.fraDvojice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDvojice.Size = New System.Drawing.Size(599, 41)
        Me.fraDvojice.TabIndex = 2
        Me.fraDvojice.TabStop = False
        Me.fraDvojice.Text = "Cílová skupina"
        '
        'cmbZENTETRO
        '
        Me.cmbZENTETRO.BackColor = System.Drawing.SystemColors.Window
        Me.cmbZENTETRO.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbZENTETRO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbZENTETRO.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbZENTETRO.Items.AddRange(New Object() {"Svobodný(á)", "Ženatý(Vdaná)", "Rozvedený(á)", "Vdovec(Vdova)"})
        Me.cmbZENTETRO.Location = New System.Drawing.Point(79, 13)
        Me.cmbZENTETRO.Name = "cmbZENTETRO"
        Me.cmbZENTETRO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbZENTETRO.Size = New System.Drawing.Size(507, 23)
        Me.cmbZENTETRO.TabIndex = 0
        '
        'tabUdajeDalsi
        '
        Me.tabUdajeDalsi.Controls.Add(Me.chkPlanovat)
        Me.tabUdajeDalsi.Controls.Add(Me.btnORPZobrazit)
        Me.tabUdajeDalsi.Controls.Add(Me.btnORP2)
        Me.tabUdajeDalsi.Controls.Add(Me.Label26)
        Me.tabUdajeDalsi.Controls.Add(Me.btnORP1)
        Me.tabUdajeDalsi.Controls.Add(Me.lblSkupiny)
        Me.tabUdajeDalsi.Controls.Add(Me.cmbSkupina2)
        Me.tabUdajeDalsi.Controls.Add(Me.cmbSkupina1)
        Me.tabUdajeDalsi.Name = "tabUdajeDalsi"
        Me.tabUdajeDalsi.Size = New System.Drawing.Size(616, 285)
        Me.tabUdajeDalsi.Text = "Další"
        '
        'btnORPZobrazit
        '
        Me.btnORPZobrazit.Appearance.Options.UseTextOptions = True
        Me.btnORPZobrazit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnORPZobrazit.Image = My.Resources.Resources.map_icon
        Me.btnORPZobrazit.Location = New System.Drawing.Point(217, 71)
        Me.btnORPZobrazit.Name = "btnORPZobrazit"
        Me.btnORPZobrazit.Size = New System.Drawing.Size(188, 23)
        Me.btnORPZobrazit.TabIndex = 6
        Me.btnORPZobrazit.Text = "Zobraz obec s rozš. působností"
        '
        'btnORP2
        '
        Me.btnORP2.Appearance.Options.UseTextOptions = True
        Me.btnORP2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnORP2.Image = My.Resources.Resources.left16x16
        Me.btnORP2.Location = New System.Drawing.Point(217, 42)
        Me.btnORP2.Name = "btnORP2"
        Me.btnORP2.Size = New System.Drawing.Size(161, 23)
        Me.btnORP2.TabIndex = 5
        Me.btnORP2.Text = "Obec s rozš. působností"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(15, 45)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(61, 15)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "Skupina 2:"
        '
        'btnORP1
        '
        Me.btnORP1.Appearance.Options.UseTextOptions = True
        Me.btnORP1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnORP1.Image = My.Resources.Resources.left16x16
        Me.btnORP1.Location = New System.Drawing.Point(217, 13)
        Me.btnORP1.Name = "btnORP1"
        Me.btnORP1.Size = New System.Drawing.Size(161, 23)
        Me.btnORP1.TabIndex = 2
        Me.btnORP1.Text = "Obec s rozš. působností"
        '
        'lblSkupiny
        '
        Me.lblSkupiny.AutoSize = True
        Me.lblSkupiny.Location = New System.Drawing.Point(15, 16)
        Me.lblSkupiny.Name = "lblSkupiny"
        Me.lblSkupiny.Size = New System.Drawing.Size(61, 15)
        Me.lblSkupiny.TabIndex = 0
        Me.lblSkupiny.Text = "Skupina 1:"
        '
        'cmbSkupina2
        '
        Me.cmbSkupina2.FormattingEnabled = True
        Me.cmbSkupina2.Location = New System.Drawing.Point(82, 42)
        Me.cmbSkupina2.Name = "cmbSkupina2"
        Me.cmbSkupina2.Size = New System.Drawing.Size(129, 23)
        Me.cmbSkupina2.TabIndex = 4
        '
        'cmbSkupina1
        '
        Me.cmbSkupina1.FormattingEnabled = True
        Me.cmbSkupina1.Location = New System.Drawing.Point(82, 13)
        Me.cmbSkupina1.Name = "cmbSkupina1"
        Me.cmbSkupina1.Size = New System.Drawing.Size(129, 23)
        Me.cmbSkupina1.TabIndex = 1
        '
        'tabFotografie
        '
        Me.tabFotografie.Controls.Add(Me.FotografiePanel1)
        Me.tabFotografie.Name = "tabFotografie"
        Me.tabFotografie.Padding = New System.Windows.Forms.Padding(3)
        Me.tabFotografie.Size = New System.Drawing.Size(616, 285)
        Me.tabFotografie.Text = "Foto"
        '
        'FotografiePanel1
        '
        Me.FotografiePanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FotografiePanel1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FotografiePanel1.Location = New System.Drawing.Point(3, 3)
        Me.FotografiePanel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FotografiePanel1.Name = "FotografiePanel1"
        Me.FotografiePanel1.Size = New System.Drawing.Size(610, 279)
        Me.FotografiePanel1.TabIndex = 0
        '
        'tabZavislost
        '
        Me.tabZavislost.Appearance.PageClient.BackColor = System.Drawing.Color.Transparent
        Me.tabZavislost.Appearance.PageClient.Options.UseBackColor = True
        Me.tabZavislost.Controls.Add(Me.grdZavislost)
        Me.tabZavislost.Controls.Add(Me.cmdOdstranitZavislost)
        Me.tabZavislost.Controls.Add(Me.cmdOtevritZavislost)
        Me.tabZavislost.Controls.Add(Me.cmdNovaZavislost)
        Me.tabZavislost.Name = "tabZavislost"
        Me.tabZavislost.Size = New System.Drawing.Size(616, 285)
        Me.tabZavislost.Text = "PnP"
        '
        'grdZavislost
        '
        Me.grdZavislost.Location = New System.Drawing.Point(3, 3)
        Me.grdZavislost.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grdZavislost.MainView = Me.grdZavislostView
        Me.grdZavislost.Name = "grdZavislost"
        Me.grdZavislost.Size = New System.Drawing.Size(608, 245)
        Me.grdZavislost.TabIndex = 0
        Me.grdZavislost.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdZavislostView})
        '
        'grdZavislostView
        '
        Me.grdZavislostView.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grdZavislostView.GridControl = Me.grdZavislost
        Me.grdZavislostView.Name = "grdZavislostView"
        Me.grdZavislostView.OptionsBehavior.Editable = False
        Me.grdZavislostView.OptionsBehavior.ReadOnly = True
        Me.grdZavislostView.OptionsCustomization.AllowGroup = False
        Me.grdZavislostView.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdZavislostView.OptionsSelection.MultiSelect = True
        Me.grdZavislostView.OptionsView.ShowGroupPanel = False
        Me.grdZavislostView.PaintStyleName = "WindowsXP"
        Me.grdZavislostView.RowHeight = 22
        '
        'cmdOdstranitZavislost
        '
        Me.cmdOdstranitZavislost.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOdstranitZavislost.Appearance.Options.UseForeColor = True
        Me.cmdOdstranitZavislost.Appearance.Options.UseTextOptions = True
        Me.cmdOdstranitZavislost.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdOdstranitZavislost.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOdstranitZavislost.Image = CType(resources.GetObject("cmdOdstranitZavislost.Image"), System.Drawing.Image)
        Me.cmdOdstranitZavislost.Location = New System.Drawing.Point(523, 254)
        Me.cmdOdstranitZavislost.Name = "cmdOdstranitZavislost"
        Me.cmdOdstranitZavislost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOdstranitZavislost.Size = New System.Drawing.Size(90, 28)
        Me.cmdOdstranitZavislost.TabIndex = 3
        Me.cmdOdstranitZavislost.Text = "Odstranit..."
        '
        'cmdOtevritZavislost
        '
        Me.cmdOtevritZavislost.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOtevritZavislost.Appearance.Options.UseForeColor = True
        Me.cmdOtevritZavislost.Appearance.Options.UseTextOptions = True
        Me.cmdOtevritZavislost.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdOtevritZavislost.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOtevritZavislost.Image = My.Resources.Resources.open16x16
        Me.cmdOtevritZavislost.Location = New System.Drawing.Point(427, 254)
        Me.cmdOtevritZavislost.Name = "cmdOtevritZavislost"
        Me.cmdOtevritZavislost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOtevritZavislost.Size = New System.Drawing.Size(90, 28)
        Me.cmdOtevritZavislost.TabIndex = 2
        Me.cmdOtevritZavislost.Text = "Otevřít..."
        '
        'cmdNovaZavislost
        '
        Me.cmdNovaZavislost.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNovaZavislost.Appearance.Options.UseForeColor = True
        Me.cmdNovaZavislost.Appearance.Options.UseTextOptions = True
        Me.cmdNovaZavislost.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdNovaZavislost.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNovaZavislost.Image = CType(resources.GetObject("cmdNovaZavislost.Image"), System.Drawing.Image)
        Me.cmdNovaZavislost.Location = New System.Drawing.Point(331, 254)
        Me.cmdNovaZavislost.Name = "cmdNovaZavislost"
        Me.cmdNovaZavislost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNovaZavislost.Size = New System.Drawing.Size(90, 28)
        Me.cmdNovaZavislost.TabIndex = 1
        Me.cmdNovaZavislost.Text = "Nová..."
        '
        'tabUkony
        '
        Me.tabUkony.Appearance.PageClient.BackColor = System.Drawing.Color.Transparent
        Me.tabUkony.Appearance.PageClient.Options.UseBackColor = True
        Me.tabUkony.Controls.Add(Me.fraPece)
        Me.tabUkony.Controls.Add(Me.Frame3)
        Me.tabUkony.Name = "tabUkony"
        Me.tabUkony.Size = New System.Drawing.Size(616, 285)
        Me.tabUkony.Text = "Úkony"
        '
        'fraPece
        '
        Me.fraPece.Controls.Add(Me.Image1)
        Me.fraPece.Controls.Add(Me.chkPrerusit)
        Me.fraPece.Controls.Add(Me.cmdPece)
        Me.fraPece.Controls.Add(Me.UpDownMesicPece)
        Me.fraPece.Controls.Add(Me.UpDownRokPece)
        Me.fraPece.Controls.Add(Me.lblAha)
        Me.fraPece.Controls.Add(Me.Label48)
        Me.fraPece.Controls.Add(Me.Label42)
        Me.fraPece.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraPece.Location = New System.Drawing.Point(6, 227)
        Me.fraPece.Name = "fraPece"
        Me.fraPece.Padding = New System.Windows.Forms.Padding(0)
        Me.fraPece.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPece.Size = New System.Drawing.Size(592, 55)
        Me.fraPece.TabIndex = 1
        Me.fraPece.TabStop = False
        Me.fraPece.Text = "Poskytnutá péče"
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = My.Resources.Resources.tip24x24
        Me.Image1.Location = New System.Drawing.Point(358, 15)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(24, 24)
        Me.Image1.TabIndex = 45
        Me.Image1.TabStop = False
        '
        'chkPrerusit
        '
        Me.chkPrerusit.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPrerusit.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsKlient, "rozhodnuti", True))
        Me.chkPrerusit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPrerusit.Location = New System.Drawing.Point(290, 24)
        Me.chkPrerusit.Name = "chkPrerusit"
        Me.chkPrerusit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPrerusit.Size = New System.Drawing.Size(83, 17)
        Me.chkPrerusit.TabIndex = 5
        Me.chkPrerusit.Text = "Přerušit"
        Me.chkPrerusit.UseVisualStyleBackColor = True
        '
        'cmdPece
        '
        Me.cmdPece.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPece.Appearance.Options.UseForeColor = True
        Me.cmdPece.Appearance.Options.UseTextOptions = True
        Me.cmdPece.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdPece.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPece.Image = My.Resources.Resources.pece16x16
        Me.cmdPece.Location = New System.Drawing.Point(189, 18)
        Me.cmdPece.Name = "cmdPece"
        Me.cmdPece.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPece.Size = New System.Drawing.Size(90, 28)
        Me.cmdPece.TabIndex = 4
        Me.cmdPece.Text = "Přehled..."
        '
        'UpDownMesicPece
        '
        Me.UpDownMesicPece.Location = New System.Drawing.Point(46, 21)
        Me.UpDownMesicPece.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.UpDownMesicPece.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UpDownMesicPece.Name = "UpDownMesicPece"
        Me.UpDownMesicPece.Size = New System.Drawing.Size(36, 23)
        Me.UpDownMesicPece.TabIndex = 1
        Me.UpDownMesicPece.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.UpDownMesicPece.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'UpDownRokPece
        '
        Me.UpDownRokPece.Location = New System.Drawing.Point(123, 21)
        Me.UpDownRokPece.Maximum = New Decimal(New Integer() {2050, 0, 0, 0})
        Me.UpDownRokPece.Minimum = New Decimal(New Integer() {1980, 0, 0, 0})
        Me.UpDownRokPece.Name = "UpDownRokPece"
        Me.UpDownRokPece.Size = New System.Drawing.Size(55, 23)
        Me.UpDownRokPece.TabIndex = 3
        Me.UpDownRokPece.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.UpDownRokPece.Value = New Decimal(New Integer() {1980, 0, 0, 0})
        '
        'lblAha
        '
        Me.lblAha.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAha.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.lblAha.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAha.Location = New System.Drawing.Point(388, 15)
        Me.lblAha.Name = "lblAha"
        Me.lblAha.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAha.Size = New System.Drawing.Size(201, 31)
        Me.lblAha.TabIndex = 6
        Me.lblAha.Text = "Zaškrtnutím políčka ""Přerušit"" dočasně znemožníte zadávání péče."
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(3, 25)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(41, 15)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "Měsíc:"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(88, 24)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(30, 15)
        Me.Label42.TabIndex = 2
        Me.Label42.Text = "Rok:"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame3
        '
        Me.Frame3.Controls.Add(Me.tvUkon)
        Me.Frame3.Controls.Add(Me.cmdNovyUkon)
        Me.Frame3.Controls.Add(Me.cmdOtevritUkon)
        Me.Frame3.Controls.Add(Me.cmdOdstranitUkon)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(6, 3)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(592, 218)
        Me.Frame3.TabIndex = 0
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Úkony"
        '
        'tvUkon
        '
        Me.tvUkon.Location = New System.Drawing.Point(4, 18)
        Me.tvUkon.Name = "tvUkon"
        Me.tvUkon.Size = New System.Drawing.Size(579, 163)
        Me.tvUkon.TabIndex = 0
        '
        'cmdNovyUkon
        '
        Me.cmdNovyUkon.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNovyUkon.Appearance.Options.UseForeColor = True
        Me.cmdNovyUkon.Appearance.Options.UseTextOptions = True
        Me.cmdNovyUkon.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdNovyUkon.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNovyUkon.Image = CType(resources.GetObject("cmdNovyUkon.Image"), System.Drawing.Image)
        Me.cmdNovyUkon.Location = New System.Drawing.Point(301, 187)
        Me.cmdNovyUkon.Name = "cmdNovyUkon"
        Me.cmdNovyUkon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNovyUkon.Size = New System.Drawing.Size(90, 28)
        Me.cmdNovyUkon.TabIndex = 1
        Me.cmdNovyUkon.Text = "Nový..."
        '
        'cmdOtevritUkon
        '
        Me.cmdOtevritUkon.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOtevritUkon.Appearance.Options.UseForeColor = True
        Me.cmdOtevritUkon.Appearance.Options.UseTextOptions = True
        Me.cmdOtevritUkon.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdOtevritUkon.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOtevritUkon.Image = My.Resources.Resources.open16x16
        Me.cmdOtevritUkon.Location = New System.Drawing.Point(397, 187)
        Me.cmdOtevritUkon.Name = "cmdOtevritUkon"
        Me.cmdOtevritUkon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOtevritUkon.Size = New System.Drawing.Size(90, 28)
        Me.cmdOtevritUkon.TabIndex = 2
        Me.cmdOtevritUkon.Text = "Otevřít..."
        '
        'cmdOdstranitUkon
        '
        Me.cmdOdstranitUkon.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOdstranitUkon.Appearance.Options.UseForeColor = True
        Me.cmdOdstranitUkon.Appearance.Options.UseTextOptions = True
        Me.cmdOdstranitUkon.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdOdstranitUkon.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOdstranitUkon.Image = CType(resources.GetObject("cmdOdstranitUkon.Image"), System.Drawing.Image)
        Me.cmdOdstranitUkon.Location = New System.Drawing.Point(493, 187)
        Me.cmdOdstranitUkon.Name = "cmdOdstranitUkon"
        Me.cmdOdstranitUkon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOdstranitUkon.Size = New System.Drawing.Size(90, 28)
        Me.cmdOdstranitUkon.TabIndex = 3
        Me.cmdOdstranitUkon.Text = "Odstranit..."
        '
        'tabUvodniSetreni
        '
        Me.tabUvodniSetreni.Appearance.PageClient.BackColor = System.Drawing.Color.Transparent
        Me.tabUvodniSetreni.Appearance.PageClient.Options.UseBackColor = True
        Me.tabUvodniSetreni.Controls.Add(Me.grpZdrojKontaktu)
        Me.tabUvodniSetreni.Controls.Add(Me.Frame2)
        Me.tabUvodniSetreni.Controls.Add(Me.Frame9)
        Me.tabUvodniSetreni.Controls.Add(Me.fraKlic)
        Me.tabUvodniSetreni.Controls.Add(Me.Frame1)
        Me.tabUvodniSetreni.Controls.Add(Me.Frame4)
        Me.tabUvodniSetreni.Controls.Add(Me.fraLekar)
        Me.tabUvodniSetreni.Controls.Add(Me.fraDiagnoza)
        Me.tabUvodniSetreni.Controls.Add(Me.fraZTP)
        Me.tabUvodniSetreni.Controls.Add(Me.frmDieta)
        Me.tabUvodniSetreni.Name = "tabUvodniSetreni"
        Me.tabUvodniSetreni.Size = New System.Drawing.Size(616, 285)
        Me.tabUvodniSetreni.Text = "Šetření"
        '
        'grpZdrojKontaktu
        '
        Me.grpZdrojKontaktu.Controls.Add(Me.cmbZdrojkontaktu)
        Me.grpZdrojKontaktu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpZdrojKontaktu.Location = New System.Drawing.Point(427, 197)
        Me.grpZdrojKontaktu.Name = "grpZdrojKontaktu"
        Me.grpZdrojKontaktu.Padding = New System.Windows.Forms.Padding(0)
        Me.grpZdrojKontaktu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpZdrojKontaktu.Size = New System.Drawing.Size(184, 60)
        Me.grpZdrojKontaktu.TabIndex = 9
        Me.grpZdrojKontaktu.TabStop = False
        Me.grpZdrojKontaktu.Text = "Kde se o nás klient dozvěděl?"
        '
        'cmbZdrojkontaktu
        '
        Me.cmbZdrojkontaktu.BackColor = System.Drawing.SystemColors.Window
        Me.cmbZdrojkontaktu.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbZdrojkontaktu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbZdrojkontaktu.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbZdrojkontaktu.Location = New System.Drawing.Point(6, 21)
        Me.cmbZdrojkontaktu.Name = "cmbZdrojkontaktu"
        Me.cmbZdrojkontaktu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbZdrojkontaktu.Size = New System.Drawing.Size(175, 23)
        Me.cmbZdrojkontaktu.TabIndex = 0
        '
        'Frame2
        '
        Me.Frame2.Controls.Add(Me.chkVytah)
        Me.Frame2.Controls.Add(Me.cmbVelBytu)
        Me.Frame2.Controls.Add(Me.cmbTypBytu)
        Me.Frame2.Controls.Add(Me.txtPatro)
        Me.Frame2.Controls.Add(Me.txtKategorie)
        Me.Frame2.Controls.Add(Me.lblNajem)
        Me.Frame2.Controls.Add(Me.lblPatro)
        Me.Frame2.Controls.Add(Me.lblKategorie)
        Me.Frame2.Controls.Add(Me.Label24)
        Me.Frame2.Controls.Add(Me.Label23)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(7, 197)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(414, 69)
        Me.Frame2.TabIndex = 8
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Bydlení"
        '
        'chkVytah
        '
        Me.chkVytah.AutoSize = True
        Me.chkVytah.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsKlient, "VYTAH", True))
        Me.chkVytah.Location = New System.Drawing.Point(314, 24)
        Me.chkVytah.Name = "chkVytah"
        Me.chkVytah.Size = New System.Drawing.Size(61, 19)
        Me.chkVytah.TabIndex = 4
        Me.chkVytah.Text = "Výtah?"
        Me.chkVytah.UseVisualStyleBackColor = True
        '
        'cmbVelBytu
        '
        Me.cmbVelBytu.BackColor = System.Drawing.SystemColors.Window
        Me.cmbVelBytu.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbVelBytu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVelBytu.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbVelBytu.Location = New System.Drawing.Point(76, 36)
        Me.cmbVelBytu.Name = "cmbVelBytu"
        Me.cmbVelBytu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbVelBytu.Size = New System.Drawing.Size(123, 23)
        Me.cmbVelBytu.TabIndex = 7
        '
        'cmbTypBytu
        '
        Me.cmbTypBytu.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTypBytu.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTypBytu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTypBytu.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTypBytu.Location = New System.Drawing.Point(76, 11)
        Me.cmbTypBytu.Name = "cmbTypBytu"
        Me.cmbTypBytu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTypBytu.Size = New System.Drawing.Size(123, 23)
        Me.cmbTypBytu.TabIndex = 0
        '
        'txtPatro
        '
        Me.txtPatro.AcceptsReturn = True
        Me.txtPatro.BackColor = System.Drawing.SystemColors.Window
        Me.txtPatro.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPatro.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "patro", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "N0"))
        Me.txtPatro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPatro.Location = New System.Drawing.Point(278, 36)
        Me.txtPatro.Name = "txtPatro"
        Me.txtPatro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPatro.Size = New System.Drawing.Size(25, 23)
        Me.txtPatro.TabIndex = 9
        Me.txtPatro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKategorie
        '
        Me.txtKategorie.AcceptsReturn = True
        Me.txtKategorie.BackColor = System.Drawing.SystemColors.Window
        Me.txtKategorie.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKategorie.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "katbytu", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "N0"))
        Me.txtKategorie.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKategorie.Location = New System.Drawing.Point(278, 11)
        Me.txtKategorie.Name = "txtKategorie"
        Me.txtKategorie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtKategorie.Size = New System.Drawing.Size(25, 23)
        Me.txtKategorie.TabIndex = 2
        Me.txtKategorie.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNajem
        '
        Me.lblNajem.AutoSize = True
        Me.lblNajem.BackColor = System.Drawing.SystemColors.Control
        Me.lblNajem.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNajem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNajem.Location = New System.Drawing.Point(537, 24)
        Me.lblNajem.Name = "lblNajem"
        Me.lblNajem.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNajem.Size = New System.Drawing.Size(0, 15)
        Me.lblNajem.TabIndex = 5
        '
        'lblPatro
        '
        Me.lblPatro.AutoSize = True
        Me.lblPatro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPatro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPatro.Location = New System.Drawing.Point(215, 39)
        Me.lblPatro.Name = "lblPatro"
        Me.lblPatro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPatro.Size = New System.Drawing.Size(38, 15)
        Me.lblPatro.TabIndex = 8
        Me.lblPatro.Text = "Patro:"
        Me.lblPatro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKategorie
        '
        Me.lblKategorie.AutoSize = True
        Me.lblKategorie.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKategorie.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKategorie.Location = New System.Drawing.Point(215, 14)
        Me.lblKategorie.Name = "lblKategorie"
        Me.lblKategorie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKategorie.Size = New System.Drawing.Size(60, 15)
        Me.lblKategorie.TabIndex = 1
        Me.lblKategorie.Text = "Kategorie:"
        Me.lblKategorie.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(8, 39)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(50, 15)
        Me.Label24.TabIndex = 6
        Me.Label24.Text = "Velikost:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(8, 21)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(27, 15)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "Byt:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame9
        '
        Me.Frame9.Controls.Add(Me.lblUcet)
        Me.Frame9.Controls.Add(Me.txtUcet)
        Me.Frame9.Controls.Add(Me.cmbSlozenka)
        Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame9.Location = New System.Drawing.Point(427, 77)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(184, 67)
        Me.Frame9.TabIndex = 5
        Me.Frame9.TabStop = False
        Me.Frame9.Text = "Způsob úhrady"
        '
        'lblUcet
        '
        Me.lblUcet.AutoSize = True
        Me.lblUcet.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblUcet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUcet.Location = New System.Drawing.Point(6, 44)
        Me.lblUcet.Name = "lblUcet"
        Me.lblUcet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUcet.Size = New System.Drawing.Size(34, 15)
        Me.lblUcet.TabIndex = 1
        Me.lblUcet.Text = "Účet:"
        Me.lblUcet.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtUcet
        '
        Me.txtUcet.AcceptsReturn = True
        Me.txtUcet.BackColor = System.Drawing.SystemColors.Window
        Me.txtUcet.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUcet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "CISLOUCTU", True))
        Me.txtUcet.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUcet.Location = New System.Drawing.Point(45, 41)
        Me.txtUcet.Name = "txtUcet"
        Me.txtUcet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUcet.Size = New System.Drawing.Size(136, 23)
        Me.txtUcet.TabIndex = 2
        '
        'cmbSlozenka
        '
        Me.cmbSlozenka.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSlozenka.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSlozenka.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSlozenka.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSlozenka.Items.AddRange(New Object() {"Složenka", "Stvrzenka - osobně", "Stvrzenka - terén", "Stvrzenka - Pavlovice", "Stvrzenka - Ruprechtice", "Stvrzenka - Rochlice", "Stvrzenka - Dvorská", "Stvrzenka - ZÚ A", "Stvrzenka - ZÚ B", "Stvrzenka - ZÚ C", "nezadáno"})
        Me.cmbSlozenka.Location = New System.Drawing.Point(5, 13)
        Me.cmbSlozenka.Name = "cmbSlozenka"
        Me.cmbSlozenka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSlozenka.Size = New System.Drawing.Size(176, 23)
        Me.cmbSlozenka.TabIndex = 0
        '
        'fraKlic
        '
        Me.fraKlic.Controls.Add(Me.chkZadvermi)
        Me.fraKlic.Controls.Add(Me.cmbKlic)
        Me.fraKlic.Controls.Add(Me.txtKlic)
        Me.fraKlic.Controls.Add(Me.Label15)
        Me.fraKlic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraKlic.Location = New System.Drawing.Point(427, 3)
        Me.fraKlic.Name = "fraKlic"
        Me.fraKlic.Padding = New System.Windows.Forms.Padding(0)
        Me.fraKlic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraKlic.Size = New System.Drawing.Size(184, 73)
        Me.fraKlic.TabIndex = 2
        Me.fraKlic.TabStop = False
        Me.fraKlic.Text = "Pro obědy"
        '
        'chkZadvermi
        '
        Me.chkZadvermi.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkZadvermi.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkZadvermi.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsKlient, "ZADVERMI", True))
        Me.chkZadvermi.Font = New System.Drawing.Font("Segoe UI", 7.0!)
        Me.chkZadvermi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkZadvermi.Location = New System.Drawing.Point(3, 45)
        Me.chkZadvermi.Name = "chkZadvermi"
        Me.chkZadvermi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkZadvermi.Size = New System.Drawing.Size(178, 22)
        Me.chkZadvermi.TabIndex = 3
        Me.chkZadvermi.Text = "Jídlonosič lze nechat za dveřmi"
        Me.chkZadvermi.UseVisualStyleBackColor = True
        '
        'cmbKlic
        '
        Me.cmbKlic.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKlic.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKlic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKlic.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKlic.Location = New System.Drawing.Point(36, 18)
        Me.cmbKlic.Name = "cmbKlic"
        Me.cmbKlic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKlic.Size = New System.Drawing.Size(145, 23)
        Me.cmbKlic.TabIndex = 1
        '
        'txtKlic
        '
        Me.txtKlic.AcceptsReturn = True
        Me.txtKlic.BackColor = System.Drawing.SystemColors.Window
        Me.txtKlic.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKlic.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKlic.Location = New System.Drawing.Point(135, 18)
        Me.txtKlic.Name = "txtKlic"
        Me.txtKlic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtKlic.Size = New System.Drawing.Size(25, 23)
        Me.txtKlic.TabIndex = 2
        Me.txtKlic.Visible = False
        '
        'Label15
        '
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(6, 21)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(26, 16)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Klíč:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame1
        '
        Me.Frame1.Controls.Add(Me.cmbPojistovna2)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(427, 145)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(184, 52)
        Me.Frame1.TabIndex = 7
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Zdravotní pojišťovna"
        '
        'cmbPojistovna2
        '
        Me.cmbPojistovna2.Location = New System.Drawing.Point(5, 21)
        Me.cmbPojistovna2.Name = "cmbPojistovna2"
        Me.cmbPojistovna2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPojistovna2.Size = New System.Drawing.Size(176, 20)
        Me.cmbPojistovna2.TabIndex = 0
        '
        'Frame4
        '
        Me.Frame4.Controls.Add(Me.chkBezmocnost)
        Me.Frame4.Controls.Add(Me.cmbPohyb)
        Me.Frame4.Controls.Add(Me.Label30)
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(7, 145)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(414, 52)
        Me.Frame4.TabIndex = 6
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Další omezení"
        '
        'chkBezmocnost
        '
        Me.chkBezmocnost.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBezmocnost.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBezmocnost.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsKlient, "BEZMOCNOST", True))
        Me.chkBezmocnost.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBezmocnost.Location = New System.Drawing.Point(218, 23)
        Me.chkBezmocnost.Name = "chkBezmocnost"
        Me.chkBezmocnost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBezmocnost.Size = New System.Drawing.Size(93, 16)
        Me.chkBezmocnost.TabIndex = 2
        Me.chkBezmocnost.Text = "Bezmocnost:"
        Me.chkBezmocnost.UseVisualStyleBackColor = True
        '
        'cmbPohyb
        '
        Me.cmbPohyb.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPohyb.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbPohyb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPohyb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbPohyb.Location = New System.Drawing.Point(76, 21)
        Me.cmbPohyb.Name = "cmbPohyb"
        Me.cmbPohyb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPohyb.Size = New System.Drawing.Size(124, 23)
        Me.cmbPohyb.TabIndex = 1
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(3, 24)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(72, 15)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Pohyblivost:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'fraLekar
        '
        Me.fraLekar.Controls.Add(Me.btnLekari)
        Me.fraLekar.Controls.Add(Me.txtLekar)
        Me.fraLekar.Controls.Add(Me.txtTellekare)
        Me.fraLekar.Controls.Add(Me.lblJmenoLekare)
        Me.fraLekar.Controls.Add(Me.lblTelefonLekare)
        Me.fraLekar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraLekar.Location = New System.Drawing.Point(225, 77)
        Me.fraLekar.Name = "fraLekar"
        Me.fraLekar.Padding = New System.Windows.Forms.Padding(0)
        Me.fraLekar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraLekar.Size = New System.Drawing.Size(196, 67)
        Me.fraLekar.TabIndex = 4
        Me.fraLekar.TabStop = False
        Me.fraLekar.Text = "Lékař"
        '
        'btnLekari
        '
        Me.btnLekari.Location = New System.Drawing.Point(161, 13)
        Me.btnLekari.Name = "btnLekari"
        Me.btnLekari.Size = New System.Drawing.Size(32, 23)
        Me.btnLekari.TabIndex = 2
        Me.btnLekari.Text = "..."
        '
        'txtLekar
        '
        Me.txtLekar.AcceptsReturn = True
        Me.txtLekar.BackColor = System.Drawing.SystemColors.Window
        Me.txtLekar.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLekar.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "LEKAR", True))
        Me.txtLekar.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLekar.Location = New System.Drawing.Point(57, 13)
        Me.txtLekar.Name = "txtLekar"
        Me.txtLekar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLekar.Size = New System.Drawing.Size(98, 23)
        Me.txtLekar.TabIndex = 1
        '
        'txtTellekare
        '
        Me.txtTellekare.AcceptsReturn = True
        Me.txtTellekare.BackColor = System.Drawing.SystemColors.Window
        Me.txtTellekare.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTellekare.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "TELLEKARE", True))
        Me.txtTellekare.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTellekare.Location = New System.Drawing.Point(57, 40)
        Me.txtTellekare.Name = "txtTellekare"
        Me.txtTellekare.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTellekare.Size = New System.Drawing.Size(98, 23)
        Me.txtTellekare.TabIndex = 4
        '
        'lblJmenoLekare
        '
        Me.lblJmenoLekare.AutoSize = True
        Me.lblJmenoLekare.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJmenoLekare.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJmenoLekare.Location = New System.Drawing.Point(9, 18)
        Me.lblJmenoLekare.Name = "lblJmenoLekare"
        Me.lblJmenoLekare.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJmenoLekare.Size = New System.Drawing.Size(45, 15)
        Me.lblJmenoLekare.TabIndex = 0
        Me.lblJmenoLekare.Text = "Jméno:"
        Me.lblJmenoLekare.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTelefonLekare
        '
        Me.lblTelefonLekare.AutoSize = True
        Me.lblTelefonLekare.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTelefonLekare.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTelefonLekare.Location = New System.Drawing.Point(4, 43)
        Me.lblTelefonLekare.Name = "lblTelefonLekare"
        Me.lblTelefonLekare.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTelefonLekare.Size = New System.Drawing.Size(48, 15)
        Me.lblTelefonLekare.TabIndex = 3
        Me.lblTelefonLekare.Text = "Telefon:"
        Me.lblTelefonLekare.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'fraDiagnoza
        '
        Me.fraDiagnoza.Controls.Add(Me.Text22)
        Me.fraDiagnoza.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDiagnoza.Location = New System.Drawing.Point(225, 3)
        Me.fraDiagnoza.Name = "fraDiagnoza"
        Me.fraDiagnoza.Padding = New System.Windows.Forms.Padding(0)
        Me.fraDiagnoza.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDiagnoza.Size = New System.Drawing.Size(196, 73)
        Me.fraDiagnoza.TabIndex = 1
        Me.fraDiagnoza.TabStop = False
        Me.fraDiagnoza.Text = "Poznámka ke zdravotnímu stavu"
        '
        'Text22
        '
        Me.Text22.AcceptsReturn = True
        Me.Text22.BackColor = System.Drawing.SystemColors.Window
        Me.Text22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "diagnoza", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Text22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text22.Location = New System.Drawing.Point(12, 15)
        Me.Text22.Multiline = True
        Me.Text22.Name = "Text22"
        Me.Text22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text22.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text22.Size = New System.Drawing.Size(172, 52)
        Me.Text22.TabIndex = 0
        '
        'fraZTP
        '
        Me.fraZTP.Controls.Add(Me.Label11)
        Me.fraZTP.Controls.Add(Me.cmbZTPTP)
        Me.fraZTP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraZTP.Location = New System.Drawing.Point(7, 77)
        Me.fraZTP.Name = "fraZTP"
        Me.fraZTP.Padding = New System.Windows.Forms.Padding(0)
        Me.fraZTP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraZTP.Size = New System.Drawing.Size(211, 67)
        Me.fraZTP.TabIndex = 3
        Me.fraZTP.TabStop = False
        Me.fraZTP.Text = "ZTP"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(6, 27)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(30, 15)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "ZTP:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbZTPTP
        '
        Me.cmbZTPTP.BackColor = System.Drawing.SystemColors.Window
        Me.cmbZTPTP.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbZTPTP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbZTPTP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbZTPTP.Location = New System.Drawing.Point(76, 24)
        Me.cmbZTPTP.Name = "cmbZTPTP"
        Me.cmbZTPTP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbZTPTP.Size = New System.Drawing.Size(124, 23)
        Me.cmbZTPTP.TabIndex = 1
        '
        'frmDieta
        '
        Me.frmDieta.Controls.Add(Me.cmbDieta)
        Me.frmDieta.Controls.Add(Me.lblTypDiety)
        Me.frmDieta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmDieta.Location = New System.Drawing.Point(7, 3)
        Me.frmDieta.Name = "frmDieta"
        Me.frmDieta.Padding = New System.Windows.Forms.Padding(0)
        Me.frmDieta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmDieta.Size = New System.Drawing.Size(211, 73)
        Me.frmDieta.TabIndex = 0
        Me.frmDieta.TabStop = False
        Me.frmDieta.Text = "Dieta"
        '
        'cmbDieta
        '
        Me.cmbDieta.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDieta.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDieta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDieta.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDieta.Location = New System.Drawing.Point(76, 21)
        Me.cmbDieta.Name = "cmbDieta"
        Me.cmbDieta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDieta.Size = New System.Drawing.Size(123, 23)
        Me.cmbDieta.TabIndex = 1
        '
        'lblTypDiety
        '
        Me.lblTypDiety.AutoSize = True
        Me.lblTypDiety.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTypDiety.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTypDiety.Location = New System.Drawing.Point(6, 24)
        Me.lblTypDiety.Name = "lblTypDiety"
        Me.lblTypDiety.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTypDiety.Size = New System.Drawing.Size(28, 15)
        Me.lblTypDiety.TabIndex = 0
        Me.lblTypDiety.Text = "Typ:"
        Me.lblTypDiety.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tabKontroly
        '
        Me.tabKontroly.Appearance.PageClient.BackColor = System.Drawing.Color.Transparent
        Me.tabKontroly.Appearance.PageClient.Options.UseBackColor = True
        Me.tabKontroly.Controls.Add(Me.cmbKontrolaPrecteno)
        Me.tabKontroly.Controls.Add(Me.btnZaznamKopie)
        Me.tabKontroly.Controls.Add(Me.grdKontrola)
        Me.tabKontroly.Controls.Add(Me._cmdKontrola_3)
        Me.tabKontroly.Controls.Add(Me._cmdKontrola_2)
        Me.tabKontroly.Controls.Add(Me._cmdKontrola_1)
        Me.tabKontroly.Controls.Add(Me._cmdKontrola_0)
        Me.tabKontroly.Name = "tabKontroly"
        Me.tabKontroly.Size = New System.Drawing.Size(616, 285)
        Me.tabKontroly.Text = "Záznamy"
        '
        'cmbKontrolaPrecteno
        '
        Me.cmbKontrolaPrecteno.Location = New System.Drawing.Point(3, 256)
        Me.cmbKontrolaPrecteno.Name = "cmbKontrolaPrecteno"
        Me.cmbKontrolaPrecteno.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKontrolaPrecteno.Properties.Appearance.Options.UseFont = True
        Me.cmbKontrolaPrecteno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbKontrolaPrecteno.Size = New System.Drawing.Size(128, 22)
        Me.cmbKontrolaPrecteno.TabIndex = 1
        '
        'btnZaznamKopie
        '
        Me.btnZaznamKopie.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZaznamKopie.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnZaznamKopie.Appearance.Options.UseForeColor = True
        Me.btnZaznamKopie.Appearance.Options.UseTextOptions = True
        Me.btnZaznamKopie.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnZaznamKopie.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnZaznamKopie.Image = My.Resources.Resources.copy16x16
        Me.btnZaznamKopie.Location = New System.Drawing.Point(233, 254)
        Me.btnZaznamKopie.Name = "btnZaznamKopie"
        Me.btnZaznamKopie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnZaznamKopie.Size = New System.Drawing.Size(90, 28)
        Me.btnZaznamKopie.TabIndex = 3
        Me.btnZaznamKopie.Text = "Kopie..."
        '
        'grdKontrola
        '
        Me.grdKontrola.Location = New System.Drawing.Point(3, 3)
        Me.grdKontrola.MainView = Me.grdKontrolaView
        Me.grdKontrola.Name = "grdKontrola"
        Me.grdKontrola.Size = New System.Drawing.Size(608, 245)
        Me.grdKontrola.TabIndex = 0
        Me.grdKontrola.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdKontrolaView})
        '
        'grdKontrolaView
        '
        Me.grdKontrolaView.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grdKontrolaView.GridControl = Me.grdKontrola
        Me.grdKontrolaView.Images = Me.ImageCollection
        Me.grdKontrolaView.Name = "grdKontrolaView"
        Me.grdKontrolaView.OptionsBehavior.Editable = False
        Me.grdKontrolaView.OptionsBehavior.ReadOnly = True
        Me.grdKontrolaView.OptionsCustomization.AllowGroup = False
        Me.grdKontrolaView.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdKontrolaView.OptionsSelection.MultiSelect = True
        Me.grdKontrolaView.OptionsView.ShowGroupPanel = False
        Me.grdKontrolaView.RowHeight = 22
        '
        'ImageCollection
        '
        Me.ImageCollection.ImageStream = CType(resources.GetObject("ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection.InsertImage(My.Resources.Resources.glasses16x16, "glasses16x16", GetType(My.Resources.Resources), 0)
        Me.ImageCollection.Images.SetKeyName(0, "glasses16x16")
        Me.ImageCollection.InsertImage(My.Resources.Resources.star16x16, "star16x16", GetType(My.Resources.Resources), 1)
        Me.ImageCollection.Images.SetKeyName(1, "star16x16")
        Me.ImageCollection.InsertImage(My.Resources.Resources.exclamation1, "exclamation1", GetType(My.Resources.Resources), 2)
        Me.ImageCollection.Images.SetKeyName(2, "exclamation1")
        Me.ImageCollection.InsertImage(My.Resources.Resources.exclamation2, "exclamation2", GetType(My.Resources.Resources), 3)
        Me.ImageCollection.Images.SetKeyName(3, "exclamation2")
        Me.ImageCollection.InsertImage(My.Resources.Resources.exclamation3, "exclamation3", GetType(My.Resources.Resources), 4)
        Me.ImageCollection.Images.SetKeyName(4, "exclamation3")
        Me.ImageCollection.InsertImage(My.Resources.Resources.exclamation4, "exclamation4", GetType(My.Resources.Resources), 5)
        Me.ImageCollection.Images.SetKeyName(5, "exclamation4")
        Me.ImageCollection.InsertImage(My.Resources.Resources.exclamation5, "exclamation5", GetType(My.Resources.Resources), 6)
        Me.ImageCollection.Images.SetKeyName(6, "exclamation5")
        '
        '_cmdKontrola_3
        '
        Me._cmdKontrola_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._cmdKontrola_3.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdKontrola_3.Appearance.Options.UseForeColor = True
        Me._cmdKontrola_3.Appearance.Options.UseTextOptions = True
        Me._cmdKontrola_3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me._cmdKontrola_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdKontrola_3.Image = CType(resources.GetObject("_cmdKontrola_3.Image"), System.Drawing.Image)
        Me._cmdKontrola_3.Location = New System.Drawing.Point(521, 254)
        Me._cmdKontrola_3.Name = "_cmdKontrola_3"
        Me._cmdKontrola_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdKontrola_3.Size = New System.Drawing.Size(90, 28)
        Me._cmdKontrola_3.TabIndex = 6
        Me._cmdKontrola_3.Text = "Odstranit..."
        '
        '_cmdKontrola_2
        '
        Me._cmdKontrola_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._cmdKontrola_2.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdKontrola_2.Appearance.Options.UseForeColor = True
        Me._cmdKontrola_2.Appearance.Options.UseTextOptions = True
        Me._cmdKontrola_2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me._cmdKontrola_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdKontrola_2.Image = My.Resources.Resources.tisk16x16
        Me._cmdKontrola_2.Location = New System.Drawing.Point(425, 254)
        Me._cmdKontrola_2.Name = "_cmdKontrola_2"
        Me._cmdKontrola_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdKontrola_2.Size = New System.Drawing.Size(90, 28)
        Me._cmdKontrola_2.TabIndex = 5
        Me._cmdKontrola_2.Text = "Tisk..."
        '
        '_cmdKontrola_1
        '
        Me._cmdKontrola_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._cmdKontrola_1.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdKontrola_1.Appearance.Options.UseForeColor = True
        Me._cmdKontrola_1.Appearance.Options.UseTextOptions = True
        Me._cmdKontrola_1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me._cmdKontrola_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdKontrola_1.Image = My.Resources.Resources.open16x16
        Me._cmdKontrola_1.Location = New System.Drawing.Point(329, 254)
        Me._cmdKontrola_1.Name = "_cmdKontrola_1"
        Me._cmdKontrola_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdKontrola_1.Size = New System.Drawing.Size(90, 28)
        Me._cmdKontrola_1.TabIndex = 4
        Me._cmdKontrola_1.Text = "Otevřít..."
        '
        '_cmdKontrola_0
        '
        Me._cmdKontrola_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._cmdKontrola_0.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdKontrola_0.Appearance.Options.UseForeColor = True
        Me._cmdKontrola_0.Appearance.Options.UseTextOptions = True
        Me._cmdKontrola_0.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me._cmdKontrola_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdKontrola_0.Image = CType(resources.GetObject("_cmdKontrola_0.Image"), System.Drawing.Image)
        Me._cmdKontrola_0.Location = New System.Drawing.Point(137, 254)
        Me._cmdKontrola_0.Name = "_cmdKontrola_0"
        Me._cmdKontrola_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdKontrola_0.Size = New System.Drawing.Size(90, 28)
        Me._cmdKontrola_0.TabIndex = 2
        Me._cmdKontrola_0.Text = "Nový..."
        '
        'tabKontakty
        '
        Me.tabKontakty.Appearance.PageClient.BackColor = System.Drawing.Color.Transparent
        Me.tabKontakty.Appearance.PageClient.Options.UseBackColor = True
        Me.tabKontakty.Controls.Add(Me.grdKontakty)
        Me.tabKontakty.Controls.Add(Me._cmdKontakt_0)
        Me.tabKontakty.Controls.Add(Me._cmdKontakt_1)
        Me.tabKontakty.Controls.Add(Me._cmdKontakt_2)
        Me.tabKontakty.Name = "tabKontakty"
        Me.tabKontakty.Size = New System.Drawing.Size(616, 285)
        Me.tabKontakty.Text = "Kontakty"
        '
        'grdKontakty
        '
        Me.grdKontakty.Location = New System.Drawing.Point(3, 3)
        Me.grdKontakty.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grdKontakty.MainView = Me.grdKontaktyView
        Me.grdKontakty.Name = "grdKontakty"
        Me.grdKontakty.Size = New System.Drawing.Size(608, 245)
        Me.grdKontakty.TabIndex = 0
        Me.grdKontakty.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdKontaktyView})
        '
        'grdKontaktyView
        '
        Me.grdKontaktyView.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grdKontaktyView.GridControl = Me.grdKontakty
        Me.grdKontaktyView.Name = "grdKontaktyView"
        Me.grdKontaktyView.OptionsBehavior.Editable = False
        Me.grdKontaktyView.OptionsBehavior.ReadOnly = True
        Me.grdKontaktyView.OptionsCustomization.AllowGroup = False
        Me.grdKontaktyView.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdKontaktyView.OptionsSelection.MultiSelect = True
        Me.grdKontaktyView.OptionsView.ShowGroupPanel = False
        Me.grdKontaktyView.RowHeight = 22
        '
        '_cmdKontakt_0
        '
        Me._cmdKontakt_0.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdKontakt_0.Appearance.Options.UseForeColor = True
        Me._cmdKontakt_0.Appearance.Options.UseTextOptions = True
        Me._cmdKontakt_0.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me._cmdKontakt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdKontakt_0.Image = CType(resources.GetObject("_cmdKontakt_0.Image"), System.Drawing.Image)
        Me._cmdKontakt_0.Location = New System.Drawing.Point(329, 254)
        Me._cmdKontakt_0.Name = "_cmdKontakt_0"
        Me._cmdKontakt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdKontakt_0.Size = New System.Drawing.Size(90, 28)
        Me._cmdKontakt_0.TabIndex = 1
        Me._cmdKontakt_0.Text = "Nový..."
        '
        '_cmdKontakt_1
        '
        Me._cmdKontakt_1.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdKontakt_1.Appearance.Options.UseForeColor = True
        Me._cmdKontakt_1.Appearance.Options.UseTextOptions = True
        Me._cmdKontakt_1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me._cmdKontakt_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdKontakt_1.Image = My.Resources.Resources.open16x16
        Me._cmdKontakt_1.Location = New System.Drawing.Point(425, 254)
        Me._cmdKontakt_1.Name = "_cmdKontakt_1"
        Me._cmdKontakt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdKontakt_1.Size = New System.Drawing.Size(90, 28)
        Me._cmdKontakt_1.TabIndex = 2
        Me._cmdKontakt_1.Text = "Otevřít..."
        '
        '_cmdKontakt_2
        '
        Me._cmdKontakt_2.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdKontakt_2.Appearance.Options.UseForeColor = True
        Me._cmdKontakt_2.Appearance.Options.UseTextOptions = True
        Me._cmdKontakt_2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me._cmdKontakt_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdKontakt_2.Image = CType(resources.GetObject("_cmdKontakt_2.Image"), System.Drawing.Image)
        Me._cmdKontakt_2.Location = New System.Drawing.Point(521, 254)
        Me._cmdKontakt_2.Name = "_cmdKontakt_2"
        Me._cmdKontakt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdKontakt_2.Size = New System.Drawing.Size(90, 28)
        Me._cmdKontakt_2.TabIndex = 3
        Me._cmdKontakt_2.Text = "Odstranit..."
        '
        'tabObedy
        '
        Me.tabObedy.Appearance.PageClient.BackColor = System.Drawing.Color.Transparent
        Me.tabObedy.Appearance.PageClient.Options.UseBackColor = True
        Me.tabObedy.Controls.Add(Me.Frame8)
        Me.tabObedy.Controls.Add(Me.Frame5)
        Me.tabObedy.Controls.Add(Me.fraObed)
        Me.tabObedy.Controls.Add(Me.fraCeny)
        Me.tabObedy.Controls.Add(Me.fraTrasa)
        Me.tabObedy.Name = "tabObedy"
        Me.tabObedy.Size = New System.Drawing.Size(616, 285)
        Me.tabObedy.Text = "Obědy"
        '
        'Frame8
        '
        Me.Frame8.Controls.Add(Me.dbcDonor)
        Me.Frame8.Controls.Add(Me.cmdDonor)
        Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame8.Location = New System.Drawing.Point(3, 211)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(608, 52)
        Me.Frame8.TabIndex = 4
        Me.Frame8.TabStop = False
        Me.Frame8.Text = "Příspěvek  na obědy od organizace"
        '
        'dbcDonor
        '
        Me.dbcDonor.Location = New System.Drawing.Point(12, 21)
        Me.dbcDonor.Name = "dbcDonor"
        Me.dbcDonor.Size = New System.Drawing.Size(145, 23)
        Me.dbcDonor.TabIndex = 1
        '
        'cmdDonor
        '
        Me.cmdDonor.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDonor.Appearance.Options.UseForeColor = True
        Me.cmdDonor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDonor.Location = New System.Drawing.Point(492, 17)
        Me.cmdDonor.Name = "cmdDonor"
        Me.cmdDonor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDonor.Size = New System.Drawing.Size(103, 25)
        Me.cmdDonor.TabIndex = 0
        Me.cmdDonor.Text = "Přispěvovatelé..."
        '
        'Frame5
        '
        Me.Frame5.Controls.Add(Me.cmbTrasaNe2)
        Me.Frame5.Controls.Add(Me.Label28)
        Me.Frame5.Controls.Add(Me.cmbTypObedaNe)
        Me.Frame5.Controls.Add(Me.Label22)
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(309, 64)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(302, 83)
        Me.Frame5.TabIndex = 2
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "O víkendu a svátcích"
        '
        'cmbTrasaNe2
        '
        Me.cmbTrasaNe2.Location = New System.Drawing.Point(109, 20)
        Me.cmbTrasaNe2.Name = "cmbTrasaNe2"
        Me.cmbTrasaNe2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbTrasaNe2.Properties.Appearance.Options.UseFont = True
        Me.cmbTrasaNe2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTrasaNe2.Size = New System.Drawing.Size(180, 22)
        Me.cmbTrasaNe2.TabIndex = 1
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(12, 51)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(64, 15)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "Typ oběda:"
        '
        'cmbTypObedaNe
        '
        Me.cmbTypObedaNe.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTypObedaNe.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTypObedaNe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTypObedaNe.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTypObedaNe.Location = New System.Drawing.Point(109, 48)
        Me.cmbTypObedaNe.Name = "cmbTypObedaNe"
        Me.cmbTypObedaNe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTypObedaNe.Size = New System.Drawing.Size(180, 23)
        Me.cmbTypObedaNe.TabIndex = 3
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(12, 24)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 15)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Trasa rozvozu:"
        '
        'fraObed
        '
        Me.fraObed.Controls.Add(Me.cmbUkon)
        Me.fraObed.Controls.Add(Me.cmdPrihlasit)
        Me.fraObed.Controls.Add(Me.upDownMesic)
        Me.fraObed.Controls.Add(Me.upDownRok)
        Me.fraObed.Controls.Add(Me.lblUkon)
        Me.fraObed.Controls.Add(Me.lblRok)
        Me.fraObed.Controls.Add(Me.lblMesic)
        Me.fraObed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraObed.Location = New System.Drawing.Point(3, 3)
        Me.fraObed.Name = "fraObed"
        Me.fraObed.Padding = New System.Windows.Forms.Padding(0)
        Me.fraObed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraObed.Size = New System.Drawing.Size(608, 55)
        Me.fraObed.TabIndex = 0
        Me.fraObed.TabStop = False
        Me.fraObed.Text = "Přihlášení / odhlášení"
        '
        'cmbUkon
        '
        Me.cmbUkon.BackColor = System.Drawing.SystemColors.Window
        Me.cmbUkon.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbUkon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUkon.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbUkon.Location = New System.Drawing.Point(231, 21)
        Me.cmbUkon.Name = "cmbUkon"
        Me.cmbUkon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbUkon.Size = New System.Drawing.Size(278, 23)
        Me.cmbUkon.TabIndex = 5
        '
        'cmdPrihlasit
        '
        Me.cmdPrihlasit.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrihlasit.Appearance.Options.UseForeColor = True
        Me.cmdPrihlasit.Appearance.Options.UseTextOptions = True
        Me.cmdPrihlasit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdPrihlasit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPrihlasit.Image = My.Resources.Resources.kalendar16x16
        Me.cmdPrihlasit.Location = New System.Drawing.Point(515, 17)
        Me.cmdPrihlasit.Name = "cmdPrihlasit"
        Me.cmdPrihlasit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPrihlasit.Size = New System.Drawing.Size(80, 28)
        Me.cmdPrihlasit.TabIndex = 6
        Me.cmdPrihlasit.Text = "Přihlásit..."
        '
        'upDownMesic
        '
        Me.upDownMesic.Location = New System.Drawing.Point(52, 21)
        Me.upDownMesic.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.upDownMesic.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.upDownMesic.Name = "upDownMesic"
        Me.upDownMesic.Size = New System.Drawing.Size(36, 23)
        Me.upDownMesic.TabIndex = 1
        Me.upDownMesic.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.upDownMesic.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'upDownRok
        '
        Me.upDownRok.Location = New System.Drawing.Point(132, 21)
        Me.upDownRok.Maximum = New Decimal(New Integer() {2050, 0, 0, 0})
        Me.upDownRok.Minimum = New Decimal(New Integer() {1980, 0, 0, 0})
        Me.upDownRok.Name = "upDownRok"
        Me.upDownRok.Size = New System.Drawing.Size(52, 23)
        Me.upDownRok.TabIndex = 3
        Me.upDownRok.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.upDownRok.Value = New Decimal(New Integer() {1980, 0, 0, 0})
        '
        'lblUkon
        '
        Me.lblUkon.AutoSize = True
        Me.lblUkon.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblUkon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUkon.Location = New System.Drawing.Point(190, 24)
        Me.lblUkon.Name = "lblUkon"
        Me.lblUkon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUkon.Size = New System.Drawing.Size(38, 15)
        Me.lblUkon.TabIndex = 4
        Me.lblUkon.Text = "Úkon:"
        Me.lblUkon.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRok
        '
        Me.lblRok.AutoSize = True
        Me.lblRok.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRok.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRok.Location = New System.Drawing.Point(97, 24)
        Me.lblRok.Name = "lblRok"
        Me.lblRok.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRok.Size = New System.Drawing.Size(30, 15)
        Me.lblRok.TabIndex = 2
        Me.lblRok.Text = "Rok:"
        Me.lblRok.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMesic
        '
        Me.lblMesic.AutoSize = True
        Me.lblMesic.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMesic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMesic.Location = New System.Drawing.Point(9, 24)
        Me.lblMesic.Name = "lblMesic"
        Me.lblMesic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMesic.Size = New System.Drawing.Size(41, 15)
        Me.lblMesic.TabIndex = 0
        Me.lblMesic.Text = "Měsíc:"
        Me.lblMesic.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'fraCeny
        '
        Me.fraCeny.Controls.Add(Me.txtCenaObedaVS)
        Me.fraCeny.Controls.Add(Me.txtCenaObedaNe)
        Me.fraCeny.Controls.Add(Me.Image2)
        Me.fraCeny.Controls.Add(Me.lblTip)
        Me.fraCeny.Controls.Add(Me.Label31)
        Me.fraCeny.Controls.Add(Me.Label29)
        Me.fraCeny.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraCeny.Location = New System.Drawing.Point(3, 153)
        Me.fraCeny.Name = "fraCeny"
        Me.fraCeny.Padding = New System.Windows.Forms.Padding(0)
        Me.fraCeny.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCeny.Size = New System.Drawing.Size(608, 52)
        Me.fraCeny.TabIndex = 3
        Me.fraCeny.TabStop = False
        Me.fraCeny.Text = "Cena oběda"
        '
        'txtCenaObedaVS
        '
        Me.txtCenaObedaVS.AcceptsReturn = True
        Me.txtCenaObedaVS.BackColor = System.Drawing.SystemColors.Window
        Me.txtCenaObedaVS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCenaObedaVS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "cenaobedavs", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "C2"))
        Me.txtCenaObedaVS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCenaObedaVS.Location = New System.Drawing.Point(97, 21)
        Me.txtCenaObedaVS.Name = "txtCenaObedaVS"
        Me.txtCenaObedaVS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCenaObedaVS.Size = New System.Drawing.Size(60, 23)
        Me.txtCenaObedaVS.TabIndex = 1
        Me.txtCenaObedaVS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCenaObedaNe
        '
        Me.txtCenaObedaNe.AcceptsReturn = True
        Me.txtCenaObedaNe.BackColor = System.Drawing.SystemColors.Window
        Me.txtCenaObedaNe.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCenaObedaNe.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "cenaobedane", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "C2"))
        Me.txtCenaObedaNe.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCenaObedaNe.Location = New System.Drawing.Point(228, 21)
        Me.txtCenaObedaNe.Name = "txtCenaObedaNe"
        Me.txtCenaObedaNe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCenaObedaNe.Size = New System.Drawing.Size(58, 23)
        Me.txtCenaObedaNe.TabIndex = 3
        Me.txtCenaObedaNe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Image2
        '
        Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image2.Image = My.Resources.Resources.tip24x24
        Me.Image2.Location = New System.Drawing.Point(300, 17)
        Me.Image2.Name = "Image2"
        Me.Image2.Size = New System.Drawing.Size(24, 24)
        Me.Image2.TabIndex = 80
        Me.Image2.TabStop = False
        '
        'lblTip
        '
        Me.lblTip.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTip.Font = New System.Drawing.Font("Segoe UI", 7.0!)
        Me.lblTip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTip.Location = New System.Drawing.Point(330, 9)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTip.Size = New System.Drawing.Size(278, 40)
        Me.lblTip.TabIndex = 4
        Me.lblTip.Text = "Necháte-li některou z těchto částek nastavenou na nulu, program doplní cenu z Nast" &
    "avení. Ujistěte se ale, že v nastavení je standardní cena uvedena správně."
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(3, 24)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(82, 15)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Ve všední dny:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(163, 24)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(64, 15)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "O víkendu:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'fraTrasa
        '
        Me.fraTrasa.Controls.Add(Me.cmbTrasaVs2)
        Me.fraTrasa.Controls.Add(Me.cmbTypObeda)
        Me.fraTrasa.Controls.Add(Me.Label27)
        Me.fraTrasa.Controls.Add(Me.Label18)
        Me.fraTrasa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraTrasa.Location = New System.Drawing.Point(3, 64)
        Me.fraTrasa.Name = "fraTrasa"
        Me.fraTrasa.Padding = New System.Windows.Forms.Padding(0)
        Me.fraTrasa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTrasa.Size = New System.Drawing.Size(289, 83)
        Me.fraTrasa.TabIndex = 1
        Me.fraTrasa.TabStop = False
        Me.fraTrasa.Text = "Ve všední dny"
        '
        'cmbTrasaVs2
        '
        Me.cmbTrasaVs2.Location = New System.Drawing.Point(114, 21)
        Me.cmbTrasaVs2.Name = "cmbTrasaVs2"
        Me.cmbTrasaVs2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbTrasaVs2.Properties.Appearance.Options.UseFont = True
        Me.cmbTrasaVs2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTrasaVs2.Size = New System.Drawing.Size(166, 22)
        Me.cmbTrasaVs2.TabIndex = 1
        '
        'cmbTypObeda
        '
        Me.cmbTypObeda.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTypObeda.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTypObeda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTypObeda.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTypObeda.Location = New System.Drawing.Point(114, 48)
        Me.cmbTypObeda.Name = "cmbTypObeda"
        Me.cmbTypObeda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTypObeda.Size = New System.Drawing.Size(166, 23)
        Me.cmbTypObeda.TabIndex = 3
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(9, 51)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(64, 15)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "Typ oběda:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(9, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 15)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Trasa rozvozu:"
        '
        'tabSmlouvy
        '
        Me.tabSmlouvy.Appearance.PageClient.BackColor = System.Drawing.Color.Transparent
        Me.tabSmlouvy.Appearance.PageClient.Options.UseBackColor = True
        Me.tabSmlouvy.Controls.Add(Me.grdSmlovy)
        Me.tabSmlouvy.Controls.Add(Me.chkMPSV)
        Me.tabSmlouvy.Controls.Add(Me.Label5)
        Me.tabSmlouvy.Controls.Add(Me.lnkUkoncitVztah)
        Me.tabSmlouvy.Controls.Add(Me.lblDonator)
        Me.tabSmlouvy.Controls.Add(Me.Label17)
        Me.tabSmlouvy.Controls.Add(Me.lblDatumSmlouvy)
        Me.tabSmlouvy.Controls.Add(Me.cmdOtevritSmlouvu)
        Me.tabSmlouvy.Controls.Add(Me.cmdOdstranitSmlouvu)
        Me.tabSmlouvy.Controls.Add(Me.cmdNovaSmlouva)
        Me.tabSmlouvy.Controls.Add(Me.cmdTiskSmlouvy)
        Me.tabSmlouvy.Controls.Add(Me.cmbRSablona)
        Me.tabSmlouvy.Controls.Add(Me.txtDSmlouvy)
        Me.tabSmlouvy.Controls.Add(Me.txtCDodatku)
        Me.tabSmlouvy.Controls.Add(Me.cmbDonator)
        Me.tabSmlouvy.Name = "tabSmlouvy"
        Me.tabSmlouvy.Size = New System.Drawing.Size(616, 285)
        Me.tabSmlouvy.Text = "Smlouvy"
        '
        'grdSmlovy
        '
        Me.grdSmlovy.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdSmlovy.Location = New System.Drawing.Point(3, 41)
        Me.grdSmlovy.MainView = Me.grdSmlouvyView
        Me.grdSmlovy.Name = "grdSmlovy"
        Me.grdSmlovy.Size = New System.Drawing.Size(510, 200)
        Me.grdSmlovy.TabIndex = 5
        Me.grdSmlovy.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdSmlouvyView})
        '
        'grdSmlouvyView
        '
        Me.grdSmlouvyView.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grdSmlouvyView.GridControl = Me.grdSmlovy
        Me.grdSmlouvyView.Name = "grdSmlouvyView"
        Me.grdSmlouvyView.OptionsBehavior.Editable = False
        Me.grdSmlouvyView.OptionsBehavior.ReadOnly = True
        Me.grdSmlouvyView.OptionsCustomization.AllowGroup = False
        Me.grdSmlouvyView.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdSmlouvyView.OptionsSelection.MultiSelect = True
        Me.grdSmlouvyView.OptionsView.ShowGroupPanel = False
        Me.grdSmlouvyView.RowHeight = 22
        '
        'chkMPSV
        '
        Me.chkMPSV.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsKlient, "EXPORT_MPSV", True))
        Me.chkMPSV.Location = New System.Drawing.Point(519, 16)
        Me.chkMPSV.Name = "chkMPSV"
        Me.chkMPSV.Properties.Caption = "export MPSV"
        Me.chkMPSV.Size = New System.Drawing.Size(90, 19)
        Me.chkMPSV.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(5, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 15)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Šablona:"
        '
        'lnkUkoncitVztah
        '
        Me.lnkUkoncitVztah.AutoSize = True
        Me.lnkUkoncitVztah.Location = New System.Drawing.Point(469, 260)
        Me.lnkUkoncitVztah.Name = "lnkUkoncitVztah"
        Me.lnkUkoncitVztah.Size = New System.Drawing.Size(124, 15)
        Me.lnkUkoncitVztah.TabIndex = 14
        Me.lnkUkoncitVztah.TabStop = True
        Me.lnkUkoncitVztah.Text = "Ukončit smluvní vztah"
        '
        'lblDonator
        '
        Me.lblDonator.AutoSize = True
        Me.lblDonator.Location = New System.Drawing.Point(230, 17)
        Me.lblDonator.Name = "lblDonator"
        Me.lblDonator.Size = New System.Drawing.Size(75, 15)
        Me.lblDonator.TabIndex = 2
        Me.lblDonator.Text = "Obecní úřad:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(256, 260)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(156, 15)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "Číslo následujícího dodatku:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmdOtevritSmlouvu
        '
        Me.cmdOtevritSmlouvu.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOtevritSmlouvu.Appearance.Options.UseForeColor = True
        Me.cmdOtevritSmlouvu.Appearance.Options.UseTextOptions = True
        Me.cmdOtevritSmlouvu.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdOtevritSmlouvu.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOtevritSmlouvu.Image = My.Resources.Resources.open16x16
        Me.cmdOtevritSmlouvu.Location = New System.Drawing.Point(519, 74)
        Me.cmdOtevritSmlouvu.Name = "cmdOtevritSmlouvu"
        Me.cmdOtevritSmlouvu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOtevritSmlouvu.Size = New System.Drawing.Size(90, 28)
        Me.cmdOtevritSmlouvu.TabIndex = 7
        Me.cmdOtevritSmlouvu.Text = "Otevřít..."
        '
        'cmdOdstranitSmlouvu
        '
        Me.cmdOdstranitSmlouvu.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOdstranitSmlouvu.Appearance.Options.UseForeColor = True
        Me.cmdOdstranitSmlouvu.Appearance.Options.UseTextOptions = True
        Me.cmdOdstranitSmlouvu.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdOdstranitSmlouvu.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOdstranitSmlouvu.Image = CType(resources.GetObject("cmdOdstranitSmlouvu.Image"), System.Drawing.Image)
        Me.cmdOdstranitSmlouvu.Location = New System.Drawing.Point(519, 140)
        Me.cmdOdstranitSmlouvu.Name = "cmdOdstranitSmlouvu"
        Me.cmdOdstranitSmlouvu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOdstranitSmlouvu.Size = New System.Drawing.Size(90, 28)
        Me.cmdOdstranitSmlouvu.TabIndex = 9
        Me.cmdOdstranitSmlouvu.Text = "Odstranit..."
        '
        'cmdNovaSmlouva
        '
        Me.cmdNovaSmlouva.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNovaSmlouva.Appearance.Options.UseForeColor = True
        Me.cmdNovaSmlouva.Appearance.Options.UseTextOptions = True
        Me.cmdNovaSmlouva.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdNovaSmlouva.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNovaSmlouva.Image = CType(resources.GetObject("cmdNovaSmlouva.Image"), System.Drawing.Image)
        Me.cmdNovaSmlouva.Location = New System.Drawing.Point(519, 41)
        Me.cmdNovaSmlouva.Name = "cmdNovaSmlouva"
        Me.cmdNovaSmlouva.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNovaSmlouva.Size = New System.Drawing.Size(90, 28)
        Me.cmdNovaSmlouva.TabIndex = 6
        Me.cmdNovaSmlouva.Text = "Nová..."
        '
        'cmdTiskSmlouvy
        '
        Me.cmdTiskSmlouvy.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTiskSmlouvy.Appearance.Options.UseForeColor = True
        Me.cmdTiskSmlouvy.Appearance.Options.UseTextOptions = True
        Me.cmdTiskSmlouvy.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdTiskSmlouvy.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTiskSmlouvy.Image = My.Resources.Resources.tisk16x16
        Me.cmdTiskSmlouvy.Location = New System.Drawing.Point(519, 107)
        Me.cmdTiskSmlouvy.Name = "cmdTiskSmlouvy"
        Me.cmdTiskSmlouvy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTiskSmlouvy.Size = New System.Drawing.Size(90, 28)
        Me.cmdTiskSmlouvy.TabIndex = 8
        Me.cmdTiskSmlouvy.Text = "Tisk"
        '
        'cmbRSablona
        '
        Me.cmbRSablona.BackColor = System.Drawing.SystemColors.Window
        Me.cmbRSablona.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbRSablona.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRSablona.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbRSablona.Location = New System.Drawing.Point(72, 14)
        Me.cmbRSablona.Name = "cmbRSablona"
        Me.cmbRSablona.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbRSablona.Size = New System.Drawing.Size(148, 23)
        Me.cmbRSablona.TabIndex = 1
        '
        'txtDSmlouvy
        '
        Me.txtDSmlouvy.AcceptsReturn = True
        Me.txtDSmlouvy.BackColor = System.Drawing.SystemColors.Window
        Me.txtDSmlouvy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDSmlouvy.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "dsmlouvy", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "d"))
        Me.txtDSmlouvy.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDSmlouvy.Location = New System.Drawing.Point(176, 257)
        Me.txtDSmlouvy.Name = "txtDSmlouvy"
        Me.txtDSmlouvy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDSmlouvy.Size = New System.Drawing.Size(74, 23)
        Me.txtDSmlouvy.TabIndex = 11
        '
        'txtCDodatku
        '
        Me.txtCDodatku.AcceptsReturn = True
        Me.txtCDodatku.BackColor = System.Drawing.SystemColors.Window
        Me.txtCDodatku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCDodatku.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "cdodatku", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "N0"))
        Me.txtCDodatku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCDodatku.Location = New System.Drawing.Point(434, 257)
        Me.txtCDodatku.Name = "txtCDodatku"
        Me.txtCDodatku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCDodatku.Size = New System.Drawing.Size(22, 23)
        Me.txtCDodatku.TabIndex = 13
        '
        'cmbDonator
        '
        Me.cmbDonator.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDonator.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDonator.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDonator.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDonator.Location = New System.Drawing.Point(305, 14)
        Me.cmbDonator.Name = "cmbDonator"
        Me.cmbDonator.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDonator.Size = New System.Drawing.Size(190, 23)
        Me.cmbDonator.TabIndex = 3
        '
        'tabGrafy
        '
        Me.tabGrafy.Controls.Add(Me.cmbGraf)
        Me.tabGrafy.Controls.Add(Me.cmbGrafMesice)
        Me.tabGrafy.Controls.Add(Me.chrMain)
        Me.tabGrafy.Name = "tabGrafy"
        Me.tabGrafy.Padding = New System.Windows.Forms.Padding(3)
        Me.tabGrafy.Size = New System.Drawing.Size(616, 285)
        Me.tabGrafy.Text = "Grafy"
        '
        'cmbGraf
        '
        Me.cmbGraf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbGraf.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGraf.FormattingEnabled = True
        Me.cmbGraf.Location = New System.Drawing.Point(448, 3)
        Me.cmbGraf.Name = "cmbGraf"
        Me.cmbGraf.Size = New System.Drawing.Size(160, 23)
        Me.cmbGraf.TabIndex = 1
        '
        'cmbGrafMesice
        '
        Me.cmbGrafMesice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbGrafMesice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGrafMesice.FormattingEnabled = True
        Me.cmbGrafMesice.Location = New System.Drawing.Point(282, 3)
        Me.cmbGrafMesice.Name = "cmbGrafMesice"
        Me.cmbGrafMesice.Size = New System.Drawing.Size(160, 23)
        Me.cmbGrafMesice.TabIndex = 0
        '
        'chrMain
        '
        Me.chrMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chrMain.Location = New System.Drawing.Point(0, 30)
        Me.chrMain.Name = "chrMain"
        Me.chrMain.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        SideBySideBarSeriesLabel4.LineVisible = True
        Me.chrMain.SeriesTemplate.Label = SideBySideBarSeriesLabel4
        Me.chrMain.Size = New System.Drawing.Size(617, 258)
        Me.chrMain.TabIndex = 2
        '
        'tabStandardy
        '
        Me.tabStandardy.Appearance.PageClient.BackColor = System.Drawing.Color.Transparent
        Me.tabStandardy.Appearance.PageClient.Options.UseBackColor = True
        Me.tabStandardy.Controls.Add(Me.grdIPP)
        Me.tabStandardy.Controls.Add(Me.btnKopirovatPlan)
        Me.tabStandardy.Controls.Add(Me.cmbKlicovy)
        Me.tabStandardy.Controls.Add(Me.btnTiskIPP)
        Me.tabStandardy.Controls.Add(Me.linkLabelCasto)
        Me.tabStandardy.Controls.Add(Me.btnOdstraninPlan)
        Me.tabStandardy.Controls.Add(Me.btnTiskIPPOffice)
        Me.tabStandardy.Controls.Add(Me.btnNovyPlan)
        Me.tabStandardy.Controls.Add(Me.linkLabelUpravitSeznamCilu)
        Me.tabStandardy.Controls.Add(Me.Label21)
        Me.tabStandardy.Controls.Add(Me.lblOscil)
        Me.tabStandardy.Controls.Add(Me.txtOsCil)
        Me.tabStandardy.Name = "tabStandardy"
        Me.tabStandardy.Size = New System.Drawing.Size(616, 285)
        Me.tabStandardy.Text = "IPP"
        '
        'grdIPP
        '
        Me.grdIPP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdIPP.Location = New System.Drawing.Point(21, 128)
        Me.grdIPP.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grdIPP.MainView = Me.grdIPPView
        Me.grdIPP.Name = "grdIPP"
        Me.grdIPP.Size = New System.Drawing.Size(430, 154)
        Me.grdIPP.TabIndex = 6
        Me.grdIPP.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdIPPView})
        '
        'grdIPPView
        '
        Me.grdIPPView.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grdIPPView.GridControl = Me.grdIPP
        Me.grdIPPView.Name = "grdIPPView"
        Me.grdIPPView.OptionsBehavior.Editable = False
        Me.grdIPPView.OptionsBehavior.ReadOnly = True
        Me.grdIPPView.OptionsCustomization.AllowGroup = False
        Me.grdIPPView.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdIPPView.OptionsSelection.MultiSelect = True
        Me.grdIPPView.OptionsView.ShowGroupPanel = False
        Me.grdIPPView.RowHeight = 22
        '
        'btnKopirovatPlan
        '
        Me.btnKopirovatPlan.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnKopirovatPlan.Appearance.Options.UseForeColor = True
        Me.btnKopirovatPlan.Appearance.Options.UseTextOptions = True
        Me.btnKopirovatPlan.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnKopirovatPlan.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnKopirovatPlan.Image = My.Resources.Resources.copy16x16
        Me.btnKopirovatPlan.Location = New System.Drawing.Point(457, 160)
        Me.btnKopirovatPlan.Name = "btnKopirovatPlan"
        Me.btnKopirovatPlan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnKopirovatPlan.Size = New System.Drawing.Size(139, 28)
        Me.btnKopirovatPlan.TabIndex = 8
        Me.btnKopirovatPlan.Text = "Kopírovat plán..."
        '
        'cmbKlicovy
        '
        Me.cmbKlicovy.EditValue = ""
        Me.cmbKlicovy.Location = New System.Drawing.Point(144, 11)
        Me.cmbKlicovy.Name = "cmbKlicovy"
        Me.cmbKlicovy.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKlicovy.Properties.Appearance.Options.UseFont = True
        Me.cmbKlicovy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbKlicovy.Properties.NullText = ""
        Me.cmbKlicovy.Properties.View = Me.GridView1
        Me.cmbKlicovy.Size = New System.Drawing.Size(292, 22)
        Me.cmbKlicovy.TabIndex = 1
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'btnTiskIPP
        '
        Me.btnTiskIPP.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnTiskIPP.Appearance.Options.UseForeColor = True
        Me.btnTiskIPP.Appearance.Options.UseTextOptions = True
        Me.btnTiskIPP.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnTiskIPP.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnTiskIPP.Image = My.Resources.Resources.tisk16x16
        Me.btnTiskIPP.Location = New System.Drawing.Point(457, 223)
        Me.btnTiskIPP.Name = "btnTiskIPP"
        Me.btnTiskIPP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnTiskIPP.Size = New System.Drawing.Size(139, 28)
        Me.btnTiskIPP.TabIndex = 10
        Me.btnTiskIPP.Text = "Tisk..."
        '
        'linkLabelCasto
        '
        Me.linkLabelCasto.AutoSize = True
        Me.linkLabelCasto.Location = New System.Drawing.Point(141, 41)
        Me.linkLabelCasto.Name = "linkLabelCasto"
        Me.linkLabelCasto.Size = New System.Drawing.Size(181, 15)
        Me.linkLabelCasto.TabIndex = 3
        Me.linkLabelCasto.TabStop = True
        Me.linkLabelCasto.Text = "Vybrat z často používaných cílů..."
        '
        'btnOdstraninPlan
        '
        Me.btnOdstraninPlan.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnOdstraninPlan.Appearance.Options.UseForeColor = True
        Me.btnOdstraninPlan.Appearance.Options.UseTextOptions = True
        Me.btnOdstraninPlan.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnOdstraninPlan.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnOdstraninPlan.Image = CType(resources.GetObject("btnOdstraninPlan.Image"), System.Drawing.Image)
        Me.btnOdstraninPlan.Location = New System.Drawing.Point(457, 254)
        Me.btnOdstraninPlan.Name = "btnOdstraninPlan"
        Me.btnOdstraninPlan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnOdstraninPlan.Size = New System.Drawing.Size(139, 28)
        Me.btnOdstraninPlan.TabIndex = 11
        Me.btnOdstraninPlan.Text = "Odstranit plán..."
        '
        'btnTiskIPPOffice
        '
        Me.btnTiskIPPOffice.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnTiskIPPOffice.Appearance.Options.UseForeColor = True
        Me.btnTiskIPPOffice.Appearance.Options.UseTextOptions = True
        Me.btnTiskIPPOffice.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnTiskIPPOffice.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnTiskIPPOffice.Image = My.Resources.Resources.tisk16x16
        Me.btnTiskIPPOffice.Location = New System.Drawing.Point(457, 191)
        Me.btnTiskIPPOffice.Name = "btnTiskIPPOffice"
        Me.btnTiskIPPOffice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnTiskIPPOffice.Size = New System.Drawing.Size(139, 28)
        Me.btnTiskIPPOffice.TabIndex = 9
        Me.btnTiskIPPOffice.Text = "Tisk (Office) ..."
        '
        'btnNovyPlan
        '
        Me.btnNovyPlan.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNovyPlan.Appearance.Options.UseForeColor = True
        Me.btnNovyPlan.Appearance.Options.UseTextOptions = True
        Me.btnNovyPlan.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnNovyPlan.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnNovyPlan.Image = CType(resources.GetObject("btnNovyPlan.Image"), System.Drawing.Image)
        Me.btnNovyPlan.Location = New System.Drawing.Point(457, 128)
        Me.btnNovyPlan.Name = "btnNovyPlan"
        Me.btnNovyPlan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnNovyPlan.Size = New System.Drawing.Size(139, 28)
        Me.btnNovyPlan.TabIndex = 7
        Me.btnNovyPlan.Text = "Sestavit nový plán..."
        '
        'linkLabelUpravitSeznamCilu
        '
        Me.linkLabelUpravitSeznamCilu.AutoSize = True
        Me.linkLabelUpravitSeznamCilu.Location = New System.Drawing.Point(367, 41)
        Me.linkLabelUpravitSeznamCilu.Name = "linkLabelUpravitSeznamCilu"
        Me.linkLabelUpravitSeznamCilu.Size = New System.Drawing.Size(211, 15)
        Me.linkLabelUpravitSeznamCilu.TabIndex = 4
        Me.linkLabelUpravitSeznamCilu.TabStop = True
        Me.linkLabelUpravitSeznamCilu.Text = "Upravit seznam často používaných cílů"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(18, 14)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(103, 15)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Klíčový pracovník:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblOscil
        '
        Me.lblOscil.AutoSize = True
        Me.lblOscil.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOscil.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOscil.Location = New System.Drawing.Point(18, 41)
        Me.lblOscil.Name = "lblOscil"
        Me.lblOscil.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOscil.Size = New System.Drawing.Size(101, 15)
        Me.lblOscil.TabIndex = 2
        Me.lblOscil.Text = "Osobní cíl klienta:"
        Me.lblOscil.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtOsCil
        '
        Me.txtOsCil.AcceptsReturn = True
        Me.txtOsCil.BackColor = System.Drawing.SystemColors.Window
        Me.txtOsCil.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOsCil.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "oscil", True))
        Me.txtOsCil.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOsCil.Location = New System.Drawing.Point(21, 66)
        Me.txtOsCil.Multiline = True
        Me.txtOsCil.Name = "txtOsCil"
        Me.txtOsCil.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOsCil.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOsCil.Size = New System.Drawing.Size(575, 56)
        Me.txtOsCil.TabIndex = 5
        '
        'tabMapa
        '
        Me.tabMapa.Controls.Add(Me.lnkGoogle)
        Me.tabMapa.Controls.Add(Me.Label12)
        Me.tabMapa.Controls.Add(Me.lblVyska)
        Me.tabMapa.Controls.Add(Me.btnVyska)
        Me.tabMapa.Controls.Add(Me.lnkSeznam)
        Me.tabMapa.Name = "tabMapa"
        Me.tabMapa.Size = New System.Drawing.Size(616, 285)
        Me.tabMapa.Text = "Lokace"
        '
        'lnkGoogle
        '
        Me.lnkGoogle.AutoSize = True
        Me.lnkGoogle.Location = New System.Drawing.Point(10, 106)
        Me.lnkGoogle.Name = "lnkGoogle"
        Me.lnkGoogle.Size = New System.Drawing.Size(223, 15)
        Me.lnkGoogle.TabIndex = 4
        Me.lnkGoogle.TabStop = True
        Me.lnkGoogle.Text = "Najít adresu klienta na maps.google.com"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 25)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(185, 15)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Nadmořská výška bydliště klienta:"
        '
        'lblVyska
        '
        Me.lblVyska.AutoSize = True
        Me.lblVyska.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "NADMORSKA", True))
        Me.lblVyska.Location = New System.Drawing.Point(198, 25)
        Me.lblVyska.Name = "lblVyska"
        Me.lblVyska.Size = New System.Drawing.Size(10, 15)
        Me.lblVyska.TabIndex = 1
        Me.lblVyska.Text = "."
        '
        'btnVyska
        '
        Me.btnVyska.Location = New System.Drawing.Point(385, 17)
        Me.btnVyska.Name = "btnVyska"
        Me.btnVyska.Size = New System.Drawing.Size(216, 28)
        Me.btnVyska.TabIndex = 2
        Me.btnVyska.Text = "Přepočítat nadmořskou výšku..."
        '
        'lnkSeznam
        '
        Me.lnkSeznam.AutoSize = True
        Me.lnkSeznam.Location = New System.Drawing.Point(10, 72)
        Me.lnkSeznam.Name = "lnkSeznam"
        Me.lnkSeznam.Size = New System.Drawing.Size(171, 15)
        Me.lnkSeznam.TabIndex = 3
        Me.lnkSeznam.TabStop = True
        Me.lnkSeznam.Text = "Najít adresu klienta na mapy.cz"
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
        Me.tabDokumenty.Size = New System.Drawing.Size(616, 285)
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
        Me.grdDokumenty.Size = New System.Drawing.Size(450, 273)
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
        Me.btnVlastnostiDokument.Image = My.Resources.Resources.open16x16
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
        Me.tabUdalosti.Size = New System.Drawing.Size(616, 285)
        Me.tabUdalosti.Text = "Události"
        '
        'btnMsgNova
        '
        Me.btnMsgNova.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMsgNova.Appearance.Options.UseTextOptions = True
        Me.btnMsgNova.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnMsgNova.Image = CType(resources.GetObject("btnMsgNova.Image"), System.Drawing.Image)
        Me.btnMsgNova.Location = New System.Drawing.Point(210, 254)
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
        Me.cmbMsgFiltr.Location = New System.Drawing.Point(6, 256)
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
        Me.btnMsgSmazat.Location = New System.Drawing.Point(513, 254)
        Me.btnMsgSmazat.Name = "btnMsgSmazat"
        Me.btnMsgSmazat.Size = New System.Drawing.Size(95, 27)
        Me.btnMsgSmazat.TabIndex = 5
        Me.btnMsgSmazat.Text = "Smazat"
        '
        'btnMsgOtevrit
        '
        Me.btnMsgOtevrit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMsgOtevrit.Appearance.Options.UseTextOptions = True
        Me.btnMsgOtevrit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnMsgOtevrit.Image = My.Resources.Resources.open16x16
        Me.btnMsgOtevrit.Location = New System.Drawing.Point(311, 254)
        Me.btnMsgOtevrit.Name = "btnMsgOtevrit"
        Me.btnMsgOtevrit.Size = New System.Drawing.Size(95, 27)
        Me.btnMsgOtevrit.TabIndex = 3
        Me.btnMsgOtevrit.Text = "Otevřít..."
        '
        'btnMsgUdalosti
        '
        Me.btnMsgUdalosti.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMsgUdalosti.Appearance.Options.UseTextOptions = True
        Me.btnMsgUdalosti.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnMsgUdalosti.Image = My.Resources.Resources.posta16x16
        Me.btnMsgUdalosti.Location = New System.Drawing.Point(412, 254)
        Me.btnMsgUdalosti.Name = "btnMsgUdalosti"
        Me.btnMsgUdalosti.Size = New System.Drawing.Size(95, 27)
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
        Me.grdUdalosti.Size = New System.Drawing.Size(608, 245)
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
        'tabOstatni
        '
        Me.tabOstatni.Appearance.PageClient.BackColor = System.Drawing.Color.Transparent
        Me.tabOstatni.Appearance.PageClient.Options.UseBackColor = True
        Me.tabOstatni.Controls.Add(Me.grdZapujcky)
        Me.tabOstatni.Controls.Add(Me.Label20)
        Me.tabOstatni.Controls.Add(Me.Label16)
        Me.tabOstatni.Controls.Add(Me.Text3)
        Me.tabOstatni.Controls.Add(Me.txtPoznamky)
        Me.tabOstatni.Name = "tabOstatni"
        Me.tabOstatni.Size = New System.Drawing.Size(616, 285)
        Me.tabOstatni.Text = "Ostatní"
        '
        'grdZapujcky
        '
        Me.grdZapujcky.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdZapujcky.Location = New System.Drawing.Point(3, 3)
        Me.grdZapujcky.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grdZapujcky.MainView = Me.grdZapujckyView
        Me.grdZapujcky.Name = "grdZapujcky"
        Me.grdZapujcky.Size = New System.Drawing.Size(608, 124)
        Me.grdZapujcky.TabIndex = 0
        Me.grdZapujcky.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdZapujckyView})
        '
        'grdZapujckyView
        '
        Me.grdZapujckyView.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grdZapujckyView.GridControl = Me.grdZapujcky
        Me.grdZapujckyView.Name = "grdZapujckyView"
        Me.grdZapujckyView.OptionsBehavior.Editable = False
        Me.grdZapujckyView.OptionsBehavior.ReadOnly = True
        Me.grdZapujckyView.OptionsCustomization.AllowGroup = False
        Me.grdZapujckyView.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdZapujckyView.OptionsSelection.MultiSelect = True
        Me.grdZapujckyView.OptionsView.ShowGroupPanel = False
        Me.grdZapujckyView.PaintStyleName = "WindowsXP"
        Me.grdZapujckyView.RowHeight = 22
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(3, 130)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(128, 15)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Poznámka ke klientovi:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(3, 207)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(158, 15)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Poznámka k rozvozové trase:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.SystemColors.Window
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "POZNAMKA2", True))
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.Location = New System.Drawing.Point(6, 223)
        Me.Text3.Multiline = True
        Me.Text3.Name = "Text3"
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text3.Size = New System.Drawing.Size(605, 59)
        Me.Text3.TabIndex = 4
        '
        'txtPoznamky
        '
        Me.txtPoznamky.AcceptsReturn = True
        Me.txtPoznamky.BackColor = System.Drawing.SystemColors.Window
        Me.txtPoznamky.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPoznamky.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsKlient, "poznamka", True))
        Me.txtPoznamky.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPoznamky.Location = New System.Drawing.Point(3, 146)
        Me.txtPoznamky.Multiline = True
        Me.txtPoznamky.Name = "txtPoznamky"
        Me.txtPoznamky.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPoznamky.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPoznamky.Size = New System.Drawing.Size(608, 58)
        Me.txtPoznamky.TabIndex = 2
        '
        'tabZamky
        '
        Me.tabZamky.Controls.Add(Me.btnZamekTisk)
        Me.tabZamky.Controls.Add(Me.btnZamekNovy)
        Me.tabZamky.Controls.Add(Me.btnZamekSmazat)
        Me.tabZamky.Controls.Add(Me.grdZamky)
        Me.tabZamky.Name = "tabZamky"
        Me.tabZamky.Size = New System.Drawing.Size(616, 285)
        Me.tabZamky.Text = "Zámky"
        '
        'btnZamekTisk
        '
        Me.btnZamekTisk.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnZamekTisk.Appearance.Options.UseForeColor = True
        Me.btnZamekTisk.Appearance.Options.UseTextOptions = True
        Me.btnZamekTisk.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnZamekTisk.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnZamekTisk.Image = My.Resources.Resources.tisk16x16
        Me.btnZamekTisk.Location = New System.Drawing.Point(518, 69)
        Me.btnZamekTisk.Name = "btnZamekTisk"
        Me.btnZamekTisk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnZamekTisk.Size = New System.Drawing.Size(95, 27)
        Me.btnZamekTisk.TabIndex = 3
        Me.btnZamekTisk.Text = "Tisk..."
        '
        'btnZamekNovy
        '
        Me.btnZamekNovy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZamekNovy.Appearance.Options.UseTextOptions = True
        Me.btnZamekNovy.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnZamekNovy.Image = My.Resources.Resources.lock_red16x16
        Me.btnZamekNovy.Location = New System.Drawing.Point(518, 3)
        Me.btnZamekNovy.Name = "btnZamekNovy"
        Me.btnZamekNovy.Size = New System.Drawing.Size(95, 27)
        Me.btnZamekNovy.TabIndex = 1
        Me.btnZamekNovy.Text = "Zamknout..."
        '
        'btnZamekSmazat
        '
        Me.btnZamekSmazat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZamekSmazat.Appearance.Options.UseTextOptions = True
        Me.btnZamekSmazat.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnZamekSmazat.Image = My.Resources.Resources.lock_green16x16
        Me.btnZamekSmazat.Location = New System.Drawing.Point(518, 36)
        Me.btnZamekSmazat.Name = "btnZamekSmazat"
        Me.btnZamekSmazat.Size = New System.Drawing.Size(95, 27)
        Me.btnZamekSmazat.TabIndex = 2
        Me.btnZamekSmazat.Text = "Odemknout"
        '
        'grdZamky
        '
        Me.grdZamky.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdZamky.Location = New System.Drawing.Point(4, 3)
        Me.grdZamky.MainView = Me.grdZamkyView
        Me.grdZamky.Name = "grdZamky"
        Me.grdZamky.Size = New System.Drawing.Size(508, 278)
        Me.grdZamky.TabIndex = 0
        Me.grdZamky.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdZamkyView})
        '
        'grdZamkyView
        '
        Me.grdZamkyView.GridControl = Me.grdZamky
        Me.grdZamkyView.Images = Me.ImageCollection
        Me.grdZamkyView.Name = "grdZamkyView"
        Me.grdZamkyView.OptionsBehavior.Editable = False
        Me.grdZamkyView.OptionsBehavior.ReadOnly = True
        Me.grdZamkyView.OptionsSelection.MultiSelect = True
        '
        'tabGDPR
        '
        Me.tabGDPR.Controls.Add(Me.GdprPanel)
        Me.tabGDPR.Name = "tabGDPR"
        Me.tabGDPR.Size = New System.Drawing.Size(616, 285)
        Me.tabGDPR.Text = "GDPR"
        '
        'GdprPanel
        '
        Me.GdprPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GdprPanel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GdprPanel.Location = New System.Drawing.Point(0, 0)
        Me.GdprPanel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GdprPanel.Name = "GdprPanel"
        Me.GdprPanel.Size = New System.Drawing.Size(616, 285)
        Me.GdprPanel.TabIndex = 0
        '
        'conGrafy
        '
        Me.conGrafy.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.conGrafy.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportovatDoPDFToolStripMenuItem, Me.ExportovatDoWorduToolStripMenuItem, Me.ExportovatDoPNGToolStripMenuItem})
        Me.conGrafy.Name = "conGrafy"
        Me.conGrafy.Size = New System.Drawing.Size(205, 82)
        '
        'ExportovatDoPDFToolStripMenuItem
        '
        Me.ExportovatDoPDFToolStripMenuItem.Image = My.Resources.Resources.pdf16x16
        Me.ExportovatDoPDFToolStripMenuItem.Name = "ExportovatDoPDFToolStripMenuItem"
        Me.ExportovatDoPDFToolStripMenuItem.Size = New System.Drawing.Size(204, 26)
        Me.ExportovatDoPDFToolStripMenuItem.Text = "Exportovat do PDF"
        '
        'ExportovatDoWorduToolStripMenuItem
        '
        Me.ExportovatDoWorduToolStripMenuItem.Image = My.Resources.Resources.word16x16
        Me.ExportovatDoWorduToolStripMenuItem.Name = "ExportovatDoWorduToolStripMenuItem"
        Me.ExportovatDoWorduToolStripMenuItem.Size = New System.Drawing.Size(204, 26)
        Me.ExportovatDoWorduToolStripMenuItem.Text = "Exportovat do Wordu"
        '
        'ExportovatDoPNGToolStripMenuItem
        '
        Me.ExportovatDoPNGToolStripMenuItem.Image = My.Resources.Resources.tiff16x16
        Me.ExportovatDoPNGToolStripMenuItem.Name = "ExportovatDoPNGToolStripMenuItem"
        Me.ExportovatDoPNGToolStripMenuItem.Size = New System.Drawing.Size(204, 26)
        Me.ExportovatDoPNGToolStripMenuItem.Text = "Exportovat jako obrázek"
        '
        'conUdalosti
        '
        Me.conUdalosti.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.conUdalosti.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JakoPřečtenéToolStripMenuItem, Me.JakoNepřečtenéToolStripMenuItem, Me.ToolStripSeparator2, Me.DůležitéToolStripMenuItem, Me.NedůležitéToolStripMenuItem, Me.ToolStripSeparator1, Me.KopírovatToolStripMenuItem, Me.ToolStripSeparator3, Me.SmazatToolStripMenuItem})
        Me.conUdalosti.Name = "conOznacit"
        Me.conUdalosti.Size = New System.Drawing.Size(164, 178)
        '
        'JakoPřečtenéToolStripMenuItem
        '
        Me.JakoPřečtenéToolStripMenuItem.Image = My.Resources.Resources.oznacit16x16
        Me.JakoPřečtenéToolStripMenuItem.Name = "JakoPřečtenéToolStripMenuItem"
        Me.JakoPřečtenéToolStripMenuItem.Size = New System.Drawing.Size(163, 26)
        Me.JakoPřečtenéToolStripMenuItem.Text = "Jako přečtené"
        '
        'JakoNepřečtenéToolStripMenuItem
        '
        Me.JakoNepřečtenéToolStripMenuItem.Image = My.Resources.Resources.vykricnik16x16
        Me.JakoNepřečtenéToolStripMenuItem.Name = "JakoNepřečtenéToolStripMenuItem"
        Me.JakoNepřečtenéToolStripMenuItem.Size = New System.Drawing.Size(163, 26)
        Me.JakoNepřečtenéToolStripMenuItem.Text = "Jako nepřečtené"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(160, 6)
        '
        'DůležitéToolStripMenuItem
        '
        Me.DůležitéToolStripMenuItem.Image = My.Resources.Resources.star16x16
        Me.DůležitéToolStripMenuItem.Name = "DůležitéToolStripMenuItem"
        Me.DůležitéToolStripMenuItem.Size = New System.Drawing.Size(163, 26)
        Me.DůležitéToolStripMenuItem.Text = "Důležité"
        '
        'NedůležitéToolStripMenuItem
        '
        Me.NedůležitéToolStripMenuItem.Name = "NedůležitéToolStripMenuItem"
        Me.NedůležitéToolStripMenuItem.Size = New System.Drawing.Size(163, 26)
        Me.NedůležitéToolStripMenuItem.Text = "Nedůležité"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(160, 6)
        '
        'KopírovatToolStripMenuItem
        '
        Me.KopírovatToolStripMenuItem.Image = My.Resources.Resources.organizatortras16x16
        Me.KopírovatToolStripMenuItem.Name = "KopírovatToolStripMenuItem"
        Me.KopírovatToolStripMenuItem.Size = New System.Drawing.Size(163, 26)
        Me.KopírovatToolStripMenuItem.Text = "Kopírovat"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(160, 6)
        '
        'SmazatToolStripMenuItem
        '
        Me.SmazatToolStripMenuItem.Image = CType(resources.GetObject("SmazatToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SmazatToolStripMenuItem.Name = "SmazatToolStripMenuItem"
        Me.SmazatToolStripMenuItem.Size = New System.Drawing.Size(163, 26)
        Me.SmazatToolStripMenuItem.Text = "Smazat"
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsKlient
        '
        'conKontroly
        '
        Me.conKontroly.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.conKontroly.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuZaznamPrecteno, Me.mnuZaznamNeprecteno})
        Me.conKontroly.Name = "conOznacit"
        Me.conKontroly.Size = New System.Drawing.Size(164, 56)
        '
        'mnuZaznamPrecteno
        '
        Me.mnuZaznamPrecteno.Image = My.Resources.Resources.oznacit16x16
        Me.mnuZaznamPrecteno.Name = "mnuZaznamPrecteno"
        Me.mnuZaznamPrecteno.Size = New System.Drawing.Size(163, 26)
        Me.mnuZaznamPrecteno.Text = "Jako přečtené"
        '
        'mnuZaznamNeprecteno
        '
        Me.mnuZaznamNeprecteno.Image = My.Resources.Resources.vykricnik16x16
        Me.mnuZaznamNeprecteno.Name = "mnuZaznamNeprecteno"
        Me.mnuZaznamNeprecteno.Size = New System.Drawing.Size(163, 26)
        Me.mnuZaznamNeprecteno.Text = "Jako nepřečtené"
        '
        'chkPlanovat
        '
        Me.chkPlanovat.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPlanovat.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsKlient, "PLANOVAT", True))
        Me.chkPlanovat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPlanovat.Location = New System.Drawing.Point(82, 100)
        Me.chkPlanovat.Name = "chkPlanovat"
        Me.chkPlanovat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPlanovat.Size = New System.Drawing.Size(296, 23)
        Me.chkPlanovat.TabIndex = 7
        Me.chkPlanovat.Text = "Plánovat klienta (směny pracovníků)"
        Me.chkPlanovat.UseVisualStyleBackColor = True
        '
        'frmKlient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(643, 371)
        Me.Controls.Add(Me.SSTabKlient)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.DoubleBuffered = True
        Me.Icon = My.Resources.Resources.klient_ikona
        Me.Location = New System.Drawing.Point(511, 257)
        Me.Name = "frmKlient"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Klient"
        Me.Controls.SetChildIndex(Me.SSTabKlient, 0)
        CType(Me.SSTabKlient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SSTabKlient.ResumeLayout(False)
        Me.tabUdaje.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.cmbOkrsek2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbMuzZena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPecovatelka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKlient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraOsobni.ResumeLayout(False)
        Me.fraOsobni.PerformLayout()
        Me.fraDvojice.ResumeLayout(False)
        Me.tabUdajeDalsi.ResumeLayout(False)
        Me.tabUdajeDalsi.PerformLayout()
        Me.tabFotografie.ResumeLayout(False)
        Me.tabZavislost.ResumeLayout(False)
        CType(Me.grdZavislost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdZavislostView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabUkony.ResumeLayout(False)
        Me.fraPece.ResumeLayout(False)
        Me.fraPece.PerformLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownMesicPece, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDownRokPece, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame3.ResumeLayout(False)
        Me.tabUvodniSetreni.ResumeLayout(False)
        Me.grpZdrojKontaktu.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame9.ResumeLayout(False)
        Me.Frame9.PerformLayout()
        Me.fraKlic.ResumeLayout(False)
        Me.fraKlic.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        CType(Me.cmbPojistovna2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.fraLekar.ResumeLayout(False)
        Me.fraLekar.PerformLayout()
        Me.fraDiagnoza.ResumeLayout(False)
        Me.fraDiagnoza.PerformLayout()
        Me.fraZTP.ResumeLayout(False)
        Me.fraZTP.PerformLayout()
        Me.frmDieta.ResumeLayout(False)
        Me.frmDieta.PerformLayout()
        Me.tabKontroly.ResumeLayout(False)
        CType(Me.cmbKontrolaPrecteno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdKontrola, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdKontrolaView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabKontakty.ResumeLayout(False)
        CType(Me.grdKontakty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdKontaktyView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabObedy.ResumeLayout(False)
        Me.Frame8.ResumeLayout(False)
        Me.Frame5.ResumeLayout(False)
        Me.Frame5.PerformLayout()
        CType(Me.cmbTrasaNe2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraObed.ResumeLayout(False)
        Me.fraObed.PerformLayout()
        CType(Me.upDownMesic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upDownRok, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCeny.ResumeLayout(False)
        Me.fraCeny.PerformLayout()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTrasa.ResumeLayout(False)
        Me.fraTrasa.PerformLayout()
        CType(Me.cmbTrasaVs2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSmlouvy.ResumeLayout(False)
        Me.tabSmlouvy.PerformLayout()
        CType(Me.grdSmlovy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdSmlouvyView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMPSV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGrafy.ResumeLayout(False)
        CType(SideBySideBarSeriesLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chrMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabStandardy.ResumeLayout(False)
        Me.tabStandardy.PerformLayout()
        CType(Me.grdIPP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdIPPView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbKlicovy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMapa.ResumeLayout(False)
        Me.tabMapa.PerformLayout()
        Me.tabDokumenty.ResumeLayout(False)
        CType(Me.grdDokumenty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDokumentyView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabUdalosti.ResumeLayout(False)
        CType(Me.grdUdalosti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdUdalostiView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabOstatni.ResumeLayout(False)
        Me.tabOstatni.PerformLayout()
        CType(Me.grdZapujcky, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdZapujckyView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabZamky.ResumeLayout(False)
        CType(Me.grdZamky, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdZamkyView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGDPR.ResumeLayout(False)
        Me.conGrafy.ResumeLayout(False)
        Me.conUdalosti.ResumeLayout(False)
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.conKontroly.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
