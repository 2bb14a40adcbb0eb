Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraScheduler

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSmenyVizualizace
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSmenyVizualizace))
        Dim TimeRuler1 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler2 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Me.btnTisk = New DevExpress.XtraEditors.SimpleButton()
        Me.ViewNavigatorRibbonPageGroup1 = New DevExpress.XtraScheduler.UI.ViewNavigatorRibbonPageGroup()
        Me.ViewNavigatorBackwardItem1 = New DevExpress.XtraScheduler.UI.ViewNavigatorBackwardItem()
        Me.ViewNavigatorForwardItem1 = New DevExpress.XtraScheduler.UI.ViewNavigatorForwardItem()
        Me.ViewNavigatorTodayItem1 = New DevExpress.XtraScheduler.UI.ViewNavigatorTodayItem()
        Me.ViewNavigatorZoomInItem1 = New DevExpress.XtraScheduler.UI.ViewNavigatorZoomInItem()
        Me.ViewNavigatorZoomOutItem1 = New DevExpress.XtraScheduler.UI.ViewNavigatorZoomOutItem()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.cmbPecovatelka2 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemSearchLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnPracovnik = New DevExpress.XtraBars.BarButtonItem()
        Me.ViewSelectorRibbonPageGroup1 = New DevExpress.XtraScheduler.UI.ViewSelectorRibbonPageGroup()
        Me.ViewSelectorItem1 = New DevExpress.XtraScheduler.UI.ViewSelectorItem()
        Me.ViewSelectorItem2 = New DevExpress.XtraScheduler.UI.ViewSelectorItem()
        Me.ViewSelectorItem3 = New DevExpress.XtraScheduler.UI.ViewSelectorItem()
        Me.ViewSelectorItem4 = New DevExpress.XtraScheduler.UI.ViewSelectorItem()
        Me.ViewSelectorItem5 = New DevExpress.XtraScheduler.UI.ViewSelectorItem()
        Me.ViewNavigatorRibbonPage1 = New DevExpress.XtraScheduler.UI.ViewNavigatorRibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.btnNovyOdprac = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNovyNeodprac = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSmazat = New DevExpress.XtraBars.BarButtonItem()
        Me.SchedulerStorage1 = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
        Me.DateNavigator1 = New DevExpress.XtraScheduler.DateNavigator()
        Me.SchedulerControl1 = New DevExpress.XtraScheduler.SchedulerControl()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonViewNavigator1 = New DevExpress.XtraScheduler.UI.RibbonViewNavigator()
        Me.RibbonViewSelector1 = New DevExpress.XtraScheduler.UI.RibbonViewSelector(Me.components)
        Me.cmdNapoveda = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOk = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPDF = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchedulerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonViewNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonViewSelector1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnTisk
        '
        Me.btnTisk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTisk.Appearance.Options.UseTextOptions = True
        Me.btnTisk.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnTisk.Image = My.Resources.Resources.tisk16x16
        Me.btnTisk.Location = New System.Drawing.Point(879, 415)
        Me.btnTisk.Name = "btnTisk"
        Me.btnTisk.Size = New System.Drawing.Size(147, 32)
        Me.btnTisk.TabIndex = 3
        Me.btnTisk.Text = "Tisk..."
        '
        'ViewNavigatorRibbonPageGroup1
        '
        Me.ViewNavigatorRibbonPageGroup1.ItemLinks.Add(Me.ViewNavigatorBackwardItem1)
        Me.ViewNavigatorRibbonPageGroup1.ItemLinks.Add(Me.ViewNavigatorForwardItem1)
        Me.ViewNavigatorRibbonPageGroup1.ItemLinks.Add(Me.ViewNavigatorTodayItem1)
        Me.ViewNavigatorRibbonPageGroup1.ItemLinks.Add(Me.ViewNavigatorZoomInItem1)
        Me.ViewNavigatorRibbonPageGroup1.ItemLinks.Add(Me.ViewNavigatorZoomOutItem1)
        Me.ViewNavigatorRibbonPageGroup1.Name = "ViewNavigatorRibbonPageGroup1"
        Me.ViewNavigatorRibbonPageGroup1.Text = "Navigace"
        '
        'ViewNavigatorBackwardItem1
        '
        Me.ViewNavigatorBackwardItem1.GroupIndex = 1
        Me.ViewNavigatorBackwardItem1.Id = 26
        Me.ViewNavigatorBackwardItem1.Name = "ViewNavigatorBackwardItem1"
        '
        'ViewNavigatorForwardItem1
        '
        Me.ViewNavigatorForwardItem1.GroupIndex = 1
        Me.ViewNavigatorForwardItem1.Id = 27
        Me.ViewNavigatorForwardItem1.Name = "ViewNavigatorForwardItem1"
        '
        'ViewNavigatorTodayItem1
        '
        Me.ViewNavigatorTodayItem1.Caption = "Dnes"
        Me.ViewNavigatorTodayItem1.GroupIndex = 1
        Me.ViewNavigatorTodayItem1.Id = 28
        Me.ViewNavigatorTodayItem1.Name = "ViewNavigatorTodayItem1"
        '
        'ViewNavigatorZoomInItem1
        '
        Me.ViewNavigatorZoomInItem1.GroupIndex = 1
        Me.ViewNavigatorZoomInItem1.Id = 29
        Me.ViewNavigatorZoomInItem1.Name = "ViewNavigatorZoomInItem1"
        '
        'ViewNavigatorZoomOutItem1
        '
        Me.ViewNavigatorZoomOutItem1.GroupIndex = 1
        Me.ViewNavigatorZoomOutItem1.Id = 30
        Me.ViewNavigatorZoomOutItem1.Name = "ViewNavigatorZoomOutItem1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmbPecovatelka2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPracovnik)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Filtr"
        '
        'cmbPecovatelka2
        '
        Me.cmbPecovatelka2.Caption = "Pečovatelka:"
        Me.cmbPecovatelka2.Edit = Me.RepositoryItemSearchLookUpEdit1
        Me.cmbPecovatelka2.Id = 36
        Me.cmbPecovatelka2.Name = "cmbPecovatelka2"
        Me.cmbPecovatelka2.Width = 150
        '
        'RepositoryItemSearchLookUpEdit1
        '
        Me.RepositoryItemSearchLookUpEdit1.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit1.Name = "RepositoryItemSearchLookUpEdit1"
        Me.RepositoryItemSearchLookUpEdit1.NullText = ""
        Me.RepositoryItemSearchLookUpEdit1.View = Me.RepositoryItemSearchLookUpEdit1View
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'btnPracovnik
        '
        Me.btnPracovnik.Caption = "Otevřít kartu pracovníka"
        Me.btnPracovnik.Glyph = My.Resources.Resources.pracovnik16x16
        Me.btnPracovnik.Id = 35
        Me.btnPracovnik.Name = "btnPracovnik"
        '
        'ViewSelectorRibbonPageGroup1
        '
        Me.ViewSelectorRibbonPageGroup1.ItemLinks.Add(Me.ViewSelectorItem1)
        Me.ViewSelectorRibbonPageGroup1.ItemLinks.Add(Me.ViewSelectorItem2)
        Me.ViewSelectorRibbonPageGroup1.ItemLinks.Add(Me.ViewSelectorItem3)
        Me.ViewSelectorRibbonPageGroup1.ItemLinks.Add(Me.ViewSelectorItem4)
        Me.ViewSelectorRibbonPageGroup1.ItemLinks.Add(Me.ViewSelectorItem5)
        Me.ViewSelectorRibbonPageGroup1.Name = "ViewSelectorRibbonPageGroup1"
        Me.ViewSelectorRibbonPageGroup1.Text = "Zobrazení"
        '
        'ViewSelectorItem1
        '
        Me.ViewSelectorItem1.Glyph = CType(resources.GetObject("ViewSelectorItem1.Glyph"), System.Drawing.Image)
        Me.ViewSelectorItem1.GroupIndex = 1
        Me.ViewSelectorItem1.Id = 20
        Me.ViewSelectorItem1.LargeGlyph = CType(resources.GetObject("ViewSelectorItem1.LargeGlyph"), System.Drawing.Image)
        Me.ViewSelectorItem1.Name = "ViewSelectorItem1"
        Me.ViewSelectorItem1.SchedulerViewType = DevExpress.XtraScheduler.SchedulerViewType.Day
        '
        'ViewSelectorItem2
        '
        Me.ViewSelectorItem2.Glyph = CType(resources.GetObject("ViewSelectorItem2.Glyph"), System.Drawing.Image)
        Me.ViewSelectorItem2.GroupIndex = 1
        Me.ViewSelectorItem2.Id = 21
        Me.ViewSelectorItem2.LargeGlyph = CType(resources.GetObject("ViewSelectorItem2.LargeGlyph"), System.Drawing.Image)
        Me.ViewSelectorItem2.Name = "ViewSelectorItem2"
        Me.ViewSelectorItem2.SchedulerViewType = DevExpress.XtraScheduler.SchedulerViewType.WorkWeek
        '
        'ViewSelectorItem3
        '
        Me.ViewSelectorItem3.Glyph = CType(resources.GetObject("ViewSelectorItem3.Glyph"), System.Drawing.Image)
        Me.ViewSelectorItem3.GroupIndex = 1
        Me.ViewSelectorItem3.Id = 22
        Me.ViewSelectorItem3.LargeGlyph = CType(resources.GetObject("ViewSelectorItem3.LargeGlyph"), System.Drawing.Image)
        Me.ViewSelectorItem3.Name = "ViewSelectorItem3"
        Me.ViewSelectorItem3.SchedulerViewType = DevExpress.XtraScheduler.SchedulerViewType.Week
        '
        'ViewSelectorItem4
        '
        Me.ViewSelectorItem4.Glyph = CType(resources.GetObject("ViewSelectorItem4.Glyph"), System.Drawing.Image)
        Me.ViewSelectorItem4.GroupIndex = 1
        Me.ViewSelectorItem4.Id = 23
        Me.ViewSelectorItem4.LargeGlyph = CType(resources.GetObject("ViewSelectorItem4.LargeGlyph"), System.Drawing.Image)
        Me.ViewSelectorItem4.Name = "ViewSelectorItem4"
        Me.ViewSelectorItem4.SchedulerViewType = DevExpress.XtraScheduler.SchedulerViewType.Month
        '
        'ViewSelectorItem5
        '
        Me.ViewSelectorItem5.Glyph = CType(resources.GetObject("ViewSelectorItem5.Glyph"), System.Drawing.Image)
        Me.ViewSelectorItem5.GroupIndex = 1
        Me.ViewSelectorItem5.Id = 24
        Me.ViewSelectorItem5.LargeGlyph = CType(resources.GetObject("ViewSelectorItem5.LargeGlyph"), System.Drawing.Image)
        Me.ViewSelectorItem5.Name = "ViewSelectorItem5"
        Me.ViewSelectorItem5.SchedulerViewType = DevExpress.XtraScheduler.SchedulerViewType.Timeline
        '
        'ViewNavigatorRibbonPage1
        '
        Me.ViewNavigatorRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ViewNavigatorRibbonPageGroup1, Me.RibbonPageGroup1, Me.ViewSelectorRibbonPageGroup1, Me.RibbonPageGroup2})
        Me.ViewNavigatorRibbonPage1.Name = "ViewNavigatorRibbonPage1"
        Me.ViewNavigatorRibbonPage1.Text = "Péče"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnNovyOdprac)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnNovyNeodprac)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnSmazat)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Směny"
        '
        'btnNovyOdprac
        '
        Me.btnNovyOdprac.Caption = "Nová směna"
        Me.btnNovyOdprac.Glyph = My.Resources.Resources.novy16x16
        Me.btnNovyOdprac.Id = 32
        Me.btnNovyOdprac.Name = "btnNovyOdprac"
        '
        'btnNovyNeodprac
        '
        Me.btnNovyNeodprac.Caption = "Nové neodpracováno"
        Me.btnNovyNeodprac.Glyph = My.Resources.Resources.novy16x16
        Me.btnNovyNeodprac.Id = 33
        Me.btnNovyNeodprac.Name = "btnNovyNeodprac"
        '
        'btnSmazat
        '
        Me.btnSmazat.Caption = "Smazat"
        Me.btnSmazat.Glyph = My.Resources.Resources.delete16x16
        Me.btnSmazat.Id = 34
        Me.btnSmazat.Name = "btnSmazat"
        '
        'SchedulerStorage1
        '
        '
        'DateNavigator1
        '
        Me.DateNavigator1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateNavigator1.BoldAppointmentDates = False
        Me.DateNavigator1.HotDate = Nothing
        Me.DateNavigator1.Location = New System.Drawing.Point(816, 127)
        Me.DateNavigator1.Name = "DateNavigator1"
        Me.DateNavigator1.SchedulerControl = Me.SchedulerControl1
        Me.DateNavigator1.Size = New System.Drawing.Size(222, 202)
        Me.DateNavigator1.TabIndex = 1
        '
        'SchedulerControl1
        '
        Me.SchedulerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SchedulerControl1.Location = New System.Drawing.Point(0, 127)
        Me.SchedulerControl1.MenuManager = Me.RibbonControl1
        Me.SchedulerControl1.Name = "SchedulerControl1"
        Me.SchedulerControl1.OptionsCustomization.AllowAppointmentCopy = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.SchedulerControl1.OptionsCustomization.AllowAppointmentCreate = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.SchedulerControl1.OptionsCustomization.AllowAppointmentDelete = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.SchedulerControl1.OptionsCustomization.AllowAppointmentDrag = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.SchedulerControl1.OptionsCustomization.AllowAppointmentDragBetweenResources = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.SchedulerControl1.OptionsCustomization.AllowAppointmentMultiSelect = False
        Me.SchedulerControl1.OptionsCustomization.AllowAppointmentResize = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.SchedulerControl1.OptionsCustomization.AllowInplaceEditor = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.SchedulerControl1.Size = New System.Drawing.Size(810, 398)
        Me.SchedulerControl1.Start = New Date(2015, 3, 2, 0, 0, 0, 0)
        Me.SchedulerControl1.Storage = Me.SchedulerStorage1
        Me.SchedulerControl1.TabIndex = 0
        Me.SchedulerControl1.Text = "SchedulerControl1"
        TimeRuler1.TimeZone.DaylightBias = System.TimeSpan.Parse("-01:00:00")
        TimeRuler1.TimeZone.DaylightDate = New Date(1, 3, 5, 2, 0, 0, 0)
        TimeRuler1.TimeZone.DaylightZoneName = "Střední Evropa (letní čas)"
        TimeRuler1.TimeZone.DisplayName = "(UTC+01:00) Praha, Bratislava, Budapešť, Bělehrad, Lublaň"
        TimeRuler1.TimeZone.StandardDate = New Date(1, 10, 5, 3, 0, 0, 0)
        TimeRuler1.TimeZone.StandardZoneName = "Střední Evropa (běžný čas)"
        TimeRuler1.TimeZone.UtcOffset = System.TimeSpan.Parse("01:00:00")
        TimeRuler1.UseClientTimeZone = False
        Me.SchedulerControl1.Views.DayView.TimeRulers.Add(TimeRuler1)
        Me.SchedulerControl1.Views.GanttView.Enabled = False
        TimeRuler2.TimeZone.DaylightBias = System.TimeSpan.Parse("-01:00:00")
        TimeRuler2.TimeZone.DaylightDate = New Date(1, 3, 5, 2, 0, 0, 0)
        TimeRuler2.TimeZone.DaylightZoneName = "Střední Evropa (letní čas)"
        TimeRuler2.TimeZone.DisplayName = "(UTC+01:00) Praha, Bratislava, Budapešť, Bělehrad, Lublaň"
        TimeRuler2.TimeZone.StandardDate = New Date(1, 10, 5, 3, 0, 0, 0)
        TimeRuler2.TimeZone.StandardZoneName = "Střední Evropa (běžný čas)"
        TimeRuler2.TimeZone.UtcOffset = System.TimeSpan.Parse("01:00:00")
        TimeRuler2.UseClientTimeZone = False
        Me.SchedulerControl1.Views.WorkWeekView.TimeRulers.Add(TimeRuler2)
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.ExpandCollapseItem.Name = ""
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.ViewSelectorItem1, Me.ViewSelectorItem2, Me.ViewSelectorItem3, Me.ViewSelectorItem4, Me.ViewSelectorItem5, Me.ViewNavigatorBackwardItem1, Me.ViewNavigatorForwardItem1, Me.ViewNavigatorTodayItem1, Me.ViewNavigatorZoomInItem1, Me.ViewNavigatorZoomOutItem1, Me.btnNovyOdprac, Me.btnNovyNeodprac, Me.btnSmazat, Me.btnPracovnik, Me.cmbPecovatelka2})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 37
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.ViewNavigatorRibbonPage1})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSearchLookUpEdit1})
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.ShowOnMultiplePages
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(1038, 121)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        '
        'RibbonViewNavigator1
        '
        Me.RibbonViewNavigator1.RibbonControl = Me.RibbonControl1
        Me.RibbonViewNavigator1.SchedulerControl = Me.SchedulerControl1
        Me.RibbonViewNavigator1.TargetRibbonPageName = Nothing
        '
        'RibbonViewSelector1
        '
        Me.RibbonViewSelector1.RibbonControl = Me.RibbonControl1
        Me.RibbonViewSelector1.SchedulerControl = Me.SchedulerControl1
        Me.RibbonViewSelector1.TargetRibbonPageName = Nothing
        '
        'cmdNapoveda
        '
        Me.cmdNapoveda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNapoveda.Appearance.Options.UseTextOptions = True
        Me.cmdNapoveda.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdNapoveda.Image = My.Resources.Resources.help16x16
        Me.cmdNapoveda.Location = New System.Drawing.Point(879, 493)
        Me.cmdNapoveda.Name = "cmdNapoveda"
        Me.cmdNapoveda.Size = New System.Drawing.Size(147, 32)
        Me.cmdNapoveda.TabIndex = 5
        Me.cmdNapoveda.Text = "Nápověda"
        '
        'cmdOk
        '
        Me.cmdOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOk.Appearance.Options.UseTextOptions = True
        Me.cmdOk.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cmdOk.Image = My.Resources.Resources.ok16x16
        Me.cmdOk.Location = New System.Drawing.Point(879, 454)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(147, 32)
        Me.cmdOk.TabIndex = 4
        Me.cmdOk.Text = "Ok"
        '
        'btnPDF
        '
        Me.btnPDF.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPDF.Appearance.Options.UseTextOptions = True
        Me.btnPDF.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnPDF.Image = My.Resources.Resources.pdf16x16
        Me.btnPDF.Location = New System.Drawing.Point(879, 376)
        Me.btnPDF.Name = "btnPDF"
        Me.btnPDF.Size = New System.Drawing.Size(147, 32)
        Me.btnPDF.TabIndex = 2
        Me.btnPDF.Text = "Export do PDF..."
        Me.btnPDF.Visible = False
        '
        'frmSmenyVizualizace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1038, 537)
        Me.Controls.Add(Me.DateNavigator1)
        Me.Controls.Add(Me.btnTisk)
        Me.Controls.Add(Me.cmdNapoveda)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.btnPDF)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.SchedulerControl1)
        Me.Icon = My.Resources.Resources.smeny
        Me.Name = "frmSmenyVizualizace"
        Me.Text = "Vizualizace směn"
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchedulerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonViewNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonViewSelector1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnTisk As SimpleButton
    Friend WithEvents ViewNavigatorRibbonPageGroup1 As DevExpress.XtraScheduler.UI.ViewNavigatorRibbonPageGroup
    Friend WithEvents ViewNavigatorBackwardItem1 As DevExpress.XtraScheduler.UI.ViewNavigatorBackwardItem
    Friend WithEvents ViewNavigatorForwardItem1 As DevExpress.XtraScheduler.UI.ViewNavigatorForwardItem
    Friend WithEvents ViewNavigatorTodayItem1 As DevExpress.XtraScheduler.UI.ViewNavigatorTodayItem
    Friend WithEvents ViewNavigatorZoomInItem1 As DevExpress.XtraScheduler.UI.ViewNavigatorZoomInItem
    Friend WithEvents ViewNavigatorZoomOutItem1 As DevExpress.XtraScheduler.UI.ViewNavigatorZoomOutItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ViewSelectorRibbonPageGroup1 As DevExpress.XtraScheduler.UI.ViewSelectorRibbonPageGroup
    Friend WithEvents ViewSelectorItem1 As DevExpress.XtraScheduler.UI.ViewSelectorItem
    Friend WithEvents ViewSelectorItem2 As DevExpress.XtraScheduler.UI.ViewSelectorItem
    Friend WithEvents ViewSelectorItem3 As DevExpress.XtraScheduler.UI.ViewSelectorItem
    Friend WithEvents ViewSelectorItem4 As DevExpress.XtraScheduler.UI.ViewSelectorItem
    Friend WithEvents ViewSelectorItem5 As DevExpress.XtraScheduler.UI.ViewSelectorItem
    Friend WithEvents ViewNavigatorRibbonPage1 As DevExpress.XtraScheduler.UI.ViewNavigatorRibbonPage
    Friend WithEvents SchedulerStorage1 As SchedulerStorage
    Friend WithEvents DateNavigator1 As DateNavigator
    Friend WithEvents SchedulerControl1 As SchedulerControl
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonViewNavigator1 As DevExpress.XtraScheduler.UI.RibbonViewNavigator
    Friend WithEvents RibbonViewSelector1 As DevExpress.XtraScheduler.UI.RibbonViewSelector
    Friend WithEvents cmdNapoveda As SimpleButton
    Friend WithEvents cmdOk As SimpleButton
    Friend WithEvents btnPDF As SimpleButton
    Friend WithEvents btnPracovnik As BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnNovyOdprac As BarButtonItem
    Friend WithEvents btnNovyNeodprac As BarButtonItem
    Friend WithEvents btnSmazat As BarButtonItem
    Friend WithEvents cmbPecovatelka2 As BarEditItem
    Friend WithEvents RepositoryItemSearchLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
End Class
