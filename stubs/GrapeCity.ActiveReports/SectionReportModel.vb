' Stand-in for GrapeCity ActiveReports (section reports): the section and control model that report designers build (sections, text boxes, labels, lines, shapes, pictures, barcodes, sub-reports), with only the members the programs call.
Imports System.ComponentModel
Imports System.Drawing

Namespace GrapeCity.ActiveReports.SectionReportModel

    Public Enum SummaryType
        None = 0
        SubTotal = 1
        GrandTotal = 2
        PageTotal = 3
        PageCount = 4
        GroupTotal = 5
    End Enum

    Public Enum SummaryRunning
        None = 0
        Group = 1
        All = 2
    End Enum

    Public Enum SummaryFunc
        Sum = 0
        Avg = 1
        Count = 2
        Min = 3
        Max = 4
        DCount = 5
    End Enum

    ''' <summary>
    ''' Only None, Before and After are defined in this stub; the ActiveReports NewPage enum also
    ''' has BeforeAfter, so code that uses it will not compile against this stub.
    ''' </summary>
    Public Enum NewPage
        None = 0
        Before = 1
        After = 2
    End Enum

    ''' <summary>
    ''' This stub defines only None and After; the ActiveReports NewColumn enum also has Before and
    ''' BeforeAfter, which is why the value 1 is unused here.
    ''' </summary>
    Public Enum NewColumn
        None = 0
        After = 2
    End Enum

    Public Enum GroupKeepTogether
        None = 0
        FirstDetail = 1
        All = 2
    End Enum

    Public Enum RepeatStyle
        None = 0
        OnPage = 1
    End Enum

    Public Enum ColumnDirection
        DownAcross = 0
        AcrossDown = 1
    End Enum

    ''' <summary>
    ''' This stub defines only Clip and Zoom; the ActiveReports SizeModes enum also has Stretch,
    ''' which is why the value 1 is unused here.
    ''' </summary>
    Public Enum SizeModes
        Clip = 0
        Zoom = 2
    End Enum

    Public Enum PictureAlignment
        TopLeft = 0
        Center = 2
    End Enum

    ''' <summary>
    ''' This stub defines only Transparent and Solid; the ActiveReports LineStyle enum also has
    ''' dashed and dotted styles, so code that sets one of those will not compile against this stub.
    ''' </summary>
    Public Enum LineStyle
        Transparent = 0
        Solid = 1
    End Enum

    Public Enum BarCodeStyle
        None = 0
        Code_128auto = 11
        MSI = 20
        QRCode = 40
    End Enum

    ''' <summary>The four border sides of a text control.</summary>
    Public Class Border
        Public Property TopStyle As BorderLineStyle = BorderLineStyle.None
        Public Property BottomStyle As BorderLineStyle = BorderLineStyle.None
        Public Property LeftStyle As BorderLineStyle = BorderLineStyle.None
        Public Property RightStyle As BorderLineStyle = BorderLineStyle.None
        Public Property TopColor As Color = Color.Black
        Public Property BottomColor As Color = Color.Black
        Public Property LeftColor As Color = Color.Black
        Public Property RightColor As Color = Color.Black
    End Class

    ''' <summary>Base of every report control: a name and a rectangle in inches within its section.</summary>
    Public MustInherit Class ARControl
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Visible As Boolean = True
        Public Property Tag As Object
        Public Overridable Property DataField As String = ""
        Public Property Parent As Section

        Public Property Location As PointF
            Get
                Return New PointF(Left, Top)
            End Get
            Set(value As PointF)
                Left = value.X : Top = value.Y
            End Set
        End Property

        Public Property Size As SizeF
            Get
                Return New SizeF(Width, Height)
            End Get
            Set(value As SizeF)
                Width = value.Width : Height = value.Height
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Common part of the controls that print text with a CSS-like style.</summary>
    Public MustInherit Class TextControlBase
        Inherits ARControl

        Public Property Style As String = ""
        Public Property ClassName As String = ""
        Public Overridable Property Text As String = ""
        Public Property Border As New Border
        Public Property Padding As New PaddingEx(0, 0, 0, 0)
        Public Property HyperLink As String
        Public Property MultiLine As Boolean = True
        Public Property WordWrap As Boolean = True
        Public Property Angle As Integer
        Public Property ForeColor As Color = Color.Empty
        Public Property BackColor As Color = Color.Empty
        Friend FontSet As Font

        ''' <summary>The font set on the control, else the one its style gives in its report (never Nothing there).</summary>
        Public Property Font As Font
            Get
                If FontSet Is Nothing AndAlso Parent?.Report IsNot Nothing Then Return Parent.Report.StyleFont(ClassName, Style)
                Return FontSet
            End Get
            Set(value As Font)
                FontSet = value
            End Set
        End Property
        Public Property Alignment As Global.GrapeCity.ActiveReports.Drawing.TextAlignment? = Nothing
        Public Property VerticalAlignment As Global.GrapeCity.ActiveReports.Drawing.VerticalTextAlignment? = Nothing
        Public Property WrapMode As Global.GrapeCity.ActiveReports.Drawing.WrapMode? = Nothing
    End Class

    Public Class Label
        Inherits TextControlBase
    End Class

    Public Class TextBox
        Inherits TextControlBase

        Private _value As Object

        Public Property OutputFormat As String
        Public Property CurrencyCulture As Globalization.CultureInfo
        Public Property SummaryType As SummaryType = SummaryType.None
        Public Property SummaryRunning As SummaryRunning = SummaryRunning.None
        Public Property SummaryFunc As SummaryFunc = SummaryFunc.Sum
        Public Property SummaryGroup As String = ""
        Public Property DistinctField As String = ""
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property ZOrder As Integer

        ''' <summary>The value shown; setting it also sets Text through OutputFormat.</summary>
        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                _value = value
                MyBase.Text = FormatValue(value)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                _value = value
            End Set
        End Property

        Friend Function FormatValue(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If Not String.IsNullOrEmpty(OutputFormat) AndAlso TypeOf value Is IFormattable Then
                Dim culture = If(CurrencyCulture, Globalization.CultureInfo.CurrentCulture)
                Try
                    Return DirectCast(value, IFormattable).ToString(OutputFormat, culture)
                Catch ex As FormatException
                End Try
            End If
            Return Convert.ToString(value)
        End Function
    End Class

    Public Class CheckBox
        Inherits TextControlBase
        Public Property Checked As Boolean
    End Class

    ''' <summary>Page number, page count or run date, from FormatString such as "Strana {PageNumber} z {PageCount}".</summary>
    Public Class ReportInfo
        Inherits TextControlBase
        Public Property FormatString As String = "{PageNumber}"
    End Class

    Public Class Line
        Inherits ARControl
        Public Property X1 As Single
        Public Property X2 As Single
        Public Property Y1 As Single
        Public Property Y2 As Single
        Public Property LineWeight As Single = 1
        Public Property LineColor As Color = Color.Black
        Public Property LineStyle As LineStyle = LineStyle.Solid
    End Class

    Public Class Shape
        Inherits ARControl
        Public Property LineWeight As Single = 1
        Public Property LineColor As Color = Color.Black
        Public Property LineStyle As LineStyle = LineStyle.Solid
        Public Property BackColor As Color = Color.Transparent
        Public Property RoundingRadius As Controls.CornersRadius
    End Class

    ''' <summary>A line drawn down the section from Top to Bottom.</summary>
    Public Class CrossSectionLine
        Inherits ARControl
        Public Property Bottom As Single
        Public Property LineWeight As Single = 1
        Public Property LineColor As Color = Color.Black
    End Class

    ''' <summary>A box drawn in the section between Left/Top and Right/Bottom.</summary>
    Public Class CrossSectionBox
        Inherits ARControl
        Public Property Right As Single
        Public Property Bottom As Single
        Public Property LineWeight As Single = 1
        Public Property LineColor As Color = Color.Black
        Public Property Radius As Controls.CornersRadius
    End Class

    Public Class Picture
        Inherits ARControl
        Private _image As Image
        Public Property Border As New Border
        Public Property HyperLink As String
        Public Property LineColor As Color = Color.Black
        Public Property PictureAlignment As PictureAlignment = PictureAlignment.Center
        Public Property SizeMode As SizeModes = SizeModes.Clip
        Public Property Title As String

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
            End Set
        End Property

        ''' <summary>The picture as encoded bytes (for example from a database column).</summary>
        Public Property ImageBytes As Byte()
            Get
                If _image Is Nothing Then Return Nothing
                Using ms As New IO.MemoryStream
                    _image.Save(ms, Imaging.ImageFormat.Png)
                    Return ms.ToArray
                End Using
            End Get
            Set(value As Byte())
                _image = If(value Is Nothing OrElse value.Length = 0, Nothing, Image.FromStream(New IO.MemoryStream(value)))
            End Set
        End Property

        Public Property ImageData As IO.Stream
            Get
                Dim b = ImageBytes
                Return If(b Is Nothing, Nothing, New IO.MemoryStream(b))
            End Get
            Set(value As IO.Stream)
                _image = If(value Is Nothing, Nothing, Image.FromStream(value))
            End Set
        End Property
    End Class

    Public Class Barcode
        Inherits ARControl

        Public Class Code128Options
            Public Property Dpi As Integer = 96
        End Class

        Public Class QRCodeSettings
            Public Property Model As BarCodes.QRCodeModel = BarCodes.QRCodeModel.Model2
        End Class

        Public Property Style As BarCodeStyle = BarCodeStyle.Code_128auto
        Public Property Text As String = ""
        Public Property Font As Font
        Public Property BackColor As Color = Color.White
        Public Property ForeColor As Color = Color.Black
        Public Property QuietZoneTop As Single
        Public Property QuietZoneBottom As Single
        Public Property QuietZoneLeft As Single
        Public Property QuietZoneRight As Single
        Public Property QRCodeOptions As String = ""
        Public ReadOnly Property Code128 As New Code128Options
        Public ReadOnly Property QRCode As New QRCodeSettings
    End Class

    ''' <summary>Starts a new page after the section that holds it.</summary>
    Public Class PageBreak
        Inherits ARControl
    End Class

    ''' <summary>Runs its Report and prints that report's sections inside this rectangle.</summary>
    Public Class SubReport
        Inherits ARControl
        Public Property Report As SectionReport
        Public Property ReportName As String = ""
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean = True
        Public Property CloseBorder As Boolean
    End Class

    ''' <summary>The controls of a section, by position and by name.</summary>
    Public Class ControlCollection
        Inherits CollectionBase

        Private ReadOnly _owner As Section

        Friend Sub New(owner As Section)
            _owner = owner
        End Sub

        Public Sub Add(control As ARControl)
            control.Parent = _owner
            List.Add(control)
        End Sub

        Public Sub AddRange(controls As ARControl())
            For Each c In controls
                Add(c)
            Next
        End Sub

        Public Sub Remove(control As ARControl)
            List.Remove(control)
        End Sub

        ''' <summary>The control at the index.</summary>
        Default Public ReadOnly Property Item(index As Integer) As ARControl
            Get
                Return DirectCast(List(index), ARControl)
            End Get
        End Property

        ''' <summary>The control of that name, or Nothing.</summary>
        Default Public ReadOnly Property Item(name As String) As ARControl
            Get
                For Each c As ARControl In List
                    If String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property
    End Class

    ''' <summary>A band of the report: its controls, height and the events raised each time it prints.</summary>
    Public MustInherit Class Section

        Public Property Name As String = ""
        Public Property Height As Single
        Public Property Visible As Boolean = True
        Public Property BackColor As Color = Color.Transparent
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property KeepTogether As Boolean
        Public Property Tag As Object
        Public ReadOnly Property Controls As ControlCollection
        Public Property Report As SectionReport

        Public Event Format As EventHandler
        Public Event BeforePrint As EventHandler
        Public Event AfterPrint As EventHandler

        Protected Sub New()
            Controls = New ControlCollection(Me)
        End Sub

        Friend Sub OnFormat()
            RaiseEvent Format(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnBeforePrint()
            RaiseEvent BeforePrint(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnAfterPrint()
            RaiseEvent AfterPrint(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ReportHeader
        Inherits Section
    End Class

    Public Class ReportFooter
        Inherits Section
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class Detail
        Inherits Section
        Public Property ColumnCount As Integer = 1
        Public Property ColumnDirection As ColumnDirection = ColumnDirection.DownAcross
        Public Property ColumnSpacing As Single
        Public Property NewPage As NewPage = NewPage.None
        Public Property NewColumn As NewColumn = NewColumn.None
    End Class

    ''' <summary>Starts a group; a new group begins whenever the value of DataField changes.</summary>
    Public Class GroupHeader
        Inherits Section
        Public Property DataField As String = ""
        Public Property GroupKeepTogether As GroupKeepTogether = GroupKeepTogether.None
        Public Property ColumnGroupKeepTogether As Boolean
        Public Property ColumnLayout As Boolean = True
        Public Property NewPage As NewPage = NewPage.None
        Public Property NewColumn As NewColumn = NewColumn.None
        Public Property RepeatStyle As RepeatStyle = RepeatStyle.None
    End Class

    Public Class GroupFooter
        Inherits Section
        Public Property ColumnLayout As Boolean = True
        Public Property NewPage As NewPage = NewPage.None
        Public Property NewColumn As NewColumn = NewColumn.None
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Controls
    ''' <summary>Corner radii of a rounded shape, in inches.</summary>
    Public Structure CornersRadius
        ''' <summary>Radius of all corners (percent of the shorter side), or Nothing.</summary>
        Public Property [Default] As Single?
        Public Property TopLeft As Single?
        Public Property TopRight As Single?
        Public Property BottomLeft As Single?
        Public Property BottomRight As Single?

        Public Sub New([default] As Single?, Optional topLeft As Single? = Nothing, Optional topRight As Single? = Nothing, Optional bottomLeft As Single? = Nothing, Optional bottomRight As Single? = Nothing)
            Me.Default = [default] : Me.TopLeft = topLeft : Me.TopRight = topRight : Me.BottomLeft = bottomLeft : Me.BottomRight = bottomRight
        End Sub
    End Structure
End Namespace

Namespace GrapeCity.ActiveReports.Drawing
    Public Enum TextAlignment
        Left = 0
        Center = 1
        Right = 2
    End Enum

    Public Enum VerticalTextAlignment
        Top = 0
        Middle = 1
        Bottom = 2
    End Enum

    Public Enum WrapMode
        NoWrap = 0
        WordWrap = 1
    End Enum
End Namespace
