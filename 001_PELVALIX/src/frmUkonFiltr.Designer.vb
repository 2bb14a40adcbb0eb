<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUkonFiltr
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
        Me.cmdVypnoutFiltr = New System.Windows.Forms.Button()
        Me.cmdPouzitFiltr = New System.Windows.Forms.Button()
        Me.chkAktualni = New System.Windows.Forms.CheckBox()
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdVypnoutFiltr
        '
        Me.cmdVypnoutFiltr.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdVypnoutFiltr.Location = New System.Drawing.Point(241, 127)
        Me.cmdVypnoutFiltr.Name = "cmdVypnoutFiltr"
        Me.cmdVypnoutFiltr.Size = New System.Drawing.Size(90, 28)
        Me.cmdVypnoutFiltr.TabIndex = 2
        Me.cmdVypnoutFiltr.Text = "Vypnout filtr"
        Me.cmdVypnoutFiltr.UseVisualStyleBackColor = True
        '
        'cmdPouzitFiltr
        '
        Me.cmdPouzitFiltr.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdPouzitFiltr.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
        Me.cmdPouzitFiltr.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPouzitFiltr.Location = New System.Drawing.Point(145, 127)
        Me.cmdPouzitFiltr.Name = "cmdPouzitFiltr"
        Me.cmdPouzitFiltr.Size = New System.Drawing.Size(90, 28)
        Me.cmdPouzitFiltr.TabIndex = 1
        Me.cmdPouzitFiltr.Text = "Použít filtr"
        Me.cmdPouzitFiltr.UseVisualStyleBackColor = True
        '
        'chkAktualni
        '
        Me.chkAktualni.AutoSize = True
        Me.chkAktualni.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsFiltr, "Aktualni", True))
        Me.chkAktualni.Location = New System.Drawing.Point(12, 12)
        Me.chkAktualni.Name = "chkAktualni"
        Me.chkAktualni.Size = New System.Drawing.Size(201, 19)
        Me.chkAktualni.TabIndex = 0
        Me.chkAktualni.Text = "Zobrazovat pouze aktuální úkony"
        Me.chkAktualni.UseVisualStyleBackColor = True
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(PELVALIX.UkonFiltr)
        '
        'frmUkonFiltr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(343, 167)
        Me.Controls.Add(Me.chkAktualni)
        Me.Controls.Add(Me.cmdPouzitFiltr)
        Me.Controls.Add(Me.cmdVypnoutFiltr)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Global.PELVALIX.My.Resources.Resources.filtr_ikona
        Me.Name = "frmUkonFiltr"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Filtr v úkonech"
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdVypnoutFiltr As System.Windows.Forms.Button
    Friend WithEvents cmdPouzitFiltr As System.Windows.Forms.Button
    Friend WithEvents bsFiltr As System.Windows.Forms.BindingSource
    Public Sub New()
        InitializeComponent()
    End Sub
    Friend WithEvents chkAktualni As System.Windows.Forms.CheckBox
End Class
