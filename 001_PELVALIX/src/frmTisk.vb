' Shows a GrapeCity ActiveReports document in an MDI child preview and translates the viewer's
' toolbar tooltips into Czech. It exports the rendered pages to PDF, signed PDF, XLS, TIFF or RTF
' files in a Reporty folder under the user's Personal folder, then opens the resulting file and
' logs the export. For daily, monthly, season and bimonthly reports whose dates are set, Load adds
' a period panel. That panel's arrow and date-change events shift DatumOd/DatumDo on the report
' and rebuild it through SipkyReloadReport. With Ctrl held, the shift goes to a clone passed to
' ZobrazReport instead. The report, its concrete type and the panel in dynamicReportControl must
' agree, because the arrow handlers cast both.
Imports System.IO

Imports DevExpress.Utils
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Export.Word.Section
Imports GrapeCity.ActiveReports.Export.Excel.Section
Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports GrapeCity.ActiveReports.Export.Image.Tiff.Section

Public Class frmTisk

    ''' <summary>
    ''' Raw report title, passed unchanged to modLog.LogujReport and, through ValidReportName, used
    ''' as the prefix of every exported file name.
    ''' </summary>
    Private reportName As String
    ''' <summary>
    ''' Report shown in the viewer, or Nothing when the single-argument constructor is used. Its
    ''' concrete type decides in Load which period panel appears and therefore which arrow handlers
    ''' run.
    ''' </summary>
    Private report As clsWelberioReport
    ''' <summary>
    ''' Query given to the three-argument constructor. ReRunReport writes it back into an
    ''' SqlDBDataSource before rerunning; while it stays empty the query is left as it is.
    ''' </summary>
    Private originalDataSourceSQL As String = ""

    Private isLoadingSipky As Boolean = True

    ''' <summary>
    ''' Report name made usable as a file name: every character from Path.GetInvalidFileNameChars is
    ''' replaced by a space, so "A/B" becomes "A B". Nothing or an empty name is returned unchanged.
    ''' </summary>
    Private ReadOnly Property ValidReportName As String
        Get
            If String.IsNullOrEmpty(reportName) Then Return reportName
            Dim result As String = reportName
            Dim invalids As Char() = IO.Path.GetInvalidFileNameChars()
            For Each c As Char In invalids
                result = result.Replace(c, " "c)
            Next
            Return result
        End Get
    End Property

    ''' <summary>
    ''' Used when only a title is known: report stays Nothing, so Load adds no period panel and
    ''' keeps btnCustomize hidden.
    ''' </summary>
    Public Sub New(ByVal reportName As String)
        InitializeComponent() ' This call is required by the Windows Form Designer.
        ' A child of the main window before it is shown (made one in Load, Mono's MDI window manager
        ' painted the closed preview's frame once another child was open, and the program ended).
        MdiParent = frmStart
        Me.reportName = reportName
    End Sub

    ''' <summary>
    ''' Also records the report's query so that ReRunReport can restore it after labels are
    ''' customized or highlighted.
    ''' </summary>
    Public Sub New(ByVal reportName As String, ByVal Report As clsWelberioReport, ByVal sql As String)
        InitializeComponent() ' This call is required by the Windows Form Designer.
        MdiParent = frmStart
        Me.reportName = reportName
        Me.report = Report
        Me.originalDataSourceSQL = sql
    End Sub
    Public Sub New(ByVal reportName As String, ByVal Report As clsWelberioReport)
        InitializeComponent() ' This call is required by the Windows Form Designer.
        MdiParent = frmStart
        Me.reportName = reportName
        Me.report = Report
    End Sub

    ''' <summary>
    ''' Period panel created in Load for the report's type, or Nothing. The arrow handlers cast it
    ''' to the panel type that matches the report, so it must always be set together with report.
    ''' </summary>
    Private dynamicReportControl As UserControl = Nothing
    Private Sub frmTisk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'prelozit ToolTipy toolbaru
        For Each tool As Object In viewer.ReportViewer.Toolbar.ToolStrip.Items
            ' Only buttons and drop-down buttons are changed, and only when the tooltip equals one
            ' of these English texts exactly. After a replacement the Czech text matches none of
            ' the later tests, so at most one replacement applies per item.
            If TypeOf tool Is ToolStripButton Then
                Dim toolBtn As ToolStripButton = tool
                If toolBtn.ToolTipText = "Toggle sidebar" Then toolBtn.ToolTipText = "Obsah"
                If toolBtn.ToolTipText = "Print" Then toolBtn.ToolTipText = "Tisk"
                If toolBtn.ToolTipText = "Galley mode" Then toolBtn.ToolTipText = ""
                If toolBtn.ToolTipText = "Copy" Then toolBtn.ToolTipText = "Kopírovat"
                If toolBtn.ToolTipText = "Find" Then toolBtn.ToolTipText = "Najít"
                If toolBtn.ToolTipText = "Zoom out" Then toolBtn.ToolTipText = "Oddálit"
                If toolBtn.ToolTipText = "Zoom in" Then toolBtn.ToolTipText = "Přiblížit"
                If toolBtn.ToolTipText = "Fit width" Then toolBtn.ToolTipText = "Přizpůsobit šířce"
                If toolBtn.ToolTipText = "Fit page" Then toolBtn.ToolTipText = "Přizpůsobit stránce"
                If toolBtn.ToolTipText = "Single page view" Then toolBtn.ToolTipText = "Náhled jedné stránky"
                If toolBtn.ToolTipText = "Continuous view" Then toolBtn.ToolTipText = "Režim čtení"
                If toolBtn.ToolTipText = "First page" Then toolBtn.ToolTipText = "První stránka"
                If toolBtn.ToolTipText = "Previous page" Then toolBtn.ToolTipText = "Předchozí stránka"
                If toolBtn.ToolTipText = "Next page" Then toolBtn.ToolTipText = "Následující stránka"
                If toolBtn.ToolTipText = "Last page" Then toolBtn.ToolTipText = "Poslední stránka"
                If toolBtn.ToolTipText = "Backward" Then toolBtn.ToolTipText = "Zpět"
                If toolBtn.ToolTipText = "Forward" Then toolBtn.ToolTipText = "Vpřed"
                If toolBtn.ToolTipText = "Back to parent report" Then toolBtn.ToolTipText = ""
                If toolBtn.ToolTipText = "Refresh" Then toolBtn.ToolTipText = "Obnovit"
                If toolBtn.ToolTipText = "Cancel" Then toolBtn.ToolTipText = "Storno"
                If toolBtn.ToolTipText = "Pan mode" Then toolBtn.ToolTipText = "Nástroj ručička"
                If toolBtn.ToolTipText = "Selection mode" Then toolBtn.ToolTipText = "Nástroj výběru"
                If toolBtn.ToolTipText = "Snapshot mode" Then toolBtn.ToolTipText = "Vytvořit snímek"
                If toolBtn.ToolTipText = "Touch mode" Then toolBtn.ToolTipText = ""
            ElseIf TypeOf tool Is ToolStripDropDownButton Then
                Dim toolDropDownBtn As ToolStripDropDownButton = tool
                If toolDropDownBtn.ToolTipText = "Multipage view" Then toolDropDownBtn.ToolTipText = "Náhled více stránek"
                If toolDropDownBtn.ToolTipText = "Annotations" Then toolDropDownBtn.ToolTipText = ""
            End If
        Next
        ' The toolbar belongs to the viewer rather than to a designer field with Handles, so its
        ' click event is wired here; viewer_ToolClick uses it to log printing.
        AddHandler viewer.ReportViewer.Toolbar.ToolStrip.ItemClicked, AddressOf viewer_ToolClick

        'Nastavit zoom ctverce 1:1
        viewer.ReportViewer.Zoom = 1

        'Roztahni window
        Roztahni(Me)

        ' A Date compared with Nothing is compared with Date.MinValue, so a panel is added only
        ' when the start date was set (and, for season and bimonthly reports, the end date too).
        ' The first matching type test wins, and a report of none of these types gets no panel.
        If TypeOf report Is clsWelberioDailyReport AndAlso CType(report, clsWelberioDailyReport).DatumOd <> Nothing Then
            'Den
            dynamicReportControl = New TiskDenPanel()
            ' The daily panel gets only the two arrow events here: no ZmenaDatumu handler and no
            ' NastavDatum call.
            With CType(dynamicReportControl, TiskDenPanel)
                AddHandler .SipkaPrechoziDatum, AddressOf SipkyJedenDenPredchozi
                AddHandler .SipkaNasledujiciDatum, AddressOf SipkyJedenDenNasledujici
            End With
        ElseIf TypeOf report Is clsWelberioMonthlyReport AndAlso CType(report, clsWelberioMonthlyReport).DatumOd <> Nothing Then
            'Mesic
            dynamicReportControl = New TiskMesicPanel()
            ' The month panel starts from the report's DatumOd. Its ZmenaDatumu event goes to
            ' SipkyReportDatumyNastav, which the season and bimonthly panels share.
            With CType(dynamicReportControl, TiskMesicPanel)
                AddHandler .SipkaPrechoziDatum, AddressOf SipkyJedenMesicPredchozi
                AddHandler .SipkaNasledujiciDatum, AddressOf SipkyJedenMesicNasledujici
                AddHandler .ZmenaDatumu, AddressOf SipkyReportDatumyNastav
                .NastavDatum(CType(report, clsWelberioMonthlyReport).DatumOd)
            End With
        ElseIf TypeOf report Is clsWelberioSeasonReport AndAlso CType(report, clsWelberioSeasonReport).DatumOd <> Nothing AndAlso CType(report, clsWelberioSeasonReport).DatumDo <> Nothing Then
            'Obdobi
            dynamicReportControl = New TiskObdobiPanel()
            With CType(dynamicReportControl, TiskObdobiPanel)
                AddHandler .SipkaPrechoziDatum, AddressOf SipkyObdobiPredchozi
                AddHandler .SipkaNasledujiciDatum, AddressOf SipkyObdobiNasledujici
                AddHandler .ZmenaDatumu, AddressOf SipkyReportDatumyNastav
                .NastavDatum(CType(report, clsWelberioSeasonReport).DatumOd, CType(report, clsWelberioSeasonReport).DatumDo)
            End With
        ElseIf TypeOf report Is clsWelberioBimonthlyReport AndAlso CType(report, clsWelberioBimonthlyReport).DatumOd <> Nothing AndAlso CType(report, clsWelberioBimonthlyReport).DatumDo <> Nothing Then
            'Dva mesice
            dynamicReportControl = New TiskDvaMesicePanel()
            With CType(dynamicReportControl, TiskDvaMesicePanel)
                AddHandler .SipkaPrechoziDatum, AddressOf Sipky2MesicePredchozi
                AddHandler .SipkaNasledujiciDatum, AddressOf Sipky2MesiceNasledujici
                AddHandler .ZmenaDatumu, AddressOf SipkyReportDatumyNastav
                .NastavDatum(CType(report, clsWelberioBimonthlyReport).DatumOd, CType(report, clsWelberioBimonthlyReport).DatumDo)
            End With
        End If

        ' The host panel takes the added control's height so it fits it exactly, and it is shown
        ' only when a period panel exists.
        If Not dynamicReportControl Is Nothing Then
            'Add to control
            Me.panDynamicReport.Controls.Add(dynamicReportControl)
            'Adjust panel height
            Me.panDynamicReport.Height = dynamicReportControl.Height
            Me.panDynamicReport.Visible = True
        End If

        'Ovládání sestavy - zvýraznit pole/přizpůsobit
        btnCustomize.Visible = False
        ' The field is typed clsWelberioReport, so this test only fails when report is Nothing. That
        ' happens with the single-argument constructor, which therefore shows neither button.
        If TypeOf report Is clsWelberioReport Then
            btnZvyraznit.Visible = True
            btnCustomize.Visible = True
        End If
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each export runs only when the viewer document has pages. It writes a new time-stamped file,
    ''' opens it with its associated program through Process.Start and logs the format code.
    ''' </summary>
    Private Sub btnPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPDF.Click
        If viewer.Document.Pages.Count > 0 Then
            Dim pdf As New GrapeCity.ActiveReports.Export.Pdf.Section.PdfExport
            pdf.Version = PdfVersion.Pdf13
            pdf.NeverEmbedFonts = "" 'Doplněno kvůli známému problému s fontem čárového kódu
            pdf.ImageQuality = ImageQuality.Highest
            ' PDF 1.3 with highest image quality at 300 dpi; ConvertMetaToPng turns metafile
            ' images into PNG in the output.
            pdf.ImageResolution = 300
            pdf.ConvertMetaToPng = True
            ' The name is ValidReportName, an underscore, the local time as yyMMdd_HHmmss (six
            ' date digits, an underscore and six time digits) and the extension.
            Dim name As String = IO.Path.Combine(PathToSlozkaReporty, $"{ValidReportName}_{Now:yyMMdd_HHmmss}.{"pdf"}")
            pdf.Export(viewer.Document, name)
            System.Diagnostics.Process.Start(name)
            modLog.LogujReport(reportName, "PDF")
        End If
    End Sub

    ''' <summary>
    ''' Signed export is refused with a message unless IsCloud returns True. The plain PDF is
    ''' written first; if that fails, the error is shown and the method ends. Then
    ''' CertifikatPodpis.PodepisDokumentPDF works from that file to write the signed copy.
    ''' </summary>
    Private Sub btnPDFPodpis_Click(sender As Object, e As EventArgs) Handles btnPDFPodpis.Click
        If Not IsCloud() Then
            InformacniHlaseni("Tato funkce je dostupná pouze pro databázi, která běží v cloudu. Více informací získáte kontaktováním podpory.")
            Exit Sub
        End If

        If viewer.Document.Pages.Count > 0 Then
            'Export to obyčejné PDF
            Dim pdf As New GrapeCity.ActiveReports.Export.Pdf.Section.PdfExport
            ' Same settings as btnPDF, except that ConvertMetaToPng is not set here.
            pdf.Version = PdfVersion.Pdf13
            pdf.NeverEmbedFonts = "" 'Doplněno kvůli známému problému s fontem čárového kódu
            pdf.ImageQuality = ImageQuality.Highest
            pdf.ImageResolution = 300
            Dim name, nameSign As String
            Try
                name = IO.Path.Combine(PathToSlozkaReporty, $"{ValidReportName}_{Now:yyMMdd_HHmmss}.{"pdf"}")
                pdf.Export(viewer.Document, name)
            Catch ex As Exception
                ChyboveHlaseni(ex.Message)
                Exit Sub
            End Try

            ' Spustit podepisování
            nameSign = IO.Path.Combine(PathToSlozkaReporty, $"{ValidReportName}_{Now:yyMMdd_HHmmss}sign.{"pdf"}")
            Dim certifPodpis As New CertifikatPodpis
            ' Only a True result leads to the message, opening the signed file and logging "PDFS".
            ' On False the method ends with no message, and the unsigned PDF stays in the folder.
            Dim prepsat As Boolean = certifPodpis.PodepisDokumentPDF(name, nameSign, True)
            ' Errors raised by the message or by opening the file are shown to the user instead of
            ' propagating out of the click handler.
            Try
                If prepsat Then
                    InformacniHlaseni("Dokument PDF byl podepsán a uložen do {0}.", nameSign)
                    System.Diagnostics.Process.Start(nameSign)
                    modLog.LogujReport(reportName, "PDFS")
                End If
            Catch ex As Exception
                ChyboveHlaseni(ex.Message)
            End Try
        End If
    End Sub

    Private Sub btnXLS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnXLS.Click
        If viewer.Document.Pages.Count > 0 Then
            ' A single sheet in Excel 97 format with grid lines, automatic row heights and merged
            ' cells.
            Dim xls As New GrapeCity.ActiveReports.Export.Excel.Section.XlsExport
            xls.AutoRowHeight = True
            xls.DisplayGridLines = True
            xls.FileFormat = FileFormat.Xls97Plus
            xls.MultiSheet = False
            xls.UseCellMerging = True
            Dim name As String = IO.Path.Combine(PathToSlozkaReporty, $"{ValidReportName}_{Now:yyMMdd_HHmmss}.{"xls"}")
            xls.Export(viewer.Document, name)
            System.Diagnostics.Process.Start(name)
            modLog.LogujReport(reportName, "XLS")
        End If
    End Sub

    Private Sub btnTIFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTIFF.Click
        If viewer.Document.Pages.Count > 0 Then
            Dim tif As New GrapeCity.ActiveReports.Export.Image.Tiff.Section.TiffExport
            ' LZW compression for the multi-page TIFF.
            tif.CompressionScheme = CompressionScheme.Lzw
            Dim name As String = IO.Path.Combine(PathToSlozkaReporty, $"{ValidReportName}_{Now:yyMMdd_HHmmss}.{"tiff"}")
            tif.Export(viewer.Document, name)
            System.Diagnostics.Process.Start(name)
            modLog.LogujReport(reportName, "TIFF")
        End If
    End Sub
    Private Sub btnRTF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRTF.Click
        If viewer.Document.Pages.Count > 0 Then
            Dim rtf As New GrapeCity.ActiveReports.Export.Word.Section.RtfExport
            Dim name As String = IO.Path.Combine(PathToSlozkaReporty, $"{ValidReportName}_{Now:yyMMdd_HHmmss}.{"rtf"}")
            ' Shapes are left out of the RTF output.
            rtf.EnableShapes = False
            rtf.Export(viewer.Document, name)
            System.Diagnostics.Process.Start(name)
            modLog.LogujReport(reportName, "RTF")
        End If
    End Sub

    Private Sub btnNapoveda_Click(sender As Object, e As EventArgs) Handles btnNapoveda.Click
        Napoveda("Prace_s_tiskovymi_sestavami")
    End Sub

    ''' <summary>
    ''' Reporty folder under the user's Personal folder, created when missing. Every export calls
    ''' this again, so a folder deleted in the meantime is created anew.
    ''' </summary>
    Private Function PathToSlozkaReporty() As String
        Dim slozka As String = "Reporty"
        Dim cesta As String = Path.Combine(System.Environment.GetFolderPath(Environment.SpecialFolder.Personal), slozka)
        If Not Directory.Exists(cesta) Then Directory.CreateDirectory(cesta)
        Return cesta
    End Function

    Private Sub viewer_ToolClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)
        ' Only the viewer's item named tsbPrint is logged, with code "TISK"; all other toolbar
        ' clicks are ignored.
        If e.ClickedItem.Name = "tsbPrint" Then
            modLog.LogujReport(reportName, "TISK")
        End If
    End Sub

    ''' <summary>
    ''' The report must derive from clsWelberioDynamicReport, or the cast throws. Data is reloaded
    ''' before Restart and Run so the new dates take effect.
    ''' </summary>
    Private Sub SipkyReloadReport()
        Dim dynamicReport As clsWelberioDynamicReport = CType(report, clsWelberioDynamicReport)
        dynamicReport.ReloadDataSource()

        dynamicReport.Restart()
        dynamicReport.Run()
    End Sub

    ''' <summary>
    ''' Handler for ZmenaDatumu of the month, season and bimonthly panels. It stores both dates on
    ''' the report and echoes them back to the panel of the matching type; the month panel takes
    ''' only the start. Then it reloads. A report of none of these types still gets its dates set
    ''' and is reloaded.
    ''' </summary>
    Private Sub SipkyReportDatumyNastav(datumOd As Date, datumDo As Date)
        'nastavit nove datumy
        Dim dynamicReport As clsWelberioDynamicReport = CType(report, clsWelberioDynamicReport)
        With dynamicReport
            .DatumOd = datumOd
            .DatumDo = datumDo
        End With

        'nastavit data do sipek
        If TypeOf report Is clsWelberioMonthlyReport Then
            CType(dynamicReportControl, TiskMesicPanel).NastavDatum(datumOd)
        ElseIf TypeOf report Is clsWelberioSeasonReport Then
            CType(dynamicReportControl, TiskObdobiPanel).NastavDatum(datumOd, datumDo)
        ElseIf TypeOf report Is clsWelberioBimonthlyReport Then
            CType(dynamicReportControl, TiskDvaMesicePanel).NastavDatum(datumOd, datumDo)
        End If

        SipkyReloadReport()
    End Sub

    ''' <summary>
    ''' Moves the start one day back. With Ctrl held the current report is left alone: a clone gets
    ''' the shifted date, loads its data and goes to ZobrazReport. A cloning failure ends the
    ''' method, showing the error only when IsIDE is True. Only DatumOd changes here; DatumDo is not
    ''' touched.
    ''' </summary>
    Private Sub SipkyJedenDenPredchozi()
        Dim dailyReport As clsWelberioDailyReport = CType(report, clsWelberioDailyReport)
        'Pokud je stisknutý control, vytiskne další opakování tohoto tisku
        If My.Computer.Keyboard.CtrlKeyDown Then
            Dim nextDaily As clsWelberioDailyReport = Nothing
            Try
                nextDaily = CType(dailyReport.KlonujReport(), clsWelberioDailyReport)
            Catch ex As Exception
                If IsIDE() Then ChyboveHlaseni(ex.Message)
                Exit Sub
            End Try

            nextDaily.DatumOd = DateAdd(DateInterval.Day, -1, dailyReport.DatumOd)
            nextDaily.ReloadDataSource()
            ZobrazReport(nextDaily, True)
        Else
            dailyReport.DatumOd = DateAdd(DateInterval.Day, -1, dailyReport.DatumOd)
            'reload report
            SipkyReloadReport()
        End If
    End Sub

    ''' <summary>
    ''' Same as SipkyJedenDenPredchozi, but moves the start one day forward.
    ''' </summary>
    Private Sub SipkyJedenDenNasledujici()
        Dim dailyReport As clsWelberioDailyReport = CType(report, clsWelberioDailyReport)
        'Pokud je stisknutý control, vytiskne další opakování tohoto tisku
        If My.Computer.Keyboard.CtrlKeyDown Then
            Dim nextDaily As clsWelberioDailyReport = Nothing
            Try
                nextDaily = CType(dailyReport.KlonujReport(), clsWelberioDailyReport)
            Catch ex As Exception
                If IsIDE() Then ChyboveHlaseni(ex.Message)
                Exit Sub
            End Try

            nextDaily.DatumOd = DateAdd(DateInterval.Day, +1, dailyReport.DatumOd)
            nextDaily.ReloadDataSource()
            ZobrazReport(nextDaily, True)
        Else
            dailyReport.DatumOd = DateAdd(DateInterval.Day, +1, dailyReport.DatumOd)
            'reload report
            SipkyReloadReport()
        End If
    End Sub

    ''' <summary>
    ''' One month back: DatumOd becomes Prvniho of the date one month earlier. DatumDo is then
    ''' derived from the new DatumOd by Posledniho, so the two assignments must stay in this order.
    ''' The clone branch reads the unchanged report.
    ''' </summary>
    Private Sub SipkyJedenMesicPredchozi()
        Dim monthlyReport As clsWelberioMonthlyReport = CType(report, clsWelberioMonthlyReport)
        'Pokud je stisknutý control, vytiskne další opakování tohoto tisku
        If My.Computer.Keyboard.CtrlKeyDown Then
            Dim nextMonthly As clsWelberioMonthlyReport = Nothing
            Try
                nextMonthly = CType(monthlyReport.KlonujReport(), clsWelberioMonthlyReport)
            Catch ex As Exception
                If IsIDE() Then ChyboveHlaseni(ex.Message)
                Exit Sub
            End Try

            nextMonthly.DatumOd = Prvniho(DateAdd(DateInterval.Month, -1, monthlyReport.DatumOd))
            nextMonthly.DatumDo = Posledniho(nextMonthly.DatumOd)
            nextMonthly.ReloadDataSource()
            ZobrazReport(nextMonthly, True)
        Else
            ' Unlike the clone branch, this branch also passes the new start to the month panel
            ' before the reload, so its display follows the report.
            monthlyReport.DatumOd = Prvniho(DateAdd(DateInterval.Month, -1, monthlyReport.DatumOd))
            monthlyReport.DatumDo = Posledniho(monthlyReport.DatumOd)

            'update data do sipek
            CType(dynamicReportControl, TiskMesicPanel).NastavDatum(monthlyReport.DatumOd)

            'reload report
            SipkyReloadReport()
        End If
    End Sub

    ''' <summary>
    ''' Same as SipkyJedenMesicPredchozi, with +1 month in both branches.
    ''' </summary>
    Private Sub SipkyJedenMesicNasledujici()
        Dim monthlyReport As clsWelberioMonthlyReport = CType(report, clsWelberioMonthlyReport)
        'Pokud je stisknutý control, vytiskne další opakování tohoto tisku
        If My.Computer.Keyboard.CtrlKeyDown Then
            Dim nextMonthly As clsWelberioMonthlyReport = Nothing
            Try
                nextMonthly = CType(monthlyReport.KlonujReport(), clsWelberioMonthlyReport)
            Catch ex As Exception
                If IsIDE() Then ChyboveHlaseni(ex.Message)
                Exit Sub
            End Try

            nextMonthly.DatumOd = Prvniho(DateAdd(DateInterval.Month, +1, monthlyReport.DatumOd))
            nextMonthly.DatumDo = Posledniho(nextMonthly.DatumOd)
            nextMonthly.ReloadDataSource()
            ZobrazReport(nextMonthly, True)
        Else
            monthlyReport.DatumOd = Prvniho(DateAdd(DateInterval.Month, +1, monthlyReport.DatumOd))
            monthlyReport.DatumDo = Posledniho(monthlyReport.DatumOd)

            'update data do sipek
            CType(dynamicReportControl, TiskMesicPanel).NastavDatum(monthlyReport.DatumOd)

            'reload report
            SipkyReloadReport()
        End If
    End Sub

    Private Sub SipkyObdobiPredchozi()
        Dim seasonReport As clsWelberioSeasonReport = CType(report, clsWelberioSeasonReport)
        ' PocetDnu is the day difference, one less than the number of days covered. PocetMesicu
        ' counts the calendar months touched: a range from day 1 of month 1 to the end of month 3
        ' gives 2 + 1 = 3.
        Dim PocetDnu As Long = DateDiff(DateInterval.Day, seasonReport.DatumOd, seasonReport.DatumDo)
        Dim PocetMesicu As Long = DateDiff(DateInterval.Month, seasonReport.DatumOd, seasonReport.DatumDo) + 1

        'pokud je stisknutý control, vytiskne další opakování tohoto tisku
        If My.Computer.Keyboard.CtrlKeyDown Then
            Dim nextseason As clsWelberioSeasonReport = Nothing
            Try
                nextseason = CType(seasonReport.KlonujReport(), clsWelberioSeasonReport)
            Catch ex As Exception
                If IsIDE() Then ChyboveHlaseni(ex.Message)
                Exit Sub
            End Try

            ' When the range starts on day 1 and DatumDo equals Posledniho of itself, it is
            ' shifted by whole months: the new end is the day before the old start, and the new
            ' start is PocetMesicu months before the old start. Otherwise the length in days is
            ' kept, so days 20 to 29 (PocetDnu 9) become days 10 to 19. VB's And evaluates both
            ' sides.
            If seasonReport.DatumOd.Day = 1 And seasonReport.DatumDo.Date = Posledniho(seasonReport.DatumDo) Then
                nextseason.DatumDo = DateAdd(DateInterval.Day, -1, seasonReport.DatumOd)
                nextseason.DatumOd = DateAdd(DateInterval.Month, -PocetMesicu, seasonReport.DatumOd)
            Else
                nextseason.DatumDo = DateAdd(DateInterval.Day, -1, seasonReport.DatumOd)
                nextseason.DatumOd = DateAdd(DateInterval.Day, -PocetDnu, nextseason.DatumDo)
            End If

            nextseason.ReloadDataSource()
            ZobrazReport(nextseason, True)
        Else
            'nastav nove datumy
            If seasonReport.DatumOd.Day = 1 And seasonReport.DatumDo.Date = Posledniho(seasonReport.DatumDo) Then
                ' Same rule applied to the report itself. DatumDo must be set first, because the
                ' month case still reads the old DatumOd and the day case reads the new DatumDo.
                seasonReport.DatumDo = DateAdd(DateInterval.Day, -1, seasonReport.DatumOd)
                seasonReport.DatumOd = DateAdd(DateInterval.Month, -PocetMesicu, seasonReport.DatumOd)
            Else
                seasonReport.DatumDo = DateAdd(DateInterval.Day, -1, seasonReport.DatumOd)
                seasonReport.DatumOd = DateAdd(DateInterval.Day, -PocetDnu, seasonReport.DatumDo)
            End If

            'update data do sipek
            CType(dynamicReportControl, TiskObdobiPanel).NastavDatum(seasonReport.DatumOd, seasonReport.DatumDo)

            'reload report
            SipkyReloadReport()
        End If
    End Sub

    ''' <summary>
    ''' Forward shift by the same rule. In the month case, three months from day 1 of month 1 move
    ''' to day 1 of month 4 through the day before day 1 of month 7. In the day case, the new range
    ''' is the ten days starting the day after the old end, for a PocetDnu of 9.
    ''' </summary>
    Private Sub SipkyObdobiNasledujici()
        Dim seasonReport As clsWelberioSeasonReport = CType(report, clsWelberioSeasonReport)
        Dim PocetDnu As Long = DateDiff(DateInterval.Day, seasonReport.DatumOd, seasonReport.DatumDo)
        Dim PocetMesicu As Long = DateDiff(DateInterval.Month, seasonReport.DatumOd, seasonReport.DatumDo) + 1

        'Pokud je stisknutý control, vytiskne další opakování tohoto tisku
        If My.Computer.Keyboard.CtrlKeyDown Then
            Dim nextseason As clsWelberioSeasonReport = Nothing
            Try
                nextseason = CType(seasonReport.KlonujReport(), clsWelberioSeasonReport)
            Catch ex As Exception
                If IsIDE() Then ChyboveHlaseni(ex.Message)
                Exit Sub
            End Try

            If seasonReport.DatumOd.Day = 1 And seasonReport.DatumDo.Date = Posledniho(seasonReport.DatumDo) Then
                nextseason.DatumOd = DateAdd(DateInterval.Day, +1, seasonReport.DatumDo)
                nextseason.DatumDo = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, +PocetMesicu, nextseason.DatumOd))
            Else
                nextseason.DatumOd = DateAdd(DateInterval.Day, +1, seasonReport.DatumDo)
                nextseason.DatumDo = DateAdd(DateInterval.Day, +PocetDnu, nextseason.DatumOd)
            End If

            nextseason.ReloadDataSource()
            ZobrazReport(nextseason, True)
        Else
            'nastav nove datumy
            If seasonReport.DatumOd.Day = 1 And seasonReport.DatumDo.Date = Posledniho(seasonReport.DatumDo) Then
                ' DatumOd is set first here, because the new DatumDo is computed from it in both
                ' cases.
                seasonReport.DatumOd = DateAdd(DateInterval.Day, +1, seasonReport.DatumDo)
                seasonReport.DatumDo = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, +PocetMesicu, seasonReport.DatumOd))
            Else
                seasonReport.DatumOd = DateAdd(DateInterval.Day, +1, seasonReport.DatumDo)
                seasonReport.DatumDo = DateAdd(DateInterval.Day, +PocetDnu, seasonReport.DatumOd)
            End If

            'update data do sipek
            CType(dynamicReportControl, TiskObdobiPanel).NastavDatum(seasonReport.DatumOd, seasonReport.DatumDo)

            'reload report
            SipkyReloadReport()
        End If
    End Sub

    Private Sub Sipky2MesicePredchozi()
        Dim bimonthlyReport As clsWelberioBimonthlyReport = CType(report, clsWelberioBimonthlyReport)
        ' PocetMesicu here is the plain month difference with no +1, so a range over two
        ' consecutive months gives 1. Going back, the new end is the day before the old start. The
        ' new start is Prvniho of the date PocetMesicu months before that new end, which is why
        ' DatumDo is assigned first.
        Dim PocetMesicu As Long = DateDiff(DateInterval.Month, bimonthlyReport.DatumOd, bimonthlyReport.DatumDo)

        'pokud je stisknutý control, vytiskne další opakování tohoto tisku
        If My.Computer.Keyboard.CtrlKeyDown Then
            Dim nextBimonthly As clsWelberioBimonthlyReport = Nothing
            Try
                nextBimonthly = CType(bimonthlyReport.KlonujReport(), clsWelberioBimonthlyReport)
            Catch ex As Exception
                If IsIDE() Then ChyboveHlaseni(ex.Message)
                Exit Sub
            End Try

            nextBimonthly.DatumDo = DateAdd(DateInterval.Day, -1, bimonthlyReport.DatumOd)
            nextBimonthly.DatumOd = Prvniho(DateAdd(DateInterval.Month, -PocetMesicu, nextBimonthly.DatumDo))
            nextBimonthly.ReloadDataSource()
            ZobrazReport(nextBimonthly, True)
        Else
            'nastav nove datumy
            bimonthlyReport.DatumDo = DateAdd(DateInterval.Day, -1, bimonthlyReport.DatumOd)
            bimonthlyReport.DatumOd = Prvniho(DateAdd(DateInterval.Month, -PocetMesicu, bimonthlyReport.DatumDo))

            'update data do sipek
            CType(dynamicReportControl, TiskDvaMesicePanel).NastavDatum(bimonthlyReport.DatumOd, bimonthlyReport.DatumDo)

            'reload report
            SipkyReloadReport()
        End If
    End Sub

    Private Sub Sipky2MesiceNasledujici()
        Dim bimonthlyReport As clsWelberioBimonthlyReport = CType(report, clsWelberioBimonthlyReport)
        ' Going forward, the new start is the day after the old end. The new end is Posledniho of
        ' the date PocetMesicu months after the new start, which is why DatumOd is assigned first.
        Dim PocetMesicu As Long = DateDiff(DateInterval.Month, bimonthlyReport.DatumOd, bimonthlyReport.DatumDo)

        'pokud je stisknutý control, vytiskne další opakování tohoto tisku
        If My.Computer.Keyboard.CtrlKeyDown Then
            Dim nextBimonthly As clsWelberioBimonthlyReport = Nothing
            Try
                nextBimonthly = CType(bimonthlyReport.KlonujReport(), clsWelberioBimonthlyReport)
            Catch ex As Exception
                If IsIDE() Then ChyboveHlaseni(ex.Message)
                Exit Sub
            End Try

            nextBimonthly.DatumOd = DateAdd(DateInterval.Day, 1, bimonthlyReport.DatumDo)
            nextBimonthly.DatumDo = Posledniho(DateAdd(DateInterval.Month, +PocetMesicu, nextBimonthly.DatumOd))
            nextBimonthly.ReloadDataSource()
            ZobrazReport(nextBimonthly, True)
        Else
            'nastav nove datumy
            bimonthlyReport.DatumOd = DateAdd(DateInterval.Day, 1, bimonthlyReport.DatumDo)
            bimonthlyReport.DatumDo = Posledniho(DateAdd(DateInterval.Month, +PocetMesicu, bimonthlyReport.DatumOd))

            'update data do sipek
            CType(dynamicReportControl, TiskDvaMesicePanel).NastavDatum(bimonthlyReport.DatumOd, bimonthlyReport.DatumDo)

            'reload report
            SipkyReloadReport()
        End If
    End Sub

    ''' <summary>
    ''' Opens frmTiskLabel with GetCustomizedLabels, MaZapati and JeBarveniRadkuSchopny and
    ''' pre-checks its three options from the report. Only on OK does it copy them back, apply the
    ''' edited labels with an empty second argument and rerun. Cancelling leaves the report
    ''' unchanged. The button is visible only when report is set.
    ''' </summary>
    Private Sub btnCustomize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustomize.Click
        Dim actReport As clsWelberioReport = report
        Dim frmLabels As New frmTiskLabel(actReport.GetCustomizedLabels, actReport.MaZapati, actReport.JeBarveniRadkuSchopny)
        frmLabels.chkNeptatSe.Checked = actReport.NEPTATSE
        frmLabels.chkZapati.Checked = actReport.ZAPATI
        frmLabels.chkBarvitRadky.Checked = actReport.BARVITRADKY
        If frmLabels.ShowDialog() = Windows.Forms.DialogResult.OK Then
            actReport.NEPTATSE = frmLabels.chkNeptatSe.Checked
            actReport.ZAPATI = frmLabels.chkZapati.Checked
            actReport.BARVITRADKY = frmLabels.chkBarvitRadky.Checked

            actReport.AktualizujLabely(frmLabels.GetData, "")
            ReRunReport()
        End If
    End Sub

    Private Sub btnZvyraznit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZvyraznit.CheckedChanged
        ' CheckedChanged fires on every change of Checked, in either direction, so each toggle
        ' passes the new state to the report and reruns it.
        report.ZvyrazniCustomizedLabel(btnZvyraznit.Checked)
        ReRunReport()
    End Sub

    ''' <summary>
    ''' Rebuilds the current report after its labels or options change. A daily report is restarted
    ''' and run with its data source untouched. For other reports, an SqlDBDataSource gets back the
    ''' query from the three-argument constructor when one was given. Any other source is cleared
    ''' and assigned again, which also leaves DataMember empty.
    ''' </summary>
    Private Sub ReRunReport()
        Dim source As Object = report.DataSource
        If TypeOf report Is clsWelberioDailyReport Then
            Dim daily As clsWelberioDailyReport = report
        Else
            If TypeOf source Is GrapeCity.ActiveReports.Data.SqlDBDataSource Then
                If Not String.IsNullOrEmpty(originalDataSourceSQL) Then CType(report.DataSource, GrapeCity.ActiveReports.Data.SqlDBDataSource).SQL = originalDataSourceSQL
            Else
                report.DataSource = Nothing
                report.DataMember = ""
                report.DataSource = source
            End If
        End If
        ' Restart and then Run, the same pair SipkyReloadReport uses, regenerate the document
        ' after the changes above.
        report.Restart()
        report.Run()
    End Sub

End Class
