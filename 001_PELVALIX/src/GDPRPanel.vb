''' <summary>
''' Binds a status label and three buttons of this panel to fields of a caller-supplied
''' BindingSource, and passes button clicks on to the host as events. Bind must run first. It stores
''' the source, adds the bindings and calls PovolitAnonymizaci, which clears any earlier ban.
''' ZakazatAnonymizaci sets AnonymizacePovolena to False. After that, the anonymize and pseudomize
''' clicks show the stored message through InformacniHlaseni instead of raising their events.
''' Deanonymize and personal-data clicks raise their events whatever the flag says.
''' </summary>
Public Class GDPRPanel

    Private bs As BindingSource

    Public Event Anonymizovat()
    Public Event Pseudomizovat()
    Public Event Deanonymizovat()
    Public Event ZobrazitOsobniData()

    Private AnonymizacePovolena As Boolean = True
    ''' <summary>
    ''' This is replaced only when ZakazatAnonymizaci gets a non-empty text. The replacement stays
    ''' after PovolitAnonymizaci, so a later ban without text reuses the last custom message.
    ''' </summary>
    Private AnonymizaceNepovolenaText As String = "Anonymizace/pseudomizace pro tuto entitu není povolena."

    ''' <summary>
    ''' Both anonymize-type buttons share notAnonymField, so they enable and disable together.
    ''' Deanonymize follows pseudoField on its own.
    ''' </summary>
    Public Sub Bind(ByRef bs As BindingSource, ByVal stavGDPRField As String, ByVal notAnonymField As String, ByVal pseudoField As String)
        Me.bs = bs
        lblStavGDPR.DataBindings.Add(New System.Windows.Forms.Binding("Text", bs, stavGDPRField, True))
        btnAnonymizovat.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", bs, notAnonymField, True))
        btnPseudomizace.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", bs, notAnonymField, True))
        btnDeanonymizovat.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", bs, pseudoField, True))

        ' Each Bind resets the panel to allowed, so a ZakazatAnonymizaci call only sticks if it
        ' comes after Bind.
        PovolitAnonymizaci()
    End Sub

    Public Sub PovolitAnonymizaci()
        AnonymizacePovolena = True
        lblPovoleni.Text = "ANO"
        lblPovoleni.ForeColor = Color.Green
    End Sub

    Public Sub ZakazatAnonymizaci(Optional ByVal text As String = "")
        AnonymizacePovolena = False
        ' A null or empty argument keeps the message stored earlier.
        If Not String.IsNullOrEmpty(text) Then AnonymizaceNepovolenaText = text
        lblPovoleni.Text = "NE"
        lblPovoleni.ForeColor = Color.Red
    End Sub


    Private Sub btnAnonymizovat_Click(sender As Object, e As EventArgs) Handles btnAnonymizovat.Click
        ' This is a second gate on top of the bound Enabled state. A button enabled by the data
        ' still does nothing but show the message while AnonymizacePovolena is False.
        If AnonymizacePovolena Then
            RaiseEvent Anonymizovat()
        Else
            InformacniHlaseni(AnonymizaceNepovolenaText)
        End If
    End Sub

    Private Sub btnPseudomizace_Click(sender As Object, e As EventArgs) Handles btnPseudomizace.Click
        If AnonymizacePovolena Then
            RaiseEvent Pseudomizovat()
        Else
            InformacniHlaseni(AnonymizaceNepovolenaText)
        End If
    End Sub

    Private Sub btnDeanonymizovat_Click(sender As Object, e As EventArgs) Handles btnDeanonymizovat.Click
        RaiseEvent Deanonymizovat()
    End Sub

    Private Sub btnOsobniData_Click(sender As Object, e As EventArgs) Handles btnOsobniData.Click
        RaiseEvent ZobrazitOsobniData()
    End Sub

    Private Sub btnNapoveda_Click(sender As Object, e As EventArgs) Handles btnNapoveda.Click
        Napoveda("GDPR")
    End Sub
End Class
