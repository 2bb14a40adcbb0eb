<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProxy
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProxy))
        Me.lblProxyServer = New System.Windows.Forms.Label
        Me.txtProxy = New System.Windows.Forms.TextBox
        Me.lblNevimKteraBije = New System.Windows.Forms.Label
        Me.btnOk = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblProxyServer
        '
        Me.lblProxyServer.AutoSize = True
        Me.lblProxyServer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblProxyServer.Location = New System.Drawing.Point(12, 15)
        Me.lblProxyServer.Name = "lblProxyServer"
        Me.lblProxyServer.Size = New System.Drawing.Size(73, 13)
        Me.lblProxyServer.TabIndex = 0
        Me.lblProxyServer.Text = "Proxy server:"
        '
        'txtProxy
        '
        Me.txtProxy.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "proxy", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtProxy.Location = New System.Drawing.Point(91, 12)
        Me.txtProxy.Name = "txtProxy"
        Me.txtProxy.Size = New System.Drawing.Size(181, 21)
        Me.txtProxy.TabIndex = 1
        Me.txtProxy.Text = My.MySettings.Default.proxy
        '
        'lblNevimKteraBije
        '
        Me.lblNevimKteraBije.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNevimKteraBije.Location = New System.Drawing.Point(12, 50)
        Me.lblNevimKteraBije.Name = "lblNevimKteraBije"
        Me.lblNevimKteraBije.Size = New System.Drawing.Size(260, 72)
        Me.lblNevimKteraBije.TabIndex = 2
        Me.lblNevimKteraBije.Text = "Tip: Jestliže nevíte, o co jde, nechte prosím pole prázdné. 99% zákazníků žádný p" & _
            "roxy server nemá."
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(12, 100)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(260, 37)
        Me.btnOk.TabIndex = 3
        Me.btnOk.Text = "&Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'frmProxy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 155)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lblNevimKteraBije)
        Me.Controls.Add(Me.lblProxyServer)
        Me.Controls.Add(Me.txtProxy)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProxy"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Proxy server"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblProxyServer As System.Windows.Forms.Label
    Friend WithEvents txtProxy As System.Windows.Forms.TextBox
    Friend WithEvents lblNevimKteraBije As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
End Class
