<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDruhPokladna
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
        Me.tabDruhPokladna = New System.Windows.Forms.TabControl()
        Me.tabpageDruhPokladna = New System.Windows.Forms.TabPage()
        Me.txtNazev = New System.Windows.Forms.TextBox()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblnazev = New System.Windows.Forms.Label()
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.tabDruhPokladna.SuspendLayout()
        Me.tabpageDruhPokladna.SuspendLayout()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabDruhPokladna
        '
        Me.tabDruhPokladna.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabDruhPokladna.Controls.Add(Me.tabpageDruhPokladna)
        Me.tabDruhPokladna.Location = New System.Drawing.Point(14, 14)
        Me.tabDruhPokladna.Name = "tabDruhPokladna"
        Me.tabDruhPokladna.SelectedIndex = 0
        Me.tabDruhPokladna.Size = New System.Drawing.Size(439, 85)
        Me.tabDruhPokladna.TabIndex = 0
        '
        'tabpageDruhPokladna
        '
        Me.tabpageDruhPokladna.Controls.Add(Me.txtNazev)
        Me.tabpageDruhPokladna.Controls.Add(Me.lblnazev)
        Me.tabpageDruhPokladna.Location = New System.Drawing.Point(4, 24)
        Me.tabpageDruhPokladna.Name = "tabpageDruhPokladna"
        Me.tabpageDruhPokladna.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpageDruhPokladna.Size = New System.Drawing.Size(431, 57)
        Me.tabpageDruhPokladna.TabIndex = 0
        Me.tabpageDruhPokladna.Text = "Základní údaje"
        Me.tabpageDruhPokladna.UseVisualStyleBackColor = True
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
        Me.bsData.DataSource = GetType(PELVALIX.DRUHpokladny)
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
        'frmDruhPokladna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(467, 149)
        Me.Controls.Add(Me.tabDruhPokladna)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.pokladna_ikona
        Me.Name = "frmDruhPokladna"
        Me.Text = "Pokladna"
        Me.Controls.SetChildIndex(Me.tabDruhPokladna, 0)
        Me.tabDruhPokladna.ResumeLayout(False)
        Me.tabpageDruhPokladna.ResumeLayout(False)
        Me.tabpageDruhPokladna.PerformLayout()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabDruhPokladna As System.Windows.Forms.TabControl
    Friend WithEvents tabpageDruhPokladna As System.Windows.Forms.TabPage
    Friend WithEvents txtNazev As System.Windows.Forms.TextBox
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents lblnazev As System.Windows.Forms.Label
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
End Class
