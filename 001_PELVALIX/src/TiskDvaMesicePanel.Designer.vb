<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TiskDvaMesicePanel
    Inherits PELVALIX.TiskBasePanel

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
        Me.lnkMesicPredchozi = New System.Windows.Forms.LinkLabel()
        Me.lnkRokPredchozi = New System.Windows.Forms.LinkLabel()
        Me.deMesic1 = New DevExpress.XtraEditors.DateEdit()
        Me.lnkMesicAktualni = New System.Windows.Forms.LinkLabel()
        Me.lnkRokAktualni = New System.Windows.Forms.LinkLabel()
        Me.deMesic2 = New DevExpress.XtraEditors.DateEdit()
        CType(Me.deMesic1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deMesic1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deMesic2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deMesic2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lnkMesicPredchozi
        '
        Me.lnkMesicPredchozi.AutoSize = True
        Me.lnkMesicPredchozi.Location = New System.Drawing.Point(21, 126)
        Me.lnkMesicPredchozi.MaximumSize = New System.Drawing.Size(100, 13)
        Me.lnkMesicPredchozi.MinimumSize = New System.Drawing.Size(100, 13)
        Me.lnkMesicPredchozi.Name = "lnkMesicPredchozi"
        Me.lnkMesicPredchozi.Size = New System.Drawing.Size(100, 13)
        Me.lnkMesicPredchozi.TabIndex = 6
        Me.lnkMesicPredchozi.TabStop = True
        Me.lnkMesicPredchozi.Text = "mesic-1"
        Me.lnkMesicPredchozi.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lnkRokPredchozi
        '
        Me.lnkRokPredchozi.AutoSize = True
        Me.lnkRokPredchozi.Location = New System.Drawing.Point(21, 144)
        Me.lnkRokPredchozi.MaximumSize = New System.Drawing.Size(100, 13)
        Me.lnkRokPredchozi.MinimumSize = New System.Drawing.Size(100, 13)
        Me.lnkRokPredchozi.Name = "lnkRokPredchozi"
        Me.lnkRokPredchozi.Size = New System.Drawing.Size(100, 13)
        Me.lnkRokPredchozi.TabIndex = 7
        Me.lnkRokPredchozi.TabStop = True
        Me.lnkRokPredchozi.Text = "rok - 1"
        Me.lnkRokPredchozi.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deMesic1
        '
        Me.deMesic1.EditValue = Nothing
        Me.deMesic1.Location = New System.Drawing.Point(3, 37)
        Me.deMesic1.Name = "deMesic1"
        Me.deMesic1.Properties.Appearance.Options.UseTextOptions = True
        Me.deMesic1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deMesic1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deMesic1.Properties.Mask.EditMask = "MMMM yyyy"
        Me.deMesic1.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.deMesic1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deMesic1.Size = New System.Drawing.Size(129, 20)
        Me.deMesic1.TabIndex = 2
        '
        'lnkMesicAktualni
        '
        Me.lnkMesicAktualni.AutoSize = True
        Me.lnkMesicAktualni.Location = New System.Drawing.Point(21, 86)
        Me.lnkMesicAktualni.MaximumSize = New System.Drawing.Size(100, 13)
        Me.lnkMesicAktualni.MinimumSize = New System.Drawing.Size(100, 13)
        Me.lnkMesicAktualni.Name = "lnkMesicAktualni"
        Me.lnkMesicAktualni.Size = New System.Drawing.Size(100, 13)
        Me.lnkMesicAktualni.TabIndex = 4
        Me.lnkMesicAktualni.TabStop = True
        Me.lnkMesicAktualni.Text = "akt. mesic"
        Me.lnkMesicAktualni.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lnkRokAktualni
        '
        Me.lnkRokAktualni.AutoSize = True
        Me.lnkRokAktualni.Location = New System.Drawing.Point(21, 104)
        Me.lnkRokAktualni.MaximumSize = New System.Drawing.Size(100, 13)
        Me.lnkRokAktualni.MinimumSize = New System.Drawing.Size(100, 13)
        Me.lnkRokAktualni.Name = "lnkRokAktualni"
        Me.lnkRokAktualni.Size = New System.Drawing.Size(100, 13)
        Me.lnkRokAktualni.TabIndex = 5
        Me.lnkRokAktualni.TabStop = True
        Me.lnkRokAktualni.Text = "akt. rok"
        Me.lnkRokAktualni.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deMesic2
        '
        Me.deMesic2.EditValue = Nothing
        Me.deMesic2.Location = New System.Drawing.Point(3, 63)
        Me.deMesic2.Name = "deMesic2"
        Me.deMesic2.Properties.Appearance.Options.UseTextOptions = True
        Me.deMesic2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deMesic2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deMesic2.Properties.Mask.EditMask = "MMMM yyyy"
        Me.deMesic2.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.deMesic2.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deMesic2.Size = New System.Drawing.Size(129, 20)
        Me.deMesic2.TabIndex = 3
        '
        'TiskDvaMesicePanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lnkMesicAktualni)
        Me.Controls.Add(Me.lnkRokAktualni)
        Me.Controls.Add(Me.deMesic2)
        Me.Controls.Add(Me.lnkMesicPredchozi)
        Me.Controls.Add(Me.lnkRokPredchozi)
        Me.Controls.Add(Me.deMesic1)
        Me.Name = "TiskDvaMesicePanel"
        Me.Size = New System.Drawing.Size(148, 167)
        Me.Controls.SetChildIndex(Me.deMesic1, 0)
        Me.Controls.SetChildIndex(Me.lnkRokPredchozi, 0)
        Me.Controls.SetChildIndex(Me.lnkMesicPredchozi, 0)
        Me.Controls.SetChildIndex(Me.deMesic2, 0)
        Me.Controls.SetChildIndex(Me.lnkRokAktualni, 0)
        Me.Controls.SetChildIndex(Me.lnkMesicAktualni, 0)
        CType(Me.deMesic1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deMesic1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deMesic2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deMesic2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lnkMesicPredchozi As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkRokPredchozi As System.Windows.Forms.LinkLabel
    Friend WithEvents deMesic1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lnkMesicAktualni As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkRokAktualni As System.Windows.Forms.LinkLabel
    Friend WithEvents deMesic2 As DevExpress.XtraEditors.DateEdit

End Class
