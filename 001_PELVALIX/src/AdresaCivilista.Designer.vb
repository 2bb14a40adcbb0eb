<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdresaCivilista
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        CType(Me.picValidace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMapa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtPSC
        '
        Me.txtPSC.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtPSC.Location = New System.Drawing.Point(0, 31)
        Me.txtPSC.Size = New System.Drawing.Size(45, 23)
        Me.txtPSC.TabIndex = 1
        '
        'txtMesto
        '
        Me.txtMesto.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtMesto.Location = New System.Drawing.Point(51, 31)
        Me.txtMesto.Size = New System.Drawing.Size(254, 23)
        Me.txtMesto.TabIndex = 2
        '
        'txtUlice
        '
        Me.txtUlice.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtUlice.Location = New System.Drawing.Point(0, 0)
        Me.txtUlice.Size = New System.Drawing.Size(305, 23)
        '
        'cmbMesto
        '
        Me.cmbMesto.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmbMesto.Location = New System.Drawing.Point(159, 31)
        Me.cmbMesto.Size = New System.Drawing.Size(93, 23)
        '
        'picValidace
        '
        Me.picValidace.Location = New System.Drawing.Point(311, 3)
        Me.picValidace.Size = New System.Drawing.Size(19, 18)
        '
        'picMapa
        '
        Me.picMapa.Location = New System.Drawing.Point(311, 34)
        Me.picMapa.Size = New System.Drawing.Size(19, 18)
        '
        'AdresaCivilista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Name = "AdresaCivilista"
        Me.Size = New System.Drawing.Size(336, 54)
        CType(Me.picValidace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMapa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
