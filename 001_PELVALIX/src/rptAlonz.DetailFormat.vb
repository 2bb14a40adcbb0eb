' Fills one detail band of the report for each record by copying the current record's fields and
' the user's slip settings into many single-character text boxes. The constructor clears
' myContext, builds the layout and then loads myContext with GetContext(False), so the route
' lookups in Detail_Format have a context to use. Detail_Format first writes the payer line and
' the title. It then picks the subreport's stored-procedure call from tag and PRACOVNIK, splits
' the symbols, amount and account number into boxes, and calls VSaSSFormatSlozenka. It finishes by
' filling the name and address boxes. Besides Fields, it reads class state such as tag, CurrentID,
' datumOD, DatumDo, SkupinaUkonu and myUserSettings.
Option Strict Off
Option Explicit On

Imports DAL


Imports DevExpress.XtraCharts 
Imports DevExpress.XtraPrinting 



Imports GrapeCity.ActiveReports

Imports GrapeCity.ActiveReports.SectionReportModel





Partial Public Class rptAlonz
Inherits clsWelberioReport

 ''' <summary>
 ''' myContext is Nothing while InitializeComponent runs, and it is assigned only after
 ''' muzuBarvitRadkyZprincipu has been turned off.
 ''' </summary>
 Public Sub New()
  myContext = Nothing
  InitializeComponent()
  muzuBarvitRadkyZprincipu = False
  myContext = GetContext(False)
 End Sub

 ''' <summary>
 ''' Runs once per detail record, so every value set here belongs to the record whose Fields are
 ''' current at that moment.
 ''' </summary>
 Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
  
  ' The leading "" makes the whole expression a string concatenation of the address parts, with
  ' the Okrsek label added at the end.
  CType(Sections("Detail").Controls("txtOd"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "" & Fields("TITUL").Value & " " & Fields("PRAJM").Value & ", " & Fields("ULICE").Value & ", " & Fields("PSC").Value & "  " & Fields("MESTO").Value & " Okrsek:" & Fields("NAZEVOKRSKU").Value

  CType(Sections("Detail").Controls("txtSlovy"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Slovy(Fields("BUDEPLATIT").Value)


  txtDodavatel1.Text = myUserSettings.adresa1slozenka
  txtDodavatel2.Text = myUserSettings.adresa2slozenka
  txtDodavatel3.Text = myUserSettings.adresa3slozenka

  ' The month name in {0:MMMM yyyy} comes from the current culture, so the title's language
  ' follows the machine running the report.
  txtNadpis.Text = String.Format("Vyúčtování na/za {0:MMMM yyyy}", datumOD)


  ' The first three tags need an exact match. The later branches test substrings, and their order
  ' matters: "sobedydopreduvratka" also contains "sobedydopredu" and "sobedy", so the longest text
  ' must be tested first or a less specific procedure would be chosen.
  If tag = "alonz_obedy" Then

   ' PRACOVNIK selects which ID parameter the procedure gets. Values other than 0, 1 and 2 leave
   ' the subreport's SQL as it was before this record.
   Select Case CInt(Fields("PRACOVNIK").Value)
    Case 0
  ' The call is built as plain text, with CurrentID and the SQLDate results inserted directly.
  ' Across the three exact-match tags, only case 0 uses a different procedure; cases 1 and 2
  ' always call the same P and C procedures.
  CType(Sections("Detail").Controls("rptSub"), GrapeCity.ActiveReports.SectionReportModel.SubReport).Report.DataSource.SQL = "spSeznamObeduNaStvrzence @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(datumOD) & ", @DatumDo=" & SQLDate(DatumDo)
   Case 1
  CType(Sections("Detail").Controls("rptSub"), GrapeCity.ActiveReports.SectionReportModel.SubReport).Report.DataSource.SQL = "spSeznamObeduNaStvrzenceP @PracovnikID=" & CurrentID & ", @DatumOd=" & SQLDate(datumOD) & ", @DatumDo=" & SQLDate(DatumDo)
   Case 2
  CType(Sections("Detail").Controls("rptSub"), GrapeCity.ActiveReports.SectionReportModel.SubReport).Report.DataSource.SQL = "spSeznamObeduNaStvrzenceC @CivilistaID=" & CurrentID & ", @DatumOd=" & SQLDate(datumOD) & ", @DatumDo=" & SQLDate(DatumDo)
   End Select

   ' A setting of "0" turns off the note. Otherwise the TRASAVS value of the KLIENT row for this
   ' record's ID gives the route. If FindTrasa returns Nothing, txtPoznamka keeps whatever text it
   ' already had.
   If myUserSettings.poznamkaktrase <> "0" Then
   Dim t As TRASY = FindTrasa(Udaj(Fields("ID").Value, "TRASAVS", "KLIENT"), myContext)
   If Not IsNothing(t) Then CType(Sections("Detail").Controls("txtPoznamka"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = NTS(t.POZNAMKA)
   End If

  ElseIf tag = "alonz_obedyv" Then


   ' Same selection as the branch above, except that case 0 calls the V procedure.
   Select Case CInt(Fields("PRACOVNIK").Value)
    Case 0
  CType(Sections("Detail").Controls("rptSub"), GrapeCity.ActiveReports.SectionReportModel.SubReport).Report.DataSource.SQL = "spSeznamObeduNaStvrzenceV @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(datumOD) & ", @DatumDo=" & SQLDate(DatumDo)
   Case 1
  CType(Sections("Detail").Controls("rptSub"), GrapeCity.ActiveReports.SectionReportModel.SubReport).Report.DataSource.SQL = "spSeznamObeduNaStvrzenceP @PracovnikID=" & CurrentID & ", @DatumOd=" & SQLDate(datumOD) & ", @DatumDo=" & SQLDate(DatumDo)
   Case 2
  CType(Sections("Detail").Controls("rptSub"), GrapeCity.ActiveReports.SectionReportModel.SubReport).Report.DataSource.SQL = "spSeznamObeduNaStvrzenceC @CivilistaID=" & CurrentID & ", @DatumOd=" & SQLDate(datumOD) & ", @DatumDo=" & SQLDate(DatumDo)
   End Select

   If myUserSettings.poznamkaktrase <> "0" Then
   Dim t As TRASY = FindTrasa(Udaj(Fields("ID").Value, "TRASAVS", "KLIENT"), myContext)
   If Not IsNothing(t) Then CType(Sections("Detail").Controls("txtPoznamka"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = NTS(t.POZNAMKA)
   End If

  ElseIf tag = "alonz_obedyv2" Then

   ' Same selection again, with case 0 calling the V2 procedure.
   Select Case CInt(Fields("PRACOVNIK").Value)
    Case 0
  CType(Sections("Detail").Controls("rptSub"), GrapeCity.ActiveReports.SectionReportModel.SubReport).Report.DataSource.SQL = "spSeznamObeduNaStvrzenceV2 @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(datumOD) & ", @DatumDo=" & SQLDate(DatumDo)
   Case 1
  CType(Sections("Detail").Controls("rptSub"), GrapeCity.ActiveReports.SectionReportModel.SubReport).Report.DataSource.SQL = "spSeznamObeduNaStvrzenceP @PracovnikID=" & CurrentID & ", @DatumOd=" & SQLDate(datumOD) & ", @DatumDo=" & SQLDate(DatumDo)
   Case 2
  CType(Sections("Detail").Controls("rptSub"), GrapeCity.ActiveReports.SectionReportModel.SubReport).Report.DataSource.SQL = "spSeznamObeduNaStvrzenceC @CivilistaID=" & CurrentID & ", @DatumOd=" & SQLDate(datumOD) & ", @DatumDo=" & SQLDate(DatumDo)
   End Select
   If myUserSettings.poznamkaktrase <> "0" Then
   Dim t As TRASY = FindTrasa(Udaj(Fields("ID").Value, "TRASAVS", "KLIENT"), myContext)
   If Not IsNothing(t) Then CType(Sections("Detail").Controls("txtPoznamka"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = NTS(t.POZNAMKA)
   End If

  ElseIf tag.Contains("sobedydopreduvratka") Then
  ' Unlike the meal branches, these calls take no PRACOVNIK switch and always pass @KlientID
  ' together with @SkupinaUkonu.
  CType(Sections("Detail").Controls("rptSub"), GrapeCity.ActiveReports.SectionReportModel.SubReport).Report.DataSource.SQL = "spSeznamSpojenychUkonuNaStvrzenceDopreduVratka @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(datumOD) & ", @DatumDo=" & SQLDate(Datumdo) & ", @SkupinaUkonu=" & SkupinaUkonu
  ElseIf tag.Contains("sobedydopredu") Then
  CType(Sections("Detail").Controls("rptSub"), GrapeCity.ActiveReports.SectionReportModel.SubReport).Report.DataSource.SQL = "spSeznamSpojenychUkonuNaStvrzenceDopredu @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(datumOD) & ", @DatumDo=" & SQLDate(Datumdo) & ", @SkupinaUkonu=" & SkupinaUkonu
  ElseIf tag.Contains("sobedy") Then
  CType(Sections("Detail").Controls("rptSub"), GrapeCity.ActiveReports.SectionReportModel.SubReport).Report.DataSource.SQL = "spSeznamSpojenychUkonuNaStvrzence @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(datumOD) & ", @DatumDo=" & SQLDate(Datumdo) & ", @SkupinaUkonu=" & SkupinaUkonu
  Else
  ' Used for every tag that none of the branches above matched.
  CType(Sections("Detail").Controls("rptSub"), GrapeCity.ActiveReports.SectionReportModel.SubReport).Report.DataSource.SQL = "spSeznamUkonuNaStvrzence @KlientID=" & CurrentID & ", @DatumOd=" & SQLDate(datumOD) & ", @DatumDo=" & SQLDate(Datumdo) & ", @SkupinaUkonu=" & SkupinaUkonu
  End If


  ' Mid returns "" when a position lies past the end of atrkod, so a code shorter than three
  ' characters leaves the later boxes blank.
  txtTRKOD1.Text = Mid(myUserSettings.atrkod, 1, 1)
  txtTRKOD2.Text = Mid(myUserSettings.atrkod, 2, 1)
  txtTRKOD3.Text = Mid(myUserSettings.atrkod, 3, 1)
  ' The full code is printed again with a trailing "<" in a separate box.
  txtTRkod.Text = myUserSettings.atrkod & "<"
  ' Boxes 1–6 take the first six characters of OSCIS and boxes 7–10 the first four of MESICROK.
  ' For example, OSCIS "123456" and MESICROK "5678" fill the boxes with 1,2,3,4,5,6,5,6,7,8.
  ' Characters beyond those counts are not shown here, though txtxVS below shows both values in
  ' full.
  CType(Sections("Detail").Controls("txtVs1"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Fields("OSCIS").Value, 1, 1)
  CType(Sections("Detail").Controls("txtVs2"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Fields("OSCIS").Value, 2, 1)
  CType(Sections("Detail").Controls("txtVs3"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Fields("OSCIS").Value, 3, 1)
  CType(Sections("Detail").Controls("txtVs4"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Fields("OSCIS").Value, 4, 1)
  CType(Sections("Detail").Controls("txtVs5"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Fields("OSCIS").Value, 5, 1)
  CType(Sections("Detail").Controls("txtVs6"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Fields("OSCIS").Value, 6, 1)
  CType(Sections("Detail").Controls("txtVs7"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Fields("MESICROK").Value, 1, 1)
  CType(Sections("Detail").Controls("txtVs8"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Fields("MESICROK").Value, 2, 1)
  CType(Sections("Detail").Controls("txtVs9"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Fields("MESICROK").Value, 3, 1)
  CType(Sections("Detail").Controls("txtVs10"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Fields("MESICROK").Value, 4, 1)
  ' Amount boxes run from ten-thousands down to units, and every box above the leading digit gets
  ' "=". Example: 123.45 formats as "00123.45", so the boxes read "=", "=", "1", "2", "3", and the
  ' haléř boxes get "4" and "5". The boxes assume the amount is below 100000.
  CType(Sections("Detail").Controls("txtKc4"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = IIf(Fields("BUDEPLATIT").Value < 10000, "=", Mid(Format(Fields("BUDEPLATIT").Value, "00000.00"), 1, 1))
  CType(Sections("Detail").Controls("txtKc5"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = IIf(Fields("BUDEPLATIT").Value < 1000, "=", Mid(Format(Fields("BUDEPLATIT").Value, "00000.00"), 2, 1))
  CType(Sections("Detail").Controls("txtKc6"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = IIf(Fields("BUDEPLATIT").Value < 100, "=", Mid(Format(Fields("BUDEPLATIT").Value, "00000.00"), 3, 1))
  CType(Sections("Detail").Controls("txtKc7"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = IIf(Fields("BUDEPLATIT").Value < 10, "=", Mid(Format(Fields("BUDEPLATIT").Value, "00000.00"), 4, 1))
  CType(Sections("Detail").Controls("txtKc8"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = IIf(Fields("BUDEPLATIT").Value < 1, "=", Mid(Format(Fields("BUDEPLATIT").Value, "00000.00"), 5, 1))
  ' In "00000.00" position 6 is the decimal separator, so positions 7 and 8 are always the two
  ' digits after it.
  CType(Sections("Detail").Controls("txtKc9"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Format(Fields("BUDEPLATIT").Value, "00000.00"), 7, 1)
  CType(Sections("Detail").Controls("txtKc10"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Format(Fields("BUDEPLATIT").Value, "00000.00"), 8, 1)
  ' Fix drops the haléře here because they are printed in their own boxes.
  CType(Sections("Detail").Controls("txtCastkaKc"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "=" & Format(Fix(Fields("BUDEPLATIT").Value), "0")
  ' Both haléř boxes get the same two digits, e.g. "45" for 123.45.
  CType(Sections("Detail").Controls("txtCastkaHal1"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Format(Fields("BUDEPLATIT").Value, "00000.00"), 7, 2)
  CType(Sections("Detail").Controls("txtCastkaHal2"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Format(Fields("BUDEPLATIT").Value, "00000.00"), 7, 2)
  CType(Sections("Detail").Controls("txtxVS"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = CStr(Fields("OSCIS").Value) & Fields("MESICROK").Value
  ' A zero or negative amount leaves the words box empty and replaces the text set at the top of
  ' the handler.
  If Fields("BUDEPLATIT").Value > 0 Then
   CType(Sections("Detail").Controls("txtSlovy"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Slovy(Fields("BUDEPLATIT").Value)
  Else
   CType(Sections("Detail").Controls("txtSlovy"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = ""
  End If

  ' The same three slip address settings used for txtDodavatel1–3 are copied again into both the
  ' left and right address blocks.
  CType(Sections("Detail").Controls("txtAdresaL1"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = myUserSettings.adresa1slozenka
  CType(Sections("Detail").Controls("txtAdresaL2"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = myUserSettings.adresa2slozenka
  CType(Sections("Detail").Controls("txtAdresaL3"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = myUserSettings.adresa3slozenka

  CType(Sections("Detail").Controls("txtAdresaP1"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = myUserSettings.adresa1slozenka
  CType(Sections("Detail").Controls("txtAdresaP2"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = myUserSettings.adresa2slozenka
  CType(Sections("Detail").Controls("txtAdresaP3"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = myUserSettings.adresa3slozenka

  Dim s As String = myUserSettings.ucetslozenka

  ' txtxUcet always shows the raw setting. The per-digit boxes are filled only when the setting is
  ' non-empty and contains "/"; otherwise they keep their earlier text.
  CType(Sections("Detail").Controls("txtxUcet"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = s
  If s <> "" Then
   If InStr(s, "/") <> 0 Then
    ' Only the parts before the first "/" and between the first and second "/" are used; any later
    ' part is ignored.
    Dim cislo As String = Split(s, "/")(0)
    Dim kod As String = Split(s, "/")(1)

    ' The code fills at most four boxes; a shorter code leaves the rest blank, and a longer one is
    ' cut after four characters.
    For i As Integer = 1 To 4
     CType(Sections("Detail").Controls("txtKod" & i), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(kod, i, 1)
    Next i

    ' Dashes are removed and the number is right-aligned in 16 characters. For example,
    ' "12-3456789/5678" gives "123456789" (9 characters), so 7 spaces are put in front and boxes
    ' 8–16 hold the digits. The number without dashes must be at most 16 characters long, because
    ' Space throws when given a negative length.
    cislo = Replace(cislo, "-", "")
    cislo = Space(16 - Len(cislo)) & cislo

    For i As Integer = 1 To 16
     CType(Sections("Detail").Controls("txtUcet" & i), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(cislo, i, 1)
    Next i

   End If
  End If

  ' Called only after the symbol, amount and account boxes above have been filled.
  VSaSSFormatSlozenka()

  ' First name, surname, street and town each fill 17 boxes and the postcode fills 5. Longer
  ' values are cut off and shorter ones leave the trailing boxes blank.
  For i As Integer = 1 To 17
   CType(Sections("Detail").Controls("txtJm" & i), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Fields("jmeno").Value, i, 1)
  Next i
  For i As Integer = 1 To 17
   CType(Sections("Detail").Controls("txtPr" & i), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Fields("prijmeni").Value, i, 1)
  Next i

  For i As Integer = 1 To 17
   CType(Sections("Detail").Controls("txtUl" & i), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Fields("ulice").Value, i, 1)
  Next i

  For i As Integer = 1 To 5
   CType(Sections("Detail").Controls("txtPs" & i), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Fields("psc").Value, i, 1)
  Next i

  For i As Integer = 1 To 17
   CType(Sections("Detail").Controls("txtMe" & i), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Fields("mesto").Value, i, 1)
  Next i


 End Sub

End Class
