<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlatbaFiltr
    Inherits FiltrForm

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
        Me.lblTrasa = New System.Windows.Forms.Label()
        Me.cmbOkrsek = New System.Windows.Forms.ComboBox()
        Me.cmbTrasa = New System.Windows.Forms.ComboBox()
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblObdobi = New System.Windows.Forms.Label()
        Me.cmbDonator = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblPecovatelka = New System.Windows.Forms.Label()
        Me.MesicRok1 = New mesicRok()
        Me.cmbPecovatelka2 = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPecovatelka2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblOkrsek
        '
        Me.lblOkrsek.AutoSize = True
        Me.lblOkrsek.Location = New System.Drawing.Point(12, 47)
        Me.lblOkrsek.Name = "lblOkrsek"
        Me.lblOkrsek.Size = New System.Drawing.Size(46, 15)
        Me.lblOkrsek.TabIndex = 2
        Me.lblOkrsek.Text = "Okrsek:"
        '
        'lblTrasa
        '
        Me.lblTrasa.AutoSize = True
        Me.lblTrasa.Location = New System.Drawing.Point(12, 134)
        Me.lblTrasa.Name = "lblTrasa"
        Me.lblTrasa.Size = New System.Drawing.Size(36, 15)
        Me.lblTrasa.TabIndex = 8
        Me.lblTrasa.Text = "Trasa:"
        '
        'cmbOkrsek
        '
        Me.cmbOkrsek.FormattingEnabled = True
        Me.cmbOkrsek.Location = New System.Drawing.Point(118, 44)
        Me.cmbOkrsek.Name = "cmbOkrsek"
        Me.cmbOkrsek.Size = New System.Drawing.Size(251, 23)
        Me.cmbOkrsek.TabIndex = 3
        '
        'cmbTrasa
        '
        Me.cmbTrasa.FormattingEnabled = True
        Me.cmbTrasa.Location = New System.Drawing.Point(118, 131)
        Me.cmbTrasa.Name = "cmbTrasa"
        Me.cmbTrasa.Size = New System.Drawing.Size(251, 23)
        Me.cmbTrasa.TabIndex = 9
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(PlatbaFiltr)
        '
        'lblObdobi
        '
        Me.lblObdobi.AutoSize = True
        Me.lblObdobi.Location = New System.Drawing.Point(12, 18)
        Me.lblObdobi.Name = "lblObdobi"
        Me.lblObdobi.Size = New System.Drawing.Size(50, 15)
        Me.lblObdobi.TabIndex = 0
        Me.lblObdobi.Text = "Období:"
        '
        'cmbDonator
        '
        Me.cmbDonator.FormattingEnabled = True
        Me.cmbDonator.Location = New System.Drawing.Point(118, 102)
        Me.cmbDonator.Name = "cmbDonator"
        Me.cmbDonator.Size = New System.Drawing.Size(251, 23)
        Me.cmbDonator.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 105)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 15)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Obecní úřad:"
        '
        'lblPecovatelka
        '
        Me.lblPecovatelka.AutoSize = True
        Me.lblPecovatelka.Location = New System.Drawing.Point(12, 76)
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
        'frmPlatbaFiltr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(405, 206)
        Me.Controls.Add(Me.cmbPecovatelka2)
        Me.Controls.Add(Me.MesicRok1)
        Me.Controls.Add(Me.lblPecovatelka)
        Me.Controls.Add(Me.cmbDonator)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblObdobi)
        Me.Controls.Add(Me.cmbTrasa)
        Me.Controls.Add(Me.cmbOkrsek)
        Me.Controls.Add(Me.lblTrasa)
        Me.Controls.Add(Me.lblOkrsek)
        Me.Icon = My.Resources.Resources.filtr_ikona
        Me.Name = "frmPlatbaFiltr"
        Me.ShowInTaskbar = False
        Me.Text = "Filtr v úhradách"
        Me.Controls.SetChildIndex(Me.lblOkrsek, 0)
        Me.Controls.SetChildIndex(Me.lblTrasa, 0)
        Me.Controls.SetChildIndex(Me.cmbOkrsek, 0)
        Me.Controls.SetChildIndex(Me.cmbTrasa, 0)
        Me.Controls.SetChildIndex(Me.lblObdobi, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.cmbDonator, 0)
        Me.Controls.SetChildIndex(Me.lblPecovatelka, 0)
        Me.Controls.SetChildIndex(Me.MesicRok1, 0)
        Me.Controls.SetChildIndex(Me.cmbPecovatelka2, 0)
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPecovatelka2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblOkrsek As System.Windows.Forms.Label
    Friend WithEvents lblTrasa As System.Windows.Forms.Label
    Friend WithEvents cmbOkrsek As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTrasa As System.Windows.Forms.ComboBox
    Friend WithEvents bsFiltr As System.Windows.Forms.BindingSource

    Public Sub New()
        isInitializing = True
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        isInitializing = False
    End Sub
    Friend WithEvents lblObdobi As System.Windows.Forms.Label
    Friend WithEvents cmbDonator As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblPecovatelka As System.Windows.Forms.Label
    Friend WithEvents MesicRok1 As PELVALIX.mesicRok
    Friend WithEvents cmbPecovatelka2 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
End Class
