<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlazdiceSplit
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
        Me.picIkonka1 = New System.Windows.Forms.PictureBox()
        Me.lblPopisek1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblNadpis1 = New DevExpress.XtraEditors.LabelControl()
        Me.panButton2 = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.panButton1 = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.picIkonka2 = New System.Windows.Forms.PictureBox()
        Me.lblPopisek2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblNadpis2 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.picIkonka1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panButton2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picIkonka2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picIkonka1
        '
        Me.picIkonka1.BackColor = System.Drawing.Color.Transparent
        Me.picIkonka1.Enabled = False
        Me.picIkonka1.Image = Global.PELVALIX.My.Resources.Resources.klienti64x64
        Me.picIkonka1.Location = New System.Drawing.Point(75, 11)
        Me.picIkonka1.Name = "picIkonka1"
        Me.picIkonka1.Size = New System.Drawing.Size(48, 48)
        Me.picIkonka1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picIkonka1.TabIndex = 10
        Me.picIkonka1.TabStop = False
        '
        'lblPopisek1
        '
        Me.lblPopisek1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblPopisek1.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.lblPopisek1.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblPopisek1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblPopisek1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblPopisek1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblPopisek1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblPopisek1.Enabled = False
        Me.lblPopisek1.Location = New System.Drawing.Point(5, 22)
        Me.lblPopisek1.Name = "lblPopisek1"
        Me.lblPopisek1.Size = New System.Drawing.Size(70, 40)
        Me.lblPopisek1.TabIndex = 2
        Me.lblPopisek1.Text = "(popisek)"
        '
        'lblNadpis1
        '
        Me.lblNadpis1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblNadpis1.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNadpis1.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblNadpis1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNadpis1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblNadpis1.Enabled = False
        Me.lblNadpis1.Location = New System.Drawing.Point(4, 4)
        Me.lblNadpis1.Name = "lblNadpis1"
        Me.lblNadpis1.Size = New System.Drawing.Size(119, 15)
        Me.lblNadpis1.TabIndex = 1
        Me.lblNadpis1.Text = "(nadpis)"
        '
        'panButton2
        '
        Me.panButton2.Appearance.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.panButton2.Appearance.Options.UseBackColor = True
        Me.panButton2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.panButton2.Location = New System.Drawing.Point(0, 64)
        Me.panButton2.Name = "panButton2"
        Me.panButton2.Size = New System.Drawing.Size(128, 64)
        Me.panButton2.TabIndex = 3
        '
        'panButton1
        '
        Me.panButton1.Appearance.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.panButton1.Appearance.Options.UseBackColor = True
        Me.panButton1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.panButton1.Location = New System.Drawing.Point(0, 0)
        Me.panButton1.Name = "panButton1"
        Me.panButton1.Size = New System.Drawing.Size(128, 64)
        Me.panButton1.TabIndex = 0
        '
        'picIkonka2
        '
        Me.picIkonka2.BackColor = System.Drawing.Color.Transparent
        Me.picIkonka2.Enabled = False
        Me.picIkonka2.Image = Global.PELVALIX.My.Resources.Resources.klienti64x64
        Me.picIkonka2.Location = New System.Drawing.Point(75, 76)
        Me.picIkonka2.Name = "picIkonka2"
        Me.picIkonka2.Size = New System.Drawing.Size(48, 48)
        Me.picIkonka2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picIkonka2.TabIndex = 16
        Me.picIkonka2.TabStop = False
        '
        'lblPopisek2
        '
        Me.lblPopisek2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblPopisek2.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.lblPopisek2.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblPopisek2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblPopisek2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblPopisek2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblPopisek2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblPopisek2.Enabled = False
        Me.lblPopisek2.Location = New System.Drawing.Point(5, 85)
        Me.lblPopisek2.Name = "lblPopisek2"
        Me.lblPopisek2.Size = New System.Drawing.Size(70, 40)
        Me.lblPopisek2.TabIndex = 5
        Me.lblPopisek2.Text = "(popisek)"
        '
        'lblNadpis2
        '
        Me.lblNadpis2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblNadpis2.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblNadpis2.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblNadpis2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNadpis2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblNadpis2.Enabled = False
        Me.lblNadpis2.Location = New System.Drawing.Point(4, 68)
        Me.lblNadpis2.Name = "lblNadpis2"
        Me.lblNadpis2.Size = New System.Drawing.Size(119, 15)
        Me.lblNadpis2.TabIndex = 4
        Me.lblNadpis2.Text = "(nadpis)"
        '
        'DlazdiceSplit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Controls.Add(Me.picIkonka2)
        Me.Controls.Add(Me.lblPopisek2)
        Me.Controls.Add(Me.lblNadpis2)
        Me.Controls.Add(Me.picIkonka1)
        Me.Controls.Add(Me.lblPopisek1)
        Me.Controls.Add(Me.lblNadpis1)
        Me.Controls.Add(Me.panButton2)
        Me.Controls.Add(Me.panButton1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Name = "DlazdiceSplit"
        Me.Size = New System.Drawing.Size(128, 128)
        CType(Me.picIkonka1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panButton2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picIkonka2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents lblPopisek1 As DevExpress.XtraEditors.LabelControl
    Protected WithEvents lblNadpis1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents picIkonka1 As System.Windows.Forms.PictureBox
    Friend WithEvents panButton2 As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents panButton1 As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents picIkonka2 As PictureBox
    Protected WithEvents lblPopisek2 As DevExpress.XtraEditors.LabelControl
    Protected WithEvents lblNadpis2 As DevExpress.XtraEditors.LabelControl
End Class
