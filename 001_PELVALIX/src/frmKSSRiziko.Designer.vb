<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKSSRiziko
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
        Me.tabData = New System.Windows.Forms.TabControl()
        Me.tabUdaje = New System.Windows.Forms.TabPage()
        Me.lblNazev = New System.Windows.Forms.Label()
        Me.txtNazev = New System.Windows.Forms.TextBox()
        Me.lblZneni = New System.Windows.Forms.Label()
        Me.txtZneni = New System.Windows.Forms.TextBox()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabData.SuspendLayout()
        Me.tabUdaje.SuspendLayout()
        Me.SuspendLayout()
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.KSSRIZIKO)
        '
        'tabData
        '
        Me.tabData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabData.Controls.Add(Me.tabUdaje)
        Me.tabData.Location = New System.Drawing.Point(14, 14)
        Me.tabData.Name = "tabData"
        Me.tabData.SelectedIndex = 0
        Me.tabData.Size = New System.Drawing.Size(490, 145)
        Me.tabData.TabIndex = 0
        '
        'tabUdaje
        '
        Me.tabUdaje.Controls.Add(Me.lblNazev)
        Me.tabUdaje.Controls.Add(Me.txtNazev)
        Me.tabUdaje.Controls.Add(Me.lblZneni)
        Me.tabUdaje.Controls.Add(Me.txtZneni)
        Me.tabUdaje.Location = New System.Drawing.Point(4, 24)
        Me.tabUdaje.Name = "tabUdaje"
        Me.tabUdaje.Padding = New System.Windows.Forms.Padding(3)
        Me.tabUdaje.Size = New System.Drawing.Size(482, 117)
        Me.tabUdaje.TabIndex = 0
        Me.tabUdaje.Text = "Základní údaje"
        Me.tabUdaje.UseVisualStyleBackColor = True
        '
        'lblNazev
        '
        Me.lblNazev.AutoSize = True
        Me.lblNazev.Location = New System.Drawing.Point(7, 13)
        Me.lblNazev.Name = "lblNazev"
        Me.lblNazev.TabIndex = 0
        Me.lblNazev.Text = "Název:"
        '
        'txtNazev
        '
        Me.txtNazev.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "NAZEV", True))
        Me.txtNazev.Location = New System.Drawing.Point(136, 10)
        Me.txtNazev.Name = "txtNazev"
        Me.txtNazev.Size = New System.Drawing.Size(312, 23)
        Me.txtNazev.TabIndex = 1
        '
        'lblZneni
        '
        Me.lblZneni.AutoSize = True
        Me.lblZneni.Location = New System.Drawing.Point(7, 43)
        Me.lblZneni.Name = "lblZneni"
        Me.lblZneni.TabIndex = 2
        Me.lblZneni.Text = "Znění:"
        '
        'txtZneni
        '
        Me.txtZneni.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "ZNENI", True))
        Me.txtZneni.Location = New System.Drawing.Point(136, 40)
        Me.txtZneni.Multiline = True
        Me.txtZneni.Name = "txtZneni"
        Me.txtZneni.Size = New System.Drawing.Size(312, 60)
        Me.txtZneni.TabIndex = 3
        '
        'frmKSSRiziko
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(518, 209)
        Me.Controls.Add(Me.tabData)
        Me.Name = "frmKSSRiziko"
        Me.Text = "Riziko"
        Me.Controls.SetChildIndex(Me.tabData, 0)
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabData.ResumeLayout(False)
        Me.tabUdaje.ResumeLayout(False)
        Me.tabUdaje.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents tabData As System.Windows.Forms.TabControl
    Friend WithEvents tabUdaje As System.Windows.Forms.TabPage
    Friend WithEvents lblNazev As System.Windows.Forms.Label
    Friend WithEvents txtNazev As System.Windows.Forms.TextBox
    Friend WithEvents lblZneni As System.Windows.Forms.Label
    Friend WithEvents txtZneni As System.Windows.Forms.TextBox
End Class
