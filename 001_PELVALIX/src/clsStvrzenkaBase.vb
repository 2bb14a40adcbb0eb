' Builds a printed receipt report from an agenda, a date range and a chosen group of acts, with a
' subreport listing the items. The parameterized constructor loads the data context, the database
' configuration and the user settings, which the later steps read. At report start the title is
' filled in, the date is set and one of the list subreports is picked, and the total rounding
' handler is hooked to it. While rows are fetched, the current record ID is kept, and the variable
' and specific symbols are built from templates filled with the row's fields.
Imports PELVALIX.modul
Imports PELVALIX.mod9
Public Class clsStvrzenkaBase
    Inherits clsWelberioReport

    Protected Tag As TypAgendy              ' identifikátor agendy
    Protected seskupit As Boolean           ' seskupit výkony?
    Protected fakultativniZvlast As Boolean
    Protected DatumOd As Date               ' od
    Protected DatumDo As Date               ' do, pokud je nic, dává se jen jeden den - od
    Dim Datum As Date                       '       datum lze popř. zadat
    Protected SkupinaUkonu As Integer       ' lze vybrat požadovanou skupinu
    Protected myConfig As clsKonfigurace
    Protected myContext As DDataContext = Nothing
    Protected myuserSettings As clsKonfiguraceUser = Nothing
    ''' <summary>
    ''' Set from the "ID" field of each fetched row; stays at its last value if the field is missing
    ''' or can't be converted.
    ''' </summary>
    Protected CurrentID As Long
    Protected Typ_SlozenkyA2 As PredpisyAUhradyAgendaEnum
    Public Typ_Stvrzenky As PredpisyAUhradyAgendaEnum = PredpisyAUhradyAgendaEnum.Ukony
    Public vratka As Integer = 0
    Protected rNumber As Long
    ''' <summary>
    ''' Leaves the context, configuration and user settings unset; only the other constructor loads
    ''' them, and the title, rounding and symbol code read them.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        muzuBarvitRadkyZprincipu = False
    End Sub
    Public Sub New(tag As TypAgendy, datumOd As Date, datumDo As Date, skupinaUkonu As Integer, ByVal datum As Date, Optional seskupit As Boolean = False, Optional fakultativniZvlast As Boolean = False)

        Me.Tag = tag
        Me.DatumOd = datumOd
        Me.DatumDo = datumDo
        Me.Datum = datum
        Me.SkupinaUkonu = skupinaUkonu
        Me.seskupit = seskupit
        Me.fakultativniZvlast = fakultativniZvlast

        muzuBarvitRadkyZprincipu = False

        ' The context must exist before the configuration, because the configuration is loaded
        ' through it.
        myContext = GetContext(False)

        myConfig = LoadDBConfig(myContext)

        myuserSettings = clsKonfiguraceUser.GetSingleton()

    End Sub

    Private Sub rptStvrzenkaBase_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' Past the last row there is nothing to read, so the ID is only taken while rows remain.
        If Not eArgs.EOF Then
            Try
                If Me.Fields("ID") IsNot Nothing Then
                    CurrentID = CLng(Me.Fields("ID").Value)
                End If
            Catch ex As Exception

            End Try
        End If

    End Sub

    Private Sub rptStvrzenkaBase_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' modifikace nadpisu
        DirectCast(Me.Sections("Detail").Controls("lblNadpis"), GrapeCity.ActiveReports.SectionReportModel.Label).Text =
        ZiskejNadpisStvrzenky(DirectCast(Me.Sections("Detail").Controls("lblNadpis"), GrapeCity.ActiveReports.SectionReportModel.Label).Text)

        ' modifikace datumu níže uvedeného textu
        If Datum <> Nothing Then
            DirectCast(Me.Sections("Detail").Controls("txtDatum"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Datum.ToShortDateString
        End If

        ' Reset at the start of each run of the report.
        rNumber = 0

        Dim SR As GrapeCity.ActiveReports.SectionReportModel.SubReport = DirectCast(Me.Sections("Detail").Controls("rptSub"), GrapeCity.ActiveReports.SectionReportModel.SubReport)

        ' The agenda type is checked first, so for Zapujcky the grouping flags are ignored and no
        ' rounding handler is attached.
        If Tag = TypAgendy.Zapujcky Then
            Dim rpt = New rptSeznamUkonuNaStvrzence2kp
            SR.Report = rpt
            SR.Report.DataSource = GetEmptyDataSource()
        ElseIf fakultativniZvlast Then
            Dim rpt = New rptSeznamUkonuNaStvrzence2seskup
            SR.Report = rpt
            SR.Report.DataSource = GetEmptyDataSource()

            ' Rounding is computed when the subreport's total footer prints, so it works on the
            ' summed value.
            AddHandler rpt.Sections("gftStvrzenkaCelkem").BeforePrint, AddressOf Stvrzenky_Zaokrouhleni

        ElseIf seskupit Then
            Dim rpt = New rptSeznamUkonuNaStvrzence2seskup
            SR.Report = rpt
            SR.Report.DataSource = GetEmptyDataSource()

            AddHandler rpt.Sections("gftStvrzenkaCelkem").BeforePrint, AddressOf Stvrzenky_Zaokrouhleni
        Else
            Dim rpt = New rptSeznamUkonuNaStvrzence
            SR.Report = rpt
            SR.Report.DataSource = GetEmptyDataSource()

            AddHandler rpt.Sections("gftStvrzenkaCelkem").BeforePrint, AddressOf Stvrzenky_Zaokrouhleni
        End If

    End Sub

    Private Function ZiskejNadpisStvrzenky(format As String) As String

        Dim s As String = format
        ' Longer tokens are replaced first: replacing "mm" before "mmmm" would turn the
        ' four-letter token into two month numbers, and the same holds for "yyyy" and "yy".
        s = Replace(s, "mmmm", DatumOd.ToString("MMMM"))
        s = Replace(s, "mm", DatumOd.ToString("MM"))
        s = Replace(s, "yyyy", DatumOd.ToString("yyyy"))
        s = Replace(s, "yy", DatumOd.ToString("yy"))

        ' Only Ukony and Objednavky change the word "Stvrzenka"; for Bankovnictvi, Pokladna and
        ' any other type the title keeps it as it is.
        If Typ_Stvrzenky = PredpisyAUhradyAgendaEnum.Ukony Then
            s = Replace(s, "Stvrzenka", myuserSettings.NadpisStvrzenkyUkony)
        Else
            Select Case Typ_Stvrzenky
                Case PredpisyAUhradyAgendaEnum.Objednavky
                    s = Replace(s, "Stvrzenka", myuserSettings.NadpisStvrzenkyObedy)
                Case PredpisyAUhradyAgendaEnum.Bankovnictvi
                Case PredpisyAUhradyAgendaEnum.Pokladna
            End Select
        End If

        Return s

    End Function

    Private Sub Stvrzenky_Zaokrouhleni(sender As Object, e As EventArgs)
        ' provádí zaokrouhlování a nastavení vazby podle typu
        ' nastavuje zaokrouhlení nadefinované v konfiguraci
        ' je možno zaokrouhlit na 25 hal. nebo korunu nahoru nebo dolů

        Try
            ' The sender is the subreport's total footer section, so its controls hold the summed
            ' amount.
            Dim castka As Decimal = CDec(DirectCast(sender.Controls("txtCelkemSum"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value)
            Dim castkaZaokrouhlena As Decimal = Zaokrouhlit(castka, myConfig.ZpusobZaokrouhlovani)

            DirectCast(sender.Controls("txtPoZaokrouhleni"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = castkaZaokrouhlena.ToString("C")
            ' The shown difference is rounded minus original; if 123.40 rounds to 124, the line
            ' shows 0.60.
            DirectCast(sender.Controls("txtZaokrouhleni"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = (castkaZaokrouhlena - castka).ToString("C")
        Catch ex As Exception

        End Try

    End Sub

    Sub VSaSSFormat()
        ' Three spaces mark a value not yet loaded; Static keeps the loaded setting between calls
        ' on the same instance, so the user settings are read once.
        Static SS1 As String = "   "
        Static SS2 As String = "   "
        Dim vs As String
        Dim ss As String
        If SS1 = "   " Then SS1 = myuserSettings.cstyp
        If SS2 = "   " Then SS2 = myuserSettings.csusess

        With DataSource
            If SS1 <> "1" Then
                ' When the type setting is not "1", the symbol is the last six characters of OSCIS
                ' followed by MESICROK, e.g. "00123456" and "1107" give "1234561107".
                vs = Right(NTS(Fields("OSCIS").Value), 6) + Fields("MESICROK").Value
            Else
                vs = ReplaceVSSS(myuserSettings.csvs)
                Try
                    DirectCast(Me.Sections("Detail").Controls("lblCislo"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "VS:"
                Catch ex As Exception
                End Try
                ' A value of "0" turns the specific symbol off, so its label stays as it is and ss
                ' stays empty.
                If SS2 <> "0" Then
                    ss = ReplaceVSSS(myuserSettings.csss)
                    Try
                        DirectCast(Me.Sections("Detail").Controls("lblSS"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "SS:"
                        DirectCast(Me.Sections("Detail").Controls("txtSS"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = ss
                    Catch ex As Exception
                    End Try
                End If
            End If
            Try
                DirectCast(Me.Sections("Detail").Controls("txtCislo"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = vs
                DirectCast(Me.Sections("Detail").Controls("txtSS"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = ss
            Catch ex As Exception
            End Try
        End With

    End Sub
    ''' <summary>
    ''' Fills a symbol template with tokens from the current row, strips separators and adds the
    ''' configured prefix; on any exception the function returns without a value.
    ''' </summary>
    Private Function ReplaceVSSS(Source As String) As String
        Dim s As String = Source
        With DataSource
            Try
                ' "T" is swapped for a control character first and filled with the route
                ' abbreviation last, so a "T" that an earlier substitution puts into the text is
                ' not replaced.
                s = Replace(s, "T", ChrW(1))
                ' MESICROK holds the month in its first two characters and the year in its last
                ' two: "1107" gives mm "11", yy "07" and yyyy "2007".
                s = Replace(s, "yyyy", Format(2000 + CInt(Right(Fields("MESICROK").Value, 2)), "0000"))
                s = Replace(s, "yy", Format(CInt(Right(Fields("MESICROK").Value, 2)), "00"))
                s = Replace(s, "mm", Format(CInt(Left(Fields("MESICROK").Value, 2)), "00"))
                s = Replace(s, "OC", NTS(Fields("OSCIS").Value))
                s = Replace(s, "RC", NTS(Fields("RODNE").Value))
                s = Replace(s, "CR", NTS(Fields("CJEDNACI").Value))
                If s.Contains("OK") Then s = Replace(s, "OK", NTS(Udaj(CInt(Fields("OKRSEK").Value), "CISLO", "OKRSEK")))
                ' The agenda number is repeated four times, e.g. a value of 2 gives 3333.
                s = Replace(s, "AG", ((Typ_SlozenkyA2 + 1) * 1111))
                If s.Contains(ChrW(1)) Then s = Replace(s, ChrW(1), NTS(Udaj(CInt(Fields("IDTRASY").Value), "ZKRATKA", "TRASY")))
                ' The lookup runs only when the token is present, for the first day of the row's
                ' month.
                If InStr(s, "RA") > 0 Then
                    Dim yyyy As Integer = 2000 + CInt(Right(Fields("MESICROK").Value, 2))
                    Dim mm As Integer = CInt(Left(Fields("MESICROK").Value, 2))
                    s = Replace(s, "RA", NajdiRACislo(CLng(Fields("ID").Value), 0, DateSerial(yyyy, mm, 1), myContext).Value)
                End If
                If InStr(s, "RB") > 0 Then
                    Dim yyyy As Integer = 2000 + CInt(Right(Fields("MESICROK").Value, 2))
                    Dim mm As Integer = CInt(Left(Fields("MESICROK").Value, 2))
                    s = Replace(s, "RB", String.Format("{0:0000}", NajdiRACislo(CLng(Fields("ID").Value), 0, DateSerial(yyyy, mm, 1), myContext)))
                End If
                ' Spaces, dashes, dots and slashes are removed after all the tokens are filled, so
                ' the inserted values lose them too.
                s = Replace(s, " ", "")
                s = Replace(s, "-", "")
                s = Replace(s, ".", "")
                s = Replace(s, "/", "")
                ' A positive prefix is written in front, e.g. prefix 7 and "12345" give "712345".
                If myConfig.PrefixFaktury > 0 Then
                    ReplaceVSSS = myConfig.PrefixFaktury.ToString & s
                Else
                    ReplaceVSSS = s
                End If
            Catch ex As Exception
            End Try
        End With

    End Function

    Sub VytvorCustomizedConfig()

        ' The labels must be loaded before GetCustomizedLabels can return them.
        ForceLoadLabels()

        Dim Labely As CustomizedLabel()
        Labely = GetCustomizedLabels()

        Try

            ' First throws if a label name is missing, which skips the remaining assignments; the
            ' error is only shown when running in the IDE.
            Labely.First(Function(f) f.LabelName = "lblNadpis").CustomizedText = myConfig.StvrzenkaNadpis
            Labely.First(Function(f) f.LabelName = "lblAdrA1").CustomizedText = myConfig.StvrzenkaAdresa
            Labely.First(Function(f) f.LabelName = "lblVlevo").CustomizedText = myConfig.StvrzenkaTextVlevo
            Labely.First(Function(f) f.LabelName = "lblVpravo").CustomizedText = myConfig.StvrzenkaTextVpravo

        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try

        ' Runs even after a failed assignment, so any labels set before the error are still saved.
        AktualizujLabely(Labely, "sa")

    End Sub

    ''' <summary>
    ''' With no data rows, the report is cancelled instead of printing an empty receipt.
    ''' </summary>
    Private Sub rptStvrzenky2_NoData(sender As Object, e As EventArgs) Handles Me.NoData
        Cancel()
    End Sub

End Class
