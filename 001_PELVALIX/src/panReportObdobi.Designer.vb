<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class panReportObdobi
    Inherits System.Windows.Forms.UserControl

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
        Me.lnkOdDoAktualniRok = New System.Windows.Forms.LinkLabel()
        Me.lnkOdDoPredchoziRok = New System.Windows.Forms.LinkLabel()
        Me.deDatumDo = New DevExpress.XtraEditors.DateEdit()
        Me.lnkOdDoAktualniMesic = New System.Windows.Forms.LinkLabel()
        Me.lnkOdDoPredchoziMesic = New System.Windows.Forms.LinkLabel()
        Me.deDatumOd = New DevExpress.XtraEditors.DateEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblOdeDne = New System.Windows.Forms.Label()
        CType(Me.deDatumDo.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumDo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumOd.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lnkOdDoAktualniRok
        '
        Me.lnkOdDoAktualniRok.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkOdDoAktualniRok.AutoSize = True
        Me.lnkOdDoAktualniRok.Location = New System.Drawing.Point(490, 26)
        Me.lnkOdDoAktualniRok.MaximumSize = New System.Drawing.Size(80, 13)
        Me.lnkOdDoAktualniRok.MinimumSize = New System.Drawing.Size(80, 13)
        Me.lnkOdDoAktualniRok.Name = "lnkOdDoAktualniRok"
        Me.lnkOdDoAktualniRok.Size = New System.Drawing.Size(80, 13)
        Me.lnkOdDoAktualniRok.TabIndex = 6
        Me.lnkOdDoAktualniRok.TabStop = True
        Me.lnkOdDoAktualniRok.Text = "akt. rok"
        Me.lnkOdDoAktualniRok.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lnkOdDoPredchoziRok
        '
        Me.lnkOdDoPredchoziRok.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkOdDoPredchoziRok.AutoSize = True
        Me.lnkOdDoPredchoziRok.Location = New System.Drawing.Point(576, 26)
        Me.lnkOdDoPredchoziRok.MaximumSize = New System.Drawing.Size(80, 13)
        Me.lnkOdDoPredchoziRok.MinimumSize = New System.Drawing.Size(80, 13)
        Me.lnkOdDoPredchoziRok.Name = "lnkOdDoPredchoziRok"
        Me.lnkOdDoPredchoziRok.Size = New System.Drawing.Size(80, 13)
        Me.lnkOdDoPredchoziRok.TabIndex = 7
        Me.lnkOdDoPredchoziRok.TabStop = True
        Me.lnkOdDoPredchoziRok.Text = "rok - 1"
        Me.lnkOdDoPredchoziRok.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deDatumDo
        '
        Me.deDatumDo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.deDatumDo.EditValue = Nothing
        Me.deDatumDo.Location = New System.Drawing.Point(564, 3)
        Me.deDatumDo.Name = "deDatumDo"
        Me.deDatumDo.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deDatumDo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumDo.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumDo.Size = New System.Drawing.Size(92, 20)
        Me.deDatumDo.TabIndex = 3
        '
        'lnkOdDoAktualniMesic
        '
        Me.lnkOdDoAktualniMesic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkOdDoAktualniMesic.AutoSize = True
        Me.lnkOdDoAktualniMesic.Location = New System.Drawing.Point(318, 26)
        Me.lnkOdDoAktualniMesic.MaximumSize = New System.Drawing.Size(80, 13)
        Me.lnkOdDoAktualniMesic.MinimumSize = New System.Drawing.Size(80, 13)
        Me.lnkOdDoAktualniMesic.Name = "lnkOdDoAktualniMesic"
        Me.lnkOdDoAktualniMesic.Size = New System.Drawing.Size(80, 13)
        Me.lnkOdDoAktualniMesic.TabIndex = 4
        Me.lnkOdDoAktualniMesic.TabStop = True
        Me.lnkOdDoAktualniMesic.Text = "akt. mesic"
        Me.lnkOdDoAktualniMesic.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lnkOdDoPredchoziMesic
        '
        Me.lnkOdDoPredchoziMesic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkOdDoPredchoziMesic.AutoSize = True
        Me.lnkOdDoPredchoziMesic.Location = New System.Drawing.Point(404, 26)
        Me.lnkOdDoPredchoziMesic.MaximumSize = New System.Drawing.Size(80, 13)
        Me.lnkOdDoPredchoziMesic.MinimumSize = New System.Drawing.Size(80, 13)
        Me.lnkOdDoPredchoziMesic.Name = "lnkOdDoPredchoziMesic"
        Me.lnkOdDoPredchoziMesic.Size = New System.Drawing.Size(80, 13)
        Me.lnkOdDoPredchoziMesic.TabIndex = 5
        Me.lnkOdDoPredchoziMesic.TabStop = True
        Me.lnkOdDoPredchoziMesic.Text = "mesic -1"
        Me.lnkOdDoPredchoziMesic.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deDatumOd
        '
        Me.deDatumOd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.deDatumOd.EditValue = Nothing
        Me.deDatumOd.Location = New System.Drawing.Point(419, 3)
        Me.deDatumOd.Name = "deDatumOd"
        Me.deDatumOd.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deDatumOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumOd.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumOd.Size = New System.Drawing.Size(92, 20)
        Me.deDatumOd.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(517, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Do dne:"
        '
        'lblOdeDne
        '
        Me.lblOdeDne.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOdeDne.AutoSize = True
        Me.lblOdeDne.Location = New System.Drawing.Point(361, 6)
        Me.lblOdeDne.Name = "lblOdeDne"
        Me.lblOdeDne.Size = New System.Drawing.Size(51, 13)
        Me.lblOdeDne.TabIndex = 0
        Me.lblOdeDne.Text = "Ode dne:"
        '
        'panReportObdobi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lnkOdDoAktualniRok)
        Me.Controls.Add(Me.lnkOdDoPredchoziRok)
        Me.Controls.Add(Me.deDatumDo)
        Me.Controls.Add(Me.lnkOdDoAktualniMesic)
        Me.Controls.Add(Me.lnkOdDoPredchoziMesic)
        Me.Controls.Add(Me.deDatumOd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblOdeDne)
        Me.Name = "panReportObdobi"
        Me.Size = New System.Drawing.Size(656, 48)
        CType(Me.deDatumDo.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumDo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumOd.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lnkOdDoAktualniRok As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkOdDoPredchoziRok As System.Windows.Forms.LinkLabel
    Friend WithEvents deDatumDo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lnkOdDoAktualniMesic As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkOdDoPredchoziMesic As System.Windows.Forms.LinkLabel
    Friend WithEvents deDatumOd As DevExpress.XtraEditors.DateEdit
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents lblOdeDne As System.Windows.Forms.Label

End Class
