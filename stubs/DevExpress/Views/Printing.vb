' Stand-in for DevExpress XtraPrinting: a plain replacement built on WinForms printing, with only the
' members the programs call. A link or printer lays out its component (a grid's rows, a scheduler's
' appointments, a chart's picture, or any control's picture) on pages; the pages are previewed and
' printed through System.Drawing.Printing, and exported to PDF as one picture per page.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Windows.Forms

Namespace DevExpress.XtraPrinting

    ''' <summary>
    ''' Turns a grid, scheduler, chart or any control into pages, then previews, prints or exports
    ''' them through WinForms printing rather than the DevExpress layout engine. PageSource.For
    ''' picks a page source for the component, and links and ComponentPrinter pass it with a
    ''' landscape flag to PageRenderer. PageRenderer draws each page onto a 150 dpi A4 bitmap for
    ''' the preview, onto a PrintDocument for printing, or into PdfWriter. The table and line
    ''' sources remember where each page started, so pages must be drawn in order from page zero.
    ''' Grids come out as plain text columns, and charts or controls as one scaled picture, unlike
    ''' DevExpress's formatted output.
    ''' </summary>
    Public Enum ExportTarget
        Xls
        Xlsx
        Html
        Mht
        Pdf
        Text
        Csv
        Rtf
        Image
        Docx
    End Enum

    ''' <summary>Something that draws itself page by page.</summary>
    Friend MustInherit Class PageSource
        ''' <summary>Draws page number pageIndex into area; returns True when more pages follow.</summary>
        Public MustOverride Function DrawPage(g As Graphics, area As Rectangle, pageIndex As Integer) As Boolean

        ''' <summary>The page source for a component the programs print.</summary>
        Public Shared Function [For](component As Object) As PageSource
            Dim grid = TryCast(component, XtraGrid.GridControl)
            If grid IsNot Nothing Then
                Dim view = TryCast(grid.MainView, XtraGrid.Views.Grid.GridView)
                If view IsNot Nothing Then
                    Dim t = view.PrintTable()
                    Return New TablePageSource(t.Item1.Select(Function(c) c.GetCaption()).ToArray(), t.Item1.Select(Function(c) c.Width).ToArray(), t.Item2)
                End If
            End If
            Dim sc = TryCast(component, XtraScheduler.SchedulerControl)
            If sc IsNot Nothing Then Return New LinesPageSource(sc.PrintLines())
            Dim chart = TryCast(component, XtraCharts.ChartControl)
            If chart IsNot Nothing Then Return New ImagePageSource(chart.RenderImage(Math.Max(chart.Width, 800), Math.Max(chart.Height, 500)))
            Dim ctl = TryCast(component, Control)
            If ctl IsNot Nothing AndAlso ctl.Width > 0 AndAlso ctl.Height > 0 Then
                Dim bmp As New Bitmap(ctl.Width, ctl.Height)
                ctl.DrawToBitmap(bmp, New Rectangle(0, 0, ctl.Width, ctl.Height))
                Return New ImagePageSource(bmp)
            End If
            Return New LinesPageSource(New List(Of String) From {If(component Is Nothing, "", component.ToString())})
        End Function
    End Class

    Friend Class TablePageSource
        Inherits PageSource
        Private ReadOnly _captions As String()
        Private ReadOnly _widths As Integer()
        Private ReadOnly _rows As List(Of String())
        Private ReadOnly _pageStarts As New List(Of Integer) From {0}

        Public Sub New(captions As String(), widths As Integer(), rows As List(Of String()))
            _captions = captions
            _widths = widths
            _rows = rows
        End Sub

        Public Overrides Function DrawPage(g As Graphics, area As Rectangle, pageIndex As Integer) As Boolean
            Dim start = If(pageIndex < _pageStarts.Count, _pageStarts(pageIndex), _pageStarts(_pageStarts.Count - 1))
            Using f As New Font("Arial", 8), fb As New Font("Arial", 8, FontStyle.Bold)
                Dim lineH = CInt(f.GetHeight(g)) + 4
                Dim total = Math.Max(1, _widths.Sum())
                Dim widths = _widths.Select(Function(w) CSng(area.Width * w / total)).ToArray()
                Dim y As Single = area.Top
                Dim x As Single = area.Left
                For i = 0 To _captions.Length - 1
                    g.DrawString(_captions(i), fb, Brushes.Black, New RectangleF(x, y, widths(i), lineH))
                    x += widths(i)
                Next
                y += lineH
                g.DrawLine(Pens.Black, area.Left, y - 2, area.Right, y - 2)
                Dim r = start
                While r < _rows.Count AndAlso y + lineH <= area.Bottom
                    x = area.Left
                    For i = 0 To _captions.Length - 1
                        g.DrawString(_rows(r)(i), f, Brushes.Black, New RectangleF(x, y, widths(i), lineH))
                        x += widths(i)
                    Next
                    y += lineH
                    r += 1
                End While
                If pageIndex + 1 >= _pageStarts.Count Then _pageStarts.Add(r)
                Return r < _rows.Count
            End Using
        End Function
    End Class

    Friend Class LinesPageSource
        Inherits PageSource
        Private ReadOnly _lines As List(Of String)
        Private ReadOnly _pageStarts As New List(Of Integer) From {0}

        Public Sub New(lines As List(Of String))
            _lines = lines
        End Sub

        Public Overrides Function DrawPage(g As Graphics, area As Rectangle, pageIndex As Integer) As Boolean
            Dim start = If(pageIndex < _pageStarts.Count, _pageStarts(pageIndex), _pageStarts(_pageStarts.Count - 1))
            Using f As New Font("Arial", 9)
                Dim lineH = CInt(f.GetHeight(g)) + 3
                Dim y = area.Top
                Dim i = start
                While i < _lines.Count AndAlso y + lineH <= area.Bottom
                    g.DrawString(_lines(i), f, Brushes.Black, New RectangleF(area.Left, y, area.Width, lineH))
                    y += lineH
                    i += 1
                End While
                If pageIndex + 1 >= _pageStarts.Count Then _pageStarts.Add(i)
                Return i < _lines.Count
            End Using
        End Function
    End Class

    Friend Class ImagePageSource
        Inherits PageSource
        Private ReadOnly _image As Image

        Public Sub New(image As Image)
            _image = image
        End Sub

        Public Property Stretch As Boolean = True

        Public Overrides Function DrawPage(g As Graphics, area As Rectangle, pageIndex As Integer) As Boolean
            Dim scale = Math.Min(area.Width / _image.Width, area.Height / _image.Height)
            If Not Stretch Then scale = Math.Min(1.0, scale)
            Dim w = CInt(_image.Width * scale), h = CInt(_image.Height * scale)
            g.DrawImage(_image, area.Left, area.Top, w, h)
            Return False
        End Function
    End Class

    ''' <summary>A PrintDocument that prints a page source.</summary>
    Friend Class PageSourceDocument
        Inherits Global.System.Drawing.Printing.PrintDocument
        Private ReadOnly _source As PageSource
        Private _page As Integer

        Public Sub New(source As PageSource, landscape As Boolean)
            _source = source
            Try
                DefaultPageSettings.Landscape = landscape
            Catch ex As Exception
            End Try
        End Sub

        Protected Overrides Sub OnBeginPrint(e As Global.System.Drawing.Printing.PrintEventArgs)
            MyBase.OnBeginPrint(e)
            _page = 0
        End Sub

        Protected Overrides Sub OnPrintPage(e As Global.System.Drawing.Printing.PrintPageEventArgs)
            MyBase.OnPrintPage(e)
            e.HasMorePages = _source.DrawPage(e.Graphics, e.MarginBounds, _page)
            _page += 1
        End Sub
    End Class

    ''' <summary>Renders a page source to A4 page pictures (150 dpi).</summary>
    Friend Module PageRenderer

        Public Function Render(source As PageSource, landscape As Boolean) As List(Of Bitmap)
            Const dpi As Integer = 150
            Dim pw = If(landscape, 1754, 1240), ph = If(landscape, 1240, 1754)
            Dim margin = dpi * 2 \ 3
            Dim pages As New List(Of Bitmap)
            Dim more = True
            While more AndAlso pages.Count < 500
                Dim bmp As New Bitmap(pw, ph)
                bmp.SetResolution(dpi, dpi)
                Using g = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    g.PageUnit = GraphicsUnit.Pixel
                    g.ScaleTransform(dpi / 100.0F, dpi / 100.0F)
                    Dim area = New Rectangle(margin * 100 \ dpi, margin * 100 \ dpi, (pw - 2 * margin) * 100 \ dpi, (ph - 2 * margin) * 100 \ dpi)
                    more = source.DrawPage(g, area, pages.Count)
                End Using
                pages.Add(bmp)
            End While
            Return pages
        End Function

        ''' <summary>Prints the pages; without a printer the user is told so.</summary>
        Public Sub Print(source As PageSource, landscape As Boolean)
            Try
                Using doc As New PageSourceDocument(source, landscape)
                    doc.Print()
                End Using
            Catch ex As Global.System.Drawing.Printing.InvalidPrinterException
                MessageBox.Show(ex.Message, "Tisk", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End Sub

        ''' <summary>Shows the pages in a preview window (page pictures, so no printer is needed).</summary>
        Public Sub ShowPreview(source As PageSource, landscape As Boolean)
            Dim pages = Render(source, landscape)
            Using f As New PagePreviewForm(pages, source, landscape)
                f.ShowDialog()
            End Using
            For Each p In pages
                p.Dispose()
            Next
        End Sub
    End Module

    ''' <summary>A window that shows page pictures one at a time, with print and PDF export.</summary>
    Friend Class PagePreviewForm
        Inherits Form

        Private ReadOnly _pages As List(Of Bitmap)
        Private ReadOnly _picture As PictureBox
        Private ReadOnly _label As ToolStripLabel
        Private _index As Integer

        Public Sub New(pages As List(Of Bitmap), source As PageSource, landscape As Boolean)
            _pages = pages
            Text = "Náhled"
            Size = New Size(900, 750)
            StartPosition = FormStartPosition.CenterParent
            Dim panel As New Panel() With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = Color.Gray}
            _picture = New PictureBox() With {.SizeMode = PictureBoxSizeMode.Zoom, .Location = New Point(10, 10)}
            panel.Controls.Add(_picture)
            Dim bar As New ToolStrip()
            Dim prev As New ToolStripButton("<")
            Dim nxt As New ToolStripButton(">")
            _label = New ToolStripLabel()
            Dim print As New ToolStripButton("Tisk")
            Dim pdf As New ToolStripButton("PDF…")
            AddHandler prev.Click, Sub() ShowPage(_index - 1)
            AddHandler nxt.Click, Sub() ShowPage(_index + 1)
            AddHandler print.Click, Sub() PageRenderer.Print(source, landscape)
            AddHandler pdf.Click, Sub()
                                      Using d As New SaveFileDialog() With {.Filter = "PDF|*.pdf", .FileName = "export.pdf"}
                                          If d.ShowDialog(Me) = DialogResult.OK Then PdfWriter.Write(source, landscape, d.FileName)
                                      End Using
                                  End Sub
            bar.Items.AddRange(New ToolStripItem() {prev, _label, nxt, New ToolStripSeparator(), print, pdf})
            Controls.Add(panel)
            Controls.Add(bar)
            AddHandler panel.Resize, Sub() FitPicture(panel)
            FitPicture(panel)
            ShowPage(0)
        End Sub

        Private Sub FitPicture(panel As Panel)
            If _pages.Count = 0 Then Return
            Dim w = Math.Max(100, panel.ClientSize.Width - 40)
            _picture.Size = New Size(w, CInt(w * _pages(0).Height / _pages(0).Width))
        End Sub

        Private Sub ShowPage(index As Integer)
            If _pages.Count = 0 Then Return
            _index = Math.Max(0, Math.Min(index, _pages.Count - 1))
            _picture.Image = _pages(_index)
            _label.Text = String.Format("{0} / {1}", _index + 1, _pages.Count)
        End Sub
    End Class

    ''' <summary>Writes pages as a PDF file: each page is an A4 picture (JPEG) of the page source.</summary>
    Friend Module PdfWriter

        Public Sub Write(source As PageSource, landscape As Boolean, path As String)
            Dim pw = If(landscape, 1754, 1240), ph = If(landscape, 1240, 1754)
            Dim pages As New List(Of Byte())
            For Each bmp In PageRenderer.Render(source, landscape)
                Using ms As New MemoryStream()
                    bmp.Save(ms, ImageFormat.Jpeg)
                    pages.Add(ms.ToArray())
                End Using
                bmp.Dispose()
            Next
            WriteImages(pages, pw, ph, landscape, path)
        End Sub

        Private Sub WriteImages(pages As List(Of Byte()), pw As Integer, ph As Integer, landscape As Boolean, path As String)
            Dim mediaW = If(landscape, 842, 595), mediaH = If(landscape, 595, 842)
            Using fs As New FileStream(path, FileMode.Create, FileAccess.Write)
                Dim offsets As New List(Of Long)
                Dim w = Sub(s As String)
                            Dim b = Global.System.Text.Encoding.ASCII.GetBytes(s)
                            fs.Write(b, 0, b.Length)
                        End Sub
                w("%PDF-1.4" & vbLf)
                Dim n = pages.Count
                ' objects: 1 catalog, 2 pages, then per page: page, content, image
                Dim objCount = 2 + 3 * n
                Dim kids = String.Join(" ", Enumerable.Range(0, n).Select(Function(i) (3 + 3 * i).ToString() & " 0 R"))
                offsets.Add(fs.Position) : w("1 0 obj << /Type /Catalog /Pages 2 0 R >> endobj" & vbLf)
                offsets.Add(fs.Position) : w("2 0 obj << /Type /Pages /Kids [" & kids & "] /Count " & n & " >> endobj" & vbLf)
                For i = 0 To n - 1
                    Dim pageObj = 3 + 3 * i, contentObj = pageObj + 1, imageObj = pageObj + 2
                    offsets.Add(fs.Position)
                    w(pageObj & " 0 obj << /Type /Page /Parent 2 0 R /MediaBox [0 0 " & mediaW & " " & mediaH & "] /Resources << /XObject << /Im" & i & " " & imageObj & " 0 R >> >> /Contents " & contentObj & " 0 R >> endobj" & vbLf)
                    Dim content = "q " & mediaW & " 0 0 " & mediaH & " 0 0 cm /Im" & i & " Do Q"
                    offsets.Add(fs.Position)
                    w(contentObj & " 0 obj << /Length " & content.Length & " >> stream" & vbLf & content & vbLf & "endstream endobj" & vbLf)
                    offsets.Add(fs.Position)
                    w(imageObj & " 0 obj << /Type /XObject /Subtype /Image /Width " & pw & " /Height " & ph & " /ColorSpace /DeviceRGB /BitsPerComponent 8 /Filter /DCTDecode /Length " & pages(i).Length & " >> stream" & vbLf)
                    fs.Write(pages(i), 0, pages(i).Length)
                    w(vbLf & "endstream endobj" & vbLf)
                Next
                Dim xref = fs.Position
                w("xref" & vbLf & "0 " & (objCount + 1) & vbLf & "0000000000 65535 f " & vbLf)
                For Each o In offsets
                    w(o.ToString("0000000000") & " 00000 n " & vbLf)
                Next
                w("trailer << /Size " & (objCount + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            End Using
        End Sub
    End Module

    Public Class PrinterPageSettings
        Public Property Landscape As Boolean
        ''' <summary>
        ''' PaperKind is never read here: preview and PDF pages are always A4, and printing uses the
        ''' printer's default paper, whereas DevExpress applies the chosen paper kind.
        ''' </summary>
        Public Property PaperKind As Global.System.Drawing.Printing.PaperKind = Global.System.Drawing.Printing.PaperKind.A4
    End Class

    ''' <summary>Holds the document a link created and exports it.</summary>
    Public Class PrintingSystem
        Inherits Component

        Friend Source As PageSource
        Friend Landscape As Boolean

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>
        ''' Each PDF page is a JPEG picture of the rendered page, so its text cannot be selected or
        ''' searched, unlike DevExpress's PDF export, which keeps text as text.
        ''' </summary>
        Public Sub ExportToPdf(filePath As String)
            PdfWriter.Write(If(Source, New LinesPageSource(New List(Of String))), Landscape, filePath)
        End Sub

        Public Sub ExportToImage(filePath As String)
            Dim src = If(Source, New LinesPageSource(New List(Of String)))
            Using bmp As New Bitmap(If(Landscape, 1169, 827), If(Landscape, 827, 1169))
                Using g = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    src.DrawPage(g, New Rectangle(40, 40, bmp.Width - 80, bmp.Height - 80), 0)
                End Using
                bmp.Save(filePath, ImageFormat.Png)
            End Using
        End Sub

        Public Sub PreviewFormEx_Show()
            ShowPreview()
        End Sub

        Public Sub ShowPreview()
            PageRenderer.ShowPreview(If(Source, New LinesPageSource(New List(Of String))), Landscape)
        End Sub

        Public Sub Print()
            PageRenderer.Print(If(Source, New LinesPageSource(New List(Of String))), Landscape)
        End Sub
    End Class

    ''' <summary>Lays out a component (grid, scheduler, chart, control) in its printing system.</summary>
    Public Class PrintableComponentLink
        Inherits Component

        Public Sub New()
            Me.New(New PrintingSystem())
        End Sub

        Public Sub New(ps As PrintingSystem)
            PrintingSystem = If(ps, New PrintingSystem())
        End Sub

        Public Property PrintingSystem As PrintingSystem
        Public Property Component As Object
        Public Property Landscape As Boolean
        Public Property PaperKind As Global.System.Drawing.Printing.PaperKind = Global.System.Drawing.Printing.PaperKind.A4
        ''' <summary>
        ''' PaperKind and Margins are ignored. Preview and PDF use A4 with a fixed margin of
        ''' two-thirds of an inch, and printing uses the printer's default page settings, whereas
        ''' DevExpress lays the document out on the chosen paper and margins.
        ''' </summary>
        Public Property Margins As New Global.System.Drawing.Printing.Margins(50, 50, 50, 50)

        Public Sub CreateDocument()
            PrintingSystem.Source = PageSource.For(Component)
            PrintingSystem.Landscape = Landscape
        End Sub

        Public Sub CreateDocument(ps As PrintingSystem)
            PrintingSystem = ps
            CreateDocument()
        End Sub

        ''' <summary>
        ''' The window opens modally here, just as ShowPreviewDialog does, whereas in DevExpress
        ''' ShowPreview shows the preview without blocking. The document is rebuilt from the
        ''' component on every call.
        ''' </summary>
        Public Sub ShowPreview()
            CreateDocument()
            PrintingSystem.ShowPreview()
        End Sub

        Public Sub ShowPreviewDialog()
            ShowPreview()
        End Sub

        Public Sub Print()
            CreateDocument()
            PrintingSystem.Print()
        End Sub

        Public Sub ExportToPdf(filePath As String)
            CreateDocument()
            PrintingSystem.ExportToPdf(filePath)
        End Sub
    End Class

    ''' <summary>Prints or exports a component in one call.</summary>
    Public Class ComponentPrinter
        Inherits Component

        Public Sub New(component As Object)
            Me.Component = component
        End Sub

        Public Property Component As Object
        Public ReadOnly Property PageSettings As New PrinterPageSettings

        ''' <summary>
        ''' Only some targets are handled. PDF works for any component, and HTML, MHT, XLS and XLSX
        ''' work only for a GridControl, with Mht written by the grid's HTML export and Xlsx by its
        ''' XLS export. Every other target throws NotSupportedException, whereas DevExpress's
        ''' ComponentPrinter exports to all of these targets.
        ''' </summary>
        Public Sub Export(target As ExportTarget, filePath As String)
            Select Case target
                Case ExportTarget.Pdf
                    PdfWriter.Write(PageSource.For(Component), PageSettings.Landscape, filePath)
                Case ExportTarget.Html, ExportTarget.Mht
                    Dim grid = TryCast(Component, XtraGrid.GridControl)
                    If grid IsNot Nothing Then grid.ExportToHtml(filePath) Else Throw New NotSupportedException("Export to " & target.ToString() & " of this component")
                Case ExportTarget.Xls, ExportTarget.Xlsx
                    Dim grid = TryCast(Component, XtraGrid.GridControl)
                    If grid IsNot Nothing Then grid.ExportToXls(filePath) Else Throw New NotSupportedException("Export to " & target.ToString() & " of this component")
                Case Else
                    Throw New NotSupportedException("Export to " & target.ToString())
            End Select
        End Sub

        Public Sub ShowPreview()
            PageRenderer.ShowPreview(PageSource.For(Component), PageSettings.Landscape)
        End Sub

        Public Sub Print()
            PageRenderer.Print(PageSource.For(Component), PageSettings.Landscape)
        End Sub
    End Class

End Namespace
