' Stand-in for the Excel automation server (ProgId Excel.Application) that 001 drives late-bound:
' workbooks, sheets, cells and ranges with their values and formatting, page setup, named ranges,
' pivot tables (computed into their sheet) and charts (drawn as a picture), with only the members
' 001 calls. When the program makes Excel visible, each workbook is written as .xlsx (ClosedXML)
' and opened with the desktop's program.
Imports System.Drawing
Imports System.Globalization
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions
Imports ClosedXML.Excel

Namespace OfficeAutomation.Excel

    <ProgId("Excel.Application")>
    Public Class Application
        Private ReadOnly _workbooks As Workbooks
        Private _visible As Boolean
        Friend _selection As Range

        Public Sub New()
            _workbooks = New Workbooks(Me)
        End Sub

        Public ReadOnly Property Version As String
            Get
                ' This stub gives a fixed version string, where real Excel reports the installed
                ' version.
                Return "16.0"
            End Get
        End Property

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return _workbooks
            End Get
        End Property

        ' Setting it shows every workbook of the application once the program has filled it.
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                ' Real Excel shows its window when Visible becomes True. This stub instead waits
                ' until the program is idle, then writes each workbook not yet shown to a temp
                ' .xlsx file and opens it. Only a change from False to True schedules this, so a
                ' workbook added after that run is shown only if Visible is set to False and then
                ' to True again.
                If value AndAlso Not _visible Then Global.OfficeAutomation.Display.WhenIdle(AddressOf ShowWorkbooks)
                _visible = value
            End Set
        End Property

        Private Sub ShowWorkbooks()
            For Each book In _workbooks.Items.Where(Function(b) Not b.Shown)
                book.Shown = True
                Global.OfficeAutomation.Display.SaveAndOpen(book.Name, ".xlsx", AddressOf book.SaveXlsx)
            Next
        End Sub

        ''' <summary>
        ''' The value is only stored here; in real Excel it decides whether Excel stays open once
        ''' the automation object is released.
        ''' </summary>
        Public Property UserControl As Boolean

        Public ReadOnly Property ActiveWorkbook As Workbook
            Get
                Return _workbooks.Active
            End Get
        End Property

        Public ReadOnly Property ActiveSheet As Worksheet
            Get
                Return ActiveWorkbook.ActiveSheet
            End Get
        End Property

        Public Property Cells(ByVal row As Object, ByVal column As Object) As Object
            Get
                Return ActiveSheet.Cells(row, column)
            End Get
            Set(value As Object)
                ActiveSheet.Cells(row, column) = value
            End Set
        End Property

        Public ReadOnly Property Selection As Range
            Get
                Return _selection
            End Get
        End Property

        Public Sub Quit()
            ' Unlike real Excel, Quit only drops the workbooks from the list: files already
            ' written and opened stay, and the object can still add workbooks.
            _workbooks.Items.Clear()
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly application As Application
        Friend ReadOnly Items As New List(Of Workbook)
        Friend Active As Workbook

        Friend Sub New(ByVal application As Application)
            Me.application = application
        End Sub

        ' A new workbook with one sheet, made the active one.
        Public Function Add() As Workbook
            Active = New Workbook(application, "Sešit" & (Items.Count + 1))
            Items.Add(Active)
            Return Active
        End Function
    End Class

    Public Class Workbook
        Friend ReadOnly Application As Application
        Friend ReadOnly Sheets As New List(Of Worksheet)
        Friend ReadOnly NamedRanges As New Dictionary(Of String, Range)(StringComparer.OrdinalIgnoreCase)
        Friend ReadOnly ConnectionSources As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Friend ReadOnly Charts As New List(Of Chart)
        Friend Shown As Boolean
        Friend Active As Worksheet
        Private ReadOnly _worksheets As Worksheets

        Friend Sub New(ByVal application As Application, ByVal name As String)
            Me.Application = application
            Me.Name = name
            _worksheets = New Worksheets(Me)
            _worksheets.Add()
        End Sub

        Public ReadOnly Property Name As String

        Public ReadOnly Property Worksheets As Worksheets
            Get
                Return _worksheets
            End Get
        End Property

        Public ReadOnly Property ActiveSheet As Worksheet
            Get
                Return Active
            End Get
        End Property

        Public ReadOnly Property Names As Names
            Get
                Return New Names(Me)
            End Get
        End Property

        Public ReadOnly Property Connections As Connections
            Get
                Return New Connections(Me)
            End Get
        End Property

        Public ReadOnly Property PivotCaches As PivotCaches
            Get
                Return New PivotCaches(Me)
            End Get
        End Property

        Friend Function Sheet(ByVal name As String) As Worksheet
            Dim found = Sheets.FirstOrDefault(Function(s) String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase))
            If found Is Nothing Then Throw New ArgumentException(String.Format("List '{0}' neexistuje.", name))
            Return found
        End Function

        ' A named range, a "sheet!R1C1:R2C2" reference, or a connection to a named range.
        Friend Function ResolveSource(ByVal source As String) As Range
            If ConnectionSources.ContainsKey(source) Then source = ConnectionSources(source)
            If source.Contains("!") AndAlso NamedRanges.ContainsKey(source.Substring(source.LastIndexOf("!"c) + 1)) Then source = source.Substring(source.LastIndexOf("!"c) + 1)
            If NamedRanges.ContainsKey(source) Then Return NamedRanges(source)
            Return ParseR1C1(source)
        End Function

        ' "=zdroj!R1C1:R11C4" or "pivot!R3C1".
        Friend Function ParseR1C1(ByVal reference As String) As Range
            Dim m As Match = Regex.Match(reference.TrimStart("="c), "^(?:'?(?<sheet>[^!']+)'?!)?R(?<r1>\d+)C(?<c1>\d+)(?::R(?<r2>\d+)C(?<c2>\d+))?$", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New ArgumentException(String.Format("Odkaz '{0}' není platný.", reference))
            Dim target As Worksheet = If(m.Groups("sheet").Success, Sheet(m.Groups("sheet").Value), Active)
            Dim r1 As Integer = CInt(m.Groups("r1").Value), c1 As Integer = CInt(m.Groups("c1").Value)
            If Not m.Groups("r2").Success Then Return New Range(target, r1, c1, r1, c1)
            Return New Range(target, r1, c1, CInt(m.Groups("r2").Value), CInt(m.Groups("c2").Value))
        End Function

        Friend Sub SaveXlsx(ByVal file As String)
            Using book As New XLWorkbook()
                For Each item In Sheets
                    item.WriteTo(book.Worksheets.Add(item.Name))
                Next
                For Each chart In Charts
                    Dim target As IXLWorksheet = If(chart.OwnSheet IsNot Nothing, book.Worksheets.Add(chart.OwnSheet), book.Worksheet(chart.Sheet.Name))
                    Using image = chart.Draw(), stream As New IO.MemoryStream()
                        image.Save(stream, Imaging.ImageFormat.Png)
                        stream.Position = 0
                        target.AddPicture(stream).MoveTo(target.Cell(chart.TopRow, chart.LeftColumn))
                    End Using
                Next
                book.SaveAs(file)
            End Using
        End Sub
    End Class

    Public Class Worksheets
        Private ReadOnly workbook As Workbook

        Friend Sub New(ByVal workbook As Workbook)
            Me.workbook = workbook
        End Sub

        ' A new sheet before the active one, made the active sheet.
        Public Function Add() As Worksheet
            Dim sheet As New Worksheet(workbook, "List" & (workbook.Sheets.Count + 1))
            Dim index As Integer = If(workbook.Active Is Nothing, 0, workbook.Sheets.IndexOf(workbook.Active))
            workbook.Sheets.Insert(index, sheet)
            workbook.Active = sheet
            Return sheet
        End Function
    End Class

    Public Class Names
        Private ReadOnly workbook As Workbook

        Friend Sub New(ByVal workbook As Workbook)
            Me.workbook = workbook
        End Sub

        Public Sub Add(ByVal Name As String, ByVal RefersToR1C1 As String)
            workbook.NamedRanges(Name) = workbook.ParseR1C1(RefersToR1C1)
        End Sub
    End Class

    Public Class Connections
        Private ReadOnly workbook As Workbook

        Friend Sub New(ByVal workbook As Workbook)
            Me.workbook = workbook
        End Sub

        ' A worksheet connection: CommandText names the range ("Sešit1!tabulka") it reads.
        Public Sub Add2(ByVal Name As String, ByVal Description As String, ByVal ConnectionString As Object, ByVal CommandText As Object,
                        Optional ByVal lCmdtype As Object = Nothing, Optional ByVal CreateModelConnection As Object = Nothing, Optional ByVal ImportRelationships As Object = Nothing)
            ' Description, ConnectionString and the optional arguments are ignored. Only the name
            ' and the range named in CommandText are kept, for ResolveSource, and no real
            ' connection is made.
            workbook.ConnectionSources(Name) = CStr(CommandText)
        End Sub
    End Class

    Public Class Worksheet
        Friend ReadOnly Workbook As Workbook
        Friend ReadOnly Data As New Dictionary(Of (Integer, Integer), Cell)
        Friend ReadOnly RowHeights As New Dictionary(Of Integer, Double)
        Friend ReadOnly ColumnWidths As New Dictionary(Of Integer, Double)
        Friend ReadOnly AutoFitColumns As New HashSet(Of Integer)
        Friend ReadOnly Pivots As New List(Of PivotTable)
        Private ReadOnly _pageSetup As New PageSetup()

        Friend Sub New(ByVal workbook As Workbook, ByVal name As String)
            Me.Workbook = workbook
            Me.Name = name
        End Sub

        Public Property Name As String

        Public ReadOnly Property PageSetup As PageSetup
            Get
                Return _pageSetup
            End Get
        End Property

        Public Property Cells(ByVal row As Object, ByVal column As Object) As Object
            Get
                ' Row and column go through CInt, so a column letter such as "A", which Excel
                ' accepts, throws here.
                Return New Range(Me, CInt(row), CInt(column), CInt(row), CInt(column))
            End Get
            Set(value As Object)
                Dim target As New Range(Me, CInt(row), CInt(column), CInt(row), CInt(column))
                target.Value = value
            End Set
        End Property

        ' Range("A1"), Range("A1:B5"), Range("A1", "B5") or Range(cell, cell).
        Public Property Range(ByVal Cell1 As Object, Optional ByVal Cell2 As Object = Nothing) As Object
            Get
                Dim first As Range = ToRange(Cell1)
                If Cell2 Is Nothing Then Return first
                Dim last As Range = ToRange(Cell2)
                Return New Range(Me, Math.Min(first.Row1, last.Row1), Math.Min(first.Column1, last.Column1), Math.Max(first.Row2, last.Row2), Math.Max(first.Column2, last.Column2))
            End Get
            Set(value As Object)
                CType(Range(Cell1, Cell2), Range).Value = value
            End Set
        End Property

        ' Rows(2) or Rows("1:3").
        Public Function Rows(ByVal index As Object) As Range
            Dim text As String = CStr(index)
            Dim parts As String() = text.Split(":"c)
            Return New Range(Me, CInt(parts(0)), 1, CInt(parts(parts.Length - 1)), Global.OfficeAutomation.Excel.Range.MaxColumn)
        End Function

        Public Function Columns(ByVal index As Object) As Range
            Dim column As Integer = CInt(index)
            Return New Range(Me, 1, column, Global.OfficeAutomation.Excel.Range.MaxRow, column)
        End Function

        Public Function ChartObjects() As ChartObjects
            Return New ChartObjects(Me)
        End Function

        ''' <summary>
        ''' A table is found only by its name. Excel also accepts a 1-based index, which this stub
        ''' compares as text against the names.
        ''' </summary>
        Public Function PivotTables(ByVal name As Object) As PivotTable
            Dim found = Pivots.FirstOrDefault(Function(p) String.Equals(p.Name, CStr(name), StringComparison.OrdinalIgnoreCase))
            If found Is Nothing Then Throw New ArgumentException(String.Format("Kontingenční tabulka '{0}' neexistuje.", name))
            Return found
        End Function

        Private Function ToRange(ByVal reference As Object) As Range
            If TypeOf reference Is Range Then Return CType(reference, Range)
            Dim parts As String() = CStr(reference).Split(":"c)
            Dim first = ParseA1(parts(0))
            Dim last = ParseA1(parts(parts.Length - 1))
            Return New Range(Me, first.Item1, first.Item2, last.Item1, last.Item2)
        End Function

        Private Shared Function ParseA1(ByVal reference As String) As (Integer, Integer)
            Dim m As Match = Regex.Match(reference.Replace("$", ""), "^([A-Za-z]+)(\d+)$")
            If Not m.Success Then Throw New ArgumentException(String.Format("Odkaz '{0}' není platný.", reference))
            Dim column As Integer = 0
            For Each c In m.Groups(1).Value.ToUpperInvariant()
                column = column * 26 + (AscW(c) - AscW("A"c) + 1)
            Next
            Return (CInt(m.Groups(2).Value), column)
        End Function

        Friend Function Cell(ByVal row As Integer, ByVal column As Integer) As Cell
            Dim found As Cell = Nothing
            If Not Data.TryGetValue((row, column), found) Then
                found = New Cell()
                Data((row, column)) = found
            End If
            Return found
        End Function

        Friend Function ValueAt(ByVal row As Integer, ByVal column As Integer) As Object
            Dim found As Cell = Nothing
            Return If(Data.TryGetValue((row, column), found), found.Value, Nothing)
        End Function

        Friend Sub WriteTo(ByVal sheet As IXLWorksheet)
            For Each pair In Data
                Dim target As IXLCell = sheet.Cell(pair.Key.Item1, pair.Key.Item2)
                Dim source As Cell = pair.Value
                Dim value As Object = source.Value
                If TypeOf value Is Date Then
                    target.Value = CDate(value)
                ElseIf TypeOf value Is String Then
                    target.Value = CStr(value)
                ElseIf value IsNot Nothing AndAlso IsNumeric(value) AndAlso Not TypeOf value Is Boolean Then
                    target.Value = CDbl(value)
                ElseIf TypeOf value Is Boolean Then
                    target.Value = CBool(value)
                End If
                If source.Bold Then target.Style.Font.Bold = True
                If source.ColorIndex > 0 Then target.Style.Fill.BackgroundColor = XLColor.FromIndex(source.ColorIndex + 7)
                If source.Orientation <> 0 Then target.Style.Alignment.TextRotation = source.Orientation
                If source.WrapText Then target.Style.Alignment.WrapText = True
                If source.BorderLeft Then target.Style.Border.LeftBorder = XLBorderStyleValues.Thin
                If source.BorderTop Then target.Style.Border.TopBorder = XLBorderStyleValues.Thin
                If source.BorderRight Then target.Style.Border.RightBorder = XLBorderStyleValues.Thin
                If source.BorderBottom Then target.Style.Border.BottomBorder = XLBorderStyleValues.Thin
            Next
            For Each pair In RowHeights
                sheet.Row(pair.Key).Height = pair.Value
            Next
            For Each column In AutoFitColumns
                sheet.Column(column).AdjustToContents()
            Next
            For Each pair In ColumnWidths
                If pair.Value = 0 Then sheet.Column(pair.Key).Hide() Else sheet.Column(pair.Key).Width = pair.Value
            Next
            _pageSetup.WriteTo(sheet.PageSetup)
        End Sub
    End Class

    Friend Class Cell
        Public Value As Object
        Public Bold As Boolean
        Public ColorIndex As Integer
        Public Orientation As Integer
        Public WrapText As Boolean
        Public BorderLeft, BorderTop, BorderRight, BorderBottom As Boolean
    End Class

    Public Class Range
        Friend Const MaxRow As Integer = 1048576
        Friend Const MaxColumn As Integer = 16384
        Friend ReadOnly Sheet As Worksheet
        Friend ReadOnly Row1, Column1, Row2, Column2 As Integer

        Friend Sub New(ByVal sheet As Worksheet, ByVal row1 As Integer, ByVal column1 As Integer, ByVal row2 As Integer, ByVal column2 As Integer)
            Me.Sheet = sheet
            Me.Row1 = row1
            Me.Column1 = column1
            Me.Row2 = row2
            Me.Column2 = column2
        End Sub

        ' The cells that hold something, for whole rows or columns; every cell otherwise.
        Private Iterator Function Cells() As IEnumerable(Of Cell)
            ' For a range that reaches the last row or column, only cells that already exist are
            ' touched. Setting Value, Bold, colour, orientation or wrapping on a whole column
            ' therefore leaves its empty cells unchanged, whereas Excel applies it to every cell.
            If Row2 = MaxRow OrElse Column2 = MaxColumn Then
                For Each key In Sheet.Data.Keys.ToList()
                    If key.Item1 >= Row1 AndAlso key.Item1 <= Row2 AndAlso key.Item2 >= Column1 AndAlso key.Item2 <= Column2 Then Yield Sheet.Data(key)
                Next
            Else
                For r As Integer = Row1 To Row2
                    For c As Integer = Column1 To Column2
                        Yield Sheet.Cell(r, c)
                    Next
                Next
            End If
        End Function

        ' A two-dimensional array fills the range from its top-left cell; a single value fills
        ' every cell. Text is read as Excel reads typed input: a number or date becomes one, and a
        ' leading apostrophe keeps the rest as text.
        Public Property Value As Object
            Get
                If Row1 = Row2 AndAlso Column1 = Column2 Then Return Sheet.ValueAt(Row1, Column1)
                ' The array here is 0-based; Excel returns a 1-based array for a multi-cell range.
                Dim values(Row2 - Row1, Column2 - Column1) As Object
                For r As Integer = Row1 To Row2
                    For c As Integer = Column1 To Column2
                        values(r - Row1, c - Column1) = Sheet.ValueAt(r, c)
                    Next
                Next
                Return values
            End Get
            Set(value As Object)
                Dim values As Array = TryCast(value, Array)
                If values IsNot Nothing AndAlso values.Rank = 2 Then
                    ' An array smaller than the range leaves the remaining cells as they were,
                    ' where Excel fills them with #N/A. For example, a 2x2 array written to A1:C3
                    ' sets only A1:B2.
                    For r As Integer = 0 To Math.Min(values.GetLength(0), Row2 - Row1 + 1) - 1
                        For c As Integer = 0 To Math.Min(values.GetLength(1), Column2 - Column1 + 1) - 1
                            Sheet.Cell(Row1 + r, Column1 + c).Value = Typed(values.GetValue(values.GetLowerBound(0) + r, values.GetLowerBound(1) + c))
                        Next
                    Next
                Else
                    For Each cell In Cells()
                        cell.Value = Typed(value)
                    Next
                End If
            End Set
        End Property

        Private Shared Function Typed(ByVal value As Object) As Object
            If value Is Nothing OrElse IsDBNull(value) Then Return Nothing
            If Not TypeOf value Is String Then Return value
            Dim text As String = CStr(value)
            If text.StartsWith("'") Then Return text.Substring(1)
            Dim number As Double
            If Double.TryParse(text, NumberStyles.Float, CultureInfo.CurrentCulture, number) AndAlso Not Double.IsNaN(number) AndAlso Not Double.IsInfinity(number) Then Return number
            Dim dateValue As Date
            If Regex.IsMatch(text, "\d") AndAlso Date.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, dateValue) Then Return dateValue
            Return text
        End Function

        Public Sub [Select]()
            Sheet.Workbook.Application._selection = Me
        End Sub

        Public ReadOnly Property Font As Font
            Get
                Return New Font(Me)
            End Get
        End Property

        Public ReadOnly Property Interior As Interior
            Get
                Return New Interior(Me)
            End Get
        End Property

        ' 7 left edge, 8 top, 9 bottom, 10 right, 11 inside vertical, 12 inside horizontal.
        Public ReadOnly Property Borders(ByVal index As Object) As Border
            Get
                Return New Border(Me, CInt(index))
            End Get
        End Property

        Public Property Orientation As Object
            Get
                Return Sheet.Cell(Row1, Column1).Orientation
            End Get
            Set(value As Object)
                For Each cell In Cells()
                    cell.Orientation = CInt(value)
                Next
            End Set
        End Property

        Public Property WrapText As Object
            Get
                Return Sheet.Cell(Row1, Column1).WrapText
            End Get
            Set(value As Object)
                For Each cell In Cells()
                    cell.WrapText = CBool(value)
                Next
            End Set
        End Property

        Public Property RowHeight As Object
            Get
                Dim height As Double
                ' A row with no height set reports a fixed 15, and a multi-row range reports its
                ' first row's height, where Excel gives the real height, or Null for mixed
                ' heights.
                Return If(Sheet.RowHeights.TryGetValue(Row1, height), height, 15.0)
            End Get
            Set(value As Object)
                For r As Integer = Row1 To Row2
                    Sheet.RowHeights(r) = CDbl(value)
                Next
            End Set
        End Property

        Public Property ColumnWidth As Object
            Get
                Dim width As Double
                ' A column with no width set reports a fixed 8.43, and a multi-column range
                ' reports its first column's width.
                Return If(Sheet.ColumnWidths.TryGetValue(Column1, width), width, 8.43)
            End Get
            Set(value As Object)
                For c As Integer = Column1 To Column2
                    Sheet.ColumnWidths(c) = CDbl(value)
                    Sheet.AutoFitColumns.Remove(c)
                Next
            End Set
        End Property

        Public ReadOnly Property EntireColumn As Range
            Get
                Return New Range(Sheet, 1, Column1, MaxRow, Column2)
            End Get
        End Property

        Public Sub AutoFit()
            For c As Integer = Column1 To Column2
                Sheet.AutoFitColumns.Add(c)
                Sheet.ColumnWidths.Remove(c)
            Next
        End Sub

        Friend Sub SetBorder(ByVal index As Integer)
            For r As Integer = Row1 To Math.Min(Row2, MaxRow - 1)
                For c As Integer = Column1 To Math.Min(Column2, MaxColumn - 1)
                    ' As in Cells, a whole row or column gets borders only on cells that already
                    ' exist.
                    If Row2 = MaxRow OrElse Column2 = MaxColumn Then If Not Sheet.Data.ContainsKey((r, c)) Then Continue For
                    Dim cell As Cell = Sheet.Cell(r, c)
                    Select Case index
                        Case 7 : If c = Column1 Then cell.BorderLeft = True
                        Case 8 : If r = Row1 Then cell.BorderTop = True
                        Case 9 : If r = Row2 Then cell.BorderBottom = True
                        Case 10 : If c = Column2 Then cell.BorderRight = True
                        Case 11 : If c < Column2 Then cell.BorderRight = True
                        Case 12 : If r < Row2 Then cell.BorderBottom = True
                    End Select
                Next
            Next
        End Sub

        Friend Sub SetBold(ByVal bold As Boolean)
            For Each cell In Cells()
                cell.Bold = bold
            Next
        End Sub

        Friend Sub SetColorIndex(ByVal index As Integer)
            For Each cell In Cells()
                cell.ColorIndex = index
            Next
        End Sub
    End Class

    Public Class Font
        Private ReadOnly range As Range

        Friend Sub New(ByVal range As Range)
            Me.range = range
        End Sub

        Public Property Bold As Object
            Get
                Return range.Sheet.Cell(range.Row1, range.Column1).Bold
            End Get
            Set(value As Object)
                range.SetBold(CBool(value))
            End Set
        End Property
    End Class

    Public Class Interior
        Private ReadOnly range As Range

        Friend Sub New(ByVal range As Range)
            Me.range = range
        End Sub

        ' An index into Excel's default 56-colour palette.
        Public Property ColorIndex As Object
            Get
                Return range.Sheet.Cell(range.Row1, range.Column1).ColorIndex
            End Get
            Set(value As Object)
                range.SetColorIndex(CInt(value))
            End Set
        End Property
    End Class

    Public Class Border
        Private ReadOnly range As Range
        Private ReadOnly index As Integer

        Friend Sub New(ByVal range As Range, ByVal index As Integer)
            Me.range = range
            Me.index = index
        End Sub

        ' 1 (continuous) draws the edge as a thin line.
        Public Property LineStyle As Object
            Get
                ' The getter always gives 1, and only 1 (continuous) draws anything. Any other
                ' style, including Excel's value for none, leaves borders as they were, so a
                ' border cannot be removed here.
                Return 1
            End Get
            Set(value As Object)
                If CInt(value) = 1 Then range.SetBorder(index)
            End Set
        End Property
    End Class

    Public Class PageSetup
        Public Property LeftHeader As String
        Public Property CenterHeader As String
        Public Property RightHeader As String
        Public Property LeftFooter As String
        Public Property RightFooter As String
        ' 1 portrait, 2 landscape.
        Public Property Orientation As Integer = 1
        Public Property Zoom As Object = 100
        Public Property FitToPagesWide As Object = 1
        Public Property FitToPagesTall As Object = 1

        Friend Sub WriteTo(ByVal setup As IXLPageSetup)
            If LeftHeader IsNot Nothing Then setup.Header.Left.AddText(LeftHeader)
            If CenterHeader IsNot Nothing Then setup.Header.Center.AddText(CenterHeader)
            If RightHeader IsNot Nothing Then setup.Header.Right.AddText(RightHeader)
            If LeftFooter IsNot Nothing Then setup.Footer.Left.AddText(LeftFooter)
            If RightFooter IsNot Nothing Then setup.Footer.Right.AddText(RightFooter)
            setup.PageOrientation = If(Orientation = 2, XLPageOrientation.Landscape, XLPageOrientation.Portrait)
            If TypeOf Zoom Is Boolean AndAlso Not CBool(Zoom) Then
                setup.FitToPages(CInt(FitToPagesWide), CInt(FitToPagesTall))
            ElseIf IsNumeric(Zoom) Then
                setup.Scale = CInt(Zoom)
            End If
        End Sub
    End Class

    Public Class ChartObjects
        Private ReadOnly sheet As Worksheet

        Friend Sub New(ByVal sheet As Worksheet)
            Me.sheet = sheet
        End Sub

        Public Function Add(ByVal Left As Double, ByVal Top As Double, ByVal Width As Double, ByVal Height As Double) As ChartObject
            Dim chart As New Chart(sheet, Left, Top, Width, Height)
            sheet.Workbook.Charts.Add(chart)
            Return New ChartObject(chart)
        End Function
    End Class

    Public Class ChartObject
        Private ReadOnly _chart As Chart

        Friend Sub New(ByVal chart As Chart)
            _chart = chart
        End Sub

        Public ReadOnly Property Chart As Chart
            Get
                Return _chart
            End Get
        End Property
    End Class

    ' A pie chart over a label column and a value column (the chart types 001 uses are pies),
    ' drawn as a picture into the workbook.
    Public Class Chart
        Friend ReadOnly Sheet As Worksheet
        Friend ReadOnly Width, Height As Integer
        Friend ReadOnly TopRow, LeftColumn As Integer
        Friend OwnSheet As String
        Private source As Range
        Private labels As Integer
        Private ReadOnly _title As New ChartTitle()

        Friend Sub New(ByVal sheet As Worksheet, ByVal left As Double, ByVal top As Double, ByVal width As Double, ByVal height As Double)
            Me.Sheet = sheet
            ' Sizes are scaled by 4/3 from points to pixels at 96 dpi. The picture is anchored to
            ' a cell found by assuming 15-point rows and 48-point columns, whatever sizes the
            ' sheet has. For example, Left 300, Top 150 and Width 360 give column CInt(6.25)+1 =
            ' 7, row CInt(10)+1 = 11 and a width of 480 pixels.
            Me.Width = CInt(width * 4 / 3)
            Me.Height = CInt(height * 4 / 3)
            TopRow = CInt(top / 15) + 1
            LeftColumn = CInt(left / 48) + 1
        End Sub

        ''' <summary>
        ''' ChartType is only stored: Draw always draws a pie, unlike Excel.
        ''' </summary>
        Public Property ChartType As Integer
        ''' <summary>
        ''' No legend is drawn, whatever HasLegend is set to.
        ''' </summary>
        Public Property HasLegend As Boolean
        Public Property HasTitle As Boolean

        Public ReadOnly Property ChartTitle As ChartTitle
            Get
                Return _title
            End Get
        End Property

        Public Sub SetSourceData(ByVal Source As Object)
            source = CType(Source, Range)
        End Sub

        ' 5 shows each slice's label and percentage.
        Public Sub ApplyDataLabels(Optional ByVal Type As Object = 2)
            labels = CInt(Type)
        End Sub

        ' 1 moves the chart to a chart sheet of its own.
        Public Sub Location(ByVal Where As Object, Optional ByVal Name As Object = Nothing)
            ' Only 1 (a new chart sheet) is acted on. The value 2, which Excel uses to place a
            ' chart as an object on a named sheet, leaves the chart where it is.
            If CInt(Where) = 1 Then OwnSheet = If(Name Is Nothing, "Graf" & (Sheet.Workbook.Charts.Where(Function(c) c.OwnSheet IsNot Nothing).Count() + 1), CStr(Name))
        End Sub

        Friend Function Draw() As Bitmap
            Dim image As New Bitmap(Math.Max(Width, 200), Math.Max(Height, 150))
            Using g As Graphics = Graphics.FromImage(image), textFont As New System.Drawing.Font(FontFamily.GenericSansSerif, 9), titleFont As New System.Drawing.Font(FontFamily.GenericSansSerif, 12, If(_title.Font.Bold, FontStyle.Bold, FontStyle.Regular))
                g.Clear(Color.White)
                g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                Dim top As Single = 10
                If HasTitle AndAlso _title.Text IsNot Nothing Then
                    g.DrawString(_title.Text, titleFont, Brushes.Black, New RectangleF(0, 5, image.Width, 30), New StringFormat() With {.Alignment = StringAlignment.Center})
                    top = 40
                End If
                If source Is Nothing Then Return image
                Dim slices As New List(Of (String, Double))
                ' Every row of the source becomes a slice, a header row included. A value that
                ' does not parse as a number counts as 0, so such a row takes no area but, with
                ' labels on, still gets a label.
                For r As Integer = source.Row1 To source.Row2
                    Dim value As Double = 0
                    Double.TryParse(Convert.ToString(source.Sheet.ValueAt(r, source.Column2)), value)
                    slices.Add((Convert.ToString(source.Sheet.ValueAt(r, source.Column1)), value))
                Next
                Dim total As Double = slices.Sum(Function(s) s.Item2)
                Dim size As Single = Math.Min(image.Width - 40, image.Height - top - 20)
                Dim area As New RectangleF((image.Width - size) / 2, top, size, size)
                Dim palette As Color() = {Color.SteelBlue, Color.IndianRed, Color.OliveDrab, Color.MediumPurple, Color.Teal, Color.DarkOrange, Color.SlateGray, Color.Goldenrod}
                Dim angle As Single = -90
                For i As Integer = 0 To slices.Count - 1
                    If total <= 0 Then Exit For
                    Dim sweep As Single = CSng(360 * slices(i).Item2 / total)
                    Using brush As New SolidBrush(palette(i Mod palette.Length))
                        g.FillPie(brush, area.X, area.Y, area.Width, area.Height, angle, sweep)
                    End Using
                    If labels <> 0 Then
                        Dim middle As Double = (angle + sweep / 2) * Math.PI / 180
                        Dim x As Single = CSng(area.X + area.Width / 2 + Math.Cos(middle) * area.Width / 3)
                        Dim y As Single = CSng(area.Y + area.Height / 2 + Math.Sin(middle) * area.Height / 3)
                        Dim text As String = If(labels = 5, String.Format("{0}{1}{2:0 %}", slices(i).Item1, vbLf, slices(i).Item2 / total), slices(i).Item2.ToString())
                        g.DrawString(text, textFont, Brushes.White, x, y, New StringFormat() With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center})
                    End If
                    angle += sweep
                Next
            End Using
            Return image
        End Function
    End Class

    Public Class ChartTitle
        Private ReadOnly _font As New ChartFont()

        Public Property Text As String

        Public ReadOnly Property Font As ChartFont
            Get
                Return _font
            End Get
        End Property
    End Class

    Public Class ChartFont
        Public Property Bold As Boolean
    End Class

    Public Class PivotCaches
        Private ReadOnly workbook As Workbook

        Friend Sub New(ByVal workbook As Workbook)
            Me.workbook = workbook
        End Sub

        ' SourceData names a range (1, a worksheet source) or a connection (2, an external one).
        Public Function Create(ByVal SourceType As Object, Optional ByVal SourceData As Object = Nothing, Optional ByVal Version As Object = Nothing) As PivotCache
            ' SourceType and Version are ignored; the source is resolved from its text alone,
            ' through ResolveSource.
            Return New PivotCache(workbook, workbook.ResolveSource(CStr(SourceData)))
        End Function
    End Class

    Public Class PivotCache
        Private ReadOnly workbook As Workbook
        Private ReadOnly source As Range

        Friend Sub New(ByVal workbook As Workbook, ByVal source As Range)
            Me.workbook = workbook
            Me.source = source
        End Sub

        Public Function CreatePivotTable(ByVal TableDestination As Object, Optional ByVal TableName As Object = Nothing, Optional ByVal ReadData As Object = Nothing, Optional ByVal DefaultVersion As Object = Nothing) As PivotTable
            ' ReadData and DefaultVersion are ignored.
            Dim destination As Range = If(TypeOf TableDestination Is Range, CType(TableDestination, Range), workbook.ParseR1C1(CStr(TableDestination)))
            Dim table As New PivotTable(CStr(TableName), source, destination)
            destination.Sheet.Pivots.Add(table)
            Return table
        End Function
    End Class

    ' A pivot table over a source range whose first row holds the field names. It is computed
    ' into its sheet from the destination cell on every change: the row fields, one column per
    ' combination of the column fields, the data field's count or sum, and totals.
    Public Class PivotTable
        Friend ReadOnly Name As String
        Private ReadOnly source As Range
        Private ReadOnly destination As Range
        Private ReadOnly fields As New Dictionary(Of String, PivotField)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly _cubeFields As CubeFields
        Private dataField As PivotField
        Private dataCaption As String
        Private dataFunction As Integer
        Private written As New List(Of (Integer, Integer))

        Friend Sub New(ByVal name As String, ByVal source As Range, ByVal destination As Range)
            Me.Name = name
            Me.source = source
            Me.destination = destination
            _cubeFields = New CubeFields(Me)
            For c As Integer = source.Column1 To source.Column2
                Dim fieldName As String = Convert.ToString(source.Sheet.ValueAt(source.Row1, c))
                fields(fieldName) = New PivotField(Me, fieldName, c)
            Next
            Refresh()
        End Sub

        Public Function PivotFields(ByVal Index As Object) As PivotField
            Dim found As PivotField = Nothing
            If Not fields.TryGetValue(CStr(Index), found) Then Throw New ArgumentException(String.Format("Pole '{0}' v kontingenční tabulce neexistuje.", Index))
            Return found
        End Function

        Public ReadOnly Property CubeFields As CubeFields
            Get
                Return _cubeFields
            End Get
        End Property

        ' Function: -4112 count, -4157 sum (the default for a measure is the field's own).
        Public Sub AddDataField(ByVal Field As Object, Optional ByVal Caption As Object = Nothing, Optional ByVal [Function] As Object = Nothing)
            Dim target As PivotField = CType(Field, PivotField)
            dataField = If(target.MeasureOf, target)
            ' Any function other than -4112 is summed, so another function such as average gives a
            ' sum here. A later call also replaces the single data field rather than adding a
            ' second one as Excel does.
            dataFunction = If([Function] IsNot Nothing, CInt([Function]), If(target.MeasureOf IsNot Nothing, target.MeasureFunction, -4157))
            dataCaption = If(Caption IsNot Nothing, CStr(Caption), target.Name)
            Refresh()
        End Sub

        Friend Sub Refresh()
            Dim sheet As Worksheet = destination.Sheet
            For Each position In written
                sheet.Data.Remove(position)
            Next
            written = New List(Of (Integer, Integer))
            ' Only orientations 1 and 2 lay out a field. Excel's page (3) and data (4)
            ' orientations leave the field out of the table here.
            Dim rowFields = fields.Values.Where(Function(f) f.Orientation = 1).OrderBy(Function(f) f.Position).ToList()
            Dim columnFields = fields.Values.Where(Function(f) f.Orientation = 2).OrderBy(Function(f) f.Position).ToList()
            Dim records As New List(Of Integer)
            For r As Integer = source.Row1 + 1 To source.Row2
                records.Add(r)
            Next
            Dim key As Func(Of Integer, List(Of PivotField), String) = Function(r, list) String.Join(" / ", list.Select(Function(f) Convert.ToString(source.Sheet.ValueAt(r, f.Column))))
            ' Keys are distinct texts sorted as strings, so numbers sort as text: 9, 10 and 100
            ' come out as 10, 100, 9, unlike Excel's numeric order. Each row field also gets its
            ' own column, and no subtotals are written.
            Dim rowKeys = records.Select(Function(r) key(r, rowFields)).Distinct().OrderBy(Function(k) k).ToList()
            Dim columnKeys = records.Select(Function(r) key(r, columnFields)).Distinct().OrderBy(Function(k) k).ToList()
            Dim aggregate As Func(Of IEnumerable(Of Integer), Object) =
                Function(rows)
                    If dataFunction = -4112 Then Return rows.Count(Function(r) source.Sheet.ValueAt(r, dataField.Column) IsNot Nothing)
                    Return rows.Sum(Function(r)
                                        Dim value As Double = 0
                                        Double.TryParse(Convert.ToString(source.Sheet.ValueAt(r, dataField.Column)), value)
                                        Return value
                                    End Function)
                End Function

            Dim top As Integer = destination.Row1, left As Integer = destination.Column1
            Dim put As Action(Of Integer, Integer, Object) = Sub(r, c, value)
                                                                  sheet.Cell(r, c).Value = value
                                                                  written.Add((r, c))
                                                              End Sub
            put(top, left, If(dataField Is Nothing, Nothing, dataCaption))
            Dim firstData As Integer = left + Math.Max(rowFields.Count, 1)
            For i As Integer = 0 To rowFields.Count - 1
                put(top + 1, left + i, rowFields(i).Name)
            Next
            If columnFields.Count > 0 Then
                For j As Integer = 0 To columnKeys.Count - 1
                    put(top + 1, firstData + j, columnKeys(j))
                Next
            End If
            Dim totalColumn As Integer = firstData + If(columnFields.Count > 0, columnKeys.Count, 0)
            If dataField IsNot Nothing Then put(top + 1, totalColumn, "Celkový součet")
            Dim row As Integer = top + 2
            For Each rowKey In rowKeys
                Dim rowRecords = records.Where(Function(r) key(r, rowFields) = rowKey).ToList()
                Dim parts As String() = rowKey.Split(New String() {" / "}, StringSplitOptions.None)
                For i As Integer = 0 To rowFields.Count - 1
                    put(row, left + i, If(i < parts.Length, parts(i), ""))
                Next
                If dataField IsNot Nothing Then
                    If columnFields.Count > 0 Then
                        For j As Integer = 0 To columnKeys.Count - 1
                            Dim columnKey As String = columnKeys(j)
                            Dim cellRecords = rowRecords.Where(Function(r) key(r, columnFields) = columnKey).ToList()
                            If cellRecords.Count > 0 Then put(row, firstData + j, aggregate(cellRecords))
                        Next
                    End If
                    put(row, totalColumn, aggregate(rowRecords))
                End If
                row += 1
            Next
            If dataField IsNot Nothing Then
                put(row, left, "Celkový součet")
                If columnFields.Count > 0 Then
                    For j As Integer = 0 To columnKeys.Count - 1
                        Dim columnKey As String = columnKeys(j)
                        put(row, firstData + j, aggregate(records.Where(Function(r) key(r, columnFields) = columnKey)))
                    Next
                End If
                put(row, totalColumn, aggregate(records))
            End If
        End Sub
    End Class

    ' A field of the pivot's source. Orientation 1 makes it a row field and 2 a column field.
    Public Class PivotField
        Private ReadOnly table As PivotTable
        Friend ReadOnly Name As String
        Friend ReadOnly Column As Integer
        Friend MeasureOf As PivotField
        Friend MeasureFunction As Integer
        Private _orientation As Integer
        Private _position As Integer

        Friend Sub New(ByVal table As PivotTable, ByVal name As String, ByVal column As Integer)
            Me.table = table
            Me.Name = name
            Me.Column = column
        End Sub

        Public Property Orientation As Object
            Get
                Return _orientation
            End Get
            Set(value As Object)
                _orientation = CInt(value)
                table.Refresh()
            End Set
        End Property

        Public Property Position As Object
            Get
                Return _position
            End Get
            Set(value As Object)
                _position = CInt(value)
                table.Refresh()
            End Set
        End Property
    End Class

    ' The Data Model view of the pivot's fields: "[tabulka].[column]" and "[Measures].[caption]".
    Public Class CubeFields
        Private ReadOnly table As PivotTable
        Private ReadOnly measures As New Dictionary(Of String, PivotField)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(ByVal table As PivotTable)
            Me.table = table
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Object) As PivotField
            Get
                Dim m As Match = Regex.Match(CStr(Index), "^\[(?<table>[^\]]*)\]\.\[(?<field>.*)\]$")
                If Not m.Success Then Throw New ArgumentException(String.Format("Pole '{0}' v kontingenční tabulce neexistuje.", Index))
                ' Apart from Measures, the table part is ignored: any "[x].[field]" finds the
                ' source field named field, where Excel looks it up in that Data Model table.
                If m.Groups("table").Value.Equals("Measures", StringComparison.OrdinalIgnoreCase) Then
                    Dim measure As PivotField = Nothing
                    If Not measures.TryGetValue(m.Groups("field").Value, measure) Then Throw New ArgumentException(String.Format("Míra '{0}' neexistuje.", Index))
                    Return measure
                End If
                Return table.PivotFields(m.Groups("field").Value)
            End Get
        End Property

        Public Function GetMeasure(ByVal AttributeHierarchy As Object, ByVal [Function] As Object, Optional ByVal Caption As Object = Nothing) As PivotField
            Dim field As PivotField = Item(AttributeHierarchy)
            ' The measure only carries the source field and the function for AddDataField; nothing
            ' is added to a Data Model.
            Dim measure As New PivotField(table, CStr(Caption), field.Column) With {.MeasureOf = field, .MeasureFunction = CInt([Function])}
            measures(CStr(Caption)) = measure
            Return measure
        End Function
    End Class

End Namespace
