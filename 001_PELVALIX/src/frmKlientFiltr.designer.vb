<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKlientFiltr
    Inherits PELVALIX.FiltrForm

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
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblOkrsek = New System.Windows.Forms.Label()
        Me.lblKlicovy = New System.Windows.Forms.Label()
        Me.lblPecovatelka = New System.Windows.Forms.Label()
        Me.lblTrasa = New System.Windows.Forms.Label()
        Me.lblDPS = New System.Windows.Forms.Label()
        Me.lblUlice = New System.Windows.Forms.Label()
        Me.lblPSC = New System.Windows.Forms.Label()
        Me.lblMesto = New System.Windows.Forms.Label()
        Me.lblLekar = New System.Windows.Forms.Label()
        Me.lblKlic = New System.Windows.Forms.Label()
        Me.lblPoskytovanyUkon = New System.Windows.Forms.Label()
        Me.lblPouzeUkon = New System.Windows.Forms.Label()
        Me.cmbStatus = New System.Windows.Forms.ComboBox()
        Me.cmbTrasa = New System.Windows.Forms.ComboBox()
        Me.cmbDPS = New System.Windows.Forms.ComboBox()
        Me.cmbUlice = New System.Windows.Forms.ComboBox()
        Me.cmbPSC = New System.Windows.Forms.ComboBox()
        Me.cmbMesto = New System.Windows.Forms.ComboBox()
        Me.cmbLekar = New System.Windows.Forms.ComboBox()
        Me.cmbKlic = New System.Windows.Forms.ComboBox()
        Me.cmbUkon = New System.Windows.Forms.ComboBox()
        Me.cmbPouzeUkon = New System.Windows.Forms.ComboBox()
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbDonator = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbSkupina2 = New System.Windows.Forms.ComboBox()
        Me.lblSkupina2 = New System.Windows.Forms.Label()
        Me.cmbSkupina1 = New System.Windows.Forms.ComboBox()
        Me.lblSkupina1 = New System.Windows.Forms.Label()
        Me.cmbOkrsek = New System.Windows.Forms.ComboBox()
        Me.cmbPecovatelka2 = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cmbKlicovy2 = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPecovatelka2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbKlicovy2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(14, 15)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(42, 13)
        Me.lblStatus.TabIndex = 0
        Me.lblStatus.Text = "Status:"
        '
        'lblOkrsek
        '
        Me.lblOkrsek.AutoSize = True
        Me.lblOkrsek.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOkrsek.Location = New System.Drawing.Point(14, 42)
        Me.lblOkrsek.Name = "lblOkrsek"
        Me.lblOkrsek.Size = New System.Drawing.Size(46, 13)
        Me.lblOkrsek.TabIndex = 2
        Me.lblOkrsek.Text = "Okrsek:"
        '
        'lblKlicovy
        '
        Me.lblKlicovy.AutoSize = True
        Me.lblKlicovy.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKlicovy.Location = New System.Drawing.Point(14, 69)
        Me.lblKlicovy.Name = "lblKlicovy"
        Me.lblKlicovy.Size = New System.Drawing.Size(97, 13)
        Me.lblKlicovy.TabIndex = 4
        Me.lblKlicovy.Text = "Klíčový pracovník:"
        '
        'lblPecovatelka
        '
        Me.lblPecovatelka.AutoSize = True
        Me.lblPecovatelka.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPecovatelka.Location = New System.Drawing.Point(14, 96)
        Me.lblPecovatelka.Name = "lblPecovatelka"
        Me.lblPecovatelka.Size = New System.Drawing.Size(70, 13)
        Me.lblPecovatelka.TabIndex = 6
        Me.lblPecovatelka.Text = "Pečovatelka:"
        '
        'lblTrasa
        '
        Me.lblTrasa.AutoSize = True
        Me.lblTrasa.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTrasa.Location = New System.Drawing.Point(14, 123)
        Me.lblTrasa.Name = "lblTrasa"
        Me.lblTrasa.Size = New System.Drawing.Size(36, 13)
        Me.lblTrasa.TabIndex = 8
        Me.lblTrasa.Text = "Trasa:"
        '
        'lblDPS
        '
        Me.lblDPS.AutoSize = True
        Me.lblDPS.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDPS.Location = New System.Drawing.Point(14, 150)
        Me.lblDPS.Name = "lblDPS"
        Me.lblDPS.Size = New System.Drawing.Size(30, 13)
        Me.lblDPS.TabIndex = 10
        Me.lblDPS.Text = "DPS:"
        '
        'lblUlice
        '
        Me.lblUlice.AutoSize = True
        Me.lblUlice.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUlice.Location = New System.Drawing.Point(13, 176)
        Me.lblUlice.Name = "lblUlice"
        Me.lblUlice.Size = New System.Drawing.Size(35, 13)
        Me.lblUlice.TabIndex = 12
        Me.lblUlice.Text = "Ulice:"
        '
        'lblPSC
        '
        Me.lblPSC.AutoSize = True
        Me.lblPSC.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPSC.Location = New System.Drawing.Point(14, 203)
        Me.lblPSC.Name = "lblPSC"
        Me.lblPSC.Size = New System.Drawing.Size(29, 13)
        Me.lblPSC.TabIndex = 14
        Me.lblPSC.Text = "PSČ:"
        '
        'lblMesto
        '
        Me.lblMesto.AutoSize = True
        Me.lblMesto.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMesto.Location = New System.Drawing.Point(14, 233)
        Me.lblMesto.Name = "lblMesto"
        Me.lblMesto.Size = New System.Drawing.Size(42, 13)
        Me.lblMesto.TabIndex = 16
        Me.lblMesto.Text = "Město:"
        '
        'lblLekar
        '
        Me.lblLekar.AutoSize = True
        Me.lblLekar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblLekar.Location = New System.Drawing.Point(14, 260)
        Me.lblLekar.Name = "lblLekar"
        Me.lblLekar.Size = New System.Drawing.Size(37, 13)
        Me.lblLekar.TabIndex = 18
        Me.lblLekar.Text = "Lékař:"
        '
        'lblKlic
        '
        Me.lblKlic.AutoSize = True
        Me.lblKlic.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKlic.Location = New System.Drawing.Point(14, 287)
        Me.lblKlic.Name = "lblKlic"
        Me.lblKlic.Size = New System.Drawing.Size(27, 13)
        Me.lblKlic.TabIndex = 20
        Me.lblKlic.Text = "Klíč:"
        '
        'lblPoskytovanyUkon
        '
        Me.lblPoskytovanyUkon.AutoSize = True
        Me.lblPoskytovanyUkon.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPoskytovanyUkon.Location = New System.Drawing.Point(13, 341)
        Me.lblPoskytovanyUkon.Name = "lblPoskytovanyUkon"
        Me.lblPoskytovanyUkon.Size = New System.Drawing.Size(103, 13)
        Me.lblPoskytovanyUkon.TabIndex = 24
        Me.lblPoskytovanyUkon.Text = "Poskytovaný úkon:"
        '
        'lblPouzeUkon
        '
        Me.lblPouzeUkon.AutoSize = True
        Me.lblPouzeUkon.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPouzeUkon.Location = New System.Drawing.Point(13, 368)
        Me.lblPouzeUkon.Name = "lblPouzeUkon"
        Me.lblPouzeUkon.Size = New System.Drawing.Size(71, 13)
        Me.lblPouzeUkon.TabIndex = 26
        Me.lblPouzeUkon.Text = "Pouze úkon:"
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbStatus.FormattingEnabled = True
        Me.cmbStatus.Location = New System.Drawing.Point(126, 12)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(213, 21)
        Me.cmbStatus.TabIndex = 1
        '
        'cmbTrasa
        '
        Me.cmbTrasa.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbTrasa.FormattingEnabled = True
        Me.cmbTrasa.Location = New System.Drawing.Point(126, 120)
        Me.cmbTrasa.Name = "cmbTrasa"
        Me.cmbTrasa.Size = New System.Drawing.Size(213, 21)
        Me.cmbTrasa.TabIndex = 9
        '
        'cmbDPS
        '
        Me.cmbDPS.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbDPS.FormattingEnabled = True
        Me.cmbDPS.Location = New System.Drawing.Point(126, 147)
        Me.cmbDPS.Name = "cmbDPS"
        Me.cmbDPS.Size = New System.Drawing.Size(213, 21)
        Me.cmbDPS.TabIndex = 11
        '
        'cmbUlice
        '
        Me.cmbUlice.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbUlice.FormattingEnabled = True
        Me.cmbUlice.Location = New System.Drawing.Point(126, 173)
        Me.cmbUlice.Name = "cmbUlice"
        Me.cmbUlice.Size = New System.Drawing.Size(213, 21)
        Me.cmbUlice.TabIndex = 13
        '
        'cmbPSC
        '
        Me.cmbPSC.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbPSC.FormattingEnabled = True
        Me.cmbPSC.Location = New System.Drawing.Point(126, 200)
        Me.cmbPSC.Name = "cmbPSC"
        Me.cmbPSC.Size = New System.Drawing.Size(213, 21)
        Me.cmbPSC.TabIndex = 15
        '
        'cmbMesto
        '
        Me.cmbMesto.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbMesto.FormattingEnabled = True
        Me.cmbMesto.Location = New System.Drawing.Point(126, 230)
        Me.cmbMesto.Name = "cmbMesto"
        Me.cmbMesto.Size = New System.Drawing.Size(213, 21)
        Me.cmbMesto.TabIndex = 17
        '
        'cmbLekar
        '
        Me.cmbLekar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbLekar.FormattingEnabled = True
        Me.cmbLekar.Location = New System.Drawing.Point(126, 257)
        Me.cmbLekar.Name = "cmbLekar"
        Me.cmbLekar.Size = New System.Drawing.Size(213, 21)
        Me.cmbLekar.TabIndex = 19
        '
        'cmbKlic
        '
        Me.cmbKlic.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKlic.FormattingEnabled = True
        Me.cmbKlic.Location = New System.Drawing.Point(126, 284)
        Me.cmbKlic.Name = "cmbKlic"
        Me.cmbKlic.Size = New System.Drawing.Size(213, 21)
        Me.cmbKlic.TabIndex = 21
        '
        'cmbUkon
        '
        Me.cmbUkon.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbUkon.FormattingEnabled = True
        Me.cmbUkon.Location = New System.Drawing.Point(126, 338)
        Me.cmbUkon.Name = "cmbUkon"
        Me.cmbUkon.Size = New System.Drawing.Size(213, 21)
        Me.cmbUkon.TabIndex = 25
        '
        'cmbPouzeUkon
        '
        Me.cmbPouzeUkon.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbPouzeUkon.FormattingEnabled = True
        Me.cmbPouzeUkon.Location = New System.Drawing.Point(126, 365)
        Me.cmbPouzeUkon.Name = "cmbPouzeUkon"
        Me.cmbPouzeUkon.Size = New System.Drawing.Size(213, 21)
        Me.cmbPouzeUkon.TabIndex = 27
        '
        'cmbDonator
        '
        Me.cmbDonator.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbDonator.FormattingEnabled = True
        Me.cmbDonator.Location = New System.Drawing.Point(126, 311)
        Me.cmbDonator.Name = "cmbDonator"
        Me.cmbDonator.Size = New System.Drawing.Size(213, 21)
        Me.cmbDonator.TabIndex = 23
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 314)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Obecní úřad:"
        '
        'cmbSkupina2
        '
        Me.cmbSkupina2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbSkupina2.FormattingEnabled = True
        Me.cmbSkupina2.Location = New System.Drawing.Point(126, 419)
        Me.cmbSkupina2.Name = "cmbSkupina2"
        Me.cmbSkupina2.Size = New System.Drawing.Size(213, 21)
        Me.cmbSkupina2.TabIndex = 31
        '
        'lblSkupina2
        '
        Me.lblSkupina2.AutoSize = True
        Me.lblSkupina2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSkupina2.Location = New System.Drawing.Point(14, 422)
        Me.lblSkupina2.Name = "lblSkupina2"
        Me.lblSkupina2.Size = New System.Drawing.Size(58, 13)
        Me.lblSkupina2.TabIndex = 30
        Me.lblSkupina2.Text = "Skupina2:"
        '
        'cmbSkupina1
        '
        Me.cmbSkupina1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbSkupina1.FormattingEnabled = True
        Me.cmbSkupina1.Location = New System.Drawing.Point(126, 392)
        Me.cmbSkupina1.Name = "cmbSkupina1"
        Me.cmbSkupina1.Size = New System.Drawing.Size(213, 21)
        Me.cmbSkupina1.TabIndex = 29
        '
        'lblSkupina1
        '
        Me.lblSkupina1.AutoSize = True
        Me.lblSkupina1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSkupina1.Location = New System.Drawing.Point(14, 395)
        Me.lblSkupina1.Name = "lblSkupina1"
        Me.lblSkupina1.Size = New System.Drawing.Size(58, 13)
        Me.lblSkupina1.TabIndex = 28
        Me.lblSkupina1.Text = "Skupina1:"
        '
        'cmbOkrsek
        '
        Me.cmbOkrsek.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbOkrsek.FormattingEnabled = True
        Me.cmbOkrsek.Location = New System.Drawing.Point(126, 39)
        Me.cmbOkrsek.Name = "cmbOkrsek"
        Me.cmbOkrsek.Size = New System.Drawing.Size(213, 21)
        Me.cmbOkrsek.TabIndex = 3
        '
        'cmbPecovatelka2
        '
        Me.cmbPecovatelka2.EditValue = ""
        Me.cmbPecovatelka2.Location = New System.Drawing.Point(126, 94)
        Me.cmbPecovatelka2.Name = "cmbPecovatelka2"
        Me.cmbPecovatelka2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbPecovatelka2.Properties.Appearance.Options.UseFont = True
        Me.cmbPecovatelka2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPecovatelka2.Properties.NullText = ""
        Me.cmbPecovatelka2.Properties.View = Me.SearchLookUpEdit1View
        Me.cmbPecovatelka2.Size = New System.Drawing.Size(213, 20)
        Me.cmbPecovatelka2.TabIndex = 7
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'cmbKlicovy2
        '
        Me.cmbKlicovy2.EditValue = ""
        Me.cmbKlicovy2.Location = New System.Drawing.Point(126, 66)
        Me.cmbKlicovy2.Name = "cmbKlicovy2"
        Me.cmbKlicovy2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbKlicovy2.Properties.Appearance.Options.UseFont = True
        Me.cmbKlicovy2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbKlicovy2.Properties.NullText = ""
        Me.cmbKlicovy2.Properties.View = Me.GridView1
        Me.cmbKlicovy2.Size = New System.Drawing.Size(213, 20)
        Me.cmbKlicovy2.TabIndex = 5
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'frmKlientFiltr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(366, 493)
        Me.Controls.Add(Me.cmbKlicovy2)
        Me.Controls.Add(Me.cmbPecovatelka2)
        Me.Controls.Add(Me.cmbOkrsek)
        Me.Controls.Add(Me.cmbSkupina2)
        Me.Controls.Add(Me.lblSkupina2)
        Me.Controls.Add(Me.cmbSkupina1)
        Me.Controls.Add(Me.lblSkupina1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbDonator)
        Me.Controls.Add(Me.cmbPouzeUkon)
        Me.Controls.Add(Me.cmbUkon)
        Me.Controls.Add(Me.cmbKlic)
        Me.Controls.Add(Me.cmbLekar)
        Me.Controls.Add(Me.cmbMesto)
        Me.Controls.Add(Me.cmbPSC)
        Me.Controls.Add(Me.cmbUlice)
        Me.Controls.Add(Me.cmbDPS)
        Me.Controls.Add(Me.cmbTrasa)
        Me.Controls.Add(Me.cmbStatus)
        Me.Controls.Add(Me.lblPouzeUkon)
        Me.Controls.Add(Me.lblPoskytovanyUkon)
        Me.Controls.Add(Me.lblKlic)
        Me.Controls.Add(Me.lblLekar)
        Me.Controls.Add(Me.lblMesto)
        Me.Controls.Add(Me.lblPSC)
        Me.Controls.Add(Me.lblUlice)
        Me.Controls.Add(Me.lblDPS)
        Me.Controls.Add(Me.lblTrasa)
        Me.Controls.Add(Me.lblPecovatelka)
        Me.Controls.Add(Me.lblKlicovy)
        Me.Controls.Add(Me.lblOkrsek)
        Me.Controls.Add(Me.lblStatus)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.filtr_ikona
        Me.Name = "frmKlientFiltr"
        Me.ShowInTaskbar = False
        Me.Text = "Filtr v klientech"
        Me.Controls.SetChildIndex(Me.lblStatus, 0)
        Me.Controls.SetChildIndex(Me.lblOkrsek, 0)
        Me.Controls.SetChildIndex(Me.lblKlicovy, 0)
        Me.Controls.SetChildIndex(Me.lblPecovatelka, 0)
        Me.Controls.SetChildIndex(Me.lblTrasa, 0)
        Me.Controls.SetChildIndex(Me.lblDPS, 0)
        Me.Controls.SetChildIndex(Me.lblUlice, 0)
        Me.Controls.SetChildIndex(Me.lblPSC, 0)
        Me.Controls.SetChildIndex(Me.lblMesto, 0)
        Me.Controls.SetChildIndex(Me.lblLekar, 0)
        Me.Controls.SetChildIndex(Me.lblKlic, 0)
        Me.Controls.SetChildIndex(Me.lblPoskytovanyUkon, 0)
        Me.Controls.SetChildIndex(Me.lblPouzeUkon, 0)
        Me.Controls.SetChildIndex(Me.cmbStatus, 0)
        Me.Controls.SetChildIndex(Me.cmbTrasa, 0)
        Me.Controls.SetChildIndex(Me.cmbDPS, 0)
        Me.Controls.SetChildIndex(Me.cmbUlice, 0)
        Me.Controls.SetChildIndex(Me.cmbPSC, 0)
        Me.Controls.SetChildIndex(Me.cmbMesto, 0)
        Me.Controls.SetChildIndex(Me.cmbLekar, 0)
        Me.Controls.SetChildIndex(Me.cmbKlic, 0)
        Me.Controls.SetChildIndex(Me.cmbUkon, 0)
        Me.Controls.SetChildIndex(Me.cmbPouzeUkon, 0)
        Me.Controls.SetChildIndex(Me.cmbDonator, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.lblSkupina1, 0)
        Me.Controls.SetChildIndex(Me.cmbSkupina1, 0)
        Me.Controls.SetChildIndex(Me.lblSkupina2, 0)
        Me.Controls.SetChildIndex(Me.cmbSkupina2, 0)
        Me.Controls.SetChildIndex(Me.cmbOkrsek, 0)
        Me.Controls.SetChildIndex(Me.cmbPecovatelka2, 0)
        Me.Controls.SetChildIndex(Me.cmbKlicovy2, 0)
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPecovatelka2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbKlicovy2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblOkrsek As System.Windows.Forms.Label
    Friend WithEvents lblKlicovy As System.Windows.Forms.Label
    Friend WithEvents lblPecovatelka As System.Windows.Forms.Label
    Friend WithEvents lblTrasa As System.Windows.Forms.Label
    Friend WithEvents lblDPS As System.Windows.Forms.Label
    Friend WithEvents lblUlice As System.Windows.Forms.Label
    Friend WithEvents lblPSC As System.Windows.Forms.Label
    Friend WithEvents lblMesto As System.Windows.Forms.Label
    Friend WithEvents lblLekar As System.Windows.Forms.Label
    Friend WithEvents lblKlic As System.Windows.Forms.Label
    Friend WithEvents lblPoskytovanyUkon As System.Windows.Forms.Label
    Friend WithEvents lblPouzeUkon As System.Windows.Forms.Label
    Friend WithEvents cmbStatus As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTrasa As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDPS As System.Windows.Forms.ComboBox
    Friend WithEvents cmbUlice As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPSC As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMesto As System.Windows.Forms.ComboBox
    Friend WithEvents cmbLekar As System.Windows.Forms.ComboBox
    Friend WithEvents cmbKlic As System.Windows.Forms.ComboBox
    Friend WithEvents cmbUkon As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPouzeUkon As System.Windows.Forms.ComboBox
    Friend WithEvents bsFiltr As System.Windows.Forms.BindingSource
    Friend WithEvents cmbDonator As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbSkupina2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSkupina2 As System.Windows.Forms.Label
    Friend WithEvents cmbSkupina1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSkupina1 As System.Windows.Forms.Label
    Friend WithEvents cmbOkrsek As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPecovatelka2 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cmbKlicovy2 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
End Class
