<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTankovaniFiltr
    Inherits System.Windows.Forms.Form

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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTankovaniFiltr))
        Me.cmdPouzitFiltr = New System.Windows.Forms.Button
        Me.cmdVypnoutFiltr = New System.Windows.Forms.Button
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit
        Me.lblBydliDo = New System.Windows.Forms.Label
        Me.lblBydliOd = New System.Windows.Forms.Label
        DirectCast(Me.DateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdPouzitFiltr
        '
        Me.cmdPouzitFiltr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPouzitFiltr.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdPouzitFiltr.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
        Me.cmdPouzitFiltr.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPouzitFiltr.Location = New System.Drawing.Point(124, 68)
        Me.cmdPouzitFiltr.Name = "cmdPouzitFiltr"
        Me.cmdPouzitFiltr.Size = New System.Drawing.Size(90, 28)
        Me.cmdPouzitFiltr.TabIndex = 4
        Me.cmdPouzitFiltr.Text = "Použít filtr"
        Me.cmdPouzitFiltr.UseVisualStyleBackColor = True
        '
        'cmdVypnoutFiltr
        '
        Me.cmdVypnoutFiltr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdVypnoutFiltr.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdVypnoutFiltr.Location = New System.Drawing.Point(220, 68)
        Me.cmdVypnoutFiltr.Name = "cmdVypnoutFiltr"
        Me.cmdVypnoutFiltr.Size = New System.Drawing.Size(90, 28)
        Me.cmdVypnoutFiltr.TabIndex = 5
        Me.cmdVypnoutFiltr.Text = "Vypnout filtr"
        Me.cmdVypnoutFiltr.UseVisualStyleBackColor = True
        '
        'DateEdit2
        '
        Me.DateEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFiltr, "DatumDo", True))
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.Location = New System.Drawing.Point(120, 38)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.False
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit2.Size = New System.Drawing.Size(100, 20)
        Me.DateEdit2.TabIndex = 3
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(PELVALIX.TankovaniFiltr)
        '
        'DateEdit1
        '
        Me.DateEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFiltr, "DatumOd", True))
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(120, 12)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.False
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit1.Size = New System.Drawing.Size(100, 20)
        Me.DateEdit1.TabIndex = 1
        '
        'lblBydliDo
        '
        Me.lblBydliDo.AutoSize = True
        Me.lblBydliDo.Location = New System.Drawing.Point(12, 41)
        Me.lblBydliDo.Name = "lblBydliDo"
        Me.lblBydliDo.Size = New System.Drawing.Size(56, 13)
        Me.lblBydliDo.TabIndex = 2
        Me.lblBydliDo.Text = "Datum do:"
        '
        'lblBydliOd
        '
        Me.lblBydliOd.AutoSize = True
        Me.lblBydliOd.Location = New System.Drawing.Point(12, 15)
        Me.lblBydliOd.Name = "lblBydliOd"
        Me.lblBydliOd.Size = New System.Drawing.Size(56, 13)
        Me.lblBydliOd.TabIndex = 0
        Me.lblBydliOd.Text = "Datum od:"
        '
        'frmTankovaniFiltr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(322, 108)
        Me.Controls.Add(Me.cmdPouzitFiltr)
        Me.Controls.Add(Me.cmdVypnoutFiltr)
        Me.Controls.Add(Me.DateEdit2)
        Me.Controls.Add(Me.DateEdit1)
        Me.Controls.Add(Me.lblBydliDo)
        Me.Controls.Add(Me.lblBydliOd)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Global.PELVALIX.My.Resources.Resources.filtr_ikona
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTankovaniFiltr"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Filtr tankování"
        DirectCast(Me.DateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdPouzitFiltr As System.Windows.Forms.Button
    Friend WithEvents cmdVypnoutFiltr As System.Windows.Forms.Button
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblBydliDo As System.Windows.Forms.Label
    Friend WithEvents lblBydliOd As System.Windows.Forms.Label
    Friend WithEvents bsFiltr As System.Windows.Forms.BindingSource
End Class
