<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDialogKssKopie
    Inherits PELVALIX.frmDialog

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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDialogKssKopie))
        Me.chkStejnyKlient = New DevExpress.XtraEditors.CheckEdit
        Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
        Me.chkJinyKlient = New DevExpress.XtraEditors.CheckEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbKlienti = New System.Windows.Forms.ComboBox
        Me.chkViceKlientu = New DevExpress.XtraEditors.CheckEdit
        Me.imlTreeList = New DevExpress.Utils.ImageCollection(Me.components)
        Me.chkListKlienti = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.panTlacitka.SuspendLayout()
        CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkStejnyKlient.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkJinyKlient.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkViceKlientu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imlTreeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkListKlienti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panTlacitka
        '
        Me.panTlacitka.Location = New System.Drawing.Point(0, 292)
        Me.panTlacitka.Size = New System.Drawing.Size(453, 49)
        Me.panTlacitka.TabIndex = 7
        '
        'btnNapoveda
        '
        Me.btnNapoveda.Location = New System.Drawing.Point(14, 8)
        Me.btnNapoveda.Size = New System.Drawing.Size(117, 35)
        '
        'btn2
        '
        Me.btn2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn2.Location = New System.Drawing.Point(324, 7)
        Me.btn2.Size = New System.Drawing.Size(117, 35)
        Me.btn2.Text = "Storno"
        '
        'btn1
        '
        Me.btn1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn1.Location = New System.Drawing.Point(201, 7)
        Me.btn1.Size = New System.Drawing.Size(117, 35)
        Me.btn1.Text = "Vytvořit kopii..."
        '
        'txtText
        '
        Me.txtText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtText.Location = New System.Drawing.Point(58, 14)
        Me.txtText.Size = New System.Drawing.Size(324, 32)
        Me.txtText.Text = "Chcete vytvořit kopii pro stejného nebo pro jiného klienta?"
        '
        'picObrazek
        '
        Me.picObrazek.Image = Global.PELVALIX.My.Resources.Resources.tree32x32
        Me.picObrazek.Location = New System.Drawing.Point(14, 14)
        '
        'chkStejnyKlient
        '
        Me.chkStejnyKlient.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "STEJNY_KLIENT", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkStejnyKlient.Location = New System.Drawing.Point(51, 38)
        Me.chkStejnyKlient.Name = "chkStejnyKlient"
        Me.chkStejnyKlient.Properties.Caption = "Stejný klient"
        Me.chkStejnyKlient.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkStejnyKlient.Properties.RadioGroupIndex = 1
        Me.chkStejnyKlient.Size = New System.Drawing.Size(96, 19)
        Me.chkStejnyKlient.TabIndex = 1
        Me.chkStejnyKlient.TabStop = False
        '
        'bsData
        '
        Me.bsData.DataSource = GetType(PELVALIX.KSSKopie)
        '
        'chkJinyKlient
        '
        Me.chkJinyKlient.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "JINY_KLIENT", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkJinyKlient.Location = New System.Drawing.Point(51, 63)
        Me.chkJinyKlient.Name = "chkJinyKlient"
        Me.chkJinyKlient.Properties.Caption = "Jiný klient"
        Me.chkJinyKlient.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkJinyKlient.Properties.RadioGroupIndex = 1
        Me.chkJinyKlient.Size = New System.Drawing.Size(96, 19)
        Me.chkJinyKlient.TabIndex = 2
        Me.chkJinyKlient.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(50, 276)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(274, 15)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Jako datum kopie KSS bude použito dnešní datum."
        '
        'cmbKlienti
        '
        Me.cmbKlienti.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbKlienti.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbKlienti.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKlienti.FormattingEnabled = True
        Me.cmbKlienti.Location = New System.Drawing.Point(132, 63)
        Me.cmbKlienti.Name = "cmbKlienti"
        Me.cmbKlienti.Size = New System.Drawing.Size(309, 23)
        Me.cmbKlienti.TabIndex = 3
        '
        'chkViceKlientu
        '
        Me.chkViceKlientu.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsData, "VICE_KLIENTU", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkViceKlientu.Location = New System.Drawing.Point(51, 90)
        Me.chkViceKlientu.Name = "chkViceKlientu"
        Me.chkViceKlientu.Properties.Caption = "Více klientů"
        Me.chkViceKlientu.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkViceKlientu.Properties.RadioGroupIndex = 1
        Me.chkViceKlientu.Size = New System.Drawing.Size(78, 19)
        Me.chkViceKlientu.TabIndex = 4
        Me.chkViceKlientu.TabStop = False
        '
        'imlTreeList
        '
        Me.imlTreeList.ImageStream = CType(resources.GetObject("imlTreeList.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.imlTreeList.InsertImage(Global.PELVALIX.My.Resources.Resources.klienti16x16, "klienti16x16", GetType(Global.PELVALIX.My.Resources.Resources), 0)
        Me.imlTreeList.Images.SetKeyName(0, "klienti16x16")
        '
        'chkListKlienti
        '
        Me.chkListKlienti.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.bsData, "VICE_KLIENTU", True))
        Me.chkListKlienti.Location = New System.Drawing.Point(132, 92)
        Me.chkListKlienti.Name = "chkListKlienti"
        Me.chkListKlienti.Size = New System.Drawing.Size(309, 181)
        Me.chkListKlienti.TabIndex = 5
        '
        'frmDialogKssKopie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(453, 341)
        Me.Controls.Add(Me.chkListKlienti)
        Me.Controls.Add(Me.chkViceKlientu)
        Me.Controls.Add(Me.cmbKlienti)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkJinyKlient)
        Me.Controls.Add(Me.chkStejnyKlient)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Name = "frmDialogKssKopie"
        Me.Text = "Kopie Karty sociálních služeb"
        Me.Controls.SetChildIndex(Me.panTlacitka, 0)
        Me.Controls.SetChildIndex(Me.picObrazek, 0)
        Me.Controls.SetChildIndex(Me.txtText, 0)
        Me.Controls.SetChildIndex(Me.chkStejnyKlient, 0)
        Me.Controls.SetChildIndex(Me.chkJinyKlient, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.cmbKlienti, 0)
        Me.Controls.SetChildIndex(Me.chkViceKlientu, 0)
        Me.Controls.SetChildIndex(Me.chkListKlienti, 0)
        Me.panTlacitka.ResumeLayout(False)
        CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkStejnyKlient.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkJinyKlient.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkViceKlientu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imlTreeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkListKlienti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkStejnyKlient As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkJinyKlient As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbKlienti As System.Windows.Forms.ComboBox
    Friend WithEvents bsData As System.Windows.Forms.BindingSource
    Friend WithEvents chkViceKlientu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents imlTreeList As DevExpress.Utils.ImageCollection
    Friend WithEvents chkListKlienti As DevExpress.XtraEditors.CheckedListBoxControl
End Class
