<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZalozky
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZalozky))
        Me.btnDolu = New DevExpress.XtraEditors.SimpleButton
        Me.btnNahoru = New DevExpress.XtraEditors.SimpleButton
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton
        Me.btnStorno = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton
        Me.TreeList = New DevExpress.XtraTreeList.TreeList
        Me.TreeListColumn2 = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.TreeListColumn1 = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.imlInfoPanel = New DevExpress.Utils.ImageCollection(Me.components)
        Me.lnkVychozi = New System.Windows.Forms.LinkLabel
        CType(Me.TreeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imlInfoPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDolu
        '
        Me.btnDolu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDolu.Appearance.Options.UseTextOptions = True
        Me.btnDolu.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnDolu.Image = My.Resources.Resources.dolu16x16
        Me.btnDolu.Location = New System.Drawing.Point(255, 53)
        Me.btnDolu.Name = "btnDolu"
        Me.btnDolu.Size = New System.Drawing.Size(112, 32)
        Me.btnDolu.TabIndex = 2
        Me.btnDolu.Text = "Dolu"
        Me.btnDolu.ToolTip = "Posune záložku níže"
        '
        'btnNahoru
        '
        Me.btnNahoru.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNahoru.Appearance.Options.UseTextOptions = True
        Me.btnNahoru.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnNahoru.Image = My.Resources.Resources.nahoru16x16
        Me.btnNahoru.Location = New System.Drawing.Point(255, 14)
        Me.btnNahoru.Name = "btnNahoru"
        Me.btnNahoru.Size = New System.Drawing.Size(112, 32)
        Me.btnNahoru.TabIndex = 1
        Me.btnNahoru.Text = "Nahoru"
        Me.btnNahoru.ToolTip = "Posune záložku výše"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Appearance.Options.UseTextOptions = True
        Me.btnOK.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Image = My.Resources.Resources.ok16x16
        Me.btnOK.Location = New System.Drawing.Point(255, 92)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(112, 32)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "Ok"
        '
        'btnStorno
        '
        Me.btnStorno.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStorno.Appearance.Options.UseTextOptions = True
        Me.btnStorno.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnStorno.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnStorno.Location = New System.Drawing.Point(255, 132)
        Me.btnStorno.Name = "btnStorno"
        Me.btnStorno.Size = New System.Drawing.Size(112, 32)
        Me.btnStorno.TabIndex = 4
        Me.btnStorno.Text = "Storno"
        Me.btnStorno.ToolTip = "Posune záložku níže"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.Appearance.Options.UseTextOptions = True
        Me.SimpleButton3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SimpleButton3.Image = My.Resources.Resources.help16x16
        Me.SimpleButton3.Location = New System.Drawing.Point(255, 171)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(112, 32)
        Me.SimpleButton3.TabIndex = 5
        Me.SimpleButton3.Text = "Nápověda"
        '
        'TreeList
        '
        Me.TreeList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TreeList.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.TreeListColumn2, Me.TreeListColumn1})
        Me.TreeList.Location = New System.Drawing.Point(14, 14)
        Me.TreeList.Name = "TreeList"
        Me.TreeList.OptionsBehavior.AllowRecursiveNodeChecking = True
        Me.TreeList.OptionsBehavior.Editable = False
        Me.TreeList.OptionsView.ShowCheckBoxes = True
        Me.TreeList.OptionsView.ShowHorzLines = False
        Me.TreeList.OptionsView.ShowVertLines = False
        Me.TreeList.Size = New System.Drawing.Size(234, 373)
        Me.TreeList.StateImageList = Me.imlInfoPanel
        Me.TreeList.TabIndex = 0
        '
        'TreeListColumn2
        '
        Me.TreeListColumn2.Caption = "Záložka"
        Me.TreeListColumn2.FieldName = "LABEL"
        Me.TreeListColumn2.MinWidth = 49
        Me.TreeListColumn2.Name = "TreeListColumn2"
        Me.TreeListColumn2.Visible = True
        Me.TreeListColumn2.VisibleIndex = 0
        '
        'TreeListColumn1
        '
        Me.TreeListColumn1.FieldName = "ZALOZKA"
        Me.TreeListColumn1.Name = "TreeListColumn1"
        '
        'imlInfoPanel
        '
        Me.imlInfoPanel.ImageStream = CType(resources.GetObject("imlInfoPanel.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.imlInfoPanel.Images.SetKeyName(0, "zalozka16x16.png")
        '
        'lnkVychozi
        '
        Me.lnkVychozi.AutoSize = True
        Me.lnkVychozi.Location = New System.Drawing.Point(14, 390)
        Me.lnkVychozi.Name = "lnkVychozi"
        Me.lnkVychozi.Size = New System.Drawing.Size(100, 15)
        Me.lnkVychozi.TabIndex = 6
        Me.lnkVychozi.TabStop = True
        Me.lnkVychozi.Text = "výchozí nastavení"
        '
        'frmZalozky
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnStorno
        Me.ClientSize = New System.Drawing.Size(381, 415)
        Me.Controls.Add(Me.lnkVychozi)
        Me.Controls.Add(Me.TreeList)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.btnStorno)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnDolu)
        Me.Controls.Add(Me.btnNahoru)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = My.Resources.Resources.hlavni_ikona_aplikace
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZalozky"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Výběr záložek"
        CType(Me.TreeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imlInfoPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnDolu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNahoru As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnStorno As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TreeList As DevExpress.XtraTreeList.TreeList
    Friend WithEvents TreeListColumn2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TreeListColumn1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents imlInfoPanel As DevExpress.Utils.ImageCollection
    Friend WithEvents lnkVychozi As System.Windows.Forms.LinkLabel
End Class
