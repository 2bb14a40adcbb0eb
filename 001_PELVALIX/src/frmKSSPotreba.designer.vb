<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKSSPotreba
    Inherits PELVALIX.frmBasicEdit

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKSSPotreba))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.btnDetailDolu = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDetailNahoru = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSmazatDetail = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpravitDetail = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdNovyDetail = New DevExpress.XtraEditors.SimpleButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.imlDetailniPotreby = New DevExpress.XtraEditors.ImageListBoxControl()
        Me.bsDetaily = New System.Windows.Forms.BindingSource(Me.components)
        Me.imgDetaily = New DevExpress.Utils.ImageCollection(Me.components)
        Me.txtNazev = New System.Windows.Forms.TextBox()
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtTema = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtOblast = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.eprError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.imlDetailniPotreby, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsDetaily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDetaily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(14, 14)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(499, 427)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnDetailDolu)
        Me.TabPage1.Controls.Add(Me.btnDetailNahoru)
        Me.TabPage1.Controls.Add(Me.btnSmazatDetail)
        Me.TabPage1.Controls.Add(Me.btnUpravitDetail)
        Me.TabPage1.Controls.Add(Me.cmdNovyDetail)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.imlDetailniPotreby)
        Me.TabPage1.Controls.Add(Me.txtNazev)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.txtTema)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.txtOblast)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(491, 399)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Základní údaje"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'btnDetailDolu
        '
        Me.btnDetailDolu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDetailDolu.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnDetailDolu.Appearance.Options.UseFont = True
        Me.btnDetailDolu.Appearance.Options.UseTextOptions = True
        Me.btnDetailDolu.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnDetailDolu.Image = Global.PELVALIX.My.Resources.Resources.dolu16x16
        Me.btnDetailDolu.Location = New System.Drawing.Point(344, 305)
        Me.btnDetailDolu.Name = "btnDetailDolu"
        Me.btnDetailDolu.Size = New System.Drawing.Size(112, 32)
        Me.btnDetailDolu.TabIndex = 12
        Me.btnDetailDolu.Text = "Dolu"
        Me.btnDetailDolu.ToolTip = "Posune detailní potřebu níže"
        '
        'btnDetailNahoru
        '
        Me.btnDetailNahoru.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDetailNahoru.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnDetailNahoru.Appearance.Options.UseFont = True
        Me.btnDetailNahoru.Appearance.Options.UseTextOptions = True
        Me.btnDetailNahoru.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnDetailNahoru.Image = Global.PELVALIX.My.Resources.Resources.nahoru16x16
        Me.btnDetailNahoru.Location = New System.Drawing.Point(344, 265)
        Me.btnDetailNahoru.Name = "btnDetailNahoru"
        Me.btnDetailNahoru.Size = New System.Drawing.Size(112, 32)
        Me.btnDetailNahoru.TabIndex = 11
        Me.btnDetailNahoru.Text = "Nahoru"
        Me.btnDetailNahoru.ToolTip = "Posune detailní potřebu výše"
        '
        'btnSmazatDetail
        '
        Me.btnSmazatDetail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSmazatDetail.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnSmazatDetail.Appearance.Options.UseFont = True
        Me.btnSmazatDetail.Appearance.Options.UseTextOptions = True
        Me.btnSmazatDetail.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnSmazatDetail.Image = Global.PELVALIX.My.Resources.Resources.delete16x16
        Me.btnSmazatDetail.Location = New System.Drawing.Point(344, 226)
        Me.btnSmazatDetail.Name = "btnSmazatDetail"
        Me.btnSmazatDetail.Size = New System.Drawing.Size(112, 32)
        Me.btnSmazatDetail.TabIndex = 10
        Me.btnSmazatDetail.Text = "Smazat"
        Me.btnSmazatDetail.ToolTip = "Smazat detailní potřebu"
        '
        'btnUpravitDetail
        '
        Me.btnUpravitDetail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpravitDetail.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnUpravitDetail.Appearance.Options.UseFont = True
        Me.btnUpravitDetail.Appearance.Options.UseTextOptions = True
        Me.btnUpravitDetail.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnUpravitDetail.Image = Global.PELVALIX.My.Resources.Resources.open16x16
        Me.btnUpravitDetail.Location = New System.Drawing.Point(344, 187)
        Me.btnUpravitDetail.Name = "btnUpravitDetail"
        Me.btnUpravitDetail.Size = New System.Drawing.Size(112, 32)
        Me.btnUpravitDetail.TabIndex = 9
        Me.btnUpravitDetail.Text = "Upravit..."
        Me.btnUpravitDetail.ToolTip = "Upravit detailní potřeba"
        '
        'cmdNovyDetail
        '
        Me.cmdNovyDetail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNovyDetail.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdNovyDetail.Appearance.Options.UseFont = True
        Me.cmdNovyDetail.Appearance.Options.UseTextOptions = True
        Me.cmdNovyDetail.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdNovyDetail.Image = Global.PELVALIX.My.Resources.Resources.novy16x16
        Me.cmdNovyDetail.Location = New System.Drawing.Point(344, 148)
        Me.cmdNovyDetail.Name = "cmdNovyDetail"
        Me.cmdNovyDetail.Size = New System.Drawing.Size(112, 32)
        Me.cmdNovyDetail.TabIndex = 8
        Me.cmdNovyDetail.Text = "Nová..."
        Me.cmdNovyDetail.ToolTip = "Vytvořit novou detailní potřebu"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 129)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Detailní potřeby:"
        '
        'imlDetailniPotreby
        '
        Me.imlDetailniPotreby.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.imlDetailniPotreby.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.imlDetailniPotreby.Appearance.Options.UseFont = True
        Me.imlDetailniPotreby.DataSource = Me.bsDetaily
        Me.imlDetailniPotreby.DisplayMember = "NAZEV"
        Me.imlDetailniPotreby.ImageIndexMember = "CUSTOMIZED"
        Me.imlDetailniPotreby.ImageList = Me.imgDetaily
        Me.imlDetailniPotreby.Location = New System.Drawing.Point(75, 148)
        Me.imlDetailniPotreby.Name = "imlDetailniPotreby"
        Me.imlDetailniPotreby.Size = New System.Drawing.Size(263, 242)
        Me.imlDetailniPotreby.TabIndex = 7
        Me.imlDetailniPotreby.ValueMember = "ID"
        '
        'bsDetaily
        '
        Me.bsDetaily.DataSource = GetType(SpKSSPotrebaDetailyCustomizedResult)
        '
        'imgDetaily
        '
        Me.imgDetaily.ImageStream = CType(resources.GetObject("imgDetaily.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.imgDetaily.Images.SetKeyName(0, "detail")
        Me.imgDetaily.Images.SetKeyName(1, "detailCustomized")
        '
        'txtNazev
        '
        Me.txtNazev.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "NAZEV", True))
        Me.txtNazev.Location = New System.Drawing.Point(75, 90)
        Me.txtNazev.Name = "txtNazev"
        Me.txtNazev.Size = New System.Drawing.Size(392, 23)
        Me.txtNazev.TabIndex = 5
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(KSSPOTREBA)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Název:"
        '
        'txtTema
        '
        Me.txtTema.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsData, "KSSTEMA", True))
        Me.txtTema.Location = New System.Drawing.Point(75, 38)
        Me.txtTema.Name = "txtTema"
        Me.txtTema.ReadOnly = True
        Me.txtTema.Size = New System.Drawing.Size(392, 23)
        Me.txtTema.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 15)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Téma:"
        '
        'txtOblast
        '
        Me.txtOblast.Location = New System.Drawing.Point(75, 7)
        Me.txtOblast.Name = "txtOblast"
        Me.txtOblast.ReadOnly = True
        Me.txtOblast.Size = New System.Drawing.Size(392, 23)
        Me.txtOblast.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Oblast:"
        '
        'eprError
        '
        Me.eprError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.eprError.ContainerControl = Me
        Me.eprError.DataSource = Me.bsData
        '
        'frmKSSPotreba
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(527, 490)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = Global.PELVALIX.My.Resources.Resources.kss_ikona
        Me.Name = "frmKSSPotreba"
        Me.Text = "Potřeba ze sociální karty"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.imlDetailniPotreby, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsDetaily, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDetaily, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eprError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents txtTema As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtOblast As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents eprError As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtNazev As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents imlDetailniPotreby As DevExpress.XtraEditors.ImageListBoxControl
    Friend WithEvents btnUpravitDetail As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdNovyDetail As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSmazatDetail As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDetailDolu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDetailNahoru As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bsDetaily As System.Windows.Forms.BindingSource
    Friend WithEvents imgDetaily As DevExpress.Utils.ImageCollection
End Class
