' Shows a modal report picker. Callers register reports with AddReport, and the dialog lists them
' in a tree under the fixed roots "Oblíbené sestavy", "Základní sestavy", "Pokročilé sestavy" and
' "Exporty". Selecting a report shows the one date panel and the optional combo that the report
' needs. After the dialog closes, callers read SelectedReport and the date, text, SQL-literal and
' combo properties, which convert the visible controls each time they are read. Control values,
' the chosen report and the favourites list come from the clsKonfiguraceUser singleton in Load and
' Shown, change through the favourites menu, and are written back with Save in FormClosing.
Imports System.Windows.Forms
Imports System.Reflection
Public Class ReportDialog
    ''''''''''''''''''''''''''''''''''''''''''
    ' Konstruktor + privátní proměnné.
    ''''''''''''''''''''''''''''''''''''''''''
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Registered reports keyed by report name. The same name is used as both Name and Text of the
    ''' tree node, so AfterSelect and the favourites menu can look an entry up from either property.
    ''' </summary>
    Private PolozkyTisku As New Dictionary(Of String, PolozkaTisku)
    ''' <summary>
    ''' Filled in Load and used later by Shown, mnuOblibene_Click and FormClosing, so those handlers
    ''' depend on Load having run first.
    ''' </summary>
    Dim myuserSettings As clsKonfiguraceUser = Nothing
    ''' <summary>
    ''' Name of the last report node selected. OK and double-click set it to an empty string when a
    ''' cloud report is chosen but Cloud.IsCloud is false, so the caller then sees DialogResult OK
    ''' with no report name.
    ''' </summary>
    Public SelectedReport As String
    ''' <summary>
    ''' Copied from the selected entry's cloud flag in AfterSelect and checked when the dialog is
    ''' confirmed.
    ''' </summary>
    Private IsCloudReport As Boolean
    ''''''''''''''''''''''''''''''''''''''
    ' Propery z forms - DatumOd a Datumdo: 
    ''''''''''''''''''''''''''''''''''''''
    Public ReadOnly Property DatumOd() As Date
        Get
            ' Zadny means the report has no date panel, so reading a date then is a usage error.
            ' Any value not handled below leaves result at its default, which equals
            ' Date.MinValue.
            Select Case Me.DalsiInformace
                Case PozadujeKalendar.Zadny
                    Throw New Exception("Nesprávné použití panelu <datumod> (frm WhatToPrint).")
                Case Else
            End Select

            Dim result As Date
            If DalsiInformace = PozadujeKalendar.JedenDen Then
                ' An empty date editor yields Date.MinValue instead of throwing.
                If deDatum.EditValue IsNot Nothing Then
                    result = CDate(deDatum.EditValue)
                Else
                    result = Date.MinValue
                End If

            ElseIf DalsiInformace = PozadujeKalendar.JedenMesic Then
                ' Month indexes are zero-based, so index 2 with year 2024 gives 1 March 2024. An
                ' index of -1 gives month 0, which DateSerial rolls back to December of the
                ' previous year.
                result = DateSerial(upDownRok.Value, cmbMesic.SelectedIndex + 1, 1)

            ElseIf DalsiInformace = PozadujeKalendar.ViceMesicu Then
                result = DateSerial(upDownRokOd.Value, cmbMesicOd.SelectedIndex + 1, 1)

            ElseIf DalsiInformace = PozadujeKalendar.LibovolneObdobi Then
                ' CDate throws if the text is not a date. The Validating handler keeps focus in
                ' the box until the text converts.
                result = CDate(txtDatumOd.Text)

            ElseIf DalsiInformace = PozadujeKalendar.JedenRok Then
                result = DateSerial(upDownRok1.Value, 1, 1)

            ElseIf DalsiInformace = PozadujeKalendar.ViceLet Then
                result = DateSerial(upDownRok21.Value, 1, 1)
            End If

            Return result

        End Get
    End Property

    Public ReadOnly Property DatumDo() As Date
        Get

            ' A single-day report has only a start date, so both Zadny and JedenDen reject an end
            ' date.
            If (Me.DalsiInformace = PozadujeKalendar.Zadny) Or _
               (Me.DalsiInformace = PozadujeKalendar.JedenDen) Then

                Throw New Exception("Nesprávné použití panelu <datumod> (frm WhatToPrint).")

            End If

            Dim result As Date
            If DalsiInformace = PozadujeKalendar.JedenMesic Then
                ' The end of the month is derived from DatumOd, so both properties read the same
                ' combo and year controls.
                Dim datum As Date = Me.DatumOd

                ' Day 0 of the next month is the last day of this month. For March 2024,
                ' DateSerial(2024, 4, 0) gives 31 March 2024. For December, month 13 rolls into
                ' January of the next year and day 0 gives 31 December.
                result = DateSerial(Year(datum), Month(datum) + 1, 0)
            ElseIf DalsiInformace = PozadujeKalendar.ViceMesicu Then
                ' The end month comes from its own combo and year, and then goes through the same
                ' last-day step. For example, index 1 with year 2023 gives 28 February 2023.
                Dim datum As Date = DateSerial(upDownRokDo.Value, cmbMesicDo.SelectedIndex + 1, 1)

                result = DateSerial(Year(datum), Month(datum) + 1, 0)
            ElseIf DalsiInformace = PozadujeKalendar.LibovolneObdobi Then
                result = CDate(txtDatumDo.Text)
            ElseIf DalsiInformace = PozadujeKalendar.JedenRok Then
                result = DateSerial(upDownRok1.Value, 12, 31)

            ElseIf DalsiInformace = PozadujeKalendar.ViceLet Then
                result = DateSerial(upDownrok22.Value, 12, 31)
            End If

            Return result
        End Get
    End Property
    'Format data pro sql dotaz ke sqldatabázi, jinak nemá význam
    Public ReadOnly Property DatumOdJakoRetezec() As String
        Get
            ' For 5 March 2024 this gives "5.03.2024": the day has no leading zero and the month
            ' has one.
            Return Format(DatumOd, "d.MM.yyyy")
        End Get
    End Property
    'Format data pro sql dotaz ke sqldatabázi, jinak nemá význam
    Public ReadOnly Property DatumDoJakoRetezec() As String
        Get
            Return Format(DatumDo, "d.MM.yyyy")
        End Get
    End Property

    Public ReadOnly Property DatumOdMesicSlovy() As String
        Get
            ' The month name comes from the current culture, so the text changes with the user's
            ' language settings.
            Return Format(DatumOd, "MMMM yyyy")
        End Get
    End Property

    Public ReadOnly Property SQLDatumDo As String
        Get

            ' Builds an ODBC date escape literal. For 31 March 2024 the result is {d
            ' '2024-03-31'}, which is independent of the culture used by DatumDoJakoRetezec. The
            ' exceptions thrown by DatumDo still apply.
            Return "{" & _
                   "d " & _
                   "'" & Format(DatumDo, "yyyy-MM-dd") & "'" & _
                   "}"


        End Get
    End Property

    Public ReadOnly Property SQLDatumOd As String
        Get
            Return "{" & _
                   "d " & _
                   "'" & Format(DatumOd, "yyyy-MM-dd") & "'" & _
                   "}"
        End Get
    End Property

    Public ReadOnly Property DatumDoMesicSlovy() As String
        Get
            Return Format(DatumDo, "MMMM yyyy")
        End Get
    End Property

    ''' <summary>
    ''' The type of the assigned collection decides which picker appears. A Dictionary(Of Integer,
    ''' String) fills the plain combo, an IList fills the search combo placed in the same spot, and
    ''' Nothing hides both. Any other collection is stored but leaves both panels and their bindings
    ''' as they were.
    ''' </summary>
    Private Property ComboBox As ICollection
        Set(ByVal value As ICollection)
            Me._combobox = value
            If value Is Nothing Then
                panCombo.Visible = False
                panComboSearch.Visible = False
                Me.cmbCombo.DataSource = Nothing
                Me.cmbSearch.EditValue = Nothing
            Else
                If TypeOf value Is Dictionary(Of Integer, String) Then
                    panCombo.Visible = True
                    panComboSearch.Visible = False
                    ' The dictionary is wrapped in a BindingSource so that the combo can bind its
                    ' KeyValuePair items, showing the value and keeping the key.
                    Dim bs As New BindingSource
                    bs.DataSource = value
                    Me.cmbCombo.DisplayMember = "value"
                    Me.cmbCombo.ValueMember = "key"
                    Me.cmbCombo.DataSource = bs
                ElseIf TypeOf value Is IList Then
                    panCombo.Visible = False
                    ' Clearing the plain combo's data source leaves its SelectedItem at Nothing.
                    ' ComboboxData relies on that to switch to the search combo.
                    Me.cmbCombo.DataSource = Nothing
                    panComboSearch.Visible = True
                    ' The search panel takes the plain panel's position, so either one appears in
                    ' the same place.
                    panComboSearch.Top = panCombo.Top
                    NactiDataDoSearchCombo(CType(value, IList))

                End If
            End If
        End Set
        Get
            Return _combobox
        End Get
    End Property

    Private _combobox As ICollection

    ''' <summary>
    ''' Rebuilds the search combo's grid columns from the list's item properties. The column named
    ''' ID becomes the hidden value member and the second column becomes the display text. Captions
    ''' come from LinqFieldRealNameForType, or from ZeSlovniku when that call throws. The first
    ''' item's ID is preselected.
    ''' </summary>
    Private Sub NactiDataDoSearchCombo(ByVal data As IList)
        ' Columns from a previous list are cleared first. Otherwise PopulateViewColumns would add
        ' new columns next to the old ones.
        cmbSearch.Properties.View.Columns.Clear()
        cmbSearch.Properties.DataSource = data
        cmbSearch.Properties.PopulateViewColumns()

        ' Nothing after this point is configured unless an ID column exists and there are at least
        ' two columns. In that case the data source is set but has no value or display member.
        If KontrolaDatSearchComboBox() Then
            Dim columnID As DevExpress.XtraGrid.Columns.GridColumn = cmbSearch.Properties.View.Columns.Item("ID")
            cmbSearch.Properties.ValueMember = columnID.FieldName
            ' VisibleIndex -1 hides the ID column in the popup grid while it still serves as the
            ' value member.
            columnID.VisibleIndex = -1
            columnID.OptionsColumn.ShowInCustomizationForm = False
            columnID.OptionsColumn.ShowInExpressionEditor = False
            columnID = Nothing

            ' The check above guarantees at least two columns, so index 1 exists.
            If cmbSearch.Properties.View.Columns.Item(1) IsNot Nothing Then
                cmbSearch.Properties.DisplayMember = cmbSearch.Properties.View.Columns.Item(1).FieldName
            End If

            cmbSearch.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
            ' Best-fit column widths are measured on at most 100 rows.
            cmbSearch.Properties.View.BestFitMaxRowCount = 100
            cmbSearch.Properties.View.BestFitColumns()

            cmbSearch.Properties.ShowClearButton = False
            cmbSearch.Properties.ShowFooter = False
            ' The element type is taken from the first generic argument of the enumerator's type.
            ' For a List(Of T), the enumerator type List(Of T).Enumerator carries T. The caption
            ' lookup needs this type.
            Dim typ As Type = (data.GetEnumerator.GetType.GetGenericArguments)(0)

            For Each column As DevExpress.XtraGrid.Columns.GridColumn In cmbSearch.Properties.View.Columns

                Try
                    column.Caption = LinqFieldRealNameForType(typ, column.FieldName)
                    ' A caption that comes back as "0" is replaced with the fixed text "Položka".
                    If column.Caption = "0" Then column.Caption = "Položka"
                Catch ex As Exception
                    column.Caption = ZeSlovniku(column.FieldName)
                End Try

            Next column
            ' The handler is added again every time this method runs with valid data.
            AddHandler cmbSearch.Popup, AddressOf SearchLookUpEdit_Popup

            Try
                If data.Count > 0 Then
                    'Defaultní item combo = první
                    cmbSearch.EditValue = data.Item(0).GetType.GetProperty("ID").GetValue(data.Item(0), Nothing)
                End If
            Catch ex As Exception
                If IsIDE() Then
                    ChyboveHlaseni(ex.Message)
                End If
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Returns True only when the grid has an ID column and at least two columns. Each failing case
    ''' calls ChyboveHlaseni only when IsIDE is true.
    ''' </summary>
    Private Function KontrolaDatSearchComboBox() As Boolean
        If cmbSearch.Properties.View.Columns.Item("ID") Is Nothing Then
            If IsIDE() Then
                ChyboveHlaseni("SetDataDictionary() nemám sloupec ID!")
            End If
            Return False
        ElseIf cmbSearch.Properties.View.Columns.Count < 2 Then
            If IsIDE() Then
                ChyboveHlaseni("SetDataDictionary() počet sloupců musí být alespoň 2!")
            End If
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Returns the chosen key and text from whichever combo is active. A key of 0 or no selection
    ''' gives (0, ""), so callers can treat key 0 as "nothing chosen".
    ''' </summary>
    Public ReadOnly Property ComboboxData() As KeyValuePair(Of Integer, String)
        Get
            Try
                ' When the plain combo has no item but the search combo has a value, the search
                ' combo is the active one.
                If Me.cmbCombo.SelectedItem Is Nothing AndAlso cmbSearch.EditValue IsNot Nothing Then
                    Return ComboboxDataSearch
                End If
            Catch ex As Exception
                If IsIDE() Then
                    ChyboveHlaseni(ex.Message)
                End If

            End Try
            If Me.cmbCombo.SelectedItem Is Nothing Then
                Return New KeyValuePair(Of Integer, String)(0, "")
            ElseIf CType(Me.cmbCombo.SelectedItem, KeyValuePair(Of Integer, String)).Key = 0 Then
                Return New KeyValuePair(Of Integer, String)(0, "")
            Else
                Return CType(Me.cmbCombo.SelectedItem, KeyValuePair(Of Integer, String))
            End If
        End Get
    End Property

    ''' <summary>
    ''' Reads the search combo's key and asks the editor for the matching display text. Returning
    ''' Nothing for a structure gives the default pair: key 0 with a Nothing string, which differs
    ''' from the (0, "") that ComboboxData returns.
    ''' </summary>
    Private ReadOnly Property ComboboxDataSearch() As KeyValuePair(Of Integer, String)
        Get
            If Me.cmbSearch.EditValue Is Nothing AndAlso Me.cmbCombo.SelectedItem IsNot Nothing Then
                If IsIDE() Then
                    ChyboveHlaseni("Nechtěl jsi volat ComboboxData() místo ComboboxDataSearch()?")
                End If
            End If

            If Me.cmbSearch.EditValue Is Nothing Then
                Return Nothing
            Else
                Dim editValue As Object = CObj(Me.cmbSearch.EditValue)
                Dim editValueID As Object
                ' Only Integer keys are accepted. Any other key type returns the default pair.
                If TypeOf editValue Is Integer Then
                    editValueID = CInt(editValue)
                Else
                    If IsIDE() Then
                        ChyboveHlaseni("Klíč není typu Integer!")
                    End If

                    Return Nothing
                End If

                Dim displayText As String = Me.cmbSearch.Properties.GetDisplayTextByKeyValue(editValueID)
                Return New KeyValuePair(Of Integer, String)(editValueID, displayText)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Setting the mode shows at most one date panel and hides all the others. Every panel except
    ''' panDatum is moved to sit directly below the tree. The value is stored even when it matches
    ''' no branch, and the date properties read it back through the getter.
    ''' </summary>
    Private Property DalsiInformace() As PozadujeKalendar
        Get
            Return Me.typKalendare
        End Get
        Set(ByVal value As PozadujeKalendar)
            If value = PozadujeKalendar.Zadny Then
                panJedenMesic.Visible = False
                panViceMesicu.Visible = False
                panObdobi.Visible = False
                panJedenRok.Visible = False
                panViceLet.Visible = False
                panDatum.Visible = False
            ElseIf value = PozadujeKalendar.JedenDen Then
                panJedenMesic.Visible = False
                panViceMesicu.Visible = False
                panObdobi.Visible = False
                panJedenRok.Visible = False
                panViceLet.Visible = False
                panDatum.Visible = True
            ElseIf value = PozadujeKalendar.JedenMesic Then
                panJedenMesic.Visible = True
                panJedenMesic.Top = tvwMain.Top + tvwMain.Height
                panViceMesicu.Visible = False
                panObdobi.Visible = False
                panJedenRok.Visible = False
                panViceLet.Visible = False
                panDatum.Visible = False
            ElseIf value = PozadujeKalendar.ViceMesicu Then
                panViceMesicu.Visible = True
                panViceMesicu.Top = tvwMain.Top + tvwMain.Height
                panJedenMesic.Visible = False
                panObdobi.Visible = False
                panJedenRok.Visible = False
                panViceLet.Visible = False
                panDatum.Visible = False
            ElseIf value = PozadujeKalendar.LibovolneObdobi Then
                panJedenMesic.Visible = False
                panViceMesicu.Visible = False
                panJedenRok.Visible = False
                panObdobi.Visible = True
                panObdobi.Top = tvwMain.Top + tvwMain.Height
                panViceLet.Visible = False
                panDatum.Visible = False
            ElseIf value = PozadujeKalendar.JedenRok Then
                panJedenMesic.Visible = False
                panViceMesicu.Visible = False
                panObdobi.Visible = False
                panJedenRok.Visible = True
                panJedenRok.Top = tvwMain.Top + tvwMain.Height
                panViceLet.Visible = False
                panDatum.Visible = False
            ElseIf value = PozadujeKalendar.ViceLet Then
                panJedenMesic.Visible = False
                panViceMesicu.Visible = False
                panObdobi.Visible = False
                panJedenRok.Visible = False
                panViceLet.Visible = True
                panViceLet.Top = tvwMain.Top + tvwMain.Height
                panDatum.Visible = False
            End If
            typKalendare = value

        End Set
    End Property

    ''' <summary>
    ''' A report name that is already registered is ignored, so the first registration's category,
    ''' calendar, combo data and dates are kept.
    ''' </summary>
    Public Sub AddReport(ByVal Report As String, ByVal Kategorie As TypKategorie, Optional ByVal Kalendar As PozadujeKalendar = PozadujeKalendar.Zadny, Optional ByVal Combobox As ICollection = Nothing, Optional ByVal Datum1 As Date? = Nothing, Optional ByVal Datum2 As Date? = Nothing, Optional ByVal cloud As Boolean = False)
        If Not Me.PolozkyTisku.ContainsKey(Report) Then
            Me.PolozkyTisku.Add(Report, New PolozkaTisku(Report, Kategorie, Kalendar, Combobox, Datum1, Datum2, cloud))
        End If
    End Sub

    ''' <summary>
    ''' Holds one registered report. The favourite and selected flags are copied from the settings
    ''' singleton when the item is created, and the favourites menu and AfterSelect keep them up to
    ''' date afterwards.
    ''' </summary>
    Private Class PolozkaTisku

        Public Sub New(ByVal Nazev As String, ByVal Kategorie As TypKategorie, ByVal Kalendar As PozadujeKalendar, ByVal Combobox As ICollection, Optional ByVal Datum1 As Date? = Nothing, Optional ByVal Datum2 As Date? = Nothing, Optional ByVal cloud As Boolean = False)
            myuserSettings = clsKonfiguraceUser.GetSingleton()
            Me.NazevReportu = Nazev
            Me.JakaKategorie = Kategorie
            Me.JakyKalendar = Kalendar
            Me.Combobox = Combobox
            Me.Datum1 = Datum1
            Me.Datum2 = Datum2

            ' An item is preselected when its name matches the report saved as chosen in the
            ' settings.
            jeVybrana = (myuserSettings.zvolenasestava = Nazev)
            ' A missing favourites collection is replaced with an empty one on the shared settings
            ' object. Contains below and mnuOblibene_Click both depend on it not being Nothing.
            If myuserSettings.oblibenesestavy Is Nothing Then myuserSettings.oblibenesestavy = New Specialized.StringCollection
            jeOblibena = myuserSettings.oblibenesestavy.Contains(Nazev)
            Me.cloud = cloud
        End Sub

        Public NazevReportu As String
        Public JakaKategorie As TypKategorie
        Public JakyKalendar As PozadujeKalendar
        Public Combobox As Collections.ICollection
        Public jeVybrana As Boolean
        Public jeOblibena As Boolean
        Public Datum1 As Date?
        Public Datum2 As Date?

        ''' <summary>
        ''' This nested class has its own settings field, separate from the dialog's field of the
        ''' same name.
        ''' </summary>
        Private myuserSettings As clsKonfiguraceUser = Nothing
        Public cloud As Boolean = False
    End Class

    ''' <summary>
    ''' Rebuilds the whole tree from PolozkyTisku on every call. The four roots are created first,
    ''' each report is placed under exactly one root, and roots left empty are removed at the end.
    ''' </summary>
    Private Sub RenderTree()
        tvwMain.Nodes.Clear()
        Dim nodeOblibene As TreeNode = tvwMain.Nodes.Add("Oblíbené sestavy", "Oblíbené sestavy", 0, 0)
        Dim nodeZakladni As TreeNode = tvwMain.Nodes.Add("Základní sestavy", "Základní sestavy", 0, 0)
        Dim nodePokrocile As TreeNode = tvwMain.Nodes.Add("Pokročilé sestavy", "Pokročilé sestavy", 0, 0)
        Dim nodeExporty As TreeNode = tvwMain.Nodes.Add("Exporty", "Exporty", 0, 0)

        ' Reassigned for each report added. An item whose category matches no branch below adds no
        ' node and keeps the previous value.
        Dim newNode As New TreeNode
        Dim navic As Integer
        ' The cloud state is read once, before the loop, and used for every item.
        Dim jeCloud As Boolean = Cloud.IsCloud
        For Each polozka As PolozkaTisku In Me.PolozkyTisku.Values
            ' The image index is 2 only for a cloud report when Cloud.IsCloud is false. Every
            ' other report uses index 1, and the roots use index 0.
            If polozka.cloud Then
                If jeCloud Then
                    navic = 1
                Else
                    navic = 2
                End If
            Else
                navic = 1
            End If

            ' Favourites come first, so a favourite report appears only under the favourites root
            ' and not also under its category.
            If polozka.jeOblibena Then
                newNode = tvwMain.Nodes("Oblíbené sestavy").Nodes.Add(polozka.NazevReportu, polozka.NazevReportu, navic, navic)
            ElseIf polozka.JakaKategorie = TypKategorie.Zakladni Then
                newNode = tvwMain.Nodes("Základní sestavy").Nodes.Add(polozka.NazevReportu, polozka.NazevReportu, navic, navic)
            ElseIf polozka.JakaKategorie = TypKategorie.Pokrocile Then
                newNode = tvwMain.Nodes("Pokročilé sestavy").Nodes.Add(polozka.NazevReportu, polozka.NazevReportu, navic, navic)
            ElseIf polozka.JakaKategorie = TypKategorie.Exporty Then
                newNode = tvwMain.Nodes("Exporty").Nodes.Add(polozka.NazevReportu, polozka.NazevReportu, navic, navic)
            End If

            If polozka.jeVybrana Then
                ' Setting SelectedNode raises AfterSelect, which updates the panels and the combo
                ' for the preselected report.
                tvwMain.SelectedNode = newNode
            End If
        Next

        ' Roots are removed only after all reports are placed, because the adds above look the
        ' roots up by key.
        If nodeOblibene.Nodes.Count = 0 Then tvwMain.Nodes.Remove(nodeOblibene)
        If nodeZakladni.Nodes.Count = 0 Then tvwMain.Nodes.Remove(nodeZakladni)
        If nodePokrocile.Nodes.Count = 0 Then tvwMain.Nodes.Remove(nodePokrocile)
        If nodeExporty.Nodes.Count = 0 Then tvwMain.Nodes.Remove(nodeExporty)

        tvwMain.ExpandAll()
        If tvwMain.SelectedNode IsNot Nothing Then tvwMain.SelectedNode.EnsureVisible()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' DialogResult stays OK, but an unavailable cloud report clears SelectedReport and shows
        ' the cloud dialog before closing.
        If IsCloudReport AndAlso Not Cloud.IsCloud Then
            SelectedReport = ""
            Cloud.ZobrazDialogNemasCloud("")
        End If

        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmWhatToPrint_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        myuserSettings = clsKonfiguraceUser.GetSingleton()
    End Sub

    Private Sub tvwMain_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvwMain.AfterSelect
        ' Root nodes cannot be confirmed. Their names are checked literally, so these strings must
        ' match the keys used in RenderTree.
        If e.Node.Name = "Oblíbené sestavy" Or _
           e.Node.Name = "Základní sestavy" Or _
           e.Node.Name = "Pokročilé sestavy" Or _
           e.Node.Name = "Exporty" Then

            OK_Button.Enabled = False
            Return
        End If
        ' Only the clicked report stays marked as selected, so the next RenderTree, for example
        ' after a favourites change, selects the same node again.
        For Each report As PolozkaTisku In Me.PolozkyTisku.Values
            report.jeVybrana = (report.NazevReportu = e.Node.Name)
        Next
        SelectedReport = e.Node.Name
        IsCloudReport = Me.PolozkyTisku(e.Node.Text).cloud
        ' The calendar mode must be set before the Select Case below, which fills the controls of
        ' that mode's panel.
        DalsiInformace = Me.PolozkyTisku(e.Node.Text).JakyKalendar
        ComboBox = Me.PolozkyTisku(e.Node.Text).Combobox
        Try

            ' A report's own default dates, if it has any, replace the values that Shown restored
            ' from the settings. Without Datum1 the restored values remain.
            If Me.PolozkyTisku(e.Node.Text).Datum1.HasValue Then

                Select Case DalsiInformace
                    Case PozadujeKalendar.Zadny
                    Case PozadujeKalendar.JedenDen
                        deDatum.EditValue = Me.PolozkyTisku(e.Node.Text).Datum1.Value
                    Case PozadujeKalendar.JedenMesic
                        ' Months are stored as zero-based indexes, so a March date selects index
                        ' 2.
                        cmbMesic.SelectedIndex = (Me.PolozkyTisku(e.Node.Text).Datum1.Value.Month - 1)
                        upDownRok.Value = Me.PolozkyTisku(e.Node.Text).Datum1.Value.Year
                    Case PozadujeKalendar.ViceMesicu
                        cmbMesicOd.SelectedIndex = (Me.PolozkyTisku(e.Node.Text).Datum1.Value.Month - 1)
                        upDownRokOd.Value = Me.PolozkyTisku(e.Node.Text).Datum1.Value.Year
                        ' The end month and year change only when Datum2 is given. Otherwise the
                        ' previous end values remain.
                        If Me.PolozkyTisku(e.Node.Text).Datum2.HasValue Then
                            cmbMesicDo.SelectedIndex = (Me.PolozkyTisku(e.Node.Text).Datum2.Value.Month - 1)
                            upDownRokDo.Value = Me.PolozkyTisku(e.Node.Text).Datum2.Value.Year
                        End If
                    Case PozadujeKalendar.LibovolneObdobi
                        txtDatumOd.Text = Me.PolozkyTisku(e.Node.Text).Datum1.Value.ToShortDateString
                        If Me.PolozkyTisku(e.Node.Text).Datum2.HasValue Then
                            txtDatumDo.Text = Me.PolozkyTisku(e.Node.Text).Datum2.Value.ToShortDateString
                        End If
                    Case PozadujeKalendar.JedenRok
                        upDownRok1.Value = Me.PolozkyTisku(e.Node.Text).Datum1.Value.Year
                    Case PozadujeKalendar.ViceLet
                        upDownRok21.Value = Me.PolozkyTisku(e.Node.Text).Datum1.Value.Year
                        If Me.PolozkyTisku(e.Node.Text).Datum2.HasValue Then
                            upDownrok22.Value = Me.PolozkyTisku(e.Node.Text).Datum2.Value.Year
                        End If
                    Case Else
                End Select

            End If
        Catch ex As Exception

            'Mohou nastat forumulářové chyby, bude-li ReportDialog volán z kódu, který se týká jednou datem jindy obdobím...
        End Try
        ' Any exception in the block above is swallowed, for example a year outside an up-down
        ' control's range. The report still counts as selected and OK is enabled.
        OK_Button.Enabled = True
    End Sub

    Private Sub tvwMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tvwMain.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then

            Dim myNode As TreeNode = tvwMain.GetNodeAt(e.X, e.Y)
            ' Right-clicking also selects the node under the cursor, which raises AfterSelect
            ' before the menu opens.
            tvwMain.SelectedNode = myNode
            ' Empty space and root nodes get no menu. This also keeps JeOblibeny from reading the
            ' Parent of a root.
            If myNode Is Nothing OrElse myNode.Parent Is Nothing Then Return

            Dim conMenu As New ContextMenu()
            Dim myNodeMenuItem As New MenuItem
            myNodeMenuItem.Text = IIf(JeOblibeny(myNode), "Odebrat z oblíbených", "Přidat mezi oblíbené")
            ' The node travels in Tag, and mnuOblibene_Click reads its Text through late binding
            ' to find the report.
            myNodeMenuItem.Tag = myNode
            conMenu.MenuItems.Add(myNodeMenuItem)

            AddHandler myNodeMenuItem.Click, AddressOf mnuOblibene_Click

            conMenu.Show(sender, New System.Drawing.Point(e.X, e.Y))

        End If
    End Sub

    ''' <summary>
    ''' Toggles the report's favourite flag and the settings collection together, then redraws so
    ''' the node moves between its category and the favourites root. The change is saved only when
    ''' FormClosing calls Save.
    ''' </summary>
    Sub mnuOblibene_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim polozkaTisku As PolozkaTisku = Me.PolozkyTisku(sender.tag.text)
        polozkaTisku.jeVybrana = True
        If polozkaTisku.jeOblibena Then
            polozkaTisku.jeOblibena = False
            If myuserSettings.oblibenesestavy.Contains(polozkaTisku.NazevReportu) Then
                myuserSettings.oblibenesestavy.Remove(polozkaTisku.NazevReportu)
            End If
        Else
            polozkaTisku.jeOblibena = True
            ' The Contains checks keep the favourites collection free of duplicate names.
            If Not myuserSettings.oblibenesestavy.Contains(polozkaTisku.NazevReportu) Then
                myuserSettings.oblibenesestavy.Add(polozkaTisku.NazevReportu)
            End If
        End If

        Me.RenderTree()

    End Sub

    Private Sub tvwMain_NodeMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tvwMain.NodeMouseDoubleClick


        ' Only a left double-click on a report node confirms the dialog. It uses the same cloud
        ' check as the OK button.
        If e.Button = Windows.Forms.MouseButtons.Left Then

            If e.Node.Name = "Oblíbené sestavy" Or _
               e.Node.Name = "Základní sestavy" Or _
               e.Node.Name = "Pokročilé sestavy" Or _
               e.Node.Name = "Exporty" Then Exit Sub
            If Me.IsCloudReport AndAlso Not Cloud.IsCloud Then
                Me.SelectedReport = ""
                Cloud.ZobrazDialogNemasCloud("")
            End If

            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' True when the node sits under the favourites root. The node must have a parent.
    ''' </summary>
    Private Function JeOblibeny(ByVal myNode As TreeNode) As Boolean
        If myNode.Parent.Name = "Oblíbené sestavy" Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub txtDatumOd_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDatumDo.Validating, txtDatumOd.Validating
        'Kontroly:
        'Jen správné datum 
        Dim textBox As TextBox = CType(sender, TextBox)
        ' Setting e.Cancel keeps focus in the box until its text is a date, so DatumOd and DatumDo
        ' can convert it with CDate.
        If Not IsDate(textBox.Text) Then
            e.Cancel = True
        Else
            ' Valid text is rewritten in the culture's short date format.
            textBox.Text = FormatDateTime(CDate(textBox.Text), DateFormat.ShortDate)
        End If
    End Sub

    Private Sub ReportDialog_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' All restores share one Try, so the first failing assignment skips the rest. For example,
        ' a stored year outside an up-down control's range leaves the later combos unset.
        Try
            upDownRok21.Value = myuserSettings.viceLetRok1
            upDownrok22.Value = myuserSettings.viceLetRok2
            txtDatumOd.Text = myuserSettings.DatumOd.ToShortDateString
            txtDatumDo.Text = myuserSettings.DatumDo.ToShortDateString
            upDownRok1.Value = myuserSettings.Rok1
            upDownRok.Value = myuserSettings.Rok
            upDownRokOd.Value = myuserSettings.RokOd
            upDownRokDo.Value = myuserSettings.RokDo
            ' Months are stored one-based in the settings, so a stored 3 selects index 2.
            cmbMesic.SelectedIndex = (myuserSettings.cmbMesic - 1)
            cmbMesicOd.SelectedIndex = (myuserSettings.cmbMesicOd - 1)
            cmbMesicDo.SelectedIndex = (myuserSettings.cmbMesicDo - 1)
        Catch ex As Exception
        End Try
        ' The tree is built only after the restore. A preselected report's own dates can then
        ' override the restored values through AfterSelect.
        Me.RenderTree()
    End Sub

    ''' <summary>
    ''' This runs on Cancel as well as OK. A date box whose text CDate cannot convert keeps the
    ''' stored date, and everything else is still saved.
    ''' </summary>
    Private Sub frmWhatToPrint_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' A combo with no selection (index -1) is saved as 0.
            myuserSettings.cmbMesic = (cmbMesic.SelectedIndex + 1)
            myuserSettings.cmbMesicOd = (cmbMesicOd.SelectedIndex + 1)
            myuserSettings.cmbMesicDo = (cmbMesicDo.SelectedIndex + 1)
            ' The node's Name is saved, and PolozkaTisku compares it with each report name to
            ' preselect that report next time.
            If tvwMain.SelectedNode IsNot Nothing Then myuserSettings.zvolenasestava = tvwMain.SelectedNode.Name
            myuserSettings.viceLetRok1 = upDownRok21.Value
            myuserSettings.viceLetRok2 = upDownrok22.Value
            If IsDate(txtDatumOd.Text) Then myuserSettings.DatumOd = CDate(txtDatumOd.Text)
            If IsDate(txtDatumDo.Text) Then myuserSettings.DatumDo = CDate(txtDatumDo.Text)
            myuserSettings.Rok1 = upDownRok1.Value
            myuserSettings.Rok = upDownRok.Value
            myuserSettings.RokOd = upDownRokOd.Value
            myuserSettings.RokDo = upDownRokDo.Value


            myuserSettings.Save()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the text of lblNaStvrzenkachDatum.
    ''' </summary>
    Public Sub NastavLabelJedenDen(ByVal text As String)
        Me.lblNaStvrzenkachDatum.Text = text
    End Sub

    ''' <summary>
    ''' Backing field for DalsiInformace. It is written only by that property's setter.
    ''' </summary>
    Private typKalendare As PozadujeKalendar


End Class
