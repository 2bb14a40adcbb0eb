<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdresaKlientTrv
    Inherits BaseAdresa

    'UserControl overrides dispose to clean up the component list.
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
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.picValidace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMapa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtPSC
        '
        Me.txtPSC.Location = New System.Drawing.Point(72, 29)
        Me.txtPSC.Size = New System.Drawing.Size(39, 23)
        '
        'txtMesto
        '
        Me.txtMesto.Location = New System.Drawing.Point(117, 29)
        Me.txtMesto.Size = New System.Drawing.Size(188, 23)
        Me.txtMesto.TabIndex = 4
        '
        'txtUlice
        '
        Me.txtUlice.Location = New System.Drawing.Point(44, 0)
        Me.txtUlice.Size = New System.Drawing.Size(208, 23)
        Me.txtUlice.TabIndex = 1
        '
        'cmbMesto
        '
        Me.cmbMesto.Location = New System.Drawing.Point(204, 29)
        Me.cmbMesto.Size = New System.Drawing.Size(93, 23)
        Me.cmbMesto.TabIndex = 5
        '
        'picValidace
        '
        Me.picValidace.Location = New System.Drawing.Point(258, 5)
        Me.picValidace.Size = New System.Drawing.Size(19, 18)
        '
        'picMapa
        '
        Me.picMapa.Location = New System.Drawing.Point(283, 5)
        Me.picMapa.Size = New System.Drawing.Size(19, 18)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(3, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(70, 15)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "PSČ, město:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(3, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(36, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Ulice:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AdresaKlientTrv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label6)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Name = "AdresaKlientTrv"
        Me.Size = New System.Drawing.Size(305, 52)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.txtUlice, 0)
        Me.Controls.SetChildIndex(Me.txtMesto, 0)
        Me.Controls.SetChildIndex(Me.txtPSC, 0)
        Me.Controls.SetChildIndex(Me.cmbMesto, 0)
        Me.Controls.SetChildIndex(Me.picValidace, 0)
        Me.Controls.SetChildIndex(Me.picMapa, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        CType(Me.picValidace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMapa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
