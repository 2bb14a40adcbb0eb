<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKontrolaFiltr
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
        Me.lblPecovatelka = New System.Windows.Forms.Label()
        Me.lblTrasa = New System.Windows.Forms.Label()
        Me.cmbOkrsek = New System.Windows.Forms.ComboBox()
        Me.cmbKlient = New System.Windows.Forms.ComboBox()
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbDulezitost = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbSkupina2 = New System.Windows.Forms.ComboBox()
        Me.cmbSkupina1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbProvedl2 = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.FiltrDatumPanel1 = New PELVALIX.FiltrDatumPanel()
        Me.cmbStatus = New System.Windows.Forms.ComboBox()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.cmbPrecteno = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbProvedl2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPrecteno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblOkrsek
        '
        Me.lblOkrsek.AutoSize = True
        Me.lblOkrsek.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblOkrsek.Location = New System.Drawing.Point(12, 124)
        Me.lblOkrsek.Name = "lblOkrsek"
        Me.lblOkrsek.Size = New System.Drawing.Size(46, 15)
        Me.lblOkrsek.TabIndex = 5
        Me.lblOkrsek.Text = "Okrsek:"
        '
        'lblPecovatelka
        '
        Me.lblPecovatelka.AutoSize = True
        Me.lblPecovatelka.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblPecovatelka.Location = New System.Drawing.Point(12, 151)
        Me.lblPecovatelka.Name = "lblPecovatelka"
        Me.lblPecovatelka.Size = New System.Drawing.Size(50, 15)
        Me.lblPecovatelka.TabIndex = 7
        Me.lblPecovatelka.Text = "Provedl:"
        '
        'lblTrasa
        '
        Me.lblTrasa.AutoSize = True
        Me.lblTrasa.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblTrasa.Location = New System.Drawing.Point(12, 178)
        Me.lblTrasa.Name = "lblTrasa"
        Me.lblTrasa.Size = New System.Drawing.Size(40, 15)
        Me.lblTrasa.TabIndex = 9
        Me.lblTrasa.Text = "Klient:"
        '
        'cmbOkrsek
        '
        Me.cmbOkrsek.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbOkrsek.FormattingEnabled = True
        Me.cmbOkrsek.Location = New System.Drawing.Point(120, 122)
        Me.cmbOkrsek.Name = "cmbOkrsek"
        Me.cmbOkrsek.Size = New System.Drawing.Size(213, 21)
        Me.cmbOkrsek.TabIndex = 6
        '
        'cmbKlient
        '
        Me.cmbKlient.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKlient.FormattingEnabled = True
        Me.cmbKlient.Location = New System.Drawing.Point(120, 176)
        Me.cmbKlient.Name = "cmbKlient"
        Me.cmbKlient.Size = New System.Drawing.Size(213, 21)
        Me.cmbKlient.TabIndex = 10
        '
        'bsFiltr
        '
        '
        'cmbDulezitost
        '
        Me.cmbDulezitost.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDulezitost.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbDulezitost.FormattingEnabled = True
        Me.cmbDulezitost.Location = New System.Drawing.Point(120, 203)
        Me.cmbDulezitost.Name = "cmbDulezitost"
        Me.cmbDulezitost.Size = New System.Drawing.Size(213, 21)
        Me.cmbDulezitost.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(12, 205)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 15)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Důležitost:"
        '
        'cmbSkupina2
        '
        Me.cmbSkupina2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbSkupina2.FormattingEnabled = True
        Me.cmbSkupina2.Location = New System.Drawing.Point(120, 257)
        Me.cmbSkupina2.Name = "cmbSkupina2"
        Me.cmbSkupina2.Size = New System.Drawing.Size(213, 21)
        Me.cmbSkupina2.TabIndex = 16
        '
        'cmbSkupina1
        '
        Me.cmbSkupina1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbSkupina1.FormattingEnabled = True
        Me.cmbSkupina1.Location = New System.Drawing.Point(120, 230)
        Me.cmbSkupina1.Name = "cmbSkupina1"
        Me.cmbSkupina1.Size = New System.Drawing.Size(213, 21)
        Me.cmbSkupina1.TabIndex = 14
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(12, 259)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 15)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Skupina 2:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(12, 232)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 15)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Skupina 1:"
        '
        'cmbProvedl2
        '
        Me.cmbProvedl2.EditValue = ""
        Me.cmbProvedl2.Location = New System.Drawing.Point(120, 149)
        Me.cmbProvedl2.Name = "cmbProvedl2"
        Me.cmbProvedl2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbProvedl2.Properties.Appearance.Options.UseFont = True
        Me.cmbProvedl2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbProvedl2.Properties.NullText = ""
        Me.cmbProvedl2.Properties.View = Me.GridView1
        Me.cmbProvedl2.Size = New System.Drawing.Size(213, 20)
        Me.cmbProvedl2.TabIndex = 8
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'FiltrDatumPanel1
        '
        Me.FiltrDatumPanel1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FiltrDatumPanel1.Location = New System.Drawing.Point(15, 12)
        Me.FiltrDatumPanel1.Name = "FiltrDatumPanel1"
        Me.FiltrDatumPanel1.Size = New System.Drawing.Size(418, 49)
        Me.FiltrDatumPanel1.TabIndex = 0
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbStatus.FormattingEnabled = True
        Me.cmbStatus.Location = New System.Drawing.Point(120, 95)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(213, 21)
        Me.cmbStatus.TabIndex = 4
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblStatus.Location = New System.Drawing.Point(12, 97)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(42, 15)
        Me.lblStatus.TabIndex = 3
        Me.lblStatus.Text = "Status:"
        '
        'cmbPrecteno
        '
        Me.cmbPrecteno.Location = New System.Drawing.Point(120, 67)
        Me.cmbPrecteno.Name = "cmbPrecteno"
        Me.cmbPrecteno.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbPrecteno.Properties.Appearance.Options.UseFont = True
        Me.cmbPrecteno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPrecteno.Size = New System.Drawing.Size(213, 22)
        Me.cmbPrecteno.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(12, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 15)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Přečteno:"
        '
        'frmKontrolaFiltr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(447, 328)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmbPrecteno)
        Me.Controls.Add(Me.cmbStatus)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.FiltrDatumPanel1)
        Me.Controls.Add(Me.cmbProvedl2)
        Me.Controls.Add(Me.cmbSkupina2)
        Me.Controls.Add(Me.cmbSkupina1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmbDulezitost)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbKlient)
        Me.Controls.Add(Me.cmbOkrsek)
        Me.Controls.Add(Me.lblTrasa)
        Me.Controls.Add(Me.lblPecovatelka)
        Me.Controls.Add(Me.lblOkrsek)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.filtr_ikona
        Me.Name = "frmKontrolaFiltr"
        Me.ShowInTaskbar = False
        Me.Text = "Filtr v kontrolách"
        Me.Controls.SetChildIndex(Me.lblOkrsek, 0)
        Me.Controls.SetChildIndex(Me.lblPecovatelka, 0)
        Me.Controls.SetChildIndex(Me.lblTrasa, 0)
        Me.Controls.SetChildIndex(Me.cmbOkrsek, 0)
        Me.Controls.SetChildIndex(Me.cmbKlient, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.cmbDulezitost, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.cmbSkupina1, 0)
        Me.Controls.SetChildIndex(Me.cmbSkupina2, 0)
        Me.Controls.SetChildIndex(Me.cmbProvedl2, 0)
        Me.Controls.SetChildIndex(Me.FiltrDatumPanel1, 0)
        Me.Controls.SetChildIndex(Me.lblStatus, 0)
        Me.Controls.SetChildIndex(Me.cmbStatus, 0)
        Me.Controls.SetChildIndex(Me.cmbPrecteno, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbProvedl2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPrecteno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblOkrsek As System.Windows.Forms.Label
    Friend WithEvents lblPecovatelka As System.Windows.Forms.Label
    Friend WithEvents lblTrasa As System.Windows.Forms.Label
    Friend WithEvents cmbOkrsek As System.Windows.Forms.ComboBox
    Friend WithEvents cmbKlient As System.Windows.Forms.ComboBox
    Friend WithEvents bsFiltr As BindingSource
    Friend WithEvents cmbDulezitost As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents cmbSkupina2 As ComboBox
    Friend WithEvents cmbSkupina1 As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents cmbProvedl2 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FiltrDatumPanel1 As FiltrDatumPanel
    Friend WithEvents cmbStatus As ComboBox
    Friend WithEvents lblStatus As Label
    Friend WithEvents cmbPrecteno As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents Label4 As Label
End Class
