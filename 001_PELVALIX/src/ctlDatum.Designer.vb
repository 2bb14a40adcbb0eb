<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlDatum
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
        Me.components = New System.ComponentModel.Container
        Me.btnObdobiOdUp = New DevExpress.XtraEditors.SimpleButton
        Me.btnObdobiOdDown = New DevExpress.XtraEditors.SimpleButton
        Me.bsDatum = New System.Windows.Forms.BindingSource(Me.components)
        Me.deDatumOd = New DevExpress.XtraEditors.DateEdit
        CType(Me.bsDatum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumOd.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnObdobiOdUp
        '
        Me.btnObdobiOdUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnObdobiOdUp.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnObdobiOdUp.Appearance.Options.UseFont = True
        Me.btnObdobiOdUp.Appearance.Options.UseTextOptions = True
        Me.btnObdobiOdUp.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnObdobiOdUp.Image = Global.PELVALIX.My.Resources.Resources.right16x16
        Me.btnObdobiOdUp.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnObdobiOdUp.Location = New System.Drawing.Point(237, 0)
        Me.btnObdobiOdUp.Name = "btnObdobiOdUp"
        Me.btnObdobiOdUp.Size = New System.Drawing.Size(28, 24)
        Me.btnObdobiOdUp.TabIndex = 2
        '
        'btnObdobiOdDown
        '
        Me.btnObdobiOdDown.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnObdobiOdDown.Appearance.Options.UseFont = True
        Me.btnObdobiOdDown.Appearance.Options.UseTextOptions = True
        Me.btnObdobiOdDown.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnObdobiOdDown.Image = Global.PELVALIX.My.Resources.Resources.left16x16
        Me.btnObdobiOdDown.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnObdobiOdDown.Location = New System.Drawing.Point(96, 0)
        Me.btnObdobiOdDown.Name = "btnObdobiOdDown"
        Me.btnObdobiOdDown.Size = New System.Drawing.Size(28, 24)
        Me.btnObdobiOdDown.TabIndex = 0
        '
        'bsDatum
        '
        Me.bsDatum.DataSource = GetType(ctlDatum)
        '
        'deDatumOd
        '
        Me.deDatumOd.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsDatum, "Datum", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.deDatumOd.EditValue = Nothing
        Me.deDatumOd.Location = New System.Drawing.Point(130, 1)
        Me.deDatumOd.Name = "deDatumOd"
        Me.deDatumOd.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
        Me.deDatumOd.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.deDatumOd.Properties.Appearance.Options.UseFont = True
        Me.deDatumOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumOd.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.deDatumOd.Size = New System.Drawing.Size(101, 22)
        Me.deDatumOd.TabIndex = 1
        '
        'ctlDatum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.deDatumOd)
        Me.Controls.Add(Me.btnObdobiOdUp)
        Me.Controls.Add(Me.btnObdobiOdDown)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Name = "ctlDatum"
        Me.Size = New System.Drawing.Size(265, 24)
        CType(Me.bsDatum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumOd.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bsDatum As System.Windows.Forms.BindingSource
    Friend WithEvents btnObdobiOdUp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnObdobiOdDown As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents deDatumOd As DevExpress.XtraEditors.DateEdit

End Class
