' Validates client addresses in bulk and writes the corrections back to the KLIENT table. Clicking
' the validate button loads every client into the in-memory list klienti, which is bound to the
' grid. It then picks a reference coordinate and starts a background thread. The thread fills
' check flags and suggested street, city, postcode and coordinates into each row, and sends
' progress, grid refresh and button state back to the UI thread through BeginInvoke. The write
' button turns those suggestions into UPDATE statements through the same DB context. The rest of
' the form handles drag selection in the grid, a context menu with exports, and opening the client
' card.
Imports Microsoft.VisualBasic
Imports System.Data.Linq
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports System.Threading
Imports System.Text.Json
Imports System.IO

Public Class AdresyHromadnaValidace

    Private Sub AdresyHromadnaValidace_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form becomes an MDI child of frmStart, the same container OtevritKartuKlienta
        ' searches for an already open client card.
        MdiParent = frmStart
    End Sub

    ''' ukončí vlákno při ukončení formuláře
    Private Sub AdresyHromadnaValidace_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' ThreadState is a bit set, so the Background bit is masked out first; otherwise a
        ' background thread would never compare equal to Running or WaitSleepJoin. Unstarted or
        ' finished threads are not touched. Abort surfaces in ValidaceAdres as
        ' ThreadAbortException, which is caught there without a message.
        If Not threadValidaceAdres Is Nothing AndAlso ((threadValidaceAdres.ThreadState And Not System.Threading.ThreadState.Background) = System.Threading.ThreadState.Running Or (threadValidaceAdres.ThreadState And Not System.Threading.ThreadState.Background) = System.Threading.ThreadState.WaitSleepJoin) Then
            Try
                threadValidaceAdres.Abort()
            Catch ex As Exception
                ' If Abort throws, the form just drops its reference to the thread.
                threadValidaceAdres = Nothing
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Builds a fresh context from the shared connection string with a 240-second command timeout
    ''' and stores it in the DB field as well as returning it. On failure it shows the server
    ''' message and returns Nothing, and the validate click stops on that.
    ''' </summary>
    Private Function GetAdresyContext() As DDataContext
        Try
            DB = New DDataContext(myConnection.ConnectionString)
            DB.CommandTimeout = 240
            GetAdresyContext = DB
        Catch ex As Exception
            ChyboveHlaseni(String.Format("Nepodařilo se připojit k databázi. Server vrátil chybu '{0}'", ex.Message))
            GetAdresyContext = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Replaced on each validation run and reused afterwards by btnZapis_Click for the UPDATE
    ''' statements.
    ''' </summary>
    Private DB As DDataContext
    Private validace As clsAdresyValidace
    Private AdresaParser As AdresaParser
    ''' <summary>
    ''' Stays Nothing when no client has a valid address with coordinates; FindUlice then receives
    ''' 0, 0 as the reference point.
    ''' </summary>
    Private referecniGPS As GPS
    ''' <summary>
    ''' Shared between the grid (through bsData) and the worker thread. The worker changes row
    ''' fields in place, and the grid only shows them after GridRefreshData runs on the UI thread.
    ''' </summary>
    Private klienti As List(Of AdresyHromadnaValidaceRow)
    Private threadValidaceAdres As Thread
    ''' <summary>
    ''' Delegates are created once and reused for every BeginInvoke from the worker thread.
    ''' </summary>
    Private SetControlDelegate As New CallBackDelegate1(AddressOf SetControl)
    Private SetCounterDelegate As New CallBackDelegate2(AddressOf SetCounter)
    Private GridRefreshDataDelegate As New CallBackDelegate(AddressOf GridRefreshData)
    ''' <summary>
    ''' Order matters: context, helpers and an empty bound list come first. Rows are then filled,
    ''' the reference GPS is chosen, and only then does the thread start reading klienti.
    ''' </summary>
    Private Sub ButtonValidace_Click(sender As Object, e As EventArgs) Handles ButtonValidace.Click
        DB = GetAdresyContext()
        If DB Is Nothing Then
            Exit Sub
        End If
        validace = clsAdresyValidace.GetSingleton()
        AdresaParser = New AdresaParser()
        klienti = New List(Of AdresyHromadnaValidaceRow)
        bsData.DataSource = klienti
        ' ADRESA_VALID and ADRESA_CHECK hold integers 1, -1 or 0 rather than Booleans, so both
        ' columns get special formatting here.
        CreateGridColumnTrueFalseNothing(grdTabulkaView, "ADRESA_VALID")
        CreateGridColumnTrueFalseNothing(grdTabulkaView, "ADRESA_CHECK")
        NastavTransflueci(grdTabulkaView, clsKonfiguraceUser.GetSingleton())

        ' načteme seznam klientů, které validace bude validovat
        Dim seznam = (From k In DB.KLIENTs Select k.ID, k.PRAJM, k.OSCIS, k.ULICE, k.MESTO, k.PSC, k.ADRESA_VALID, k.LAT, k.LNG).ToList()
        For Each k In seznam
            ' LNG.Value is read whenever LAT has a value, so the two are expected to be null
            ' together. ADRESA_CHECK starts at 0, meaning the row has not been checked yet.
            klienti.Add(New AdresyHromadnaValidaceRow With {.ID = k.ID, .PRAJM = k.PRAJM, .OSCIS = k.OSCIS, .MESTO = k.MESTO, .ULICE = k.ULICE, .PSC = k.PSC, .GPS = If(k.LAT.HasValue, New GPS With {.LAT = k.LAT.Value, .LNG = k.LNG.Value}, Nothing), .ADRESA_VALID = GetIntFromBool(k.ADRESA_VALID), .ADRESA_CHECK = 0})
        Next
        grdTabulkaView.BestFitMaxRowCount = 50
        grdTabulkaView.BestFitColumns()
        MyBase.Text = String.Format("Validace adres klientů - ({0})", klienti.Count)

        ' vybereme referenční GPS
        Dim adresaRef = (From k In DB.KLIENTs Where k.ADRESA_VALID And k.LAT.HasValue And k.LNG.HasValue Select k.PRAJM, k.LAT, k.LNG).FirstOrDefault()
        If adresaRef IsNot Nothing Then
            Me.referecniGPS = New GPS With {.LAT = adresaRef.LAT.Value, .LNG = adresaRef.LNG.Value}
            Me.lblRefGPS.Text = String.Format("Referenční GPS: {0}, {1}", adresaRef.PRAJM, referecniGPS)
        Else
            ChyboveHlaseni("Žádná adresa není platná, nemohu nastavit referční GPS! Vyhledání adres bude nepřesné.")
        End If

        ' nyní pustíme validaci ve vedlejším vlákně
        threadValidaceAdres = New Thread(AddressOf ValidaceAdres)
        threadValidaceAdres.IsBackground = True
        threadValidaceAdres.Start()
    End Sub

    ''' ve vedlejším vlákně provede validaci adres
    Private Sub ValidaceAdres()
        Try
            ' Both buttons stay disabled for the whole run, so a second run or a write cannot
            ' start while rows are being changed.
            BeginInvoke(SetControlDelegate, False)
            Dim cnt = 0, numRows = klienti.Count
            For Each radek In klienti
                cnt += 1
                BeginInvoke(SetCounterDelegate, cnt, numRows)

                ' if the address is valid & the gps is set, we don't care about the address parts
                If Not (radek.ADRESA_VALID = 1 And radek.GPS IsNot Nothing) AndAlso Not String.IsNullOrWhiteSpace(radek.ULICE) Then
                    Dim psc = 0
                    ' Spaces are removed before parsing, so "110 00" becomes 11000. An unparsable
                    ' or empty postcode leaves psc at 0.
                    Int32.TryParse(Replace(radek.PSC, " ", ""), psc)
                    ' This only sets a first verdict. A later FindUlice hit overrides -1 with 1,
                    ' so a row whose exact address was not found can still end up marked as
                    ' checked.
                    If validace.ExistsAdresa(radek.MESTO, radek.ULICE, psc) = ValidaceAdresyEnum.VALID Then
                        radek.ADRESA_CHECK = 1
                    Else
                        radek.ADRESA_CHECK = -1
                    End If

                    Dim adresa = Me.AdresaParser.ParseAdresaUlice(radek.ULICE)
                    ' The street string is split into name and numbers, then searched near the
                    ' reference point, with the house-number type passed on.
                    Dim findRes = validace.FindUlice(adresa.ulice, adresa.cisPopisneEvidencni, adresa.cisOrientacni, If(referecniGPS Is Nothing, 0, referecniGPS.LAT), If(referecniGPS Is Nothing, 0, referecniGPS.LNG), adresa.JePopisne)

                    ' Only the first match is used, both for the rewritten street text and for
                    ' city, postcode and coordinates.
                    If findRes.Count > 0 Then
                        radek.ADRESA_CHECK = 1
                        radek.FIND_ULICE = PrepsatUlici(findRes.First())
                        radek.FIND_MESTO = Me.AdresaParser.ZiskatAdresu(findRes.First()).mesto
                        radek.FIND_PSC = findRes.First().PSC.ToString()
                        ' The postcode string just produced from a number is converted back to an
                        ' integer for the coordinate lookup.
                        Dim gps = validace.FindGPS(radek.FIND_MESTO, radek.FIND_ULICE, CInt(radek.FIND_PSC))
                        If gps IsNot Nothing Then
                            radek.FIND_GPS = gps
                        End If
                    End If
                    ' The refresh happens once per processed row, so the grid shows results while
                    ' the loop continues.
                    BeginInvoke(GridRefreshDataDelegate)
                End If
            Next
            BeginInvoke(SetControlDelegate, True)
        Catch abex As System.Threading.ThreadAbortException
            ' ok, just finish
        Catch ex As Exception
            Dim zprava = String.Format("Validace adres se nezdařila. Chyba '{0}'", ex.Message)
            ' On failure the buttons are re-enabled and the message is shown on the UI thread. The
            ' lambda captures the already formatted text.
            BeginInvoke(SetControlDelegate, True)
            BeginInvoke(New Action(Sub() ChyboveHlaseni(zprava)))
        End Try
    End Sub
    ''' <summary>
    ''' Rows already valid with coordinates are left alone. Rows with ADRESA_VALID -1 or 0 that
    ''' passed the check and got a suggested street have street, city and postcode overwritten and
    ''' are marked valid. Their coordinates are set from the match or cleared. Rows with
    ''' ADRESA_VALID 1 but no coordinates only receive coordinates, and only if one was found.
    ''' </summary>
    Private Sub btnZapis_Click(sender As Object, e As EventArgs) Handles btnZapis.Click
        If klienti IsNot Nothing Then
            Dim changeCounter = 0
            For Each klient In klienti
                If Not (klient.ADRESA_VALID = 1 And klient.GPS IsNot Nothing) Then  ' pokud už je i GPS nastaveno a adresa je validní, tak nemá smysl se snažit to opravovat
                    If klient.ADRESA_VALID <= 0 Then
                        If klient.ADRESA_CHECK = 1 Then
                            If Not String.IsNullOrEmpty(klient.FIND_ULICE) Then
                                ' začne zapisovat!
                                If klient.FIND_GPS Is Nothing Then
                                    ' The {0}…{5} placeholders in ExecuteCommand are sent as query
                                    ' parameters, in the order of the arguments that follow.
                                    DB.ExecuteCommand("UPDATE KLIENT SET ULICE={1}, MESTO={2}, PSC={3}, ADRESA_VALID=1, LAT=NULL, LNG=NULL WHERE ID={0}", klient.ID, klient.FIND_ULICE, klient.FIND_MESTO, klient.FIND_PSC)
                                Else
                                    DB.ExecuteCommand("UPDATE KLIENT SET ULICE={1}, MESTO={2}, PSC={3}, ADRESA_VALID=1, LAT={4}, LNG={5} WHERE ID={0}", klient.ID, klient.FIND_ULICE, klient.FIND_MESTO, klient.FIND_PSC, klient.FIND_GPS.LAT, klient.FIND_GPS.LNG)
                                End If
                                ' The in-memory row now counts as valid, so a second click takes
                                ' the else branch and no longer rewrites its address.
                                klient.ADRESA_VALID = 1
                                changeCounter += 1
                            End If
                        End If
                    Else
                        ' nastavím GPS pokud jde o platnou adresu
                        If klient.GPS Is Nothing And klient.FIND_GPS IsNot Nothing Then
                            DB.ExecuteCommand("UPDATE KLIENT SET LAT={1}, LNG={2} WHERE ID={0}", klient.ID, klient.FIND_GPS.LAT, klient.FIND_GPS.LNG)
                            changeCounter += 1
                        End If
                    End If
                End If
            Next
            ' ExecuteCommand statements run as they are issued; SubmitChanges then submits
            ' whatever the context itself tracks.
            DB.SubmitChanges()
            GridRefreshData()
            ' The count covers both address rewrites and coordinate-only updates.
            InformacniHlaseni("Upraveno {0} záznamů klientů.", changeCounter)
        End If
    End Sub
    ''' <summary>
    ''' Takes Object because it is called through BeginInvoke with a boxed Boolean.
    ''' </summary>
    Private Sub SetControl(eneabled As Object)
        Dim enabled = CBool(eneabled)
        ButtonValidace.Enabled = enabled
        btnZapis.Enabled = enabled
    End Sub
    Private Sub SetCounter(pocet As Object, celkPocet As Object)
        ' Shows progress in the window title, for example "… - 37/250" after the 37th of 250 rows.
        MyBase.Text = String.Format("Validace adres klientů - {0}/{1}", pocet, celkPocet)
    End Sub

    ''' obnoví zobrazení dat v tabulce - prasárna!!! klienti nesmí být typu list
    Private Sub GridRefreshData()
        grdTabulkaView.RefreshData()
    End Sub

#Region "Výběr řádků link"
    ''' <summary>
    ''' A value of -1 means no drag is in progress; MouseUp resets both handles.
    ''' </summary>
    Private StartRowHandle As Integer = -1
    Private CurrentRowHandle As Integer = -1
    Private Sub SelectRows(ByVal view As GridView, ByVal startRow As Integer, ByVal endRow As Integer)
        ' Negative handles are ignored, such as a press outside any row or a move with no press.
        ' Plain mouse movement therefore selects nothing.
        If startRow > -1 AndAlso endRow > -1 Then
            view.BeginSelection()
            view.ClearSelection()
            ' BeginSelection and EndSelection group the clear and the range into one selection
            ' change.
            view.SelectRange(startRow, endRow)
            view.EndSelection()
        End If
    End Sub
    Private Function GetRowAt(ByVal view As GridView, ByVal x As Integer, ByVal y As Integer) As Integer
        Return view.CalcHitInfo(New System.Drawing.Point(x, y)).RowHandle
    End Function
    Private Sub gridView1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdTabulkaView.MouseDown
        StartRowHandle = GetRowAt(TryCast(sender, GridView), e.X, e.Y)
    End Sub
    Private Sub gridView1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdTabulkaView.MouseMove
        Dim newRowHandle As Integer = GetRowAt(TryCast(sender, GridView), e.X, e.Y)
        ' The selection is rebuilt only when the pointer enters a different row, not on every
        ' pixel of movement.
        If CurrentRowHandle <> newRowHandle Then
            CurrentRowHandle = newRowHandle
            SelectRows(TryCast(sender, GridView), StartRowHandle, CurrentRowHandle)
        End If
    End Sub
    Private Sub gridView1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdTabulkaView.MouseUp
        StartRowHandle = -1
        CurrentRowHandle = -1
    End Sub
#End Region

#Region "Popup Menu Tabulky"

    ''' <summary>
    ''' The context menu is built fresh, with new handlers, each time a row menu is requested; other
    ''' menu types keep the grid's default behaviour.
    ''' </summary>
    Private Sub grdTabulkaView_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles grdTabulkaView.PopupMenuShowing
        If e.MenuType = DevExpress.XtraGrid.Views.Grid.GridMenuType.Row Then
            Dim MyPopupMenu As New ContextMenuStrip
            Dim ItemOpenKartaKlienta As New ToolStripMenuItem
            Dim toolExcel As New ToolStripMenuItem
            Dim toolExcelVybrane As New ToolStripMenuItem
            Dim toolHTML As New ToolStripMenuItem
            Dim toolHTMLVybrane As New ToolStripMenuItem
            Dim toolCalc As New ToolStripMenuItem
            Dim toolCalcVybrane As New ToolStripMenuItem
            Dim toolJSON As New ToolStripMenuItem
            Dim toolJSONVybrane As New ToolStripMenuItem
            Dim toolXML As New ToolStripMenuItem
            Dim toolXMLVybrane As New ToolStripMenuItem
            Dim toolCSV As New ToolStripMenuItem
            Dim toolCSVVybrane As New ToolStripMenuItem

            ItemOpenKartaKlienta.Image = My.Resources.klienti16x16
            ItemOpenKartaKlienta.Text = "Otevřít kartu klienta"
            ' The focused row's ID travels in Tag, and mnuZobrazKartuKlienta_Click reads it back.
            ItemOpenKartaKlienta.Tag = CType(grdTabulkaView.GetFocusedRow(), AdresyHromadnaValidaceRow).ID
            MyPopupMenu.Items.Add(ItemOpenKartaKlienta)

            MyPopupMenu.Items.Add(New ToolStripSeparator())

            ' MENU pro excel
            toolExcel.Text = "&Export do MS Excel"
            toolExcel.Tag = sender
            toolExcel.Image = My.Resources.excel16x16
            MyPopupMenu.Items.Add(toolExcel)

            toolExcelVybrane.Text = "Export do MS Excel (vybrané)"
            toolExcelVybrane.Tag = sender
            toolExcelVybrane.Image = My.Resources.excel16x16
            MyPopupMenu.Items.Add(toolExcelVybrane)

            toolHTML.Text = "Exportovat do HTML"
            toolHTML.Image = My.Resources.html16x16
            MyPopupMenu.Items.Add(toolHTML)

            toolHTMLVybrane.Text = "Exportovat do HTML (vybrané)"
            toolHTMLVybrane.Tag = sender
            toolHTMLVybrane.Image = My.Resources.html16x16
            MyPopupMenu.Items.Add(toolHTMLVybrane)

            toolCalc.Text = "&Export do LibreOffice Calc"
            toolCalc.Tag = sender
            toolCalc.Image = My.Resources.oo_calc
            MyPopupMenu.Items.Add(toolCalc)

            toolCalcVybrane.Text = "Export do LibreOffice Calc (vybrané)"
            toolCalcVybrane.Tag = sender
            toolCalcVybrane.Image = My.Resources.oo_calc
            MyPopupMenu.Items.Add(toolCalcVybrane)

            toolJSON.Text = "&Export do JSON"
            toolJSON.Tag = sender
            ' Icons for JSON, XML and CSV are chosen by Cloud.IsCloud.
            toolJSON.Image = If(Cloud.IsCloud, My.Resources.json16x16, My.Resources.cloudX16x16)
            MyPopupMenu.Items.Add(toolJSON)

            toolJSONVybrane.Text = "&Export do JSON (vybrané)"
            toolJSONVybrane.Tag = sender
            toolJSONVybrane.Image = If(Cloud.IsCloud, My.Resources.json16x16, My.Resources.cloudX16x16)
            MyPopupMenu.Items.Add(toolJSONVybrane)

            toolXML.Text = "&Export do XML"
            toolXML.Tag = sender
            toolXML.Image = If(Cloud.IsCloud, My.Resources.xml16x16, My.Resources.cloudX16x16)
            MyPopupMenu.Items.Add(toolXML)

            toolXMLVybrane.Text = "&Export do XML (vybrané)"
            toolXMLVybrane.Tag = sender
            toolXMLVybrane.Image = If(Cloud.IsCloud, My.Resources.xml16x16, My.Resources.cloudX16x16)
            MyPopupMenu.Items.Add(toolXMLVybrane)

            toolCSV.Text = "&Export do CSV"
            toolCSV.Tag = sender
            toolCSV.Image = If(Cloud.IsCloud, My.Resources.csv16x16, My.Resources.cloudX16x16)
            MyPopupMenu.Items.Add(toolCSV)

            toolCSVVybrane.Text = "&Export do CSV (vybrané)"
            toolCSVVybrane.Tag = sender
            toolCSVVybrane.Image = If(Cloud.IsCloud, My.Resources.csv16x16, My.Resources.cloudX16x16)
            MyPopupMenu.Items.Add(toolCSVVybrane)


            AddHandler ItemOpenKartaKlienta.Click, AddressOf mnuZobrazKartuKlienta_Click

            AddHandler toolExcel.Click, AddressOf mnuExcel_Click
            AddHandler toolExcelVybrane.Click, AddressOf mnuExcelVybrane_Click
            AddHandler toolHTML.Click, AddressOf toolExportHTML_Click
            AddHandler toolHTMLVybrane.Click, AddressOf toolExportHTMLVybrane_Click
            AddHandler toolCalc.Click, AddressOf mnuOds_Click
            AddHandler toolCalcVybrane.Click, AddressOf mnuOdsVybrane_Click
            AddHandler toolJSON.Click, AddressOf mnuJSON_Click
            AddHandler toolJSONVybrane.Click, AddressOf mnuJSONVybrane_Click
            AddHandler toolXML.Click, AddressOf mnuXML_Click
            AddHandler toolXMLVybrane.Click, AddressOf mnuXMLVybrane_Click
            AddHandler toolCSV.Click, AddressOf mnuCSV_Click
            AddHandler toolCSVVybrane.Click, AddressOf mnuCSVVybrane_Click
            ' The menu opens at the point reported by the grid event.
            MyPopupMenu.Show(grdTabulka, e.Point)
        End If
    End Sub

    Private Sub grdTabulkaView_DoubleClick(sender As Object, e As EventArgs) Handles grdTabulkaView.DoubleClick
        Dim id = GetFocusedRowID(grdTabulkaView, "ID")
        ' The ID is used only when greater than 0.
        If id > 0 Then
            OtevritKartuKlienta(id)
        End If
    End Sub


    ''' <summary>
    ''' An open client card with the same ID is activated instead of opening a duplicate. A new card
    ''' is created only if the user holds the Klienti permission; otherwise the permission error is
    ''' shown.
    ''' </summary>
    Private Sub OtevritKartuKlienta(id As Integer)
        Dim IDKlienta = id
        For Each Child As Form In frmStart.MdiChildren
            If TypeOf Child Is frmKlient Then
                If CType(Child, frmKlient).ID.Equals(IDKlienta) Then
                    Child.Activate()
                    Exit Sub
                End If
            End If
        Next
        ' klient není otevřen, tak ho otevřeme pokud má právo ho vidět
        Dim pravo = PravaEnum.Klienti
        If JePravo(pravo, "") Then
            Dim frm As New frmKlient
            frm.ID = IDKlienta
            frm.Show()
        Else
            JePravoChyboveHlaseni(pravo)
        End If
    End Sub

    Private Sub mnuZobrazKartuKlienta_Click(sender As Object, e As EventArgs)
        Dim idklient = CInt(CType(sender, ToolStripMenuItem).Tag)
        OtevritKartuKlienta(idklient)
    End Sub

    ''' <summary>
    ''' PrintSelectedRowsOnly is view-wide state, so each export sets it explicitly. Without that,
    ''' an all-rows export after a selected-only one would export just the selection.
    ''' </summary>
    Private Sub mnuExcel_Click(sender As Object, e As EventArgs)
        Dim SouborCSV As String
        Try
            ' A temporary name gets a .xls extension, and Process.Start opens it with the
            ' application registered for that extension.
            SouborCSV = System.IO.Path.GetTempFileName & ".xls"
            grdTabulkaView.OptionsPrint.PrintSelectedRowsOnly = False
            grdTabulka.ExportToXls(SouborCSV)
            Process.Start(SouborCSV)
        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    Private Sub mnuExcelVybrane_Click(sender As Object, e As EventArgs)
        Dim SouborCSV As String
        Try
            SouborCSV = System.IO.Path.GetTempFileName & ".xls"
            grdTabulkaView.OptionsPrint.PrintSelectedRowsOnly = True
            grdTabulka.ExportToXls(SouborCSV)
            Process.Start(SouborCSV)
        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    Private Sub toolExportHTML_Click(sender As Object, e As EventArgs)
        Dim soubor As String
        Try
            ' The same temp-file pattern as the Excel export, with a .html extension.
            soubor = System.IO.Path.GetTempFileName & ".html"
            grdTabulkaView.OptionsPrint.PrintSelectedRowsOnly = False
            grdTabulka.ExportToHtml(soubor)
            Process.Start(soubor)
        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    Private Sub toolExportHTMLVybrane_Click(sender As Object, e As EventArgs)
        Dim soubor As String
        Try
            soubor = System.IO.Path.GetTempFileName & ".html"
            grdTabulkaView.OptionsPrint.PrintSelectedRowsOnly = True
            grdTabulka.ExportToHtml(soubor)

            Process.Start(soubor)
        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    Private Sub mnuOds_Click(sender As Object, e As EventArgs)
        ' The second argument of the shared export helpers is the selected-rows-only flag, for ODS
        ' here and for JSON, XML and CSV below.
        ExportDxGrid(grdTabulkaView, False)
    End Sub
    Private Sub mnuOdsVybrane_Click(sender As Object, e As EventArgs)
        ExportDxGrid(grdTabulkaView, True)
    End Sub

    Private Sub mnuJSON_Click(sender As Object, e As EventArgs)
        ExportGridViewToJSON(grdTabulkaView, False)
    End Sub
    Private Sub mnuJSONVybrane_Click(sender As Object, e As EventArgs)
        ExportGridViewToJSON(grdTabulkaView, True)
    End Sub

    Private Sub mnuXML_Click(sender As Object, e As EventArgs)
        ExportGridViewToXML(grdTabulkaView, False)
    End Sub
    Private Sub mnuXMLVybrane_Click(sender As Object, e As EventArgs)
        ExportGridViewToXML(grdTabulkaView, True)
    End Sub
    Private Sub mnuCSV_Click(sender As Object, e As EventArgs)
        ExportGridViewToCSV(grdTabulkaView, False)
    End Sub
    Private Sub mnuCSVVybrane_Click(sender As Object, e As EventArgs)
        ExportGridViewToCSV(grdTabulkaView, True)
    End Sub

#End Region

#Region "Pomocné metody"
    ''' <summary>
    ''' Formats a FindUlice match as a street line. No orientation number, or "0", gives "Nová 12"
    ''' for a descriptive number or "Nová ev. č. 12" otherwise. An orientation number of 3 gives
    ''' "Nová 12/3".
    ''' </summary>
    Private Function PrepsatUlici(res As FindUliceResult) As String
        Dim adresa = AdresaParser.ZiskatAdresu(res)
        If String.IsNullOrEmpty(adresa.cisOrientacni) OrElse adresa.cisOrientacni = "0" Then
            If adresa.JePopisne Then
                Return String.Format("{0} {1}", adresa.ulice, adresa.cisPopisneEvidencni)
            Else
                Return String.Format("{0} ev. č. {1}", adresa.ulice, adresa.cisPopisneEvidencni)
            End If
        Else
            Return String.Format("{0} {1}/{2}", adresa.ulice, adresa.cisPopisneEvidencni, adresa.cisOrientacni)
        End If
    End Function

    ''' <summary>
    ''' Maps the nullable database flag to the grid integers: True becomes 1, False becomes -1, and
    ''' null becomes 0, which btnZapis_Click treats like an invalid address.
    ''' </summary>
    Private Function GetIntFromBool(hodnota As Boolean?) As Integer
        If hodnota.HasValue Then
            Return If(hodnota.Value, 1, -1)
        End If
        Return 0
    End Function
#End Region
End Class
