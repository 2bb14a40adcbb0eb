''' <summary>
''' Asks how a client should be removed: by ending the contract or by deleting the record. Both
''' radio buttons share one handler, which shows the matching warning text and stores the choice in
''' the public zpusobOdstraneni field. On Shown the end-contract option is checked, so that handler
''' runs once before the user acts.
''' </summary>
Public Class frmOdstranitKlienta

    Public Enum OdstranitKlientaEnum
        ODSTRANIT_KLIENTA_UKONCENIM
        ODSTRANIT_KLIENTA_SMAZANIM
        ' Ukončení smlouvy k zadanému dni je volba ODSTRANIT_KLIENTA_UKONCENIM.
        UKONCIT_SMLOUVU = ODSTRANIT_KLIENTA_UKONCENIM
        ''' <summary>
        ''' All three end-contract names have the value 0, so any of them matches the same choice.
        ''' Only ODSTRANIT_KLIENTA_SMAZANIM differs, with the value 1.
        ''' </summary>
        UKONCIT_SMLOUVU_DO_DNE = ODSTRANIT_KLIENTA_UKONCENIM
    End Enum

    ''' <summary>
    ''' Starts at 0, the end-contract choice, before any radio button is checked.
    ''' </summary>
    Public zpusobOdstraneni As OdstranitKlientaEnum

    Private Sub optUkoncit_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optUkoncit.CheckedChanged, optSmazat.CheckedChanged
        If Me.optSmazat.Checked Then
            Me.lblPopis.Text = "Tato volba způsobí, že klient bude fyzicky odstraněn z databáze. Pokud mu byla provedena péče, bude odstraněna. Změní se statistiky. Používejte pouze ve výjimečných případech."
            Me.zpusobOdstraneni = frmOdstranitKlienta.OdstranitKlientaEnum.ODSTRANIT_KLIENTA_SMAZANIM
        ElseIf Me.optUkoncit.Checked Then
            Me.lblPopis.Text = "Tato volba způsobí, že klientovi bude ukončen smluvní vztah k nějakému dni. V databázi zůstane. Později půjde smlouvu obnovit. Statistiky se nezmění."
            Me.zpusobOdstraneni = frmOdstranitKlienta.OdstranitKlientaEnum.ODSTRANIT_KLIENTA_UKONCENIM
        End If
    End Sub

    Private Sub frmOdstranitKlienta_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Me.optUkoncit.Checked = True
    End Sub

    Private Sub frmOdstranitKlienta_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

    End Sub

End Class
