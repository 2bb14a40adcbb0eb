<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FiltrDatumPanel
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
        Me.lnkDnes = New System.Windows.Forms.LinkLabel()
        Me.lnkVcera = New System.Windows.Forms.LinkLabel()
        Me.lnkMesicPredchozi = New System.Windows.Forms.LinkLabel()
        Me.lnkRokPredchozi = New System.Windows.Forms.LinkLabel()
        Me.lnkMesicAktualni = New System.Windows.Forms.LinkLabel()
        Me.lnkRokAktualni = New System.Windows.Forms.LinkLabel()
        Me.lblDatumDo = New System.Windows.Forms.Label()
        Me.lblDatumOd = New System.Windows.Forms.Label()
        Me.deDatumOd = New DevExpress.XtraEditors.DateEdit()
        Me.deDatumDo = New DevExpress.XtraEditors.DateEdit()
        CType(Me.deDatumOd.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumDo.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumDo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lnkDnes
        '
        Me.lnkDnes.AutoSize = True
        Me.lnkDnes.Location = New System.Drawing.Point(207, 0)
        Me.lnkDnes.MaximumSize = New System.Drawing.Size(100, 13)
        Me.lnkDnes.MinimumSize = New System.Drawing.Size(100, 13)
        Me.lnkDnes.Name = "lnkDnes"
        Me.lnkDnes.Size = New System.Drawing.Size(100, 13)
        Me.lnkDnes.TabIndex = 0
        Me.lnkDnes.TabStop = True
        Me.lnkDnes.Text = "dnes - 12.12.2015"
        Me.lnkDnes.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lnkVcera
        '
        Me.lnkVcera.AutoSize = True
        Me.lnkVcera.Location = New System.Drawing.Point(313, 0)
        Me.lnkVcera.MaximumSize = New System.Drawing.Size(100, 13)
        Me.lnkVcera.MinimumSize = New System.Drawing.Size(100, 13)
        Me.lnkVcera.Name = "lnkVcera"
        Me.lnkVcera.Size = New System.Drawing.Size(100, 13)
        Me.lnkVcera.TabIndex = 1
        Me.lnkVcera.TabStop = True
        Me.lnkVcera.Text = "včera"
        Me.lnkVcera.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lnkMesicPredchozi
        '
        Me.lnkMesicPredchozi.AutoSize = True
        Me.lnkMesicPredchozi.Location = New System.Drawing.Point(313, 16)
        Me.lnkMesicPredchozi.MaximumSize = New System.Drawing.Size(100, 13)
        Me.lnkMesicPredchozi.MinimumSize = New System.Drawing.Size(100, 13)
        Me.lnkMesicPredchozi.Name = "lnkMesicPredchozi"
        Me.lnkMesicPredchozi.Size = New System.Drawing.Size(100, 13)
        Me.lnkMesicPredchozi.TabIndex = 4
        Me.lnkMesicPredchozi.TabStop = True
        Me.lnkMesicPredchozi.Text = "mesic -1"
        Me.lnkMesicPredchozi.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lnkRokPredchozi
        '
        Me.lnkRokPredchozi.AutoSize = True
        Me.lnkRokPredchozi.Location = New System.Drawing.Point(313, 33)
        Me.lnkRokPredchozi.MaximumSize = New System.Drawing.Size(100, 13)
        Me.lnkRokPredchozi.MinimumSize = New System.Drawing.Size(100, 13)
        Me.lnkRokPredchozi.Name = "lnkRokPredchozi"
        Me.lnkRokPredchozi.Size = New System.Drawing.Size(100, 13)
        Me.lnkRokPredchozi.TabIndex = 5
        Me.lnkRokPredchozi.TabStop = True
        Me.lnkRokPredchozi.Text = "rok -1"
        Me.lnkRokPredchozi.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lnkMesicAktualni
        '
        Me.lnkMesicAktualni.AutoSize = True
        Me.lnkMesicAktualni.Location = New System.Drawing.Point(207, 16)
        Me.lnkMesicAktualni.MaximumSize = New System.Drawing.Size(100, 13)
        Me.lnkMesicAktualni.MinimumSize = New System.Drawing.Size(100, 13)
        Me.lnkMesicAktualni.Name = "lnkMesicAktualni"
        Me.lnkMesicAktualni.Size = New System.Drawing.Size(100, 13)
        Me.lnkMesicAktualni.TabIndex = 8
        Me.lnkMesicAktualni.TabStop = True
        Me.lnkMesicAktualni.Text = "akt. mesic"
        Me.lnkMesicAktualni.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lnkRokAktualni
        '
        Me.lnkRokAktualni.AutoSize = True
        Me.lnkRokAktualni.Location = New System.Drawing.Point(207, 33)
        Me.lnkRokAktualni.MaximumSize = New System.Drawing.Size(100, 13)
        Me.lnkRokAktualni.MinimumSize = New System.Drawing.Size(100, 13)
        Me.lnkRokAktualni.Name = "lnkRokAktualni"
        Me.lnkRokAktualni.Size = New System.Drawing.Size(100, 13)
        Me.lnkRokAktualni.TabIndex = 9
        Me.lnkRokAktualni.TabStop = True
        Me.lnkRokAktualni.Text = "rok"
        Me.lnkRokAktualni.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDatumDo
        '
        Me.lblDatumDo.AutoSize = True
        Me.lblDatumDo.Location = New System.Drawing.Point(-3, 29)
        Me.lblDatumDo.Name = "lblDatumDo"
        Me.lblDatumDo.Size = New System.Drawing.Size(63, 15)
        Me.lblDatumDo.TabIndex = 6
        Me.lblDatumDo.Text = "Datum do:"
        '
        'lblDatumOd
        '
        Me.lblDatumOd.AutoSize = True
        Me.lblDatumOd.Location = New System.Drawing.Point(-3, 3)
        Me.lblDatumOd.Name = "lblDatumOd"
        Me.lblDatumOd.Size = New System.Drawing.Size(63, 15)
        Me.lblDatumOd.TabIndex = 2
        Me.lblDatumOd.Text = "Datum od:"
        '
        'deDatumOd
        '
        Me.deDatumOd.EditValue = Nothing
        Me.deDatumOd.Location = New System.Drawing.Point(105, 0)
        Me.deDatumOd.Name = "deDatumOd"
        Me.deDatumOd.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deDatumOd.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.deDatumOd.Properties.Appearance.Options.UseFont = True
        Me.deDatumOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumOd.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumOd.Size = New System.Drawing.Size(96, 22)
        Me.deDatumOd.TabIndex = 3
        '
        'deDatumDo
        '
        Me.deDatumDo.EditValue = Nothing
        Me.deDatumDo.Location = New System.Drawing.Point(105, 26)
        Me.deDatumDo.Name = "deDatumDo"
        Me.deDatumDo.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deDatumDo.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.deDatumDo.Properties.Appearance.Options.UseFont = True
        Me.deDatumDo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumDo.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumDo.Size = New System.Drawing.Size(96, 22)
        Me.deDatumDo.TabIndex = 7
        '
        'FiltrDatumPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.deDatumDo)
        Me.Controls.Add(Me.deDatumOd)
        Me.Controls.Add(Me.lblDatumDo)
        Me.Controls.Add(Me.lblDatumOd)
        Me.Controls.Add(Me.lnkRokAktualni)
        Me.Controls.Add(Me.lnkMesicAktualni)
        Me.Controls.Add(Me.lnkRokPredchozi)
        Me.Controls.Add(Me.lnkMesicPredchozi)
        Me.Controls.Add(Me.lnkVcera)
        Me.Controls.Add(Me.lnkDnes)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Name = "FiltrDatumPanel"
        Me.Size = New System.Drawing.Size(418, 49)
        CType(Me.deDatumOd.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumDo.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumDo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lnkDnes As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkVcera As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkMesicPredchozi As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkRokPredchozi As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkMesicAktualni As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkRokAktualni As System.Windows.Forms.LinkLabel
    Friend WithEvents deDatumOd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deDatumDo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDatumDo As System.Windows.Forms.Label
    Friend WithEvents lblDatumOd As System.Windows.Forms.Label

End Class
