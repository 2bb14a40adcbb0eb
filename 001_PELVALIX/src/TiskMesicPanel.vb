Public Class TiskMesicPanel

    Private Sub TiskMesicPanel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim aktualni As Date = Prvniho(Now)
        ' DateAdd subtracts one calendar month, so a January aktualni labels the link with
        ' December of the previous year.
        lnkMesicPredchozi.Text = String.Format("{0:MMMM} {0:yyyy}", DateAdd(DateInterval.Month, -1, aktualni))
        lnkMesicAktualni.Text = String.Format("{0:MMMM} {0:yyyy}", aktualni)
        isLoading = False
    End Sub
    Private Sub deMesic_EditValueChanged(sender As Object, e As EventArgs) Handles deMesic.EditValueChanged
        ' Changes made while isLoading is True, during load or from NastavDatum, skip
        ' ZmenitDatumy.
        If isLoading Then Return
        ZmenitDatumy(Prvniho(deMesic.DateTime), Posledniho(deMesic.DateTime))
    End Sub
    Public Sub NastavDatum(mesic As Date)
        ' Assigning deMesic.DateTime raises EditValueChanged, and the flag stops that handler from
        ' calling ZmenitDatumy.
        isLoading = True
        deMesic.DateTime = mesic
        isLoading = False
    End Sub
    Private Sub lnkMesicAktualni_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkMesicAktualni.LinkClicked
        ZmenitDatumy(Prvniho(Now), Posledniho(Now))
    End Sub
    Private Sub lnkMesicPredchozi_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkMesicPredchozi.LinkClicked
        ' The month is taken from Now at click time, not from the label text set at load.
        Dim mesic As Date = DateAdd(DateInterval.Month, -1, Now)
        ZmenitDatumy(Prvniho(mesic), Posledniho(mesic))
    End Sub
End Class
