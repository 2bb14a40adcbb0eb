<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dlazdice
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
        Me.picIkonka = New System.Windows.Forms.PictureBox()
        Me.lblPopisek = New DevExpress.XtraEditors.LabelControl()
        Me.lblNapis = New DevExpress.XtraEditors.LabelControl()
        Me.panButton = New DevExpress.XtraEditors.CheckedListBoxControl()
        CType(Me.picIkonka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picIkonka
        '
        Me.picIkonka.Enabled = False
        Me.picIkonka.Image = My.Resources.Resources.klienti64x64
        Me.picIkonka.Location = New System.Drawing.Point(31, 52)
        Me.picIkonka.Name = "picIkonka"
        Me.picIkonka.Size = New System.Drawing.Size(64, 64)
        Me.picIkonka.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picIkonka.TabIndex = 10
        Me.picIkonka.TabStop = False
        '
        'lblPopisek
        '
        Me.lblPopisek.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblPopisek.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.lblPopisek.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblPopisek.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblPopisek.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblPopisek.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblPopisek.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPopisek.Enabled = False
        Me.lblPopisek.Location = New System.Drawing.Point(6, 25)
        Me.lblPopisek.Name = "lblPopisek"
        Me.lblPopisek.Size = New System.Drawing.Size(117, 38)
        Me.lblPopisek.TabIndex = 1
        Me.lblPopisek.Text = "(popisek)"
        '
        'lblNapis
        '
        Me.lblNapis.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblNapis.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNapis.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblNapis.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblNapis.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblNapis.Enabled = False
        Me.lblNapis.Location = New System.Drawing.Point(6, 6)
        Me.lblNapis.Name = "lblNapis"
        Me.lblNapis.Size = New System.Drawing.Size(119, 15)
        Me.lblNapis.TabIndex = 0
        Me.lblNapis.Text = "(nadpis)"
        '
        'panButton
        '
        Me.panButton.Appearance.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.panButton.Appearance.Options.UseBackColor = True
        Me.panButton.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.panButton.Location = New System.Drawing.Point(0, 0)
        Me.panButton.Name = "panButton"
        Me.panButton.Size = New System.Drawing.Size(128, 128)
        Me.panButton.TabIndex = 11
        '
        'Dlazdice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Controls.Add(Me.picIkonka)
        Me.Controls.Add(Me.lblPopisek)
        Me.Controls.Add(Me.lblNapis)
        Me.Controls.Add(Me.panButton)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Name = "Dlazdice"
        Me.Size = New System.Drawing.Size(128, 128)
        CType(Me.picIkonka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Protected WithEvents lblPopisek As DevExpress.XtraEditors.LabelControl
    Protected WithEvents lblNapis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents picIkonka As PictureBox
    Friend WithEvents panButton As DevExpress.XtraEditors.CheckedListBoxControl
End Class
