' Stand-in for GrapeCity ActiveReports charts: the chart objects the report designers build (areas, axes, series, legends, titles and their styling values) and a ChartControl that binds its series to its DataSource and draws them plainly (pie slices when the series has pie properties, else bars) for the page.
Imports System.Drawing
Imports System.Drawing.Drawing2D

Namespace GrapeCity.ActiveReports.Chart.Graphics

    Public Enum LineStyle
        None = 0
        Solid = 1
        Dash = 2
        Dot = 3
        DashDot = 4
    End Enum

    Public Enum GradientType
        Vertical = 0
        Horizontal = 1
    End Enum

    Public Enum PicturePutStyle
        Stretched = 0
        Tiled = 1
    End Enum

    Public Enum BackdropStyle
        Transparent = 0
        SolidColor = 1
        Gradient = 2
        Pattern = 3
        Picture = 4
    End Enum

    Public Enum AntiAliasMode
        [Auto] = 0
        Graphics = 1
        Text = 2
        All = 3
        None = 4
    End Enum

    Public Enum ProjectionType
        Identical = 0
        Orthogonal = 1
    End Enum

    Public Class Line
        Public Property Color As System.Drawing.Color = System.Drawing.Color.Black
        Public Property Weight As Integer = 1
        Public Property Style As LineStyle = LineStyle.Solid

        Public Sub New()
        End Sub

        Public Sub New(color As System.Drawing.Color, weight As Integer, style As LineStyle)
            Me.Color = color : Me.Weight = weight : Me.Style = style
        End Sub
    End Class

    Public Structure Point3d
        Public Property X As Single
        Public Property Y As Single
        Public Property Z As Single

        Public Sub New(x As Single, y As Single, z As Single)
            Me.X = x : Me.Y = y : Me.Z = z
        End Sub
    End Structure

    ''' <summary>A fill: a colour (or two for a gradient).</summary>
    Public Class Backdrop
        Public Property Style As BackdropStyle = BackdropStyle.SolidColor
        Public Property Color As System.Drawing.Color
        Public Property Color2 As System.Drawing.Color
        Public Property Gradient As GradientType

        Public Sub New(color As System.Drawing.Color)
            Me.Color = color : Color2 = color
        End Sub

        Public Sub New(gradient As GradientType, color As System.Drawing.Color, color2 As System.Drawing.Color)
            Me.Gradient = gradient : Me.Color = color : Me.Color2 = color2
        End Sub

        ''' <summary>
        ''' The hatch, picture and putStyle arguments are dropped here, unlike ActiveReports, whose
        ''' Backdrop keeps a pattern and a picture with its put style.
        ''' </summary>
        Public Sub New(style As BackdropStyle, color As System.Drawing.Color, color2 As System.Drawing.Color, gradient As GradientType, hatch As HatchStyle, picture As Image, putStyle As PicturePutStyle)
            Me.Style = style : Me.Color = color : Me.Color2 = color2 : Me.Gradient = gradient
        End Sub
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Chart

    Public Enum AxisType
        Numerical = 0
        Categorical = 1
        Logarithmic = 2
    End Enum

    Public Enum ChartType
        ''' <summary>
        ''' Only Bar2D is defined in this stub; ActiveReports' ChartType has many more kinds, such
        ''' as line, area and pie charts.
        ''' </summary>
        Bar2D = 0
    End Enum

    Public Enum ColorPalette
        [Default] = 0
        OliveGreen = 11
    End Enum

    Public Enum Alignment
        Center = 0
        Left = 1
        Right = 2
        Top = 3
        Bottom = 4
    End Enum

    Public Enum LightType
        Ambient = 0
        InfiniteDirectional = 1
    End Enum

    Public Enum UIOptions
        None = 0
        ForceHitTesting = 4
    End Enum

    Public Class FontInfo
        Public Property Color As Color
        Public Property Font As Font
        Public Property Angle As Single

        Public Sub New(color As Color, font As Font, Optional angle As Single = 0)
            Me.Color = color : Me.Font = font : Me.Angle = angle
        End Sub
    End Class

    Public Class Tick
        ''' <summary>
        ''' Only Step and Visible are kept; the grid line, tick line and length are dropped, while
        ''' ActiveReports' Tick keeps them as properties.
        ''' </summary>
        Public Sub New(gridLine As Graphics.Line, tickLine As Graphics.Line, [step] As Double, length As Single, visible As Boolean)
            Me.Step = [step] : Me.Visible = visible
        End Sub
        Public Property [Step] As Double
        Public Property Visible As Boolean
    End Class

    Public Class Border
        ''' <summary>
        ''' The shadow size and colour are dropped here, unlike ActiveReports, whose Border keeps
        ''' both.
        ''' </summary>
        Public Sub New(line As Graphics.Line, shadow As Integer, shadowColor As Color)
            Me.Line = line
        End Sub
        Public Property Line As Graphics.Line
    End Class

    Public Class BackdropItem
        Inherits Graphics.Backdrop

        ''' <summary>
        ''' The alpha argument is ignored in this stub.
        ''' </summary>
        Public Sub New(style As Graphics.BackdropStyle, color As Color, color2 As Color, gradient As Graphics.GradientType, hatch As HatchStyle, picture As Image, putStyle As Graphics.PicturePutStyle, Optional alpha As Byte = 255)
            MyBase.New(style, color, color2, gradient, hatch, picture, putStyle)
        End Sub
    End Class

    Public Class Light
        ''' <summary>
        ''' This stub keeps none of the light's position, type or ambient value.
        ''' </summary>
        Public Sub New(position As Graphics.Point3d, type As LightType, ambient As Single)
        End Sub
    End Class

    Public Class Projection
        ''' <summary>
        ''' This stub keeps none of the projection's type, angles or depth.
        ''' </summary>
        Public Sub New(type As Graphics.ProjectionType, horizontal As Single, vertical As Single, rotation As Single, zDepth As Single)
        End Sub
    End Class

    Public Class KeyValuePair
        Public Property Key As String
        Public Property Value As Object

        Public Sub New(key As String, value As Object)
            Me.Key = key : Me.Value = value
        End Sub
    End Class

    Public Class CustomProperties
        Inherits List(Of KeyValuePair)

        Public Sub New(items As KeyValuePair())
            AddRange(items)
        End Sub
    End Class

    ''' <summary>A chart element with a name.</summary>
    Public Class DrawCustomizableComponent
        Public Property Name As String = ""
        ''' <summary>Saved layout XML of the element; kept as given.</summary>
        Public Property Xml As String
    End Class

    Public Class AxisBase
        Inherits DrawCustomizableComponent
        Public Property Visible As Boolean = True
        Public Property Title As String = ""
        Public Property TitleFont As FontInfo
        Public Property LabelFont As FontInfo
        Public Property LabelsVisible As Boolean = True
        Public Property Line As Graphics.Line
        Public Property MajorTick As Tick
        Public Property MinorTick As Tick
    End Class

    Public Class Axis
        Inherits AxisBase
        Public Property AxisType As AxisType
        Public Property LabelsGap As Integer
        Public Property Position As Double
        Public Property TickOffset As Double
    End Class

    Public Class ChartArea
        Inherits DrawCustomizableComponent
        Public Property AntiAliasMode As Graphics.AntiAliasMode
        Public ReadOnly Property Axes As New List(Of AxisBase)
        Public Property Backdrop As Graphics.Backdrop
        Public Property Border As Border
        Public Property Light As Light
        Public Property Projection As Projection
    End Class

    Public Class Title
        Inherits DrawCustomizableComponent
        Public Property Alignment As Alignment
        Public Property Border As Border
        Public Property DockArea As ChartArea
        Public Property Font As FontInfo
        Public Property Text As String = ""
    End Class

    Public Class Legend
        Inherits DrawCustomizableComponent
        Public Property DockArea As ChartArea
        Public Property Header As Title
        Public Property Footer As Title
    End Class

    Public Class LabelInfo
        ''' <summary>
        ''' Only the format string is kept; the line, backdrop, font, alignment and anti-alias
        ''' settings are dropped in this stub.
        ''' </summary>
        Public Sub New(line As Graphics.Line, backdrop As Graphics.Backdrop, font As FontInfo, format As String, alignment As Alignment, antiAlias As Graphics.AntiAliasMode)
            Me.Format = format
        End Sub
        Public Property Format As String
    End Class

    Public Class Marker
        Public Property Backdrop As Graphics.Backdrop
        Public Property Label As LabelInfo
        Public Property Line As Graphics.Line
        Public Property Size As Integer
    End Class

    ''' <summary>The Y values of a point.</summary>
    Public Class DoubleArray
        Inherits List(Of Double)
    End Class

    Public Class DataPoint
        Public Property XValue As Object
        Public ReadOnly Property YValues As New DoubleArray
        Public Property Backdrop As Graphics.Backdrop
        Public Property DisplayInLegend As Boolean = True
        Public Property LegendText As String = ""
    End Class

    Public Class DataPointCollection
        Inherits List(Of DataPoint)
    End Class

    Public Class Series
        Inherits DrawCustomizableComponent
        Private _points As New DataPointCollection
        Private _boundTo As Object

        Public Property AxisX As AxisBase
        Public Property AxisY As AxisBase
        Public Property ChartArea As ChartArea
        Public Property ColorPalette As ColorPalette
        Public Property Legend As Legend
        Public Property LegendText As String = ""
        Public Property Properties As CustomProperties
        Public Property Type As ChartType
        Public Property ValueMemberX As String = ""
        Public Property ValueMembersY As String = ""
        Public Property Marker As Marker
        Friend Property Owner As SectionReportModel.ChartControl

        ''' <summary>The points: read from the chart's DataSource through ValueMemberX/ValueMembersY when those are set.</summary>
        Public ReadOnly Property Points As DataPointCollection
            Get
                Dim ds = If(Owner Is Nothing, Nothing, Owner.DataSource)
                If ds IsNot Nothing AndAlso ds IsNot _boundTo AndAlso ValueMembersY <> "" Then
                    _boundTo = ds
                    _points = New DataPointCollection
                    Dim data = DataRows.Open(ds, "")
                    For i = 0 To data.Rows.Count - 1
                        Dim p As New DataPoint With {.XValue = data.Read(data.Rows(i), ValueMemberX)}
                        For Each m In ValueMembersY.Split(","c)
                            Dim v = data.Read(data.Rows(i), m.Trim())
                            p.YValues.Add(If(v Is Nothing OrElse TypeOf v Is DBNull, 0, Convert.ToDouble(v)))
                        Next
                        p.LegendText = Convert.ToString(p.XValue)
                        _points.Add(p)
                    Next
                End If
                Return _points
            End Get
        End Property

        Friend ReadOnly Property IsPie As Boolean
            Get
                ' In this stub a series counts as a pie only when its custom properties name
                ' HoleSize or ExplodeFactor, and its Type is never read, whereas ActiveReports
                ' takes the chart kind from the series type.
                Return Properties IsNot Nothing AndAlso Properties.Any(Function(p) p.Key = "HoleSize" OrElse p.Key = "ExplodeFactor")
            End Get
        End Property
    End Class

    Public Class SeriesCollection
        Inherits List(Of Series)
        Private ReadOnly _owner As SectionReportModel.ChartControl

        Friend Sub New(owner As SectionReportModel.ChartControl)
            _owner = owner
        End Sub

        Public Overloads Sub Add(s As Series)
            s.Owner = _owner
            MyBase.Add(s)
        End Sub

        Public Overloads Sub AddRange(items As Series())
            For Each s In items
                Add(s)
            Next
        End Sub
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.SectionReportModel

    Public Class ChartControl
        Inherits ARControl

        Public Sub New()
            Series = New Chart.SeriesCollection(Me)
        End Sub

        Public Property AutoRefresh As Boolean
        Public Property Backdrop As Chart.Graphics.Backdrop
        Public Property BackdropOptions As String
        Public Property ChartBorder As Chart.Border
        Public Property ChartBorderOptions As String
        Public Property ColorPalette As Chart.ColorPalette
        Public Property DataSource As Object
        Public Property GridLayoutOptions As String
        Public Property UIOptions As Chart.UIOptions
        Public ReadOnly Property ChartAreas As New List(Of Chart.ChartArea)
        Public ReadOnly Property Series As Chart.SeriesCollection
        Public ReadOnly Property Legends As New List(Of Chart.Legend)
        Public ReadOnly Property Titles As New List(Of Chart.Title)

        Private Shared ReadOnly Palette As Color() = {Color.SteelBlue, Color.OliveDrab, Color.IndianRed, Color.Goldenrod, Color.MediumPurple, Color.CadetBlue, Color.Sienna, Color.SeaGreen, Color.Orchid, Color.SlateGray}

        ''' <summary>The chart as an image: titles, then pie slices or bars of the first series, with a legend.</summary>
        Friend Function DrawChart() As Image
            Dim bmp As New Bitmap(Math.Max(1, CInt(Width * 150)), Math.Max(1, CInt(Height * 150)))
            bmp.SetResolution(150, 150)
            Using g = System.Drawing.Graphics.FromImage(bmp)
                g.SmoothingMode = SmoothingMode.AntiAlias
                g.Clear(Color.White)
                Dim top = 4.0!
                Using titleFont As New Font("Arial", 10, FontStyle.Bold)
                    For Each t In Titles.Where(Function(x) Not String.IsNullOrEmpty(x.Text))
                        g.DrawString(t.Text, If(t.Font?.Font, titleFont), Brushes.Black, 4, top)
                        top += 20
                    Next
                End Using
                ' Only the first series is drawn, flat and in 2D, and the chart areas, axes,
                ' backdrops, borders and legend settings are not applied; ActiveReports draws
                ' every series with its configured areas, axes and styling.
                Dim s = Series.FirstOrDefault()
                If s Is Nothing Then Return bmp
                Dim pts = s.Points.ToList()
                If pts.Count = 0 Then Return bmp
                Dim legendWidth = bmp.Width \ 3
                Dim area As New RectangleF(8, top + 4, bmp.Width - legendWidth - 16, bmp.Height - top - 12)
                Dim colorOf = Function(i As Integer) If(pts(i).Backdrop IsNot Nothing, pts(i).Backdrop.Color, Palette(i Mod Palette.Length))
                Using f As New Font("Arial", 7)
                    If s.IsPie Then
                        Dim total = pts.Sum(Function(p) If(p.YValues.Count > 0, Math.Abs(p.YValues(0)), 0))
                        Dim d = Math.Min(area.Width, area.Height)
                        Dim start = -90.0!
                        For i = 0 To pts.Count - 1
                            Dim v = If(pts(i).YValues.Count > 0, Math.Abs(pts(i).YValues(0)), 0)
                            Dim sweep = If(total = 0, 0, CSng(v / total * 360))
                            Using b As New SolidBrush(colorOf(i))
                                If sweep > 0 Then g.FillPie(b, area.X, area.Y, d, d, start, sweep)
                            End Using
                            start += sweep
                        Next
                    Else
                        Dim max = Math.Max(1.0, pts.Max(Function(p) If(p.YValues.Count > 0, p.YValues(0), 0)))
                        Dim w = area.Width / pts.Count
                        For i = 0 To pts.Count - 1
                            Dim v = If(pts(i).YValues.Count > 0, pts(i).YValues(0), 0)
                            Dim h = CSng(Math.Max(0, v) / max * (area.Height - 12))
                            Using b As New SolidBrush(colorOf(i))
                                g.FillRectangle(b, area.X + i * w + w * 0.1!, area.Bottom - 12 - h, w * 0.8!, h)
                            End Using
                            g.DrawString(v.ToString("0.##"), f, Brushes.Black, area.X + i * w, area.Bottom - 24 - h)
                        Next
                    End If
                    Dim ly = area.Y
                    For i = 0 To pts.Count - 1
                        If Not pts(i).DisplayInLegend Then Continue For
                        Using b As New SolidBrush(colorOf(i))
                            g.FillRectangle(b, area.Right + 8, ly + 2, 10, 10)
                        End Using
                        g.DrawString(If(pts(i).LegendText, Convert.ToString(pts(i).XValue)), f, Brushes.Black, New RectangleF(area.Right + 22, ly, legendWidth - 14, 28))
                        ly += 16
                    Next
                End Using
            End Using
            Return bmp
        End Function
    End Class

End Namespace
