<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTisk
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
    Private Sub InitializeComponent()
        Me.viewer = New GrapeCity.ActiveReports.Viewer.Win.Viewer
        Me.panButtons = New System.Windows.Forms.Panel
        Me.btnPDFPodpis = New DevExpress.XtraEditors.SimpleButton
        Me.btnNapoveda = New DevExpress.XtraEditors.SimpleButton
        Me.btnRTF = New DevExpress.XtraEditors.SimpleButton
        Me.btnZvyraznit = New DevExpress.XtraEditors.CheckButton
        Me.btnCustomize = New DevExpress.XtraEditors.SimpleButton
        Me.btnTIFF = New DevExpress.XtraEditors.SimpleButton
        Me.btnXLS = New DevExpress.XtraEditors.SimpleButton
        Me.btnPDF = New DevExpress.XtraEditors.SimpleButton
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton
        Me.panDynamicReport = New System.Windows.Forms.Panel
        Me.panRight = New System.Windows.Forms.Panel
        Me.panButtons.SuspendLayout()
        Me.panRight.SuspendLayout()
        Me.SuspendLayout()
        '
        'viewer
        '
        Me.viewer.BackColor = System.Drawing.SystemColors.Control
        Me.viewer.CurrentPage = 0
        Me.viewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.viewer.Location = New System.Drawing.Point(0, 0)
        Me.viewer.Name = "viewer"
        Me.viewer.PreviewPages = 0
        Me.viewer.Sidebar.ParametersPanel.ContextMenu = Nothing
        Me.viewer.Sidebar.ParametersPanel.Width = 200
        Me.viewer.Sidebar.SearchPanel.ContextMenu = Nothing
        Me.viewer.Sidebar.SearchPanel.Width = 200
        Me.viewer.Sidebar.ThumbnailsPanel.ContextMenu = Nothing
        Me.viewer.Sidebar.ThumbnailsPanel.Width = 200
        Me.viewer.Sidebar.ThumbnailsPanel.Zoom = 0.1R
        Me.viewer.Sidebar.TocPanel.ContextMenu = Nothing
        Me.viewer.Sidebar.TocPanel.Expanded = True
        Me.viewer.Sidebar.TocPanel.Text = "Table Of Contents"
        Me.viewer.Sidebar.TocPanel.Width = 200
        Me.viewer.Sidebar.Width = 200
        Me.viewer.Size = New System.Drawing.Size(718, 439)
        Me.viewer.TabIndex = 0
        '
        'panButtons
        '
        Me.panButtons.Controls.Add(Me.btnPDFPodpis)
        Me.panButtons.Controls.Add(Me.btnNapoveda)
        Me.panButtons.Controls.Add(Me.btnRTF)
        Me.panButtons.Controls.Add(Me.btnZvyraznit)
        Me.panButtons.Controls.Add(Me.btnCustomize)
        Me.panButtons.Controls.Add(Me.btnTIFF)
        Me.panButtons.Controls.Add(Me.btnXLS)
        Me.panButtons.Controls.Add(Me.btnPDF)
        Me.panButtons.Controls.Add(Me.btnOk)
        Me.panButtons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panButtons.Location = New System.Drawing.Point(0, 18)
        Me.panButtons.Name = "panButtons"
        Me.panButtons.Size = New System.Drawing.Size(148, 421)
        Me.panButtons.TabIndex = 1
        '
        'btnPDFPodpis
        '
        Me.btnPDFPodpis.Appearance.Options.UseTextOptions = True
        Me.btnPDFPodpis.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnPDFPodpis.Image = My.Resources.Resources.pdf_sign16x16
        Me.btnPDFPodpis.Location = New System.Drawing.Point(3, 71)
        Me.btnPDFPodpis.Name = "btnPDFPodpis"
        Me.btnPDFPodpis.Size = New System.Drawing.Size(133, 28)
        Me.btnPDFPodpis.TabIndex = 2
        Me.btnPDFPodpis.Text = "Podepsat PDF"
        Me.btnPDFPodpis.ToolTip = "Po zvolení validního certifikátu uloží PDF jako podepsaný dokument."
        '
        'btnNapoveda
        '
        Me.btnNapoveda.Appearance.Options.UseTextOptions = True
        Me.btnNapoveda.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnNapoveda.Image = My.Resources.Resources.help16x16
        Me.btnNapoveda.Location = New System.Drawing.Point(3, 207)
        Me.btnNapoveda.Name = "btnNapoveda"
        Me.btnNapoveda.Size = New System.Drawing.Size(133, 28)
        Me.btnNapoveda.TabIndex = 6
        Me.btnNapoveda.Text = "Nápověda"
        '
        'btnRTF
        '
        Me.btnRTF.Appearance.Options.UseTextOptions = True
        Me.btnRTF.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnRTF.Image = My.Resources.Resources.word16x16
        Me.btnRTF.Location = New System.Drawing.Point(3, 139)
        Me.btnRTF.Name = "btnRTF"
        Me.btnRTF.Size = New System.Drawing.Size(133, 28)
        Me.btnRTF.TabIndex = 4
        Me.btnRTF.Text = "Jako RTF"
        '
        'btnZvyraznit
        '
        Me.btnZvyraznit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnZvyraznit.Appearance.Options.UseTextOptions = True
        Me.btnZvyraznit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnZvyraznit.Image = My.Resources.Resources.allowed16x16
        Me.btnZvyraznit.Location = New System.Drawing.Point(4, 347)
        Me.btnZvyraznit.Name = "btnZvyraznit"
        Me.btnZvyraznit.Size = New System.Drawing.Size(132, 28)
        Me.btnZvyraznit.TabIndex = 7
        Me.btnZvyraznit.Text = "Zvýraznit pole"
        Me.btnZvyraznit.ToolTip = "Zvýrazní/znevýrazní přizpůsobitelná políčka"
        Me.btnZvyraznit.Visible = False
        '
        'btnCustomize
        '
        Me.btnCustomize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCustomize.Appearance.Options.UseTextOptions = True
        Me.btnCustomize.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnCustomize.Image = My.Resources.Resources.open16x16
        Me.btnCustomize.Location = New System.Drawing.Point(3, 381)
        Me.btnCustomize.Name = "btnCustomize"
        Me.btnCustomize.Size = New System.Drawing.Size(133, 28)
        Me.btnCustomize.TabIndex = 8
        Me.btnCustomize.Text = "Přizpůsobit ..."
        '
        'btnTIFF
        '
        Me.btnTIFF.Appearance.Options.UseTextOptions = True
        Me.btnTIFF.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnTIFF.Image = My.Resources.Resources.tiff16x16
        Me.btnTIFF.Location = New System.Drawing.Point(3, 105)
        Me.btnTIFF.Name = "btnTIFF"
        Me.btnTIFF.Size = New System.Drawing.Size(133, 28)
        Me.btnTIFF.TabIndex = 3
        Me.btnTIFF.Text = "Jako TIFF"
        '
        'btnXLS
        '
        Me.btnXLS.Appearance.Options.UseTextOptions = True
        Me.btnXLS.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnXLS.Image = My.Resources.Resources.excel16x16
        Me.btnXLS.Location = New System.Drawing.Point(3, 3)
        Me.btnXLS.Name = "btnXLS"
        Me.btnXLS.Size = New System.Drawing.Size(133, 28)
        Me.btnXLS.TabIndex = 0
        Me.btnXLS.Text = "Jako XLS"
        '
        'btnPDF
        '
        Me.btnPDF.Appearance.Options.UseTextOptions = True
        Me.btnPDF.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnPDF.Image = My.Resources.Resources.pdf16x16
        Me.btnPDF.Location = New System.Drawing.Point(3, 37)
        Me.btnPDF.Name = "btnPDF"
        Me.btnPDF.Size = New System.Drawing.Size(133, 28)
        Me.btnPDF.TabIndex = 1
        Me.btnPDF.Text = "Jako PDF"
        '
        'btnOk
        '
        Me.btnOk.Appearance.Options.UseTextOptions = True
        Me.btnOk.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnOk.Image = My.Resources.Resources.ok16x16
        Me.btnOk.Location = New System.Drawing.Point(3, 173)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(133, 28)
        Me.btnOk.TabIndex = 5
        Me.btnOk.Text = "Ok"
        '
        'panDynamicReport
        '
        Me.panDynamicReport.Dock = System.Windows.Forms.DockStyle.Top
        Me.panDynamicReport.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.panDynamicReport.Location = New System.Drawing.Point(0, 0)
        Me.panDynamicReport.Name = "panDynamicReport"
        Me.panDynamicReport.Size = New System.Drawing.Size(148, 18)
        Me.panDynamicReport.TabIndex = 0
        '
        'panRight
        '
        Me.panRight.Controls.Add(Me.panButtons)
        Me.panRight.Controls.Add(Me.panDynamicReport)
        Me.panRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.panRight.Location = New System.Drawing.Point(718, 0)
        Me.panRight.Name = "panRight"
        Me.panRight.Size = New System.Drawing.Size(148, 439)
        Me.panRight.TabIndex = 1
        '
        'frmTisk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(866, 439)
        Me.Controls.Add(Me.viewer)
        Me.Controls.Add(Me.panRight)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Icon = My.Resources.Resources.tisk_ikona
        Me.Name = "frmTisk"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tisková sestava"
        Me.panButtons.ResumeLayout(False)
        Me.panRight.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents viewer As GrapeCity.ActiveReports.Viewer.Win.Viewer
    Friend WithEvents panButtons As System.Windows.Forms.Panel
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPDF As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnXLS As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTIFF As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCustomize As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnZvyraznit As DevExpress.XtraEditors.CheckButton
    Friend WithEvents panDynamicReport As System.Windows.Forms.Panel
    Friend WithEvents panRight As System.Windows.Forms.Panel
    Friend WithEvents btnRTF As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNapoveda As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPDFPodpis As DevExpress.XtraEditors.SimpleButton
End Class
