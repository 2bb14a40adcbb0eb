''' <summary>
''' Lets the user choose a report date range through two date editors, whose DatumOd and DatumDo
''' properties read and write dates with the time of day removed. On load, four link labels are
''' captioned and tagged with the month taken from Prvniho(Now), the month before it, the current
''' year and the previous year. Clicking a link fills both editors from that link's tag. The tags
''' are set only at load, so the links keep their values while the panel stays open.
''' </summary>
Public Class panReportObdobi

    Public Property DatumOd() As DateTime
        Get
            ' The getter also drops the time, so callers get a midnight value even if the editor
            ' holds a time.
            Return deDatumOd.DateTime.Date
        End Get
        Set(ByVal value As DateTime)
            deDatumOd.DateTime = value.Date
        End Set
    End Property

    Public Property DatumDo() As DateTime
        Get
            Return deDatumDo.DateTime.Date
        End Get
        Set(ByVal value As DateTime)
            deDatumDo.DateTime = value.Date
        End Set
    End Property

    Private Sub panReportObdobi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim format As String
        ' Both placeholders take the same date argument: the month name, then the four-digit year,
        ' in the current culture.
        format = "{0:MMMM} {0:yyyy}"
        Dim formatRok As String
        formatRok = "rok {0}"
        Dim paramDatum As Date
        paramDatum = Prvniho(Now())

        Dim predchozi As Date
        ' Subtracting one month crosses the year boundary, so a January value gives December of
        ' the previous year.
        predchozi = DateAdd(DateInterval.Month, -1, paramDatum)

        Dim tytoRok As Integer
        tytoRok = paramDatum.Year
        Dim predchoziRok As Integer
        predchoziRok = tytoRok - 1

        ' The Date is stored in Tag so the click handler can rebuild the range without parsing the
        ' caption.
        Me.lnkOdDoAktualniMesic.Tag = paramDatum
        Me.lnkOdDoAktualniMesic.Text = String.Format(format, paramDatum)

        Me.lnkOdDoPredchoziMesic.Tag = predchozi
        Me.lnkOdDoPredchoziMesic.Text = String.Format(format, predchozi)

        ' Year links store a plain Integer, which the year handlers read back with CInt.
        Me.lnkOdDoAktualniRok.Tag = tytoRok
        Me.lnkOdDoAktualniRok.Text = String.Format(formatRok, tytoRok)

        Me.lnkOdDoPredchoziRok.Tag = predchoziRok
        Me.lnkOdDoPredchoziRok.Text = String.Format(formatRok, predchoziRok)
    End Sub

    Private Sub lnkOdDoAktualniMesic_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkOdDoAktualniMesic.LinkClicked
        Me.deDatumOd.EditValue = Prvniho(CDate(Me.lnkOdDoAktualniMesic.Tag))
        Me.deDatumDo.EditValue = Posledniho(CDate(Me.lnkOdDoAktualniMesic.Tag))
    End Sub

    Private Sub lnkOdDoPredchoziMesic_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkOdDoPredchoziMesic.LinkClicked
        Me.deDatumOd.EditValue = Prvniho(CDate(Me.lnkOdDoPredchoziMesic.Tag))
        Me.deDatumDo.EditValue = Posledniho(CDate(Me.lnkOdDoPredchoziMesic.Tag))
    End Sub

    Private Sub lnkOdDoAktualniRok_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkOdDoAktualniRok.LinkClicked
        Me.deDatumOd.EditValue = DateSerial(CInt(Me.lnkOdDoAktualniRok.Tag), 1, 1)
        ' The end date is Posledniho applied to December 1 of the tagged year.
        Me.deDatumDo.EditValue = Posledniho(DateSerial(CInt(Me.lnkOdDoAktualniRok.Tag), 12, 1))
    End Sub

    Private Sub lnkOdDoPredchoziRok_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkOdDoPredchoziRok.LinkClicked
        Me.deDatumOd.EditValue = DateSerial(CInt(Me.lnkOdDoPredchoziRok.Tag), 1, 1)
        Me.deDatumDo.EditValue = Posledniho(DateSerial(CInt(Me.lnkOdDoPredchoziRok.Tag), 12, 1))
    End Sub
End Class
