<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIPP2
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
        Me.WizardControlIPP = New DevExpress.XtraWizard.WizardControl()
        Me.WelcomeWizardPage1 = New DevExpress.XtraWizard.WelcomeWizardPage()
        Me.WizardPage1 = New DevExpress.XtraWizard.WizardPage()
        Me.cmbKlicovy = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblKlicovy = New System.Windows.Forms.Label()
        Me.CompletionWizardPage1 = New DevExpress.XtraWizard.CompletionWizardPage()
        Me.btnTisk2 = New DevExpress.XtraEditors.SimpleButton()
        Me.lnkHistorieZaznamy = New System.Windows.Forms.LinkLabel()
        Me.WizardPage2 = New DevExpress.XtraWizard.WizardPage()
        Me.lnkPrevzitSituaci = New System.Windows.Forms.LinkLabel()
        Me.txtPopisSituace = New System.Windows.Forms.TextBox()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.WizardPage3 = New DevExpress.XtraWizard.WizardPage()
        Me.linkLabelCasto = New System.Windows.Forms.LinkLabel()
        Me.lnkPrevzitCil = New System.Windows.Forms.LinkLabel()
        Me.txtOsobniCil = New System.Windows.Forms.TextBox()
        Me.WizardPage4 = New DevExpress.XtraWizard.WizardPage()
        Me.lnkPrevzitZamereni = New System.Windows.Forms.LinkLabel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.WizardPage5 = New DevExpress.XtraWizard.WizardPage()
        Me.lnkPrevzitRizika = New System.Windows.Forms.LinkLabel()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.WizardPage6 = New DevExpress.XtraWizard.WizardPage()
        Me.lnkPrevzitVlastniZdroje = New System.Windows.Forms.LinkLabel()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.WizardPage7 = New DevExpress.XtraWizard.WizardPage()
        Me.btnNacist2 = New DevExpress.XtraEditors.SimpleButton()
        Me.grdTabulkaUkony = New DevExpress.XtraGrid.GridControl()
        Me.bsSeznamUkonu = New System.Windows.Forms.BindingSource(Me.components)
        Me.grdTabulkaUkonyView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAZEV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lnkJina = New System.Windows.Forms.LinkLabel()
        Me.lblPodrobnyPopis = New System.Windows.Forms.Label()
        Me.WizardPage8 = New DevExpress.XtraWizard.WizardPage()
        Me.lnkPrevzitHodnoceniOrganizace = New System.Windows.Forms.LinkLabel()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.WizardPage9 = New DevExpress.XtraWizard.WizardPage()
        Me.lnkPrevzitHodnoceniKlienta = New System.Windows.Forms.LinkLabel()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.WizardPage10 = New DevExpress.XtraWizard.WizardPage()
        Me.lnkPrevzitPoznamky = New System.Windows.Forms.LinkLabel()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.WizardPage11 = New DevExpress.XtraWizard.WizardPage()
        Me.deDatumSestaveni = New DevExpress.XtraEditors.DateEdit()
        Me.grpDatumPristiRevize = New System.Windows.Forms.GroupBox()
        Me.btn12Mesicu2 = New DevExpress.XtraEditors.SimpleButton()
        Me.deDatumUdalost = New DevExpress.XtraEditors.DateEdit()
        Me.btn6Mesicu2 = New DevExpress.XtraEditors.SimpleButton()
        Me.chkUdalost = New System.Windows.Forms.CheckBox()
        Me.btn3Mesice2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.WizardControlIPP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardControlIPP.SuspendLayout()
        Me.WizardPage1.SuspendLayout()
        CType(Me.cmbKlicovy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CompletionWizardPage1.SuspendLayout()
        Me.WizardPage2.SuspendLayout()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPage3.SuspendLayout()
        Me.WizardPage4.SuspendLayout()
        Me.WizardPage5.SuspendLayout()
        Me.WizardPage6.SuspendLayout()
        Me.WizardPage7.SuspendLayout()
        CType(Me.grdTabulkaUkony, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSeznamUkonu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTabulkaUkonyView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPage8.SuspendLayout()
        Me.WizardPage9.SuspendLayout()
        Me.WizardPage10.SuspendLayout()
        Me.WizardPage11.SuspendLayout()
        CType(Me.deDatumSestaveni.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumSestaveni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDatumPristiRevize.SuspendLayout()
        CType(Me.deDatumUdalost.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumUdalost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WizardControlIPP
        '
        Me.WizardControlIPP.CancelText = "Zrušit"
        Me.WizardControlIPP.Controls.Add(Me.WelcomeWizardPage1)
        Me.WizardControlIPP.Controls.Add(Me.WizardPage1)
        Me.WizardControlIPP.Controls.Add(Me.CompletionWizardPage1)
        Me.WizardControlIPP.Controls.Add(Me.WizardPage2)
        Me.WizardControlIPP.Controls.Add(Me.WizardPage3)
        Me.WizardControlIPP.Controls.Add(Me.WizardPage4)
        Me.WizardControlIPP.Controls.Add(Me.WizardPage5)
        Me.WizardControlIPP.Controls.Add(Me.WizardPage6)
        Me.WizardControlIPP.Controls.Add(Me.WizardPage7)
        Me.WizardControlIPP.Controls.Add(Me.WizardPage8)
        Me.WizardControlIPP.Controls.Add(Me.WizardPage9)
        Me.WizardControlIPP.Controls.Add(Me.WizardPage10)
        Me.WizardControlIPP.Controls.Add(Me.WizardPage11)
        Me.WizardControlIPP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WizardControlIPP.FinishText = "&Dokončit"
        Me.WizardControlIPP.Location = New System.Drawing.Point(0, 0)
        Me.WizardControlIPP.Name = "WizardControlIPP"
        Me.WizardControlIPP.NextText = "&Další >"
        Me.WizardControlIPP.Pages.AddRange(New DevExpress.XtraWizard.BaseWizardPage() {Me.WelcomeWizardPage1, Me.WizardPage1, Me.WizardPage2, Me.WizardPage3, Me.WizardPage4, Me.WizardPage5, Me.WizardPage6, Me.WizardPage7, Me.WizardPage8, Me.WizardPage9, Me.WizardPage10, Me.WizardPage11, Me.CompletionWizardPage1})
        Me.WizardControlIPP.PreviousText = "< &Zpět"
        Me.WizardControlIPP.Size = New System.Drawing.Size(698, 358)
        Me.WizardControlIPP.Text = ""
        Me.WizardControlIPP.UseAcceptButton = False
        Me.WizardControlIPP.UseCancelButton = False
        '
        'WelcomeWizardPage1
        '
        Me.WelcomeWizardPage1.IntroductionText = "Tento průvodce Vám pomůže sestavit IPP pomocí série navazujících kroků spolu s vy" & _
            "světlivkami a příklady."
        Me.WelcomeWizardPage1.Name = "WelcomeWizardPage1"
        Me.WelcomeWizardPage1.ProceedText = "Pokračujte klepnutím na tlačítko Další."
        Me.WelcomeWizardPage1.Size = New System.Drawing.Size(481, 202)
        Me.WelcomeWizardPage1.Text = "Vítejte v průvodci sestavením individuálního plánu"
        '
        'WizardPage1
        '
        Me.WizardPage1.Controls.Add(Me.cmbKlicovy)
        Me.WizardPage1.Controls.Add(Me.lblKlicovy)
        Me.WizardPage1.DescriptionText = "Určete, který klíčový pracovník bude mít tohoto klienta na starosti. Nemusí se nu" & _
            "tně jednat o jeho výchozí pečovatelku."
        Me.WizardPage1.Name = "WizardPage1"
        Me.WizardPage1.Size = New System.Drawing.Size(666, 213)
        Me.WizardPage1.Text = "Klíčový pracovník (1/11)"
        '
        'cmbKlicovy
        '
        Me.cmbKlicovy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbKlicovy.EditValue = ""
        Me.cmbKlicovy.Location = New System.Drawing.Point(371, 145)
        Me.cmbKlicovy.Name = "cmbKlicovy"
        Me.cmbKlicovy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbKlicovy.Properties.NullText = ""
        Me.cmbKlicovy.Properties.View = Me.GridView1
        Me.cmbKlicovy.Size = New System.Drawing.Size(292, 20)
        Me.cmbKlicovy.TabIndex = 1
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'lblKlicovy
        '
        Me.lblKlicovy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKlicovy.AutoSize = True
        Me.lblKlicovy.Location = New System.Drawing.Point(237, 150)
        Me.lblKlicovy.Name = "lblKlicovy"
        Me.lblKlicovy.Size = New System.Drawing.Size(103, 15)
        Me.lblKlicovy.TabIndex = 0
        Me.lblKlicovy.Text = "Klíčový pracovník:"
        '
        'CompletionWizardPage1
        '
        Me.CompletionWizardPage1.Controls.Add(Me.btnTisk2)
        Me.CompletionWizardPage1.Controls.Add(Me.lnkHistorieZaznamy)
        Me.CompletionWizardPage1.FinishText = "Úspěšně jste dokončili sestavení IPP. To je pocit!"
        Me.CompletionWizardPage1.Name = "CompletionWizardPage1"
        Me.CompletionWizardPage1.ProceedText = "Klepněte na tlačítko ""Dokončit""."
        Me.CompletionWizardPage1.Size = New System.Drawing.Size(481, 225)
        Me.CompletionWizardPage1.Text = "Průvodce je hotov"
        '
        'btnTisk2
        '
        Me.btnTisk2.Image = Global.PELVALIX.My.Resources.Resources.tisk16x16
        Me.btnTisk2.Location = New System.Drawing.Point(346, 186)
        Me.btnTisk2.Name = "btnTisk2"
        Me.btnTisk2.Size = New System.Drawing.Size(131, 29)
        Me.btnTisk2.TabIndex = 0
        Me.btnTisk2.Text = "Vytisknout IPP..."
        '
        'lnkHistorieZaznamy
        '
        Me.lnkHistorieZaznamy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkHistorieZaznamy.AutoSize = True
        Me.lnkHistorieZaznamy.Location = New System.Drawing.Point(407, 189)
        Me.lnkHistorieZaznamy.Name = "lnkHistorieZaznamy"
        Me.lnkHistorieZaznamy.Size = New System.Drawing.Size(80, 15)
        Me.lnkHistorieZaznamy.TabIndex = 1
        Me.lnkHistorieZaznamy.TabStop = True
        Me.lnkHistorieZaznamy.Text = "Historie změn"
        '
        'WizardPage2
        '
        Me.WizardPage2.Controls.Add(Me.lnkPrevzitSituaci)
        Me.WizardPage2.Controls.Add(Me.txtPopisSituace)
        Me.WizardPage2.DescriptionText = "Zde zapište v jaké situaci se klient nachází."
        Me.WizardPage2.Name = "WizardPage2"
        Me.WizardPage2.Size = New System.Drawing.Size(666, 213)
        Me.WizardPage2.Text = "Popis situace (2/11)"
        '
        'lnkPrevzitSituaci
        '
        Me.lnkPrevzitSituaci.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkPrevzitSituaci.AutoSize = True
        Me.lnkPrevzitSituaci.Location = New System.Drawing.Point(530, 0)
        Me.lnkPrevzitSituaci.Name = "lnkPrevzitSituaci"
        Me.lnkPrevzitSituaci.Size = New System.Drawing.Size(138, 15)
        Me.lnkPrevzitSituaci.TabIndex = 0
        Me.lnkPrevzitSituaci.TabStop = True
        Me.lnkPrevzitSituaci.Text = "Převzít z předchozí revize"
        '
        'txtPopisSituace
        '
        Me.txtPopisSituace.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPopisSituace.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "POPIS_SITUACE", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPopisSituace.Location = New System.Drawing.Point(3, 16)
        Me.txtPopisSituace.Multiline = True
        Me.txtPopisSituace.Name = "txtPopisSituace"
        Me.txtPopisSituace.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPopisSituace.Size = New System.Drawing.Size(660, 194)
        Me.txtPopisSituace.TabIndex = 1
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.Revize)
        '
        'WizardPage3
        '
        Me.WizardPage3.Controls.Add(Me.linkLabelCasto)
        Me.WizardPage3.Controls.Add(Me.lnkPrevzitCil)
        Me.WizardPage3.Controls.Add(Me.txtOsobniCil)
        Me.WizardPage3.DescriptionText = "Zde zapište osobní cíl nebo osobní cíle klienta. Cíl by měl být dosažitelný a měř" & _
            "itelný."
        Me.WizardPage3.Name = "WizardPage3"
        Me.WizardPage3.Size = New System.Drawing.Size(666, 213)
        Me.WizardPage3.Text = "Osobní cíl (3/11)"
        '
        'linkLabelCasto
        '
        Me.linkLabelCasto.AutoSize = True
        Me.linkLabelCasto.Location = New System.Drawing.Point(321, 0)
        Me.linkLabelCasto.Name = "linkLabelCasto"
        Me.linkLabelCasto.Size = New System.Drawing.Size(181, 15)
        Me.linkLabelCasto.TabIndex = 0
        Me.linkLabelCasto.TabStop = True
        Me.linkLabelCasto.Text = "Vybrat z často používaných cílů..."
        '
        'lnkPrevzitCil
        '
        Me.lnkPrevzitCil.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkPrevzitCil.AutoSize = True
        Me.lnkPrevzitCil.Location = New System.Drawing.Point(530, 0)
        Me.lnkPrevzitCil.Name = "lnkPrevzitCil"
        Me.lnkPrevzitCil.Size = New System.Drawing.Size(138, 15)
        Me.lnkPrevzitCil.TabIndex = 1
        Me.lnkPrevzitCil.TabStop = True
        Me.lnkPrevzitCil.Text = "Převzít z předchozí revize"
        '
        'txtOsobniCil
        '
        Me.txtOsobniCil.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOsobniCil.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "oscil", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtOsobniCil.Location = New System.Drawing.Point(3, 16)
        Me.txtOsobniCil.Multiline = True
        Me.txtOsobniCil.Name = "txtOsobniCil"
        Me.txtOsobniCil.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOsobniCil.Size = New System.Drawing.Size(660, 194)
        Me.txtOsobniCil.TabIndex = 2
        '
        'WizardPage4
        '
        Me.WizardPage4.Controls.Add(Me.lnkPrevzitZamereni)
        Me.WizardPage4.Controls.Add(Me.TextBox2)
        Me.WizardPage4.DescriptionText = "Zde zapište zaměření péče. Zaměření péče není pouhým výčtem poskytovaných činnost" & _
            "í, ale obsahuje další skutečnosti, na které budete chtít při poskytování služby " & _
            "brát zřetel."
        Me.WizardPage4.Name = "WizardPage4"
        Me.WizardPage4.Size = New System.Drawing.Size(666, 213)
        Me.WizardPage4.Text = "Zaměření péče (4/11)"
        '
        'lnkPrevzitZamereni
        '
        Me.lnkPrevzitZamereni.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkPrevzitZamereni.AutoSize = True
        Me.lnkPrevzitZamereni.Location = New System.Drawing.Point(530, 0)
        Me.lnkPrevzitZamereni.Name = "lnkPrevzitZamereni"
        Me.lnkPrevzitZamereni.Size = New System.Drawing.Size(138, 15)
        Me.lnkPrevzitZamereni.TabIndex = 0
        Me.lnkPrevzitZamereni.TabStop = True
        Me.lnkPrevzitZamereni.Text = "Převzít z předchozí revize"
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "zamerenipece", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox2.Location = New System.Drawing.Point(3, 16)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(660, 194)
        Me.TextBox2.TabIndex = 1
        '
        'WizardPage5
        '
        Me.WizardPage5.Controls.Add(Me.lnkPrevzitRizika)
        Me.WizardPage5.Controls.Add(Me.TextBox9)
        Me.WizardPage5.DescriptionText = "Popište rizika, s nimiž se můžete při poskytování služby tomuto klientovi setkat," & _
            " a uveďte způsoby, jak tato rizika eliminovat."
        Me.WizardPage5.Name = "WizardPage5"
        Me.WizardPage5.Size = New System.Drawing.Size(666, 213)
        Me.WizardPage5.Text = "Rizika (5/11)"
        '
        'lnkPrevzitRizika
        '
        Me.lnkPrevzitRizika.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkPrevzitRizika.AutoSize = True
        Me.lnkPrevzitRizika.Location = New System.Drawing.Point(530, 0)
        Me.lnkPrevzitRizika.Name = "lnkPrevzitRizika"
        Me.lnkPrevzitRizika.Size = New System.Drawing.Size(138, 15)
        Me.lnkPrevzitRizika.TabIndex = 0
        Me.lnkPrevzitRizika.TabStop = True
        Me.lnkPrevzitRizika.Text = "Převzít z předchozí revize"
        '
        'TextBox9
        '
        Me.TextBox9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "RIZIKA", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox9.Location = New System.Drawing.Point(3, 16)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox9.Size = New System.Drawing.Size(660, 194)
        Me.TextBox9.TabIndex = 1
        '
        'WizardPage6
        '
        Me.WizardPage6.Controls.Add(Me.lnkPrevzitVlastniZdroje)
        Me.WizardPage6.Controls.Add(Me.TextBox6)
        Me.WizardPage6.DescriptionText = "Klient sice potřebuje sociální službu, nicméně některé věci zvládne vlastními sil" & _
            "ami. Popište, které to jsou."
        Me.WizardPage6.Name = "WizardPage6"
        Me.WizardPage6.Size = New System.Drawing.Size(666, 213)
        Me.WizardPage6.Text = "Vlastní zdroje (6/11)"
        '
        'lnkPrevzitVlastniZdroje
        '
        Me.lnkPrevzitVlastniZdroje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkPrevzitVlastniZdroje.AutoSize = True
        Me.lnkPrevzitVlastniZdroje.Location = New System.Drawing.Point(530, 0)
        Me.lnkPrevzitVlastniZdroje.Name = "lnkPrevzitVlastniZdroje"
        Me.lnkPrevzitVlastniZdroje.Size = New System.Drawing.Size(138, 15)
        Me.lnkPrevzitVlastniZdroje.TabIndex = 0
        Me.lnkPrevzitVlastniZdroje.TabStop = True
        Me.lnkPrevzitVlastniZdroje.Text = "Převzít z předchozí revize"
        '
        'TextBox6
        '
        Me.TextBox6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "VLASTNIZDROJE", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox6.Location = New System.Drawing.Point(3, 16)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox6.Size = New System.Drawing.Size(660, 194)
        Me.TextBox6.TabIndex = 1
        '
        'WizardPage7
        '
        Me.WizardPage7.Controls.Add(Me.btnNacist2)
        Me.WizardPage7.Controls.Add(Me.grdTabulkaUkony)
        Me.WizardPage7.Controls.Add(Me.lnkJina)
        Me.WizardPage7.Controls.Add(Me.lblPodrobnyPopis)
        Me.WizardPage7.DescriptionText = ""
        Me.WizardPage7.Name = "WizardPage7"
        Me.WizardPage7.Size = New System.Drawing.Size(666, 213)
        Me.WizardPage7.Text = "Podrobný popis činností (7/11)"
        '
        'btnNacist2
        '
        Me.btnNacist2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNacist2.Appearance.Options.UseTextOptions = True
        Me.btnNacist2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnNacist2.Image = Global.PELVALIX.My.Resources.Resources.ukony16x16
        Me.btnNacist2.Location = New System.Drawing.Point(535, 3)
        Me.btnNacist2.Name = "btnNacist2"
        Me.btnNacist2.Size = New System.Drawing.Size(128, 38)
        Me.btnNacist2.TabIndex = 1
        Me.btnNacist2.Text = "Načíst činnosti z aktuální smlouvy"
        '
        'grdTabulkaUkony
        '
        Me.grdTabulkaUkony.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdTabulkaUkony.DataSource = Me.bsSeznamUkonu
        Me.grdTabulkaUkony.Location = New System.Drawing.Point(3, 82)
        Me.grdTabulkaUkony.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grdTabulkaUkony.MainView = Me.grdTabulkaUkonyView
        Me.grdTabulkaUkony.Name = "grdTabulkaUkony"
        Me.grdTabulkaUkony.Size = New System.Drawing.Size(660, 128)
        Me.grdTabulkaUkony.TabIndex = 3
        Me.grdTabulkaUkony.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdTabulkaUkonyView})
        '
        'bsSeznamUkonu
        '
        Me.bsSeznamUkonu.AllowNew = False
        Me.bsSeznamUkonu.DataSource = GetType(PELVALIX.SpSeznamUkonuRevizeResult)
        '
        'grdTabulkaUkonyView
        '
        Me.grdTabulkaUkonyView.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.grdTabulkaUkonyView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colNAZEV})
        Me.grdTabulkaUkonyView.GridControl = Me.grdTabulkaUkony
        Me.grdTabulkaUkonyView.Name = "grdTabulkaUkonyView"
        Me.grdTabulkaUkonyView.OptionsBehavior.Editable = False
        Me.grdTabulkaUkonyView.OptionsBehavior.ReadOnly = True
        Me.grdTabulkaUkonyView.OptionsCustomization.AllowGroup = False
        Me.grdTabulkaUkonyView.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdTabulkaUkonyView.OptionsSelection.MultiSelect = True
        Me.grdTabulkaUkonyView.OptionsView.ShowGroupPanel = False
        Me.grdTabulkaUkonyView.PaintStyleName = "WindowsXP"
        Me.grdTabulkaUkonyView.RowHeight = 22
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        '
        'colNAZEV
        '
        Me.colNAZEV.Caption = "Název úkonu"
        Me.colNAZEV.FieldName = "NAZEV"
        Me.colNAZEV.Name = "colNAZEV"
        Me.colNAZEV.Visible = True
        Me.colNAZEV.VisibleIndex = 0
        '
        'lnkJina
        '
        Me.lnkJina.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkJina.AutoSize = True
        Me.lnkJina.Location = New System.Drawing.Point(464, 44)
        Me.lnkJina.Name = "lnkJina"
        Me.lnkJina.Size = New System.Drawing.Size(216, 15)
        Me.lnkJina.TabIndex = 2
        Me.lnkJina.TabStop = True
        Me.lnkJina.Text = "Načíst z konkrétní smlouvy / dodatku ..."
        '
        'lblPodrobnyPopis
        '
        Me.lblPodrobnyPopis.Location = New System.Drawing.Point(3, 3)
        Me.lblPodrobnyPopis.Name = "lblPodrobnyPopis"
        Me.lblPodrobnyPopis.Size = New System.Drawing.Size(357, 76)
        Me.lblPodrobnyPopis.TabIndex = 0
        Me.lblPodrobnyPopis.Text = "1) Načtěte činnosti z aktuální Smlouvy pomocí tlačítka ""Načíst""." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2) Po" & _
            "klepáním na činnost k ní můžete přidat podrobný popis." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3) Až budete hotov" & _
            "i, pokračujte klepnutím na tlačítko ""Další""."
        '
        'WizardPage8
        '
        Me.WizardPage8.Controls.Add(Me.lnkPrevzitHodnoceniOrganizace)
        Me.WizardPage8.Controls.Add(Me.TextBox7)
        Me.WizardPage8.DescriptionText = "Má smysl zejména pokud se jedná o revizi plánu. Popište, jak hodnotíte dosavadní " & _
            "průběh služby. Podařilo se dosáhnout cílů?"
        Me.WizardPage8.Name = "WizardPage8"
        Me.WizardPage8.Size = New System.Drawing.Size(666, 213)
        Me.WizardPage8.Text = "Hodnocení dosavadního průběhu služby pracovníkem poskytovatele (8/11)"
        '
        'lnkPrevzitHodnoceniOrganizace
        '
        Me.lnkPrevzitHodnoceniOrganizace.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkPrevzitHodnoceniOrganizace.AutoSize = True
        Me.lnkPrevzitHodnoceniOrganizace.Location = New System.Drawing.Point(530, 0)
        Me.lnkPrevzitHodnoceniOrganizace.Name = "lnkPrevzitHodnoceniOrganizace"
        Me.lnkPrevzitHodnoceniOrganizace.Size = New System.Drawing.Size(138, 15)
        Me.lnkPrevzitHodnoceniOrganizace.TabIndex = 0
        Me.lnkPrevzitHodnoceniOrganizace.TabStop = True
        Me.lnkPrevzitHodnoceniOrganizace.Text = "Převzít z předchozí revize"
        '
        'TextBox7
        '
        Me.TextBox7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "HODNOCENI_ORGANIZACE", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox7.Location = New System.Drawing.Point(3, 16)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox7.Size = New System.Drawing.Size(660, 194)
        Me.TextBox7.TabIndex = 1
        '
        'WizardPage9
        '
        Me.WizardPage9.Controls.Add(Me.lnkPrevzitHodnoceniKlienta)
        Me.WizardPage9.Controls.Add(Me.TextBox8)
        Me.WizardPage9.DescriptionText = "Má smysl zejména pokud se jedná o revizi plánu. Popište, jak KLIENT hodnotí dosav" & _
            "adní průběh služby. Podařilo se dosáhnout cílů?"
        Me.WizardPage9.Name = "WizardPage9"
        Me.WizardPage9.Size = New System.Drawing.Size(666, 213)
        Me.WizardPage9.Text = "Hodnocení dosavadního průběhu služby klientem (9/11)"
        '
        'lnkPrevzitHodnoceniKlienta
        '
        Me.lnkPrevzitHodnoceniKlienta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkPrevzitHodnoceniKlienta.AutoSize = True
        Me.lnkPrevzitHodnoceniKlienta.Location = New System.Drawing.Point(530, 0)
        Me.lnkPrevzitHodnoceniKlienta.Name = "lnkPrevzitHodnoceniKlienta"
        Me.lnkPrevzitHodnoceniKlienta.Size = New System.Drawing.Size(138, 15)
        Me.lnkPrevzitHodnoceniKlienta.TabIndex = 0
        Me.lnkPrevzitHodnoceniKlienta.TabStop = True
        Me.lnkPrevzitHodnoceniKlienta.Text = "Převzít z předchozí revize"
        '
        'TextBox8
        '
        Me.TextBox8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "HODNOCENI_KLIENT", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox8.Location = New System.Drawing.Point(3, 16)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox8.Size = New System.Drawing.Size(660, 194)
        Me.TextBox8.TabIndex = 1
        '
        'WizardPage10
        '
        Me.WizardPage10.Controls.Add(Me.lnkPrevzitPoznamky)
        Me.WizardPage10.Controls.Add(Me.TextBox3)
        Me.WizardPage10.DescriptionText = "Jakákoli zjištění, která se obsahově nevešla do předchozích políček."
        Me.WizardPage10.Name = "WizardPage10"
        Me.WizardPage10.Size = New System.Drawing.Size(666, 213)
        Me.WizardPage10.Text = "Poznámky (10/11)"
        '
        'lnkPrevzitPoznamky
        '
        Me.lnkPrevzitPoznamky.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkPrevzitPoznamky.AutoSize = True
        Me.lnkPrevzitPoznamky.Location = New System.Drawing.Point(530, 0)
        Me.lnkPrevzitPoznamky.Name = "lnkPrevzitPoznamky"
        Me.lnkPrevzitPoznamky.Size = New System.Drawing.Size(138, 15)
        Me.lnkPrevzitPoznamky.TabIndex = 0
        Me.lnkPrevzitPoznamky.TabStop = True
        Me.lnkPrevzitPoznamky.Text = "Převzít z předchozí revize"
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "poznamka", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox3.Location = New System.Drawing.Point(3, 16)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox3.Size = New System.Drawing.Size(660, 194)
        Me.TextBox3.TabIndex = 1
        '
        'WizardPage11
        '
        Me.WizardPage11.Controls.Add(Me.deDatumSestaveni)
        Me.WizardPage11.Controls.Add(Me.grpDatumPristiRevize)
        Me.WizardPage11.Controls.Add(Me.Label4)
        Me.WizardPage11.DescriptionText = "Každý individuální plán péče by měl být po nějaké době (která je rovněž individua" & _
            "lní) revidován. Sem napište datum sestavení a datum revize. Počítač to bude hlíd" & _
            "at."
        Me.WizardPage11.Name = "WizardPage11"
        Me.WizardPage11.Size = New System.Drawing.Size(666, 213)
        Me.WizardPage11.Text = "Datumy (11/11)"
        '
        'deDatumSestaveni
        '
        Me.deDatumSestaveni.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.deDatumSestaveni.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "DATUM", True))
        Me.deDatumSestaveni.EditValue = Nothing
        Me.deDatumSestaveni.Location = New System.Drawing.Point(545, 5)
        Me.deDatumSestaveni.Name = "deDatumSestaveni"
        Me.deDatumSestaveni.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumSestaveni.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumSestaveni.Size = New System.Drawing.Size(105, 20)
        Me.deDatumSestaveni.TabIndex = 1
        '
        'grpDatumPristiRevize
        '
        Me.grpDatumPristiRevize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpDatumPristiRevize.Controls.Add(Me.btn12Mesicu2)
        Me.grpDatumPristiRevize.Controls.Add(Me.deDatumUdalost)
        Me.grpDatumPristiRevize.Controls.Add(Me.btn6Mesicu2)
        Me.grpDatumPristiRevize.Controls.Add(Me.chkUdalost)
        Me.grpDatumPristiRevize.Controls.Add(Me.btn3Mesice2)
        Me.grpDatumPristiRevize.Controls.Add(Me.Label5)
        Me.grpDatumPristiRevize.Location = New System.Drawing.Point(292, 31)
        Me.grpDatumPristiRevize.Name = "grpDatumPristiRevize"
        Me.grpDatumPristiRevize.Size = New System.Drawing.Size(358, 193)
        Me.grpDatumPristiRevize.TabIndex = 2
        Me.grpDatumPristiRevize.TabStop = False
        Me.grpDatumPristiRevize.Text = "Datum příští revize"
        '
        'btn12Mesicu2
        '
        Me.btn12Mesicu2.Location = New System.Drawing.Point(16, 99)
        Me.btn12Mesicu2.Name = "btn12Mesicu2"
        Me.btn12Mesicu2.Size = New System.Drawing.Size(326, 29)
        Me.btn12Mesicu2.TabIndex = 2
        Me.btn12Mesicu2.Text = "Nastavit na 12 měsíců od dne sestavení"
        '
        'deDatumUdalost
        '
        Me.deDatumUdalost.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "revize1", True))
        Me.deDatumUdalost.EditValue = Nothing
        Me.deDatumUdalost.Location = New System.Drawing.Point(237, 157)
        Me.deDatumUdalost.Name = "deDatumUdalost"
        Me.deDatumUdalost.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumUdalost.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumUdalost.Size = New System.Drawing.Size(105, 20)
        Me.deDatumUdalost.TabIndex = 5
        '
        'btn6Mesicu2
        '
        Me.btn6Mesicu2.Location = New System.Drawing.Point(16, 64)
        Me.btn6Mesicu2.Name = "btn6Mesicu2"
        Me.btn6Mesicu2.Size = New System.Drawing.Size(326, 29)
        Me.btn6Mesicu2.TabIndex = 1
        Me.btn6Mesicu2.Text = "Nastavit na 6 měsíců od dne sestavení"
        '
        'chkUdalost
        '
        Me.chkUdalost.AutoSize = True
        Me.chkUdalost.Enabled = False
        Me.chkUdalost.Location = New System.Drawing.Point(114, 134)
        Me.chkUdalost.Name = "chkUdalost"
        Me.chkUdalost.Size = New System.Drawing.Size(257, 19)
        Me.chkUdalost.TabIndex = 3
        Me.chkUdalost.Text = "Připomenout datum revize pomocí Událostí"
        Me.chkUdalost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkUdalost.UseVisualStyleBackColor = True
        '
        'btn3Mesice2
        '
        Me.btn3Mesice2.Location = New System.Drawing.Point(16, 29)
        Me.btn3Mesice2.Name = "btn3Mesice2"
        Me.btn3Mesice2.Size = New System.Drawing.Size(326, 29)
        Me.btn3Mesice2.TabIndex = 0
        Me.btn3Mesice2.Text = "Nastavit na 3 měsíce od dne sestavení"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(105, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 15)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Nastavit ručně na:"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(448, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Datum sestavení:"
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'frmIPP2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(698, 401)
        Me.Controls.Add(Me.WizardControlIPP)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.klient_ikona
        Me.Name = "frmIPP2"
        Me.Text = "Individuální plán péče"
        Me.Controls.SetChildIndex(Me.WizardControlIPP, 0)
        CType(Me.WizardControlIPP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardControlIPP.ResumeLayout(False)
        Me.WizardPage1.ResumeLayout(False)
        Me.WizardPage1.PerformLayout()
        CType(Me.cmbKlicovy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CompletionWizardPage1.ResumeLayout(False)
        Me.CompletionWizardPage1.PerformLayout()
        Me.WizardPage2.ResumeLayout(False)
        Me.WizardPage2.PerformLayout()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPage3.ResumeLayout(False)
        Me.WizardPage3.PerformLayout()
        Me.WizardPage4.ResumeLayout(False)
        Me.WizardPage4.PerformLayout()
        Me.WizardPage5.ResumeLayout(False)
        Me.WizardPage5.PerformLayout()
        Me.WizardPage6.ResumeLayout(False)
        Me.WizardPage6.PerformLayout()
        Me.WizardPage7.ResumeLayout(False)
        Me.WizardPage7.PerformLayout()
        CType(Me.grdTabulkaUkony, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSeznamUkonu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTabulkaUkonyView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPage8.ResumeLayout(False)
        Me.WizardPage8.PerformLayout()
        Me.WizardPage9.ResumeLayout(False)
        Me.WizardPage9.PerformLayout()
        Me.WizardPage10.ResumeLayout(False)
        Me.WizardPage10.PerformLayout()
        Me.WizardPage11.ResumeLayout(False)
        Me.WizardPage11.PerformLayout()
        CType(Me.deDatumSestaveni.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumSestaveni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDatumPristiRevize.ResumeLayout(False)
        Me.grpDatumPristiRevize.PerformLayout()
        CType(Me.deDatumUdalost.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumUdalost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WizardControlIPP As DevExpress.XtraWizard.WizardControl
    Friend WithEvents WelcomeWizardPage1 As DevExpress.XtraWizard.WelcomeWizardPage
    Friend WithEvents WizardPage1 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents CompletionWizardPage1 As DevExpress.XtraWizard.CompletionWizardPage
    Friend WithEvents cmbKlicovy As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblKlicovy As System.Windows.Forms.Label
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents bsSeznamUkonu As System.Windows.Forms.BindingSource
    Friend WithEvents WizardPage2 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents lnkPrevzitSituaci As System.Windows.Forms.LinkLabel
    Friend WithEvents txtPopisSituace As System.Windows.Forms.TextBox
    Friend WithEvents WizardPage3 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents lnkPrevzitCil As System.Windows.Forms.LinkLabel
    Friend WithEvents txtOsobniCil As System.Windows.Forms.TextBox
    Friend WithEvents WizardPage4 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents lnkPrevzitZamereni As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents WizardPage5 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents lnkPrevzitRizika As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents WizardPage6 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents lnkPrevzitVlastniZdroje As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents WizardPage7 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents lnkJina As System.Windows.Forms.LinkLabel
    Friend WithEvents lblPodrobnyPopis As System.Windows.Forms.Label
    Friend WithEvents grdTabulkaUkony As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdTabulkaUkonyView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents WizardPage8 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents lnkPrevzitHodnoceniOrganizace As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents WizardPage9 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents lnkPrevzitHodnoceniKlienta As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents WizardPage10 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents lnkPrevzitPoznamky As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents WizardPage11 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents deDatumSestaveni As DevExpress.XtraEditors.DateEdit
    Friend WithEvents grpDatumPristiRevize As System.Windows.Forms.GroupBox
    Friend WithEvents deDatumUdalost As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkUdalost As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lnkHistorieZaznamy As System.Windows.Forms.LinkLabel
    Friend WithEvents btnTisk2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAZEV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnNacist2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn12Mesicu2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn6Mesicu2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn3Mesice2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents linkLabelCasto As System.Windows.Forms.LinkLabel
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
End Class
