<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TiskMesicPanel
    Inherits TiskBasePanel

    'UserControl overrides dispose to clean up the component list.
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
        Me.lnkMesicAktualni = New System.Windows.Forms.LinkLabel()
        Me.lnkMesicPredchozi = New System.Windows.Forms.LinkLabel()
        Me.deMesic = New DevExpress.XtraEditors.DateEdit()
        CType(Me.deMesic.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deMesic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lnkMesicAktualni
        '
        Me.lnkMesicAktualni.AutoSize = True
        Me.lnkMesicAktualni.Location = New System.Drawing.Point(21, 60)
        Me.lnkMesicAktualni.MaximumSize = New System.Drawing.Size(100, 13)
        Me.lnkMesicAktualni.MinimumSize = New System.Drawing.Size(100, 13)
        Me.lnkMesicAktualni.Name = "lnkMesicAktualni"
        Me.lnkMesicAktualni.Size = New System.Drawing.Size(100, 13)
        Me.lnkMesicAktualni.TabIndex = 3
        Me.lnkMesicAktualni.TabStop = True
        Me.lnkMesicAktualni.Text = "akt. mesic"
        Me.lnkMesicAktualni.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lnkMesicPredchozi
        '
        Me.lnkMesicPredchozi.AutoSize = True
        Me.lnkMesicPredchozi.Location = New System.Drawing.Point(21, 78)
        Me.lnkMesicPredchozi.MaximumSize = New System.Drawing.Size(100, 13)
        Me.lnkMesicPredchozi.MinimumSize = New System.Drawing.Size(100, 13)
        Me.lnkMesicPredchozi.Name = "lnkMesicPredchozi"
        Me.lnkMesicPredchozi.Size = New System.Drawing.Size(100, 13)
        Me.lnkMesicPredchozi.TabIndex = 4
        Me.lnkMesicPredchozi.TabStop = True
        Me.lnkMesicPredchozi.Text = "mesic -1"
        Me.lnkMesicPredchozi.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deMesic
        '
        Me.deMesic.EditValue = Nothing
        Me.deMesic.Location = New System.Drawing.Point(3, 37)
        Me.deMesic.Name = "deMesic"
        Me.deMesic.Properties.Appearance.Options.UseTextOptions = True
        Me.deMesic.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deMesic.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deMesic.Properties.Mask.EditMask = "MMMM yyyy"
        Me.deMesic.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.deMesic.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deMesic.Size = New System.Drawing.Size(129, 20)
        Me.deMesic.TabIndex = 2
        '
        'TiskMesicPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lnkMesicAktualni)
        Me.Controls.Add(Me.lnkMesicPredchozi)
        Me.Controls.Add(Me.deMesic)
        Me.Name = "TiskMesicPanel"
        Me.Size = New System.Drawing.Size(148, 99)
        Me.Controls.SetChildIndex(Me.deMesic, 0)
        Me.Controls.SetChildIndex(Me.lnkMesicPredchozi, 0)
        Me.Controls.SetChildIndex(Me.lnkMesicAktualni, 0)
        CType(Me.deMesic.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deMesic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lnkMesicAktualni As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkMesicPredchozi As System.Windows.Forms.LinkLabel
    Friend WithEvents deMesic As DevExpress.XtraEditors.DateEdit

End Class
