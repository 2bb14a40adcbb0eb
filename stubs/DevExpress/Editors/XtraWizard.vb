' Stand-in for DevExpress XtraWizard (WizardControl, its pages, command buttons and events): a plain replacement built on WinForms controls, with only the members the programs call.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.XtraWizard

    ''' <summary>The way the wizard moves (Next/Previous are the same as Forward/Backward).</summary>
    Public Enum Direction
        Forward = 0
        Backward = 1
        [Next] = 0
        Previous = 1
    End Enum

    Public Enum WizardStyle
        Wizard97 = 0
        WizardAero = 1
    End Enum

    Public Class WizardPageValidatingEventArgs
        Inherits EventArgs

        Public Sub New(direction As Direction)
            Me.Direction = direction
        End Sub

        Public ReadOnly Property Direction As Direction
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
        Public Property ErrorIconType As MessageBoxIcon = MessageBoxIcon.Error
    End Class

    Public Delegate Sub WizardPageValidatingEventHandler(sender As Object, e As WizardPageValidatingEventArgs)

    Public Class WizardPageChangedEventArgs
        Inherits EventArgs

        Public Sub New(prevPage As BaseWizardPage, page As BaseWizardPage, direction As Direction)
            Me.PrevPage = prevPage
            fPage = page
            Me.Direction = direction
        End Sub

        Protected fPage As BaseWizardPage
        Public ReadOnly Property PrevPage As BaseWizardPage
        Public ReadOnly Property Direction As Direction

        Public ReadOnly Property Page As BaseWizardPage
            Get
                Return fPage
            End Get
        End Property
    End Class

    Public Delegate Sub WizardPageChangedEventHandler(sender As Object, e As WizardPageChangedEventArgs)

    ''' <summary>A page change about to happen: a handler may pick another Page or cancel.</summary>
    Public Class WizardPageChangingEventArgs
        Inherits WizardPageChangedEventArgs

        Public Sub New(prevPage As BaseWizardPage, page As BaseWizardPage, direction As Direction)
            MyBase.New(prevPage, page, direction)
        End Sub

        Public Shadows Property Page As BaseWizardPage
            Get
                Return fPage
            End Get
            Set(value As BaseWizardPage)
                fPage = value
            End Set
        End Property

        Public Property Cancel As Boolean
    End Class

    Public Delegate Sub WizardPageChangingEventHandler(sender As Object, e As WizardPageChangingEventArgs)

    Public Class WizardCommandButtonClickEventArgs
        Inherits EventArgs

        Public Sub New(page As BaseWizardPage)
            Me.Page = page
        End Sub

        Public ReadOnly Property Page As BaseWizardPage
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub WizardCommandButtonClickEventHandler(sender As Object, e As WizardCommandButtonClickEventArgs)

    ''' <summary>The help button's click: the same page and Handled as a command button's.</summary>
    Public Class WizardButtonClickEventArgs
        Inherits WizardCommandButtonClickEventArgs

        Public Sub New(page As BaseWizardPage)
            MyBase.New(page)
        End Sub
    End Class

    Public Delegate Sub WizardButtonClickEventHandler(sender As Object, e As WizardButtonClickEventArgs)

    Public Class CustomizeCommandButtonsEventArgs
        Inherits EventArgs

        Public Sub New(page As BaseWizardPage, prevButton As WizardButton, nextButton As WizardButton, cancelButton As WizardButton, finishButton As WizardButton, helpButton As WizardButton)
            Me.Page = page
            Me.PrevButton = prevButton
            Me.NextButton = nextButton
            Me.CancelButton = cancelButton
            Me.FinishButton = finishButton
            Me.HelpButton = helpButton
        End Sub

        Public ReadOnly Property Page As BaseWizardPage
        Public ReadOnly Property PrevButton As WizardButton
        Public ReadOnly Property NextButton As WizardButton
        Public ReadOnly Property CancelButton As WizardButton
        Public ReadOnly Property FinishButton As WizardButton
        Public ReadOnly Property HelpButton As WizardButton
    End Class

    Public Delegate Sub CustomizeCommandButtonsEventHandler(sender As Object, e As CustomizeCommandButtonsEventArgs)

    ''' <summary>A button in the wizard's button row (its own or one a caller adds).</summary>
    Public Class WizardButton
        Private ReadOnly fButton As DevExpress.XtraEditors.SimpleButton

        Public Event Click As EventHandler

        Public Sub New(owner As WizardControl)
            fButton = New DevExpress.XtraEditors.SimpleButton With {.Size = New Size(80, 24)}
            AddHandler fButton.Click, Sub(s, e) RaiseEvent Click(Me, e)
            If owner IsNot Nothing Then owner.AddCommandButton(Me)
        End Sub

        Public ReadOnly Property Button As DevExpress.XtraEditors.SimpleButton
            Get
                Return fButton
            End Get
        End Property

        ''' <summary>The button stands for its control where a control is wanted (e.g. to show a menu under it).</summary>
        Public Shared Widening Operator CType(b As WizardButton) As Control
            Return b.fButton
        End Operator

        Public Sub SetText(text As String)
            fButton.Text = text
            fButton.Width = Math.Max(80, TextRenderer.MeasureText(text, fButton.Font).Width + 20)
        End Sub

        Public Property Text As String
            Get
                Return fButton.Text
            End Get
            Set(value As String)
                SetText(value)
            End Set
        End Property

        Public Property Location As Point
            Get
                Return fButton.Location
            End Get
            Set(value As Point)
                fButton.Location = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return fButton.Visible
            End Get
            Set(value As Boolean)
                fButton.Visible = value
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return fButton.Enabled
            End Get
            Set(value As Boolean)
                fButton.Enabled = value
            End Set
        End Property

        Public Property TabIndex As Integer
            Get
                Return fButton.TabIndex
            End Get
            Set(value As Integer)
                fButton.TabIndex = value
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return fButton.Height
            End Get
            Set(value As Integer)
                fButton.Height = value
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return fButton.Width
            End Get
            Set(value As Integer)
                fButton.Width = value
            End Set
        End Property

        Public Sub PerformClick()
            fButton.PerformClick()
        End Sub
    End Class

    ''' <summary>Base of the wizard pages: Text, what the buttons allow, PageValidating and PageCommit.</summary>
    Public Class BaseWizardPage
        Inherits Panel

        Public Event PageValidating As WizardPageValidatingEventHandler
        Public Event PageCommit As EventHandler
        Public Event PageInit As EventHandler
        Public Event PageRollback As EventHandler

        Public Sub New()
            BackColor = SystemColors.Window
            Visible = False
        End Sub

        Private fText As String = ""
        <Browsable(True)>
        Public Overrides Property Text As String
            Get
                Return fText
            End Get
            Set(value As String)
                fText = If(value, "")
                Invalidate()
                If Parent IsNot Nothing Then Parent.Invalidate()
            End Set
        End Property

        Public Property AllowBack As Boolean = True
        Public Property AllowNext As Boolean = True
        Public Property AllowCancel As Boolean = True
        Public Property AllowFinish As Boolean = True

        Public ReadOnly Property Owner As WizardControl
            Get
                Return TryCast(Parent, WizardControl)
            End Get
        End Property

        Friend Function RaiseValidating(direction As Direction) As WizardPageValidatingEventArgs
            Dim e As New WizardPageValidatingEventArgs(direction)
            RaiseEvent PageValidating(Me, e)
            Return e
        End Function

        Friend Sub RaiseCommit()
            RaiseEvent PageCommit(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseInit()
            RaiseEvent PageInit(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseRollback()
            RaiseEvent PageRollback(Me, EventArgs.Empty)
        End Sub

        ''' <summary>True for the welcome and completion pages (they show their own texts).</summary>
        Friend Overridable ReadOnly Property IsExterior As Boolean
            Get
                Return False
            End Get
        End Property
    End Class

    ''' <summary>An inner page: its Text and DescriptionText are shown in the wizard's header.</summary>
    Public Class WizardPage
        Inherits BaseWizardPage

        Private fDescription As String = ""
        Public Property DescriptionText As String
            Get
                Return fDescription
            End Get
            Set(value As String)
                fDescription = If(value, "")
                If Parent IsNot Nothing Then Parent.Invalidate()
            End Set
        End Property
    End Class

    ''' <summary>Base of the welcome and completion pages: title, text and the proceed hint painted on the page.</summary>
    Public Class BaseWelcomeWizardPage
        Inherits BaseWizardPage

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property ProceedText As String = ""

        Friend Overrides ReadOnly Property IsExterior As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overridable ReadOnly Property BodyText As String
            Get
                Return ""
            End Get
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using titleFont As New Font(Font.FontFamily, Font.Size + 5, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, Text, titleFont, New Rectangle(12, 8, Width - 24, titleFont.Height * 2 + 4), SystemColors.ControlText, TextFormatFlags.WordBreak)
                TextRenderer.DrawText(e.Graphics, BodyText, Font, New Rectangle(12, 14 + titleFont.Height * 2, Width - 24, Height - 60 - titleFont.Height * 2), SystemColors.ControlText, TextFormatFlags.WordBreak)
            End Using
            TextRenderer.DrawText(e.Graphics, ProceedText, Font, New Rectangle(12, Height - Font.Height - 10, Width - 24, Font.Height + 4), SystemColors.ControlText, TextFormatFlags.Left)
        End Sub
    End Class

    Public Class WelcomeWizardPage
        Inherits BaseWelcomeWizardPage

        Public Property IntroductionText As String = ""

        Protected Overrides ReadOnly Property BodyText As String
            Get
                Return IntroductionText
            End Get
        End Property
    End Class

    Public Class CompletionWizardPage
        Inherits BaseWelcomeWizardPage

        Public Property FinishText As String = ""

        Protected Overrides ReadOnly Property BodyText As String
            Get
                Return FinishText
            End Get
        End Property
    End Class

    Public Class WizardPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseWizardPage)

        Private ReadOnly fOwner As WizardControl

        Public Sub New(owner As WizardControl)
            fOwner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseWizardPage)
            MyBase.InsertItem(index, item)
            If item.Parent IsNot fOwner Then fOwner.Controls.Add(item)
            fOwner.OnPagesChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            fOwner.OnPagesChanged()
        End Sub

        Public Sub AddRange(pages As BaseWizardPage())
            For Each p In pages
                If Not Contains(p) Then Add(p)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' A wizard: one page shown at a time above a row of Back/Next(Finish)/Cancel/Help buttons.
    ''' Moving validates the page (PageValidating) and raises SelectedPageChanging (which may redirect
    ''' or cancel) and SelectedPageChanged; Finish and Cancel close the parent form unless cancelled.
    ''' </summary>
    Public Class WizardControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly fPages As WizardPageCollection
        Private ReadOnly fButtonBar As New Panel
        Private ReadOnly fPrev, fNext, fCancel, fHelp As WizardButton
        Private fSelected As BaseWizardPage
        Private fInit As Integer
        Private fNextText As String = "&Next >"
        Private fFinishText As String = "&Finish"

        Public Event SelectedPageChanging As WizardPageChangingEventHandler
        Public Event SelectedPageChanged As WizardPageChangedEventHandler
        Public Event NextClick As WizardCommandButtonClickEventHandler
        Public Event PrevClick As WizardCommandButtonClickEventHandler
        Public Event FinishClick As CancelEventHandler
        Public Event CancelClick As CancelEventHandler
        Public Event HelpClick As WizardButtonClickEventHandler
        Public Event CustomizeCommandButtons As CustomizeCommandButtonsEventHandler

        Private Const ButtonBarHeight As Integer = 44
        Private Const HeaderHeight As Integer = 64

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
            fPages = New WizardPageCollection(Me)
            fPrev = New WizardButton(Nothing)
            fNext = New WizardButton(Nothing)
            fCancel = New WizardButton(Nothing)
            fHelp = New WizardButton(Nothing)
            For Each b In {fHelp, fCancel, fNext, fPrev}
                fButtonBar.Controls.Add(b.Button)
            Next
            fPrev.SetText("< &Back")
            fNext.SetText(fNextText)
            fCancel.SetText("Cancel")
            fHelp.SetText("&Help")
            fHelp.Visible = False
            AddHandler fPrev.Click, Sub() GoBack()
            AddHandler fNext.Click, Sub() GoNext()
            AddHandler fCancel.Click, Sub() DoCancel()
            AddHandler fHelp.Click, Sub() RaiseEvent HelpClick(Me, New WizardButtonClickEventArgs(fSelected))
            Size = New Size(500, 360)
        End Sub

        ''' <summary>Called when a WizardButton is made for this wizard: it joins the button row.</summary>
        Friend Sub AddCommandButton(b As WizardButton)
            fButtonBar.Controls.Add(b.Button)
            b.Button.BringToFront()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            EnsureButtonBar()
        End Sub

        ''' <summary>The button row sits after the pages in Controls, so page indices stay as the designer added them.</summary>
        Private Sub EnsureButtonBar()
            If fButtonBar.Parent IsNot Me Then Controls.Add(fButtonBar)
            Controls.SetChildIndex(fButtonBar, Controls.Count - 1)
            ArrangeAll()
        End Sub

        Public ReadOnly Property Pages As WizardPageCollection
            Get
                Return fPages
            End Get
        End Property

        Public Property PreviousText As String
            Get
                Return fPrev.Text
            End Get
            Set(value As String)
                fPrev.SetText(value)
            End Set
        End Property

        Public Property NextText As String
            Get
                Return fNextText
            End Get
            Set(value As String)
                fNextText = value
                UpdateButtons()
            End Set
        End Property

        Public Property FinishText As String
            Get
                Return fFinishText
            End Get
            Set(value As String)
                fFinishText = value
                UpdateButtons()
            End Set
        End Property

        Public Property CancelText As String
            Get
                Return fCancel.Text
            End Get
            Set(value As String)
                fCancel.SetText(value)
            End Set
        End Property

        Public Property HelpText As String
            Get
                Return fHelp.Text
            End Get
            Set(value As String)
                fHelp.SetText(value)
            End Set
        End Property

        Public Property HelpVisible As Boolean
            Get
                Return fHelp.Visible
            End Get
            Set(value As Boolean)
                fHelp.Visible = value
            End Set
        End Property

        ''' <summary>
        ''' Image, ImageLayout and WizardStyle are only stored in this stub and never read. Every
        ''' style is laid out and painted the same way, and no image appears on the welcome or
        ''' completion pages. In XtraWizard, WizardStyle switches between the Wizard97 and Aero
        ''' layouts and Image is drawn on those pages.
        ''' </summary>
        Public Property Image As Image
        Public Property ImageLayout As ImageLayout
        Public Property HeaderImage As Image
        Public Property UseAcceptButton As Boolean = True
        Public Property UseCancelButton As Boolean = True
        Public Property WizardStyle As WizardStyle
        ''' <summary>
        ''' LookAndFeel is kept but never applied in this stub, so the wizard always uses plain
        ''' system colours rather than a DevExpress skin.
        ''' </summary>
        Public Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        Public Property SelectedPage As BaseWizardPage
            Get
                Return fSelected
            End Get
            Set(value As BaseWizardPage)
                If value Is Nothing OrElse value Is fSelected Then Return
                Dim dir = If(fPages.IndexOf(value) >= fPages.IndexOf(fSelected), Direction.Forward, Direction.Backward)
                ChangePage(value, dir)
            End Set
        End Property

        Friend Sub OnPagesChanged()
            If fSelected Is Nothing AndAlso fPages.Count > 0 AndAlso fInit = 0 Then ShowPage(fPages(0), Nothing, Direction.Forward)
            ArrangeAll()
        End Sub

        Private Function IsLast(page As BaseWizardPage) As Boolean
            Return fPages.IndexOf(page) = fPages.Count - 1 OrElse TypeOf page Is CompletionWizardPage
        End Function

        Private Sub GoNext()
            Dim page = fSelected
            If page Is Nothing Then Return
            If IsLast(page) Then
                DoFinish()
                Return
            End If
            Dim ce As New WizardCommandButtonClickEventArgs(page)
            RaiseEvent NextClick(Me, ce)
            If ce.Handled Then Return
            If Not Validate(page, Direction.Forward) Then Return
            Dim i = fPages.IndexOf(page)
            If i + 1 < fPages.Count Then ChangePage(fPages(i + 1), Direction.Forward)
        End Sub

        Private Sub GoBack()
            Dim page = fSelected
            If page Is Nothing Then Return
            Dim ce As New WizardCommandButtonClickEventArgs(page)
            RaiseEvent PrevClick(Me, ce)
            If ce.Handled Then Return
            If Not Validate(page, Direction.Backward) Then Return
            Dim i = fPages.IndexOf(page)
            If i > 0 Then ChangePage(fPages(i - 1), Direction.Backward)
        End Sub

        Private Function Validate(page As BaseWizardPage, dir As Direction) As Boolean
            Dim v = page.RaiseValidating(dir)
            If Not v.Valid AndAlso Not String.IsNullOrEmpty(v.ErrorText) Then MessageBox.Show(FindForm(), v.ErrorText, Text, MessageBoxButtons.OK, v.ErrorIconType)
            Return v.Valid
        End Function

        Private Sub ChangePage(target As BaseWizardPage, dir As Direction)
            Dim e As New WizardPageChangingEventArgs(fSelected, target, dir)
            RaiseEvent SelectedPageChanging(Me, e)
            If e.Cancel OrElse e.Page Is Nothing Then Return
            If dir = Direction.Forward AndAlso fSelected IsNot Nothing Then fSelected.RaiseCommit() Else If fSelected IsNot Nothing Then fSelected.RaiseRollback()
            ShowPage(e.Page, fSelected, dir)
        End Sub

        Private Sub ShowPage(page As BaseWizardPage, prev As BaseWizardPage, dir As Direction)
            fSelected = page
            For Each p In fPages
                p.Visible = p Is page
            Next
            ArrangeAll()
            page.RaiseInit()
            UpdateButtons()
            If prev IsNot Nothing Then RaiseEvent SelectedPageChanged(Me, New WizardPageChangedEventArgs(prev, page, dir))
            Invalidate()
        End Sub

        Private Sub UpdateButtons()
            Dim page = fSelected
            If page Is Nothing Then Return
            Dim i = fPages.IndexOf(page)
            fPrev.Enabled = i > 0 AndAlso page.AllowBack
            Dim last = IsLast(page)
            fNext.SetText(If(last, fFinishText, fNextText))
            fNext.Enabled = If(last, page.AllowFinish, page.AllowNext)
            fCancel.Enabled = page.AllowCancel
            LayoutButtons()
            fButtonsCustomized = False
            Invalidate()
            Dim f = FindForm()
            If f IsNot Nothing Then
                If UseAcceptButton Then f.AcceptButton = fNext.Button
                If UseCancelButton Then f.CancelButton = fCancel.Button
            End If
        End Sub

        ''' <summary>Finish: FinishClick (cancelable), the last page's validation and commit, then the parent form closes.</summary>
        Private Sub DoFinish()
            Dim ce As New CancelEventArgs
            RaiseEvent FinishClick(Me, ce)
            If ce.Cancel Then Return
            If Not Validate(fSelected, Direction.Forward) Then Return
            fSelected.RaiseCommit()
            CloseForm()
        End Sub

        Private Sub DoCancel()
            Dim ce As New CancelEventArgs
            RaiseEvent CancelClick(Me, ce)
            If ce.Cancel Then Return
            CloseForm()
        End Sub

        Private Sub CloseForm()
            Dim f = FindForm()
            If f IsNot Nothing AndAlso Not f.IsDisposed AndAlso Not f.Disposing AndAlso f.Visible Then f.Close()
        End Sub

        Private Sub LayoutButtons()
            Dim x = fButtonBar.Width - 10
            For Each b In {fHelp, fCancel, fNext}
                If Not b.Visible Then Continue For
                x -= b.Width
                b.Location = New Point(x, (ButtonBarHeight - b.Height) \ 2)
                x -= 8
            Next
            x -= fPrev.Width - 8
            fPrev.Location = New Point(x, (ButtonBarHeight - fPrev.Height) \ 2)
        End Sub

        Private Sub ArrangeAll()
            fButtonBar.SetBounds(0, Math.Max(0, Height - ButtonBarHeight), Width, ButtonBarHeight)
            Dim page = fSelected
            If page IsNot Nothing Then
                If page.IsExterior Then
                    page.SetBounds(0, 0, Width, Math.Max(0, Height - ButtonBarHeight - 1))
                Else
                    page.SetBounds(0, HeaderHeight, Width, Math.Max(0, Height - ButtonBarHeight - HeaderHeight - 1))
                End If
            End If
            LayoutButtons()
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            ArrangeAll()
        End Sub

        Private fButtonsCustomized As Boolean = True

        ''' <summary>Handlers may move or hide the buttons for the shown page; asked before the buttons are painted.</summary>
        Private Sub RaiseCustomizeCommandButtons()
            If fButtonsCustomized OrElse fSelected Is Nothing Then Return
            fButtonsCustomized = True
            RaiseEvent CustomizeCommandButtons(Me, New CustomizeCommandButtonsEventArgs(fSelected, fPrev, fNext, fCancel, fNext, fHelp))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            RaiseCustomizeCommandButtons()
            MyBase.OnPaint(e)
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, Height - ButtonBarHeight - 1, Width, Height - ButtonBarHeight - 1)
            Dim page = TryCast(fSelected, WizardPage)
            If page Is Nothing Then Return
            e.Graphics.FillRectangle(SystemBrushes.Window, 0, 0, Width, HeaderHeight)
            Using titleFont As New Font(Font, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, page.Text, titleFont, New Rectangle(12, 8, Width - 24, titleFont.Height + 2), SystemColors.ControlText, TextFormatFlags.Left)
            End Using
            TextRenderer.DrawText(e.Graphics, page.DescriptionText, Font, New Rectangle(24, 12 + Font.Height + 2, Width - 36, HeaderHeight - Font.Height - 16), SystemColors.ControlText, TextFormatFlags.WordBreak)
            If HeaderImage IsNot Nothing Then e.Graphics.DrawImage(HeaderImage, Width - HeaderImage.Width - 8, (HeaderHeight - HeaderImage.Height) \ 2)
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, HeaderHeight - 1, Width, HeaderHeight - 1)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            fInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If fInit > 0 Then fInit -= 1
            If fInit = 0 Then
                If fSelected Is Nothing AndAlso fPages.Count > 0 Then ShowPage(fPages(0), Nothing, Direction.Forward)
                EnsureButtonBar()
            End If
        End Sub
    End Class

End Namespace
