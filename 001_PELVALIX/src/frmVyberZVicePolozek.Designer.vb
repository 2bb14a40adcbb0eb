<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVyberZVicePolozek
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
        Me.chkbList = New System.Windows.Forms.CheckedListBox()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.lnkVse = New System.Windows.Forms.LinkLabel()
        Me.lnkNic = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'chkbList
        '
        Me.chkbList.CheckOnClick = True
        Me.chkbList.FormattingEnabled = True
        Me.chkbList.Location = New System.Drawing.Point(15, 70)
        Me.chkbList.Name = "chkbList"
        Me.chkbList.Size = New System.Drawing.Size(710, 364)
        Me.chkbList.TabIndex = 1
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(619, 475)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(106, 32)
        Me.btnOk.TabIndex = 3
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'lnkVse
        '
        Me.lnkVse.AutoSize = True
        Me.lnkVse.Location = New System.Drawing.Point(12, 458)
        Me.lnkVse.Name = "lnkVse"
        Me.lnkVse.Size = New System.Drawing.Size(84, 15)
        Me.lnkVse.TabIndex = 2
        Me.lnkVse.TabStop = True
        Me.lnkVse.Text = "Zaškrtnout vše"
        '
        'lnkNic
        '
        Me.lnkNic.AutoSize = True
        Me.lnkNic.Location = New System.Drawing.Point(12, 493)
        Me.lnkNic.Name = "lnkNic"
        Me.lnkNic.Size = New System.Drawing.Size(96, 15)
        Me.lnkNic.TabIndex = 4
        Me.lnkNic.TabStop = True
        Me.lnkNic.Text = "Nezaškrtnout nic"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(15, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(710, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Vyberte prosím jeden nebo více úkonů, které budou do této statistiky zahrnuty. "
        '
        'frmVyberZVicePolozek
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(740, 522)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lnkNic)
        Me.Controls.Add(Me.lnkVse)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.chkbList)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmVyberZVicePolozek"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vyberte z položek"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkbList As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents lnkVse As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkNic As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
