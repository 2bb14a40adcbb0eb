Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDonor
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
        Me.tabDonor = New System.Windows.Forms.TabControl()
        Me.tabpageZakladniUdaje = New System.Windows.Forms.TabPage()
        Me.txtZneni = New System.Windows.Forms.TextBox()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblZneni = New System.Windows.Forms.Label()
        Me.txtUcet = New System.Windows.Forms.TextBox()
        Me.lblUcet = New System.Windows.Forms.Label()
        Me.txtMesto = New System.Windows.Forms.TextBox()
        Me.txtPSC = New System.Windows.Forms.TextBox()
        Me.lblPscMesto = New System.Windows.Forms.Label()
        Me.txtBanka = New System.Windows.Forms.TextBox()
        Me.txtUlice = New System.Windows.Forms.TextBox()
        Me.txtIC = New System.Windows.Forms.TextBox()
        Me.txtDIC = New System.Windows.Forms.TextBox()
        Me.lblBanka = New System.Windows.Forms.Label()
        Me.lblUlice = New System.Windows.Forms.Label()
        Me.lblIC = New System.Windows.Forms.Label()
        Me.lblDic = New System.Windows.Forms.Label()
        Me.txtNazev = New System.Windows.Forms.TextBox()
        Me.lblnazev = New System.Windows.Forms.Label()
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.tabDonor.SuspendLayout()
        Me.tabpageZakladniUdaje.SuspendLayout()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabDonor
        '
        Me.tabDonor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabDonor.Controls.Add(Me.tabpageZakladniUdaje)
        Me.tabDonor.Location = New System.Drawing.Point(14, 14)
        Me.tabDonor.Name = "tabDonor"
        Me.tabDonor.SelectedIndex = 0
        Me.tabDonor.Size = New System.Drawing.Size(671, 295)
        Me.tabDonor.TabIndex = 0
        '
        'tabpageZakladniUdaje
        '
        Me.tabpageZakladniUdaje.Controls.Add(Me.txtZneni)
        Me.tabpageZakladniUdaje.Controls.Add(Me.lblZneni)
        Me.tabpageZakladniUdaje.Controls.Add(Me.txtUcet)
        Me.tabpageZakladniUdaje.Controls.Add(Me.lblUcet)
        Me.tabpageZakladniUdaje.Controls.Add(Me.txtMesto)
        Me.tabpageZakladniUdaje.Controls.Add(Me.txtPSC)
        Me.tabpageZakladniUdaje.Controls.Add(Me.lblPscMesto)
        Me.tabpageZakladniUdaje.Controls.Add(Me.txtBanka)
        Me.tabpageZakladniUdaje.Controls.Add(Me.txtUlice)
        Me.tabpageZakladniUdaje.Controls.Add(Me.txtIC)
        Me.tabpageZakladniUdaje.Controls.Add(Me.txtDIC)
        Me.tabpageZakladniUdaje.Controls.Add(Me.lblBanka)
        Me.tabpageZakladniUdaje.Controls.Add(Me.lblUlice)
        Me.tabpageZakladniUdaje.Controls.Add(Me.lblIC)
        Me.tabpageZakladniUdaje.Controls.Add(Me.lblDic)
        Me.tabpageZakladniUdaje.Controls.Add(Me.txtNazev)
        Me.tabpageZakladniUdaje.Controls.Add(Me.lblnazev)
        Me.tabpageZakladniUdaje.Location = New System.Drawing.Point(4, 24)
        Me.tabpageZakladniUdaje.Name = "tabpageZakladniUdaje"
        Me.tabpageZakladniUdaje.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpageZakladniUdaje.Size = New System.Drawing.Size(663, 267)
        Me.tabpageZakladniUdaje.TabIndex = 0
        Me.tabpageZakladniUdaje.Text = "Základní údaje"
        Me.tabpageZakladniUdaje.UseVisualStyleBackColor = True
        '
        'txtZneni
        '
        Me.txtZneni.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "ZNENI", True))
        Me.txtZneni.Location = New System.Drawing.Point(119, 230)
        Me.txtZneni.Name = "txtZneni"
        Me.txtZneni.Size = New System.Drawing.Size(507, 23)
        Me.txtZneni.TabIndex = 16
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.DONOR)
        '
        'lblZneni
        '
        Me.lblZneni.AutoSize = True
        Me.lblZneni.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZneni.Location = New System.Drawing.Point(12, 233)
        Me.lblZneni.Name = "lblZneni"
        Me.lblZneni.Size = New System.Drawing.Size(40, 15)
        Me.lblZneni.TabIndex = 15
        Me.lblZneni.Text = "Znění:"
        '
        'txtUcet
        '
        Me.txtUcet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "UCET", True))
        Me.txtUcet.Location = New System.Drawing.Point(119, 200)
        Me.txtUcet.Name = "txtUcet"
        Me.txtUcet.Size = New System.Drawing.Size(263, 23)
        Me.txtUcet.TabIndex = 14
        '
        'lblUcet
        '
        Me.lblUcet.AutoSize = True
        Me.lblUcet.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUcet.Location = New System.Drawing.Point(12, 203)
        Me.lblUcet.Name = "lblUcet"
        Me.lblUcet.Size = New System.Drawing.Size(34, 15)
        Me.lblUcet.TabIndex = 13
        Me.lblUcet.Text = "Účet:"
        '
        'txtMesto
        '
        Me.txtMesto.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "MESTO", True))
        Me.txtMesto.Location = New System.Drawing.Point(171, 140)
        Me.txtMesto.Name = "txtMesto"
        Me.txtMesto.Size = New System.Drawing.Size(210, 23)
        Me.txtMesto.TabIndex = 10
        '
        'txtPSC
        '
        Me.txtPSC.AcceptsReturn = True
        Me.txtPSC.BackColor = System.Drawing.SystemColors.Window
        Me.txtPSC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPSC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "PSC", True))
        Me.txtPSC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPSC.Location = New System.Drawing.Point(119, 140)
        Me.txtPSC.Name = "txtPSC"
        Me.txtPSC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPSC.Size = New System.Drawing.Size(45, 23)
        Me.txtPSC.TabIndex = 9
        '
        'lblPscMesto
        '
        Me.lblPscMesto.AutoSize = True
        Me.lblPscMesto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPscMesto.Location = New System.Drawing.Point(12, 143)
        Me.lblPscMesto.Name = "lblPscMesto"
        Me.lblPscMesto.Size = New System.Drawing.Size(70, 15)
        Me.lblPscMesto.TabIndex = 8
        Me.lblPscMesto.Text = "PSČ, město:"
        '
        'txtBanka
        '
        Me.txtBanka.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "BANKA", True))
        Me.txtBanka.Location = New System.Drawing.Point(119, 170)
        Me.txtBanka.Name = "txtBanka"
        Me.txtBanka.Size = New System.Drawing.Size(263, 23)
        Me.txtBanka.TabIndex = 12
        '
        'txtUlice
        '
        Me.txtUlice.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "ULICE", True))
        Me.txtUlice.Location = New System.Drawing.Point(119, 110)
        Me.txtUlice.Name = "txtUlice"
        Me.txtUlice.Size = New System.Drawing.Size(263, 23)
        Me.txtUlice.TabIndex = 7
        '
        'txtIC
        '
        Me.txtIC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "ICO", True))
        Me.txtIC.Location = New System.Drawing.Point(119, 80)
        Me.txtIC.Name = "txtIC"
        Me.txtIC.Size = New System.Drawing.Size(117, 23)
        Me.txtIC.TabIndex = 5
        '
        'txtDIC
        '
        Me.txtDIC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "DIC", True))
        Me.txtDIC.Location = New System.Drawing.Point(119, 50)
        Me.txtDIC.Name = "txtDIC"
        Me.txtDIC.Size = New System.Drawing.Size(117, 23)
        Me.txtDIC.TabIndex = 3
        '
        'lblBanka
        '
        Me.lblBanka.AutoSize = True
        Me.lblBanka.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBanka.Location = New System.Drawing.Point(12, 173)
        Me.lblBanka.Name = "lblBanka"
        Me.lblBanka.Size = New System.Drawing.Size(42, 15)
        Me.lblBanka.TabIndex = 11
        Me.lblBanka.Text = "Banka:"
        '
        'lblUlice
        '
        Me.lblUlice.AutoSize = True
        Me.lblUlice.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUlice.Location = New System.Drawing.Point(12, 113)
        Me.lblUlice.Name = "lblUlice"
        Me.lblUlice.Size = New System.Drawing.Size(36, 15)
        Me.lblUlice.TabIndex = 6
        Me.lblUlice.Text = "Ulice:"
        '
        'lblIC
        '
        Me.lblIC.AutoSize = True
        Me.lblIC.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIC.Location = New System.Drawing.Point(12, 83)
        Me.lblIC.Name = "lblIC"
        Me.lblIC.Size = New System.Drawing.Size(21, 15)
        Me.lblIC.TabIndex = 4
        Me.lblIC.Text = "IČ:"
        '
        'lblDic
        '
        Me.lblDic.AutoSize = True
        Me.lblDic.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDic.Location = New System.Drawing.Point(12, 53)
        Me.lblDic.Name = "lblDic"
        Me.lblDic.Size = New System.Drawing.Size(29, 15)
        Me.lblDic.TabIndex = 2
        Me.lblDic.Text = "DIČ:"
        '
        'txtNazev
        '
        Me.txtNazev.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "NAZEV", True))
        Me.txtNazev.Location = New System.Drawing.Point(119, 20)
        Me.txtNazev.Name = "txtNazev"
        Me.txtNazev.Size = New System.Drawing.Size(263, 23)
        Me.txtNazev.TabIndex = 1
        '
        'lblnazev
        '
        Me.lblnazev.AutoSize = True
        Me.lblnazev.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblnazev.Location = New System.Drawing.Point(12, 23)
        Me.lblnazev.Name = "lblnazev"
        Me.lblnazev.Size = New System.Drawing.Size(45, 15)
        Me.lblnazev.TabIndex = 0
        Me.lblnazev.Text = "Název:"
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'frmDonor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(699, 359)
        Me.Controls.Add(Me.tabDonor)
        Me.Name = "frmDonor"
        Me.Text = "Přispěvovatel"
        Me.Controls.SetChildIndex(Me.tabDonor, 0)
        Me.tabDonor.ResumeLayout(False)
        Me.tabpageZakladniUdaje.ResumeLayout(False)
        Me.tabpageZakladniUdaje.PerformLayout()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabDonor As System.Windows.Forms.TabControl
    Friend WithEvents tabpageZakladniUdaje As System.Windows.Forms.TabPage
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents lblBanka As System.Windows.Forms.Label
    Friend WithEvents lblUlice As System.Windows.Forms.Label
    Friend WithEvents lblIC As System.Windows.Forms.Label
    Friend WithEvents lblDic As System.Windows.Forms.Label
    Friend WithEvents txtNazev As System.Windows.Forms.TextBox
    Friend WithEvents lblnazev As System.Windows.Forms.Label
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtBanka As System.Windows.Forms.TextBox
    Friend WithEvents txtUlice As System.Windows.Forms.TextBox
    Friend WithEvents txtIC As System.Windows.Forms.TextBox
    Friend WithEvents txtDIC As System.Windows.Forms.TextBox
    Friend WithEvents txtZneni As System.Windows.Forms.TextBox
    Friend WithEvents lblZneni As System.Windows.Forms.Label
    Friend WithEvents txtUcet As System.Windows.Forms.TextBox
    Friend WithEvents lblUcet As System.Windows.Forms.Label
    Friend WithEvents txtMesto As System.Windows.Forms.TextBox
    Public WithEvents txtPSC As System.Windows.Forms.TextBox
    Friend WithEvents lblPscMesto As System.Windows.Forms.Label
End Class
