<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class panReportViceMesicu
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
        Me.lblOd = New System.Windows.Forms.Label()
        Me.cmbMesicOd = New System.Windows.Forms.ComboBox()
        Me.upDownRokOd = New System.Windows.Forms.NumericUpDown()
        Me.lblDo = New System.Windows.Forms.Label()
        Me.cmbMesicDo = New System.Windows.Forms.ComboBox()
        Me.upDownRokDo = New System.Windows.Forms.NumericUpDown()
        CType(Me.upDownRokOd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upDownRokDo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblOd
        '
        Me.lblOd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOd.AutoSize = True
        Me.lblOd.Location = New System.Drawing.Point(220, 9)
        Me.lblOd.Name = "lblOd"
        Me.lblOd.Size = New System.Drawing.Size(24, 13)
        Me.lblOd.TabIndex = 0
        Me.lblOd.Text = "Od:"
        '
        'cmbMesicOd
        '
        Me.cmbMesicOd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMesicOd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMesicOd.FormattingEnabled = True
        Me.cmbMesicOd.Items.AddRange(New Object() {"leden", "únor", "březen", "duben", "květen", "červen", "červenec", "srpen", "září", "říjen", "listopad", "prosinec"})
        Me.cmbMesicOd.Location = New System.Drawing.Point(248, 5)
        Me.cmbMesicOd.Name = "cmbMesicOd"
        Me.cmbMesicOd.Size = New System.Drawing.Size(100, 21)
        Me.cmbMesicOd.TabIndex = 1
        '
        'upDownRokOd
        '
        Me.upDownRokOd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.upDownRokOd.Location = New System.Drawing.Point(352, 5)
        Me.upDownRokOd.Maximum = New Decimal(New Integer() {2040, 0, 0, 0})
        Me.upDownRokOd.Minimum = New Decimal(New Integer() {1980, 0, 0, 0})
        Me.upDownRokOd.Name = "upDownRokOd"
        Me.upDownRokOd.Size = New System.Drawing.Size(59, 20)
        Me.upDownRokOd.TabIndex = 2
        Me.upDownRokOd.Value = New Decimal(New Integer() {1980, 0, 0, 0})
        '
        'lblDo
        '
        Me.lblDo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDo.AutoSize = True
        Me.lblDo.Location = New System.Drawing.Point(420, 9)
        Me.lblDo.Name = "lblDo"
        Me.lblDo.Size = New System.Drawing.Size(24, 13)
        Me.lblDo.TabIndex = 3
        Me.lblDo.Text = "do:"
        '
        'cmbMesicDo
        '
        Me.cmbMesicDo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMesicDo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMesicDo.FormattingEnabled = True
        Me.cmbMesicDo.Items.AddRange(New Object() {"leden", "únor", "březen", "duben", "květen", "červen", "červenec", "srpen", "září", "říjen", "listopad", "prosinec"})
        Me.cmbMesicDo.Location = New System.Drawing.Point(448, 5)
        Me.cmbMesicDo.Name = "cmbMesicDo"
        Me.cmbMesicDo.Size = New System.Drawing.Size(100, 21)
        Me.cmbMesicDo.TabIndex = 4
        '
        'upDownRokDo
        '
        Me.upDownRokDo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.upDownRokDo.Location = New System.Drawing.Point(552, 5)
        Me.upDownRokDo.Maximum = New Decimal(New Integer() {2040, 0, 0, 0})
        Me.upDownRokDo.Minimum = New Decimal(New Integer() {1980, 0, 0, 0})
        Me.upDownRokDo.Name = "upDownRokDo"
        Me.upDownRokDo.Size = New System.Drawing.Size(59, 20)
        Me.upDownRokDo.TabIndex = 5
        Me.upDownRokDo.Value = New Decimal(New Integer() {1980, 0, 0, 0})
        '
        'panReportViceMesicu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblOd)
        Me.Controls.Add(Me.cmbMesicOd)
        Me.Controls.Add(Me.upDownRokOd)
        Me.Controls.Add(Me.lblDo)
        Me.Controls.Add(Me.cmbMesicDo)
        Me.Controls.Add(Me.upDownRokDo)
        Me.Name = "panReportViceMesicu"
        Me.Size = New System.Drawing.Size(658, 33)
        CType(Me.upDownRokOd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upDownRokDo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents lblOd As System.Windows.Forms.Label
    Private WithEvents cmbMesicOd As System.Windows.Forms.ComboBox
    Private WithEvents upDownRokOd As System.Windows.Forms.NumericUpDown
    Private WithEvents lblDo As System.Windows.Forms.Label
    Private WithEvents cmbMesicDo As System.Windows.Forms.ComboBox
    Private WithEvents upDownRokDo As System.Windows.Forms.NumericUpDown

End Class
