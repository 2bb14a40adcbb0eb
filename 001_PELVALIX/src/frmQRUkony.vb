' Edits a QR record and the list of tasks attached to it, shown in a DevExpress grid where each
' task can be ticked, given a minute count and put in order. The ID setter picks or creates the
' entity, Load binds it, and Shown fills the grid from FnQrMulti, so ID has to be set before the
' form is shown. Ticked rows carry a running PORADI from 1 upward, while unticked rows hold 99999,
' which the display handler shows as blank and the sort pushes to the bottom. Checkbox edits,
' header clicks and the up/down buttons all maintain that numbering. Saving writes the entity
' first and then sends the ticked tasks, in PORADI order, to SpQRMultiSet.
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.Data.Linq.SqlClient
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports DevExpress.XtraPrinting

Public Class frmQRUkony
	Implements IEditForm

#Region "Declarations"

  Private tatoEntita As QR = Nothing
  Private myConfig As clsKonfiguraceUser
	Private isLoading As Boolean  'Pokud se načítají data do gridu, nastavuje se true. V takovém době nemá význam volat výpočty.
  Private ukony As List(Of FnQrMultiResult) = New List(Of FnQrMultiResult)
  Public Rozhodnuti As Integer

#Region "Propertis"
  ''' <summary>
  ''' Assigning the ID also opens a fresh data context, which the entity, the later FnQrMulti call
  ''' and the SpQRMultiSet call all share; 0 creates a new unsaved QR.
  ''' </summary>
  Public Overrides Property ID() As Integer Implements IEditForm.ID
    Set(ByVal Value As Integer)
      '  pokud je zadáno ID = 0, pak to znamená, že budeme vkládat novou entitu
      myContext = GetContext(True)
      If Value = 0 Then
        tatoEntita = New QR
      Else
        tatoEntita = FindByID(Of QR)(Value, myContext)
      End If
    End Set
    Get
      If tatoEntita Is Nothing Then
        Return 0
      Else
        Return tatoEntita.ID
      End If
    End Get
  End Property

#End Region

#End Region

#Region "Load, Shown, Nastaveni Inicializace a Create Modulu"

  ''' <summary>
  ''' The check editor is created and registered here, before LoadTabulka builds the columns, so
  ''' that this one instance and its EditValueChanged handler exist when the tick column is assigned
  ''' its editor.
  ''' </summary>
  Private Sub frmQRUkon_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    myConfig = clsKonfiguraceUser.GetSingleton
    rItemCheckEdit = New RepositoryItemCheckEdit
    Me.grdTabulka.RepositoryItems.Add(rItemCheckEdit)

    bsData.DataSource = tatoEntita
    NastavMaxLength(Me)
  End Sub

  Private Sub frmQRUkony_Shown(sender As Object, e As EventArgs) Handles Me.Shown
    ' Copies the caller-supplied Rozhodnuti into the entity only when ROZHODNUTIROZHODNUTI is
    ' empty and the value is positive. This is done before the grid loads because LoadTabulka
    ' passes tatoEntita.ROZHODNUTI to FnQrMulti.
    If tatoEntita.ROZHODNUTIROZHODNUTI Is Nothing And Rozhodnuti > 0 Then
      tatoEntita.ROZHODNUTI = Rozhodnuti
    End If

		LoadTabulka()

  End Sub


  Private Sub grdTabulkaView_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles grdTabulkaView.CellValueChanged
    If e.Column.FieldName = vyberFieldName Then
      Dim ukon As FnQrMultiResult = TryCast(grdTabulkaView.GetRow(e.RowHandle), FnQrMultiResult)
      If ukon IsNot Nothing Then
        If e.Value.Equals(True) Then
          ' Ticking appends the task after the highest order already in use and ignores the 99999
          ' sentinel. With ticked orders 1, 2 and 3, the new task gets 4. When nothing is ticked,
          ' Max yields Nothing, GetValueOrDefault gives 0, and the first task gets 1.
          ukon.PORADI = ukony.Where(Function(u) u.PORADI < 99999).Max(Function(u) u.PORADI).GetValueOrDefault() + 1
        ElseIf e.Value.Equals(False) Then
          ' Unticking parks the task at the 99999 sentinel, which the display shows as a blank
          ' cell.
          ukon.PORADI = 99999
        End If
      End If
    End If

  End Sub

  ''' <summary>
  ''' Načte data do tabulky.
  ''' </summary>
  Private Sub LoadTabulka()
    ' The second OrderBy becomes the primary key. Because LINQ sorting is stable, the earlier name
    ' order survives among equal PORADI values, so the list comes back ordered by PORADI and then
    ' by U_NAZEV.
    ukony = (myContext.FnQrMulti(tatoEntita.ID, tatoEntita.ROZHODNUTI).OrderBy(Function(f) f.U_NAZEV).OrderBy(Function(f) f.PORADI)).ToList
    bsTabulka.DataSource = ukony

    ' isLoading is held true only while the grid columns are rebuilt below.
    isLoading = True
    NatahniDataDXGrid(grdTabulka, bsTabulka, myConfig, {"U_ID", "U_BARVA"}, False, Nothing, False)

    Dim sloupce = New List(Of DXGridSloupec)
    sloupce.Add(New DXGridSloupec(vyberFieldName, " "))
    sloupce.Add(New DXGridSloupec("U_NAZEV", "Úkon"))
    sloupce.Add(New DXGridSloupec("MINUT", "Minut"))
    sloupce.Add(New DXGridSloupec("PORADI", "Pořadí"))

    UpravSloupceDXGrid(grdTabulka, sloupce)

    CreateGridColumnBarevneKolecko(grdTabulkaView, "U_NAZEV", "U_BARVA", False)
    grdTabulkaView.BestFitColumns()

    isLoading = False

    ' Only the tick and MINUT columns stay editable. Those two columns instead lose sorting,
    ' grouping and filtering, so the user cannot reorder the grid by them.
    For Each col As GridColumn In grdTabulkaView.Columns
      If col.FieldName <> vyberFieldName And col.FieldName <> "MINUT" Then
        col.OptionsColumn.AllowEdit = False
      Else
        col.OptionsColumn.AllowSort = DefaultBoolean.False
        col.OptionsColumn.AllowGroup = DefaultBoolean.False
        col.OptionsFilter.AllowFilter = False
      End If
    Next

    ' PORADI ascending puts ticked tasks first in their chosen order, and tick state descending
    ' plus name ascending order the rest. BeginSort and EndSort batch the change into one re-sort,
    ' and Finally makes sure EndSort runs even if a column lookup fails.
    Try
      grdTabulkaView.BeginSort()
      grdTabulkaView.ClearSorting()
      grdTabulkaView.Columns("PORADI").SortOrder = ColumnSortOrder.Ascending
      grdTabulkaView.Columns(vyberFieldName).SortOrder = ColumnSortOrder.Descending
      grdTabulkaView.Columns("U_NAZEV").SortOrder = ColumnSortOrder.Ascending
    Finally
      grdTabulkaView.EndSort()
    End Try

    grdTabulkaView.Columns(vyberFieldName).ColumnEdit = rItemCheckEdit

		VypisPocetOznacenychRadku()

	End Sub


#End Region

#Region "Private Members"

#Region "Checkboxy a Odpočet"

  Private WithEvents rItemCheckEdit As RepositoryItemCheckEdit
  Private Const vyberFieldName As String = "OZNACEN"

  ''' <summary>
  ''' PostEditor pushes the checkbox value from the in-place editor into the row at once, instead of
  ''' waiting for the cell to lose focus. That way CellValueChanged assigns PORADI and the count
  ''' label updates on each click.
  ''' </summary>
  Private Sub rItemCheckEdit_EditValueChanged(sender As Object, e As EventArgs) Handles rItemCheckEdit.EditValueChanged
    If grdTabulkaView.PostEditor Then
      grdTabulkaView.UpdateCurrentRow()
			VypisPocetOznacenychRadku()
    End If
  End Sub

#End Region

#End Region

#Region "Handlery"


  Private Sub grdTabulkaView_CustomColumnDisplayText(sender As Object, e As CustomColumnDisplayTextEventArgs) Handles grdTabulkaView.CustomColumnDisplayText
		' The sentinel 99999 is shown as an empty cell so unticked tasks display no order; any
		' other value is shown as its number.
		If e.Column.FieldName = "PORADI" AndAlso e.Value IsNot Nothing AndAlso TypeOf e.Value Is Integer? Then
			Dim val As Integer? = CType(e.Value, Integer?)
			If val IsNot Nothing Then
				If val.Value = 99999 Then
					e.DisplayText = ""
				Else
					e.DisplayText = val.Value
				End If
			End If
		End If
	End Sub

#End Region

	Protected Overrides Function prepareToSave() As Boolean
		' Validate and EndEdit push pending edits from the bound controls into tatoEntita before
		' the base class saves it.
		Me.Validate()
		bsData.EndEdit()

		Return True
	End Function

	Protected Overrides Function SaveData(Optional ByVal AndClose As Boolean = True) As Boolean
		' The ticked tasks are stored once the QR code is saved and has its ID.
		If Not MyBase.SaveData(False) Then Return False
		SetUkony()
		If AndClose Then Me.Close()
		Return True
	End Function

	Private Sub SetUkony()
		Dim ukony = GetOznacene()
		' Both arrays are built from the same list in the same order, so position n of the ID
		' string pairs with position n of the minutes string. For example, ticked tasks 7 (30 min)
		' and 3 (15 min), in that order, are sent as "7,3" and "30,15".
		Dim ids() As Integer? = ukony.Select(Function(f) f.U_ID).ToArray
		Dim minuty() As Integer? = ukony.Select(Function(f) f.MINUT).ToArray
		myContext.SpQRMultiSet(tatoEntita.ID, String.Join(",", ids), String.Join(",", minuty))

	End Sub

#Region "Označení na kliknutí"

  ''' <summary>
  ''' Left-clicking the header of the tick column toggles every row: the first click ticks all rows,
  ''' the next unticks them, alternating through oznacit.
  ''' </summary>
  Private Sub grdTabulka_Click(sender As Object, e As EventArgs) Handles grdTabulkaView.Click
    Dim grid As GridView = CType(sender, GridView)
    Dim pt As Point = grid.GridControl.PointToClient(Control.MousePosition)
    Dim info As GridHitInfo = grid.CalcHitInfo(pt)
    If CType(e, DXMouseEventArgs).Button = MouseButtons.Left And info.InColumn AndAlso info.Column.FieldName = vyberFieldName Then
      OznacitRadky(oznacit)
      oznacit = Not oznacit
		End If
  End Sub

#Region "Oznacit radky nize"

  ''' <summary>
  ''' Holds the next action for a header click on the tick column; it starts as tick all.
  ''' </summary>
  Private oznacit As Boolean = True

  ''' <summary>
  ''' Typing a letter, a digit or one of the listed Czech lowercase letters in the grid opens the
  ''' find panel already filtered by that character, so a search starts without first focusing the
  ''' panel.
  ''' </summary>
  Private Sub grdTabulkaView_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles grdTabulkaView.KeyPress
    Dim znak = e.KeyChar.ToString()
    Dim rgx = New Regex("[a-zA-Z0-9ěščřžýáíéúů]")

    If rgx.IsMatch(znak) = True Then

      e.Handled = True
      grdTabulkaView.ApplyFindFilter(znak)
      grdTabulkaView.ShowFindPanel()

      ' The find panel's text box is not public, so it is fetched by reflection through the
      ' non-public FindPanel property of ColumnView and the teFind field of FindControl. If those
      ' internal members are renamed in the library, InvokeMember throws.
      Dim gridControlFindControl As TextEdit = GetType(DevExpress.XtraGrid.Controls.FindControl).InvokeMember("teFind", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.GetField, Nothing, GetType(ColumnView).InvokeMember("FindPanel", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.GetProperty, Nothing, grdTabulkaView, New Object() {}), New Object() {})
      ' BeginInvoke defers this step until the key press has been handled and the panel is shown.
      ' It passes SelectionStart and the text length to InlineAssignHelper.
      Me.BeginInvoke(New Action(Function() InlineAssignHelper(gridControlFindControl.SelectionStart, gridControlFindControl.Text.Length)))

    End If

  End Sub

#End Region

#End Region


#Region "Pomocné metody"

  ''' <summary>
  ''' Walks the rows currently in the view, not the bound list, and keeps ticked tasks with more
  ''' than 0 minutes. They are returned in PORADI order for SetUkony.
  ''' </summary>
  Private Function GetOznacene() As List(Of FnQrMultiResult)
    Dim oznacene As New List(Of FnQrMultiResult)
    For i As Integer = 0 To grdTabulkaView.RowCount - 1
      Dim row = grdTabulkaView.GetRow(i)
      If row IsNot Nothing AndAlso TypeOf row Is FnQrMultiResult Then
        Dim ukon As FnQrMultiResult = row
        If ukon.OZNACEN And ukon.MINUT > 0 Then
          oznacene.Add(ukon)
        End If
      End If
    Next
    Return oznacene.OrderBy(Function(f) f.PORADI).ToList()
  End Function

  Private Sub VypisPocetOznacenychRadku()
    Dim p = PocetOznacenychRadku()
    ' Up to 5 ticked tasks shows just the count in black, 6 to 10 adds an orange readability
    ' warning, and 11 or more shows a crimson one. For example, 7 ticked tasks gives "7." followed
    ' by the orange text.
    Select Case p
      Case Is <= 5
        lblPocetNadpis.ForeColor = Color.Black
        lblPocetRadku.ForeColor = Color.Black
        lblPocetRadku.Text = p
      Case Is <= 10
        lblPocetNadpis.ForeColor = Color.Black
        lblPocetRadku.ForeColor = Color.DarkOrange
        lblPocetRadku.Text = $"{p}. Počet úkonů je vysoký, je možné, že QR kód bude obtížněji čitelný."
      Case Else
        lblPocetNadpis.ForeColor = Color.Black
        lblPocetRadku.ForeColor = Color.Crimson
        lblPocetRadku.Text = $"{p}. Počet úkonů je velmi vysoký, je možné, že QR kód nebude čitelný!"
    End Select

  End Sub

  Private Function PocetOznacenychRadku() As Integer
    Dim res As Integer = 0
    ' Counts over the bound list rather than the grid rows, so rows hidden by a find filter are
    ' still counted.
    For Each item As FnQrMultiResult In CType(bsTabulka.DataSource, List(Of FnQrMultiResult))
      If item.OZNACEN Then
        res += 1
			End If
    Next
    Return res
	End Function

  Private Sub OznacitRadky(vybrat As Boolean, Optional visibleOnly As Boolean = False)
    For i As Integer = 0 To grdTabulkaView.RowCount - 1
      ' And-type operators bind tighter than Or. A row therefore qualifies when it is visible, or
      ' when visibleOnly is False and the row has data; with the default False, every row with
      ' data is changed.
      If grdTabulkaView.IsRowVisible(i) = RowVisibleState.Visible Or Not visibleOnly AndAlso grdTabulkaView.GetRow(i) IsNot Nothing Then
        grdTabulkaView.SetRowCellValue(i, vyberFieldName, vybrat)

        ' New orders follow the current grid row positions, so ticking all of three rows numbers
        ' them 1, 2 and 3. Unticking gives each row the 99999 sentinel.
        Dim p As Integer = If(vybrat, i + 1, 99999)
        grdTabulkaView.SetRowCellValue(i, "PORADI", p)
      End If
    Next

    bsData.ResetBindings(False)

    VypisPocetOznacenychRadku()

  End Sub

#End Region

  ''' <summary>
  ''' The up/down buttons are enabled only while the focused row is ticked; on a row without data
  ''' they keep their previous state.
  ''' </summary>
  Private Sub grdTabulkaView_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles grdTabulkaView.FocusedRowChanged
    Dim row = grdTabulkaView.GetRow(e.FocusedRowHandle)
    If row IsNot Nothing AndAlso TypeOf row Is FnQrMultiResult Then
      Dim ukon As FnQrMultiResult = row
      btnNahoru.Enabled = ukon.OZNACEN
      btnDolu.Enabled = ukon.OZNACEN
		End If
	End Sub

  Private Sub btnNahoru_Click(sender As Object, e As EventArgs) Handles btnNahoru.Click
    Dim row = grdTabulkaView.GetRow(grdTabulkaView.FocusedRowHandle)
    If row IsNot Nothing AndAlso TypeOf row Is FnQrMultiResult Then
      Dim ukon As FnQrMultiResult = row
      If Not ukon.OZNACEN Then Return
      If ukon.PORADI = 1 Then Return
      ' Moving up swaps orders with the task one position earlier: a task at 3 becomes 2, and the
      ' task at 2 becomes 3. At order 1, or when no task holds the previous number, nothing
      ' changes.
      Dim dalsiUkon As FnQrMultiResult = ukony.Where(Function(u) u.PORADI = ukon.PORADI - 1).FirstOrDefault()
      If dalsiUkon IsNot Nothing Then
        ukon.PORADI -= 1
        dalsiUkon.PORADI += 1

        ' The sort is re-applied so the grid reorders its rows to match the swapped PORADI values.
        Try
          grdTabulkaView.BeginSort()
          grdTabulkaView.ClearSorting()
          grdTabulkaView.Columns("PORADI").SortOrder = ColumnSortOrder.Ascending
          grdTabulkaView.Columns(vyberFieldName).SortOrder = ColumnSortOrder.Descending
          grdTabulkaView.Columns("U_NAZEV").SortOrder = ColumnSortOrder.Ascending
        Finally
          grdTabulkaView.EndSort()
        End Try
      End If
    End If
  End Sub

  Private Sub btnDolu_Click(sender As Object, e As EventArgs) Handles btnDolu.Click
    Dim row = grdTabulkaView.GetRow(grdTabulkaView.FocusedRowHandle)
    If row IsNot Nothing AndAlso TypeOf row Is FnQrMultiResult Then
      Dim ukon As FnQrMultiResult = row
      If Not ukon.OZNACEN Then Return
      ' A task at the sentinel cannot move down. Otherwise it swaps with the task holding the next
      ' number, so the last ticked task, which has no successor, stays where it is.
      If ukon.PORADI >= 99999 Then Return
      Dim dalsiUkon As FnQrMultiResult = ukony.Where(Function(u) u.PORADI = ukon.PORADI + 1).FirstOrDefault()
      If dalsiUkon IsNot Nothing Then
        ukon.PORADI += 1
        dalsiUkon.PORADI -= 1

        Try
          grdTabulkaView.BeginSort()
          grdTabulkaView.ClearSorting()
          grdTabulkaView.Columns("PORADI").SortOrder = ColumnSortOrder.Ascending
          grdTabulkaView.Columns(vyberFieldName).SortOrder = ColumnSortOrder.Descending
          grdTabulkaView.Columns("U_NAZEV").SortOrder = ColumnSortOrder.Ascending
        Finally
          grdTabulkaView.EndSort()
        End Try
      End If
    End If
  End Sub

  Private Sub grdTabulkaView_ValidateRow(sender As Object, e As ValidateRowEventArgs) Handles grdTabulkaView.ValidateRow
    ' CInt turns an empty MINUT into 0, so a blank cell fails the same way as zero or a negative
    ' value. The grid keeps the row invalid until a positive count is entered.
    Dim hrs = CInt((TryCast(sender, GridView)).GetRowCellValue(e.RowHandle, "MINUT"))
    If hrs <= 0 Then
      Me.grdTabulkaView.SetColumnError(Me.grdTabulkaView.Columns("MINUT"), "Hodnota musí být větší než 0.")
      e.Valid = False
    End If
  End Sub

  Private Sub frmQRUkon_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
    ' Passes the help topic key "QR_kody_multi" to Napoveda.
    Napoveda("QR_kody_multi")
  End Sub
End Class
