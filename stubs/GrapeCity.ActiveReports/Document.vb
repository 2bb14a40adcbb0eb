' Stand-in for GrapeCity ActiveReports documents: the pages a section report produces, each a list of positioned items (text, lines, boxes, images) in inches, and the plain drawing of a page that the viewer, printing and the exports use.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports.Document.Section

Namespace GrapeCity.ActiveReports.Document.Section

    Public Enum PageOrientation
        [Default] = 0
        Portrait = 1
        Landscape = 2
    End Enum

    Public Enum PageItemKind
        Text
        Line
        Box
        Image
    End Enum

    ''' <summary>One thing printed on a page; positions and sizes in inches from the page's top left corner.</summary>
    Public Class PageItem
        Public Property Kind As PageItemKind
        ''' <summary>Name of the report control that printed it.</summary>
        Public Property Name As String = ""
        Public Property X As Single
        Public Property Y As Single
        Public Property Width As Single
        Public Property Height As Single
        ''' <summary>For lines: the end point.</summary>
        Public Property X2 As Single
        Public Property Y2 As Single
        Public Property Text As String = ""
        ''' <summary>Text with {PageNumber}, {PageCount} or {RunDateTime} filled in once the pages are known.</summary>
        Friend Property Template As String
        Public Property Font As Font
        Public Property ForeColor As Color = Color.Black
        Public Property BackColor As Color = Color.Transparent
        Public Property LineColor As Color = Color.Black
        Public Property LineWidth As Single
        Public Property Alignment As StringAlignment = StringAlignment.Near
        Public Property LineAlignment As StringAlignment = StringAlignment.Near
        Public Property Wrap As Boolean = True
        Public Property Image As Image
        ''' <summary>Stretch the image to the box (else keep its aspect ratio).</summary>
        Public Property Stretch As Boolean
        Public Property BorderTop As Single
        Public Property BorderBottom As Single
        Public Property BorderLeft As Single
        Public Property BorderRight As Single
        Public Property BorderColor As Color = Color.Black
        Public Property Angle As Integer

        Friend Function Moved(dx As Single, dy As Single) As PageItem
            Dim c = DirectCast(MemberwiseClone(), PageItem)
            c.X += dx : c.Y += dy : c.X2 += dx : c.Y2 += dy
            Return c
        End Function
    End Class

    ''' <summary>A page: its size in inches and what is printed on it.</summary>
    Public Class Page
        Public Property Width As Single
        Public Property Height As Single
        Public ReadOnly Property Items As New List(Of PageItem)

        Public Sub New(width As Single, height As Single)
            Me.Width = width
            Me.Height = height
        End Sub

        ''' <summary>All texts on the page, top to bottom, left to right.</summary>
        Public ReadOnly Property Texts As List(Of String)
            Get
                Return Items.Where(Function(i) i.Kind = PageItemKind.Text).OrderBy(Function(i) Math.Round(i.Y, 3)).ThenBy(Function(i) i.X).Select(Function(i) i.Text).ToList()
            End Get
        End Property

        ''' <summary>Draws the page on g, whose units are scaled so that one inch is dpi units.</summary>
        Public Sub Draw(g As Graphics, dpi As Single)
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.TextRenderingHint = Text.TextRenderingHint.AntiAlias
            For Each it In Items
                DrawItem(g, it, dpi)
            Next
        End Sub

        ''' <summary>The page as a bitmap at dpi dots per inch on white.</summary>
        Public Function ToBitmap(dpi As Single) As Bitmap
            Dim bmp As New Bitmap(Math.Max(1, CInt(Width * dpi)), Math.Max(1, CInt(Height * dpi)))
            bmp.SetResolution(dpi, dpi)
            Using g = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                g.PageUnit = GraphicsUnit.Pixel
                Draw(g, dpi)
            End Using
            Return bmp
        End Function

        Private Shared Sub DrawItem(g As Graphics, it As PageItem, dpi As Single)
            Dim r As New RectangleF(it.X * dpi, it.Y * dpi, it.Width * dpi, it.Height * dpi)
            Select Case it.Kind
                Case PageItemKind.Line
                    Using p = LinePen(it.LineColor, it.LineWidth, dpi)
                        g.DrawLine(p, it.X * dpi, it.Y * dpi, it.X2 * dpi, it.Y2 * dpi)
                    End Using
                Case PageItemKind.Box
                    FillBack(g, it, r)
                    If it.LineWidth > 0 AndAlso it.LineColor.A > 0 Then
                        Using p = LinePen(it.LineColor, it.LineWidth, dpi)
                            g.DrawRectangle(p, r.X, r.Y, r.Width, r.Height)
                        End Using
                    End If
                Case PageItemKind.Image
                    If it.Image IsNot Nothing Then
                        If it.Stretch OrElse it.Image.Width = 0 OrElse it.Image.Height = 0 Then
                            g.DrawImage(it.Image, r)
                        Else
                            Dim s = Math.Min(r.Width / it.Image.Width, r.Height / it.Image.Height)
                            Dim w = it.Image.Width * s, h = it.Image.Height * s
                            g.DrawImage(it.Image, r.X + (r.Width - w) / 2, r.Y + (r.Height - h) / 2, w, h)
                        End If
                    End If
                Case PageItemKind.Text
                    FillBack(g, it, r)
                    If Not String.IsNullOrEmpty(it.Text) AndAlso it.Font IsNot Nothing Then
                        Using f As New Font(it.Font.FontFamily, it.Font.SizeInPoints * dpi / 72.0!, it.Font.Style, GraphicsUnit.Pixel)
                            Using b As New SolidBrush(If(it.ForeColor.IsEmpty, Color.Black, it.ForeColor))
                                Using sf As New StringFormat
                                    sf.Alignment = it.Alignment
                                    sf.LineAlignment = it.LineAlignment
                                    If Not it.Wrap Then sf.FormatFlags = StringFormatFlags.NoWrap
                                    sf.Trimming = StringTrimming.None
                                    If it.Angle <> 0 Then
                                        Dim st = g.Save()
                                        g.TranslateTransform(r.X + r.Width / 2, r.Y + r.Height / 2)
                                        g.RotateTransform(-it.Angle / 10.0!)
                                        g.DrawString(it.Text, f, b, New RectangleF(-r.Width / 2, -r.Height / 2, r.Width, r.Height), sf)
                                        g.Restore(st)
                                    Else
                                        g.DrawString(it.Text, f, b, r, sf)
                                    End If
                                End Using
                            End Using
                        End Using
                    End If
                    DrawBorder(g, it.BorderColor, it.BorderTop, r.Left, r.Top, r.Right, r.Top, dpi)
                    DrawBorder(g, it.BorderColor, it.BorderBottom, r.Left, r.Bottom, r.Right, r.Bottom, dpi)
                    DrawBorder(g, it.BorderColor, it.BorderLeft, r.Left, r.Top, r.Left, r.Bottom, dpi)
                    DrawBorder(g, it.BorderColor, it.BorderRight, r.Right, r.Top, r.Right, r.Bottom, dpi)
            End Select
        End Sub

        Private Shared Sub FillBack(g As Graphics, it As PageItem, r As RectangleF)
            If it.BackColor.A > 0 Then
                Using b As New SolidBrush(it.BackColor)
                    g.FillRectangle(b, r)
                End Using
            End If
        End Sub

        ''' <summary>A pen of the width in points (1/72 inch), at least one pixel wide.</summary>
        Private Shared Function LinePen(c As Color, width As Single, dpi As Single) As Pen
            Return New Pen(c, Math.Max(1.0!, width * dpi / 72.0!))
        End Function

        Private Shared Sub DrawBorder(g As Graphics, c As Color, width As Single, x1 As Single, y1 As Single, x2 As Single, y2 As Single, dpi As Single)
            If width <= 0 Then Return
            Using p = LinePen(c, width, dpi)
                g.DrawLine(p, x1, y1, x2, y2)
            End Using
        End Sub
    End Class

    Public Class PagesCollection
        Inherits List(Of Page)
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Document

    Public Class Printer
        Public Property PrinterName As String = ""
    End Class

    ''' <summary>The pages of a run report, printable on the chosen printer.</summary>
    Public Class SectionDocument
        Public ReadOnly Property Pages As New PagesCollection
        Public ReadOnly Property Printer As New Printer

        ''' <summary>Raised when a run has replaced the pages.</summary>
        Friend Event PagesChanged As EventHandler

        Friend Sub OnPagesChanged()
            RaiseEvent PagesChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Prints every page on Printer.PrinterName (the default printer when empty).</summary>
        Public Sub Print()
            If Pages.Count = 0 Then Return
            Dim index = 0
            Using pd As New PrintDocument
                If Not String.IsNullOrEmpty(Printer.PrinterName) Then pd.PrinterSettings.PrinterName = Printer.PrinterName
                AddHandler pd.PrintPage, Sub(s, e)
                                             e.Graphics.PageUnit = GraphicsUnit.Display
                                             e.Graphics.TranslateTransform(-e.PageSettings.HardMarginX, -e.PageSettings.HardMarginY)
                                             Pages(index).Draw(e.Graphics, 100)
                                             index += 1
                                             e.HasMorePages = index < Pages.Count
                                         End Sub
                pd.Print()
            End Using
        End Sub
    End Class

End Namespace
