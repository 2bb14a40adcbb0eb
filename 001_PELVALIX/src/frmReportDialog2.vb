' Presents a report chooser built on a DevExpress virtual tree. Callers register reports with
' AddReport; on Load, RenderTree groups them into a most-used group (from a stored procedure), a
' favourites group (from the user configuration singleton) and one group per category. Focusing a
' report row shows the date and filter panels that report needs. After the dialog closes, callers
' read the chosen name, dates and filter values through read-only properties, which pick the panel
' that matches selectedPolozka. FormClosing writes dates, the chosen report and favourites back to
' the configuration, and logs OK choices.
Option Explicit On
Option Strict On

Public Class frmReportDialog2
#Region "DataStructs"

    ''' <summary>
    ''' Stored in the TYP cell of every row. Only Report rows enable OK, open the context menu and
    ''' close the dialog on double-click.
    ''' </summary>
    Private Enum ReportNodeEnum
        Kategorie
        Report
    End Enum

    ''' <summary>
    ''' Display definition of one group. nazev is both the header text and the key of its icon in
    ''' ImageCollection, so two categories that share an icon resource still get separate keyed
    ''' entries.
    ''' </summary>
    Private Class KategorieTisku
        Public typ As KategorieTiskuEnum
        Public nazev As String
        Public ikonka As Image
        Public poradi As Integer
        Public Sub New(ByVal typ As KategorieTiskuEnum, ByVal nazev As String, ByVal ikonka As Image)
            Me.typ = typ
            Me.nazev = nazev
            Me.ikonka = ikonka
            Me.poradi = 0 'projdou se podle tovarni pozice, pak podle uzivatelske
        End Sub
    End Class

    ''' <summary>
    ''' One registered report. filtr is derived in AddReport from the runtime type of filtrData, and
    ''' poradiTovarni is the registration index. cloud = True marks a cloud-only report: it gets an
    ''' icon and tooltip in the CLOUD column and is refused by SelectedReport outside the cloud.
    ''' </summary>
    Private Class PolozkaTisku
        Public nazev As String
        Public kategorie As KategorieTiskuEnum
        Public kalendar As PozadujeKalendar
        Public filtr As PozadujeFiltr
        Public jeVybrana As Boolean
        Public jeOblibena As Boolean
        Public poradiTovarni As Integer
        Public poradiUzivatel As Integer
        Public filtrData As Object
        Public filtrDataImageList As ImageList
        Public cloud As Boolean?
        Public Sub New(ByVal nazev As String, ByVal kategorie As KategorieTiskuEnum, ByVal kalendar As PozadujeKalendar, ByVal filtr As PozadujeFiltr, ByVal poradiTovarni As Integer, ByVal filtrData As Object, ByVal filtrDataImageList As ImageList, ByVal cloud As Boolean?)

            Me.nazev = nazev
            Me.kategorie = kategorie
            Me.kalendar = kalendar
            Me.filtr = filtr
            Me.poradiTovarni = poradiTovarni
            Me.filtrData = filtrData
            Me.filtrDataImageList = filtrDataImageList
            Me.cloud = cloud
        End Sub
    End Class

    ''' <summary>
    ''' Row data for the virtual tree. A child attaches itself to its parent's list in the
    ''' constructor, so passing a parent is the only way to build the hierarchy. The root, with
    ''' Nothing cells, is the DataSource, and its children become the top-level rows. Cells are read
    ''' by column AbsoluteIndex, so the {text, type, item, cloud} order used in InitTreeData must
    ''' match the order of the NAZEV, TYP, POLOZKA and CLOUD columns.
    ''' </summary>
    Private Class ReportTreeData
        Implements DevExpress.XtraTreeList.TreeList.IVirtualTreeListData

        Protected parentCore As ReportTreeData
        Protected childrenCore As ArrayList = New ArrayList()
        Protected cellsCore As Object()
        Public Sub New(ByVal parent As ReportTreeData, ByVal cells As Object())
            Me.parentCore = parent
            Me.cellsCore = cells
            If Me.parentCore IsNot Nothing Then Me.parentCore.childrenCore.Add(Me)
        End Sub
        Sub VirtualTreeGetChildNodes(ByVal info As DevExpress.XtraTreeList.VirtualTreeGetChildNodesInfo) _
        Implements DevExpress.XtraTreeList.TreeList.IVirtualTreeListData.VirtualTreeGetChildNodes
            info.Children = childrenCore
        End Sub

        'Get the Cell value 
        Sub VirtualTreeGetCellValue(ByVal info As DevExpress.XtraTreeList.VirtualTreeGetCellValueInfo) _
        Implements DevExpress.XtraTreeList.TreeList.IVirtualTreeListData.VirtualTreeGetCellValue
            info.CellData = cellsCore(info.Column.AbsoluteIndex)
        End Sub

        Sub VirtualTreeSetCellValue(ByVal info As DevExpress.XtraTreeList.VirtualTreeSetCellValueInfo) _
        Implements DevExpress.XtraTreeList.TreeList.IVirtualTreeListData.VirtualTreeSetCellValue
            ' Edits are written straight into the same cells array that GetCellValue reads from.
            cellsCore(info.Column.AbsoluteIndex) = info.NewCellData
        End Sub
    End Class

    ''' <summary>
    ''' Visits nodes through NodesIterator and records the Id of each one that is collapsed at that
    ''' moment; RenderTree then expands every recorded Id.
    ''' </summary>
    Private Class TreeListExpandedOperation
        Inherits DevExpress.XtraTreeList.Nodes.Operations.TreeListOperation
        'tohle je proto, ze se volá onšetky uzly
        ' oproti ostatním je tam přidán _nodes
        Private _nodes As List(Of Integer)
        Public ReadOnly Property GetNodes As Integer()
            Get
                Return _nodes.ToArray
            End Get
        End Property

        Public Sub New()
            _nodes = New List(Of Integer)
        End Sub

        Public Overrides Sub Execute(ByVal node As DevExpress.XtraTreeList.Nodes.TreeListNode)
            If node.Expanded = False Then
                _nodes.Add(node.Id)
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Matches report rows by the name held in the POLOZKA object, not by the displayed text, so a
    ''' most-used row such as "Report (12)" also matches. Execute overwrites _node on each hit, so
    ''' the last matching node visited wins; GetNode stays Nothing if nothing matched.
    ''' </summary>
    Private Class TreeListFindNodeOperation
        Inherits DevExpress.XtraTreeList.Nodes.Operations.TreeListOperation
        Private nazev As String
        Private _node As DevExpress.XtraTreeList.Nodes.TreeListNode
        Public ReadOnly Property GetNode As DevExpress.XtraTreeList.Nodes.TreeListNode
            Get
                Return _node
            End Get
        End Property

        Public Sub New(ByVal nazev As String)
            Me.nazev = nazev
        End Sub

        Public Overrides Sub Execute(ByVal node As DevExpress.XtraTreeList.Nodes.TreeListNode)
            ' Category rows hold Nothing in POLOZKA, so they are skipped here.
            Dim polozka As PolozkaTisku = CType(node.GetValue("POLOZKA"), PolozkaTisku)
            If polozka IsNot Nothing Then
                If polozka.nazev = nazev Then _node = node
            End If
        End Sub
    End Class

    Private Class TreeListFindKategorieNodeOperation
        Inherits DevExpress.XtraTreeList.Nodes.Operations.TreeListOperation
        Private kategorie As KategorieTisku
        Private _node As DevExpress.XtraTreeList.Nodes.TreeListNode
        Public ReadOnly Property GetNode As DevExpress.XtraTreeList.Nodes.TreeListNode
            Get
                Return _node
            End Get
        End Property

        Public Sub New(ByVal kategorie As KategorieTisku)
            Me.kategorie = kategorie
        End Sub

        Public Overrides Sub Execute(ByVal node As DevExpress.XtraTreeList.Nodes.TreeListNode)
            ' Both sides of And are always evaluated. The TYP test stops a report whose name
            ' equals a category title from being taken for that category's header.
            If CStr(node.GetValue("NAZEV")) = kategorie.nazev And CType(node.GetValue("TYP"), ReportNodeEnum) = ReportNodeEnum.Kategorie Then
                _node = node
            End If
        End Sub
    End Class

#End Region

    ''' <summary>
    ''' Shared by all instances and built lazily on the first read, so it lives for the whole
    ''' process.
    ''' </summary>
    Private Shared kategorie As Dictionary(Of KategorieTiskuEnum, KategorieTisku)
    Private ReadOnly Property GetKategorie As Dictionary(Of KategorieTiskuEnum, KategorieTisku)
        Get
            If kategorie Is Nothing Then
                ' If any Add throws, the partly filled dictionary stays cached, because the
                ' Nothing check no longer passes. The error is shown only when IsIDE is true.
                Try
                    kategorie = New Dictionary(Of KategorieTiskuEnum, KategorieTisku)
                    kategorie.Add(KategorieTiskuEnum.Oblibene, New KategorieTisku(KategorieTiskuEnum.Oblibene, "Oblíbené sestavy", My.Resources.star16x16))
                    kategorie.Add(KategorieTiskuEnum.Nejpouzivanejsi, New KategorieTisku(KategorieTiskuEnum.Nejpouzivanejsi, "Nejpoužívanější sestavy", My.Resources.time16x16))

                    kategorie.Add(KategorieTiskuEnum.Zakladni, New KategorieTisku(KategorieTiskuEnum.Zakladni, "Základní sestavy", My.Resources.tisk16x16))
                    kategorie.Add(KategorieTiskuEnum.Pokrocile, New KategorieTisku(KategorieTiskuEnum.Pokrocile, "Pokročilé sestavy", My.Resources.tisk16x16))
                    kategorie.Add(KategorieTiskuEnum.Klienti, New KategorieTisku(KategorieTiskuEnum.Klienti, "Klienti", My.Resources.klienti16x16))
                    kategorie.Add(KategorieTiskuEnum.Zajemci, New KategorieTisku(KategorieTiskuEnum.Zajemci, "Zájemci o službu", My.Resources.civilista16x16))
                    kategorie.Add(KategorieTiskuEnum.Pracovnici, New KategorieTisku(KategorieTiskuEnum.Pracovnici, "Pracovníci", My.Resources.pracovnik16x16))
                    kategorie.Add(KategorieTiskuEnum.Civilisti, New KategorieTisku(KategorieTiskuEnum.Civilisti, "Cizí strávníci", My.Resources.civilista16x16))
                    kategorie.Add(KategorieTiskuEnum.Statistika, New KategorieTisku(KategorieTiskuEnum.Statistika, "Statistické sestavy", My.Resources.chart16x16))
                    kategorie.Add(KategorieTiskuEnum.Exporty, New KategorieTisku(KategorieTiskuEnum.Exporty, "Export", My.Resources.autoupdate16x16))
                    kategorie.Add(KategorieTiskuEnum.QR, New KategorieTisku(KategorieTiskuEnum.QR, "QR kódy", My.Resources.qr16x16))
                    kategorie.Add(KategorieTiskuEnum.BarCode, New KategorieTisku(KategorieTiskuEnum.BarCode, "Čárové kódy", My.Resources.barcode16x16))
                Catch ex As Exception
                    If IsIDE() Then ChyboveHlaseni(ex.Message)
                End Try
            End If
            Return kategorie
        End Get
    End Property

    Private myContext As DDataContext
    Private myKonfigurace As clsKonfiguraceUser
    Private zakladniIkonkaTisku As Image = My.Resources.bullet16x16
    ''' <summary>
    ''' Keyed by report name; AddReport keeps the names unique.
    ''' </summary>
    Private polozkyTisku As Dictionary(Of String, PolozkaTisku)
    ''' <summary>
    ''' Index 0 is the report bullet; each category icon follows it, keyed by category name.
    ''' GetStateImage relies on this layout.
    ''' </summary>
    Private ImageCollection As DevExpress.Utils.ImageCollection
    ''' <summary>
    ''' Read once in the constructor; drawing, tooltips and SelectedReport all use this cached
    ''' value.
    ''' </summary>
    Private JsemVCloudu As Boolean
    ''' <summary>
    ''' Gates the no-cloud dialog in SelectedReport. It stays False until FormClosing has stored a
    ''' selected report.
    ''' </summary>
    Private zobrazHlasku As Boolean = False

    Private selectedTyp As ReportNodeEnum
    Private selectedPolozka As PolozkaTisku
    ''' <summary>
    ''' Maps a report name to its usage count, as filled by SpocitejTop3; it is empty until the
    ''' first successful call.
    ''' </summary>
    Private topReporty As New Dictionary(Of String, Integer)

    ''' <summary>
    ''' Each panel is created on first need and reused afterwards. The properties read a panel only
    ''' when selectedPolozka's kalendar or filtr says it was shown, and FocusedNodeChanged creates
    ''' it at that point.
    ''' </summary>
    Private panelDatum As panReportDatum
    Private panelMesic As panReportMesic
    Private panelObdobi As panReportObdobi
    Private panelRok As panReportRok
    Private panelViceLet As panReportViceLet
    Private panelViceMesicu As panReportViceMesicu
    Private panelCombo As panReportComboSearch
    Private panelText As panReportText
    Private panelComboImage As panReportComboImage

    Public Sub New()
        InitializeComponent()
        myContext = GetAnotherContext()
        myKonfigurace = clsKonfiguraceUser.GetSingleton
        ' InitTreeData and the favourites handlers call Contains, Add and Remove on this
        ' collection, so it must exist before any of them runs.
        If myKonfigurace.oblibenesestavy Is Nothing Then
            myKonfigurace.oblibenesestavy = New System.Collections.Specialized.StringCollection
        End If
        polozkyTisku = New Dictionary(Of String, PolozkaTisku)
        ImageCollection = New DevExpress.Utils.ImageCollection
        ' The bullet goes in first so that report rows can use image index 0.
        ImageCollection.AddImage(zakladniIkonkaTisku)
        For Each item As KeyValuePair(Of KategorieTiskuEnum, KategorieTisku) In GetKategorie
            ImageCollection.AddImage(item.Value.ikonka, item.Value.nazev)
        Next
        TreeList.StateImageList = ImageCollection

        JsemVCloudu = Cloud.IsCloud()
    End Sub

    ''' <summary>
    ''' Building the tree on Load means every AddReport call made between New and Show is included.
    ''' Reports added later appear only on the next RenderTree.
    ''' </summary>
    Private Sub frmReportDialog2_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.RenderTree()
    End Sub

    Private Sub frmReportDialog2_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Applies the configured row colours once the form is visible.
        Me.NastavTransflueci()
    End Sub

    Private Sub frmReportDialog2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' DatumOd is the default Date when no report or one without a calendar is selected, DatumDo
        ' only when no report is selected (without a calendar it is Posledniho(Now), which is stored);
        ' the default Date is not stored, so the next report's calendar keeps the last real dates.
        If Me.DatumOd <> Nothing Then myKonfigurace.DatumOd = Me.DatumOd
        If Me.DatumDo <> Nothing Then myKonfigurace.DatumDo = Me.DatumDo
        If selectedPolozka IsNot Nothing Then 'pouze pokud byl skutečně report vybrán 
            ' The flag is cleared while SelectedReport is read, so saving the choice never opens
            ' the no-cloud dialog; a blocked cloud report is saved as "". Setting it True
            ' afterwards makes later reads by the caller show the dialog.
            zobrazHlasku = False 'priznak ze nemusim ukazovat hlasku ze nemam cloud
            myKonfigurace.zvolenasestava = Me.SelectedReport
            zobrazHlasku = True
        End If
        ' Also persists favourite changes made through the context menu, which until now exist
        ' only in memory.
        myKonfigurace.Save()
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            ' Logs nazev directly, so a cloud-blocked report confirmed with OK is still logged
            ' even though SelectedReport returns "".
            If selectedPolozka IsNot Nothing Then LogujReport(selectedPolozka.nazev, "VIEW")
        End If
    End Sub

    ''' <summary>
    ''' Returns "" when nothing is selected, or when cloud is True and the app is not in the cloud.
    ''' A cloud value of Nothing or False returns the name unchanged.
    ''' </summary>
    Public ReadOnly Property SelectedReport As String
        Get
            If selectedPolozka IsNot Nothing Then
                If selectedPolozka.cloud = True Then
                    If JsemVCloudu = False Then
                        If zobrazHlasku = True Then Cloud.ZobrazDialogNemasCloud("")
                        Return ""
                    End If
                End If
                Return selectedPolozka.nazev
            End If
            Return ""
        End Get
    End Property

    ''' <summary>
    ''' Picks the panel by the report's kalendar. No selection and PozadujeKalendar.Zadny both give
    ''' Nothing, which is the default Date.
    ''' </summary>
    Public ReadOnly Property DatumOd As Date
        Get
            If selectedPolozka IsNot Nothing Then
                Select Case selectedPolozka.kalendar
                    Case PozadujeKalendar.JedenDen
                        Return panelDatum.DatumOd
                    Case PozadujeKalendar.JedenMesic
                        Return panelMesic.DatumOd
                    Case PozadujeKalendar.JedenRok
                        Return panelRok.DatumOd
                    Case PozadujeKalendar.LibovolneObdobi
                        Return panelObdobi.DatumOd
                    Case PozadujeKalendar.ViceLet
                        Return panelViceLet.DatumOd
                    Case PozadujeKalendar.ViceMesicu
                        Return panelViceMesicu.DatumOd
                    Case Else
                        Return Nothing
                End Select
            End If
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property SQLDatumOd As String
        Get
            ' Wraps the date in an ODBC {d 'yyyy-MM-dd'} escape so callers can splice it into SQL
            ' text; the time of day is dropped.
            Return "{d '" & Format(DatumOd, "yyyy-MM-dd") & "'}"
        End Get
    End Property

    ''' <summary>
    ''' Same dispatch as DatumOd, except that a report without a calendar gets Posledniho(Now)
    ''' instead of the default Date.
    ''' </summary>
    Public ReadOnly Property DatumDo As Date
        Get
            If selectedPolozka IsNot Nothing Then
                Select Case selectedPolozka.kalendar
                    Case PozadujeKalendar.JedenDen
                        Return panelDatum.DatumDo
                    Case PozadujeKalendar.JedenMesic
                        Return panelMesic.DatumDo
                    Case PozadujeKalendar.JedenRok
                        Return panelRok.DatumDo
                    Case PozadujeKalendar.LibovolneObdobi
                        Return panelObdobi.DatumDo
                    Case PozadujeKalendar.ViceLet
                        Return panelViceLet.DatumDo
                    Case PozadujeKalendar.ViceMesicu
                        Return panelViceMesicu.DatumDo
                    Case Else
                        Return Posledniho(Now)
                End Select
            End If
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property SQLDatumDo As String
        Get
            Return "{d '" & Format(DatumDo, "yyyy-MM-dd") & "'}"
        End Get
    End Property

    Public ReadOnly Property DatumDoMesicSlovy() As String
        Get
            ' The month name follows the current culture's formatting.
            Return Format(DatumDo, "MMMM yyyy")
        End Get
    End Property

    Public ReadOnly Property DatumOdJakoRetezec() As String
        Get
            ' Uses "d.MM.yyyy", so the day has no leading zero but the month does; the 5th of
            ' March prints as "5.03." followed by the year.
            Return Format(DatumOd, "d.MM.yyyy")
        End Get
    End Property

    Public ReadOnly Property DatumDoJakoRetezec() As String
        Get
            Return Format(DatumDo, "d.MM.yyyy")
        End Get
    End Property

    Public ReadOnly Property DatumOdMesicSlovy() As String
        Get
            Return Format(DatumOd, "MMMM yyyy")
        End Get
    End Property

    ''' <summary>
    ''' For both combo filter kinds, a selected key of 0 is normalised to (0, "") whatever text the
    ''' panel holds. Any other filter, or no selection, returns the default pair with key 0 and a
    ''' Nothing value.
    ''' </summary>
    Public ReadOnly Property ComboBoxData As KeyValuePair(Of Integer, String)
        Get
            If selectedPolozka IsNot Nothing Then
                Select Case selectedPolozka.filtr
                    Case PozadujeFiltr.ComboBox
                        'pokud je hodnota none (pohlavi slouzi vsem) tak mu dam stejnou hodnotu a pripdny prazdny text
                        If panelCombo.SelectedData.Key = 0 Then
                            Return New KeyValuePair(Of Integer, String)(0, "")
                        Else
                            Return panelCombo.SelectedData
                        End If

                    Case PozadujeFiltr.ComboBoxImage
                        'pokud je hodnota none (pohlavi slouzi vsem) tak mu dam stejnou hodnotu a pripdny prazdny text
                        If panelComboImage.SelectedData.Key = 0 Then
                            Return New KeyValuePair(Of Integer, String)(0, "")
                        Else
                            Return panelComboImage.SelectedData
                        End If
                    Case Else
                        Return Nothing
                End Select
            End If
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Only ComboBoxString reports fill this; they share panelCombo with the integer-keyed ComboBox
    ''' filter.
    ''' </summary>
    Public ReadOnly Property ComboBoxStringData As KeyValuePair(Of String, String)
        Get
            If selectedPolozka IsNot Nothing Then
                Select Case selectedPolozka.filtr
                    Case PozadujeFiltr.ComboBoxString
                        Return panelCombo.SelectedDataString
                    Case Else
                        Return Nothing
                End Select
            End If
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Returns Nothing unless the selected report uses a TextBox filter.
    ''' </summary>
    Public ReadOnly Property TextBoxString As String
        Get
            If selectedPolozka IsNot Nothing Then
                Select Case selectedPolozka.filtr
                    Case PozadujeFiltr.TextBox
                        Return panelText.InputText
                    Case Else
                        Return Nothing
                End Select
            End If
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Duplicate names are rejected, with a message only when IsIDE is true. The filter kind comes
    ''' from the runtime type of filtrData: Dictionary(Of Integer, String) gives ComboBox, or
    ''' ComboBoxImage when an image list is also passed; Dictionary(Of String, String) gives
    ''' ComboBoxString; a String gives TextBox; any other IList gives ComboBox; anything else gives
    ''' Zadny.
    ''' </summary>
    Public Sub AddReport(ByVal nazev As String, ByVal kategorie As KategorieTiskuEnum,
    Optional ByVal kalendar As PozadujeKalendar = PozadujeKalendar.Zadny,
    Optional ByVal filtrData As Object = Nothing, Optional filtrDataImage As ImageList = Nothing, Optional ByVal cloud As Boolean? = Nothing)
        If polozkyTisku.ContainsKey(nazev) = True Then
            If IsIDE() Then ChyboveHlaseni("Tohle už je v sestavách: " & nazev)
            Exit Sub
        End If
        Dim filtr As PozadujeFiltr
        If filtrData Is Nothing Then
            filtr = PozadujeFiltr.Zadny
        Else
            If TypeOf filtrData Is System.Collections.Generic.Dictionary(Of Integer, String) Then
                If filtrDataImage Is Nothing Then
                    filtr = PozadujeFiltr.ComboBox
                Else
                    filtr = PozadujeFiltr.ComboBoxImage
                End If
            ElseIf TypeOf filtrData Is System.Collections.Generic.Dictionary(Of String, String) Then
                filtr = PozadujeFiltr.ComboBoxString

            ElseIf TypeOf filtrData Is System.String Then
                filtr = PozadujeFiltr.TextBox
            ElseIf TypeOf filtrData Is System.Collections.IList Then
                filtr = PozadujeFiltr.ComboBox
            Else
                filtr = PozadujeFiltr.Zadny
                If IsIDE() Then ChyboveHlaseni("Nepodporovaný filtr. Viz frmReportDialog2.vb.")
            End If
        End If
        ' poradiTovarni is the count before adding, so the first report gets 0 and the third gets
        ' 2.
        polozkyTisku.Add(nazev, New PolozkaTisku(nazev, kategorie, kalendar, filtr, polozkyTisku.Count, filtrData, filtrDataImage, cloud))
    End Sub

    ''' <summary>
    ''' Maps the old category kinds, with unmapped kinds falling back to Zakladni. The ICollection
    ''' is forwarded as filtrData, so the same type inference applies. Because no image list is
    ''' passed, ComboBoxImage can never result, and the non-nullable cloud always arrives as True or
    ''' False.
    ''' </summary>
    <Obsolete()>
    Public Sub AddReport(ByVal Report As String, ByVal Kategorie As TypKategorie, Optional ByVal Kalendar As PozadujeKalendar = PozadujeKalendar.Zadny, Optional ByVal Combobox As System.Collections.ICollection = Nothing, Optional ByVal Datum1 As Date? = Nothing, Optional ByVal Datum2 As Date? = Nothing, Optional ByVal cloud As Boolean = False)
        Dim trueKategorie As KategorieTiskuEnum
        Select Case Kategorie
            Case TypKategorie.Zakladni
                trueKategorie = KategorieTiskuEnum.Zakladni
            Case TypKategorie.Pokrocile
                trueKategorie = KategorieTiskuEnum.Pokrocile
            Case TypKategorie.Oblibene
                trueKategorie = KategorieTiskuEnum.Oblibene
            Case TypKategorie.Exporty
                trueKategorie = KategorieTiskuEnum.Exporty
            Case Else
                trueKategorie = KategorieTiskuEnum.Zakladni
        End Select

        AddReport(Report, trueKategorie, Kalendar, Combobox, Nothing, cloud)
    End Sub

    Private Sub RenderTree()
        ' Rebuilds all rows from scratch. It runs on Load and after each favourites change, and it
        ' reloads the usage counts each time.
        Me.TreeList.DataSource = Me.InitTreeData
        'smazat prazdny stromecek
        Dim deleteOperation As TreeListFindKategorieNodeOperation = New TreeListFindKategorieNodeOperation(GetKategorie(KategorieTiskuEnum.Oblibene))
        Me.TreeList.NodesIterator.DoOperation(deleteOperation)
        Dim deleteNode As DevExpress.XtraTreeList.Nodes.TreeListNode = deleteOperation.GetNode
        ' InitTreeData always creates the Favourites header, so it is hidden here while it has no
        ' children.
        If deleteNode IsNot Nothing Then If deleteNode.HasChildren = False Then deleteNode.Visible = False
        'end smazat
        'zpetne expanduje
        Dim operationExpanded As TreeListExpandedOperation = New TreeListExpandedOperation()
        Me.TreeList.NodesIterator.DoOperation(operationExpanded)
        For Each idNode As Integer In operationExpanded.GetNodes
            ' A recorded Id may no longer resolve after the other changes, so the lookup is
            ' checked before Expanded is set.
            If Me.TreeList.FindNodeByID(idNode) IsNot Nothing Then Me.TreeList.FindNodeByID(idNode).Expanded = True
        Next
        'Select node
        Dim actionFindNode As TreeListFindNodeOperation = New TreeListFindNodeOperation(myKonfigurace.zvolenasestava)
        Me.TreeList.NodesIterator.DoOperation(actionFindNode)
        Dim node As DevExpress.XtraTreeList.Nodes.TreeListNode = actionFindNode.GetNode
        If node IsNot Nothing Then
            node.ParentNode.Expanded = True
            Me.TreeList.SetFocusedNode(node)
        End If

    End Sub

    Private Function InitTreeData() As ReportTreeData

        ' Usage counts must be loaded before the most-used group is filled.
        Me.SpocitejTop3()

        Dim result As ReportTreeData = New ReportTreeData(Nothing, Nothing)

        'definovat kategorie
        Dim kategorieData As New Dictionary(Of KategorieTiskuEnum, ReportTreeData)
        'nejpouzivanejsi
        Dim nejpouzivanejsi As KategorieTisku = GetKategorie(KategorieTiskuEnum.Nejpouzivanejsi)
        ' Category rows leave the item and cloud cells as Nothing. That is how
        ' TreeListFindNodeOperation skips them and why CustomDrawNodeCell draws no icon for them.
        Dim nejpouzivanejsiData As ReportTreeData = New ReportTreeData(result, New Object() {nejpouzivanejsi.nazev, ReportNodeEnum.Kategorie, Nothing, Nothing})
        kategorieData.Add(KategorieTiskuEnum.Nejpouzivanejsi, nejpouzivanejsiData)

        Dim polozkaTisku As PolozkaTisku
        Try
            ' Most-used rows point at the same PolozkaTisku objects as the category rows. If a
            ' name returned by the procedure is missing from polozkyTisku, the lookup throws, the
            ' loop ends and the remaining entries are silently dropped.
            For Each pair As KeyValuePair(Of String, Integer) In Me.topReporty
                polozkaTisku = Me.polozkyTisku.Item(pair.Key)
                nejpouzivanejsiData = kategorieData.Item(KategorieTiskuEnum.Nejpouzivanejsi)
                ' A report logged 12 times is shown as "name (12)".
                Dim nazev As String = String.Format("{0} ({1})", polozkaTisku.nazev, Me.topReporty.Item(polozkaTisku.nazev))
                Dim polozkaData As ReportTreeData = New ReportTreeData(nejpouzivanejsiData, New Object() {nazev, ReportNodeEnum.Report, polozkaTisku, polozkaTisku.cloud})
            Next
        Catch ex As Exception
        End Try

        'oblibene
        Dim oblibene As KategorieTisku = GetKategorie(KategorieTiskuEnum.Oblibene)
        Dim oblibeneData As ReportTreeData = New ReportTreeData(result, New Object() {oblibene.nazev, ReportNodeEnum.Kategorie, Nothing, Nothing})
        kategorieData.Add(KategorieTiskuEnum.Oblibene, oblibeneData)

        ' Sorting by the enum value of kategorie creates the category headers in enum order after
        ' the two fixed groups. A favourite goes under Favourites and does not create its own
        ' header, so a category whose reports are all favourites gets no header.
        For Each item As KeyValuePair(Of String, PolozkaTisku) In (From pair As KeyValuePair(Of String, PolozkaTisku) In polozkyTisku Order By pair.Value.kategorie).ToList
            polozkaTisku = item.Value
            If myKonfigurace.oblibenesestavy.Contains(polozkaTisku.nazev) Then
                oblibeneData = kategorieData.Item(KategorieTiskuEnum.Oblibene)
            Else
                If kategorieData.ContainsKey(polozkaTisku.kategorie) = True Then
                    oblibeneData = kategorieData.Item(polozkaTisku.kategorie)
                Else
                    Dim kat As KategorieTisku = GetKategorie(polozkaTisku.kategorie)
                    oblibeneData = New ReportTreeData(result, New Object() {kat.nazev, ReportNodeEnum.Kategorie, Nothing, Nothing})
                    kategorieData.Add(polozkaTisku.kategorie, oblibeneData)
                End If
            End If
            ' Refreshed on every render because PopupMenuShowing reads it to choose which menu
            ' item to enable.
            polozkaTisku.jeOblibena = myKonfigurace.oblibenesestavy.Contains(polozkaTisku.nazev)
            Dim polozkaData As ReportTreeData = New ReportTreeData(oblibeneData, New Object() {polozkaTisku.nazev, ReportNodeEnum.Report, polozkaTisku, polozkaTisku.cloud})
        Next
        Return result
    End Function
#Region "Events"

    Private Sub TreeList_GetStateImage(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.GetStateImageEventArgs) Handles TreeList.GetStateImage
        Dim hodnota As String = CStr(e.Node.GetValue("NAZEV"))
        Select Case CType(e.Node.GetValue("TYP"), ReportNodeEnum)
            Case ReportNodeEnum.Kategorie
                ' Looks up the icon by the category's display name. A name missing from the
                ' collection gives index -1.
                e.NodeImageIndex = ImageCollection.Images.Keys.IndexOf(hodnota)

            Case ReportNodeEnum.Report
                e.NodeImageIndex = 0
        End Select
    End Sub

    ''' <summary>
    ''' For the CLOUD column, Handled is set for every row, including category rows with a Nothing
    ''' value, so the default cell painting never draws the Boolean as text.
    ''' </summary>
    Private Sub TreeList_CustomDrawNodeCell(sender As Object, e As DevExpress.XtraTreeList.CustomDrawNodeCellEventArgs) Handles TreeList.CustomDrawNodeCell
        If e.Column.FieldName = "CLOUD" Then
            If TypeOf e.CellValue Is Boolean Then
                Dim rec As Rectangle = e.Bounds
                Dim row_offset As Integer = 5 'co nejvic doleva
                rec.X += e.Bounds.Height + row_offset * 2
                rec.Width -= e.Bounds.Height + row_offset * 3
                Dim img As Drawing.Image
                If CBool(e.CellValue) Then
                    If JsemVCloudu = True Then
                        img = My.Resources.cloud16x16
                    Else
                        img = My.Resources.cloudX16x16
                    End If
                Else
                    img = My.Resources.void16x16
                End If
                ' Draws a 16x16 icon 5 pixels in from the left edge of the cell, aligned to its
                ' top.
                e.Graphics.DrawImageUnscaledAndClipped(img, New Rectangle(e.Bounds.X + row_offset, e.Bounds.Y, 16, 16))
            End If
            e.Handled = True 'abych nekrersil stejny text
        End If
    End Sub

    ''' <summary>
    ''' Row colours are built from the alpha and colour stored in the configuration. The
    ''' hide-selection colour matches the selected colour, so the selection looks the same when the
    ''' tree loses focus.
    ''' </summary>
    Private Sub NastavTransflueci()
        Me.TreeList.Appearance.SelectedRow.BackColor = Drawing.Color.FromArgb(myKonfigurace.AlphaOznacenyRadekTab, myKonfigurace.BarvaOznacenyRadekTab)
        Me.TreeList.Appearance.FocusedRow.BackColor = Drawing.Color.FromArgb(myKonfigurace.AlphaAktivniRadekTab, myKonfigurace.BarvaAktivniRadekTab)
        Me.TreeList.Appearance.HideSelectionRow.BackColor = Drawing.Color.FromArgb(myKonfigurace.AlphaOznacenyRadekTab, myKonfigurace.BarvaOznacenyRadekTab)
    End Sub

    Private Sub TreeList_FocusedNodeChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles TreeList.FocusedNodeChanged
        If e.Node Is Nothing Then Exit Sub
        Dim i As Integer
        Dim max As Integer = Me.TreeList.Selection.Count - 1

        For i = 0 To max
            ' Every selected node is expanded, so focusing a category header opens it.
            Me.TreeList.Selection.Item(index:=i).Expanded = True
        Next i
        Dim selectedTyp As ReportNodeEnum = CType(e.Node.GetValue("TYP"), ReportNodeEnum)
        Me.selectedTyp = selectedTyp
        ' Cleared first, so that after focusing a category every property returns its no-selection
        ' default.
        Me.selectedPolozka = Nothing
        Select Case selectedTyp
            Case ReportNodeEnum.Kategorie
                Me.RemovePanels()
                Me.OkHelpPanel1.cmdOK.Enabled = False
            Case ReportNodeEnum.Report
                Me.RemovePanels()
                Me.OkHelpPanel1.cmdOK.Enabled = True
                Dim polozkaTisku As PolozkaTisku = CType(e.Node.GetValue("POLOZKA"), PolozkaTisku)
                Me.selectedPolozka = polozkaTisku
                ' The calendar panel is added before the filter panel, which fixes their order in
                ' TableLayoutPanel1. Zadny adds no date panel.
                Select Case polozkaTisku.kalendar
                    Case PozadujeKalendar.JedenDen
                        Me.ShowPanelDatum()
                    Case PozadujeKalendar.JedenMesic
                        Me.ShowPanelMesic()
                    Case PozadujeKalendar.JedenRok
                        Me.ShowPanelRok()
                    Case PozadujeKalendar.LibovolneObdobi
                        Me.ShowPanelObdobi()
                    Case PozadujeKalendar.ViceLet
                        Me.ShowPanelViceLet()
                    Case PozadujeKalendar.ViceMesicu
                        Me.ShowPanelViceMesicu()
                End Select
                Select Case polozkaTisku.filtr
                    Case PozadujeFiltr.ComboBox, PozadujeFiltr.ComboBoxString
                        Me.ShowPanelCombo(polozkaTisku)
                    Case PozadujeFiltr.TextBox
                        Me.ShowPanelText()
                    Case PozadujeFiltr.ComboBoxImage
                        Me.ShowPanelComboImage(polozkaTisku)
                End Select

        End Select
        ' Scrolls the focused row into view, which also covers rows focused from code in
        ' RenderTree.
        Me.TreeList.MakeNodeVisible(Me.TreeList.FocusedNode)
    End Sub

    Private Sub TreeList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TreeList.DoubleClick
        Dim tree As DevExpress.XtraTreeList.TreeList = DirectCast(sender, DevExpress.XtraTreeList.TreeList)
        ' Hit-tests the current cursor position, because the event args carry no location.
        Dim info As DevExpress.XtraTreeList.TreeListHitInfo = tree.CalcHitInfo(tree.PointToClient(Control.MousePosition))
        If info.Node Is Nothing = False Then
            If CType(info.Node.GetValue("TYP"), ReportNodeEnum) = ReportNodeEnum.Report Then
                ' Closing with OK triggers FormClosing, which saves the choice and logs it.
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Sends all registered names joined with "|" (for example "A|B|C") to the stored procedure for
    ''' the current user. A database error, a duplicate REPORT key in ToDictionary or a Nothing
    ''' POCET lands in the Catch, and topReporty keeps its previous contents.
    ''' </summary>
    Private Sub SpocitejTop3()
        Dim llogSeznam As List(Of String) = New List(Of String)()
        'Vytvoření seznamu názvů sestav pro SQL.
        For Each item As KeyValuePair(Of String, PolozkaTisku) In Me.polozkyTisku
            Dim polozkaTisku As PolozkaTisku = item.Value
            If String.IsNullOrEmpty(polozkaTisku.nazev) = False Then llogSeznam.Add(polozkaTisku.nazev)
        Next
        Try
            Me.topReporty = Me.myContext.SpLogPrintTop(UserName(), String.Join("|", llogSeznam.ToArray())).ToDictionary(Function(f) f.REPORT, Function(f) f.POCET.Value)
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Controls are collected first and removed afterwards, so Controls is not changed while it is
    ''' being enumerated. Panels are only detached, not disposed, so they can be shown again.
    ''' </summary>
    Private Sub RemovePanels()
        Dim removingControls As List(Of Control) = New List(Of Control)
        For Each control As Control In Me.TableLayoutPanel1.Controls
            If control Is Me.TreeList = False Then removingControls.Add(control)
        Next
        For Each control As Control In removingControls
            Me.TableLayoutPanel1.Controls.Remove(control)
        Next

    End Sub

    Private Sub ShowPanelDatum()
        If panelDatum Is Nothing Then panelDatum = New panReportDatum
        ' Each showing reloads the date from the configuration, so edits made for one report carry
        ' over to the next only after FormClosing has stored them.
        panelDatum.DatumOd = myKonfigurace.DatumOd
        Me.TableLayoutPanel1.Controls.Add(panelDatum)
    End Sub

    Private Sub ShowPanelMesic()
        If panelMesic Is Nothing Then panelMesic = New panReportMesic
        panelMesic.DatumOd = myKonfigurace.DatumOd
        Me.TableLayoutPanel1.Controls.Add(panelMesic)
    End Sub

    Private Sub ShowPanelObdobi()
        If panelObdobi Is Nothing Then panelObdobi = New panReportObdobi
        panelObdobi.DatumOd = myKonfigurace.DatumOd
        panelObdobi.DatumDo = myKonfigurace.DatumDo
        Me.TableLayoutPanel1.Controls.Add(panelObdobi)
    End Sub

    Private Sub ShowPanelRok()
        If panelRok Is Nothing Then panelRok = New panReportRok
        panelRok.DatumOd = myKonfigurace.DatumOd
        Me.TableLayoutPanel1.Controls.Add(panelRok)
    End Sub

    Private Sub ShowPanelViceLet()
        If panelViceLet Is Nothing Then panelViceLet = New panReportViceLet
        panelViceLet.DatumOd = myKonfigurace.DatumOd
        panelViceLet.DatumDo = myKonfigurace.DatumDo
        Me.TableLayoutPanel1.Controls.Add(panelViceLet)
    End Sub

    Private Sub ShowPanelViceMesicu()
        If panelViceMesicu Is Nothing Then panelViceMesicu = New panReportViceMesicu
        panelViceMesicu.DatumOd = myKonfigurace.DatumOd
        panelViceMesicu.DatumDo = myKonfigurace.DatumDo
        Me.TableLayoutPanel1.Controls.Add(panelViceMesicu)
    End Sub

    ''' <summary>
    ''' One panel serves both combo kinds; its data is replaced on every showing.
    ''' </summary>
    Private Sub ShowPanelCombo(ByVal polozka As PolozkaTisku)
        If panelCombo Is Nothing Then panelCombo = New panReportComboSearch
        Select Case polozka.filtr
            Case PozadujeFiltr.ComboBox
                panelCombo.SetDataDictionary(polozka.filtrData)
            Case PozadujeFiltr.ComboBoxString
                panelCombo.SetDataDictionaryString(polozka.filtrData)
        End Select

        Me.TableLayoutPanel1.Controls.Add(panelCombo)
    End Sub

    Private Sub ShowPanelText()
        If panelText Is Nothing Then panelText = New panReportText
        Me.TableLayoutPanel1.Controls.Add(panelText)
    End Sub

    Private Sub ShowPanelComboImage(ByVal polozka As PolozkaTisku)
        If panelComboImage Is Nothing Then panelComboImage = New panReportComboImage
        ' Without an image list the panel is not added at all. AddReport picks ComboBoxImage only
        ' when an image list was given.
        If polozka.filtrDataImageList Is Nothing Then
            If IsIDE() Then ChyboveHlaseni("Není určen ImageList! Viz Private Class PolozkaTisku New().")
            Exit Sub
        End If
        panelComboImage.SetDataDictionary(polozka.filtrData, polozka.filtrDataImageList)

        Me.TableLayoutPanel1.Controls.Add(panelComboImage)
    End Sub

    Private Sub TreeList_PopupMenuShowing(sender As Object, e As DevExpress.XtraTreeList.PopupMenuShowingEventArgs) Handles TreeList.PopupMenuShowing
        Dim tree As DevExpress.XtraTreeList.TreeList = DirectCast(sender, DevExpress.XtraTreeList.TreeList)
        Dim info As DevExpress.XtraTreeList.TreeListHitInfo = tree.CalcHitInfo(tree.PointToClient(Control.MousePosition))
        If info.Node Is Nothing = False Then
            ' Focusing the clicked row fires FocusedNodeChanged, which sets the selectedPolozka
            ' that both favourites handlers act on.
            tree.FocusedNode = info.Node
            Dim selectedTyp As ReportNodeEnum = CType(info.Node.GetValue("TYP"), ReportNodeEnum)
            Dim parrentNode As DevExpress.XtraTreeList.Nodes.TreeListNode = info.Node.ParentNode
            ' Category rows get no menu.
            If selectedTyp <> ReportNodeEnum.Kategorie Then
                If CType(info.Node.GetValue("POLOZKA"), PolozkaTisku).jeOblibena = True Then
                    Me.OblibeneToolStripMenuItem.Enabled = False
                    Me.OblibeneOdebratToolStripMenuItem.Enabled = True
                Else
                    Me.OblibeneToolStripMenuItem.Enabled = True
                    Me.OblibeneOdebratToolStripMenuItem.Enabled = False
                End If

                Me.conMenu.Show(tree, e.Point)
            End If
        End If
    End Sub


    Private Sub OblibenePridatToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OblibeneToolStripMenuItem.Click
        If selectedPolozka IsNot Nothing Then
            ' Changes only the in-memory configuration; it is written out by Save in FormClosing.
            ' The re-render then focuses the saved report again.
            If myKonfigurace.oblibenesestavy.Contains(selectedPolozka.nazev) = False Then myKonfigurace.oblibenesestavy.Add(selectedPolozka.nazev)
            Me.RenderTree()
        End If
    End Sub

    Private Sub OblibeneOdebratToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OblibeneOdebratToolStripMenuItem.Click
        If selectedPolozka IsNot Nothing Then
            ' Removing a favourite moves the report back under its own category on the re-render;
            ' if that category had no other rows, its header is created again.
            If myKonfigurace.oblibenesestavy.Contains(selectedPolozka.nazev) Then myKonfigurace.oblibenesestavy.Remove(selectedPolozka.nazev)
            Me.RenderTree()
        End If
    End Sub

    Private Sub ToolTipController1_GetActiveObjectInfo(sender As Object, e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles ToolTipController1.GetActiveObjectInfo

        If TypeOf e.SelectedControl Is DevExpress.XtraTreeList.TreeList Then
            Dim tree As DevExpress.XtraTreeList.TreeList = CType(e.SelectedControl, DevExpress.XtraTreeList.TreeList)
            Dim info As DevExpress.XtraTreeList.TreeListHitInfo = tree.CalcHitInfo(e.ControlMousePosition)
            ' Only a Boolean True value in a CLOUD cell gets a tooltip, worded according to
            ' JsemVCloudu; other cells and rows show none.
            If info.HitInfoType = DevExpress.XtraTreeList.HitInfoType.Cell Then
                If info.Column.FieldName = "CLOUD" Then
                    Dim cellInfo As Object = New DevExpress.XtraTreeList.ViewInfo.TreeListCellToolTipInfo(info.Node, info.Column, Nothing)
                    Dim cellValue As Object = info.Node.Item(info.Column)
                    If TypeOf cellValue Is Boolean AndAlso CBool(cellValue) Then
                        Dim cellText As String
                        If JsemVCloudu = True Then
                            cellText = "Cloudová sestava."
                        Else
                            cellText = "Tato sestava je k dispozici pouze v cloudové verzi PC IS PowerCare. Více informací získáte kontaktováním uživatelské podpory."
                        End If
                        e.Info = New DevExpress.Utils.ToolTipControlInfo(cellInfo, cellText)
                    End If
                End If
            End If
        End If

    End Sub
End Class
