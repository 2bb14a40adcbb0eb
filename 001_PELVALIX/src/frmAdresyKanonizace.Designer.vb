<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdresyKanonizace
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
        Me.rtbKonzole = New System.Windows.Forms.RichTextBox()
        Me.btnKlient = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'rtbKonzole
        '
        Me.rtbKonzole.Location = New System.Drawing.Point(12, 12)
        Me.rtbKonzole.Name = "rtbKonzole"
        Me.rtbKonzole.ReadOnly = True
        Me.rtbKonzole.Size = New System.Drawing.Size(321, 390)
        Me.rtbKonzole.TabIndex = 1
        Me.rtbKonzole.Text = ""
        '
        'btnKlient
        '
        Me.btnKlient.Location = New System.Drawing.Point(339, 10)
        Me.btnKlient.Name = "btnKlient"
        Me.btnKlient.Size = New System.Drawing.Size(75, 23)
        Me.btnKlient.TabIndex = 0
        Me.btnKlient.Text = "Kanonizovat KLIENTy"
        Me.btnKlient.UseVisualStyleBackColor = True
        '
        'frmAdresyKanonizace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(426, 414)
        Me.Controls.Add(Me.btnKlient)
        Me.Controls.Add(Me.rtbKonzole)
        Me.Name = "frmAdresyKanonizace"
        Me.Text = "frmAdresyKanonizace"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rtbKonzole As RichTextBox
    Friend WithEvents btnKlient As Button
End Class
