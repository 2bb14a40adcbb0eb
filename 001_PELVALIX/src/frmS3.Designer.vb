<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmS3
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
        Me.tabData = New System.Windows.Forms.TabControl()
        Me.tabUdaje = New System.Windows.Forms.TabPage()
        Me.btnTestPripojeni = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.rtbKonzole = New System.Windows.Forms.RichTextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.bsS3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPracovnik = New System.Windows.Forms.TextBox()
        Me.lblOdbornost = New System.Windows.Forms.Label()
        Me.OkCancelHelpPanel1 = New PELVALIX.OKCancelHelpPanel()
        Me.lblTarget = New System.Windows.Forms.Label()
        Me.btnTarget = New DevExpress.XtraEditors.CheckButton()
        Me.tabData.SuspendLayout()
        Me.tabUdaje.SuspendLayout()
        CType(Me.bsS3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabData
        '
        Me.tabData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabData.Controls.Add(Me.tabUdaje)
        Me.tabData.Location = New System.Drawing.Point(12, 12)
        Me.tabData.Name = "tabData"
        Me.tabData.SelectedIndex = 0
        Me.tabData.Size = New System.Drawing.Size(1038, 382)
        Me.tabData.TabIndex = 0
        '
        'tabUdaje
        '
        Me.tabUdaje.Controls.Add(Me.lblTarget)
        Me.tabUdaje.Controls.Add(Me.btnTarget)
        Me.tabUdaje.Controls.Add(Me.btnTestPripojeni)
        Me.tabUdaje.Controls.Add(Me.SimpleButton2)
        Me.tabUdaje.Controls.Add(Me.SimpleButton1)
        Me.tabUdaje.Controls.Add(Me.rtbKonzole)
        Me.tabUdaje.Controls.Add(Me.TextBox3)
        Me.tabUdaje.Controls.Add(Me.Label3)
        Me.tabUdaje.Controls.Add(Me.TextBox2)
        Me.tabUdaje.Controls.Add(Me.Label2)
        Me.tabUdaje.Controls.Add(Me.TextBox1)
        Me.tabUdaje.Controls.Add(Me.Label1)
        Me.tabUdaje.Controls.Add(Me.txtPracovnik)
        Me.tabUdaje.Controls.Add(Me.lblOdbornost)
        Me.tabUdaje.Location = New System.Drawing.Point(4, 22)
        Me.tabUdaje.Name = "tabUdaje"
        Me.tabUdaje.Padding = New System.Windows.Forms.Padding(3)
        Me.tabUdaje.Size = New System.Drawing.Size(1030, 356)
        Me.tabUdaje.TabIndex = 0
        Me.tabUdaje.Text = "Základní údaje"
        Me.tabUdaje.UseVisualStyleBackColor = True
        '
        'btnTestPripojeni
        '
        Me.btnTestPripojeni.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.btnTestPripojeni.Appearance.Options.UseFont = True
        Me.btnTestPripojeni.Appearance.Options.UseTextOptions = True
        Me.btnTestPripojeni.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnTestPripojeni.Image = Global.PELVALIX.My.Resources.Resources.allowed16x16
        Me.btnTestPripojeni.Location = New System.Drawing.Point(9, 191)
        Me.btnTestPripojeni.Name = "btnTestPripojeni"
        Me.btnTestPripojeni.Size = New System.Drawing.Size(127, 25)
        Me.btnTestPripojeni.TabIndex = 10
        Me.btnTestPripojeni.Text = "Test připojení"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SimpleButton2.Image = Global.PELVALIX.My.Resources.Resources.autoupdate_zluta16x16
        Me.SimpleButton2.Location = New System.Drawing.Point(266, 222)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(127, 25)
        Me.SimpleButton2.TabIndex = 12
        Me.SimpleButton2.Text = "-> MSSQL v2"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SimpleButton1.Image = Global.PELVALIX.My.Resources.Resources.autoupdate16x16
        Me.SimpleButton1.Location = New System.Drawing.Point(266, 191)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(127, 25)
        Me.SimpleButton1.TabIndex = 11
        Me.SimpleButton1.Text = "-> S3 v2"
        '
        'rtbKonzole
        '
        Me.rtbKonzole.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rtbKonzole.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbKonzole.Location = New System.Drawing.Point(399, 16)
        Me.rtbKonzole.Name = "rtbKonzole"
        Me.rtbKonzole.ReadOnly = True
        Me.rtbKonzole.Size = New System.Drawing.Size(625, 334)
        Me.rtbKonzole.TabIndex = 13
        Me.rtbKonzole.Text = ""
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsS3, "SECRETKEY", True))
        Me.TextBox3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(125, 94)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(268, 22)
        Me.TextBox3.TabIndex = 7
        '
        'bsS3
        '
        Me.bsS3.DataSource = GetType(PELVALIX.S3)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Secret key:"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsS3, "BUCKET", True))
        Me.TextBox2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(125, 42)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(268, 22)
        Me.TextBox2.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Bucket:"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsS3, "ACCESSKEY", True))
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(125, 68)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(268, 22)
        Me.TextBox1.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Access key:"
        '
        'txtPracovnik
        '
        Me.txtPracovnik.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsS3, "ENDPOINT", True))
        Me.txtPracovnik.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPracovnik.Location = New System.Drawing.Point(125, 16)
        Me.txtPracovnik.Name = "txtPracovnik"
        Me.txtPracovnik.Size = New System.Drawing.Size(268, 22)
        Me.txtPracovnik.TabIndex = 1
        '
        'lblOdbornost
        '
        Me.lblOdbornost.AutoSize = True
        Me.lblOdbornost.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOdbornost.Location = New System.Drawing.Point(6, 19)
        Me.lblOdbornost.Name = "lblOdbornost"
        Me.lblOdbornost.Size = New System.Drawing.Size(58, 13)
        Me.lblOdbornost.TabIndex = 0
        Me.lblOdbornost.Text = "Endpoint:"
        '
        'OkCancelHelpPanel1
        '
        Me.OkCancelHelpPanel1.BackColor = System.Drawing.SystemColors.Control
        Me.OkCancelHelpPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.OkCancelHelpPanel1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OkCancelHelpPanel1.Location = New System.Drawing.Point(0, 405)
        Me.OkCancelHelpPanel1.Name = "OkCancelHelpPanel1"
        Me.OkCancelHelpPanel1.Size = New System.Drawing.Size(1062, 37)
        Me.OkCancelHelpPanel1.TabIndex = 1
        '
        'lblTarget
        '
        Me.lblTarget.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsS3, "TARGET_STATUS", True))
        Me.lblTarget.ForeColor = System.Drawing.Color.DarkRed
        Me.lblTarget.Location = New System.Drawing.Point(125, 150)
        Me.lblTarget.Name = "lblTarget"
        Me.lblTarget.Size = New System.Drawing.Size(268, 23)
        Me.lblTarget.TabIndex = 9
        Me.lblTarget.Text = "....."
        '
        'btnTarget
        '
        Me.btnTarget.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsS3, "TARGET", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.btnTarget.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnTarget.Location = New System.Drawing.Point(125, 122)
        Me.btnTarget.Name = "btnTarget"
        Me.btnTarget.Size = New System.Drawing.Size(268, 25)
        Me.btnTarget.TabIndex = 8
        Me.btnTarget.Text = "Ukládat do S3/MSSQL"
        '
        'frmS3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1062, 442)
        Me.Controls.Add(Me.OkCancelHelpPanel1)
        Me.Controls.Add(Me.tabData)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmS3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nastavení S3"
        Me.tabData.ResumeLayout(False)
        Me.tabUdaje.ResumeLayout(False)
        Me.tabUdaje.PerformLayout()
        CType(Me.bsS3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabData As System.Windows.Forms.TabControl
    Friend WithEvents tabUdaje As System.Windows.Forms.TabPage
    Friend WithEvents btnTestPripojeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents rtbKonzole As RichTextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtPracovnik As TextBox
    Friend WithEvents lblOdbornost As Label
    Friend WithEvents bsS3 As BindingSource
    Friend WithEvents OkCancelHelpPanel1 As PELVALIX.OKCancelHelpPanel
    Friend WithEvents lblTarget As Label
    Friend WithEvents btnTarget As DevExpress.XtraEditors.CheckButton
End Class
