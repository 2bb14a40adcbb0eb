' A shared helper module for the client and cash-book screens. It turns missing rights into user
' messages, tests dates for weekends and holidays against a holiday list loaded once from SVATKY,
' and cleans number and time text. It builds the monthly per-client report rptCarky, whose
' optional row handler carky_DetailFormat calls JeSoNeSv, which in turn calls JeSvatek. It reads
' and writes per-user rights, with the district and cash-desk values cached in Static variables
' until a caller passes ForceReload. It also names cash-book columns and sums the amounts received
' from a client in a date range.
Imports DevExpress.XtraEditors
Imports SinKien.IBAN4Net
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.XtraScheduler.Localization
Imports DevExpress.XtraGrid.Columns
Imports System.Data.Linq.SqlClient

Partial Public Module modul


    ''' <summary>
    ''' Shows one informational message for the denied right; any right without its own case gets
    ''' the generic text under Case Else.
    ''' </summary>
    Public Sub JePravoChyboveHlaseni(ByVal Pravo As PravaEnum)
        Select Case Pravo
            Case PravaEnum.Klienti
                InformacniHlaseni("Nemáte oprávnění pro agendu Klientů. Kontaktujte svého správce.")
            Case PravaEnum.STANDARDY
                InformacniHlaseni("Nemáte oprávnění pro Standardy kvality - IPP. Kontaktujte svého správce.")
            Case PravaEnum.Smlouvy
                InformacniHlaseni("Nemáte odpovídající práva pro zobrazení Smluv. Kontaktujte svého správce.")
            Case PravaEnum.Uctovani
                InformacniHlaseni("Nemáte odpovídající práva pro zobrazení a editaci Péče a Vyúčtování (Účtování). Kontaktujte svého správce.")
            Case PravaEnum.Ctecky
                InformacniHlaseni("Nemáte odpovídající práva pro zpracování čteček. Kontaktujte svého správce.")
            Case PravaEnum.Spravce
                InformacniHlaseni("Nemáte oprávnění správce aplikace. Kontaktujte svého správce.")
            Case PravaEnum.ZamkyKlient
                InformacniHlaseni("Nemáte oprávnění pro zámky péče klientů. Kontaktujte svého správce.")
            Case Else
                InformacniHlaseni("Pro tuto agendu nemáte příslušné oprávnění. Kontaktujte svého správce.")
        End Select
    End Sub


    ''' <summary>
    ''' Delegates to JePravo with the Pracovnici right and an empty second argument, so holding that
    ''' right is what counts here.
    ''' </summary>
    Public Function JeReditelka() As Boolean
        Return JePravo(PravaEnum.Pracovnici, "")  ' madam má právo zrušit pracovníka
    End Function


    ''' <summary>
    ''' With Monday as first day, Weekday gives Monday=1 through Sunday=7. The result is False only
    ''' for Monday to Friday dates missing from the holiday list. Saturday gives 6, fails the &lt;=5
    ''' test and returns True, and a weekday holiday also returns True. Because VB's And does not
    ''' short-circuit, JeSvatek runs for every date.
    ''' </summary>
    Public Function JeSoNeSv(ByRef Datum As Date) As Boolean
        If DateAndTime.Weekday(Datum, FirstDayOfWeek.Monday) >= 1 And DateAndTime.Weekday(Datum, FirstDayOfWeek.Monday) <= 5 And Not JeSvatek(Datum) Then Return False
        Return True
    End Function


    Public Function JeSvatek(ByVal Datum As Date) As Boolean
        ' The Static list lives for the whole process, so holidays are read from the database once
        ' and then reused.
        Static Svatky As New List(Of Date)

        ' An empty SVATKY table leaves the list empty, so the query is repeated on each call in
        ' that case.
        If Svatky.Count = 0 Then Svatky = GetContext(False).ExecuteQuery(Of Date)("SELECT DATUM FROM SVATKY WHERE DATUM IS NOT NULL").ToList

        ' Contains compares whole Date values, so a Datum carrying a time of day matches only a
        ' stored value with the same time.
        Return Svatky.Contains(Datum)
    End Function


    Public Function JsemSecurityAdmin() As Boolean
        ' is_srvrolemember yields 1 when the current login belongs to the securityadmin server
        ' role; any non-zero result is taken as membership.
        Return GetContext(False).ExecuteQuery(Of Integer)("select is_srvrolemember('securityadmin') as pravo").FirstOrDefault <> 0
    End Function


    ''' <summary>
    ''' Returns Nothing when the data has fewer than three fields. Otherwise each field except datum
    ''' and denvtydnu becomes a rotated header label with separator lines in the header, detail and
    ''' footer sections. Vylepsene switches to spCarky2 and adds grey shading of non-working days.
    ''' </summary>
    Public Function KlientCanvas(ByVal myZENTETRO As ZENTETRO, ByVal Klient As Integer, ByVal Datum As Date, ByRef Prajm As String, ByRef Pecovatelka As String, ByRef Klicovy As String, Optional Vylepsene As Boolean = False) As clsWelberioReport
        Dim DatumString As String = Datum.ToString("MMMM yyyy")
        Dim myReport As clsWelberioReport = New rptCarky
        Dim mySource As New GrapeCity.ActiveReports.Data.SqlDBDataSource
        mySource.ConnectionString = myConnection.ConnectionString

        If Vylepsene Then
            mySource.SQL = String.Format("exec spCarky2 {0}, {1}", Klient, SQLDate(Datum))
        Else
            mySource.SQL = String.Format("exec spCarky {0}, {1}", Klient, SQLDate(Datum))
        End If

        myReport.DataSource = mySource
        ' Sections(2) is taken to be the detail section, because carky_DetailFormat casts its
        ' sender to Detail.
        If Vylepsene Then AddHandler myReport.Sections(2).Format, AddressOf carky_DetailFormat

        If myReport.Fields.Count < 3 Then Return Nothing            ' potřebujeme aspon 3 sloupce

        ' The two skipped fields are subtracted, so pocet is the number of action columns sharing
        ' the 6.299 width. For example, 8 fields give pocet 6, each label is about 1.05 wide,
        ' label 1 starts at 1.083 and label 2 at about 2.133.
        Dim pocet As Short = myReport.Fields.Count - 2
        Dim i As Short = 1

        For Each myRadek As GrapeCity.ActiveReports.Data.Field In myReport.Fields
            If LCase(myRadek.Name) <> "datum" And LCase(myRadek.Name) <> "denvtydnu" Then
                Dim lblUkon As New GrapeCity.ActiveReports.SectionReportModel.Label
                myReport.Sections("PageHeader").Controls.Add(lblUkon)
                With lblUkon
                    .Name = "lblUkon" & i
                    .Text = myRadek.Name
                    .Top = 0.393
                    .Height = 1.67
                    .Width = 6.299 / pocet
                    .Left = 1.083 + (i - 1) * .Width

                    ' The angle is in tenths of a degree, so 900 turns the field name to run
                    ' vertically in its narrow column.
                    .Angle = 900
                    .Alignment = GrapeCity.ActiveReports.Drawing.TextAlignment.Center
                    .VerticalAlignment = GrapeCity.ActiveReports.Drawing.VerticalTextAlignment.Bottom
                    .WordWrap = False                                       ' pokud by slovo nevycházelo, tak na povel nezalamovat
                    ' Font shrinks as columns multiply: 16 or more columns use 8pt, 11 to 15 use
                    ' 9pt, and up to 10 use 10pt; for example, 12 columns get 9pt.
                    If pocet > 15 Then
                        .Style = "font-size: 8pt;"
                    ElseIf pocet > 10 Then
                        .Style = "font-size: 9pt;"
                    Else
                        .Style = "font-size: 10pt;"
                    End If

                    If .Text = "Podpis klienta" Then
                        .Name = "lblPodpisKlientaPrizpusobitelny"               ' aby se ho pak našlo
                        .Tag = "C"
                    End If
                End With

                ' lajny pro vizuální oddělení sloupce
                Dim lin As New GrapeCity.ActiveReports.SectionReportModel.Line
                ' Each header separator sits on the right edge of its label, and the detail and
                ' footer lines repeat that position so the column border continues down the page.
                myReport.Sections("PageHeader").Controls.Add(lin)
                With lin
                    .Name = "linUkon" & i
                    .X1 = lblUkon.Left + lblUkon.Width
                    .X2 = .X1
                    .Y1 = 0.295
                    .Y2 = 2.064
                End With

                Dim lins As New GrapeCity.ActiveReports.SectionReportModel.Line
                myReport.Sections("Detail").Controls.Add(lins)
                With lins
                    .Name = "linUkonD" & i
                    .X1 = lin.Left + lin.Width
                    .X2 = .X1
                    .Y1 = 0
                    .Y2 = 0.229
                End With

                Dim lins2 As New GrapeCity.ActiveReports.SectionReportModel.Line
                myReport.Sections("ReportFooter").Controls.Add(lins2)
                With lins2
                    .Name = "linUkonF" & i
                    .X1 = lin.Left + lin.Width
                    .X2 = .X1
                    .Y1 = 0
                    .Y2 = 0.247
                End With
                ' i counts only action columns, so label names and positions stay contiguous
                ' wherever datum and denvtydnu fall in the field order.
                i += 1
            End If
        Next
        ' Late binding through CObj sets text on lblClovek and lblMesic, which must exist in the
        ' rptCarky page header. The month is written as the full month name plus a four-digit year
        ' in the current culture.
        CObj(myReport.Sections("PageHeader").Controls("lblClovek")).text = Prajm
        CObj(myReport.Sections("PageHeader").Controls("lblMesic")).text = DatumString
        ' Any failure here, such as a missing service record or footer label, is swallowed and
        ' leaves the footer text unchanged. The service name "osobní asistence" selects the
        ' assistant wording; every other service uses the pečovatelka wording.
        Try
            If myZENTETRO.OKPSLUZBY.NAZEV = "osobní asistence" Then
                If Pecovatelka <> "" Then DirectCast(myReport.Sections("ReportFooter").Controls("lblVychoziPecovatelka"), GrapeCity.ActiveReports.SectionReportModel.Label).Text = "Výchozí asistent(ka): " & Pecovatelka
            Else
                If Pecovatelka <> "" Then DirectCast(myReport.Sections("ReportFooter").Controls("lblVychoziPecovatelka"), GrapeCity.ActiveReports.SectionReportModel.Label).Text = "Výchozí pečovatelka: " & Pecovatelka
            End If
        Catch ex As Exception

        End Try


        ' Unlike the block above, this line expects lblKlicovy to exist in the footer whenever
        ' Klicovy is non-empty.
        If Klicovy <> "" Then DirectCast(myReport.Sections("ReportFooter").Controls("lblKlicovy"), GrapeCity.ActiveReports.SectionReportModel.Label).Text = "Klíčový pracovník: " & Klicovy

        Return myReport
    End Function


    ''' <summary>
    ''' Runs once per detail row when KlientCanvas is called with Vylepsene. It parses the
    ''' txtPRIJMENI text as a date in the current culture and writes it back in the same culture's
    ''' format. Weekends and holidays are shaded grey (189,189,189), and every other row is set back
    ''' to white.
    ''' </summary>
    Public Sub carky_DetailFormat(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim currentSection As GrapeCity.ActiveReports.SectionReportModel.Detail = sender
        Dim mydate As Date = CType(currentSection.Controls("txtPRIJMENI"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text
        Dim ito As Boolean = modul.JeSoNeSv(mydate)

        With CType(currentSection.Controls("txtPRIJMENI"), GrapeCity.ActiveReports.SectionReportModel.TextBox) : .Text = mydate : End With

        If ito Then
            currentSection.BackColor = Color.FromArgb(189, 189, 189)
        Else
            currentSection.BackColor = Color.White
        End If
    End Sub


    ''' <summary>
    ''' Swaps only the first comma for a dot, so "1234,5" becomes "1234.5" and "1,2,3" becomes
    ''' "1.2,3". A DBNull input returns the text "0".
    ''' </summary>
    Public Function NaAmeriku(ByRef x) As String
        If IsDBNull(x) Then Return 0

        Dim myCislo As String = x
        For i As Short = 1 To Len(myCislo)
            If Mid(myCislo, i, 1) = "," Then
                myCislo = Left(myCislo, i - 1) & "." & Right(myCislo, Len(myCislo) - i)
                Exit For
            End If
        Next
        Return myCislo
    End Function


    ''' <summary>
    ''' Accepts an empty box. A bare number from 0 to 23 is first expanded to an hour, so "7"
    ''' becomes "7:00". The text is then parsed and reformatted as H:mm, so "7:5" becomes "7:05".
    ''' Text that cannot be parsed jumps to Prd, which shows an error, refocuses the box and returns
    ''' False.
    ''' </summary>
    Public Function NaCas(ByRef txt As System.Windows.Forms.TextBox) As Boolean
        If txt.Text = "" Then Return True
        If IsNumeric(txt.Text) Then
            If CDbl(txt.Text) >= 0 And CDbl(txt.Text) <= 23 Then txt.Text = CShort(txt.Text) & ":00"
        End If
        On Error GoTo Prd
        txt.Text = CDate(txt.Text).ToString("H:mm")
        Return True
Prd:
        ChyboveHlaseni("'" & txt.Text & "' - nemohu rozeznat čas. Opravte údaj.")
        txt.Focus()
        Return False
    End Function


    Public Function Zaokrouhlit(ByVal Cislo As Decimal, ByVal Zpusob As clsKonfigurace.ZpusobZaokrouhlovaniEnum) As Decimal
        Dim myContext As DDataContext = GetContext(False)
        ' Rounding is done by the database function Nahoru, with the rounding mode passed as its
        ' byte value.
        Return myContext.Nahoru(Cislo, CByte(Zpusob)).Value
    End Function


    ''' <summary>
    ''' The Static cache is shared by every call of this overload. Once it is loaded, later calls
    ''' return it whatever Uzivatel they pass, unless ForceReload is set. A user with no OBEDY row
    ''' gets "". Any exception, including more than one matching row from SingleOrDefault, returns
    ''' "" without filling the cache.
    ''' </summary>
    Public Function PravaNaOkrsek(Optional Uzivatel As String = "", Optional ForceReload As Boolean = False) As String
        ' aby se to pro každého nemusely připojovat k databázi
        Static myValue As String

        Try
            If myValue Is Nothing Or ForceReload Then
                If Uzivatel = "" Then Uzivatel = UserName()
                myValue = GetContext(True).OBEDies.Where(Function(pr) pr.NAZEV = Uzivatel).Select(Function(pr) pr.OKRSEK).SingleOrDefault
                If myValue Is Nothing Then myValue = ""
                Return myValue
            Else
                Return myValue
            End If
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Keeps its own Static cache, separate from the overload above, so a ForceReload through one
    ''' overload does not refresh the other. The query runs on the caller's context.
    ''' </summary>
    Public Function PravaNaOkrsek(myContext As DDataContext, Optional Uzivatel As String = "", Optional ForceReload As Boolean = False) As String
        ' aby se to pro každého nemusely připojovat k databázi
        Static myValue As String

        Try
            If myValue Is Nothing Or ForceReload Then
                If Uzivatel = "" Then Uzivatel = UserName()
                myValue = myContext.OBEDies.Where(Function(pr) pr.NAZEV = Uzivatel).Select(Function(pr) pr.OKRSEK).SingleOrDefault
                If myValue Is Nothing Then myValue = ""
                Return myValue
            Else
                Return myValue
            End If
        Catch ex As Exception
            Return ""
        End Try
    End Function


    ''' <summary>
    ''' Uses the same caching rules as PravaNaOkrsek, but has no Try, so query errors reach the
    ''' caller.
    ''' </summary>
    Public Function PravaNaPokladnu(myContext As DDataContext, Optional Uzivatel As String = "", Optional ForceReload As Boolean = False) As String
        ' aby se to pro každého nemusely připojovat k databázi
        Static myValue As String

        If myValue Is Nothing Or ForceReload Then
            If Uzivatel = "" Then Uzivatel = UserName()
            myValue = myContext.OBEDies.Where(Function(pr) pr.NAZEV = Uzivatel).Select(Function(pr) pr.POKLADNA).SingleOrDefault

            If myValue Is Nothing Then myValue = ""
            Return myValue
        Else
            Return myValue
        End If
    End Function


    ''' <summary>
    ''' Writes through the OBEDY row that FindPravo returns for the user and saves it at once. The
    ''' cached values of PravaNaOkrsek are not refreshed; a caller needs ForceReload to see the
    ''' change.
    ''' </summary>
    Public Function NastavPravoOkrsek(myContext As DDataContext, Hodnota As String, Optional Uzivatel As String = "") As Boolean
        Dim Pravo As OBEDY = FindPravo(Uzivatel, myContext)
        Pravo.OKRSEK = Hodnota
        SaveToDB(myContext, True, False)
    End Function


    Public Function NastavPravoPokladna(myContext As DDataContext, Hodnota As String, Optional Uzivatel As String = "") As Boolean
        Dim Pravo As OBEDY = FindPravo(Uzivatel, myContext)
        Pravo.POKLADNA = Hodnota
        SaveToDB(myContext, True, False)
    End Function


    ''' <summary>
    ''' Maps the right to its column name in the rights table and lets the stored procedure
    ''' SpNastavPravo set that column for the user. The current user is used when Uzivatel is empty.
    ''' A right not listed below leaves myColumn as Nothing, which is passed on as is.
    ''' </summary>
    Public Function NastavPravo(ByRef Pravo As PravaEnum, ByRef Hodnota As Boolean, Optional ByRef Uzivatel As String = "") As Boolean
        If Uzivatel = "" Then Uzivatel = UserName()
        Dim myColumn As String
        If Pravo = PravaEnum.Spravce Then myColumn = "SPRAVCE"
        If Pravo = PravaEnum.Pracovnici Then myColumn = "PRACOVNICI"
        If Pravo = PravaEnum.CiselnikUkonu Then myColumn = "UKONY"
        If Pravo = PravaEnum.ZamkyPece Then myColumn = "Zamky"
        If Pravo = PravaEnum.ZamkyKlient Then myColumn = "KLIENT_ZAMEK"

        If Pravo = PravaEnum.Setreni Then myColumn = "SETRENI"
        If Pravo = PravaEnum.Kontroly Then myColumn = "KONTROLY"
        If Pravo = PravaEnum.Kontakty Then myColumn = "KONTAKTY"
        If Pravo = PravaEnum.STANDARDY Then myColumn = "STANDARDY"
        If Pravo = PravaEnum.Smlouvy Then myColumn = "SMLOUVY"
        If Pravo = PravaEnum.Stiznosti Then myColumn = "STIZNOSTI"
        If Pravo = PravaEnum.GDPR Then myColumn = "GDPR"
        If Pravo = PravaEnum.LidskeZdroje Then myColumn = "HR"
        If Pravo = PravaEnum.Dokumenty Then myColumn = "DOKUMENTY"

        If Pravo = PravaEnum.Plachta Then myColumn = "PLACHTA"

        GetContext(False).SpNastavPravo(Uzivatel, myColumn, Hodnota)
    End Function

#Region "Posilaci knizka"


    ''' <summary>
    ''' Negative codes -1 to -3 name the Předpis entries, and 1 to 10 name the actual cash-book
    ''' columns. Any other code gives "".
    ''' </summary>
    Public Function NazevSloupce(ByRef Sloupec As Short) As String
        Select Case Sloupec
            Case -1 : Return "Předpis-obědy"
            Case -2 : Return "Předpis-úkony"
            Case -3 : Return "Předpis-pracovník"
            Case 1 : Return "Klient-obědy"
            Case 2 : Return "Klient-úkony"
            Case 3 : Return "Pracovník-obědy"
            Case 4 : Return "Klient-obědy-vratka"
            Case 5 : Return "Klient-úkony-vratka"
            Case 6 : Return "Pracovník-vratka"
            Case 7 : Return "Odvod-banka apod."
            Case 8 : Return "Jiný příjem"
            Case 9 : Return "Jiný výdej"
            Case 10 : Return "Cizí strávník-obědy"
        End Select
        Return ""
    End Function
#End Region

    Public Function NTS(ByVal What As Object) As String
        ' null to string
        On Error GoTo prd
        ' Both DBNull and Nothing become "". A value that cannot convert to String jumps to prd
        ' and also yields "".
        If IsDBNull(What) Or IsNothing(What) Then Return ""
        Return CType(What, String)
prd:
        Return ""
    End Function

    Public Function ObdrzenoVObdobi(ByRef Pocinaje As Date, ByRef Konce As Date, ByRef Klient As Integer)
        ' Sums the client's amounts in positive columns other than 3 (Pracovník-obědy in
        ' NazevSloupce), with BETWEEN including both end dates.
        Dim mySQL As String = "SELECT SUM(CASTKA) AS CELKEM FROM POKLADNA WHERE STRAVNIK = " & Klient & " AND SLOUPEC > 0 AND ABS (SLOUPEC) <> 3 AND DATUM BETWEEN " & SQLDate(Pocinaje) & " AND " & SQLDate(Konce) & ";"
        Dim CastkaNullable As Decimal? = GetContext(False).ExecuteQuery(Of Decimal?)(mySQL).FirstOrDefault
        ' SUM gives NULL when no rows match, and that case is reported as 0.
        If Not CastkaNullable.HasValue Then Return 0
        Return CastkaNullable
    End Function

End Module
