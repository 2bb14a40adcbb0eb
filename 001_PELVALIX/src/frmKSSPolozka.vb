' Edits one KSSPOLOZKY record and its child list of aids (KSSPOLOZKYPOMUCKies) through bound
' combos, text fields and a grid. Setting ID before the form loads picks a data context and either
' creates or loads the entity. Load then binds every binding source to that entity and context,
' and Shown attaches the parent KSS and detail records given by the KSS and Detail properties.
' Link labels append catalogue or current-IPP text to the support (ZPUSOBPODPORY) and risk
' (RIZIKA) fields. Grid handlers validate aid rows, draw a delete icon and delete rows, saving
' each deletion at once.
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Public Class frmKSSPolozka
    Inherits frmBasicEdit
    Implements IEditForm

    ''' <summary>
    ''' Every handler reads and changes this one instance; Load binds it to bsData, and the
    ''' link-label handlers write its text fields directly.
    ''' </summary>
    Private tatoEntita As KSSPOLOZKY = Nothing ' najde se v databazi nebo se vytvori nova

    Dim myConfig As clsKonfiguraceUser

    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Set(ByVal value As Integer)
            ' The context is taken here, so ID must be set before Load; the combo queries, the
            ' FindByID calls in Shown and the row deletions all use this same myContext.
            myContext = GetContext(True)
            ' An ID of 0 creates a new, unattached entity instead of loading one; the getter then
            ' reports that entity's own ID.
            If value = 0 Then
                tatoEntita = New KSSPOLOZKY
            Else
                tatoEntita = FindByID(Of KSSPOLOZKY)(value, myContext)
            End If
        End Set
        Get
            If tatoEntita Is Nothing Then Return 0
            Return tatoEntita.ID
        End Get
    End Property
    ''' <summary>
    ''' KSS and Detail are parent record IDs that Shown uses only when the entity has no parent yet;
    ''' 0 means there is nothing to attach.
    ''' </summary>
    Property KSS As Integer = 0
    Property Detail As Integer = 0

    Private Sub frmKSS_Load(sender As Object, e As EventArgs) Handles Me.Load
        myConfig = clsKonfiguraceUser.GetSingleton

        ' Key 0 is a placeholder for "no task", listed first and followed by all tasks sorted by
        ' name; comboboxParse turns that key back into Nothing.
        Dim dict As New Dictionary(Of Integer, String)
        dict.Add(0, "(bez přiřazeného úkonu)")
        Dim listUkon As IOrderedQueryable(Of UKON) = (From pom In myContext.UKONs Order By pom.NAZEV Ascending)
        For Each polozka In listUkon.Select(Function(zaznam) New With {zaznam.ID, zaznam.NAZEV}).ToArray
            dict.Add(polozka.ID, polozka.NAZEV)
        Next
        PripojCombo(cmbUkon, dict, "key", "value", bsData, "UKON")
        ' Only the first binding of cmbUkon gets the Parse handler, so only the UKON column has
        ' the 0-to-null conversion.
        AddHandler CType(cmbUkon.DataBindings.Item(0), Binding).Parse, AddressOf comboboxParse

        PripojCombo(cmbZajisti, modul.CreateKSSPodporaDictionary, "key", "value", bsData, "KDOPODPORUZAJISTI")
        PripojCombo(cmbIntenzita, modul.CreateKSSIntenzitaPeceDictionary, "key", "value", bsData, "INTENZITAPECE")
        bsData.DataSource = tatoEntita
        ' Mono's BindingSource drops the designer's DataMember of a BindingSource whose source still initialises.
        bsPomucky.DataMember = NameOf(tatoEntita.KSSPOLOZKYPOMUCKies)

        ' Lookup list for the grid's way-of-providing column; it is a fixed dictionary, not read
        ' from the context.
        bsPomuckyZajisteni.DataSource = modul.CreateKSSPomuckyZajisteniDictionary

        NastavMaxLength(Me)
        NastavTransflueci(grdTabulkaView, myConfig)

        ' The form always opens as an MDI child of frmStart.
        MdiParent = frmStart

    End Sub

    Private Sub frmKSSPolozka_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Runs on every activation, so aids added in the catalogue agenda show up when the user
        ' comes back to this form.
        NactiComboPomucky()
    End Sub

    Private Sub frmKSS_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' A parent is attached only when the entity has none and a positive ID was given, so
        ' loaded items keep their stored parents.
        If tatoEntita.KSSKSS Is Nothing And KSS > 0 Then
            tatoEntita.KSSKSS = FindByID(Of KSS)(KSS, myContext)
        End If

        If tatoEntita.KSSPOTREBADETAILKSSPOTREBADETAIL Is Nothing And Detail > 0 Then
            tatoEntita.KSSPOTREBADETAILKSSPOTREBADETAIL = FindByID(Of KSSPOTREBADETAIL)(Detail, myContext)
        End If

        ' The caption needs KSSKSS, so a new item (ID 0) must be opened with KSS greater than 0.
        Me.Text = tatoEntita.KSSKSS.ToString
    End Sub

    Private Sub comboboxParse(sender As Object, e As ConvertEventArgs)
        ' Selecting the placeholder key 0 writes Nothing to the bound property, so the task column
        ' is stored as null, not as 0.
        If DirectCast(e.Value, Integer) = 0 Then
            e.Value = Nothing
        End If
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate pushes pending control edits into their bindings and EndEdit commits them to
        ' tatoEntita; the result is always True, so nothing here blocks saving.
        Me.Validate()
        bsData.EndEdit()


        Return True
    End Function

    Private Sub grdTabulkaView_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles grdTabulkaView.ValidateRow
        ' The focused row is checked, and a null or empty NAZEV marks it invalid and puts an error
        ' mark on the name column.
        Dim cenyValue As String = (TryCast(grdTabulkaView.GetRow(grdTabulkaView.FocusedRowHandle), KSSPOLOZKYPOMUCKY)).NAZEV

        If ((String.IsNullOrEmpty(cenyValue))) Then
            e.Valid = False
            grdTabulkaView.SetColumnError(colNAZEV, "Název pomůcky nemůže být prázdný")
        End If
    End Sub

    Private Sub grdTabulkaView_InvalidRowException(sender As Object, e As DevExpress.XtraGrid.Views.Base.InvalidRowExceptionEventArgs) Handles grdTabulkaView.InvalidRowException
        ' NoAction suppresses the grid's default error dialog; the user sees only the column error
        ' and stays on the invalid row.
        e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.NoAction
    End Sub

    Private Sub grdTabulka_KeyDown(sender As Object, e As KeyEventArgs) Handles grdTabulkaView.KeyDown
        If e.KeyCode = Keys.Delete Then
            ' Rows whose handle check gives a negative value, such as the new item row, are not
            ' deleted by the Delete key.
            If grdTabulkaView.GetRowHandle(grdTabulkaView.FocusedRowHandle) >= 0 Then
                SmazRadek()
            End If
        End If
    End Sub

    Private Sub grdTabulka_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles grdTabulkaView.RowCellClick
        ' The delete column works as a button: a click in one of its cells deletes the focused
        ' row, except on the new item row, where no icon is drawn either.
        If (e.Column.Equals(deleteColumn)) Then
            Dim info As GridHitInfo = grdTabulkaView.CalcHitInfo(e.Location)
            If (info.InRowCell) Then
                'Check whether the new item row is clicked.
                If (grdTabulkaView.IsNewItemRow(info.RowHandle)) Then
                    Return
                End If
                SmazRadek()
            End If
        End If
    End Sub

    Private Sub SmazRadek()
        With grdTabulkaView
            ' The confirmation text uses the row object's ToString; the row is removed from the
            ' parent collection and marked for deletion in the context, and any exception from
            ' these two steps is ignored.
            Dim dataItem As KSSPOLOZKYPOMUCKY = TryCast(grdTabulkaView.GetRow(grdTabulkaView.FocusedRowHandle), KSSPOLOZKYPOMUCKY)
            If DotazovaciHlaseni(String.Format("Opravdu chcete smazat: {0}?", dataItem)) = MsgBoxResult.Yes Then
                If dataItem IsNot Nothing Then
                    Try
                        tatoEntita.KSSPOLOZKYPOMUCKies.Remove(dataItem)
                        myContext.KSSPOLOZKYPOMUCKies.DeleteOnSubmit(dataItem)
                    Catch ex As Exception

                    End Try
                End If
                ' After the grid row is removed, SaveToDB is called on the shared context right
                ' away instead of waiting for the form's own save.
                grdTabulkaView.DeleteRow(grdTabulkaView.FocusedRowHandle)
                SaveToDB(myContext, True, False)

            End If
        End With

    End Sub

    Private Sub grdTabulkaView_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles grdTabulkaView.CustomDrawCell
        Try
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
            If e.Column.Equals(deleteColumn) Then
                If (view.IsNewItemRow(e.RowHandle)) Then
                    Return
                End If
                Dim rect = e.Bounds
                ' The 16x16 icon is centred by offsetting half the cell size minus 8; for a 40x20
                ' cell at (100,50), CInt(12) and CInt(2) place it at (112,52).
                e.Graphics.DrawImageUnscaled(My.Resources.delete16x16, rect.X + CInt(rect.Width / 2 - 8), rect.Y + CInt(rect.Height / 2 - 8))
                ' Handled stops the grid from painting the cell's default content under the icon.
                e.Handled = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolTipPomucky_GetActiveObjectInfo(sender As Object, e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles ToolTipPomucky.GetActiveObjectInfo
        If e.SelectedControl Is grdTabulka Then

            Dim info As DevExpress.Utils.ToolTipControlInfo = Nothing

            'Get the view at the current mouse position.
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(grdTabulka.GetViewAt(e.ControlMousePosition), DevExpress.XtraGrid.Views.Grid.GridView)
            If (view IsNot Nothing) Then
                Dim hi As GridHitInfo = view.CalcHitInfo(e.ControlMousePosition)

                If (hi.HitTest = GridHitTest.RowCell) Then
                    If (hi.Column.Equals(deleteColumn)) Then
                        If (grdTabulkaView.IsNewItemRow(hi.RowHandle)) Then
                            Return
                        End If
                        ' The tooltip key joins the hit-test name and row handle, so each row's
                        ' delete cell counts as a separate object and the tooltip refreshes when
                        ' the mouse moves between rows.
                        Dim str As Object = hi.HitTest.ToString & hi.RowHandle.ToString
                        info = New DevExpress.Utils.ToolTipControlInfo(str, "Odstranit pomůcku")
                    End If
                End If

                If (Not info Is Nothing) Then e.Info = info
            End If

        End If
    End Sub

    Private Sub frmKSSPotreba_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        Napoveda("Evidence_KSS")
    End Sub

    Private Sub cmbUkon_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbUkon.SelectedIndexChanged
        ' Both IPP links are usable only while the entity has a task, because both IPP lookups
        ' need it.
        lblIPPPopis.Enabled = tatoEntita.UKON.HasValue
        lblIPPRizika.Enabled = tatoEntita.UKON.HasValue
    End Sub

    Private Sub linkLabelPodpora_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkLabelPodpora.LinkClicked
        Dim menu As New ContextMenuStrip
        Dim lbl As LinkLabel = sender

        ' The menu is rebuilt from the catalogue procedure on every click, and each item's Tag
        ' holds its result row for mnuZpusobPodpory_Click.
        For Each podpora In myContext.SpKSSCisZpusobyPodpory.ToList
            Dim item As New ToolStripMenuItem()
            item.Text = podpora.NAZEV
            item.Tag = podpora
            menu.Items.Add(item)
            AddHandler item.Click, AddressOf mnuZpusobPodpory_Click
        Next
        ' Disposal is posted with BeginInvoke, so the menu is not disposed while it is still
        ' raising its own events.
        AddHandler menu.Closed, Sub() Me.BeginInvoke(New MethodInvoker(AddressOf menu.Dispose))

        ' The menu opens next to the label's right edge, level with its top.
        menu.Show(lbl, lbl.Width, 0)
    End Sub

    Private Sub mnuZpusobPodpory_Click(sender As Object, e As EventArgs)
        Dim mnuItem As ToolStripMenuItem = sender

        Dim podpora As SpKSSCisZpusobyPodporyResult = mnuItem.Tag

        ' An empty field is replaced; otherwise the text is added on a new line, so "A" plus a
        ' pick of "B" becomes "A", newline, "B".
        If String.IsNullOrEmpty(tatoEntita.ZPUSOBPODPORY) Then
            tatoEntita.ZPUSOBPODPORY = podpora.ZNENI
        Else
            Dim s As New System.Text.StringBuilder(tatoEntita.ZPUSOBPODPORY)
            s.AppendLine()
            s.Append(podpora.ZNENI)
            tatoEntita.ZPUSOBPODPORY = s.ToString
        End If

    End Sub

    Private Sub linkLabelUpravitSeznamPodpory_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkLabelUpravitSeznamPodpory.LinkClicked
        ' The edited list is read the next time the menu is opened, because
        ' linkLabelPodpora_LinkClicked queries it on each click.
        NahrajAgendu(TypAgendy.KSS_ZpusobyPodpory, Nothing)
    End Sub

    Private Sub lblIPPPopis_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblIPPPopis.LinkClicked
        ' Three separate messages tell apart a missing task, no current IPP for the parent client
        ' and task, and an IPP without a description.
        If tatoEntita.UKON Is Nothing Then
            InformacniHlaseni("Nemohu načíst popis z IPP, protože není vybrán Úkon.")
            Return
        End If

        ' Only the first row of the procedure result is used.
        Dim ipp As SpKSSRizikaPopisIPPResult = myContext.SpKSSRizikaPopisIPP(tatoEntita.KSSKSS.KLIENT, tatoEntita.UKON).FirstOrDefault

        If ipp Is Nothing Then
            InformacniHlaseni("Nemohu načíst popis z IPP, protože neexistuje aktuální IPP s vybraným úkonem.")
            Return
        End If

        If String.IsNullOrEmpty(ipp.POPIS) Then
            InformacniHlaseni("Aktuální IPP neobsahuje popis.")
            Return
        End If

        If String.IsNullOrEmpty(tatoEntita.ZPUSOBPODPORY) Then
            tatoEntita.ZPUSOBPODPORY = ipp.POPIS
        Else
            Dim s As New System.Text.StringBuilder(tatoEntita.ZPUSOBPODPORY)
            s.AppendLine()
            s.Append(ipp.POPIS)
            tatoEntita.ZPUSOBPODPORY = s.ToString
        End If
    End Sub

    Private Sub linkLabelRizika_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkLabelRizika.LinkClicked
        Dim menu As New ContextMenuStrip
        Dim lbl As LinkLabel = sender

        For Each riziko In myContext.SpKSSCisRizika.ToList
            Dim item As New ToolStripMenuItem()
            item.Text = riziko.NAZEV
            item.Tag = riziko
            menu.Items.Add(item)
            AddHandler item.Click, AddressOf mnuRizika_Click
        Next
        AddHandler menu.Closed, Sub() Me.BeginInvoke(New MethodInvoker(AddressOf menu.Dispose))

        menu.Show(lbl, lbl.Width, 0)
    End Sub

    Private Sub mnuRizika_Click(sender As Object, e As EventArgs)
        Dim mnuItem As ToolStripMenuItem = sender

        Dim riziko As SpKSSCisRizikaResult = mnuItem.Tag

        If String.IsNullOrEmpty(tatoEntita.RIZIKA) Then
            tatoEntita.RIZIKA = riziko.ZNENI
        Else
            Dim s As New System.Text.StringBuilder(tatoEntita.RIZIKA)
            s.AppendLine()
            s.Append(riziko.ZNENI)
            tatoEntita.RIZIKA = s.ToString
        End If

    End Sub

    Private Sub linkLabelUpravitSeznamRizik_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkLabelUpravitSeznamRizik.LinkClicked
        NahrajAgendu(TypAgendy.KSS_Rizika, Nothing)
    End Sub

    ''' <summary>
    ''' Works like lblIPPPopis_LinkClicked but reads the RIZIKA column of the same procedure result
    ''' and appends it to the risk field.
    ''' </summary>
    Private Sub lblIPPRizika_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblIPPRizika.LinkClicked
        If tatoEntita.UKON Is Nothing Then
            InformacniHlaseni("Nemohu načíst rizika z IPP, protože není vybrán Úkon.")
            Return
        End If

        Dim ipp As SpKSSRizikaPopisIPPResult = myContext.SpKSSRizikaPopisIPP(tatoEntita.KSSKSS.KLIENT, tatoEntita.UKON).FirstOrDefault

        If ipp Is Nothing Then
            InformacniHlaseni("Nemohu načíst rizika z IPP, protože neexistuje aktuální IPP s vybraným úkonem.")
            Return
        End If

        If String.IsNullOrEmpty(ipp.RIZIKA) Then
            InformacniHlaseni("Aktuální IPP neobsahuje popis rizika.")
            Return
        End If

        If String.IsNullOrEmpty(tatoEntita.RIZIKA) Then
            tatoEntita.RIZIKA = ipp.RIZIKA
        Else
            Dim s As New System.Text.StringBuilder(tatoEntita.RIZIKA)
            s.AppendLine()
            s.Append(ipp.RIZIKA)
            tatoEntita.RIZIKA = s.ToString
        End If
    End Sub

    Private Sub NactiComboPomucky()
        With cmbPomucky.Properties.Items
            ' EndUpdate sits in Finally, so the combo's item list is unlocked even if the
            ' catalogue query fails.
            .BeginUpdate()
            Try
                .Clear()
                For Each pom In myContext.SpKSSCisPomucky.ToList
                    ' Only names are added, so the combo offers plain text values, not records.
                    .Add(pom.NAZEV)
                Next
            Finally
                .EndUpdate()
            End Try

        End With
    End Sub

    Private Sub linkLabelUpravitSeznamPomucek_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkLabelUpravitSeznamPomucek.LinkClicked
        ' The edited aid catalogue reaches cmbPomucky through NactiComboPomucky when this form is
        ' activated again.
        NahrajAgendu(TypAgendy.KSS_Pomucky, Nothing)
    End Sub

End Class
