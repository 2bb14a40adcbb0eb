<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.cmdDo = New System.Windows.Forms.Button()
        Me.lblPercent = New System.Windows.Forms.Label()
        Me.lblLocal = New System.Windows.Forms.Label()
        Me.lblRemote = New System.Windows.Forms.Label()
        Me.lblSupport = New System.Windows.Forms.Label()
        Me.lblPokrocilanastaveni = New System.Windows.Forms.LinkLabel()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.lblHeslo = New System.Windows.Forms.Label()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.mnuContext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuZobrazitFormulářUživatelskéJménoAHesloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuContext.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdDo
        '
        Me.cmdDo.Location = New System.Drawing.Point(12, 205)
        Me.cmdDo.Name = "cmdDo"
        Me.cmdDo.Size = New System.Drawing.Size(217, 27)
        Me.cmdDo.TabIndex = 9
        Me.cmdDo.Text = "Stáhnout novou verzi"
        Me.cmdDo.UseVisualStyleBackColor = True
        '
        'lblPercent
        '
        Me.lblPercent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPercent.Location = New System.Drawing.Point(11, 179)
        Me.lblPercent.Name = "lblPercent"
        Me.lblPercent.Size = New System.Drawing.Size(218, 23)
        Me.lblPercent.TabIndex = 8
        Me.lblPercent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLocal
        '
        Me.lblLocal.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblLocal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblLocal.ForeColor = System.Drawing.Color.White
        Me.lblLocal.Location = New System.Drawing.Point(12, 43)
        Me.lblLocal.Name = "lblLocal"
        Me.lblLocal.Size = New System.Drawing.Size(217, 20)
        Me.lblLocal.TabIndex = 1
        Me.lblLocal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRemote
        '
        Me.lblRemote.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblRemote.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRemote.ForeColor = System.Drawing.Color.White
        Me.lblRemote.Location = New System.Drawing.Point(12, 78)
        Me.lblRemote.Name = "lblRemote"
        Me.lblRemote.Size = New System.Drawing.Size(217, 20)
        Me.lblRemote.TabIndex = 2
        Me.lblRemote.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSupport
        '
        Me.lblSupport.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSupport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSupport.ForeColor = System.Drawing.Color.White
        Me.lblSupport.Location = New System.Drawing.Point(12, 9)
        Me.lblSupport.Name = "lblSupport"
        Me.lblSupport.Size = New System.Drawing.Size(217, 20)
        Me.lblSupport.TabIndex = 0
        Me.lblSupport.Text = "Podpora"
        Me.lblSupport.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPokrocilanastaveni
        '
        Me.lblPokrocilanastaveni.AutoSize = True
        Me.lblPokrocilanastaveni.Location = New System.Drawing.Point(11, 166)
        Me.lblPokrocilanastaveni.Name = "lblPokrocilanastaveni"
        Me.lblPokrocilanastaveni.Size = New System.Drawing.Size(114, 13)
        Me.lblPokrocilanastaveni.TabIndex = 7
        Me.lblPokrocilanastaveni.TabStop = True
        Me.lblPokrocilanastaveni.Text = "Pokročilé nastavení ..."
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(139, 134)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(89, 20)
        Me.txtPassword.TabIndex = 6
        '
        'lblHeslo
        '
        Me.lblHeslo.AutoSize = True
        Me.lblHeslo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblHeslo.Location = New System.Drawing.Point(11, 137)
        Me.lblHeslo.Name = "lblHeslo"
        Me.lblHeslo.Size = New System.Drawing.Size(37, 13)
        Me.lblHeslo.TabIndex = 5
        Me.lblHeslo.Text = "Heslo:"
        '
        'txtUserName
        '
        Me.txtUserName.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "username", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtUserName.Location = New System.Drawing.Point(139, 108)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(89, 20)
        Me.txtUserName.TabIndex = 4
        Me.txtUserName.Text = My.MySettings.Default.username
        '
        'lblUserName
        '
        Me.lblUserName.AutoSize = True
        Me.lblUserName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUserName.Location = New System.Drawing.Point(11, 111)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(97, 13)
        Me.lblUserName.TabIndex = 3
        Me.lblUserName.Text = "Uživatelské jméno:"
        '
        'mnuContext
        '
        Me.mnuContext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuZobrazitFormulářUživatelskéJménoAHesloToolStripMenuItem})
        Me.mnuContext.Name = "mnuContext"
        Me.mnuContext.Size = New System.Drawing.Size(315, 26)
        '
        'mnuZobrazitFormulářUživatelskéJménoAHesloToolStripMenuItem
        '
        Me.mnuZobrazitFormulářUživatelskéJménoAHesloToolStripMenuItem.Name = "mnuZobrazitFormulářUživatelskéJménoAHesloToolStripMenuItem"
        Me.mnuZobrazitFormulářUživatelskéJménoAHesloToolStripMenuItem.Size = New System.Drawing.Size(314, 22)
        Me.mnuZobrazitFormulářUživatelskéJménoAHesloToolStripMenuItem.Text = "Zobrazit formulář ""Uživatelské jméno a heslo"""
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(245, 244)
        Me.Controls.Add(Me.lblPokrocilanastaveni)
        Me.Controls.Add(Me.lblSupport)
        Me.Controls.Add(Me.lblRemote)
        Me.Controls.Add(Me.lblLocal)
        Me.Controls.Add(Me.lblPercent)
        Me.Controls.Add(Me.cmdDo)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.lblHeslo)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.lblUserName)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Aktualizace"
        Me.mnuContext.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents lblHeslo As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents cmdDo As System.Windows.Forms.Button
    Friend WithEvents lblPercent As System.Windows.Forms.Label
    Friend WithEvents lblLocal As System.Windows.Forms.Label
    Friend WithEvents lblRemote As System.Windows.Forms.Label
    Friend WithEvents lblSupport As System.Windows.Forms.Label
    Friend WithEvents lblPokrocilanastaveni As System.Windows.Forms.LinkLabel
    Friend WithEvents mnuContext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuZobrazitFormulářUživatelskéJménoAHesloToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
