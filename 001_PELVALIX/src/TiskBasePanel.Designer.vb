<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TiskBasePanel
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
        Me.btnSipkaVpravo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSipkaVlevo = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'btnSipkaVpravo
        '
        Me.btnSipkaVpravo.Appearance.Options.UseTextOptions = True
        Me.btnSipkaVpravo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnSipkaVpravo.Image = Global.PELVALIX.My.Resources.Resources.right16x16
        Me.btnSipkaVpravo.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnSipkaVpravo.Location = New System.Drawing.Point(72, 3)
        Me.btnSipkaVpravo.Name = "btnSipkaVpravo"
        Me.btnSipkaVpravo.Size = New System.Drawing.Size(60, 28)
        Me.btnSipkaVpravo.TabIndex = 1
        Me.btnSipkaVpravo.ToolTip = "Zobrazit sestavu pro následující den" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CTRL+klik - sestava v novém okně"
        '
        'btnSipkaVlevo
        '
        Me.btnSipkaVlevo.Appearance.Options.UseTextOptions = True
        Me.btnSipkaVlevo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnSipkaVlevo.Image = Global.PELVALIX.My.Resources.Resources.left16x16
        Me.btnSipkaVlevo.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnSipkaVlevo.Location = New System.Drawing.Point(3, 3)
        Me.btnSipkaVlevo.Name = "btnSipkaVlevo"
        Me.btnSipkaVlevo.Size = New System.Drawing.Size(60, 28)
        Me.btnSipkaVlevo.TabIndex = 0
        Me.btnSipkaVlevo.ToolTip = "Zobrazit sestavu pro předchozí den" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CTRL+klik - sestava v novém okně"
        '
        'TiskBasePanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnSipkaVpravo)
        Me.Controls.Add(Me.btnSipkaVlevo)
        Me.Name = "TiskBasePanel"
        Me.Size = New System.Drawing.Size(150, 47)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSipkaVpravo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSipkaVlevo As DevExpress.XtraEditors.SimpleButton

End Class
