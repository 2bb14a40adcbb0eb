' Builds the statistics and chart menu of the start form. A report-picker dialog is filled with
' named reports, each with a category, the kind of date range it needs and optional combo-box
' choices. After the user confirms, the chosen title selects a branch that builds a SQL query or
' stored-procedure call from the dialog's dates and combo value and passes it with a report object
' to ZobrazReport. Two further handlers ask for a year by InputBox and run a yearly stored
' procedure into a report. The titles passed to AddReport are also the Case labels below, so they
' must match character for character.
Imports DevExpress.XtraEditors
Imports PELVALIX.frmStart
Imports GrapeCity.ActiveReports.Data
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraEditors.Repository
Imports Newtonsoft.Json
Imports System.Runtime.CompilerServices

Partial Friend Class frmStart
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Handles both the menu item and the toolbar button, so both entry points open the same
    ''' dialog.
    ''' </summary>
    Private Sub GrafyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GrafyToolStripMenuItem.Click, toolGrafy.Click
        Dim db As New SqlDBDataSource

        ' The Using block disposes the dialog at End Using, so every property of f (dates,
        ' selected report, combo data) is read inside the With block before that.
        Using f As New frmReportDialog2

        ' ToDictionary throws if two districts share an ID, and Add throws if a district already
        ' has ID 0, because key 0 is reserved here for the "all districts" entry.
        Dim okrsky As Dictionary(Of Integer, String) = VsechnyOkrsky.ToDictionary(Function(p) p.ID, Function(p) p.NAZEV)
        okrsky.Add(0, "---všechny okrsky---")

        ' The dictionary is rebuilt in ascending key order, so the key-0 "all districts" entry is
        ' inserted ahead of the real districts.
        Dim okrsky2 As Dictionary(Of Integer, String) = okrsky.OrderBy(Function(p) p.Key).ToDictionary(Function(p) p.Key, Function(p) p.Value)

        Dim Context As DDataContext = GetContext()
        ' Distinct, sorted, non-null units of the tasks, used as the choices for the per-unit pie
        ' chart.
        Dim unique As String() = (From u In Context.UKONs Where u.JEDNOTKA IsNot Nothing Select u.JEDNOTKA Distinct Order By JEDNOTKA).ToArray
        ' Keys are positions 1 to n (ComboBoxData gives key 0 as an empty value). The queries use the Value text, never the key.
        Dim unique2 = New Dictionary(Of Integer, String)()
        For i As Integer = 0 To unique.Count - 1
            unique2.Add(i + 1, unique(i))
        Next

        With f
            ' Each AddReport takes the title that later comes back in SelectedReport, a category,
            ' the kind of period the dialog must ask for, and optionally the key/text pairs for
            ' its combo box.
            .AddReport("Příjmy po letech", TypKategorie.Zakladni, PozadujeKalendar.ViceLet)
            .AddReport("Počty zajištěných obědů v roce", TypKategorie.Pokrocile, PozadujeKalendar.JedenRok)
            .AddReport("Příjmy po okrscích (koláč)", TypKategorie.Zakladni, PozadujeKalendar.ViceMesicu)
            ' This list has no key-0 entry, unlike okrsky2, so the district report is offered only
            ' real district IDs.
            .AddReport("Příjmy v okrsku", TypKategorie.Zakladni, PozadujeKalendar.Zadny, VsechnyOkrsky.ToDictionary(Function(p) p.ID, Function(p) p.NAZEV))
            .AddReport("Příjmy podle úkonů (koláč)", TypKategorie.Zakladni, PozadujeKalendar.LibovolneObdobi)
            .AddReport("Příjmy podle jednotky úkonu (koláč)", TypKategorie.Zakladni, PozadujeKalendar.LibovolneObdobi, unique2)
            .AddReport("Důvody ukončení služby (koláč)", TypKategorie.Zakladni, PozadujeKalendar.LibovolneObdobi)
            .AddReport("Příjmy za základní / fakultativní (koláč)", TypKategorie.Zakladni, PozadujeKalendar.LibovolneObdobi)
            .AddReport("Smlouvy podle typu (koláč)", TypKategorie.Zakladni, PozadujeKalendar.LibovolneObdobi)
            .AddReport("Klienti podle věku (koláč)", TypKategorie.Zakladni, PozadujeKalendar.Zadny)
            .AddReport("Aktivní klienti v období podle cílové skupiny (koláč)", TypKategorie.Zakladni, PozadujeKalendar.LibovolneObdobi)
            .AddReport("Stravné za obědy v roce", TypKategorie.Pokrocile, PozadujeKalendar.JedenRok)
            ' This list includes the key-0 "all districts" entry. The branch below runs the
            ' unfiltered query only when the chosen combo text is empty; any other choice filters
            ' by its key.
            .AddReport("Průměrný zisk z klienta", TypKategorie.Pokrocile, PozadujeKalendar.ViceMesicu, okrsky2)
            .AddReport("Počty hodin po měsících", TypKategorie.Pokrocile, PozadujeKalendar.ViceMesicu)
            .AddReport("Počty klientů v období dle stupně závislosti", TypKategorie.Pokrocile, PozadujeKalendar.ViceMesicu)


            .AddReport("Příjmy podle úkonů (Excel)", TypKategorie.Exporty, PozadujeKalendar.LibovolneObdobi)

            .StartPosition = FormStartPosition.CenterScreen
            ' ShowDialog is modal, so the code below runs only after the dialog closes, with the
            ' user's choices still held in f.
            .ShowDialog()


            Dim sql As String

            ' Any result other than OK skips everything and the dialog is just disposed.
            If .DialogResult = DialogResult.OK Then
                ' Matches on the title text. A title changed in AddReport but not here falls
                ' through the Select Case and produces no report.
                Select Case .SelectedReport
                    Case "Aktivní klienti v období podle cílové skupiny (koláč)"
                        ' SQLDatumOd and SQLDatumDo are inserted as they are, without added
                        ' quotes, so the dialog must supply them as ready SQL date literals. The
                        ' same holds in every branch below.
                        sql = String.Format("spGrafCiloveSkupinyAktualnichKlientu {0}, {1}", .SQLDatumOd, .SQLDatumDo)
                        ' ZobrazReport is called with the report and a SQL string here. Branches
                        ' that first set the source through SetDataSourceSQL call it with True
                        ' instead.
                        ZobrazReport(New rptGrafCiloveSkupinyAktualnichKlientu(String.Format("Aktivní klienti podle cílové skupiny, {0:d} - {1:d}", .DatumOd, .DatumDo)) With {.ReportName = f.SelectedReport}, sql)
                    Case "Příjmy podle úkonů (Excel)"

                        ' Revenue per task is the sum of quantity times task price. HAVING drops
                        ' tasks with no positive total, and the rows are sorted by revenue. Unlike
                        ' the pie version, all rows are kept, not only the top 10.
                        Dim s As String = "select Left(ukon.nazev,60) as ukon, sum (pece.pocet * pece.cenaukonu) as celkem from ukon join ukony on ukon.id = ukony.ukon" &
                                " join pece on ukony.id = pece.ukony" &
                                " where pece.datum between " & .SQLDatumOd & " and " & .SQLDatumDo & " group by ukon.id, ukon.nazev" &
                                " having(sum(pece.pocet * pece.cenaukonu) > 0)" &
                                " order by sum (pece.pocet * pece.cenaukonu) desc"

                        ' The two-column query, task and total, goes to the Excel helper together
                        ' with a title that spells out the months of the period.
                        modExcel.Kolac2Sloupce(s, "Příjmy podle úkonů za období od " & .DatumOdMesicSlovy & " do " & .DatumDoMesicSlovy)

                    Case "Příjmy v okrsku"

                        ' The report receives the whole chosen key/text pair, while the stored
                        ' procedure gets only the district ID as its third argument.
                        Dim rpt As New rptCenaPece(.ComboBoxData)
                        rpt.SetDataSourceSQL("spCenaPeceOkrsek {0}, {1}, {2}", .SQLDatumOd, .SQLDatumDo, CStr(.ComboBoxData.Key))
                        rpt.ReportName = f.SelectedReport
                        ZobrazReport(rpt, True)

                    Case "Příjmy po letech"
                        Dim rpt As New rptGrafPrijmyPoLetech("Roční cena péče v období " & .DatumOdMesicSlovy & " - " & .DatumDoMesicSlovy) With {
                                .ReportName = f.SelectedReport
                            }
                        ' Yearly revenue: each care row contributes quantity times task price. For
                        ' example, rows 3 × 100 and 1 × 50 in the same year give a total of 350
                        ' for that year.
                        sql = "select year(datum) as rok, sum (pocet*cenaukonu) as celkem" &
                                " from pece" &
                                " where datum between " & .SQLDatumOd & " and " & .SQLDatumDo &
                                " group by year(datum)" &
                                " order by year(datum)"

                        ZobrazReport(rpt, sql)
                    Case "Počty zajištěných obědů v roce"
                        Dim rpt As New rptGrafObeduVRoce("Zajištěných obědů v období " & .DatumOdMesicSlovy & " - " & .DatumDoMesicSlovy) With {
                                .ReportName = f.SelectedReport
                            }
                        ' Only the year of the start date is passed, matching the single-year
                        ' period this report asks for.
                        sql = "exec spPoctyObeduPoMesicich " & Year(.DatumOd)
                        ZobrazReport(rpt, sql)
                    Case "Příjmy po okrscích (koláč)"
                        Dim rpt As New rptGrafRocniPrijmyPoOkrscich With {.ReportName = f.SelectedReport}
                        ' Inner joins run district → client → decision → task assignment → care,
                        ' so districts with no care in the period produce no row at all.
                        rpt.SetDataSourceSQL("Select okrsek.nazev as okrsek, sum (pece.pocet * pece.cenaukonu) as celkem from okrsek " &
                                             "join klient on okrsek.id = klient.okrsek join rozhodnuti on klient.id = rozhodnuti.klient " &
                                             "join ukony on rozhodnuti.id = ukony.rozhodnuti join pece on ukony.id = pece.ukony " &
                                             "where pece.datum between {0} and {1} group by okrsek.id, okrsek.nazev order by sum (pece.pocet * pece.cenaukonu) desc", .SQLDatumOd, .SQLDatumDo)
                        ZobrazReport(rpt, True)

                    Case "Příjmy podle úkonů (koláč)"

                        Dim rpt As New rptGrafPrijmyPodleUkonu("Příjmy podle úkonů mezi " & FormatDateTime(.DatumOd, DateFormat.ShortDate) _
                                                               & " a " & FormatDateTime(.DatumDo, DateFormat.ShortDate)) With {.ReportName = f.SelectedReport}
                        ' Top 10 tasks by revenue. Grouping by ID keeps same-named tasks apart,
                        ' and names are cut to 60 characters for the chart labels.
                        sql = "select top 10 Left(ukon.nazev,60) as ukon, sum (pece.pocet * pece.cenaukonu) as celkem" &
                                " from ukon join ukony on ukon.id = ukony.ukon" &
                                " join pece on ukony.id = pece.ukony" &
                                " where pece.datum between " & .SQLDatumOd & " and " & .SQLDatumDo & " group by ukon.id, ukon.nazev" &
                                " having(sum(pece.pocet * pece.cenaukonu) > 0)" &
                                " order by sum (pece.pocet * pece.cenaukonu) desc"
                        ZobrazReport(rpt, sql)
                    Case "Příjmy podle jednotky úkonu (koláč)"

                        Dim rpt As New rptGrafPrijmyPodleUkonu("Příjmy podle jednotky úkonu: '" & f.ComboBoxData.Value & "' mezi " & FormatDateTime(.DatumOd, DateFormat.ShortDate) _
                                                               & " a " & FormatDateTime(.DatumDo, DateFormat.ShortDate)) With {.ReportName = f.SelectedReport}
                        ' Same as the pie above, but limited to the chosen unit. Single quotes in
                        ' the unit text are doubled so it stays one SQL string literal, and isnull
                        ' turns a missing unit into an empty string before the comparison.
                        sql = "select top 10 Left(ukon.nazev,60) as ukon, sum (pece.pocet * pece.cenaukonu) as celkem" &
                                " from ukon join ukony on ukon.id = ukony.ukon" &
                                " join pece on ukony.id = pece.ukony" &
                                " where pece.datum between " & .SQLDatumOd & " and " & .SQLDatumDo & " and isnull(ukon.jednotka, '') = '" & Replace(f.ComboBoxData.Value, "'", "''") & "' group by ukon.id, ukon.nazev" &
                                " having(sum(pece.pocet * pece.cenaukonu) > 0)" &
                                " order by sum (pece.pocet * pece.cenaukonu) desc"
                        ZobrazReport(rpt, sql)

                    Case "Důvody ukončení služby (koláč)"

                        Dim rpt As New rptGrafUkonceniPodleDuvodu("Důvody ukončení služby mezi " & FormatDateTime(.DatumOd, DateFormat.ShortDate) & " a " & FormatDateTime(.DatumDo, DateFormat.ShortDate)) With {.ReportName = f.SelectedReport}
                        ' Counts per termination reason, only for decisions of type 4 (the code
                        ' labelled "Ukončit" in the contract query). The period is applied to
                        ' dzahajeni, not to the decision date.
                        sql = String.Format("select ukonceni.nazev, count(*) as celkem from ukonceni " &
                                    "join rozhodnuti on ukonceni.id = rozhodnuti.ukonceni where ROZHODNUTI.TYP = 4 and dzahajeni between {0} and {1} group by ukonceni.id, ukonceni.nazev", .SQLDatumOd, .SQLDatumDo)
                        ZobrazReport(rpt, sql)
                    Case "Příjmy za základní / fakultativní (koláč)"
                        Dim rpt As New rptGrafPrijmyZakladniFakultativni("Příjmy ze základních / fakultativních úkonů mezi " & FormatDateTime(.DatumOd, DateFormat.ShortDate) _
                                                                         & " a " & FormatDateTime(.DatumDo, DateFormat.ShortDate)) With {.ReportName = f.SelectedReport}
                        ' Splits revenue into two slices: flag value 1 is labelled optional
                        ' (fakultativní), and every other flag value is labelled basic (základní).
                        sql = "select case when ukon.fakultativni=1 then 'Fakultativní' else 'Základní' end as ukon, sum (pece.pocet * pece.cenaukonu) as celkem" &
                                " from ukon join ukony on ukon.id = ukony.ukon" &
                                " join pece on ukony.id = pece.ukony" &
                                " where pece.datum between " & .SQLDatumOd & " and " & .SQLDatumDo & " group by ukon.fakultativni" &
                                " having(sum(PECE.POCET * PECE.CENAUKONU) > 0)" &
                                " order by sum (pece.pocet * pece.cenaukonu) desc"
                        ZobrazReport(rpt, sql)
                    Case "Smlouvy podle typu (koláč)"
                        Dim rpt As New rptGrafSmlouvyPodleTypu("Smlouvy podle typu mezi " & FormatDateTime(.DatumOd, DateFormat.ShortDate) & " a " & FormatDateTime(.DatumDo, DateFormat.ShortDate)) With {.ReportName = f.SelectedReport}
                        ' Decision type codes 0 to 4 become readable labels, and any other code
                        ' gives a NULL label. The vbTab characters act only as whitespace between
                        ' clauses. Decisions whose reference number is the placeholder "<není>"
                        ' are left out, and the period is applied to drozhodnuti.
                        sql = "select Case rozhodnuti.typ " &
                                "when 0 then 'Zahájit službu'" & vbTab &
                                "when 1 then 'Nadále poskytovat'" & vbTab &
                                "when 2 then 'Omezit' " &
                                "when 3 then 'Rozšířit'" & vbTab &
                                "when 4 then 'Ukončit' " &
                                "end as typx, count(*) as pocet " &
                                "from rozhodnuti " &
                                "where cjednaci <> '<není>' and drozhodnuti between " & .SQLDatumOd & " and " & .SQLDatumDo &
                                " group by typ order by rozhodnuti.typ"
                        ZobrazReport(rpt, sql)
                    Case "Počty klientů v období dle stupně závislosti"

                        Dim rpt As New rptGrafPoctyPodleZavislosti With {.ReportName = f.SelectedReport}
                        ' Placeholder {1}, the end date, is used for dbo.ZavislostKeDni, so each
                        ' client is grouped by degree of dependency as of the end of the period.
                        ' Clients count only if they had at least one care row with a positive
                        ' quantity within the period.
                        rpt.SetDataSourceSQL("select dbo.ZavislostKeDni(klient.id, {1}) as stupen, count(*) as pocet " &
                                             "from klient " &
                                             "where id in (select distinct klient from rozhodnuti " &
                                             "join ukony on rozhodnuti.id = ukony.rozhodnuti " &
                                             "join pece on ukony.id = pece.ukony where pece.pocet > 0 and pece.datum between {0} and {1}) " &
                                             "group by dbo.ZavislostKeDni(klient.id, {1}) order by dbo.ZavislostKeDni(klient.id, {1})", .SQLDatumOd, .SQLDatumDo)
                        ZobrazReport(rpt, True)
                    Case "Klienti podle věku (koláč)"

                        Dim rpt As New rptGrafKlientiPodleVeku("Klienti s platnou smlouvou podle věku") With {.ReportName = f.SelectedReport}
                        ' Age buckets: below 50, integer division /50*50 gives 0, so all younger
                        ' clients share bucket 0. From 50 up, /5*5 gives five-year bands, for
                        ' example 67 becomes 65. datediff(yy) counts year boundaries crossed, not
                        ' full years lived. Only clients present in vwIntervalAktivni and with a
                        ' known birth date are included.
                        sql = "select case when datediff(yy,narozendne, getdate())< 50 then datediff(yy,narozendne, getdate())/50*50 else datediff(yy,narozendne, getdate())/5*5 end as vek, count(*) as pocet " &
                              "from klient " &
                              "where klient.id in (select distinct KLIENT from vwIntervalAktivni where KLIENT is not null) and klient.narozendne is not null " &
                              "group by case when datediff(yy,narozendne, getdate())< 50 then datediff(yy,narozendne, getdate())/50*50 else datediff(yy,narozendne, getdate())/5*5 end " &
                              "order by vek"
                        ZobrazReport(rpt, sql)

                    Case "Stravné za obědy v roce"

                        Dim rpt As New rptGrafStravneVRoce("Stravné v období " & .DatumOdMesicSlovy & " - " & .DatumDoMesicSlovy) With {.ReportName = f.SelectedReport}
                        ' Month labels have the form month/year, and values use the meal price
                        ' CENAOBEDA, only for tasks flagged OBEDOVY=1. Ordering is by month number
                        ' alone, which fits the single-year period this report asks for.
                        sql = "SELECT CAST(Month(DATUM) AS VARCHAR)+'/'+CAST(Year(DATUM) AS VARCHAR) AS MESIC, " &
                            "Sum(PECE.POCET * PECE.CENAOBEDA) AS CELKEM FROM UKONY INNER JOIN PECE ON " &
                            "UKONY.ID = PECE.UKONY WHERE DATUM BETWEEN " & .SQLDatumOd & " and " & .SQLDatumDo &
                            " AND UKONY.UKON IN (SELECT ID FROM UKON WHERE OBEDOVY=1) GROUP BY CAST(Month(DATUM) AS VARCHAR)+'/'+CAST(Year(DATUM) AS VARCHAR), MONTH(DATUM) ORDER BY MONTH(DATUM)"
                        ZobrazReport(rpt, sql)
                    Case "Průměrný zisk z klienta"

                        ' An empty combo text selects the query over all districts. Otherwise the
                        ' else branch filters on the selected key.
                        If .ComboBoxData.Value = "" Then
                            Dim rpt As New rptGrafPrumernyZiskZKlienta(f.ComboBoxData) With {.ReportName = f.SelectedReport}

                            ' The inner query gives each client's revenue per month, keeping only
                            ' positive totals. The outer query then counts clients, sums them and
                            ' averages them per month. For example, two clients with 1000 and 3000
                            ' in one month give pocet 2, soucet 4000 and prumer 2000.
                            rpt.SetDataSourceSQL("select mesic, count(*) as pocet, sum(prumer) as soucet, avg(prumer) as prumer from (select klient.id, " &
                                                 "cast(month(pece.datum) as varchar)+'/'+Cast(year(pece.datum) as varchar) as mesic, year(datum) as rok, " &
                                               "month (datum) as mesiccislem,sum (pece.pocet*pece.cenaukonu) as prumer " &
                                               "from klient " &
                                               "join rozhodnuti on klient.id = rozhodnuti.klient " &
                                               "join ukony on rozhodnuti.id = ukony.rozhodnuti " &
                                               "join pece on ukony.id = pece.ukony " &
                                               "where(pece.datum between {0} and {1}) " &
                                               "group by klient.id, cast(month(pece.datum) as varchar)+'/'+Cast(year(pece.datum) as varchar), year(pece.datum), month(pece.datum) " &
                                               "having(sum(PECE.POCET * PECE.CENAUKONU) > 0)) x " &
                                                 "group by rok, mesiccislem, mesic order by rok, mesiccislem", .SQLDatumOd, .SQLDatumDo)
                            ZobrazReport(rpt, True)
                        Else
                            Dim rpt As New rptGrafPrumernyZiskZKlienta(f.ComboBoxData) With {.ReportName = f.SelectedReport}
                            ' Same two-level aggregation, with the district carried through the
                            ' inner query so the outer WHERE can keep only the district whose key
                            ' is passed as {2}.
                            rpt.SetDataSourceSQL("select mesic, count(*) as pocet, sum(prumer) as soucet, avg(prumer) as prumer from (" &
                                                 "select klient.okrsek, klient.id, cast(month(pece.datum) as varchar)+'/'+Cast(year(pece.datum) as varchar) as mesic, " &
                                               "year(datum) as rok, month (datum) as mesiccislem, sum (pece.pocet*pece.cenaukonu) as prumer " &
                                               "from klient " &
                                               "join rozhodnuti on klient.id = rozhodnuti.klient " &
                                               "join ukony on rozhodnuti.id = ukony.rozhodnuti " &
                                               "join pece on ukony.id = pece.ukony " &
                                               "where(pece.datum between {0} and {1}) " &
                                               "group by klient.okrsek, klient.id, cast(month(pece.datum) as varchar)+'/'+Cast(year(pece.datum) as varchar), year(pece.datum), month(pece.datum) " &
                                               "having(sum(PECE.POCET * PECE.CENAUKONU) > 0)) x " &
                                                 "where(OKRSEK = {2}) " &
                                                 "group by okrsek, rok, mesiccislem, mesic order by rok, mesiccislem", .SQLDatumOd, .SQLDatumDo, CStr(.ComboBoxData.Key))
                            ZobrazReport(rpt, True)

                        End If
                    Case "Počty hodin po měsících"


                        Dim rpt As New rptHodinyNalezato With {.ReportName = f.SelectedReport}
                        ' This report takes the dates as DateTime values rather than as SQL
                        ' literal text.
                        rpt.SetDataSourceObecneP2(0, 1, .DatumOd, .DatumDo)
                        ZobrazReport(rpt, True)
                        ReportDD = Nothing
                End Select
            End If
        End With
        End Using


    End Sub

    Private Sub CenaPeceSubToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CenaPeceSubToolStripMenuItem1.Click
        ' The default answer is the current year. Cancel returns an empty string, which fails
        ' IsNumeric, so cancelling shows nothing.
        Dim Rok As String = InputBox("Zadejte rok pro tisk statistiky", "Cena provedené péče", Year(Now))
        If IsNumeric(Rok) Then
            ' The year text is appended to the procedure call as entered.
            ZobrazReport(New rptCenaPeceRok($"Cena péče v roce {Rok}"), "spCenaPece @Rok=" & Rok)
        End If
    End Sub

    Private Sub RocniCenaPeceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RocniCenaPeceToolStripMenuItem.Click
        Dim Rok As String = InputBox("Zadejte rok pro tisk statistiky", "Roční cena péče dle klienta a měsíce", Year(Now))
        If IsNumeric(Rok) Then
            ' The report constructor gets the year as an Integer, while the procedure call uses
            ' the entered text.
            ZobrazReport(New rptRocniCenaPece(CInt(Rok)), "spPrintStatistikaRocniCenaPeceKlientMesic " & Rok)
        End If
    End Sub

End Class
