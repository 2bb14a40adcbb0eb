<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAbout
    Inherits System.Windows.Forms.Form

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
        Me.lblNazev = New System.Windows.Forms.Label()
        Me.lblVerze = New System.Windows.Forms.Label()
        Me.lblCopyright = New System.Windows.Forms.Label()
        Me.lblSpolecnost = New System.Windows.Forms.Label()
        Me.txtPopis = New System.Windows.Forms.TextBox()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblNazev
        '
        Me.lblNazev.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblNazev.AutoSize = True
        Me.lblNazev.Location = New System.Drawing.Point(12, 12)
        Me.lblNazev.Name = "lblNazev"
        Me.lblNazev.TabIndex = 0
        '
        'lblVerze
        '
        Me.lblVerze.AutoSize = True
        Me.lblVerze.Location = New System.Drawing.Point(12, 42)
        Me.lblVerze.Name = "lblVerze"
        Me.lblVerze.TabIndex = 1
        '
        'lblCopyright
        '
        Me.lblCopyright.AutoSize = True
        Me.lblCopyright.Location = New System.Drawing.Point(12, 64)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.TabIndex = 2
        '
        'lblSpolecnost
        '
        Me.lblSpolecnost.AutoSize = True
        Me.lblSpolecnost.Location = New System.Drawing.Point(12, 86)
        Me.lblSpolecnost.Name = "lblSpolecnost"
        Me.lblSpolecnost.TabIndex = 3
        '
        'txtPopis
        '
        Me.txtPopis.Location = New System.Drawing.Point(12, 112)
        Me.txtPopis.Multiline = True
        Me.txtPopis.Name = "txtPopis"
        Me.txtPopis.ReadOnly = True
        Me.txtPopis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPopis.Size = New System.Drawing.Size(360, 100)
        Me.txtPopis.TabIndex = 4
        Me.txtPopis.TabStop = False
        '
        'btnOk
        '
        Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOk.Location = New System.Drawing.Point(297, 222)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 27)
        Me.btnOk.TabIndex = 5
        Me.btnOk.Text = "OK"
        '
        'frmAbout
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOk
        Me.ClientSize = New System.Drawing.Size(384, 261)
        Me.Controls.Add(Me.lblNazev)
        Me.Controls.Add(Me.lblVerze)
        Me.Controls.Add(Me.lblCopyright)
        Me.Controls.Add(Me.lblSpolecnost)
        Me.Controls.Add(Me.txtPopis)
        Me.Controls.Add(Me.btnOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAbout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "O systému"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblNazev As System.Windows.Forms.Label
    Friend WithEvents lblVerze As System.Windows.Forms.Label
    Friend WithEvents lblCopyright As System.Windows.Forms.Label
    Friend WithEvents lblSpolecnost As System.Windows.Forms.Label
    Friend WithEvents txtPopis As System.Windows.Forms.TextBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
End Class
