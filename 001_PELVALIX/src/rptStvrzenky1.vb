' Fills in one receipt for each detail record of a GrapeCity ActiveReports report. On each Detail
' format it builds the sender line from the record's fields, writes the BUDEPLATIT amount through
' Slovy, and points the subreport at a stored procedure. The procedure is chosen by the grouping
' flags seskupit and fakultativniZvlast, then by Tag, and for Obedy by vratka and the record's
' PRACOVNIK value. Every procedure call gets CurrentID and the DatumOd–DatumDo range, and all but
' the Obedy ones also get SkupinaUkonu. For Obedy it can also copy a route note into txtPoznamka.
' Each record ends with VSaSSFormat and the visibility of the two side labels.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Public Class rptStvrzenky1
    Inherits clsStvrzenkaBase

    ''' <summary>
    ''' All arguments go unchanged to clsStvrzenkaBase, so the agenda type, date range, action
    ''' group, date and both flags are all fixed when the report is built.
    ''' </summary>
    Sub New(tag As TypAgendy, datumOd As Date, datumDo As Date, skupinaUkonu As Integer, datum As Date, Optional seskupit As Boolean = False, Optional fakultativniZvlast As Boolean = False)
        ' The base constructor runs before InitializeComponent, so the flags and dates passed in
        ' are already stored when the designer builds the controls.
        MyBase.New(tag, datumOd, datumDo, skupinaUkonu, datum, seskupit, fakultativniZvlast)
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' This runs again for every detail record, so the subreport query is set per record from that
    ''' record's CurrentID. Any path below that assigns nothing keeps the SQL left from the record
    ''' before.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        txtOd.Text = "" & Fields("TITUL").Value & " " & Fields("PRAJM").Value & ", " & Fields("ULICE").Value & ", " & Fields("PSC").Value & "  " & Fields("MESTO").Value & " Okrsek:" & Fields("NAZEVOKRSKU").Value

        ' Only the BUDEPLATIT field feeds the amount-in-words box; no other field touches it.
        txtSlovy.Text = Slovy(Fields("BUDEPLATIT").Value)

        ' fakultativniZvlast only matters when seskupit is True. Ungrouped reports ignore it.
        If seskupit Then
            If fakultativniZvlast Then
                ' With both flags set, one procedure is used for every Tag, including Obedy.
                rptSub.Report.DataSource.SQL = "spSeznamUkonuNaStvrzence_FAKTULTATIVNI_ZVLAST @KlientID=" & CurrentID & ", @DatumOd=" & modul.SQLDate(DatumOd) & ", @DatumDo=" & modul.SQLDate(DatumDo) & ", @SkupinaUkonu=" & SkupinaUkonu
            Else


                ' In grouped mode only the four payment types are handled. A grouped Obedy report
                ' gets no new subreport SQL from this Select.
                Select Case Tag
                    Case TypAgendy.Platba_Klasicky
                        rptSub.Report.DataSource.SQL = "spSeznamUkonuNaStvrzence_seskup @KlientID=" & CurrentID & ", @DatumOd=" & modul.SQLDate(DatumOd) & ", @DatumDo=" & modul.SQLDate(DatumDo) & ", @SkupinaUkonu=" & SkupinaUkonu
                    Case TypAgendy.Platba_Spojeny
                        rptSub.Report.DataSource.SQL = "spSeznamSpojenychUkonuNaStvrzence_seskup @KlientID=" & CurrentID & ", @DatumOd=" & modul.SQLDate(DatumOd) & ", @DatumDo=" & modul.SQLDate(DatumDo) & ", @SkupinaUkonu=" & SkupinaUkonu
                    Case TypAgendy.Platba_Spojeny_Dopredu
                        rptSub.Report.DataSource.SQL = "spSeznamSpojenychUkonuNaStvrzence_seskupDopredu @KlientID=" & CurrentID & ", @DatumOd=" & modul.SQLDate(DatumOd) & ", @DatumDo=" & modul.SQLDate(DatumDo) & ", @SkupinaUkonu=" & SkupinaUkonu
                    Case TypAgendy.Platba_Spojeny_Dopredu_Vratka
                        ' Unlike the other grouped cases, this one calls the same procedure as the
                        ' ungrouped Dopredu_Vratka case, with no _seskup name.
                        rptSub.Report.DataSource.SQL = "spSeznamSpojenychUkonuNaStvrzenceDopreduVratka @KlientID=" & CurrentID & ", @DatumOd=" & modul.SQLDate(DatumOd) & ", @DatumDo=" & modul.SQLDate(DatumDo) & ", @SkupinaUkonu=" & SkupinaUkonu
                End Select
            End If
        Else
            Select Case Tag
                Case TypAgendy.Platba_Klasicky
                    rptSub.Report.DataSource.SQL = "spSeznamUkonuNaStvrzence @KlientID=" & CurrentID & ", @DatumOd=" & modul.SQLDate(DatumOd) & ", @DatumDo=" & modul.SQLDate(DatumDo) & ", @SkupinaUkonu=" & SkupinaUkonu

                Case TypAgendy.Platba_Spojeny
                    rptSub.Report.DataSource.SQL = "spSeznamSpojenychUkonuNaStvrzence @KlientID=" & CurrentID & ", @DatumOd=" & modul.SQLDate(DatumOd) & ", @DatumDo=" & modul.SQLDate(DatumDo) & ", @SkupinaUkonu=" & SkupinaUkonu
                Case TypAgendy.Platba_Spojeny_Dopredu
                    rptSub.Report.DataSource.SQL = "spSeznamSpojenychUkonuNaStvrzenceDopredu @KlientID=" & CurrentID & ", @DatumOd=" & modul.SQLDate(DatumOd) & ", @DatumDo=" & modul.SQLDate(DatumDo) & ", @SkupinaUkonu=" & SkupinaUkonu
                Case TypAgendy.Platba_Spojeny_Dopredu_Vratka
                    rptSub.Report.DataSource.SQL = "spSeznamSpojenychUkonuNaStvrzenceDopreduVratka @KlientID=" & CurrentID & ", @DatumOd=" & modul.SQLDate(DatumOd) & ", @DatumDo=" & modul.SQLDate(DatumDo) & ", @SkupinaUkonu=" & SkupinaUkonu
                ' Obedy is the only type that picks by vratka and PRACOVNIK, and the only one that
                ' can change txtPoznamka. Its procedures take no @SkupinaUkonu.
                Case TypAgendy.Obedy
                    Select Case vratka
                        Case 0
                            ' PRACOVNIK is read as an integer. Any value other than 0, 1 or 2
                            ' leaves the subreport SQL unchanged for this record.
                            Select Case CInt(Fields("PRACOVNIK").Value)
                                Case 0 ' civilisti
                                    rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzence @KlientID=" & CurrentID & ", @DatumOd=" & modul.SQLDate(DatumOd) & ", @DatumDo=" & modul.SQLDate(DatumDo)
                                Case 1 ' pracovnici
                                    ' The same CurrentID is sent, but under the name @PracovnikID.
                                    ' The P and C procedures are the same in all three vratka
                                    ' cases; only the case-0 procedure changes.
                                    rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceP @PracovnikID=" & CurrentID & ", @DatumOd=" & modul.SQLDate(DatumOd) & ", @DatumDo=" & modul.SQLDate(DatumDo)
                                Case 2 ' civilisti v trasách
                                    rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceC @CivilistaID=" & CurrentID & ", @DatumOd=" & modul.SQLDate(DatumOd) & ", @DatumDo=" & modul.SQLDate(DatumDo)
                            End Select
                            ' Exit Select leaves the vratka Select, so the route lookup is skipped
                            ' and txtPoznamka keeps whatever text it already had. Control then
                            ' goes on to VSaSSFormat.
                            If myuserSettings.poznamkaktrase = "0" Then Exit Select
                            ' The route is found through the client's TRASAVS value. If no route
                            ' is found, the note text is cleared.
                            Dim trasa1 As TRASY = FindTrasa(Udaj(Fields("ID").Value, "TRASAVS", "KLIENT"), myContext)
                            If trasa1 IsNot Nothing Then
                                ' NTS is applied to the route's POZNAMKA before it is shown.
                                txtPoznamka.Text = NTS(trasa1.POZNAMKA)
                            Else
                                txtPoznamka.Text = ""
                            End If

                        ' This differs from case 0 only in the case-0 procedure, which uses the V
                        ' suffix.
                        Case 1 ' vratka
                            Select Case CInt(Fields("PRACOVNIK").Value)
                                Case 0 ' civilisti
                                    rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceV @KlientID=" & CurrentID & ", @DatumOd=" & modul.SQLDate(DatumOd) & ", @DatumDo=" & modul.SQLDate(DatumDo)
                                Case 1 ' pracovnici
                                    rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceP @PracovnikID=" & CurrentID & ", @DatumOd=" & modul.SQLDate(DatumOd) & ", @DatumDo=" & modul.SQLDate(DatumDo)
                                Case 2 ' civilisti v trasách
                                    rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceC @CivilistaID=" & CurrentID & ", @DatumOd=" & modul.SQLDate(DatumOd) & ", @DatumDo=" & modul.SQLDate(DatumDo)
                            End Select
                            ' Same skip as in case 0: the note setting "0" leaves txtPoznamka
                            ' unchanged.
                            If myuserSettings.poznamkaktrase = "0" Then Exit Select
                            Dim trasa1 As TRASY = FindTrasa(Udaj(Fields("ID").Value, "TRASAVS", "KLIENT"), myContext)
                            If trasa1 IsNot Nothing Then
                                txtPoznamka.Text = NTS(trasa1.POZNAMKA)
                            Else
                                txtPoznamka.Text = ""
                            End If

                        ' Here only the case-0 procedure differs, using V2. The note handling is
                        ' the same as in the other two vratka cases.
                        Case 2 ' vize

                            Select Case CInt(Fields("PRACOVNIK").Value)
                                Case 0 ' civilisti
                                    rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceV2 @KlientID=" & CurrentID & ", @DatumOd=" & modul.SQLDate(DatumOd) & ", @DatumDo=" & modul.SQLDate(DatumDo)
                                Case 1 ' pracovnici
                                    rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceP @PracovnikID=" & CurrentID & ", @DatumOd=" & modul.SQLDate(DatumOd) & ", @DatumDo=" & modul.SQLDate(DatumDo)
                                Case 2 ' civilisti v trasách
                                    rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceC @CivilistaID=" & CurrentID & ", @DatumOd=" & modul.SQLDate(DatumOd) & ", @DatumDo=" & modul.SQLDate(DatumDo)
                            End Select
                            If myuserSettings.poznamkaktrase = "0" Then Exit Select
                            Dim trasa1 As TRASY = FindTrasa(Udaj(Fields("ID").Value, "TRASAVS", "KLIENT"), myContext)
                            If trasa1 IsNot Nothing Then
                                txtPoznamka.Text = NTS(trasa1.POZNAMKA)
                            Else
                                txtPoznamka.Text = ""
                            End If
                    End Select
            End Select
        End If

        ' VSaSSFormat runs on every path, after the subreport SQL and the note have been set for
        ' this record.
        VSaSSFormat()

        ' A label is hidden only when its text is Nothing or empty. Text made only of spaces still
        ' counts as content and stays visible.
        lblVlevo.Visible = Not String.IsNullOrEmpty(lblVlevo.Text)
        lblVpravo.Visible = Not String.IsNullOrEmpty(lblVpravo.Text)
    End Sub
End Class
