<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDieta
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
        Me.tabDieta = New System.Windows.Forms.TabControl()
        Me.tabPageDieta = New System.Windows.Forms.TabPage()
        Me.txtNazev = New System.Windows.Forms.TextBox()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblnazev = New System.Windows.Forms.Label()
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.tabDieta.SuspendLayout()
        Me.tabPageDieta.SuspendLayout()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabDieta
        '
        Me.tabDieta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabDieta.Controls.Add(Me.tabPageDieta)
        Me.tabDieta.Location = New System.Drawing.Point(14, 14)
        Me.tabDieta.Name = "tabDieta"
        Me.tabDieta.SelectedIndex = 0
        Me.tabDieta.Size = New System.Drawing.Size(429, 88)
        Me.tabDieta.TabIndex = 0
        '
        'tabPageDieta
        '
        Me.tabPageDieta.Controls.Add(Me.txtNazev)
        Me.tabPageDieta.Controls.Add(Me.lblnazev)
        Me.tabPageDieta.Location = New System.Drawing.Point(4, 24)
        Me.tabPageDieta.Name = "tabPageDieta"
        Me.tabPageDieta.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageDieta.Size = New System.Drawing.Size(421, 60)
        Me.tabPageDieta.TabIndex = 0
        Me.tabPageDieta.Text = "Základní údaje"
        Me.tabPageDieta.UseVisualStyleBackColor = True
        '
        'txtNazev
        '
        Me.txtNazev.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "NAZEV", True))
        Me.txtNazev.Location = New System.Drawing.Point(119, 18)
        Me.txtNazev.Name = "txtNazev"
        Me.txtNazev.Size = New System.Drawing.Size(263, 23)
        Me.txtNazev.TabIndex = 1
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.DIETA)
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
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'frmDieta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(457, 151)
        Me.Controls.Add(Me.tabDieta)
        Me.Name = "frmDieta"
        Me.Text = "Dieta"
        Me.Controls.SetChildIndex(Me.tabDieta, 0)
        Me.tabDieta.ResumeLayout(False)
        Me.tabPageDieta.ResumeLayout(False)
        Me.tabPageDieta.PerformLayout()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabDieta As System.Windows.Forms.TabControl
    Friend WithEvents tabPageDieta As System.Windows.Forms.TabPage
    Friend WithEvents txtNazev As System.Windows.Forms.TextBox
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents lblnazev As System.Windows.Forms.Label
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
End Class
