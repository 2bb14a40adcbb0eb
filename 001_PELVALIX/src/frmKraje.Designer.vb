<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKraje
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
        Me.lblNadpis = New System.Windows.Forms.Label()
        Me.chlKraje = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnStrono = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lnkProc = New System.Windows.Forms.LinkLabel()
        CType(Me.chlKraje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblNadpis
        '
        Me.lblNadpis.AutoSize = True
        Me.lblNadpis.Location = New System.Drawing.Point(14, 10)
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Size = New System.Drawing.Size(325, 15)
        Me.lblNadpis.TabIndex = 0
        Me.lblNadpis.Text = "Vyberte kraj(e), pod kterými vaše registrovaná služba působí:"
        '
        'chlKraje
        '
        Me.chlKraje.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chlKraje.CheckOnClick = True
        Me.chlKraje.Location = New System.Drawing.Point(17, 45)
        Me.chlKraje.Name = "chlKraje"
        Me.chlKraje.Size = New System.Drawing.Size(652, 269)
        Me.chlKraje.TabIndex = 1
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Appearance.Options.UseTextOptions = True
        Me.btnOK.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
        Me.btnOK.Location = New System.Drawing.Point(565, 357)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(105, 32)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        '
        'btnStrono
        '
        Me.btnStrono.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStrono.Appearance.Options.UseTextOptions = True
        Me.btnStrono.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnStrono.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnStrono.Image = Global.PELVALIX.My.Resources.Resources.delete16x16
        Me.btnStrono.Location = New System.Drawing.Point(565, 357)
        Me.btnStrono.Name = "btnStrono"
        Me.btnStrono.Size = New System.Drawing.Size(105, 32)
        Me.btnStrono.TabIndex = 5
        Me.btnStrono.Text = "Storno"
        Me.btnStrono.Visible = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Location = New System.Drawing.Point(14, 317)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(656, 36)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Poznámka: Kraje je poté možné ještě upravit v nabídce: Nastavení - OK Poskytovatel" & _
            "."
        '
        'lnkProc
        '
        Me.lnkProc.AutoSize = True
        Me.lnkProc.Location = New System.Drawing.Point(14, 374)
        Me.lnkProc.Name = "lnkProc"
        Me.lnkProc.Size = New System.Drawing.Size(129, 15)
        Me.lnkProc.TabIndex = 3
        Me.lnkProc.TabStop = True
        Me.lnkProc.Text = "Proč to musím vyplnit?"
        '
        'frmKraje
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnStrono
        Me.ClientSize = New System.Drawing.Size(684, 403)
        Me.Controls.Add(Me.lnkProc)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblNadpis)
        Me.Controls.Add(Me.chlKraje)
        Me.Controls.Add(Me.btnStrono)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Global.PELVALIX.My.Resources.Resources.moznosti_ikona
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmKraje"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Výběr kraje"
        CType(Me.chlKraje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblNadpis As System.Windows.Forms.Label
    Friend WithEvents chlKraje As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnStrono As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lnkProc As System.Windows.Forms.LinkLabel

End Class
