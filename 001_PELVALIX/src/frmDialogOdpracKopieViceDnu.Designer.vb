<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDialogOdpracKopieViceDnu
    Inherits PELVALIX.frmDialog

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDialogOdpracKopieViceDnu))
        Me.cklDatumy = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.btnOznacitVsDny = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOznacitSoNeSv = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOdznacitSoNeSv = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOdznacitVsDny = New DevExpress.XtraEditors.SimpleButton()
        Me.panTlacitka.SuspendLayout()
        CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cklDatumy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panTlacitka
        '
        Me.panTlacitka.Location = New System.Drawing.Point(0, 266)
        Me.panTlacitka.Size = New System.Drawing.Size(461, 49)
        Me.panTlacitka.TabIndex = 6
        '
        'btnNapoveda
        '
        Me.btnNapoveda.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnNapoveda.Appearance.Options.UseFont = True
        Me.btnNapoveda.Appearance.Options.UseTextOptions = True
        Me.btnNapoveda.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        '
        'btn2
        '
        Me.btn2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btn2.Appearance.Options.UseFont = True
        Me.btn2.Appearance.Options.UseTextOptions = True
        Me.btn2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btn2.Location = New System.Drawing.Point(349, 7)
        Me.btn2.Text = "Storno"
        '
        'btn1
        '
        Me.btn1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btn1.Appearance.Options.UseFont = True
        Me.btn1.Appearance.Options.UseTextOptions = True
        Me.btn1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btn1.Location = New System.Drawing.Point(243, 7)
        Me.btn1.Text = "Vytvořit"
        '
        'txtText
        '
        Me.txtText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtText.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtText.Size = New System.Drawing.Size(373, 32)
        Me.txtText.Text = "Zvolte ze seznamu dny, do kterých se nakopírují označené směny."
        '
        'cklDatumy
        '
        Me.cklDatumy.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cklDatumy.CheckOnClick = True
        Me.cklDatumy.Location = New System.Drawing.Point(53, 47)
        Me.cklDatumy.Name = "cklDatumy"
        Me.cklDatumy.Size = New System.Drawing.Size(208, 213)
        Me.cklDatumy.TabIndex = 1
        '
        'btnOznacitVsDny
        '
        Me.btnOznacitVsDny.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOznacitVsDny.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnOznacitVsDny.Appearance.Options.UseFont = True
        Me.btnOznacitVsDny.Appearance.Options.UseTextOptions = True
        Me.btnOznacitVsDny.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnOznacitVsDny.Image = Global.PELVALIX.My.Resources.Resources.oznacit16x16
        Me.btnOznacitVsDny.Location = New System.Drawing.Point(267, 47)
        Me.btnOznacitVsDny.Name = "btnOznacitVsDny"
        Me.btnOznacitVsDny.Size = New System.Drawing.Size(156, 30)
        Me.btnOznacitVsDny.TabIndex = 2
        Me.btnOznacitVsDny.Text = "Označit všední dny"
        '
        'btnOznacitSoNeSv
        '
        Me.btnOznacitSoNeSv.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOznacitSoNeSv.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnOznacitSoNeSv.Appearance.Options.UseFont = True
        Me.btnOznacitSoNeSv.Appearance.Options.UseTextOptions = True
        Me.btnOznacitSoNeSv.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnOznacitSoNeSv.Image = Global.PELVALIX.My.Resources.Resources.oznacit16x16
        Me.btnOznacitSoNeSv.Location = New System.Drawing.Point(267, 83)
        Me.btnOznacitSoNeSv.Name = "btnOznacitSoNeSv"
        Me.btnOznacitSoNeSv.Size = New System.Drawing.Size(156, 30)
        Me.btnOznacitSoNeSv.TabIndex = 3
        Me.btnOznacitSoNeSv.Text = "Označit so, ne svátky"
        '
        'btnOdznacitSoNeSv
        '
        Me.btnOdznacitSoNeSv.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOdznacitSoNeSv.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnOdznacitSoNeSv.Appearance.Options.UseFont = True
        Me.btnOdznacitSoNeSv.Appearance.Options.UseTextOptions = True
        Me.btnOdznacitSoNeSv.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnOdznacitSoNeSv.Image = CType(resources.GetObject("btnOdznacitSoNeSv.Image"), System.Drawing.Image)
        Me.btnOdznacitSoNeSv.Location = New System.Drawing.Point(267, 155)
        Me.btnOdznacitSoNeSv.Name = "btnOdznacitSoNeSv"
        Me.btnOdznacitSoNeSv.Size = New System.Drawing.Size(156, 30)
        Me.btnOdznacitSoNeSv.TabIndex = 5
        Me.btnOdznacitSoNeSv.Text = "Odznačit so, ne svátky"
        '
        'btnOdznacitVsDny
        '
        Me.btnOdznacitVsDny.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOdznacitVsDny.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnOdznacitVsDny.Appearance.Options.UseFont = True
        Me.btnOdznacitVsDny.Appearance.Options.UseTextOptions = True
        Me.btnOdznacitVsDny.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnOdznacitVsDny.Image = CType(resources.GetObject("btnOdznacitVsDny.Image"), System.Drawing.Image)
        Me.btnOdznacitVsDny.Location = New System.Drawing.Point(267, 119)
        Me.btnOdznacitVsDny.Name = "btnOdznacitVsDny"
        Me.btnOdznacitVsDny.Size = New System.Drawing.Size(156, 30)
        Me.btnOdznacitVsDny.TabIndex = 4
        Me.btnOdznacitVsDny.Text = "Odznačit všední dny"
        '
        'frmDialogOdpracKopieViceDnu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(461, 315)
        Me.Controls.Add(Me.btnOdznacitSoNeSv)
        Me.Controls.Add(Me.btnOdznacitVsDny)
        Me.Controls.Add(Me.btnOznacitSoNeSv)
        Me.Controls.Add(Me.btnOznacitVsDny)
        Me.Controls.Add(Me.cklDatumy)
        Me.Name = "frmDialogOdpracKopieViceDnu"
        Me.Text = "Kopírovat směny"
        Me.Controls.SetChildIndex(Me.panTlacitka, 0)
        Me.Controls.SetChildIndex(Me.picObrazek, 0)
        Me.Controls.SetChildIndex(Me.txtText, 0)
        Me.Controls.SetChildIndex(Me.cklDatumy, 0)
        Me.Controls.SetChildIndex(Me.btnOznacitVsDny, 0)
        Me.Controls.SetChildIndex(Me.btnOznacitSoNeSv, 0)
        Me.Controls.SetChildIndex(Me.btnOdznacitVsDny, 0)
        Me.Controls.SetChildIndex(Me.btnOdznacitSoNeSv, 0)
        Me.panTlacitka.ResumeLayout(False)
        CType(Me.picObrazek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cklDatumy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cklDatumy As DevExpress.XtraEditors.CheckedListBoxControl
    Public WithEvents btnOznacitVsDny As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnOznacitSoNeSv As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnOdznacitSoNeSv As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnOdznacitVsDny As DevExpress.XtraEditors.SimpleButton
End Class
