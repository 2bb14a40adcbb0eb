' Stand-in for the OpenOffice/LibreOffice automation bridge (ProgId com.sun.star.ServiceManager)
' that modOO.vb and modul.GridToExcel.vb drive late-bound, with only the services and members 001 calls:
' the desktop loading text documents (new, or OpenDocument .odt/.ott/.stw files) and new
' spreadsheets, bookmarks, the view cursor with the .uno:InsertText/InsertPara/Delete dispatches,
' text tables, cells, text cursors and storeToURL, which writes an OpenDocument text file. A
' document still open when the program goes idle is shown: a text document as .odt, a spreadsheet
' (kept in the Excel stand-in's sheet model) as .xlsx, a file opened for editing as itself.
Imports System.IO
Imports System.IO.Compression
Imports System.Runtime.InteropServices
Imports System.Xml.Linq

Namespace OfficeAutomation.OpenOffice

    <ProgId("com.sun.star.ServiceManager")>
    Public Class ServiceManager

        ''' <summary>
        ''' Only the Desktop and DispatchHelper services can be created here, and any other name
        ''' throws. The real office service manager provides many more services.
        ''' </summary>
        Public Function createInstance(ByVal ServiceSpecifier As String) As Object
            Select Case ServiceSpecifier
                Case "com.sun.star.frame.Desktop" : Return New Desktop()
                Case "com.sun.star.frame.DispatchHelper" : Return New DispatchHelper()
            End Select
            Throw New ArgumentException(String.Format("Služba '{0}' není k dispozici.", ServiceSpecifier))
        End Function

        ''' <summary>
        ''' Only the PropertyValue struct can be made here, and any other struct name throws.
        ''' </summary>
        Public Function Bridge_GetStruct(ByVal Name As String) As Object
            If Name = "com.sun.star.beans.PropertyValue" Then Return New PropertyValue()
            Throw New ArgumentException(String.Format("Struktura '{0}' není k dispozici.", Name))
        End Function

    End Class

    Public Class PropertyValue
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class Desktop

        ' "private:factory/swriter" and "private:factory/scalc" make new documents; a file URL
        ' loads an OpenDocument text, a template as a new document from it, or (AsTemplate False)
        ' the file itself for editing.
        Public Function loadComponentFromURL(ByVal URL As String, ByVal TargetFrameName As String, ByVal SearchFlags As Integer, ByVal Arguments As Object) As Object
            Dim document As Object
            If URL = "private:factory/scalc" Then
                document = New SpreadsheetDocument()
            ElseIf URL = "private:factory/swriter" Then
                document = New TextDocument(Nothing)
            ElseIf URL.StartsWith("file:", StringComparison.OrdinalIgnoreCase) Then
                Dim file As String = FilePath(URL)
                Dim asTemplate As Object = Nothing
                ' Of the load arguments, only AsTemplate is read. TargetFrameName, SearchFlags and
                ' any other media descriptor property, such as Hidden, have no effect in this
                ' stub, unlike the real desktop.
                For Each argument In If(TryCast(Arguments, IEnumerable), New Object() {})
                    Dim value = TryCast(argument, PropertyValue)
                    If value IsNot Nothing AndAlso value.Name = "AsTemplate" Then asTemplate = value.Value
                Next
                ' With AsTemplate False, the file is handed to its own program once idle. The
                ' OpenedFile returned has none of a document's members, whereas the real desktop
                ' returns the loaded document component.
                If asTemplate IsNot Nothing AndAlso Not CBool(asTemplate) Then
                    If Not System.IO.File.Exists(file) Then Throw New FileNotFoundException("Soubor nebyl nalezen.", file)
                    Global.OfficeAutomation.Display.WhenIdle(Sub() Global.OfficeAutomation.Display.Open(file))
                    Return New OpenedFile(file)
                End If
                ' Any other file URL is read as an OpenDocument text, whatever its type. The real
                ' desktop detects the format and can load spreadsheets and other kinds of file.
                document = New TextDocument(file)
            Else
                Throw New ArgumentException(String.Format("Adresu '{0}' nelze otevřít.", URL))
            End If
            Dim shown = CType(document, IShownDocument)
            Global.OfficeAutomation.Display.WhenIdle(AddressOf shown.ShowIfOpen)
            Return document
        End Function

        ' "file:///C:/a.ott" or "file:////home/a.ott".
        Friend Shared Function FilePath(ByVal url As String) As String
            Dim rest As String = Uri.UnescapeDataString(url.Substring("file:".Length)).TrimStart("/"c)
            If rest.Length > 1 AndAlso rest(1) = ":"c Then Return rest
            Return "/" & rest
        End Function
    End Class

    Friend Interface IShownDocument
        Sub ShowIfOpen()
    End Interface

    ' A file opened by its own program for editing.
    Public Class OpenedFile
        Friend ReadOnly File As String

        Friend Sub New(ByVal file As String)
            Me.File = file
        End Sub
    End Class

    Public Class DispatchHelper

        ' The dispatches 001 sends to a text document's frame: insert text at the view cursor,
        ' break the paragraph there, or delete the character that follows it.
        Public Function executeDispatch(ByVal DispatchProvider As Object, ByVal URL As String, ByVal TargetFrameName As String, ByVal SearchFlags As Integer, ByVal Arguments As Object) As Object
            ' The target frame name and search flags are ignored, and the provider must be a Frame
            ' from this stub. Only the three commands below are handled, unlike the real
            ' dispatcher.
            Dim cursor As TextPosition = CType(DispatchProvider, Frame).Document.ViewCursor.Position
            Select Case URL
                Case ".uno:InsertText"
                    For Each argument In CType(Arguments, IEnumerable)
                        Dim value = TryCast(argument, PropertyValue)
                        If value IsNot Nothing AndAlso value.Name = "Text" Then cursor.InsertString(Convert.ToString(value.Value))
                    Next
                Case ".uno:InsertPara" : cursor.BreakParagraph()
                Case ".uno:Delete" : cursor.DeleteNext()
                ' Any other dispatch command throws here, while the real office accepts the full
                ' set of .uno: commands.
                Case Else : Throw New ArgumentException(String.Format("Příkaz '{0}' není podporován.", URL))
            End Select
            Return Nothing
        End Function

    End Class

    Friend Module Odf
        Friend ReadOnly Office As XNamespace = "urn:oasis:names:tc:opendocument:xmlns:office:1.0"
        Friend ReadOnly Text As XNamespace = "urn:oasis:names:tc:opendocument:xmlns:text:1.0"
        Friend ReadOnly Table As XNamespace = "urn:oasis:names:tc:opendocument:xmlns:table:1.0"
        Friend ReadOnly Manifest As XNamespace = "urn:oasis:names:tc:opendocument:xmlns:manifest:1.0"

        Friend Function IsParagraph(ByVal element As XElement) As Boolean
            Return element.Name = Text + "p" OrElse element.Name = Text + "h"
        End Function
    End Module

    Public Class TextDocument
        Implements IShownDocument

        Private ReadOnly entries As New Dictionary(Of String, Byte())
        Friend ReadOnly Content As XDocument
        Friend ReadOnly ViewCursor As ViewCursor
        Private ReadOnly _frame As Frame
        Private closed As Boolean

        ' file: an OpenDocument text or template, Nothing for a new empty document.
        Friend Sub New(ByVal file As String)
            If file Is Nothing Then
                Content = New XDocument(New XElement(Office + "document-content",
                    New XAttribute(XNamespace.Xmlns + "office", Office.NamespaceName),
                    New XAttribute(XNamespace.Xmlns + "text", Text.NamespaceName),
                    New XAttribute(XNamespace.Xmlns + "table", Table.NamespaceName),
                    New XAttribute(Office + "version", "1.2"),
                    New XElement(Office + "body", New XElement(Office + "text", New XElement(Text + "p")))))
            Else
                If Not System.IO.File.Exists(file) Then Throw New FileNotFoundException("Soubor nebyl nalezen.", file)
                Using archive As New ZipArchive(System.IO.File.OpenRead(file), ZipArchiveMode.Read)
                    For Each entry In archive.Entries
                        Using input = entry.Open(), copy As New MemoryStream()
                            input.CopyTo(copy)
                            entries(entry.FullName) = copy.ToArray()
                        End Using
                    Next
                End Using
                If Not entries.ContainsKey("content.xml") Then Throw New InvalidDataException(String.Format("Soubor '{0}' není dokument OpenDocument.", file))
                Using input As New MemoryStream(entries("content.xml"))
                    Content = XDocument.Load(input, LoadOptions.PreserveWhitespace)
                End Using
            End If
            ViewCursor = New ViewCursor(New TextPosition(BodyText.Elements().First(AddressOf IsParagraph), Nothing))
            _frame = New Frame(Me)
        End Sub

        Friend ReadOnly Property BodyText As XElement
            Get
                Return Content.Root.Element(Office + "body").Element(Office + "text")
            End Get
        End Property

        Public Function getCurrentController() As Controller
            Return New Controller(Me, _frame)
        End Function

        Public Function GetText() As TextBody
            Return New TextBody(Me)
        End Function

        Public ReadOnly Property Bookmarks As Bookmarks
            Get
                Return New Bookmarks(Me)
            End Get
        End Property

        Public ReadOnly Property TextTables As TextTables
            Get
                Return New TextTables(Me)
            End Get
        End Property

        Public Function createInstance(ByVal ServiceSpecifier As String) As Object
            ' Only text tables and bookmarks can be created from a text document in this stub, and
            ' any other service name throws.
            Select Case ServiceSpecifier
                Case "com.sun.star.text.TextTable" : Return New TextTable(Me, Nothing)
                Case "com.sun.star.text.Bookmark" : Return New Bookmark()
            End Select
            Throw New ArgumentException(String.Format("Služba '{0}' není k dispozici.", ServiceSpecifier))
        End Function

        ' Writes the document as OpenDocument: a text, or a template when the name ends in
        ' .ott or .stw.
        Public Sub storeToURL(ByVal URL As String, ByVal Arguments As Object)
            ' The Arguments are ignored, so a FilterName such as a Word or PDF export filter has
            ' no effect. The output is always an OpenDocument text or template, chosen by the
            ' file's extension, unlike the real storeToURL.
            SaveTo(Desktop.FilePath(URL))
        End Sub

        Friend Sub SaveTo(ByVal file As String)
            Dim extension As String = Path.GetExtension(file).ToLowerInvariant()
            Dim mimetype As String = If(extension = ".ott" OrElse extension = ".stw", "application/vnd.oasis.opendocument.text-template", "application/vnd.oasis.opendocument.text")
            Dim manifestXml As XDocument
            If entries.ContainsKey("META-INF/manifest.xml") Then
                Using input As New MemoryStream(entries("META-INF/manifest.xml"))
                    manifestXml = XDocument.Load(input)
                End Using
            Else
                manifestXml = New XDocument(New XElement(Manifest + "manifest", New XAttribute(XNamespace.Xmlns + "manifest", Manifest.NamespaceName),
                    New XElement(Manifest + "file-entry", New XAttribute(Manifest + "full-path", "/"), New XAttribute(Manifest + "media-type", mimetype)),
                    New XElement(Manifest + "file-entry", New XAttribute(Manifest + "full-path", "content.xml"), New XAttribute(Manifest + "media-type", "text/xml"))))
            End If
            For Each entry In manifestXml.Root.Elements(Manifest + "file-entry").Where(Function(e) CStr(e.Attribute(Manifest + "full-path")) = "/")
                entry.SetAttributeValue(Manifest + "media-type", mimetype)
            Next
            Using output As New FileStream(file, FileMode.Create), archive As New ZipArchive(output, ZipArchiveMode.Create)
                Using writer As New StreamWriter(archive.CreateEntry("mimetype", CompressionLevel.NoCompression).Open())
                    writer.Write(mimetype)
                End Using
                Using stream = archive.CreateEntry("content.xml").Open()
                    Content.Save(stream, SaveOptions.DisableFormatting)
                End Using
                Using stream = archive.CreateEntry("META-INF/manifest.xml").Open()
                    manifestXml.Save(stream)
                End Using
                For Each pair In entries.Where(Function(e) e.Key <> "mimetype" AndAlso e.Key <> "content.xml" AndAlso e.Key <> "META-INF/manifest.xml" AndAlso Not e.Key.EndsWith("/"))
                    Using stream = archive.CreateEntry(pair.Key).Open()
                        stream.Write(pair.Value, 0, pair.Value.Length)
                    End Using
                Next
            End Using
        End Sub

        Public Sub Close(ByVal DeliverOwnership As Object)
            ' Closing only marks the document so that it is not shown when the program goes idle.
            ' DeliverOwnership is ignored, and no window or frame is released.
            closed = True
        End Sub

        Private Sub ShowIfOpen() Implements IShownDocument.ShowIfOpen
            If Not closed Then Global.OfficeAutomation.Display.SaveAndOpen("dokument", ".odt", AddressOf SaveTo)
        End Sub
    End Class

    Public Class Controller
        Private ReadOnly document As TextDocument
        Private ReadOnly frame As Frame

        Friend Sub New(ByVal document As TextDocument, ByVal frame As Frame)
            Me.document = document
            Me.frame = frame
        End Sub

        Public Function getFrame() As Frame
            Return frame
        End Function

        Public Function getViewCursor() As ViewCursor
            Return document.ViewCursor
        End Function
    End Class

    Public Class Frame
        Friend ReadOnly Document As TextDocument

        Friend Sub New(ByVal document As TextDocument)
            Me.Document = document
        End Sub
    End Class

    Public Class ViewCursor
        Friend Position As TextPosition
        Private visible As Boolean = True

        Friend Sub New(ByVal position As TextPosition)
            Me.Position = position
        End Sub

        Public Sub gotoRange(ByVal xRange As Object, ByVal bExpand As Boolean)
            ' bExpand is ignored, so the view cursor never holds a selection. It only moves to the
            ' given place.
            Position = CType(xRange, TextPosition).Copy()
        End Sub

        Public Sub setVisible(ByVal bVisible As Boolean)
            ' Visibility is only stored and changes nothing else in this stub.
            visible = bVisible
        End Sub
    End Class

    ' A place in a paragraph: after the node After, or at the paragraph's start when After is
    ' Nothing. Text cursors, view cursors and bookmark anchors are all such places.
    Public Class TextPosition
        Friend ReadOnly Paragraph As XElement
        Friend After As XNode

        Friend Sub New(ByVal paragraph As XElement, ByVal after As XNode)
            Me.Paragraph = paragraph
            Me.After = after
        End Sub

        Friend Function Copy() As TextPosition
            Return New TextPosition(Paragraph, After)
        End Function

        Private Sub Insert(ByVal node As XNode)
            If After Is Nothing Then Paragraph.AddFirst(node) Else After.AddAfterSelf(node)
            After = node
        End Sub

        ' Inserts the text and moves past it; line breaks, tabs and repeated spaces become their
        ' OpenDocument elements.
        Friend Sub InsertString(ByVal value As String)
            Dim lines As String() = If(value, "").Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(ControlChars.Lf)
            For i As Integer = 0 To lines.Length - 1
                If i > 0 Then Insert(New XElement(Text + "line-break"))
                Dim parts As String() = lines(i).Split(ControlChars.Tab)
                For j As Integer = 0 To parts.Length - 1
                    If j > 0 Then Insert(New XElement(Text + "tab"))
                    Dim words As String() = System.Text.RegularExpressions.Regex.Split(parts(j), "(  +)")
                    For Each piece As String In words
                        If piece.Length = 0 Then Continue For
                        If piece.Length > 1 AndAlso piece.Trim(" "c).Length = 0 Then
                            Insert(New XText(" "))
                            Insert(New XElement(Text + "s", New XAttribute(Text + "c", piece.Length - 1)))
                        Else
                            Insert(New XText(piece))
                        End If
                    Next
                Next
            Next
        End Sub

        Friend Sub InsertElement(ByVal element As XElement)
            Insert(element)
        End Sub

        ' Splits the paragraph here: what follows goes into a new paragraph after it.
        Friend Sub BreakParagraph()
            Dim tail As New XElement(Paragraph.Name, Paragraph.Attributes())
            If After Is Nothing Then
                tail.Add(Paragraph.Nodes().ToList())
                Paragraph.RemoveNodes()
            Else
                Dim carried As XElement = Nothing
                Dim current As XNode = After
                While current.Parent IsNot Paragraph
                    Dim holder As XElement = current.Parent
                    Dim clone As New XElement(holder.Name, holder.Attributes())
                    If carried IsNot Nothing Then clone.Add(carried)
                    Dim following = current.NodesAfterSelf().ToList()
                    following.ForEach(Sub(n) n.Remove())
                    clone.Add(following)
                    carried = clone
                    current = holder
                End While
                If carried IsNot Nothing Then tail.Add(carried)
                Dim rest = current.NodesAfterSelf().ToList()
                rest.ForEach(Sub(n) n.Remove())
                tail.Add(rest)
            End If
            Paragraph.AddAfterSelf(tail)
        End Sub

        ' Deletes the character after this place; at the paragraph's end it joins the next
        ' paragraph to this one.
        Friend Sub DeleteNext()
            Dim nodes = Paragraph.DescendantNodes().ToList()
            Dim start As Integer = If(After Is Nothing, 0, nodes.IndexOf(After) + 1)
            For i As Integer = start To nodes.Count - 1
                Dim node As XNode = nodes(i)
                If After IsNot Nothing AndAlso node.Ancestors().Contains(TryCast(After, XElement)) Then Continue For
                Dim textNode = TryCast(node, XText)
                If textNode IsNot Nothing AndAlso textNode.Value.Length > 0 Then
                    textNode.Value = textNode.Value.Substring(1)
                    Return
                End If
                Dim element = TryCast(node, XElement)
                If element IsNot Nothing AndAlso (element.Name = Text + "s" OrElse element.Name = Text + "tab" OrElse element.Name = Text + "line-break") Then
                    element.Remove()
                    Return
                End If
            Next
            Dim nextParagraph = TryCast(Paragraph.NextNode, XElement)
            If nextParagraph IsNot Nothing AndAlso IsParagraph(nextParagraph) Then
                Paragraph.Add(nextParagraph.Nodes().ToList())
                nextParagraph.Remove()
            End If
        End Sub
    End Class

    Public Class TextBody
        Private ReadOnly document As TextDocument

        Friend Sub New(ByVal document As TextDocument)
            Me.document = document
        End Sub

        Public Function createTextCursor() As TextPosition
            Return New TextPosition(document.BodyText.Elements().First(AddressOf IsParagraph), Nothing)
        End Function

        ' Places a new table (from createInstance) after the cursor's paragraph.
        Public Sub insertTextContent(ByVal xRange As Object, ByVal xContent As Object, ByVal bAbsorb As Boolean)
            ' Only a TextTable can be inserted through the body text here, and other content fails
            ' the cast. The table goes after the whole paragraph of the cursor, and bAbsorb is
            ' ignored.
            Dim table = CType(xContent, TextTable)
            table.Element.SetAttributeValue(Odf.Table + "name", "Tabulka" & (document.BodyText.Descendants(Odf.Table + "table").Count() + 1))
            CType(xRange, TextPosition).Paragraph.AddAfterSelf(table.Element)
        End Sub
    End Class

    Public Class Bookmark
        Public Property Name As String
    End Class

    Public Class Bookmarks
        Private ReadOnly document As TextDocument

        Friend Sub New(ByVal document As TextDocument)
            Me.document = document
        End Sub

        Private Function Find(ByVal name As String) As XElement
            Return document.BodyText.Descendants().FirstOrDefault(Function(e) (e.Name = Odf.Text + "bookmark" OrElse e.Name = Odf.Text + "bookmark-start") AndAlso CStr(e.Attribute(Odf.Text + "name")) = name)
        End Function

        Public Function hasByName(ByVal Name As String) As Boolean
            Return Find(Name) IsNot Nothing
        End Function

        Public Function getByName(ByVal Name As String) As TextBookmark
            Dim element As XElement = Find(Name)
            If element Is Nothing Then Throw New ArgumentException(String.Format("Záložka '{0}' neexistuje.", Name))
            Return New TextBookmark(element)
        End Function
    End Class

    Public Class TextBookmark
        Private ReadOnly element As XElement

        Friend Sub New(ByVal element As XElement)
            Me.element = element
        End Sub

        ' The place right after the bookmark.
        Public Function getAnchor() As TextPosition
            Return New TextPosition(element.Ancestors().First(AddressOf IsParagraph), element)
        End Function
    End Class

    Public Class TextTables
        Private ReadOnly document As TextDocument

        Friend Sub New(ByVal document As TextDocument)
            Me.document = document
        End Sub

        Private Function Find(ByVal name As String) As XElement
            Return document.BodyText.Descendants(Odf.Table + "table").FirstOrDefault(Function(t) CStr(t.Attribute(Odf.Table + "name")) = name)
        End Function

        Public Function hasByName(ByVal Name As String) As Boolean
            Return Find(Name) IsNot Nothing
        End Function

        Public Function getByName(ByVal Name As String) As TextTable
            Dim element As XElement = Find(Name)
            If element Is Nothing Then Throw New ArgumentException(String.Format("Tabulka '{0}' neexistuje.", Name))
            Return New TextTable(Nothing, element)
        End Function
    End Class

    Public Class TextTable
        Friend Element As XElement

        Friend Sub New(ByVal document As TextDocument, ByVal element As XElement)
            Me.Element = If(element, New XElement(Odf.Table + "table"))
        End Sub

        ' Gives a new table its rows and columns, every cell holding an empty paragraph.
        Public Sub Initialize(ByVal nRows As Integer, ByVal nColumns As Integer)
            Element.RemoveNodes()
            Element.Add(New XElement(Odf.Table + "table-column", New XAttribute(Odf.Table + "number-columns-repeated", nColumns)))
            For r As Integer = 1 To nRows
                Element.Add(New XElement(Odf.Table + "table-row", Enumerable.Range(1, nColumns).Select(Function(c) New XElement(Odf.Table + "table-cell", New XAttribute(Odf.Office + "value-type", "string"), New XElement(Odf.Text + "p")))))
            Next
        End Sub

        ' This table's rows, header rows included, without those of nested tables.
        Friend Function RowElements() As List(Of XElement)
            Return Element.Descendants(Odf.Table + "table-row").Where(Function(r) r.Ancestors(Odf.Table + "table").First() Is Element).ToList()
        End Function

        Public Function GetRows() As TableRows
            Return New TableRows(Me)
        End Function

        ' Column and row count from 0.
        Public Function getCellByPosition(ByVal nColumn As Integer, ByVal nRow As Integer) As TableCell
            Dim rows = RowElements()
            If nRow < 0 OrElse nRow >= rows.Count Then Throw New IndexOutOfRangeException(String.Format("Řádek {0} v tabulce neexistuje.", nRow))
            Dim cells = rows(nRow).Elements().Where(Function(c) c.Name = Odf.Table + "table-cell" OrElse c.Name = Odf.Table + "covered-table-cell").ToList()
            If nColumn < 0 OrElse nColumn >= cells.Count Then Throw New IndexOutOfRangeException(String.Format("Sloupec {0} v tabulce neexistuje.", nColumn))
            Return New TableCell(cells(nColumn))
        End Function

        ' "B3": column B, row 3 (counting from 1).
        Public Function getCellByName(ByVal aCellName As String) As TableCell
            Dim m = System.Text.RegularExpressions.Regex.Match(aCellName, "^([A-Za-z]+)(\d+)$")
            If Not m.Success Then Throw New ArgumentException(String.Format("Buňka '{0}' neexistuje.", aCellName))
            Dim column As Integer = 0
            For Each c In m.Groups(1).Value.ToUpperInvariant()
                column = column * 26 + (AscW(c) - AscW("A"c) + 1)
            Next
            Return getCellByPosition(column - 1, CInt(m.Groups(2).Value) - 1)
        End Function
    End Class

    Public Class TableRows
        Private ReadOnly table As TextTable

        Friend Sub New(ByVal table As TextTable)
            Me.table = table
        End Sub

        ' Inserts nCount empty rows at nIndex, each shaped like the row above it.
        Public Sub InsertByIndex(ByVal nIndex As Integer, ByVal nCount As Integer)
            Dim rows = table.RowElements()
            If nIndex < 1 OrElse nIndex > rows.Count Then Throw New IndexOutOfRangeException(String.Format("Řádek {0} v tabulce neexistuje.", nIndex))
            Dim model As XElement = rows(nIndex - 1)
            For i As Integer = 1 To nCount
                Dim copy As New XElement(model)
                For Each paragraph In copy.Descendants().Where(AddressOf IsParagraph).ToList()
                    paragraph.RemoveNodes()
                Next
                For Each cell In copy.Elements(Odf.Table + "table-cell")
                    cell.Attributes().Where(Function(a) a.Name.LocalName.EndsWith("value") OrElse a.Name.LocalName = "value-type").ToList().ForEach(Sub(a) a.Remove())
                Next
                model.AddAfterSelf(copy)
            Next
        End Sub
    End Class

    Public Class TableCell
        Private ReadOnly element As XElement
        Private ReadOnly properties As New Dictionary(Of String, Object)

        Friend Sub New(ByVal element As XElement)
            Me.element = element
        End Sub

        ' A cursor at the start of the cell's text.
        Public Function createTextCursor() As TextPosition
            Dim paragraph = element.Elements().FirstOrDefault(AddressOf IsParagraph)
            If paragraph Is Nothing Then
                paragraph = New XElement(Odf.Text + "p")
                element.Add(paragraph)
            End If
            Return New TextPosition(paragraph, Nothing)
        End Function

        Public Sub insertString(ByVal xRange As Object, ByVal aString As String, ByVal bAbsorb As Boolean)
            CType(xRange, TextPosition).InsertString(aString)
        End Sub

        ' Places a bookmark (from createInstance) at the cursor.
        Public Sub insertTextContent(ByVal xRange As Object, ByVal xContent As Object, ByVal bAbsorb As Boolean)
            ' Only a Bookmark can be inserted into a cell here, and other content fails the cast.
            ' bAbsorb is ignored, so no text is ever replaced.
            CType(xRange, TextPosition).InsertElement(New XElement(Odf.Text + "bookmark", New XAttribute(Odf.Text + "name", CType(xContent, Bookmark).Name)))
        End Sub

        Public Sub setPropertyValue(ByVal aPropertyName As String, ByVal aValue As Object)
            ' Cell properties are only kept in this object and never reach the saved document, so
            ' formatting such as a background colour or character weight has no effect, unlike in
            ' Writer.
            properties(aPropertyName) = aValue
        End Sub
    End Class

    ' A new spreadsheet, kept in the Excel stand-in's sheet model and shown as .xlsx.
    Public Class SpreadsheetDocument
        Implements IShownDocument

        Private ReadOnly workbook As Excel.Workbook

        Friend Sub New()
            workbook = New Excel.Application().Workbooks.Add()
        End Sub

        Public ReadOnly Property Sheets As Sheets
            Get
                Return New Sheets(workbook)
            End Get
        End Property

        Private Sub ShowIfOpen() Implements IShownDocument.ShowIfOpen
            Global.OfficeAutomation.Display.SaveAndOpen("tabulka", ".xlsx", AddressOf workbook.SaveXlsx)
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly workbook As Excel.Workbook

        Friend Sub New(ByVal workbook As Excel.Workbook)
            Me.workbook = workbook
        End Sub

        Public Function getByIndex(ByVal Index As Integer) As Sheet
            Return New Sheet(workbook.Sheets(Index))
        End Function
    End Class

    Public Class Sheet
        Private ReadOnly sheet As Excel.Worksheet

        Friend Sub New(ByVal sheet As Excel.Worksheet)
            Me.sheet = sheet
        End Sub

        ' Column and row count from 0.
        Public Function getCellByPosition(ByVal nColumn As Integer, ByVal nRow As Integer) As SheetCell
            Return New SheetCell(sheet.Cell(nRow + 1, nColumn + 1))
        End Function

        Public Function getCellRangeByPosition(ByVal nLeft As Integer, ByVal nTop As Integer, ByVal nRight As Integer, ByVal nBottom As Integer) As SheetCellRange
            Return New SheetCellRange(sheet, nLeft, nTop, nRight, nBottom)
        End Function
    End Class

    Public Class SheetCell
        Private ReadOnly cell As Excel.Cell
        Private ReadOnly properties As New Dictionary(Of String, Object)

        Friend Sub New(ByVal cell As Excel.Cell)
            Me.cell = cell
        End Sub

        ' The cell as text.
        Public Property [String] As String
            Get
                Return Convert.ToString(cell.Value)
            End Get
            Set(value As String)
                cell.Value = value
            End Set
        End Property

        ' The cell as a number (a date is kept as a date).
        Public Property Value As Object
            Get
                Return If(cell.Value Is Nothing OrElse TypeOf cell.Value Is String, 0.0, cell.Value)
            End Get
            Set(value As Object)
                ' A Date is stored as a date here, while a real Calc cell's Value holds only a
                ' number.
                cell.Value = If(TypeOf value Is Date, value, CDbl(value))
            End Set
        End Property

        Public Sub setPropertyValue(ByVal aPropertyName As String, ByVal aValue As Object)
            ' Properties are only kept in this object and do not change the sheet or its output,
            ' unlike in Calc.
            properties(aPropertyName) = aValue
        End Sub
    End Class

    Public Class SheetCellRange
        Private ReadOnly sheet As Excel.Worksheet
        Private ReadOnly left, top, right, bottom As Integer

        Friend Sub New(ByVal sheet As Excel.Worksheet, ByVal left As Integer, ByVal top As Integer, ByVal right As Integer, ByVal bottom As Integer)
            Me.sheet = sheet
            Me.left = left
            Me.top = top
            Me.right = right
            Me.bottom = bottom
        End Sub

        ' One array per row; an empty cell reads as "".
        Public Function getDataArray() As Object()()
            Dim rows(bottom - top)() As Object
            For r As Integer = 0 To bottom - top
                Dim row(right - left) As Object
                For c As Integer = 0 To right - left
                    row(c) = If(sheet.ValueAt(top + r + 1, left + c + 1), "")
                Next
                rows(r) = row
            Next
            Return rows
        End Function

        Public Sub setDataArray(ByVal aArray As Object)
            Dim rows = CType(aArray, Object())
            ' An array larger or smaller than the range is cut to fit in this stub, while Calc
            ' requires the array to match the range's size.
            For r As Integer = 0 To Math.Min(rows.Length, bottom - top + 1) - 1
                Dim row = CType(rows(r), Object())
                For c As Integer = 0 To Math.Min(row.Length, right - left + 1) - 1
                    Dim value As Object = row(c)
                    sheet.Cell(top + r + 1, left + c + 1).Value = If(TypeOf value Is String AndAlso CStr(value) = "", Nothing, value)
                Next
            Next
        End Sub
    End Class

End Namespace
