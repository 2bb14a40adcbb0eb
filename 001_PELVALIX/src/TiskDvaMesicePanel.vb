''' <summary>
''' Lets the user pick a range in two month editors or through quick links for the current or
''' previous month or year, and reports each pick as ZmenaDatumu through the base ZmenitDatumy. Load
''' labels the links and then clears isLoading. NastavDatum sets the editors with isLoading raised,
''' so those changes send no event.
''' </summary>
Public Class TiskDvaMesicePanel

    Private Sub TiskDvaMesicePanel_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The labels are built once here, but each link handler works out its range again from Now
        ' when it is clicked.
        Dim aktMesic As DateTime = Prvniho(Now)

        lnkMesicPredchozi.Text = String.Format("{0:MMMM} {0:yyyy}", DateAdd(DateInterval.Month, -1, aktMesic))
        lnkMesicAktualni.Text = String.Format("{0:MMMM} {0:yyyy}", aktMesic)

        lnkRokPredchozi.Text = "rok " & (aktMesic.Year - 1)
        lnkRokAktualni.Text = "rok " & aktMesic.Year

        isLoading = False
    End Sub

    Private Sub deMesice_EditValueChanged(sender As Object, e As EventArgs) Handles deMesic2.EditValueChanged, deMesic1.EditValueChanged
        If isLoading Then Return
        ' The range always takes its start from the first editor and its end from the second,
        ' whichever editor changed.
        ZmenitDatumy(Prvniho(deMesic1.DateTime), Posledniho(deMesic2.DateTime))
    End Sub

    Public Sub NastavDatum(datumOd As DateTime, datumDo As DateTime)
        isLoading = True
        deMesic1.DateTime = datumOd
        deMesic2.DateTime = datumDo
        isLoading = False
    End Sub

    Private Sub lnkMesicAktualni_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkMesicAktualni.LinkClicked
        ZmenitDatumy(Prvniho(Now), Posledniho(Now))
    End Sub

    Private Sub lnkMesicPredchozi_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkMesicPredchozi.LinkClicked
        Dim datumZm As DateTime = DateAdd(DateInterval.Month, -1, Now)
        ZmenitDatumy(Prvniho(datumZm), Posledniho(datumZm))
    End Sub

    Private Sub lnkRokAktualni_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkRokAktualni.LinkClicked
        ' The year's end comes from passing 1 December of that year to Posledniho.
        ZmenitDatumy(DateSerial(Now.Year, 1, 1), Posledniho(DateSerial(Now.Year, 12, 1)))
    End Sub

    Private Sub lnkRokPredchozi_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkRokPredchozi.LinkClicked
        ZmenitDatumy(DateSerial(Now.Year - 1, 1, 1), Posledniho(DateSerial(Now.Year - 1, 12, 1)))
    End Sub

End Class
