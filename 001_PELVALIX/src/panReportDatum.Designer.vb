<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class panReportDatum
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
        Me.lnkDnes = New System.Windows.Forms.LinkLabel
        Me.lnkVcera = New System.Windows.Forms.LinkLabel
        Me.deDatum = New DevExpress.XtraEditors.DateEdit
        Me.lblDatum = New System.Windows.Forms.Label
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lnkDnes
        '
        Me.lnkDnes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkDnes.AutoSize = True
        Me.lnkDnes.Location = New System.Drawing.Point(576, 0)
        Me.lnkDnes.MaximumSize = New System.Drawing.Size(100, 13)
        Me.lnkDnes.MinimumSize = New System.Drawing.Size(100, 13)
        Me.lnkDnes.Name = "lnkDnes"
        Me.lnkDnes.Size = New System.Drawing.Size(100, 13)
        Me.lnkDnes.TabIndex = 2
        Me.lnkDnes.TabStop = True
        Me.lnkDnes.Text = "dnes"
        Me.lnkDnes.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lnkVcera
        '
        Me.lnkVcera.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkVcera.AutoSize = True
        Me.lnkVcera.Location = New System.Drawing.Point(576, 13)
        Me.lnkVcera.MaximumSize = New System.Drawing.Size(100, 13)
        Me.lnkVcera.MinimumSize = New System.Drawing.Size(100, 13)
        Me.lnkVcera.Name = "lnkVcera"
        Me.lnkVcera.Size = New System.Drawing.Size(100, 13)
        Me.lnkVcera.TabIndex = 3
        Me.lnkVcera.TabStop = True
        Me.lnkVcera.Text = "včera"
        Me.lnkVcera.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deDatum
        '
        Me.deDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.deDatum.EditValue = Nothing
        Me.deDatum.Location = New System.Drawing.Point(481, 5)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.deDatum.Size = New System.Drawing.Size(92, 20)
        Me.deDatum.TabIndex = 1
        '
        'lblDatum
        '
        Me.lblDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Location = New System.Drawing.Point(434, 8)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 0
        Me.lblDatum.Text = "Datum:"
        '
        'panReportDatum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lnkDnes)
        Me.Controls.Add(Me.lnkVcera)
        Me.Controls.Add(Me.deDatum)
        Me.Controls.Add(Me.lblDatum)
        Me.Name = "panReportDatum"
        Me.Size = New System.Drawing.Size(676, 32)
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lnkDnes As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkVcera As System.Windows.Forms.LinkLabel
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Private WithEvents lblDatum As System.Windows.Forms.Label
End Class
