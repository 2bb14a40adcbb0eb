''' <summary>
''' A date-range filter panel whose link labels write a "from" and a "to" date onto the object
''' behind a BindingSource. Bind must be called before any link is clicked: it stores the binding
''' source and the two property names, and binds two editors' EditValue to those properties. Each
''' link handler works out a range from the current clock and passes it to NastavDatumy.
''' NastavDatumy writes both properties and refreshes the bindings so the editors show the new
''' values. The load handler only sets the link captions.
''' </summary>
Public Class FiltrDatumPanel

    Private bs As BindingSource
    Private DatumOdField As String
    Private DatumDoField As String

    Private Sub FiltrDatumPanel_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.lnkDnes.Text = String.Format("dnes - {0:d}", Now.Date)
        Me.lnkVcera.Text = String.Format("včera - {0:d}", DateAdd(DateInterval.Day, -1, Now).Date)

        ' The month captions start from the value Prvniho returns for the current time, and the
        ' previous month is one month before that value.
        Dim datum = Prvniho(Now)
        Me.lnkMesicPredchozi.Text = String.Format("{0:MMMM} {0:yyyy}", DateAdd(DateInterval.Month, -1, datum))
        Me.lnkMesicAktualni.Text = String.Format("{0:MMMM} {0:yyyy}", datum)
        Me.lnkRokPredchozi.Text = "rok " & (datum.Year - 1)
        Me.lnkRokAktualni.Text = "rok " & datum.Year
    End Sub

    Public Sub Bind(ByRef bs As BindingSource, datumOdField As String, datumDoField As String)
        Me.bs = bs
        Me.DatumOdField = datumOdField
        Me.DatumDoField = datumDoField
        Me.deDatumOd.DataBindings.Add(New Binding("EditValue", bs, datumOdField, True))
        Me.deDatumDo.DataBindings.Add(New Binding("EditValue", bs, datumDoField, True))
    End Sub

    Private Sub NastavDatumy(datumOd As Date, datumdo As Date)
        ' The properties are looked up by reflection on DataSource itself, not on the current
        ' item. If a name does not match a property, GetProperty returns Nothing and the SetValue
        ' call throws.
        bs.DataSource.GetType().GetProperty(DatumOdField).SetValue(bs.DataSource, datumOd, Nothing)
        bs.DataSource.GetType().GetProperty(DatumDoField).SetValue(bs.DataSource, datumdo, Nothing)
        ' ResetBindings makes the bound editors read both values again after they are written by
        ' reflection.
        bs.ResetBindings(False)
    End Sub

    Private Sub lnkDnes_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkDnes.LinkClicked
        Dim datumOd As Date = Now.Date
        Dim datumDo As Date = Now.Date
        NastavDatumy(datumOd, datumDo)
    End Sub

    Private Sub lnkVcera_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkVcera.LinkClicked
        ' Date drops the time of day, so at 10:30 on 1 March this gives 00:00 on the last day of
        ' February.
        Dim datumOd As Date = DateAdd(DateInterval.Day, -1, Now).Date
        Dim datumDo As Date = datumOd
        NastavDatumy(datumOd, datumDo)
    End Sub

    Private Sub lnkMesicPredchozi_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkMesicPredchozi.LinkClicked
        ' Subtracting one month from 31 March gives the last day of February, which is still in
        ' the previous month.
        Dim datum As Date = DateAdd(DateInterval.Month, -1, Now)
        Dim datumOd As Date = Prvniho(datum)
        Dim datumDo As Date = Posledniho(datum)
        NastavDatumy(datumOd, datumDo)
    End Sub

    Private Sub lnkMesicAktualni_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkMesicAktualni.LinkClicked
        Dim datumOd As Date = Prvniho(Now)
        Dim datumDo As Date = Posledniho(Now)
        NastavDatumy(datumOd, datumDo)
    End Sub

    Private Sub lnkRokPredchozi_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkRokPredchozi.LinkClicked
        Dim datumOd As Date = DateSerial(Now.Year - 1, 1, 1)
        ' DateSerial gives 1 December of last year, and Posledniho of that date is used as the end
        ' of the range.
        Dim datumDo As Date = Posledniho(DateSerial(Now.Year - 1, 12, 1))
        NastavDatumy(datumOd, datumDo)
    End Sub

    Private Sub lnkRokAktualni_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkRokAktualni.LinkClicked
        Dim datumOd As Date = DateSerial(Now.Year, 1, 1)
        Dim datumDo As Date = Posledniho(DateSerial(Now.Year, 12, 1))
        NastavDatumy(datumOd, datumDo)
    End Sub
End Class
