<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZastupce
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
        Me.lblPrijmeni = New System.Windows.Forms.Label()
        Me.txtPrijmeni = New System.Windows.Forms.TextBox()
        Me.lblJmeno = New System.Windows.Forms.Label()
        Me.txtJmeno = New System.Windows.Forms.TextBox()
        Me.lblRodne = New System.Windows.Forms.Label()
        Me.txtRodne = New System.Windows.Forms.TextBox()
        Me.lblUlice = New System.Windows.Forms.Label()
        Me.txtUlice = New System.Windows.Forms.TextBox()
        Me.lblPsc = New System.Windows.Forms.Label()
        Me.txtPsc = New System.Windows.Forms.TextBox()
        Me.lblMesto = New System.Windows.Forms.Label()
        Me.txtMesto = New System.Windows.Forms.TextBox()
        Me.lblPoznamka = New System.Windows.Forms.Label()
        Me.txtPoznamka = New System.Windows.Forms.TextBox()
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
        Me.bsData.DataSource = GetType(PELVALIX.ZASTUPCE)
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
        Me.tabData.Size = New System.Drawing.Size(490, 295)
        Me.tabData.TabIndex = 0
        '
        'tabUdaje
        '
        Me.tabUdaje.Controls.Add(Me.lblPrijmeni)
        Me.tabUdaje.Controls.Add(Me.txtPrijmeni)
        Me.tabUdaje.Controls.Add(Me.lblJmeno)
        Me.tabUdaje.Controls.Add(Me.txtJmeno)
        Me.tabUdaje.Controls.Add(Me.lblRodne)
        Me.tabUdaje.Controls.Add(Me.txtRodne)
        Me.tabUdaje.Controls.Add(Me.lblUlice)
        Me.tabUdaje.Controls.Add(Me.txtUlice)
        Me.tabUdaje.Controls.Add(Me.lblPsc)
        Me.tabUdaje.Controls.Add(Me.txtPsc)
        Me.tabUdaje.Controls.Add(Me.lblMesto)
        Me.tabUdaje.Controls.Add(Me.txtMesto)
        Me.tabUdaje.Controls.Add(Me.lblPoznamka)
        Me.tabUdaje.Controls.Add(Me.txtPoznamka)
        Me.tabUdaje.Location = New System.Drawing.Point(4, 24)
        Me.tabUdaje.Name = "tabUdaje"
        Me.tabUdaje.Padding = New System.Windows.Forms.Padding(3)
        Me.tabUdaje.Size = New System.Drawing.Size(482, 267)
        Me.tabUdaje.TabIndex = 0
        Me.tabUdaje.Text = "Základní údaje"
        Me.tabUdaje.UseVisualStyleBackColor = True
        '
        'lblPrijmeni
        '
        Me.lblPrijmeni.AutoSize = True
        Me.lblPrijmeni.Location = New System.Drawing.Point(7, 13)
        Me.lblPrijmeni.Name = "lblPrijmeni"
        Me.lblPrijmeni.TabIndex = 0
        Me.lblPrijmeni.Text = "Příjmení:"
        '
        'txtPrijmeni
        '
        Me.txtPrijmeni.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "PRIJMENI", True))
        Me.txtPrijmeni.Location = New System.Drawing.Point(136, 10)
        Me.txtPrijmeni.Name = "txtPrijmeni"
        Me.txtPrijmeni.Size = New System.Drawing.Size(312, 23)
        Me.txtPrijmeni.TabIndex = 1
        '
        'lblJmeno
        '
        Me.lblJmeno.AutoSize = True
        Me.lblJmeno.Location = New System.Drawing.Point(7, 43)
        Me.lblJmeno.Name = "lblJmeno"
        Me.lblJmeno.TabIndex = 2
        Me.lblJmeno.Text = "Jméno:"
        '
        'txtJmeno
        '
        Me.txtJmeno.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "JMENO", True))
        Me.txtJmeno.Location = New System.Drawing.Point(136, 40)
        Me.txtJmeno.Name = "txtJmeno"
        Me.txtJmeno.Size = New System.Drawing.Size(312, 23)
        Me.txtJmeno.TabIndex = 3
        '
        'lblRodne
        '
        Me.lblRodne.AutoSize = True
        Me.lblRodne.Location = New System.Drawing.Point(7, 73)
        Me.lblRodne.Name = "lblRodne"
        Me.lblRodne.TabIndex = 4
        Me.lblRodne.Text = "Rodné číslo:"
        '
        'txtRodne
        '
        Me.txtRodne.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "RODNE", True))
        Me.txtRodne.Location = New System.Drawing.Point(136, 70)
        Me.txtRodne.Name = "txtRodne"
        Me.txtRodne.Size = New System.Drawing.Size(312, 23)
        Me.txtRodne.TabIndex = 5
        '
        'lblUlice
        '
        Me.lblUlice.AutoSize = True
        Me.lblUlice.Location = New System.Drawing.Point(7, 103)
        Me.lblUlice.Name = "lblUlice"
        Me.lblUlice.TabIndex = 6
        Me.lblUlice.Text = "Ulice:"
        '
        'txtUlice
        '
        Me.txtUlice.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "ULICE", True))
        Me.txtUlice.Location = New System.Drawing.Point(136, 100)
        Me.txtUlice.Name = "txtUlice"
        Me.txtUlice.Size = New System.Drawing.Size(312, 23)
        Me.txtUlice.TabIndex = 7
        '
        'lblPsc
        '
        Me.lblPsc.AutoSize = True
        Me.lblPsc.Location = New System.Drawing.Point(7, 133)
        Me.lblPsc.Name = "lblPsc"
        Me.lblPsc.TabIndex = 8
        Me.lblPsc.Text = "PSČ:"
        '
        'txtPsc
        '
        Me.txtPsc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "PSC", True))
        Me.txtPsc.Location = New System.Drawing.Point(136, 130)
        Me.txtPsc.Name = "txtPsc"
        Me.txtPsc.Size = New System.Drawing.Size(312, 23)
        Me.txtPsc.TabIndex = 9
        '
        'lblMesto
        '
        Me.lblMesto.AutoSize = True
        Me.lblMesto.Location = New System.Drawing.Point(7, 163)
        Me.lblMesto.Name = "lblMesto"
        Me.lblMesto.TabIndex = 10
        Me.lblMesto.Text = "Město:"
        '
        'txtMesto
        '
        Me.txtMesto.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "MESTO", True))
        Me.txtMesto.Location = New System.Drawing.Point(136, 160)
        Me.txtMesto.Name = "txtMesto"
        Me.txtMesto.Size = New System.Drawing.Size(312, 23)
        Me.txtMesto.TabIndex = 11
        '
        'lblPoznamka
        '
        Me.lblPoznamka.AutoSize = True
        Me.lblPoznamka.Location = New System.Drawing.Point(7, 193)
        Me.lblPoznamka.Name = "lblPoznamka"
        Me.lblPoznamka.TabIndex = 12
        Me.lblPoznamka.Text = "Poznámka:"
        '
        'txtPoznamka
        '
        Me.txtPoznamka.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "POZNAMKA", True))
        Me.txtPoznamka.Location = New System.Drawing.Point(136, 190)
        Me.txtPoznamka.Multiline = True
        Me.txtPoznamka.Name = "txtPoznamka"
        Me.txtPoznamka.Size = New System.Drawing.Size(312, 60)
        Me.txtPoznamka.TabIndex = 13
        '
        'frmZastupce
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(518, 359)
        Me.Controls.Add(Me.tabData)
        Me.Name = "frmZastupce"
        Me.Text = "Zástupce klienta"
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
    Friend WithEvents lblPrijmeni As System.Windows.Forms.Label
    Friend WithEvents txtPrijmeni As System.Windows.Forms.TextBox
    Friend WithEvents lblJmeno As System.Windows.Forms.Label
    Friend WithEvents txtJmeno As System.Windows.Forms.TextBox
    Friend WithEvents lblRodne As System.Windows.Forms.Label
    Friend WithEvents txtRodne As System.Windows.Forms.TextBox
    Friend WithEvents lblUlice As System.Windows.Forms.Label
    Friend WithEvents txtUlice As System.Windows.Forms.TextBox
    Friend WithEvents lblPsc As System.Windows.Forms.Label
    Friend WithEvents txtPsc As System.Windows.Forms.TextBox
    Friend WithEvents lblMesto As System.Windows.Forms.Label
    Friend WithEvents txtMesto As System.Windows.Forms.TextBox
    Friend WithEvents lblPoznamka As System.Windows.Forms.Label
    Friend WithEvents txtPoznamka As System.Windows.Forms.TextBox
End Class
