<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class panReportRok
    Inherits System.Windows.Forms.UserControl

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
        Me.upDownRok1 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.upDownRok1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'upDownRok1
        '
        Me.upDownRok1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.upDownRok1.Location = New System.Drawing.Point(463, 0)
        Me.upDownRok1.Maximum = New Decimal(New Integer() {2040, 0, 0, 0})
        Me.upDownRok1.Minimum = New Decimal(New Integer() {1980, 0, 0, 0})
        Me.upDownRok1.Name = "upDownRok1"
        Me.upDownRok1.Size = New System.Drawing.Size(59, 20)
        Me.upDownRok1.TabIndex = 1
        Me.upDownRok1.Value = New Decimal(New Integer() {1980, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(428, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Rok:"
        '
        'panReportRok
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.upDownRok1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "panReportRok"
        Me.Size = New System.Drawing.Size(522, 31)
        CType(Me.upDownRok1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents upDownRok1 As System.Windows.Forms.NumericUpDown
    Private WithEvents Label1 As System.Windows.Forms.Label

End Class
