<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSmlouvaKonec
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        IsInitializing = True
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        IsInitializing = False
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents cmdNapoveda As System.Windows.Forms.Button
    Public WithEvents cmdZrušit As System.Windows.Forms.Button
    Public WithEvents cmdOk As System.Windows.Forms.Button
    Public WithEvents bsSmlouva As System.Windows.Forms.BindingSource
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdNapoveda = New System.Windows.Forms.Button()
        Me.cmdZrušit = New System.Windows.Forms.Button()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.lblPeci = New System.Windows.Forms.Label()
        Me.lblPrajm = New System.Windows.Forms.Label()
        Me.bsSmlouva = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtUkonyOd = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cmbUkonceni = New PELVALIX.NullableCombo()
        CType(Me.bsSmlouva, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdNapoveda
        '
        Me.cmdNapoveda.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNapoveda.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNapoveda.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNapoveda.Location = New System.Drawing.Point(400, 93)
        Me.cmdNapoveda.Name = "cmdNapoveda"
        Me.cmdNapoveda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNapoveda.Size = New System.Drawing.Size(90, 28)
        Me.cmdNapoveda.TabIndex = 8
        Me.cmdNapoveda.Text = "Nápověda"
        Me.cmdNapoveda.UseVisualStyleBackColor = True
        '
        'cmdZrušit
        '
        Me.cmdZrušit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdZrušit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdZrušit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdZrušit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdZrušit.Location = New System.Drawing.Point(304, 93)
        Me.cmdZrušit.Name = "cmdZrušit"
        Me.cmdZrušit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdZrušit.Size = New System.Drawing.Size(90, 28)
        Me.cmdZrušit.TabIndex = 7
        Me.cmdZrušit.Text = "Zrušit"
        Me.cmdZrušit.UseVisualStyleBackColor = True
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Image = My.Resources.Resources.ok16x16
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOk.Location = New System.Drawing.Point(208, 93)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(90, 28)
        Me.cmdOk.TabIndex = 6
        Me.cmdOk.Text = "Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'lblPeci
        '
        Me.lblPeci.AutoSize = True
        Me.lblPeci.BackColor = System.Drawing.SystemColors.Control
        Me.lblPeci.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPeci.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPeci.Location = New System.Drawing.Point(17, 64)
        Me.lblPeci.Name = "lblPeci"
        Me.lblPeci.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPeci.Size = New System.Drawing.Size(61, 15)
        Me.lblPeci.TabIndex = 4
        Me.lblPeci.Text = "Z důvodu:"
        '
        'lblPrajm
        '
        Me.lblPrajm.BackColor = System.Drawing.SystemColors.Control
        Me.lblPrajm.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPrajm.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPrajm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPrajm.Location = New System.Drawing.Point(14, 9)
        Me.lblPrajm.Name = "lblPrajm"
        Me.lblPrajm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrajm.Size = New System.Drawing.Size(466, 22)
        Me.lblPrajm.TabIndex = 0
        Me.lblPrajm.Text = "KLIENT"
        '
        'bsSmlouva
        '
        Me.bsSmlouva.DataSource = GetType(PELVALIX.ROZHODNUTI)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(17, 37)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(44, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Ke dni:"
        '
        'txtUkonyOd
        '
        Me.txtUkonyOd.AcceptsReturn = True
        Me.txtUkonyOd.BackColor = System.Drawing.SystemColors.Window
        Me.txtUkonyOd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUkonyOd.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSmlouva, "DZAHAJENI", True))
        Me.txtUkonyOd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkonyOd.Location = New System.Drawing.Point(105, 34)
        Me.txtUkonyOd.Name = "txtUkonyOd"
        Me.txtUkonyOd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUkonyOd.Size = New System.Drawing.Size(89, 23)
        Me.txtUkonyOd.TabIndex = 2
        Me.txtUkonyOd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(200, 37)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(225, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Ke kterému dni se poskytování péče ukončuje"
        '
        'cmbUkonceni
        '
        Me.cmbUkonceni.BackColor = System.Drawing.SystemColors.Window
        Me.cmbUkonceni.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbUkonceni.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUkonceni.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbUkonceni.Location = New System.Drawing.Point(105, 61)
        Me.cmbUkonceni.Name = "cmbUkonceni"
        Me.cmbUkonceni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbUkonceni.Size = New System.Drawing.Size(385, 23)
        Me.cmbUkonceni.TabIndex = 5
        '
        'frmSmlouvaKonec
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.cmdZrušit
        Me.ClientSize = New System.Drawing.Size(514, 133)
        Me.Controls.Add(Me.cmbUkonceni)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtUkonyOd)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblPeci)
        Me.Controls.Add(Me.lblPrajm)
        Me.Controls.Add(Me.cmdNapoveda)
        Me.Controls.Add(Me.cmdZrušit)
        Me.Controls.Add(Me.cmdOk)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = My.Resources.Resources.smlouva_ikona
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(155, 131)
        Me.MaximizeBox = False
        Me.Name = "frmSmlouvaKonec"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ukončení smluvního vztahu"
        CType(Me.bsSmlouva, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents lblPeci As System.Windows.Forms.Label
    Public WithEvents lblPrajm As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents txtUkonyOd As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents cmbUkonceni As NullableCombo
#End Region
End Class
