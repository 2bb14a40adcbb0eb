' Stand-in for the Word automation server (ProgId Word.Application) that modOO.vb and modGrafy.vb
' drive late-bound: documents made new or from a .dotx/.docx template, bookmarks, tables, cell and
' bookmark text, pictures at the end of the document and SaveAs, with only the members 001 calls.
' The documents are Office Open XML (DocumentFormat.OpenXml). When Word is visible, each open
' document is written as .docx and opened with the desktop's program, and Documents.Open opens
' the file itself.
Imports System.IO
Imports System.Runtime.InteropServices
Imports DocumentFormat.OpenXml
Imports DocumentFormat.OpenXml.Packaging
Imports W = DocumentFormat.OpenXml.Wordprocessing
Imports A = DocumentFormat.OpenXml.Drawing
Imports DW = DocumentFormat.OpenXml.Drawing.Wordprocessing
Imports PIC = DocumentFormat.OpenXml.Drawing.Pictures

Namespace OfficeAutomation.Word

    <ProgId("Word.Application")>
    Public Class Application
        Private ReadOnly _documents As Documents
        Private _visible As Boolean

        Public Sub New()
            _documents = New Documents(Me)
        End Sub

        Public ReadOnly Property Documents As Documents
            Get
                Return _documents
            End Get
        End Property

        Public ReadOnly Property ActiveDocument As Document
            Get
                ' ActiveDocument is always the last document added here, and files from
                ' Documents.Open are never counted, whereas in Word it is the document in the
                ' active window.
                If _documents.Items.Count = 0 Then Throw New InvalidOperationException("Není otevřen žádný dokument.")
                Return _documents.Items(_documents.Items.Count - 1)
            End Get
        End Property

        ' Setting it shows the application's documents once the program has filled them.
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If value AndAlso Not _visible Then Global.OfficeAutomation.Display.WhenIdle(AddressOf ShowDocuments)
                _visible = value
            End Set
        End Property

        Private Sub ShowDocuments()
            For Each file In _documents.Opened
                Global.OfficeAutomation.Display.Open(file)
            Next
            _documents.Opened.Clear()
            For Each item In _documents.Items.Where(Function(d) Not d.Shown).ToList()
                item.Shown = True
                Global.OfficeAutomation.Display.SaveAndOpen(item.Name, ".docx", AddressOf item.SaveTo)
            Next
        End Sub

        ''' <summary>
        ''' Every document is closed without saving whatever SaveChanges holds, whereas Word prompts
        ''' or saves according to it.
        ''' </summary>
        Public Sub Quit(Optional ByVal SaveChanges As Object = Nothing)
            For Each item In _documents.Items.ToList()
                item.Close()
            Next
        End Sub
    End Class

    Public Class Documents
        Private ReadOnly application As Application
        Friend ReadOnly Items As New List(Of Document)
        Friend ReadOnly Opened As New List(Of String)

        Friend Sub New(ByVal application As Application)
            Me.application = application
        End Sub

        ' A new document, empty or made from an Office Open XML template (.dotx, .docx, or a
        ' template this stand-in saved).
        Public Function Add(Optional ByVal Template As Object = Nothing, Optional ByVal NewTemplate As Object = Nothing) As Document
            Dim item As New Document(Me, If(Template Is Nothing, Nothing, CStr(Template)), "Dokument" & (Items.Count + 1))
            Items.Add(item)
            Return item
        End Function

        ' Opens a file itself for editing.
        Public Function Open(ByVal FileName As Object) As Object
            ' Unlike Word, no Document is returned, the file does not join Items or become
            ' ActiveDocument, and it is only opened for the user once Visible is set.
            If Not File.Exists(CStr(FileName)) Then Throw New FileNotFoundException("Soubor nebyl nalezen.", CStr(FileName))
            Opened.Add(CStr(FileName))
            Return Nothing
        End Function
    End Class

    Public Class Document
        Private ReadOnly owner As Documents
        Private ReadOnly stream As New MemoryStream()
        Private ReadOnly package As WordprocessingDocument
        Friend ReadOnly Name As String
        Friend Shown As Boolean

        Friend Sub New(ByVal owner As Documents, ByVal template As String, ByVal name As String)
            Me.owner = owner
            Me.Name = name
            If template Is Nothing Then
                Using blank = WordprocessingDocument.Create(stream, WordprocessingDocumentType.Document)
                    blank.AddMainDocumentPart().Document = New W.Document(New W.Body())
                End Using
            Else
                Dim bytes As Byte() = File.ReadAllBytes(template)
                ' Only zip packages are accepted, so binary .dot or .doc templates that Word opens
                ' are rejected here.
                If bytes.Length < 2 OrElse bytes(0) <> AscW("P"c) OrElse bytes(1) <> AscW("K"c) Then Throw New NotSupportedException(String.Format("Šablona '{0}' není dokument Office Open XML (.dotx/.docx).", template))
                stream.Write(bytes, 0, bytes.Length)
            End If
            stream.Position = 0
            package = WordprocessingDocument.Open(stream, True)
            If package.DocumentType <> WordprocessingDocumentType.Document Then package.ChangeDocumentType(WordprocessingDocumentType.Document)
        End Sub

        Friend ReadOnly Property Body As W.Body
            Get
                Return package.MainDocumentPart.Document.Body
            End Get
        End Property

        Friend ReadOnly Property Main As MainDocumentPart
            Get
                Return package.MainDocumentPart
            End Get
        End Property

        Public ReadOnly Property Bookmarks As Bookmarks
            Get
                Return New Bookmarks(Me)
            End Get
        End Property

        Public ReadOnly Property Content As Content
            Get
                Return New Content(Me)
            End Get
        End Property

        ''' <summary>
        ''' Only a copy is written, and the document's Name stays as it was, whereas Word's SaveAs
        ''' makes the open document refer to the new file.
        ''' </summary>
        Public Sub SaveAs(ByVal FileName As Object)
            SaveTo(CStr(FileName))
        End Sub

        Friend Sub SaveTo(ByVal file As String)
            package.Save()
            package.Clone(file, False).Dispose()
        End Sub

        ''' <summary>
        ''' SaveChanges is ignored and changes are discarded, whereas Word prompts or saves
        ''' according to it.
        ''' </summary>
        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing)
            owner.Items.Remove(Me)
            package.Dispose()
        End Sub
    End Class

    Public Class Bookmarks
        Private ReadOnly document As Document

        Friend Sub New(ByVal document As Document)
            Me.document = document
        End Sub

        ' A bookmark by name; "\endofdoc" is the end of the document.
        Default Public ReadOnly Property Item(ByVal Index As Object) As Bookmark
            Get
                Dim name As String = CStr(Index)
                If name.Equals("\endofdoc", StringComparison.OrdinalIgnoreCase) Then Return New Bookmark(New Range(document, document.Body))
                Dim start = document.Body.Descendants(Of W.BookmarkStart)().FirstOrDefault(Function(b) String.Equals(b.Name?.Value, name, StringComparison.OrdinalIgnoreCase))
                If start Is Nothing Then Throw New ArgumentException(String.Format("Záložka '{0}' v dokumentu neexistuje.", name))
                Return New Bookmark(New Range(document, start))
            End Get
        End Property

        ' Marks the range (a table cell) with a bookmark of that name.
        Public Function Add(ByVal Name As String, Optional ByVal Range As Object = Nothing) As Bookmark
            Dim target As Range = CType(Range, Range)
            Dim paragraph As W.Paragraph = target.FirstParagraph()
            Dim id As String = (document.Body.Descendants(Of W.BookmarkStart)().Count() + 1).ToString()
            Dim start As New W.BookmarkStart() With {.Name = Name, .Id = id}
            Dim firstRun = paragraph.Elements(Of W.Run)().FirstOrDefault()
            If firstRun Is Nothing Then paragraph.AppendChild(start) Else paragraph.InsertBefore(start, firstRun)
            paragraph.AppendChild(New W.BookmarkEnd() With {.Id = id})
            Return New Bookmark(New Range(document, start))
        End Function
    End Class

    ' Base of the objects that give only their Range (Bookmark, Cell).
    Public MustInherit Class RangeHolder
        Private ReadOnly _range As Range

        Friend Sub New(ByVal range As Range)
            _range = range
        End Sub

        Public ReadOnly Property Range As Range
            Get
                Return _range
            End Get
        End Property
    End Class

    Public Class Bookmark
        Inherits RangeHolder

        Friend Sub New(ByVal range As Range)
            MyBase.New(range)
        End Sub
    End Class

    ' A stretch of the document: a bookmark, a table cell, a paragraph or the document's end.
    Public Class Range
        Private ReadOnly document As Document
        Private ReadOnly anchor As OpenXmlElement

        Friend Sub New(ByVal document As Document, ByVal anchor As OpenXmlElement)
            Me.document = document
            Me.anchor = anchor
        End Sub

        Friend Function FirstParagraph() As W.Paragraph
            If TypeOf anchor Is W.Paragraph Then Return CType(anchor, W.Paragraph)
            Dim paragraph = anchor.Descendants(Of W.Paragraph)().FirstOrDefault()
            If paragraph Is Nothing Then
                paragraph = New W.Paragraph()
                anchor.AppendChild(paragraph)
            End If
            Return paragraph
        End Function

        ' A cell's text ends with the end-of-cell mark Chr(13) & Chr(7), a paragraph's with Chr(13).
        Public Property Text As String
            Get
                If TypeOf anchor Is W.TableCell Then
                    Return String.Join(vbCr, anchor.Elements(Of W.Paragraph)().Select(Function(p) p.InnerText)) & vbCr & ChrW(7)
                ElseIf TypeOf anchor Is W.BookmarkStart Then
                    Return String.Concat(BookmarkRuns().Select(Function(r) r.InnerText))
                End If
                ' For the \endofdoc range this gives the whole document's text, whereas in Word
                ' that range is empty and its Text is "".
                Return anchor.InnerText & vbCr
            End Get
            Set(value As String)
                If TypeOf anchor Is W.TableCell Then
                    Dim paragraphs = anchor.Elements(Of W.Paragraph)().ToList()
                    Dim keep As W.Paragraph = If(paragraphs.FirstOrDefault(), New W.Paragraph())
                    For Each extra In paragraphs.Skip(1)
                        extra.Remove()
                    Next
                    If keep.Parent Is Nothing Then anchor.AppendChild(keep)
                    ReplaceRuns(keep, keep.Elements(Of W.Run)().ToList(), value)
                ElseIf TypeOf anchor Is W.BookmarkStart Then
                    Dim runs = BookmarkRuns()
                    Dim holder As New W.Run()
                    anchor.InsertAfterSelf(holder)
                    ReplaceRuns(Nothing, runs, value, holder)
                ElseIf TypeOf anchor Is W.Paragraph Then
                    ReplaceRuns(CType(anchor, W.Paragraph), anchor.Elements(Of W.Run)().ToList(), value)
                Else
                    ' Text set at \endofdoc goes into a new paragraph at the end, whereas Word
                    ' inserts it at the collapsed end position.
                    Dim paragraph As New W.Paragraph()
                    document.Body.InsertBefore(paragraph, document.Body.Elements(Of W.SectionProperties)().FirstOrDefault())
                    ReplaceRuns(paragraph, New List(Of W.Run), value)
                End If
            End Set
        End Property

        ' The runs between the bookmark's start and its end.
        Private Function BookmarkRuns() As List(Of W.Run)
            Dim start As W.BookmarkStart = CType(anchor, W.BookmarkStart)
            Dim runs As New List(Of W.Run)
            Dim element As OpenXmlElement = start.NextSibling()
            While element IsNot Nothing
                Dim bookmarkEnd = TryCast(element, W.BookmarkEnd)
                If bookmarkEnd IsNot Nothing AndAlso bookmarkEnd.Id?.Value = start.Id?.Value Then Exit While
                If TypeOf element Is W.Run Then runs.Add(CType(element, W.Run))
                element = element.NextSibling()
            End While
            Return runs
        End Function

        ' Puts the text in place of the runs, keeping the first run's formatting; line breaks
        ' in the text become breaks.
        Private Shared Sub ReplaceRuns(ByVal paragraph As W.Paragraph, ByVal runs As List(Of W.Run), ByVal value As String, Optional ByVal holder As W.Run = Nothing)
            Dim format As W.RunProperties = runs.Select(Function(r) r.RunProperties).FirstOrDefault(Function(p) p IsNot Nothing)
            Dim run As W.Run = If(holder, New W.Run())
            If format IsNot Nothing Then run.AppendChild(CType(format.CloneNode(True), W.RunProperties))
            Dim lines As String() = If(value, "").Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(ControlChars.Lf)
            For i As Integer = 0 To lines.Length - 1
                If i > 0 Then run.AppendChild(New W.Break())
                run.AppendChild(New W.Text(lines(i)) With {.Space = SpaceProcessingModeValues.Preserve})
            Next
            If holder Is Nothing Then
                If runs.Count > 0 Then runs(0).InsertBeforeSelf(run) Else paragraph.AppendChild(run)
            End If
            For Each old In runs
                old.Remove()
            Next
        End Sub

        Public ReadOnly Property InlineShapes As InlineShapes
            Get
                Return New InlineShapes(document, Me)
            End Get
        End Property

        ' Where new content goes: after a paragraph or bookmark, at the end of the document.
        Friend Sub Insert(ByVal element As OpenXmlElement)
            If TypeOf anchor Is W.Paragraph Then
                anchor.InsertAfterSelf(element)
            ElseIf TypeOf anchor Is W.Body Then
                document.Body.InsertBefore(element, document.Body.Elements(Of W.SectionProperties)().FirstOrDefault())
            Else
                FirstParagraph().InsertAfterSelf(element)
            End If
        End Sub
    End Class

    Public Class InlineShapes
        Private ReadOnly document As Document
        Private ReadOnly range As Range

        Friend Sub New(ByVal document As Document, ByVal range As Range)
            Me.document = document
            Me.range = range
        End Sub

        ' Embeds the picture in a paragraph of its own at the range, at its size at 96 dpi.
        Public Function AddPicture(ByVal FileName As String, Optional ByVal LinkToFile As Object = Nothing, Optional ByVal SaveWithDocument As Object = Nothing) As Object
            Dim part As ImagePart = document.Main.AddImagePart(ImagePartType.Png)
            Dim width, height As Long
            Using image = System.Drawing.Image.FromFile(FileName)
                width = image.Width * 9525L
                height = image.Height * 9525L
            End Using
            Using input = File.OpenRead(FileName)
                If System.Drawing.Image.FromStream(input).RawFormat.Equals(System.Drawing.Imaging.ImageFormat.Png) Then
                    input.Position = 0
                    part.FeedData(input)
                Else
                    input.Position = 0
                    Using png As New MemoryStream()
                        System.Drawing.Image.FromStream(input).Save(png, System.Drawing.Imaging.ImageFormat.Png)
                        png.Position = 0
                        part.FeedData(png)
                    End Using
                End If
            End Using
            Dim id As UInteger = CUInt(document.Body.Descendants(Of DW.DocProperties)().Count() + 1)
            Dim picture As New PIC.Picture(
                New PIC.NonVisualPictureProperties(New PIC.NonVisualDrawingProperties() With {.Id = 0UI, .Name = Path.GetFileName(FileName)}, New PIC.NonVisualPictureDrawingProperties()),
                New PIC.BlipFill(New A.Blip() With {.Embed = document.Main.GetIdOfPart(part)}, New A.Stretch(New A.FillRectangle())),
                New PIC.ShapeProperties(New A.Transform2D(New A.Offset() With {.X = 0L, .Y = 0L}, New A.Extents() With {.Cx = width, .Cy = height}), New A.PresetGeometry(New A.AdjustValueList()) With {.Preset = A.ShapeTypeValues.Rectangle}))
            Dim inline As New DW.Inline(
                New DW.Extent() With {.Cx = width, .Cy = height},
                New DW.EffectExtent() With {.LeftEdge = 0L, .TopEdge = 0L, .RightEdge = 0L, .BottomEdge = 0L},
                New DW.DocProperties() With {.Id = id, .Name = "Obrázek " & id},
                New DW.NonVisualGraphicFrameDrawingProperties(New A.GraphicFrameLocks() With {.NoChangeAspect = True}),
                New A.Graphic(New A.GraphicData(picture) With {.Uri = "http://schemas.openxmlformats.org/drawingml/2006/picture"})) With {.DistanceFromTop = 0UI, .DistanceFromBottom = 0UI, .DistanceFromLeft = 0UI, .DistanceFromRight = 0UI}
            range.Insert(New W.Paragraph(New W.Run(New W.Drawing(inline))))
            Return Nothing
        End Function
    End Class

    Public Class Content
        Private ReadOnly document As Document

        Friend Sub New(ByVal document As Document)
            Me.document = document
        End Sub

        Public ReadOnly Property Tables As Tables
            Get
                Return New Tables(document)
            End Get
        End Property

        Public ReadOnly Property Paragraphs As Paragraphs
            Get
                Return New Paragraphs(document)
            End Get
        End Property
    End Class

    Public Class Paragraphs
        Private ReadOnly document As Document

        Friend Sub New(ByVal document As Document)
            Me.document = document
        End Sub

        ' A new empty paragraph at the end of the document.
        Public Function Add() As Paragraph
            Dim paragraph As New W.Paragraph()
            document.Body.InsertBefore(paragraph, document.Body.Elements(Of W.SectionProperties)().FirstOrDefault())
            Return New Paragraph(document, paragraph)
        End Function
    End Class

    Public Class Paragraph
        Private ReadOnly _range As Range

        Friend Sub New(ByVal document As Document, ByVal paragraph As W.Paragraph)
            _range = New Range(document, paragraph)
        End Sub

        Public ReadOnly Property Range As Range
            Get
                Return _range
            End Get
        End Property
    End Class

    ' The document's tables, in order.
    Public Class Tables
        Implements IEnumerable

        Private ReadOnly document As Document

        Friend Sub New(ByVal document As Document)
            Me.document = document
        End Sub

        ''' <summary>
        ''' Descendants also yields tables nested in cells, whereas Word's Document.Tables lists
        ''' only top-level tables.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return document.Body.Descendants(Of W.Table)().Select(Function(t) New Table(document, t)).ToList().GetEnumerator()
        End Function

        ' A table with single borders placed at the range.
        Public Function Add(ByVal Range As Object, ByVal NumRows As Integer, ByVal NumColumns As Integer) As Table
            Dim borders As New W.TableBorders(
                New W.TopBorder() With {.Val = W.BorderValues.Single, .Size = 4UI},
                New W.LeftBorder() With {.Val = W.BorderValues.Single, .Size = 4UI},
                New W.BottomBorder() With {.Val = W.BorderValues.Single, .Size = 4UI},
                New W.RightBorder() With {.Val = W.BorderValues.Single, .Size = 4UI},
                New W.InsideHorizontalBorder() With {.Val = W.BorderValues.Single, .Size = 4UI},
                New W.InsideVerticalBorder() With {.Val = W.BorderValues.Single, .Size = 4UI})
            Dim table As New W.Table(New W.TableProperties(New W.TableWidth() With {.Type = W.TableWidthUnitValues.Pct, .Width = "5000"}, borders))
            Dim grid As New W.TableGrid()
            For c As Integer = 1 To NumColumns
                grid.AppendChild(New W.GridColumn() With {.Width = (9000 \ NumColumns).ToString()})
            Next
            table.AppendChild(grid)
            For r As Integer = 1 To NumRows
                Dim row As New W.TableRow()
                For c As Integer = 1 To NumColumns
                    row.AppendChild(New W.TableCell(New W.Paragraph()))
                Next
                table.AppendChild(row)
            Next
            CType(Range, Range).Insert(table)
            Return New Table(document, table)
        End Function
    End Class

    Public Class Table
        Private ReadOnly document As Document
        Friend ReadOnly Element As W.Table

        Friend Sub New(ByVal document As Document, ByVal element As W.Table)
            Me.document = document
            Me.Element = element
        End Sub

        ' Row and column count from 1.
        Public Function Cell(ByVal Row As Integer, ByVal Column As Integer) As Cell
            Dim rowElement = Element.Elements(Of W.TableRow)().ElementAtOrDefault(Row - 1)
            Dim cellElement = rowElement?.Elements(Of W.TableCell)().ElementAtOrDefault(Column - 1)
            If cellElement Is Nothing Then Throw New ArgumentException(String.Format("Buňka ({0}, {1}) v tabulce neexistuje.", Row, Column))
            Return New Cell(New Range(document, cellElement))
        End Function

        Public ReadOnly Property Rows As Rows
            Get
                Return New Rows(Me)
            End Get
        End Property
    End Class

    Public Class Cell
        Inherits RangeHolder

        Friend Sub New(ByVal range As Range)
            MyBase.New(range)
        End Sub
    End Class

    Public Class Rows
        Private ReadOnly table As Table

        Friend Sub New(ByVal table As Table)
            Me.table = table
        End Sub

        Public ReadOnly Property First As Row
            Get
                Return New Row(table.Element.Elements(Of W.TableRow)().First())
            End Get
        End Property

        ' A new row shaped like BeforeRow (its cells emptied), inserted above it.
        Public Function Add(Optional ByVal BeforeRow As Object = Nothing) As Row
            Dim model As W.TableRow = If(BeforeRow Is Nothing, table.Element.Elements(Of W.TableRow)().Last(), CType(BeforeRow, Row).Element)
            Dim copy As W.TableRow = CType(model.CloneNode(True), W.TableRow)
            For Each cell In copy.Elements(Of W.TableCell)()
                Dim paragraphs = cell.Elements(Of W.Paragraph)().ToList()
                For Each extra In paragraphs.Skip(1)
                    extra.Remove()
                Next
                For Each element In paragraphs.First().ChildElements.Where(Function(e) Not TypeOf e Is W.ParagraphProperties).ToList()
                    element.Remove()
                Next
            Next
            If BeforeRow Is Nothing Then table.Element.AppendChild(copy) Else model.InsertBeforeSelf(copy)
            Return New Row(copy)
        End Function
    End Class

    Public Class Row
        Friend ReadOnly Element As W.TableRow

        Friend Sub New(ByVal element As W.TableRow)
            Me.Element = element
        End Sub
    End Class

End Namespace
