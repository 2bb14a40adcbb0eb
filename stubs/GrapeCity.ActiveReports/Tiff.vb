' Stand-in for the GrapeCity ActiveReports TIFF export: writes the pages of a section document as one multi-page TIFF file (RGB, PackBits-compressed), written here because Mono's GDI+ cannot add frames to a TIFF.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports GrapeCity.ActiveReports.Document

Namespace GrapeCity.ActiveReports.Export.Image.Tiff.Section

    Public Enum CompressionScheme
        Lzw = 1
    End Enum

    Public Class TiffExport
        ''' <summary>
        ''' This stub stores CompressionScheme but never reads it: every page is written
        ''' PackBits-compressed (tag 259 is fixed at 32773), whereas the ActiveReports TIFF export
        ''' compresses with the chosen scheme.
        ''' </summary>
        Public Property CompressionScheme As CompressionScheme = CompressionScheme.Lzw
        Private Const Dpi As Integer = 150

        Public Sub Export(document As SectionDocument, filePath As String)
            Using fs As New FileStream(filePath, FileMode.Create, FileAccess.Write), w As New BinaryWriter(fs)
                w.Write(New Byte() {&H49, &H49, 42, 0})
                Dim nextIfdPos = 4L
                w.Write(0)
                For Each page In document.Pages
                    Dim width, height As Integer
                    Dim data As Byte()
                    Using bmp = page.ToBitmap(Dpi)
                        width = bmp.Width : height = bmp.Height
                        data = Pixels(bmp)
                    End Using
                    data = PackBits(data, width * 3)
                    Dim dataPos = fs.Position
                    w.Write(data)
                    If fs.Position Mod 2 = 1 Then w.Write(CByte(0))
                    Dim bitsPos = fs.Position
                    w.Write(CShort(8)) : w.Write(CShort(8)) : w.Write(CShort(8))
                    Dim resPos = fs.Position
                    w.Write(Dpi) : w.Write(1)
                    Dim ifdPos = fs.Position
                    fs.Position = nextIfdPos : w.Write(CInt(ifdPos)) : fs.Position = ifdPos
                    Dim entries As New List(Of Integer()) From {
                        New Integer() {256, 4, 1, width}, New Integer() {257, 4, 1, height}, New Integer() {258, 3, 3, CInt(bitsPos)}, New Integer() {259, 3, 1, 32773},
                        New Integer() {262, 3, 1, 2}, New Integer() {273, 4, 1, CInt(dataPos)}, New Integer() {277, 3, 1, 3}, New Integer() {278, 4, 1, height}, New Integer() {279, 4, 1, data.Length},
                        New Integer() {282, 5, 1, CInt(resPos)}, New Integer() {283, 5, 1, CInt(resPos)}, New Integer() {296, 3, 1, 2}}
                    w.Write(CShort(entries.Count))
                    For Each e In entries
                        w.Write(CShort(e(0))) : w.Write(CShort(e(1))) : w.Write(e(2))
                        If e(1) = 3 AndAlso e(2) = 1 Then
                            w.Write(CUShort(e(3))) : w.Write(CShort(0))
                        Else
                            w.Write(e(3))
                        End If
                    Next
                    nextIfdPos = fs.Position
                    w.Write(0)
                Next
            End Using
        End Sub

        ''' <summary>The bitmap's pixels as RGB bytes, row by row.</summary>
        Private Shared Function Pixels(bmp As Bitmap) As Byte()
            Dim bd = bmp.LockBits(New Rectangle(0, 0, bmp.Width, bmp.Height), ImageLockMode.ReadOnly, PixelFormat.Format24bppRgb)
            Dim result(bmp.Width * bmp.Height * 3 - 1) As Byte
            Dim row(bd.Stride - 1) As Byte
            For y = 0 To bmp.Height - 1
                Runtime.InteropServices.Marshal.Copy(bd.Scan0 + y * bd.Stride, row, 0, bd.Stride)
                For x = 0 To bmp.Width - 1
                    Dim o = (y * bmp.Width + x) * 3
                    result(o) = row(x * 3 + 2) : result(o + 1) = row(x * 3 + 1) : result(o + 2) = row(x * 3)
                Next
            Next
            bmp.UnlockBits(bd)
            Return result
        End Function

        ''' <summary>PackBits, each row on its own.</summary>
        Private Shared Function PackBits(data As Byte(), rowLength As Integer) As Byte()
            Using ms As New MemoryStream
                For rowStart = 0 To data.Length - 1 Step rowLength
                    Dim i = rowStart, e = rowStart + rowLength
                    While i < e
                        Dim run = 1
                        While i + run < e AndAlso run < 128 AndAlso data(i + run) = data(i)
                            run += 1
                        End While
                        If run >= 2 Then
                            ms.WriteByte(CByte(257 - run)) : ms.WriteByte(data(i))
                            i += run
                        Else
                            Dim st = i
                            i += 1
                            While i < e AndAlso i - st < 128 AndAlso Not (i + 1 < e AndAlso data(i + 1) = data(i))
                                i += 1
                            End While
                            ms.WriteByte(CByte(i - st - 1))
                            ms.Write(data, st, i - st)
                        End If
                    End While
                Next
                Return ms.ToArray()
            End Using
        End Function
    End Class

End Namespace
