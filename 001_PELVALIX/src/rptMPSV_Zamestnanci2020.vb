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

End Class
