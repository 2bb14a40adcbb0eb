<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdresaPracovnik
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
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.picValidace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMapa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtPSC
        '
        Me.txtPSC.Location = New System.Drawing.Point(190, 0)
        Me.txtPSC.Size = New System.Drawing.Size(49, 21)
        Me.txtPSC.TabIndex = 3
        '
        'txtMesto
        '
        Me.txtMesto.Location = New System.Drawing.Point(291, 0)
        Me.txtMesto.Size = New System.Drawing.Size(107, 21)
        Me.txtMesto.TabIndex = 5
        '
        'txtUlice
        '
        Me.txtUlice.Location = New System.Drawing.Point(42, 0)
        Me.txtUlice.Size = New System.Drawing.Size(106, 21)
        Me.txtUlice.TabIndex = 1
        '
        'cmbMesto
        '
        Me.cmbMesto.Location = New System.Drawing.Point(318, 0)
        Me.cmbMesto.TabIndex = 6
        '
        'picValidace
        '
        Me.picValidace.Location = New System.Drawing.Point(404, 3)
        '
        'picMapa
        '
        Me.picMapa.Location = New System.Drawing.Point(426, 3)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(154, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "PSČ:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(245, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(40, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Město:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(3, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Ulice:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AdresaPracovnik
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Name = "AdresaPracovnik"
        Me.Size = New System.Drawing.Size(446, 21)
        Me.Controls.SetChildIndex(Me.txtUlice, 0)
        Me.Controls.SetChildIndex(Me.txtMesto, 0)
        Me.Controls.SetChildIndex(Me.txtPSC, 0)
        Me.Controls.SetChildIndex(Me.cmbMesto, 0)
        Me.Controls.SetChildIndex(Me.picValidace, 0)
        Me.Controls.SetChildIndex(Me.picMapa, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        CType(Me.picValidace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMapa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
