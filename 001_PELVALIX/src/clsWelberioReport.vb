Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Drawing2D
Imports System.Data
Imports System.Data.Linq
Imports System.Drawing
Imports System.Linq

Public Class clsWelberioReport
    Inherits SectionReport

    Private runsCounter As Integer = 0
    Public Property SmimJiVidet As Boolean = True
    Dim myContext As DDataContext
    Dim sectionGroupHeaders As GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Dim sectionDetail As Detail = Nothing
    Dim sectionPageFooter As PageFooter = Nothing
    Property ReportName As String = ""

    Private Sub clsWelberioReport_ReportStart(sender As Object, e As EventArgs) Handles MyClass.ReportStart
        runsCounter += 1
        'zjistim sekce
        sudyLichyRadek = False
        Document.Printer.PrinterName = ""
        ' ReportStart fires again whenever the report is run again. Section lookup, handler wiring
        ' and the rebuilt page footer are needed only once, while labels and the row parity are
        ' reset on every run.
        If runsCounter = 1 Then 'metody je pouze treba spustit prvni
            GetSections()
            NastavGroupHeaders()
            NastavRadky()
            NastavPageFooter()
        End If
        LoadLabels() 've deklaracni casti se nacita label a to p snad modi generetovaným labelům (stvrzenky)
        If TypeOf (Me.DataSource) Is IList Then
            Dim ds As IList = Me.DataSource
            Try 've snaze naplnit popis sestavy celkovým počtem záznamů
                ' The record count is written only if the report footer has a control named
                ' lblZaznamu. Any error while setting it is ignored.
                If Not Me.Sections("ReportFooter") Is Nothing AndAlso Not Me.Sections("ReportFooter").Controls("lblZaznamu") Is Nothing Then
                    CType(Me.Sections("ReportFooter").Controls("lblZaznamu"), Label).Text = "Celkem " & ds.Count.ToString & " záznamů"
                End If
            Catch ex As Exception

            End Try

        End If

    End Sub
    Public ReadOnly Property JeBarveniRadkuSchopny As Boolean
        Get
            Return muzuBarvitRadkyZprincipu
        End Get
    End Property
    ''' <summary>
    ''' nastavuje eventHandler na začátek skupiny, aby nebyly náhodně vybarvené řádky (nastavuje reset)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub NastavGroupHeaders()
        For Each section As GroupHeader In sectionGroupHeaders
            ' Remove before add so the handler is attached exactly once. The empty Catch covers a
            ' handler that was never attached.
            Try : RemoveHandler DirectCast(section, GrapeCity.ActiveReports.SectionReportModel.Section).Format, AddressOf ResetRadky : Catch : End Try
            AddHandler DirectCast(section, GrapeCity.ActiveReports.SectionReportModel.Section).Format, AddressOf ResetRadky
        Next
    End Sub
    ''' <summary>
    ''' nastaví podbarvovací cyklus pro radky a událost pro nastavení barvy řádků. Na vyžádání třídy se tak dje ve vzájeme dohodě s třídou
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub NastavRadky()
        barvaLicha = Color.Transparent
        barvaSuda = Color.Gainsboro
        If sectionDetail Is Nothing Then Return
        Try : RemoveHandler DirectCast(sectionDetail, GrapeCity.ActiveReports.SectionReportModel.Section).Format, AddressOf DetailBarvitRadky : Catch : End Try
        AddHandler DirectCast(sectionDetail, GrapeCity.ActiveReports.SectionReportModel.Section).Format, AddressOf DetailBarvitRadky
    End Sub
    Private barvaLicha As Color
    Private barvaSuda As Color
    Private Sub DetailBarvitRadky(sender As Object, e As EventArgs)
        'nedovolim barvit radky vedle sebe. vzdy se automaticky vybarvi barvou barvaSuda


        If muzuBarvitRadkyZprincipu Then
            If BARVITRADKY Then
                If sudyLichyRadek Then
                    DirectCast(sectionDetail, GrapeCity.ActiveReports.SectionReportModel.Section).BackColor = barvaSuda
                Else
                    ' White is treated as Transparent, so "odd" rows never print a solid white
                    ' block over the page.
                    DirectCast(sectionDetail, GrapeCity.ActiveReports.SectionReportModel.Section).BackColor = If(barvaLicha = Color.White, Color.Transparent, barvaLicha)
                End If
            Else
                DirectCast(sectionDetail, GrapeCity.ActiveReports.SectionReportModel.Section).BackColor = Color.Transparent
            End If

        End If
        ' Parity flips on every detail row even when shading is off or not allowed, so it always
        ' follows the actual row sequence.
        sudyLichyRadek = Not sudyLichyRadek
    End Sub
    Dim sudyLichyRadek As Boolean = False
    ''' <summary>
    ''' Runs on each group header's Format, so the first detail row of every group starts unshaded.
    ''' </summary>
    Private Sub ResetRadky(sender As Object, e As EventArgs)
        sudyLichyRadek = False
    End Sub
    ''' <summary>
    ''' true, pokud je nastaveno, že se má barvit  řádek každý sudý. Ne každá sestava je této vlastnosti schopna. Některé musí mít toto nastavené operativně
    ''' </summary>
    ''' <remarks></remarks>
    Protected muzuBarvitRadkyZprincipu As Boolean = True
    Public ReadOnly Property MaZapati As Boolean
        Get
            Return sectionPageFooter IsNot Nothing
        End Get
    End Property
    Private Sub NastavPageFooter()
        'PODMINKA, ze je to prehled, ale nemuze to byt deceka
        If sectionPageFooter Is Nothing Then Return
        'neni to nejlcpi, jak to vyreit, ale pro paru reportu jen. kdyz merguju party reporty grrrr
        If TypeOf Me Is clsStvrzenkaBase OrElse TypeOf Me Is rptSlozenkyA2 OrElse TypeOf Me Is rptAlonz Then Return
        ' Any controls placed in the designer's page footer are discarded and replaced by the
        ' three built below.
        sectionPageFooter.Controls.Clear()
        Dim lbl As New Label ' vytvori text VERZE FAKTU
        Dim riStrana As New ReportInfo
        Dim riDatum As New ReportInfo
        ' Controls are added to the section before their properties are set.
        sectionPageFooter.Controls.AddRange({lbl, riDatum, riStrana}) 'nefunguje pridavani controls, pokud je inicializace
        ' 0.1574803 in is 4 mm, one line of 8.25 pt text.
        sectionPageFooter.Height = 0.1574803!
        lbl.Height = 0.1574803!
        lbl.Left = 0.0!
        lbl.Top = 0.0!
        ' Layout example for PrintWidth 7.5 in: text 0–3.75, date 2.5–5, page count 5–7.5. The
        ' text and date share the middle sixth.
        lbl.Width = CSng(Me.PrintWidth / 2)
        lbl.Name = "lblZapati"
        lbl.Style = "font-size: 8.25pt"
        lbl.Text = String.Format("{0}", VerzeProgramuVZapatiSestav)
        lbl.ForeColor = Color.Black

        riDatum.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
        riDatum.Height = 0.1574803!
        riDatum.Left = CSng(Me.PrintWidth / 3)
        riDatum.Top = 0.0!
        riDatum.Width = CSng(Me.PrintWidth / 3)
        riDatum.Name = "rpiZapatiDatum"
        riDatum.Style = "font-size: 8.25pt; text-align: center"
        riDatum.Visible = muzuTisknoutDatum
        riDatum.ForeColor = Color.Black
        riStrana.FormatString = "Strana {PageNumber} z {PageCount}"
        riStrana.ForeColor = Color.Black
        riStrana.Height = 0.1574803!
        ' Placed directly after the date, so it fills the last third of the print width.
        riStrana.Left = riDatum.Left + riDatum.Width
        riStrana.Top = 0.0!
        riStrana.Width = CSng(Me.PrintWidth / 3)
        riStrana.Name = "rpiZapatiStrana"
        riStrana.Style = "font-size: 8.25pt; text-align: right"
        riStrana.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' zjistuje zda je v reportu v collection CustomizedLabels nastaveny aspon jeden Label
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property isCustomized As Boolean
        Get
            Return reportCustomizedLabels.Count > 0
        End Get
    End Property
    Dim _CustomizedLabels As CustomizedLabel()
    ''' <summary>
    ''' Seznam provedených úprav labelů
    ''' </summary>
    ''' <remarks></remarks>
    Public Property CustomizedLabels As CustomizedLabel()
        Get
            Return _CustomizedLabels
        End Get
        Set(ByVal value As CustomizedLabel())
            _CustomizedLabels = value
        End Set
    End Property
    Protected muzuTisknoutDatum As Boolean = True
    Dim _NEPTATSE As Boolean
    Public Property NEPTATSE As Boolean
        Get
            Return _NEPTATSE
        End Get
        Set(value As Boolean)
            _NEPTATSE = value
        End Set
    End Property
    Dim _ZAPATI As Boolean = True
    Public Property ZAPATI As Boolean
        Get
            Return _ZAPATI
        End Get
        Set(value As Boolean)
            _ZAPATI = value
        End Set
    End Property

    Dim _BARVITRADKY As Boolean = True
    ''' <summary>
    ''' tuhle hodnotu musi nahrat volající třída jinak barvení radku neproběhne
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property BARVITRADKY As Boolean
        Get
            Return _BARVITRADKY
        End Get
        Set(value As Boolean)
            _BARVITRADKY = value
        End Set
    End Property
    Private Const customTAG As String = "C"
    Private reportCustomizedLabels As Dictionary(Of String, Label)
    Private originalLabelTexty As Dictionary(Of String, String)
    Private originalBackColor As Dictionary(Of String, Color)
    Private ReadOnly Property GetClassName As String
        Get
            Return Me.GetType.Name
        End Get
    End Property

    'Party tvori jednu vyjimku (nebo nacitam jen labely, co ActiveReports naradi jmena ctverecku a sipek
    Protected Sub ForceLoadLabels()
        reportCustomizedLabels = GetReportCustomizedLabels()
        ' Unlike LoadLabels, this always re-reads the tagged labels and their current texts and
        ' back colours, replacing any previous capture.
        originalLabelTexty = reportCustomizedLabels.Values.Select(Function(r) r).ToDictionary(Of String, String)(Function(f) f.Name, Function(f) f.Text)
        originalBackColor = reportCustomizedLabels.Values.Select(Function(r) r).ToDictionary(Of String, Color)(Function(f) f.Name, Function(f) f.BackColor)

        CustomizedLabels = GetCustomizedLabels()
    End Sub

    ''' <summary>
    ''' nacte collection labelu v reportu, ktere obsahuji v Tagu text "C"
    ''' v collection reportCustomizedLabels je precizni list labelu, ktere lze editovat. Ne kazdy report obsahuje jejich cely pocet
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadLabels()
        ' Original texts and back colours are captured only once, before any customization is
        ' applied. Later runs reuse them, so the restore step in EditLabels always returns to the
        ' report's own texts.
        If reportCustomizedLabels Is Nothing Then
            reportCustomizedLabels = GetReportCustomizedLabels()
            originalLabelTexty = reportCustomizedLabels.Values.Select(Function(r) r).ToDictionary(Of String, String)(Function(f) f.Name, Function(f) f.Text)
            originalBackColor = reportCustomizedLabels.Values.Select(Function(r) r).ToDictionary(Of String, Color)(Function(f) f.Name, Function(f) f.BackColor)
        End If
        ' One query fetches both the current user's row and the administrator's row for this
        ' report class. Names are compared in lower case, so matching ignores case.
        myContext = GetContext(False) : Dim adminString As String = "OKL", currentUser = UserName()
        Dim urs = (From r In myContext.UZIVATEL_REPORTs _
            Where (r.UZIVATEL.ToLower = currentUser.ToLower OrElse r.UZIVATEL.ToLower = adminString.ToLower) AndAlso r.REPORT = GetClassName).ToArray
        Dim userReport = (From r In urs Where r.UZIVATEL.ToLower = currentUser.ToLower).FirstOrDefault
        If Not userReport Is Nothing Then
            NEPTATSE = userReport.NEPTATSE
            ZAPATI = userReport.ZAPATI
            BARVITRADKY = userReport.BARVIT_RADKY
        Else
            ' Without a user row the defaults apply: ask about admin changes, show the footer,
            ' shade rows.
            NEPTATSE = False : ZAPATI = True : BARVITRADKY = True
        End If

        Dim adminReport = (From r In urs Where r.UZIVATEL.ToLower = adminString.ToLower).FirstOrDefault
        Dim adminCustomizedReport As CustomizedReport = Nothing
        If userReport Is Nothing Then
            ' With neither a user row nor an administrator row, labels stay as they are; the
            ' footer visibility from the designer is left untouched.
            If adminReport Is Nothing Then Return
            adminCustomizedReport = Deserializuj(Of CustomizedReport)(adminReport.DATA)
        Else
            adminCustomizedReport = Deserializuj(Of CustomizedReport)(userReport.DATA)
            If Not adminReport Is Nothing Then
                Dim tmpAdmin = Deserializuj(Of CustomizedReport)(adminReport.DATA)
                ' The user is asked only when the administrator's data differs from their own and
                ' they have not chosen to stop being asked.
                If Not tmpAdmin.Equals(adminCustomizedReport) AndAlso Not userReport.NEPTATSE = True Then  'rozdilná data tak dotaz na uživatele jakou chce verzi
                    If DotazovaciHlaseni("Uživatel admin, změnil nastavení této sestavy. Chcete načíst nastavení od admina?") = MsgBoxResult.Yes Then
                        adminCustomizedReport = tmpAdmin
                    End If
                End If
            End If
        End If

        CustomizedLabels = adminCustomizedReport.GetLabels()
        EditLabels()
    End Sub
    Dim adminID As Integer
    ''' <summary>
    ''' nastaví texty a barvy labelů na drive uložene labely
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EditLabels()

        ' Restore every tagged label to the text captured on first load before applying saved
        ' texts, so a repeated run starts from the originals and a dropped customization does not
        ' linger.
        For Each lbl In reportCustomizedLabels.Values 'restorne labely na true value
            lbl.Text = originalLabelTexty(lbl.Name)
        Next
        For Each cl In CustomizedLabels
            ' A saved text is applied only while the label still shows the original text recorded
            ' with it and the two texts differ. If the report's own text has changed since saving,
            ' the stored customization is skipped and the label keeps the new text.
            If reportCustomizedLabels.ContainsKey(cl.LabelName) AndAlso (reportCustomizedLabels(cl.LabelName).Text = cl.OriginalText And cl.CustomizedText <> cl.OriginalText) Then
                reportCustomizedLabels(cl.LabelName).Text = cl.CustomizedText
            End If
        Next

        ' Footer visibility follows the user's ZAPATI setting on every run.
        If Not sectionPageFooter Is Nothing Then sectionPageFooter.Visible = ZAPATI


    End Sub
    ''' <summary>
    ''' vlozi aktualni nastevani labelu do DB nebo upravi noveho, pokud neexistuje daný
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SaveLabels(Optional user As String = "")
        myContext = GetContext(False)
        Dim currentUser = If(user = "", UserName(), user)

        'jeste zjistim, jestli uz mam zaznam pro daný preport, nebo to potrebuje to pridat
        Dim userReport As UZIVATEL_REPORT = (From l In myContext.UZIVATEL_REPORTs Where (l.UZIVATEL.ToLower = currentUser.ToLower) AndAlso l.REPORT = GetClassName).FirstOrDefault
        If userReport Is Nothing Then
            userReport = New UZIVATEL_REPORT
            userReport.UZIVATEL = currentUser
            userReport.REPORT = GetClassName
        End If
        ' Labels are merged into the data already stored for this user, so entries not in
        ' CustomizedLabels are kept.
        Dim crUser As CustomizedReport = Deserializuj(Of CustomizedReport)(userReport.DATA)
        If crUser Is Nothing Then crUser = New CustomizedReport
        If Not CustomizedLabels Is Nothing Then
            For Each l In CustomizedLabels
                crUser.AddLabel(l)
            Next
        End If
        crUser.ProcistiLabely()
        userReport.DATA = Serializuj(crUser)
        userReport.NEPTATSE = NEPTATSE
        userReport.ZAPATI = ZAPATI
        userReport.BARVIT_RADKY = BARVITRADKY
        ' ID 0 means the row was created above and is not yet in the database, so it must be
        ' queued for insert.
        If userReport.ID = 0 Then
            myContext.UZIVATEL_REPORTs.InsertOnSubmit(userReport)
        End If

        SaveToDB(myContext, True, False)
    End Sub
    Public Sub AktualizujLabely(labels As CustomizedLabel(), Optional user As String = "")
        CustomizedLabels = labels
        SaveLabels(user)
    End Sub
    'kvuli zmene principu ulozeni labelu musello dojit k vytvoreni nove entity v DB UZIVATEL_REPORT, kde se budou ukladat labely v DATA s konverzi na XML dle třídy CustomizedReport
    ''' <summary>
    ''' nahraje labely do collection, kde je key: název labelu -> value Label z reportu
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetReportCustomizedLabels() As Dictionary(Of String, Label)
        Dim lbl As New Dictionary(Of String, Label)
        For Each sectionItem As GrapeCity.ActiveReports.SectionReportModel.Section In Me.Sections
            For Each ctrl In sectionItem.Controls
                If TypeOf (ctrl) Is GrapeCity.ActiveReports.SectionReportModel.Label Then
                    Dim item As GrapeCity.ActiveReports.SectionReportModel.Label = ctrl
                    If Not item.Tag Is Nothing AndAlso item.Tag.ToString = customTAG Then
                        ' If two tagged labels share a name, the first one wins and the rest are
                        ' ignored.
                        Try : lbl.Add(item.Name, item) : Catch ex As Exception : End Try
                    End If
                End If
            Next
        Next
        Return lbl
    End Function
    Public Function GetCustomizedLabels() As CustomizedLabel()
        Dim result As New List(Of CustomizedLabel)
        For Each lbl In reportCustomizedLabels.Values
            ' An existing customization is cloned, so the returned array does not share objects
            ' with CustomizedLabels. Otherwise the entry is built from the label's current text.
            Dim cl = If(CustomizedLabels Is Nothing, Nothing, CustomizedLabels.Where(Function(c) c.LabelName = lbl.Name).FirstOrDefault)
            If cl Is Nothing Then
                result.Add(New CustomizedLabel With {.LabelName = lbl.Name, .OriginalText = originalLabelTexty(lbl.Name), .CustomizedText = lbl.Text})
            Else
                result.Add(cl.Clone)
            End If

        Next
        Return result.ToArray
    End Function
    ''' <summary>
    ''' pokud je verejny label, tak vyrazne zvyrazni
    ''' </summary>
    ''' <param name="zvyraznit"></param>
    ''' <remarks></remarks>
    Public Sub ZvyrazniCustomizedLabel(zvyraznit As Boolean)
        If reportCustomizedLabels Is Nothing OrElse reportCustomizedLabels.Count = 0 Then Return
        Dim _customBcolor = Color.LightGreen
        Dim _defbackcolour = Color.Transparent
        For Each lbl In reportCustomizedLabels.Values
            ' An empty back-colour map falls back to Transparent when highlighting is turned off.
            Dim backCOlour As Color = If(originalBackColor.Count = 0, _defbackcolour, originalBackColor(lbl.Name))
            lbl.BackColor = If(zvyraznit, _customBcolor, backCOlour)
        Next
    End Sub
    ''' <summary>
    ''' rozdeli typy sekci do collection
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetSections()
        Dim listHeadery As New List(Of GroupHeader)
        '! nelze udelat paraleni Tag casti, gjz dojde ke zmene poradi, kdy jsou footery dole
        For Each sectionItem As GrapeCity.ActiveReports.SectionReportModel.Section In Me.Sections
            If TypeOf sectionItem Is Detail Then
                sectionDetail = CType(sectionItem, Detail)
            ElseIf TypeOf sectionItem Is PageFooter Then
                sectionPageFooter = CType(sectionItem, PageFooter)
            ElseIf TypeOf sectionItem Is GroupHeader Then
                listHeadery.Add(CType(sectionItem, GroupHeader))
            End If
        Next
        sectionGroupHeaders = listHeadery.ToArray
    End Sub

    Friend Function FormatujHodinyJakoCas(Hodin As Decimal) As String
        ' Hours are rounded to whole seconds. Days are folded back into hours, so totals over 24 h
        ' stay in one field: 1.5 gives "1:30" and 25.75 gives "25:45".
        Dim ts As TimeSpan = TimeSpan.FromSeconds(Math.Round(Hodin * 60 * 60))
        Return String.Format("{0:0}:{1:00}", ts.Days * 24 + ts.Hours, ts.Minutes)
    End Function
End Class
