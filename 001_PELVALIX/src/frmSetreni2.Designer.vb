<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetreni2
    Inherits frmBasicEdit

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
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabData = New System.Windows.Forms.TabControl()
        Me.tabUdaje = New System.Windows.Forms.TabPage()
        Me.lblPodano = New System.Windows.Forms.Label()
        Me.dtPodano = New DevExpress.XtraEditors.DateEdit()
        Me.lblSetreno = New System.Windows.Forms.Label()
        Me.dtSetreno = New DevExpress.XtraEditors.DateEdit()
        Me.lblPracovnik = New System.Windows.Forms.Label()
        Me.cmbPracovnik = New System.Windows.Forms.ComboBox()
        Me.lblPrijmeni = New System.Windows.Forms.Label()
        Me.txtPrijmeni = New System.Windows.Forms.TextBox()
        Me.lblJmeno = New System.Windows.Forms.Label()
        Me.txtJmeno = New System.Windows.Forms.TextBox()
        Me.lblRodne = New System.Windows.Forms.Label()
        Me.txtRodne = New System.Windows.Forms.TextBox()
        Me.lblNarozendne = New System.Windows.Forms.Label()
        Me.dtNarozendne = New DevExpress.XtraEditors.DateEdit()
        Me.lblUlice = New System.Windows.Forms.Label()
        Me.txtUlice = New System.Windows.Forms.TextBox()
        Me.lblPsc = New System.Windows.Forms.Label()
        Me.txtPsc = New System.Windows.Forms.TextBox()
        Me.lblMesto = New System.Windows.Forms.Label()
        Me.txtMesto = New System.Windows.Forms.TextBox()
        Me.lblTelefon = New System.Windows.Forms.Label()
        Me.txtTelefon = New System.Windows.Forms.TextBox()
        Me.lblNahlasil = New System.Windows.Forms.Label()
        Me.txtNahlasil = New System.Windows.Forms.TextBox()
        Me.lblVysledek = New System.Windows.Forms.Label()
        Me.txtVysledek = New System.Windows.Forms.TextBox()
        Me.lblPoznamka = New System.Windows.Forms.Label()
        Me.txtPoznamka = New System.Windows.Forms.TextBox()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabData.SuspendLayout()
        Me.tabUdaje.SuspendLayout()
        Me.SuspendLayout()
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.SETRENI)
        '
        'tabData
        '
        Me.tabData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabData.Controls.Add(Me.tabUdaje)
        Me.tabData.Location = New System.Drawing.Point(14, 14)
        Me.tabData.Name = "tabData"
        Me.tabData.SelectedIndex = 0
        Me.tabData.Size = New System.Drawing.Size(490, 542)
        Me.tabData.TabIndex = 0
        '
        'tabUdaje
        '
        Me.tabUdaje.Controls.Add(Me.lblPodano)
        Me.tabUdaje.Controls.Add(Me.dtPodano)
        Me.tabUdaje.Controls.Add(Me.lblSetreno)
        Me.tabUdaje.Controls.Add(Me.dtSetreno)
        Me.tabUdaje.Controls.Add(Me.lblPracovnik)
        Me.tabUdaje.Controls.Add(Me.cmbPracovnik)
        Me.tabUdaje.Controls.Add(Me.lblPrijmeni)
        Me.tabUdaje.Controls.Add(Me.txtPrijmeni)
        Me.tabUdaje.Controls.Add(Me.lblJmeno)
        Me.tabUdaje.Controls.Add(Me.txtJmeno)
        Me.tabUdaje.Controls.Add(Me.lblRodne)
        Me.tabUdaje.Controls.Add(Me.txtRodne)
        Me.tabUdaje.Controls.Add(Me.lblNarozendne)
        Me.tabUdaje.Controls.Add(Me.dtNarozendne)
        Me.tabUdaje.Controls.Add(Me.lblUlice)
        Me.tabUdaje.Controls.Add(Me.txtUlice)
        Me.tabUdaje.Controls.Add(Me.lblPsc)
        Me.tabUdaje.Controls.Add(Me.txtPsc)
        Me.tabUdaje.Controls.Add(Me.lblMesto)
        Me.tabUdaje.Controls.Add(Me.txtMesto)
        Me.tabUdaje.Controls.Add(Me.lblTelefon)
        Me.tabUdaje.Controls.Add(Me.txtTelefon)
        Me.tabUdaje.Controls.Add(Me.lblNahlasil)
        Me.tabUdaje.Controls.Add(Me.txtNahlasil)
        Me.tabUdaje.Controls.Add(Me.lblVysledek)
        Me.tabUdaje.Controls.Add(Me.txtVysledek)
        Me.tabUdaje.Controls.Add(Me.lblPoznamka)
        Me.tabUdaje.Controls.Add(Me.txtPoznamka)
        Me.tabUdaje.Location = New System.Drawing.Point(4, 24)
        Me.tabUdaje.Name = "tabUdaje"
        Me.tabUdaje.Padding = New System.Windows.Forms.Padding(3)
        Me.tabUdaje.Size = New System.Drawing.Size(482, 514)
        Me.tabUdaje.TabIndex = 0
        Me.tabUdaje.Text = "Základní údaje"
        Me.tabUdaje.UseVisualStyleBackColor = True
        '
        'lblPodano
        '
        Me.lblPodano.AutoSize = True
        Me.lblPodano.Location = New System.Drawing.Point(7, 13)
        Me.lblPodano.Name = "lblPodano"
        Me.lblPodano.TabIndex = 0
        Me.lblPodano.Text = "Podáno:"
        '
        'dtPodano
        '
        Me.dtPodano.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "PODANO", True))
        Me.dtPodano.Location = New System.Drawing.Point(136, 10)
        Me.dtPodano.Name = "dtPodano"
        Me.dtPodano.Size = New System.Drawing.Size(120, 23)
        Me.dtPodano.TabIndex = 1
        '
        'lblSetreno
        '
        Me.lblSetreno.AutoSize = True
        Me.lblSetreno.Location = New System.Drawing.Point(7, 43)
        Me.lblSetreno.Name = "lblSetreno"
        Me.lblSetreno.TabIndex = 2
        Me.lblSetreno.Text = "Šetřeno:"
        '
        'dtSetreno
        '
        Me.dtSetreno.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "SETRENO", True))
        Me.dtSetreno.Location = New System.Drawing.Point(136, 40)
        Me.dtSetreno.Name = "dtSetreno"
        Me.dtSetreno.Size = New System.Drawing.Size(120, 23)
        Me.dtSetreno.TabIndex = 3
        '
        'lblPracovnik
        '
        Me.lblPracovnik.AutoSize = True
        Me.lblPracovnik.Location = New System.Drawing.Point(7, 73)
        Me.lblPracovnik.Name = "lblPracovnik"
        Me.lblPracovnik.TabIndex = 4
        Me.lblPracovnik.Text = "Šetřil:"
        '
        'cmbPracovnik
        '
        Me.cmbPracovnik.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPracovnik.Location = New System.Drawing.Point(136, 70)
        Me.cmbPracovnik.Name = "cmbPracovnik"
        Me.cmbPracovnik.Size = New System.Drawing.Size(312, 23)
        Me.cmbPracovnik.TabIndex = 5
        '
        'lblPrijmeni
        '
        Me.lblPrijmeni.AutoSize = True
        Me.lblPrijmeni.Location = New System.Drawing.Point(7, 103)
        Me.lblPrijmeni.Name = "lblPrijmeni"
        Me.lblPrijmeni.TabIndex = 6
        Me.lblPrijmeni.Text = "Příjmení:"
        '
        'txtPrijmeni
        '
        Me.txtPrijmeni.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "PRIJMENI", True))
        Me.txtPrijmeni.Location = New System.Drawing.Point(136, 100)
        Me.txtPrijmeni.Name = "txtPrijmeni"
        Me.txtPrijmeni.Size = New System.Drawing.Size(312, 23)
        Me.txtPrijmeni.TabIndex = 7
        '
        'lblJmeno
        '
        Me.lblJmeno.AutoSize = True
        Me.lblJmeno.Location = New System.Drawing.Point(7, 133)
        Me.lblJmeno.Name = "lblJmeno"
        Me.lblJmeno.TabIndex = 8
        Me.lblJmeno.Text = "Jméno:"
        '
        'txtJmeno
        '
        Me.txtJmeno.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "JMENO", True))
        Me.txtJmeno.Location = New System.Drawing.Point(136, 130)
        Me.txtJmeno.Name = "txtJmeno"
        Me.txtJmeno.Size = New System.Drawing.Size(312, 23)
        Me.txtJmeno.TabIndex = 9
        '
        'lblRodne
        '
        Me.lblRodne.AutoSize = True
        Me.lblRodne.Location = New System.Drawing.Point(7, 163)
        Me.lblRodne.Name = "lblRodne"
        Me.lblRodne.TabIndex = 10
        Me.lblRodne.Text = "Rodné číslo:"
        '
        'txtRodne
        '
        Me.txtRodne.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "RODNE", True))
        Me.txtRodne.Location = New System.Drawing.Point(136, 160)
        Me.txtRodne.Name = "txtRodne"
        Me.txtRodne.Size = New System.Drawing.Size(312, 23)
        Me.txtRodne.TabIndex = 11
        '
        'lblNarozendne
        '
        Me.lblNarozendne.AutoSize = True
        Me.lblNarozendne.Location = New System.Drawing.Point(7, 193)
        Me.lblNarozendne.Name = "lblNarozendne"
        Me.lblNarozendne.TabIndex = 12
        Me.lblNarozendne.Text = "Narozen(a):"
        '
        'dtNarozendne
        '
        Me.dtNarozendne.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "NAROZENDNE", True))
        Me.dtNarozendne.Location = New System.Drawing.Point(136, 190)
        Me.dtNarozendne.Name = "dtNarozendne"
        Me.dtNarozendne.Size = New System.Drawing.Size(120, 23)
        Me.dtNarozendne.TabIndex = 13
        '
        'lblUlice
        '
        Me.lblUlice.AutoSize = True
        Me.lblUlice.Location = New System.Drawing.Point(7, 223)
        Me.lblUlice.Name = "lblUlice"
        Me.lblUlice.TabIndex = 14
        Me.lblUlice.Text = "Ulice:"
        '
        'txtUlice
        '
        Me.txtUlice.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "ULICE", True))
        Me.txtUlice.Location = New System.Drawing.Point(136, 220)
        Me.txtUlice.Name = "txtUlice"
        Me.txtUlice.Size = New System.Drawing.Size(312, 23)
        Me.txtUlice.TabIndex = 15
        '
        'lblPsc
        '
        Me.lblPsc.AutoSize = True
        Me.lblPsc.Location = New System.Drawing.Point(7, 253)
        Me.lblPsc.Name = "lblPsc"
        Me.lblPsc.TabIndex = 16
        Me.lblPsc.Text = "PSČ:"
        '
        'txtPsc
        '
        Me.txtPsc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "PSC", True))
        Me.txtPsc.Location = New System.Drawing.Point(136, 250)
        Me.txtPsc.Name = "txtPsc"
        Me.txtPsc.Size = New System.Drawing.Size(312, 23)
        Me.txtPsc.TabIndex = 17
        '
        'lblMesto
        '
        Me.lblMesto.AutoSize = True
        Me.lblMesto.Location = New System.Drawing.Point(7, 283)
        Me.lblMesto.Name = "lblMesto"
        Me.lblMesto.TabIndex = 18
        Me.lblMesto.Text = "Město:"
        '
        'txtMesto
        '
        Me.txtMesto.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "MESTO", True))
        Me.txtMesto.Location = New System.Drawing.Point(136, 280)
        Me.txtMesto.Name = "txtMesto"
        Me.txtMesto.Size = New System.Drawing.Size(312, 23)
        Me.txtMesto.TabIndex = 19
        '
        'lblTelefon
        '
        Me.lblTelefon.AutoSize = True
        Me.lblTelefon.Location = New System.Drawing.Point(7, 313)
        Me.lblTelefon.Name = "lblTelefon"
        Me.lblTelefon.TabIndex = 20
        Me.lblTelefon.Text = "Telefon:"
        '
        'txtTelefon
        '
        Me.txtTelefon.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "TELEFON", True))
        Me.txtTelefon.Location = New System.Drawing.Point(136, 310)
        Me.txtTelefon.Name = "txtTelefon"
        Me.txtTelefon.Size = New System.Drawing.Size(312, 23)
        Me.txtTelefon.TabIndex = 21
        '
        'lblNahlasil
        '
        Me.lblNahlasil.AutoSize = True
        Me.lblNahlasil.Location = New System.Drawing.Point(7, 343)
        Me.lblNahlasil.Name = "lblNahlasil"
        Me.lblNahlasil.TabIndex = 22
        Me.lblNahlasil.Text = "Nahlásil:"
        '
        'txtNahlasil
        '
        Me.txtNahlasil.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "NAHLASIL", True))
        Me.txtNahlasil.Location = New System.Drawing.Point(136, 340)
        Me.txtNahlasil.Name = "txtNahlasil"
        Me.txtNahlasil.Size = New System.Drawing.Size(312, 23)
        Me.txtNahlasil.TabIndex = 23
        '
        'lblVysledek
        '
        Me.lblVysledek.AutoSize = True
        Me.lblVysledek.Location = New System.Drawing.Point(7, 373)
        Me.lblVysledek.Name = "lblVysledek"
        Me.lblVysledek.TabIndex = 24
        Me.lblVysledek.Text = "Výsledek:"
        '
        'txtVysledek
        '
        Me.txtVysledek.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "VYSLEDEK", True))
        Me.txtVysledek.Location = New System.Drawing.Point(136, 370)
        Me.txtVysledek.Multiline = True
        Me.txtVysledek.Name = "txtVysledek"
        Me.txtVysledek.Size = New System.Drawing.Size(312, 60)
        Me.txtVysledek.TabIndex = 25
        '
        'lblPoznamka
        '
        Me.lblPoznamka.AutoSize = True
        Me.lblPoznamka.Location = New System.Drawing.Point(7, 440)
        Me.lblPoznamka.Name = "lblPoznamka"
        Me.lblPoznamka.TabIndex = 26
        Me.lblPoznamka.Text = "Poznámka:"
        '
        'txtPoznamka
        '
        Me.txtPoznamka.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "POZNAMKA", True))
        Me.txtPoznamka.Location = New System.Drawing.Point(136, 437)
        Me.txtPoznamka.Multiline = True
        Me.txtPoznamka.Name = "txtPoznamka"
        Me.txtPoznamka.Size = New System.Drawing.Size(312, 60)
        Me.txtPoznamka.TabIndex = 27
        '
        'frmSetreni2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(518, 606)
        Me.Controls.Add(Me.tabData)
        Me.Name = "frmSetreni2"
        Me.Text = "Sociální šetření"
        Me.Controls.SetChildIndex(Me.tabData, 0)
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabData.ResumeLayout(False)
        Me.tabUdaje.ResumeLayout(False)
        Me.tabUdaje.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents tabData As System.Windows.Forms.TabControl
    Friend WithEvents tabUdaje As System.Windows.Forms.TabPage
    Friend WithEvents lblPodano As System.Windows.Forms.Label
    Friend WithEvents dtPodano As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblSetreno As System.Windows.Forms.Label
    Friend WithEvents dtSetreno As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblPracovnik As System.Windows.Forms.Label
    Friend WithEvents cmbPracovnik As System.Windows.Forms.ComboBox
    Friend WithEvents lblPrijmeni As System.Windows.Forms.Label
    Friend WithEvents txtPrijmeni As System.Windows.Forms.TextBox
    Friend WithEvents lblJmeno As System.Windows.Forms.Label
    Friend WithEvents txtJmeno As System.Windows.Forms.TextBox
    Friend WithEvents lblRodne As System.Windows.Forms.Label
    Friend WithEvents txtRodne As System.Windows.Forms.TextBox
    Friend WithEvents lblNarozendne As System.Windows.Forms.Label
    Friend WithEvents dtNarozendne As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblUlice As System.Windows.Forms.Label
    Friend WithEvents txtUlice As System.Windows.Forms.TextBox
    Friend WithEvents lblPsc As System.Windows.Forms.Label
    Friend WithEvents txtPsc As System.Windows.Forms.TextBox
    Friend WithEvents lblMesto As System.Windows.Forms.Label
    Friend WithEvents txtMesto As System.Windows.Forms.TextBox
    Friend WithEvents lblTelefon As System.Windows.Forms.Label
    Friend WithEvents txtTelefon As System.Windows.Forms.TextBox
    Friend WithEvents lblNahlasil As System.Windows.Forms.Label
    Friend WithEvents txtNahlasil As System.Windows.Forms.TextBox
    Friend WithEvents lblVysledek As System.Windows.Forms.Label
    Friend WithEvents txtVysledek As System.Windows.Forms.TextBox
    Friend WithEvents lblPoznamka As System.Windows.Forms.Label
    Friend WithEvents txtPoznamka As System.Windows.Forms.TextBox
End Class
