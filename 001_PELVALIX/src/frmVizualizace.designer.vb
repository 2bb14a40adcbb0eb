<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVizualizace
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
        Dim TimeRuler3 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler4 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVizualizace))
        Me.SchedulerControl1 = New DevExpress.XtraScheduler.SchedulerControl()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.cmbPecovatelka = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.cmbSkupina1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.cmbSkupina2 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemComboBox3 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.ViewSelectorItem1 = New DevExpress.XtraScheduler.UI.ViewSelectorItem()
        Me.ViewSelectorItem2 = New DevExpress.XtraScheduler.UI.ViewSelectorItem()
        Me.ViewSelectorItem3 = New DevExpress.XtraScheduler.UI.ViewSelectorItem()
        Me.ViewSelectorItem4 = New DevExpress.XtraScheduler.UI.ViewSelectorItem()
        Me.ViewSelectorItem5 = New DevExpress.XtraScheduler.UI.ViewSelectorItem()
        Me.ViewNavigatorBackwardItem1 = New DevExpress.XtraScheduler.UI.ViewNavigatorBackwardItem()
        Me.ViewNavigatorForwardItem1 = New DevExpress.XtraScheduler.UI.ViewNavigatorForwardItem()
        Me.ViewNavigatorTodayItem1 = New DevExpress.XtraScheduler.UI.ViewNavigatorTodayItem()
        Me.ViewNavigatorZoomInItem1 = New DevExpress.XtraScheduler.UI.ViewNavigatorZoomInItem()
        Me.ViewNavigatorZoomOutItem1 = New DevExpress.XtraScheduler.UI.ViewNavigatorZoomOutItem()
        Me.ViewNavigatorRibbonPage1 = New DevExpress.XtraScheduler.UI.ViewNavigatorRibbonPage()
        Me.ViewNavigatorRibbonPageGroup1 = New DevExpress.XtraScheduler.UI.ViewNavigatorRibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ViewSelectorRibbonPageGroup1 = New DevExpress.XtraScheduler.UI.ViewSelectorRibbonPageGroup()
        Me.RepositoryItemMonth1 = New DevExpress.XtraScheduler.UI.RepositoryItemMonth()
        Me.RepositoryItemMonth2 = New DevExpress.XtraScheduler.UI.RepositoryItemMonth()
        Me.RepositoryItemTimeEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.SchedulerStorage1 = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
        Me.DateNavigator1 = New DevExpress.XtraScheduler.DateNavigator()
        Me.RibbonViewNavigator1 = New DevExpress.XtraScheduler.UI.RibbonViewNavigator()
        Me.RibbonViewSelector1 = New DevExpress.XtraScheduler.UI.RibbonViewSelector(Me.components)
        Me.cmdNapoveda = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdOk = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTisk = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPDF = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.SchedulerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMonth1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMonth2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit2.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonViewNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonViewSelector1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SchedulerControl1
        '
        Me.SchedulerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SchedulerControl1.Location = New System.Drawing.Point(0, 147)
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
        Me.SchedulerControl1.Size = New System.Drawing.Size(686, 488)
        Me.SchedulerControl1.Start = New Date(2015, 3, 2, 0, 0, 0, 0)
        Me.SchedulerControl1.Storage = Me.SchedulerStorage1
        Me.SchedulerControl1.TabIndex = 0
        Me.SchedulerControl1.Text = "SchedulerControl1"
        TimeRuler3.TimeZone.DaylightBias = System.TimeSpan.Parse("-01:00:00")
        TimeRuler3.TimeZone.DaylightDate = New Date(1, 3, 5, 2, 0, 0, 0)
        TimeRuler3.TimeZone.DaylightZoneName = "Střední Evropa (letní čas)"
        TimeRuler3.TimeZone.DisplayName = "(UTC+01:00) Praha, Bratislava, Budapešť, Bělehrad, Lublaň"
        TimeRuler3.TimeZone.StandardDate = New Date(1, 10, 5, 3, 0, 0, 0)
        TimeRuler3.TimeZone.StandardZoneName = "Střední Evropa (běžný čas)"
        TimeRuler3.TimeZone.UtcOffset = System.TimeSpan.Parse("01:00:00")
        TimeRuler3.UseClientTimeZone = False
        Me.SchedulerControl1.Views.DayView.TimeRulers.Add(TimeRuler3)
        Me.SchedulerControl1.Views.GanttView.Enabled = False
        TimeRuler4.TimeZone.DaylightBias = System.TimeSpan.Parse("-01:00:00")
        TimeRuler4.TimeZone.DaylightDate = New Date(1, 3, 5, 2, 0, 0, 0)
        TimeRuler4.TimeZone.DaylightZoneName = "Střední Evropa (letní čas)"
        TimeRuler4.TimeZone.DisplayName = "(UTC+01:00) Praha, Bratislava, Budapešť, Bělehrad, Lublaň"
        TimeRuler4.TimeZone.StandardDate = New Date(1, 10, 5, 3, 0, 0, 0)
        TimeRuler4.TimeZone.StandardZoneName = "Střední Evropa (běžný čas)"
        TimeRuler4.TimeZone.UtcOffset = System.TimeSpan.Parse("01:00:00")
        TimeRuler4.UseClientTimeZone = False
        Me.SchedulerControl1.Views.WorkWeekView.TimeRulers.Add(TimeRuler4)
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.ExpandCollapseItem.Name = ""
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.cmbPecovatelka, Me.cmbSkupina1, Me.cmbSkupina2, Me.ViewSelectorItem1, Me.ViewSelectorItem2, Me.ViewSelectorItem3, Me.ViewSelectorItem4, Me.ViewSelectorItem5, Me.ViewNavigatorBackwardItem1, Me.ViewNavigatorForwardItem1, Me.ViewNavigatorTodayItem1, Me.ViewNavigatorZoomInItem1, Me.ViewNavigatorZoomOutItem1})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 32
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.ViewNavigatorRibbonPage1})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox1, Me.RepositoryItemComboBox2, Me.RepositoryItemComboBox3, Me.RepositoryItemMonth1, Me.RepositoryItemMonth2, Me.RepositoryItemTimeEdit1, Me.RepositoryItemDateEdit1, Me.RepositoryItemDateEdit2})
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(915, 121)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        '
        'cmbPecovatelka
        '
        Me.cmbPecovatelka.Caption = "Pečovatelka:"
        Me.cmbPecovatelka.Edit = Me.RepositoryItemComboBox1
        Me.cmbPecovatelka.Id = 12
        Me.cmbPecovatelka.Name = "cmbPecovatelka"
        Me.cmbPecovatelka.Width = 150
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'cmbSkupina1
        '
        Me.cmbSkupina1.Caption = "Skupina 1:"
        Me.cmbSkupina1.Edit = Me.RepositoryItemComboBox2
        Me.cmbSkupina1.Id = 13
        Me.cmbSkupina1.Name = "cmbSkupina1"
        Me.cmbSkupina1.Width = 162
        '
        'RepositoryItemComboBox2
        '
        Me.RepositoryItemComboBox2.AutoHeight = False
        Me.RepositoryItemComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        '
        'cmbSkupina2
        '
        Me.cmbSkupina2.Caption = "Skupina 2:"
        Me.cmbSkupina2.Edit = Me.RepositoryItemComboBox3
        Me.cmbSkupina2.Id = 14
        Me.cmbSkupina2.Name = "cmbSkupina2"
        Me.cmbSkupina2.Width = 162
        '
        'RepositoryItemComboBox3
        '
        Me.RepositoryItemComboBox3.AutoHeight = False
        Me.RepositoryItemComboBox3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox3.Name = "RepositoryItemComboBox3"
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
        'ViewNavigatorRibbonPage1
        '
        Me.ViewNavigatorRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ViewNavigatorRibbonPageGroup1, Me.RibbonPageGroup1, Me.ViewSelectorRibbonPageGroup1})
        Me.ViewNavigatorRibbonPage1.Name = "ViewNavigatorRibbonPage1"
        Me.ViewNavigatorRibbonPage1.Text = "Péče"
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
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmbPecovatelka)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmbSkupina1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmbSkupina2)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Filtr"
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
        'RepositoryItemMonth1
        '
        Me.RepositoryItemMonth1.AutoHeight = False
        Me.RepositoryItemMonth1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMonth1.Name = "RepositoryItemMonth1"
        '
        'RepositoryItemMonth2
        '
        Me.RepositoryItemMonth2.AutoHeight = False
        Me.RepositoryItemMonth2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMonth2.Name = "RepositoryItemMonth2"
        '
        'RepositoryItemTimeEdit1
        '
        Me.RepositoryItemTimeEdit1.AutoHeight = False
        Me.RepositoryItemTimeEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemTimeEdit1.Name = "RepositoryItemTimeEdit1"
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        Me.RepositoryItemDateEdit1.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'RepositoryItemDateEdit2
        '
        Me.RepositoryItemDateEdit2.AutoHeight = False
        Me.RepositoryItemDateEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit2.Name = "RepositoryItemDateEdit2"
        Me.RepositoryItemDateEdit2.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'DateNavigator1
        '
        Me.DateNavigator1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateNavigator1.BoldAppointmentDates = False
        Me.DateNavigator1.HotDate = Nothing
        Me.DateNavigator1.Location = New System.Drawing.Point(693, 147)
        Me.DateNavigator1.Name = "DateNavigator1"
        Me.DateNavigator1.SchedulerControl = Me.SchedulerControl1
        Me.DateNavigator1.Size = New System.Drawing.Size(222, 202)
        Me.DateNavigator1.TabIndex = 1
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
        Me.cmdNapoveda.Image = My.Resources.help16x16
        Me.cmdNapoveda.Location = New System.Drawing.Point(754, 602)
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
        Me.cmdOk.Image = My.Resources.ok16x16
        Me.cmdOk.Location = New System.Drawing.Point(754, 563)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(147, 32)
        Me.cmdOk.TabIndex = 4
        Me.cmdOk.Text = "Ok"
        '
        'btnTisk
        '
        Me.btnTisk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTisk.Appearance.Options.UseTextOptions = True
        Me.btnTisk.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnTisk.Image = My.Resources.tisk16x16
        Me.btnTisk.Location = New System.Drawing.Point(754, 524)
        Me.btnTisk.Name = "btnTisk"
        Me.btnTisk.Size = New System.Drawing.Size(147, 32)
        Me.btnTisk.TabIndex = 3
        Me.btnTisk.Text = "Tisk..."
        '
        'btnPDF
        '
        Me.btnPDF.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPDF.Appearance.Options.UseTextOptions = True
        Me.btnPDF.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnPDF.Image = My.Resources.pdf16x16
        Me.btnPDF.Location = New System.Drawing.Point(754, 485)
        Me.btnPDF.Name = "btnPDF"
        Me.btnPDF.Size = New System.Drawing.Size(147, 32)
        Me.btnPDF.TabIndex = 2
        Me.btnPDF.Text = "Export do PDF..."
        Me.btnPDF.Visible = False
        '
        'frmVizualizace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(915, 648)
        Me.Controls.Add(Me.btnPDF)
        Me.Controls.Add(Me.btnTisk)
        Me.Controls.Add(Me.cmdNapoveda)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.DateNavigator1)
        Me.Controls.Add(Me.SchedulerControl1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Icon = My.Resources.pracovnik_ikona
        Me.Name = "frmVizualizace"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vizualizace dat ze čtečky"
        CType(Me.SchedulerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMonth1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMonth2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit2.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonViewNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonViewSelector1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SchedulerControl1 As DevExpress.XtraScheduler.SchedulerControl
    Friend WithEvents SchedulerStorage1 As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents DateNavigator1 As DevExpress.XtraScheduler.DateNavigator
    Friend WithEvents RibbonViewNavigator1 As DevExpress.XtraScheduler.UI.RibbonViewNavigator
    Friend WithEvents RibbonViewSelector1 As DevExpress.XtraScheduler.UI.RibbonViewSelector
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents cmbPecovatelka As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents cmbSkupina1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents cmbSkupina2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemComboBox3 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents ViewNavigatorRibbonPage1 As DevExpress.XtraScheduler.UI.ViewNavigatorRibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents RepositoryItemMonth1 As DevExpress.XtraScheduler.UI.RepositoryItemMonth
    Friend WithEvents RepositoryItemMonth2 As DevExpress.XtraScheduler.UI.RepositoryItemMonth
    Friend WithEvents RepositoryItemTimeEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    Friend WithEvents ViewSelectorItem1 As DevExpress.XtraScheduler.UI.ViewSelectorItem
    Friend WithEvents ViewSelectorItem2 As DevExpress.XtraScheduler.UI.ViewSelectorItem
    Friend WithEvents ViewSelectorItem3 As DevExpress.XtraScheduler.UI.ViewSelectorItem
    Friend WithEvents ViewSelectorItem4 As DevExpress.XtraScheduler.UI.ViewSelectorItem
    Friend WithEvents ViewSelectorItem5 As DevExpress.XtraScheduler.UI.ViewSelectorItem
    Friend WithEvents ViewNavigatorBackwardItem1 As DevExpress.XtraScheduler.UI.ViewNavigatorBackwardItem
    Friend WithEvents ViewNavigatorForwardItem1 As DevExpress.XtraScheduler.UI.ViewNavigatorForwardItem
    Friend WithEvents ViewNavigatorTodayItem1 As DevExpress.XtraScheduler.UI.ViewNavigatorTodayItem
    Friend WithEvents ViewNavigatorZoomInItem1 As DevExpress.XtraScheduler.UI.ViewNavigatorZoomInItem
    Friend WithEvents ViewNavigatorZoomOutItem1 As DevExpress.XtraScheduler.UI.ViewNavigatorZoomOutItem
    Friend WithEvents ViewNavigatorRibbonPageGroup1 As DevExpress.XtraScheduler.UI.ViewNavigatorRibbonPageGroup
    Friend WithEvents ViewSelectorRibbonPageGroup1 As DevExpress.XtraScheduler.UI.ViewSelectorRibbonPageGroup
    Friend WithEvents cmdNapoveda As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTisk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPDF As DevExpress.XtraEditors.SimpleButton
End Class
