<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDialogIPPKopie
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
        Me.deSestaveni = New DevExpress.XtraEditors.DateEdit()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.chkJineDatum = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDnes = New DevExpress.XtraEditors.CheckEdit()
        Me.btn12Mesicu = New DevExpress.XtraEditors.SimpleButton()
        Me.btn6Mesicu = New DevExpress.XtraEditors.SimpleButton()
        Me.btn3Mesice = New DevExpress.XtraEditors.SimpleButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.deRevize = New DevExpress.XtraEditors.DateEdit()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.panTlacitka.SuspendLayout()
        CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deSestaveni.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deSestaveni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkJineDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDnes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deRevize.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deRevize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'panTlacitka
        '
        Me.panTlacitka.Location = New System.Drawing.Point(0, 244)
        Me.panTlacitka.Size = New System.Drawing.Size(413, 49)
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
        Me.btn2.Location = New System.Drawing.Point(297, 7)
        Me.btn2.Text = "Storno"
        '
        'btn1
        '
        Me.btn1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btn1.Appearance.Options.UseFont = True
        Me.btn1.Appearance.Options.UseTextOptions = True
        Me.btn1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btn1.Location = New System.Drawing.Point(177, 7)
        Me.btn1.Size = New System.Drawing.Size(114, 30)
        Me.btn1.Text = "Vytvořit kopii..."
        '
        'txtText
        '
        Me.txtText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtText.Size = New System.Drawing.Size(351, 19)
        Me.txtText.Text = "Zvolte datum sestavení plánu a datum revize:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'picObrazek
        '
        Me.picObrazek.Image = Global.PELVALIX.My.Resources.Resources.hlavni_ikona_aplikace128x128
        Me.picObrazek.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'deSestaveni
        '
        Me.deSestaveni.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "DATUM", True))
        Me.deSestaveni.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.bsData, "JINE_DATUM", True))
        Me.deSestaveni.EditValue = Nothing
        Me.deSestaveni.Location = New System.Drawing.Point(132, 59)
        Me.deSestaveni.Name = "deSestaveni"
        Me.deSestaveni.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deSestaveni.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deSestaveni.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deSestaveni.Size = New System.Drawing.Size(100, 20)
        Me.deSestaveni.TabIndex = 6
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.IPPKopie)
        '
        'chkJineDatum
        '
        Me.chkJineDatum.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "JINE_DATUM", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkJineDatum.Location = New System.Drawing.Point(51, 59)
        Me.chkJineDatum.Name = "chkJineDatum"
        Me.chkJineDatum.Properties.Caption = "Jiné datum:"
        Me.chkJineDatum.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkJineDatum.Properties.RadioGroupIndex = 1
        Me.chkJineDatum.Size = New System.Drawing.Size(84, 19)
        Me.chkJineDatum.TabIndex = 5
        Me.chkJineDatum.TabStop = False
        '
        'chkDnes
        '
        Me.chkDnes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "DNES_DATUM", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkDnes.Location = New System.Drawing.Point(51, 34)
        Me.chkDnes.Name = "chkDnes"
        Me.chkDnes.Properties.Caption = "Dnešní datum"
        Me.chkDnes.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkDnes.Properties.RadioGroupIndex = 1
        Me.chkDnes.Size = New System.Drawing.Size(96, 19)
        Me.chkDnes.TabIndex = 4
        Me.chkDnes.TabStop = False
        '
        'btn12Mesicu
        '
        Me.btn12Mesicu.Location = New System.Drawing.Point(6, 89)
        Me.btn12Mesicu.Name = "btn12Mesicu"
        Me.btn12Mesicu.Size = New System.Drawing.Size(326, 29)
        Me.btn12Mesicu.TabIndex = 9
        Me.btn12Mesicu.Text = "Nastavit na 12 měsíců od dne sestavení"
        '
        'btn6Mesicu
        '
        Me.btn6Mesicu.Location = New System.Drawing.Point(6, 54)
        Me.btn6Mesicu.Name = "btn6Mesicu"
        Me.btn6Mesicu.Size = New System.Drawing.Size(326, 29)
        Me.btn6Mesicu.TabIndex = 8
        Me.btn6Mesicu.Text = "Nastavit na 6 měsíců od dne sestavení"
        '
        'btn3Mesice
        '
        Me.btn3Mesice.Location = New System.Drawing.Point(6, 19)
        Me.btn3Mesice.Name = "btn3Mesice"
        Me.btn3Mesice.Size = New System.Drawing.Size(326, 29)
        Me.btn3Mesice.TabIndex = 7
        Me.btn3Mesice.Text = "Nastavit na 3 měsíce od dne sestavení"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(95, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Nastavit ručně na:"
        '
        'deRevize
        '
        Me.deRevize.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "REVIZE", True))
        Me.deRevize.EditValue = Nothing
        Me.deRevize.Location = New System.Drawing.Point(232, 124)
        Me.deRevize.Name = "deRevize"
        Me.deRevize.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.deRevize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deRevize.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deRevize.Size = New System.Drawing.Size(100, 20)
        Me.deRevize.TabIndex = 11
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btn3Mesice)
        Me.GroupBox1.Controls.Add(Me.deRevize)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.btn12Mesicu)
        Me.GroupBox1.Controls.Add(Me.btn6Mesicu)
        Me.GroupBox1.Location = New System.Drawing.Point(53, 85)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(344, 150)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datum příští revize"
        '
        'frmDialogIPPKopie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(413, 293)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.deSestaveni)
        Me.Controls.Add(Me.chkJineDatum)
        Me.Controls.Add(Me.chkDnes)
        Me.Name = "frmDialogIPPKopie"
        Me.Text = "Kopírovat plán IPP"
        Me.Controls.SetChildIndex(Me.panTlacitka, 0)
        Me.Controls.SetChildIndex(Me.picObrazek, 0)
        Me.Controls.SetChildIndex(Me.txtText, 0)
        Me.Controls.SetChildIndex(Me.chkDnes, 0)
        Me.Controls.SetChildIndex(Me.chkJineDatum, 0)
        Me.Controls.SetChildIndex(Me.deSestaveni, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.panTlacitka.ResumeLayout(False)
        CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deSestaveni.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deSestaveni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkJineDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDnes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRevize.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRevize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents deSestaveni As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkJineDatum As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDnes As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btn12Mesicu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn6Mesicu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn3Mesice As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents deRevize As DevExpress.XtraEditors.DateEdit
    Friend WithEvents bsData As BindingSource
    Friend WithEvents GroupBox1 As GroupBox
End Class
