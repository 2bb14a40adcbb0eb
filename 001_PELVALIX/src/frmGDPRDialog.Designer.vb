<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmGDPRDialog
    Inherits PELVALIX.frmDialog

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.txtKlic = New System.Windows.Forms.TextBox()
        Me.panTlacitka.SuspendLayout()
        CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn2
        '
        Me.btn2.Text = "Storno"
        '
        'btn1
        '
        Me.btn1.Text = "Deanonymizovat"
        '
        'txtText
        '
        Me.txtText.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtText.Size = New System.Drawing.Size(324, 22)
        Me.txtText.Text = "Zadejte klíč pro deanonymizaci:"
        '
        'txtKlic
        '
        Me.txtKlic.Location = New System.Drawing.Point(50, 40)
        Me.txtKlic.Name = "txtKlic"
        Me.txtKlic.Size = New System.Drawing.Size(324, 20)
        Me.txtKlic.TabIndex = 1
        Me.txtKlic.UseSystemPasswordChar = True
        '
        'frmGDPRDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtKlic)
        Me.Name = "frmGDPRDialog"
        Me.Text = "GDPR"
        Me.Controls.SetChildIndex(Me.txtKlic, 0)
        Me.panTlacitka.ResumeLayout(False)
        CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents txtKlic As System.Windows.Forms.TextBox
End Class
