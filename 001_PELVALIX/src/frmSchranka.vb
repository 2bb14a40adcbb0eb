' Shows the current user's event inbox in a DevExpress grid, filled by the SpMsgUdalosti query and
' narrowed by a UdalostiFiltr. The constructor makes sure an OBEDY row exists for the user name.
' The Filtr property setter is the central reload path: it re-reads the stored grid layout and
' find text, settles the filter, and refills the grid when the form is visible, so handlers
' refresh by assigning Filtr = Filtr. Deactivation and the dialogs write the layout back through
' UlozLayoutDB, and closing saves the filter to XML for the next session. Row actions take the
' focused or selected row and go through Messenger.
Imports System.Text.RegularExpressions

Public Class frmSchranka

    Private myContext As DDataContext
    Private myUzivatelKonfigurace As clsKonfiguraceUser = Nothing

    Private myMessenger As Messenger

    Private RealUser As String

    Private jeUzivatelOBEDY As Boolean = False

    Private _Filtr As UdalostiFiltr

    ''' <summary>
    ''' Serialized grid layout and find-panel text. The Filtr setter loads them from the database,
    ''' SaveLayout overwrites them from the live grid, and UlozLayoutDB writes them back.
    ''' </summary>
    Private myKonfiguraceGridu As Byte() = Nothing
    Private myFiltr As String = ""

    ''' <summary>
    ''' Row handles of an in-progress mouse drag selection. -1 means no drag, and SelectRows then
    ''' does nothing.
    ''' </summary>
    Private StartRowHandle As Integer = -1
    Private CurrentRowHandle As Integer = -1

    ''' <summary>
    ''' Shared font that RowStyle uses to render unread rows in bold.
    ''' </summary>
    Private Shared ReadOnly myTucnyFont As New Font("Segoe UI", 9, FontStyle.Bold)

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        myContext = GetContext(True)
        myUzivatelKonfigurace = clsKonfiguraceUser.GetSingleton()

        myMessenger = New Messenger()

        RealUser = UserName()

        ' Looks up the logged-in name in OBEDY. When it is absent, a row is inserted so that later
        ' event operations have a matching user.
        If Not (From u As OBEDY In myContext.OBEDies _
                Where u.NAZEV = RealUser _
                Select u.NAZEV).Any() Then

            VytvorUzivatele()

        Else

            jeUzivatelOBEDY = True

        End If

        Me.Text = String.Format("Události uživatele '{0}'", RealUser)

    End Sub

    ''' <summary>
    ''' Assigning this property always reloads, even when the same object is assigned again, because
    ''' the setter has side effects beyond storing the value.
    ''' </summary>
    Public Property Filtr() As UdalostiFiltr
        Get
            Return _Filtr
        End Get
        Set(ByVal value As UdalostiFiltr)

            ' Re-reads the saved layout bytes (index 0) and find text (index 1) on every
            ' assignment. Any layout not yet saved with UlozLayoutDB is replaced here.
            Dim os = LoadDBConfigGridy(TypAgendy.MsgUdalosti)
            myKonfiguraceGridu = DirectCast(os(0), Byte())
            myFiltr = CStr(os(1))

            ' The first assignment after construction passes Nothing, because _Filtr is still
            ' empty. The filter saved at closing under "udalostifiltr" is then restored, and a
            ' default filter is used if none can be read.
            If value Is Nothing Then
                value = DirectCast(ObjectFromXML(GetType(UdalostiFiltr), "udalostifiltr"), UdalostiFiltr)
            End If

            If value Is Nothing Then
                value = New UdalostiFiltr()
            End If

            _Filtr = value

            ' The grid is queried only while the form is visible. An assignment made before
            ' showing stores the filter without hitting the database.
            If Me.Visible Then
                NactiPostu()
            End If

            If Not value Is Nothing Then
                lblFiltr.Text = value.ToString
            Else
                lblFiltr.Text = ""
            End If

        End Set
    End Property

    Private Sub frmSchranka_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        NastavTransflueci(grdTabulkaView, myUzivatelKonfigurace)

        Me.MdiParent = frmStart
        Roztahni(Me)
    End Sub

    Private Sub frmSchranka_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        If Not jeUzivatelOBEDY Then

            NeniUzivatelHlaseni()

        End If

    End Sub

    ''' <summary>
    ''' Activating the form re-runs the setter, so the list and layout are refreshed each time the
    ''' user returns to this MDI child.
    ''' </summary>
    Private Sub frmSchranka_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated

        Filtr = Filtr

    End Sub

    Private Sub frmSchranka_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Saves the filter under the same key that the Filtr setter reads when it receives
        ' Nothing.
        ObjectToXML(Filtr, "udalostifiltr")

        myUzivatelKonfigurace.Save()

    End Sub

    ''' <summary>
    ''' Rebinds the grid to a fresh stored-procedure result for the user and the four filter fields.
    ''' It adds the custom columns and applies the saved layout after a best fit, so the saved
    ''' widths win. It then restores selection, focus and scroll position.
    ''' </summary>
    Private Sub NactiPostu()

        BeginInitDXGrid(grdTabulka)

        bsData.DataSource = myContext.SpMsgUdalosti(RealUser, Filtr.Status, Filtr.Involve, Filtr.Skupina1, Filtr.Skupina2)

        CreateGridColumnSchrankaPrecteno(grdTabulkaView, "PRECTENO")
        CreateGridColumnSchrankaNotifikace(grdTabulkaView, "NOTIFIKACE")
        CreateGridColumnSchrankaHvezdicka(grdTabulkaView, "HVEZDICKA")
        CreateGridColumnSchrankaZavaznost(grdTabulkaView, "ZAVAZNOST_TEXT")

        grdTabulkaView.BestFitColumns()

        LoadLayout(grdTabulkaView, TypAgendy.MsgUdalosti)

        grdTabulka.ForceInitialize()
        grdTabulkaView.SelectRow(rowHandle)
        grdTabulkaView.FocusedRowHandle = rowHandle

        ' If the remembered handle can no longer be selected, for example after the list got
        ' shorter, the previous visible row is selected instead.
        If Not grdTabulkaView.IsRowSelected(rowHandle) Then

            Dim newRowHandle = grdTabulkaView.GetPrevVisibleRow(rowHandle)
            grdTabulkaView.SelectRow(newRowHandle)
            grdTabulkaView.FocusedRowHandle = newRowHandle
        Else
            grdTabulkaView.FocusedRowHandle = rowHandle
        End If

        grdTabulkaView.TopRowIndex = topRowHandle

    End Sub

    ''' <summary>
    ''' Writes the layout when the form loses activation. This pairs with Activated, which reloads
    ''' it.
    ''' </summary>
    Private Sub frmSchranka_Deactivate(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Deactivate

        UlozLayoutDB()

    End Sub


    Private Sub UlozLayoutDB()

        SaveLayout()
        SaveDBConfigGridy(myContext, TypAgendy.MsgUdalosti, myKonfiguraceGridu, myFiltr)

    End Sub

    ''' <summary>
    ''' Captures the full grid layout into a byte array. The find text is kept only while the find
    ''' panel is open; otherwise an empty string is stored.
    ''' </summary>
    Private Sub SaveLayout()
        Dim localStream As New System.IO.MemoryStream
        grdTabulkaView.SaveLayoutToStream(localStream, DevExpress.Utils.OptionsLayoutBase.FullLayout)
        myKonfiguraceGridu = localStream.ToArray
        localStream.Close()

        If grdTabulkaView.IsFindPanelVisible Then
            myFiltr = grdTabulkaView.FindFilterText
        Else
            myFiltr = ""
        End If
    End Sub

    ''' <summary>
    ''' Typing a letter or digit, including Czech lowercase accented letters, on the grid opens the
    ''' find panel already filtered by that character. Other keys keep their normal grid behaviour.
    ''' </summary>
    Private Sub grdTabulkaView_KeyPress(ByVal sender As System.Object, ByVal e As KeyPressEventArgs) Handles grdTabulkaView.KeyPress
        Dim tecka As String = e.KeyChar.ToString()

        Dim povoleneZnaky As Regex = New Regex("[a-zA-Z0-9ěščřžýáíéúů]")
        If povoleneZnaky.IsMatch(tecka) Then
            e.Handled = True
            grdTabulkaView.ApplyFindFilter(tecka)
            grdTabulkaView.ShowFindPanel()
            ' Reaches the find panel's text editor through reflection: the non-public FindPanel
            ' property of the view, then its teFind field.
            Dim teFind = DirectCast(GetType(DevExpress.XtraGrid.Controls.FindControl).InvokeMember("teFind", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.GetField, Nothing, GetType(DevExpress.XtraGrid.Views.Base.ColumnView).InvokeMember("FindPanel", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.GetProperty, Nothing, grdTabulkaView, New Object() {}), New Object() {}), DevExpress.XtraEditors.TextEdit)
            ' Moving the caret is deferred with BeginInvoke so it runs after the panel has shown
            ' and placed its text. The user can then keep typing after the first character instead
            ' of replacing it.
            Me.BeginInvoke(New Action(Sub() teFind.SelectionStart = teFind.Text.Length))
        End If
    End Sub

    Private Sub grdTabulkaView_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles grdTabulkaView.RowStyle

        ' Negative handles are not data rows, so they carry no PRECTENO value.
        If e.RowHandle < 0 Then Exit Sub

        ' Rows whose PRECTENO value is False, meaning unread, are drawn with the bold font.
        If Not DirectCast(DirectCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).GetRowCellValue(e.RowHandle, colPRECTENO), Boolean) Then
            e.Appearance.Font = myTucnyFont
        End If

    End Sub


    ''' <summary>
    ''' Supplies the tooltip text for cells in the NOTIFIKACE column. Any other grid location leaves
    ''' e.Info untouched.
    ''' </summary>
    Private Sub ToolTip_GetActiveObjectInfo(ByVal sender As Object, _
 ByVal e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles ToolTipUdalosti.GetActiveObjectInfo

        If e.SelectedControl Is grdTabulka Then
            Dim info As DevExpress.Utils.ToolTipControlInfo = Nothing

            Dim view = DirectCast(grdTabulka.GetViewAt(e.ControlMousePosition), DevExpress.XtraGrid.Views.Grid.GridView)

            If view Is Nothing Then Exit Sub

            Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(e.ControlMousePosition)

            If hi.HitTest = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.RowCell AndAlso _
                hi.Column.Equals(colNOTIFIKACE) Then

                Dim notifikace As Long? = DirectCast(grdTabulkaView.GetRowCellValue(hi.RowHandle, colNOTIFIKACE), Long?)

                ' The id joins the hit type and the row handle, for example "RowCell5". Moving to
                ' another row gives a new id, so the tooltip text is refreshed.
                Dim id As Object = hi.HitTest.ToString() + hi.RowHandle.ToString()

                Dim hint As String

                ' A value found in CreateMsgNotifikaceDictionary shows its description. An unknown
                ' value and an empty value each get their own fixed message.
                If notifikace.HasValue Then

                    Dim d = CreateMsgNotifikaceDictionary()

                    If d.ContainsKey(notifikace.Value) Then
                        hint = d(notifikace.Value)
                    Else
                        hint = "Nemohu určit čas připomenutí"
                    End If

                Else
                    hint = "Není nastaveno žádné připomenutí"
                End If

                info = New DevExpress.Utils.ToolTipControlInfo(id, hint)

            End If

            If Not info Is Nothing Then
                e.Info = info
            End If

        End If

    End Sub

    Private Sub btnVytvořit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVytvořit.Click

        If Me.jeUzivatelOBEDY Then

            ' ID 0 opens the event form for a new event.
            Dim f = New frmUdalostUser() With {.ID = 0}
            f.Show()

        Else

            NeniUzivatelHlaseni()

        End If

    End Sub

    Private Sub btnOtevrit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdTabulkaView.DoubleClick, btnOtevrit.Click

        OtevritUdalost()

    End Sub

    Private Sub btnOznacit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOznacit.Click
        conOznacit.Show(btnOznacit, New Point(0, 0))
    End Sub

    Private Sub btnTisk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTisk.Click

        ' Stores the current layout before the report dialog opens.
        UlozLayoutDB()

        Dim f = New frmReportDialog2()

        Dim klienti = CreateKlientiDictionary()
        Dim pecovatelky = VsechnyPecovatelkyList

        f.AddReport("Nadcházející události", TypKategorie.Zakladni, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, False)
        f.AddReport("Události klienta", TypKategorie.Zakladni, PozadujeKalendar.Zadny, klienti, Nothing, Nothing, False)
        f.AddReport("Události pracovníka", TypKategorie.Zakladni, PozadujeKalendar.Zadny, pecovatelky, Nothing, Nothing, False)

        f.ShowDialog()

        If f.DialogResult <> Windows.Forms.DialogResult.Cancel Then
            Select Case f.SelectedReport
                ' Single quotes in the user name are doubled so the name stays one quoted literal
                ' in the stored-procedure call. A Nothing name becomes an empty string.
                Case "Nadcházející události" : ZobrazReport(New rptMsgAktualni() With {.ReportName = f.SelectedReport}, String.Format("spPrintMsgAktualni '{0}'", If(RealUser, "").Replace("'", "''")))
                ' The combo selection supplies the caption value for the report and the key used
                ' as the procedure argument.
                Case "Události klienta" : ZobrazReport(New rptUdalostInvolve(RptUdalostiInvolveEnum.KLIENT, f.ComboBoxData.Value) With {.ReportName = f.SelectedReport}, String.Format("spPrintMsgKlienta {0}", f.ComboBoxData.Key))
                Case "Události pracovníka" : ZobrazReport(New rptUdalostInvolve(RptUdalostiInvolveEnum.PRACOVNIK, f.ComboBoxData.Value) With {.ReportName = f.SelectedReport}, String.Format("spPrintMsgPracovnika {0}", f.ComboBoxData.Key))
            End Select
        End If

    End Sub

    Private Sub btnFiltr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFiltr.Click

        ' Saving first matters because assigning Filtr afterwards re-reads the layout from the
        ' database, which would otherwise drop unsaved column changes.
        UlozLayoutDB()

        Dim f As New frmUdalostiFiltr()
        f.Filtr = Filtr
        f.ShowDialog()

        Filtr = f.Filtr

    End Sub

    ''' <summary>
    ''' Collects the event IDs of all selected rows, not only the focused one, and hands them to
    ''' Messenger for iCalendar export.
    ''' </summary>
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click

        Dim uId As New List(Of Integer)

        For Each i As Integer In grdTabulkaView.GetSelectedRows

            Dim udalost = DirectCast(grdTabulkaView.GetRow(i), SpMsgUdalostiResult)

            uId.Add(udalost.ID.Value)

        Next

        If myMessenger Is Nothing Then myMessenger = New Messenger()

        myMessenger.ExportDoiCal(uId)

    End Sub

    Private Sub btnSmazat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSmazat.Click

        SmazatOdber()

    End Sub

    Private Sub btnNapoveda_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNapoveda.Click

        Napoveda("Seznam_udalosti")

    End Sub

    Private Sub grdTabulkaView_PopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles grdTabulkaView.PopupMenuShowing
        If e.MenuType = DevExpress.XtraGrid.Views.Grid.GridMenuType.Row Then
            conOznacit.Show(grdTabulka, e.Point)
        End If
    End Sub

    Private Sub JakoPřečtenéToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JakoPřečtenéToolStripMenuItem.Click

        OznacJakoPrecteny(True)

    End Sub

    Private Sub JakoNepřečtenéToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JakoNepřečtenéToolStripMenuItem.Click

        OznacJakoPrecteny(False)

    End Sub

    Private Sub DůležitéToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DůležitéToolStripMenuItem.Click

        OznacJakoDulezity(True)

    End Sub

    Private Sub NedůležitéToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NedůležitéToolStripMenuItem.Click

        OznacJakoDulezity(False)

    End Sub

    Private Sub KopírovatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KopírovatToolStripMenuItem.Click

        KopirovatUdalost()

    End Sub

    Private Sub SmazatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmazatToolStripMenuItem.Click

        SmazatOdber()

    End Sub

    ''' <summary>
    ''' Opens the focused event and marks its subscription read without reloading. The grid
    ''' refreshes on the next activation anyway.
    ''' </summary>
    Private Sub OtevritUdalost()

        Dim udalostId = GetFocusedRowID(grdTabulkaView, "ID")

        If udalostId > 0 Then

            Dim f = New frmUdalostUser() With {.ID = udalostId}
            f.Show()

            OznacJakoPrecteny(True, False)

        End If

    End Sub


    ''' <summary>
    ''' zobrazeno sets the read flag on the focused row's subscription. reloadPosta controls whether
    ''' the list is requeried right away.
    ''' </summary>
    Private Sub OznacJakoPrecteny(ByVal zobrazeno As Boolean, Optional ByVal reloadPosta As Boolean = True)

        Dim odberId = GetFocusedRowID(grdTabulkaView, "ODBER_ID")

        If odberId > 0 Then

            myMessenger.OdberPrecteno(odberId, zobrazeno)
            If reloadPosta Then Filtr = Filtr

        End If

    End Sub


    Private Sub OznacJakoDulezity(ByVal dulezite As Boolean)

        Dim odberId = GetFocusedRowID(grdTabulkaView, "ODBER_ID")

        If odberId > 0 Then

            myMessenger.OdberHvezdicka(odberId, dulezite)
            Filtr = Filtr

        End If

    End Sub


    ''' <summary>
    ''' Copies the focused event through a separate context. When VytvorKopii returns a non-negative
    ''' id, the copy opens in the event form flagged as a copy.
    ''' </summary>
    Private Sub KopirovatUdalost()

        Dim udalostId = GetFocusedRowID(grdTabulkaView, "ID")

        If udalostId > 0 Then

            Dim c = GetContext(True)

            Dim Kopie = FindByID(Of MSG_UDALOST)(udalostId, c).VytvorKopii(c)

            If Kopie >= 0 Then
                Dim f = New frmUdalostUser() With {.ID = Kopie, .JeKopie = True}
                f.Show()
            End If

        End If

    End Sub

    ''' <summary>
    ''' The event's originator (compared case-insensitively with the current user) deletes the whole
    ''' event for every subscriber. Any other user removes only their own subscription. Either way,
    ''' the list reloads only after a Yes answer.
    ''' </summary>
    Private Sub SmazatOdber()

        Dim odberId = GetFocusedRowID(grdTabulkaView, "ODBER_ID")

        If odberId > 0 Then

            Dim udalost = DirectCast(grdTabulkaView.GetFocusedRow, SpMsgUdalostiResult)

            If Not udalost Is Nothing Then

                If udalost.ORIGINATOR.ToLower = RealUser.ToLower Then

                    Dim context = GetContext(True)

                    ' Read and unread subscriptions are counted separately for the confirmation.
                    ' For example, 3 read and 2 unread show as 5 subscriptions, 3 reads and 2 not
                    ' yet read.
                    Dim posetniPocet = (From o In context.MSG_ODBERs
                        Where o.UDALOST = udalost.ID AndAlso o.PRECTENO = True).Count

                    Dim neprectenoPocet = (From o In context.MSG_ODBERs
                        Where o.UDALOST = udalost.ID AndAlso (o.PRECTENO = False)).Count

                    If DotazovaciHlaseni("Událost odebírají i ostatní uživatelé. Chcete událost '{0}' opravdu smazat? Bude smazána všem uživatelům. (Počet odběrů události: {1}, počet přečtení: {2}, ještě nepřečetlo událost: {3})", _
                                         udalost.PREDMET, posetniPocet + neprectenoPocet, posetniPocet, neprectenoPocet) = MsgBoxResult.Yes Then

                        myMessenger.UdalostSmazat(udalost.ID.Value)

                    Else : Exit Sub

                    End If

                Else

                    If DotazovaciHlaseni("Opravdu chcete tuto událost '{0}' odstranit?", udalost.PREDMET) = MsgBoxResult.Yes Then

                        myMessenger.OdberSmazat(odberId)

                    Else
                        Exit Sub

                    End If

                End If

                Filtr = Filtr

            End If

        End If

    End Sub

    ''' <summary>
    ''' Replaces the current selection with the inclusive range between the two handles.
    ''' BeginSelection and EndSelection batch the change into one update.
    ''' </summary>
    Private Sub SelectRows(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal startRow As Integer, ByVal endRow As Integer)

        ' vyber radky, rozsah za startRow az po endRow je vybrany, to vcetne

        ' radky je vyžadovane vyplnit!
        If startRow <= -1 OrElse endRow <= -1 Then
            Exit Sub
        End If

        view.BeginSelection()

        ' vycisti předchozí výběr
        view.ClearSelection()

        ' vyber nove radky
        view.SelectRange(startRow, endRow)

        ' dokonci vyber
        view.EndSelection()

    End Sub

    Private Function GetRowAt(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal x As Integer, ByVal y As Integer) As Integer
        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(New Point(x, y))
        Return info.RowHandle
    End Function

    ''' <summary>
    ''' Drag selection starts here: the row under the pointer becomes the anchor.
    ''' </summary>
    Private Sub gridView1_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles grdTabulkaView.MouseDown
        Me.StartRowHandle = GetRowAt(TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView), e.X, e.Y)
    End Sub


    ''' <summary>
    ''' Reselects only when the pointer enters a different row. Moves without a prior MouseDown
    ''' leave StartRowHandle at -1, so SelectRows ignores them.
    ''' </summary>
    Private Sub gridView1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles grdTabulkaView.MouseMove
        Dim currentRow As Integer = GetRowAt(TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView), e.X, e.Y)

        If Me.CurrentRowHandle <> currentRow Then
            Me.CurrentRowHandle = currentRow
            SelectRows(TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView), Me.StartRowHandle, Me.CurrentRowHandle)

        End If
    End Sub

    ''' <summary>
    ''' Resetting both handles ends the drag, so later mouse moves no longer change the selection.
    ''' </summary>
    Private Sub gridView1_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles grdTabulkaView.MouseUp
        ' reset the selection for the next operation
        Me.StartRowHandle = -1
        Me.CurrentRowHandle = -1
    End Sub

    Private Sub VytvorUzivatele()

        ' The new user is created with every permission flag set to False.
        Dim u = New OBEDY With {.NAZEV = RealUser, .Spravce = False, .Pracovnici = False, .Ukony = False, _
                                .Zamky = False, .SETRENI = False, .KONTROLY = False, _
                                .KONTAKTY = False, .STANDARDY = False, .SMLOUVY = False, .STIZNOSTI = False}
        myContext.OBEDies.InsertOnSubmit(u)

        ' After saving, the user counts as an OBEDY user, so the create and warning paths in the
        ' handlers are no longer taken.
        SaveToDB(myContext, True, False)

        jeUzivatelOBEDY = True

    End Sub

    Private Sub NeniUzivatelHlaseni()

        ' Both placeholders take the user name. The user-management dialog then opens modally so
        ' the user can be added.
        InformacniHlaseni("Uživatel '{0}' není založen v agendě Uživatelé aplikace. Založte prosím uživatele '{0}' v této agendě, aby agenda Událostí mohla plnohodnotně fungovat.", RealUser)

        frmSpravaUzivatelu.ShowDialog()

    End Sub


End Class
