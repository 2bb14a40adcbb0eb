<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnConnect = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmbDatabaze = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnExecute = New System.Windows.Forms.ToolStripButton()
        Me.btnCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnSkripty = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.lblSqlStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblPingServer = New System.Windows.Forms.ToolStripStatusLabel()
        Me.prgPing = New System.Windows.Forms.ToolStripProgressBar()
        Me.lblPing = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblVerze = New System.Windows.Forms.ToolStripStatusLabel()
        Me.conSkripty = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabMessages = New System.Windows.Forms.TabPage()
        Me.rtbKonzole = New System.Windows.Forms.RichTextBox()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.rtbSkript = New System.Windows.Forms.RichTextBox()
        Me.conTabulka = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabMessages.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        Me.conTabulka.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "message16x16.png")
        Me.ImageList.Images.SetKeyName(1, "table16x16.png")
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnConnect, Me.ToolStripSeparator1, Me.cmbDatabaze, Me.ToolStripSeparator2, Me.btnExecute, Me.btnCancel, Me.ToolStripSeparator3, Me.btnSkripty})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(786, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnConnect
        '
        Me.btnConnect.Image = My.Resources.Resources.database_add16x16
        Me.btnConnect.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(72, 22)
        Me.btnConnect.Text = "Connect"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'cmbDatabaze
        '
        Me.cmbDatabaze.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDatabaze.Name = "cmbDatabaze"
        Me.cmbDatabaze.Size = New System.Drawing.Size(121, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'btnExecute
        '
        Me.btnExecute.Image = My.Resources.Resources.play16x16
        Me.btnExecute.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExecute.Name = "btnExecute"
        Me.btnExecute.Size = New System.Drawing.Size(67, 22)
        Me.btnExecute.Text = "Execute"
        Me.btnExecute.ToolTipText = "Execute (F5)"
        '
        'btnCancel
        '
        Me.btnCancel.Enabled = False
        Me.btnCancel.Image = My.Resources.Resources.cancel
        Me.btnCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(63, 22)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.ToolTipText = "Cancel Executing Query"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'btnSkripty
        '
        Me.btnSkripty.Image = My.Resources.Resources.skript16x16
        Me.btnSkripty.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSkripty.Name = "btnSkripty"
        Me.btnSkripty.Size = New System.Drawing.Size(63, 22)
        Me.btnSkripty.Text = "Skripty"
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblSqlStatus, Me.lblPingServer, Me.prgPing, Me.lblPing, Me.lblVerze})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 395)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(786, 22)
        Me.StatusStrip.TabIndex = 1
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'lblSqlStatus
        '
        Me.lblSqlStatus.Name = "lblSqlStatus"
        Me.lblSqlStatus.Size = New System.Drawing.Size(64, 17)
        Me.lblSqlStatus.Text = "(sql status)"
        '
        'lblPingServer
        '
        Me.lblPingServer.Name = "lblPingServer"
        Me.lblPingServer.Size = New System.Drawing.Size(84, 17)
        Me.lblPingServer.Text = "Ping na server:"
        '
        'prgPing
        '
        Me.prgPing.Maximum = 400
        Me.prgPing.Name = "prgPing"
        Me.prgPing.Size = New System.Drawing.Size(100, 16)
        Me.prgPing.ToolTipText = "Ping"
        '
        'lblPing
        '
        Me.lblPing.Name = "lblPing"
        Me.lblPing.Size = New System.Drawing.Size(39, 17)
        Me.lblPing.Text = "(ping)"
        '
        'lblVerze
        '
        Me.lblVerze.Name = "lblVerze"
        Me.lblVerze.Size = New System.Drawing.Size(37, 17)
        Me.lblVerze.Text = "Verze:"
        '
        'conSkripty
        '
        Me.conSkripty.Name = "conSkripty"
        Me.conSkripty.Size = New System.Drawing.Size(61, 4)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabMessages)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.ImageList = Me.ImageList
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(786, 208)
        Me.TabControl1.TabIndex = 0
        '
        'tabMessages
        '
        Me.tabMessages.Controls.Add(Me.rtbKonzole)
        Me.tabMessages.ImageIndex = 0
        Me.tabMessages.Location = New System.Drawing.Point(4, 23)
        Me.tabMessages.Name = "tabMessages"
        Me.tabMessages.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMessages.Size = New System.Drawing.Size(778, 181)
        Me.tabMessages.TabIndex = 1
        Me.tabMessages.Text = "Messages"
        Me.tabMessages.ToolTipText = "Databázová konzole"
        Me.tabMessages.UseVisualStyleBackColor = True
        '
        'rtbKonzole
        '
        Me.rtbKonzole.BackColor = System.Drawing.Color.White
        Me.rtbKonzole.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbKonzole.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbKonzole.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rtbKonzole.Location = New System.Drawing.Point(3, 3)
        Me.rtbKonzole.Name = "rtbKonzole"
        Me.rtbKonzole.ReadOnly = True
        Me.rtbKonzole.Size = New System.Drawing.Size(772, 175)
        Me.rtbKonzole.TabIndex = 0
        Me.rtbKonzole.Text = ""
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.rtbSkript)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(786, 370)
        Me.SplitContainerControl1.SplitterPosition = 157
        Me.SplitContainerControl1.TabIndex = 19
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'rtbSkript
        '
        Me.rtbSkript.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbSkript.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbSkript.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rtbSkript.Location = New System.Drawing.Point(0, 0)
        Me.rtbSkript.Name = "rtbSkript"
        Me.rtbSkript.Size = New System.Drawing.Size(786, 157)
        Me.rtbSkript.TabIndex = 0
        Me.rtbSkript.Text = ""
        '
        'conTabulka
        '
        Me.conTabulka.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExcelToolStripMenuItem})
        Me.conTabulka.Name = "conTabulka"
        Me.conTabulka.Size = New System.Drawing.Size(153, 48)
        '
        'ExcelToolStripMenuItem
        '
        Me.ExcelToolStripMenuItem.Name = "ExcelToolStripMenuItem"
        Me.ExcelToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExcelToolStripMenuItem.Text = "Do Excelu"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(786, 417)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TSQL Runner"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.tabMessages.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        Me.conTabulka.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnConnect As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnExecute As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSkripty As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents lblSqlStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblPingServer As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents prgPing As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents lblPing As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents conSkripty As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabMessages As System.Windows.Forms.TabPage
    Friend WithEvents rtbKonzole As System.Windows.Forms.RichTextBox
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmbDatabaze As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents rtbSkript As System.Windows.Forms.RichTextBox
    Friend WithEvents lblVerze As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents conTabulka As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
