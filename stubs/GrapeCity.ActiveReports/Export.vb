' Stand-in for the GrapeCity ActiveReports section exports: PDF (each page drawn as an image into a minimal PDF file written here), Excel (SpreadsheetML with the page texts in rows and columns) and RTF (the page texts line by line), with only the members the programs call.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Text
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section

Namespace GrapeCity.ActiveReports.Export

    ''' <summary>The text items of a page in lines: items whose tops are within a small distance share a line, ordered left to right.</summary>
    Friend Module PageText
        Public Function Lines(page As Page) As List(Of List(Of PageItem))
            Dim result As New List(Of List(Of PageItem))
            Dim lastY = Single.MinValue
            For Each it In page.Items.Where(Function(i) i.Kind = PageItemKind.Text AndAlso Not String.IsNullOrEmpty(i.Text)).OrderBy(Function(i) i.Y).ThenBy(Function(i) i.X)
                If result.Count = 0 OrElse it.Y - lastY > 0.05! Then
                    result.Add(New List(Of PageItem))
                    lastY = it.Y
                End If
                result(result.Count - 1).Add(it)
            Next
            For Each l In result
                l.Sort(Function(a, b) a.X.CompareTo(b.X))
            Next
            Return result
        End Function
    End Module

End Namespace

Namespace GrapeCity.ActiveReports.Export.Pdf.Section

    Public Enum PdfVersion
        Pdf13 = 0
        Version15 = 2
    End Enum

    Public Enum ImageQuality
        Low = 1
        Medium = 2
        Highest = 3
    End Enum

    ''' <summary>Writes the document's pages as a PDF file, one page image per page.</summary>
    Public Class PdfExport
        Public Property Version As PdfVersion = PdfVersion.Pdf13
        Public Property NeverEmbedFonts As String = ""
        Public Property ImageQuality As ImageQuality = ImageQuality.Medium
        Public Property ImageResolution As Integer = 150
        Public Property ConvertMetaToPng As Boolean

        Public Sub Export(document As SectionDocument, filePath As String)
            Using fs As New FileStream(filePath, FileMode.Create, FileAccess.Write)
                Export(document, fs)
            End Using
        End Sub

        Private Sub Export(document As SectionDocument, stream As Stream)
            ' Version, NeverEmbedFonts and ConvertMetaToPng are never read here. Each page becomes
            ' a JPEG picture in a file headed PDF 1.4, so its text cannot be selected or searched.
            ' ActiveReports' PDF export, by contrast, writes the text itself with its fonts.
            Dim dpi = CSng(Math.Max(72, Math.Min(ImageResolution, 200)))
            Dim quality = Select_Quality()
            Dim offsets As New List(Of Long)
            Dim w As New PdfWriter(stream)
            w.Write("%PDF-1.4" & vbLf & "%" & ChrW(226) & ChrW(227) & vbLf)
            Dim n = document.Pages.Count
            ' Objects: 1 catalog, 2 pages, then per page: page, contents, image.
            w.BeginObject(1) : w.Write("<< /Type /Catalog /Pages 2 0 R >>") : w.EndObject()
            Dim kids = String.Join(" ", Enumerable.Range(0, n).Select(Function(i) $"{3 + i * 3} 0 R"))
            w.BeginObject(2) : w.Write($"<< /Type /Pages /Kids [{kids}] /Count {n} >>") : w.EndObject()
            For i = 0 To n - 1
                Dim page = document.Pages(i)
                Dim pw = page.Width * 72, ph = page.Height * 72
                Dim jpeg As Byte()
                Dim bw, bh As Integer
                Using bmp = page.ToBitmap(dpi)
                    bw = bmp.Width : bh = bmp.Height
                    jpeg = ToJpeg(bmp, quality)
                End Using
                Dim pageObj = 3 + i * 3
                w.BeginObject(pageObj)
                w.Write(String.Format(Globalization.CultureInfo.InvariantCulture, "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 {0:0.##} {1:0.##}] /Resources << /XObject << /Im{2} {3} 0 R >> >> /Contents {4} 0 R >>", pw, ph, i, pageObj + 2, pageObj + 1))
                w.EndObject()
                Dim content = String.Format(Globalization.CultureInfo.InvariantCulture, "q {0:0.##} 0 0 {1:0.##} 0 0 cm /Im{2} Do Q", pw, ph, i)
                w.BeginObject(pageObj + 1)
                w.Write($"<< /Length {content.Length} >>" & vbLf & "stream" & vbLf & content & vbLf & "endstream")
                w.EndObject()
                w.BeginObject(pageObj + 2)
                w.Write($"<< /Type /XObject /Subtype /Image /Width {bw} /Height {bh} /ColorSpace /DeviceRGB /BitsPerComponent 8 /Filter /DCTDecode /Length {jpeg.Length} >>" & vbLf & "stream" & vbLf)
                w.WriteBytes(jpeg)
                w.Write(vbLf & "endstream")
                w.EndObject()
            Next
            w.Finish(2 + n * 3)
        End Sub

        Private Function Select_Quality() As Long
            Select Case ImageQuality
                Case ImageQuality.Low : Return 60
                Case ImageQuality.Highest : Return 95
                Case Else : Return 80
            End Select
        End Function

        Private Shared Function ToJpeg(bmp As Bitmap, quality As Long) As Byte()
            Dim codec = ImageCodecInfo.GetImageEncoders().First(Function(c) c.FormatID = ImageFormat.Jpeg.Guid)
            Using ep As New EncoderParameters(1)
                ep.Param(0) = New EncoderParameter(Imaging.Encoder.Quality, quality)
                Using ms As New MemoryStream
                    bmp.Save(ms, codec, ep)
                    Return ms.ToArray()
                End Using
            End Using
        End Function

        ''' <summary>Writes PDF objects and the cross-reference table.</summary>
        Private Class PdfWriter
            Private ReadOnly _s As Stream
            Private ReadOnly _offsets As New SortedDictionary(Of Integer, Long)
            Private ReadOnly _start As Long

            Public Sub New(s As Stream)
                _s = s
                _start = If(s.CanSeek, s.Position, 0)
            End Sub

            Private _written As Long

            Public Sub Write(text As String)
                WriteBytes(Encoding.GetEncoding(28591).GetBytes(text))
            End Sub

            Public Sub WriteBytes(b As Byte())
                _s.Write(b, 0, b.Length)
                _written += b.Length
            End Sub

            Public Sub BeginObject(number As Integer)
                _offsets(number) = _written
                Write($"{number} 0 obj" & vbLf)
            End Sub

            Public Sub EndObject()
                Write(vbLf & "endobj" & vbLf)
            End Sub

            Public Sub Finish(lastObject As Integer)
                Dim xref = _written
                Dim sb As New StringBuilder
                sb.Append($"xref" & vbLf & $"0 {lastObject + 1}" & vbLf)
                sb.Append("0000000000 65535 f " & vbLf)
                For i = 1 To lastObject
                    sb.Append(_offsets(i).ToString("0000000000") & " 00000 n " & vbLf)
                Next
                sb.Append($"trailer" & vbLf & $"<< /Size {lastObject + 1} /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
                Write(sb.ToString())
            End Sub
        End Class
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Export.Excel.Section

    Public Enum FileFormat
        Xls97Plus = 1
    End Enum

    ''' <summary>Writes the page texts as an Excel 2003 XML workbook: one row per text line, one cell per text.</summary>
    Public Class XlsExport
        Public Property AutoRowHeight As Boolean
        Public Property DisplayGridLines As Boolean = True
        Public Property FileFormat As FileFormat = FileFormat.Xls97Plus
        Public Property MultiSheet As Boolean
        Public Property UseCellMerging As Boolean

        ''' <summary>
        ''' AutoRowHeight, DisplayGridLines, UseCellMerging and FileFormat are ignored. The file is
        ''' SpreadsheetML text, not the binary Excel 97 workbook that ActiveReports writes for
        ''' Xls97Plus, and it keeps only the page texts, without their positions or formatting.
        ''' </summary>
        Public Sub Export(document As SectionDocument, filePath As String)
            Dim sb As New StringBuilder
            sb.AppendLine("<?xml version=""1.0"" encoding=""utf-8""?>")
            sb.AppendLine("<?mso-application progid=""Excel.Sheet""?>")
            sb.AppendLine("<Workbook xmlns=""urn:schemas-microsoft-com:office:spreadsheet"" xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")
            Dim sheet = 0
            For i = 0 To document.Pages.Count - 1
                If i = 0 OrElse MultiSheet Then
                    If i > 0 Then sb.AppendLine("</Table></Worksheet>")
                    sheet += 1
                    sb.AppendLine($"<Worksheet ss:Name=""List{sheet}""><Table>")
                End If
                For Each line In PageText.Lines(document.Pages(i))
                    sb.Append("<Row>")
                    For Each it In line
                        Dim d As Decimal
                        Dim isNumber = Decimal.TryParse(it.Text, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture, d)
                        If isNumber Then
                            sb.Append($"<Cell><Data ss:Type=""Number"">{d.ToString(Globalization.CultureInfo.InvariantCulture)}</Data></Cell>")
                        Else
                            sb.Append($"<Cell><Data ss:Type=""String"">{Security.SecurityElement.Escape(it.Text)}</Data></Cell>")
                        End If
                    Next
                    sb.AppendLine("</Row>")
                Next
            Next
            If document.Pages.Count = 0 Then sb.AppendLine("<Worksheet ss:Name=""List1""><Table>")
            sb.AppendLine("</Table></Worksheet></Workbook>")
            File.WriteAllText(filePath, sb.ToString(), New UTF8Encoding(False))
        End Sub
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Export.Word.Section

    ''' <summary>Writes the page texts as an RTF document, one paragraph per text line, a page break between pages.</summary>
    Public Class RtfExport
        Public Property EnableShapes As Boolean = True

        ''' <summary>
        ''' EnableShapes is ignored, and only the page texts are written, one paragraph per line.
        ''' ActiveReports' RTF export, by contrast, keeps the page layout.
        ''' </summary>
        Public Sub Export(document As SectionDocument, filePath As String)
            Dim sb As New StringBuilder
            sb.Append("{\rtf1\ansi\ansicpg1250\deff0{\fonttbl{\f0 Arial;}}\fs18" & vbCrLf)
            For i = 0 To document.Pages.Count - 1
                If i > 0 Then sb.Append("\page" & vbCrLf)
                For Each line In PageText.Lines(document.Pages(i))
                    sb.Append(Escape(String.Join(vbTab, line.Select(Function(it) it.Text))))
                    sb.Append("\par" & vbCrLf)
                Next
            Next
            sb.Append("}")
            File.WriteAllText(filePath, sb.ToString(), Encoding.ASCII)
        End Sub

        Private Shared Function Escape(text As String) As String
            Dim sb As New StringBuilder
            For Each c In text
                Select Case c
                    Case "\"c, "{"c, "}"c : sb.Append("\"c).Append(c)
                    Case vbTab(0) : sb.Append("\tab ")
                    Case vbCr(0) : 
                    Case vbLf(0) : sb.Append("\line ")
                    Case Else
                        If AscW(c) < 128 Then sb.Append(c) Else sb.Append("\u").Append(CShort(AscW(c) - If(AscW(c) > 32767, 65536, 0))).Append("?")
                End Select
            Next
            Return sb.ToString()
        End Function
    End Class

End Namespace

