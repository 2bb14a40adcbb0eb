<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAktualizace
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
        Me.bsAktualizace = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblJmeno = New System.Windows.Forms.Label()
        Me.txtUzivatel = New System.Windows.Forms.TextBox()
        Me.txtHesloNesifrovane = New System.Windows.Forms.TextBox()
        Me.lblHeslo = New System.Windows.Forms.Label()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.lblTip = New System.Windows.Forms.Label()
        CType(Me.bsAktualizace, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsAktualizace
        '
        Me.bsAktualizace.DataSource = GetType(AKTUALIZACE)
        '
        'lblJmeno
        '
        Me.lblJmeno.AutoSize = True
        Me.lblJmeno.Location = New System.Drawing.Point(14, 17)
        Me.lblJmeno.Name = "lblJmeno"
        Me.lblJmeno.Size = New System.Drawing.Size(184, 15)
        Me.lblJmeno.TabIndex = 0
        Me.lblJmeno.Text = "Uživatelské jméno pro aktualizaci:"
        '
        'txtUzivatel
        '
        Me.txtUzivatel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAktualizace, "UZIVATEL", True))
        Me.txtUzivatel.Location = New System.Drawing.Point(281, 14)
        Me.txtUzivatel.Name = "txtUzivatel"
        Me.txtUzivatel.Size = New System.Drawing.Size(179, 23)
        Me.txtUzivatel.TabIndex = 1
        '
        'txtHesloNesifrovane
        '
        Me.txtHesloNesifrovane.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAktualizace, "HESLONESIFROVANE", True))
        Me.txtHesloNesifrovane.Location = New System.Drawing.Point(281, 46)
        Me.txtHesloNesifrovane.Name = "txtHesloNesifrovane"
        Me.txtHesloNesifrovane.Size = New System.Drawing.Size(179, 23)
        Me.txtHesloNesifrovane.TabIndex = 3
        '
        'lblHeslo
        '
        Me.lblHeslo.AutoSize = True
        Me.lblHeslo.Location = New System.Drawing.Point(14, 50)
        Me.lblHeslo.Name = "lblHeslo"
        Me.lblHeslo.Size = New System.Drawing.Size(119, 15)
        Me.lblHeslo.TabIndex = 2
        Me.lblHeslo.Text = "Heslo pro aktualizaci:"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(281, 147)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(180, 27)
        Me.btnOk.TabIndex = 5
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'lblTip
        '
        Me.lblTip.Location = New System.Drawing.Point(14, 85)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Size = New System.Drawing.Size(447, 45)
        Me.lblTip.TabIndex = 4
        Me.lblTip.Text = "Uživatelské jméno a heslo pro aktualizace jste dostali při pořízení programu. Úda" & _
            "je pro aktualizaci jsou JINÉ než údaje pro spuštění programu."
        '
        'frmAktualizace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(495, 187)
        Me.Controls.Add(Me.lblTip)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.txtHesloNesifrovane)
        Me.Controls.Add(Me.lblHeslo)
        Me.Controls.Add(Me.txtUzivatel)
        Me.Controls.Add(Me.lblJmeno)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Name = "frmAktualizace"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Aktualizace programu"
        CType(Me.bsAktualizace, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bsAktualizace As System.Windows.Forms.BindingSource
    Friend WithEvents lblJmeno As System.Windows.Forms.Label
    Friend WithEvents txtUzivatel As System.Windows.Forms.TextBox
    Friend WithEvents txtHesloNesifrovane As System.Windows.Forms.TextBox
    Friend WithEvents lblHeslo As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents lblTip As System.Windows.Forms.Label
End Class
