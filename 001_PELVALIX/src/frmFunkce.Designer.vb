<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFunkce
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
        Me.tabFunkce = New System.Windows.Forms.TabControl()
        Me.tabpageFunkce = New System.Windows.Forms.TabPage()
        Me.chkPecovatelka = New DevExpress.XtraEditors.CheckEdit()
        Me.txtNazev = New System.Windows.Forms.TextBox()
        Me.lblnazev = New System.Windows.Forms.Label()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabFunkce.SuspendLayout()
        Me.tabpageFunkce.SuspendLayout()
        CType(Me.chkPecovatelka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(FUNKCE)
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'tabFunkce
        '
        Me.tabFunkce.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabFunkce.Controls.Add(Me.tabpageFunkce)
        Me.tabFunkce.Location = New System.Drawing.Point(14, 14)
        Me.tabFunkce.Name = "tabFunkce"
        Me.tabFunkce.SelectedIndex = 0
        Me.tabFunkce.Size = New System.Drawing.Size(425, 111)
        Me.tabFunkce.TabIndex = 0
        '
        'tabpageFunkce
        '
        Me.tabpageFunkce.Controls.Add(Me.chkPecovatelka)
        Me.tabpageFunkce.Controls.Add(Me.txtNazev)
        Me.tabpageFunkce.Controls.Add(Me.lblnazev)
        Me.tabpageFunkce.Location = New System.Drawing.Point(4, 24)
        Me.tabpageFunkce.Name = "tabpageFunkce"
        Me.tabpageFunkce.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpageFunkce.Size = New System.Drawing.Size(417, 83)
        Me.tabpageFunkce.TabIndex = 0
        Me.tabpageFunkce.Text = "Základní údaje"
        Me.tabpageFunkce.UseVisualStyleBackColor = True
        '
        'chkPecovatelka
        '
        Me.chkPecovatelka.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "PECOVATELKA", True))
        Me.chkPecovatelka.Location = New System.Drawing.Point(119, 50)
        Me.chkPecovatelka.Name = "chkPecovatelka"
        Me.chkPecovatelka.Properties.Caption = "Pečovatelka"
        Me.chkPecovatelka.Size = New System.Drawing.Size(107, 19)
        Me.chkPecovatelka.TabIndex = 2
        '
        'txtNazev
        '
        Me.txtNazev.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "NAZEV", True))
        Me.txtNazev.Location = New System.Drawing.Point(119, 18)
        Me.txtNazev.Name = "txtNazev"
        Me.txtNazev.Size = New System.Drawing.Size(263, 23)
        Me.txtNazev.TabIndex = 1
        '
        'lblnazev
        '
        Me.lblnazev.AutoSize = True
        Me.lblnazev.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblnazev.Location = New System.Drawing.Point(7, 22)
        Me.lblnazev.Name = "lblnazev"
        Me.lblnazev.Size = New System.Drawing.Size(45, 15)
        Me.lblnazev.TabIndex = 0
        Me.lblnazev.Text = "Název:"
        '
        'frmFunkce
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(453, 174)
        Me.Controls.Add(Me.tabFunkce)
        Me.Name = "frmFunkce"
        Me.Text = "Pracovní zařazení"
        Me.Controls.SetChildIndex(Me.tabFunkce, 0)
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabFunkce.ResumeLayout(False)
        Me.tabpageFunkce.ResumeLayout(False)
        Me.tabpageFunkce.PerformLayout()
        CType(Me.chkPecovatelka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents tabFunkce As System.Windows.Forms.TabControl
    Friend WithEvents tabpageFunkce As System.Windows.Forms.TabPage
    Friend WithEvents txtNazev As System.Windows.Forms.TextBox
    Friend WithEvents lblnazev As System.Windows.Forms.Label
    Friend WithEvents chkPecovatelka As DevExpress.XtraEditors.CheckEdit
End Class
