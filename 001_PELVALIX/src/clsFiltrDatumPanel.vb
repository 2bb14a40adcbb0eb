''' <summary>
''' Panel of two date editors bound to a pair of date properties on a BindingSource's data source,
''' plus link labels that fill both with a preset range. Bind must run before any link is clicked:
''' it stores the source and the field names that NastavDatumy later uses to write values by
''' reflection. Each link handler computes a from and a to date from the current clock and passes
''' them to NastavDatumy, which sets both properties and refreshes the bindings so the editors show
''' the new range.
''' </summary>
Public Class clsFiltrDatumPanel

    Dim bs As BindingSource
    Dim DatumOdField As String
    Dim DatumDoField As String

    ''' <summary>
    ''' Captions are built once on load, so they keep showing the load day's dates if the panel
    ''' stays open past midnight, while each click handler reads Now again.
    ''' </summary>
    Private Sub FiltrDatumPanel_Load(sender As Object, e As EventArgs) Handles Me.Load

        lnkDnes.Text = String.Format("dnes - {0:d}", Now.Date)
        lnkVcera.Text = String.Format("včera - {0:d}", DateAdd(DateInterval.Day, -1, Now).Date)

        Dim prvniDen As Date = Prvniho(Now)

        lnkMesicPredchozi.Text = String.Format("{0:MMMM} {0:yyyy}", DateAdd(DateInterval.Month, -1, prvniDen))
        lnkMesicAktualni.Text = String.Format("{0:MMMM} {0:yyyy}", prvniDen)
        ' The subtraction binds tighter than &, so Year - 1 is computed before it is appended to
        ' the text.
        lnkRokPredchozi.Text = "rok " & prvniDen.Year - 1
        lnkRokAktualni.Text = "rok " & prvniDen.Year

    End Sub

    ''' <summary>
    ''' Formatting is enabled on both bindings; the field names must match public properties of the
    ''' data source type, because NastavDatumy looks them up by name.
    ''' </summary>
    Public Sub Bind(ByRef bs As BindingSource, ByVal datumOdField As String, ByVal datumDoField As String)
        Me.bs = bs
        Me.DatumOdField = datumOdField
        Me.DatumDoField = datumDoField
        deDatumOd.DataBindings.Add(New Binding("EditValue", bs, datumOdField, True))
        deDatumDo.DataBindings.Add(New Binding("EditValue", bs, datumDoField, True))
    End Sub

    Private Sub NastavDatumy(ByVal datumOd As Date, ByVal datumdo As Date)
        ' GetProperty returns Nothing for an unmatched name, so a wrong field name fails here with
        ' a null reference, and the property must accept a Date value.
        bs.DataSource.GetType.GetProperty(DatumOdField).SetValue(bs.DataSource, datumOd, Nothing)
        bs.DataSource.GetType.GetProperty(DatumDoField).SetValue(bs.DataSource, datumdo, Nothing)
        ' ResetBindings makes the editors reread both values even if the data source raises no
        ' change notification; False signals that only values changed, not the schema.
        bs.ResetBindings(False)
    End Sub

    Private Sub lnkDnes_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDnes.LinkClicked

        Dim datumOd As Date = Now.Date
        Dim datumDo As Date = Now.Date

        NastavDatumy(datumOd, datumDo)

    End Sub

    Private Sub lnkVcera_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkVcera.LinkClicked

        ' Both ends are yesterday at midnight, giving a one-day range.
        Dim datumOd As Date = DateAdd(DateInterval.Day, -1, Now).Date
        Dim datumDo As Date = datumOd

        NastavDatumy(datumOd, datumDo)

    End Sub

    Private Sub lnkMesicPredchozi_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkMesicPredchozi.LinkClicked

        ' DateAdd clamps to the target month's last day, so from the 31st of March it yields the
        ' 28th or 29th of February and the range still covers the previous month.
        Dim datum As Date = DateAdd(DateInterval.Month, -1, Now)

        Dim datumOd As Date = Prvniho(datum)
        Dim datumDo As Date = Posledniho(datum)

        NastavDatumy(datumOd, datumDo)

    End Sub

    Private Sub lnkMesicAktualni_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkMesicAktualni.LinkClicked

        Dim datumOd As Date = Prvniho(Now)
        Dim datumDo As Date = Posledniho(Now)

        NastavDatumy(datumOd, datumDo)

    End Sub

    Private Sub lnkRokPredchozi_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRokPredchozi.LinkClicked

        Dim datumOd As Date = DateSerial(Now.Year - 1, 1, 1)
        ' The year's end is derived from the first of December of that year, handed to Posledniho.
        Dim datumDo As Date = Posledniho(DateSerial(Now.Year - 1, 12, 1))

        NastavDatumy(datumOd, datumDo)

    End Sub

    Private Sub lnkRokAktualni_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRokAktualni.LinkClicked

        Dim datumOd As Date = DateSerial(Now.Year, 1, 1)
        Dim datumDo As Date = Posledniho(DateSerial(Now.Year, 12, 1))

        NastavDatumy(datumOd, datumDo)

    End Sub

End Class
