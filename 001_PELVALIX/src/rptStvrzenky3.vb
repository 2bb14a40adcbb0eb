' Lays out receipt detail rows three to a page and fills each row's sender line and amount from
' the current record. It also points the embedded subreport at a stored procedure, chosen from the
' agenda type, the vratka value, the PRACOVNIK field and the seskupit and fakultativniZvlast
' flags. The constructor hands every argument to clsStvrzenkaBase, and Detail_Format then runs
' once per record, using the rNumber counter to keep the row position on the page between calls.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Public Class rptStvrzenky3
    Inherits clsStvrzenkaBase

    ''' <summary>
    ''' The arguments go to the base constructor before InitializeComponent builds this report's
    ''' controls.
    ''' </summary>
    Public Sub New(tag As TypAgendy, datumOd As Date, datumDo As Date, skupinaUkonu As Integer, datum As Date, Optional seskupit As Boolean = False, Optional fakultativniZvlast As Boolean = False)
        MyBase.New(tag, datumOd, datumDo, skupinaUkonu, datum, seskupit, fakultativniZvlast)
        Me.InitializeComponent()

    End Sub

    ''' <summary>
    ''' Runs before each detail record is laid out. Starting from rNumber = 0, record 1 falls to
    ''' Case Else (height 8.8 + 0.393, separator shown), record 2 gets 9.7, and record 3 gets 8.8 −
    ''' 0.393 with the separator hidden and a page break after it. The ±0.393 cancel out, so rows 1
    ''' and 3 together equal two rows of 8.8.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        rNumber += 1

        Select Case rNumber
            Case 2
                Detail.Height = VratPalce(9.7)
            Case 3
                Detail.Height = VratPalce(8.8) - 0.393
                linSeparator.Visible = False
                ' Resetting rNumber here starts the next cycle with record 4 in Case Else. Because
                ' NewPage stays set on the section, the other cases must set it back to None.
                Detail.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After : rNumber = 0
            Case Else
                Detail.Height = VratPalce(8.8) + 0.393
                linSeparator.Visible = True
                Detail.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
        End Select

        ' The sender line joins title, name, street, postal code, city and the district name after
        ' "Okrsek:".
        txtOd.Text = "" & Fields("TITUL").Value & " " & Fields("PRAJM").Value & ", " & Fields("ULICE").Value & ", " & Fields("PSC").Value & "  " & Fields("MESTO").Value & " Okrsek:" & Fields("NAZEVOKRSKU").Value
        ' The BUDEPLATIT field goes through Slovy into txtSlovy.
        txtSlovy.Text = Slovy(Fields("BUDEPLATIT").Value)

        ' Obedy chooses its procedure by vratka and then PRACOVNIK. Every other agenda chooses by
        ' the seskupit and fakultativniZvlast flags and the Tag value.
        Select Case Me.Tag
            Case TypAgendy.Obedy
                ' vratka 0, 1 and 2 change only the client procedure (no suffix, V, V2). The
                ' PracovnikID and CivilistaID procedures are the same in each branch. Any other
                ' vratka value leaves the subreport SQL as it was for the previous record.
                Select Case vratka
                    Case 0
                        ' PRACOVNIK 0, 1 and 2 select the KlientID, PracovnikID or CivilistaID
                        ' parameter, each filled with CurrentID. Any other value keeps the
                        ' previous record's SQL.
                        Select Case CInt(Fields("PRACOVNIK").Value)
                            Case 0 : Me.rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzence @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo)
                            Case 1 : Me.rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceP @PracovnikID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo)
                            Case 2 : Me.rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceC @CivilistaID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo)
                        End Select

                        ' A poznamkaktrase of "0" turns the route note off. txtPoznamka is emptied
                        ' when no route is found.
                        If myuserSettings.poznamkaktrase <> "0" Then
                            ' The route key comes from Udaj, called with the record's ID and the
                            ' arguments "TRASAVS" and "KLIENT". FindTrasa then resolves that key
                            ' against myContext.
                            Dim trasaInfo As TRASY = FindTrasa(Udaj(Fields("ID").Value, "TRASAVS", "KLIENT"), Me.myContext)
                            If trasaInfo IsNot Nothing Then Me.txtPoznamka.Text = NTS(trasaInfo.POZNAMKA) Else Me.txtPoznamka.Text = ""
                        End If
                    Case 1
                        Select Case CInt(Fields("PRACOVNIK").Value)
                            Case 0 : Me.rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceV @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo)
                            Case 1 : Me.rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceP @PracovnikID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo)
                            Case 2 : Me.rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceC @CivilistaID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo)
                        End Select

                        If myuserSettings.poznamkaktrase <> "0" Then
                            Dim trasaInfo As TRASY = FindTrasa(Udaj(Fields("ID").Value, "TRASAVS", "KLIENT"), Me.myContext)
                            If trasaInfo IsNot Nothing Then Me.txtPoznamka.Text = NTS(trasaInfo.POZNAMKA) Else Me.txtPoznamka.Text = ""
                        End If
                    Case 2
                        Select Case CInt(Fields("PRACOVNIK").Value)
                            Case 0 : Me.rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceV2 @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo)
                            Case 1 : Me.rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceP @PracovnikID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo)
                            Case 2 : Me.rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceC @CivilistaID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo)
                        End Select

                        If myuserSettings.poznamkaktrase <> "0" Then
                            Dim trasaInfo As TRASY = FindTrasa(Udaj(Fields("ID").Value, "TRASAVS", "KLIENT"), Me.myContext)
                            If trasaInfo IsNot Nothing Then Me.txtPoznamka.Text = NTS(trasaInfo.POZNAMKA) Else Me.txtPoznamka.Text = ""
                        End If
                End Select
            Case Else

                ' With both flags set, one procedure serves every Tag. fakultativniZvlast has no
                ' effect here unless seskupit is also set.
                If seskupit Then
                    If fakultativniZvlast Then
                        Me.rptSub.Report.DataSource.SQL = "spSeznamUkonuNaStvrzence_FAKTULTATIVNI_ZVLAST @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo) & ", @SkupinaUkonu=" & SkupinaUkonu
                    Else
                        ' The grouped variants mirror the ungrouped list below with a "_seskup"
                        ' suffix. A Tag missing from this list leaves the SQL unchanged.
                        Select Case Me.Tag
                            Case TypAgendy.Platba_Klasicky
                                Me.rptSub.Report.DataSource.SQL = "spSeznamUkonuNaStvrzence_seskup @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo) & ", @SkupinaUkonu=" & SkupinaUkonu
                            Case TypAgendy.Platba_Spojeny
                                Me.rptSub.Report.DataSource.SQL = "spSeznamSpojenychUkonuNaStvrzence_seskup @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo) & ", @SkupinaUkonu=" & SkupinaUkonu
                            Case TypAgendy.Platba_Spojeny_Dopredu
                                Me.rptSub.Report.DataSource.SQL = "spSeznamSpojenychUkonuNaStvrzence_seskupDopredu @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo) & ", @SkupinaUkonu=" & SkupinaUkonu
                            Case TypAgendy.Platba_Spojeny_Dopredu_Vratka
                                Me.rptSub.Report.DataSource.SQL = "spSeznamSpojenychUkonuNaStvrzence_seskupDopredu_Vratka @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo) & ", @SkupinaUkonu=" & SkupinaUkonu

                        End Select
                    End If

                Else

                    ' Each ungrouped procedure also takes @SkupinaUkonu. Obedy never reaches this
                    ' point.
                    Select Case Me.Tag
                        Case TypAgendy.Platba_Klasicky
                            Me.rptSub.Report.DataSource.SQL = "spSeznamUkonuNaStvrzence @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo) & ", @SkupinaUkonu=" & SkupinaUkonu
                        Case TypAgendy.Platba_Spojeny
                            Me.rptSub.Report.DataSource.SQL = "spSeznamSpojenychUkonuNaStvrzence @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo) & ", @SkupinaUkonu=" & SkupinaUkonu
                        Case TypAgendy.Platba_Spojeny_Dopredu
                            Me.rptSub.Report.DataSource.SQL = "spSeznamSpojenychUkonuNaStvrzenceDopredu @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo) & ", @SkupinaUkonu=" & SkupinaUkonu
                        Case TypAgendy.Platba_Spojeny_Dopredu_Vratka
                            Me.rptSub.Report.DataSource.SQL = "spSeznamSpojenychUkonuNaStvrzenceDopreduVratka @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo) & ", @SkupinaUkonu=" & SkupinaUkonu

                    End Select
                End If

        End Select

        ' VSaSSFormat runs after the subreport SQL and text fields are set for this record.
        VSaSSFormat()

        ' Each label is shown only when it has text. The check runs after VSaSSFormat, so any text
        ' set by that call counts.
        Me.lblVlevo.Visible = Not String.IsNullOrEmpty(Me.lblVlevo.Text)
        Me.lblVpravo.Visible = Not String.IsNullOrEmpty(Me.lblVpravo.Text)

    End Sub

End Class
