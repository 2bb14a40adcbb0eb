<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDialogUdalost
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDialogUdalost))
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnNapoveda = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPosta = New DevExpress.XtraEditors.SimpleButton()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtText = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnStorno = New DevExpress.XtraEditors.SimpleButton()
        Me.picObrazek = New System.Windows.Forms.PictureBox()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "ORIGINATOR", True))
        Me.TextBox2.Location = New System.Drawing.Point(126, 57)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(153, 20)
        Me.TextBox2.TabIndex = 4
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(SpMsgAlertResult)
        '
        'btnNapoveda
        '
        Me.btnNapoveda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNapoveda.Appearance.Options.UseTextOptions = True
        Me.btnNapoveda.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnNapoveda.Image = Global.PELVALIX.My.Resources.Resources.help16x16
        Me.btnNapoveda.Location = New System.Drawing.Point(12, 11)
        Me.btnNapoveda.Name = "btnNapoveda"
        Me.btnNapoveda.Size = New System.Drawing.Size(116, 30)
        Me.btnNapoveda.TabIndex = 0
        Me.btnNapoveda.Text = "Nápověda"
        '
        'btnPosta
        '
        Me.btnPosta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPosta.Appearance.Options.UseTextOptions = True
        Me.btnPosta.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnPosta.DialogResult = System.Windows.Forms.DialogResult.Retry
        Me.btnPosta.Image = Global.PELVALIX.My.Resources.Resources.posta16x16
        Me.btnPosta.Location = New System.Drawing.Point(214, 11)
        Me.btnPosta.Name = "btnPosta"
        Me.btnPosta.Size = New System.Drawing.Size(116, 30)
        Me.btnPosta.TabIndex = 1
        Me.btnPosta.Text = "Otevřít poštu"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "DATUM_UDALOSTI", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "g"))
        Me.TextBox1.Location = New System.Drawing.Point(126, 30)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(101, 20)
        Me.TextBox1.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(50, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Vytvořil:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(50, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Datum a čas:"
        '
        'txtText
        '
        Me.txtText.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtText.BackColor = System.Drawing.SystemColors.Control
        Me.txtText.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "BODY", True))
        Me.txtText.Location = New System.Drawing.Point(50, 80)
        Me.txtText.Name = "txtText"
        Me.txtText.Size = New System.Drawing.Size(501, 65)
        Me.txtText.TabIndex = 5
        Me.txtText.Text = "[text]"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "PREDMET", True))
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(50, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "....."
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Appearance.Options.UseTextOptions = True
        Me.btnOK.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Image = Global.PELVALIX.My.Resources.Resources.open16x16
        Me.btnOK.Location = New System.Drawing.Point(336, 11)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(116, 30)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "Otevřít událost"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnNapoveda)
        Me.Panel1.Controls.Add(Me.btnPosta)
        Me.Panel1.Controls.Add(Me.btnStorno)
        Me.Panel1.Controls.Add(Me.btnOK)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 148)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(551, 51)
        Me.Panel1.TabIndex = 6
        '
        'btnStorno
        '
        Me.btnStorno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStorno.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnStorno.Location = New System.Drawing.Point(458, 11)
        Me.btnStorno.Name = "btnStorno"
        Me.btnStorno.Size = New System.Drawing.Size(81, 30)
        Me.btnStorno.TabIndex = 3
        Me.btnStorno.Text = "Storno"
        '
        'picObrazek
        '
        Me.picObrazek.Image = Global.PELVALIX.My.Resources.Resources.posta32x32
        Me.picObrazek.Location = New System.Drawing.Point(12, 6)
        Me.picObrazek.Name = "picObrazek"
        Me.picObrazek.Size = New System.Drawing.Size(32, 32)
        Me.picObrazek.TabIndex = 11
        Me.picObrazek.TabStop = False
        '
        'frmDialogUdalost
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnStorno
        Me.ClientSize = New System.Drawing.Size(551, 199)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtText)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.picObrazek)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Global.PELVALIX.My.Resources.Resources.hlavni_ikona_aplikace
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDialogUdalost"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Událost"
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents btnNapoveda As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPosta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents txtText As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnStorno As DevExpress.XtraEditors.SimpleButton
    Public WithEvents picObrazek As System.Windows.Forms.PictureBox
End Class
