' Prints a client's account statement for one period: opening balance on the day before the start
' date, closing balance at the end date, totals received and requested, plus two subreports.
' FetchData records each row's client ID in CurrentID, and Detail_Format then uses it to set the
' SQL of both subreports for that row. ReportStart creates the subreports and hooks a rounding
' handler onto the receipt subreport's total footer. That handler rounds the footer sum using the
' configured rounding method loaded in the constructor. VytvorCustomizedConfig copies the
' configured receipt address into the header label's customized text.
Partial Public Class rptVyuctovani
    Inherits clsWelberioReport

    ''' <summary>
    ''' The period bounds: datumOd supplies the month shown on the labels and, one day earlier, the
    ''' opening-balance date.
    ''' </summary>
    Dim datumOd, datumDo As Date
    ''' <summary>
    ''' Filled by FetchData for each row and read by Detail_Format when it builds the subreport SQL.
    ''' </summary>
    Dim CurrentID As Long
    Protected myConfig As clsKonfigurace
    Public Sub New(ByVal datumOd As Date, ByVal datumDo As Date)
        MyBase.New()
        Me.datumOd = datumOd
        Me.datumDo = datumDo

        muzuBarvitRadkyZprincipu = False
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        myContext = mod9.GetContext(False)
        myConfig = LoadDBConfig(myContext)

        lblZaMesic.Text = datumOd.ToString("MMMM yyyy")

        ' For example, a datumOd of 1 March yields the last day of February, the closing date of
        ' the previous period.
        lblPosledniho.Text = DateAdd(DateInterval.Day, -1, datumOd).ToShortDateString
        lblPosledniho2.Text = DateAdd(DateInterval.Day, -1, datumOd).ToShortDateString

        lblZaObdobi.Text = datumOd.ToString("MMMM yyyy")
        lblZaObdobi2.Text = datumOd.ToString("MMMM yyyy")
        lblZaObdobi3.Text = datumOd.ToString("MMMM yyyy")
    End Sub
#Disable Warning IDE1006 ' Naming Styles
    Protected myContext As DDataContext = Nothing
#Enable Warning IDE1006 ' Naming Styles

    Private Sub rptStvrzenkaBase_FetchData( _
        ByVal sender As Object, _
        ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) _
     Handles Me.FetchData

        ' If reading ID fails, the error is swallowed, so CurrentID keeps the previous row's
        ' value.
        If eArgs.EOF = False Then
            Try
                If Me.Fields.Item("ID") IsNot Nothing Then
                    CurrentID = Me.Fields.Item("ID").Value
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub rptVyuctovani_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        subVyuctovani.Report = New rptVyuctovaniValnomexSub
        subVyuctovani.Report.DataSource = GetEmptyDataSource()


        Dim rptStvrzenkaU As GrapeCity.ActiveReports.SectionReport = New rptSeznamUkonuNaStvrzence
        ' The rounding handler runs just before this footer prints, so it sees the already summed
        ' txtCelkemSum.
        AddHandler rptStvrzenkaU.Sections("gftStvrzenkaCelkem").BeforePrint, AddressOf Stvrzenky_Zaokrouhleni

        subStvrzenka.Report = rptStvrzenkaU
        Dim ds As New GrapeCity.ActiveReports.Data.SqlDBDataSource
        ds.ConnectionString = myConnection.ConnectionString
        ' This placeholder query is replaced with a per-client stored procedure call in
        ' Detail_Format.
        ds.SQL = "select 1"
        subStvrzenka.Report.DataSource = ds
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' The opening balance is taken on the day before datumOd; the closing balance is taken on
        ' datumDo.
        lblPoslednihoStav.Text = Format(StavUctu(DateAdd(DateInterval.Day, -1, datumOd), Me.Fields("ID").Value), "C")
        lblPoslednihoStav2.Text = Format(StavUctu(DateAdd(DateInterval.Day, -1, datumOd), Me.Fields("ID").Value), "C")
        Dim tStav As Decimal = StavUctu(datumDo, Me.Fields("ID").Value)
        lblTotal.Text = tStav.ToString("C")
        ' The sign picks the wording: 150 gives "Přeplatek", -150 gives "Nedoplatek", and 0 gives
        ' the combined text.
        If tStav > 0 Then
            lblStavCelkemK.Text = "Přeplatek k " & Format(datumDo, "dd.MM.yyyy")
        ElseIf tStav < 0 Then
            lblStavCelkemK.Text = "Nedoplatek k " & Format(datumDo, "dd.MM.yyyy")
        Else
            lblStavCelkemK.Text = "Přeplatek/nedoplatek k " & Format(datumDo, "dd.MM.yyyy")
        End If

        lblObdrzeno.Text = Format(ObdrzenoVObdobi(datumOd, datumDo, Me.Fields("ID").Value), "C")
        ' The requested sum is multiplied by -1 before formatting, so its sign is flipped for
        ' display.
        lblPozadovano.Text = Format(-1 * CDec(PozadovanoVObdobi(datumOd, datumDo, Me.Fields("ID").Value)), "C")
        ' Both subreport queries use CurrentID, not the field, which relies on FetchData having
        ' run for this row.
        CType(subVyuctovani.Report.DataSource, GrapeCity.ActiveReports.Data.SqlDBDataSource).SQL = _
            "spVyuctovaniSub @Klient=" & CurrentID & ", " & _
            "@DatumOd = " & SQLDate(datumOd) & ", " & _
            "@DatumDo = " & SQLDate(datumDo) & ";"
        CType(subStvrzenka.Report.DataSource, GrapeCity.ActiveReports.Data.SqlDBDataSource).SQL = _
            "spSeznamSpojenychUkonuNaStvrzence " & _
            "@KlientID=" & CurrentID & ", " & _
            "@DatumOd=" & SQLDate(datumOd) & ", " & _
            "@DatumDo=" & SQLDate(datumDo)
    End Sub
    ''' <summary>
    ''' Sums CASTKA for one client where SLOUPEC is negative but not -3, with both dates inclusive
    ''' through BETWEEN.
    ''' </summary>
    Private Function PozadovanoVObdobi(ByRef Pocinaje As Date, ByRef Konce As Date, ByRef Klient As Integer)
        Dim sSQL As String = "SELECT SUM(CASTKA) AS CELKEM FROM POKLADNA " & _
            "WHERE STRAVNIK = " & Klient & " AND " & _
            "ABS (SLOUPEC) <> 3 AND " & _
            "SLOUPEC < 0 AND " & _
            "DATUM BETWEEN " & SQLDate(Pocinaje) & " AND " & SQLDate(Konce) & ";"
        Dim aDecimal As Decimal? = mod9.GetContext(False).ExecuteQuery(Of Decimal?)(sSQL).FirstOrDefault
        ' SUM over no matching rows returns NULL, which becomes 0 here.
        If Not aDecimal.HasValue Then
            Return 0
        Else
            Return aDecimal
        End If
    End Function

    Private Sub Stvrzenky_Zaokrouhleni( _
ByVal sender As Object, _
ByVal e As EventArgs)
        Try
            ' The sender is the group footer itself, so its own text boxes are looked up by name.
            Dim Soucet As Decimal = CDec(CType(CType(sender, GrapeCity.ActiveReports.SectionReportModel.GroupFooter).Controls("txtCelkemSum"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value)
            Dim Zaokrouhlena = Zaokrouhlit(Soucet, myConfig.ZpusobZaokrouhlovani)
            CType(CType(sender, GrapeCity.ActiveReports.SectionReportModel.GroupFooter).Controls("txtPoZaokrouhleni"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Zaokrouhlena.ToString("C")
            ' For example, a sum of 123.40 rounded to 123 leaves a difference of -0.40.
            Dim Rozdil As Decimal = Zaokrouhlena - Soucet
            CType(CType(sender, GrapeCity.ActiveReports.SectionReportModel.GroupFooter).Controls("txtZaokrouhleni"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Rozdil.ToString("C")
        Catch ex As Exception

        End Try
    End Sub
    Public Sub VytvorCustomizedConfig()

        ForceLoadLabels()
        Dim cLabels = GetCustomizedLabels()
        Try
            ' First throws when no label is named lblZahlavi; the exception is reported only
            ' inside the IDE, and the labels are still updated afterwards.
            cLabels.First(Function(f) f.LabelName = "lblZahlavi").CustomizedText = myConfig.StvrzenkaAdresa
        Catch ex As Exception
            If IsIDE() Then
                ChyboveHlaseni(ex.Message)
            End If
        End Try
        AktualizujLabely(cLabels, "sa")
    End Sub

End Class
