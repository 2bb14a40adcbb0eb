' Shrinks images so that neither side exceeds 500 pixels, keeps the aspect ratio, and re-encodes
' the result as JPEG. The current overload takes an Image, writes the JPEG to a new temp file and
' returns that file's path. The obsolete overload takes and returns LINQ Binary bytes. Both
' overloads scale and draw the same way, then pass the bitmap to a helper that finds the JPEG
' codec through GetEncoder and encodes at quality 75. Errors are caught, their message is passed
' to ChyboveHlaseni, and an empty result is returned.
Imports System.Data.Linq
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Imaging

Public Class ImageManipulator

    ''' <summary>
    ''' Returns an empty string both when the image already fits within 500×500 and when anything
    ''' fails. Otherwise the caller receives a temp-file path and is responsible for that file.
    ''' </summary>
    Public Function ZmensiObrazek(ByVal img As Image) As String
        Try
            If (img.Width <= 500 And img.Height <= 500) Then Return ""
            ' The longer side becomes 500 and the other side is scaled by the same ratio and
            ' rounded to Integer: 2000×1500 gives 500×375 and 600×400 gives 500×333. A square
            ' gives 500×500 through the ratio branch.
            Dim newWidth As Integer = If(img.Width > img.Height, 500, (CDec(img.Width) / img.Height) * 500)
            Dim newHeight As Integer = If(img.Height > img.Width, 500, (CDec(img.Height) / img.Width) * 500)

            Dim rectangle As New Rectangle(0, 0, newWidth, newHeight)
            Using bmp As New Bitmap(newWidth, newHeight)
                bmp.SetResolution(img.HorizontalResolution, img.VerticalResolution)
                Using g = Graphics.FromImage(bmp)
                    g.CompositingMode = Drawing2D.CompositingMode.SourceCopy
                    g.CompositingQuality = Drawing2D.CompositingQuality.HighQuality
                    g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                    g.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
                    g.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
                    Using wrapMode As New Imaging.ImageAttributes
                        ' Mirroring at the edges makes bicubic sampling near the borders read real
                        ' pixels rather than transparent ones, which would otherwise leave a faint
                        ' edge.
                        wrapMode.SetWrapMode(Drawing2D.WrapMode.TileFlipXY)
                        GC.Collect()
                        g.DrawImage(img, rectangle, 0, 0, img.Width, img.Height, GraphicsUnit.Pixel, wrapMode)
                    End Using
                End Using
                ' GetTempFileName creates an empty .tmp file, and SaveJpegFile then overwrites it
                ' with JPEG bytes, so the extension does not match the content.
                Dim tmpFile As String = Path.GetTempFileName
                SaveJpegFile(bmp, tmpFile)
                Return tmpFile
            End Using

        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
        End Try
        Return ""
    End Function
 
    Private Sub SaveJpegFile(zdroj As Image, file As String, Optional kvalita As Long = 75)
        ' Sets two encoder parameters: quality (default 75 on the 0–100 scale) and a colour depth
        ' of 16, which is cast to Int64 to select the Long constructor.
        Dim params As New EncoderParameters(2)
        Dim myEncoder As Encoder = Encoder.Quality
        Dim param1 As New EncoderParameter(myEncoder, kvalita)
        params.Param(0) = param1
        myEncoder = Encoder.ColorDepth
        Dim param2 As New EncoderParameter(myEncoder, CType(16, Int64))
        params.Param(1) = param2
        Dim jpegInfo = GetEncoder(ImageFormat.Jpeg)
        ' The image is encoded into memory first and written to disk only after Save succeeds.
        Using ms As New MemoryStream()
            zdroj.Save(ms, jpegInfo, params)
            System.IO.File.WriteAllBytes(file, ms.ToArray())
        End Using
    End Sub

    <Obsolete()>
    Public Function ZmensiObrazek(ByVal zdroj As Binary) As Binary
        Try
            Using ms As New MemoryStream(zdroj.ToArray)
                Using img As Image = Image.FromStream(ms)
                    ' Small images return the input Binary unchanged rather than a re-encoded
                    ' copy, and failures return Nothing.
                    If (img.Width <= 500 And img.Height <= 500) Then Return zdroj
                    Dim newWidth As Integer = If(img.Width > img.Height, 500, (CDec(img.Width) / img.Height) * 500)
                    Dim newHeight As Integer = If(img.Height > img.Width, 500, (CDec(img.Height) / img.Width) * 500)

                    Dim rectangle As New Rectangle(0, 0, newWidth, newHeight)
                    Using bmp As New Bitmap(newWidth, newHeight)
                        bmp.SetResolution(img.HorizontalResolution, img.VerticalResolution)
                        Using g = Graphics.FromImage(bmp)
                            g.CompositingMode = Drawing2D.CompositingMode.SourceCopy
                            g.CompositingQuality = Drawing2D.CompositingQuality.HighQuality
                            g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                            g.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
                            g.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
                            Using wrapMode As New Imaging.ImageAttributes
                                wrapMode.SetWrapMode(Drawing2D.WrapMode.TileFlipXY)
                                GC.Collect()
                                g.DrawImage(img, rectangle, 0, 0, img.Width, img.Height, GraphicsUnit.Pixel, wrapMode)
                            End Using
                        End Using
                        Return GetJpegBinary(bmp)
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
        End Try
        Return Nothing
    End Function
    <Obsolete()>
    Private Function GetJpegBinary(zdroj As Image, Optional kvalita As Long = 75) As Binary
        Dim params As New EncoderParameters(2)
        Dim myEncoder As Encoder = Encoder.Quality
        Dim param1 As New EncoderParameter(myEncoder, kvalita)
        params.Param(0) = param1
        myEncoder = Encoder.ColorDepth
        Dim param2 As New EncoderParameter(myEncoder, CType(16, Int64))
        params.Param(1) = param2
        Dim jpegInfo = GetEncoder(ImageFormat.Jpeg)
        Using ms As New MemoryStream()
            zdroj.Save(ms, jpegInfo, params)
            Dim img As New Binary(ms.ToArray())
            Return img
        End Using
    End Function
    Private Function GetEncoder(ByVal format As ImageFormat) As ImageCodecInfo
        Dim codecs As ImageCodecInfo() = ImageCodecInfo.GetImageEncoders()
        For Each codec In codecs
            ' Searches the installed encoders in order by format GUID and returns Nothing when
            ' none matches.
            If codec.FormatID = format.Guid Then Return codec
        Next
        Return Nothing
    End Function
End Class
