' Shows, for one day and one chosen worker (or all workers, value 0), the rows of the SpQrVykaz
' stored procedure in a DevExpress grid, with time, worker, client, address, task, scan position
' and worker-to-client distance. A VykazPracovnikaFiltr bound through bsFiltr drives the form: its
' PropertyChanged reloads the whole table, but only after Shown has cleared isInitialized, so
' nothing is queried during Load. After each load, clients without stored coordinates are
' geocoded, the result is written to the KLIENT table, and the distance is filled into the
' in-memory rows. Cell clicks, the context menu and the route button open maps or other forms.
' Window bounds and the filter are saved to the user configuration on closing.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.Utils
Imports System.Device.Location

Public Class frmVykazPracovnika

#Region "Public Properties"
#End Region
#Region "Private Properties"
    ''' <summary>
    ''' Context from GetAnotherContext, used for every stored procedure call and for the KLIENT
    ''' coordinate update.
    ''' </summary>
    Private DB As DDataContext
    Private myConfigUser As clsKonfiguraceUser
    ''' <summary>
    ''' WithEvents lets filtr_PropertyChanged handle this object's PropertyChanged; the instance is
    ''' created and bound in Load.
    ''' </summary>
    Private WithEvents filtr As VykazPracovnikaFiltr
    ''' <summary>
    ''' Starts True so that setting Datum and Pracovnik and binding the filter in Load cannot
    ''' trigger LoadTable; Shown sets it False, and from then on every filter change and every
    ''' activation reloads the table.
    ''' </summary>
    Private isInitialized As Boolean = True

    ''' <summary>
    ''' Marker written into VZDALENOST when the client's GPS could not be found; the display text,
    ''' cell editor choice, click handling and tooltip all test for this exact value.
    ''' </summary>
    Private Const NENEALEZENA_GPS As Integer = -1

    ''' <summary>
    ''' The two editors are swapped per VZDALENOST cell in grdTabulkaView_CustomRowCellEdit, so that
    ''' only real distances look clickable.
    ''' </summary>
    Private hyperlinkEdit As New RepositoryItemHyperLinkEdit
    Private textEdit As New RepositoryItemTextEdit

    ''' <summary>
    ''' Rows of the last query, materialised with ToList so ZkusZjistitGPSKlientu can change
    ''' VZDALENOST in place and the route functions can walk the same rows.
    ''' </summary>
    Private data As List(Of SpQrVykazResult)

    ''' <summary>
    ''' Created lazily by the first map request and then reused by every map action.
    ''' </summary>
    Private mapa As clsMapa
#End Region

#Region "Form"

    ''' <summary>
    ''' The filter is filled from the saved configuration and bound while isInitialized is still
    ''' True, so no query runs here; the first load happens in Shown.
    ''' </summary>
    Private Sub frmVykazPracovnika_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.DB = GetAnotherContext()
        Me.myConfigUser = clsKonfiguraceUser.GetSingleton

        Me.filtr = New VykazPracovnikaFiltr
        Me.filtr.Datum = Me.myConfigUser.VykazQrDatum
        Me.filtr.Pracovnik = Me.myConfigUser.VykazQrPracovnik
        Me.bsFiltr.DataSource() = Me.filtr
        PripojSearchLookUpEditImageRIP(Me.cmbPracovnik, CreatePracovniciCombo, Me.bsFiltr, "Pracovnik", True, False, False, True)
        ' The shared display handler is replaced by this form's own, which shows the value 0 as
        ' the all-workers text.
        RemoveHandler Me.cmbPracovnik.CustomDisplayText, AddressOf modDevExpress.BaseEdit_CustomDisplayText
        AddHandler Me.cmbPracovnik.CustomDisplayText, AddressOf BaseEdit_CustomDisplayText

        Me.MdiParent = frmStart

        ' Restores the bounds that FormClosing stored.
        Me.Size = New Size(Me.myConfigUser.VykazQrWidth, Me.myConfigUser.VykazQrHeight)
        Me.Location = New Point(Me.myConfigUser.VykazQrLeft, Me.myConfigUser.VykazQrTop)
    End Sub

    Private Sub frmVykazPracovnika_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated
        ' Reloads each time the form regains focus after its first showing, so changes made in
        ' other forms appear; the property name passed is irrelevant because the handler ignores
        ' it.
        If Not Me.isInitialized Then
            filtr_PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("Pracovnik"))
        End If
    End Sub

    Private Sub frmVykazPracovnika_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        ' The flag must be cleared before the call, otherwise filtr_PropertyChanged would skip the
        ' load.
        Me.isInitialized = False
        filtr_PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("Datum"))
    End Sub

    Private Sub frmVykazPracovnika_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.myConfigUser IsNot Nothing Then
            ' Bounds are stored only when not minimized, so a later restore does not reopen the
            ' form with minimized-window size and position.
            If Me.WindowState <> FormWindowState.Minimized Then
                Me.myConfigUser.VykazQrHeight = Me.Size.Height
                Me.myConfigUser.VykazQrWidth = Me.Size.Width
                Me.myConfigUser.VykazQrLeft = Me.Left
                Me.myConfigUser.VykazQrTop = Me.Top
            End If
            ' Filter values are saved regardless of window state, so the next opening shows the
            ' same day and worker.
            Me.myConfigUser.VykazQrDatum = Me.filtr.Datum
            Me.myConfigUser.VykazQrPracovnik = Me.filtr.Pracovnik
            Me.myConfigUser.Save()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Any filter property change reloads the full table; which property changed is not examined.
    ''' </summary>
    Private Sub filtr_PropertyChanged(sender As Object, e As System.ComponentModel.PropertyChangedEventArgs) Handles filtr.PropertyChanged
        If Not Me.isInitialized Then
            Me.LoadTable()
        End If
    End Sub


    '#### TABULKA ####

    Private Sub LoadTable()
        ' Begin/EndInitDXGrid bracket every grid change in this method.
        BeginInitDXGrid(Me.grdTabulka)

        Me.data = Me.DB.SpQrVykaz(Me.filtr.Datum, Me.filtr.Pracovnik).ToList()

        ' Several of these fields are read further on: STAV, U_BARVA and PRACOVNIK_BARVA by the
        ' colour columns and format conditions.
        NatahniDataDXGrid(Me.grdTabulka, Me.data, clsKonfiguraceUser.GetSingleton, {"STAV", "LAT", "LNG", "P_ID", "P_OSCIS", "K_ID", "K_OSCIS", "K_PSC", "K_LAT", "K_LNG", "U_BARVA", "PRACOVNIK_BARVA"}, True, Nothing, False)
        NastavTransflueci(Me.grdTabulkaView, clsKonfiguraceUser.GetSingleton)

        Dim mySloupce As New List(Of DXGridSloupec)

        ' Each entry pairs a field name with its visible caption; UpravSloupceDXGrid applies the
        ' list to the grid.
        mySloupce.Add(New DXGridSloupec("CAS", "Datum a čas"))
        mySloupce.Add(New DXGridSloupec("P_PRAJM", "Pracovník"))
        mySloupce.Add(New DXGridSloupec("K_PRAJM", "Klient"))
        mySloupce.Add(New DXGridSloupec("K_ULICE", "Ulice"))
        mySloupce.Add(New DXGridSloupec("K_MESTO", "Město"))
        mySloupce.Add(New DXGridSloupec("U_NAZEV", "Úkon"))

        mySloupce.Add(New DXGridSloupec("POZICE", "Poloha"))
        mySloupce.Add(New DXGridSloupec("VZDALENOST", "Vzdálenost"))

        UpravSloupceDXGrid(Me.grdTabulka, mySloupce)
        ' Sorting by value makes CAS order by the underlying date and time rather than by its
        ' display text.
        Me.grdTabulkaView.Columns.Item("CAS").SortMode = DevExpress.XtraGrid.ColumnSortMode.Value

        Me.grdTabulka.RepositoryItems.Add(Me.hyperlinkEdit)
        Me.grdTabulka.RepositoryItems.Add(Me.textEdit)
        ' POZICE cells look like links; the click itself is handled in grdTabulkaView_MouseDown,
        ' which opens the map.
        Me.grdTabulkaView.Columns("POZICE").ColumnEdit = hyperlinkEdit

        ' Each call pairs a visible column with the field that supplies its circle colour, such as
        ' CAS with STAV.
        CreateGridColumnBarevneKolecko(Me.grdTabulkaView, "CAS", "STAV", False)
        CreateGridColumnBarevneKolecko(Me.grdTabulkaView, "U_NAZEV", "U_BARVA", False)
        CreateGridColumnBarevneKoleckoRIP(Me.grdTabulkaView, "P_PRAJM", "PRACOVNIK_BARVA", False)

        Me.NastavBarvicky()


        ' Column widths are fitted while the grid is still in its init bracket, before the GPS
        ' step changes any values.
        Me.grdTabulkaView.BestFitColumns()

        EndInitDXGrid(Me.grdTabulka)

        ' Runs after the grid is built because it rewrites VZDALENOST in data and then re-assigns
        ' the grid's data source.
        ZkusZjistitGPSKlientu()

        ' The route button is enabled only when at least two kept positions exist; see
        ' MameAsponDvaRuzneBody.
        Me.btnCesta.Enabled = MameAsponDvaRuzneBody()
    End Sub

    ''' <summary>
    ''' Formats VZDALENOST: -1 shows "(není GPS)", below 1000 metres it shows whole metres (734.8
    ''' becomes "734 m"), otherwise kilometres to one decimal (1549 becomes 1.5 km, using the
    ''' current culture's separator). Null or non-Double values keep the default text.
    ''' </summary>
    Private Sub grdTabulkaView_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles grdTabulkaView.CustomColumnDisplayText
        If e.Column.FieldName = "VZDALENOST" Then
            If e.Value IsNot Nothing AndAlso TypeOf e.Value Is Double? Then 'Pokud je hodnota v tabulce OK.
                Dim hodnota As Double? = e.Value

                If hodnota.HasValue Then
                    Select Case hodnota.Value
                        Case -1 'GPS klienta nebyla nalezena.
                            e.DisplayText = "(není GPS)"

                        Case Else
                            If hodnota.Value < 1000 Then
                                e.DisplayText = String.Format("{0} m", Math.Floor(hodnota.Value))
                            Else
                                e.DisplayText = String.Format("{0} km", Math.Round(hodnota.Value / 1000, 1))
                            End If
                    End Select
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clearing first keeps repeated loads from stacking duplicate conditions. In each condition
    ''' the STAV value compared is an ARGB integer, and the same integer is turned into the colour
    ''' applied to CAS in bold, so rows with any other STAV value are not formatted.
    ''' </summary>
    Private Sub NastavBarvicky()
        Me.grdTabulkaView.FormatConditions.Clear()
        VytvorFormatCondition(Me.grdTabulkaView, "[STAV] == -16726528", "CAS", FontStyle.Bold, New Color(), New Color(), Color.FromArgb(-16726528), False)
        VytvorFormatCondition(Me.grdTabulkaView, "[STAV] == -866251", "CAS", FontStyle.Bold, New Color(), New Color(), Color.FromArgb(-866251), False)
        VytvorFormatCondition(Me.grdTabulkaView, "[STAV] == -3014656", "CAS", FontStyle.Bold, New Color(), New Color(), Color.FromArgb(-3014656), False)
    End Sub

    ''' <summary>
    ''' Takes rows whose client has neither K_LAT nor K_LNG, then for each one with a non-empty
    ''' street, city and a PSC that parses as an integer ("11000" passes, "110 00" does not and the
    ''' row is skipped), looks up the client's GPS once per client and stores it in KLIENT. Each
    ''' such row then gets a distance in metres, or -1 when the lookup returned nothing.
    ''' </summary>
    Private Sub ZkusZjistitGPSKlientu()
        'Pokud bylvybraná vzdálenost pracovníka od klienta, načtu GPS klienta a zkusím ji pro každou věc zjistit.

        Dim distinct = Me.data.Where(Function(d) (Not d.K_LAT.HasValue) And (Not d.K_LNG.HasValue)).Select(Function(d) New With {.ID = d.ID, .LAT = d.LAT, .LNG = d.LNG, .K_ID = d.K_ID, .K_MESTO = d.K_MESTO, .K_ULICE = d.K_ULICE, .K_PSC = d.K_PSC}).ToList()

        ' Caches lookups per client ID, including Nothing results, so several rows of the same
        ' client cause a single FindGPS call.
        Dim processed As New Dictionary(Of Integer, GPS)

        Dim gpsValidator = clsAdresyValidace.GetSingleton

        For Each e In distinct
            Dim gpsKlienta As GPS
            Dim PSC As Integer

            If Not String.IsNullOrEmpty(e.K_ULICE) And Not String.IsNullOrEmpty(e.K_MESTO) And Not String.IsNullOrEmpty(e.K_PSC) Then
                If Int32.TryParse(e.K_PSC, PSC) Then
                    If processed.ContainsKey(e.K_ID.Value) Then
                        gpsKlienta = processed.Item(e.K_ID.Value)
                    Else
                        'pokud mámekladnou a nevíme GPS, zkusíme ho najít.
                        gpsKlienta = gpsValidator.FindGPS(e.K_MESTO, e.K_ULICE, PSC)
                        If Not processed.ContainsKey(e.K_ID.Value) Then processed.Add(e.K_ID.Value, gpsKlienta)
                    End If

                    If gpsKlienta IsNot Nothing Then
                        ' DataContext.ExecuteCommand turns the {0}..{2} placeholders into
                        ' parameters. Once saved, the client has coordinates, so the next load no
                        ' longer selects its rows here.
                        Me.DB.ExecuteCommand("UPDATE dbo.KLIENT SET LAT={0}, LNG={1} WHERE ID={2}", gpsKlienta.LAT, gpsKlienta.LNG, e.K_ID)

                        ' A distance is computed only when the scan itself recorded a position;
                        ' otherwise VZDALENOST keeps the value the query returned.
                        If e.LAT.HasValue And e.LNG.HasValue Then
                            ' The loop works on anonymous copies, so the matching row in data is
                            ' located by its ID to be updated.
                            Dim index As Integer = Me.data.FindIndex(Function(f) f.ID.Value = e.ID.Value)

                            'Musíme j načít bod cesty.
                            Dim aktualniPoloha = New GeoCoordinate(e.LAT.Value, e.LNG.Value)
                            Dim kPoloha = New GeoCoordinate(gpsKlienta.LAT, gpsKlienta.LNG)
                            'aktualní vzdálenost od klienta.
                            Dim vzdalenost = aktualniPoloha.GetDistanceTo(kPoloha)

                            Me.data(index).VZDALENOST = vzdalenost
                        End If
                    Else
                        'GPS klienta nebyla nalezena.
                        Dim index As Integer = Me.data.FindIndex(Function(f) f.ID.Value = e.ID.Value)
                        ' Found nothing: the marker makes the grid show "(není GPS)" and a plain
                        ' text editor.
                        Me.data(index).VZDALENOST = NENEALEZENA_GPS
                    End If
                End If
            End If
        Next

        ' Re-assigning the source makes the grid read the VZDALENOST values written above.
        Me.grdTabulka.DataSource = Me.data
    End Sub
    '#### EVENTY ####

    Private Sub btnPredDen_Click(sender As System.Object, e As System.EventArgs) Handles btnPredDen.Click
        ' No direct call to LoadTable here or in the next handler; reloading happens only through
        ' filtr_PropertyChanged.
        Me.filtr.Datum = DateAdd(DateInterval.Day, -1, Me.filtr.Datum)
    End Sub
    Private Sub btnNaslDen_Click(sender As System.Object, e As System.EventArgs) Handles btnNaslDen.Click
        Me.filtr.Datum = DateAdd(DateInterval.Day, 1, Me.filtr.Datum)
    End Sub

    Private Sub BaseEdit_CustomDisplayText(sender As Object, e As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs)
        ' Object.Equals compares the boxed value with a boxed Integer 0, so only an Integer zero
        ' is shown as all workers.
        If Equals(e.Value, 0) Then
            e.DisplayText = "(všichni pracovníci)"
        End If
    End Sub

    ''' <summary>
    ''' A POZICE cell opens the scan position on the map. A VZDALENOST cell with a positive distance
    ''' draws a route between the scan position and the client's position, so the values -1 and 0
    ''' open nothing.
    ''' </summary>
    Private Sub grdTabulkaView_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles grdTabulkaView.MouseDown
        Dim info As GridHitInfo = Me.grdTabulkaView.CalcHitInfo(e.Location)

        If info.InRowCell AndAlso info.Column.FieldName = "POZICE" Then
            Dim hodnota As Object = Me.grdTabulkaView.GetRowCellValue(info.RowHandle, info.Column)
            If hodnota IsNot Nothing Then
                Dim poloha As GPS = hodnota

                If Me.mapa Is Nothing Then
                    Me.mapa = New clsMapa()
                End If

                Me.mapa.ZobrazAdresu(poloha)
            End If
        ElseIf info.InRowCell AndAlso info.Column.FieldName = "VZDALENOST" Then
            Dim hodnota As Object = Me.grdTabulkaView.GetRow(info.RowHandle)

            If hodnota IsNot Nothing Then
                Dim qrvykaz As SpQrVykazResult = hodnota

                If qrvykaz.VZDALENOST.HasValue Then
                    If qrvykaz.VZDALENOST.Value > 0 Then
                        Dim novaGPS As GPS = qrvykaz.POZICE
                        Dim origniGPS As GPS = qrvykaz.KLIENT_POZICE

                        If Me.mapa Is Nothing Then
                            Me.mapa = New clsMapa
                        End If

                        ' The route has exactly two points: the scan position first, then the
                        ' client's position.
                        Dim bodyCesty As New List(Of GPS)

                        bodyCesty.Add(novaGPS)
                        bodyCesty.Add(origniGPS)

                        Me.mapa.ZobrazTrasu(bodyCesty, True)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Chooses the editor per cell so that it matches the click rule: 0 and -1 get plain text, any
    ''' other value (for example 250) gets the hyperlink look.
    ''' </summary>
    Private Sub grdTabulkaView_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles grdTabulkaView.CustomRowCellEdit
        If e.Column.FieldName = "VZDALENOST" Then
            Dim hodnota As Double = e.CellValue
            If hodnota = 0 Then
                e.RepositoryItem = textEdit
            ElseIf hodnota = NENEALEZENA_GPS Then
                e.RepositoryItem = textEdit
            Else
                e.RepositoryItem = hyperlinkEdit
            End If
        End If
    End Sub

    '#### KONTEXTOVÉ MENU ####
    Private Sub grdTabulkaView_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles grdTabulkaView.PopupMenuShowing
        ' Only the row menu is replaced; it acts on the focused row, and the map item is disabled
        ' when that row has no scan position.
        If e.MenuType = GridMenuType.Row Then
            Dim hodnota As Object = Me.grdTabulkaView.GetRow(Me.grdTabulkaView.FocusedRowHandle)

            If hodnota IsNot Nothing Then
                Dim qrvykaz As SpQrVykazResult = hodnota

                MapaToolStripMenuItem.Enabled = qrvykaz.POZICE IsNot Nothing

                Me.conMenu.Show(Me.grdTabulka, e.Point)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the worker card for the focused row without a rights check, unlike the client and
    ''' contract items.
    ''' </summary>
    Private Sub PracovnikToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PracovnikToolStripMenuItem.Click
        Dim hodnota As Object = Me.grdTabulkaView.GetRow(Me.grdTabulkaView.FocusedRowHandle)
        If hodnota IsNot Nothing Then
            Dim radek As SpQrVykazResult = hodnota

            Dim id As Integer = radek.P_ID
            Dim frmKartota As New frmPracovnik()
            frmKartota.ID = id
            frmKartota.Show()
        End If
    End Sub

    Private Sub KlientToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KlientToolStripMenuItem.Click
        Dim hodnota As Object = Me.grdTabulkaView.GetRow(Me.grdTabulkaView.FocusedRowHandle)
        If hodnota IsNot Nothing Then
            Dim radek As SpQrVykazResult = hodnota

            Dim id As Integer = radek.K_ID
            Dim pravo As PravaEnum = PravaEnum.Klienti

            ' Without the Klienti right, an error message is shown instead of the card.
            If JePravo(pravo) Then
                Dim frmKartota As New frmKlient()
                frmKartota.ID = id
                frmKartota.Show()
            Else
                JePravoChyboveHlaseni(pravo)
            End If
        End If
    End Sub

    Private Sub SmlouvaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SmlouvaToolStripMenuItem.Click
        Dim hodnota As Object = Me.grdTabulkaView.GetRow(Me.grdTabulkaView.FocusedRowHandle)
        If hodnota IsNot Nothing Then
            Dim radek As SpQrVykazResult = hodnota
            ' Takes the first row returned for the client's current contract; the rights check
            ' runs only after a contract with an ID has been found.
            Dim smlouvaPokusDB = Me.DB.SpKlientAktualniSmlouva(radek.K_ID.Value).FirstOrDefault

            If smlouvaPokusDB IsNot Nothing AndAlso smlouvaPokusDB.ID.HasValue Then
                Dim pravo As PravaEnum = PravaEnum.Smlouvy

                If JePravo(pravo) Then
                    Dim frmKartota As New frmSmlouva
                    frmKartota.ID = smlouvaPokusDB.ID.Value
                    frmKartota.Show()
                Else
                    JePravoChyboveHlaseni(pravo)
                End If
            Else
                InformacniHlaseni("Klient nemá aktuální smlouvu.")
            End If
        End If
    End Sub

    Private Sub UkonToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UkonToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' The missing-position branch shows a message for when the item is used without a position,
    ''' although the context menu disables it in that case.
    ''' </summary>
    Private Sub MapaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MapaToolStripMenuItem.Click
        Dim hodnota As Object = Me.grdTabulkaView.GetRow(Me.grdTabulkaView.FocusedRowHandle)

        If hodnota IsNot Nothing Then
            Dim qrvykaz As SpQrVykazResult = hodnota

            If qrvykaz.POZICE IsNot Nothing Then
                If Me.mapa Is Nothing Then
                    Me.mapa = New clsMapa
                End If

                Me.mapa.ZobrazAdresu(qrvykaz.POZICE)
            Else
                InformacniHlaseni("Při snímání QR kódu nebylo povoleno oprávnění na zjištění polohy.")
            End If
        End If
    End Sub

    Private Sub ToolTipController_GetActiveObjectInfo(sender As Object, e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles ToolTipController.GetActiveObjectInfo
        ' Supplies a rich tooltip only over VZDALENOST cells; Nothing and DBNull values get none.
        If e.SelectedControl Is Me.grdTabulka Then
            Dim view As GridView = Me.grdTabulka.GetViewAt(e.ControlMousePosition)

            If view IsNot Nothing Then
                Dim objektInfo As GridHitInfo = view.CalcHitInfo(e.ControlMousePosition)

                If objektInfo.HitTest = GridHitTest.RowCell AndAlso objektInfo.Column.FieldName = "VZDALENOST" Then
                    Dim hodnotaObj As Object = Me.grdTabulkaView.GetRowCellValue(objektInfo.RowHandle, objektInfo.Column.FieldName)

                    If hodnotaObj IsNot Nothing AndAlso Not IsDBNull(hodnotaObj) Then
                        Dim hodnota As Double = hodnotaObj

                        'VYFORMOVANÉ TOOLTIP 2
                        Dim toolTipInfo As ToolTipControlInfo = CreateToolTipVzdalenost(hodnota)
                        If toolTipInfo IsNot Nothing Then
                            e.Info = toolTipInfo
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the tooltip text from the distance: -1 explains the missing GPS, below 1000 gives
    ''' whole metres, otherwise both units, so 2349.7 gives 2.3 km (2349 metres). Any other negative
    ''' value falls into the below-1000 case.
    ''' </summary>
    Private Function CreateToolTipVzdalenost(hodnota As Double) As ToolTipControlInfo
        Dim toolTipInfo As New ToolTipControlInfo With {.ToolTipType = DevExpress.Utils.ToolTipType.SuperTip, .Object = hodnota}
        Dim superTip As New SuperToolTip
        Dim superTipSetupInfo As New SuperToolTipSetupArgs

        superTipSetupInfo.Title.Text = "Vzdálenost"
        Select Case hodnota
            Case -1
                superTipSetupInfo.Contents.Text = "Nebyla nalezena GPS klienta z důvodu špatně nastevné adresy nebo při sejmutí QR kódu nebyla zaznamenána poloha."
            Case Is < 1000
                superTipSetupInfo.Contents.Text = String.Format("Pracovník byl od klienta vzdálen {0} metrů.", Math.Floor(hodnota))
            Case Else
                superTipSetupInfo.Contents.Text = String.Format("Pracovník byl od klienta vzdálen {0} km ({1} metrů).", Math.Round((hodnota / 1000), 1), Math.Floor(hodnota))
        End Select
        superTipSetupInfo.Contents.Image = My.Resources.mapa32x32
        superTipSetupInfo.ShowFooterSeparator = True
        superTipSetupInfo.Footer.Text = "Toto pole zobrazuje vzdálenost pracovníka od klinta v době sejmutí QR kódu. Podmínkou je správně nastavená adresa klienta a přístup k poloze."

        superTip.Setup(superTipSetupInfo)
        superTip.AllowHtmlText = DefaultBoolean.True
        toolTipInfo.SuperTip = superTip

        Return toolTipInfo
    End Function

    ''' <summary>
    ''' Walks the rows in list order and keeps a position only if Equals50Metru does not match it
    ''' with the last kept one; i always equals the list count, so Item(i - 1) is the last kept
    ''' point. For positions A, A2, B, where A2 matches A, it keeps A and B and returns True. Only
    ''' neighbours are compared, so A, B, A keeps three points.
    ''' </summary>
    Private Function MameAsponDvaRuzneBody() As Boolean
        If Me.data.Count = 0 Then
            Return False
        End If

        Dim seznamBodu As New List(Of GPS)
        Dim i As Integer = 0
        For Each QRvykaz In Me.data
            If QRvykaz.POZICE IsNot Nothing Then
                If seznamBodu.Count > 0 Then
                    If Not seznamBodu.Item(i - 1).Equals50Metru(QRvykaz.POZICE) Then
                        seznamBodu.Add(QRvykaz.POZICE)
                        i += 1
                    End If
                Else
                    seznamBodu.Add(QRvykaz.POZICE)
                    i += 1
                End If
            End If
        Next

        If seznamBodu.Count >= 2 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Rebuilds the same point list as MameAsponDvaRuzneBody, in the order of data rather than the
    ''' grid's current sort, and draws it as one route.
    ''' </summary>
    Private Sub btnCesta_Click(sender As System.Object, e As System.EventArgs) Handles btnCesta.Click
        If Me.data.Count = 0 Then
            InformacniHlaseni("Cesta pracovníka musí mít alespoň 2 body.")
            Exit Sub
        End If

        Dim seznamBodu As New List(Of GPS)
        Dim i As Integer = 0
        For Each QRvykaz In Me.data
            If QRvykaz.POZICE IsNot Nothing Then
                If seznamBodu.Count > 0 Then
                    If Not seznamBodu.Item(i - 1).Equals50Metru(QRvykaz.POZICE) Then
                        seznamBodu.Add(QRvykaz.POZICE)
                        i += 1
                    End If
                Else
                    seznamBodu.Add(QRvykaz.POZICE)
                    i += 1
                End If
            End If
        Next

        If Me.mapa Is Nothing Then
            Me.mapa = New clsMapa
        End If

        Me.mapa.ZobrazTrasu(seznamBodu, True)
    End Sub

    ''' <summary>
    ''' Offers exports of the current grid view (True for the variants marked as selected rows) and
    ''' the suspicious-codes report, then runs whichever one the dialog returns.
    ''' </summary>
    Private Sub btnTisk_Click(sender As System.Object, e As System.EventArgs) Handles btnTisk.Click
        Dim frmReports As New frmReportDialog2
        frmReports.AddReport("Podezřelé kódy", TypKategorie.Zakladni, PozadujeKalendar.LibovolneObdobi, Nothing, Nothing, Nothing, False)
        frmReports.AddReport("Export do formátu JSON", TypKategorie.Exporty, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, True)
        frmReports.AddReport("Export do formátu JSON (vybrané)", TypKategorie.Exporty, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, True)
        frmReports.AddReport("Export do formátu XML", TypKategorie.Exporty, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, True)
        frmReports.AddReport("Export do formátu XML (vybrané)", TypKategorie.Exporty, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, True)
        frmReports.AddReport("Export do formátu CSV", TypKategorie.Exporty, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, True)
        frmReports.AddReport("Export do formátu CSV (vybrané)", TypKategorie.Exporty, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, True)
        frmReports.ShowDialog()

        If frmReports.DialogResult = DialogResult.OK Then

            Select Case frmReports.SelectedReport
                Case "Export do formátu JSON"
                    ExportJsonXml.ExportGridViewToJSON(Me.grdTabulkaView, False)

                Case "Export do formátu JSON (vybrané)"
                    ExportJsonXml.ExportGridViewToJSON(Me.grdTabulkaView, True)

                Case "Export do formátu XML"
                    ExportJsonXml.ExportGridViewToXML(Me.grdTabulkaView, False)

                Case "Export do formátu XML (vybrané)"
                    ExportJsonXml.ExportGridViewToXML(Me.grdTabulkaView, True)

                Case "Export do formátu CSV"
                    ExportJsonXml.ExportGridViewToCSV(Me.grdTabulkaView, False)

                Case "Export do formátu CSV (vybrané)"
                    ExportJsonXml.ExportGridViewToCSV(Me.grdTabulkaView, True)

                Case "Podezřelé kódy"
                    ' Uses the period chosen in the report dialog, since this report was
                    ' registered with LibovolneObdobi.
                    Dim pracovnici = Me.DB.SpQrVykazScammersPracovnici(frmReports.DatumOd, frmReports.DatumDo).ToList()


                    If pracovnici.Count = 0 Then
                        InformacniHlaseni("Neexistují pracovníci, kteří by v daném období pořizovali data pomocí mobilní aplikace.")
                        Exit Sub
                    End If

                    Dim vybratPracovniky As New BindingSource
                    vybratPracovniky.DataSource = pracovnici

                    ' Lets the user pick workers by ID from those active in the period; if the
                    ' selection is empty, nothing further happens.
                    Dim frmVyber As New frmSeznam(vybratPracovniky, "Vybrat", "ID", "V tomto období neexistuje vykazaný QR kód pracovníka.")
                    frmVyber.MdiParent = Nothing
                    If frmVyber.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        Dim pracovniciIds As Integer() = frmVyber.GetVybraneHodnoty
                        If Not pracovniciIds.Count = 0 Then
                            ' IDs are joined with commas for the report and the SQL text, so the
                            ' selection 3 and 17 becomes "3,17".
                            Dim pracovniciIdsString As String() = Array.ConvertAll(pracovniciIds, Function(f As Integer) f.ToString)

                            Dim report As New rptQRScammers(frmReports.DatumOd, frmReports.DatumDo, Join(pracovniciIdsString, ","), False)
                            report.ReportName = frmReports.SelectedReport
                            Dim sqlcommand = String.Format("spQrVykazScammers {0}, {1}, '{2}', {3}", frmReports.SQLDatumOd, frmReports.SQLDatumDo, Join(pracovniciIdsString, ","), 0)

                            ZobrazReport(report, sqlcommand)
                        End If
                    End If

            End Select
        End If
    End Sub

End Class
