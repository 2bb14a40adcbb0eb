' Prints a report headed by the given title and filter text, re-querying a subreport for each
' detail row. FetchData stores the row's date before Detail_Format combines it with the row's
' client to set the subreport SQL, and detail backgrounds alternate.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class rptKontrolaUkony
    Dim CurrentDate As Date

    Public Sub New(ByVal nadpis As String, ByVal filtr As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Me.lblNadpis.Text = nadpis
        Me.lblFiltr.Text = filtr
    End Sub


    Dim barva2 As Boolean
    Private Sub rptKontrolaUkony_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        barva2 = True
        ' The subreport starts with an empty data source; its SQL is set for each detail row.
        rptSub.Report = New rptKontrolaUkonySub()
        rptSub.Report.DataSource = GetEmptyDataSource()

    End Sub

    Private Sub rptZjistovaniPotrebKSS_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles MyBase.FetchData
        ' If the date field is absent, CurrentDate keeps the previous row's value.
        If Not Me.Fields("DATUM") Is Nothing Then
            CurrentDate = CDate(Me.Fields("Datum").Value)
        End If
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' Selects only services with a positive count; the source must be an SqlDBDataSource or
        ' the cast throws.
        CType(rptSub.Report.DataSource, GrapeCity.ActiveReports.Data.SqlDBDataSource).SQL = String.Format("select ukon.nazev, pece.pocet, ukon.jednotka from pece join ukony on pece.ukony = ukony.id join ukon on ukony.ukon = ukon.id join rozhodnuti on ukony.rozhodnuti = rozhodnuti.id where pece.pocet > 0 and rozhodnuti.klient = {0} and pece.datum = {1}", Me.Fields("KLIENT").Value(), SQLDate(CurrentDate))

        ' barva2 starts True and flips before use, so the first row is white and the second
        ' Gainsboro.
        barva2 = Not barva2
        If barva2 = True Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If

    End Sub

    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format


    End Sub
End Class
