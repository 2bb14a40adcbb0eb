<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVzdelavani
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
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.eprError = New PELVALIX.ErrorProviderWithCount(Me.components)
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.tabUdaje = New System.Windows.Forms.TabPage()
        Me.grpCena = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtCena = New System.Windows.Forms.TextBox()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        Me.grpCiselniky = New System.Windows.Forms.GroupBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtPopis = New System.Windows.Forms.TextBox()
        Me.lblPopis = New System.Windows.Forms.Label()
        Me.txtCilovaSkupina = New System.Windows.Forms.TextBox()
        Me.lblCilovaSkupina = New System.Windows.Forms.Label()
        Me.txtPoznamka = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtVzdelavatel = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbForma = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbStav = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNazev = New System.Windows.Forms.TextBox()
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.tabUcastnici = New System.Windows.Forms.TabPage()
        Me.btnPracovnikOdstranit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPracovnikPridat = New DevExpress.XtraEditors.SimpleButton()
        Me.grdTabulka = New DevExpress.XtraGrid.GridControl()
        Me.grdTabulkaView = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.tabUdaje.SuspendLayout()
        Me.grpCena.SuspendLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCiselniky.SuspendLayout()
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabUcastnici.SuspendLayout()
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.VZDELAVANI)
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'TabControl
        '
        Me.TabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl.Controls.Add(Me.tabUdaje)
        Me.TabControl.Controls.Add(Me.tabUcastnici)
        Me.TabControl.Location = New System.Drawing.Point(13, 12)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(531, 475)
        Me.TabControl.TabIndex = 0
        '
        'tabUdaje
        '
        Me.tabUdaje.Controls.Add(Me.grpCena)
        Me.tabUdaje.Controls.Add(Me.grpCiselniky)
        Me.tabUdaje.Controls.Add(Me.txtPopis)
        Me.tabUdaje.Controls.Add(Me.lblPopis)
        Me.tabUdaje.Controls.Add(Me.txtCilovaSkupina)
        Me.tabUdaje.Controls.Add(Me.lblCilovaSkupina)
        Me.tabUdaje.Controls.Add(Me.txtPoznamka)
        Me.tabUdaje.Controls.Add(Me.Label5)
        Me.tabUdaje.Controls.Add(Me.txtVzdelavatel)
        Me.tabUdaje.Controls.Add(Me.Label4)
        Me.tabUdaje.Controls.Add(Me.deDatum)
        Me.tabUdaje.Controls.Add(Me.Label3)
        Me.tabUdaje.Controls.Add(Me.cmbForma)
        Me.tabUdaje.Controls.Add(Me.Label2)
        Me.tabUdaje.Controls.Add(Me.cmbStav)
        Me.tabUdaje.Controls.Add(Me.Label1)
        Me.tabUdaje.Controls.Add(Me.txtNazev)
        Me.tabUdaje.Controls.Add(Me.lblDatum)
        Me.tabUdaje.Location = New System.Drawing.Point(4, 24)
        Me.tabUdaje.Name = "tabUdaje"
        Me.tabUdaje.Padding = New System.Windows.Forms.Padding(3)
        Me.tabUdaje.Size = New System.Drawing.Size(523, 447)
        Me.tabUdaje.TabIndex = 0
        Me.tabUdaje.Text = "Základní údaje"
        Me.tabUdaje.UseVisualStyleBackColor = True
        '
        'grpCena
        '
        Me.grpCena.Controls.Add(Me.Label8)
        Me.grpCena.Controls.Add(Me.txtCena)
        Me.grpCena.Controls.Add(Me.CheckEdit1)
        Me.grpCena.Controls.Add(Me.CheckEdit2)
        Me.grpCena.Location = New System.Drawing.Point(14, 244)
        Me.grpCena.Name = "grpCena"
        Me.grpCena.Size = New System.Drawing.Size(486, 72)
        Me.grpCena.TabIndex = 14
        Me.grpCena.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(37, 15)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Cena:"
        '
        'txtCena
        '
        Me.txtCena.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "CENA", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "C2"))
        Me.txtCena.Location = New System.Drawing.Point(129, 20)
        Me.txtCena.Name = "txtCena"
        Me.txtCena.Size = New System.Drawing.Size(114, 23)
        Me.txtCena.TabIndex = 1
        '
        'CheckEdit1
        '
        Me.CheckEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "CenaZaAkci", True))
        Me.CheckEdit1.Location = New System.Drawing.Point(250, 20)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "za kurz"
        Me.CheckEdit1.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.CheckEdit1.Properties.RadioGroupIndex = 1
        Me.CheckEdit1.Size = New System.Drawing.Size(113, 19)
        Me.CheckEdit1.TabIndex = 2
        Me.CheckEdit1.TabStop = False
        '
        'CheckEdit2
        '
        Me.CheckEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "CenaZaUcastnika", True))
        Me.CheckEdit2.Location = New System.Drawing.Point(250, 44)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Caption = "za účastníka"
        Me.CheckEdit2.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.CheckEdit2.Properties.RadioGroupIndex = 1
        Me.CheckEdit2.Size = New System.Drawing.Size(124, 19)
        Me.CheckEdit2.TabIndex = 3
        Me.CheckEdit2.TabStop = False
        '
        'grpCiselniky
        '
        Me.grpCiselniky.Controls.Add(Me.TextBox3)
        Me.grpCiselniky.Controls.Add(Me.TextBox2)
        Me.grpCiselniky.Controls.Add(Me.TextBox1)
        Me.grpCiselniky.Controls.Add(Me.Label11)
        Me.grpCiselniky.Controls.Add(Me.Label10)
        Me.grpCiselniky.Controls.Add(Me.Label9)
        Me.grpCiselniky.Location = New System.Drawing.Point(14, 322)
        Me.grpCiselniky.Name = "grpCiselniky"
        Me.grpCiselniky.Size = New System.Drawing.Size(486, 50)
        Me.grpCiselniky.TabIndex = 15
        Me.grpCiselniky.TabStop = False
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "KREDITY", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "N0"))
        Me.TextBox3.Location = New System.Drawing.Point(431, 20)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(49, 23)
        Me.TextBox3.TabIndex = 5
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "HODINY", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "N1"))
        Me.TextBox2.Location = New System.Drawing.Point(269, 20)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(49, 23)
        Me.TextBox2.TabIndex = 3
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "DNY", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "N0"))
        Me.TextBox1.Location = New System.Drawing.Point(71, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(49, 23)
        Me.TextBox1.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(346, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 15)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Počet kreditů:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(159, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(105, 15)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Počet vyuč. hodin:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 15)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Počet dní:"
        '
        'txtPopis
        '
        Me.txtPopis.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "POPIS", True))
        Me.txtPopis.Location = New System.Drawing.Point(134, 378)
        Me.txtPopis.Multiline = True
        Me.txtPopis.Name = "txtPopis"
        Me.txtPopis.Size = New System.Drawing.Size(366, 54)
        Me.txtPopis.TabIndex = 17
        '
        'lblPopis
        '
        Me.lblPopis.AutoSize = True
        Me.lblPopis.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPopis.Location = New System.Drawing.Point(10, 381)
        Me.lblPopis.Name = "lblPopis"
        Me.lblPopis.Size = New System.Drawing.Size(61, 15)
        Me.lblPopis.TabIndex = 16
        Me.lblPopis.Text = "Publikace:"
        '
        'txtCilovaSkupina
        '
        Me.txtCilovaSkupina.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "CIL_SKUPINA", True))
        Me.txtCilovaSkupina.Location = New System.Drawing.Point(134, 184)
        Me.txtCilovaSkupina.Multiline = True
        Me.txtCilovaSkupina.Name = "txtCilovaSkupina"
        Me.txtCilovaSkupina.Size = New System.Drawing.Size(366, 54)
        Me.txtCilovaSkupina.TabIndex = 13
        '
        'lblCilovaSkupina
        '
        Me.lblCilovaSkupina.AutoSize = True
        Me.lblCilovaSkupina.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCilovaSkupina.Location = New System.Drawing.Point(10, 187)
        Me.lblCilovaSkupina.Name = "lblCilovaSkupina"
        Me.lblCilovaSkupina.Size = New System.Drawing.Size(87, 15)
        Me.lblCilovaSkupina.TabIndex = 12
        Me.lblCilovaSkupina.Text = "Cílová skupina:"
        '
        'txtPoznamka
        '
        Me.txtPoznamka.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "POZNAMKA", True))
        Me.txtPoznamka.Location = New System.Drawing.Point(134, 124)
        Me.txtPoznamka.Multiline = True
        Me.txtPoznamka.Name = "txtPoznamka"
        Me.txtPoznamka.Size = New System.Drawing.Size(366, 54)
        Me.txtPoznamka.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 15)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Poznámka:"
        '
        'txtVzdelavatel
        '
        Me.txtVzdelavatel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "VZDELAVATEL", True))
        Me.txtVzdelavatel.Location = New System.Drawing.Point(134, 98)
        Me.txtVzdelavatel.Name = "txtVzdelavatel"
        Me.txtVzdelavatel.Size = New System.Drawing.Size(366, 23)
        Me.txtVzdelavatel.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 101)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 15)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Vzdělavatel:"
        '
        'deDatum
        '
        Me.deDatum.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "DATUM", True))
        Me.deDatum.EditValue = Nothing
        Me.deDatum.Location = New System.Drawing.Point(378, 44)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Size = New System.Drawing.Size(122, 20)
        Me.deDatum.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(321, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Datum:"
        '
        'cmbForma
        '
        Me.cmbForma.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbForma.FormattingEnabled = True
        Me.cmbForma.Location = New System.Drawing.Point(134, 18)
        Me.cmbForma.Name = "cmbForma"
        Me.cmbForma.Size = New System.Drawing.Size(366, 23)
        Me.cmbForma.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Forma vzdělávání:"
        '
        'cmbStav
        '
        Me.cmbStav.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStav.FormattingEnabled = True
        Me.cmbStav.Location = New System.Drawing.Point(134, 44)
        Me.cmbStav.Name = "cmbStav"
        Me.cmbStav.Size = New System.Drawing.Size(123, 23)
        Me.cmbStav.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Stav:"
        '
        'txtNazev
        '
        Me.txtNazev.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "NAZEV", True))
        Me.txtNazev.Location = New System.Drawing.Point(134, 71)
        Me.txtNazev.Name = "txtNazev"
        Me.txtNazev.Size = New System.Drawing.Size(366, 23)
        Me.txtNazev.TabIndex = 7
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDatum.Location = New System.Drawing.Point(10, 74)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(45, 15)
        Me.lblDatum.TabIndex = 6
        Me.lblDatum.Text = "Název:"
        '
        'tabUcastnici
        '
        Me.tabUcastnici.Controls.Add(Me.btnPracovnikOdstranit)
        Me.tabUcastnici.Controls.Add(Me.btnPracovnikPridat)
        Me.tabUcastnici.Controls.Add(Me.grdTabulka)
        Me.tabUcastnici.Location = New System.Drawing.Point(4, 24)
        Me.tabUcastnici.Name = "tabUcastnici"
        Me.tabUcastnici.Padding = New System.Windows.Forms.Padding(3)
        Me.tabUcastnici.Size = New System.Drawing.Size(523, 447)
        Me.tabUcastnici.TabIndex = 1
        Me.tabUcastnici.Text = "Účastníci"
        Me.tabUcastnici.UseVisualStyleBackColor = True
        '
        'btnPracovnikOdstranit
        '
        Me.btnPracovnikOdstranit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPracovnikOdstranit.Appearance.Options.UseTextOptions = True
        Me.btnPracovnikOdstranit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnPracovnikOdstranit.Image = My.Resources.Resources.delete16x16
        Me.btnPracovnikOdstranit.Location = New System.Drawing.Point(417, 417)
        Me.btnPracovnikOdstranit.Name = "btnPracovnikOdstranit"
        Me.btnPracovnikOdstranit.Size = New System.Drawing.Size(97, 27)
        Me.btnPracovnikOdstranit.TabIndex = 2
        Me.btnPracovnikOdstranit.Text = "Odstranit"
        '
        'btnPracovnikPridat
        '
        Me.btnPracovnikPridat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPracovnikPridat.Appearance.Options.UseTextOptions = True
        Me.btnPracovnikPridat.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnPracovnikPridat.Image = My.Resources.Resources.novy16x16
        Me.btnPracovnikPridat.Location = New System.Drawing.Point(314, 417)
        Me.btnPracovnikPridat.Name = "btnPracovnikPridat"
        Me.btnPracovnikPridat.Size = New System.Drawing.Size(97, 27)
        Me.btnPracovnikPridat.TabIndex = 1
        Me.btnPracovnikPridat.Text = "Přidat..."
        '
        'grdTabulka
        '
        Me.grdTabulka.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdTabulka.Location = New System.Drawing.Point(6, 6)
        Me.grdTabulka.MainView = Me.grdTabulkaView
        Me.grdTabulka.Name = "grdTabulka"
        Me.grdTabulka.Size = New System.Drawing.Size(508, 405)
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
        'frmVzdelavani
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(556, 533)
        Me.Controls.Add(Me.TabControl)
        Me.Icon = My.Resources.Resources.vzdelavani_ikona
        Me.Name = "frmVzdelavani"
        Me.Text = "Vzdělávací aktivita"
        Me.Controls.SetChildIndex(Me.TabControl, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.tabUdaje.ResumeLayout(False)
        Me.tabUdaje.PerformLayout()
        Me.grpCena.ResumeLayout(False)
        Me.grpCena.PerformLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCiselniky.ResumeLayout(False)
        Me.grpCiselniky.PerformLayout()
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabUcastnici.ResumeLayout(False)
        CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents eprError As PELVALIX.ErrorProviderWithCount
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents tabUdaje As System.Windows.Forms.TabPage
    Friend WithEvents grpCena As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtCena As System.Windows.Forms.TextBox
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents grpCiselniky As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtPopis As System.Windows.Forms.TextBox
    Friend WithEvents lblPopis As System.Windows.Forms.Label
    Friend WithEvents txtCilovaSkupina As System.Windows.Forms.TextBox
    Friend WithEvents lblCilovaSkupina As System.Windows.Forms.Label
    Friend WithEvents txtPoznamka As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtVzdelavatel As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbForma As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbStav As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNazev As System.Windows.Forms.TextBox
    Friend WithEvents lblDatum As System.Windows.Forms.Label
    Friend WithEvents tabUcastnici As System.Windows.Forms.TabPage
    Friend WithEvents btnPracovnikOdstranit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPracovnikPridat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdTabulka As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdTabulkaView As DevExpress.XtraGrid.Views.Grid.GridView
End Class
