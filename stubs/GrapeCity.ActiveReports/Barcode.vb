' Stand-in for GrapeCity ActiveReports barcodes: draws the Barcode control's Text as Code 128 (B), MSI or QR code (QR modules from the QRCoder package) for the page.
Imports System.Drawing
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace GrapeCity.ActiveReports

    Friend NotInheritable Class BarcodeImage

        Private Shared ReadOnly Code128Patterns As String() = {
            "212222", "222122", "222221", "121223", "121322", "131222", "122213", "122312", "132212", "221213",
            "221312", "231212", "112232", "122132", "122231", "113222", "123122", "123221", "223211", "221132",
            "221231", "213212", "223112", "312131", "311222", "321122", "321221", "312212", "322112", "322211",
            "212123", "212321", "232121", "111323", "131123", "131321", "112313", "132113", "132311", "211313",
            "231113", "231311", "112133", "112331", "132131", "113123", "113321", "133121", "313121", "211331",
            "231131", "213113", "213311", "213131", "311123", "311321", "331121", "312113", "312311", "332111",
            "314111", "221411", "431111", "111224", "111422", "121124", "121421", "141122", "141221", "112214",
            "112412", "122114", "122411", "142112", "142211", "241211", "221114", "413111", "241112", "134111",
            "111242", "121142", "121241", "114212", "124112", "124211", "411212", "421112", "421211", "212141",
            "214121", "412121", "111143", "111341", "131141", "114113", "114311", "411113", "411311", "113141",
            "114131", "311141", "411131", "211412", "211214", "211232", "2331112"}

        ''' <summary>The barcode as an image (Nothing when there is no text).</summary>
        Public Shared Function Draw(b As Barcode) As Image
            Dim text = If(b.Text, "")
            If text = "" Then Return Nothing
            If b.Style = BarCodeStyle.QRCode Then Return DrawQr(text, b.QRCodeOptions)
            ' Every style other than QRCode and MSI falls through to Code 128 set B in this stub,
            ' unlike ActiveReports, which draws each BarCodeStyle in its own symbology.
            Dim modules As List(Of Boolean) = If(b.Style = BarCodeStyle.MSI, MsiModules(text), Code128Modules(text))
            If modules Is Nothing Then Return Nothing
            Dim quiet = 10
            Dim scale = 2
            Dim barHeight = 60
            Dim font = If(b.Font, New Font("Courier New", 8))
            ' The image size comes only from the module count (2 px per module, 60 px bars), not
            ' from the control's size, unlike ActiveReports, which fits the barcode to the
            ' control.
            Dim bmp As New Bitmap((modules.Count + 2 * quiet) * scale, barHeight + 16)
            Using g = Graphics.FromImage(bmp)
                g.Clear(If(b.BackColor.A = 0, Color.White, b.BackColor))
                Using br As New SolidBrush(b.ForeColor)
                    For i = 0 To modules.Count - 1
                        If modules(i) Then g.FillRectangle(br, (quiet + i) * scale, 0, scale, barHeight)
                    Next
                    Using sf As New StringFormat With {.Alignment = StringAlignment.Center}
                        ' Only the family of the control's font is used; the caption is always 9
                        ' px here, whatever size the control's Font has.
                        g.DrawString(text, New Font(font.FontFamily, 9, GraphicsUnit.Pixel), br, New RectangleF(0, barHeight + 2, bmp.Width, 14), sf)
                    End Using
                End Using
            End Using
            Return bmp
        End Function

        Private Shared Function Code128Modules(text As String) As List(Of Boolean)
            Dim codes As New List(Of Integer) From {104}
            For Each ch In text
                Dim v = AscW(ch) - 32
                If v < 0 OrElse v > 94 Then v = 31
                codes.Add(v)
            Next
            Dim sum = codes(0)
            For i = 1 To codes.Count - 1
                sum += codes(i) * i
            Next
            codes.Add(sum Mod 103)
            codes.Add(106)
            Dim modules As New List(Of Boolean)
            For Each c In codes
                Dim bar = True
                For Each w In Code128Patterns(c)
                    For k = 1 To AscW(w) - AscW("0"c)
                        modules.Add(bar)
                    Next
                    bar = Not bar
                Next
            Next
            Return modules
        End Function

        ''' <summary>MSI Plessey with a modulo 10 check digit; only digits are coded.</summary>
        Private Shared Function MsiModules(text As String) As List(Of Boolean)
            Dim digits = New String(text.Where(Function(c) Char.IsDigit(c)).ToArray())
            If digits = "" Then Return Nothing
            Dim doubled = ""
            Dim sumOdd = 0
            Dim rev = StrReverse(digits)
            For i = 0 To rev.Length - 1
                If i Mod 2 = 0 Then doubled = rev(i) & doubled Else sumOdd += AscW(rev(i)) - 48
            Next
            Dim d2 = (CLng("0" & doubled) * 2).ToString()
            Dim sum = sumOdd + d2.Sum(Function(c) AscW(c) - 48)
            digits &= ((10 - sum Mod 10) Mod 10).ToString()
            Dim modules As New List(Of Boolean) From {True, True, False}
            For Each c In digits
                Dim v = AscW(c) - 48
                For bit = 3 To 0 Step -1
                    If ((v >> bit) And 1) = 1 Then
                        modules.AddRange({True, True, False})
                    Else
                        modules.AddRange({True, False, False})
                    End If
                Next
            Next
            modules.AddRange({True, False, False, True})
            Return modules
        End Function

        Private Shared Function DrawQr(text As String, options As String) As Image
            Dim level = QRCoder.QRCodeGenerator.ECCLevel.M
            If options IsNot Nothing Then
                If options.Contains("Err=H") Then level = QRCoder.QRCodeGenerator.ECCLevel.H
                If options.Contains("Err=Q") Then level = QRCoder.QRCodeGenerator.ECCLevel.Q
                If options.Contains("Err=L") Then level = QRCoder.QRCodeGenerator.ECCLevel.L
            End If
            Using gen As New QRCoder.QRCodeGenerator
                Dim data = gen.CreateQrCode(text, level, True)
                Dim matrix = data.ModuleMatrix
                Dim scale = 4
                Dim bmp As New Bitmap(matrix.Count * scale, matrix.Count * scale)
                Using g = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    For y = 0 To matrix.Count - 1
                        For x = 0 To matrix(y).Count - 1
                            If matrix(y)(x) Then g.FillRectangle(Brushes.Black, x * scale, y * scale, scale, scale)
                        Next
                    Next
                End Using
                Return bmp
            End Using
        End Function
    End Class

End Namespace
