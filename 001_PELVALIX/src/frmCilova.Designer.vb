<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCilova
    Inherits PELVALIX.frmBasicEdit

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
        Me.tabUkon = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.chkvychozi = New System.Windows.Forms.CheckBox()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.chkNabizet = New System.Windows.Forms.CheckBox()
        Me.txtNazev = New System.Windows.Forms.TextBox()
        Me.lblNazev = New System.Windows.Forms.Label()
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.tabUkon.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabUkon
        '
        Me.tabUkon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabUkon.Controls.Add(Me.TabPage1)
        Me.tabUkon.Location = New System.Drawing.Point(12, 12)
        Me.tabUkon.Name = "tabUkon"
        Me.tabUkon.SelectedIndex = 0
        Me.tabUkon.Size = New System.Drawing.Size(391, 128)
        Me.tabUkon.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.chkvychozi)
        Me.TabPage1.Controls.Add(Me.chkNabizet)
        Me.TabPage1.Controls.Add(Me.txtNazev)
        Me.TabPage1.Controls.Add(Me.lblNazev)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(383, 100)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Cílová skupina"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'chkvychozi
        '
        Me.chkvychozi.AutoSize = True
        Me.chkvychozi.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkvychozi.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsData, "VYCHOZI", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkvychozi.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.bsData, "NABIZET", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkvychozi.Location = New System.Drawing.Point(89, 75)
        Me.chkvychozi.Name = "chkvychozi"
        Me.chkvychozi.Size = New System.Drawing.Size(263, 19)
        Me.chkvychozi.TabIndex = 3
        Me.chkvychozi.Text = "Nabízet jako výchozí při založení karty klienta"
        Me.chkvychozi.UseVisualStyleBackColor = True
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.OKPCILOVA)
        '
        'chkNabizet
        '
        Me.chkNabizet.AutoSize = True
        Me.chkNabizet.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkNabizet.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.bsData, "NABIZET", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkNabizet.Location = New System.Drawing.Point(174, 50)
        Me.chkNabizet.Name = "chkNabizet"
        Me.chkNabizet.Size = New System.Drawing.Size(178, 19)
        Me.chkNabizet.TabIndex = 2
        Me.chkNabizet.Text = "Nabízet tuto cílovou skupinu"
        Me.chkNabizet.UseVisualStyleBackColor = True
        '
        'txtNazev
        '
        Me.txtNazev.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "NAZEV", True))
        Me.txtNazev.Enabled = False
        Me.txtNazev.Location = New System.Drawing.Point(101, 21)
        Me.txtNazev.Name = "txtNazev"
        Me.txtNazev.Size = New System.Drawing.Size(251, 23)
        Me.txtNazev.TabIndex = 1
        '
        'lblNazev
        '
        Me.lblNazev.AutoSize = True
        Me.lblNazev.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNazev.Location = New System.Drawing.Point(27, 24)
        Me.lblNazev.Name = "lblNazev"
        Me.lblNazev.Size = New System.Drawing.Size(45, 15)
        Me.lblNazev.TabIndex = 0
        Me.lblNazev.Text = "Název:"
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'frmCilova
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(415, 189)
        Me.Controls.Add(Me.tabUkon)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.pece_ikona
        Me.Name = "frmCilova"
        Me.ShowInTaskbar = False
        Me.Text = "Cílová skupina"
        Me.Controls.SetChildIndex(Me.tabUkon, 0)
        Me.tabUkon.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents tabUkon As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents chkvychozi As System.Windows.Forms.CheckBox
    Friend WithEvents chkNabizet As System.Windows.Forms.CheckBox
    Friend WithEvents txtNazev As System.Windows.Forms.TextBox
    Friend WithEvents lblNazev As System.Windows.Forms.Label
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
End Class
