Imports System.IO
Imports DevExpress.XtraLayout.Customization
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports System.Reflection
Imports DevExpress.Utils

''' <summary>
''' Shows a read-only lookup grid in a window placed under a given control and reports the row the
''' user picks. The constructor restores this user's saved grid layout and find-panel text for the
''' agenda. The window then aligns its right edge with the control. Choosing a row by OK, Enter or
''' double-click raises okClicked with the row's ID and label and then closes the form. Each time
''' the form is deactivated, the current layout and find text are captured into myKonfiguraceGridu
''' and myFiltr and written back to the database. Typing a letter or digit in the grid starts a find
''' search.
''' </summary>
Public Class PopupForm
    Public Delegate Sub okClickedEventHandler(sender As Object, entita As KeyValuePair(Of Integer, String))
    Public Event okClicked As okClickedEventHandler        'událost volaná po zvolení položky
    Dim agenda As TypAgendy
    Dim myKonfiguraceUzivatel As clsKonfiguraceUser = Nothing
    Dim DB As DDataContext = Nothing
    ''' <summary>
    ''' Serialized grid layout bytes, loaded in the constructor and refreshed by SaveLayout; Nothing
    ''' means no saved layout.
    ''' </summary>
    Dim myKonfiguraceGridu As Byte() = Nothing
    Dim myFiltr As String = ""

    Public Sub New(DB As DDataContext, agenda As TypAgendy, control As Control)

        ' Toto volání je vyžadováno návrhářem.
        InitializeComponent()

        ' Přidat libovolný inicializační kód po volání InitializeComponent().
        Me.agenda = agenda
        Me.DB = DB
        myKonfiguraceUzivatel = clsKonfiguraceUser.GetSingleton

        grdTabulkaView.OptionsBehavior.Editable = False
        grdTabulkaView.OptionsBehavior.ReadOnly = True
        grdTabulkaView.ShowFindPanel()

        Dim invisibleSloupce As New List(Of String)
        Select Case agenda
            Case Else
                If IsIDE() Then ChyboveHlaseni("PopupForm: Nemám datasource!")
        End Select

        ' rc(0) holds the layout bytes and rc(1) the find text; both must be set before LoadLayout
        ' runs.
        Dim rc = LoadDBConfigGridyPopupForm(UserName, Me.agenda)
        myKonfiguraceGridu = rc(0)
        myFiltr = rc(1)
        LoadLayout(invisibleSloupce.ToArray)


        'zobrazíme formulář pod zadaným controlem
        Me.StartPosition = FormStartPosition.Manual
        Dim myPoint As Point = control.PointToScreen(Point.Empty)
        ' Aligns the form's right edge with the control's right edge: a control at screen x 500
        ' and width 200 with a form 400 wide gives x = 300.
        Dim x As Integer = myPoint.X + (control.Width - Me.Width)
        Dim y As Integer = myPoint.Y + control.Height
        ' A negative x is clamped to 0 so the form does not start off the left edge of the screen;
        ' y places it directly below the control.
        Me.Location = New Point(If(x > 0, x, 0), y)
    End Sub

    Private Sub PopupForm_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        ' Saving on deactivation keeps the layout and find text even when the user simply clicks
        ' away without choosing.
        UlozLayoutDB()
    End Sub

    Private Sub VyberPolozku()
        Dim value As Integer = GetFocusedRowID(grdTabulkaView, "ID")
        ' A negative ID is treated as no usable focused row, so nothing is raised and the form
        ' stays open.
        If value >= 0 Then
            Dim id = value
            Dim popisek As String = ""
            ' Columns(1) is the second column of the Columns collection, not the second visible
            ' column, so reordering columns in the layout does not change which column supplies
            ' the label.
            Dim obj = grdTabulkaView.GetFocusedRowCellValue(grdTabulkaView.Columns(1))  'index=1 je popisek
            If obj IsNot Nothing Then
                If TypeOf obj Is String Then
                    popisek = CType(obj, String)
                ElseIf IsIDE() Then
                    ChyboveHlaseni("Sloupec pro popisek není typu String.")
                End If
            Else
                If IsIDE() Then ChyboveHlaseni("Neznám sloupec pro popisek.")
            End If
            ' The label stays empty when that cell is missing or not a String, but the ID is still
            ' reported.
            RaiseEvent okClicked(Me, New KeyValuePair(Of Integer, String)(id, popisek))
            Me.Close()
        End If
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        VyberPolozku()
    End Sub

    Private Sub grdTabulkaView_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles grdTabulkaView.KeyUp
        If e.KeyCode = Keys.Enter Then
            VyberPolozku()
        End If
    End Sub

    Private Sub grdTabulkaView_DoubleClick(sender As Object, e As System.EventArgs) Handles grdTabulkaView.DoubleClick
        VyberPolozku()
    End Sub

    Private Sub grdTabulkaView_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles grdTabulkaView.KeyPress
        Dim c As String = e.KeyChar.ToString
        ' Only ASCII letters, digits and lowercase Czech accented letters start a search; other
        ' keys reach the grid as usual.
        Dim regex = New Regex("[a-zA-Z0-9ěščřžýáíéúů]")

        If regex.IsMatch(c) Then
            ' Marking the key handled stops the grid from also processing it, and the character
            ' becomes the initial find text.
            e.Handled = True
            grdTabulkaView.ApplyFindFilter(c)
            grdTabulkaView.ShowFindPanel()
            'výměna hodnot (podle http://supportcenter.devexpress.com/ticket/details/a3688/find-panel-cursor-moves-to-the-end-if-user-enters-multiple-chars-at-a-time)
            Dim findControl As DevExpress.XtraEditors.TextEdit = GetType(DevExpress.XtraGrid.Controls.FindControl).InvokeMember("teFind", BindingFlags.GetField Or BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, GetType(ColumnView).InvokeMember("FindPanel", BindingFlags.GetProperty Or BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, grdTabulkaView, New Object() {}), New Object() {})
            ' The caret is moved after the find panel has finished its own handling of the key;
            ' otherwise it would sit before the typed character and the next keystrokes would be
            ' inserted in front of it.
            Me.BeginInvoke(DirectCast(Sub()
                                          findControl.SelectionStart = findControl.Text.Length
                                      End Sub, Action))
        End If
    End Sub

    Private Sub UlozLayoutDB()
        ' SaveLayout must run first, because it refreshes the two fields that are then written to
        ' the database.
        SaveLayout()
        SaveDBConfigGridyPopupForm(DB, UserName, agenda, myKonfiguraceGridu, myFiltr)
    End Sub

    Private Sub LoadLayout(Optional ByVal invisibleSloupce As String() = Nothing)
        Dim mem As MemoryStream = Nothing
        If myKonfiguraceGridu IsNot Nothing Then
            mem = New MemoryStream(myKonfiguraceGridu)
        End If

        'nastavíme filtr
        If Not String.IsNullOrWhiteSpace(myFiltr) Then
            ' The find filter is applied before the layout is restored. An empty or blank saved
            ' filter clears any filter instead.
            grdTabulkaView.ApplyFindFilter(myFiltr)
        Else
            grdTabulkaView.ApplyFindFilter("")
        End If
        grdTabulkaView.ShowFindPanel()


        If mem IsNot Nothing Then
            grdTabulkaView.RestoreLayoutFromStream(mem)
            mem.Close()
        End If
        If invisibleSloupce IsNot Nothing Then
            For Each fld In invisibleSloupce
                If grdTabulkaView.Columns(fld) IsNot Nothing Then
                    ' VisibleIndex -1 hides the column, and the two options keep it out of the
                    ' customization form and the expression editor, so the user cannot bring it
                    ' back.
                    grdTabulkaView.Columns(fld).VisibleIndex = -1
                    grdTabulkaView.Columns(fld).OptionsColumn.ShowInCustomizationForm = False
                    grdTabulkaView.Columns(fld).OptionsColumn.ShowInExpressionEditor = False
                End If
            Next
        End If
        ' This is set after RestoreLayoutFromStream, so a restored layout cannot turn off odd-row
        ' shading.
        grdTabulkaView.OptionsView.EnableAppearanceOddRow = True
    End Sub

    Private Sub SaveLayout()
        Dim mem As New MemoryStream
        grdTabulkaView.SaveLayoutToStream(mem, OptionsLayoutBase.FullLayout)
        myKonfiguraceGridu = mem.ToArray
        mem.Close()
        If grdTabulkaView.IsFindPanelVisible Then
            ' Find text is kept only while the find panel is shown; a hidden panel stores an empty
            ' filter.
            myFiltr = grdTabulkaView.FindFilterText
        Else
            myFiltr = ""
        End If
    End Sub
End Class
