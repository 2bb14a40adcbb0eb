<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNovyKlient2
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
    Friend WithEvents bsWizard As System.Windows.Forms.BindingSource

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.bsWizard = New System.Windows.Forms.BindingSource(Me.components)
        Me.erpMain = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.WizardControlKlient = New DevExpress.XtraWizard.WizardControl()
        Me.WelcomeWizardPage1 = New DevExpress.XtraWizard.WelcomeWizardPage()
        Me.WizardPageZdroj = New DevExpress.XtraWizard.WizardPage()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkZajemce = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPrimo = New DevExpress.XtraEditors.CheckEdit()
        Me.CompletionWizardPage1 = New DevExpress.XtraWizard.CompletionWizardPage()
        Me.chkZobrazitKartu = New DevExpress.XtraEditors.CheckEdit()
        Me.WizardPageKlient = New DevExpress.XtraWizard.WizardPage()
        Me.cmbOkrsekPrimo = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.deNarozen = New DevExpress.XtraEditors.DateEdit()
        Me.txtPrijmeniPrimo = New System.Windows.Forms.TextBox()
        Me.txtJmenoPrimo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.WizardPageSetreny = New DevExpress.XtraWizard.WizardPage()
        Me.cmbOkrsekSetreni = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.deNarozenSetreny = New DevExpress.XtraEditors.DateEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cmbSetreni = New System.Windows.Forms.ComboBox()
        Me.txtPrijmeniSetreny = New System.Windows.Forms.TextBox()
        Me.txtJmenoSetreny = New System.Windows.Forms.TextBox()
        Me.WizardPageDPS = New DevExpress.XtraWizard.WizardPage()
        Me.cmbOkrsekDPS = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.deNarozenDPS = New DevExpress.XtraEditors.DateEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cmbDPS = New System.Windows.Forms.ComboBox()
        Me.txtPrijmeniDPS = New System.Windows.Forms.TextBox()
        Me.txtJmenoDPS = New System.Windows.Forms.TextBox()
        CType(Me.bsWizard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.erpMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WizardControlKlient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardControlKlient.SuspendLayout()
        Me.WizardPageZdroj.SuspendLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkZajemce.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrimo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CompletionWizardPage1.SuspendLayout()
        CType(Me.chkZobrazitKartu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPageKlient.SuspendLayout()
        CType(Me.cmbOkrsekPrimo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deNarozen.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deNarozen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPageSetreny.SuspendLayout()
        CType(Me.cmbOkrsekSetreni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deNarozenSetreny.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deNarozenSetreny.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPageDPS.SuspendLayout()
        CType(Me.cmbOkrsekDPS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deNarozenDPS.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deNarozenDPS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsWizard
        '
        Me.bsWizard.DataSource = GetType(NovyKlientData)
        '
        'erpMain
        '
        Me.erpMain.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.erpMain.ContainerControl = Me
        '
        'WizardControlKlient
        '
        Me.WizardControlKlient.CancelText = "Zrušit"
        Me.WizardControlKlient.Controls.Add(Me.WelcomeWizardPage1)
        Me.WizardControlKlient.Controls.Add(Me.WizardPageZdroj)
        Me.WizardControlKlient.Controls.Add(Me.CompletionWizardPage1)
        Me.WizardControlKlient.Controls.Add(Me.WizardPageKlient)
        Me.WizardControlKlient.Controls.Add(Me.WizardPageSetreny)
        Me.WizardControlKlient.Controls.Add(Me.WizardPageDPS)
        Me.WizardControlKlient.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WizardControlKlient.FinishText = "Dokončit"
        Me.WizardControlKlient.Image = My.Resources.Resources.klienti128x128
        Me.WizardControlKlient.ImageLayout = System.Windows.Forms.ImageLayout.None
        Me.WizardControlKlient.Location = New System.Drawing.Point(0, 0)
        Me.WizardControlKlient.Name = "WizardControlKlient"
        Me.WizardControlKlient.NextText = "&Další >"
        Me.WizardControlKlient.Pages.AddRange(New DevExpress.XtraWizard.BaseWizardPage() {Me.WelcomeWizardPage1, Me.WizardPageZdroj, Me.WizardPageKlient, Me.WizardPageSetreny, Me.WizardPageDPS, Me.CompletionWizardPage1})
        Me.WizardControlKlient.PreviousText = "< &Zpět"
        Me.WizardControlKlient.Size = New System.Drawing.Size(526, 399)
        Me.WizardControlKlient.Text = "Klient"
        Me.WizardControlKlient.UseAcceptButton = False
        Me.WizardControlKlient.UseCancelButton = False
        '
        'WelcomeWizardPage1
        '
        Me.WelcomeWizardPage1.IntroductionText = "Tento průvodce Vám umožní rychle založit kartu klienta."
        Me.WelcomeWizardPage1.Name = "WelcomeWizardPage1"
        Me.WelcomeWizardPage1.ProceedText = "Pokračujte klepnutím na tlačítko Další."
        Me.WelcomeWizardPage1.Size = New System.Drawing.Size(309, 243)
        Me.WelcomeWizardPage1.Text = "Vítejte v průvodci přidáním nového klienta"
        '
        'WizardPageZdroj
        '
        Me.WizardPageZdroj.Controls.Add(Me.CheckEdit1)
        Me.WizardPageZdroj.Controls.Add(Me.chkZajemce)
        Me.WizardPageZdroj.Controls.Add(Me.chkPrimo)
        Me.WizardPageZdroj.DescriptionText = "Zvolte, jakým způsobem zadáte údaje nového klienta."
        Me.WizardPageZdroj.Name = "WizardPageZdroj"
        Me.WizardPageZdroj.Size = New System.Drawing.Size(494, 254)
        Me.WizardPageZdroj.Text = "Zdroj dat"
        '
        'CheckEdit1
        '
        Me.CheckEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsWizard, "Z_KNIHY_DPS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckEdit1.Location = New System.Drawing.Point(185, 107)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "Z knihy DPS"
        Me.CheckEdit1.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.CheckEdit1.Properties.RadioGroupIndex = 1
        Me.CheckEdit1.Size = New System.Drawing.Size(187, 19)
        Me.CheckEdit1.TabIndex = 2
        Me.CheckEdit1.TabStop = False
        '
        'chkZajemce
        '
        Me.chkZajemce.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsWizard, "Z_KNIHY_SETRENI", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkZajemce.Location = New System.Drawing.Point(185, 82)
        Me.chkZajemce.Name = "chkZajemce"
        Me.chkZajemce.Properties.Caption = "Z knihy šetření"
        Me.chkZajemce.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkZajemce.Properties.RadioGroupIndex = 1
        Me.chkZajemce.Size = New System.Drawing.Size(187, 19)
        Me.chkZajemce.TabIndex = 1
        Me.chkZajemce.TabStop = False
        '
        'chkPrimo
        '
        Me.chkPrimo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsWizard, "PRIMO_ZADAT", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkPrimo.Location = New System.Drawing.Point(185, 57)
        Me.chkPrimo.Name = "chkPrimo"
        Me.chkPrimo.Properties.Caption = "Zadat přímo"
        Me.chkPrimo.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkPrimo.Properties.RadioGroupIndex = 1
        Me.chkPrimo.Size = New System.Drawing.Size(187, 19)
        Me.chkPrimo.TabIndex = 0
        Me.chkPrimo.TabStop = False
        '
        'CompletionWizardPage1
        '
        Me.CompletionWizardPage1.Controls.Add(Me.chkZobrazitKartu)
        Me.CompletionWizardPage1.FinishText = "Úspěšně jste dokončili průvodce přidáním nového klienta."
        Me.CompletionWizardPage1.Name = "CompletionWizardPage1"
        Me.CompletionWizardPage1.ProceedText = "Pro ukončení průvodce klikněte na tlačítko Dokončit."
        Me.CompletionWizardPage1.Size = New System.Drawing.Size(309, 266)
        Me.CompletionWizardPage1.Text = "Dokončení"
        '
        'chkZobrazitKartu
        '
        Me.chkZobrazitKartu.EditValue = True
        Me.chkZobrazitKartu.Location = New System.Drawing.Point(27, 193)
        Me.chkZobrazitKartu.Name = "chkZobrazitKartu"
        Me.chkZobrazitKartu.Properties.Caption = "Po založení kartu ihned zobrazit"
        Me.chkZobrazitKartu.Size = New System.Drawing.Size(215, 19)
        Me.chkZobrazitKartu.TabIndex = 0
        '
        'WizardPageKlient
        '
        Me.WizardPageKlient.Controls.Add(Me.cmbOkrsekPrimo)
        Me.WizardPageKlient.Controls.Add(Me.Label1)
        Me.WizardPageKlient.Controls.Add(Me.deNarozen)
        Me.WizardPageKlient.Controls.Add(Me.txtPrijmeniPrimo)
        Me.WizardPageKlient.Controls.Add(Me.txtJmenoPrimo)
        Me.WizardPageKlient.Controls.Add(Me.Label2)
        Me.WizardPageKlient.Controls.Add(Me.Label6)
        Me.WizardPageKlient.Controls.Add(Me.Label5)
        Me.WizardPageKlient.DescriptionText = "Zadejte základní údaje nového klienta."
        Me.WizardPageKlient.Name = "WizardPageKlient"
        Me.WizardPageKlient.Size = New System.Drawing.Size(494, 254)
        Me.WizardPageKlient.Text = "Přímé zadání"
        '
        'cmbOkrsekPrimo
        '
        Me.cmbOkrsekPrimo.Location = New System.Drawing.Point(300, 94)
        Me.cmbOkrsekPrimo.Name = "cmbOkrsekPrimo"
        Me.cmbOkrsekPrimo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbOkrsekPrimo.Size = New System.Drawing.Size(148, 20)
        Me.cmbOkrsekPrimo.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(201, 97)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Okrsek:"
        '
        'deNarozen
        '
        Me.deNarozen.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsWizard, "NAROZEN", True))
        Me.deNarozen.EditValue = Nothing
        Me.deNarozen.Location = New System.Drawing.Point(300, 173)
        Me.deNarozen.Name = "deNarozen"
        Me.deNarozen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deNarozen.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deNarozen.Size = New System.Drawing.Size(148, 20)
        Me.deNarozen.TabIndex = 7
        '
        'txtPrijmeniPrimo
        '
        Me.txtPrijmeniPrimo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWizard, "PRIJMENI", True))
        Me.txtPrijmeniPrimo.Location = New System.Drawing.Point(300, 147)
        Me.txtPrijmeniPrimo.Name = "txtPrijmeniPrimo"
        Me.txtPrijmeniPrimo.Size = New System.Drawing.Size(148, 23)
        Me.txtPrijmeniPrimo.TabIndex = 5
        '
        'txtJmenoPrimo
        '
        Me.txtJmenoPrimo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWizard, "JMENO", True))
        Me.txtJmenoPrimo.Location = New System.Drawing.Point(300, 120)
        Me.txtJmenoPrimo.Name = "txtJmenoPrimo"
        Me.txtJmenoPrimo.Size = New System.Drawing.Size(148, 23)
        Me.txtJmenoPrimo.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(201, 176)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Datum narození:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(201, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Příjmení:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(201, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Jméno:"
        '
        'WizardPageSetreny
        '
        Me.WizardPageSetreny.Controls.Add(Me.cmbOkrsekSetreni)
        Me.WizardPageSetreny.Controls.Add(Me.Label3)
        Me.WizardPageSetreny.Controls.Add(Me.deNarozenSetreny)
        Me.WizardPageSetreny.Controls.Add(Me.Label10)
        Me.WizardPageSetreny.Controls.Add(Me.Label11)
        Me.WizardPageSetreny.Controls.Add(Me.Label12)
        Me.WizardPageSetreny.Controls.Add(Me.Label15)
        Me.WizardPageSetreny.Controls.Add(Me.cmbSetreni)
        Me.WizardPageSetreny.Controls.Add(Me.txtPrijmeniSetreny)
        Me.WizardPageSetreny.Controls.Add(Me.txtJmenoSetreny)
        Me.WizardPageSetreny.DescriptionText = "Vyberte ze seznamu budoucího klienta a doplňte další údaje, pro založení nového kl" & _
    "ienta."
        Me.WizardPageSetreny.Name = "WizardPageSetreny"
        Me.WizardPageSetreny.Size = New System.Drawing.Size(494, 254)
        Me.WizardPageSetreny.Text = "Z knihy šetření"
        '
        'cmbOkrsekSetreni
        '
        Me.cmbOkrsekSetreni.Location = New System.Drawing.Point(300, 94)
        Me.cmbOkrsekSetreni.Name = "cmbOkrsekSetreni"
        Me.cmbOkrsekSetreni.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbOkrsekSetreni.Size = New System.Drawing.Size(148, 20)
        Me.cmbOkrsekSetreni.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(201, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Okrsek:"
        '
        'deNarozenSetreny
        '
        Me.deNarozenSetreny.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsWizard, "NAROZEN", True))
        Me.deNarozenSetreny.EditValue = Nothing
        Me.deNarozenSetreny.Location = New System.Drawing.Point(300, 173)
        Me.deNarozenSetreny.Name = "deNarozenSetreny"
        Me.deNarozenSetreny.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deNarozenSetreny.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deNarozenSetreny.Size = New System.Drawing.Size(148, 20)
        Me.deNarozenSetreny.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(201, 176)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(93, 13)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Datum narození:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(201, 150)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Příjmení:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(201, 123)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Jméno:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(201, 70)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Šetřený:"
        '
        'cmbSetreni
        '
        Me.cmbSetreni.DisplayMember = "ID"
        Me.cmbSetreni.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSetreni.FormattingEnabled = True
        Me.cmbSetreni.Location = New System.Drawing.Point(300, 67)
        Me.cmbSetreni.Name = "cmbSetreni"
        Me.cmbSetreni.Size = New System.Drawing.Size(148, 23)
        Me.cmbSetreni.TabIndex = 1
        Me.cmbSetreni.ValueMember = "ID"
        '
        'txtPrijmeniSetreny
        '
        Me.txtPrijmeniSetreny.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWizard, "PRIJMENI", True))
        Me.txtPrijmeniSetreny.Location = New System.Drawing.Point(300, 147)
        Me.txtPrijmeniSetreny.Name = "txtPrijmeniSetreny"
        Me.txtPrijmeniSetreny.Size = New System.Drawing.Size(148, 23)
        Me.txtPrijmeniSetreny.TabIndex = 7
        '
        'txtJmenoSetreny
        '
        Me.txtJmenoSetreny.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWizard, "JMENO", True))
        Me.txtJmenoSetreny.Location = New System.Drawing.Point(300, 120)
        Me.txtJmenoSetreny.Name = "txtJmenoSetreny"
        Me.txtJmenoSetreny.Size = New System.Drawing.Size(148, 23)
        Me.txtJmenoSetreny.TabIndex = 5
        '
        'WizardPageDPS
        '
        Me.WizardPageDPS.Controls.Add(Me.cmbOkrsekDPS)
        Me.WizardPageDPS.Controls.Add(Me.Label4)
        Me.WizardPageDPS.Controls.Add(Me.deNarozenDPS)
        Me.WizardPageDPS.Controls.Add(Me.Label13)
        Me.WizardPageDPS.Controls.Add(Me.Label14)
        Me.WizardPageDPS.Controls.Add(Me.Label16)
        Me.WizardPageDPS.Controls.Add(Me.Label17)
        Me.WizardPageDPS.Controls.Add(Me.cmbDPS)
        Me.WizardPageDPS.Controls.Add(Me.txtPrijmeniDPS)
        Me.WizardPageDPS.Controls.Add(Me.txtJmenoDPS)
        Me.WizardPageDPS.DescriptionText = "Vyberte ze seznamu budoucího klienta a doplňte další údaje, pro založení nového kl" & _
    "ienta."
        Me.WizardPageDPS.Name = "WizardPageDPS"
        Me.WizardPageDPS.Size = New System.Drawing.Size(494, 254)
        Me.WizardPageDPS.Text = "Z knihy DPS"
        '
        'cmbOkrsekDPS
        '
        Me.cmbOkrsekDPS.Location = New System.Drawing.Point(300, 94)
        Me.cmbOkrsekDPS.Name = "cmbOkrsekDPS"
        Me.cmbOkrsekDPS.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbOkrsekDPS.Size = New System.Drawing.Size(148, 20)
        Me.cmbOkrsekDPS.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(201, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Okrsek:"
        '
        'deNarozenDPS
        '
        Me.deNarozenDPS.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsWizard, "NAROZEN", True))
        Me.deNarozenDPS.EditValue = Nothing
        Me.deNarozenDPS.Location = New System.Drawing.Point(300, 173)
        Me.deNarozenDPS.Name = "deNarozenDPS"
        Me.deNarozenDPS.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deNarozenDPS.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deNarozenDPS.Size = New System.Drawing.Size(148, 20)
        Me.deNarozenDPS.TabIndex = 9
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(201, 176)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(93, 13)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Datum narození:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(201, 150)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 13)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Příjmení:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(201, 123)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 13)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "Jméno:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label17.Location = New System.Drawing.Point(201, 70)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Obyvatel:"
        '
        'cmbDPS
        '
        Me.cmbDPS.DisplayMember = "ID"
        Me.cmbDPS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDPS.FormattingEnabled = True
        Me.cmbDPS.Location = New System.Drawing.Point(300, 67)
        Me.cmbDPS.Name = "cmbDPS"
        Me.cmbDPS.Size = New System.Drawing.Size(148, 23)
        Me.cmbDPS.TabIndex = 1
        Me.cmbDPS.ValueMember = "ID"
        '
        'txtPrijmeniDPS
        '
        Me.txtPrijmeniDPS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWizard, "PRIJMENI", True))
        Me.txtPrijmeniDPS.Location = New System.Drawing.Point(300, 147)
        Me.txtPrijmeniDPS.Name = "txtPrijmeniDPS"
        Me.txtPrijmeniDPS.Size = New System.Drawing.Size(148, 23)
        Me.txtPrijmeniDPS.TabIndex = 7
        '
        'txtJmenoDPS
        '
        Me.txtJmenoDPS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWizard, "JMENO", True))
        Me.txtJmenoDPS.Location = New System.Drawing.Point(300, 120)
        Me.txtJmenoDPS.Name = "txtJmenoDPS"
        Me.txtJmenoDPS.Size = New System.Drawing.Size(148, 23)
        Me.txtJmenoDPS.TabIndex = 5
        '
        'frmNovyKlient2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(526, 399)
        Me.Controls.Add(Me.WizardControlKlient)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Icon = My.Resources.Resources.klient_ikona
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNovyKlient2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Založení nového klienta"
        CType(Me.bsWizard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.erpMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WizardControlKlient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardControlKlient.ResumeLayout(False)
        Me.WizardPageZdroj.ResumeLayout(False)
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkZajemce.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrimo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CompletionWizardPage1.ResumeLayout(False)
        CType(Me.chkZobrazitKartu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPageKlient.ResumeLayout(False)
        Me.WizardPageKlient.PerformLayout()
        CType(Me.cmbOkrsekPrimo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deNarozen.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deNarozen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPageSetreny.ResumeLayout(False)
        Me.WizardPageSetreny.PerformLayout()
        CType(Me.cmbOkrsekSetreni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deNarozenSetreny.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deNarozenSetreny.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPageDPS.ResumeLayout(False)
        Me.WizardPageDPS.PerformLayout()
        CType(Me.cmbOkrsekDPS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deNarozenDPS.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deNarozenDPS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents erpMain As System.Windows.Forms.ErrorProvider
    Friend WithEvents WizardControlKlient As DevExpress.XtraWizard.WizardControl
    Friend WithEvents WelcomeWizardPage1 As DevExpress.XtraWizard.WelcomeWizardPage
    Friend WithEvents WizardPageZdroj As DevExpress.XtraWizard.WizardPage
    Friend WithEvents chkZajemce As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPrimo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CompletionWizardPage1 As DevExpress.XtraWizard.CompletionWizardPage
    Friend WithEvents chkZobrazitKartu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents WizardPageKlient As DevExpress.XtraWizard.WizardPage
    Friend WithEvents deNarozen As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtPrijmeniPrimo As System.Windows.Forms.TextBox
    Friend WithEvents txtJmenoPrimo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents WizardPageSetreny As DevExpress.XtraWizard.WizardPage
    Friend WithEvents deNarozenSetreny As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cmbSetreni As System.Windows.Forms.ComboBox
    Friend WithEvents txtPrijmeniSetreny As System.Windows.Forms.TextBox
    Friend WithEvents txtJmenoSetreny As System.Windows.Forms.TextBox
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbOkrsekPrimo As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents cmbOkrsekSetreni As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents WizardPageDPS As DevExpress.XtraWizard.WizardPage
    Friend WithEvents cmbOkrsekDPS As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents deNarozenDPS As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmbDPS As System.Windows.Forms.ComboBox
    Friend WithEvents txtPrijmeniDPS As System.Windows.Forms.TextBox
    Friend WithEvents txtJmenoDPS As System.Windows.Forms.TextBox
End Class
