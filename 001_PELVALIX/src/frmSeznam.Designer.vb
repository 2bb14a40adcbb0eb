<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSeznam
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
      Me.bsData = New System.Windows.Forms.BindingSource(Me.components)
      Me._tl_2 = New DevExpress.XtraEditors.SimpleButton()
      Me._tl_1 = New DevExpress.XtraEditors.SimpleButton()
      Me._tl_0 = New DevExpress.XtraEditors.SimpleButton()
      Me.lblPocetRadku = New System.Windows.Forms.Label()
      Me.Label1 = New System.Windows.Forms.Label()
      Me.btnFiltrovat = New DevExpress.XtraEditors.SimpleButton()
      Me.btnOdznacitViditelne = New DevExpress.XtraEditors.SimpleButton()
      Me.btnOznacitViditelne = New DevExpress.XtraEditors.SimpleButton()
      Me.btnOdznacitVse = New DevExpress.XtraEditors.SimpleButton()
      Me.btnOznacitVse = New DevExpress.XtraEditors.SimpleButton()
      Me.grdTabulka = New DevExpress.XtraGrid.GridControl()
      Me.grdTabulkaView = New DevExpress.XtraGrid.Views.Grid.GridView()
      CType(Me.bsData, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.SuspendLayout()
      '
      '_tl_2
      '
      Me._tl_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me._tl_2.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
      Me._tl_2.Appearance.Options.UseForeColor = True
      Me._tl_2.Appearance.Options.UseTextOptions = True
      Me._tl_2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me._tl_2.Cursor = System.Windows.Forms.Cursors.Default
      Me._tl_2.Image = Global.PELVALIX.My.Resources.Resources.help16x16
      Me._tl_2.Location = New System.Drawing.Point(614, 485)
      Me._tl_2.Name = "_tl_2"
      Me._tl_2.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me._tl_2.Size = New System.Drawing.Size(105, 32)
      Me._tl_2.TabIndex = 10
      Me._tl_2.Text = "Nápověda"
      '
      '_tl_1
      '
      Me._tl_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me._tl_1.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
      Me._tl_1.Appearance.Options.UseForeColor = True
      Me._tl_1.Appearance.Options.UseTextOptions = True
      Me._tl_1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me._tl_1.Cursor = System.Windows.Forms.Cursors.Default
      Me._tl_1.DialogResult = System.Windows.Forms.DialogResult.Cancel
      Me._tl_1.Image = Global.PELVALIX.My.Resources.Resources.cancel16x16
      Me._tl_1.Location = New System.Drawing.Point(502, 485)
      Me._tl_1.Name = "_tl_1"
      Me._tl_1.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me._tl_1.Size = New System.Drawing.Size(105, 32)
      Me._tl_1.TabIndex = 9
      Me._tl_1.Text = "Zrušit"
      '
      '_tl_0
      '
      Me._tl_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me._tl_0.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
      Me._tl_0.Appearance.Options.UseForeColor = True
      Me._tl_0.Appearance.Options.UseTextOptions = True
      Me._tl_0.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me._tl_0.Cursor = System.Windows.Forms.Cursors.Default
      Me._tl_0.DialogResult = System.Windows.Forms.DialogResult.OK
      Me._tl_0.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
      Me._tl_0.Location = New System.Drawing.Point(390, 485)
      Me._tl_0.Name = "_tl_0"
      Me._tl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me._tl_0.Size = New System.Drawing.Size(105, 32)
      Me._tl_0.TabIndex = 8
      Me._tl_0.Text = "Ok"
      '
      'lblPocetRadku
      '
      Me.lblPocetRadku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
      Me.lblPocetRadku.AutoSize = True
      Me.lblPocetRadku.Location = New System.Drawing.Point(194, 485)
      Me.lblPocetRadku.Name = "lblPocetRadku"
      Me.lblPocetRadku.Size = New System.Drawing.Size(16, 15)
      Me.lblPocetRadku.TabIndex = 7
      Me.lblPocetRadku.Text = "..."
      Me.lblPocetRadku.Visible = False
      '
      'Label1
      '
      Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
      Me.Label1.AutoSize = True
      Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
      Me.Label1.Location = New System.Drawing.Point(14, 485)
      Me.Label1.Name = "Label1"
      Me.Label1.Size = New System.Drawing.Size(145, 15)
      Me.Label1.TabIndex = 6
      Me.Label1.Text = "Počet označených řádků:"
      Me.Label1.Visible = False
      '
      'btnFiltrovat
      '
      Me.btnFiltrovat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnFiltrovat.Appearance.Options.UseTextOptions = True
      Me.btnFiltrovat.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.btnFiltrovat.Image = Global.PELVALIX.My.Resources.Resources.filtr16x16
      Me.btnFiltrovat.Location = New System.Drawing.Point(588, 14)
      Me.btnFiltrovat.Name = "btnFiltrovat"
      Me.btnFiltrovat.Size = New System.Drawing.Size(131, 32)
      Me.btnFiltrovat.TabIndex = 1
      Me.btnFiltrovat.Text = "&Filtrovat"
      '
      'btnOdznacitViditelne
      '
      Me.btnOdznacitViditelne.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnOdznacitViditelne.Appearance.Options.UseTextOptions = True
      Me.btnOdznacitViditelne.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.btnOdznacitViditelne.Image = Global.PELVALIX.My.Resources.Resources.delete16x16
      Me.btnOdznacitViditelne.Location = New System.Drawing.Point(588, 171)
      Me.btnOdznacitViditelne.Name = "btnOdznacitViditelne"
      Me.btnOdznacitViditelne.Size = New System.Drawing.Size(131, 32)
      Me.btnOdznacitViditelne.TabIndex = 5
      Me.btnOdznacitViditelne.Text = "Odznačit viditelné"
      '
      'btnOznacitViditelne
      '
      Me.btnOznacitViditelne.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnOznacitViditelne.Appearance.Options.UseTextOptions = True
      Me.btnOznacitViditelne.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.btnOznacitViditelne.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
      Me.btnOznacitViditelne.Location = New System.Drawing.Point(588, 92)
      Me.btnOznacitViditelne.Name = "btnOznacitViditelne"
      Me.btnOznacitViditelne.Size = New System.Drawing.Size(131, 32)
      Me.btnOznacitViditelne.TabIndex = 3
      Me.btnOznacitViditelne.Text = "Označit viditelné"
      '
      'btnOdznacitVse
      '
      Me.btnOdznacitVse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnOdznacitVse.Appearance.Options.UseTextOptions = True
      Me.btnOdznacitVse.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.btnOdznacitVse.Image = Global.PELVALIX.My.Resources.Resources.delete16x16
      Me.btnOdznacitVse.Location = New System.Drawing.Point(588, 132)
      Me.btnOdznacitVse.Name = "btnOdznacitVse"
      Me.btnOdznacitVse.Size = New System.Drawing.Size(131, 32)
      Me.btnOdznacitVse.TabIndex = 4
      Me.btnOdznacitVse.Text = "Odznačit vše"
      '
      'btnOznacitVse
      '
      Me.btnOznacitVse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.btnOznacitVse.Appearance.Options.UseTextOptions = True
      Me.btnOznacitVse.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.btnOznacitVse.Image = Global.PELVALIX.My.Resources.Resources.ok16x16
      Me.btnOznacitVse.Location = New System.Drawing.Point(588, 53)
      Me.btnOznacitVse.Name = "btnOznacitVse"
      Me.btnOznacitVse.Size = New System.Drawing.Size(131, 32)
      Me.btnOznacitVse.TabIndex = 2
      Me.btnOznacitVse.Text = "Označit &vše"
      '
      'grdTabulka
      '
      Me.grdTabulka.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
      Me.grdTabulka.Location = New System.Drawing.Point(14, 14)
      Me.grdTabulka.MainView = Me.grdTabulkaView
      Me.grdTabulka.Name = "grdTabulka"
      Me.grdTabulka.Size = New System.Drawing.Size(567, 464)
      Me.grdTabulka.TabIndex = 0
      Me.grdTabulka.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdTabulkaView})
      '
      'grdTabulkaView
      '
      Me.grdTabulkaView.GridControl = Me.grdTabulka
      Me.grdTabulkaView.Name = "grdTabulkaView"
      Me.grdTabulkaView.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
      Me.grdTabulkaView.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
      '
      'frmSeznam
      '
      Me.AcceptButton = Me._tl_0
      Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.CancelButton = Me._tl_1
      Me.ClientSize = New System.Drawing.Size(733, 531)
      Me.Controls.Add(Me.lblPocetRadku)
      Me.Controls.Add(Me.Label1)
      Me.Controls.Add(Me.btnFiltrovat)
      Me.Controls.Add(Me.btnOdznacitViditelne)
      Me.Controls.Add(Me.btnOznacitViditelne)
      Me.Controls.Add(Me.btnOdznacitVse)
      Me.Controls.Add(Me.btnOznacitVse)
      Me.Controls.Add(Me.grdTabulka)
      Me.Controls.Add(Me._tl_2)
      Me.Controls.Add(Me._tl_1)
      Me.Controls.Add(Me._tl_0)
      Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
      Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
      Me.Icon = Global.PELVALIX.My.Resources.Resources.checklist_ikona
      Me.MaximizeBox = False
      Me.MinimizeBox = False
      Me.Name = "frmSeznam"
      Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
      Me.Text = "Seznam"
      CType(Me.bsData, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.grdTabulka, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.grdTabulkaView, System.ComponentModel.ISupportInitialize).EndInit()
      Me.ResumeLayout(False)
      Me.PerformLayout()

   End Sub
   Friend WithEvents bsData As System.Windows.Forms.BindingSource
   Public WithEvents _tl_2 As DevExpress.XtraEditors.SimpleButton
   Public WithEvents _tl_1 As DevExpress.XtraEditors.SimpleButton
   Public WithEvents _tl_0 As DevExpress.XtraEditors.SimpleButton
   Friend WithEvents lblPocetRadku As System.Windows.Forms.Label
   Friend WithEvents Label1 As System.Windows.Forms.Label
   Friend WithEvents btnFiltrovat As DevExpress.XtraEditors.SimpleButton
   Friend WithEvents btnOdznacitViditelne As DevExpress.XtraEditors.SimpleButton
   Friend WithEvents btnOznacitViditelne As DevExpress.XtraEditors.SimpleButton
   Friend WithEvents btnOdznacitVse As DevExpress.XtraEditors.SimpleButton
   Friend WithEvents btnOznacitVse As DevExpress.XtraEditors.SimpleButton
   Friend WithEvents grdTabulka As DevExpress.XtraGrid.GridControl
   Friend WithEvents grdTabulkaView As DevExpress.XtraGrid.Views.Grid.GridView
End Class
