<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPeceFiltr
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
        Me.lblOkrsek = New System.Windows.Forms.Label()
        Me.lblUkon = New System.Windows.Forms.Label()
        Me.cmbOkrsek = New System.Windows.Forms.ComboBox()
        Me.cmbUkon = New System.Windows.Forms.ComboBox()
        Me.lblObdobi = New System.Windows.Forms.Label()
        Me.cmbPlaceni = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbDonator = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblPecovatelka = New System.Windows.Forms.Label()
        Me.MesicRok1 = New PELVALIX.mesicRok()
        Me.cmbKlienti2 = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cmbPecovatelka2 = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbKlienti2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPecovatelka2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblOkrsek
        '
        Me.lblOkrsek.AutoSize = True
        Me.lblOkrsek.Location = New System.Drawing.Point(14, 47)
        Me.lblOkrsek.Name = "lblOkrsek"
        Me.lblOkrsek.Size = New System.Drawing.Size(46, 15)
        Me.lblOkrsek.TabIndex = 2
        Me.lblOkrsek.Text = "Okrsek:"
        '
        'lblUkon
        '
        Me.lblUkon.AutoSize = True
        Me.lblUkon.Location = New System.Drawing.Point(14, 134)
        Me.lblUkon.Name = "lblUkon"
        Me.lblUkon.Size = New System.Drawing.Size(38, 15)
        Me.lblUkon.TabIndex = 8
        Me.lblUkon.Text = "Úkon:"
        '
        'cmbOkrsek
        '
        Me.cmbOkrsek.FormattingEnabled = True
        Me.cmbOkrsek.Location = New System.Drawing.Point(118, 44)
        Me.cmbOkrsek.Name = "cmbOkrsek"
        Me.cmbOkrsek.Size = New System.Drawing.Size(251, 23)
        Me.cmbOkrsek.TabIndex = 3
        '
        'cmbUkon
        '
        Me.cmbUkon.FormattingEnabled = True
        Me.cmbUkon.Location = New System.Drawing.Point(118, 131)
        Me.cmbUkon.Name = "cmbUkon"
        Me.cmbUkon.Size = New System.Drawing.Size(251, 23)
        Me.cmbUkon.TabIndex = 9
        '
        'lblObdobi
        '
        Me.lblObdobi.AutoSize = True
        Me.lblObdobi.Location = New System.Drawing.Point(14, 17)
        Me.lblObdobi.Name = "lblObdobi"
        Me.lblObdobi.Size = New System.Drawing.Size(50, 15)
        Me.lblObdobi.TabIndex = 0
        Me.lblObdobi.Text = "Období:"
        '
        'cmbPlaceni
        '
        Me.cmbPlaceni.FormattingEnabled = True
        Me.cmbPlaceni.Location = New System.Drawing.Point(118, 160)
        Me.cmbPlaceni.Name = "cmbPlaceni"
        Me.cmbPlaceni.Size = New System.Drawing.Size(251, 23)
        Me.cmbPlaceni.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 163)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 15)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Způsob úhrady:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 192)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 15)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Klient:"
        '
        'cmbDonator
        '
        Me.cmbDonator.FormattingEnabled = True
        Me.cmbDonator.Location = New System.Drawing.Point(118, 102)
        Me.cmbDonator.Name = "cmbDonator"
        Me.cmbDonator.Size = New System.Drawing.Size(251, 23)
        Me.cmbDonator.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Obecní úřad:"
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(PELVALIX.PeceFiltr)
        '
        'lblPecovatelka
        '
        Me.lblPecovatelka.AutoSize = True
        Me.lblPecovatelka.Location = New System.Drawing.Point(14, 76)
        Me.lblPecovatelka.Name = "lblPecovatelka"
        Me.lblPecovatelka.Size = New System.Drawing.Size(73, 15)
        Me.lblPecovatelka.TabIndex = 4
        Me.lblPecovatelka.Text = "Pečovatelka:"
        '
        'MesicRok1
        '
        Me.MesicRok1.DataBindings.Add(New System.Windows.Forms.Binding("Datum", Me.bsFiltr, "Mesic", True))
        Me.MesicRok1.Datum = New Date(1990, 1, 1, 0, 0, 0, 0)
        Me.MesicRok1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MesicRok1.Location = New System.Drawing.Point(118, 12)
        Me.MesicRok1.Name = "MesicRok1"
        Me.MesicRok1.Size = New System.Drawing.Size(251, 26)
        Me.MesicRok1.TabIndex = 1
        '
        'cmbKlienti2
        '
        Me.cmbKlienti2.EditValue = ""
        Me.cmbKlienti2.Location = New System.Drawing.Point(118, 189)
        Me.cmbKlienti2.Name = "cmbKlienti2"
        Me.cmbKlienti2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKlienti2.Properties.Appearance.Options.UseFont = True
        Me.cmbKlienti2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbKlienti2.Properties.NullText = ""
        Me.cmbKlienti2.Properties.View = Me.SearchLookUpEdit1View
        Me.cmbKlienti2.Size = New System.Drawing.Size(251, 22)
        Me.cmbKlienti2.TabIndex = 13
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'cmbPecovatelka2
        '
        Me.cmbPecovatelka2.EditValue = ""
        Me.cmbPecovatelka2.Location = New System.Drawing.Point(118, 73)
        Me.cmbPecovatelka2.Name = "cmbPecovatelka2"
        Me.cmbPecovatelka2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmbPecovatelka2.Properties.Appearance.Options.UseFont = True
        Me.cmbPecovatelka2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPecovatelka2.Properties.NullText = ""
        Me.cmbPecovatelka2.Properties.View = Me.GridView1
        Me.cmbPecovatelka2.Size = New System.Drawing.Size(251, 22)
        Me.cmbPecovatelka2.TabIndex = 5
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'frmPeceFiltr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(390, 269)
        Me.Controls.Add(Me.cmbPecovatelka2)
        Me.Controls.Add(Me.cmbKlienti2)
        Me.Controls.Add(Me.MesicRok1)
        Me.Controls.Add(Me.lblPecovatelka)
        Me.Controls.Add(Me.cmbDonator)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbPlaceni)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblObdobi)
        Me.Controls.Add(Me.cmbUkon)
        Me.Controls.Add(Me.cmbOkrsek)
        Me.Controls.Add(Me.lblUkon)
        Me.Controls.Add(Me.lblOkrsek)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.filtr_ikona
        Me.Name = "frmPeceFiltr"
        Me.ShowInTaskbar = False
        Me.Text = "Filtr v péči"
        Me.Controls.SetChildIndex(Me.lblOkrsek, 0)
        Me.Controls.SetChildIndex(Me.lblUkon, 0)
        Me.Controls.SetChildIndex(Me.cmbOkrsek, 0)
        Me.Controls.SetChildIndex(Me.cmbUkon, 0)
        Me.Controls.SetChildIndex(Me.lblObdobi, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.cmbPlaceni, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.cmbDonator, 0)
        Me.Controls.SetChildIndex(Me.lblPecovatelka, 0)
        Me.Controls.SetChildIndex(Me.MesicRok1, 0)
        Me.Controls.SetChildIndex(Me.cmbKlienti2, 0)
        Me.Controls.SetChildIndex(Me.cmbPecovatelka2, 0)
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbKlienti2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPecovatelka2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblOkrsek As Label
    Friend WithEvents lblUkon As Label
    Friend WithEvents cmbOkrsek As ComboBox
    Friend WithEvents cmbUkon As ComboBox
    Friend WithEvents bsFiltr As BindingSource
    Friend WithEvents lblObdobi As Label
    Friend WithEvents cmbPlaceni As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents cmbDonator As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents lblPecovatelka As Label
    Friend WithEvents MesicRok1 As PELVALIX.mesicRok
    Friend WithEvents cmbKlienti2 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cmbPecovatelka2 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
End Class
