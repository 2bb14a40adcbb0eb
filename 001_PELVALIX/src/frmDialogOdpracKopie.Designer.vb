<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDialogOdpracKopie
    Inherits PELVALIX.frmDialog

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
		Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
		Me.deDatum = New DevExpress.XtraEditors.DateEdit()
		Me.chkJineDatum = New DevExpress.XtraEditors.CheckEdit()
		Me.chkDnes = New DevExpress.XtraEditors.CheckEdit()
		Me.panTlacitka.SuspendLayout()
		CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkJineDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkDnes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'panTlacitka
		'
		Me.panTlacitka.Location = New System.Drawing.Point(0, 111)
		Me.panTlacitka.Size = New System.Drawing.Size(443, 49)
		'
		'btnNapoveda
		'
		Me.btnNapoveda.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
		Me.btnNapoveda.Appearance.Options.UseFont = True
		Me.btnNapoveda.Appearance.Options.UseTextOptions = True
		Me.btnNapoveda.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		'
		'btn2
		'
		Me.btn2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
		Me.btn2.Appearance.Options.UseFont = True
		Me.btn2.Appearance.Options.UseTextOptions = True
		Me.btn2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.btn2.Location = New System.Drawing.Point(331, 7)
		Me.btn2.Text = "Storno"
		'
		'btn1
		'
		Me.btn1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
		Me.btn1.Appearance.Options.UseFont = True
		Me.btn1.Appearance.Options.UseTextOptions = True
		Me.btn1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.btn1.Location = New System.Drawing.Point(225, 7)
		Me.btn1.Text = "Vytvořit"
		'
		'txtText
		'
		Me.txtText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtText.Font = New System.Drawing.Font("Segoe UI", 9.0!)
		Me.txtText.Size = New System.Drawing.Size(317, 32)
		Me.txtText.Text = "Chcete vytvořit kopii s dnešním datem nebo s jiným?"
		'
		'deDatum
		'
		Me.deDatum.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "DATUM", True))
		Me.deDatum.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.bsData, "JINE_DATUM", True))
		Me.deDatum.EditValue = Nothing
		Me.deDatum.Location = New System.Drawing.Point(141, 72)
		Me.deDatum.Name = "deDatum"
		Me.deDatum.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.False
		Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
		Me.deDatum.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.deDatum.Size = New System.Drawing.Size(100, 20)
		Me.deDatum.TabIndex = 6
		'
		'chkJineDatum
		'
		Me.chkJineDatum.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "JINE_DATUM", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.chkJineDatum.Location = New System.Drawing.Point(51, 72)
		Me.chkJineDatum.Name = "chkJineDatum"
		Me.chkJineDatum.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
		Me.chkJineDatum.Properties.Appearance.Options.UseFont = True
		Me.chkJineDatum.Properties.Caption = "Jiné datum:"
		Me.chkJineDatum.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
		Me.chkJineDatum.Properties.RadioGroupIndex = 1
		Me.chkJineDatum.Size = New System.Drawing.Size(84, 20)
		Me.chkJineDatum.TabIndex = 5
		Me.chkJineDatum.TabStop = False
		'
		'chkDnes
		'
		Me.chkDnes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "DNES_DATUM", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
		Me.chkDnes.Location = New System.Drawing.Point(51, 47)
		Me.chkDnes.Name = "chkDnes"
		Me.chkDnes.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
		Me.chkDnes.Properties.Appearance.Options.UseFont = True
		Me.chkDnes.Properties.Caption = "Dnešní datum"
		Me.chkDnes.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
		Me.chkDnes.Properties.RadioGroupIndex = 1
		Me.chkDnes.Size = New System.Drawing.Size(127, 20)
		Me.chkDnes.TabIndex = 4
		Me.chkDnes.TabStop = False
		'
		'frmDialogOdpracKopie
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(443, 160)
		Me.Controls.Add(Me.deDatum)
		Me.Controls.Add(Me.chkJineDatum)
		Me.Controls.Add(Me.chkDnes)
		Me.Name = "frmDialogOdpracKopie"
		Me.Text = "Kopírovat směnu"
		Me.Controls.SetChildIndex(Me.panTlacitka, 0)
		Me.Controls.SetChildIndex(Me.picObrazek, 0)
		Me.Controls.SetChildIndex(Me.txtText, 0)
		Me.Controls.SetChildIndex(Me.chkDnes, 0)
		Me.Controls.SetChildIndex(Me.chkJineDatum, 0)
		Me.Controls.SetChildIndex(Me.deDatum, 0)
		Me.panTlacitka.ResumeLayout(False)
		CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkJineDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkDnes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents bsData As System.Windows.Forms.BindingSource
	Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
	Friend WithEvents chkJineDatum As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents chkDnes As DevExpress.XtraEditors.CheckEdit
End Class
