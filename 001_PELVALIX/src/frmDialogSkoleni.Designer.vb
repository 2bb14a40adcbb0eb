<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDialogSkoleni
    Inherits frmDialog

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
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.LabelDatum = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDbguid = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.panTlacitka.SuspendLayout()
        CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panTlacitka
        '
        Me.panTlacitka.Location = New System.Drawing.Point(0, 161)
        Me.panTlacitka.Size = New System.Drawing.Size(467, 49)
        Me.panTlacitka.TabIndex = 9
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
        Me.btn2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btn2.Appearance.Options.UseFont = True
        Me.btn2.Appearance.Options.UseTextOptions = True
        Me.btn2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btn2.Location = New System.Drawing.Point(355, 7)
        Me.btn2.Text = "Zrušit"
        '
        'btn1
        '
        Me.btn1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btn1.Appearance.Options.UseFont = True
        Me.btn1.Appearance.Options.UseTextOptions = True
        Me.btn1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btn1.Location = New System.Drawing.Point(249, 7)
        Me.btn1.Text = "Potvrdit"
        '
        'txtText
        '
        Me.txtText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtText.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtText.Location = New System.Drawing.Point(66, 12)
        Me.txtText.Size = New System.Drawing.Size(389, 25)
        Me.txtText.Text = "Kdy proběhlo poslední školení v programu?"
        '
        'picObrazek
        '
        Me.picObrazek.Image = My.Resources.Resources.vzdelani48x48
        Me.picObrazek.Size = New System.Drawing.Size(48, 48)
        '
        'deDatum
        '
        Me.deDatum.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "datum", True))
        Me.deDatum.EditValue = Nothing
        Me.deDatum.Location = New System.Drawing.Point(144, 40)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deDatum.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.deDatum.Properties.Appearance.Options.UseFont = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Size = New System.Drawing.Size(113, 22)
        Me.deDatum.TabIndex = 2
        '
        'LabelDatum
        '
        Me.LabelDatum.AutoSize = True
        Me.LabelDatum.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelDatum.Location = New System.Drawing.Point(66, 43)
        Me.LabelDatum.Name = "LabelDatum"
        Me.LabelDatum.Size = New System.Drawing.Size(46, 15)
        Me.LabelDatum.TabIndex = 1
        Me.LabelDatum.Text = "Datum:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(66, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "DBguid:"
        '
        'txtDbguid
        '
        Me.txtDbguid.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "dbguid", True))
        Me.txtDbguid.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDbguid.Location = New System.Drawing.Point(144, 68)
        Me.txtDbguid.Name = "txtDbguid"
        Me.txtDbguid.ReadOnly = True
        Me.txtDbguid.Size = New System.Drawing.Size(312, 23)
        Me.txtDbguid.TabIndex = 4
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "ico", True))
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox1.Location = New System.Drawing.Point(144, 97)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(113, 23)
        Me.TextBox1.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(66, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "IČO:"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "poznamka", True))
        Me.TextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox2.Location = New System.Drawing.Point(144, 126)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(312, 23)
        Me.TextBox2.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(66, 129)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 15)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Poznámka:"
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.SkoleniDashboard)
        '
        'frmDialogSkoleni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(467, 210)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtDbguid)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelDatum)
        Me.Controls.Add(Me.deDatum)
        Me.Name = "frmDialogSkoleni"
        Me.Text = "Školení v programu"
        Me.Controls.SetChildIndex(Me.panTlacitka, 0)
        Me.Controls.SetChildIndex(Me.picObrazek, 0)
        Me.Controls.SetChildIndex(Me.txtText, 0)
        Me.Controls.SetChildIndex(Me.deDatum, 0)
        Me.Controls.SetChildIndex(Me.LabelDatum, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.txtDbguid, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.TextBox1, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.TextBox2, 0)
        Me.panTlacitka.ResumeLayout(False)
        CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelDatum As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txtDbguid As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents bsData As BindingSource
End Class
