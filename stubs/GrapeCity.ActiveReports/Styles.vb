' Stand-in for GrapeCity ActiveReports (section reports): how a text control's style reaches the page. The report's "Normal" rule, the control's ClassName rule (with its parent rules) and its own Style string are read as CSS declarations; explicit properties (Font, ForeColor, Alignment…) win.
Imports System.Drawing
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace GrapeCity.ActiveReports

    Partial Public Class SectionReport

        Private Shared ReadOnly _fonts As New Dictionary(Of String, Font)

        Friend Shared Function ParseCss(css As String, into As Dictionary(Of String, String)) As Dictionary(Of String, String)
            If String.IsNullOrEmpty(css) Then Return into
            For Each decl In css.Split(";"c)
                Dim i = decl.IndexOf(":"c)
                If i <= 0 Then Continue For
                Dim value = decl.Substring(i + 1).Trim()
                If value = "inherit" Then Continue For
                into(decl.Substring(0, i).Trim().ToLowerInvariant()) = value
            Next
            Return into
        End Function

        Private Sub AddRule(name As String, into As Dictionary(Of String, String), depth As Integer)
            If String.IsNullOrEmpty(name) OrElse depth > 10 Then Return
            Dim rule = StyleSheet(name)
            If rule Is Nothing Then Return
            If Not String.IsNullOrEmpty(rule.Parent) Then AddRule(rule.Parent, into, depth + 1)
            ParseCss(rule.CssText, into)
        End Sub

        ''' <summary>The CSS declarations that apply to a control.</summary>
        Friend Function ResolveStyle(className As String, style As String) As Dictionary(Of String, String)
            Dim css As New Dictionary(Of String, String)
            AddRule("Normal", css, 0)
            If Not String.IsNullOrEmpty(className) AndAlso Not String.Equals(className, "Normal", StringComparison.OrdinalIgnoreCase) Then AddRule(className, css, 0)
            Return ParseCss(style, css)
        End Function

        Private Shared Function CssValue(css As Dictionary(Of String, String), key As String) As String
            Dim v As String = Nothing
            Return If(css.TryGetValue(key, v), v.Trim().Trim(""""c, "'"c), "")
        End Function

        Friend Shared Function ParseColor(value As String, fallback As Color) As Color
            If String.IsNullOrEmpty(value) Then Return fallback
            Try
                Return ColorTranslator.FromHtml(value)
            Catch ex As Exception
                Return fallback
            End Try
        End Function

        Friend Shared Function GetFont(family As String, size As Single, style As FontStyle) As Font
            Dim key = family & "|" & size & "|" & CInt(style)
            SyncLock _fonts
                Dim f As Font = Nothing
                If Not _fonts.TryGetValue(key, f) Then
                    f = New Font(family, size, style, GraphicsUnit.Point)
                    _fonts(key) = f
                End If
                Return f
            End SyncLock
        End Function

        Private Shared Function BorderWidth(style As BorderLineStyle) As Single
            Select Case style
                Case BorderLineStyle.None : Return 0
                Case BorderLineStyle.Thin : Return 0.5!
                Case BorderLineStyle.Medium, BorderLineStyle.ThickSolid : Return 2
                Case BorderLineStyle.ExtraThickSolid : Return 3
                Case Else : Return 1
            End Select
        End Function

        ''' <summary>The font that the style of a control (its class and own style) gives.</summary>
        Friend Function StyleFont(className As String, style As String) As Font
            Dim css = ResolveStyle(className, style)
            Dim family = CssValue(css, "font-family")
            If family = "" Then family = "Arial"
            Dim size = 10.0!
            Dim sizeText = CssValue(css, "font-size").Replace("pt", "").Trim()
            Single.TryParse(sizeText, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, size)
            If size <= 0 Then size = 10
            Dim fs = FontStyle.Regular
            Dim weight = CssValue(css, "font-weight").ToLowerInvariant()
            If weight = "bold" OrElse weight = "bolder" OrElse (weight.Length = 3 AndAlso weight >= "600") Then fs = fs Or FontStyle.Bold
            If CssValue(css, "font-style").ToLowerInvariant() = "italic" Then fs = fs Or FontStyle.Italic
            Dim deco = CssValue(css, "text-decoration").ToLowerInvariant()
            If deco.Contains("underline") Then fs = fs Or FontStyle.Underline
            If deco.Contains("line-through") Then fs = fs Or FontStyle.Strikeout
            Return GetFont(family, size, fs)
        End Function

        ''' <summary>The page item of a text control, with its resolved font, colours, alignment, padding and borders.</summary>
        Friend Function TextItem(t As TextControlBase) As PageItem
            Dim css = ResolveStyle(t.ClassName, t.Style)
            Dim item As New PageItem With {.Kind = PageItemKind.Text, .Name = t.Name, .Text = If(t.Text, ""), .Angle = t.Angle}
            item.Font = If(t.FontSet, StyleFont(t.ClassName, t.Style))
            item.ForeColor = If(t.ForeColor.IsEmpty, ParseColor(CssValue(css, "color"), Color.Black), t.ForeColor)
            item.BackColor = If(t.BackColor.IsEmpty, ParseColor(CssValue(css, "background-color"), Color.Transparent), t.BackColor)

            Dim align = t.Alignment
            If Not align.HasValue Then
                Select Case CssValue(css, "text-align").ToLowerInvariant()
                    Case "center" : align = Global.GrapeCity.ActiveReports.Drawing.TextAlignment.Center
                    Case "right" : align = Global.GrapeCity.ActiveReports.Drawing.TextAlignment.Right
                    Case Else : align = Global.GrapeCity.ActiveReports.Drawing.TextAlignment.Left
                End Select
            End If
            item.Alignment = If(align = Global.GrapeCity.ActiveReports.Drawing.TextAlignment.Center, StringAlignment.Center, If(align = Global.GrapeCity.ActiveReports.Drawing.TextAlignment.Right, StringAlignment.Far, StringAlignment.Near))
            Dim valign = t.VerticalAlignment
            If Not valign.HasValue Then
                Select Case CssValue(css, "vertical-align").ToLowerInvariant()
                    Case "middle" : valign = Global.GrapeCity.ActiveReports.Drawing.VerticalTextAlignment.Middle
                    Case "bottom" : valign = Global.GrapeCity.ActiveReports.Drawing.VerticalTextAlignment.Bottom
                    Case Else : valign = Global.GrapeCity.ActiveReports.Drawing.VerticalTextAlignment.Top
                End Select
            End If
            item.LineAlignment = If(valign = Global.GrapeCity.ActiveReports.Drawing.VerticalTextAlignment.Middle, StringAlignment.Center, If(valign = Global.GrapeCity.ActiveReports.Drawing.VerticalTextAlignment.Bottom, StringAlignment.Far, StringAlignment.Near))
            Dim wrap = t.WrapMode
            If Not wrap.HasValue Then wrap = If(CssValue(css, "white-space").ToLowerInvariant() = "nowrap" OrElse Not t.WordWrap, Global.GrapeCity.ActiveReports.Drawing.WrapMode.NoWrap, Global.GrapeCity.ActiveReports.Drawing.WrapMode.WordWrap)
            item.Wrap = wrap <> Global.GrapeCity.ActiveReports.Drawing.WrapMode.NoWrap

            Dim p = t.Padding
            item.X = t.Left + p.Left / 72.0!
            item.Y = t.Top + p.Top / 72.0!
            item.Width = Math.Max(0, t.Width - (p.Left + p.Right) / 72.0!)
            item.Height = Math.Max(0, t.Height - (p.Top + p.Bottom) / 72.0!)
            item.BorderTop = BorderWidth(t.Border.TopStyle)
            item.BorderBottom = BorderWidth(t.Border.BottomStyle)
            item.BorderLeft = BorderWidth(t.Border.LeftStyle)
            item.BorderRight = BorderWidth(t.Border.RightStyle)
            ' Only the top border's colour is carried to the page item, so the other sides take
            ' that colour too, whereas ActiveReports draws each side of a control's border in its
            ' own colour.
            item.BorderColor = t.Border.TopColor
            Return item
        End Function

    End Class

End Namespace
