<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOdstranitKlienta
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.optSmazat = New System.Windows.Forms.RadioButton()
        Me.optUkoncit = New System.Windows.Forms.RadioButton()
        Me.cmdZrusit = New System.Windows.Forms.Button()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.lblPopis = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optSmazat)
        Me.GroupBox1.Controls.Add(Me.optUkoncit)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(325, 110)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Odstranění"
        '
        'optSmazat
        '
        Me.optSmazat.Location = New System.Drawing.Point(20, 77)
        Me.optSmazat.Name = "optSmazat"
        Me.optSmazat.Size = New System.Drawing.Size(227, 17)
        Me.optSmazat.TabIndex = 1
        Me.optSmazat.TabStop = True
        Me.optSmazat.Text = "Úplně vymazat z databáze"
        Me.optSmazat.UseVisualStyleBackColor = True
        '
        'optUkoncit
        '
        Me.optUkoncit.AutoSize = True
        Me.optUkoncit.Location = New System.Drawing.Point(20, 32)
        Me.optUkoncit.Name = "optUkoncit"
        Me.optUkoncit.Size = New System.Drawing.Size(237, 19)
        Me.optUkoncit.TabIndex = 0
        Me.optUkoncit.TabStop = True
        Me.optUkoncit.Text = "Ukončit poskytování péče (doporučeno)"
        Me.optUkoncit.UseVisualStyleBackColor = True
        '
        'cmdZrusit
        '
        Me.cmdZrusit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdZrusit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdZrusit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdZrusit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdZrusit.Location = New System.Drawing.Point(247, 226)
        Me.cmdZrusit.Name = "cmdZrusit"
        Me.cmdZrusit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdZrusit.Size = New System.Drawing.Size(90, 28)
        Me.cmdZrusit.TabIndex = 3
        Me.cmdZrusit.Text = "Zrušit"
        Me.cmdZrusit.UseVisualStyleBackColor = True
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOk.Location = New System.Drawing.Point(150, 226)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(90, 28)
        Me.cmdOk.TabIndex = 2
        Me.cmdOk.Text = "Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'lblPopis
        '
        Me.lblPopis.Location = New System.Drawing.Point(12, 125)
        Me.lblPopis.Name = "lblPopis"
        Me.lblPopis.Size = New System.Drawing.Size(325, 98)
        Me.lblPopis.TabIndex = 1
        Me.lblPopis.Text = "."
        '
        'frmOdstranitKlienta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(349, 264)
        Me.Controls.Add(Me.lblPopis)
        Me.Controls.Add(Me.cmdZrusit)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Icon = Global.PELVALIX.My.Resources.Resources.delete_ikona
        Me.Name = "frmOdstranitKlienta"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Odstranění klienta"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents optSmazat As System.Windows.Forms.RadioButton
    Friend WithEvents optUkoncit As System.Windows.Forms.RadioButton
    Public WithEvents cmdZrusit As System.Windows.Forms.Button
    Public WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents lblPopis As System.Windows.Forms.Label
End Class
