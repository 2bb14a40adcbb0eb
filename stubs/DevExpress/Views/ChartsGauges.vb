' Stand-in for DevExpress XtraCharts and XtraGauges: plain replacements built on WinForms drawing,
' with only the members the programs call. A ChartControl draws its titles and the points of its
' series (and of its DataSource's rows through the series template) as bars; a GaugeControl draws its circular gauges: scale ranges, ticks, labels and a needle
' at the scale's value.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Globalization
Imports System.Windows.Forms

Namespace DevExpress.XtraCharts

    Public Enum ChartTitleDockStyle
        Top
        Bottom
        Left
        Right
    End Enum

    Public Class ChartTitle
        Public Property Text As String = ""
        Public Property Alignment As StringAlignment = StringAlignment.Center
        Public Property Dock As ChartTitleDockStyle = ChartTitleDockStyle.Top
        Public Property Antialiasing As Boolean
        Public Property Font As Font = New Font("Tahoma", 12)
        Public Property TextColor As Color = Color.Black
        Public Property Visible As Boolean = True
    End Class

    Public Class ChartTitleCollection
        Inherits System.Collections.ObjectModel.Collection(Of ChartTitle)
        Public Sub AddRange(titles As ChartTitle())
            For Each t In titles
                Add(t)
            Next
        End Sub
    End Class

    Public Class SeriesLabelBase
        Public Property Visible As Boolean = True
        Public Property LineVisible As Boolean
        Public Property TextPattern As String = ""
    End Class

    Public Class SideBySideBarSeriesLabel
        Inherits SeriesLabelBase
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SeriesPoint
        Public Sub New(argument As Object, ParamArray values As Double())
            Me.Argument = Convert.ToString(argument, CultureInfo.CurrentCulture)
            Me.Values = values
        End Sub
        Public Property Argument As String
        Public Property Values As Double()
        Public Property Color As Color
    End Class

    Public Class SeriesPointCollection
        Inherits System.Collections.ObjectModel.Collection(Of SeriesPoint)
        Public Sub AddRange(points As SeriesPoint())
            For Each p In points
                Add(p)
            Next
        End Sub
    End Class

    Public Class Series
        Public Sub New()
        End Sub
        ''' <summary>
        ''' viewType is ignored in this stub and every series is drawn as bars. In XtraCharts the
        ''' view type decides how a series is drawn.
        ''' </summary>
        Public Sub New(name As String, viewType As Integer)
            Me.Name = name
        End Sub
        Public Property Name As String = ""
        Public ReadOnly Property Points As New SeriesPointCollection
        Public Property Label As SeriesLabelBase = New SideBySideBarSeriesLabel()
        Public Property ArgumentDataMember As String = ""
        Public Property ValueDataMembersSerializable As String = ""
        Public Property DataSource As Object
        Public Property Visible As Boolean = True
        Public Property Color As Color
    End Class

    Public Class SeriesCollection
        Inherits System.Collections.ObjectModel.Collection(Of Series)
        Public Sub AddRange(items As Series())
            For Each s In items
                Add(s)
            Next
        End Sub
    End Class

    Public Class ChartOptionsPrint
        Public Property SizeMode As Printing.PrintSizeMode = Printing.PrintSizeMode.None
    End Class

    ''' <summary>Draws the titles and the series points as bars (one colour per series).</summary>
    Public Class ChartControl
        Inherits Control
        Implements ISupportInitialize

        Private Shared ReadOnly Palette As Color() = {Color.SteelBlue, Color.IndianRed, Color.SeaGreen, Color.Goldenrod, Color.MediumPurple, Color.DarkCyan, Color.Chocolate}

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
            Size = New Size(300, 200)
        End Sub

        Public ReadOnly Property Series As New SeriesCollection
        Public ReadOnly Property Titles As New ChartTitleCollection
        Public ReadOnly Property SeriesTemplate As New Series
        Public ReadOnly Property OptionsPrint As New ChartOptionsPrint
        Public Property DataSource As Object
        Public Property SeriesDataMember As String = ""

        Public Property SeriesSerializable As Series()
            Get
                Return Series.ToArray()
            End Get
            Set(value As Series())
                Series.Clear()
                If value IsNot Nothing Then Series.AddRange(value)
                Invalidate()
            End Set
        End Property

        ''' <summary>A copy with the same series, titles and size.</summary>
        Public Function Clone() As Object
            Dim c As New ChartControl() With {.Size = Size, .BackColor = BackColor}
            For Each s In Series
                c.Series.Add(s)
            Next
            For Each t In Titles
                c.Titles.Add(t)
            Next
            Return c
        End Function

        Public Sub ExportToImage(filePath As String, format As ImageFormat)
            Using bmp = RenderImage(Math.Max(Width, 1), Math.Max(Height, 1))
                bmp.Save(filePath, format)
            End Using
        End Sub

        Public Sub RefreshData()
            Invalidate()
        End Sub

        Friend Function RenderImage(w As Integer, h As Integer) As Bitmap
            Dim bmp As New Bitmap(w, h)
            Using g = Graphics.FromImage(bmp)
                Draw(g, New Rectangle(0, 0, w, h))
            End Using
            Return bmp
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Draw(e.Graphics, ClientRectangle)
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            Invalidate()
        End Sub

        Private Sub Draw(g As Graphics, bounds As Rectangle)
            g.Clear(BackColor)
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim area = bounds
            ' Only visible titles docked at the top are drawn in this stub. Titles docked at the
            ' bottom, left or right are skipped, unlike XtraCharts, which places them on those
            ' edges.
            For Each t In Titles.Where(Function(x) x.Visible AndAlso x.Dock = ChartTitleDockStyle.Top)
                Dim sz = g.MeasureString(t.Text, t.Font, area.Width)
                Dim sf As New StringFormat() With {.Alignment = t.Alignment}
                g.DrawString(t.Text, t.Font, New SolidBrush(t.TextColor), New RectangleF(area.X, area.Y, area.Width, sz.Height), sf)
                area = New Rectangle(area.X, area.Y + CInt(sz.Height) + 4, area.Width, area.Height - CInt(sz.Height) - 4)
            Next
            Dim shown = Series.Where(Function(s) s.Visible AndAlso s.Points.Count > 0).ToList()
            ' a DataSource draws one series of the template: a point per row, its argument and value by the template's members
            If TypeOf DataSource Is IEnumerable AndAlso SeriesTemplate.ArgumentDataMember <> "" AndAlso SeriesTemplate.ValueDataMembersSerializable <> "" Then
                Dim bound As New Series With {.Label = SeriesTemplate.Label, .Color = SeriesTemplate.Color}
                For Each row In CType(DataSource, IEnumerable)
                    Dim arg = TypeDescriptor.GetProperties(row)(SeriesTemplate.ArgumentDataMember)
                    Dim val = TypeDescriptor.GetProperties(row)(SeriesTemplate.ValueDataMembersSerializable.Split(";"c)(0))
                    If arg IsNot Nothing AndAlso val IsNot Nothing AndAlso val.GetValue(row) IsNot Nothing Then bound.Points.Add(New SeriesPoint(arg.GetValue(row), Convert.ToDouble(val.GetValue(row), CultureInfo.InvariantCulture)))
                Next
                If bound.Points.Count > 0 Then shown.Add(bound)
            End If
            If shown.Count = 0 Then Return
            Dim args = shown.SelectMany(Function(s) s.Points.Select(Function(p) p.Argument)).Distinct().ToList()
            Dim maxV = Math.Max(1.0, shown.SelectMany(Function(s) s.Points.Select(Function(p) If(p.Values.Length > 0, p.Values(0), 0))).Max())
            Dim plot = New Rectangle(area.X + 40, area.Y + 10, area.Width - 50, area.Height - 40)
            If plot.Width <= 0 OrElse plot.Height <= 0 Then Return
            g.DrawLine(Pens.Gray, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
            g.DrawLine(Pens.Gray, plot.Left, plot.Top, plot.Left, plot.Bottom)
            Using f As New Font("Tahoma", 7)
                g.DrawString(maxV.ToString("0.##", CultureInfo.CurrentCulture), f, Brushes.Black, area.X, plot.Top)
                Dim slot = plot.Width / Math.Max(1, args.Count)
                Dim barW = CSng(slot * 0.8 / shown.Count)
                For a = 0 To args.Count - 1
                    For si = 0 To shown.Count - 1
                        Dim p = shown(si).Points.FirstOrDefault(Function(pt) pt.Argument = args(a))
                        If p Is Nothing OrElse p.Values.Length = 0 Then Continue For
                        ' A negative value gives no bar in this stub because the height is clamped
                        ' at zero. XtraCharts draws such bars below the zero line.
                        Dim hgt = CSng(plot.Height * Math.Max(0, p.Values(0)) / maxV)
                        Dim x = CSng(plot.Left + a * slot + slot * 0.1 + si * barW)
                        Dim c = If(Not p.Color.IsEmpty, p.Color, If(Not shown(si).Color.IsEmpty, shown(si).Color, Palette(si Mod Palette.Length)))
                        Using b As New SolidBrush(c)
                            g.FillRectangle(b, x, plot.Bottom - hgt, barW, hgt)
                        End Using
                        ' The label's TextPattern is never used in this stub: the value is always
                        ' printed with the 0.## format.
                        If shown(si).Label IsNot Nothing AndAlso shown(si).Label.Visible Then
                            g.DrawString(p.Values(0).ToString("0.##", CultureInfo.CurrentCulture), f, Brushes.Black, x, plot.Bottom - hgt - 12)
                        End If
                    Next
                    g.DrawString(args(a), f, Brushes.Black, New RectangleF(CSng(plot.Left + a * slot), plot.Bottom + 2, CSng(slot), 28), New StringFormat() With {.Alignment = StringAlignment.Center})
                Next
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraCharts.Printing

    Public Enum PrintSizeMode
        None
        Stretch
        Zoom
    End Enum

End Namespace

Namespace DevExpress.XtraCharts.Native
    Public Class ChartDataHelper
    End Class
End Namespace

Namespace DevExpress.XtraGauges.Core.Base

    Public Structure PointF2D
        Public Sub New(x As Single, y As Single)
            Me.X = x
            Me.Y = y
        End Sub
        Public Property X As Single
        Public Property Y As Single
    End Structure

End Namespace

Namespace DevExpress.XtraGauges.Core.Drawing

    ''' <summary>A solid brush given as "Color:#RRGGBB" or "Color:Name".</summary>
    Public Class SolidBrushObject
        Public Sub New()
        End Sub
        Public Sub New(text As String)
            Dim s = If(text, "").Trim()
            If s.StartsWith("Color:", StringComparison.OrdinalIgnoreCase) Then s = s.Substring(6)
            Try
                Color = If(s.StartsWith("#"), ColorTranslator.FromHtml(s), Color.FromName(s))
            Catch ex As Exception
                Color = Color.Black
            End Try
        End Sub
        Public Sub New(color As Color)
            Me.Color = color
        End Sub
        Public Property Color As Color = Color.Black
    End Class

End Namespace

Namespace DevExpress.XtraGauges.Core.Model

    Public Enum BackgroundLayerShapeType
        ArcScale_CircularFull4
        CircularFull_Style1
    End Enum

    Public Enum NeedleShapeType
        CircularFull4
        CircularFull_Style1
    End Enum

    Public Enum SpindleCapShapeType
        Style4
        CircularFull_Style1
    End Enum

    Public Enum TickmarkShapeType
        CircularRectangular4
        CircularSquare4
        Circular_Style1_1
    End Enum

    Public Enum LabelOrientation
        [Default]
        Oriented
        LeftToRight
    End Enum

    Public Enum EasingMode
        EaseIn
        EaseOut
        EaseInOut
    End Enum

    Public Interface IEasingFunction
        Function Ease(t As Double) As Double
    End Interface

    Public Class BackEase
        Implements IEasingFunction
        Public Function Ease(t As Double) As Double Implements IEasingFunction.Ease
            Return t * t * t - t * 0.3 * Math.Sin(t * Math.PI)
        End Function
    End Class

    Public Class CircleEase
        Implements IEasingFunction
        Public Function Ease(t As Double) As Double Implements IEasingFunction.Ease
            Return 1 - Math.Sqrt(1 - t * t)
        End Function
    End Class

    Public Interface ILabel
    End Interface

    Public Interface IRange
    End Interface

    Public Class TextAppearance
        Public Property TextBrush As Drawing.SolidBrushObject = New Drawing.SolidBrushObject(Color.Black)
        Public Property Font As Font = New Font("Tahoma", 8)
    End Class

    Public Class RangeAppearance
        Public Property ContentBrush As Drawing.SolidBrushObject = New Drawing.SolidBrushObject(Color.Gray)
    End Class

    Public Class ScaleLabel
        Implements ILabel
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property FormatString As String = "{0}"
        Public Property Position As Base.PointF2D
        Public ReadOnly Property AppearanceText As New TextAppearance
    End Class

    Public Class ArcScaleRange
        Implements IRange
        Public Property Name As String = ""
        Public Property StartValue As Single
        Public Property EndValue As Single
        Public Property StartThickness As Single = 10
        Public Property EndThickness As Single = 10
        Public Property ShapeOffset As Single
        Public ReadOnly Property AppearanceRange As New RangeAppearance
    End Class

    Public Class MajorTickmark
        Public Property FormatString As String = "{0}"
        Public Property ShapeOffset As Single
        Public Property ShapeType As TickmarkShapeType
        Public Property TextOrientation As LabelOrientation
        Public Property ShowText As Boolean = True
    End Class

    Public Class MinorTickmark
        Public Property ShapeOffset As Single
        Public Property ShapeType As TickmarkShapeType
    End Class

End Namespace

Namespace DevExpress.XtraGauges.Base

    Public Interface IGauge
    End Interface

End Namespace

Namespace DevExpress.XtraGauges.Win.Base
    Public Class GaugeBase
    End Class
End Namespace

Namespace DevExpress.XtraGauges.Win.Gauges.Circular

    Public Class GaugeComponent
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String = ""
        Public Property ZOrder As Integer
        Friend Owner As CircularGauge
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A circular scale; setting Value moves the needle.</summary>
    Public Class ArcScaleComponent
        Inherits GaugeComponent

        Private _value As Single

        Public Property Center As XtraGauges.Core.Base.PointF2D = New XtraGauges.Core.Base.PointF2D(125, 125)
        Public Property StartAngle As Single = -240
        Public Property EndAngle As Single = 60
        Public Property MinValue As Single
        Public Property MaxValue As Single = 100
        Public Property MajorTickCount As Integer = 11
        Public Property MinorTickCount As Integer = 4
        Public Property RadiusX As Single = 107
        Public Property RadiusY As Single = 107
        ''' <summary>
        ''' EnableAnimation, EasingMode and EasingFunction are only stored in this stub, and the
        ''' Value setter moves the needle at once. XtraGauges animates the needle to a new value
        ''' when EnableAnimation is set.
        ''' </summary>
        Public Property EnableAnimation As Boolean
        Public Property EasingMode As XtraGauges.Core.Model.EasingMode
        Public Property EasingFunction As XtraGauges.Core.Model.IEasingFunction
        Public ReadOnly Property AppearanceTickmarkText As New XtraGauges.Core.Model.TextAppearance
        Public ReadOnly Property MajorTickmark As New XtraGauges.Core.Model.MajorTickmark
        Public ReadOnly Property MinorTickmark As New XtraGauges.Core.Model.MinorTickmark
        Public ReadOnly Property Labels As New GaugeItemCollection(Of XtraGauges.Core.Model.ILabel)
        Public ReadOnly Property Ranges As New GaugeItemCollection(Of XtraGauges.Core.Model.IRange)

        Public Property Value As Single
            Get
                Return _value
            End Get
            Set(v As Single)
                _value = Math.Max(MinValue, Math.Min(MaxValue, v))
                If Owner IsNot Nothing Then Owner.Changed()
            End Set
        End Property

        Friend Function AngleOf(v As Single) As Single
            Dim span = MaxValue - MinValue
            If span = 0 Then Return StartAngle
            Return StartAngle + (EndAngle - StartAngle) * (v - MinValue) / span
        End Function
    End Class

    Public Class ArcScaleBackgroundLayerComponent
        Inherits GaugeComponent
        Public Property ArcScale As ArcScaleComponent
        Public Property ShapeType As XtraGauges.Core.Model.BackgroundLayerShapeType
    End Class

    Public Class ArcScaleNeedleComponent
        Inherits GaugeComponent
        Public Property ArcScale As ArcScaleComponent
        Public Property ShapeType As XtraGauges.Core.Model.NeedleShapeType
        Public Property StartOffset As Single
        Public Property EndOffset As Single
    End Class

    Public Class ArcScaleSpindleCapComponent
        Inherits GaugeComponent
        Public Property ArcScale As ArcScaleComponent
        Public Property ShapeType As XtraGauges.Core.Model.SpindleCapShapeType
        Public Property Size As SizeF = New SizeF(25, 25)
    End Class

    Public Class GaugeItemCollection(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)
        Friend Owner As CircularGauge
        Public Sub AddRange(items As T())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            Dim gc = TryCast(item, GaugeComponent)
            If gc IsNot Nothing Then gc.Owner = Owner
        End Sub
    End Class

    ''' <summary>A round gauge made of scales, ranges, needles and a spindle cap.</summary>
    Public Class CircularGauge
        Inherits Component
        Implements XtraGauges.Base.IGauge, ISupportInitialize

        Friend Control As Win.GaugeControl

        Public Sub New()
            BackgroundLayers = New GaugeItemCollection(Of ArcScaleBackgroundLayerComponent) With {.Owner = Me}
            Scales = New GaugeItemCollection(Of ArcScaleComponent) With {.Owner = Me}
            Needles = New GaugeItemCollection(Of ArcScaleNeedleComponent) With {.Owner = Me}
            SpindleCaps = New GaugeItemCollection(Of ArcScaleSpindleCapComponent) With {.Owner = Me}
        End Sub

        Public Property Name As String = ""
        Public Property Bounds As Rectangle = New Rectangle(0, 0, 250, 250)
        Public ReadOnly Property BackgroundLayers As GaugeItemCollection(Of ArcScaleBackgroundLayerComponent)
        Public ReadOnly Property Scales As GaugeItemCollection(Of ArcScaleComponent)
        Public ReadOnly Property Needles As GaugeItemCollection(Of ArcScaleNeedleComponent)
        Public ReadOnly Property SpindleCaps As GaugeItemCollection(Of ArcScaleSpindleCapComponent)

        Friend Sub Changed()
            If Control IsNot Nothing Then Control.Invalidate()
        End Sub

        ''' <summary>Draws the gauge in its 250×250 model space, scaled into Bounds.</summary>
        Friend Sub Draw(g As Graphics)
            Dim state = g.Save()
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.TranslateTransform(Bounds.X, Bounds.Y)
            g.ScaleTransform(Bounds.Width / 250.0F, Bounds.Height / 250.0F)
            If BackgroundLayers.Count > 0 Then
                ' Every background layer gives the same plain circle whatever its ShapeType.
                ' Needles and spindle caps below likewise ignore their ShapeType, whereas
                ' XtraGauges draws the chosen shape.
                g.FillEllipse(Brushes.WhiteSmoke, 4, 4, 242, 242)
                g.DrawEllipse(Pens.DimGray, 4, 4, 242, 242)
            End If
            For Each sc In Scales
                Dim c = New PointF(sc.Center.X, sc.Center.Y)
                ' RadiusY is ignored in this stub, so the scale is always a circle of radius
                ' RadiusX. In XtraGauges the two radii can differ.
                Dim r = sc.RadiusX
                For Each rg In sc.Ranges.OfType(Of XtraGauges.Core.Model.ArcScaleRange)()
                    Dim a1 = sc.AngleOf(rg.StartValue), a2 = sc.AngleOf(rg.EndValue)
                    ' Only StartThickness sets the pen width, so a range never tapers toward
                    ' EndThickness as it does in XtraGauges.
                    Using p As New Pen(rg.AppearanceRange.ContentBrush.Color, Math.Max(1, rg.StartThickness))
                        Dim rr = r - rg.ShapeOffset - rg.StartThickness / 2
                        g.DrawArc(p, c.X - rr, c.Y - rr, 2 * rr, 2 * rr, a1, a2 - a1)
                    End Using
                Next
                Using tickPen As New Pen(Color.DimGray, 2), textBrush As New SolidBrush(sc.AppearanceTickmarkText.TextBrush.Color)
                    ' Only major ticks are drawn in this stub. MinorTickCount and MinorTickmark
                    ' are never used, unlike XtraGauges, which draws minor ticks between the major
                    ' ones.
                    Dim n = Math.Max(2, sc.MajorTickCount)
                    For i = 0 To n - 1
                        Dim v = sc.MinValue + (sc.MaxValue - sc.MinValue) * i / (n - 1)
                        Dim ang = sc.AngleOf(CSng(v)) * Math.PI / 180
                        Dim r1 = r + sc.MajorTickmark.ShapeOffset, r2 = r1 + 8
                        g.DrawLine(tickPen, CSng(c.X + r1 * Math.Cos(ang)), CSng(c.Y + r1 * Math.Sin(ang)), CSng(c.X + r2 * Math.Cos(ang)), CSng(c.Y + r2 * Math.Sin(ang)))
                        If sc.MajorTickmark.ShowText Then
                            Dim t = String.Format(CultureInfo.CurrentCulture, If(String.IsNullOrEmpty(sc.MajorTickmark.FormatString), "{0}", sc.MajorTickmark.FormatString), v)
                            Dim rt = r1 - 14
                            Dim sz = g.MeasureString(t, sc.AppearanceTickmarkText.Font)
                            g.DrawString(t, sc.AppearanceTickmarkText.Font, textBrush, CSng(c.X + rt * Math.Cos(ang) - sz.Width / 2), CSng(c.Y + rt * Math.Sin(ang) - sz.Height / 2))
                        End If
                    Next
                End Using
                For Each lb In sc.Labels.OfType(Of XtraGauges.Core.Model.ScaleLabel)()
                    Dim t As String
                    Try
                        t = String.Format(CultureInfo.CurrentCulture, lb.FormatString, lb.Text, sc.Value)
                    Catch ex As FormatException
                        t = lb.Text
                    End Try
                    Using b As New SolidBrush(lb.AppearanceText.TextBrush.Color)
                        Dim sz = g.MeasureString(t, lb.AppearanceText.Font)
                        g.DrawString(t, lb.AppearanceText.Font, b, lb.Position.X - sz.Width / 2, lb.Position.Y - sz.Height / 2)
                    End Using
                Next
            Next
            For Each nd In Needles
                Dim sc = If(nd.ArcScale, Scales.FirstOrDefault())
                If sc Is Nothing Then Continue For
                Dim ang = sc.AngleOf(sc.Value) * Math.PI / 180
                Dim len = sc.RadiusX - nd.EndOffset - 10
                Using p As New Pen(Color.FromArgb(200, 40, 40), 4) With {.EndCap = LineCap.Triangle}
                    g.DrawLine(p, sc.Center.X, sc.Center.Y, CSng(sc.Center.X + len * Math.Cos(ang)), CSng(sc.Center.Y + len * Math.Sin(ang)))
                End Using
            Next
            For Each cap In SpindleCaps
                Dim sc = If(cap.ArcScale, Scales.FirstOrDefault())
                If sc Is Nothing Then Continue For
                g.FillEllipse(Brushes.DimGray, sc.Center.X - cap.Size.Width / 2, sc.Center.Y - cap.Size.Height / 2, cap.Size.Width, cap.Size.Height)
            Next
            g.Restore(state)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Changed()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGauges.Win

    Public Class GaugeCollection
        Inherits System.Collections.ObjectModel.Collection(Of XtraGauges.Base.IGauge)
        Friend Owner As GaugeControl
        Public Sub AddRange(gauges As XtraGauges.Base.IGauge())
            For Each g In gauges
                Add(g)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As XtraGauges.Base.IGauge)
            MyBase.InsertItem(index, item)
            Dim cg = TryCast(item, Gauges.Circular.CircularGauge)
            If cg IsNot Nothing Then cg.Control = Owner
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class

    ''' <summary>Draws its gauges.</summary>
    Public Class GaugeControl
        Inherits Control

        Public Sub New()
            DoubleBuffered = True
            Gauges = New GaugeCollection() With {.Owner = Me}
            Size = New Size(250, 250)
        End Sub

        Public ReadOnly Property Gauges As GaugeCollection

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each g In Gauges.OfType(Of Gauges.Circular.CircularGauge)()
                g.Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
