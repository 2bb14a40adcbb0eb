<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDokumentKontrola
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
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabDokument = New System.Windows.Forms.TabPage()
        Me.chkS3 = New DevExpress.XtraEditors.CheckEdit()
        Me.txtPůvodníCesta = New System.Windows.Forms.TextBox()
        Me.txtPůvodníPC = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.prbBar = New System.Windows.Forms.ProgressBar()
        Me.txtVlozeno = New System.Windows.Forms.TextBox()
        Me.txtVelikost = New System.Windows.Forms.TextBox()
        Me.btnSoubor = New DevExpress.XtraEditors.SimpleButton()
        Me.txtSoubor = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPopis = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblMaxVelikost = New System.Windows.Forms.Label()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabDokument.SuspendLayout()
        CType(Me.chkS3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(DOKUMENTYKNIHADP)
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'OpenFD
        '
        Me.OpenFD.FileName = "OpenFileDialog1"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tabDokument)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(448, 334)
        Me.TabControl1.TabIndex = 0
        '
        'tabDokument
        '
        Me.tabDokument.Controls.Add(Me.lblMaxVelikost)
        Me.tabDokument.Controls.Add(Me.chkS3)
        Me.tabDokument.Controls.Add(Me.txtPůvodníCesta)
        Me.tabDokument.Controls.Add(Me.txtPůvodníPC)
        Me.tabDokument.Controls.Add(Me.Label6)
        Me.tabDokument.Controls.Add(Me.Label5)
        Me.tabDokument.Controls.Add(Me.prbBar)
        Me.tabDokument.Controls.Add(Me.txtVlozeno)
        Me.tabDokument.Controls.Add(Me.txtVelikost)
        Me.tabDokument.Controls.Add(Me.btnSoubor)
        Me.tabDokument.Controls.Add(Me.txtSoubor)
        Me.tabDokument.Controls.Add(Me.Label4)
        Me.tabDokument.Controls.Add(Me.Label3)
        Me.tabDokument.Controls.Add(Me.Label2)
        Me.tabDokument.Controls.Add(Me.txtPopis)
        Me.tabDokument.Controls.Add(Me.Label1)
        Me.tabDokument.Location = New System.Drawing.Point(4, 24)
        Me.tabDokument.Name = "tabDokument"
        Me.tabDokument.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDokument.Size = New System.Drawing.Size(440, 306)
        Me.tabDokument.TabIndex = 0
        Me.tabDokument.Text = "Dokument"
        Me.tabDokument.UseVisualStyleBackColor = True
        '
        'chkS3
        '
        Me.chkS3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "S3", True))
        Me.chkS3.Enabled = False
        Me.chkS3.Location = New System.Drawing.Point(171, 279)
        Me.chkS3.Name = "chkS3"
        Me.chkS3.Properties.Caption = "S3"
        Me.chkS3.Size = New System.Drawing.Size(75, 19)
        Me.chkS3.TabIndex = 15
        '
        'txtPůvodníCesta
        '
        Me.txtPůvodníCesta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "ORIGINALURL", True))
        Me.txtPůvodníCesta.Enabled = False
        Me.txtPůvodníCesta.Location = New System.Drawing.Point(173, 250)
        Me.txtPůvodníCesta.Name = "txtPůvodníCesta"
        Me.txtPůvodníCesta.Size = New System.Drawing.Size(220, 23)
        Me.txtPůvodníCesta.TabIndex = 14
        '
        'txtPůvodníPC
        '
        Me.txtPůvodníPC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "ORIGINALPC", True))
        Me.txtPůvodníPC.Enabled = False
        Me.txtPůvodníPC.Location = New System.Drawing.Point(173, 218)
        Me.txtPůvodníPC.Name = "txtPůvodníPC"
        Me.txtPůvodníPC.Size = New System.Drawing.Size(220, 23)
        Me.txtPůvodníPC.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 253)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 15)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Původní cesta:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 222)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 15)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Původní počítač:"
        '
        'prbBar
        '
        Me.prbBar.Location = New System.Drawing.Point(173, 83)
        Me.prbBar.Name = "prbBar"
        Me.prbBar.Size = New System.Drawing.Size(220, 22)
        Me.prbBar.TabIndex = 3
        '
        'txtVlozeno
        '
        Me.txtVlozeno.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "VLOZENO", True))
        Me.txtVlozeno.Enabled = False
        Me.txtVlozeno.Location = New System.Drawing.Point(173, 187)
        Me.txtVlozeno.Name = "txtVlozeno"
        Me.txtVlozeno.Size = New System.Drawing.Size(220, 23)
        Me.txtVlozeno.TabIndex = 10
        '
        'txtVelikost
        '
        Me.txtVelikost.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "VELIKOST", True))
        Me.txtVelikost.Enabled = False
        Me.txtVelikost.Location = New System.Drawing.Point(173, 143)
        Me.txtVelikost.Name = "txtVelikost"
        Me.txtVelikost.Size = New System.Drawing.Size(220, 23)
        Me.txtVelikost.TabIndex = 7
        '
        'btnSoubor
        '
        Me.btnSoubor.Image = Global.PELVALIX.My.Resources.Resources.autoupdate16x16
        Me.btnSoubor.Location = New System.Drawing.Point(252, 48)
        Me.btnSoubor.Name = "btnSoubor"
        Me.btnSoubor.Size = New System.Drawing.Size(141, 28)
        Me.btnSoubor.TabIndex = 2
        Me.btnSoubor.Text = "Vybrat soubor..."
        '
        'txtSoubor
        '
        Me.txtSoubor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "SOUBOR", True))
        Me.txtSoubor.Enabled = False
        Me.txtSoubor.Location = New System.Drawing.Point(173, 20)
        Me.txtSoubor.Name = "txtSoubor"
        Me.txtSoubor.Size = New System.Drawing.Size(220, 23)
        Me.txtSoubor.TabIndex = 1
        Me.txtSoubor.Text = "(není vybrán)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 191)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 15)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Vloženo:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 147)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Velikost (kB):"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Soubor:"
        '
        'txtPopis
        '
        Me.txtPopis.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "POPIS", True))
        Me.txtPopis.Location = New System.Drawing.Point(173, 112)
        Me.txtPopis.Name = "txtPopis"
        Me.txtPopis.Size = New System.Drawing.Size(220, 23)
        Me.txtPopis.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 15)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Popis dokumentu:"
        '
        'lblMaxVelikost
        '
        Me.lblMaxVelikost.Location = New System.Drawing.Point(73, 169)
        Me.lblMaxVelikost.Name = "lblMaxVelikost"
        Me.lblMaxVelikost.Size = New System.Drawing.Size(320, 15)
        Me.lblMaxVelikost.TabIndex = 8
        Me.lblMaxVelikost.Text = "Maximalní velikost dokumentu 10 MB."
        Me.lblMaxVelikost.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmDokumentKontrola
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(472, 395)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmDokumentKontrola"
        Me.Text = "Dokument záznamu"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabDokument.ResumeLayout(False)
        Me.tabDokument.PerformLayout()
        CType(Me.chkS3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents OpenFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabDokument As System.Windows.Forms.TabPage
    Friend WithEvents txtPůvodníCesta As System.Windows.Forms.TextBox
    Friend WithEvents txtPůvodníPC As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents prbBar As System.Windows.Forms.ProgressBar
    Friend WithEvents txtVlozeno As System.Windows.Forms.TextBox
    Friend WithEvents txtVelikost As System.Windows.Forms.TextBox
    Friend WithEvents btnSoubor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtSoubor As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPopis As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkS3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblMaxVelikost As System.Windows.Forms.Label
End Class
