<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class panReportMesic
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
        Me.lnk1MesicAktualni = New System.Windows.Forms.LinkLabel
        Me.lnk1MesicPredchozi = New System.Windows.Forms.LinkLabel
        Me.upDownRok = New System.Windows.Forms.NumericUpDown
        Me.lblRok = New System.Windows.Forms.Label
        Me.cmbMesic = New System.Windows.Forms.ComboBox
        Me.lblMesic = New System.Windows.Forms.Label
        CType(Me.upDownRok, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lnk1MesicAktualni
        '
        Me.lnk1MesicAktualni.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnk1MesicAktualni.AutoSize = True
        Me.lnk1MesicAktualni.Location = New System.Drawing.Point(558, 0)
        Me.lnk1MesicAktualni.MaximumSize = New System.Drawing.Size(100, 13)
        Me.lnk1MesicAktualni.MinimumSize = New System.Drawing.Size(100, 13)
        Me.lnk1MesicAktualni.Name = "lnk1MesicAktualni"
        Me.lnk1MesicAktualni.Size = New System.Drawing.Size(100, 13)
        Me.lnk1MesicAktualni.TabIndex = 4
        Me.lnk1MesicAktualni.TabStop = True
        Me.lnk1MesicAktualni.Text = "akt. mesic"
        Me.lnk1MesicAktualni.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lnk1MesicPredchozi
        '
        Me.lnk1MesicPredchozi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnk1MesicPredchozi.AutoSize = True
        Me.lnk1MesicPredchozi.Location = New System.Drawing.Point(558, 13)
        Me.lnk1MesicPredchozi.MaximumSize = New System.Drawing.Size(100, 13)
        Me.lnk1MesicPredchozi.MinimumSize = New System.Drawing.Size(100, 13)
        Me.lnk1MesicPredchozi.Name = "lnk1MesicPredchozi"
        Me.lnk1MesicPredchozi.Size = New System.Drawing.Size(100, 13)
        Me.lnk1MesicPredchozi.TabIndex = 5
        Me.lnk1MesicPredchozi.TabStop = True
        Me.lnk1MesicPredchozi.Text = "mesic -1"
        Me.lnk1MesicPredchozi.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'upDownRok
        '
        Me.upDownRok.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.upDownRok.Location = New System.Drawing.Point(493, 5)
        Me.upDownRok.Maximum = New Decimal(New Integer() {2040, 0, 0, 0})
        Me.upDownRok.Minimum = New Decimal(New Integer() {1980, 0, 0, 0})
        Me.upDownRok.Name = "upDownRok"
        Me.upDownRok.Size = New System.Drawing.Size(59, 20)
        Me.upDownRok.TabIndex = 3
        Me.upDownRok.Value = New Decimal(New Integer() {1980, 0, 0, 0})
        '
        'lblRok
        '
        Me.lblRok.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRok.AutoSize = True
        Me.lblRok.Location = New System.Drawing.Point(458, 9)
        Me.lblRok.Name = "lblRok"
        Me.lblRok.Size = New System.Drawing.Size(30, 13)
        Me.lblRok.TabIndex = 2
        Me.lblRok.Text = "Rok:"
        '
        'cmbMesic
        '
        Me.cmbMesic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMesic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMesic.FormattingEnabled = True
        Me.cmbMesic.Items.AddRange(New Object() {"leden", "únor", "březen", "duben", "květen", "červen", "červenec", "srpen", "září", "říjen", "listopad", "prosinec"})
        Me.cmbMesic.Location = New System.Drawing.Point(324, 5)
        Me.cmbMesic.Name = "cmbMesic"
        Me.cmbMesic.Size = New System.Drawing.Size(118, 21)
        Me.cmbMesic.TabIndex = 1
        '
        'lblMesic
        '
        Me.lblMesic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMesic.AutoSize = True
        Me.lblMesic.Location = New System.Drawing.Point(281, 10)
        Me.lblMesic.Name = "lblMesic"
        Me.lblMesic.Size = New System.Drawing.Size(40, 13)
        Me.lblMesic.TabIndex = 0
        Me.lblMesic.Text = "Měsíc:"
        '
        'panReportMesic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lnk1MesicAktualni)
        Me.Controls.Add(Me.lnk1MesicPredchozi)
        Me.Controls.Add(Me.upDownRok)
        Me.Controls.Add(Me.lblRok)
        Me.Controls.Add(Me.cmbMesic)
        Me.Controls.Add(Me.lblMesic)
        Me.Name = "panReportMesic"
        Me.Size = New System.Drawing.Size(658, 33)
        CType(Me.upDownRok, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lnk1MesicAktualni As System.Windows.Forms.LinkLabel
    Friend WithEvents lnk1MesicPredchozi As System.Windows.Forms.LinkLabel
    Private WithEvents upDownRok As System.Windows.Forms.NumericUpDown
    Private WithEvents lblRok As System.Windows.Forms.Label
    Private WithEvents cmbMesic As System.Windows.Forms.ComboBox
    Private WithEvents lblMesic As System.Windows.Forms.Label

End Class
