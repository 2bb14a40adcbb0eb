Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Public Class rptMPSV_Zamestnanci2020
    Inherits clsWelberioReport

    Private vzdelani As Dictionary(Of Integer, String)
    Dim DB As DDataContext
    Dim datumOd, datumDo As Date

    Public Sub New(datumOd As Date, datumDo As Date)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Me.datumOd = datumOd
        Me.datumDo = datumDo


        DB = GetContext(True)

        ' The title shows only the year of datumOd.
        lblNadpis.Text = $"Podklady zaměstnanci {datumOd.Year}"

        vzdelani = CreateVzdelaniDictionary(GetContext(False))
        subPozice.Report = New rptZamestnanciSubPozice
        subVzdelavani.Report = New rptZamestnanciSubVzdelavani

        AddHandler Detail.Format, AddressOf Detail_Format
    End Sub

    Private Sub GroupHeaderZamestnanec_Format(sender As Object, e As EventArgs) Handles GroupHeaderZamestnanec.Format

        ' Every employee needs a non-null VZDELANI code that is a key in the dictionary; otherwise
        ' formatting the header throws.
        txtVzdelani.Text = vzdelani(CInt(Fields("VZDELANI").Value))

    End Sub

    ''' <summary>
    ''' Fills both subreports for the employee in this record: trainings in the period, as in the
    ''' 2013 layout, and the employment positions (careers) overlapping the period, an open end
    ''' counting as still running. A subreport with no rows is hidden.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs)
        Dim pracovnikID As Integer = CInt(Me.Fields("ID").Value)

        Dim vzdelavani = DB.SpMPSV2014_Zamestnanci_Vzdelavani(New Date?(Me.datumOd), New Date?(Me.datumDo), New Integer?(pracovnikID)).ToArray
        subVzdelavani.Visible = vzdelavani.Count > 0
        If vzdelavani.Count > 0 Then subVzdelavani.Report.DataSource = vzdelavani

        Dim pozice = (From p In DB.KARIERAs
                      Join f In DB.VwPracovniFormies On p.FORMA_ZENTETRO Equals f.ID
                      Where p.PRACOVNIK = pracovnikID And p.DATUMOD <= Me.datumDo And If(p.DATUMDO, Date.MaxValue) >= Me.datumOd
                      Order By p.DATUMOD
                      Select New With {p.DATUMOD, p.DATUMDO,
                                       .POZICE = If(p.PRACOVNI_POZICEPRACOVNI_POZICE Is Nothing, "", p.PRACOVNI_POZICEPRACOVNI_POZICE.NAZEV),
                                       .UVAZEK = p.UVAZEK_ZENTETRO, p.ROZSAH, f.FORMA, .FORMA_ID = f.ID}).ToArray
        subPozice.Visible = pozice.Count > 0
        If pozice.Count > 0 Then subPozice.Report.DataSource = pozice
    End Sub

End Class
