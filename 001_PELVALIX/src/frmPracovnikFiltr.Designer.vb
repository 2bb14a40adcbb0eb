<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPracovnikFiltr
    Inherits PELVALIX.FiltrForm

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
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbStatus = New System.Windows.Forms.ComboBox()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.cmbSkupina2 = New System.Windows.Forms.ComboBox()
        Me.lblSkupina2 = New System.Windows.Forms.Label()
        Me.cmbSkupina1 = New System.Windows.Forms.ComboBox()
        Me.lblSkupina1 = New System.Windows.Forms.Label()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.FormattingEnabled = True
        Me.cmbStatus.Location = New System.Drawing.Point(116, 12)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(213, 23)
        Me.cmbStatus.TabIndex = 1
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Location = New System.Drawing.Point(12, 15)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(42, 15)
        Me.lblStatus.TabIndex = 0
        Me.lblStatus.Text = "Status:"
        '
        'cmbSkupina2
        '
        Me.cmbSkupina2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbSkupina2.FormattingEnabled = True
        Me.cmbSkupina2.Location = New System.Drawing.Point(116, 68)
        Me.cmbSkupina2.Name = "cmbSkupina2"
        Me.cmbSkupina2.Size = New System.Drawing.Size(213, 21)
        Me.cmbSkupina2.TabIndex = 5
        '
        'lblSkupina2
        '
        Me.lblSkupina2.AutoSize = True
        Me.lblSkupina2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSkupina2.Location = New System.Drawing.Point(12, 71)
        Me.lblSkupina2.Name = "lblSkupina2"
        Me.lblSkupina2.Size = New System.Drawing.Size(58, 13)
        Me.lblSkupina2.TabIndex = 4
        Me.lblSkupina2.Text = "Skupina2:"
        '
        'cmbSkupina1
        '
        Me.cmbSkupina1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbSkupina1.FormattingEnabled = True
        Me.cmbSkupina1.Location = New System.Drawing.Point(116, 41)
        Me.cmbSkupina1.Name = "cmbSkupina1"
        Me.cmbSkupina1.Size = New System.Drawing.Size(213, 21)
        Me.cmbSkupina1.TabIndex = 3
        '
        'lblSkupina1
        '
        Me.lblSkupina1.AutoSize = True
        Me.lblSkupina1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSkupina1.Location = New System.Drawing.Point(12, 44)
        Me.lblSkupina1.Name = "lblSkupina1"
        Me.lblSkupina1.Size = New System.Drawing.Size(58, 13)
        Me.lblSkupina1.TabIndex = 2
        Me.lblSkupina1.Text = "Skupina1:"
        '
        'frmPracovnikFiltr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(356, 155)
        Me.Controls.Add(Me.cmbSkupina2)
        Me.Controls.Add(Me.lblSkupina2)
        Me.Controls.Add(Me.cmbSkupina1)
        Me.Controls.Add(Me.lblSkupina1)
        Me.Controls.Add(Me.cmbStatus)
        Me.Controls.Add(Me.lblStatus)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.filtr_ikona
        Me.Name = "frmPracovnikFiltr"
        Me.ShowInTaskbar = False
        Me.Text = "Filtr pracovníků"
        Me.Controls.SetChildIndex(Me.lblStatus, 0)
        Me.Controls.SetChildIndex(Me.cmbStatus, 0)
        Me.Controls.SetChildIndex(Me.lblSkupina1, 0)
        Me.Controls.SetChildIndex(Me.cmbSkupina1, 0)
        Me.Controls.SetChildIndex(Me.lblSkupina2, 0)
        Me.Controls.SetChildIndex(Me.cmbSkupina2, 0)
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents bsFiltr As BindingSource
    Friend WithEvents cmbStatus As ComboBox
    Friend WithEvents lblStatus As Label
    Friend WithEvents cmbSkupina2 As ComboBox
    Friend WithEvents lblSkupina2 As Label
    Friend WithEvents cmbSkupina1 As ComboBox
    Friend WithEvents lblSkupina1 As Label
End Class
