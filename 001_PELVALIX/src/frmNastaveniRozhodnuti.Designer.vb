<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNastaveniRozhodnuti
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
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
    Public WithEvents cmdMakra As System.Windows.Forms.Button
    Public WithEvents cmdOk As System.Windows.Forms.Button
    Public WithEvents picBottom As Panel
    Public WithEvents dbgData As DataGridView
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.picBottom = New System.Windows.Forms.Panel()
        Me.cmdMakra = New System.Windows.Forms.Button()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.dbgData = New System.Windows.Forms.DataGridView()
        Me.bsRsablona = New System.Windows.Forms.BindingSource(Me.components)
        Me.picBottom.SuspendLayout()
        CType(Me.dbgData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsRsablona, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picBottom
        '
        Me.picBottom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picBottom.BackColor = System.Drawing.SystemColors.Control
        Me.picBottom.Controls.Add(Me.cmdMakra)
        Me.picBottom.Controls.Add(Me.cmdOk)
        Me.picBottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.picBottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picBottom.Location = New System.Drawing.Point(0, 224)
        Me.picBottom.Name = "picBottom"
        Me.picBottom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picBottom.Size = New System.Drawing.Size(539, 46)
        Me.picBottom.TabIndex = 1
        Me.picBottom.TabStop = True
        '
        'cmdMakra
        '
        Me.cmdMakra.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMakra.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMakra.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMakra.Location = New System.Drawing.Point(9, 12)
        Me.cmdMakra.Name = "cmdMakra"
        Me.cmdMakra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMakra.Size = New System.Drawing.Size(90, 28)
        Me.cmdMakra.TabIndex = 0
        Me.cmdMakra.Text = "Makra..."
        Me.cmdMakra.UseVisualStyleBackColor = True
        '
        'cmdOk
        '
        Me.cmdOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Image = My.Resources.ok16x16
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOk.Location = New System.Drawing.Point(440, 12)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(90, 28)
        Me.cmdOk.TabIndex = 1
        Me.cmdOk.Text = "&Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'dbgData
        '
        Me.dbgData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dbgData.Location = New System.Drawing.Point(0, 0)
        Me.dbgData.Name = "dbgData"
        Me.dbgData.Size = New System.Drawing.Size(542, 218)
        Me.dbgData.TabIndex = 0
        '
        'frmNastaveniRozhodnuti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(542, 270)
        Me.Controls.Add(Me.picBottom)
        Me.Controls.Add(Me.dbgData)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Icon = My.Resources.moznosti_ikona
        Me.Location = New System.Drawing.Point(107, 135)
        Me.Name = "frmNastaveniRozhodnuti"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nastavení smlouvy"
        Me.picBottom.ResumeLayout(False)
        CType(Me.dbgData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsRsablona, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bsRsablona As System.Windows.Forms.BindingSource
End Class
