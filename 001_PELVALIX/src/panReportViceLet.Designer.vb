<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class panReportViceLet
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
        Me.upDownRokOd = New System.Windows.Forms.NumericUpDown()
        Me.lblRokOd = New System.Windows.Forms.Label()
        Me.upDownRokDo = New System.Windows.Forms.NumericUpDown()
        Me.lblRokDo = New System.Windows.Forms.Label()
        CType(Me.upDownRokOd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upDownRokDo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblRokOd
        '
        Me.lblRokOd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRokOd.AutoSize = True
        Me.lblRokOd.Location = New System.Drawing.Point(318, 4)
        Me.lblRokOd.Name = "lblRokOd"
        Me.lblRokOd.Size = New System.Drawing.Size(45, 13)
        Me.lblRokOd.TabIndex = 0
        Me.lblRokOd.Text = "Od roku:"
        '
        'upDownRokOd
        '
        Me.upDownRokOd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.upDownRokOd.Location = New System.Drawing.Point(368, 0)
        Me.upDownRokOd.Maximum = New Decimal(New Integer() {2040, 0, 0, 0})
        Me.upDownRokOd.Minimum = New Decimal(New Integer() {1980, 0, 0, 0})
        Me.upDownRokOd.Name = "upDownRokOd"
        Me.upDownRokOd.Size = New System.Drawing.Size(59, 20)
        Me.upDownRokOd.TabIndex = 1
        Me.upDownRokOd.Value = New Decimal(New Integer() {1980, 0, 0, 0})
        '
        'lblRokDo
        '
        Me.lblRokDo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRokDo.AutoSize = True
        Me.lblRokDo.Location = New System.Drawing.Point(433, 4)
        Me.lblRokDo.Name = "lblRokDo"
        Me.lblRokDo.Size = New System.Drawing.Size(25, 13)
        Me.lblRokDo.TabIndex = 2
        Me.lblRokDo.Text = "do:"
        '
        'upDownRokDo
        '
        Me.upDownRokDo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.upDownRokDo.Location = New System.Drawing.Point(463, 0)
        Me.upDownRokDo.Maximum = New Decimal(New Integer() {2040, 0, 0, 0})
        Me.upDownRokDo.Minimum = New Decimal(New Integer() {1980, 0, 0, 0})
        Me.upDownRokDo.Name = "upDownRokDo"
        Me.upDownRokDo.Size = New System.Drawing.Size(59, 20)
        Me.upDownRokDo.TabIndex = 3
        Me.upDownRokDo.Value = New Decimal(New Integer() {1980, 0, 0, 0})
        '
        'panReportViceLet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblRokOd)
        Me.Controls.Add(Me.upDownRokOd)
        Me.Controls.Add(Me.lblRokDo)
        Me.Controls.Add(Me.upDownRokDo)
        Me.Name = "panReportViceLet"
        Me.Size = New System.Drawing.Size(522, 31)
        CType(Me.upDownRokOd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upDownRokDo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents upDownRokOd As System.Windows.Forms.NumericUpDown
    Private WithEvents lblRokOd As System.Windows.Forms.Label
    Private WithEvents upDownRokDo As System.Windows.Forms.NumericUpDown
    Private WithEvents lblRokDo As System.Windows.Forms.Label

End Class
