''' <summary>
''' Turns arrow-button clicks into previous and next events, and lets derived panels raise
''' ZmenaDatumu with a from/to range through ZmenitDatumy.
''' </summary>
Public Class TiskBasePanel

    Public Event SipkaPrechoziDatum()
    Public Event SipkaNasledujiciDatum()
    Public Event ZmenaDatumu(datumOd As DateTime, datumDo As DateTime)

    ''' <summary>
    ''' Starts True so that derived handlers can ignore editor changes until loading has finished.
    ''' </summary>
    Protected isLoading As Boolean = True

    Private Sub btnSipkaVlevo_Click(sender As Object, e As EventArgs) Handles btnSipkaVlevo.Click
        RaiseEvent SipkaPrechoziDatum()
    End Sub

    Private Sub btnSipkaVpravo_Click(sender As Object, e As EventArgs) Handles btnSipkaVpravo.Click
        RaiseEvent SipkaNasledujiciDatum()
    End Sub

    Protected Sub ZmenitDatumy(datumOd As DateTime, datumDo As DateTime)
        RaiseEvent ZmenaDatumu(datumOd, datumDo)
    End Sub

End Class
