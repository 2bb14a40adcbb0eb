<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTSQLRunner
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTSQLRunner))
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.lblSqlStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblPingServer = New System.Windows.Forms.ToolStripStatusLabel()
        Me.prgPing = New System.Windows.Forms.ToolStripProgressBar()
        Me.lblPing = New System.Windows.Forms.ToolStripStatusLabel()
        Me.conSkripty = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnConnect = New System.Windows.Forms.ToolStripButton()
        Me.btnExecute = New System.Windows.Forms.ToolStripButton()
        Me.btnCancel = New System.Windows.Forms.ToolStripButton()
        Me.btnSkripty = New System.Windows.Forms.ToolStripButton()
        Me.SplitContainer = New System.Windows.Forms.SplitContainer()
        Me.rtbSkript = New PELVALIX.clsSyntaxRichTextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabMessages = New System.Windows.Forms.TabPage()
        Me.rtbKonzole = New System.Windows.Forms.RichTextBox()
        Me.conTabulka = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ExportovatDoExceluToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportovatDoOpenOfficeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportovatDoHTMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer.Panel1.SuspendLayout()
        Me.SplitContainer.Panel2.SuspendLayout()
        Me.SplitContainer.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabMessages.SuspendLayout()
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
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblSqlStatus, Me.lblPingServer, Me.prgPing, Me.lblPing})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 556)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip.Size = New System.Drawing.Size(1038, 24)
        Me.StatusStrip.TabIndex = 2
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'lblSqlStatus
        '
        Me.lblSqlStatus.Name = "lblSqlStatus"
        Me.lblSqlStatus.Size = New System.Drawing.Size(64, 19)
        Me.lblSqlStatus.Text = "(sql status)"
        '
        'lblPingServer
        '
        Me.lblPingServer.Name = "lblPingServer"
        Me.lblPingServer.Size = New System.Drawing.Size(84, 19)
        Me.lblPingServer.Text = "Ping na server:"
        '
        'prgPing
        '
        Me.prgPing.Maximum = 400
        Me.prgPing.Name = "prgPing"
        Me.prgPing.Size = New System.Drawing.Size(117, 18)
        Me.prgPing.ToolTipText = "Ping"
        '
        'lblPing
        '
        Me.lblPing.Name = "lblPing"
        Me.lblPing.Size = New System.Drawing.Size(39, 19)
        Me.lblPing.Text = "(ping)"
        '
        'conSkripty
        '
        Me.conSkripty.Name = "conSkripty"
        Me.conSkripty.Size = New System.Drawing.Size(61, 4)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnConnect, Me.btnExecute, Me.btnCancel, Me.btnSkripty})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1038, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnConnect
        '
        Me.btnConnect.Image = Global.PELVALIX.My.Resources.Resources.database_add16x16
        Me.btnConnect.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(72, 22)
        Me.btnConnect.Text = "Connect"
        '
        'btnExecute
        '
        Me.btnExecute.Image = Global.PELVALIX.My.Resources.Resources.play16x16
        Me.btnExecute.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExecute.Name = "btnExecute"
        Me.btnExecute.Size = New System.Drawing.Size(68, 22)
        Me.btnExecute.Text = "Execute"
        Me.btnExecute.ToolTipText = "Execute (F5)"
        '
        'btnCancel
        '
        Me.btnCancel.Enabled = False
        Me.btnCancel.Image = Global.PELVALIX.My.Resources.Resources.cancel16x16
        Me.btnCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(63, 22)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.ToolTipText = "Cancel Executing Query"
        '
        'btnSkripty
        '
        Me.btnSkripty.Image = Global.PELVALIX.My.Resources.Resources.skript16x16
        Me.btnSkripty.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSkripty.Name = "btnSkripty"
        Me.btnSkripty.Size = New System.Drawing.Size(63, 22)
        Me.btnSkripty.Text = "Skripty"
        '
        'SplitContainer
        '
        Me.SplitContainer.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer.Name = "SplitContainer"
        Me.SplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer.Panel1
        '
        Me.SplitContainer.Panel1.Controls.Add(Me.rtbSkript)
        '
        'SplitContainer.Panel2
        '
        Me.SplitContainer.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer.Size = New System.Drawing.Size(1038, 531)
        Me.SplitContainer.SplitterDistance = 218
        Me.SplitContainer.SplitterWidth = 5
        Me.SplitContainer.TabIndex = 1
        '
        'rtbSkript
        '
        Me.rtbSkript.AcceptsTab = True
        Me.rtbSkript.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbSkript.CaseSensitive = False
        Me.rtbSkript.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbSkript.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rtbSkript.Location = New System.Drawing.Point(0, 0)
        Me.rtbSkript.Name = "rtbSkript"
        Me.rtbSkript.Size = New System.Drawing.Size(1038, 218)
        Me.rtbSkript.TabIndex = 0
        Me.rtbSkript.Text = "SELECT TOP 1000 * FROM LOG_ZAZNAM" & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT TOP 1000 * FROM KLIENT"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabMessages)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.ImageList = Me.ImageList
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1038, 308)
        Me.TabControl1.TabIndex = 0
        '
        'tabMessages
        '
        Me.tabMessages.Controls.Add(Me.rtbKonzole)
        Me.tabMessages.ImageIndex = 0
        Me.tabMessages.Location = New System.Drawing.Point(4, 24)
        Me.tabMessages.Name = "tabMessages"
        Me.tabMessages.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMessages.Size = New System.Drawing.Size(1030, 280)
        Me.tabMessages.TabIndex = 0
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
        Me.rtbKonzole.Size = New System.Drawing.Size(1024, 274)
        Me.rtbKonzole.TabIndex = 0
        Me.rtbKonzole.Text = ""
        '
        'conTabulka
        '
        Me.conTabulka.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportovatDoExceluToolStripMenuItem, Me.ExportovatDoOpenOfficeToolStripMenuItem, Me.ExportovatDoHTMLToolStripMenuItem})
        Me.conTabulka.Name = "conTabulka"
        Me.conTabulka.Size = New System.Drawing.Size(213, 70)
        '
        'ExportovatDoExceluToolStripMenuItem
        '
        Me.ExportovatDoExceluToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.excel16x16
        Me.ExportovatDoExceluToolStripMenuItem.Name = "ExportovatDoExceluToolStripMenuItem"
        Me.ExportovatDoExceluToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ExportovatDoExceluToolStripMenuItem.Text = "Exportovat do Excelu"
        '
        'ExportovatDoOpenOfficeToolStripMenuItem
        '
        Me.ExportovatDoOpenOfficeToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.oo_calc
        Me.ExportovatDoOpenOfficeToolStripMenuItem.Name = "ExportovatDoOpenOfficeToolStripMenuItem"
        Me.ExportovatDoOpenOfficeToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ExportovatDoOpenOfficeToolStripMenuItem.Text = "Exportovat do LibreOffice"
        '
        'ExportovatDoHTMLToolStripMenuItem
        '
        Me.ExportovatDoHTMLToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.html16x16
        Me.ExportovatDoHTMLToolStripMenuItem.Name = "ExportovatDoHTMLToolStripMenuItem"
        Me.ExportovatDoHTMLToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ExportovatDoHTMLToolStripMenuItem.Text = "Exportovat do HTML"
        '
        'frmTSQLRunner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1038, 580)
        Me.Controls.Add(Me.SplitContainer)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Icon = Global.PELVALIX.My.Resources.Resources.hlavni_ikona_aplikace
        Me.KeyPreview = True
        Me.Name = "frmTSQLRunner"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "T-SQL"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer.Panel1.ResumeLayout(False)
        Me.SplitContainer.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.tabMessages.ResumeLayout(False)
        Me.conTabulka.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents lblSqlStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblPingServer As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents prgPing As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents lblPing As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents conSkripty As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnConnect As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnExecute As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSkripty As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents rtbSkript As clsSyntaxRichTextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabMessages As System.Windows.Forms.TabPage
    Friend WithEvents rtbKonzole As System.Windows.Forms.RichTextBox
    Friend WithEvents conTabulka As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ExportovatDoExceluToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportovatDoOpenOfficeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportovatDoHTMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
