' Stand-in for the GrapeCity ActiveReports WinForms viewer: a plain control with a toolbar (print, zoom, page navigation) that shows a section document's pages one under another, with only the members the programs call.
Imports System.Drawing
Imports System.Windows.Forms
Imports GrapeCity.ActiveReports.Document

Namespace GrapeCity.Viewer.Common.Model
    Public Enum ViewType
        Page = 0
        Continuous = 1
    End Enum
End Namespace

Namespace GrapeCity.ActiveReports.Viewer.Win

    Public Enum DisplayUnits
        Metric = 0
        Point = 2
    End Enum

    Public Class ToolbarHolder
        Public Property ToolStrip As ToolStrip
    End Class

    Public Class ReportViewerOptions
        Private ReadOnly _owner As Viewer
        Private _zoom As Single = 1

        Friend Sub New(owner As Viewer)
            _owner = owner
        End Sub

        Public Property DisplayUnits As DisplayUnits = DisplayUnits.Metric
        Public Property MultiplePageCols As Integer = 1
        Public Property MultiplePageRows As Integer = 1
        ''' <summary>
        ''' This stub stores ViewType, MultiplePageCols and MultiplePageRows but never reads them,
        ''' so pages are always laid out one under another. The ActiveReports viewer switches
        ''' between single-page and continuous display by ViewType and uses the column and row
        ''' counts to show several pages at once.
        ''' </summary>
        Public Property ViewType As GrapeCity.Viewer.Common.Model.ViewType = GrapeCity.Viewer.Common.Model.ViewType.Continuous
        Public Property Toolbar As ToolbarHolder

        ''' <summary>Scale of the pages (1 = actual size); zero or less fits the page width.</summary>
        Public Property Zoom As Single
            Get
                Return _zoom
            End Get
            Set(value As Single)
                _zoom = value
                _owner.RefreshPages()
            End Set
        End Property
    End Class

    Public Class SidebarPanel
        Public Property ContextMenu As ContextMenu
        Public Property Text As String = ""
        Public Property Width As Integer = 200
        Public Property Zoom As Double = 0.1
        Public Property Expanded As Boolean
    End Class

    ''' <summary>
    ''' These panels only hold values in this stub, and no sidebar is ever shown. The ActiveReports
    ''' viewer shows a sidebar with parameters, search, thumbnails and table-of-contents panels.
    ''' </summary>
    Public Class SidebarOptions
        Public ReadOnly Property ParametersPanel As New SidebarPanel
        Public ReadOnly Property SearchPanel As New SidebarPanel
        Public ReadOnly Property ThumbnailsPanel As New SidebarPanel
        Public ReadOnly Property TocPanel As New SidebarPanel
        Public Property Width As Integer = 200
    End Class

    ''' <summary>Shows the pages of Document.</summary>
    Public Class Viewer
        Inherits UserControl

        Private _document As SectionDocument
        Private ReadOnly _toolStrip As New ToolStrip
        Private ReadOnly _scroll As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = Color.DarkGray}
        Private ReadOnly _canvas As New PagesCanvas(Me)
        Private ReadOnly _pageLabel As New ToolStripLabel

        Public ReadOnly Property ReportViewer As ReportViewerOptions
        Public ReadOnly Property Sidebar As New SidebarOptions
        Public ReadOnly Property Toolbar As New ToolbarHolder
        Public Property PreviewPages As Integer

        Public Sub New()
            ReportViewer = New ReportViewerOptions(Me)
            Dim holder As New ToolbarHolder With {.ToolStrip = _toolStrip}
            ReportViewer.Toolbar = holder
            Toolbar.ToolStrip = _toolStrip
            _toolStrip.Items.Add(New ToolStripButton("Tisk") With {.Name = "tsbPrint", .ToolTipText = "Print"})
            _toolStrip.Items.Add(New ToolStripButton("-") With {.Name = "tsbZoomOut", .ToolTipText = "Zoom out"})
            _toolStrip.Items.Add(New ToolStripButton("+") With {.Name = "tsbZoomIn", .ToolTipText = "Zoom in"})
            _toolStrip.Items.Add(New ToolStripButton("↔") With {.Name = "tsbFitWidth", .ToolTipText = "Fit width"})
            _toolStrip.Items.Add(New ToolStripButton("|<") With {.Name = "tsbFirst", .ToolTipText = "First page"})
            _toolStrip.Items.Add(New ToolStripButton("<") With {.Name = "tsbPrevious", .ToolTipText = "Previous page"})
            _toolStrip.Items.Add(_pageLabel)
            _toolStrip.Items.Add(New ToolStripButton(">") With {.Name = "tsbNext", .ToolTipText = "Next page"})
            _toolStrip.Items.Add(New ToolStripButton(">|") With {.Name = "tsbLast", .ToolTipText = "Last page"})
            AddHandler _toolStrip.ItemClicked, AddressOf ToolClicked
            _scroll.Controls.Add(_canvas)
            Controls.Add(_scroll)
            Controls.Add(_toolStrip)
            _toolStrip.Dock = DockStyle.Top
        End Sub

        ''' <summary>The document shown; setting it shows its first page.</summary>
        Public Property Document As SectionDocument
            Get
                If _document Is Nothing Then _document = New SectionDocument
                Return _document
            End Get
            Set(value As SectionDocument)
                If _document IsNot Nothing Then RemoveHandler _document.PagesChanged, AddressOf DocumentPagesChanged
                _document = value
                If _document IsNot Nothing Then AddHandler _document.PagesChanged, AddressOf DocumentPagesChanged
                CurrentPage = 1
                RefreshPages()
            End Set
        End Property

        Private _currentPage As Integer = 1

        Private Sub DocumentPagesChanged(sender As Object, e As EventArgs)
            CurrentPage = 1
            RefreshPages()
        End Sub

        ''' <summary>The page scrolled to (1-based).</summary>
        Public Property CurrentPage As Integer
            Get
                Return _currentPage
            End Get
            Set(value As Integer)
                _currentPage = Math.Max(1, Math.Min(value, Math.Max(1, Document.Pages.Count)))
                _pageLabel.Text = $"{_currentPage} / {Document.Pages.Count}"
                Dim y = _canvas.PageTop(_currentPage - 1)
                _scroll.AutoScrollPosition = New Point(0, y)
            End Set
        End Property

        Friend ReadOnly Property Scale As Single
            Get
                If ReportViewer.Zoom > 0 Then Return ReportViewer.Zoom
                Dim w = If(Document.Pages.Count = 0, 8.27!, Document.Pages.Max(Function(p) p.Width))
                Return Math.Max(0.1!, (_scroll.ClientSize.Width - 44) / (w * 96.0!))
            End Get
        End Property

        Friend Sub RefreshPages()
            _canvas.Relayout()
            _pageLabel.Text = $"{_currentPage} / {Document.Pages.Count}"
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            If ReportViewer IsNot Nothing AndAlso ReportViewer.Zoom <= 0 Then RefreshPages()
        End Sub

        Private Sub ToolClicked(sender As Object, e As ToolStripItemClickedEventArgs)
            Select Case e.ClickedItem.Name
                Case "tsbPrint" : Document.Print()
                Case "tsbZoomIn" : ReportViewer.Zoom = Scale * 1.25!
                Case "tsbZoomOut" : ReportViewer.Zoom = Scale / 1.25!
                Case "tsbFitWidth" : ReportViewer.Zoom = 0
                Case "tsbFirst" : CurrentPage = 1
                Case "tsbPrevious" : CurrentPage -= 1
                Case "tsbNext" : CurrentPage += 1
                Case "tsbLast" : CurrentPage = Document.Pages.Count
            End Select
        End Sub

        ''' <summary>Draws the pages one under another at the viewer's scale.</summary>
        Private Class PagesCanvas
            Inherits Control
            Private ReadOnly _viewer As Viewer
            Private Const Gap As Integer = 12

            Public Sub New(viewer As Viewer)
                _viewer = viewer
                DoubleBuffered = True
                BackColor = Color.DarkGray
            End Sub

            Public Function PageTop(index As Integer) As Integer
                Dim y = Gap
                Dim s = _viewer.Scale
                For i = 0 To Math.Min(index, _viewer.Document.Pages.Count) - 1
                    y += CInt(_viewer.Document.Pages(i).Height * 96 * s) + Gap
                Next
                Return y
            End Function

            Public Sub Relayout()
                Dim s = _viewer.Scale
                Dim pages = _viewer.Document.Pages
                Dim w = If(pages.Count = 0, 0, CInt(pages.Max(Function(p) p.Width) * 96 * s)) + 2 * Gap
                Size = New Size(w, PageTop(pages.Count))
                Invalidate()
            End Sub

            Protected Overrides Sub OnPaint(e As PaintEventArgs)
                MyBase.OnPaint(e)
                Dim s = _viewer.Scale
                Dim y = Gap
                For Each p In _viewer.Document.Pages
                    Dim h = CInt(p.Height * 96 * s)
                    Dim r As New Rectangle(Gap, y, CInt(p.Width * 96 * s), h)
                    If r.IntersectsWith(e.ClipRectangle) Then
                        e.Graphics.FillRectangle(Brushes.White, r)
                        Dim st = e.Graphics.Save()
                        e.Graphics.TranslateTransform(r.X, r.Y)
                        e.Graphics.SetClip(New Rectangle(0, 0, r.Width, r.Height))
                        p.Draw(e.Graphics, 96 * s)
                        e.Graphics.Restore(st)
                    End If
                    y += h + Gap
                Next
            End Sub
        End Class
    End Class

End Namespace
