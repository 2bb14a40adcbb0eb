<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCisobeda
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
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtCenaObedaC = New System.Windows.Forms.TextBox()
        Me.txtCenaObedaP = New System.Windows.Forms.TextBox()
        Me.txtCenaObeda = New System.Windows.Forms.TextBox()
        Me.lblCenaObedaC = New System.Windows.Forms.Label()
        Me.lblCenaObedaP = New System.Windows.Forms.Label()
        Me.txtNazev = New PELVALIX.FirstCapitalTextBox()
        Me.txtZkratka = New PELVALIX.FirstCapitalTextBox()
        Me.lblNazev = New System.Windows.Forms.Label()
        Me.lblCenaobeda = New System.Windows.Forms.Label()
        Me.lblZkratka = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(CISOBEDA)
        '
        'txtCenaObedaC
        '
        Me.txtCenaObedaC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "CENAOBEDAC", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "N2"))
        Me.txtCenaObedaC.Location = New System.Drawing.Point(222, 133)
        Me.txtCenaObedaC.Name = "txtCenaObedaC"
        Me.txtCenaObedaC.Size = New System.Drawing.Size(123, 23)
        Me.txtCenaObedaC.TabIndex = 9
        Me.txtCenaObedaC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCenaObedaP
        '
        Me.txtCenaObedaP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "CENAOBEDAP", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "N2"))
        Me.txtCenaObedaP.Location = New System.Drawing.Point(222, 102)
        Me.txtCenaObedaP.Name = "txtCenaObedaP"
        Me.txtCenaObedaP.Size = New System.Drawing.Size(123, 23)
        Me.txtCenaObedaP.TabIndex = 7
        Me.txtCenaObedaP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCenaObeda
        '
        Me.txtCenaObeda.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "CENAOBEDA", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "", "N2"))
        Me.txtCenaObeda.Location = New System.Drawing.Point(222, 70)
        Me.txtCenaObeda.Name = "txtCenaObeda"
        Me.txtCenaObeda.Size = New System.Drawing.Size(123, 23)
        Me.txtCenaObeda.TabIndex = 5
        Me.txtCenaObeda.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCenaObedaC
        '
        Me.lblCenaObedaC.AutoSize = True
        Me.lblCenaObedaC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCenaObedaC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCenaObedaC.Location = New System.Drawing.Point(6, 134)
        Me.lblCenaObedaC.Name = "lblCenaObedaC"
        Me.lblCenaObedaC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCenaObedaC.Size = New System.Drawing.Size(164, 15)
        Me.lblCenaObedaC.TabIndex = 8
        Me.lblCenaObedaC.Text = "Cena oběda pro cizí strávníky:"
        Me.lblCenaObedaC.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCenaObedaP
        '
        Me.lblCenaObedaP.AutoSize = True
        Me.lblCenaObedaP.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCenaObedaP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCenaObedaP.Location = New System.Drawing.Point(6, 103)
        Me.lblCenaObedaP.Name = "lblCenaObedaP"
        Me.lblCenaObedaP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCenaObedaP.Size = New System.Drawing.Size(155, 15)
        Me.lblCenaObedaP.TabIndex = 6
        Me.lblCenaObedaP.Text = "Cena oběda pro pracovníky:"
        Me.lblCenaObedaP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNazev
        '
        Me.txtNazev.AcceptsReturn = True
        Me.txtNazev.BackColor = System.Drawing.SystemColors.Window
        Me.txtNazev.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNazev.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "NAZEV", True))
        Me.txtNazev.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNazev.Location = New System.Drawing.Point(222, 9)
        Me.txtNazev.Name = "txtNazev"
        Me.txtNazev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNazev.Size = New System.Drawing.Size(123, 23)
        Me.txtNazev.TabIndex = 1
        '
        'txtZkratka
        '
        Me.txtZkratka.AcceptsReturn = True
        Me.txtZkratka.BackColor = System.Drawing.SystemColors.Window
        Me.txtZkratka.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZkratka.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "ZKRATKA", True))
        Me.txtZkratka.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtZkratka.Location = New System.Drawing.Point(222, 40)
        Me.txtZkratka.Name = "txtZkratka"
        Me.txtZkratka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtZkratka.Size = New System.Drawing.Size(123, 23)
        Me.txtZkratka.TabIndex = 3
        '
        'lblNazev
        '
        Me.lblNazev.AutoSize = True
        Me.lblNazev.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNazev.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNazev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNazev.Location = New System.Drawing.Point(6, 12)
        Me.lblNazev.Name = "lblNazev"
        Me.lblNazev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNazev.Size = New System.Drawing.Size(45, 15)
        Me.lblNazev.TabIndex = 0
        Me.lblNazev.Text = "Název:"
        Me.lblNazev.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCenaobeda
        '
        Me.lblCenaobeda.AutoSize = True
        Me.lblCenaobeda.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCenaobeda.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCenaobeda.Location = New System.Drawing.Point(6, 72)
        Me.lblCenaobeda.Name = "lblCenaobeda"
        Me.lblCenaobeda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCenaobeda.Size = New System.Drawing.Size(132, 15)
        Me.lblCenaobeda.TabIndex = 4
        Me.lblCenaobeda.Text = "Cena oběda pro klienty:"
        Me.lblCenaobeda.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblZkratka
        '
        Me.lblZkratka.AutoSize = True
        Me.lblZkratka.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblZkratka.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZkratka.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblZkratka.Location = New System.Drawing.Point(6, 42)
        Me.lblZkratka.Name = "lblZkratka"
        Me.lblZkratka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblZkratka.Size = New System.Drawing.Size(53, 15)
        Me.lblZkratka.TabIndex = 2
        Me.lblZkratka.Text = "Zkratka:"
        Me.lblZkratka.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(393, 196)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lblNazev)
        Me.TabPage1.Controls.Add(Me.txtCenaObedaC)
        Me.TabPage1.Controls.Add(Me.lblZkratka)
        Me.TabPage1.Controls.Add(Me.txtCenaObedaP)
        Me.TabPage1.Controls.Add(Me.lblCenaobeda)
        Me.TabPage1.Controls.Add(Me.txtCenaObeda)
        Me.TabPage1.Controls.Add(Me.txtZkratka)
        Me.TabPage1.Controls.Add(Me.lblCenaObedaC)
        Me.TabPage1.Controls.Add(Me.txtNazev)
        Me.TabPage1.Controls.Add(Me.lblCenaObedaP)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(385, 168)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Údaje"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'frmCisobeda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(417, 257)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.checklist_ikona
        Me.Name = "frmCisobeda"
        Me.ShowInTaskbar = False
        Me.Text = "Typy obědů"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents bsData As BindingSource
    Public WithEvents txtNazev As FirstCapitalTextBox
    Public WithEvents txtZkratka As FirstCapitalTextBox
    Public WithEvents lblNazev As Label
    Public WithEvents lblZkratka As Label
    Public WithEvents lblCenaobeda As Label
    Public WithEvents lblCenaObedaC As Label
    Public WithEvents lblCenaObedaP As Label
    Friend WithEvents txtCenaObedaC As TextBox
    Friend WithEvents txtCenaObedaP As TextBox
    Friend WithEvents txtCenaObeda As TextBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents eprError As ErrorProvider
End Class
