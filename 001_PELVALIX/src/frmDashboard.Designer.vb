<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDashboard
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDashboard))
        Me.picLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.prbRAM = New DevExpress.XtraEditors.ProgressBarControl()
        Me.tmrSystem = New System.Windows.Forms.Timer(Me.components)
        Me.lblRAM = New DevExpress.XtraEditors.LabelControl()
        Me.lblHDD = New DevExpress.XtraEditors.LabelControl()
        Me.prbHDD = New DevExpress.XtraEditors.ProgressBarControl()
        Me.lblLoginInfo = New DevExpress.XtraEditors.LabelControl()
        Me.lblSQL = New DevExpress.XtraEditors.LabelControl()
        Me.lblSifrovani = New DevExpress.XtraEditors.LabelControl()
        Me.panLeft = New System.Windows.Forms.Panel()
        Me.panRight = New System.Windows.Forms.Panel()
        Me.picCloud = New DevExpress.XtraEditors.PictureEdit()
        Me.lblCloud = New DevExpress.XtraEditors.LabelControl()
        Me.picShield = New DevExpress.XtraEditors.PictureEdit()
        Me.lblQrDispecer = New System.Windows.Forms.Label()
        Me.lblVykazPracovnika = New System.Windows.Forms.Label()
        Me.dlazPodpora2 = New PELVALIX.DlazdiceSplit()
        Me.dlazCloud = New PELVALIX.Dlazdice()
        Me.lblInfoLeft = New LinkLabelControl()
        Me.dlazAktualizace = New PELVALIX.Dlazdice()
        Me.dlazCtecky = New PELVALIX.Dlazdice()
        Me.dlazUdalosti = New PELVALIX.Dlazdice()
        Me.dlazSmeny = New PELVALIX.Dlazdice()
        Me.dlazTrzby = New PELVALIX.Dlazdice()
        Me.dlazKlienti = New PELVALIX.Dlazdice()
        Me.lblPodporaPoSplatnosti = New LinkLabelControl()
        CType(Me.picLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prbRAM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prbHDD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panLeft.SuspendLayout()
        Me.panRight.SuspendLayout()
        CType(Me.picCloud.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picShield.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picLogo
        '
        Me.picLogo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogo.EditValue = CType(resources.GetObject("picLogo.EditValue"), Object)
        Me.picLogo.Location = New System.Drawing.Point(14, 7)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Properties.AllowFocused = False
        Me.picLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picLogo.Properties.Appearance.Options.UseBackColor = True
        Me.picLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picLogo.Properties.ShowMenu = False
        Me.picLogo.Size = New System.Drawing.Size(772, 82)
        Me.picLogo.TabIndex = 0
        '
        'prbRAM
        '
        Me.prbRAM.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prbRAM.EditValue = 100
        Me.prbRAM.Location = New System.Drawing.Point(67, 69)
        Me.prbRAM.Name = "prbRAM"
        Me.prbRAM.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.prbRAM.Properties.EndColor = System.Drawing.Color.Red
        Me.prbRAM.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.prbRAM.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.prbRAM.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken
        Me.prbRAM.Properties.ShowTitle = True
        Me.prbRAM.Properties.StartColor = System.Drawing.Color.LimeGreen
        Me.prbRAM.Properties.Step = 1
        Me.prbRAM.Size = New System.Drawing.Size(184, 21)
        Me.prbRAM.TabIndex = 5
        '
        'tmrSystem
        '
        Me.tmrSystem.Enabled = True
        Me.tmrSystem.Interval = 1000
        '
        'lblRAM
        '
        Me.lblRAM.AllowHtmlString = True
        Me.lblRAM.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRAM.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.lblRAM.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.lblRAM.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblRAM.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblRAM.Location = New System.Drawing.Point(23, 53)
        Me.lblRAM.Name = "lblRAM"
        Me.lblRAM.Size = New System.Drawing.Size(228, 13)
        Me.lblRAM.TabIndex = 4
        Me.lblRAM.Text = "lblRAM"
        '
        'lblHDD
        '
        Me.lblHDD.AllowHtmlString = True
        Me.lblHDD.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblHDD.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.lblHDD.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.lblHDD.Location = New System.Drawing.Point(0, 22)
        Me.lblHDD.Name = "lblHDD"
        Me.lblHDD.Size = New System.Drawing.Size(37, 13)
        Me.lblHDD.TabIndex = 1
        Me.lblHDD.Text = "lblHDD"
        '
        'prbHDD
        '
        Me.prbHDD.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.prbHDD.EditValue = 100
        Me.prbHDD.Location = New System.Drawing.Point(0, 44)
        Me.prbHDD.Name = "prbHDD"
        Me.prbHDD.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.prbHDD.Properties.EndColor = System.Drawing.Color.Red
        Me.prbHDD.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.prbHDD.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.prbHDD.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken
        Me.prbHDD.Properties.ShowTitle = True
        Me.prbHDD.Properties.StartColor = System.Drawing.Color.LimeGreen
        Me.prbHDD.Properties.Step = 1
        Me.prbHDD.Size = New System.Drawing.Size(184, 21)
        Me.prbHDD.TabIndex = 2
        '
        'lblLoginInfo
        '
        Me.lblLoginInfo.AllowHtmlString = True
        Me.lblLoginInfo.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblLoginInfo.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblLoginInfo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.lblLoginInfo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblLoginInfo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.lblLoginInfo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLoginInfo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLoginInfo.Location = New System.Drawing.Point(261, 436)
        Me.lblLoginInfo.Name = "lblLoginInfo"
        Me.lblLoginInfo.Size = New System.Drawing.Size(278, 151)
        Me.lblLoginInfo.TabIndex = 14
        Me.lblLoginInfo.Text = "LoginInfo"
        '
        'lblSQL
        '
        Me.lblSQL.AllowHtmlString = True
        Me.lblSQL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSQL.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.lblSQL.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.lblSQL.Location = New System.Drawing.Point(0, 0)
        Me.lblSQL.Name = "lblSQL"
        Me.lblSQL.Size = New System.Drawing.Size(32, 13)
        Me.lblSQL.TabIndex = 0
        Me.lblSQL.Text = "lblSQL"
        '
        'lblSifrovani
        '
        Me.lblSifrovani.AllowHtmlString = True
        Me.lblSifrovani.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSifrovani.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.lblSifrovani.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.lblSifrovani.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSifrovani.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSifrovani.Location = New System.Drawing.Point(23, 8)
        Me.lblSifrovani.Name = "lblSifrovani"
        Me.lblSifrovani.Size = New System.Drawing.Size(201, 15)
        Me.lblSifrovani.TabIndex = 1
        Me.lblSifrovani.Text = "Zabezpečené spojení s databází"
        '
        'panLeft
        '
        Me.panLeft.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.panLeft.BackColor = System.Drawing.Color.Transparent
        Me.panLeft.Controls.Add(Me.prbHDD)
        Me.panLeft.Controls.Add(Me.lblSQL)
        Me.panLeft.Controls.Add(Me.lblHDD)
        Me.panLeft.Location = New System.Drawing.Point(14, 519)
        Me.panLeft.Name = "panLeft"
        Me.panLeft.Size = New System.Drawing.Size(245, 67)
        Me.panLeft.TabIndex = 13
        '
        'panRight
        '
        Me.panRight.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panRight.BackColor = System.Drawing.Color.Transparent
        Me.panRight.Controls.Add(Me.picCloud)
        Me.panRight.Controls.Add(Me.lblCloud)
        Me.panRight.Controls.Add(Me.picShield)
        Me.panRight.Controls.Add(Me.prbRAM)
        Me.panRight.Controls.Add(Me.lblSifrovani)
        Me.panRight.Controls.Add(Me.lblRAM)
        Me.panRight.Location = New System.Drawing.Point(537, 495)
        Me.panRight.Name = "panRight"
        Me.panRight.Size = New System.Drawing.Size(251, 93)
        Me.panRight.TabIndex = 15
        '
        'picCloud
        '
        Me.picCloud.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picCloud.EditValue = My.Resources.cloud16x16
        Me.picCloud.Location = New System.Drawing.Point(223, 27)
        Me.picCloud.Name = "picCloud"
        Me.picCloud.Properties.AllowFocused = False
        Me.picCloud.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picCloud.Properties.Appearance.Options.UseBackColor = True
        Me.picCloud.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picCloud.Properties.ShowMenu = False
        Me.picCloud.Size = New System.Drawing.Size(25, 25)
        Me.picCloud.TabIndex = 3
        '
        'lblCloud
        '
        Me.lblCloud.AllowHtmlString = True
        Me.lblCloud.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCloud.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.lblCloud.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCloud.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCloud.Location = New System.Drawing.Point(8, 32)
        Me.lblCloud.Name = "lblCloud"
        Me.lblCloud.Size = New System.Drawing.Size(212, 13)
        Me.lblCloud.TabIndex = 2
        Me.lblCloud.Text = "Databáze běží v cloudu"
        '
        'picShield
        '
        Me.picShield.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picShield.EditValue = My.Resources.shield_green_24x24
        Me.picShield.Location = New System.Drawing.Point(223, 3)
        Me.picShield.Name = "picShield"
        Me.picShield.Properties.AllowFocused = False
        Me.picShield.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picShield.Properties.Appearance.Options.UseBackColor = True
        Me.picShield.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picShield.Properties.ShowMenu = False
        Me.picShield.Size = New System.Drawing.Size(25, 25)
        Me.picShield.TabIndex = 0
        '
        'lblQrDispecer
        '
        Me.lblQrDispecer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblQrDispecer.AutoSize = True
        Me.lblQrDispecer.BackColor = System.Drawing.Color.Transparent
        Me.lblQrDispecer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblQrDispecer.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblQrDispecer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.lblQrDispecer.Location = New System.Drawing.Point(11, 498)
        Me.lblQrDispecer.Name = "lblQrDispecer"
        Me.lblQrDispecer.Size = New System.Drawing.Size(68, 13)
        Me.lblQrDispecer.TabIndex = 12
        Me.lblQrDispecer.Text = "QR dispečer"
        '
        'lblVykazPracovnika
        '
        Me.lblVykazPracovnika.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblVykazPracovnika.AutoSize = True
        Me.lblVykazPracovnika.BackColor = System.Drawing.Color.Transparent
        Me.lblVykazPracovnika.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblVykazPracovnika.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVykazPracovnika.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.lblVykazPracovnika.Location = New System.Drawing.Point(11, 480)
        Me.lblVykazPracovnika.Name = "lblVykazPracovnika"
        Me.lblVykazPracovnika.Size = New System.Drawing.Size(97, 13)
        Me.lblVykazPracovnika.TabIndex = 11
        Me.lblVykazPracovnika.Text = "Výkaz pracovníka"
        '
        'dlazPodpora2
        '
        Me.dlazPodpora2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.dlazPodpora2.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.dlazPodpora2.Dlazdice_Barva1 = System.Drawing.Color.DeepSkyBlue
        Me.dlazPodpora2.Dlazdice_Barva2 = System.Drawing.Color.DeepSkyBlue
        Me.dlazPodpora2.Dlazdice_Ikonka1 = My.Resources.faktura64x64
        Me.dlazPodpora2.Dlazdice_Ikonka2 = My.Resources.vzdelani48x48
        Me.dlazPodpora2.Dlazdice_Nadpis1 = "Podpora"
        Me.dlazPodpora2.Dlazdice_Nadpis2 = "Školení"
        Me.dlazPodpora2.Dlazdice_Popisek1 = "(popisek)"
        Me.dlazPodpora2.Dlazdice_Popisek2 = "(popisek)"
        Me.dlazPodpora2.Dlazdice_Visible2 = True
        Me.dlazPodpora2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.dlazPodpora2.Location = New System.Drawing.Point(537, 302)
        Me.dlazPodpora2.Name = "dlazPodpora2"
        Me.dlazPodpora2.Size = New System.Drawing.Size(128, 128)
        Me.dlazPodpora2.TabIndex = 10
        '
        'dlazCloud
        '
        Me.dlazCloud.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.dlazCloud.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.dlazCloud.Dlazdice_Barva = System.Drawing.Color.DeepSkyBlue
        Me.dlazCloud.Dlazdice_Ikonka = My.Resources.qr_dashboard
        Me.dlazCloud.Dlazdice_Nadpis = "Cloud"
        Me.dlazCloud.Dlazdice_Popisek = "Databáze není v cloudu."
        Me.dlazCloud.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.dlazCloud.Location = New System.Drawing.Point(537, 168)
        Me.dlazCloud.Name = "dlazCloud"
        Me.dlazCloud.Size = New System.Drawing.Size(128, 128)
        Me.dlazCloud.TabIndex = 6
        '
        'lblInfoLeft
        '
        Me.lblInfoLeft.AllowHtmlString = True
        Me.lblInfoLeft.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.lblInfoLeft.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.lblInfoLeft.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblInfoLeft.Location = New System.Drawing.Point(14, 125)
        Me.lblInfoLeft.Name = "lblInfoLeft"
        Me.lblInfoLeft.Size = New System.Drawing.Size(53, 13)
        Me.lblInfoLeft.TabIndex = 2
        Me.lblInfoLeft.Text = "lblInfoLeft"
        '
        'dlazAktualizace
        '
        Me.dlazAktualizace.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.dlazAktualizace.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.dlazAktualizace.Dlazdice_Barva = System.Drawing.Color.DeepSkyBlue
        Me.dlazAktualizace.Dlazdice_Ikonka = My.Resources.autoupdate64x64
        Me.dlazAktualizace.Dlazdice_Nadpis = "Aktualizace"
        Me.dlazAktualizace.Dlazdice_Popisek = "(popisek)"
        Me.dlazAktualizace.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.dlazAktualizace.Location = New System.Drawing.Point(403, 302)
        Me.dlazAktualizace.Name = "dlazAktualizace"
        Me.dlazAktualizace.Size = New System.Drawing.Size(128, 128)
        Me.dlazAktualizace.TabIndex = 9
        '
        'dlazCtecky
        '
        Me.dlazCtecky.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.dlazCtecky.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.dlazCtecky.Dlazdice_Barva = System.Drawing.Color.DeepSkyBlue
        Me.dlazCtecky.Dlazdice_Ikonka = My.Resources.ctecka
        Me.dlazCtecky.Dlazdice_Nadpis = "Čtečky"
        Me.dlazCtecky.Dlazdice_Popisek = "X kódů ve frontě"
        Me.dlazCtecky.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.dlazCtecky.Location = New System.Drawing.Point(269, 302)
        Me.dlazCtecky.Name = "dlazCtecky"
        Me.dlazCtecky.Size = New System.Drawing.Size(128, 128)
        Me.dlazCtecky.TabIndex = 8
        '
        'dlazUdalosti
        '
        Me.dlazUdalosti.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.dlazUdalosti.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.dlazUdalosti.Dlazdice_Barva = System.Drawing.Color.DeepSkyBlue
        Me.dlazUdalosti.Dlazdice_Ikonka = My.Resources.zvonek64x64
        Me.dlazUdalosti.Dlazdice_Nadpis = "Události"
        Me.dlazUdalosti.Dlazdice_Popisek = "Máte X nových událostí "
        Me.dlazUdalosti.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.dlazUdalosti.Location = New System.Drawing.Point(135, 302)
        Me.dlazUdalosti.Name = "dlazUdalosti"
        Me.dlazUdalosti.Size = New System.Drawing.Size(128, 128)
        Me.dlazUdalosti.TabIndex = 7
        '
        'dlazSmeny
        '
        Me.dlazSmeny.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.dlazSmeny.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.dlazSmeny.Dlazdice_Barva = System.Drawing.Color.DeepSkyBlue
        Me.dlazSmeny.Dlazdice_Ikonka = My.Resources.smeny64x64
        Me.dlazSmeny.Dlazdice_Nadpis = "Směny"
        Me.dlazSmeny.Dlazdice_Popisek = "Počet..."
        Me.dlazSmeny.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.dlazSmeny.Location = New System.Drawing.Point(403, 168)
        Me.dlazSmeny.Name = "dlazSmeny"
        Me.dlazSmeny.Size = New System.Drawing.Size(128, 128)
        Me.dlazSmeny.TabIndex = 5
        '
        'dlazTrzby
        '
        Me.dlazTrzby.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.dlazTrzby.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.dlazTrzby.Dlazdice_Barva = System.Drawing.Color.DeepSkyBlue
        Me.dlazTrzby.Dlazdice_Ikonka = My.Resources.prachy64x64
        Me.dlazTrzby.Dlazdice_Nadpis = "Tržby (akt. měsíc)"
        Me.dlazTrzby.Dlazdice_Popisek = "X Kč"
        Me.dlazTrzby.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.dlazTrzby.Location = New System.Drawing.Point(269, 168)
        Me.dlazTrzby.Name = "dlazTrzby"
        Me.dlazTrzby.Size = New System.Drawing.Size(128, 128)
        Me.dlazTrzby.TabIndex = 4
        '
        'dlazKlienti
        '
        Me.dlazKlienti.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.dlazKlienti.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.dlazKlienti.Dlazdice_Barva = System.Drawing.Color.DeepSkyBlue
        Me.dlazKlienti.Dlazdice_Ikonka = My.Resources.klienti64x64
        Me.dlazKlienti.Dlazdice_Nadpis = "Klienti"
        Me.dlazKlienti.Dlazdice_Popisek = "X klientů"
        Me.dlazKlienti.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.dlazKlienti.Location = New System.Drawing.Point(135, 168)
        Me.dlazKlienti.Name = "dlazKlienti"
        Me.dlazKlienti.Size = New System.Drawing.Size(128, 128)
        Me.dlazKlienti.TabIndex = 3
        '
        'lblPodporaPoSplatnosti
        '
        Me.lblPodporaPoSplatnosti.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPodporaPoSplatnosti.Appearance.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodporaPoSplatnosti.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblPodporaPoSplatnosti.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblPodporaPoSplatnosti.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblPodporaPoSplatnosti.Enabled = False
        Me.lblPodporaPoSplatnosti.Location = New System.Drawing.Point(12, 70)
        Me.lblPodporaPoSplatnosti.Name = "lblPodporaPoSplatnosti"
        Me.lblPodporaPoSplatnosti.Size = New System.Drawing.Size(776, 38)
        Me.lblPodporaPoSplatnosti.TabIndex = 1
        Me.lblPodporaPoSplatnosti.Text = "Nezaplacená pohledávka. Program může být vypnut."
        Me.lblPodporaPoSplatnosti.Visible = False
        '
        'frmDashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.pozadi
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.lblPodporaPoSplatnosti)
        Me.Controls.Add(Me.dlazPodpora2)
        Me.Controls.Add(Me.lblVykazPracovnika)
        Me.Controls.Add(Me.lblQrDispecer)
        Me.Controls.Add(Me.dlazCloud)
        Me.Controls.Add(Me.lblInfoLeft)
        Me.Controls.Add(Me.dlazAktualizace)
        Me.Controls.Add(Me.dlazCtecky)
        Me.Controls.Add(Me.dlazUdalosti)
        Me.Controls.Add(Me.dlazSmeny)
        Me.Controls.Add(Me.dlazTrzby)
        Me.Controls.Add(Me.dlazKlienti)
        Me.Controls.Add(Me.picLogo)
        Me.Controls.Add(Me.lblLoginInfo)
        Me.Controls.Add(Me.panLeft)
        Me.Controls.Add(Me.panRight)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDashboard"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Plocha"
        CType(Me.picLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prbRAM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prbHDD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panLeft.ResumeLayout(False)
        Me.panLeft.PerformLayout()
        Me.panRight.ResumeLayout(False)
        CType(Me.picCloud.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picShield.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dlazKlienti As Dlazdice
    Friend WithEvents dlazTrzby As Dlazdice
    Friend WithEvents dlazSmeny As Dlazdice
    Friend WithEvents dlazUdalosti As Dlazdice
    Friend WithEvents dlazCtecky As Dlazdice
    Friend WithEvents dlazAktualizace As Dlazdice
    Friend WithEvents picLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents prbRAM As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents tmrSystem As System.Windows.Forms.Timer
    Friend WithEvents lblRAM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblHDD As DevExpress.XtraEditors.LabelControl
    Friend WithEvents prbHDD As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents lblLoginInfo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSQL As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSifrovani As DevExpress.XtraEditors.LabelControl
    Friend WithEvents panLeft As System.Windows.Forms.Panel
    Friend WithEvents panRight As System.Windows.Forms.Panel
    Friend WithEvents lblInfoLeft As LinkLabelControl
    Friend WithEvents picShield As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents dlazCloud As Dlazdice
    Friend WithEvents picCloud As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblCloud As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblQrDispecer As System.Windows.Forms.Label
    Friend WithEvents lblVykazPracovnika As System.Windows.Forms.Label
    Friend WithEvents dlazPodpora2 As PELVALIX.DlazdiceSplit
    Friend WithEvents lblPodporaPoSplatnosti As LinkLabelControl

End Class
