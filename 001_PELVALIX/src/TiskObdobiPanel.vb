''' <summary>
''' A period-picker panel with a from-date editor, a to-date editor and link shortcuts for today,
''' yesterday, the current or previous month and the current or previous year. Every route, whether
''' a manual edit or a link, ends in ZmenitDatumy with a from/to pair. The isLoading flag blocks the
''' editors' change handler while dates are set from code and until Load has built the link
''' captions. Callers must use NastavDatum to set a range without triggering ZmenitDatumy.
''' </summary>
Public Class TiskObdobiPanel

    Private Sub TiskObdobiPanel_Load(sender As Object, e As EventArgs) Handles Me.Load
        lnkDnes.Text = String.Format("dnes - {0:d}", Now.Date)
        lnkVcera.Text = String.Format("včera - {0:d}", DateAdd(DateInterval.Day, -1, Now).Date)
        Dim prvniMesic = Prvniho(Now)
        ' The month captions come from the first of the current month. Stepping back one month
        ' from that day can never land in the wrong month.
        lnkMesicPredchozi.Text = String.Format("{0:MMMM} {0:yyyy}", DateAdd(DateInterval.Month, -1, prvniMesic))
        lnkMesicAktualni.Text = String.Format("{0:MMMM} {0:yyyy}", prvniMesic)
        lnkRokPredchozi.Text = "rok " & prvniMesic.Year - 1
        lnkRokAktualni.Text = "rok " & prvniMesic.Year
        ' Until this line, edits to the editors do not reach ZmenitDatumy.
        isLoading = False
    End Sub

    Private Sub deDatumy_EditValueChanged(sender As Object, e As EventArgs) Handles deDatumOd.EditValueChanged, deDatumDo.EditValueChanged
        If Not isLoading Then
            ' Both editors share this handler, so each one that changes sends the full current
            ' pair.
            ZmenitDatumy(deDatumOd.DateTime, deDatumDo.DateTime)
        End If
    End Sub

    Public Sub NastavDatum(datumOd As Date, datumDo As Date)
        ' Without the flag, each of the two assignments would fire the handler, and the first call
        ' would pair the new from-date with the old to-date.
        isLoading = True
        deDatumOd.DateTime = datumOd
        deDatumDo.DateTime = datumDo
        isLoading = False
    End Sub

    Private Sub lnkDnes_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkDnes.LinkClicked
        ' This passes Now with its time part. The yesterday link strips the time with .Date.
        ZmenitDatumy(Now, Now)
    End Sub

    Private Sub lnkVcera_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkVcera.LinkClicked
        Dim datum = DateAdd(DateInterval.Day, -1, Now).Date
        ZmenitDatumy(datum, datum)
    End Sub

    Private Sub lnkMesicAktualni_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkMesicAktualni.LinkClicked
        ZmenitDatumy(Prvniho(Now), Posledniho(Now))
    End Sub

    Private Sub lnkMesicPredchozi_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkMesicPredchozi.LinkClicked
        ' DateAdd clamps the day to the end of the target month. From the 31st it lands on that
        ' month's last day, which is still inside the intended month.
        Dim datum = DateAdd(DateInterval.Month, -1, Now)
        ZmenitDatumy(Prvniho(datum), Posledniho(datum))
    End Sub

    Private Sub lnkRokAktualni_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkRokAktualni.LinkClicked
        ' Passing 1 December of the year makes Posledniho work on the year's last month for the
        ' end bound.
        ZmenitDatumy(DateSerial(Now.Year, 1, 1), Posledniho(DateSerial(Now.Year, 12, 1)))
    End Sub

    Private Sub lnkRokPredchozi_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkRokPredchozi.LinkClicked
        ZmenitDatumy(DateSerial(Now.Year - 1, 1, 1), Posledniho(DateSerial(Now.Year - 1, 12, 1)))
    End Sub

End Class
