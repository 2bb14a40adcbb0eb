' Sets up DevExpress XtraGrid views, SearchLookUpEdit editors and image combo editors for
' data-bound lists, and stores their per-user layouts and popup filters through stored procedures
' on the data context. Grid reloads follow a fixed order. BeginInitDXGrid records the focused row,
' scroll position and expanded groups in module-level fields, the caller rebinds the data (often
' through NatahniDataDXGrid), and then EndInitDXGrid or LoadLayout restores that state. Because
' those fields live in the module, every grid in the process shares them. The lookup binders hide
' an ID column, take captions from the element type of the source list, and attach shared Popup,
' QueryCloseUp and key handlers that load and save each popup's filter by user, parent form and
' editor name. Colour and icon columns are built as a value-to-image dictionary and passed to one
' helper that turns it into an image combo repository.
Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Xml.Serialization
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.Utils.Win
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Popup
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Module modDevExpress

    ''' <summary>
    ''' Handles of the group rows that were expanded when BeginInitDXGrid last ran; EndInitDXGrid
    ''' re-expands them. The field is shared by all grids, so a Begin/End pair on one grid must not
    ''' be interleaved with a pair on another.
    ''' </summary>
    Public expandedRows() As Integer

    ''' <summary>
    ''' Replaces every summary on the column with a single Sum item. The default format keeps at
    ''' most two decimals and drops trailing zeros: a total of 2.456 shows as 2.46, 1234.5 as 1234.5
    ''' and 3 as 3. The column must exist, otherwise Columns(fieldName) yields Nothing and the call
    ''' throws.
    ''' </summary>
    Public Sub PridejSummaryRow(gridView As GridView, fieldName As String, Optional formatString As String = "{0:0.##}")
        gridView.Columns(fieldName).Summary.Clear()
        gridView.Columns(fieldName).Summary.AddRange(New GridSummaryItem() {
           New GridColumnSummaryItem(SummaryItemType.Sum, fieldName, formatString)
        })
    End Sub

    ''' <summary>
    ''' Reads the named property of the focused row's object by reflection and converts it to
    ''' Integer through late binding. It returns 0 when no row object exists at the focused handle
    ''' and also when the lookup fails. For example, a missing property makes GetProperty return
    ''' Nothing, and the resulting exception is caught. A real ID of 0 therefore cannot be told
    ''' apart from a failure by the result alone.
    ''' </summary>
    Public Function GetFocusedRowID(ByRef gridView As GridView, Optional fieldName As String = "ID") As Integer
        Dim row = gridView.GetRow(gridView.FocusedRowHandle)
        If row Is Nothing Then Return 0
        Dim ID As Integer
        Try
            ID = row.GetType.GetProperty(fieldName).GetValue(row, Nothing)
        Catch ex As Exception
            ChyboveHlaseni("Chyba při získání dat z tabulky.")
            ID = 0
        End Try
        Return ID
    End Function

    ''' <summary>
    ''' Performs the same reflection lookup as GetFocusedRowID but returns the raw value. Nothing
    ''' covers three cases: no row, a missing property, and a property whose value is Nothing.
    ''' </summary>
    Public Function GetFocusedRowValue(ByRef gridView As GridView, fieldName As String) As Object
        Dim row = gridView.GetRow(gridView.FocusedRowHandle)
        If row Is Nothing Then Return Nothing
        Dim Value As Object
        Try
            Value = row.GetType.GetProperty(fieldName).GetValue(row, Nothing)
        Catch ex As Exception
            ChyboveHlaseni("Chyba při získání dat z tabulky.")
            Value = Nothing
        End Try
        Return Value
    End Function


    ''' <summary>
    ''' Applies the user's colours to a view. Color.FromArgb(alpha, colour) keeps the RGB of the
    ''' configured colour and replaces its alpha, so an alpha of 128 gives a half-transparent
    ''' highlight over the odd/even row colours. When no configuration object is passed, the shared
    ''' singleton is used.
    ''' </summary>
    Public Sub NastavTransflueci(gridView As GridView, myUserConfig As clsKonfiguraceUser)
        If myUserConfig Is Nothing Then myUserConfig = clsKonfiguraceUser.GetSingleton
        gridView.Appearance.SelectedRow.BackColor = Color.FromArgb(myUserConfig.AlphaOznacenyRadekTab, myUserConfig.BarvaOznacenyRadekTab)
        gridView.Appearance.FocusedRow.BackColor = Color.FromArgb(myUserConfig.AlphaAktivniRadekTab, myUserConfig.BarvaAktivniRadekTab)
        ' The hide-selection colour equals the selected-row colour, so selected rows look the same
        ' after the grid loses focus.
        gridView.Appearance.HideSelectionRow.BackColor = Color.FromArgb(myUserConfig.AlphaOznacenyRadekTab, myUserConfig.BarvaOznacenyRadekTab)
        gridView.OptionsView.EnableAppearanceOddRow = True
        gridView.Appearance.OddRow.BackColor = myUserConfig.BarvaLichyRadekTab
        gridView.OptionsView.EnableAppearanceEvenRow = True
        gridView.Appearance.EvenRow.BackColor = myUserConfig.BarvaSudyRadekTab
    End Sub

    ''' <summary>
    ''' Adds one expression-based style rule to the view. The colour parameters default to
    ''' Color.Empty (Nothing), and each colour is applied only when it differs from that; backColor2
    ''' is used only together with backColor1. The expression uses grid criteria syntax with column
    ''' names in brackets, such as "[CENA] &gt; 0". In the IDE the method reports an unknown target
    ''' column, an invalid expression and every bracketed name that is not a column of the view. The
    ''' rule is added to FormatConditions in every case.
    ''' </summary>
    Public Sub VytvorFormatCondition(grdView As GridView, vyraz As String, sloupec As String, style As FontStyle, Optional backColor1 As Color = Nothing, Optional backColor2 As Color = Nothing, Optional foreColor As Color = Nothing, Optional highPriority As Boolean = False, Optional GridActiveCell As Boolean = False)
        Dim fc As New StyleFormatCondition
        With fc
            ' Every rule carries its own font: Segoe UI 9 pt in the requested style, with 238
            ' passed as the GDI character set argument of the Font constructor.
            .Appearance.Font = New Font("Segoe UI", 9, style, GraphicsUnit.Point, 238)
            If foreColor <> Nothing Then
                .Appearance.ForeColor = foreColor
                .Appearance.Options.UseForeColor = True
            End If
            If backColor1 <> Nothing Then
                .Appearance.BackColor = backColor1
                .Appearance.BackColor2 = backColor2
                .Appearance.Options.UseBackColor = True
            End If

            .Appearance.Options.UseFont = True
            .Appearance.Options.UseForeColor = True
            ' Columns(sloupec) returns Nothing for an empty or unknown name. Only an unknown
            ' non-empty name is reported, and only in the IDE.
            .Column = grdView.Columns(sloupec)
            If modStart.IsIDE And Not String.IsNullOrEmpty(sloupec) And .Column Is Nothing Then
                ChyboveHlaseni($"XtraGrid.StyleFormatCondition. Neznámý sloupec: '{sloupec}'.")
            End If
            .Condition = FormatConditionEnum.Expression
            .Expression = vyraz
            ' GridActiveCell keeps the style on the focused (active) cell too.
            .Appearance.Options.HighPriority = highPriority Or GridActiveCell
        End With
        If modStart.IsIDE And Not fc.IsValid Then
            ChyboveHlaseni($"XtraGrid.StyleFormatCondition. Výraz není validní. Výraz='{vyraz}'")
        End If

        ' Checks each bracketed token matched by \w+. For "[STAV] = 'A' And [CENA] > 0", the names
        ' STAV and CENA are looked up. A bracketed name containing a character outside \w, such as
        ' a dot or a space, is not matched and so is not checked.
        Dim matches As MatchCollection = Regex.Matches(vyraz, "\[\w+\]")
        For Each match As Match In matches
            Dim sl As String = match.Value.Replace("[", "").Replace("]", "")
            Dim col As GridColumn = grdView.Columns(sl)
            If modStart.IsIDE And col Is Nothing Then
                ChyboveHlaseni($"XtraGrid.StyleFormatCondition. Ve výrazu je neznámý sloupec: '{sl}'.")
            End If
        Next
        grdView.FormatConditions.Add(fc)

    End Sub

    ''' <summary>
    ''' Focused row handle and top visible row index, saved by BeginInitDXGrid and reapplied by
    ''' EndInitDXGrid and LoadLayout. Both start at 0, so LoadLayout without a prior BeginInitDXGrid
    ''' targets the first row and the top of the list.
    ''' </summary>
    Public rowHandle As Integer = 0
    Public topRowHandle As Integer = 0

    ''' <summary>
    ''' Call before reloading a grid's data. It stores the focused handle, the top row index and the
    ''' expanded group handles of the grid's first view in the module fields. It must be paired with
    ''' EndInitDXGrid on the same grid, because a second Begin call overwrites the saved state.
    ''' </summary>
    Public Sub BeginInitDXGrid(ByRef grid As GridControl)
        Dim gridView As GridView = grid.ViewCollection(0)
        rowHandle = gridView.FocusedRowHandle
        topRowHandle = gridView.TopRowIndex
        expandedRows = GetExpandedRowsHandle(grid)
    End Sub

    ''' <summary>
    ''' Restores what BeginInitDXGrid saved, after the data has been replaced. Groups are
    ''' re-expanded by their old handles, which point to the same groups only if grouping and group
    ''' order are unchanged. The saved row is selected and focused. If it cannot be selected, for
    ''' example because fewer rows now exist, the previous visible row before that handle is used
    ''' instead. The old scroll position is applied last.
    ''' </summary>
    Public Sub EndInitDXGrid(ByRef grid As GridControl)
        Dim gridView As GridView = grid.ViewCollection(0)
        If gridView.GroupCount > 0 Then ExpandGroupRows(grid, expandedRows)
        ' Integer.MinValue is the value XtraGrid uses for an invalid row handle.
        If rowHandle <> Integer.MinValue Then gridView.UnselectRow(0)
        gridView.ClearSelection()
        gridView.SelectRow(rowHandle)
        If Not gridView.IsRowSelected(rowHandle) Then
            Dim zobrazenyRowhandle As Integer = 0
            zobrazenyRowhandle = gridView.GetPrevVisibleRow(rowHandle)
            gridView.SelectRow(zobrazenyRowhandle)
            gridView.FocusedRowHandle = zobrazenyRowhandle
        Else
            gridView.FocusedRowHandle = rowHandle
        End If
        gridView.TopRowIndex = topRowHandle
    End Sub

    ''' <summary>
    ''' Binds any enumerable to the grid and builds its columns; a source that is not already a
    ''' BindingSource is wrapped in one. The element type, needed for captions, is the first generic
    ''' argument of the enumerator's type. For example, List(Of Item) enumerates through List(Of
    ''' Item).Enumerator, which gives Item; a non-generic enumerator has no such argument and the
    ''' call throws. The element type must expose an ID property, because the ID column is hidden
    ''' unconditionally and a missing one makes the With block fail.
    ''' </summary>
    Public Sub NatahniDataDXGrid(ByRef grid As GridControl, DataSource As IEnumerable, myUserConfig As clsKonfiguraceUser,
                                 Optional invisibleSloupce() As String = Nothing,
                                 Optional showTimeAlso As Boolean = False,
                                 Optional background As Color = Nothing,
                                 Optional wordWrapCaption As Boolean = False)
        Dim gridView As GridView = grid.ViewCollection(0)
        Dim bs As BindingSource
        Dim enumerableType As Type
        ' The test compares exact types, so a subclass of BindingSource is wrapped again instead
        ' of being used directly.
        If Not DataSource.GetType.Equals(GetType(BindingSource)) Then
            bs = New BindingSource
            bs.DataSource = DataSource
            grid.DataSource = bs
            ' The BindingSource enumerates its underlying list, so the generic argument comes from
            ' the wrapped source's enumerator.
            enumerableType = bs.GetEnumerator.GetType.GetGenericArguments(0)
        Else
            grid.DataSource = DataSource
            enumerableType = DataSource.GetEnumerator.GetType.GetGenericArguments(0)
        End If

        ' PopulateColumns recreates the columns from the new source, so every column setting below
        ' is reapplied on each load.
        gridView.PopulateColumns()
        With gridView.Columns("ID")
            .VisibleIndex = -1
            .OptionsColumn.ShowInCustomizationForm = False
            .OptionsColumn.ShowInExpressionEditor = False
        End With
        ' Hidden columns are also removed from the customization form and the expression editor. A
        ' name not present in the view throws inside the Try, is reported in the IDE only, and the
        ' loop continues with the next name.
        If invisibleSloupce IsNot Nothing Then
            For Each s As String In invisibleSloupce
                Try
                    With gridView.Columns(s)
                        .VisibleIndex = -1
                        .OptionsColumn.ShowInCustomizationForm = False
                        .OptionsColumn.ShowInExpressionEditor = False
                    End With
                Catch ex As Exception
                    If modStart.IsIDE Then ChyboveHlaseni(ex.Message)
                End Try
            Next
        End If
        ' Wrapped captions need a taller header panel; 38 is the fixed header height used here,
        ' against a fixed data row height of 21.
        If wordWrapCaption Then
            gridView.Appearance.HeaderPanel.TextOptions.WordWrap = WordWrap.Wrap
            gridView.ColumnPanelRowHeight = 38
        End If
        gridView.RowHeight = 21
        gridView.Appearance.HorzLine.BorderColor = Color.Black

        For Each col As DevExpress.XtraGrid.Columns.GridColumn In gridView.Columns
            col.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            If wordWrapCaption Then col.AppearanceHeader.TextOptions.WordWrap = WordWrap.Wrap
            Try
                ' The caption comes from the element type's field metadata through
                ' LinqFieldRealNameForType. If that throws, ZeSlovniku supplies a caption for the
                ' raw field name.
                col.Caption = LinqFieldRealNameForType(enumerableType, col.FieldName)
            Catch ex As Exception
                col.Caption = ZeSlovniku(col.FieldName)
            End Try
            ' Columns are named with the pattern colFIELD, so field CENA becomes colCENA. Saved
            ' layouts restored by LoadLayout identify columns by name, so these names must stay
            ' stable across loads.
            col.Name = "col" & col.FieldName

            ' The type-name test covers both Decimal and Nullable(Of Decimal), since the nullable
            ' name also contains System.Decimal. Such values show with digit grouping and two
            ' decimals, so 1234.5 appears as 1,234.50 under a culture with comma grouping.
            If col.ColumnType.ToString.Contains("Decimal") Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                col.DisplayFormat.FormatString = "#,##0.00"
            End If
            ' Only Nullable(Of DateTime) columns qualify; a non-nullable DateTime column keeps its
            ' default format. "g" is the current culture's general pattern, which shows a short
            ' date followed by a short time.
            If showTimeAlso AndAlso col.ColumnType.UnderlyingSystemType Is GetType(Nullable(Of DateTime)) Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                col.DisplayFormat.FormatString = "g"
            End If
        Next
        ' Auto width is off, so best fit can make columns wider than the grid and add horizontal
        ' scrolling. Best fit measures at most the first 50 rows, so longer text further down can
        ' be clipped.
        gridView.OptionsView.ColumnAutoWidth = False
        gridView.BestFitMaxRowCount = 50
        gridView.BestFitColumns()
        If myUserConfig Is Nothing Then myUserConfig = clsKonfiguraceUser.GetSingleton
        With myUserConfig
            ' The empty area's background changes only when the configured colour is not
            ' Color.Empty.
            If .BarvaPozadiTab <> Nothing Then gridView.Appearance.Empty.BackColor = .BarvaPozadiTab
        End With
        ' The font is applied to every appearance of the view. NastavTransflueci then sets the
        ' selection and odd/even row colours on top of it.
        SetGridFont(gridView, New Font("Segoe UI", 9, FontStyle.Regular, GraphicsUnit.Point, 238))

        NastavTransflueci(gridView, myUserConfig)
    End Sub

    ''' <summary>
    ''' Walks every AppearanceObject the view exposes, including header, row and selection
    ''' appearances, and gives each one the same Font instance.
    ''' </summary>
    Public Sub SetGridFont(view As GridView, font As Font)
        For Each appearance As AppearanceObject In view.Appearance
            appearance.Font = font
        Next
    End Sub

    ''' <summary>
    ''' Describes one column for UpravSloupceDXGrid. Its display position is its index in the list
    ''' passed there, and caption replaces the generated caption. align sets the header alignment, a
    ''' non-Nothing format becomes a custom display format, and wordWrap wraps the header text. Each
    ''' constructor sets fieldName and caption plus the fields named by its parameters; the rest
    ''' keep their declared defaults.
    ''' </summary>
    Public Class DXGridSloupec
        Public fieldName As String
        Public caption As String
        Public align As HorzAlignment = HorzAlignment.Default
        Public format As String = Nothing
        Public wordWrap As Boolean = False
        Public Sub New(fieldName As String, caption As String)
            Me.fieldName = fieldName
            Me.caption = caption
        End Sub
        Public Sub New(fieldName As String, caption As String, HorzAlignment As HorzAlignment)
            Me.fieldName = fieldName
            Me.caption = caption
            Me.align = HorzAlignment
        End Sub
        Public Sub New(fieldName As String, caption As String, HorzAlignment As HorzAlignment, multiline As Boolean)
            Me.fieldName = fieldName
            Me.caption = caption
            Me.align = HorzAlignment
            Me.wordWrap = multiline
        End Sub
        Public Sub New(fieldName As String, caption As String, HorzAlignment As HorzAlignment, FormatType As String)
            Me.fieldName = fieldName
            Me.caption = caption
            Me.align = HorzAlignment
            Me.format = FormatType
        End Sub
        Public Sub New(fieldName As String, caption As String, FormatType As String)
            Me.fieldName = fieldName
            Me.caption = caption
            Me.format = FormatType
        End Sub
        Public Sub New(fieldName As String, caption As String, wordWrap As Boolean)
            Me.fieldName = fieldName
            Me.caption = caption
            Me.wordWrap = wordWrap
        End Sub
    End Class
    ''' <summary>
    ''' Reorders and relabels columns after NatahniDataDXGrid. VisibleIndex comes from IndexOf,
    ''' which is the entry's position in the list, so list order becomes display order counting up
    ''' from 0. Each entry is applied inside its own Try: an unknown field name is reported in the
    ''' IDE and the remaining entries are still processed. A single wrapped header sets the height
    ''' of the whole header panel to 40.
    ''' </summary>
    Public Sub UpravSloupceDXGrid(ByRef grid As GridControl, sloupce As List(Of DXGridSloupec))
        Dim gridView As GridView = grid.ViewCollection(0)
        For Each s As DXGridSloupec In sloupce
            Try
                gridView.Columns(s.fieldName).VisibleIndex = sloupce.IndexOf(s)
                gridView.Columns(s.fieldName).Caption = s.caption
                gridView.Columns(s.fieldName).AppearanceHeader.TextOptions.HAlignment = s.align
                If s.format IsNot Nothing Then
                    gridView.Columns(s.fieldName).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                    gridView.Columns(s.fieldName).DisplayFormat.FormatString = s.format
                End If
                If s.wordWrap Then
                    gridView.Columns(s.fieldName).AppearanceHeader.TextOptions.WordWrap = WordWrap.Wrap
                    gridView.ColumnPanelRowHeight = 40
                End If
            Catch ex As Exception
                If modStart.IsIDE Then ChyboveHlaseni($"UpravSloupceDXGrid ({s.fieldName}): {ex.Message}")
            End Try
        Next

    End Sub

    ''' <summary>
    ''' Collects the values of dataField from the grid's data rows into a comma-separated string of
    ''' distinct values, so IDs 5, 7, 5 give "5,7". With the default method, more than one selected
    ''' row means only the selected rows are used; otherwise every data row is used, so a single
    ''' selected row still yields all rows. An empty result returns "-1" rather than an empty
    ''' string.
    ''' </summary>
    Public Function SeznamIDdevx(ByRef grid As GridControl, Optional Metoda As MetodaVyberuEnum = MetodaVyberuEnum.ZvoleneNeboVsechny, Optional dataField As String = "ID") As String
        Dim gridView As GridView = grid.ViewCollection(0)
        If Metoda = MetodaVyberuEnum.ZvoleneNeboVsechny Then
            If gridView.SelectedRowsCount > 1 Then
                Metoda = MetodaVyberuEnum.Oznacene
            Else
                Metoda = MetodaVyberuEnum.Vsechny
            End If
        End If
        Dim IDList As New List(Of String)
        Select Case Metoda
            Case MetodaVyberuEnum.Vsechny
                ' Handles 0 to DataRowCount-1 are the data rows in their current sorted and
                ' filtered order. Each value is read by reflection on the row object, and a
                ' missing property throws here with no catch.
                For i As Integer = 0 To gridView.DataRowCount - 1
                    IDList.Add(gridView.GetRow(i).GetType.GetProperty(dataField).GetValue(gridView.GetRow(i), Nothing))
                Next
            Case MetodaVyberuEnum.Oznacene
                For i As Integer = 0 To gridView.DataRowCount - 1
                    If gridView.IsRowSelected(i) Then
                        IDList.Add(gridView.GetRow(i).GetType.GetProperty(dataField).GetValue(gridView.GetRow(i), Nothing))
                    End If
                Next
            Case MetodaVyberuEnum.Aktivni
                ' Aktivni reads the focused row's ID property regardless of dataField. With no
                ' focused row, GetFocusedRowID adds 0, so the result is "0" rather than "-1".
                IDList.Add(GetFocusedRowID(gridView, "ID"))
        End Select
        If IDList.Count = 0 Then
            Return "-1"
        Else
            ' Distinct keeps the first occurrence of each value, so the output follows row order.
            Return String.Join(",", IDList.Distinct.ToArray)
        End If
    End Function

    ''' <summary>
    ''' Integer-array counterpart of SeznamIDdevx, resolving ZvoleneNeboVsechny the same way.
    ''' Aktivni is handled like Oznacene, so it returns all selected rows rather than only the
    ''' focused one. No sentinel is added: when nothing matches, the result is an empty array.
    ''' Values are converted to Integer through late binding.
    ''' </summary>
    Public Function SeznamPoleID(ByRef grid As GridControl, Optional Metoda As MetodaVyberuEnum = MetodaVyberuEnum.ZvoleneNeboVsechny, Optional dataField As String = "ID") As Integer()
        Dim gridView As GridView = grid.ViewCollection(0)
        If Metoda = MetodaVyberuEnum.ZvoleneNeboVsechny Then
            If gridView.SelectedRowsCount > 1 Then
                Metoda = MetodaVyberuEnum.Oznacene
            Else
                Metoda = MetodaVyberuEnum.Vsechny
            End If
        End If
        Dim IDList As New List(Of Integer)
        Select Case Metoda
            Case MetodaVyberuEnum.Oznacene, MetodaVyberuEnum.Aktivni
                For i As Integer = 0 To gridView.DataRowCount - 1
                    If gridView.IsRowSelected(i) Then
                        IDList.Add(gridView.GetRow(i).GetType.GetProperty(dataField).GetValue(gridView.GetRow(i), Nothing))
                    End If
                Next
            Case MetodaVyberuEnum.Vsechny
                For i As Integer = 0 To gridView.DataRowCount - 1
                    IDList.Add(gridView.GetRow(i).GetType.GetProperty(dataField).GetValue(gridView.GetRow(i), Nothing))
                Next
        End Select
        ' Duplicates are removed while keeping first occurrences, so the array order follows the
        ' view's row order.
        Return IDList.Distinct.ToArray
    End Function

    ''' <summary>
    ''' Overload on a view that ignores Metoda. It always returns the ID cell of each selected row,
    ''' in GetSelectedRows order, without removing duplicates.
    ''' </summary>
    Public Function SeznamPoleID(ByRef myGrid As GridView, Optional Metoda As MetodaVyberuEnum = MetodaVyberuEnum.ZvoleneNeboVsechny) As Integer()
        Dim IDList As New List(Of Integer)
        For i As Integer = 0 To myGrid.SelectedRowsCount - 1
            Dim Row = myGrid.GetSelectedRows()(i)
            IDList.Add(myGrid.GetRowCellValue(Row, "ID"))
        Next
        Return IDList.ToArray
    End Function


    ''' <summary>
    ''' Assigns value to target and returns it, which allows an assignment inside an expression,
    ''' such as While InlineAssignHelper(line, reader.ReadLine()) IsNot Nothing.
    ''' </summary>
    Public Function InlineAssignHelper(Of T)(ByRef target As T, value As T) As T
        target = value
        Return value
    End Function

    ''' <summary>
    ''' Stores a grid layout for the current user and agenda. The key is the agenda enum member's
    ''' name, not its number, so renaming a member separates it from layouts stored under the old
    ''' name. Nothing is written when Data is Nothing. The user name is fetched before that check.
    ''' </summary>
    Public Sub SaveDBConfigGridy(myContext As DDataContext, myAgenda As TypAgendy, Data() As Byte, filtr As String)

        Dim myUzivatel = UserName()
        If Data Is Nothing Then Exit Sub
        ' For a value with no named enum member, Enum.GetName returns Nothing.
        Dim TypName As String = System.Enum.GetName(GetType(TypAgendy), myAgenda)
        Dim xSer As New XmlSerializer(Data.GetType)
        Dim strWriter As New StringWriter
        ' XmlSerializer writes a Byte() as base64 text inside an XML document. LoadDBConfigGridy
        ' reverses this with a serializer for the same type.
        xSer.Serialize(strWriter, Data)
        strWriter.Close()
        Dim filtr255 As String = Left(filtr, 256)
        Dim context As DDataContext = GetContext(True)
        context.SpWriteUserGridConfig(myUzivatel, TypName, strWriter.ToString, filtr)

    End Sub

    ''' <summary>
    ''' Reads the layout saved by SaveDBConfigGridy and returns a small array: index 0 holds the
    ''' layout bytes or Nothing, and index 1 holds the saved find-panel text or "". Dim retObj(2)
    ''' gives three slots in VB, and the third is never filled. A missing record and XML that does
    ''' not deserialize both yield (Nothing, ""), so a damaged layout also loses its filter.
    ''' </summary>
    Public Function LoadDBConfigGridy(myAgenda As TypAgendy) As Object()
        Dim retObj(2) As Object
        Dim xSer As New XmlSerializer(GetType(Byte()))
        Dim strReader As StringReader
        Dim TypName As String = System.Enum.GetName(GetType(TypAgendy), myAgenda)

        Dim context As DDataContext = GetContext(True)
        ' If the procedure returns several rows for this user and agenda, only the first is used.
        Dim conf = context.SpReadUserGridConfig(UserName, TypName).FirstOrDefault
        If conf Is Nothing Then
            retObj(0) = Nothing
            retObj(1) = ""
            Return retObj
        End If
        Try
            strReader = New StringReader(conf.DATA)
            retObj(0) = CType(xSer.Deserialize(strReader), Byte())
            strReader.Close()
        Catch ex As Exception
            retObj(0) = Nothing
            retObj(1) = ""
            Return retObj
        End Try
        retObj(1) = conf.FILTR
        Return retObj
    End Function

    ''' <summary>
    ''' Applies the stored find-panel text first, opening the find panel, and then restores the
    ''' saved layout bytes. Afterwards it reselects the row and scroll position held in the module
    ''' fields from the last BeginInitDXGrid. Unlike EndInitDXGrid, it does not clear the selection
    ''' first.
    ''' </summary>
    Public Sub LoadLayout(ByRef gridView As GridView, agenda As TypAgendy)
        Dim Data() As Byte = Nothing
        Dim retobj() As Object = LoadDBConfigGridy(agenda)
        Data = retobj(0)
        Dim filtr As String = retobj(1)

        Dim ms As MemoryStream = Nothing
        ' With no stored layout the stream stays Nothing and the view keeps its current layout;
        ' only the filter and the row restore below apply.
        If Data IsNot Nothing Then ms = New MemoryStream(Data)
        If Not String.IsNullOrEmpty(filtr) Then
            gridView.ApplyFindFilter(filtr)
            gridView.ShowFindPanel()
        End If
        If ms IsNot Nothing Then
            gridView.RestoreLayoutFromStream(ms)
            ms.Close()
        End If
        ' Odd-row colouring is switched on again after the restore, because a full layout also
        ' carries view options.
        gridView.OptionsView.EnableAppearanceOddRow = True

        If rowHandle <> Integer.MinValue Then gridView.UnselectRow(0)
        gridView.SelectRow(rowHandle)
        If Not gridView.IsRowSelected(rowHandle) Then
            Dim zobrazenyRowhandle As Integer = 0
            zobrazenyRowhandle = gridView.GetPrevVisibleRow(rowHandle)
            gridView.SelectRow(zobrazenyRowhandle)
            gridView.FocusedRowHandle = zobrazenyRowhandle
        Else
            gridView.FocusedRowHandle = rowHandle
        End If

        gridView.TopRowIndex = topRowHandle
    End Sub


    ''' <summary>
    ''' Serializes the view's full layout into memory and stores it with the find text through
    ''' SaveDBConfigGridy. The find text is kept only while the find panel is visible. Closing the
    ''' panel before saving therefore stores "", and LoadLayout then leaves the panel closed.
    ''' </summary>
    Public Sub SaveLayout(myContext As DDataContext, ByRef gridView As GridView, agenda As TypAgendy)
        Dim Data() As Byte = Nothing
        Dim ms As New MemoryStream()
        ' OptionsLayoutBase.FullLayout saves every layout option group, which is what
        ' RestoreLayoutFromStream in LoadLayout reads back.
        gridView.SaveLayoutToStream(ms, OptionsLayoutBase.FullLayout)
        Data = ms.ToArray
        ms.Close()
        Dim filtr As String
        If gridView.IsFindPanelVisible Then
            filtr = gridView.FindFilterText
        Else
            filtr = ""
        End If
        SaveDBConfigGridy(myContext, agenda, Data, filtr)
    End Sub

    ''' <summary>
    ''' Collects the handles of expanded group rows. Group rows in XtraGrid have negative handles,
    ''' so the loop starts at -1 and counts down. It stops at the first handle for which GetRow
    ''' returns Nothing.
    ''' </summary>
    Public Function GetExpandedRowsHandle(ByRef grid As GridControl) As Integer()
        Dim gridView As GridView = grid.ViewCollection(0)
        Dim [handles] As New List(Of Integer)
        ' Without grouping there are no group handles, and an empty array is returned immediately.
        If gridView.GroupCount = 0 Then Return [handles].ToArray
        Dim rowIndex As Integer = -1
        While gridView.GetRow(rowIndex) IsNot Nothing
            If gridView.IsGroupRow(rowIndex) AndAlso gridView.GetRowExpanded(rowIndex) Then
                [handles].Add(rowIndex)
            End If
            rowIndex -= 1
        End While
        Return [handles].ToArray
    End Function

    ''' <summary>
    ''' Re-expands group rows by handle. After a reload, a handle that now belongs to a different
    ''' group expands that group instead.
    ''' </summary>
    Public Sub ExpandGroupRows(ByRef grid As GridControl, rows() As Integer)
        Dim gridView As GridView = grid.ViewCollection(0)
        For Each row As Integer In rows
            gridView.ExpandGroupRow(row)
        Next
    End Sub


    ''' <summary>
    ''' Turns a SearchLookUpEdit into a lookup over comboListSource. It clears old bindings and
    ''' columns and binds EditValue to DataSource.DataField. It builds popup columns from the list,
    ''' uses and hides ID as the value, and takes the first other column as display text. The sixth
    ''' binding argument is the null value: a Nothing in the data source shows as True in the
    ''' editor, and BaseEdit_CustomDisplayText blanks that when the clear button is enabled. Any
    ''' exception aborts the remaining setup and is reported only in the IDE.
    ''' </summary>
    Public Sub PripojSearchLookUpEdit(combo As SearchLookUpEdit, comboListSource As IList, DataSource As Object, DataField As String,
                                      Optional zobrazitTlacitkoSmazat As Boolean = False,
                                      Optional showTimeAlso As Boolean = False, Optional showDayAlso As Boolean = False, Optional NullValueZero As Boolean = False)
        Dim bindingSource As New BindingSource
        bindingSource.DataSource = comboListSource
        combo.DataBindings.Clear()
        combo.Properties.View.Columns.Clear()
        combo.Properties.DisplayMember = Nothing

        ' Clearing happens before this check, so passing Nothing leaves the editor emptied and
        ' unbound.
        If comboListSource Is Nothing Then Exit Sub
        Try
            If DataSource IsNot Nothing Then combo.DataBindings.Add("EditValue", DataSource, DataField, True, DataSourceUpdateMode.OnPropertyChanged, True)
            combo.Properties.DataSource = bindingSource
            combo.Properties.PopulateViewColumns()
            ' Without an ID property the editor gets no value member. Setup stops here, after the
            ' data source and binding have already been set.
            If combo.Properties.View.Columns("ID") Is Nothing Then
                If modStart.IsIDE Then ChyboveHlaseni("PripojSearchLookUpEdit() nemám sloupec ID!")
                Exit Sub
            End If
            With combo.Properties.View.Columns("ID")
                combo.Properties.ValueMember = .FieldName
                .VisibleIndex = -1
                .OptionsColumn.ShowInCustomizationForm = False
                .OptionsColumn.ShowInExpressionEditor = False
            End With

            ' The element type comes from the list's generic enumerator. A non-generic list throws
            ' here and the outer Catch ends the setup.
            Dim elementT As Type = comboListSource.GetEnumerator.GetType.GetGenericArguments(0)
            For Each col As GridColumn In combo.Properties.View.Columns
                Try
                    col.Caption = LinqFieldRealNameForType(elementT, col.FieldName)
                Catch ex As Exception
                    col.Caption = ZeSlovniku(col.FieldName)
                End Try
                col.Name = "col" & col.FieldName
                If col.FieldName <> "ID" Then
                    ' DisplayMember is still Nothing only for the first non-ID column in column
                    ' order, so that column supplies the display text.
                    If combo.Properties.DisplayMember = Nothing Then combo.Properties.DisplayMember = col.FieldName
                    If col.ColumnType.ToString.Contains("Decimal") Then
                        col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                        col.DisplayFormat.FormatString = "#,##0.00"
                    End If
                    If showTimeAlso AndAlso col.ColumnType.UnderlyingSystemType Is GetType(Nullable(Of DateTime)) Then
                        col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                        col.DisplayFormat.FormatString = "g"
                    End If
                    ' When both date flags are set, the day format wins because it is applied
                    ' last. "ddd d/M/yyyy" shows the abbreviated day name followed by
                    ' day/month/year without leading zeros.
                    If showDayAlso AndAlso col.ColumnType.UnderlyingSystemType Is GetType(Nullable(Of DateTime)) Then
                        col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                        col.DisplayFormat.FormatString = "ddd d/M/yyyy"
                    End If
                End If
            Next
            ' The popup is resized to fit columns measured over at most BestFitMaxRowCount (100)
            ' rows.
            combo.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
            combo.Properties.View.BestFitMaxRowCount = modDevExpress.BestFitMaxRowCount
            ' The clear button, the footer and null input are all controlled by
            ' zobrazitTlacitkoSmazat.
            combo.Properties.ShowClearButton = zobrazitTlacitkoSmazat
            combo.Properties.ShowFooter = zobrazitTlacitkoSmazat
            If zobrazitTlacitkoSmazat Then
                combo.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
            Else
                combo.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.Default
            End If

            ' Popup restores the saved filter and hooks Enter in the find box; QueryCloseUp saves
            ' the filter when the popup closes. Together they persist each editor's popup filter
            ' per user and form.
            AddHandler combo.QueryCloseUp, New System.ComponentModel.CancelEventHandler(AddressOf SearchLookUpEdit_QueryCloseUp)
            AddHandler combo.Popup, New System.EventHandler(AddressOf SearchLookUpEdit_Popup)

            If zobrazitTlacitkoSmazat Then AddHandler combo.CustomDisplayText, New DevExpress.XtraEditors.Controls.CustomDisplayTextEventHandler(AddressOf BaseEdit_CustomDisplayText)
            ' With NullValueZero, a cleared value becomes 0 before it is committed to the binding.
            If NullValueZero Then AddHandler combo.EditValueChanging, New DevExpress.XtraEditors.Controls.ChangingEventHandler(AddressOf BaseEdit_EditValueChanging)

            SetGridFont(combo.Properties.View, combo.Font)
        Catch ex As Exception
            If modStart.IsIDE Then ChyboveHlaseni(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Row limit for best-fit measuring in the SearchLookUpEdit popups set up in this module.
    ''' </summary>
    Public Const BestFitMaxRowCount As Integer = 100

    ''' <summary>
    ''' Variant keyed by a caller-chosen ValueMember instead of ID; an ID column, if present, is
    ''' hidden but not required. When the clear button is allowed, BaseEdit_EditValueChangingText
    ''' turns a cleared value into "". The bound field therefore receives an empty string rather
    ''' than Nothing.
    ''' </summary>
    Public Sub PripojSearchLookUpEditText(combo As SearchLookUpEdit, comboListSource As IList, DataSource As Object, ValueMember As String, DataField As String,
                                      Optional zobrazitTlacitkoSmazat As Boolean = False,
                                          Optional showTimeAlso As Boolean = False, Optional showDayAlso As Boolean = False)
        Dim bindingSource As New BindingSource
        bindingSource.DataSource = comboListSource
        combo.DataBindings.Clear()
        combo.Properties.View.Columns.Clear()
        combo.Properties.DisplayMember = Nothing
        ' ValueMember is set before the Nothing check, so it stays set even when no list is given.
        combo.Properties.ValueMember = ValueMember

        If comboListSource Is Nothing Then Exit Sub

        Try
            If DataSource IsNot Nothing Then combo.DataBindings.Add("EditValue", DataSource, DataField, True, DataSourceUpdateMode.OnPropertyChanged, True)
            combo.Properties.DataSource = bindingSource
            combo.Properties.PopulateViewColumns()
            If combo.Properties.View.Columns("ID") IsNot Nothing Then
                With combo.Properties.View.Columns("ID")
                    .VisibleIndex = -1
                    .OptionsColumn.ShowInCustomizationForm = False
                    .OptionsColumn.ShowInExpressionEditor = False
                End With
            End If

            Dim elementT As Type = comboListSource.GetEnumerator.GetType.GetGenericArguments(0)
            For Each col As GridColumn In combo.Properties.View.Columns
                Try
                    col.Caption = LinqFieldRealNameForType(elementT, col.FieldName)
                Catch ex As Exception
                    col.Caption = ZeSlovniku(col.FieldName)
                End Try
                col.Name = "col" & col.FieldName
                If col.FieldName <> "ID" Then
                    If combo.Properties.DisplayMember = Nothing Then combo.Properties.DisplayMember = col.FieldName
                    If col.ColumnType.ToString.Contains("Decimal") Then
                        col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                        col.DisplayFormat.FormatString = "#,##0.00"
                    End If
                    If showTimeAlso AndAlso col.ColumnType.UnderlyingSystemType Is GetType(Nullable(Of DateTime)) Then
                        col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                        col.DisplayFormat.FormatString = "g"
                    End If
                    If showDayAlso AndAlso col.ColumnType.UnderlyingSystemType Is GetType(Nullable(Of DateTime)) Then
                        col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                        col.DisplayFormat.FormatString = "ddd d/M/yyyy"
                    End If
                End If
            Next
            combo.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
            combo.Properties.View.BestFitMaxRowCount = modDevExpress.BestFitMaxRowCount
            combo.Properties.ShowClearButton = zobrazitTlacitkoSmazat
            combo.Properties.ShowFooter = zobrazitTlacitkoSmazat
            If zobrazitTlacitkoSmazat Then
                combo.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
            Else
                combo.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.Default
            End If

            AddHandler combo.QueryCloseUp, New System.ComponentModel.CancelEventHandler(AddressOf SearchLookUpEdit_QueryCloseUp)
            AddHandler combo.Popup, New System.EventHandler(AddressOf SearchLookUpEdit_Popup)

            If zobrazitTlacitkoSmazat Then AddHandler combo.CustomDisplayText, New DevExpress.XtraEditors.Controls.CustomDisplayTextEventHandler(AddressOf BaseEdit_CustomDisplayText)
            If zobrazitTlacitkoSmazat Then AddHandler combo.EditValueChanging, New DevExpress.XtraEditors.Controls.ChangingEventHandler(AddressOf BaseEdit_EditValueChangingText)
            SetGridFont(combo.Properties.View, combo.Font)

        Catch ex As Exception
            If modStart.IsIDE Then ChyboveHlaseni(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Variant that adds a left-hand glyph button showing the selected row's colour circle.
    ''' SearchLookUpEdit_EditValueChanged draws it from the row's BARVA value. This method does not
    ''' clear existing columns or DisplayMember, and it appends a new button on each call. The
    ''' colour handler uses Buttons(1), which is this button only when the editor started with just
    ''' its dropdown button. The binding here has no null value, unlike PripojSearchLookUpEdit.
    ''' </summary>
    Public Sub PripojSearchLookUpEditImage(combo As SearchLookUpEdit, comboListSource As IList, DataSource As Object, DataField As String,
                                      Optional zobrazitTlacitkoSmazat As Boolean = False,
                                           Optional showTimeAlso As Boolean = False, Optional showDayAlso As Boolean = False, Optional NullValueZero As Boolean = False)
        Dim bindingSource As New BindingSource
        bindingSource.DataSource = comboListSource
        combo.DataBindings.Clear()

        If comboListSource Is Nothing Then Exit Sub
        Try
            ' Without the null-value argument, a Nothing in the data source is passed to the
            ' editor as it is.
            If DataSource IsNot Nothing Then combo.DataBindings.Add("EditValue", DataSource, DataField, True, DataSourceUpdateMode.OnPropertyChanged)
            combo.Properties.DataSource = bindingSource
            combo.Properties.PopulateViewColumns()
            Dim b As New EditorButton
            b.Kind = ButtonPredefines.Glyph
            b.IsLeft = True
            combo.Properties.Buttons.Add(b)
            ' The handler is attached before the ID check, so it stays attached even when setup
            ' stops there.
            AddHandler combo.EditValueChanged, New System.EventHandler(AddressOf SearchLookUpEdit_EditValueChanged)

            If combo.Properties.View.Columns("ID") Is Nothing Then
                If modStart.IsIDE Then ChyboveHlaseni("PripojSearchLookUpEdit() nemám sloupec ID!")
                Exit Sub
            End If
            With combo.Properties.View.Columns("ID")
                combo.Properties.ValueMember = .FieldName
                .VisibleIndex = -1
                .OptionsColumn.ShowInCustomizationForm = False
                .OptionsColumn.ShowInExpressionEditor = False
            End With

            Dim elementT As Type = comboListSource.GetEnumerator.GetType.GetGenericArguments(0)
            For Each col As GridColumn In combo.Properties.View.Columns
                Try
                    col.Caption = LinqFieldRealNameForType(elementT, col.FieldName)
                Catch ex As Exception
                    col.Caption = ZeSlovniku(col.FieldName)
                End Try
                col.Name = "col" & col.FieldName
                If col.FieldName <> "ID" Then
                    If combo.Properties.DisplayMember = Nothing Then combo.Properties.DisplayMember = col.FieldName
                    If col.ColumnType.ToString.Contains("Decimal") Then
                        col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                        col.DisplayFormat.FormatString = "#,##0.00"
                    End If
                    If showTimeAlso AndAlso col.ColumnType.UnderlyingSystemType Is GetType(Nullable(Of DateTime)) Then
                        col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                        col.DisplayFormat.FormatString = "g"
                    End If
                    If showDayAlso AndAlso col.ColumnType.UnderlyingSystemType Is GetType(Nullable(Of DateTime)) Then
                        col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                        col.DisplayFormat.FormatString = "ddd d/M/yyyy"
                    End If

                    ' The BARVA column's caption is forced to "Barva", whatever the metadata gave.
                    If col.FieldName = "BARVA" Then col.Caption = "Barva"

                End If
            Next
            combo.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
            combo.Properties.View.BestFitMaxRowCount = modDevExpress.BestFitMaxRowCount
            combo.Properties.ShowClearButton = zobrazitTlacitkoSmazat
            combo.Properties.ShowFooter = zobrazitTlacitkoSmazat
            If zobrazitTlacitkoSmazat Then
                combo.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
            Else
                combo.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.Default
            End If

            AddHandler combo.QueryCloseUp, New System.ComponentModel.CancelEventHandler(AddressOf SearchLookUpEdit_QueryCloseUp)
            AddHandler combo.Popup, New System.EventHandler(AddressOf SearchLookUpEdit_Popup)

            If zobrazitTlacitkoSmazat Then AddHandler combo.CustomDisplayText, New DevExpress.XtraEditors.Controls.CustomDisplayTextEventHandler(AddressOf BaseEdit_CustomDisplayText)
            If NullValueZero Then AddHandler combo.EditValueChanging, New DevExpress.XtraEditors.Controls.ChangingEventHandler(AddressOf BaseEdit_EditValueChanging)

        Catch ex As Exception
            If modStart.IsIDE Then ChyboveHlaseni(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same as PripojSearchLookUpEditImage, except that the glyph and the popup column use the RIP
    ''' handlers. These read the sign of BARVA: positive values are drawn with VytvorBarevnyHrob and
    ''' negative ones with VytvorBarevnyKolecko.
    ''' </summary>
    Public Sub PripojSearchLookUpEditImageRIP(combo As SearchLookUpEdit, comboListSource As IList, DataSource As Object, DataField As String,
                                      Optional zobrazitTlacitkoSmazat As Boolean = False,
                                           Optional showTimeAlso As Boolean = False, Optional showDayAlso As Boolean = False, Optional NullValueZero As Boolean = False)
        Dim bindingSource As New BindingSource
        bindingSource.DataSource = comboListSource
        combo.DataBindings.Clear()

        If comboListSource Is Nothing Then Exit Sub
        Try
            If DataSource IsNot Nothing Then combo.DataBindings.Add("EditValue", DataSource, DataField, True, DataSourceUpdateMode.OnPropertyChanged)
            combo.Properties.DataSource = bindingSource
            combo.Properties.PopulateViewColumns()
            Dim b As New EditorButton
            b.Kind = ButtonPredefines.Glyph
            b.IsLeft = True
            combo.Properties.Buttons.Add(b)
            AddHandler combo.EditValueChanged, New System.EventHandler(AddressOf SearchLookUpEditRIP_EditValueChanged)

            If combo.Properties.View.Columns("ID") Is Nothing Then
                If modStart.IsIDE Then ChyboveHlaseni("PripojSearchLookUpEdit() nemám sloupec ID!")
                Exit Sub
            End If
            With combo.Properties.View.Columns("ID")
                combo.Properties.ValueMember = .FieldName
                .VisibleIndex = -1
                .OptionsColumn.ShowInCustomizationForm = False
                .OptionsColumn.ShowInExpressionEditor = False
            End With

            Dim elementT As Type = comboListSource.GetEnumerator.GetType.GetGenericArguments(0)
            For Each col As GridColumn In combo.Properties.View.Columns
                Try
                    col.Caption = LinqFieldRealNameForType(elementT, col.FieldName)
                Catch ex As Exception
                    col.Caption = ZeSlovniku(col.FieldName)
                End Try
                col.Name = "col" & col.FieldName
                If col.FieldName <> "ID" Then
                    If combo.Properties.DisplayMember = Nothing Then combo.Properties.DisplayMember = col.FieldName
                    If col.ColumnType.ToString.Contains("Decimal") Then
                        col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                        col.DisplayFormat.FormatString = "#,##0.00"
                    End If
                    If showTimeAlso AndAlso col.ColumnType.UnderlyingSystemType Is GetType(Nullable(Of DateTime)) Then
                        col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                        col.DisplayFormat.FormatString = "g"
                    End If
                    If showDayAlso AndAlso col.ColumnType.UnderlyingSystemType Is GetType(Nullable(Of DateTime)) Then
                        col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                        col.DisplayFormat.FormatString = "ddd d/M/yyyy"
                    End If

                    If col.FieldName = "BARVA" Then col.Caption = "Barva"

                End If
            Next
            combo.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
            combo.Properties.View.BestFitMaxRowCount = modDevExpress.BestFitMaxRowCount
            combo.Properties.ShowClearButton = zobrazitTlacitkoSmazat
            combo.Properties.ShowFooter = zobrazitTlacitkoSmazat
            If zobrazitTlacitkoSmazat Then
                combo.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
            Else
                combo.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.Default
            End If

            AddHandler combo.QueryCloseUp, New System.ComponentModel.CancelEventHandler(AddressOf SearchLookUpEdit_QueryCloseUp)
            AddHandler combo.Popup, New System.EventHandler(AddressOf SearchLookUpEditRIP_Popup)

            If zobrazitTlacitkoSmazat Then AddHandler combo.CustomDisplayText, New DevExpress.XtraEditors.Controls.CustomDisplayTextEventHandler(AddressOf BaseEdit_CustomDisplayText)
            If NullValueZero Then AddHandler combo.EditValueChanging, New DevExpress.XtraEditors.Controls.ChangingEventHandler(AddressOf BaseEdit_EditValueChanging)

        Catch ex As Exception
            If modStart.IsIDE Then ChyboveHlaseni(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Text-keyed variant with the RIP glyph. ValueMember comes from the caller, ID is optional,
    ''' and a cleared value becomes "" when the clear button is allowed. As in
    ''' PripojSearchLookUpEditText, columns and DisplayMember are cleared first, but a glyph button
    ''' is still appended on each call.
    ''' </summary>
    Public Sub PripojSearchLookUpEditTextRIP(combo As SearchLookUpEdit, comboListSource As IList, DataSource As Object, ValueMember As String, DataField As String,
                                      Optional zobrazitTlacitkoSmazat As Boolean = False,
                                          Optional showTimeAlso As Boolean = False, Optional showDayAlso As Boolean = False)
        Dim bindingSource As New BindingSource
        bindingSource.DataSource = comboListSource
        combo.DataBindings.Clear()
        combo.Properties.View.Columns.Clear()
        combo.Properties.DisplayMember = Nothing
        combo.Properties.ValueMember = ValueMember

        If comboListSource Is Nothing Then Exit Sub

        Try
            If DataSource IsNot Nothing Then combo.DataBindings.Add("EditValue", DataSource, DataField, True, DataSourceUpdateMode.OnPropertyChanged, True)
            combo.Properties.DataSource = bindingSource
            combo.Properties.PopulateViewColumns()
            Dim b As New EditorButton
            b.Kind = ButtonPredefines.Glyph
            b.IsLeft = True
            combo.Properties.Buttons.Add(b)
            AddHandler combo.EditValueChanged, New System.EventHandler(AddressOf SearchLookUpEditRIP_EditValueChanged)

            If combo.Properties.View.Columns("ID") IsNot Nothing Then
                With combo.Properties.View.Columns("ID")
                    .VisibleIndex = -1
                    .OptionsColumn.ShowInCustomizationForm = False
                    .OptionsColumn.ShowInExpressionEditor = False
                End With
            End If

            Dim elementT As Type = comboListSource.GetEnumerator.GetType.GetGenericArguments(0)
            For Each col As GridColumn In combo.Properties.View.Columns
                Try
                    col.Caption = LinqFieldRealNameForType(elementT, col.FieldName)
                Catch ex As Exception
                    col.Caption = ZeSlovniku(col.FieldName)
                End Try
                col.Name = "col" & col.FieldName
                If col.FieldName <> "ID" Then
                    If combo.Properties.DisplayMember = Nothing Then combo.Properties.DisplayMember = col.FieldName
                    If col.ColumnType.ToString.Contains("Decimal") Then
                        col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                        col.DisplayFormat.FormatString = "#,##0.00"
                    End If
                    If showTimeAlso AndAlso col.ColumnType.UnderlyingSystemType Is GetType(Nullable(Of DateTime)) Then
                        col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                        col.DisplayFormat.FormatString = "g"
                    End If
                    If showDayAlso AndAlso col.ColumnType.UnderlyingSystemType Is GetType(Nullable(Of DateTime)) Then
                        col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                        col.DisplayFormat.FormatString = "ddd d/M/yyyy"
                    End If

                    If col.FieldName = "BARVA" Then col.Caption = "Barva"
                End If
            Next
            combo.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
            combo.Properties.View.BestFitMaxRowCount = modDevExpress.BestFitMaxRowCount
            combo.Properties.ShowClearButton = zobrazitTlacitkoSmazat
            combo.Properties.ShowFooter = zobrazitTlacitkoSmazat
            If zobrazitTlacitkoSmazat Then
                combo.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
            Else
                combo.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.Default
            End If

            AddHandler combo.QueryCloseUp, New System.ComponentModel.CancelEventHandler(AddressOf SearchLookUpEdit_QueryCloseUp)
            AddHandler combo.Popup, New System.EventHandler(AddressOf SearchLookUpEditRIP_Popup)

            If zobrazitTlacitkoSmazat Then AddHandler combo.CustomDisplayText, New DevExpress.XtraEditors.Controls.CustomDisplayTextEventHandler(AddressOf BaseEdit_CustomDisplayText)
            If zobrazitTlacitkoSmazat Then AddHandler combo.EditValueChanging, New DevExpress.XtraEditors.Controls.ChangingEventHandler(AddressOf BaseEdit_EditValueChangingText)
            SetGridFont(combo.Properties.View, combo.Font)

        Catch ex As Exception
            If modStart.IsIDE Then ChyboveHlaseni(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Fills an image combo from an IDictionary. Each entry becomes an item with the entry's value
    ''' as text, its key as the edit value, and an image index equal to its position in enumeration
    ''' order. The nth image in imageList therefore belongs to the nth entry. Existing items are not
    ''' cleared, so repeated calls append.
    ''' </summary>
    Public Sub PripojComboImage(combo As ImageComboBoxEdit, comboListSource As Object, DataSource As Object, DataField As String, imageList As System.Windows.Forms.ImageList, Optional clearBindings As Boolean = True)
        If Not (TypeOf comboListSource Is IDictionary) Then
            If modStart.IsIDE Then ChyboveHlaseni("PripojComboImage() potřebuje jako comboListSource typ IDictionary.")
            Exit Sub
        Else
            Dim dict As IDictionary = comboListSource
            Dim i As Integer = 0
            For Each entry In dict
                Dim kvp As DictionaryEntry = entry
                combo.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(kvp.Value, kvp.Key, i))
                i += 1
            Next
            ' Items are already added when this check runs. On a count mismatch they remain, but
            ' no images or binding are set.
            If imageList.Images.Count <> dict.Count Then
                If modStart.IsIDE Then ChyboveHlaseni("PripojComboImage(). Prvek ImageList neobsahuje stejný počet položek jako comboListSource.")
                Exit Sub
            End If
            combo.Properties.SmallImages = imageList
            If clearBindings Then combo.DataBindings.Clear()
            If DataSource IsNot Nothing Then combo.DataBindings.Add(New Binding("EditValue", DataSource, DataField, True, DataSourceUpdateMode.OnPropertyChanged))
        End If
    End Sub

    ''' <summary>
    ''' Writes a popup's filter for one user, form and editor. Both strings are cut to 256
    ''' characters with Left, so a longer filter is stored truncated. Nothing is written when the
    ''' user name is Nothing.
    ''' </summary>
    Private Sub SaveDBConfigCombo(myUzivatel As String, form As String, comboName As String, activefilterstring As String, filtr As String)
        If myUzivatel Is Nothing Then Exit Sub
        Dim filtr255 As String = Left(filtr, 256)
        Dim afStr255 As String = Left(activefilterstring, 256)
        Dim context As DDataContext = GetContext(True)
        context.SpWriteUserComboConfig(myUzivatel, form, comboName, afStr255, filtr255)
    End Sub

    ''' <summary>
    ''' Returns the saved active filter at index 0 and the find text at index 1. With no saved
    ''' record, the filter defaults to "[Status] = 'Aktuální'", so a popup opened for the first time
    ''' by a user shows only rows whose Status equals that text.
    ''' </summary>
    Private Function LoadDBConfigCombo(myUzivatel As String, form As String, comboName As String) As String()
        Dim retArr(2) As String
        ' Reads through GetContext(False), while the writers in this module use GetContext(True).
        Dim cfg As SpReadUserComboConfigResult = GetContext(False).SpReadUserComboConfig(myUzivatel, form, comboName).FirstOrDefault
        If cfg Is Nothing Then
            retArr(0) = "[Status] = 'Aktuální'"
            retArr(1) = ""
        Else
            retArr(0) = cfg.ACTIVEFILTERSTRING
            retArr(1) = cfg.FILTR
        End If
        Return retArr
    End Function

    ''' <summary>
    ''' Applies the stored active filter to the popup view. A filter that throws when set is
    ''' replaced by no filter. Only index 0 is used, so stored find text is not applied.
    ''' </summary>
    Private Sub LoadLayoutCombo(ByRef combo As SearchLookUpEdit, form As String)
        Dim retArr() As String = LoadDBConfigCombo(UserName, form, combo.Name)
        Dim Data As String = retArr(0)
        If Not String.IsNullOrEmpty(Data) Then
            Try
                ' The saved string is the view's criteria syntax, exactly as SaveLayoutCombo read
                ' it from ActiveFilterString.
                combo.Properties.View.ActiveFilterString = Data
            Catch e As Exception
                combo.Properties.View.ActiveFilterString = ""
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Saves the current active filter; the find text is always stored as "".
    ''' </summary>
    Private Sub SaveLayoutCombo(ByRef combo As SearchLookUpEdit, form As String)
        Dim Data As String = combo.Properties.View.ActiveFilterString
        SaveDBConfigCombo(UserName, form, combo.Name, Data, "")
    End Sub

    ''' <summary>
    ''' Blanks the display text when the value equals True. True is the null value passed to the
    ''' data bindings in the lookup binders, so a null in the data source shows as an empty editor.
    ''' </summary>
    Friend Sub BaseEdit_CustomDisplayText(sender As Object, e As CustomDisplayTextEventArgs)
        If Object.Equals(e.Value, True) Then e.DisplayText = ""
    End Sub

    ''' <summary>
    ''' Turns a cleared value into "" for the text-keyed lookups.
    ''' </summary>
    Public Sub BaseEdit_EditValueChangingText(sender As Object, e As DevExpress.XtraEditors.Controls.ChangingEventArgs)
        If e.NewValue Is Nothing Then e.NewValue = ""
    End Sub

    ''' <summary>
    ''' Turns a cleared value into 0 for lookups set up with NullValueZero.
    ''' </summary>
    Public Sub BaseEdit_EditValueChanging(sender As Object, e As DevExpress.XtraEditors.Controls.ChangingEventArgs)
        If e.NewValue Is Nothing Then e.NewValue = 0
    End Sub

    ''' <summary>
    ''' Runs each time the popup opens. A BARVA column is turned into coloured circles keyed by the
    ''' colour value itself, the columns are best-fitted, and the user's saved filter for this form
    ''' and editor is applied. Enter in the find box is then hooked.
    ''' </summary>
    Public Sub SearchLookUpEdit_Popup(sender As Object, e As EventArgs)
        Dim SearchLookUpEdit As DevExpress.XtraEditors.SearchLookUpEdit = sender

        ' Key and colour are the same BARVA field, so each distinct colour value becomes its own
        ' circle. The images are rebuilt on every open from the rows loaded at that moment.
        If SearchLookUpEdit.Properties.View.Columns.ColumnByFieldName("BARVA") IsNot Nothing Then
            CreateGridColumnBarevneKolecko(SearchLookUpEdit.Properties.View, "BARVA", "BARVA", True)
        End If

        SearchLookUpEdit.Properties.View.BestFitColumns()
        ' GetParentForm returns Nothing for an editor that is not inside a Form, and .Name then
        ' throws.
        LoadLayoutCombo(SearchLookUpEdit, GetParentForm(SearchLookUpEdit).Name)

        ' FindEdit is a non-public property of the popup form, reached by reflection. If
        ' GetProperty finds no such property, the call throws.
        Dim popupSearchLookUpEditForm As PopupSearchLookUpEditForm = DirectCast(SearchLookUpEdit, IPopupControl).PopupWindow
        Dim findEdit As TextEdit = DirectCast(popupSearchLookUpEditForm.GetType().GetProperty("FindEdit", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(popupSearchLookUpEditForm, Nothing), TextEdit)
        ' RemoveHandler before AddHandler keeps exactly one subscription across repeated popups.
        ' Delegates to the same shared method compare equal, so the removal matches the earlier
        ' addition.
        RemoveHandler findEdit.KeyDown, New KeyEventHandler(AddressOf SearchLookUpEdit_TextEditKeyDown)
        AddHandler findEdit.KeyDown, New KeyEventHandler(AddressOf SearchLookUpEdit_TextEditKeyDown)

    End Sub

    ''' <summary>
    ''' RIP counterpart of SearchLookUpEdit_Popup. Only the BARVA images differ:
    ''' CreateGridColumnBarevneKoleckoRIP builds them from the sign of each value.
    ''' </summary>
    Public Sub SearchLookUpEditRIP_Popup(sender As Object, e As EventArgs)
        Dim SearchLookUpEdit As DevExpress.XtraEditors.SearchLookUpEdit = sender
        If SearchLookUpEdit.Properties.View.Columns.ColumnByFieldName("BARVA") IsNot Nothing Then
            CreateGridColumnBarevneKoleckoRIP(SearchLookUpEdit.Properties.View, "BARVA", "BARVA", True)
        End If

        SearchLookUpEdit.Properties.View.BestFitColumns()
        LoadLayoutCombo(SearchLookUpEdit, GetParentForm(SearchLookUpEdit).Name)

        Dim popupSearchLookUpEditForm As PopupSearchLookUpEditForm = DirectCast(SearchLookUpEdit, IPopupControl).PopupWindow
        Dim findEdit As TextEdit = DirectCast(popupSearchLookUpEditForm.GetType().GetProperty("FindEdit", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(popupSearchLookUpEditForm, Nothing), TextEdit)
        RemoveHandler findEdit.KeyDown, New KeyEventHandler(AddressOf SearchLookUpEdit_TextEditKeyDown)
        AddHandler findEdit.KeyDown, New KeyEventHandler(AddressOf SearchLookUpEdit_TextEditKeyDown)

    End Sub


    ''' <summary>
    ''' Shows the selected row's colour on the glyph button at index 1. The button is reset to the
    ''' empty 16x16 image first, so an empty value or a row without colour leaves it blank. The data
    ''' source is scanned row by row until a row's ValueMember property equals EditValue. A row type
    ''' lacking the ValueMember or BARVA property stops the scan at the first row.
    ''' </summary>
    Private Sub SearchLookUpEdit_EditValueChanged(sender As Object, e As EventArgs)
        Dim SearchLookUpEdit As DevExpress.XtraEditors.SearchLookUpEdit = sender

        If SearchLookUpEdit IsNot Nothing Then
            Dim buttonIndex As Integer = 1
            If SearchLookUpEdit.Properties.Buttons.Count <= 1 Then
                If modStart.IsIDE Then ChyboveHlaseni("Nemám Glyph Button pro obrázek!")
                Exit Sub
            End If
            Dim btn As DevExpress.XtraEditors.Controls.EditorButton = SearchLookUpEdit.Properties.Buttons(buttonIndex)
            btn.Image = My.Resources.void16x16
            ' An EditValue whose text is empty counts as no selection, so "" behaves like Nothing.
            If SearchLookUpEdit.EditValue Is Nothing OrElse String.IsNullOrEmpty(SearchLookUpEdit.EditValue.ToString) Then Exit Sub
            For Each o In SearchLookUpEdit.Properties.DataSource
                Dim propertyInfo As PropertyInfo = o.GetType().GetProperty(SearchLookUpEdit.Properties.ValueMember)
                If propertyInfo Is Nothing Then
                    If modStart.IsIDE Then ChyboveHlaseni("Nemám ID sloupec! - " & SearchLookUpEdit.Properties.ValueMember)
                    Exit Sub
                End If
                Dim propertyInfoBarva As PropertyInfo = o.GetType().GetProperty("BARVA")
                If propertyInfoBarva Is Nothing Then
                    If modStart.IsIDE Then ChyboveHlaseni("Nemám BARVA sloupec!")
                    Exit Sub
                End If
                ' Equals is called on the boxed row value, so the types must match: an Integer 5
                ' does not equal a Long 5 or the string "5".
                If propertyInfo.GetValue(o, Nothing).Equals(SearchLookUpEdit.EditValue) Then
                    Dim colorARGB As Integer = propertyInfoBarva.GetValue(o, Nothing)
                    ' A BARVA of 0 counts as no colour. Any other value gets its alpha byte forced
                    ' to FF, so &H0000FF00 becomes &HFF00FF00, an opaque green circle.
                    If colorARGB <> 0 Then
                        btn.Image = VytvorBarevnyKolecko(Color.FromArgb(colorARGB Or &HFF000000))
                        Exit Sub
                    Else
                        btn.Image = My.Resources.void16x16
                        Exit Sub
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' RIP counterpart, where the sign of BARVA selects the image. A positive value is negated
    ''' before the alpha is forced: 255 becomes -255, which is &amp;HFFFFFF01 and already has alpha
    ''' FF, and it is drawn with VytvorBarevnyHrob. A negative value is drawn with
    ''' VytvorBarevnyKolecko after the same alpha forcing, and 0 leaves the empty image.
    ''' </summary>
    Public Sub SearchLookUpEditRIP_EditValueChanged(sender As Object, e As EventArgs)
        Dim SearchLookUpEdit As DevExpress.XtraEditors.SearchLookUpEdit = sender

        If SearchLookUpEdit IsNot Nothing Then
            Dim buttonIndex As Integer = 1
            If SearchLookUpEdit.Properties.Buttons.Count <= 1 Then
                If modStart.IsIDE Then ChyboveHlaseni("Nemám Glyph Button pro obrázek!")
                Exit Sub
            End If
            Dim btn As DevExpress.XtraEditors.Controls.EditorButton = SearchLookUpEdit.Properties.Buttons(buttonIndex)
            btn.Image = My.Resources.void16x16
            If SearchLookUpEdit.EditValue Is Nothing OrElse String.IsNullOrEmpty(SearchLookUpEdit.EditValue.ToString) Then Exit Sub
            For Each o In SearchLookUpEdit.Properties.DataSource
                Dim propertyInfo As PropertyInfo = o.GetType().GetProperty(SearchLookUpEdit.Properties.ValueMember)
                If propertyInfo Is Nothing Then
                    If modStart.IsIDE Then ChyboveHlaseni("Nemám ID sloupec! - " & SearchLookUpEdit.Properties.ValueMember)
                    Exit Sub
                End If

                Dim propertyInfoBarva As PropertyInfo = o.GetType().GetProperty("BARVA")
                If propertyInfoBarva Is Nothing Then
                    If modStart.IsIDE Then ChyboveHlaseni("Nemám BARVA sloupec!")
                    Exit Sub
                End If

                If propertyInfo.GetValue(o, Nothing).Equals(SearchLookUpEdit.EditValue) Then


                    Dim colorARGB As Integer = propertyInfoBarva.GetValue(o, Nothing)
                    If colorARGB <> 0 Then
                        If colorARGB > 0 Then
                            btn.Image = VytvorBarevnyHrob(Color.FromArgb(colorARGB * -1 Or &HFF000000))
                        Else
                            btn.Image = VytvorBarevnyKolecko(Color.FromArgb(colorARGB Or &HFF000000))
                        End If

                        Exit Sub
                    Else
                        btn.Image = My.Resources.void16x16
                        Exit Sub
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Saves the popup's active filter just before it closes, under the user, the parent form's
    ''' name and the editor's Name. The close itself is never cancelled.
    ''' </summary>
    Public Sub SearchLookUpEdit_QueryCloseUp(sender As Object, e As CancelEventArgs)
        Dim SearchLookUpEdit As DevExpress.XtraEditors.SearchLookUpEdit = sender
        SaveLayoutCombo(SearchLookUpEdit, GetParentForm(SearchLookUpEdit).Name)
    End Sub

    ''' <summary>
    ''' Enter in the popup's find box focuses the first visible row (handle 0) and closes the popup,
    ''' so Enter picks the top match. The sender's Parent.Parent must be the SearchEditLookUpPopup,
    ''' whose top-level control is the popup form that owns the editor. With no rows, Enter does
    ''' nothing here.
    ''' </summary>
    Private Sub SearchLookUpEdit_TextEditKeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Dim popupForm As DevExpress.XtraEditors.Popup.PopupSearchLookUpEditForm = DirectCast(DirectCast(sender, DevExpress.XtraEditors.TextEdit).Parent.Parent, DevExpress.XtraGrid.Editors.SearchEditLookUpPopup).TopLevelControl
            If popupForm IsNot Nothing Then
                Dim searchLookup As DevExpress.XtraEditors.SearchLookUpEdit = popupForm.OwnerEdit
                If searchLookup.Properties.View.RowCount >= 1 Then
                    searchLookup.Properties.View.FocusedRowHandle = 0
                    searchLookup.ClosePopup()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Walks up the Parent chain and returns the nearest Form ancestor, never the control itself.
    ''' It returns Nothing when the chain ends without a Form, as for a detached control or a Form
    ''' passed in directly.
    ''' </summary>
    Private Function GetParentForm(control As Control) As Control
        If control.Parent Is Nothing Then
            Return Nothing
        ElseIf TypeOf control.Parent Is Form Then
            Return control.Parent
        Else
            Return GetParentForm(control.Parent)
        End If
    End Function

    ''' <summary>
    ''' Gives a DevExpress control its own ToolTipController and a SuperToolTip with a title, an
    ''' image, a body and an optional footer. AutoPopDelay is in milliseconds, so the default 10000
    ''' keeps the tip visible for 10 seconds. The footer and its separator appear only for non-blank
    ''' text. AllowHtmlText lets the texts carry DevExpress HTML-like formatting tags.
    ''' </summary>
    Public Sub PridejSuperToolTip(control As DevExpress.XtraEditors.BaseControl, obrazek As Image, nadpis As String, text As String, zapati As String, Optional delay As Integer = 10000)
        Dim MyToolTipController1 As New DevExpress.Utils.ToolTipController()
        MyToolTipController1.AutoPopDelay = delay

        Dim superToolTip1 As New DevExpress.Utils.SuperToolTip()
        Dim toolTipText As New DevExpress.Utils.SuperToolTipSetupArgs()
        toolTipText.Contents.Image = obrazek
        toolTipText.Title.Text = nadpis
        toolTipText.Contents.Text = text
        If Not String.IsNullOrWhiteSpace(zapati) Then
            toolTipText.ShowFooterSeparator = (True)
            toolTipText.Footer.Text = zapati
        End If
        superToolTip1.Setup(toolTipText)
        superToolTip1.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        control.ToolTipController = MyToolTipController1
        control.SuperTip = superToolTip1
    End Sub

    ''' <summary>
    ''' Same tooltip for any WinForms Control. Instead of a control property, the controller
    ''' registers the tip through SetSuperTip, and each call creates another controller.
    ''' </summary>
    Public Sub PridejSuperToolTipUserControl(control As Control, obrazek As Image, nadpis As String, text As String, zapati As String, Optional delay As Integer = 10000)
        Dim MyToolTipController1 As New DevExpress.Utils.ToolTipController()
        MyToolTipController1.AutoPopDelay = delay

        Dim superToolTip1 As New DevExpress.Utils.SuperToolTip()
        Dim toolTipText As New DevExpress.Utils.SuperToolTipSetupArgs()
        toolTipText.Contents.Image = obrazek
        toolTipText.Title.Text = nadpis
        toolTipText.Contents.Text = text
        If Not String.IsNullOrWhiteSpace(zapati) Then
            toolTipText.ShowFooterSeparator = (True)
            toolTipText.Footer.Text = zapati
        End If
        superToolTip1.Setup(toolTipText)
        superToolTip1.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        MyToolTipController1.SetSuperTip(control, superToolTip1)
    End Sub

    ''' <summary>
    ''' Configures a bar-item lookup through its repository item; any other editor type is left
    ''' untouched. Typing is disabled, so a value can only be picked from the popup. ID is the value
    ''' member and is hidden, and DisplayMember comes from the caller. The editor shares the Popup
    ''' and QueryCloseUp handlers with the standalone editors.
    ''' </summary>
    Public Sub PripojBarItemSearchLookUpEdit(combo As DevExpress.XtraBars.BarEditItem, comboListSource As IList, DisplayMember As String)
        If TypeOf combo.Edit Is DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit Then
            Dim rSearchLookupEdit As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit = combo.Edit
            rSearchLookupEdit.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
            rSearchLookupEdit.ShowClearButton = False

            If comboListSource Is Nothing Then Exit Sub
            Try
                rSearchLookupEdit.DataSource = comboListSource
                rSearchLookupEdit.PopulateViewColumns()
                rSearchLookupEdit.ValueMember = "ID"
                rSearchLookupEdit.DisplayMember = DisplayMember

                If Not rSearchLookupEdit.View.Columns("ID") Is Nothing Then
                    rSearchLookupEdit.View.Columns("ID").Visible = False
                End If

                For Each col As GridColumn In rSearchLookupEdit.View.Columns
                    ' Captions are field names with underscores turned into spaces, so DATUM_OD
                    ' becomes "DATUM OD". The ID column is renamed the same way.
                    col.Caption = col.FieldName.Replace("_", " ")
                    If col.FieldName = "ID" Then Continue For
                Next
                AddHandler rSearchLookupEdit.QueryCloseUp, New System.ComponentModel.CancelEventHandler(AddressOf SearchLookUpEdit_QueryCloseUp)
                AddHandler rSearchLookupEdit.Popup, New System.EventHandler(AddressOf SearchLookUpEdit_Popup)

                rSearchLookupEdit.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
                ' Bar lookups measure at most 50 rows for best fit, not BestFitMaxRowCount.
                rSearchLookupEdit.View.BestFitMaxRowCount = 50
                rSearchLookupEdit.View.BestFitColumns()
            Catch ex As Exception
                If modStart.IsIDE Then ChyboveHlaseni(ex.ToString)
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Bar-item lookup with a RIP colour glyph. A left glyph button is added to the repository
    ''' item, and the bar item's EditValueChanged draws the selected row's colour in it. Captions
    ''' come from the field metadata, while ID keeps its generated caption.
    ''' </summary>
    Public Sub PripojBarItemSearchLookUpEditImageRIP(combo As DevExpress.XtraBars.BarEditItem, comboListSource As IList, DisplayMember As String)
        If TypeOf combo.Edit Is DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit Then
            Dim rSearchLookupEdit As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit = combo.Edit
            rSearchLookupEdit.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
            rSearchLookupEdit.ShowClearButton = False

            Dim b As New EditorButton
            b.Kind = ButtonPredefines.Glyph
            b.IsLeft = True
            rSearchLookupEdit.Properties.Buttons.Add(b)
            ' The button and handler are added before the Nothing check on the list, so they exist
            ' even when no data is bound.
            AddHandler combo.EditValueChanged, New System.EventHandler(AddressOf BarEditItemSearchLookUpEditRIP_EditValueChanged)

            If comboListSource Is Nothing Then Exit Sub
            Try
                rSearchLookupEdit.DataSource = comboListSource
                rSearchLookupEdit.PopulateViewColumns()
                rSearchLookupEdit.ValueMember = "ID"
                rSearchLookupEdit.DisplayMember = DisplayMember

                If Not rSearchLookupEdit.View.Columns("ID") Is Nothing Then
                    rSearchLookupEdit.View.Columns("ID").Visible = False
                End If

                Dim elementT As Type = comboListSource.GetEnumerator.GetType.GetGenericArguments(0)
                For Each col As GridColumn In rSearchLookupEdit.View.Columns
                    If col.FieldName = "ID" Then Continue For
                    Try
                        col.Caption = LinqFieldRealNameForType(elementT, col.FieldName)
                    Catch ex As Exception
                        col.Caption = ZeSlovniku(col.FieldName)
                    End Try
                    If col.FieldName = "BARVA" Then col.Caption = "Barva"
                Next
                AddHandler rSearchLookupEdit.QueryCloseUp, New System.ComponentModel.CancelEventHandler(AddressOf SearchLookUpEdit_QueryCloseUp)
                AddHandler rSearchLookupEdit.Popup, New System.EventHandler(AddressOf SearchLookUpEditRIP_Popup)

                rSearchLookupEdit.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
                rSearchLookupEdit.View.BestFitMaxRowCount = 50
                rSearchLookupEdit.View.BestFitColumns()
            Catch ex As Exception
                If modStart.IsIDE Then ChyboveHlaseni(ex.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Draws the RIP colour glyph for a bar item, using the same sign rule as
    ''' SearchLookUpEditRIP_EditValueChanged.
    ''' </summary>
    Private Sub BarEditItemSearchLookUpEditRIP_EditValueChanged(sender As Object, e As EventArgs)
        Dim barItem As DevExpress.XtraBars.BarEditItem = sender
        Dim SearchLookUpEdit As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit = barItem.Edit
        If barItem IsNot Nothing Then
            Dim buttonIndex As Integer = 1
            If SearchLookUpEdit.Properties.Buttons.Count <= 1 Then
                If modStart.IsIDE Then ChyboveHlaseni("Nemám Glyph Button pro obrázek!")
                Exit Sub
            End If
            Dim btn As DevExpress.XtraEditors.Controls.EditorButton = SearchLookUpEdit.Properties.Buttons(buttonIndex)
            btn.Image = My.Resources.void16x16
            If barItem.EditValue Is Nothing OrElse String.IsNullOrEmpty(barItem.EditValue.ToString) Then Exit Sub
            ' Only Integer edit values are looked up, so the row's ValueMember property must also
            ' hold an Integer for Equals to match.
            If Not TypeOf (barItem.EditValue) Is Integer Then Exit Sub

            For Each o In SearchLookUpEdit.DataSource
                Dim propertyInfo As PropertyInfo = o.GetType().GetProperty(SearchLookUpEdit.ValueMember)
                If propertyInfo Is Nothing Then
                    If modStart.IsIDE Then ChyboveHlaseni("Nemám ID sloupec! - " & SearchLookUpEdit.ValueMember)
                    Exit Sub
                End If

                Dim propertyInfoBarva As PropertyInfo = o.GetType().GetProperty("BARVA")
                If propertyInfoBarva Is Nothing Then
                    If modStart.IsIDE Then ChyboveHlaseni("Nemám BARVA sloupec!")
                    Exit Sub
                End If

                If propertyInfo.GetValue(o, Nothing).Equals(barItem.EditValue) Then


                    Dim colorARGB As Integer = propertyInfoBarva.GetValue(o, Nothing)
                    If colorARGB <> 0 Then
                        If colorARGB > 0 Then
                            btn.Image = VytvorBarevnyHrob(Color.FromArgb(colorARGB * -1 Or &HFF000000))
                        Else
                            btn.Image = VytvorBarevnyKolecko(Color.FromArgb(colorARGB Or &HFF000000))
                        End If
                        Exit Sub
                    Else
                        btn.Image = My.Resources.void16x16
                        Exit Sub
                    End If
                End If
            Next
        End If
    End Sub


    ''' <summary>
    ''' Turns a value-to-image dictionary into an image combo repository for one column. Each key
    ''' becomes an item with key.ToString() as its description and the key itself as its value. All
    ''' images share one size: that of the first entry, or 16x16 when the first entry has no image.
    ''' Any exception is caught and reported only in the IDE.
    ''' </summary>
    Private Sub CreateGridColumnImageRepozitory(view As GridView, fieldName As String, hodnoty As Dictionary(Of Object, Image), Optional bezTextu As Boolean = False)
        ' An empty dictionary is rejected. For that reason, the callers that build the dictionary
        ' from data add a single "" entry when the grid has no rows.
        If hodnoty.Count = 0 Then
            If modStart.IsIDE Then ChyboveHlaseni("Potřebuji kolekci hodnot a obrázků!")
            Exit Sub
        End If
        If view.Columns(fieldName) Is Nothing Then
            If modStart.IsIDE Then ChyboveHlaseni("Neznámý sloupec - '{0}'", fieldName)
            Exit Sub
        End If
        Try
            Dim repozitory As New RepositoryItemImageComboBox
            Dim ImageCollection As New DevExpress.Utils.ImageCollection
            If hodnoty.First.Value Is Nothing Then
                ImageCollection.ImageSize = New Size(16, 16)
            Else
                ImageCollection.ImageSize = hodnoty.First.Value.Size
            End If

            repozitory.SmallImages = ImageCollection
            ' With bezTextu, the glyph is centred in the cell.
            If bezTextu Then repozitory.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
            ' Images are numbered only for entries that have one, in enumeration order. For
            ' example, {A: img, B: Nothing, C: img} gives indexes 0, -1 and 1, and -1 shows text
            ' only.
            Dim index As Integer = 0
            For i As Integer = 0 To hodnoty.Count - 1
                If hodnoty.Values(i) Is Nothing Then
                    repozitory.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(hodnoty.Keys(i).ToString, hodnoty.Keys(i), -1))
                Else
                    ImageCollection.AddImage(hodnoty.Values(i))
                    repozitory.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(hodnoty.Keys(i).ToString, hodnoty.Keys(i), index))
                    index += 1
                End If
            Next
            view.Columns(fieldName).ColumnEdit = repozitory
        Catch ex As Exception
            If modStart.IsIDE Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    Public Sub CreateGridColumnMuzZena(view As GridView, fieldName As String)
        Dim hodnoty As New Dictionary(Of Object, Image) From {
            {"Muž", My.Resources.muz16x16},
            {"Žena", My.Resources.zena16x16}
        }
        CreateGridColumnImageRepozitory(view, fieldName, hodnoty, False)
    End Sub

    ''' <summary>
    ''' Builds coloured circles from the rows currently loaded. Each distinct key uses the colour of
    ''' its first row with the alpha forced to FF, and a key whose colour is Nothing gets text only.
    ''' Later rows with the same key but another colour are ignored. Only data present at call time
    ''' gets images, so the popup handlers rebuild this on each open.
    ''' </summary>
    Public Sub CreateGridColumnBarevneKolecko(view As GridView, fieldNameKey As String, fieldNameBarva As String, Optional bezTextu As Boolean = False)
        Try
            Dim hodnoty As New Dictionary(Of Object, Image)
            For i As Integer = 0 To view.DataRowCount - 1
                Dim hodnota As Object = view.GetRowCellValue(i, fieldNameKey)
                ' Integer? receives the boxed cell value; a Nothing cell gives no value.
                Dim barva As Integer? = view.GetRowCellValue(i, fieldNameBarva)
                If hodnota IsNot Nothing AndAlso Not hodnoty.ContainsKey(hodnota) Then
                    ' Hodnota kolekce zatím není ve slovníku a nějakou barvu má - vložíme ji.
                    If barva.HasValue Then
                        Dim myColor As Color = Color.FromArgb(barva.Value Or &HFF000000)
                        Dim bkg As Bitmap = modBarvy.VytvorBarevnyKolecko(myColor)
                        hodnoty.Add(hodnota, bkg)
                    Else
                        hodnoty.Add(hodnota, Nothing)
                    End If
                End If
            Next
            ' With no rows, a single "" entry keeps the repository helper from rejecting an empty
            ' dictionary, so the column still gets an image combo editor.
            If hodnoty.Count = 0 Then
                hodnoty.Add("", Nothing)
            End If
            CreateGridColumnImageRepozitory(view, fieldNameKey, hodnoty, bezTextu)
        Catch ex As Exception
            If modStart.IsIDE Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' RIP variant: a positive colour value is negated and drawn by VytvorBarevnyHrob, and zero or
    ''' negative values are drawn by VytvorBarevnyKolecko. For example, 255 gives &amp;HFFFFFF01
    ''' after negation and alpha forcing. A zero colour still produces a black circle here, whereas
    ''' the glyph handlers treat 0 as no colour.
    ''' </summary>
    Public Sub CreateGridColumnBarevneKoleckoRIP(view As GridView, fieldNameKey As String, fieldNameBarva As String, Optional bezTextu As Boolean = False)
        Try
            Dim hodnoty As New Dictionary(Of Object, Image)
            For i As Integer = 0 To view.DataRowCount - 1
                Dim hodnota As Object = view.GetRowCellValue(i, fieldNameKey)
                Dim barva As Integer? = view.GetRowCellValue(i, fieldNameBarva)
                If hodnota IsNot Nothing AndAlso Not hodnoty.ContainsKey(hodnota) Then
                    ' Hodnota kolekce zatím není ve slovníku a nějakou barvu má - vložíme ji.
                    If barva.HasValue Then
                        Dim myColor As Color
                        If barva.Value > 0 Then
                            myColor = Color.FromArgb(barva.Value * -1 Or &HFF000000)
                            Dim bkg As Bitmap = modBarvy.VytvorBarevnyHrob(myColor)
                            hodnoty.Add(hodnota, bkg)
                        Else
                            myColor = Color.FromArgb(barva.Value Or &HFF000000)
                            Dim bkg As Bitmap = modBarvy.VytvorBarevnyKolecko(myColor)
                            hodnoty.Add(hodnota, bkg)

                        End If
                    Else
                        hodnoty.Add(hodnota, Nothing)
                    End If
                End If
            Next
            If hodnoty.Count = 0 Then
                hodnoty.Add("", Nothing)
            End If
            CreateGridColumnImageRepozitory(view, fieldNameKey, hodnoty, bezTextu)
        Catch ex As Exception
            If modStart.IsIDE Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same scheme as CreateGridColumnBarevneKolecko, but each image is drawn with
    ''' VytvorBarevnyAuto.
    ''' </summary>
    Public Sub CreateGridColumnBarevneAuto(view As GridView, fieldNameKey As String, fieldNameBarva As String, Optional bezTextu As Boolean = False)
        Try
            Dim hodnoty As New Dictionary(Of Object, Image)
            For i As Integer = 0 To view.DataRowCount - 1
                Dim hodnota As Object = view.GetRowCellValue(i, fieldNameKey)
                Dim barva As Integer? = view.GetRowCellValue(i, fieldNameBarva)
                If hodnota IsNot Nothing AndAlso Not hodnoty.ContainsKey(hodnota) Then
                    ' Hodnota kolekce zatím není ve slovníku a nějakou barvu má - vložíme ji.
                    If barva.HasValue Then
                        Dim myColor As Color = Color.FromArgb(barva.Value Or &HFF000000)
                        Dim bkg As Bitmap = modBarvy.VytvorBarevnyAuto(myColor)
                        hodnoty.Add(hodnota, bkg)
                    Else
                        hodnoty.Add(hodnota, Nothing)
                    End If
                End If
            Next
            If hodnoty.Count = 0 Then
                hodnoty.Add("", Nothing)
            End If
            CreateGridColumnImageRepozitory(view, fieldNameKey, hodnoty, bezTextu)
        Catch ex As Exception
            If modStart.IsIDE Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Gives every distinct value of the column the same arrow, in or out according to inNeboOut,
    ''' so the column shows one icon beside each text.
    ''' </summary>
    Public Sub CreateGridColumnSipkaInOut(view As GridView, fieldName As String, inNeboOut As Boolean, Optional bezTextu As Boolean = False)
        Try
            Dim hodnoty As New Dictionary(Of Object, Image)
            For i As Integer = 0 To view.DataRowCount - 1
                Dim hodnota As Object = view.GetRowCellValue(i, fieldName)
                If hodnota IsNot Nothing AndAlso Not hodnoty.ContainsKey(hodnota) Then
                    hodnoty.Add(hodnota, If(inNeboOut, My.Resources.sipka_in16x16, My.Resources.sipka_out16x16))
                End If
            Next
            If hodnoty.Count = 0 Then
                hodnoty.Add("", Nothing)
            End If
            CreateGridColumnImageRepozitory(view, fieldName, hodnoty, bezTextu)
        Catch ex As Exception
            If modStart.IsIDE Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Boolean read flag: True and False each get an icon, and the text is hidden.
    ''' </summary>
    Public Sub CreateGridColumnSchrankaPrecteno(view As GridView, fieldName As String)
        Dim hodnoty As New Dictionary(Of Object, Image) From {
            {True, My.Resources.oznacit16x16},
            {False, My.Resources.vykricnik16x16}
        }
        CreateGridColumnImageRepozitory(view, fieldName, hodnoty, True)
    End Sub
    ''' <summary>
    ''' Every non-negative key from CreateMsgNotifikaceDictionary gets the bell icon. Negative keys
    ''' get no item at all.
    ''' </summary>
    Public Sub CreateGridColumnSchrankaNotifikace(view As GridView, fieldName As String)
        Dim hodnoty As New Dictionary(Of Object, Image)
        Dim Dict As Dictionary(Of Long, String) = CreateMsgNotifikaceDictionary()
        For Each Polozka In Dict
            ' If every key is negative, the dictionary stays empty and the repository helper
            ' rejects it.
            If Polozka.Key < 0 Then Continue For
            hodnoty.Add(Polozka.Key, My.Resources.zvonek16x16)
        Next
        CreateGridColumnImageRepozitory(view, fieldName, hodnoty, True)
    End Sub
    ''' <summary>
    ''' Only True gets the star; False becomes a text-only item.
    ''' </summary>
    Public Sub CreateGridColumnSchrankaHvezdicka(view As GridView, fieldName As String)
        Dim hodnoty As New Dictionary(Of Object, Image) From {
            {True, My.Resources.star16x16},
            {False, Nothing}
        }
        CreateGridColumnImageRepozitory(view, fieldName, hodnoty, True)
    End Sub
    ''' <summary>
    ''' Five importance texts map to five exclamation icons; the texts must match the cell values
    ''' exactly.
    ''' </summary>
    Public Sub CreateGridColumnSchrankaZavaznost(view As GridView, fieldName As String)
        Dim hodnoty As New Dictionary(Of Object, Image) From {
           {"poznámka", My.Resources.exclamation1s},
           {"nedůležité", My.Resources.exclamation2s},
           {"málo důležité", My.Resources.exclamation3s},
           {"středně důležité", My.Resources.exclamation4s},
           {"velmi důležité", My.Resources.exclamation5s}
        }
        CreateGridColumnImageRepozitory(view, fieldName, hodnoty, False)
    End Sub
    ''' <summary>
    ''' Same mapping as CreateGridColumnSchrankaZavaznost, under a separate name.
    ''' </summary>
    Public Sub CreateGridColumnDulezitost(view As GridView, fieldName As String)
        Dim hodnoty As New Dictionary(Of Object, Image) From {
           {"poznámka", My.Resources.exclamation1s},
           {"nedůležité", My.Resources.exclamation2s},
           {"málo důležité", My.Resources.exclamation3s},
           {"středně důležité", My.Resources.exclamation4s},
           {"velmi důležité", My.Resources.exclamation5s}
        }
        CreateGridColumnImageRepozitory(view, fieldName, hodnoty, False)
    End Sub
    ''' <summary>
    ''' Three-state integer column: 1, 0 and -1 each have an icon, shown without text.
    ''' </summary>
    Public Sub CreateGridColumnTrueFalseNothing(view As GridView, fieldName As String)
        Dim hodnoty As New Dictionary(Of Object, Image) From {
            {1, My.Resources.oznacit16x16},
            {0, My.Resources.help16x16},
            {-1, My.Resources.odznacit16x16}
        }
        CreateGridColumnImageRepozitory(view, fieldName, hodnoty, True)
    End Sub
    ''' <summary>
    ''' Only True gets the stop icon; False shows no image.
    ''' </summary>
    Public Sub CreateGridColumnTrueFalsePrerusit(view As GridView, fieldName As String)
        Dim hodnoty As New Dictionary(Of Object, Image) From {
            {True, My.Resources.stop16x16},
            {False, Nothing}
        }
        CreateGridColumnImageRepozitory(view, fieldName, hodnoty, True)
    End Sub
    ''' <summary>
    ''' Only True gets the tick icon; False shows no image.
    ''' </summary>
    Public Sub CreateGridColumnTrueFalse(view As GridView, fieldName As String)
        Dim hodnoty As New Dictionary(Of Object, Image) From {
            {True, My.Resources.oznacit16x16},
            {False, Nothing}
        }
        CreateGridColumnImageRepozitory(view, fieldName, hodnoty, True)
    End Sub
    ''' <summary>
    ''' String form of the tick column: "Ano" gets the icon and "Ne" none.
    ''' </summary>
    Public Sub CreateGridColumnAnoNe(view As GridView, fieldName As String)
        Dim hodnoty As New Dictionary(Of Object, Image) From {
            {"Ano", My.Resources.oznacit16x16},
            {"Ne", Nothing}
        }
        CreateGridColumnImageRepozitory(view, fieldName, hodnoty, True)
    End Sub

    ''' <summary>
    ''' Integer keys 0 to 5 map to the signal0 to signal5 icons.
    ''' </summary>
    <Obsolete>
    Public Sub CreateGridColumnPnP(view As GridView, fieldName As String)
        Dim hodnoty As New Dictionary(Of Object, Image) From {
            {0, My.Resources.signal0_16x16},
            {1, My.Resources.signal1_16x16},
            {2, My.Resources.signal2_16x16},
            {3, My.Resources.signal3_16x16},
            {4, My.Resources.signal4_16x16},
            {5, My.Resources.signal5_16x16}
        }
        CreateGridColumnImageRepozitory(view, fieldName, hodnoty, False)
    End Sub
    ''' <summary>
    ''' String-keyed form of the above: "" maps to signal0 and "4+" to signal5, so it suits columns
    ''' that hold text.
    ''' </summary>
    Public Sub CreateGridColumnPnP2(view As GridView, fieldName As String)
        Dim hodnoty As New Dictionary(Of Object, Image) From {
            {"", My.Resources.signal0_16x16},
            {"1", My.Resources.signal1_16x16},
            {"2", My.Resources.signal2_16x16},
            {"3", My.Resources.signal3_16x16},
            {"4", My.Resources.signal4_16x16},
       {"4+", My.Resources.signal5_16x16}
        }
        CreateGridColumnImageRepozitory(view, fieldName, hodnoty, False)
    End Sub
    ''' <summary>
    ''' Only True gets the lock icon; False shows no image.
    ''' </summary>
    Public Sub CreateGridColumnZamek(view As GridView, fieldName As String)
        Dim hodnoty As New Dictionary(Of Object, Image) From {
            {True, My.Resources.zamek16x16},
            {False, Nothing}
        }
        CreateGridColumnImageRepozitory(view, fieldName, hodnoty, True)
    End Sub
    ''' <summary>
    ''' Both states get an icon here: the closed lock for True and the open lock for False.
    ''' </summary>
    Public Sub CreateGridColumnZamek2(view As GridView, fieldName As String)
        Dim hodnoty As New Dictionary(Of Object, Image) From {
            {True, My.Resources.zamek16x16v2},
            {False, My.Resources.zamek_open16x16}
        }
        CreateGridColumnImageRepozitory(view, fieldName, hodnoty, True)
    End Sub
    ''' <summary>
    ''' Red lock for True and green lock for False.
    ''' </summary>
    Public Sub CreateGridColumnZamek3(view As GridView, fieldName As String)
        Dim hodnoty As New Dictionary(Of Object, Image) From {
            {True, My.Resources.lock_red16x16},
            {False, My.Resources.lock_green16x16}
        }
        CreateGridColumnImageRepozitory(view, fieldName, hodnoty, True)
    End Sub
    ''' <summary>
    ''' Uses the ImageList from CreatePojistovnyImageList. Each image's key becomes the cell value
    ''' it stands for, so cells must hold exactly those key strings. Duplicate keys make
    ''' Dictionary.Add throw, which is caught and reported in the IDE.
    ''' </summary>
    Public Sub CreateGridColumnPojistovny(view As GridView, fieldName As String)
        Try
            Dim hodnoty As New Dictionary(Of Object, Image)
            Dim il As System.Windows.Forms.ImageList.ImageCollection = CreatePojistovnyImageList(False, False).Images
            For idx As Integer = 0 To il.Count - 1
                hodnoty.Add(il.Keys(idx), il.Item(idx))
            Next
            CreateGridColumnImageRepozitory(view, fieldName, hodnoty, False)
        Catch ex As Exception
            If modStart.IsIDE Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Texts for insert, edit and delete map to new, open and delete icons.
    ''' </summary>
    Public Sub CreateGridColumnAddEditDelete(view As GridView, fieldName As String)
        Dim hodnoty As New Dictionary(Of Object, Image) From {
            {"vložení", My.Resources.novy16x16},
            {"úprava", My.Resources.open16x16},
            {"smazání", My.Resources.delete16x16}
        }
        CreateGridColumnImageRepozitory(view, fieldName, hodnoty, False)
    End Sub

    ''' <summary>
    ''' The letters R, Y and G map to stop, custom tick and tick icons, shown without text.
    ''' </summary>
    Public Sub CreateGridColumnPlanKlientiSemafor(view As GridView, fieldName As String)
        Dim hodnoty As New Dictionary(Of Object, Image) From {
            {"R", My.Resources.stop16x16},
            {"Y", My.Resources.tick_custom16x16},
            {"G", My.Resources.tick16x16}
        }
        CreateGridColumnImageRepozitory(view, fieldName, hodnoty, True)
    End Sub

    ''' <summary>
    ''' Source-area texts map to their section icons, with text kept beside the icon.
    ''' </summary>
    Public Sub CreateGridColumnDokumenty(view As GridView, fieldName As String)
        Dim hodnoty As New Dictionary(Of Object, Image) From {
             {"Klient", My.Resources.klienti16x16},
             {"Pracovník", My.Resources.pracovnik16x16},
                 {"Kniha DPS", My.Resources.dps16x16},
            {"Záznamy", My.Resources.kontrola16x16},
             {"Události", My.Resources.posta16x16}
                   }
        CreateGridColumnImageRepozitory(view, fieldName, hodnoty, False)
    End Sub

    ''' <summary>
    ''' Document type texts map to file icons, and several types share one icon: all four image
    ''' types use the TIFF icon.
    ''' </summary>
    Public Sub CreateGridColumnDokumentTyp(view As GridView, fieldName As String)
        Dim hodnoty As New Dictionary(Of Object, Image) From {
             {"Textový dokument Word", My.Resources.word16x16},
             {"Textový dokument RTF", My.Resources.txt16x16},
             {"Textový dokument OpenOffice", My.Resources.openofficecalc16x16},
             {"Text", My.Resources.txt16x16},
             {"Tabulka Excel", My.Resources.excel16x16},
             {"Tabulka OpenOffice", My.Resources.openofficecalc16x16},
             {"Dokument PDF", My.Resources.pdf16x16},
             {"Obrázek PNG", My.Resources.tiff16x16},
             {"Obrázek JPG", My.Resources.tiff16x16},
             {"Obrázek TIFF", My.Resources.tiff16x16},
             {"Obrázek BMP", My.Resources.tiff16x16},
             {"Webová stránka", My.Resources.html16x16},
             {"Dokument JSON", My.Resources.json16x16},
             {"Dokument XML", My.Resources.xml16x16},
             {"Text CSV", My.Resources.csv16x16}
             }
        CreateGridColumnImageRepozitory(view, fieldName, hodnoty, False)
    End Sub
    ''' <summary>
    ''' Meal-recipient kinds map to client, worker and outside-person icons.
    ''' </summary>
    Public Sub CreateGridColumnStravnik(view As GridView, fieldName As String)
        Dim hodnoty As New Dictionary(Of Object, Image) From {
            {"Klient", My.Resources.klienti16x16},
            {"Pracovník", My.Resources.pracovnik16x16},
            {"Cizí", My.Resources.civilista16x16}
        }
        CreateGridColumnImageRepozitory(view, fieldName, hodnoty, False)
    End Sub

    ''' <summary>
    ''' Copies the view into a DataTable named "Řádek". It creates one column per visible column
    ''' with a non-blank caption, in visible order, named by LepsiColumnCaption. Each column's type
    ''' is the grid column type with Nullable unwrapped, because DataTable columns cannot be
    ''' Nullable(Of T). Rows follow the view's data row order. Captions that become the same name
    ''' after LepsiColumnCaption make Columns.Add throw.
    ''' </summary>
    Public Function GetDataTable(view As GridView, Optional jenVybrane As Boolean = False) As DataTable
        Dim dt As New DataTable
        dt.TableName = "Řádek"
        For Each col As GridColumn In view.VisibleColumns
            If String.IsNullOrWhiteSpace(col.Caption) Then
                Continue For
            End If
            ' For a Nullable(Of Decimal) column, GetUnderlyingType gives Decimal. For a
            ' non-nullable type it returns Nothing, and If falls back to the column type itself.
            dt.Columns.Add(LepsiColumnCaption(col.Caption), If(Nullable.GetUnderlyingType(col.ColumnType), col.ColumnType))
        Next

        For i = 0 To view.DataRowCount - 1
            Dim row As DataRow
            ' Every row passes when jenVybrane is False; otherwise only rows for which
            ' IsRowSelected returns True are copied.
            If Not jenVybrane Or view.IsRowSelected(i) Then
                row = dt.NewRow()
                For Each col As GridColumn In view.VisibleColumns
                    If String.IsNullOrWhiteSpace(col.Caption) Then
                        Continue For
                    End If
                    ' Null cells become DBNull.Value, which a typed DataColumn accepts.
                    row.Item(LepsiColumnCaption(col.Caption)) = If(view.GetRowCellValue(i, col), DBNull.Value)
                Next
                dt.Rows.Add(row)
            End If
        Next
        Return dt
    End Function

    ''' <summary>
    ''' Makes a caption usable as a column name: spaces and CR LF pairs become underscores, so
    ''' "Datum od" gives "Datum_od". A lone LF is left as it is.
    ''' </summary>
    Private Function LepsiColumnCaption(str As String) As String
        Return Replace(Replace(str, " ", "_"), vbCrLf, "_")
    End Function

    ''' <summary>
    ''' Returns the given field's value for each selected row, in GetSelectedRows order, without
    ''' removing duplicates; Metoda is ignored.
    ''' </summary>
    Public Function SeznamPole(ByRef myGrid As GridView, field As String, Optional Metoda As MetodaVyberuEnum = MetodaVyberuEnum.ZvoleneNeboVsechny) As Object()
        Dim FieldList As New List(Of Object)
        For i As Integer = 0 To myGrid.SelectedRowsCount - 1
            Dim Row As Object = myGrid.GetSelectedRows()(i)
            FieldList.Add(myGrid.GetRowCellValue(CInt(Row), field))
        Next
        Return FieldList.ToArray
    End Function

End Module
