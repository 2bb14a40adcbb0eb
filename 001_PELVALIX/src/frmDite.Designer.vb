<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDite
    Inherits frmBasicEdit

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
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.tabAuto = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.txtPoznamka = New System.Windows.Forms.TextBox()
        Me.lblPopis = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNazev = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAuto.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.DETI)
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'tabAuto
        '
        Me.tabAuto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabAuto.Controls.Add(Me.TabPage1)
        Me.tabAuto.Location = New System.Drawing.Point(12, 12)
        Me.tabAuto.Name = "tabAuto"
        Me.tabAuto.SelectedIndex = 0
        Me.tabAuto.Size = New System.Drawing.Size(450, 216)
        Me.tabAuto.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtPoznamka)
        Me.TabPage1.Controls.Add(Me.lblPopis)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.deDatum)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.txtNazev)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(442, 188)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Základní údaje"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtPoznamka
        '
        Me.txtPoznamka.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "POZNAMKA", True))
        Me.txtPoznamka.Location = New System.Drawing.Point(138, 100)
        Me.txtPoznamka.Multiline = True
        Me.txtPoznamka.Name = "txtPoznamka"
        Me.txtPoznamka.Size = New System.Drawing.Size(263, 80)
        Me.txtPoznamka.TabIndex = 7
        '
        'lblPopis
        '
        Me.lblPopis.AutoSize = True
        Me.lblPopis.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPopis.Location = New System.Drawing.Point(9, 103)
        Me.lblPopis.Name = "lblPopis"
        Me.lblPopis.Size = New System.Drawing.Size(65, 15)
        Me.lblPopis.TabIndex = 6
        Me.lblPopis.Text = "Poznámka:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Datum narození:"
        '
        'deDatum
        '
        Me.deDatum.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "NAROZENDNE", True))
        Me.deDatum.EditValue = Nothing
        Me.deDatum.Location = New System.Drawing.Point(138, 72)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.deDatum.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.deDatum.Properties.Appearance.Options.UseFont = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Size = New System.Drawing.Size(100, 22)
        Me.deDatum.TabIndex = 5
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "PRIJMENI", True))
        Me.TextBox1.Location = New System.Drawing.Point(138, 43)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(198, 23)
        Me.TextBox1.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Příjmení:"
        '
        'txtNazev
        '
        Me.txtNazev.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "JMENO", True))
        Me.txtNazev.Location = New System.Drawing.Point(138, 14)
        Me.txtNazev.Name = "txtNazev"
        Me.txtNazev.Size = New System.Drawing.Size(198, 23)
        Me.txtNazev.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Jméno:"
        '
        'frmDite
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(474, 277)
        Me.Controls.Add(Me.tabAuto)
        Me.Name = "frmDite"
        Me.Text = "Dítě"
        Me.Controls.SetChildIndex(Me.tabAuto, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAuto.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.deDatum.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents tabAuto As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNazev As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtPoznamka As TextBox
    Friend WithEvents lblPopis As Label
End Class
