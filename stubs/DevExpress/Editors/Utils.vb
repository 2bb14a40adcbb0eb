' Stand-in for DevExpress.Utils (appearance, formats, image collections, tool tips, menus): a plain replacement built on WinForms, with only the members the programs call.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Enum HorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Enum VertAlignment
        [Default] = 0
        Top = 1
        Center = 2
        Bottom = 3
    End Enum

    Public Enum WordWrap
        [Default] = 0
        Wrap = 1
        NoWrap = 2
    End Enum

    Public Enum Trimming
        [Default] = 0
        None = 1
        Character = 2
        Word = 3
        EllipsisCharacter = 4
        EllipsisWord = 5
        EllipsisPath = 6
    End Enum

    Public Enum FormatType
        None = 0
        Numeric = 1
        DateTime = 2
        Custom = 3
    End Enum

    Public Enum Locations
        [Default] = 0
        Left = 1
        Top = 2
        Right = 3
        Bottom = 4
    End Enum

    Public Enum ToolTipType
        [Default] = 0
        Standard = 1
        SuperTip = 2
        Flyout = 3
    End Enum

    Public Enum ToolTipLocation
        [Default] = 0
        BottomLeft
        BottomCenter
        BottomRight
        TopLeft
        TopCenter
        TopRight
        LeftTop
        LeftCenter
        LeftBottom
        RightTop
        RightCenter
        RightBottom
    End Enum

    Public Enum ToolTipIconType
        None = 0
        Application
        Asterisk
        [Error]
        Exclamation
        Hand
        Information
        Question
        Warning
    End Enum

    ''' <summary>Text placement of an appearance.</summary>
    Public Class TextOptions
        Private fHAlignment As HorzAlignment
        Private fVAlignment As VertAlignment
        Private fWordWrap As WordWrap
        Private fTrimming As Trimming
        Friend Event Changed As EventHandler

        Public Property HAlignment As HorzAlignment
            Get
                Return fHAlignment
            End Get
            Set(value As HorzAlignment)
                fHAlignment = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property VAlignment As VertAlignment
            Get
                Return fVAlignment
            End Get
            Set(value As VertAlignment)
                fVAlignment = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property WordWrap As WordWrap
            Get
                Return fWordWrap
            End Get
            Set(value As WordWrap)
                fWordWrap = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Trimming As Trimming
            Get
                Return fTrimming
            End Get
            Set(value As Trimming)
                fTrimming = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The WinForms content alignment for these options (middle left by default).</summary>
        Public Function ToContentAlignment() As ContentAlignment
            Dim row As Integer = 1
            If fVAlignment = VertAlignment.Top Then row = 0
            If fVAlignment = VertAlignment.Bottom Then row = 2
            Dim col As Integer = 0
            If fHAlignment = HorzAlignment.Center Then col = 1
            If fHAlignment = HorzAlignment.Far Then col = 2
            Return CType(1 << (row * 4 + col), ContentAlignment)
        End Function

        Public Function ToHorizontalAlignment() As HorizontalAlignment
            Select Case fHAlignment
                Case HorzAlignment.Center : Return HorizontalAlignment.Center
                Case HorzAlignment.Far : Return HorizontalAlignment.Right
                Case Else : Return HorizontalAlignment.Left
            End Select
        End Function

        Public Function GetStringFormat() As StringFormat
            Dim sf As New StringFormat
            sf.Alignment = If(fHAlignment = HorzAlignment.Center, StringAlignment.Center, If(fHAlignment = HorzAlignment.Far, StringAlignment.Far, StringAlignment.Near))
            sf.LineAlignment = If(fVAlignment = VertAlignment.Top, StringAlignment.Near, If(fVAlignment = VertAlignment.Bottom, StringAlignment.Far, StringAlignment.Center))
            If fWordWrap = WordWrap.NoWrap Then sf.FormatFlags = sf.FormatFlags Or StringFormatFlags.NoWrap
            ' In this stub, Trimming is always set to ellipsis-character, whatever the Trimming
            ' property holds. DevExpress uses the trimming chosen in the text options.
            sf.Trimming = StringTrimming.EllipsisCharacter
            Return sf
        End Function
    End Class

    ''' <summary>Which parts of an appearance are used.</summary>
    Public Class AppearanceOptions
        Private fUseFont, fUseForeColor, fUseBackColor, fUseBorderColor, fUseTextOptions, fUseImage, fHighPriority As Boolean
        Friend Event Changed As EventHandler

        Private Sub SetValue(ByRef field As Boolean, value As Boolean)
            field = value
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Property UseFont As Boolean
            Get
                Return fUseFont
            End Get
            Set(value As Boolean)
                SetValue(fUseFont, value)
            End Set
        End Property
        Public Property UseForeColor As Boolean
            Get
                Return fUseForeColor
            End Get
            Set(value As Boolean)
                SetValue(fUseForeColor, value)
            End Set
        End Property
        Public Property UseBackColor As Boolean
            Get
                Return fUseBackColor
            End Get
            Set(value As Boolean)
                SetValue(fUseBackColor, value)
            End Set
        End Property
        Public Property UseBorderColor As Boolean
            Get
                Return fUseBorderColor
            End Get
            Set(value As Boolean)
                SetValue(fUseBorderColor, value)
            End Set
        End Property
        Public Property UseTextOptions As Boolean
            Get
                Return fUseTextOptions
            End Get
            Set(value As Boolean)
                SetValue(fUseTextOptions, value)
            End Set
        End Property
        Public Property UseImage As Boolean
            Get
                Return fUseImage
            End Get
            Set(value As Boolean)
                SetValue(fUseImage, value)
            End Set
        End Property
        Public Property HighPriority As Boolean
            Get
                Return fHighPriority
            End Get
            Set(value As Boolean)
                SetValue(fHighPriority, value)
            End Set
        End Property
    End Class

    ''' <summary>Colours, font and text placement of a control or a part of it; raises Changed so the owner can apply them.</summary>
    Public Class AppearanceObject
        Implements IDisposable

        Private fBackColor As Color = Color.Empty
        Private fBackColor2 As Color = Color.Empty
        Private fForeColor As Color = Color.Empty
        Private fBorderColor As Color = Color.Empty
        Private fFont As Font
        Private fImage As Image
        Private fGradientMode As Drawing2D.LinearGradientMode
        Private ReadOnly fOptions As New AppearanceOptions
        Private ReadOnly fTextOptions As New TextOptions

        Public Event Changed As EventHandler

        Public Sub New()
            AddHandler fOptions.Changed, AddressOf OnPartChanged
            AddHandler fTextOptions.Changed, AddressOf OnPartChanged
        End Sub

        Private Sub OnPartChanged(sender As Object, e As EventArgs)
            OnChanged()
        End Sub

        Protected Overridable Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Property BackColor As Color
            Get
                Return fBackColor
            End Get
            Set(value As Color)
                fBackColor = value : fOptions.UseBackColor = Not value.IsEmpty
            End Set
        End Property

        Public Property BackColor2 As Color
            Get
                Return fBackColor2
            End Get
            Set(value As Color)
                fBackColor2 = value : OnChanged()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return fForeColor
            End Get
            Set(value As Color)
                fForeColor = value : fOptions.UseForeColor = Not value.IsEmpty
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return fBorderColor
            End Get
            Set(value As Color)
                fBorderColor = value : fOptions.UseBorderColor = Not value.IsEmpty
            End Set
        End Property

        ''' <summary>The font set on this appearance, or the default control font.</summary>
        Public Property Font As Font
            Get
                If fFont Is Nothing Then Return Control.DefaultFont
                Return fFont
            End Get
            Set(value As Font)
                fFont = value : fOptions.UseFont = value IsNot Nothing
            End Set
        End Property

        Public Property Image As Image
            Get
                Return fImage
            End Get
            Set(value As Image)
                fImage = value : fOptions.UseImage = value IsNot Nothing
            End Set
        End Property

        Public ReadOnly Property Options As AppearanceOptions
            Get
                Return fOptions
            End Get
        End Property

        Public ReadOnly Property TextOptions As TextOptions
            Get
                Return fTextOptions
            End Get
        End Property

        ''' <summary>True when a font was set on this appearance.</summary>
        Public ReadOnly Property HasFont As Boolean
            Get
                Return fFont IsNot Nothing
            End Get
        End Property

        Public Sub Assign(source As AppearanceObject)
            If source Is Nothing Then Return
            ' In this stub, Assign leaves some settings of the target unchanged: the gradient
            ' mode, Trimming, UseBorderColor, UseImage and HighPriority. DevExpress copies every
            ' setting of the source appearance.
            fBackColor = source.fBackColor : fBackColor2 = source.fBackColor2 : fForeColor = source.fForeColor
            fBorderColor = source.fBorderColor : fFont = source.fFont : fImage = source.fImage
            fOptions.UseBackColor = source.Options.UseBackColor
            fOptions.UseForeColor = source.Options.UseForeColor
            fOptions.UseFont = source.Options.UseFont
            fOptions.UseTextOptions = source.Options.UseTextOptions
            fTextOptions.HAlignment = source.TextOptions.HAlignment
            fTextOptions.VAlignment = source.TextOptions.VAlignment
            fTextOptions.WordWrap = source.TextOptions.WordWrap
        End Sub

        Public Sub Reset()
            ' In this stub, Reset clears the colours, font and image but keeps the Options flags
            ' and the TextOptions. In DevExpress, Reset returns every setting to its default,
            ' including the options.
            fBackColor = Color.Empty : fBackColor2 = Color.Empty : fForeColor = Color.Empty : fBorderColor = Color.Empty
            fFont = Nothing : fImage = Nothing
            OnChanged()
        End Sub

        Public Function GetForeColor() As Color
            If fForeColor.IsEmpty Then Return SystemColors.ControlText
            Return fForeColor
        End Function

        ''' <summary>Fills the rectangle with the back colour (a gradient to BackColor2 when that is set).</summary>
        Public Sub DrawBackground(cache As DevExpress.Utils.Drawing.GraphicsCache, bounds As Rectangle)
            DrawBackground(cache.Graphics, bounds)
        End Sub

        Public Sub DrawBackground(g As Graphics, bounds As Rectangle)
            If fBackColor.IsEmpty OrElse bounds.Width <= 0 OrElse bounds.Height <= 0 Then Return
            If fBackColor2.IsEmpty Then
                Using b As New SolidBrush(fBackColor)
                    g.FillRectangle(b, bounds)
                End Using
            Else
                Using b As New Drawing2D.LinearGradientBrush(bounds, fBackColor, fBackColor2, fGradientMode)
                    g.FillRectangle(b, bounds)
                End Using
            End If
        End Sub

        ''' <summary>Draws the text with this appearance's font, fore colour and alignment.</summary>
        Public Sub DrawString(cache As DevExpress.Utils.Drawing.GraphicsCache, text As String, bounds As Rectangle)
            DrawString(cache.Graphics, text, bounds)
        End Sub

        Public Sub DrawString(g As Graphics, text As String, bounds As Rectangle)
            Using b As New SolidBrush(GetForeColor()), sf As StringFormat = fTextOptions.GetStringFormat()
                g.DrawString(text, Font, b, bounds, sf)
            End Using
        End Sub

        Public Function Clone() As Object
            Dim a As New AppearanceObject
            a.Assign(Me)
            Return a
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    ''' <summary>An appearance that belongs to a control: setting it applies font and colours to the control.</summary>
    Public Class ControlAppearanceBinder
        Private ReadOnly fControl As Control
        Private ReadOnly fAppearance As AppearanceObject

        Public Sub New(control As Control, appearance As AppearanceObject)
            fControl = control
            fAppearance = appearance
            AddHandler appearance.Changed, AddressOf Apply
        End Sub

        Public Sub Apply(sender As Object, e As EventArgs)
            If fAppearance.Options.UseFont AndAlso fAppearance.HasFont Then fControl.Font = fAppearance.Font
            If fAppearance.Options.UseForeColor AndAlso Not fAppearance.ForeColor.IsEmpty Then fControl.ForeColor = fAppearance.ForeColor
            If fAppearance.Options.UseBackColor AndAlso Not fAppearance.BackColor.IsEmpty Then
                Try
                    fControl.BackColor = fAppearance.BackColor
                Catch ex As ArgumentException
                    ' A control that does not support transparent back colours keeps its own.
                End Try
            End If
        End Sub
    End Class

    ''' <summary>How a value is shown: a format type with a .NET format string.</summary>
    Public Class FormatInfo
        Private fFormatType As FormatType = FormatType.None
        Private fFormatString As String = ""

        Public Event Changed As EventHandler

        Public Property FormatType As FormatType
            Get
                Return fFormatType
            End Get
            Set(value As FormatType)
                fFormatType = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property FormatString As String
            Get
                Return fFormatString
            End Get
            Set(value As String)
                fFormatString = If(value, "") : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Format As IFormatProvider

        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return fFormatType = FormatType.None OrElse fFormatString = ""
            End Get
        End Property

        Public Sub Assign(info As FormatInfo)
            If info Is Nothing Then Return
            fFormatType = info.FormatType
            fFormatString = info.FormatString
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The value as text under this format ("{0:…}" composite strings and plain format strings both work).</summary>
        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If fFormatType = FormatType.None OrElse fFormatString = "" Then Return Convert.ToString(value)
            Try
                If fFormatString.Contains("{0") Then Return String.Format(Format, fFormatString, value)
                If TypeOf value Is IFormattable Then Return DirectCast(value, IFormattable).ToString(fFormatString, Format)
            Catch ex As FormatException
            End Try
            Return Convert.ToString(value)
        End Function
    End Class

    Public Class OptionsLayoutBase
        Private Shared ReadOnly fFull As New OptionsLayoutBase
        Public Shared ReadOnly Property FullLayout As OptionsLayoutBase
            Get
                Return fFull
            End Get
        End Property
    End Class

    Public Class KeyShortcut
        Public Sub New()
        End Sub
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public Property Key As Keys
        Public Shared ReadOnly Property Empty As KeyShortcut
            Get
                Return New KeyShortcut(Keys.None)
            End Get
        End Property
    End Class

    ''' <summary>Mouse arguments that a handler can mark handled.</summary>
    Public Class DXMouseEventArgs
        Inherits MouseEventArgs

        Public Sub New(buttons As MouseButtons, clicks As Integer, x As Integer, y As Integer, delta As Integer)
            MyBase.New(buttons, clicks, x, y, delta)
        End Sub

        Public Property Handled As Boolean

    End Class

    ''' <summary>Streamed images of an ImageCollection (as a resource file holds them).</summary>
    <Serializable>
    Public Class ImageCollectionStreamer
        <NonSerialized> Private fImages As List(Of Image)

        Public ReadOnly Property Images As List(Of Image)
            Get
                If fImages Is Nothing Then fImages = New List(Of Image)
                Return fImages
            End Get
        End Property
    End Class

    ''' <summary>The images of an ImageCollection, with a key per image.</summary>
    Public Class ImageCollectionImages
        Inherits System.Collections.ObjectModel.Collection(Of Image)

        Private ReadOnly fKeys As New List(Of String)

        Public ReadOnly Property Keys As List(Of String)
            Get
                Return fKeys
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As Image)
            MyBase.InsertItem(index, item)
            fKeys.Insert(index, "")
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            fKeys.RemoveAt(index)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            fKeys.Clear()
        End Sub

        Public Sub SetKeyName(index As Integer, name As String)
            If index >= 0 AndAlso index < fKeys.Count Then fKeys(index) = name
        End Sub

        Public Overloads Sub Add(image As Image, key As String)
            MyBase.Add(image)
            fKeys(Count - 1) = key
        End Sub

        Default Public Overloads ReadOnly Property Item(key As String) As Image
            Get
                Dim i = fKeys.IndexOf(key)
                If i < 0 Then Return Nothing
                Return MyBase.Item(i)
            End Get
        End Property

    End Class

    ''' <summary>A list of images that editors, grids and tree lists index into.</summary>
    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly fImages As New ImageCollectionImages
        Private fImageSize As New Size(16, 16)
        Private fStreamer As ImageCollectionStreamer

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Images As ImageCollectionImages
            Get
                Return fImages
            End Get
        End Property

        Public Property ImageSize As Size
            Get
                Return fImageSize
            End Get
            Set(value As Size)
                fImageSize = value
            End Set
        End Property

        Public Property TransparentColor As Color

        ''' <summary>Images restored from a resource stream; they are added to Images.</summary>
        Public Property ImageStream As ImageCollectionStreamer
            Get
                Return fStreamer
            End Get
            Set(value As ImageCollectionStreamer)
                fStreamer = value
                If value IsNot Nothing Then
                    For Each img In value.Images
                        fImages.Add(img)
                    Next
                End If
            End Set
        End Property

        Public Sub AddImage(image As Image)
            fImages.Add(image)
        End Sub

        Public Sub AddImage(image As Image, name As String)
            fImages.Add(image, name)
        End Sub

        ''' <summary>Puts the image at index (or at the end when index is past it) under the given key.</summary>
        Public Sub InsertImage(image As Image, name As String, resourceType As Type, index As Integer)
            If index < 0 OrElse index > fImages.Count Then index = fImages.Count
            fImages.Insert(index, image)
            fImages.SetKeyName(index, name)
        End Sub

        Public Sub InsertImage(image As Image, name As String, resourceType As Type, index As Integer, resourceName As String)
            InsertImage(image, name, resourceType, index)
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return fImages.Count
            End Get
        End Property

        Public Sub Clear()
            fImages.Clear()
        End Sub

        ''' <summary>The images as a WinForms ImageList (for controls built on WinForms lists).</summary>
        Public Function ToImageList() As ImageList
            Dim il As New ImageList With {.ImageSize = fImageSize, .ColorDepth = ColorDepth.Depth32Bit}
            For i = 0 To fImages.Count - 1
                If fImages(i) Is Nothing Then Continue For
                il.Images.Add(If(fImages.Keys(i), ""), fImages(i))
            Next
            Return il
        End Function

        ''' <summary>The image at index of an ImageCollection or an ImageList, or Nothing.</summary>
        Public Shared Function GetImageListImage(images As Object, index As Integer) As Image
            If index < 0 Then Return Nothing
            Dim ic = TryCast(images, ImageCollection)
            If ic IsNot Nothing Then
                If index < ic.Images.Count Then Return ic.Images(index)
                Return Nothing
            End If
            Dim il = TryCast(images, ImageList)
            If il IsNot Nothing AndAlso index < il.Images.Count Then Return il.Images(index)
            Return Nothing
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' ---- tool tips ----

    Public MustInherit Class BaseToolTipItem
        Public Property Text As String = ""
        Public Property Image As Image
        Public Property AllowHtmlText As DefaultBoolean = DefaultBoolean.Default
        Public Property Appearance As New AppearanceObject
    End Class

    Public Class ToolTipItem
        Inherits BaseToolTipItem
    End Class

    Public Class ToolTipTitleItem
        Inherits BaseToolTipItem
    End Class

    Public Class ToolTipSeparatorItem
        Inherits BaseToolTipItem
    End Class

    Public Class ToolTipItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseToolTipItem)
        Public Overloads Function Add(text As String) As ToolTipItem
            Dim t As New ToolTipItem With {.Text = text}
            MyBase.Add(t)
            Return t
        End Function
    End Class

    ''' <summary>The parts of a super tip filled through Setup.</summary>
    Public Class SuperToolTipSetupArgs
        Public Property Title As New ToolTipTitleItem
        Public Property Contents As New ToolTipItem
        Public Property Footer As New ToolTipTitleItem
        Public Property ShowFooterSeparator As Boolean
        Public Property AllowHtmlText As DefaultBoolean = DefaultBoolean.Default
    End Class

    ''' <summary>A tool tip made of items (title, text, separator, footer).</summary>
    Public Class SuperToolTip
        Private ReadOnly fItems As New ToolTipItemCollection

        Public ReadOnly Property Items As ToolTipItemCollection
            Get
                Return fItems
            End Get
        End Property

        Public Property AllowHtmlText As DefaultBoolean = DefaultBoolean.Default
        Public Property MaxWidth As Integer

        Public Sub Setup(args As SuperToolTipSetupArgs)
            fItems.Clear()
            If args.Title IsNot Nothing AndAlso args.Title.Text <> "" Then fItems.Add(args.Title)
            If args.Contents IsNot Nothing AndAlso (args.Contents.Text <> "" OrElse args.Contents.Image IsNot Nothing) Then fItems.Add(args.Contents)
            If args.Footer IsNot Nothing AndAlso args.Footer.Text <> "" Then
                If args.ShowFooterSeparator Then fItems.Add(New ToolTipSeparatorItem)
                fItems.Add(args.Footer)
            End If
            If args.AllowHtmlText <> DefaultBoolean.Default Then AllowHtmlText = args.AllowHtmlText
        End Sub

        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return fItems.Count = 0
            End Get
        End Property

        ''' <summary>The title of the tip (first title item), as plain text.</summary>
        Public Function GetTitle() As String
            For Each it In fItems
                If TypeOf it Is ToolTipTitleItem Then Return ToolTipController.StripHtml(it.Text)
            Next
            Return ""
        End Function

        ''' <summary>The text of the tip (all items but the first title), as plain text.</summary>
        Public Function GetText() As String
            Dim sb As New Global.System.Text.StringBuilder
            Dim titleSeen As Boolean = False
            For Each it In fItems
                If TypeOf it Is ToolTipTitleItem AndAlso Not titleSeen Then titleSeen = True : Continue For
                If TypeOf it Is ToolTipSeparatorItem Then
                    sb.AppendLine("―――――")
                ElseIf it.Text <> "" Then
                    sb.AppendLine(ToolTipController.StripHtml(it.Text))
                End If
            Next
            Return sb.ToString.TrimEnd()
        End Function
    End Class

    ''' <summary>What to show for the object under the mouse.</summary>
    Public Class ToolTipControlInfo
        Public Sub New()
        End Sub
        Public Sub New([object] As Object, text As String)
            Me.Object = [object]
            Me.Text = text
        End Sub
        Public Sub New([object] As Object, text As String, title As String)
            Me.New([object], text)
            Me.Title = title
        End Sub
        Public Property [Object] As Object
        Public Property Text As String = ""
        Public Property Title As String = ""
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipType As ToolTipType = ToolTipType.Default
        Public Property ToolTipPosition As Point = New Point(-10000, -10000)
        Public Property ToolTipLocation As ToolTipLocation
        Public Property IconType As ToolTipIconType
        Public Property Interval As Integer
    End Class

    Public Class ToolTipControllerGetActiveObjectInfoEventArgs
        Inherits EventArgs

        Public Sub New(control As Control, [object] As Object, info As ToolTipControlInfo, controlMousePosition As Point)
            SelectedControl = control
            SelectedObject = [object]
            Me.Info = info
            Me.ControlMousePosition = controlMousePosition
        End Sub

        Public ReadOnly Property SelectedControl As Control
        Public Property SelectedObject As Object
        Public Property Info As ToolTipControlInfo
        Public ReadOnly Property ControlMousePosition As Point
    End Class

    Public Delegate Sub ToolTipControllerGetActiveObjectInfoEventHandler(sender As Object, e As ToolTipControllerGetActiveObjectInfoEventArgs)

    ''' <summary>
    ''' Shows tips for the controls it serves: a control's own tip (SetToolTip/SetTitle/SetSuperTip), or
    ''' what a GetActiveObjectInfo handler returns for the point under the mouse; shown through a WinForms ToolTip.
    ''' </summary>
    Public Delegate Sub HyperlinkClickEventHandler(sender As Object, e As HyperlinkClickEventArgs)

    ''' <summary>A click on a &lt;link=value&gt; of an html text: Link is the value, Text the shown caption.</summary>
    Public Class HyperlinkClickEventArgs
        Inherits EventArgs
        Public Property Link As String
        Public Property Text As String
    End Class

    Public Class ToolTipController
        Inherits Component

        Private ReadOnly fTip As New ToolTip
        Private ReadOnly fClients As New List(Of Control)
        Private ReadOnly fTexts As New Dictionary(Of Control, String)
        Private ReadOnly fTitles As New Dictionary(Of Control, String)
        Private ReadOnly fSuperTips As New Dictionary(Of Control, SuperToolTip)
        Private fActiveObject As Object
        Private fActiveControl As Control

        Public Event GetActiveObjectInfo As ToolTipControllerGetActiveObjectInfoEventHandler

        Public Sub New()
            fTip.ShowAlways = True
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Private Shared ReadOnly fDefault As New ToolTipController

        Public Property AllowHtmlText As Boolean
        Public Property CloseOnClick As DefaultBoolean = DefaultBoolean.Default
        Public Property ToolTipType As ToolTipType = ToolTipType.Default
        Public Property ToolTipLocation As ToolTipLocation
        Public Property Rounded As Boolean
        Public Property IconType As ToolTipIconType
        Public Property Appearance As New AppearanceObject

        Public Property AutoPopDelay As Integer
            Get
                Return fTip.AutoPopDelay
            End Get
            Set(value As Integer)
                fTip.AutoPopDelay = value
            End Set
        End Property

        Public Property InitialDelay As Integer
            Get
                Return fTip.InitialDelay
            End Get
            Set(value As Integer)
                fTip.InitialDelay = value
            End Set
        End Property

        Public Property ReshowDelay As Integer
            Get
                Return fTip.ReshowDelay
            End Get
            Set(value As Integer)
                fTip.ReshowDelay = value
            End Set
        End Property

        Public Property Active As Boolean
            Get
                Return fTip.Active
            End Get
            Set(value As Boolean)
                fTip.Active = value
            End Set
        End Property

        ''' <summary>Starts serving a control: its mouse moves ask GetActiveObjectInfo for a tip.</summary>
        Public Sub AddClientControl(control As Control)
            If control Is Nothing OrElse fClients.Contains(control) Then Return
            fClients.Add(control)
            AddHandler control.MouseMove, AddressOf Client_MouseMove
            AddHandler control.MouseLeave, AddressOf Client_MouseLeave
            AddHandler control.MouseDown, AddressOf Client_MouseDown
        End Sub

        Public Sub RemoveClientControl(control As Control)
            If control Is Nothing OrElse Not fClients.Contains(control) Then Return
            fClients.Remove(control)
            RemoveHandler control.MouseMove, AddressOf Client_MouseMove
            RemoveHandler control.MouseLeave, AddressOf Client_MouseLeave
            RemoveHandler control.MouseDown, AddressOf Client_MouseDown
            fTip.SetToolTip(control, Nothing)
        End Sub

        Public Sub SetToolTip(control As Control, text As String)
            fTexts(control) = text
            UpdateStaticTip(control)
        End Sub

        Public Sub SetTitle(control As Control, title As String)
            fTitles(control) = title
            UpdateStaticTip(control)
        End Sub

        Public Sub SetSuperTip(control As Control, superTip As SuperToolTip)
            fSuperTips(control) = superTip
            UpdateStaticTip(control)
        End Sub

        Private Sub UpdateStaticTip(control As Control)
            AddClientControl(control)
        End Sub

        ''' <summary>Shows a tip now at the mouse position (or the position the info gives).</summary>
        Public Sub ShowHint(info As ToolTipControlInfo)
            If info Is Nothing Then Return
            Dim host As Control = fActiveControl
            If host Is Nothing Then host = Form.ActiveForm
            If host Is Nothing Then Return
            Dim p As Point
            If info.ToolTipPosition.X <> -10000 Then
                p = host.PointToClient(info.ToolTipPosition)
            Else
                p = host.PointToClient(Cursor.Position)
                p.Offset(12, 16)
            End If
            Dim title As String = info.Title
            Dim text As String = info.Text
            If info.SuperTip IsNot Nothing Then
                title = info.SuperTip.GetTitle()
                text = info.SuperTip.GetText()
            End If
            fTip.ToolTipTitle = If(title, "")
            ' This stub shows tips through a WinForms ToolTip. Html-like tags are stripped rather
            ' than drawn, and ToolTipType, IconType, Rounded and Appearance have no effect on the
            ' tip. DevExpress draws its own tip window, which honours them.
            fTip.Show(StripHtml(If(text, "")), host, p, If(AutoPopDelay > 0, AutoPopDelay, 5000))
        End Sub

        Public Sub ShowHint(text As String)
            ShowHint(New ToolTipControlInfo(Nothing, text))
        End Sub

        Public Sub ShowHint(text As String, location As Point)
            ShowHint(New ToolTipControlInfo(Nothing, text) With {.ToolTipPosition = location})
        End Sub

        Private Sub Client_MouseMove(sender As Object, e As MouseEventArgs)
            Dim c = DirectCast(sender, Control)
            Dim info As ToolTipControlInfo = Nothing
            Dim staticInfo = GetStaticInfo(c)
            Dim args As New ToolTipControllerGetActiveObjectInfoEventArgs(c, Nothing, staticInfo, e.Location)
            RaiseEvent GetActiveObjectInfo(Me, args)
            info = args.Info
            If info Is Nothing Then
                If fActiveControl Is c AndAlso fActiveObject IsNot Nothing Then fTip.Hide(c)
                fActiveObject = Nothing
                fActiveControl = c
                Return
            End If
            Dim key As Object = If(info.Object, CObj(c))
            If fActiveControl Is c AndAlso Equals(fActiveObject, key) Then Return
            fActiveControl = c
            fActiveObject = key
            ShowHint(info)
        End Sub

        Private Function GetStaticInfo(c As Control) As ToolTipControlInfo
            Dim text As String = Nothing, title As String = Nothing, st As SuperToolTip = Nothing
            fTexts.TryGetValue(c, text)
            fTitles.TryGetValue(c, title)
            fSuperTips.TryGetValue(c, st)
            If String.IsNullOrEmpty(text) AndAlso String.IsNullOrEmpty(title) AndAlso st Is Nothing Then Return Nothing
            Return New ToolTipControlInfo(c, If(text, ""), If(title, "")) With {.SuperTip = st}
        End Function

        Private Sub Client_MouseLeave(sender As Object, e As EventArgs)
            fTip.Hide(DirectCast(sender, Control))
            fActiveObject = Nothing
        End Sub

        Private Sub Client_MouseDown(sender As Object, e As MouseEventArgs)
            If CloseOnClick = DefaultBoolean.True Then fTip.Hide(DirectCast(sender, Control))
        End Sub

        ''' <summary>Text without the html-like tags (&lt;b&gt;, &lt;color=…&gt;, &lt;br&gt;) that tips may hold.</summary>
        Public Shared Function StripHtml(text As String) As String
            If String.IsNullOrEmpty(text) Then Return ""
            Dim s = Global.System.Text.RegularExpressions.Regex.Replace(text, "<br\s*/?>", vbCrLf, Global.System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            Return Global.System.Text.RegularExpressions.Regex.Replace(s, "</?[a-zA-Z][^<>]*>", "")
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then fTip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils.Drawing

    ''' <summary>The drawing surface handed to custom draw handlers.</summary>
    Public Class GraphicsCache
        Implements IDisposable

        Public Sub New(g As Graphics)
            Graphics = g
        End Sub

        Public Sub New(e As PaintEventArgs)
            Graphics = e.Graphics
        End Sub

        Public ReadOnly Property Graphics As Graphics

        Public Sub FillRectangle(brush As Brush, rect As Rectangle)
            Graphics.FillRectangle(brush, rect)
        End Sub

        Public Sub FillRectangle(color As Color, rect As Rectangle)
            Using b As New SolidBrush(color)
                Graphics.FillRectangle(b, rect)
            End Using
        End Sub

        Public Sub DrawString(text As String, font As Font, brush As Brush, rect As Rectangle, format As StringFormat)
            Graphics.DrawString(text, font, brush, rect, format)
        End Sub

        Public Sub DrawImage(image As Image, rect As Rectangle)
            Graphics.DrawImage(image, rect)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils.Win

    Public Interface IPopupControl
        ReadOnly Property PopupWindow As Control
        Sub ClosePopup()
    End Interface

End Namespace

Namespace DevExpress.Utils.Menu

    ''' <summary>An item of a popup menu: caption, image, enabled state, Click.</summary>
    Public Class DXMenuItem
        Public Event Click As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(caption As String)
            Me.Caption = caption
        End Sub

        Public Sub New(caption As String, click As EventHandler)
            Me.Caption = caption
            If click IsNot Nothing Then AddHandler Me.Click, click
        End Sub

        Public Sub New(caption As String, click As EventHandler, image As Image)
            Me.New(caption, click)
            Me.Image = image
        End Sub

        Public Property Caption As String = ""
        Public Property Image As Image
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property BeginGroup As Boolean
        Public Property Tag As Object
        Public Property Shortcut As Shortcut
        Public Property SuperTip As SuperToolTip

        Protected Overridable Sub OnClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The item as a WinForms menu item (sub menus with their items).</summary>
        Public Overridable Function CreateToolStripItem() As ToolStripItem
            ' In this stub, Shortcut and SuperTip are not carried onto the WinForms item, so the
            ' menu shows no shortcut text or super tip. A DevExpress menu shows both.
            Dim mi As New ToolStripMenuItem(Caption, Image) With {.Enabled = Enabled, .Visible = Visible, .Tag = Me}
            AddHandler mi.Click, Sub() OnClick()
            Return mi
        End Function
    End Class

    Public Class DXMenuItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of DXMenuItem)

        Public Sub AddRange(items As DXMenuItem())
            For Each it In items
                Add(it)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(caption As String) As DXMenuItem
            Get
                For Each it In Me
                    If it.Caption = caption Then Return it
                Next
                Return Nothing
            End Get
        End Property
    End Class

    ''' <summary>A menu item with sub items.</summary>
    Public Class DXSubMenuItem
        Inherits DXMenuItem

        Private ReadOnly fItems As New DXMenuItemCollection

        Public Event BeforePopup As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(caption As String)
            MyBase.New(caption)
        End Sub

        Public ReadOnly Property Items As DXMenuItemCollection
            Get
                Return fItems
            End Get
        End Property

        Public Overrides Function CreateToolStripItem() As ToolStripItem
            Dim mi As New ToolStripMenuItem(Caption, Image) With {.Enabled = Enabled, .Visible = Visible, .Tag = Me}
            AddItems(mi.DropDownItems)
            Return mi
        End Function

        Friend Sub AddItems(target As ToolStripItemCollection)
            RaiseEvent BeforePopup(Me, EventArgs.Empty)
            For Each it In fItems
                If Not it.Visible Then Continue For
                If it.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator)
                target.Add(it.CreateToolStripItem())
            Next
        End Sub

        ''' <summary>The items as a WinForms context menu.</summary>
        Public Function CreateContextMenuStrip() As ContextMenuStrip
            Dim cms As New ContextMenuStrip
            AddItems(cms.Items)
            Return cms
        End Function
    End Class

    ''' <summary>A popup menu shown at a point of a control.</summary>
    Public Class DXPopupMenu
        Inherits DXSubMenuItem

        Public Event CloseUp As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(closeUp As EventHandler)
            If closeUp IsNot Nothing Then AddHandler Me.CloseUp, closeUp
        End Sub

        ''' <summary>Shows the items as a context menu at the point (control coordinates).</summary>
        Public Sub ShowPopup(control As Control, pos As Point)
            If fItemsEmpty() Then Return
            Dim cms = CreateContextMenuStrip()
            AddHandler cms.Closed, Sub()
                                       RaiseEvent CloseUp(Me, EventArgs.Empty)
                                   End Sub
            cms.Show(control, pos)
        End Sub

        Private Function fItemsEmpty() As Boolean
            Return Not Items.Any(Function(i) i.Visible)
        End Function
    End Class

    Public Interface IDXMenuManager
        Sub ShowPopupMenu(menu As DXPopupMenu, control As Control, pos As Point)
    End Interface

End Namespace
