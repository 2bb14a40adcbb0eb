' Builds one statement per client for the period from datumOd to datumDo. The constructor stores
' the dates, loads the configuration and fills the header labels with the month and the day before
' the period. ReportStart attaches two subreports. FetchData records each row's client ID in
' CurrentID. Detail_Format then fills that client's balances and points both subreports at stored
' procedures for CurrentID and the period, so it relies on FetchData having run for the same row.
Imports GrapeCity.ActiveReports.Data
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class rptVyuctovaniValnomex
    Private datumOd As Date
    Private datumDo As Date
    Private CurrentID As Long
    Dim myConfig As clsKonfigurace

    Public Sub New(ByVal datumOd As Date, ByVal datumDo As Date)
        MyBase.New()

        ' This call is required by the designer.
        InitializeComponent()

        Me.datumOd = datumOd
        Me.datumDo = datumDo
        myConfig = LoadDBConfig(GetContext(True))
        lblZahlavi.Text = myConfig.StvrzenkaAdresa
        lblZaMesic.Text = datumOd.ToString("MMMM yyyy")
        ' The opening balance is dated one day before datumOd, and "d.M.yyyy" prints it without
        ' leading zeros.
        lblPosledniho.Text = DateAdd(DateInterval.Day, -1, datumOd).ToString("d.M.yyyy")
        lblPosledniho2.Text = DateAdd(DateInterval.Day, -1, datumOd).ToString("d.M.yyyy")
        lblZaObdobi.Text = datumOd.ToString("MMMM yyyy")
        lblZaObdobi2.Text = datumOd.ToString("MMMM yyyy")
        lblZaObdobi3.Text = datumOd.ToString("MMMM yyyy")

        muzuBarvitRadkyZprincipu = False 'při zebrování nezahrnovat


    End Sub

    ''' <summary>
    ''' Runs only while rows remain. If the conversion fails, the error is swallowed and CurrentID
    ''' keeps the previous row's value.
    ''' </summary>
    Private Sub rptIPP_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        If Not eArgs.EOF Then
            Try
                'Zjistim si ID klienta pro Subreports
                If Me.Fields("ID") IsNot Nothing Then CurrentID = CLng(Me.Fields("ID").Value)
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub rptVyuctovaniValnomex_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' The subreport starts with an empty data source, and Detail_Format sets its SQL anew for
        ' every detail row.
        subVyuctovani.Report = New rptVyuctovaniValnomexSub
        subVyuctovani.Report.DataSource = GetEmptyDataSource()

        Dim subReport As GrapeCity.ActiveReports.SectionReport = New rptSeznamUkonuNaStvrzence
        ' Hooks the footer of the subreport's total group, so the rounding figures are computed
        ' each time that footer prints.
        AddHandler subReport.Sections("gftStvrzenkaCelkem").BeforePrint, AddressOf Stvrzenky_Zaokrouhleni

        subStvrzenka.Report = subReport


        ' Gives subStvrzenka a data source that takes a connection and SQL, whose query
        ' Detail_Format replaces per client.
        Dim ds As New SqlDBDataSource
        ds.ConnectionString = myConnection.ConnectionString
        ds.SQL = "select 1" 'Tohle je jen naplacka
        subStvrzenka.Report.DataSource = ds


    End Sub

    Private Sub ReportFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportFooter.Format
        Try
            ' Blanks these footer labels. A missing control throws and is silently ignored.
            CType(Sections("ReportFooter").Controls("lblZaznamu"), Label).Text = ""
            CType(Sections("ReportFooter").Controls("lblTisteno"), Label).Text = ""
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Stvrzenky_Zaokrouhleni(ByVal sender As Object, ByVal e As EventArgs)
        Try


            ' Reads the printed total and rounds it by the configured mode. For example, if celkem
            ' is 123.40 and Zaokrouhlit returns 123, the difference shown is -0.40. Any failure
            ' leaves both boxes as designed.
            Dim celkem As Decimal = CDec(CType(sender.Controls("txtCelkemSum"), TextBox).Value)
            Dim zaokrouhleno As Decimal = Zaokrouhlit(celkem, myConfig.ZpusobZaokrouhlovani)
            CType(sender.Controls("txtPoZaokrouhleni"), TextBox).Text = zaokrouhleno.ToString("C")
            CType(sender.Controls("txtZaokrouhleni"), TextBox).Text = (zaokrouhleno - celkem).ToString("C")

        Catch ex As Exception
        End Try
    End Sub


    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim lblPoslednihoStav As Label = CType(Sections("Detail").Controls("lblPoslednihoStav"), Label)
        lblPoslednihoStav.Text = Format(StavUctu(DateAdd(DateInterval.Day, -1, datumOd), Me.Fields("ID").Value), "C")

        Dim lblPoslednihoStav2 As Label = CType(Sections("Detail").Controls("lblPoslednihoStav2"), Label)
        lblPoslednihoStav2.Text = Format(StavUctu(DateAdd(DateInterval.Day, -1, datumOd), Me.Fields("ID").Value), "C")
        ' Closing balance at datumDo. Its sign chooses the label wording below, and zero gets the
        ' combined wording.
        Dim stavKDatuDo As Decimal = StavUctu(datumDo, Me.Fields("ID").Value)
        Dim lblTotal As Label = CType(Sections("Detail").Controls("lblTotal"), Label)
        lblTotal.Text = stavKDatuDo.ToString("C")

        If stavKDatuDo > 0 Then
            CType(Sections("Detail").Controls("lblStavCelkemK"), Label).Text = "Přeplatek k " & Format(datumDo, "dd.MM.yyyy")
        ElseIf stavKDatuDo < 0 Then
            CType(Sections("Detail").Controls("lblStavCelkemK"), Label).Text = "Nedoplatek k " & Format(datumDo, "dd.MM.yyyy")
        Else
            CType(Sections("Detail").Controls("lblStavCelkemK"), Label).Text = "Přeplatek/nedoplatek k " & Format(datumDo, "dd.MM.yyyy")

        End If

        Dim lblObdrzeno As Label = CType(Sections("Detail").Controls("lblObdrzeno"), Label)
        lblObdrzeno.Text = Format(ObdrzenoVObdobi(datumOd, datumDo, Me.Fields("ID").Value), "C")

        Dim lblPozadovano As Label = CType(Sections("Detail").Controls("lblPozadovano"), Label)
        ' The required amount is negated before display, so its sign is reversed from what
        ' PozadovanoVObdobi returns.
        lblPozadovano.Text = Format(-1 * PozadovanoVObdobi(datumOd, datumDo, Me.Fields("ID").Value), "C")

        Dim sub_vyuctovani As SubReport = CType(Sections("Detail").Controls("subVyuctovani"), SubReport)
        ' The subreport queries use CurrentID from FetchData, while the balance labels above read
        ' the ID field directly.
        sub_vyuctovani.Report.DataSource.SQL = "spVyuctovaniSub @Klient=" & CurrentID & ", @DatumOd = " & SQLDate(datumOd) & ", @DatumDo = " & SQLDate(datumDo) & ";"


        Dim subStvrzenka As SubReport = CType(Sections("Detail").Controls("subStvrzenka"), SubReport)
        subStvrzenka.Report.DataSource.SQL = "spSeznamSpojenychUkonuNaStvrzence @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(datumOd) & ", @DatumDo=" & SQLDate(datumDo)

    End Sub
End Class
