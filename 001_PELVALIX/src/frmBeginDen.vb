' Shows, for a day picked in the frmDatum dialog, a tree of everyone with a meal, grouped by
' route, and prints reports for that day. Load opens the data context and asks for the date. If
' that dialog is cancelled, or the user lacks the Uctovani right, Shown closes the form. Every
' activation and every date change rebuilds the tree: PripravStrom lays out the keyed route and
' group nodes, NatazeniPrehleduStrom fills them from three stored procedures, and SpocitejLidi
' adds counts and drops empty groups. Node Tag values carry the rows or route IDs that the
' double-click, map and search handlers read back.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraScheduler
Imports System.Math
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient

Friend Class frmBeginDen
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' True only while InitializeComponent runs, so txtHledej_TextChanged ignores text changes made
    ''' during designer setup.
    ''' </summary>
    Dim IsInitializing As Boolean
    ''' <summary>
    ''' Created in Load; every tree query, map query and report query in the form goes through this
    ''' context.
    ''' </summary>
    Dim myContext As DDataContext = Nothing
    Dim mapa As clsMapa

    ''' <summary>
    ''' One date dialog kept for the form's lifetime; its Datum is the shown day and its DatumVcera
    ''' the comparison day, and the arrow buttons step it through its own cmdPrev/cmdNext handlers.
    ''' </summary>
    Dim Dat As New frmDatum
    ''' <summary>
    ''' Set only when the first date dialog in Load is cancelled; Shown reads it and closes the
    ''' form.
    ''' </summary>
    Dim ZavriTo As Boolean = False

    Dim _datum As Date
    ''' <summary>
    ''' Copy of Dat.Datum taken after each accepted date change; the reports mostly read this, while
    ''' the tree reads Dat.Datum directly, so both must be updated together.
    ''' </summary>
    Public Property Datum As Date
        Set (value As Date)
            _datum = value
        End Set
        Get
            Return _datum
        End Get
    End Property

    ''' <summary>
    ''' Besides designer setup, the form makes itself an MDI child of frmStart and shows that
    ''' parent.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        IsInitializing = True
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        IsInitializing = False

        MdiParent = frmStart
        frmStart.Show()
    End Sub
    ''' <summary>
    ''' Needs the skeleton from PripravStrom, because rows are placed by node key: a client row with
    ''' Trasa 7 goes to Nodes("TR").Nodes("TR7").Nodes("K7"), and a row with no Trasa goes under the
    ''' "Ostatní" branch ("TX"). Workers use the P keys and the third group uses the C keys.
    ''' </summary>
    Sub NatazeniPrehleduStrom()

        ' Suppresses repainting while many nodes are added; it is paired with EndUpdate after the
        ' last loop.
        Tv.BeginUpdate()

        ' Only the client procedure is also filtered by the PravaNaOkrsek value; the other two
        ' take just the date.
        Dim RsK As ISingleResult(Of SpPS9DenniObedyKlientiResult) = myContext.SpPS9DenniObedyKlienti(Dat.Datum, PravaNaOkrsek("", False))
        For Each kl In RsK

            If kl.Trasa.HasValue Then
                Dim Tr As TreeNode = Tv.Nodes("TR").Nodes("TR" & kl.Trasa.ToString).Nodes("K" & kl.Trasa.ToString)
                Dim Uzel As TreeNode = New TreeNode(kl.Prajm)
                ' Only routed client nodes get the bracketed suffix, so a row with Prajm "A" and
                ' Nazev "B" shows as "A [B]".
                If (kl.Nazev <> "") Then Uzel.Text = String.Format("{0} [{1}]", Uzel.Text, kl.Nazev)
                ' The whole result row is kept in Tag; the double-click and map handlers test its
                ' type to choose a detail form or read its route.
                Uzel.Tag = kl
                Tr.Nodes.Add(Uzel)
            Else
                ' Clients without a route land in the "KX" group and show Prajm alone, without
                ' Nazev.
                With Tv.Nodes("TR").Nodes("TX").Nodes("KX")
                    Dim Uzel As TreeNode = New TreeNode(kl.Prajm)
                    Uzel.Tag = kl
                    .Nodes.Add(Uzel)
                End With
            End If
        Next

        ' Worker rows follow the same placement rule as clients, using the "P" and "PX" keys.
        Dim RsP = myContext.SpPS9DenniObedyPracovnici(Dat.Datum)

        For Each pr In RsP

            If pr.Trasa.HasValue Then
                Dim Tr As TreeNode = Tv.Nodes("TR").Nodes("TR" & pr.Trasa.ToString).Nodes("P" & pr.Trasa.ToString)
                Dim Uzel As TreeNode = New TreeNode(pr.Prajm)
                Uzel.Tag = pr
                Tr.Nodes.Add(Uzel)
            Else
                With Tv.Nodes("TR").Nodes("TX").Nodes("PX")
                    Dim Uzel As TreeNode = New TreeNode(pr.Prajm)
                    Uzel.Tag = pr
                    .Nodes.Add(Uzel)
                End With
            End If
        Next

        ' The third result set follows the same rule with the "C" and "CX" keys.
        Dim RsC = myContext.SpPS9DenniObedyCivilisti(Dat.Datum)

        For Each pr In RsC

            If pr.Trasa.HasValue Then
                Dim Tr As TreeNode = Tv.Nodes("TR").Nodes("TR" & pr.Trasa.ToString).Nodes("C" & pr.Trasa.ToString)
                Dim Uzel As New TreeNode(pr.Prajm)
                Uzel.Tag = pr
                Tr.Nodes.Add(Uzel)
            Else
                With Tv.Nodes("TR").Nodes("TX").Nodes("CX")
                    Dim Uzel As New TreeNode(pr.Prajm)
                    Uzel.Tag = pr
                    .Nodes.Add(Uzel)
                End With
            End If
        Next
        Tv.EndUpdate()
        Tv.ExpandAll()
        ' Must run after all rows are added, since it prunes groups by their child count and
        ' renames the rest.
        SpocitejLidi(Tv.Nodes("TR").Nodes)

    End Sub

    ''' <summary>
    ''' Walks the tree recursively and finds group nodes by their exact text, so it works only on a
    ''' freshly built tree; after one pass a group reads e.g. "Klienti (3)" and would no longer
    ''' match. Recursion stops below level 2: "Trasy" is level 0, routes and "Ostatní" are level 1,
    ''' and groups are level 2.
    ''' </summary>
    Public Sub SpocitejLidi(nodes As TreeNodeCollection)
        Dim Smaz As New List(Of TreeNode)
        ' ONaK projdu vsechny uzly
        For Each uzel As TreeNode In nodes

            ' Pokud je sledovaný uzel 'Klienti' nebo 'Prac.' 
            If uzel.Text = "Klienti" Or uzel.Text = "Pracovníci" Or uzel.Text = "Cizí strávníci" Then
                ' Pokud nemá podřízené uzly, uložím si ho k vymazání
                If uzel.GetNodeCount(False) = 0 Then
                    ' Empty groups are only collected here, because removing a node from the
                    ' collection being enumerated would break the For Each.
                    Smaz.Add(uzel)
                Else
                    ' Jinak přidám do titulku počty
                    uzel.Text = uzel.Text & " (" & uzel.GetNodeCount(False) & ")"
                End If
            Else
                ' Jinak (pokud není nejspodnější úroveň) jdu o úroveň níž

                If uzel.Level < 2 Then
                    SpocitejLidi(uzel.Nodes)
                End If
            End If
        Next

        For Each uzel As TreeNode In Smaz
            ' Removes the empty groups after enumeration ends; a route whose groups are all empty
            ' keeps its own node.
            uzel.Remove()
        Next


    End Sub

    ''' <summary>
    ''' Hides the tree during the rebuild; the skeleton must exist before NatazeniPrehleduStrom
    ''' looks nodes up by key.
    ''' </summary>
    Public Sub PrehledCiZmeny()
        Tv.Visible = False
        PripravStrom()
        NatazeniPrehleduStrom()
        Tv.Visible = True
    End Sub

    ''' <summary>
    ''' Připraví strom - Trasy, Ostatní atd..
    ''' </summary>
    Sub PripravStrom()

        ' Static, so the bold font is created once and reused by route nodes across every rebuild.
        Static NodeFont As Font = New Font(Tv.Font, FontStyle.Bold)

        ' Drops the previous day's nodes so the rebuild starts from an empty tree.
        Tv.Nodes.Clear()
        With Tv.Nodes.Add("TR", "Trasy")

            ' Routes are sorted by NAZEV. Each route node is keyed "TR" plus its ID and tagged
            ' with the Integer ID, which btnMapa reads.
            For Each Tr In (From t As TRASY In VsechnyTrasy Order By t.NAZEV Select t)
                With .Nodes.Add("TR" & Tr.ID, If(String.IsNullOrEmpty(Tr.NAZEV), "(trasa bez názvu)", Tr.NAZEV))
                    .Tag = Tr.ID
                    .ForeColor = Color.Blue
                    .NodeFont = NodeFont
                    ' Group nodes under a route carry the route ID too, so selecting a group is
                    ' enough to show that route's map.
                    .Nodes.Add("K" & Tr.ID, "Klienti").Tag = Tr.ID
                    .Nodes.Add("P" & Tr.ID, "Pracovníci").Tag = Tr.ID
                    .Nodes.Add("C" & Tr.ID, "Cizí strávníci").Tag = Tr.ID
                End With
            Next

            ' The "Ostatní" branch sits under "Trasy" after all routes; its groups have no Tag, so
            ' btnMapa rejects them.
            With .Nodes.Add("TX", "Ostatní")
                .Nodes.Add("KX", "Klienti")
                .Nodes.Add("PX", "Pracovníci")
                .Nodes.Add("CX", "Cizí strávníci")
            End With

        End With

    End Sub

    ''' <summary>
    ''' Runs whenever the form regains focus, and is also called directly after date changes, so the
    ''' labels and tree are rebuilt each time.
    ''' </summary>
    Private Sub frmBeginDen_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated

        Dim StrDatum As String

        StrDatum = Dat.Datum.ToString("dddd dd.MM.yyyy")
        ' Upper-cases only the first character of the formatted day name and keeps the rest, so
        ' "abc" becomes "Abc".
        lblDatum.Text = UCase(Microsoft.VisualBasic.Left(StrDatum, 1)) & Microsoft.VisualBasic.Right(StrDatum, Len(StrDatum) - 1)

        lblZmeny.Text = "Změny oproti dni: " & Dat.DatumVcera.ToString("dddd dd.MM.yyyy")

        PrehledCiZmeny()

    End Sub

    ''' <summary>
    ''' The context and map object are created before the modal date dialog. On Cancel the method
    ''' returns with Datum unset and leaves closing to Shown.
    ''' </summary>
    Private Sub frmBeginDen_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        myContext = GetContext(False)
        mapa = New clsMapa()

        Roztahni(Me)

        Dat.ShowDialog()
        If Dat.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            ZavriTo = True
            Exit Sub
        End If

        Datum = Dat.Datum

    End Sub

    ''' <summary>
    ''' On each change it rebuilds a flat depth-first list of all nodes and selects the first one
    ''' whose text starts with the typed text, ignoring case. Len is the shorter of the two lengths,
    ''' so Substring cannot run past a short node; such a node then never matches a longer query. An
    ''' empty query matches the first node, "Trasy".
    ''' </summary>
    Private Sub txtHledej_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHledej.TextChanged
        If (Not IsInitializing) Then
            VsechnyUzly.Clear()
            ZiskejUzly(Tv.Nodes)
            For Each uzel In VsechnyUzly
                Dim Len As Integer
                If uzel.Text.Length < txtHledej.Text.Length Then
                    Len = uzel.Text.Length
                Else
                    Len = txtHledej.Text.Length
                End If
                If uzel.Text.ToLower.Substring(0, Len) = txtHledej.Text.ToLower Then
                    Tv.SelectedNode = uzel
                    uzel.EnsureVisible()
                    Return
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Shared list filled by ZiskejUzly and cleared by the search handler before each fill.
    ''' </summary>
    Dim VsechnyUzly As New List(Of TreeNode)

    ''' <summary>
    ''' Adds each node before its children (pre-order), which decides which match the search finds
    ''' first.
    ''' </summary>
    Function ZiskejUzly(nodes As TreeNodeCollection) As TreeNode
        For Each uzel As TreeNode In nodes
            VsechnyUzly.Add(uzel)

            ZiskejUzly(uzel.Nodes)
        Next
    End Function

    ''' <summary>
    ''' Opens a different detail form for each of the three row types, passing the row Id. Route and
    ''' group nodes carry Integer or no tags and do nothing. Only Tv.SelectedNode is read, so the
    ''' Nothing arguments from cmdOtevrit are harmless.
    ''' </summary>
    Private Sub Tv_NodeMouseDoubleClick(sender As Object, e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles Tv.NodeMouseDoubleClick
        If (Tv.SelectedNode IsNot Nothing) Then
            If (TypeOf Tv.SelectedNode.Tag Is SpPS9DenniObedyKlientiResult) Then
                Dim kli As SpPS9DenniObedyKlientiResult = Tv.SelectedNode.Tag

                Dim obed As New frmPeceDetail
                obed.TatoPeceID = kli.Id
                obed.Show()

            ElseIf (TypeOf Tv.SelectedNode.Tag Is SpPS9DenniObedyPracovniciResult) Then
                Dim pra As SpPS9DenniObedyPracovniciResult = Tv.SelectedNode.Tag

                Dim obed As New frmObedyPDetail
                obed.ID = pra.Id
                obed.Show()

            ElseIf (TypeOf Tv.SelectedNode.Tag Is SpPS9DenniObedyCivilistiResult) Then
                Dim civ As SpPS9DenniObedyCivilistiResult = Tv.SelectedNode.Tag

                Dim obed As New frmObedyCDetail
                obed.ID = civ.Id
                obed.Show()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles both exit cases after the form is shown: a cancelled first date dialog, or no
    ''' Uctovani right, which first shows the rights message.
    ''' </summary>
    Private Sub frmBeginDen_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        If (ZavriTo) Then
            Close()
            Return
        End If

        If (Not JePravo(PravaEnum.Uctovani, "")) Then
            JePravoChyboveHlaseni(PravaEnum.Uctovani)
            Close()
            Return
        End If
    End Sub

    ''' <summary>
    ''' Builds the report list, shows the dialog and, on OK, branches on SelectedReport, so each
    ''' Case text must match its AddReport name exactly. The three table reports get the skupina
    ''' dictionary; the route reports get the route dictionary, whose ComboBoxData.Key becomes the
    ''' route ID.
    ''' </summary>
    Private Sub _cmdX_2_Click(sender As System.Object, e As System.EventArgs) Handles cmdTisk.Click

        Dim dict As New Dictionary(Of Integer, String)

        ' Distinct non-null skupina values are numbered from 1 in query order, so two groups
        ' become keys 1 and 2; these reports use only the Value.
        Dim skup = myContext.ExecuteQuery(Of String)("select distinct skupina as skupina from trasy where skupina is not null")
        Dim I As Integer = 0
        For Each s In skup
            I = I + 1
            dict.Add(I, s)
        Next

        Dim frmRD2 = New frmReportDialog2()

        frmRD2.AddReport("Denní objednávka", TypKategorie.Zakladni, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, False)
        frmRD2.AddReport("Denní objednávka v tabulce", TypKategorie.Zakladni, PozadujeKalendar.Zadny, dict, Nothing, Nothing, False)
        frmRD2.AddReport("Denní objednávka v tabulce (Excel)", TypKategorie.Zakladni, PozadujeKalendar.Zadny, dict, Nothing, Nothing, False)
        frmRD2.AddReport("Denní objednávka v tabulce - kategorie zvlášť", TypKategorie.Zakladni, PozadujeKalendar.Zadny, dict, Nothing, Nothing, False)


        frmRD2.AddReport("Změny", TypKategorie.Zakladni, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, False)

        frmRD2.AddReport("Seznam strávníků na tento den", TypKategorie.Zakladni, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, False)
        frmRD2.AddReport("Seznam strávníků podle domovské trasy", TypKategorie.Zakladni, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, False)
        frmRD2.AddReport("Seznam strávníků (po trasách)", TypKategorie.Zakladni, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, False)
        frmRD2.AddReport("Seznam strávníků (po skupinách tras)", TypKategorie.Zakladni, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, False)
        frmRD2.AddReport("Denní rozpis rozvozu", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny, CreateTrasyDictionary(myContext, False), CreateTrasyImageList(myContext, False), Nothing)
        frmRD2.AddReport("Denní rozpis rozvozu s čárovými kódy", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny, CreateTrasyDictionary(myContext, False), CreateTrasyImageList(myContext, False), Nothing)
        frmRD2.AddReport("Seznam lidí bez oběda", KategorieTiskuEnum.Pokrocile, PozadujeKalendar.Zadny, CreateTrasyDictionary(myContext, False), CreateTrasyImageList(myContext, False), Nothing)

        frmRD2.ShowDialog()

        If (frmRD2.DialogResult = System.Windows.Forms.DialogResult.OK) Then
            Select Case frmRD2.SelectedReport
                Case "Seznam lidí bez oběda"
                    Dim rprtSeznam = New rptSeznamLidiBezObeda(frmRD2.ComboBoxData.Value) : rprtSeznam.ReportName = frmRD2.SelectedReport
                    ' The chosen combo Key is the second procedure parameter, and its Value goes
                    ' to the report constructor.
                    rprtSeznam.SetDataSourceSQL("spSeznamLidiBezObeda {0}, {1}", SQLDate(Datum), frmRD2.ComboBoxData.Key)
                    ZobrazReport(rprtSeznam, True)

                Case "Denní objednávka"
                    Dim rprtDO = New rptDenniObjednavka2 : rprtDO.ReportName = frmRD2.SelectedReport
                    rprtDO.SetDataSourceSQL("spDenniObjednavka {0}, '{1}'", SQLDate(Datum), PravaNaOkrsek("", False))
                    ZobrazReport(rprtDO, True)

                Case "Denní objednávka v tabulce"
                    ' CrosstabCanvas can return Nothing, and then nothing is shown; the last
                    ' argument True is used only by the "kategorie zvlášť" variant.
                    Dim ctc As clsWelberioReport = CrosstabCanvas(Datum, Datum, frmRD2.ComboBoxData.Value, False)
                    If (ctc IsNot Nothing) Then
                        ctc.ReportName = frmRD2.SelectedReport
                        ctc.Run()
                        ZobrazReport(ctc, False)
                    End If

                Case "Denní objednávka v tabulce (Excel)"
                    ' The group name sits inside a quoted SQL literal, so each single quote in it
                    ' is doubled to keep the literal intact.
                    PivotUniv(String.Format("spDenniObjednavkaCrosstabExcel {0}, '{1}'", SQLDate(Datum), Replace(frmRD2.ComboBoxData.Value, "'", "''")), New String() {"Trasa"}, New String() {"Typ oběda"}, "Počet obědů", ExcelSummaryTypeEnum.xlSum)
                Case "Denní objednávka v tabulce - kategorie zvlášť"
                    Dim ctc As clsWelberioReport = CrosstabCanvas(Datum, Datum, frmRD2.ComboBoxData.Value, True)
                    If (ctc IsNot Nothing) Then
                        ctc.ReportName = frmRD2.SelectedReport
                        ctc.Run()
                        ZobrazReport(ctc, False)
                    End If

                Case "Změny"
                    Dim rptZ As New rptZmeny(lblDatum.Text) : rptZ.ReportName = frmRD2.SelectedReport
                    rptZ.DatumOD = Dat.Datum
                    ' Passes a full procedure call; @Vikendova is "1" when JeSoNeSv holds for the
                    ' day, and @Oproti is the dialog's comparison day.
                    ZobrazReport(rptZ, "spZmenyTisk @Datum=" & SQLDate(Datum) & ", @Oproti=" & SQLDate(Dat.DatumVcera) & (", @Vikendova=" + IIf(JeSoNeSv(Dat.Datum), "1", "0")) & ", @okrsek='" & PravaNaOkrsek("", False) & "'")

                Case "Seznam strávníků na tento den"
                    Dim rptSS As New rptSeznamStravniku(ReportSeznamStravnikuTyp.DEN) : rptSS.ReportName = frmRD2.SelectedReport
                    rptSS.SetDataSourceSQL("spDenniSeznamStravniku {0}, '{1}'", SQLDate(Dat.Datum), PravaNaOkrsek("", False))
                    ZobrazReport(rptSS, True)

                Case "Seznam strávníků podle domovské trasy"
                    Dim rpt As New rptDenniTrasaKartove : rpt.ReportName = frmRD2.SelectedReport
                    rpt.SetDataSourceSQL("spDenniSeznamStravniku2 {0}, '{1}'", SQLDate(Dat.Datum), PravaNaOkrsek("", False))
                    ZobrazReport(rpt, True)

                Case "Seznam strávníků (po trasách)"
                    Dim rptSS As New rptSeznamStravniku(ReportSeznamStravnikuTyp.TRASY) : rptSS.ReportName = frmRD2.SelectedReport
                    rptSS.SetDataSourceSQL("spDenniSeznamStravniku {0}, '{1}'", SQLDate(Dat.Datum), PravaNaOkrsek("", False))
                    ZobrazReport(rptSS, True)

                Case "Seznam strávníků (po skupinách tras)"
                    Dim rptSS As New rptSeznamStravniku(ReportSeznamStravnikuTyp.SKUPINA_TRAS) : rptSS.ReportName = frmRD2.SelectedReport
                    rptSS.SetDataSourceSQL("spDenniSeznamStravniku {0}, '{1}'", SQLDate(Dat.Datum), PravaNaOkrsek("", False))
                    ZobrazReport(rptSS, True)

                Case "Denní rozpis rozvozu"
                    ' The report title joins the chosen route name with the short form of the day.
                    Dim rptT As New rptTrasy(frmRD2.ComboBoxData.Value & ", " & Datum.ToShortDateString) : rptT.ReportName = frmRD2.SelectedReport
                    ZobrazReport(rptT, "spTrasaDen @TrasaID = " & frmRD2.ComboBoxData.Key & ", @Datum = " & SQLDate(Datum))

                Case "Denní rozpis rozvozu s čárovými kódy"
                    Dim rptTK As New rptTrasySCarovymikody(frmRD2.ComboBoxData.Value & ", " & Datum.ToShortDateString) : rptTK.ReportName = frmRD2.SelectedReport
                    ZobrazReport(rptTK, "spTrasaDenKody @TrasaID = " & frmRD2.ComboBoxData.Key & ", @Datum = " & SQLDate(Datum))

            End Select
        End If
    End Sub

    Private Sub _cmdX_0_Click(sender As System.Object, e As System.EventArgs) Handles cmdNovy.Click

    End Sub

    Private Sub _cmdX_1_Click(sender As System.Object, e As System.EventArgs) Handles cmdOtevrit.Click
        ' Reuses the double-click handler to open the selected row's detail form.
        Tv_NodeMouseDoubleClick(Nothing, Nothing)
    End Sub

    Private Sub _cmdX_5_Click(sender As System.Object, e As System.EventArgs) Handles cmdOk.Click
        Close()
    End Sub

    Private Sub _cmdX_6_Click(sender As System.Object, e As System.EventArgs) Handles cmdHelp.Click
        Napoveda("Denni_objednavka")
    End Sub

    ''' <summary>
    ''' Only an accepted date updates Datum and refreshes labels and tree through the Activated
    ''' handler; Cancel leaves the current day shown.
    ''' </summary>
    Private Sub _cmdX_7_Click(sender As System.Object, e As System.EventArgs) Handles cdmDatum.Click
        Dat.ShowDialog()

        If (Dat.DialogResult <> System.Windows.Forms.DialogResult.Cancel) Then
            Datum = Dat.Datum
            frmBeginDen_Activated(Me, New EventArgs())
        End If

    End Sub
    ''' <summary>
    ''' Takes the route ID from a row's Trasa or from a route or group node's Integer Tag; for
    ''' example, selecting "Pracovníci" under route 4 queries SpTrasaDen(4, Datum). Rows and groups
    ''' under "Ostatní" get the message.
    ''' </summary>
    Private Sub btnMapa_Click(sender As Object, e As System.EventArgs) Handles btnMapa.Click
        If (Tv.SelectedNode Is Nothing) Then
            InformacniHlaseni("Pro zobrazení mapy označte prosím nějakou trasu.")
            Exit Sub
        End If

        Dim TrasaID As Integer = 0

        If (TypeOf Tv.SelectedNode.Tag Is SpPS9DenniObedyKlientiResult) AndAlso DirectCast(Tv.SelectedNode.Tag, SpPS9DenniObedyKlientiResult).Trasa.HasValue Then
            TrasaID = DirectCast(Tv.SelectedNode.Tag, SpPS9DenniObedyKlientiResult).Trasa
        ElseIf (TypeOf Tv.SelectedNode.Tag Is SpPS9DenniObedyPracovniciResult) AndAlso DirectCast(Tv.SelectedNode.Tag, SpPS9DenniObedyPracovniciResult).Trasa.HasValue Then
            TrasaID = DirectCast(Tv.SelectedNode.Tag, SpPS9DenniObedyPracovniciResult).Trasa
        ElseIf (TypeOf Tv.SelectedNode.Tag Is SpPS9DenniObedyCivilistiResult) AndAlso DirectCast(Tv.SelectedNode.Tag, SpPS9DenniObedyCivilistiResult).Trasa.HasValue Then
            TrasaID = DirectCast(Tv.SelectedNode.Tag, SpPS9DenniObedyCivilistiResult).Trasa
        ElseIf (TypeOf Tv.SelectedNode.Tag Is Integer) Then
            TrasaID = Tv.SelectedNode.Tag
        Else
            InformacniHlaseni("Pro zobrazení mapy označte trasu, skupinu, klienta, pracovníka nebo cizího strávníka.")
            Exit Sub
        End If

        ' ToArray runs the procedure once, fully, before the address list is built.
        Dim adresy = myContext.SpTrasaDen(TrasaID, Datum).ToArray()

        Dim lAdres As New List(Of clsAdresa)

        For Each a In adresy
            Dim adr As New clsAdresa(a.ULICEX, a.MESTOX, a.PSCX)
            lAdres.Add(adr)
        Next

        mapa.ZobrazTrasu(lAdres, True)

    End Sub

    ''' <summary>
    ''' Steps the dialog's date back one step and refreshes exactly as the date button does; the
    ''' right arrow mirrors it forward.
    ''' </summary>
    Private Sub btnSipkaVlevo_Click(sender As Object, e As System.EventArgs) Handles btnSipkaVlevo.Click
        Dat.cmdPrev_Click(Nothing, Nothing)
        Datum = Dat.Datum
        frmBeginDen_Activated(Me, New EventArgs())
    End Sub
    Private Sub btnSipkaVpravo_Click(sender As Object, e As System.EventArgs) Handles btnSipkaVpravo.Click
        Dat.cmdNext_Click(Nothing, Nothing)
        Datum = Dat.Datum
        frmBeginDen_Activated(Me, New EventArgs())
    End Sub
End Class
