''' <summary>
''' A clickable dashboard tile that shows a title, caption and icon on a panel and re-raises panel
''' clicks as TlacitkoClicked. It keeps two background colours: the base colour and a hover shade
''' made by ControlPaint.Light. Both are set on Load from BackColor, and again whenever
''' Dlazdice_Barva is assigned. Hovering paints the panel and its children in the hover shade, and
''' leaving restores the base colour. Pressing and releasing switch the panel border between
''' dashboardTlacitkoOkrajAktivni and dashboardTlacitkoOkraj.
''' </summary>
Public Class Dlazdice

    Private origBarvaPozadi As Color
    Private focusedBarvaPozadi As Color

#Region " Properties "
    Public Property Dlazdice_Nadpis As String
        Set(value As String)
            Me.lblNapis.Text = value
        End Set
        Get
            Return Me.lblNapis.Text
        End Get
    End Property

    Public Property Dlazdice_Popisek As String
        Set(value As String)
            Me.lblPopisek.Text = value
        End Set
        Get
            Return Me.lblPopisek.Text
        End Get
    End Property

    Public Property Dlazdice_Ikonka As Image
        Set(value As Image)
            ' Nothing is ignored, so the previous icon stays; this property cannot clear the icon.
            If value IsNot Nothing Then
                Me.picIkonka.Image = value
            End If
        End Set
        Get
            Return Me.picIkonka.Image
        End Get
    End Property

    Public Property Dlazdice_Barva As Color
        Set(value As Color)
            Me.BackColor = value
            origBarvaPozadi = value
            ' The hover shade is recomputed here so it always follows the new base colour; the
            ' next line repaints at once.
            focusedBarvaPozadi = ControlPaint.Light(value, 0.6F)
            TlacitkoPozadi(False)
        End Set
        Get
            Return Me.BackColor
        End Get
    End Property
#End Region

    Private Sub Dlazdice_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Load reads BackColor as it stands, which also reflects any value already assigned
        ' through Dlazdice_Barva.
        origBarvaPozadi = Me.BackColor
        focusedBarvaPozadi = ControlPaint.Light(origBarvaPozadi, 0.6F)
        Me.panButton.BackColor = Me.BackColor
        Me.TlacitkoPozadi(False)
    End Sub

    Private Sub TlacitkoPozadi(ByVal aktivni As Boolean)
        ' The labels and icon get the same colour as the panel, so none of them keeps the old
        ' colour on top of it.
        Me.panButton.BackColor = If(aktivni, focusedBarvaPozadi, origBarvaPozadi)
        Me.lblNapis.BackColor = If(aktivni, focusedBarvaPozadi, origBarvaPozadi)
        Me.lblPopisek.BackColor = If(aktivni, focusedBarvaPozadi, origBarvaPozadi)
        Me.picIkonka.BackColor = If(aktivni, focusedBarvaPozadi, origBarvaPozadi)
    End Sub

    Private Sub TlacitkoOkraje(ByVal aktivni As Boolean)
        Me.panButton.Appearance.BorderColor = If(aktivni, dashboardTlacitkoOkrajAktivni, dashboardTlacitkoOkraj)
    End Sub

    Public Event TlacitkoClicked()

#Region " Button "
    Private Sub panButton_Click(sender As Object, e As EventArgs) Handles panButton.Click
        RaiseEvent TlacitkoClicked()
    End Sub

    Private Sub panButton_MouseMove(sender As Object, e As MouseEventArgs) Handles panButton.MouseMove
        TlacitkoPozadi(True)
    End Sub

    Private Sub panButton_MouseLeave(sender As Object, e As EventArgs) Handles panButton.MouseLeave
        TlacitkoPozadi(False)
    End Sub

    Private Sub panButton_MouseDown(sender As Object, e As MouseEventArgs) Handles panButton.MouseDown
        TlacitkoOkraje(True)
    End Sub

    Private Sub panButton_MouseUp(sender As Object, e As MouseEventArgs) Handles panButton.MouseUp
        TlacitkoOkraje(False)
    End Sub
#End Region

    Public Sub NastavSuperToolTip(ByVal text As String, ByVal zapati As String)
        ' The tooltip copies the icon and title as they are at this call, so set them first.
        PridejSuperToolTip(panButton, picIkonka.Image, lblNapis.Text, text, zapati, 15000)
    End Sub
End Class
