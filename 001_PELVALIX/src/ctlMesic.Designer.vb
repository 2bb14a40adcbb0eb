<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlMesic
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
        Me.nudRokOd = New System.Windows.Forms.NumericUpDown
        Me.bsMesicARok = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbMesicOd = New System.Windows.Forms.ComboBox
        CType(Me.nudRokOd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsMesicARok, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnObdobiOdUp.TabIndex = 18
        '
        'btnObdobiOdDown
        '
        Me.btnObdobiOdDown.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnObdobiOdDown.Appearance.Options.UseFont = True
        Me.btnObdobiOdDown.Appearance.Options.UseTextOptions = True
        Me.btnObdobiOdDown.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnObdobiOdDown.Image = Global.PELVALIX.My.Resources.Resources.left16x16
        Me.btnObdobiOdDown.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnObdobiOdDown.Location = New System.Drawing.Point(0, 0)
        Me.btnObdobiOdDown.Name = "btnObdobiOdDown"
        Me.btnObdobiOdDown.Size = New System.Drawing.Size(28, 24)
        Me.btnObdobiOdDown.TabIndex = 17
        '
        'nudRokOd
        '
        Me.nudRokOd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nudRokOd.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.bsMesicARok, "ROK", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.nudRokOd.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.nudRokOd.Location = New System.Drawing.Point(181, 0)
        Me.nudRokOd.Maximum = New Decimal(New Integer() {2078, 0, 0, 0})
        Me.nudRokOd.Name = "nudRokOd"
        Me.nudRokOd.Size = New System.Drawing.Size(50, 23)
        Me.nudRokOd.TabIndex = 19
        Me.nudRokOd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudRokOd.Value = New Decimal(New Integer() {2012, 0, 0, 0})
        '
        'cmbMesicOd
        '
        Me.cmbMesicOd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMesicOd.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsMesicARok, "MESIC", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cmbMesicOd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMesicOd.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmbMesicOd.FormattingEnabled = True
        Me.cmbMesicOd.Location = New System.Drawing.Point(34, 0)
        Me.cmbMesicOd.Name = "cmbMesicOd"
        Me.cmbMesicOd.Size = New System.Drawing.Size(141, 23)
        Me.cmbMesicOd.TabIndex = 20
        '
        'ctlMesic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.btnObdobiOdUp)
        Me.Controls.Add(Me.btnObdobiOdDown)
        Me.Controls.Add(Me.nudRokOd)
        Me.Controls.Add(Me.cmbMesicOd)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Name = "ctlMesic"
        Me.Size = New System.Drawing.Size(265, 24)
        CType(Me.nudRokOd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsMesicARok, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bsMesicARok As System.Windows.Forms.BindingSource
    Friend WithEvents btnObdobiOdUp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnObdobiOdDown As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents nudRokOd As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbMesicOd As System.Windows.Forms.ComboBox

End Class
