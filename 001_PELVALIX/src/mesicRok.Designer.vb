<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mesicRok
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
        Me.cmbMesic = New System.Windows.Forms.ComboBox
        Me.upDownRok = New System.Windows.Forms.NumericUpDown
        CType(Me.upDownRok, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbMesic
        '
        Me.cmbMesic.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMesic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMesic.FormattingEnabled = True
        Me.cmbMesic.Items.AddRange(New Object() {"-zvolte měsíc-", "leden", "únor", "březen", "duben", "květen", "červen", "červenec", "srpen", "září", "říjen", "listopad", "prosinec"})
        Me.cmbMesic.Location = New System.Drawing.Point(0, 2)
        Me.cmbMesic.Name = "cmbMesic"
        Me.cmbMesic.Size = New System.Drawing.Size(190, 21)
        Me.cmbMesic.TabIndex = 0
        '
        'upDownRok
        '
        Me.upDownRok.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.upDownRok.Location = New System.Drawing.Point(196, 2)
        Me.upDownRok.Maximum = New Decimal(New Integer() {2030, 0, 0, 0})
        Me.upDownRok.Minimum = New Decimal(New Integer() {1980, 0, 0, 0})
        Me.upDownRok.Name = "upDownRok"
        Me.upDownRok.Size = New System.Drawing.Size(52, 21)
        Me.upDownRok.TabIndex = 1
        Me.upDownRok.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.upDownRok.Value = New Decimal(New Integer() {1990, 0, 0, 0})
        '
        'mesicRok
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.upDownRok)
        Me.Controls.Add(Me.cmbMesic)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Name = "mesicRok"
        Me.Size = New System.Drawing.Size(251, 26)
        CType(Me.upDownRok, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmbMesic As System.Windows.Forms.ComboBox
    Friend WithEvents upDownRok As System.Windows.Forms.NumericUpDown

End Class
