<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUdalostiFiltr
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUdalostiFiltr))
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbInvolve = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbSkupina2 = New System.Windows.Forms.ComboBox()
        Me.lblSkupina2 = New System.Windows.Forms.Label()
        Me.cmbSkupina1 = New System.Windows.Forms.ComboBox()
        Me.lblSkupina1 = New System.Windows.Forms.Label()
        Me.cmbStatus = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdPouzitFiltr = New System.Windows.Forms.Button()
        Me.cmdVypnoutFiltr = New System.Windows.Forms.Button()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(PELVALIX.UdalostiFiltr)
        '
        'cmbInvolve
        '
        Me.cmbInvolve.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInvolve.FormattingEnabled = True
        Me.cmbInvolve.Location = New System.Drawing.Point(130, 34)
        Me.cmbInvolve.Name = "cmbInvolve"
        Me.cmbInvolve.Size = New System.Drawing.Size(231, 21)
        Me.cmbInvolve.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Koho se týká:"
        '
        'cmbSkupina2
        '
        Me.cmbSkupina2.FormattingEnabled = True
        Me.cmbSkupina2.Location = New System.Drawing.Point(130, 88)
        Me.cmbSkupina2.Name = "cmbSkupina2"
        Me.cmbSkupina2.Size = New System.Drawing.Size(231, 21)
        Me.cmbSkupina2.TabIndex = 7
        '
        'lblSkupina2
        '
        Me.lblSkupina2.AutoSize = True
        Me.lblSkupina2.Location = New System.Drawing.Point(6, 91)
        Me.lblSkupina2.Name = "lblSkupina2"
        Me.lblSkupina2.Size = New System.Drawing.Size(55, 13)
        Me.lblSkupina2.TabIndex = 6
        Me.lblSkupina2.Text = "Skupina2:"
        '
        'cmbSkupina1
        '
        Me.cmbSkupina1.FormattingEnabled = True
        Me.cmbSkupina1.Location = New System.Drawing.Point(130, 61)
        Me.cmbSkupina1.Name = "cmbSkupina1"
        Me.cmbSkupina1.Size = New System.Drawing.Size(231, 21)
        Me.cmbSkupina1.TabIndex = 5
        '
        'lblSkupina1
        '
        Me.lblSkupina1.AutoSize = True
        Me.lblSkupina1.Location = New System.Drawing.Point(6, 64)
        Me.lblSkupina1.Name = "lblSkupina1"
        Me.lblSkupina1.Size = New System.Drawing.Size(55, 13)
        Me.lblSkupina1.TabIndex = 4
        Me.lblSkupina1.Text = "Skupina1:"
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.FormattingEnabled = True
        Me.cmbStatus.Location = New System.Drawing.Point(130, 7)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(231, 21)
        Me.cmbStatus.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Stav událostí:"
        '
        'cmdPouzitFiltr
        '
        Me.cmdPouzitFiltr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPouzitFiltr.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdPouzitFiltr.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
        Me.cmdPouzitFiltr.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPouzitFiltr.Location = New System.Drawing.Point(198, 130)
        Me.cmdPouzitFiltr.Name = "cmdPouzitFiltr"
        Me.cmdPouzitFiltr.Size = New System.Drawing.Size(90, 28)
        Me.cmdPouzitFiltr.TabIndex = 8
        Me.cmdPouzitFiltr.Text = "Použít filtr"
        Me.cmdPouzitFiltr.UseVisualStyleBackColor = True
        '
        'cmdVypnoutFiltr
        '
        Me.cmdVypnoutFiltr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdVypnoutFiltr.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdVypnoutFiltr.Location = New System.Drawing.Point(294, 130)
        Me.cmdVypnoutFiltr.Name = "cmdVypnoutFiltr"
        Me.cmdVypnoutFiltr.Size = New System.Drawing.Size(90, 28)
        Me.cmdVypnoutFiltr.TabIndex = 9
        Me.cmdVypnoutFiltr.Text = "Vypnout filtr"
        Me.cmdVypnoutFiltr.UseVisualStyleBackColor = True
        '
        'frmUdalostiFiltr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(391, 165)
        Me.Controls.Add(Me.cmbInvolve)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbSkupina2)
        Me.Controls.Add(Me.lblSkupina2)
        Me.Controls.Add(Me.cmbSkupina1)
        Me.Controls.Add(Me.lblSkupina1)
        Me.Controls.Add(Me.cmbStatus)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdPouzitFiltr)
        Me.Controls.Add(Me.cmdVypnoutFiltr)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Global.PELVALIX.My.Resources.Resources.filtr_ikona
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUdalostiFiltr"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Filtr událostí"
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bsFiltr As System.Windows.Forms.BindingSource
    Friend WithEvents cmbInvolve As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbSkupina2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSkupina2 As System.Windows.Forms.Label
    Friend WithEvents cmbSkupina1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSkupina1 As System.Windows.Forms.Label
    Friend WithEvents cmbStatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdPouzitFiltr As System.Windows.Forms.Button
    Friend WithEvents cmdVypnoutFiltr As System.Windows.Forms.Button

End Class
