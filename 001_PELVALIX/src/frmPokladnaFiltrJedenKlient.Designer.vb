<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPokladnaFiltrJedenKlient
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
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblKlient = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbDruhPokladny = New System.Windows.Forms.ComboBox()
        Me.cmbKlienti2 = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbKlienti2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsFiltr
        '
        '
        'lblKlient
        '
        Me.lblKlient.AutoSize = True
        Me.lblKlient.Location = New System.Drawing.Point(12, 15)
        Me.lblKlient.Name = "lblKlient"
        Me.lblKlient.Size = New System.Drawing.Size(40, 15)
        Me.lblKlient.TabIndex = 0
        Me.lblKlient.Text = "Klient:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Pokladna:"
        '
        'cmbDruhPokladny
        '
        Me.cmbDruhPokladny.FormattingEnabled = True
        Me.cmbDruhPokladny.Location = New System.Drawing.Point(98, 40)
        Me.cmbDruhPokladny.Name = "cmbDruhPokladny"
        Me.cmbDruhPokladny.Size = New System.Drawing.Size(272, 23)
        Me.cmbDruhPokladny.TabIndex = 3
        '
        'cmbKlienti2
        '
        Me.cmbKlienti2.EditValue = ""
        Me.cmbKlienti2.Location = New System.Drawing.Point(98, 12)
        Me.cmbKlienti2.Name = "cmbKlienti2"
        Me.cmbKlienti2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKlienti2.Properties.Appearance.Options.UseFont = True
        Me.cmbKlienti2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbKlienti2.Properties.NullText = ""
        Me.cmbKlienti2.Properties.View = Me.SearchLookUpEdit1View
        Me.cmbKlienti2.Size = New System.Drawing.Size(272, 22)
        Me.cmbKlienti2.TabIndex = 1
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'frmPokladnaFiltrJedenKlient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(402, 113)
        Me.Controls.Add(Me.cmbKlienti2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbDruhPokladny)
        Me.Controls.Add(Me.lblKlient)
        Me.Icon = My.Resources.Resources.filtr_ikona
        Me.Name = "frmPokladnaFiltrJedenKlient"
        Me.ShowInTaskbar = False
        Me.Text = "Filtr v pokladně"
        Me.Controls.SetChildIndex(Me.lblKlient, 0)
        Me.Controls.SetChildIndex(Me.cmbDruhPokladny, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.cmbKlienti2, 0)
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbKlienti2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents bsFiltr As System.Windows.Forms.BindingSource

    Public Sub New()
        isInitializing = True
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        isInitializing = False
    End Sub

    Friend WithEvents lblKlient As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbDruhPokladny As System.Windows.Forms.ComboBox
    Friend WithEvents cmbKlienti2 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
End Class
