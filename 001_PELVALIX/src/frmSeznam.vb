' Shows a list of objects in a grid so the user can tick rows, and returns the Integer values of
' the ticked ones. The constructor uses reflection to check that the first item's vyberFieldName
' property is Boolean and its hodnotaFieldName property is Integer, then binds the list to bsData.
' Load fills the grid and makes only the tick column editable. Buttons and clicks on the tick
' column header set ticks through OznacitRadky, and typed letters open the find panel.
' GetVybraneHodnoty returns ticked values only if the form was closed through SaveData.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Public Class frmSeznam
   Dim myContext As DDataContext
   Dim tatoEntita As Object
   Dim vyberFieldName As String
   Dim hodnotaFieldName As String
   Dim dataSource As IList = Nothing
   Dim myUzivatelKonfigurace As clsKonfiguraceUser = Nothing

   ''' <summary>
   ''' Set only by SaveData; without it GetVybraneHodnoty returns an empty array, so closing the
   ''' form any other way counts as cancel.
   ''' </summary>
   Private priznakTlacitkoOK As Boolean = False
   ''' <summary>
   ''' The value the next header click will write; the all-rows buttons preset it to the opposite of
   ''' what they just did.
   ''' </summary>
   Private oznacit As Boolean = True 'nastav đíká, zda mám označit vše nebo odznačit vše

   ''' <summary>
   ''' On an empty list or wrong property types, Exit Sub leaves dataSource Nothing and bsData
   ''' unbound, so Load finds no rows and calls Close; the error text is shown only under IsIDE.
   ''' </summary>
   Public Sub New(ByVal bs As IList, vyberFieldName As String, hodnotaFieldName As String, Optional ByVal hlaskaPrazdnaKolekce As String = "Kolekce seznamu je prázdná.")

      ' This call is required by the designer.
      InitializeComponent()

      Me.vyberFieldName = vyberFieldName
      Me.hodnotaFieldName = hodnotaFieldName

      If bs.Count > 0 Then


         Dim aktEntita As Object = bs.Item(0)
         Dim aktType As Type = aktEntita.GetType

         Try
            ' Only the first item is tested, so every item must expose the same two properties; a
            ' missing property makes GetProperty give Nothing and the call throws, which also
            ' lands in Catch.
            Dim x As Boolean = DirectCast(aktType.GetProperty(vyberFieldName).GetValue(aktEntita, Nothing), Boolean)
         Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni("vyberFieldName není typu Boolean")
            Exit Sub
         End Try

         Try
            Dim x As Integer = DirectCast(aktType.GetProperty(hodnotaFieldName).GetValue(aktEntita, Nothing), Integer)
         Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni("hodnotaFieldName není typu Integer")
            Exit Sub
         End Try


      Else

         If IsIDE() Then ChyboveHlaseni(hlaskaPrazdnaKolekce)
         Exit Sub

      End If

      Me.dataSource = bs
      Me.bsData.DataSource = bs

   End Sub


   Private Sub frmSeznam_Load(sender As Object, e As EventArgs) Handles MyBase.Load

      If bsData.Count = 0 Then Close()

      myContext = GetContext(False)
      myUzivatelKonfigurace = clsKonfiguraceUser.GetSingleton


      NatahniDataDXGrid(grdTabulka, bsData, myUzivatelKonfigurace, Nothing, False, Nothing, False)
      grdTabulkaView.BestFitMaxRowCount = -1

      '-------------------pro ty co nemají vyber. jen radek editovat()
      For Each c As DevExpress.XtraGrid.Columns.GridColumn In grdTabulkaView.Columns
         ' Every column except the tick column is read-only.
         If c.FieldName <> vyberFieldName Then
            c.OptionsColumn.AllowEdit = False
            If c.FieldName = "Barva" Then CreateGridColumnBarevneKoleckoRIP(grdTabulkaView, "Barva", "Barva", True)

         Else
            ' The tick column cannot be sorted, grouped or filtered, so clicking its header does
            ' not sort the grid.
            c.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
            c.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
            c.OptionsFilter.AllowFilter = False
         End If
      Next

      grdTabulkaView.BestFitColumns()
   End Sub


   ''' <summary>
   ''' AndClose is ignored; the form always closes and reports success.
   ''' </summary>
   Protected Function SaveData(Optional ByVal AndClose As Boolean = True) As Boolean
      priznakTlacitkoOK = True
      Me.Close()
      Return True
   End Function

   Private Sub frmSeznam_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
      Napoveda("")
   End Sub

   Private Sub _tl_2_Click(sender As System.Object, e As System.EventArgs) Handles _tl_2.Click
      Napoveda("")
   End Sub

   Private Sub btnFiltrovat_Click(sender As Object, e As EventArgs) Handles btnFiltrovat.Click
      ' Toggles the find panel.
      If grdTabulkaView.IsFindPanelVisible Then
         grdTabulkaView.HideFindPanel()
      Else
         grdTabulkaView.ShowFindPanel()
      End If


   End Sub


   ''' <summary>
   ''' After ticking every row, the next header click unticks.
   ''' </summary>
   Private Sub btnOznacitVse_Click(sender As Object, e As EventArgs) Handles btnOznacitVse.Click
      OznacitRadky(True, False)
      oznacit = False 'tohle je na toggl
   End Sub

   Private Sub btnOznacitViditelne_Click(sender As Object, e As EventArgs) Handles btnOznacitViditelne.Click
      OznacitRadky(True, True)

   End Sub

   Private Sub btnOdznacitVse_Click(sender As Object, e As EventArgs) Handles btnOdznacitVse.Click
      OznacitRadky(False, False)
      oznacit = True 'tohle je na toggl
   End Sub

   Private Sub btnOdznacitViditelne_Click(sender As Object, e As EventArgs) Handles btnOdznacitViditelne.Click
      OznacitRadky(False, True)

   End Sub

   Private Sub grdTabulka_Click(sender As Object, e As EventArgs) Handles grdTabulkaView.Click

      Dim abc As GridView
      abc = DirectCast(sender, GridView)


      'get Mouse coordinates in a client's coordinate system
      Dim pt As Point = abc.GridControl.PointToClient(MousePosition)

      'get mouse coordinates as GridHitInfo
      Dim info As GridHitInfo = abc.CalcHitInfo(pt)

      ' Only a left click on the tick column header counts; it applies oznacit to the rows on
      ' screen, then flips it, e.g. True ticks them and the next click unticks them.
      If DirectCast(e, DevExpress.Utils.DXMouseEventArgs).Button = Windows.Forms.MouseButtons.Left And info.InColumn Then

         If info.Column.FieldName = vyberFieldName Then
            OznacitRadky(oznacit, True)
            oznacit = Not oznacit

         End If

      End If


   End Sub

   ''' <summary>
   ''' A letter, a digit or one of the listed Czech letters starts a find-panel search with that one
   ''' character.
   ''' </summary>
   Private Sub grdTabulkaView_KeyPress(sender As Object, e As KeyPressEventArgs) Handles grdTabulkaView.KeyPress

      Dim abc As String
      abc = e.KeyChar.ToString


      Dim myR As New System.Text.RegularExpressions.Regex("[a-zA-Z0-9ěščřžýáíéúů]")
      If myR.IsMatch(abc) Then
         e.Handled = True

         grdTabulkaView.ApplyFindFilter(abc)
         grdTabulkaView.ShowFindPanel()

         ' The panel's editor is private, so reflection reads FindPanel from the view and then its
         ' teFind field.
         Dim teFind As TextEdit = CType(GetType(DevExpress.XtraGrid.Controls.FindControl).InvokeMember("teFind",
                                                                          Reflection.BindingFlags.NonPublic Or
                                                                           Reflection.BindingFlags.Instance Or
                                                                          Reflection.BindingFlags.GetField,
                                                                          Nothing,
                                                                          GetType(DevExpress.XtraGrid.Views.Base.ColumnView).InvokeMember("FindPanel",
                                                                          System.Reflection.BindingFlags.NonPublic Or
                                                                          System.Reflection.BindingFlags.Instance Or
                                                                          System.Reflection.BindingFlags.GetProperty,
                                                                          Nothing,
                                                                          grdTabulkaView,
                                                                          New Object() {}), New Object() {}), TextEdit)

         ' Deferred until the panel has taken the text, so the caret ends after the first
         ' character and further typing appends to it.
         BeginInvoke(New Action(Sub() teFind.SelectionStart = teFind.Text.Length))
      End If

   End Sub


   ''' <summary>
   ''' Scans the whole bound list in its own order; e.g. ticked items with values 5 and 9 give {5,
   ''' 9}.
   ''' </summary>
   Public Function GetVybraneHodnoty() As Integer()

      Dim vystup As New List(Of Integer)

      If Not priznakTlacitkoOK Then Return vystup.ToArray

      For Each en As Object In dataSource

         Dim type As Type = en.GetType

         Dim vyber As Boolean = DirectCast(type.GetProperty(vyberFieldName).GetValue(en, Nothing), Boolean)
         If vyber Then vystup.Add(DirectCast(type.GetProperty(hodnotaFieldName).GetValue(en, Nothing), Integer))
      Next

      Return vystup.ToArray

   End Function

   ''' <summary>
   ''' Counts ticked items across the whole list, whatever the grid filter shows.
   ''' </summary>
   Private Function PocetOznacenychRadku() As Integer
      Dim aktCount As Integer = 0

      For Each en As Object In dataSource

         Dim type As Type = en.GetType
         Dim vyber As Boolean = DirectCast(type.GetProperty(vyberFieldName).GetValue(en, Nothing), Boolean)
         If vyber Then aktCount += 1
      Next

      Return aktCount
   End Function


   Private Sub OznacitRadky(vybrat As Boolean, Optional ByVal visibleOnly As Boolean = False)


      For i As Integer = 0 To grdTabulkaView.RowCount - 1
         ' With visibleOnly the row must be shown in the view; rows for which GetRow gives Nothing
         ' are skipped.
         Dim ano As Boolean = (grdTabulkaView.IsRowVisible(i) = RowVisibleState.Visible Or
            Not visibleOnly) AndAlso
            grdTabulkaView.GetRow(i) IsNot Nothing

         If ano Then grdTabulkaView.SetRowCellValue(i, vyberFieldName, vybrat)

      Next


      ' Refreshes the bound controls so the grid shows the values written above.
      bsData.ResetBindings(False)
   End Sub

   ''' <summary>
   ''' Keeps the label showing the number of ticked items.
   ''' </summary>
   Private Sub bsData_CurrentChanged(sender As Object, e As EventArgs) Handles bsData.CurrentChanged
      lblPocetRadku.Text = CStr(PocetOznacenychRadku())
   End Sub

   ''' <summary>
   ''' The OK button; it is the only path that sets priznakTlacitkoOK.
   ''' </summary>
   Private Sub _tl_0_Click(sender As System.Object, e As System.EventArgs) Handles _tl_0.Click
      SaveData(True)
   End Sub

End Class
