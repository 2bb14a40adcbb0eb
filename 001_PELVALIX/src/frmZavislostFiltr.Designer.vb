<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZavislostFiltr
    Inherits PELVALIX.FiltrForm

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
        Me.cmbKlienti = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.bsFiltr = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbOkrsek = New System.Windows.Forms.ComboBox()
        Me.lblOkrsek = New System.Windows.Forms.Label()
        Me.chkZadatele = New DevExpress.XtraEditors.CheckEdit()
        Me.chkAktualni = New DevExpress.XtraEditors.CheckEdit()
        Me.chkByvale = New DevExpress.XtraEditors.CheckEdit()
        Me.chkArchiv = New DevExpress.XtraEditors.CheckEdit()
        Me.chkArchivZadatelů = New DevExpress.XtraEditors.CheckEdit()
        Me.gpbSkupiny = New System.Windows.Forms.GroupBox()
        Me.CheckEdit3 = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkZadatele.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAktualni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkByvale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkArchiv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkArchivZadatelů.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSkupiny.SuspendLayout()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbKlienti
        '
        Me.cmbKlienti.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKlienti.FormattingEnabled = True
        Me.cmbKlienti.Location = New System.Drawing.Point(100, 12)
        Me.cmbKlienti.Name = "cmbKlienti"
        Me.cmbKlienti.Size = New System.Drawing.Size(213, 23)
        Me.cmbKlienti.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Klienti:"
        '
        'bsFiltr
        '
        Me.bsFiltr.DataSource = GetType(PELVALIX.ZavislostFiltr)
        '
        'cmbOkrsek
        '
        Me.cmbOkrsek.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmbOkrsek.FormattingEnabled = True
        Me.cmbOkrsek.Location = New System.Drawing.Point(100, 41)
        Me.cmbOkrsek.Name = "cmbOkrsek"
        Me.cmbOkrsek.Size = New System.Drawing.Size(213, 23)
        Me.cmbOkrsek.TabIndex = 3
        '
        'lblOkrsek
        '
        Me.lblOkrsek.AutoSize = True
        Me.lblOkrsek.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblOkrsek.Location = New System.Drawing.Point(12, 44)
        Me.lblOkrsek.Name = "lblOkrsek"
        Me.lblOkrsek.Size = New System.Drawing.Size(46, 15)
        Me.lblOkrsek.TabIndex = 2
        Me.lblOkrsek.Text = "Okrsek:"
        '
        'chkZadatele
        '
        Me.chkZadatele.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsFiltr, "PnP0", True))
        Me.chkZadatele.Location = New System.Drawing.Point(22, 22)
        Me.chkZadatele.Name = "chkZadatele"
        Me.chkZadatele.Properties.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.chkZadatele.Properties.Caption = "<image=#signal0_16x16> 0 - nemá"
        Me.chkZadatele.Size = New System.Drawing.Size(143, 19)
        Me.chkZadatele.TabIndex = 0
        '
        'chkAktualni
        '
        Me.chkAktualni.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsFiltr, "PnP2", True))
        Me.chkAktualni.Location = New System.Drawing.Point(21, 72)
        Me.chkAktualni.Name = "chkAktualni"
        Me.chkAktualni.Properties.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.chkAktualni.Properties.Caption = "<image=#signal2_16x16> 2 - středně těžká"
        Me.chkAktualni.Size = New System.Drawing.Size(150, 19)
        Me.chkAktualni.TabIndex = 2
        '
        'chkByvale
        '
        Me.chkByvale.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsFiltr, "PnP1", True))
        Me.chkByvale.Location = New System.Drawing.Point(22, 47)
        Me.chkByvale.Name = "chkByvale"
        Me.chkByvale.Properties.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.chkByvale.Properties.Caption = "<image=#signal1_16x16> 1 - lehká"
        Me.chkByvale.Size = New System.Drawing.Size(149, 19)
        Me.chkByvale.TabIndex = 1
        '
        'chkArchiv
        '
        Me.chkArchiv.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsFiltr, "PnP3", True))
        Me.chkArchiv.Location = New System.Drawing.Point(21, 97)
        Me.chkArchiv.Name = "chkArchiv"
        Me.chkArchiv.Properties.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.chkArchiv.Properties.Caption = "<image=#signal3_16x16> 3 - těžká"
        Me.chkArchiv.Size = New System.Drawing.Size(150, 19)
        Me.chkArchiv.TabIndex = 3
        '
        'chkArchivZadatelů
        '
        Me.chkArchivZadatelů.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsFiltr, "PnP4", True))
        Me.chkArchivZadatelů.Location = New System.Drawing.Point(21, 122)
        Me.chkArchivZadatelů.Name = "chkArchivZadatelů"
        Me.chkArchivZadatelů.Properties.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.chkArchivZadatelů.Properties.Caption = "<image=#signal4_16x16> 4 - úplná"
        Me.chkArchivZadatelů.Size = New System.Drawing.Size(150, 19)
        Me.chkArchivZadatelů.TabIndex = 4
        '
        'gpbSkupiny
        '
        Me.gpbSkupiny.Controls.Add(Me.CheckEdit3)
        Me.gpbSkupiny.Controls.Add(Me.chkArchivZadatelů)
        Me.gpbSkupiny.Controls.Add(Me.chkArchiv)
        Me.gpbSkupiny.Controls.Add(Me.chkByvale)
        Me.gpbSkupiny.Controls.Add(Me.chkAktualni)
        Me.gpbSkupiny.Controls.Add(Me.chkZadatele)
        Me.gpbSkupiny.Location = New System.Drawing.Point(15, 70)
        Me.gpbSkupiny.Name = "gpbSkupiny"
        Me.gpbSkupiny.Size = New System.Drawing.Size(298, 172)
        Me.gpbSkupiny.TabIndex = 4
        Me.gpbSkupiny.TabStop = False
        Me.gpbSkupiny.Text = "Zobrazit stupeň PnP"
        '
        'CheckEdit3
        '
        Me.CheckEdit3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsFiltr, "PnP5", True))
        Me.CheckEdit3.Location = New System.Drawing.Point(22, 147)
        Me.CheckEdit3.Name = "CheckEdit3"
        Me.CheckEdit3.Properties.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.CheckEdit3.Properties.Caption = "<image=#signal5_16x16> 4+ - úplná závislost (s péčí mimo pobytové služby)"
        Me.CheckEdit3.Size = New System.Drawing.Size(270, 19)
        Me.CheckEdit3.TabIndex = 5
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckEdit2)
        Me.GroupBox1.Controls.Add(Me.CheckEdit1)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 248)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(298, 71)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Výběr"
        '
        'CheckEdit2
        '
        Me.CheckEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFiltr, "ZobrazitVsePnP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckEdit2.Location = New System.Drawing.Point(21, 19)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Caption = "Zobrazit všechny PnP"
        Me.CheckEdit2.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.CheckEdit2.Properties.RadioGroupIndex = 1
        Me.CheckEdit2.Size = New System.Drawing.Size(271, 19)
        Me.CheckEdit2.TabIndex = 0
        Me.CheckEdit2.TabStop = False
        '
        'CheckEdit1
        '
        Me.CheckEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsFiltr, "ZobrazitPosledniPnP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckEdit1.Location = New System.Drawing.Point(21, 44)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "Zobrazit pouze poslední PnP"
        Me.CheckEdit1.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.CheckEdit1.Properties.RadioGroupIndex = 1
        Me.CheckEdit1.Size = New System.Drawing.Size(271, 19)
        Me.CheckEdit1.TabIndex = 1
        Me.CheckEdit1.TabStop = False
        '
        'frmZavislostFiltr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7!, 15!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(348, 380)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gpbSkupiny)
        Me.Controls.Add(Me.cmbOkrsek)
        Me.Controls.Add(Me.lblOkrsek)
        Me.Controls.Add(Me.cmbKlienti)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmZavislostFiltr"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.cmbKlienti, 0)
        Me.Controls.SetChildIndex(Me.lblOkrsek, 0)
        Me.Controls.SetChildIndex(Me.cmbOkrsek, 0)
        Me.Controls.SetChildIndex(Me.gpbSkupiny, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        CType(Me.bsFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkZadatele.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAktualni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkByvale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkArchiv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkArchivZadatelů.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSkupiny.ResumeLayout(False)
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbKlienti As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bsFiltr As System.Windows.Forms.BindingSource
    Friend WithEvents cmbOkrsek As System.Windows.Forms.ComboBox
    Friend WithEvents lblOkrsek As System.Windows.Forms.Label
    Friend WithEvents chkZadatele As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAktualni As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkByvale As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkArchiv As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkArchivZadatelů As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents gpbSkupiny As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckEdit2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit3 As DevExpress.XtraEditors.CheckEdit
End Class
