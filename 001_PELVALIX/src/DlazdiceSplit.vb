''' <summary>
''' Shows two side-by-side clickable tiles, each a panel holding a title label, a caption label and
''' an icon picture box, and raises a separate event when either panel is clicked. Each tile keeps a
''' base background colour and a lighter hover colour. TlacitkoPozadi paints the panel and all three
''' of its children with one of these colours, so each tile looks like a single surface. Moving over
''' a panel switches it to the hover colour, and leaving that panel or the whole control restores
''' the base colour. Pressing and releasing the mouse swaps the panel border between two shared
''' module colours, and each tile can get a rich tooltip built from its current icon and title.
''' </summary>
Public Class DlazdiceSplit

#Region "Promenne a vstupy"
    ''' <summary>
    ''' Base colour of tile 1; focusedBarvaPozadi1 is always derived from it, in the colour setter
    ''' and in Load, so the two stay paired.
    ''' </summary>
    Dim origBarvaPozadi1 As Color
    Dim focusedBarvaPozadi1 As Color

    Dim origBarvaPozadi2 As Color
    Dim focusedBarvaPozadi2 As Color

    Public Property Dlazdice_Nadpis1() As String
        Get
            Return Me.lblNadpis1.Text
        End Get
        Set(ByVal value As String)
            Me.lblNadpis1.Text = value
        End Set
    End Property

    Public Property Dlazdice_Popisek1() As String
        Get
            Return Me.lblPopisek1.Text
        End Get
        Set(ByVal value As String)
            Me.lblPopisek1.Text = value
        End Set
    End Property

    Public Property Dlazdice_Ikonka1() As Image
        Get
            Return Me.picIkonka1.Image
        End Get
        Set(ByVal value As Image)
            ' A Nothing value is ignored, so the icon keeps its previous image and cannot be
            ' cleared through this property.
            If value IsNot Nothing Then
                Me.picIkonka1.Image = value
            End If
        End Set
    End Property

    Public Property Dlazdice_Barva1() As Color
        Get
            Return origBarvaPozadi1
        End Get
        Set(ByVal value As Color)
            origBarvaPozadi1 = value
            ' The hover shade is recomputed whenever the base colour changes. The tile is then
            ' repainted idle right away, so a tile under the cursor shows its base colour until
            ' the mouse moves again.
            focusedBarvaPozadi1 = ControlPaint.Light(value, 0.6)
            TlacitkoPozadi(1, False)
        End Set
    End Property

    Public Property Dlazdice_Nadpis2() As String
        Get
            Return Me.lblNadpis2.Text
        End Get
        Set(ByVal value As String)
            Me.lblNadpis2.Text = value
        End Set
    End Property

    Public Property Dlazdice_Popisek2() As String
        Get
            Return Me.lblPopisek2.Text
        End Get
        Set(ByVal value As String)
            Me.lblPopisek2.Text = value
        End Set
    End Property

    Public Property Dlazdice_Ikonka2() As Image
        Get
            Return Me.picIkonka2.Image
        End Get
        Set(ByVal value As Image)
            If value IsNot Nothing Then
                Me.picIkonka2.Image = value
            End If
        End Set
    End Property

    Public Property Dlazdice_Barva2() As Color
        Get
            Return origBarvaPozadi2
        End Get
        Set(ByVal value As Color)
            origBarvaPozadi2 = value
            focusedBarvaPozadi2 = ControlPaint.Light(value, 0.6)
            TlacitkoPozadi(2, False)
        End Set
    End Property

    ''' <summary>
    ''' Only the second tile's panel is hidden or shown; its colours, texts and event stay in place.
    ''' </summary>
    Public Property Dlazdice_Visible2() As Boolean
        Get
            Return Me.panButton2.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.panButton2.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' Both tiles start from the control's own background colour. This handler overwrites
    ''' origBarvaPozadi1 and origBarvaPozadi2, so a colour given through Dlazdice_Barva1 or
    ''' Dlazdice_Barva2 before Load is replaced; set the colours after loading for them to stay.
    ''' </summary>
    Private Sub Dlazdice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        origBarvaPozadi1 = Me.BackColor
        focusedBarvaPozadi1 = ControlPaint.Light(origBarvaPozadi1, 0.6)

        origBarvaPozadi2 = Me.BackColor
        focusedBarvaPozadi2 = ControlPaint.Light(origBarvaPozadi2, 0.6)

        Me.panButton1.BackColor = Me.BackColor
        Me.panButton2.BackColor = Me.BackColor

        TlacitkoPozadi(1, False)
        TlacitkoPozadi(2, False)
    End Sub

    Private Sub Dlazdice_MouseEnter(sender As Object, e As EventArgs) Handles MyBase.MouseEnter
    End Sub

    Private Sub Dlazdice_MouseLeave(sender As Object, e As EventArgs) Handles MyBase.MouseLeave
        TlacitkoPozadi(1, False)
        TlacitkoPozadi(2, False)
    End Sub

    ''' <summary>
    ''' Paints tile cislo (1 or 2; any other number does nothing) and its three children with the
    ''' hover colour when aktivni is True, otherwise with the base colour. Example: after
    ''' Dlazdice_Barva1 = Color.Navy, TlacitkoPozadi(1, True) gives all four controls
    ''' ControlPaint.Light(Navy, 0.6).
    ''' </summary>
    Private Sub TlacitkoPozadi(ByVal cislo As Integer, ByVal aktivni As Boolean)
        Select Case cislo
            Case 1
                Me.panButton1.BackColor = If(aktivni, focusedBarvaPozadi1, origBarvaPozadi1)
                Me.lblNadpis1.BackColor = If(aktivni, focusedBarvaPozadi1, origBarvaPozadi1)
                Me.lblPopisek1.BackColor = If(aktivni, focusedBarvaPozadi1, origBarvaPozadi1)
                picIkonka1.BackColor = If(aktivni, focusedBarvaPozadi1, origBarvaPozadi1)
            Case 2
                Me.panButton2.BackColor = If(aktivni, focusedBarvaPozadi2, origBarvaPozadi2)
                Me.lblNadpis2.BackColor = If(aktivni, focusedBarvaPozadi2, origBarvaPozadi2)
                Me.lblPopisek2.BackColor = If(aktivni, focusedBarvaPozadi2, origBarvaPozadi2)
                picIkonka2.BackColor = If(aktivni, focusedBarvaPozadi2, origBarvaPozadi2)
        End Select
    End Sub

    ''' <summary>
    ''' Only the panel border changes here, and it uses the shared module colours, so both tiles
    ''' show the same pressed and released border.
    ''' </summary>
    Private Sub TlacitkoOkraje(ByVal cislo As Integer, ByVal aktivni As Boolean)
        Select Case cislo
            Case 1
                Me.panButton1.Appearance.BorderColor = If(aktivni, modul.dashboardTlacitkoOkrajAktivni, modul.dashboardTlacitkoOkraj)
            Case 2
                Me.panButton2.Appearance.BorderColor = If(aktivni, modul.dashboardTlacitkoOkrajAktivni, modul.dashboardTlacitkoOkraj)
        End Select
    End Sub

#End Region

#Region "Tlacitko1"
    Public Event Tlacitko1Clicked()

    Private Sub panButton1_Click(sender As Object, e As EventArgs) Handles panButton1.Click
        RaiseEvent Tlacitko1Clicked()
    End Sub

    ''' <summary>
    ''' Using MouseMove rather than MouseEnter reapplies the hover colour on every movement, which
    ''' also brings it back after a colour setter has repainted the tile idle.
    ''' </summary>
    Private Sub panButton1_MouseMove(sender As Object, e As MouseEventArgs) Handles panButton1.MouseMove
        TlacitkoPozadi(1, True)
    End Sub

    Private Sub panButton1_MouseLeave(sender As Object, e As EventArgs) Handles panButton1.MouseLeave
        TlacitkoPozadi(1, False)
    End Sub
    ''' <summary>
    ''' The pressed border lasts from MouseDown to MouseUp; the click event itself is raised
    ''' separately by panButton1_Click.
    ''' </summary>
    Private Sub panButton1_MouseDown(sender As Object, e As MouseEventArgs) Handles panButton1.MouseDown
        TlacitkoOkraje(1, True)
    End Sub

    Private Sub panButton1_MouseUp(sender As Object, e As MouseEventArgs) Handles panButton1.MouseUp
        TlacitkoOkraje(1, False)
    End Sub
#End Region

#Region "Tlacitko2"
    Public Event Tlacitko2Clicked()

    Private Sub panButton2_Click(sender As Object, e As EventArgs) Handles panButton2.Click
        RaiseEvent Tlacitko2Clicked()
    End Sub

    Private Sub panButton2_MouseMove(sender As Object, e As MouseEventArgs) Handles panButton2.MouseMove
        TlacitkoPozadi(2, True)
    End Sub

    Private Sub panButton2_MouseLeave(sender As Object, e As EventArgs) Handles panButton2.MouseLeave
        TlacitkoPozadi(2, False)
    End Sub
    Private Sub panButton2_MouseDown(sender As Object, e As MouseEventArgs) Handles panButton2.MouseDown
        TlacitkoOkraje(2, True)
    End Sub

    Private Sub panButton2_MouseUp(sender As Object, e As MouseEventArgs) Handles panButton2.MouseUp
        TlacitkoOkraje(2, False)
    End Sub
#End Region

    ''' <summary>
    ''' Builds the tooltip from the icon and title as they are at the time of the call, so later
    ''' changes to Dlazdice_Ikonka1 or Dlazdice_Nadpis1 only show after calling this again.
    ''' </summary>
    Public Sub NastavSuperToolTip1(ByVal text As String, ByVal zapati As String)
        modDevExpress.PridejSuperToolTip(Me.panButton1, Me.picIkonka1.Image, Me.lblNadpis1.Text, text, zapati, 15000)
    End Sub

    ''' <summary>
    ''' Same as NastavSuperToolTip1, for the second tile's panel, icon and title.
    ''' </summary>
    Public Sub NastavSuperToolTip2(ByVal text As String, ByVal zapati As String)
        modDevExpress.PridejSuperToolTip(Me.panButton2, Me.picIkonka2.Image, Me.lblNadpis2.Text, text, zapati, 15000)
    End Sub
End Class
