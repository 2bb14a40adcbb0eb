' Shows, for a chosen month, the clients returned by a stored procedure together with the care
' rows of the focused client, colours each care price against the hourly rate for care over 80
' hours, and lets the user bulk-reprice one client's hourly care in the database. Every property
' change of the bound filter, the first Shown and each later activation run the same reload: the
' rates and client grid come first, then the care grid for whichever client row is focused, then
' the btn135 caption. The isInitialized flag blocks loads until the form is shown, and
' stopFireFocusedRowChange stops duplicate care loads while the client grid rebinds. The chosen
' month is restored from and saved to the per-user configuration singleton.
Imports DevExpress.Utils

Public Class frmPece80Hodin

    ''' <summary>
    ''' Context obtained in Load; every stored procedure call and bulk UPDATE of this form goes
    ''' through it.
    ''' </summary>
    Private DB As DDataContext
    Private myConfigUser As clsKonfiguraceUser
    ''' <summary>
    ''' Bound through bsFiltr; its PropertyChanged drives every reload. Datum is the chosen month,
    ''' and DatumOd/DatumDo are the range passed to the client query and the updates.
    ''' </summary>
    Private WithEvents filtr As Pece80HodinFiltr
    ''' <summary>
    ''' Starts True so that PropertyChanged raised while the constructor sets Datum and while Load
    ''' binds the filter runs no query; Shown clears it.
    ''' </summary>
    Private isInitialized As Boolean = True
    ''' <summary>
    ''' Key is the date from which the rate applies and Value the rate in Kč. Set per month in
    ''' LoadKlienti and used as the query parameter, the cell colour limit, the tooltip texts and
    ''' the price written by btn135.
    ''' </summary>
    Private cenaNad80Hodin As KeyValuePair(Of Date, Integer)
    ''' <summary>
    ''' Same shape as cenaNad80Hodin; read only by CreateToolTipCena, in its branch for 80 hours or
    ''' fewer.
    ''' </summary>
    Private cenaPod80Hodin As KeyValuePair(Of Date, Integer)
    ''' <summary>
    ''' Raised during a full reload so that focus changes caused by rebinding the client grid do not
    ''' each call LoadPece; the reload calls it once itself.
    ''' </summary>
    Private stopFireFocusedRowChange As Boolean = False
    ''' <summary>
    ''' Distinct client IDs in query order, used by RowStyle to stripe by client rather than by row,
    ''' so all rows of one client share a background.
    ''' </summary>
    Private gridIDs As List(Of Integer?) = New List(Of Integer?)
    Private barvaRadekLicha As Color = Color.White
    Private barvaRadekSuda As Color = Color.FromArgb(230, 230, 230)
    Private barvaZelena As Color = Color.LimeGreen
    Private barvaOranzova As Color = Color.Orange
    Private barvaCervena As Color = Color.Red

    ''' <summary>
    ''' Reopens on the month saved in the user configuration.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.filtr = New Pece80HodinFiltr
        Me.myConfigUser = clsKonfiguraceUser.GetSingleton
        filtr.Datum = Me.myConfigUser.Pece80HodinDatum
    End Sub

    ''' <summary>
    ''' Opens directly on the given month; FormClosing still saves whatever month is selected at
    ''' close.
    ''' </summary>
    Public Sub New(mesic As Date)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.filtr = New Pece80HodinFiltr
        Me.myConfigUser = clsKonfiguraceUser.GetSingleton
        filtr.Datum = mesic
    End Sub

    Private Sub frmPece80Hodin_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.DB = GetAnotherContext()

        Me.bsFiltr.DataSource = Me.filtr

        ' Uses the default instance of frmStart as the MDI container.
        Me.MdiParent = frmStart

        ' Without cloud the two fixed-price buttons get a cloud icon; their click handlers then
        ' show the no-cloud dialog instead of updating.
        If Not Cloud.IsCloud Then
            Me.btn135.Image = My.Resources.cloudX16x16
            Me.btn155.Image = My.Resources.cloudX16x16
        End If

        Dim ikona As Bitmap = My.Resources.right32x32
        Dim Nadpis As String = "Hromadně změnit cenu"
        Dim footer As String = "Platí pouze pro vykázané hodinové úkony, které nejsou fakultativní. Cena musí být vyšší než 0 a počet také. Týká se jen CLOUDU."

        modDevExpress.PridejSuperToolTip(Me.btnCustom, ikona, Nadpis, "Ve zvoleném měsíci změní cenu péče vybranému klientovi na vámi zvolenou částku.", footer, 10000)
        ' Placeholder tooltip; LoadCenaDleMesice replaces it with the month's actual rate on every
        ' reload.
        modDevExpress.PridejSuperToolTip(Me.btn135, ikona, Nadpis, "Ve zvoleném měsíci změní cenu péče vybranému klientovi na <b>135 Kč</b>.", footer, 10000)
        modDevExpress.PridejSuperToolTip(Me.btn155, ikona, Nadpis, "Ve zvoleném měsíci změní cenu péče vybranému klientovi <b>dle smlouvy</b>.", footer, 10000)
    End Sub

    ''' <summary>
    ''' Clears the gate and performs the first load through the same handler a Datum change would
    ''' use.
    ''' </summary>
    Private Sub frmPece80Hodin_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.isInitialized = False

        filtr_PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("Datum"))
    End Sub

    ''' <summary>
    ''' After the first load, each reactivation reloads everything so that changes made in other MDI
    ''' windows, such as the calendar opened by double-click, show up here. While isInitialized is
    ''' still True nothing happens, leaving the first load to Shown.
    ''' </summary>
    Private Sub frmPece80Hodin_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If Not (Me.isInitialized) Then
            filtr_PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("Datum"))
        End If
    End Sub

    ''' <summary>
    ''' Closing by any route stores the current month for the next default-constructed form.
    ''' </summary>
    Private Sub frmPece80Hodin_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.myConfigUser.Pece80HodinDatum = Me.filtr.Datum
        Me.myConfigUser.Save()
    End Sub

    ''' <summary>
    ''' Reacts to any filter property, since the property name is not checked. The order matters:
    ''' LoadKlienti sets the rates and rebinds the client grid, LoadPece reads that grid's focused
    ''' row, and LoadCenaDleMesice needs the new cenaNad80Hodin.
    ''' </summary>
    Private Sub filtr_PropertyChanged(sender As Object, e As System.ComponentModel.PropertyChangedEventArgs) Handles filtr.PropertyChanged
        If Not Me.isInitialized Then
            Me.stopFireFocusedRowChange = True

            LoadKlienti()
            LoadPece()

            LoadCenaDleMesice()

            Me.stopFireFocusedRowChange = False
        End If
    End Sub

    ''' <summary>
    ''' Looks up both rates for the first day of the range, then passes the range and the over-80
    ''' rate to the client procedure. Begin/EndInitDXGrid wrap the rebind so the grid is refreshed
    ''' once.
    ''' </summary>
    Private Sub LoadKlienti()
        Me.cenaNad80Hodin = modul.MaxCenaNad80Hodin(Me.filtr.DatumOd)
        Me.cenaPod80Hodin = modul.MaxCenaPod80Hodin(Me.filtr.DatumOd)

        modDevExpress.BeginInitDXGrid(Me.grdKlienti)

        ' Emptied first so the list is rebuilt together with the new data source.
        Me.gridIDs.Clear()
        Dim data As List(Of SpPS9BeginPece80HodinKlientiResult) = Me.DB.SpPS9BeginPece80HodinKlienti(Me.filtr.DatumOd, Me.filtr.DatumDo, Me.cenaNad80Hodin.Value).ToList
        Me.bsKlienti.DataSource = data
        ' Distinct keeps first appearances in order: rows with IDs 5, 5, 8 give [5, 8], so the 5
        ' rows are striped white and the 8 row gray.
        Me.gridIDs = data.Select(Function(p) p.ID).Distinct.ToList
        modDevExpress.NastavTransflueci(Me.grdKlientiView, clsKonfiguraceUser.GetSingleton)
        ' The OK column is the one whose tooltip is built by CreateToolTipKlientOK.
        modDevExpress.CreateGridColumnSchrankaPrecteno(Me.grdKlientiView, "OK")

        Me.grdKlientiView.BestFitColumns()

        modDevExpress.EndInitDXGrid(Me.grdKlienti)
    End Sub


    ''' <summary>
    ''' Loads the care rows of the focused client for the calendar month of filtr.Datum, from its
    ''' first day to its last second, or clears the grid when no usable client ID is focused.
    ''' </summary>
    Private Sub LoadPece()
        modDevExpress.BeginInitDXGrid(Me.grdPece)

        ' Only a non-negative ID loads care rows; otherwise the grid is emptied.
        Dim odeslany As Integer = modDevExpress.GetFocusedRowID(Me.grdKlientiView, "ID")
        If odeslany >= 0 Then
            Dim data = Me.DB.SpPS9BeginPece80HodinPece(Prvniho(Me.filtr.Datum), PosledniSekunda(Me.filtr.Datum.Month, Me.filtr.Datum.Year), odeslany).ToList
            Me.bsPece.DataSource = data

            modDevExpress.NastavTransflueci(Me.grdPeceView, clsKonfiguraceUser.GetSingleton)
            ' Renders the BARVA field as a coloured dot.
            modDevExpress.CreateGridColumnBarevneKolecko(Me.grdPeceView, "BARVA", "BARVA", True)

            Me.grdPeceView.BestFitColumns()
        Else
            Me.bsPece.DataSource = Nothing
        End If

        modDevExpress.EndInitDXGrid(Me.grdPece)
    End Sub

    ''' <summary>
    ''' Keeps btn135 in step with the month's rate: with a rate of 150 the caption reads "Upravit
    ''' cenu na 150 Kč", and the same value is what btn135_Click writes.
    ''' </summary>
    Private Sub LoadCenaDleMesice()
        Dim ikona As Bitmap = My.Resources.right32x32
        Dim Nadpis As String = "Hromadně změnit cenu"
        Dim footer As String = "Platí pouze pro vykázané hodinové úkony, které nejsou fakultativní. Cena musí být vyšší než 0 a počet také. Týká se jen CLOUDU."
        Dim caption As String = String.Format("Ve zvoleném měsíci změní cenu péče vybranému klientovi na <b>{0} Kč</b>.", Me.cenaNad80Hodin.Value)

        modDevExpress.PridejSuperToolTip(Me.btn135, ikona, Nadpis, caption, footer, 10000)
        Me.btn135.Text = String.Format("Upravit cenu na {0} Kč", Me.cenaNad80Hodin.Value)
    End Sub

    ''' <summary>
    ''' Following the user moving through clients reloads the care grid; during a full reload it is
    ''' skipped, because the reload calls LoadPece itself.
    ''' </summary>
    Private Sub grdKlientiView_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles grdKlientiView.FocusedRowChanged
        If Not Me.stopFireFocusedRowChange Then
            LoadPece()
        End If
    End Sub

    ''' <summary>
    ''' Stripes by client group: the row's index in gridIDs decides the colour. The ID is read by
    ''' reflection from the row object; on failure an error is shown and -2 is used. An ID not in
    ''' the list gives FindIndex -1, and in VB -1 Mod 2 is -1, so that row gets the gray colour.
    ''' </summary>
    Private Sub grdKlientiView_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles grdKlientiView.RowStyle
        If e.RowHandle >= 0 Then
            Dim klient_id As Integer
            Try
                klient_id = grdKlientiView.GetRow(e.RowHandle).GetType.GetProperty("ID").GetValue(Me.grdKlientiView.GetRow(e.RowHandle), Nothing)
            Catch ex As Exception
                ChyboveHlaseni("Chyba při získání dat z tabulky.")
                klient_id = -2
            End Try

            Try
                Dim i As Integer = gridIDs.FindIndex(Function(x) x.Value = klient_id)

                If i Mod 2 = 0 Then
                    e.Appearance.BackColor = barvaRadekLicha
                Else
                    e.Appearance.BackColor = barvaRadekSuda
                End If
                ' Gives this background precedence over the view's other appearance settings, such
                ' as its own odd/even styling.
                e.HighPriority = True
            Catch ex As Exception
                ChyboveHlaseni(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' A double-click on a client cell opens the calendar for the task referenced by the focused
    ''' care row (UKONY_ID) in the current month. The block runs for any nonzero client ID, because
    ''' Integer converts to True when nonzero.
    ''' </summary>
    Private Sub grdKlienti_DoubleClick(sender As Object, e As EventArgs) Handles grdKlienti.DoubleClick
        ' Relies on late conversion of EventArgs to DXMouseEventArgs to get the click position.
        Dim me2 As DevExpress.Utils.DXMouseEventArgs = e
        If Me.grdKlientiView.CalcHitInfo(me2.Location).InRowCell Then
            Dim klient_id As Integer = modDevExpress.GetFocusedRowID(Me.grdKlientiView, "ID")
            If klient_id Then
                Dim f As New frmKalendar2 With {.MdiParent = frmStart}
                Dim ukony_id As Integer = modDevExpress.GetFocusedRowID(Me.grdPeceView, "UKONY_ID")
                f.TytoUkony = mod9.FindByID(Of UKONY)(ukony_id, Me.DB)
                f.Mesic = Me.filtr.Datum
                f.Show()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same action as the client-grid double-click, started from a cell of the care grid.
    ''' </summary>
    Private Sub grdPece_DoubleClick(sender As Object, e As EventArgs) Handles grdPece.DoubleClick
        Dim me2 As DevExpress.Utils.DXMouseEventArgs = e

        If Me.grdPeceView.CalcHitInfo(me2.Location).InRowCell Then
            Dim klient_id As Integer = modDevExpress.GetFocusedRowID(Me.grdKlientiView, "ID")
            If klient_id Then
                Dim f As New frmKalendar2 With {.MdiParent = frmStart}
                Dim ukony_id As Integer = modDevExpress.GetFocusedRowID(Me.grdPeceView, "UKONY_ID")
                f.TytoUkony = mod9.FindByID(Of UKONY)(ukony_id, Me.DB)
                f.Mesic = Me.filtr.Datum
                f.Show()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only the CENAUKONU column is styled: a Decimal price is bolded, green when it is at most
    ''' cenaNad80Hodin.Value and red otherwise. With a rate of 150, a price of 150 is green and
    ''' 150.5 is red. Null or non-Decimal cells keep the default look, and errors are reported only
    ''' when running in the IDE.
    ''' </summary>
    Private Sub grdPeceView_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles grdPeceView.RowCellStyle
        Try
            Dim columnName As String = e.Column.FieldName

            Select Case columnName
                Case "CENAUKONU"
                    Dim cenaZaUkon As Decimal
                    If Not e.CellValue Is Nothing AndAlso TypeOf e.CellValue Is Decimal Then
                        cenaZaUkon = CDec(e.CellValue)

                        Dim floatPodminka As Decimal = 80.0001
                        ' Creates a bold copy of the current font for each styled cell.
                        e.Appearance.Font = New System.Drawing.Font(e.Appearance.Font.FontFamily, e.Appearance.Font.Size, FontStyle.Bold)

                        If floatPodminka > 80 Then
                            If cenaZaUkon <= cenaNad80Hodin.Value Then
                                e.Appearance.ForeColor = Me.barvaZelena
                            Else
                                e.Appearance.ForeColor = Me.barvaCervena
                            End If
                        Else
                            If cenaZaUkon <= 155 Then
                                e.Appearance.ForeColor = Me.barvaZelena
                            Else
                                e.Appearance.ForeColor = Me.barvaCervena
                            End If
                        End If
                    End If
            End Select
        Catch ex As Exception
            If IsIDE() Then
                ChyboveHlaseni(ex.Message)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Supplies cell tooltips on demand for both grids: the OK column of the client grid and the
    ''' CENAUKONU column of the care grid. Other cells keep the default, and exceptions are shown
    ''' only in the IDE.
    ''' </summary>
    Private Sub ToolTipController_GetActiveObjectInfo(sender As Object, e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles ToolTipController.GetActiveObjectInfo
        If e.SelectedControl Is Me.grdKlienti Then

            Try
                Dim view As DevExpress.XtraGrid.Views.Grid.GridView = Me.grdKlienti.GetViewAt(e.ControlMousePosition)
                If view Is Nothing Then Return

                Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(e.ControlMousePosition)
                If hitInfo.HitTest = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.RowCell Then
                    Select Case hitInfo.Column.FieldName
                        Case "OK"
                            ' The OK cell value is converted to Boolean to choose between the two
                            ' message texts.
                            Dim kvalBatch As Boolean = Me.grdKlientiView.GetRowCellValue(hitInfo.RowHandle, hitInfo.Column.FieldName)
                            Dim newInfo As ToolTipControlInfo = CreateToolTipKlientOK(kvalBatch)
                            If Not (newInfo Is Nothing) Then
                                e.Info = newInfo
                            End If
                    End Select
                End If
            Catch ex As Exception
                If IsIDE() Then
                    ChyboveHlaseni(ex.Message)
                End If
            End Try

        ElseIf e.SelectedControl Is Me.grdPece Then
            Try
                Dim view As DevExpress.XtraGrid.Views.Grid.GridView = Me.grdPece.GetViewAt(e.ControlMousePosition)
                If view Is Nothing Then Return
                Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(e.ControlMousePosition)
                If hitInfo.HitTest = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.RowCell Then
                    Select Case hitInfo.Column.FieldName
                        Case "CENAUKONU"
                            Dim hodnota As Object = Me.grdPeceView.GetRowCellValue(hitInfo.RowHandle, hitInfo.Column.FieldName)
                            If hodnota IsNot Nothing AndAlso TypeOf hodnota Is Decimal Then
                                ' Uses the same hours value as the cell colouring, so the tooltip
                                ' picks the over-80 text that matches the green or red colour of
                                ' the cell.
                                Dim hodin As Decimal = 80.0001
                                Dim info As ToolTipControlInfo = CreateToolTipCena(CDec(hodnota), hodin)
                                If Not (info Is Nothing) Then
                                    e.Info = info
                                End If
                            End If
                    End Select
                End If
            Catch ex As Exception
                If IsIDE() Then
                    ChyboveHlaseni(ex.Message)
                End If
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Builds an HTML SuperTip for the OK column: True gives the "prices fine" text and False the
    ''' "some care priced higher" text, both quoting cenaNad80Hodin.Value.
    ''' </summary>
    Private Function CreateToolTipKlientOK(hodnota As Boolean) As ToolTipControlInfo
        Dim info As New ToolTipControlInfo()
        info.ToolTipType = ToolTipType.SuperTip
        info.Object = hodnota
        Dim superTip As New SuperToolTip()
        Dim superTipSetupArgs As New SuperToolTipSetupArgs()
        superTipSetupArgs.Title.Text = "Špatná cena"
        If hodnota Then
            superTipSetupArgs.Contents.Text = String.Format("Ceny vykázané péče jsou nastaveny dobře. Maximální cena může být <b><color=50,205,50>{0} Kč</color></b>.", Me.cenaNad80Hodin.Value)
        Else
            superTipSetupArgs.Contents.Text = String.Format("Existuje vykázaná péče, která má cenu vyšší jak <b><color=red>{0} Kč</color></b>.", Me.cenaNad80Hodin.Value)
        End If
        superTipSetupArgs.Contents.Image = My.Resources.pece32x32
        superTipSetupArgs.ShowFooterSeparator = True
        superTipSetupArgs.Footer.Text = "Toto pole zobrazuje, zda klient má ceny nastavené dobře. (dle úhradové vyhlášky)"
        superTip.Setup(superTipSetupArgs)
        ' Without this the <b> and <color> tags in the texts would be shown literally.
        superTip.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        info.SuperTip = superTip
        Return info
    End Function

    ''' <summary>
    ''' Builds the price tooltip. Hours above 80 compare the price with cenaNad80Hodin, otherwise
    ''' with cenaPod80Hodin, giving four possible texts. Each quotes the rate's Key as a short date
    ''' ({0:d}) and its Value in Kč.
    ''' </summary>
    Private Function CreateToolTipCena(cena As Decimal, hodin As Decimal) As ToolTipControlInfo
        Dim info As New ToolTipControlInfo()
        info.ToolTipType = ToolTipType.SuperTip
        info.Object = hodin
        Dim superTip As New SuperToolTip()
        Dim superTipSetupArgs As New SuperToolTipSetupArgs()
        superTipSetupArgs.Title.Text = "Cena za hodinu"
        If hodin > 80 Then
            If cena <= Me.cenaNad80Hodin.Value Then
                superTipSetupArgs.Contents.Text = String.Format("Celková péče je vyšší jak <b><color=red>80 hodin</color></b>. V takovém případě platí od {0:d} úhrada za hodinu péče: <b>{1} Kč</b>. Vaše cena je <b><color=50,205,50>v pořádku</color></b>.", Me.cenaNad80Hodin.Key, Me.cenaNad80Hodin.Value)
            Else
                superTipSetupArgs.Contents.Text = String.Format("Celková péče je vyšší jak <b><color=red>80 hodin</color></b>. V takovém případě platí od {0:d} úhrada za hodinu péče: <b>{1} Kč</b>. Vaše cena je <b><color=red>vyšší</color></b> než má být.", Me.cenaNad80Hodin.Key, Me.cenaNad80Hodin.Value)
            End If
        Else
            If cena <= Me.cenaPod80Hodin.Value Then
                superTipSetupArgs.Contents.Text = String.Format("Celková péče je nižší nebo rovna <b><color=color=50,205,50>80 hodin</color></b>. V takovém případě platí od {0:d} úhrada za hodinu péče: <b>{1} Kč</b>. Vaše cena je <b><b><color=50,205,50>v pořádku</color></b>.", Me.cenaPod80Hodin.Key, Me.cenaPod80Hodin.Value)
            Else
                superTipSetupArgs.Contents.Text = String.Format("Celková péče je nižší nebo rovna <b><color=color=50,205,50>80 hodin</color></b>. V takovém případě platí od {0:d} úhrada za hodinu péče: <b>{1} Kč</b>. Vaše cena je <b><color=red>vyšší</color></b> než má být.", Me.cenaPod80Hodin.Key, Me.cenaPod80Hodin.Value)
            End If
        End If

        superTipSetupArgs.Contents.Image = My.Resources.pokladna32x32
        superTipSetupArgs.ShowFooterSeparator = True
        superTipSetupArgs.Footer.Text = "Toto pole zobrazuje průmernou hodnotu péče za jednotku (hodina/úkon)."
        superTip.Setup(superTipSetupArgs)
        superTip.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        info.SuperTip = superTip
        Return info
    End Function

    ''' <summary>
    ''' The last accepted custom price, kept for the life of the form and offered as the default in
    ''' the next prompt. While it is 0 the over-80 rate is offered instead.
    ''' </summary>
    Private castkaTemp As Decimal
    ''' <summary>
    ''' Cloud-only bulk change of the focused client's hourly care in the range to a price the user
    ''' enters, followed by a full reload.
    ''' </summary>
    Private Sub btnCustom_Click(sender As Object, e As EventArgs) Handles btnCustom.Click
        If Cloud.IsCloud Then
            Dim odeslany As Integer = modDevExpress.GetFocusedRowID(Me.grdKlientiView, "ID")

            If odeslany Then
                Dim vst As String
                If castkaTemp = 0 Then castkaTemp = cenaNad80Hodin.Value
                ' InputBox returns an empty string on Cancel, so the whitespace check below ends
                ' the action without a message.
                vst = InputBox("Změnit cenu úkonů. Zadejte částku v Kč:", "Nová cena", castkaTemp)

                If Not (String.IsNullOrWhiteSpace(vst)) Then
                    Dim novaCena As Decimal
                    ' Parses with the current culture, so under a Czech culture "142,5" is read as
                    ' 142.5.
                    Dim jeCiselna As Boolean = Decimal.TryParse(vst, novaCena)

                    If Not (jeCiselna) Then
                        ChyboveHlaseni("Zadaná cena není platná.")
                        Exit Sub
                    End If

                    ' Zero and negative amounts are rejected before anything is written.
                    If novaCena <= 0 Then
                        ChyboveHlaseni("Zadaná cena musí být větší než 0 Kč.")
                        Exit Sub
                    End If

                    ' Stored only after validation, so a rejected entry does not become the next
                    ' default.
                    castkaTemp = novaCena

                    Try
                        ' The {0}..{3} placeholders are passed as command parameters. Only the
                        ' client's care in the range is changed, and only rows with a unit
                        ' containing "hod", not optional, with a positive count and an existing
                        ' price above 0.
                        Me.DB.ExecuteCommand("UPDATE PECE SET CENAUKONU = {3}
                       FROM PECE
	                        INNER JOIN UKONY ON UKONY.ID = PECE.UKONY
	                        INNER JOIN UKON ON UKON.ID = UKONY.UKON
	                        INNER JOIN ROZHODNUTI ON ROZHODNUTI.ID = UKONY.ROZHODNUTI
                       WHERE 
	                        PECE.DATUM BETWEEN {0} AND {1}
	                        AND ROZHODNUTI.KLIENT = {2}
	                        AND UKON.JEDNOTKA LIKE '%hod%'
	                        AND UKON.FAKULTATIVNI = 0
                          AND PECE.CENAUKONU > 0                         
	                        AND POCET > 0", Me.filtr.DatumOd, Me.filtr.DatumDo, odeslany, novaCena)
                    Catch ex As SqlClient.SqlException
                        ' Strips the generic trigger-abort sentence so that only the message
                        ' raised by the database trigger is shown.
                        ChyboveHlaseni(ex.Message.Replace("The transaction ended in the trigger. The batch has been aborted.", ""))
                        Exit Sub
                    Catch ex As Exception
                        ChyboveHlaseni(ex.Message)
                        Exit Sub
                    End Try

                    ' Reloads so both grids and the row colours reflect the new prices.
                    filtr_PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("Datum"))
                End If
            End If
        Else
            Cloud.ZobrazDialogNemasCloud("")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same update as the custom price, but it writes the month's cenaNad80Hodin.Value without
    ''' prompting.
    ''' </summary>
    Private Sub btn135_Click(sender As Object, e As EventArgs) Handles btn135.Click
        If Cloud.IsCloud Then
            Dim odeslany As Integer = modDevExpress.GetFocusedRowID(Me.grdKlientiView, "ID")

            If odeslany Then
                Try
                    Me.DB.ExecuteCommand("UPDATE PECE SET CENAUKONU = {3}
                       FROM PECE
	                        INNER JOIN UKONY ON UKONY.ID = PECE.UKONY
	                        INNER JOIN UKON ON UKON.ID = UKONY.UKON
	                        INNER JOIN ROZHODNUTI ON ROZHODNUTI.ID = UKONY.ROZHODNUTI
                       WHERE 
	                        PECE.DATUM BETWEEN {0} AND {1}
	                        AND ROZHODNUTI.KLIENT = {2}
	                        AND UKON.JEDNOTKA LIKE '%hod%'
	                        AND UKON.FAKULTATIVNI = 0
                          AND PECE.CENAUKONU > 0                         
	                        AND POCET > 0", Me.filtr.DatumOd, Me.filtr.DatumDo, odeslany, Me.cenaNad80Hodin.Value)
                Catch ex As SqlClient.SqlException
                    ChyboveHlaseni(ex.Message.Replace("The transaction ended in the trigger. The batch has been aborted.", ""))
                    Exit Sub
                Catch ex As Exception
                    ChyboveHlaseni(ex.Message)
                    Exit Sub
                End Try

                filtr_PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("Datum"))
            End If
        Else
            Cloud.ZobrazDialogNemasCloud("")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Sets each matching care row's price to the CENA of its linked UKONY record. Unlike the other
    ''' two updates it has no CENAUKONU &gt; 0 condition, so rows currently priced at 0 are repriced
    ''' too.
    ''' </summary>
    Private Sub btn155_Click(sender As Object, e As EventArgs) Handles btn155.Click
        If Cloud.IsCloud Then
            Dim odeslany As Integer = modDevExpress.GetFocusedRowID(Me.grdKlientiView, "ID")

            If odeslany Then
                Try
                    Me.DB.ExecuteCommand("UPDATE PECE SET CENAUKONU = /*155*/ UKONY.CENA
                       FROM PECE
	                        INNER JOIN UKONY ON UKONY.ID = PECE.UKONY
	                        INNER JOIN UKON ON UKON.ID = UKONY.UKON
	                        INNER JOIN ROZHODNUTI ON ROZHODNUTI.ID = UKONY.ROZHODNUTI
                       WHERE 
	                        PECE.DATUM BETWEEN {0} AND {1}
	                        AND ROZHODNUTI.KLIENT = {2}
	                        AND UKON.JEDNOTKA LIKE '%hod%'
	                        AND UKON.FAKULTATIVNI = 0
	                        AND POCET > 0", Me.filtr.DatumOd, Me.filtr.DatumDo, odeslany)
                Catch ex As SqlClient.SqlException
                    ChyboveHlaseni(ex.Message.Replace("The transaction ended in the trigger. The batch has been aborted.", ""))
                    Exit Sub
                Catch ex As Exception
                    ChyboveHlaseni(ex.Message)
                    Exit Sub
                End Try

                filtr_PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("Datum"))
            End If
        Else
            Cloud.ZobrazDialogNemasCloud("")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Closing raises FormClosing, which saves the selected month.
    ''' </summary>
    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        Me.Close()
    End Sub

    Private Sub btnHelp_Click(sender As Object, e As EventArgs) Handles btnHelp.Click
        ' Opens the help topic identified by this key.
        mod9.Napoveda("Uhradova_vyhlaska_2023_01")
    End Sub
End Class
