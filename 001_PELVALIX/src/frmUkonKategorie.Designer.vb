<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUkonKategorie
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
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.chkQR = New DevExpress.XtraEditors.CheckEdit()
        Me.chlUkony = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.txtNazev = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.eprError,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.bsData,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabControl1.SuspendLayout
        Me.TabPage1.SuspendLayout
        CType(Me.chkQR.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.chlUkony,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.UKON_KATEGORIE)
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(14, 14)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(435, 419)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.chkQR)
        Me.TabPage1.Controls.Add(Me.chlUkony)
        Me.TabPage1.Controls.Add(Me.txtNazev)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(427, 391)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Základní údaje"
        Me.TabPage1.UseVisualStyleBackColor = true
        '
        'chkQR
        '
        Me.chkQR.Location = New System.Drawing.Point(8, 47)
        Me.chkQR.Name = "chkQR"
        Me.chkQR.Properties.Caption = "QR kategorie"
        Me.chkQR.Size = New System.Drawing.Size(149, 19)
        Me.chkQR.TabIndex = 2
        Me.chkQR.Visible = false
        '
        'chlUkony
        '
        Me.chlUkony.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.chlUkony.CheckOnClick = true
        Me.chlUkony.Location = New System.Drawing.Point(10, 72)
        Me.chlUkony.Name = "chlUkony"
        Me.chlUkony.Size = New System.Drawing.Size(408, 309)
        Me.chlUkony.TabIndex = 3
        '
        'txtNazev
        '
        Me.txtNazev.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "NAZEV", true))
        Me.txtNazev.Location = New System.Drawing.Point(119, 18)
        Me.txtNazev.Name = "txtNazev"
        Me.txtNazev.Size = New System.Drawing.Size(263, 23)
        Me.txtNazev.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Název:"
        '
        'frmUkonKategorie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7!, 15!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 482)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmUkonKategorie"
        Me.ShowInTaskbar = false
        Me.Text = "Kategorie úkonu"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.eprError,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.bsData,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabControl1.ResumeLayout(false)
        Me.TabPage1.ResumeLayout(false)
        Me.TabPage1.PerformLayout
        CType(Me.chkQR.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chlUkony,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents txtNazev As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chlUkony As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents chkQR As DevExpress.XtraEditors.CheckEdit
End Class
