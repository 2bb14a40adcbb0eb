''' <summary>
''' Each click is re-raised as a parameterless event, so host forms subscribe here instead of to the
''' inner buttons.
''' </summary>
Public Class OKCancelHelpPanel

    ' udalost pro stisknuti ok
    Public Event okClicked()

    ' udalost pro stisknuti zrušit
    Public Event cancelClicked()

    ' udalost pro stisknuti napoveda
    Public Event helpClicked()

    ' udalost pro stisknuti kliknuti na historii zaznamu
    Public Event historieZaznamClicked()

    ' click na ok
    Private Sub cmdOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        RaiseEvent okClicked()
    End Sub

    ' click na zrusit
    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdZrusit.Click
        RaiseEvent cancelClicked()
    End Sub

    ' click na napovedu
    Private Sub cmdHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNapoveda.Click
        RaiseEvent helpClicked()
    End Sub

    ' klik na link historie zaznamu
    Private Sub lnkHistorieZaznamy_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHistorieZaznamy.LinkClicked
        RaiseEvent historieZaznamClicked()

    End Sub

    ''' <summary>
    ''' The link starts visible; forms without a change history hide it here.
    ''' </summary>
    Public Sub SetVisibleHistorieZaznamy(ByVal visible As Boolean)
        lnkHistorieZaznamy.Visible = visible
    End Sub

End Class
