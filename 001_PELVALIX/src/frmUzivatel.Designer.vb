<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUzivatel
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
        Me.XtraTabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.lblPracovnik = New System.Windows.Forms.Label()
        Me.cmbPracovnik = New PELVALIX.NullableCombo()
        Me.CheckEditUcetJeAktivni = New DevExpress.XtraEditors.CheckEdit()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtHeslo2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtHeslo1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtLogin = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tabOpravneni = New DevExpress.XtraTab.XtraTabPage()
        Me.chkZamkyPeceKlient = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit3 = New DevExpress.XtraEditors.CheckEdit()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.chkKlienti = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPecePlatbyObedy = New DevExpress.XtraEditors.CheckEdit()
        Me.picQrKontakty = New System.Windows.Forms.PictureBox()
        Me.picQrKontroly = New System.Windows.Forms.PictureBox()
        Me.chkQRPoloha = New DevExpress.XtraEditors.CheckEdit()
        Me.chkZamkyDochazky = New DevExpress.XtraEditors.CheckEdit()
        Me.chkZamkyZaznamu = New DevExpress.XtraEditors.CheckEdit()
        Me.chkLidskeZdroje = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDokumenty = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPlachta = New DevExpress.XtraEditors.CheckEdit()
        Me.lblPokladny = New System.Windows.Forms.Label()
        Me.txtPokladny = New System.Windows.Forms.TextBox()
        Me.lblOkrsek = New System.Windows.Forms.Label()
        Me.txtOkrsky = New System.Windows.Forms.TextBox()
        Me.chkGDPR = New DevExpress.XtraEditors.CheckEdit()
        Me.chkStiznosti = New DevExpress.XtraEditors.CheckEdit()
        Me.chkSmlouvy = New DevExpress.XtraEditors.CheckEdit()
        Me.chkStandardy = New DevExpress.XtraEditors.CheckEdit()
        Me.chkKontakty = New DevExpress.XtraEditors.CheckEdit()
        Me.chkKontroly = New DevExpress.XtraEditors.CheckEdit()
        Me.chkSetreni = New DevExpress.XtraEditors.CheckEdit()
        Me.chkZamkyPece = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUkony = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPracovnici = New DevExpress.XtraEditors.CheckEdit()
        Me.chkSpravce = New DevExpress.XtraEditors.CheckEdit()
        Me.tabPristupy = New DevExpress.XtraTab.XtraTabPage()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.chkZamkyIPP = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.XtraTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.CheckEditUcetJeAktivni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabOpravneni.SuspendLayout()
        CType(Me.chkZamkyPeceKlient.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKlienti.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPecePlatbyObedy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picQrKontakty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picQrKontroly, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkQRPoloha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkZamkyDochazky.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkZamkyZaznamu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLidskeZdroje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDokumenty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPlachta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGDPR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkStiznosti.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSmlouvy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkStandardy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKontakty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKontroly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSetreni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkZamkyPece.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUkony.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPracovnici.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSpravce.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPristupy.SuspendLayout()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkZamkyIPP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl
        '
        Me.XtraTabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl.Location = New System.Drawing.Point(14, 14)
        Me.XtraTabControl.Name = "XtraTabControl"
        Me.XtraTabControl.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl.Size = New System.Drawing.Size(506, 523)
        Me.XtraTabControl.TabIndex = 0
        Me.XtraTabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.tabOpravneni, Me.tabPristupy})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.lblPracovnik)
        Me.XtraTabPage1.Controls.Add(Me.cmbPracovnik)
        Me.XtraTabPage1.Controls.Add(Me.CheckEditUcetJeAktivni)
        Me.XtraTabPage1.Controls.Add(Me.txtHeslo2)
        Me.XtraTabPage1.Controls.Add(Me.Label3)
        Me.XtraTabPage1.Controls.Add(Me.txtHeslo1)
        Me.XtraTabPage1.Controls.Add(Me.Label2)
        Me.XtraTabPage1.Controls.Add(Me.txtLogin)
        Me.XtraTabPage1.Controls.Add(Me.Label1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(500, 495)
        Me.XtraTabPage1.Text = "Základní údaje"
        '
        'lblPracovnik
        '
        Me.lblPracovnik.AutoSize = True
        Me.lblPracovnik.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPracovnik.Location = New System.Drawing.Point(16, 162)
        Me.lblPracovnik.Name = "lblPracovnik"
        Me.lblPracovnik.Size = New System.Drawing.Size(131, 15)
        Me.lblPracovnik.TabIndex = 7
        Me.lblPracovnik.Text = "Svázat s pracovníkem:"
        '
        'cmbPracovnik
        '
        Me.cmbPracovnik.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPracovnik.FormattingEnabled = True
        Me.cmbPracovnik.Location = New System.Drawing.Point(199, 159)
        Me.cmbPracovnik.Name = "cmbPracovnik"
        Me.cmbPracovnik.Size = New System.Drawing.Size(256, 23)
        Me.cmbPracovnik.TabIndex = 8
        '
        'CheckEditUcetJeAktivni
        '
        Me.CheckEditUcetJeAktivni.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "ISENABLED", True))
        Me.CheckEditUcetJeAktivni.Location = New System.Drawing.Point(197, 120)
        Me.CheckEditUcetJeAktivni.Name = "CheckEditUcetJeAktivni"
        Me.CheckEditUcetJeAktivni.Properties.Caption = "Účet je aktivní"
        Me.CheckEditUcetJeAktivni.Size = New System.Drawing.Size(256, 19)
        Me.CheckEditUcetJeAktivni.TabIndex = 6
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(Global.PELVALIX.OBEDY)
        '
        'txtHeslo2
        '
        Me.txtHeslo2.Location = New System.Drawing.Point(199, 78)
        Me.txtHeslo2.Name = "txtHeslo2"
        Me.txtHeslo2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtHeslo2.Size = New System.Drawing.Size(256, 23)
        Me.txtHeslo2.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(137, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Nové heslo (potvrzení):"
        '
        'txtHeslo1
        '
        Me.txtHeslo1.Location = New System.Drawing.Point(199, 48)
        Me.txtHeslo1.Name = "txtHeslo1"
        Me.txtHeslo1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtHeslo1.Size = New System.Drawing.Size(256, 23)
        Me.txtHeslo1.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Nové heslo:"
        '
        'txtLogin
        '
        Me.txtLogin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "NAZEV", True))
        Me.txtLogin.Location = New System.Drawing.Point(199, 18)
        Me.txtLogin.Name = "txtLogin"
        Me.txtLogin.Size = New System.Drawing.Size(256, 23)
        Me.txtLogin.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Uživatelské jméno:"
        '
        'tabOpravneni
        '
        Me.tabOpravneni.Controls.Add(Me.chkZamkyIPP)
        Me.tabOpravneni.Controls.Add(Me.chkZamkyPeceKlient)
        Me.tabOpravneni.Controls.Add(Me.CheckEdit3)
        Me.tabOpravneni.Controls.Add(Me.PictureBox3)
        Me.tabOpravneni.Controls.Add(Me.PictureBox2)
        Me.tabOpravneni.Controls.Add(Me.chkKlienti)
        Me.tabOpravneni.Controls.Add(Me.chkPecePlatbyObedy)
        Me.tabOpravneni.Controls.Add(Me.picQrKontakty)
        Me.tabOpravneni.Controls.Add(Me.picQrKontroly)
        Me.tabOpravneni.Controls.Add(Me.chkQRPoloha)
        Me.tabOpravneni.Controls.Add(Me.chkZamkyDochazky)
        Me.tabOpravneni.Controls.Add(Me.chkZamkyZaznamu)
        Me.tabOpravneni.Controls.Add(Me.chkLidskeZdroje)
        Me.tabOpravneni.Controls.Add(Me.chkDokumenty)
        Me.tabOpravneni.Controls.Add(Me.chkPlachta)
        Me.tabOpravneni.Controls.Add(Me.lblPokladny)
        Me.tabOpravneni.Controls.Add(Me.txtPokladny)
        Me.tabOpravneni.Controls.Add(Me.lblOkrsek)
        Me.tabOpravneni.Controls.Add(Me.txtOkrsky)
        Me.tabOpravneni.Controls.Add(Me.chkGDPR)
        Me.tabOpravneni.Controls.Add(Me.chkStiznosti)
        Me.tabOpravneni.Controls.Add(Me.chkSmlouvy)
        Me.tabOpravneni.Controls.Add(Me.chkStandardy)
        Me.tabOpravneni.Controls.Add(Me.chkKontakty)
        Me.tabOpravneni.Controls.Add(Me.chkKontroly)
        Me.tabOpravneni.Controls.Add(Me.chkSetreni)
        Me.tabOpravneni.Controls.Add(Me.chkZamkyPece)
        Me.tabOpravneni.Controls.Add(Me.chkUkony)
        Me.tabOpravneni.Controls.Add(Me.chkPracovnici)
        Me.tabOpravneni.Controls.Add(Me.chkSpravce)
        Me.tabOpravneni.Name = "tabOpravneni"
        Me.tabOpravneni.Size = New System.Drawing.Size(500, 495)
        Me.tabOpravneni.Text = "Oprávnění"
        '
        'chkZamkyPeceKlient
        '
        Me.chkZamkyPeceKlient.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "KLIENT_ZAMEK", True))
        Me.chkZamkyPeceKlient.Location = New System.Drawing.Point(274, 249)
        Me.chkZamkyPeceKlient.Name = "chkZamkyPeceKlient"
        Me.chkZamkyPeceKlient.Properties.Caption = "Právo na zámky PÉČE klientů"
        Me.chkZamkyPeceKlient.Size = New System.Drawing.Size(206, 19)
        Me.chkZamkyPeceKlient.TabIndex = 15
        '
        'CheckEdit3
        '
        Me.CheckEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "CTECKY", True))
        Me.CheckEdit3.Location = New System.Drawing.Point(274, 220)
        Me.CheckEdit3.Name = "CheckEdit3"
        Me.CheckEdit3.Properties.Caption = "Právo zpracovávat čtečky"
        Me.CheckEdit3.Size = New System.Drawing.Size(206, 19)
        Me.CheckEdit3.TabIndex = 13
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.PELVALIX.My.Resources.Resources.pece16x16
        Me.PictureBox3.Location = New System.Drawing.Point(366, 107)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox3.TabIndex = 24
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.PELVALIX.My.Resources.Resources.klienti16x16
        Me.PictureBox2.Location = New System.Drawing.Point(415, 17)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.TabIndex = 23
        Me.PictureBox2.TabStop = False
        '
        'chkKlienti
        '
        Me.chkKlienti.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "KLIENTI", True))
        Me.chkKlienti.Location = New System.Drawing.Point(274, 15)
        Me.chkKlienti.Name = "chkKlienti"
        Me.chkKlienti.Properties.Caption = "Právo na agendu klientů"
        Me.chkKlienti.Size = New System.Drawing.Size(206, 19)
        Me.chkKlienti.TabIndex = 1
        '
        'chkPecePlatbyObedy
        '
        Me.chkPecePlatbyObedy.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "UCTOVANI", True))
        Me.chkPecePlatbyObedy.Location = New System.Drawing.Point(274, 105)
        Me.chkPecePlatbyObedy.Name = "chkPecePlatbyObedy"
        Me.chkPecePlatbyObedy.Properties.Caption = "Právo účtovat"
        Me.chkPecePlatbyObedy.Size = New System.Drawing.Size(206, 19)
        Me.chkPecePlatbyObedy.TabIndex = 5
        '
        'picQrKontakty
        '
        Me.picQrKontakty.Image = Global.PELVALIX.My.Resources.Resources.qr16x16
        Me.picQrKontakty.Location = New System.Drawing.Point(208, 221)
        Me.picQrKontakty.Name = "picQrKontakty"
        Me.picQrKontakty.Size = New System.Drawing.Size(16, 16)
        Me.picQrKontakty.TabIndex = 22
        Me.picQrKontakty.TabStop = False
        '
        'picQrKontroly
        '
        Me.picQrKontroly.Image = Global.PELVALIX.My.Resources.Resources.qr16x16
        Me.picQrKontroly.Location = New System.Drawing.Point(214, 192)
        Me.picQrKontroly.Name = "picQrKontroly"
        Me.picQrKontroly.Size = New System.Drawing.Size(16, 16)
        Me.picQrKontroly.TabIndex = 21
        Me.picQrKontroly.TabStop = False
        '
        'chkQRPoloha
        '
        Me.chkQRPoloha.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "QR_POLOHA", True))
        Me.chkQRPoloha.Location = New System.Drawing.Point(274, 191)
        Me.chkQRPoloha.Name = "chkQRPoloha"
        Me.chkQRPoloha.Properties.Caption = "Vynutit polohu GPS (QR čtečka)"
        Me.chkQRPoloha.Size = New System.Drawing.Size(206, 19)
        Me.chkQRPoloha.TabIndex = 11
        Me.chkQRPoloha.Visible = False
        '
        'chkZamkyDochazky
        '
        Me.chkZamkyDochazky.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "ODPRAC_ZAMEK", True))
        Me.chkZamkyDochazky.Location = New System.Drawing.Point(274, 162)
        Me.chkZamkyDochazky.Name = "chkZamkyDochazky"
        Me.chkZamkyDochazky.Properties.Caption = "Právo na zámky DOCHÁZKY"
        Me.chkZamkyDochazky.Size = New System.Drawing.Size(206, 19)
        Me.chkZamkyDochazky.TabIndex = 9
        '
        'chkZamkyZaznamu
        '
        Me.chkZamkyZaznamu.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "KONTROLA_ZAMEK", True))
        Me.chkZamkyZaznamu.Location = New System.Drawing.Point(274, 134)
        Me.chkZamkyZaznamu.Name = "chkZamkyZaznamu"
        Me.chkZamkyZaznamu.Properties.Caption = "Právo na zámky ZÁZNAMŮ"
        Me.chkZamkyZaznamu.Size = New System.Drawing.Size(206, 19)
        Me.chkZamkyZaznamu.TabIndex = 7
        '
        'chkLidskeZdroje
        '
        Me.chkLidskeZdroje.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "HR", True))
        Me.chkLidskeZdroje.Location = New System.Drawing.Point(24, 74)
        Me.chkLidskeZdroje.Name = "chkLidskeZdroje"
        Me.chkLidskeZdroje.Properties.Caption = "Právo na agendu Lidských zdrojů"
        Me.chkLidskeZdroje.Size = New System.Drawing.Size(343, 19)
        Me.chkLidskeZdroje.TabIndex = 3
        '
        'chkDokumenty
        '
        Me.chkDokumenty.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "DOKUMENTY", True))
        Me.chkDokumenty.Location = New System.Drawing.Point(24, 393)
        Me.chkDokumenty.Name = "chkDokumenty"
        Me.chkDokumenty.Properties.Caption = "Právo pracovat s dokumenty"
        Me.chkDokumenty.Size = New System.Drawing.Size(343, 19)
        Me.chkDokumenty.TabIndex = 21
        '
        'chkPlachta
        '
        Me.chkPlachta.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "PLACHTA", True))
        Me.chkPlachta.Location = New System.Drawing.Point(24, 364)
        Me.chkPlachta.Name = "chkPlachta"
        Me.chkPlachta.Properties.Caption = "Právo pracovat s plachtou"
        Me.chkPlachta.Size = New System.Drawing.Size(343, 19)
        Me.chkPlachta.TabIndex = 20
        '
        'lblPokladny
        '
        Me.lblPokladny.AutoSize = True
        Me.lblPokladny.BackColor = System.Drawing.Color.Transparent
        Me.lblPokladny.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPokladny.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPokladny.Location = New System.Drawing.Point(24, 460)
        Me.lblPokladny.Name = "lblPokladny"
        Me.lblPokladny.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPokladny.Size = New System.Drawing.Size(148, 15)
        Me.lblPokladny.TabIndex = 24
        Me.lblPokladny.Text = "Omezit práva na pokladny:"
        '
        'txtPokladny
        '
        Me.txtPokladny.AcceptsReturn = True
        Me.txtPokladny.BackColor = System.Drawing.SystemColors.Window
        Me.txtPokladny.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPokladny.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "POKLADNA", True))
        Me.txtPokladny.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPokladny.Location = New System.Drawing.Point(216, 457)
        Me.txtPokladny.Name = "txtPokladny"
        Me.txtPokladny.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPokladny.Size = New System.Drawing.Size(215, 23)
        Me.txtPokladny.TabIndex = 25
        '
        'lblOkrsek
        '
        Me.lblOkrsek.AutoSize = True
        Me.lblOkrsek.BackColor = System.Drawing.Color.Transparent
        Me.lblOkrsek.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOkrsek.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOkrsek.Location = New System.Drawing.Point(24, 429)
        Me.lblOkrsek.Name = "lblOkrsek"
        Me.lblOkrsek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOkrsek.Size = New System.Drawing.Size(133, 15)
        Me.lblOkrsek.TabIndex = 22
        Me.lblOkrsek.Text = "Omezit práva na okrsky:"
        '
        'txtOkrsky
        '
        Me.txtOkrsky.AcceptsReturn = True
        Me.txtOkrsky.BackColor = System.Drawing.SystemColors.Window
        Me.txtOkrsky.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOkrsky.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "OKRSEK", True))
        Me.txtOkrsky.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOkrsky.Location = New System.Drawing.Point(216, 425)
        Me.txtOkrsky.Name = "txtOkrsky"
        Me.txtOkrsky.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOkrsky.Size = New System.Drawing.Size(215, 23)
        Me.txtOkrsky.TabIndex = 23
        '
        'chkGDPR
        '
        Me.chkGDPR.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "GDPR", True))
        Me.chkGDPR.Location = New System.Drawing.Point(24, 335)
        Me.chkGDPR.Name = "chkGDPR"
        Me.chkGDPR.Properties.Caption = "Právo anonymizovat (GDPR)"
        Me.chkGDPR.Size = New System.Drawing.Size(343, 19)
        Me.chkGDPR.TabIndex = 19
        '
        'chkStiznosti
        '
        Me.chkStiznosti.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "STIZNOSTI", True))
        Me.chkStiznosti.Location = New System.Drawing.Point(24, 307)
        Me.chkStiznosti.Name = "chkStiznosti"
        Me.chkStiznosti.Properties.Caption = "Právo pracovat se stížnostmi"
        Me.chkStiznosti.Size = New System.Drawing.Size(343, 19)
        Me.chkStiznosti.TabIndex = 18
        '
        'chkSmlouvy
        '
        Me.chkSmlouvy.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "SMLOUVY", True))
        Me.chkSmlouvy.Location = New System.Drawing.Point(24, 278)
        Me.chkSmlouvy.Name = "chkSmlouvy"
        Me.chkSmlouvy.Properties.Caption = "Právo pracovat se smlouvami klientů"
        Me.chkSmlouvy.Size = New System.Drawing.Size(343, 19)
        Me.chkSmlouvy.TabIndex = 16
        '
        'chkStandardy
        '
        Me.chkStandardy.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "STANDARDY", True))
        Me.chkStandardy.Location = New System.Drawing.Point(24, 249)
        Me.chkStandardy.Name = "chkStandardy"
        Me.chkStandardy.Properties.Caption = "Právo pracovat se standardy kvality - IPP"
        Me.chkStandardy.Size = New System.Drawing.Size(343, 19)
        Me.chkStandardy.TabIndex = 14
        '
        'chkKontakty
        '
        Me.chkKontakty.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "KONTAKTY", True))
        Me.chkKontakty.Location = New System.Drawing.Point(24, 220)
        Me.chkKontakty.Name = "chkKontakty"
        Me.chkKontakty.Properties.Caption = "Právo pracovat s kontakty klientů"
        Me.chkKontakty.Size = New System.Drawing.Size(216, 19)
        Me.chkKontakty.TabIndex = 12
        '
        'chkKontroly
        '
        Me.chkKontroly.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "KONTROLY", True))
        Me.chkKontroly.Location = New System.Drawing.Point(24, 191)
        Me.chkKontroly.Name = "chkKontroly"
        Me.chkKontroly.Properties.Caption = "Právo pracovat se záznamy klientů"
        Me.chkKontroly.Size = New System.Drawing.Size(216, 19)
        Me.chkKontroly.TabIndex = 10
        '
        'chkSetreni
        '
        Me.chkSetreni.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "SETRENI", True))
        Me.chkSetreni.Location = New System.Drawing.Point(24, 162)
        Me.chkSetreni.Name = "chkSetreni"
        Me.chkSetreni.Properties.Caption = "Právo pracovat se soc. šetřením"
        Me.chkSetreni.Size = New System.Drawing.Size(343, 19)
        Me.chkSetreni.TabIndex = 8
        '
        'chkZamkyPece
        '
        Me.chkZamkyPece.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "Zamky", True))
        Me.chkZamkyPece.Location = New System.Drawing.Point(24, 134)
        Me.chkZamkyPece.Name = "chkZamkyPece"
        Me.chkZamkyPece.Properties.Caption = "Právo na zámky PÉČE"
        Me.chkZamkyPece.Size = New System.Drawing.Size(206, 19)
        Me.chkZamkyPece.TabIndex = 6
        '
        'chkUkony
        '
        Me.chkUkony.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "Ukony", True))
        Me.chkUkony.Location = New System.Drawing.Point(24, 105)
        Me.chkUkony.Name = "chkUkony"
        Me.chkUkony.Properties.Caption = "Právo nastavovat sazebník úkonů"
        Me.chkUkony.Size = New System.Drawing.Size(206, 19)
        Me.chkUkony.TabIndex = 4
        '
        'chkPracovnici
        '
        Me.chkPracovnici.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "Pracovnici", True))
        Me.chkPracovnici.Location = New System.Drawing.Point(24, 44)
        Me.chkPracovnici.Name = "chkPracovnici"
        Me.chkPracovnici.Properties.Caption = "Právo vidět údaje pracovníků"
        Me.chkPracovnici.Size = New System.Drawing.Size(343, 19)
        Me.chkPracovnici.TabIndex = 2
        '
        'chkSpravce
        '
        Me.chkSpravce.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "Spravce", True))
        Me.chkSpravce.Location = New System.Drawing.Point(24, 15)
        Me.chkSpravce.Name = "chkSpravce"
        Me.chkSpravce.Properties.Caption = "Právo přidělovat práva podřízeným"
        Me.chkSpravce.Size = New System.Drawing.Size(244, 19)
        Me.chkSpravce.TabIndex = 0
        '
        'tabPristupy
        '
        Me.tabPristupy.Controls.Add(Me.CheckEdit2)
        Me.tabPristupy.Controls.Add(Me.PictureBox1)
        Me.tabPristupy.Controls.Add(Me.CheckEdit1)
        Me.tabPristupy.Name = "tabPristupy"
        Me.tabPristupy.Size = New System.Drawing.Size(500, 495)
        Me.tabPristupy.Text = "Přístupy"
        '
        'CheckEdit2
        '
        Me.CheckEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "DESKTOP", True))
        Me.CheckEdit2.Location = New System.Drawing.Point(24, 15)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Caption = "Tento uživatel smí do desktop verze programu"
        Me.CheckEdit2.Size = New System.Drawing.Size(343, 19)
        Me.CheckEdit2.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.PELVALIX.My.Resources.Resources.qr16x16
        Me.PictureBox1.Location = New System.Drawing.Point(325, 41)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.TabIndex = 24
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'CheckEdit1
        '
        Me.CheckEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "WEB", True))
        Me.CheckEdit1.Location = New System.Drawing.Point(24, 40)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "Tento uživatel smí do webové verze programu (PečAppka)"
        Me.CheckEdit1.Size = New System.Drawing.Size(343, 19)
        Me.CheckEdit1.TabIndex = 1
        Me.CheckEdit1.Visible = False
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'chkZamkyIPP
        '
        Me.chkZamkyIPP.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "IPP_ZAMEK", True))
        Me.chkZamkyIPP.Location = New System.Drawing.Point(274, 278)
        Me.chkZamkyIPP.Name = "chkZamkyIPP"
        Me.chkZamkyIPP.Properties.Caption = "Právo na zámky IPP klientů"
        Me.chkZamkyIPP.Size = New System.Drawing.Size(206, 19)
        Me.chkZamkyIPP.TabIndex = 17
        '
        'frmUzivatel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(534, 587)
        Me.Controls.Add(Me.XtraTabControl)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.spravauzivatelu_ikona
        Me.Name = "frmUzivatel"
        Me.ShowInTaskbar = False
        Me.Text = "Uživatel"
        Me.Controls.SetChildIndex(Me.XtraTabControl, 0)
        CType(Me.XtraTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.CheckEditUcetJeAktivni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabOpravneni.ResumeLayout(False)
        Me.tabOpravneni.PerformLayout()
        CType(Me.chkZamkyPeceKlient.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKlienti.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPecePlatbyObedy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picQrKontakty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picQrKontroly, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkQRPoloha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkZamkyDochazky.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkZamkyZaznamu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLidskeZdroje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDokumenty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPlachta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGDPR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkStiznosti.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSmlouvy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkStandardy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKontakty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKontroly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSetreni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkZamkyPece.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUkony.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPracovnici.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSpravce.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPristupy.ResumeLayout(False)
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkZamkyIPP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents XtraTabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabOpravneni As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtHeslo1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtLogin As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtHeslo2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkGDPR As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkStiznosti As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSmlouvy As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkStandardy As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkKontakty As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkKontroly As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSetreni As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkZamkyPece As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUkony As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPracovnici As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSpravce As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Public WithEvents lblPokladny As System.Windows.Forms.Label
    Public WithEvents txtPokladny As System.Windows.Forms.TextBox
    Public WithEvents lblOkrsek As System.Windows.Forms.Label
    Public WithEvents txtOkrsky As System.Windows.Forms.TextBox
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents chkDokumenty As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPlachta As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEditUcetJeAktivni As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblPracovnik As System.Windows.Forms.Label
    Friend WithEvents chkLidskeZdroje As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbPracovnik As PELVALIX.NullableCombo
    Friend WithEvents chkZamkyZaznamu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkZamkyDochazky As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkQRPoloha As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents picQrKontroly As System.Windows.Forms.PictureBox
    Friend WithEvents picQrKontakty As System.Windows.Forms.PictureBox
    Friend WithEvents tabPristupy As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents CheckEdit2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkKlienti As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPecePlatbyObedy As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckEdit3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkZamkyPeceKlient As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkZamkyIPP As DevExpress.XtraEditors.CheckEdit
End Class
