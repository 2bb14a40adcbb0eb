''' <summary>
''' Formats a payment receipt report that prints two receipts per page and fills, for each one, the
''' payer line, the amount in words and the SQL of the item subreport. The Detail_Format handler
''' keeps the counter rNumber between detail rows so that it alternates between a first and a second
''' receipt slot. The agenda type (Tag) picks the stored procedure that the subreport runs. For
''' meals the vratka mode and the record's PRACOVNIK field refine that choice, and for payment
''' agendas the seskupit and fakultativniZvlast flags from the constructor do. Every procedure gets
''' CurrentID and the DatumOd–DatumDo range.
''' </summary>
Public Class rptStvrzenky2
    Inherits clsStvrzenkaBase


#Region "Events"
	''' <summary>
	''' All arguments go to the base constructor before InitializeComponent runs, so the base
	''' already holds the dates, the group and the flags when the designer controls are built;
	''' grouping and a separate optional listing are off unless the caller passes True.
	''' </summary>
	Sub New(tag As TypAgendy, datumOd As Date, datumDo As Date, skupinaUkonu As Integer, datum As Date, Optional seskupit As Boolean = False, Optional fakultativniZvlast As Boolean = False)
		MyBase.New(tag, datumOd, datumDo, skupinaUkonu, datum, seskupit, fakultativniZvlast)
		InitializeComponent()
	End Sub
	Private Sub Detail_Format(sender As Object, e As System.EventArgs) Handles Detail.Format
		' rNumber cycles 1, 2, 1, 2… because it is reset to 0 on every second record, so odd
		' records fill the top slot and even ones the bottom.
		rNumber += 1

		' The second receipt gets VratPalce(13.799) − 0.393 and the first gets VratPalce(13.799) +
		' 0.393, so they differ by 0.786. The second hides the separator and forces a page break
		' so the next pair starts a fresh page.
		If rNumber = 2 Then
			Me.Detail.Height = VratPalce(13.799) - 0.393
			linSeparator.Visible = False
			Detail.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
			rNumber = 0
		Else
			Me.Detail.Height = VratPalce(13.799) + 0.393
			linSeparator.Visible = True
			Detail.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
		End If


		' Zapujcky builds its own payer line without the district and writes the amount only when
		' it is positive (see its case below); every other agenda always writes both here.
		If Tag <> TypAgendy.Zapujcky Then
			txtOd.Text = "" & Me.Fields("TITUL").Value & " " & Me.Fields("PRAJM").Value & ", " & Me.Fields("ULICE").Value & ", " & Me.Fields("PSC").Value & "  " & Me.Fields("MESTO").Value & " Okrsek:" & Me.Fields("NAZEVOKRSKU").Value
			txtSlovy.Text = Slovy(Me.Fields("BUDEPLATIT").Value)
		End If

		Select Case Tag
			Case TypAgendy.Obedy
				txtPoznamka.Text = ""
				' vratka only changes the procedure for PRACOVNIK 0 (base, V, V2); values 1 and 2
				' use the same procedures in every mode. Any other PRACOVNIK value leaves the SQL
				' from the previous record in place.
				Select Case vratka
					Case 0
						Select Case CInt(Me.Fields("PRACOVNIK").Value)
							Case 0
								Me.rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzence @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo)
							Case 1
								Me.rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceP @PracovnikID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo)
							Case 2
								Me.rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceC @CivilistaID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo)
						End Select
                        ' Exit Select here leaves the Select Case vratka, so when the setting is
                        ' "0" or no route is found, the note stays as cleared above.
                        If myuserSettings.poznamkaktrase = "0" Then Exit Select
                        ' The route is looked up from the TRASAVS value read for this record's ID,
                        ' and its note (through NTS) becomes the receipt remark.
                        Dim trasaP = mod9.FindTrasa(modul.Udaj(Me.Fields("ID").Value, "TRASAVS", "KLIENT"), myContext)
                        If trasaP Is Nothing Then Exit Select
                        txtPoznamka.Text = NTS(trasaP.POZNAMKA)
					Case 1		'vsetky obedy
						Select Case CInt(Me.Fields("PRACOVNIK").Value)
							Case 0
								Me.rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceV @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo)
							Case 1
								Me.rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceP @PracovnikID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo)
							Case 2
								Me.rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceC @CivilistaID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo)
						End Select
                        If myuserSettings.poznamkaktrase = "0" Then Exit Select
                        Dim trasaV = mod9.FindTrasa(modul.Udaj(Me.Fields("ID").Value, "TRASAVS", "KLIENT"), myContext)
                        If trasaV Is Nothing Then Exit Select
                        txtPoznamka.Text = NTS(trasaV.POZNAMKA)
					Case 2		'vsetky obedy - novy vymoz.
						Select Case CInt(Me.Fields("PRACOVNIK").Value)
							Case 0
								Me.rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceV2 @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo)
							Case 1
								Me.rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceP @PracovnikID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo)
							Case 2
								Me.rptSub.Report.DataSource.SQL = "spSeznamObeduNaStvrzenceC @CivilistaID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo)
						End Select
                        If myuserSettings.poznamkaktrase = "0" Then Exit Select
                        Dim trasaV2 = mod9.FindTrasa(modul.Udaj(Me.Fields("ID").Value, "TRASAVS", "KLIENT"), myContext)
                        If trasaV2 Is Nothing Then Exit Select
                        txtPoznamka.Text = NTS(trasaV2.POZNAMKA)
				End Select
			Case TypAgendy.Zapujcky
				Me.rptSub.Report.DataSource.SQL = "spSeznamPujcenychVeci @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo)
				txtOd.Text = Me.Fields("TITUL").Value & " " & Me.Fields("PRAJM").Value & ", " & Me.Fields("ULICE").Value & ", " & Me.Fields("PSC").Value & "  " & Me.Fields("MESTO").Value
				' A zero or negative amount blanks the words instead of printing them.
				If Me.Fields("BUDEPLATIT").Value > 0 Then txtSlovy.Text = Slovy(Me.Fields("BUDEPLATIT").Value) Else txtSlovy.Text = ""
			Case Else
				' When grouping with fakultativniZvlast, one procedure serves every payment
				' agenda. Otherwise the agenda picks a grouped or ungrouped procedure, and agendas
				' not listed keep the previous SQL.
				If seskupit Then
					If fakultativniZvlast Then
						Me.rptSub.Report.DataSource.SQL = "spSeznamUkonuNaStvrzence_FAKTULTATIVNI_ZVLAST @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(DatumOd) & ", @DatumDo=" & SQLDate(DatumDo) & ", @SkupinaUkonu=" & SkupinaUkonu
					Else
						Select Case Tag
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
					Select Case Tag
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
		' VSaSSFormat runs after the subreport SQL is set; the side labels are then hidden when
		' their text is empty.
		VSaSSFormat()
		lblVlevo.Visible = Not String.IsNullOrEmpty(lblVlevo.Text)
		lblVpravo.Visible = Not String.IsNullOrEmpty(lblVpravo.Text)
	End Sub

#End Region

End Class
