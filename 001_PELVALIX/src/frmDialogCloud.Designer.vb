<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDialogCloud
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
        Me.btn1 = New System.Windows.Forms.Button()
        Me.txtText = New System.Windows.Forms.Label()
        Me.picObrazek = New System.Windows.Forms.PictureBox()
        Me.btnNapoveda = New System.Windows.Forms.Button()
        Me.panTlacitka = New System.Windows.Forms.Panel()
        CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panTlacitka.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn1
        '
        Me.btn1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btn1.Image = My.Resources.Resources.ok16x16
        Me.btn1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn1.Location = New System.Drawing.Point(383, 7)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(100, 30)
        Me.btn1.TabIndex = 1
        Me.btn1.Text = "Ok"
        Me.btn1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn1.UseVisualStyleBackColor = True
        '
        'txtText
        '
        Me.txtText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtText.BackColor = System.Drawing.SystemColors.Control
        Me.txtText.Location = New System.Drawing.Point(83, 6)
        Me.txtText.Name = "txtText"
        Me.txtText.Size = New System.Drawing.Size(400, 75)
        Me.txtText.TabIndex = 0
        Me.txtText.Text = "Tato funkce je dostupná pouze pro databázi, která běží v cloudu. Více informací z" & _
            "ískáte kliknutím na tlačítko 'Nápověda' popřípadě kontaktováním podpory."
        '
        'picObrazek
        '
        Me.picObrazek.ErrorImage = Nothing
        Me.picObrazek.Image = My.Resources.Resources.cloudX64x64
        Me.picObrazek.InitialImage = Nothing
        Me.picObrazek.Location = New System.Drawing.Point(12, 6)
        Me.picObrazek.Name = "picObrazek"
        Me.picObrazek.Size = New System.Drawing.Size(65, 65)
        Me.picObrazek.TabIndex = 3
        Me.picObrazek.TabStop = False
        '
        'btnNapoveda
        '
        Me.btnNapoveda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNapoveda.Image = My.Resources.Resources.help16x16
        Me.btnNapoveda.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNapoveda.Location = New System.Drawing.Point(12, 7)
        Me.btnNapoveda.Name = "btnNapoveda"
        Me.btnNapoveda.Size = New System.Drawing.Size(100, 30)
        Me.btnNapoveda.TabIndex = 0
        Me.btnNapoveda.Text = "Nápověda"
        Me.btnNapoveda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnNapoveda.UseVisualStyleBackColor = True
        '
        'panTlacitka
        '
        Me.panTlacitka.Controls.Add(Me.btnNapoveda)
        Me.panTlacitka.Controls.Add(Me.btn1)
        Me.panTlacitka.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panTlacitka.Location = New System.Drawing.Point(0, 84)
        Me.panTlacitka.Name = "panTlacitka"
        Me.panTlacitka.Size = New System.Drawing.Size(495, 49)
        Me.panTlacitka.TabIndex = 1
        '
        'frmDialogCloud
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(495, 133)
        Me.Controls.Add(Me.txtText)
        Me.Controls.Add(Me.picObrazek)
        Me.Controls.Add(Me.panTlacitka)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDialogCloud"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmDialogCloud"
        CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panTlacitka.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents btn1 As System.Windows.Forms.Button
    Public WithEvents txtText As System.Windows.Forms.Label
    Public WithEvents picObrazek As System.Windows.Forms.PictureBox
    Public WithEvents btnNapoveda As System.Windows.Forms.Button
    Protected WithEvents panTlacitka As System.Windows.Forms.Panel
End Class
