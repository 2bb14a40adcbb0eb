' A monthly meal sheet that shows one row per diner and one tick-box column per day of the chosen
' month, for clients by route, clients by meal type, staff or outside diners. Each change of
' month, filter or ordering makes Natazeni rebuild both grids from a stored procedure;
' AktualizujSoucty then refills the per-row and per-day totals. Ticking or unticking a day, by
' hand or through the right-click menu, is written to the database at once from
' dbgObedy_CellValueChanged. The IsInitializing flag holds back reloads and bookings while Load
' applies the saved settings and while rows are being loaded. The chosen month, ordering and
' filter are read from the user settings in Load and written back on close.
Option Strict Off

Imports DevExpress.XtraEditors.Repository

''' <summary>
''' PlachtaPro has to be set before the form loads, because Load picks which combos to fill and
''' which settings to restore by its value.
''' </summary>
Friend Class frmPlachta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load sets this from GetAnotherContext; unticking a client meal replaces it with
    ''' GetContext(True) before it queries PECEs.
    ''' </summary>
    Private mycontext As DDataContext = Nothing
    ''' <summary>
    ''' The settings singleton: Load reads the saved month, ordering, route, úkon and meal type from
    ''' it, and FormClosed writes them back and saves.
    ''' </summary>
    Private myuserSettings As clsKonfiguraceUser

    ''' <summary>
    ''' The two client modes differ only in the filter: a route plus úkon, or a meal type.
    ''' Pracovnici and Civilisti each use their own procedures, detail forms and booking calls.
    ''' </summary>
    Public Enum Stravnici
        Klienti_DleTras
        Klienti_DleTypu
        Pracovnici
        Civilisti
    End Enum
    ''' <summary>
    ''' Read by almost every method to pick stored procedures, menu items, the booking call and the
    ''' window title.
    ''' </summary>
    Private _PlachtaPro As Stravnici
    ''' <summary>
    ''' First and last day of the month in Mesic, derived in its setter and passed as the date range
    ''' to the print procedures.
    ''' </summary>
    Private _prvniho, _posledniho As Date
    ''' <summary>
    ''' Day count of the month in Mesic; it sets how many day columns Natazeni builds and the range
    ''' every per-day loop walks.
    ''' </summary>
    Private _pocetDnu As Integer
    ''' <summary>
    ''' Set by the designer constructor, by Load and while Natazeni loads the rows. While true, Natazeni,
    ''' RoztahniSloupce, the option and month handlers and a changed tick do nothing.
    ''' </summary>
    Private IsInitializing As Boolean

    ''' <summary>
    ''' Besides storing the mode, the setter shows or hides the filter controls for it.
    ''' </summary>
    Public Property PlachtaPro() As Stravnici
        Get
            Return _PlachtaPro
        End Get
        Set(ByVal Value As Stravnici)
            _PlachtaPro = Value

            ' The ordering and filter group boxes appear only in the two client modes.
            gbPoradi.Visible = Value = Stravnici.Klienti_DleTras Or Value = Stravnici.Klienti_DleTypu
            gbTrasa.Visible = Value = Stravnici.Klienti_DleTras Or Value = Stravnici.Klienti_DleTypu
            ' The úkon combo exists only for the route mode, which is why that mode also gets the
            ' taller panel below.
            cmbUkon.Visible = Value = Stravnici.Klienti_DleTras
            If Value = Stravnici.Klienti_DleTypu Then
                ' In the meal-type mode the same group box and combo hold the meal type, so only
                ' the caption changes.
                gbTrasa.Text = "Typ oběda"
            End If
            ' The link that books meals for the whole month is shown only for staff and outside
            ' diners, matching the two branches in its handler.
            lnkPredpokladatPracovniky.Visible = Value = Stravnici.Pracovnici Or Value = Stravnici.Civilisti

            ' 70 pixels leave room for the extra úkon combo in the route mode; every other mode
            ' uses 45.
            Panel1.Height = If(Value = Stravnici.Klienti_DleTras, 70, 45)
        End Set
    End Property

    Private _mesic As Date
    ''' <summary>
    ''' Setting the month recomputes the day count and both bounding dates, updates the month
    ''' control and reloads the grid.
    ''' </summary>
    Public Property Mesic() As Date
        Get
            Return _mesic
        End Get
        Set(ByVal Value As Date)
            _mesic = Value
            ' For February 2024 this gives 29, so _prvniho is 1 Feb 2024 and _posledniho is 29 Feb
            ' 2024.
            _pocetDnu = Date.DaysInMonth(Mesic.Year, Mesic.Month)
            _prvniho = DateSerial(Mesic.Year, Mesic.Month, 1)
            _posledniho = DateSerial(Mesic.Year, Mesic.Month, _pocetDnu)
            ' The month control always gets the first day of the month, whatever day was passed
            ' in.
            CtlMesic1.Obdobi = _prvniho
            ' During Load IsInitializing is still true, so this call does nothing and Load builds
            ' the grid once at its end.
            Natazeni()
        End Set
    End Property

    Private _trasa As Integer? = Nothing
    ''' <summary>
    ''' Null means the route filter is not set; the print query then passes NULL.
    ''' </summary>
    Public Property Trasa() As Integer?
        Get
            Return _trasa
        End Get
        Set(ByVal Value As Integer?)
            Dim nas As Boolean = True
            ' If either side is Nothing, the nullable comparison gives Nothing, which If treats as
            ' false, so moving to or from no route still reloads.
            If _trasa = Value Then nas = False
            _trasa = Value
            ' The reload runs only when the value really changed; Natazeni itself still skips it
            ' while IsInitializing is set.
            If nas Then Natazeni()
        End Set
    End Property

    ''' <summary>
    ''' Initialised to Nothing, so it starts at 0, the key Load gives to the "(všechny úkony)" combo
    ''' entry.
    ''' </summary>
    Private _ukon As Integer = Nothing
    Public Property Ukon() As Integer
        Get
            Return _ukon
        End Get
        Set(ByVal Value As Integer)
            Dim nas As Boolean = True
            If _ukon = Value Then nas = False
            _ukon = Value
            If nas Then Natazeni()
        End Set
    End Property

    Private _typobeda As Byte? = Nothing
    ''' <summary>
    ''' The meal-type filter for the Klienti_DleTypu mode; same reload-on-change rule as Trasa.
    ''' </summary>
    Public Property TypObeda() As Byte?
        Get
            Return _typobeda
        End Get
        Set(ByVal Value As Byte?)
            Dim nas As Boolean = True
            If _typobeda = Value Then nas = False
            _typobeda = Value
            If nas Then Natazeni()
        End Set
    End Property

    ''' <summary>
    ''' Width of the "stravnik" column right after Natazeni auto-sizes it to its content;
    ''' RoztahniSloupce spreads the rest of the grid width from it.
    ''' </summary>
    Private SirkaSloupcePrijmeni As Integer = Nothing

    Private Sub cmdOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click
        Close()
    End Sub

    ''' <summary>
    ''' Offers the report variants that fit the current mode, builds the call text for the data
    ''' source from the mode, the chosen report and the filters, then renders and shows the report.
    ''' </summary>
    Private Sub cmdTisk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTisk.Click
        Dim pora As Byte?
        Dim strReportDataSrc As String
        Dim nadpis As String = ""

        ' pora carries the ordering choice: 1 for the order option, 0 for alphabetical, the same
        ' coding Natazeni uses.
        If optPoradi.Checked Then
            pora = 1
        Else
            pora = 0
        End If

        Dim nrd As New frmReportDialog2
With nrd
		nrd.AddReport("Plachta", TypKategorie.Zakladni, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, False)
		nrd.AddReport("Prázdná plachta", TypKategorie.Zakladni, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, False)
		nrd.AddReport("Prázdná plachta s řádky navíc", TypKategorie.Zakladni, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, False)
		' The sheet with meal types is offered only in the client modes, and the address sheet in
		' every mode except outside diners.
		If PlachtaPro = Stravnici.Klienti_DleTras Or PlachtaPro = Stravnici.Klienti_DleTypu Then
			nrd.AddReport("Plachta s typy obědů", TypKategorie.Zakladni, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, False)
		End If
		If PlachtaPro <> Stravnici.Civilisti Then
            nrd.AddReport("Plachta s adresami", TypKategorie.Zakladni, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, False)
		End If
			nrd.ShowDialog()
		' Only OK goes on to the report; any other result ends the handler without printing.
		If nrd.DialogResult = System.Windows.Forms.DialogResult.OK Then
			strReportDataSrc = ""
			nadpis = ""
			Select Case nrd.SelectedReport
				Case "Plachta", "Prázdná plachta", "Prázdná plachta s řádky navíc", "Plachta s typy obědů", "Plachta s adresami"
					Select Case PlachtaPro
						Case Stravnici.Klienti_DleTras
							If nrd.SelectedReport = "Plachta" Or nrd.SelectedReport = "Prázdná plachta" Then
								' A missing route is sent as a literal NULL; the úkon value is
								' sent as-is, including 0.
								strReportDataSrc = "spPlachtaKlientuTisk " & If(Trasa().HasValue, CStr(Trasa()), "NULL") & ", " & SQLDate(_prvniho) & ", " & SQLDate(_posledniho) & "," & CStr(pora) & ", '" & PravaNaOkrsek("", False) & "', " & CStr(Ukon) & ";"
							ElseIf nrd.SelectedReport = "Prázdná plachta s řádky navíc" Then
								strReportDataSrc = "spPlachtaKlientuTiskPlusPrazdneRadky " & If(Trasa().HasValue, CStr(Trasa()), "NULL") & ", " & SQLDate(_prvniho) & ", " & SQLDate(_posledniho) & "," & CStr(pora) & ", '" & PravaNaOkrsek("", False) & "', " & CStr(Ukon) & ";"
							ElseIf nrd.SelectedReport = "Plachta s typy obědů" Then
								strReportDataSrc = "spPlachtaKlientuTypObedaTisk " & If(Trasa().HasValue, CStr(Trasa()), "NULL") & ", " & SQLDate(_prvniho) & ", " & SQLDate(_posledniho) & "," & CStr(pora) & ", '" & PravaNaOkrsek("", False) & "', " & CStr(Ukon) & ";"
							ElseIf nrd.SelectedReport = "Plachta s adresami" Then
								strReportDataSrc = "spPlachtaKlientuTiskAdresy " & If(Trasa().HasValue, CStr(Trasa()), "NULL") & ", " & SQLDate(_prvniho) & ", " & SQLDate(_posledniho) & "," & CStr(pora) & ", '" & PravaNaOkrsek("", False) & "', " & CStr(Ukon) & ";"
							End If
							' The title is the window caption followed by the route's NAZEV as
							' returned by Udaj.
							nadpis = Me.Text & " " & Udaj(Trasa(), "NAZEV", "TRASY")
						Case Stravnici.Klienti_DleTypu
							If nrd.SelectedReport = "Plachta" Or nrd.SelectedReport = "Prázdná plachta" Or nrd.SelectedReport = "Prázdná plachta s řádky navíc" Then
								' In the meal-type mode the three plain variants share one
								' procedure and get no Ukon argument.
								strReportDataSrc = "spPlachtaKlientuDleTypuTisk " & TypObeda() & ", " & SQLDate(_prvniho) & ", " & SQLDate(_posledniho) & "," & CStr(pora) & ", '" & PravaNaOkrsek("", False) & "';"
							ElseIf nrd.SelectedReport = "Plachta s typy obědů" Then
								strReportDataSrc = "spPlachtaKlientuTypObedaDleTypuTisk " & TypObeda() & ", " & SQLDate(_prvniho) & ", " & SQLDate(_posledniho) & "," & CStr(pora) & ", '" & PravaNaOkrsek("", False) & "';"
							ElseIf nrd.SelectedReport = "Plachta s adresami" Then
								strReportDataSrc = "spPlachtaKlientuDleTypuTiskAdresy " & TypObeda() & ", " & SQLDate(_prvniho) & ", " & SQLDate(_posledniho) & "," & CStr(pora) & ", '" & PravaNaOkrsek("", False) & "';"
							End If
							nadpis = Me.Text & " " & Udaj(TypObeda(), "NAZEV", "CISOBEDA")
						Case Stravnici.Pracovnici
							' Staff and outside diners get the bare window caption as the title,
							' since they have no filter.
							nadpis = Me.Text
							' Staff are offered the plain sheets, the sheet with extra rows and
							' the address sheet; only the address sheet uses the address procedure.
							If nrd.SelectedReport = "Plachta" Or nrd.SelectedReport = "Prázdná plachta" Or nrd.SelectedReport = "Prázdná plachta s řádky navíc" Then
								strReportDataSrc = "spPlachtaPracovnikuTisk " & SQLDate(_prvniho) & ", " & SQLDate(_posledniho)
							Else
								strReportDataSrc = "spPlachtaPracovnikuTiskAdresy " & SQLDate(_prvniho) & ", " & SQLDate(_posledniho)
							End If
						Case Stravnici.Civilisti
							nadpis = Me.Text
							' Outside diners get the same procedure whichever report was chosen.
							strReportDataSrc = "spPlachtaCivilistuTisk " & SQLDate(_prvniho) & ", " & SQLDate(_posledniho)
					End Select
					' The same rptPlachta instance is shaped by VyrobPlachtu for the chosen
					' variant and then filled from the data-source text.
					Dim vxr As New rptPlachta(nadpis)
					vxr.ReportName = nrd.SelectedReport
					VyrobPlachtu(vxr, Mesic, nrd.SelectedReport)
					ZobrazReport(vxr, strReportDataSrc)
			End Select
		End If
End With
    End Sub

    Private Sub cmdHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHelp.Click
        Napoveda("Plachta")
    End Sub

    ''' <summary>
    ''' Saves the form state for Load to restore next time; route and úkon are kept only in the
    ''' route mode, the meal type only in the meal-type mode.
    ''' </summary>
    Private Sub frmPlachta_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        myuserSettings.PlachtaMesic = Mesic
        ' Ordering is stored as 0 for alphabetical and 1 for the order option, the reverse of
        ' pora, and Load reads it back with the same coding.
        If optAbeceda.Checked = True Then
            myuserSettings.PlachtaRazeni = 0
        Else
            myuserSettings.PlachtaRazeni = 1
        End If
        If PlachtaPro = Stravnici.Klienti_DleTras Then
            myuserSettings.PlachtaTrasa = Trasa()
            myuserSettings.PlachtaUkon = Ukon()
        ElseIf PlachtaPro = Stravnici.Klienti_DleTypu Then
            myuserSettings.PlachtaTypobeda = TypObeda()
        End If
        myuserSettings.Save()
    End Sub

    ''' <summary>
    ''' Runs with IsInitializing set, so the property setters below only store values and the grid
    ''' is built once by the final Natazeni.
    ''' </summary>
    Private Sub frmPlachta_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The context has to exist before the combos and stored procedures below use it.
        mycontext = GetAnotherContext()
        myuserSettings = clsKonfiguraceUser.GetSingleton
        Roztahni(Me)

        'Nastavení DoubleBuffered formuláře na True
        Me.SetStyle(ControlStyles.DoubleBuffer _
           Or ControlStyles.AllPaintingInWmPaint _
           Or ControlStyles.UserPaint, True)

        IsInitializing = True
        If PlachtaPro = Stravnici.Klienti_DleTras Then
            ' In the route mode an image combo (cmbTrasa2) takes the place of cmbTrasa, copying
            ' its size and position, and an empty value reads "(bez trasy)".
            PripojComboImage(cmbTrasa2, CreateTrasyDictionary(mycontext, False), Me, "TRASA", CreateTrasyImageList(mycontext, False), True)
            cmbTrasa2.Properties.NullText = "(bez trasy)"
            cmbTrasa2.Size = cmbTrasa.Size
            cmbTrasa2.Location = cmbTrasa.Location
            cmbTrasa2.Visible = True
            cmbTrasa.Visible = False

            ' The úkon combo lists úkony with OBEDOVY set, sorted by name, plus key 0 labelled
            ' "(všechny úkony)".
            Dim l = From u In VsechnyUkony Where u.OBEDOVY = True Order By u.NAZEV
            Dim k = l.ToDictionary(Function(f) f.ID, Function(f) f.NAZEV)
            k.Add(0, "(všechny úkony)")
            PripojCombo(cmbUkon, k, "key", "value", Me, "UKON")

            ' The saved route and úkon are restored while IsInitializing is still set, so their
            ' setters do not reload.
            Trasa = myuserSettings.PlachtaTrasa
            Ukon = myuserSettings.PlachtaUkon
        ElseIf PlachtaPro = Stravnici.Klienti_DleTypu Then
            PripojCombo(cmbTrasa, VsechnaCislaObedu, "id", "nazev", Me, "TYPOBEDA")
            TypObeda = myuserSettings.PlachtaTypobeda
            ' A new user has no meal type saved (0): the sheet lists the type the combo shows.
            If TypObeda = 0 Then TypObeda = cmbTrasa.SelectedValue
        End If

        ' Setting Mesic here fills _pocetDnu, _prvniho and _posledniho, which Natazeni needs
        ' before it builds the columns.
        Me.Mesic = myuserSettings.PlachtaMesic
        ' Checking an option raises its CheckedChanged, but the handlers skip it while
        ' IsInitializing is set.
        If myuserSettings.PlachtaRazeni = 0 Then
            optAbeceda.Checked = True
        Else
            optPoradi.Checked = True
        End If
        ' The month control gets the stored date as saved, after the Mesic setter already gave it
        ' the first of the month.
        CtlMesic1.Obdobi = myuserSettings.PlachtaMesic

        IsInitializing = False
        ' The only place Load builds the grid, once every filter, the month and the ordering are
        ' in place.
        Natazeni()
    End Sub

	''' <summary>
	''' Rebuilds both grids from scratch for the current mode, month, filter and ordering, then sets
	''' the column widths, the totals and the title. It does nothing while IsInitializing is set.
	''' </summary>
	Public Sub Natazeni()
		Dim pora As Byte?

        If Not IsInitializing Then
            ' Both grids get identical column names, so the day loops can address either grid with
            ' c.ToString.
            dbgObedy.Columns.Clear()
            dbgSoucty.Columns.Clear()
            ' The hidden first column holds the row's key (the úkony id for clients, the ID for
            ' staff and outside diners); every handler reads it as Cells(0).
            dbgObedy.Columns.Add("ukony", "Úkony")
            dbgSoucty.Columns.Add("ukony", "Úkony")
            dbgObedy.Columns("ukony").Visible = False
            dbgSoucty.Columns("ukony").Visible = False

            dbgObedy.Columns.Add("stravnik", "Strávník")
            dbgObedy.Columns("stravnik").ReadOnly = True
            dbgSoucty.Columns.Add("stravnik", "Strávník")

            ' Day c lands at column index c+1, after "ukony" and "stravnik"; the menu code turns a
            ' column index back into a day by subtracting 1.
            For c = 1 To _pocetDnu
                Dim clmn As New DataGridViewCheckBoxColumn(False)
                clmn.Name = c.ToString
                clmn.HeaderText = c.ToString
                clmn.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                dbgObedy.Columns.Add(clmn)
                Dim clmn_Soucty As New DataGridViewTextBoxColumn
                clmn_Soucty.Name = c.ToString
                clmn_Soucty.HeaderText = c.ToString
                dbgSoucty.Columns.Add(clmn_Soucty)
            Next
            dbgObedy.Columns.Add("celkem", "Celkem")
            dbgObedy.Columns("celkem").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dbgObedy.Columns("celkem").ReadOnly = True
            dbgSoucty.Columns.Add("celkem", "Celkem")
            dbgSoucty.Columns("celkem").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            ' Days for which JeSoNeSv returns true get a yellow background; the working-day menu
            ' items skip the same days.
            For c = 1 To _pocetDnu
                If JeSoNeSv(DateSerial(Year(Mesic), Month(Mesic), c)) Then
                    dbgObedy.Columns(c.ToString).DefaultCellStyle.BackColor = Color.Yellow
                End If
            Next

            If optPoradi.Checked = True Then
                pora = 1
            Else
                pora = 0
            End If

            dbgObedy.Rows.Clear()
            ' Columns size to their content during loading so SirkaSloupcePrijmeni can measure the
            ' name column afterwards.
            dbgObedy.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            ' Mono raises CellValueChanged for each cell a loaded row brings, so loading books nothing while this is set.
            IsInitializing = True
            ' Each procedure row supplies the key, the name and one field per day; the four
            ' branches exist because Rows.Add needs one value per column.
            If PlachtaPro = Stravnici.Klienti_DleTras Then
                For Each dr In mycontext.SpPlachtaKlientu(Trasa(), Ukon(), Mesic, Posledniho(Mesic), pora, PravaNaOkrsek("", False))
                    ' Values are positional: key, name, days 1 to _pocetDnu, then 0 for "celkem",
                    ' which AktualizujSoucty fills later. Every month has 28 to 31 days, so
                    ' exactly one line adds each row.
                    If _pocetDnu = 28 Then dbgObedy.Rows.Add(dr.Ukony, dr.PRAJM, dr._1, dr._2, dr._3, dr._4, dr._5, dr._6, dr._7, dr._8, dr._9, dr._10, dr._11, dr._12, dr._13, dr._14, dr._15, dr._16, dr._17, dr._18, dr._19, dr._20, dr._21, dr._22, dr._23, dr._24, dr._25, dr._26, dr._27, dr._28, 0)
                    If _pocetDnu = 29 Then dbgObedy.Rows.Add(dr.Ukony, dr.PRAJM, dr._1, dr._2, dr._3, dr._4, dr._5, dr._6, dr._7, dr._8, dr._9, dr._10, dr._11, dr._12, dr._13, dr._14, dr._15, dr._16, dr._17, dr._18, dr._19, dr._20, dr._21, dr._22, dr._23, dr._24, dr._25, dr._26, dr._27, dr._28, dr._29, 0)
                    If _pocetDnu = 30 Then dbgObedy.Rows.Add(dr.Ukony, dr.PRAJM, dr._1, dr._2, dr._3, dr._4, dr._5, dr._6, dr._7, dr._8, dr._9, dr._10, dr._11, dr._12, dr._13, dr._14, dr._15, dr._16, dr._17, dr._18, dr._19, dr._20, dr._21, dr._22, dr._23, dr._24, dr._25, dr._26, dr._27, dr._28, dr._29, dr._30, 0)
                    If _pocetDnu = 31 Then dbgObedy.Rows.Add(dr.Ukony, dr.PRAJM, dr._1, dr._2, dr._3, dr._4, dr._5, dr._6, dr._7, dr._8, dr._9, dr._10, dr._11, dr._12, dr._13, dr._14, dr._15, dr._16, dr._17, dr._18, dr._19, dr._20, dr._21, dr._22, dr._23, dr._24, dr._25, dr._26, dr._27, dr._28, dr._29, dr._30, dr._31, 0)
                Next
            ElseIf PlachtaPro = Stravnici.Klienti_DleTypu Then
                For Each dr In mycontext.SpPlachtaKlientuDleTypu(TypObeda(), Mesic, Posledniho(Mesic), pora, PravaNaOkrsek("", False))
                    If _pocetDnu = 28 Then dbgObedy.Rows.Add(dr.Ukony, dr.PRAJM, dr._1, dr._2, dr._3, dr._4, dr._5, dr._6, dr._7, dr._8, dr._9, dr._10, dr._11, dr._12, dr._13, dr._14, dr._15, dr._16, dr._17, dr._18, dr._19, dr._20, dr._21, dr._22, dr._23, dr._24, dr._25, dr._26, dr._27, dr._28, 0)
                    If _pocetDnu = 29 Then dbgObedy.Rows.Add(dr.Ukony, dr.PRAJM, dr._1, dr._2, dr._3, dr._4, dr._5, dr._6, dr._7, dr._8, dr._9, dr._10, dr._11, dr._12, dr._13, dr._14, dr._15, dr._16, dr._17, dr._18, dr._19, dr._20, dr._21, dr._22, dr._23, dr._24, dr._25, dr._26, dr._27, dr._28, dr._29, 0)
                    If _pocetDnu = 30 Then dbgObedy.Rows.Add(dr.Ukony, dr.PRAJM, dr._1, dr._2, dr._3, dr._4, dr._5, dr._6, dr._7, dr._8, dr._9, dr._10, dr._11, dr._12, dr._13, dr._14, dr._15, dr._16, dr._17, dr._18, dr._19, dr._20, dr._21, dr._22, dr._23, dr._24, dr._25, dr._26, dr._27, dr._28, dr._29, dr._30, 0)
                    If _pocetDnu = 31 Then dbgObedy.Rows.Add(dr.Ukony, dr.PRAJM, dr._1, dr._2, dr._3, dr._4, dr._5, dr._6, dr._7, dr._8, dr._9, dr._10, dr._11, dr._12, dr._13, dr._14, dr._15, dr._16, dr._17, dr._18, dr._19, dr._20, dr._21, dr._22, dr._23, dr._24, dr._25, dr._26, dr._27, dr._28, dr._29, dr._30, dr._31, 0)
                Next
            ElseIf PlachtaPro = Stravnici.Pracovnici Then
                ' Staff and outside diners take their ID as the key, where clients take Ukony.
                For Each dr In mycontext.SpPlachtaPracovniku(Mesic, Posledniho(Mesic))
                    If _pocetDnu = 28 Then dbgObedy.Rows.Add(dr.ID, dr.PRAJM, dr._1, dr._2, dr._3, dr._4, dr._5, dr._6, dr._7, dr._8, dr._9, dr._10, dr._11, dr._12, dr._13, dr._14, dr._15, dr._16, dr._17, dr._18, dr._19, dr._20, dr._21, dr._22, dr._23, dr._24, dr._25, dr._26, dr._27, dr._28, 0)
                    If _pocetDnu = 29 Then dbgObedy.Rows.Add(dr.ID, dr.PRAJM, dr._1, dr._2, dr._3, dr._4, dr._5, dr._6, dr._7, dr._8, dr._9, dr._10, dr._11, dr._12, dr._13, dr._14, dr._15, dr._16, dr._17, dr._18, dr._19, dr._20, dr._21, dr._22, dr._23, dr._24, dr._25, dr._26, dr._27, dr._28, dr._29, 0)
                    If _pocetDnu = 30 Then dbgObedy.Rows.Add(dr.ID, dr.PRAJM, dr._1, dr._2, dr._3, dr._4, dr._5, dr._6, dr._7, dr._8, dr._9, dr._10, dr._11, dr._12, dr._13, dr._14, dr._15, dr._16, dr._17, dr._18, dr._19, dr._20, dr._21, dr._22, dr._23, dr._24, dr._25, dr._26, dr._27, dr._28, dr._29, dr._30, 0)
                    If _pocetDnu = 31 Then dbgObedy.Rows.Add(dr.ID, dr.PRAJM, dr._1, dr._2, dr._3, dr._4, dr._5, dr._6, dr._7, dr._8, dr._9, dr._10, dr._11, dr._12, dr._13, dr._14, dr._15, dr._16, dr._17, dr._18, dr._19, dr._20, dr._21, dr._22, dr._23, dr._24, dr._25, dr._26, dr._27, dr._28, dr._29, dr._30, dr._31, 0)
                Next
            ElseIf PlachtaPro = Stravnici.Civilisti Then
                For Each dr In mycontext.SpPlachtaCivilistu(Mesic, Posledniho(Mesic))
                    If _pocetDnu = 28 Then dbgObedy.Rows.Add(dr.ID, dr.PRAJM, dr._1, dr._2, dr._3, dr._4, dr._5, dr._6, dr._7, dr._8, dr._9, dr._10, dr._11, dr._12, dr._13, dr._14, dr._15, dr._16, dr._17, dr._18, dr._19, dr._20, dr._21, dr._22, dr._23, dr._24, dr._25, dr._26, dr._27, dr._28, 0)
                    If _pocetDnu = 29 Then dbgObedy.Rows.Add(dr.ID, dr.PRAJM, dr._1, dr._2, dr._3, dr._4, dr._5, dr._6, dr._7, dr._8, dr._9, dr._10, dr._11, dr._12, dr._13, dr._14, dr._15, dr._16, dr._17, dr._18, dr._19, dr._20, dr._21, dr._22, dr._23, dr._24, dr._25, dr._26, dr._27, dr._28, dr._29, 0)
                    If _pocetDnu = 30 Then dbgObedy.Rows.Add(dr.ID, dr.PRAJM, dr._1, dr._2, dr._3, dr._4, dr._5, dr._6, dr._7, dr._8, dr._9, dr._10, dr._11, dr._12, dr._13, dr._14, dr._15, dr._16, dr._17, dr._18, dr._19, dr._20, dr._21, dr._22, dr._23, dr._24, dr._25, dr._26, dr._27, dr._28, dr._29, dr._30, 0)
                    If _pocetDnu = 31 Then dbgObedy.Rows.Add(dr.ID, dr.PRAJM, dr._1, dr._2, dr._3, dr._4, dr._5, dr._6, dr._7, dr._8, dr._9, dr._10, dr._11, dr._12, dr._13, dr._14, dr._15, dr._16, dr._17, dr._18, dr._19, dr._20, dr._21, dr._22, dr._23, dr._24, dr._25, dr._26, dr._27, dr._28, dr._29, dr._30, dr._31, 0)
                Next
            End If
            ' Mono's check box cell ticks only a Boolean (.NET also a number), so the loaded counts become ticks.
            For Each dr As DataGridViewRow In dbgObedy.Rows
                ' Any number of 1 or more becomes True and anything below becomes False.
                For c = 1 To _pocetDnu
                    dr.Cells(c.ToString).Value = dr.Cells(c.ToString).Value >= 1
                Next
            Next
            ' Cleared only after the conversion, so neither the loading nor the conversion writes
            ' to the database.
            IsInitializing = False
            ' The width is captured before auto-sizing is switched off; with it off,
            ' RoztahniSloupce can set the widths itself.
            SirkaSloupcePrijmeni = dbgObedy.Columns("stravnik").Width
            dbgObedy.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            RoztahniSloupce()

            ' Totals are recounted from the converted Boolean values.
            AktualizujSoucty()

            ' The caption names the mode and the month, and printing reuses it as the start of the
            ' report title.
            Select Case PlachtaPro
                Case Stravnici.Klienti_DleTras
                    Me.Text = "Plachta dle tras - " & Mesic.ToString("MMMM yyyy")
                Case Stravnici.Klienti_DleTypu
                    Me.Text = "Plachta dle typu oběda - " & Mesic.ToString("MMMM yyyy")
                Case Stravnici.Pracovnici
                    Me.Text = "Plachta pracovníci - " & Mesic.ToString("MMMM yyyy")
                Case Stravnici.Civilisti
                    Me.Text = "Plachta cizí strávníci - " & Mesic.ToString("MMMM yyyy")
            End Select
        End If
	End Sub

    ''' <summary>
    ''' Lets the month control drive the form; while Load is running its changes are ignored.
    ''' </summary>
    Private Sub ctlMesic_PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Handles CtlMesic1.PropertyChanged
        If Not IsInitializing Then
            If e.PropertyName = "Obdobi" Then
                Me.Mesic = CtlMesic1.Obdobi
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both option handlers reload only for the option that became checked, so one change of
    ''' selection loads once.
    ''' </summary>
    Private Sub optAbeceda_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optAbeceda.CheckedChanged
        If Not IsInitializing Then
            If optAbeceda.Checked = True Then
                Natazeni()
            End If
        End If
    End Sub

    Private Sub optPoradi_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optPoradi.CheckedChanged
        If Not IsInitializing Then
            If optPoradi.Checked = True Then
                Natazeni()
            End If
        End If
    End Sub

    ''' <summary>
    ''' On a right click over a day cell, builds a context menu whose items each keep the clicked
    ''' cell in Tag, so the click handlers know the row and the day.
    ''' </summary>
    Private Sub dbgObedy_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles dbgObedy.MouseUp
        Dim mnu As New ContextMenuStrip
        Dim mnuKartaKlienta As New ToolStripMenuItem
        Dim mnuKartaPracovnika As New ToolStripMenuItem
        Dim mnuKartaCivilisty As New ToolStripMenuItem
        Dim mnuOtevrit As New ToolStripMenuItem
        Dim mnuOznacitDen As New ToolStripMenuItem
        Dim mnuZrusitDen As New ToolStripMenuItem
        Dim mnuOznacitCloveka As New ToolStripMenuItem
        Dim mnuZrusitOznaceniCloveka As New ToolStripMenuItem
        Dim mnuOznacitClovekaPracovniDny As New ToolStripMenuItem
        Dim mnuZrusitOznaceniClovekaPracovniDny As New ToolStripMenuItem

        Dim ht As System.Windows.Forms.DataGridView.HitTestInfo = dbgObedy.HitTest(e.X, e.Y)

        ' The header test limits the menu to day columns, whose headers are the day numbers; a
        ' click outside any cell gives index -1.
        If ht.ColumnIndex <> -1 AndAlso ht.RowIndex <> -1 AndAlso IsNumeric(dbgObedy.Columns(ht.ColumnIndex).HeaderText) AndAlso e.Button = MouseButtons.Right Then
            Dim c As DataGridViewCell = dbgObedy.Rows(ht.RowIndex).Cells(ht.ColumnIndex)
            ' The detail item appears only for a booked day; the check accepts both a number of 1
            ' or more and True.
            If c.Value >= 1 Or c.Value = True Then
                mnuOtevrit.Text = "&Otevřít detail oběda"
                mnuOtevrit.Tag = c
                mnu.Items.Add(mnuOtevrit)
                mnu.Items.Add("-")
            End If

            ' Only the card item for the current mode is added; the others stay unused.
            If PlachtaPro = Stravnici.Klienti_DleTras Or PlachtaPro = Stravnici.Klienti_DleTypu Then
                mnuKartaKlienta.Text = "Karta klienta <" & dbgObedy.Rows(ht.RowIndex).Cells("stravnik").Value.ToString & ">"
                mnuKartaKlienta.Image = My.Resources.klienti16x16
                mnuKartaKlienta.Tag = c
                mnu.Items.Add(mnuKartaKlienta)
            ElseIf PlachtaPro = Stravnici.Pracovnici Then
                mnuKartaPracovnika.Text = "Karta pracovníka <" & dbgObedy.Rows(ht.RowIndex).Cells("stravnik").Value.ToString & ">"
                mnuKartaPracovnika.Tag = c
                mnu.Items.Add(mnuKartaPracovnika)
            ElseIf PlachtaPro = Stravnici.Civilisti Then
                mnuKartaCivilisty.Text = "Karta cizího strávníka <" & dbgObedy.Rows(ht.RowIndex).Cells("stravnik").Value.ToString & ">"
                mnuKartaCivilisty.Tag = c
                mnu.Items.Add(mnuKartaCivilisty)
            End If

            mnuOznacitCloveka.Text = "Přihlásit strávníka <" & dbgObedy.Rows(ht.RowIndex).Cells("stravnik").Value.ToString & "> na celý měsíc"
            mnuOznacitCloveka.Tag = c
            mnuOznacitCloveka.Image = My.Resources.row16x16
            mnu.Items.Add(mnuOznacitCloveka)

            mnuZrusitOznaceniCloveka.Text = "Odhlásit Strávníka <" & dbgObedy.Rows(ht.RowIndex).Cells("stravnik").Value.ToString & "> na celý měsíc"
            mnuZrusitOznaceniCloveka.Tag = c
            mnuZrusitOznaceniCloveka.Image = My.Resources.row_red16x16
            mnu.Items.Add(mnuZrusitOznaceniCloveka)

            mnuOznacitClovekaPracovniDny.Text = "Přihlásit pracovní dny strávníka <" & dbgObedy.Rows(ht.RowIndex).Cells("stravnik").Value.ToString & ">"
            mnuOznacitClovekaPracovniDny.Tag = c
            mnu.Items.Add(mnuOznacitClovekaPracovniDny)

            mnuZrusitOznaceniClovekaPracovniDny.Text = "Odhlásit pracovní dny strávníka <" & dbgObedy.Rows(ht.RowIndex).Cells("stravnik").Value.ToString & ">"
            mnuZrusitOznaceniClovekaPracovniDny.Tag = c
            mnu.Items.Add(mnuZrusitOznaceniClovekaPracovniDny)

            ' The day is the column index minus 1, because of the two columns in front: a click in
            ' column 16 of a June sheet gives 15 June.
            mnuOznacitDen.Text = "Přihlásit všem oběd na " & DateSerial(Year(Mesic), Month(Mesic), ht.ColumnIndex - 1).ToShortDateString()
            mnuOznacitDen.Tag = c
            mnuOznacitDen.Image = My.Resources.column16x16
            mnu.Items.Add(mnuOznacitDen)

            mnuZrusitDen.Text = "Odhlásit oběd všem na " & DateSerial(Year(Mesic), Month(Mesic), ht.ColumnIndex - 1).ToShortDateString()
            mnuZrusitDen.Tag = c
            mnuZrusitDen.Image = My.Resources.column_red16x16
            mnu.Items.Add(mnuZrusitDen)

            ' Handlers go on every item, even those not added to the menu, which then can never
            ' raise Click.
            AddHandler mnuOtevrit.Click, AddressOf mnuOtevrit_Click
            AddHandler mnuKartaKlienta.Click, AddressOf mnuKartaKlienta_Click
            AddHandler mnuKartaPracovnika.Click, AddressOf mnuKartaPracovnika_Click
            AddHandler mnuKartaCivilisty.Click, AddressOf mnuKartaCivilisty_Click
            AddHandler mnuOznacitCloveka.Click, AddressOf mnuOznacitCloveka_Click
            AddHandler mnuZrusitOznaceniCloveka.Click, AddressOf mnuZrusitOznaceniCloveka_Click
            AddHandler mnuOznacitClovekaPracovniDny.Click, AddressOf mnuOznacitClovekaPracovniDny_Click
            AddHandler mnuZrusitOznaceniClovekaPracovniDny.Click, AddressOf mnuZrusitOznaceniClovekaPracovniDny_Click
            AddHandler mnuOznacitDen.Click, AddressOf mnuOznacitDen_Click
            AddHandler mnuZrusitDen.Click, AddressOf mnuZrusitOznaceniDne_Click
            ' Each right click makes a new menu, and mnu_Closed disposes it after it closes.
            AddHandler mnu.Closed, AddressOf mnu_Closed
            mnu.Show(sender, New System.Drawing.Point(e.X, e.Y))
        End If
    End Sub

    Private Sub mnu_Closed(ByVal sender As Object, ByVal e As ToolStripDropDownClosedEventArgs)
        Dim m As ContextMenuStrip = CType(sender, ContextMenuStrip)
        ' BeginInvoke defers Dispose until the current event has finished, so the menu is not
        ' disposed inside its own Closed event.
        Me.BeginInvoke(New MethodInvoker(AddressOf m.Dispose))
    End Sub

    Public Sub mnuKartaKlienta_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim cell As DataGridViewCell = sender.tag
        ' The key in Cells(0) is passed to FindUkony, and the client is reached through
        ' ROZHODNUTIROZHODNUTI.KLIENTKLIENT on the result.
        ZobrazKartuKlienta(FindUkony(dbgObedy.Rows(cell.RowIndex).Cells(0).Value, mycontext).ROZHODNUTIROZHODNUTI.KLIENTKLIENT)
    End Sub

    Public Sub mnuKartaPracovnika_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim cell As DataGridViewCell = sender.tag
        ZobrazKartuPracovnika(FindPracovnik(dbgObedy.Rows(cell.RowIndex).Cells(0).Value, mycontext))
    End Sub

    Public Sub mnuKartaCivilisty_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim cell As DataGridViewCell = sender.tag
        ZobrazKartuCivilisty(FindCivilista(dbgObedy.Rows(cell.RowIndex).Cells(0).Value, mycontext))
    End Sub

    ''' <summary>
    ''' Opens the detail of the clicked day's meal, found by the row key and the day rebuilt from
    ''' the column index.
    ''' </summary>
    Public Sub mnuOtevrit_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim cell As DataGridViewCell = sender.tag
        Dim zzzsql As String
        If PlachtaPro = Stravnici.Klienti_DleTras Then
            zzzsql = "SELECT ID FROM PECE WHERE UKONY = {0} AND DATUM = {1}"
            ' The placeholders {0} and {1} are passed to ExecuteQuery as parameters;
            ' SingleOrDefault gives the single matching ID, or 0 when none matches.
            Dim peceid As Integer? = mycontext.ExecuteQuery(Of Integer)(zzzsql, dbgObedy.Rows(cell.RowIndex).Cells(0).Value, DateSerial(Year(Mesic), Month(Mesic), cell.ColumnIndex - 1)).SingleOrDefault
            Dim frm As New frmPeceDetail
			frm.TatoPeceID = peceid
            frm.Show()
        ElseIf PlachtaPro = Stravnici.Klienti_DleTypu Then
            zzzsql = "SELECT ID FROM PECE WHERE UKONY = {0} AND DATUM = {1}"
            Dim peceid As Integer? = mycontext.ExecuteQuery(Of Integer)(zzzsql, dbgObedy.Rows(cell.RowIndex).Cells(0).Value, DateSerial(Year(Mesic), Month(Mesic), cell.ColumnIndex - 1)).SingleOrDefault
            Dim frm As New frmPeceDetail
			frm.TatoPeceID = peceid
            frm.Show()
        ElseIf PlachtaPro = Stravnici.Pracovnici Then
            Dim frm As New frmObedyPDetail
            ' Staff and outside diners look the record up with their own finder and open their own
            ' detail form by its ID.
            frm.ID = FindObedyP(dbgObedy.Rows(cell.RowIndex).Cells(0).Value, DateSerial(Year(Mesic), Month(Mesic), cell.ColumnIndex - 1), mycontext).ID
            frm.Show()
        ElseIf PlachtaPro = Stravnici.Civilisti Then
            Dim frm As New frmObedyCDetail
            frm.ID = FindObedyC(dbgObedy.Rows(cell.RowIndex).Cells(0).Value, DateSerial(Year(Mesic), Month(Mesic), cell.ColumnIndex - 1), mycontext).ID
            frm.Show()
        End If
    End Sub

    ''' <summary>
    ''' Setting each day cell raises CellValueChanged, which unbooks that day in the database one
    ''' cell at a time, before the totals are recounted once.
    ''' </summary>
    Public Sub mnuZrusitOznaceniCloveka_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim cell As DataGridViewCell = sender.tag
        For i = 1 To _pocetDnu
            dbgObedy.Rows(cell.RowIndex).Cells(i.ToString).Value = False
            ' Commits any edit still pending in the current cell, so the grid keeps the value just
            ' set.
            dbgObedy.CommitEdit(DataGridViewDataErrorContexts.Commit)
        Next
        AktualizujSoucty()
    End Sub

    ''' <summary>
    ''' The mirror of the handler above: each day set to True is booked through CellValueChanged.
    ''' </summary>
    Public Sub mnuOznacitCloveka_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim cell As DataGridViewCell = sender.tag
        For i = 1 To _pocetDnu
            dbgObedy.Rows(cell.RowIndex).Cells(i.ToString).Value = True
            dbgObedy.CommitEdit(DataGridViewDataErrorContexts.Commit)
        Next
        AktualizujSoucty()
    End Sub

    ''' <summary>
    ''' Like unbooking the whole month, except that days for which JeSoNeSv returns true stay
    ''' untouched.
    ''' </summary>
    Public Sub mnuZrusitOznaceniClovekaPracovniDny_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim mesic As Integer = _prvniho.Month
        Dim rok As Integer = _prvniho.Year

        Dim cell As DataGridViewCell = sender.tag
        For i = 1 To _pocetDnu
            Dim dt As New DateTime(rok, mesic, i)
            ' The date is built from _prvniho, so it always belongs to the month shown.
            If Not JeSoNeSv(dt) Then
                dbgObedy.Rows(cell.RowIndex).Cells(i.ToString).Value = False
                dbgObedy.CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
        Next
        AktualizujSoucty()
    End Sub

    ''' <summary>
    ''' Books only days for which JeSoNeSv is false; other days keep their current value.
    ''' </summary>
    Public Sub mnuOznacitClovekaPracovniDny_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim mesic As Integer = _prvniho.Month
        Dim rok As Integer = _prvniho.Year

        Dim cell As DataGridViewCell = sender.tag
        For i = 1 To _pocetDnu
            Dim dt As New DateTime(rok, mesic, i)
            If Not JeSoNeSv(dt) Then
                dbgObedy.Rows(cell.RowIndex).Cells(i.ToString).Value = True
                dbgObedy.CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
        Next
        AktualizujSoucty()
    End Sub

    ''' <summary>
    ''' After confirmation, ticks the clicked day for every row; each cell change books that row
    ''' through CellValueChanged.
    ''' </summary>
    Public Sub mnuOznacitDen_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim cell As DataGridViewCell = sender.tag
        ' Anything other than Yes from DotazovaciHlaseni leaves the sheet untouched.
        If DotazovaciHlaseni("Opravdu chcete všem v této plachtě přihlásit oběd na daný den?") = MsgBoxResult.Yes Then
            For Each dr As DataGridViewRow In dbgObedy.Rows
                dr.Cells(cell.ColumnIndex).Value = True
                dbgObedy.CommitEdit(DataGridViewDataErrorContexts.Commit)
            Next
            AktualizujSoucty()
        End If
    End Sub

    ''' <summary>
    ''' The matching unbook for the whole day column, with the same confirmation.
    ''' </summary>
    Public Sub mnuZrusitOznaceniDne_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim cell As DataGridViewCell = sender.tag
        If DotazovaciHlaseni("Opravdu chcete všem v této plachtě odhlásit oběd na daný den?") = MsgBoxResult.Yes Then
            For Each dr As DataGridViewRow In dbgObedy.Rows
                dr.Cells(cell.ColumnIndex).Value = False
                dbgObedy.CommitEdit(DataGridViewDataErrorContexts.Commit)
            Next
            AktualizujSoucty()
        End If
    End Sub

    Private Sub dbgObedy_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dbgObedy.CurrentCellDirtyStateChanged
        'This event fires immediately when a cell's value is changed in any way. 
        'We check to see if it's a DataGridViewCheckBoxCell, and then force the cell 
        'to commit its value to the underlying datasource. This fires the 
        'CellValueChanged event immediately. 
        If TypeOf CType(sender, DataGridView).CurrentCell Is DataGridViewCheckBoxCell Then
            Me.dbgObedy.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

    ''' <summary>
    ''' Writes each change of a day tick box to the database at once: a tick books the meal for the
    ''' row key and day, an untick sets POCET to 0 on the existing record. Changes made while
    ''' IsInitializing is set are ignored.
    ''' </summary>
    Private Sub dbgObedy_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dbgObedy.CellValueChanged
        If IsInitializing Then Exit Sub
        ' Only check-box cells act; the "stravnik" and "celkem" columns are text columns, so they
        ' book nothing.
        Dim clmn As DataGridViewCell = CType(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex)

        If TypeOf clmn Is DataGridViewCheckBoxCell Then
            If CType(clmn, DataGridViewCheckBoxCell).Value = True Then
                If PlachtaPro = Stravnici.Klienti_DleTras Then
					' The column header text is the day number, passed on with the month and year
					' of Mesic and the row key from Cells(0).
					mycontext.SpPrihlasPeciUkonu(dbgObedy.Columns(clmn.ColumnIndex).HeaderText, Month(Mesic), Year(Mesic), dbgObedy.Rows(clmn.RowIndex).Cells(0).Value, 3)
				End If
				If PlachtaPro = Stravnici.Klienti_DleTypu Then
					mycontext.SpPrihlasPeciUkonu(dbgObedy.Columns(clmn.ColumnIndex).HeaderText, Month(Mesic), Year(Mesic), dbgObedy.Rows(clmn.RowIndex).Cells(0).Value, 3)
                End If
				If PlachtaPro = Stravnici.Pracovnici Then
                    ' For staff and outside diners the day header is turned into a full date, and
                    ' two user settings are passed along.
                    mycontext.SpPrihlasObedPracovnikovi(DateSerial(Year(Mesic), Month(Mesic), dbgObedy.Columns(clmn.ColumnIndex).HeaderText), dbgObedy.Rows(clmn.RowIndex).Cells(0).Value, myuserSettings.prvs, myuserSettings.prne)
                End If
                If PlachtaPro = Stravnici.Civilisti Then
                    mycontext.SpPrihlasObedCivilistovi(DateSerial(Year(Mesic), Month(Mesic), dbgObedy.Columns(clmn.ColumnIndex).HeaderText), dbgObedy.Rows(clmn.RowIndex).Cells(0).Value, myuserSettings.prvs, myuserSettings.prne)
                End If
            Else
                ' Unticking never deletes: it looks up the record for the key and date and zeroes
                ' its POCET, and no record found means nothing changes.
                If PlachtaPro = Stravnici.Klienti_DleTras Then
                    Dim ij As Integer = dbgObedy.Rows(clmn.RowIndex).Cells(0).Value
                    Dim ii = DateSerial(Year(Mesic), Month(Mesic), dbgObedy.Columns(clmn.ColumnIndex).HeaderText)
                    ' The client modes switch mycontext to the one from GetContext(True) before
                    ' querying; the staff and outside-diner branches keep the current one.
                    mycontext = GetContext(True)
                    Dim pec = (From pr In mycontext.PECEs Where pr.UKONY = ij And pr.DATUM = ii Select pr).FirstOrDefault
                    If pec IsNot Nothing Then pec.POCET = 0
                    SaveToDB(mycontext, True, False)
                End If
                If PlachtaPro = Stravnici.Klienti_DleTypu Then
                    Dim ij As Integer = dbgObedy.Rows(clmn.RowIndex).Cells(0).Value
                    Dim ii = DateSerial(Year(Mesic), Month(Mesic), dbgObedy.Columns(clmn.ColumnIndex).HeaderText)
                    mycontext = GetContext(True)
                    Dim pec = (From pr In mycontext.PECEs Where pr.UKONY = ij And pr.DATUM = ii Select pr).FirstOrDefault
                    If pec IsNot Nothing Then pec.POCET = 0
                    SaveToDB(mycontext, True, False)
                End If
                If PlachtaPro = Stravnici.Pracovnici Then
                    Dim ij As Integer = dbgObedy.Rows(clmn.RowIndex).Cells(0).Value
                    Dim ii = DateSerial(Year(Mesic), Month(Mesic), dbgObedy.Columns(clmn.ColumnIndex).HeaderText)
                    Dim pec = (From pr In mycontext.OBEDYPs Where pr.PRACOVNIK = ij And pr.DATUM = ii).FirstOrDefault
                    If pec IsNot Nothing Then pec.POCET = 0
                    SaveToDB(mycontext, True, False)
                End If
                If PlachtaPro = Stravnici.Civilisti Then
                    Dim ij As Integer = dbgObedy.Rows(clmn.RowIndex).Cells(0).Value
                    Dim ii = DateSerial(Year(Mesic), Month(Mesic), dbgObedy.Columns(clmn.ColumnIndex).HeaderText)
                    Dim pec = (From pr In mycontext.OBEDYCs Where pr.CIVILISTA = ij And pr.DATUM = ii).FirstOrDefault
                    If pec IsNot Nothing Then pec.POCET = 0
                    SaveToDB(mycontext, True, False)
                End If
            End If
            ' Totals are recounted after every tick change, whichever mode made it.
            AktualizujSoucty()
        End If
    End Sub

    ''' <summary>
    ''' Recounts the per-row "celkem" and the single totals row of dbgSoucty from the day cells of
    ''' dbgObedy.
    ''' </summary>
    Private Sub AktualizujSoucty()
        Dim celkem1radek, celkemnasloupci As Integer
        celkem1radek = 0
        celkemnasloupci = 0
        ' Array bounds run 0 to _pocetDnu, so index i is day i and index 0 is never used.
        Dim soucty(_pocetDnu) As Integer

        For Each dr As DataGridViewRow In dbgObedy.Rows
            celkem1radek = 0
            For i = 1 To _pocetDnu
                ' A cell counts if it holds a number of 1 or more or True, so it works on both
                ' loaded and converted values.
                If dr.Cells(i.ToString).Value >= 1 Or dr.Cells(i.ToString).Value = True Then
                    celkem1radek += 1
                    soucty(i) += 1
                End If
            Next
            ' For example, a row with days 3, 4 and 10 ticked gets 3 in "celkem", and soucty(3),
            ' soucty(4) and soucty(10) each go up by 1.
            dr.Cells("celkem").Value = celkem1radek
        Next

        ' The totals grid gets its single row only when it has none, as after Natazeni clears its
        ' columns, and its day columns are right-aligned then.
        If dbgSoucty.Rows.Count = 0 Then
            dbgSoucty.Rows.Add()
            For i = 1 To _pocetDnu
                dbgSoucty.Columns(i.ToString).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Next
        End If

        ' The grand total is the sum of the day totals, which equals the sum of every row's
        ' "celkem".
        For i = 1 To _pocetDnu
            celkemnasloupci += soucty(i)
            dbgSoucty.Rows(0).Cells(i.ToString).Value = soucty(i)
        Next
        dbgSoucty.Rows(0).Cells("celkem").Value = celkemnasloupci
        dbgSoucty.Rows(0).Cells("stravnik").Value = "Celkem:"
    End Sub

    ''' <summary>
    ''' Books meals for the whole month for staff or outside diners through PrihlasObedPracovnikum
    ''' or PrihlasObedCivilistum, then reloads so the grid shows the result.
    ''' </summary>
    Private Sub lnkPredpokladatPracovniky_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkPredpokladatPracovniky.LinkClicked
        If PlachtaPro = Stravnici.Pracovnici Then
            PrihlasObedPracovnikum(Month(_prvniho), Year(_prvniho))
        ElseIf PlachtaPro = Stravnici.Civilisti Then
            PrihlasObedCivilistum(Month(_prvniho), Year(_prvniho))
        End If
        Natazeni()
    End Sub

    ''' <summary>
    ''' Spreads the grid width over the columns: the name column keeps its measured width plus the
    ''' remainder, and every other column gets the same width. The totals grid follows, so its
    ''' columns line up under the day columns.
    ''' </summary>
    Public Sub RoztahniSloupce()
        If Not IsInitializing Then

            Dim pokus As Integer

            ' With width 1000, name width 150 and 30 days: 1000 − 150 − 31 = 819, and 819 Mod 31 =
            ' 13, so the name column becomes 163.
            pokus = dbgObedy.Width - SirkaSloupcePrijmeni - (_pocetDnu + 1)

            ' Before the first Natazeni the column does not exist and the lookup by name returns
            ' Nothing, so an early Resize changes nothing.
            If dbgObedy.Columns("stravnik") IsNot Nothing Then
                dbgObedy.Columns("stravnik").Width = SirkaSloupcePrijmeni + (pokus Mod (_pocetDnu + 1))
                dbgSoucty.Columns("stravnik").Width = SirkaSloupcePrijmeni + (pokus Mod (_pocetDnu + 1))

                pokus = dbgObedy.Width - dbgObedy.Columns("stravnik").Width - (_pocetDnu + 1)
                Dim pokus2 As Integer
                ' Continuing the example: 1000 − 163 − 31 = 806 and 806 / 31 = 26. With Option
                ' Strict Off the Double result of / is rounded to an Integer.
                pokus2 = pokus / (_pocetDnu + 1)

                ' Every column except "stravnik" gets this width, the hidden "ukony" column
                ' included.
                For Each clmn As DataGridViewColumn In dbgObedy.Columns
                    If clmn.Name <> "stravnik" Then clmn.Width = pokus2
                Next

                For Each clmn As DataGridViewColumn In dbgSoucty.Columns
                    If clmn.Name <> "stravnik" Then clmn.Width = pokus2
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Any resize of the grid recomputes the column widths, and it does nothing while
    ''' IsInitializing is set.
    ''' </summary>
    Private Sub dbgObedy_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles dbgObedy.Resize
        RoztahniSloupce()
    End Sub
End Class
