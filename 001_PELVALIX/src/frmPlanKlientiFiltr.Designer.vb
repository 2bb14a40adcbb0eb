<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlanKlientiFiltr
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
        Me.components = New System.ComponentModel.Container
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbKlicovy2 = New DevExpress.XtraEditors.SearchLookUpEdit
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.cmbPecovatelka2 = New DevExpress.XtraEditors.SearchLookUpEdit
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.cmbOkrsek = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbDonator = New System.Windows.Forms.ComboBox
        Me.cmbTrasa = New System.Windows.Forms.ComboBox
        Me.cmbStatus = New System.Windows.Forms.ComboBox
        Me.lblTrasa = New System.Windows.Forms.Label
        Me.lblPecovatelka = New System.Windows.Forms.Label
        Me.lblKlicovy = New System.Windows.Forms.Label
        Me.lblOkrsek = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        Me.deDatumOd = New DevExpress.XtraEditors.DateEdit
        Me.lblDatumOd = New System.Windows.Forms.Label
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbKlicovy2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPecovatelka2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumOd.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(PELVALIX.PlanKlientiFiltr)
        '
        'cmbKlicovy2
        '
        Me.cmbKlicovy2.EditValue = ""
        Me.cmbKlicovy2.Location = New System.Drawing.Point(125, 94)
        Me.cmbKlicovy2.Name = "cmbKlicovy2"
        Me.cmbKlicovy2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbKlicovy2.Properties.Appearance.Options.UseFont = True
        Me.cmbKlicovy2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbKlicovy2.Properties.NullText = ""
        Me.cmbKlicovy2.Properties.View = Me.GridView1
        Me.cmbKlicovy2.Size = New System.Drawing.Size(213, 20)
        Me.cmbKlicovy2.TabIndex = 7
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'cmbPecovatelka2
        '
        Me.cmbPecovatelka2.EditValue = ""
        Me.cmbPecovatelka2.Location = New System.Drawing.Point(125, 122)
        Me.cmbPecovatelka2.Name = "cmbPecovatelka2"
        Me.cmbPecovatelka2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbPecovatelka2.Properties.Appearance.Options.UseFont = True
        Me.cmbPecovatelka2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPecovatelka2.Properties.NullText = ""
        Me.cmbPecovatelka2.Properties.View = Me.SearchLookUpEdit1View
        Me.cmbPecovatelka2.Size = New System.Drawing.Size(213, 20)
        Me.cmbPecovatelka2.TabIndex = 9
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'cmbOkrsek
        '
        Me.cmbOkrsek.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbOkrsek.FormattingEnabled = True
        Me.cmbOkrsek.Location = New System.Drawing.Point(125, 67)
        Me.cmbOkrsek.Name = "cmbOkrsek"
        Me.cmbOkrsek.Size = New System.Drawing.Size(213, 21)
        Me.cmbOkrsek.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 178)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Obecní úřad:"
        '
        'cmbDonator
        '
        Me.cmbDonator.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbDonator.FormattingEnabled = True
        Me.cmbDonator.Location = New System.Drawing.Point(125, 175)
        Me.cmbDonator.Name = "cmbDonator"
        Me.cmbDonator.Size = New System.Drawing.Size(213, 21)
        Me.cmbDonator.TabIndex = 13
        '
        'cmbTrasa
        '
        Me.cmbTrasa.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbTrasa.FormattingEnabled = True
        Me.cmbTrasa.Location = New System.Drawing.Point(125, 148)
        Me.cmbTrasa.Name = "cmbTrasa"
        Me.cmbTrasa.Size = New System.Drawing.Size(213, 21)
        Me.cmbTrasa.TabIndex = 11
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbStatus.FormattingEnabled = True
        Me.cmbStatus.Location = New System.Drawing.Point(125, 40)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(213, 21)
        Me.cmbStatus.TabIndex = 3
        '
        'lblTrasa
        '
        Me.lblTrasa.AutoSize = True
        Me.lblTrasa.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTrasa.Location = New System.Drawing.Point(13, 151)
        Me.lblTrasa.Name = "lblTrasa"
        Me.lblTrasa.Size = New System.Drawing.Size(36, 13)
        Me.lblTrasa.TabIndex = 10
        Me.lblTrasa.Text = "Trasa:"
        '
        'lblPecovatelka
        '
        Me.lblPecovatelka.AutoSize = True
        Me.lblPecovatelka.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPecovatelka.Location = New System.Drawing.Point(13, 124)
        Me.lblPecovatelka.Name = "lblPecovatelka"
        Me.lblPecovatelka.Size = New System.Drawing.Size(70, 13)
        Me.lblPecovatelka.TabIndex = 8
        Me.lblPecovatelka.Text = "Pečovatelka:"
        '
        'lblKlicovy
        '
        Me.lblKlicovy.AutoSize = True
        Me.lblKlicovy.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKlicovy.Location = New System.Drawing.Point(13, 97)
        Me.lblKlicovy.Name = "lblKlicovy"
        Me.lblKlicovy.Size = New System.Drawing.Size(97, 13)
        Me.lblKlicovy.TabIndex = 6
        Me.lblKlicovy.Text = "Klíčový pracovník:"
        '
        'lblOkrsek
        '
        Me.lblOkrsek.AutoSize = True
        Me.lblOkrsek.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOkrsek.Location = New System.Drawing.Point(13, 70)
        Me.lblOkrsek.Name = "lblOkrsek"
        Me.lblOkrsek.Size = New System.Drawing.Size(46, 13)
        Me.lblOkrsek.TabIndex = 4
        Me.lblOkrsek.Text = "Okrsek:"
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(13, 43)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(42, 13)
        Me.lblStatus.TabIndex = 2
        Me.lblStatus.Text = "Status:"
        '
        'deDatumOd
        '
        Me.deDatumOd.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFiltr, "DatumOd", True))
        Me.deDatumOd.EditValue = Nothing
        Me.deDatumOd.Location = New System.Drawing.Point(125, 12)
        Me.deDatumOd.Name = "deDatumOd"
        Me.deDatumOd.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deDatumOd.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.deDatumOd.Properties.Appearance.Options.UseFont = True
        Me.deDatumOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumOd.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.deDatumOd.Size = New System.Drawing.Size(101, 22)
        Me.deDatumOd.TabIndex = 1
        '
        'lblDatumOd
        '
        Me.lblDatumOd.AutoSize = True
        Me.lblDatumOd.Location = New System.Drawing.Point(13, 15)
        Me.lblDatumOd.Name = "lblDatumOd"
        Me.lblDatumOd.Size = New System.Drawing.Size(63, 15)
        Me.lblDatumOd.TabIndex = 0
        Me.lblDatumOd.Text = "Datum od:"
        '
        'frmPlanKlientiFiltr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(374, 255)
        Me.Controls.Add(Me.deDatumOd)
        Me.Controls.Add(Me.lblDatumOd)
        Me.Controls.Add(Me.cmbKlicovy2)
        Me.Controls.Add(Me.cmbPecovatelka2)
        Me.Controls.Add(Me.cmbOkrsek)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbDonator)
        Me.Controls.Add(Me.cmbTrasa)
        Me.Controls.Add(Me.cmbStatus)
        Me.Controls.Add(Me.lblTrasa)
        Me.Controls.Add(Me.lblPecovatelka)
        Me.Controls.Add(Me.lblKlicovy)
        Me.Controls.Add(Me.lblOkrsek)
        Me.Controls.Add(Me.lblStatus)
        Me.Name = "frmPlanKlientiFiltr"
        Me.Text = "frmPlanKlientiFiltr"
        Me.Controls.SetChildIndex(Me.lblStatus, 0)
        Me.Controls.SetChildIndex(Me.lblOkrsek, 0)
        Me.Controls.SetChildIndex(Me.lblKlicovy, 0)
        Me.Controls.SetChildIndex(Me.lblPecovatelka, 0)
        Me.Controls.SetChildIndex(Me.lblTrasa, 0)
        Me.Controls.SetChildIndex(Me.cmbStatus, 0)
        Me.Controls.SetChildIndex(Me.cmbTrasa, 0)
        Me.Controls.SetChildIndex(Me.cmbDonator, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.cmbOkrsek, 0)
        Me.Controls.SetChildIndex(Me.cmbPecovatelka2, 0)
        Me.Controls.SetChildIndex(Me.cmbKlicovy2, 0)
        Me.Controls.SetChildIndex(Me.lblDatumOd, 0)
        Me.Controls.SetChildIndex(Me.deDatumOd, 0)
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbKlicovy2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPecovatelka2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumOd.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bsFiltr As System.Windows.Forms.BindingSource
    Friend WithEvents cmbKlicovy2 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cmbPecovatelka2 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cmbOkrsek As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbDonator As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTrasa As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStatus As System.Windows.Forms.ComboBox
    Friend WithEvents lblTrasa As System.Windows.Forms.Label
    Friend WithEvents lblPecovatelka As System.Windows.Forms.Label
    Friend WithEvents lblKlicovy As System.Windows.Forms.Label
    Friend WithEvents lblOkrsek As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents deDatumOd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDatumOd As System.Windows.Forms.Label
End Class
