' Stand-in for GrapeCity ActiveReports (section reports): the run cycle. Run() raises ReportStart, DataInitialize, FetchData per record (a bound report stops when its records end; an unbound one when FetchEventArgs.EOF stays True; one without data at all prints its Detail once), NoData, each section's Format/BeforePrint/AfterPrint and ReportEnd; it fills bound controls from the current record, computes summaries and stacks the printed sections on pages (a new page when one is full).
Imports System.ComponentModel
Imports System.Data
Imports System.Drawing
Imports System.Text.RegularExpressions
Imports GrapeCity.ActiveReports.Data
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace GrapeCity.ActiveReports

    ''' <summary>A printed section: its items relative to its top left corner.</summary>
    Friend Class Band
        Public Height As Single
        Public ReadOnly Items As New List(Of PageItem)
        Public BreakBefore As Boolean
        Public BreakAfter As Boolean
        Public Section As SectionReportModel.Section
    End Class

    ''' <summary>The records of a data source (a SQL data source, DataSet, DataTable, DataView or any list) and how to read a column.</summary>
    Friend Class DataRows
        Public Rows As IList
        Public ReadOnly Columns As New List(Of String)
        Public Read As Func(Of Object, String, Object)

        ''' <summary>Nothing when there is no data source or no query to run.</summary>
        Public Shared Function Open(ds As Object, dataMember As String) As DataRows
            If TypeOf ds Is SqlDataSourceBase Then
                Dim sqlSource = DirectCast(ds, SqlDataSourceBase)
                If Not sqlSource.HasQuery Then Return Nothing
                ds = sqlSource.Fill()
            End If
            If TypeOf ds Is DataSet Then
                Dim set1 = DirectCast(ds, DataSet)
                ds = If(Not String.IsNullOrEmpty(dataMember) AndAlso set1.Tables.Contains(dataMember), set1.Tables(dataMember), If(set1.Tables.Count > 0, set1.Tables(0), Nothing))
            End If
            Dim result As New DataRows
            If TypeOf ds Is DataTable Then
                Dim table = DirectCast(ds, DataTable)
                result.Rows = table.Rows.Cast(Of DataRow)().ToList()
                result.Columns.AddRange(table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName))
                result.Read = Function(r, n) If(DirectCast(r, DataRow).Table.Columns.Contains(n), DirectCast(r, DataRow)(n), Nothing)
                Return result
            End If
            If TypeOf ds Is IListSource Then ds = DirectCast(ds, IListSource).GetList()
            If ds Is Nothing OrElse Not TypeOf ds Is IEnumerable OrElse TypeOf ds Is String Then Return Nothing
            Dim list As New List(Of Object)
            For Each o In DirectCast(ds, IEnumerable)
                list.Add(o)
            Next
            result.Rows = list
            Dim props As PropertyDescriptorCollection = Nothing
            If TypeOf ds Is ITypedList Then
                props = DirectCast(ds, ITypedList).GetItemProperties(Nothing)
            ElseIf list.Count > 0 Then
                props = TypeDescriptor.GetProperties(list(0))
            Else
                Dim itemType = ds.GetType().GetInterfaces().Where(Function(t) t.IsGenericType AndAlso t.GetGenericTypeDefinition() = GetType(IEnumerable(Of ))).Select(Function(t) t.GetGenericArguments()(0)).FirstOrDefault()
                If itemType IsNot Nothing Then props = TypeDescriptor.GetProperties(itemType)
            End If
            If props IsNot Nothing Then result.Columns.AddRange(props.Cast(Of PropertyDescriptor)().Select(Function(p) p.Name))
            result.Read = Function(r, n)
                              If r Is Nothing Then Return Nothing
                              Dim p = TypeDescriptor.GetProperties(r).Find(n, True)
                              Return If(p Is Nothing, Nothing, p.GetValue(r))
                          End Function
            Return result
        End Function
    End Class

    Partial Public Class SectionReport

        ' Data of the current run: records of a bound source, the current position and how to read a column.
        Private _rows As IList
        Private _rowIndex As Integer = -1
        Private _columns As New List(Of String)
        Private _read As Func(Of Object, String, Object)
        Private _cancelled As Boolean
        Private _runDate As Date

        ' Layout of the current run.
        Private _paginate As Boolean
        Private _page As Page
        Private _pageBody As Boolean
        Private _pendingBreak As Boolean
        Private _y As Single
        Private _subBand As Band
        Private _col As Integer
        Private _rowTop As Single
        Private _rowHeight As Single
        Private _pageHeader As PageHeader
        Private _pageFooter As PageFooter
        Private _detail As Detail
        Private _activeRepeat As New List(Of GroupHeader)
        Private _accumulators As New Dictionary(Of TextBox, Accumulator)

        ''' <summary>Runs the report and fills Document.Pages.</summary>
        Public Sub Run()
            Run(False)
        End Sub

        Public Sub Run(syncDocument As Boolean)
            Document.Pages.Clear()
            _cancelled = False
            _paginate = True
            _page = Nothing
            Process()
            If _cancelled Then Document.Pages.Clear() Else FillPageTemplates()
            Document.OnPagesChanged()
        End Sub

        ''' <summary>Makes the report ready to run again.</summary>
        Public Sub Restart()
            _cancelled = False
            _rows = Nothing
            _rowIndex = -1
            Document.Pages.Clear()
        End Sub

        ''' <summary>Stops the run; the document gets no pages.</summary>
        Public Sub Cancel()
            _cancelled = True
        End Sub

        ''' <summary>Runs the report as a sub-report and returns its printed sections stacked in one band.</summary>
        Friend Function RunAsSubreport() As Band
            _cancelled = False
            _paginate = False
            _subBand = New Band
            _y = 0
            Process()
            FlushColumns()
            _subBand.Height = _y
            If _cancelled Then _subBand.Items.Clear() : _subBand.Height = 0
            Return _subBand
        End Function

#Region "Run cycle"

        Private Sub Process()
            _runDate = Date.Now
            _col = 0 : _pendingBreak = False : _pageBody = False
            _activeRepeat.Clear()
            OnReportStart()
            If _cancelled Then Return
            OpenData()
            RaiseDataInitialize()
            If _cancelled Then Return

            Dim all = Sections.Cast(Of SectionReportModel.Section)().ToList()
            Dim reportHeader = all.OfType(Of ReportHeader)().FirstOrDefault()
            Dim reportFooter = all.OfType(Of ReportFooter)().FirstOrDefault()
            _pageHeader = all.OfType(Of PageHeader)().FirstOrDefault()
            _pageFooter = all.OfType(Of PageFooter)().FirstOrDefault()
            Dim detail = all.OfType(Of Detail)().FirstOrDefault()
            _detail = detail
            Dim headers = all.OfType(Of GroupHeader)().ToList()
            Dim footers = all.OfType(Of GroupFooter)().ToList()
            Dim groupFooter = Function(level As Integer) As GroupFooter
                                  Dim i = footers.Count - 1 - level
                                  Return If(i >= 0 AndAlso i < footers.Count, footers(i), Nothing)
                              End Function

            _accumulators.Clear()
            For Each s In all
                For Each tb In s.Controls.OfType(Of TextBox)()
                    If tb.SummaryType <> SummaryType.None AndAlso tb.SummaryType <> SummaryType.PageCount Then _accumulators(tb) = New Accumulator
                Next
            Next

            Dim count = 0
            Dim previousKeys As Object() = Nothing
            Dim headerPrinted = False
            Do
                If _cancelled Then Return
                Dim e As New FetchEventArgs
                If _rows IsNot Nothing Then
                    _rowIndex += 1
                    For Each f As Field In Fields
                        f.ResetValue()
                    Next
                    If _rowIndex >= _rows.Count Then Exit Do
                    e.EOF = False
                Else
                    e.EOF = True
                End If
                RaiseFetchData(e)
                If _cancelled Then Return
                If e.EOF AndAlso (_rows IsNot Nothing OrElse count > 0) OrElse (_rows IsNot Nothing AndAlso _rowIndex >= _rows.Count) Then Exit Do
                count += 1
                If Not headerPrinted Then PrintAndPlace(reportHeader) : headerPrinted = True

                Dim keys = headers.Select(Function(h) FieldValue(h.DataField)).ToArray()
                Dim level = headers.Count
                If previousKeys Is Nothing Then
                    level = 0
                Else
                    For i = 0 To headers.Count - 1
                        If ExpressionEvaluator.CompareValues(keys(i), previousKeys(i)) <> 0 Then level = i : Exit For
                    Next
                End If
                If previousKeys IsNot Nothing AndAlso level < headers.Count Then
                    If _rows IsNot Nothing Then _rowIndex -= 1
                    For i = headers.Count - 1 To level Step -1
                        PrintAndPlace(groupFooter(i))
                    Next
                    If _rows IsNot Nothing Then _rowIndex += 1
                End If
                For i = level To headers.Count - 1
                    ResetGroup(headers(i), groupFooter(i), i = headers.Count - 1)
                    _activeRepeat.RemoveAll(Function(h) headers.IndexOf(h) >= i)
                    PrintAndPlace(headers(i))
                    If headers(i).RepeatStyle <> RepeatStyle.None Then _activeRepeat.Add(headers(i))
                Next
                Accumulate()
                PrintAndPlace(detail)
                previousKeys = keys
            Loop

            If count = 0 Then
                RaiseNoData()
                If _cancelled Then Return
                PrintAndPlace(reportHeader)
            Else
                If _rows IsNot Nothing Then _rowIndex = _rows.Count - 1
                For i = headers.Count - 1 To 0 Step -1
                    PrintAndPlace(groupFooter(i))
                Next
            End If
            _activeRepeat.Clear()
            PrintAndPlace(reportFooter)
            If _cancelled Then Return
            If _paginate Then
                FlushColumns()
                If _page Is Nothing Then StartPage()
                ClosePage()
            End If
            RaiseReportEnd()
        End Sub

        ''' <summary>Reads the data source into records and makes a bound field for each column.</summary>
        Private Sub OpenData()
            _rows = Nothing
            _rowIndex = -1
            _columns.Clear()
            Fields.RemoveBound()
            Dim data = DataRows.Open(DataSource, DataMember)
            If data Is Nothing Then Return
            _rows = data.Rows
            _columns.AddRange(data.Columns)
            _read = data.Read
            For Each c In _columns
                If Fields(c) Is Nothing Then Fields.Add(New Field With {.Name = c, .IsBound = True})
            Next
        End Sub

        ''' <summary>The value of a column of the current record.</summary>
        Friend Function CurrentRowValue(name As String) As Object
            If _rows Is Nothing OrElse _rowIndex < 0 OrElse _rowIndex >= _rows.Count Then Return Nothing
            Return _read(_rows(_rowIndex), name)
        End Function

        ''' <summary>Evaluates a formula over the current fields.</summary>
        Friend Function Evaluate(expression As String) As Object
            Return ExpressionEvaluator.Evaluate(expression, Function(n) FieldValue(n))
        End Function

        ''' <summary>The value a DataField names: "=expression", a field, or a column of the record.</summary>
        Private Function FieldValue(dataField As String) As Object
            If String.IsNullOrEmpty(dataField) Then Return Nothing
            If dataField.StartsWith("=") Then Return Evaluate(dataField.Substring(1))
            Dim f = Fields(dataField)
            If f IsNot Nothing Then Return f.Value
            Return CurrentRowValue(dataField)
        End Function

        Private Function HasField(dataField As String) As Boolean
            If String.IsNullOrEmpty(dataField) Then Return False
            Return dataField.StartsWith("=") OrElse Fields(dataField) IsNot Nothing OrElse _columns.Contains(dataField, StringComparer.OrdinalIgnoreCase)
        End Function

#End Region

#Region "Summaries"

        ''' <summary>Running values of one summary text box.</summary>
        Private Class Accumulator
            Public Sum As Decimal
            Public Count As Integer
            Public Min As Object
            Public Max As Object
            Public ReadOnly Distinct As New HashSet(Of String)

            Public Sub Add(value As Object, distinctKey As Object)
                If value Is Nothing OrElse TypeOf value Is DBNull Then Return
                Count += 1
                Distinct.Add(Convert.ToString(If(distinctKey, value)))
                Dim d As Decimal
                If TypeOf value Is Boolean Then
                    Sum += If(CBool(value), 1, 0)
                ElseIf Decimal.TryParse(Convert.ToString(value), d) Then
                    Sum += d
                End If
                If Min Is Nothing OrElse ExpressionEvaluator.CompareValues(value, Min) < 0 Then Min = value
                If Max Is Nothing OrElse ExpressionEvaluator.CompareValues(value, Max) > 0 Then Max = value
            End Sub

            Public Function Result(func As SummaryFunc) As Object
                Select Case func
                    Case SummaryFunc.Count : Return Count
                    Case SummaryFunc.DCount : Return Distinct.Count
                    Case SummaryFunc.Avg : Return If(Count = 0, 0D, Sum / Count)
                    Case SummaryFunc.Min : Return Min
                    Case SummaryFunc.Max : Return Max
                    Case Else : Return Sum
                End Select
            End Function
        End Class

        Private Sub Accumulate()
            For Each kv In _accumulators
                Dim tb = kv.Key
                If Not HasField(tb.DataField) Then Continue For
                Dim key = If(String.IsNullOrEmpty(tb.DistinctField), Nothing, FieldValue(tb.DistinctField))
                kv.Value.Add(FieldValue(tb.DataField), key)
            Next
        End Sub

        ''' <summary>A group starts: summaries over that group (named by SummaryGroup; when none is named, those in its footer, and those in the detail for the innermost group) begin again.</summary>
        Private Sub ResetGroup(header As GroupHeader, footer As GroupFooter, innermost As Boolean)
            For Each tb In _accumulators.Keys.ToList()
                If tb.SummaryType <> SummaryType.SubTotal AndAlso tb.SummaryType <> SummaryType.GroupTotal Then Continue For
                If tb.SummaryRunning = SummaryRunning.All Then Continue For
                If String.Equals(tb.SummaryGroup, header.Name, StringComparison.OrdinalIgnoreCase) OrElse (String.IsNullOrEmpty(tb.SummaryGroup) AndAlso ((footer IsNot Nothing AndAlso tb.Parent Is footer) OrElse (innermost AndAlso TypeOf tb.Parent Is Detail))) Then
                    _accumulators(tb) = New Accumulator
                End If
            Next
        End Sub

        Private Sub ResetPage()
            For Each tb In _accumulators.Keys.ToList()
                If tb.SummaryType = SummaryType.PageTotal Then _accumulators(tb) = New Accumulator
            Next
        End Sub

#End Region

#Region "Sections"

        Private Sub PrintAndPlace(section As SectionReportModel.Section)
            If section Is Nothing OrElse _cancelled Then Return
            Dim band = PrintSection(section)
            If band Is Nothing Then Return
            Place(band)
            section.OnAfterPrint()
        End Sub

        ''' <summary>Fills the section's bound controls, raises Format and BeforePrint, and prints it into a band (Nothing when hidden).</summary>
        Private Function PrintSection(section As SectionReportModel.Section) As Band
            For Each c As ARControl In section.Controls
                Bind(c)
            Next
            section.OnFormat()
            If _cancelled OrElse Not section.Visible Then Return Nothing
            section.OnBeforePrint()
            If _cancelled Then Return Nothing

            Dim band As New Band With {.Height = section.Height, .Section = section}
            If section.BackColor.A > 0 AndAlso section.BackColor <> Color.Transparent Then
                band.Items.Add(New PageItem With {.Kind = PageItemKind.Box, .Name = section.Name, .Width = PrintWidth, .Height = section.Height, .BackColor = section.BackColor})
            End If
            ' Controls print top to bottom; one that grows or shrinks moves the controls that start below it.
            Dim moves As New List(Of Tuple(Of Single, Single, Single, Single))
            Dim lowest = 0!
            For Each c In section.Controls.Cast(Of ARControl)().OrderBy(Function(x) x.Top)
                If Not c.Visible Then Continue For
                Dim shift = 0!
                For Each m In moves
                    If m.Item1 <= c.Top + 0.001! AndAlso m.Item3 < c.Left + c.Width - 0.001! AndAlso c.Left < m.Item4 - 0.001! Then shift += m.Item2
                Next
                Dim part As New Band
                Dim bottom = Render(c, part)
                For Each it In part.Items
                    band.Items.Add(it.Moved(0, shift))
                Next
                Dim designedBottom = c.Top + c.Height
                If TypeOf c IsNot Line AndAlso TypeOf c IsNot CrossSectionLine AndAlso TypeOf c IsNot CrossSectionBox AndAlso Math.Abs(bottom - designedBottom) > 0.001! Then
                    moves.Add(Tuple.Create(designedBottom, bottom - designedBottom, c.Left, c.Left + c.Width))
                End If
                lowest = Math.Max(lowest, bottom + shift)
            Next
            If section.CanShrink AndAlso lowest < band.Height Then band.Height = lowest
            If section.CanGrow AndAlso lowest > band.Height Then band.Height = lowest
            If band.Items.Count > 0 AndAlso band.Items(0).Kind = PageItemKind.Box AndAlso band.Items(0).Name = section.Name Then band.Items(0).Height = band.Height
            Dim np As SectionReportModel.NewPage = SectionReportModel.NewPage.None
            If TypeOf section Is Detail Then np = DirectCast(section, Detail).NewPage
            If TypeOf section Is GroupHeader Then np = DirectCast(section, GroupHeader).NewPage
            If TypeOf section Is GroupFooter Then np = DirectCast(section, GroupFooter).NewPage
            band.BreakBefore = (np = NewPage.Before)
            ' A visible PageBreak control here only makes the page break after the whole section,
            ' whereas ActiveReports breaks the page at the control's position inside the section.
            band.BreakAfter = (np = NewPage.After) OrElse section.Controls.OfType(Of PageBreak)().Any(Function(p) p.Visible)
            Return band
        End Function

        ''' <summary>Puts the current record's value into a bound control, or the summary into a summary text box.</summary>
        Private Sub Bind(c As ARControl)
            If TypeOf c Is TextBox Then
                Dim tb = DirectCast(c, TextBox)
                If _accumulators.ContainsKey(tb) Then
                    tb.Value = _accumulators(tb).Result(tb.SummaryFunc)
                ElseIf tb.SummaryType = SummaryType.None AndAlso HasField(tb.DataField) Then
                    tb.Value = FieldValue(tb.DataField)
                End If
            ElseIf Not HasField(c.DataField) Then
                Return
            ElseIf TypeOf c Is Label Then
                DirectCast(c, Label).Text = Convert.ToString(FieldValue(c.DataField))
            ElseIf TypeOf c Is CheckBox Then
                Dim v = FieldValue(c.DataField)
                DirectCast(c, CheckBox).Checked = v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso CBool(v)
            ElseIf TypeOf c Is Barcode Then
                DirectCast(c, Barcode).Text = Convert.ToString(FieldValue(c.DataField))
            ElseIf TypeOf c Is Picture Then
                Dim v = FieldValue(c.DataField)
                If TypeOf v Is Byte() Then
                    DirectCast(c, Picture).ImageBytes = DirectCast(v, Byte())
                ElseIf TypeOf v Is Image Then
                    DirectCast(c, Picture).Image = DirectCast(v, Image)
                ElseIf TypeOf v Is Global.System.Data.Linq.Binary Then
                    DirectCast(c, Picture).ImageBytes = DirectCast(v, Global.System.Data.Linq.Binary).ToArray()
                End If
            End If
        End Sub

        ''' <summary>Adds the control's items to the band; returns the bottom of what it printed.</summary>
        Private Function Render(c As ARControl, band As Band) As Single
            If TypeOf c Is TextControlBase Then
                Dim t = DirectCast(c, TextControlBase)
                Dim item = TextItem(t)
                ' A check box prints here as the text "[X] " or "[ ] " in front of its caption,
                ' whereas ActiveReports draws a check box glyph.
                If TypeOf c Is CheckBox Then item.Text = If(DirectCast(c, CheckBox).Checked, "[X] ", "[ ] ") & t.Text
                If TypeOf c Is ReportInfo Then
                    item.Template = DirectCast(c, ReportInfo).FormatString
                ElseIf TypeOf c Is TextBox AndAlso DirectCast(c, TextBox).SummaryType = SummaryType.PageCount Then
                    item.Template = If(DirectCast(c, TextBox).SummaryRunning = SummaryRunning.None, "{PageCount}", "{PageNumber}")
                End If
                Dim grow = 0!
                If TypeOf c Is TextBox AndAlso DirectCast(c, TextBox).CanGrow AndAlso Not String.IsNullOrEmpty(item.Text) AndAlso item.Wrap Then
                    Dim h = MeasureHeight(item.Text, item.Font, item.Width)
                    If h > item.Height Then grow = h - item.Height : item.Height = h
                End If
                band.Items.Add(item)
                Return c.Top + c.Height + grow
            ElseIf TypeOf c Is Line Then
                Dim l = DirectCast(c, Line)
                If l.LineStyle = SectionReportModel.LineStyle.Transparent Then Return 0
                band.Items.Add(New PageItem With {.Kind = PageItemKind.Line, .Name = l.Name, .X = l.X1, .Y = l.Y1, .X2 = l.X2, .Y2 = l.Y2, .LineColor = l.LineColor, .LineWidth = l.LineWeight})
                Return Math.Max(l.Y1, l.Y2)
            ElseIf TypeOf c Is Shape Then
                Dim s = DirectCast(c, Shape)
                band.Items.Add(New PageItem With {.Kind = PageItemKind.Box, .Name = s.Name, .X = s.Left, .Y = s.Top, .Width = s.Width, .Height = s.Height, .BackColor = s.BackColor, .LineColor = s.LineColor, .LineWidth = If(s.LineStyle = SectionReportModel.LineStyle.Transparent, 0, s.LineWeight)})
            ElseIf TypeOf c Is CrossSectionLine Then
                Dim l = DirectCast(c, CrossSectionLine)
                band.Items.Add(New PageItem With {.Kind = PageItemKind.Line, .Name = l.Name, .X = l.Left, .Y = l.Top, .X2 = l.Left, .Y2 = Math.Max(l.Top, l.Bottom), .LineColor = l.LineColor, .LineWidth = l.LineWeight})
                Return 0
            ElseIf TypeOf c Is CrossSectionBox Then
                Dim b = DirectCast(c, CrossSectionBox)
                band.Items.Add(New PageItem With {.Kind = PageItemKind.Box, .Name = b.Name, .X = b.Left, .Y = b.Top, .Width = b.Right - b.Left, .Height = Math.Max(0, b.Bottom - b.Top), .LineColor = b.LineColor, .LineWidth = b.LineWeight})
                Return 0
            ElseIf TypeOf c Is Picture Then
                Dim p = DirectCast(c, Picture)
                band.Items.Add(New PageItem With {.Kind = PageItemKind.Image, .Name = p.Name, .X = p.Left, .Y = p.Top, .Width = p.Width, .Height = p.Height, .Image = p.Image})
            ElseIf TypeOf c Is Barcode Then
                Dim b = DirectCast(c, Barcode)
                band.Items.Add(New PageItem With {.Kind = PageItemKind.Image, .Name = b.Name, .X = b.Left, .Y = b.Top, .Width = b.Width, .Height = b.Height, .Image = BarcodeImage.Draw(b), .Stretch = b.Style <> BarCodeStyle.QRCode})
            ElseIf TypeOf c Is SubReport Then
                Dim sr = DirectCast(c, SubReport)
                If sr.Report Is Nothing Then Return sr.Top + sr.Height
                Dim sub1 = sr.Report.RunAsSubreport()
                For Each it In sub1.Items
                    band.Items.Add(it.Moved(sr.Left, sr.Top))
                Next
                Dim h = sr.Height
                If sr.CanGrow AndAlso sub1.Height > h Then h = sub1.Height
                If sr.CanShrink AndAlso sub1.Height < h Then h = sub1.Height
                Return sr.Top + h
            ElseIf TypeOf c Is ChartControl Then
                Dim ch = DirectCast(c, ChartControl)
                band.Items.Add(New PageItem With {.Kind = PageItemKind.Image, .Name = ch.Name, .X = ch.Left, .Y = ch.Top, .Width = ch.Width, .Height = ch.Height, .Image = ch.DrawChart(), .Stretch = True})
            End If
            Return c.Top + c.Height
        End Function

        Private Shared ReadOnly _measure As Graphics = Graphics.FromImage(New Bitmap(1, 1))

        Private Shared Function MeasureHeight(text As String, font As Font, width As Single) As Single
            SyncLock _measure
                _measure.PageUnit = GraphicsUnit.Pixel
                Dim size = _measure.MeasureString(text, font, Math.Max(1, CInt(width * _measure.DpiX)))
                Return size.Height / _measure.DpiY
            End SyncLock
        End Function

#End Region

#Region "Pages"

        Private ReadOnly Property PageSize As SizeF
            Get
                Dim w = PageSettings.PaperWidth, h = PageSettings.PaperHeight
                If w <= 0 Then w = 8.27!
                If h <= 0 Then h = 11.69!
                If PageSettings.Orientation = PageOrientation.Landscape AndAlso w < h Then Return New SizeF(h, w)
                If PageSettings.Orientation = PageOrientation.Portrait AndAlso w > h Then Return New SizeF(h, w)
                Return New SizeF(w, h)
            End Get
        End Property

        Private ReadOnly Property BodyBottom As Single
            Get
                Dim b = PageSize.Height - PageSettings.Margins.Bottom
                If _pageFooter IsNot Nothing AndAlso _pageFooter.Visible Then b -= _pageFooter.Height
                Return b
            End Get
        End Property

        Private _headerDeferred As Boolean

        ''' <summary>Opens a page and prints the page header; on the first page the report header may go first.</summary>
        Private Sub StartPage(Optional deferPageHeader As Boolean = False)
            Dim size = PageSize
            _page = New Page(size.Width, size.Height)
            Document.Pages.Add(_page)
            _y = PageSettings.Margins.Top
            _pageBody = False
            _pendingBreak = False
            ResetPage()
            _headerDeferred = deferPageHeader
            If Not deferPageHeader Then PrintPageHeader()
        End Sub

        Private Sub PrintPageHeader()
            If _pageHeader IsNot Nothing Then
                Dim b = PrintSection(_pageHeader)
                If b IsNot Nothing Then
                    PutBand(b, PageSettings.Margins.Left, _y)
                    _y += b.Height
                    _pageHeader.OnAfterPrint()
                End If
            End If
            For Each h In _activeRepeat.ToList()
                If Document.Pages.Count = 1 Then Exit For
                Dim b = PrintSection(h)
                If b IsNot Nothing Then PutBand(b, PageSettings.Margins.Left, _y) : _y += b.Height
            Next
        End Sub

        Private Sub ClosePage()
            If _page Is Nothing Then Return
            FlushColumns()
            If _pageFooter IsNot Nothing Then
                Dim b = PrintSection(_pageFooter)
                If b IsNot Nothing Then
                    PutBand(b, PageSettings.Margins.Left, PageSize.Height - PageSettings.Margins.Bottom - b.Height)
                    _pageFooter.OnAfterPrint()
                End If
            End If
            _page = Nothing
        End Sub

        Private Sub PutBand(b As Band, x As Single, y As Single)
            For Each it In b.Items
                _page.Items.Add(it.Moved(x, y))
            Next
        End Sub

        Private Sub BreakPage()
            ClosePage()
            StartPage()
        End Sub

        Private Sub FlushColumns()
            If _downTop >= 0 Then
                _y = Math.Max(_y, _downBottom)
                _downTop = -1
                _col = 0
            ElseIf _col > 0 Then
                _y = _rowTop + _rowHeight
                _col = 0
            End If
        End Sub

        ' Down-across columns on a page: where the columns start, and the lowest point any column reached.
        Private _downTop As Single = -1
        Private _downBottom As Single

        ''' <summary>Places a down-across multi-column detail: down the page, then on in the next column, then on the next page.</summary>
        Private Sub PlaceDown(b As Band, columns As Integer, detail As Detail)
            If _downTop < 0 Then _downTop = _y : _downBottom = _y : _col = 0
            If _y + b.Height > BodyBottom AndAlso _y > _downTop Then
                _col += 1
                _y = _downTop
                If _col >= columns Then
                    _downTop = -1
                    _col = 0
                    BreakPage()
                    _downTop = _y : _downBottom = _y
                End If
            End If
            Dim width = (PrintWidth - detail.ColumnSpacing * (columns - 1)) / columns
            PutBand(b, PageSettings.Margins.Left + _col * (width + detail.ColumnSpacing), _y)
            _y += b.Height
            _downBottom = Math.Max(_downBottom, _y)
        End Sub

        ''' <summary>Stacks a band below the previous one; on pages, starts a new page when it does not fit.</summary>
        Private Sub Place(b As Band)
            Dim detail = TryCast(b.Section, Detail)
            Dim columns = If(detail IsNot Nothing AndAlso detail.ColumnCount > 1, detail.ColumnCount, 1)
            If columns = 1 Then FlushColumns()
            If Not _paginate Then
                Dim x = 0!
                If columns > 1 Then x = PlaceColumn(b, columns, detail)
                For Each it In b.Items
                    _subBand.Items.Add(it.Moved(x, If(columns > 1, _rowTop, _y)))
                Next
                If columns = 1 Then _y += b.Height
                Return
            End If

            If _page Is Nothing Then StartPage(TypeOf b.Section Is ReportHeader)
            If (_pendingBreak OrElse b.BreakBefore) AndAlso _pageBody Then BreakPage()
            ' A group header kept with its first record does not stay alone at the foot of a page.
            Dim header = TryCast(b.Section, GroupHeader)
            If header IsNot Nothing AndAlso header.GroupKeepTogether <> GroupKeepTogether.None AndAlso _detail IsNot Nothing AndAlso _pageBody AndAlso _y + b.Height + _detail.Height > BodyBottom Then BreakPage()
            _pendingBreak = False
            If columns > 1 AndAlso detail.ColumnDirection = ColumnDirection.DownAcross Then
                PlaceDown(b, columns, detail)
            ElseIf columns > 1 Then
                If _col = 0 AndAlso _y + b.Height > BodyBottom AndAlso _pageBody Then BreakPage()
                Dim x = PlaceColumn(b, columns, detail)
                PutBand(b, PageSettings.Margins.Left + x, _rowTop)
            ElseIf _y + b.Height <= BodyBottom OrElse Not _pageBody AndAlso _y + b.Height <= BodyBottom Then
                PutBand(b, PageSettings.Margins.Left, _y)
                _y += b.Height
            Else
                ' A band taller than a fresh page starts where it is (the page keeps what fits) and goes on over the next pages.
                Dim freshTop = PageSettings.Margins.Top + If(_pageHeader IsNot Nothing AndAlso _pageHeader.Visible, _pageHeader.Height, 0!)
                If _pageBody AndAlso freshTop + b.Height <= BodyBottom Then BreakPage()
                If _y + b.Height <= BodyBottom Then
                    PutBand(b, PageSettings.Margins.Left, _y)
                    _y += b.Height
                Else
                    ' Taller than a page: its items continue on the following pages.
                    Dim offset = 0!
                    For Each it In b.Items.OrderBy(Function(i) i.Y)
                        If _y + it.Y - offset + it.Height > BodyBottom AndAlso it.Y > offset Then
                            BreakPage()
                            offset = it.Y
                        End If
                        _page.Items.Add(it.Moved(PageSettings.Margins.Left, _y - offset))
                    Next
                    _y += b.Height - offset
                End If
            End If
            ' A section that prints nothing (an empty report header) leaves the page free for a section that starts a new page.
            If b.Height > 0 Then _pageBody = True
            If _headerDeferred Then
                _headerDeferred = False
                PrintPageHeader()
            End If
            If b.BreakAfter Then _pendingBreak = True
        End Sub

        ''' <summary>Places a multi-column detail across the row; returns its x offset.</summary>
        Private Function PlaceColumn(b As Band, columns As Integer, detail As Detail) As Single
            If _col = 0 Then _rowTop = _y : _rowHeight = 0
            Dim width = (PrintWidth - detail.ColumnSpacing * (columns - 1)) / columns
            Dim x = _col * (width + detail.ColumnSpacing)
            _rowHeight = Math.Max(_rowHeight, b.Height)
            _col += 1
            If _col >= columns Then FlushColumns()
            Return x
        End Function

        ''' <summary>Fills page numbers, page count and run date into the pages' templates.</summary>
        Private Sub FillPageTemplates()
            Dim total = Document.Pages.Count
            For n = 0 To total - 1
                For Each it In Document.Pages(n).Items
                    If it.Template IsNot Nothing Then it.Text = FillTemplate(it.Template, n + 1, total, _runDate)
                Next
            Next
        End Sub

        Friend Shared Function FillTemplate(template As String, pageNumber As Integer, pageCount As Integer, runDate As Date) As String
            Return Regex.Replace(template, "\{(\w+)(?::([^}]*))?\}", Function(m)
                                                                         Dim fmt = m.Groups(2).Value
                                                                         Select Case m.Groups(1).Value
                                                                             Case "PageNumber" : Return pageNumber.ToString(fmt)
                                                                             Case "PageCount" : Return pageCount.ToString(fmt)
                                                                             Case "RunDateTime" : Return If(fmt = "", runDate.ToString(), runDate.ToString(fmt))
                                                                             Case Else : Return m.Value
                                                                         End Select
                                                                     End Function)
        End Function

#End Region

    End Class

End Namespace
