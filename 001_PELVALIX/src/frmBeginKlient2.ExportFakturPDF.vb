' Builds invoices for the grid rows the user has marked and saves each one as a PDF, optionally
' emailing it to the client. The current agenda decides which stored procedure supplies payment
' rows for the filter's period and which Faktury method turns each row into a FAKTURA. Each
' invoice is then rendered through rptFaktura and ReportExport into one folder derived from the
' period start. Afterwards the saved files are either passed to Mailing or the user is offered to
' open the folder. The method relies on form state (Agenda, Filtr, grdTabulka, myContext) being
' set before it runs.
Imports System.Collections.Generic
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.IO
Imports System.Management
Imports System.Xml.Serialization
Imports DevExpress.XtraGrid
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.XtraGrid.Columns.GridColumnSortInfo
Imports DevExpress.XtraGrid.Columns.GridColumnSortInfoCollection
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Repository
Imports System.ComponentModel.DataAnnotations
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Outlook
Imports DevExpress.XtraScheduler.Outlook.Interop
Imports Ical.Net
Imports GrapeCity.ActiveReports.Core.Rendering
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Web
Imports PELVALIX.JsonStruktury


Partial Public Class frmBeginKlient2
    Inherits System.Windows.Forms.Form

#Region "Faktury"


    ''' <summary>
    ''' The datum argument is handed to every Faktury call. The vytvoritEmaily argument picks the
    ''' ending: mailing the saved PDFs, or the prompt offering to open the folder.
    ''' </summary>
    Private Sub ExportFakturPDF(datum As Date, Optional vytvoritEmaily As Boolean = False)
        Dim x As Integer
        ' Both period bounds are set only inside the supported agenda branches, and Case Else
        ' returns early, so they always hold the filter's period once export starts.
        Dim dOdData As Date
        Dim dDoData As Date
        Dim kon = modul.LoadDBConfig(mod9.GetContext(False))
        Dim oFaktury As New Faktury(myContext, kon, myuserSettings)

        ' One fixed pair is used for every invoice: its Value goes to the stored procedure and its
        ' Key to rptFaktura.
        Dim FaturaBudePlatitZdroj As New KeyValuePair(Of Integer, String)(0, "")
        Dim lstFaktura As New List(Of FAKTURA)
        Select Case Agenda
            Case TypAgendy.Platba_Klasicky
                ' CType assumes that Filtr holds a PlatbaFiltr whenever a payment agenda is
                ' active.
                Dim aPlatba = CType(Filtr, PlatbaFiltr)
                dOdData = aPlatba.prvniho
                dDoData = aPlatba.posledniho
                Dim seznamID = SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID")

                ' The procedure result is materialised with ToList and then filtered in memory, so
                ' only rows with something to pay become invoices. The marked grid IDs limit which
                ' clients are returned, and the period, rounding mode, district, caregiver and
                ' donor narrow the rows further.
                Dim vsechnyPlatby As List(Of SpPS9BeginPlatbaResult) =
                    ( _
                    From c In myContext.SpPS9BeginPlatba( _
                       aPlatba.prvniho, aPlatba.posledniho _
                        , kon.ZpusobZaokrouhlovani _
                        , aPlatba.Okrsek _
                        , aPlatba.Pecovatelka _
                        , FaturaBudePlatitZdroj.Value _
                        , "" _
                        , SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID") _
                        , aPlatba.Donator).ToList _
                    Where c.BUDEPLATIT > 0 _
                    Select c _
                    ).ToList


                For Each itemPlatba In vsechnyPlatby
                    ' One FAKTURA per payment row, in the procedure's row order.
                    Dim FakturaVBDB = oFaktury.FakturaUhradaKlasicky(itemPlatba, aPlatba.Mesic, FaturaBudePlatitZdroj, False, datum, False)
                    lstFaktura.Add(FakturaVBDB)
                Next


            ' Same pattern as the classic branch, but with the combined-payment procedure and its
            ' matching invoice method.
            Case TypAgendy.Platba_Spojeny
                Dim aPlatba = CType(Filtr, PlatbaFiltr)
                dOdData = aPlatba.prvniho
                dDoData = aPlatba.posledniho
                Dim seznamID = SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID")

                Dim vsechnyPlatby As List(Of SpPS9BeginSpojenaPlatbaResult) =
                    ( _
                    From c In myContext.SpPS9BeginSpojenaPlatba( _
                       aPlatba.prvniho, aPlatba.posledniho _
                        , kon.ZpusobZaokrouhlovani _
                        , aPlatba.Okrsek _
                        , aPlatba.Pecovatelka _
                        , FaturaBudePlatitZdroj.Value _
                        , "" _
                        , SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID") _
                        , aPlatba.Donator).ToList _
                    Where c.BUDEPLATIT > 0 _
                    Select c _
                    ).ToList


                For Each itemPlatba In vsechnyPlatby
                    Dim FakturaVBDB = oFaktury.FakturaUhradaSpojeny(itemPlatba, aPlatba.Mesic, FaturaBudePlatitZdroj, False, datum, False)
                    lstFaktura.Add(FakturaVBDB)
                Next

            ' Same pattern, using the forward-billing variant of the combined payment.
            Case TypAgendy.Platba_Spojeny_Dopredu
                Dim aPlatba = CType(Filtr, PlatbaFiltr)
                dOdData = aPlatba.prvniho
                dDoData = aPlatba.posledniho
                Dim seznamID = SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID")

                Dim vsechnyPlatby As List(Of SpPS9BeginSpojenaPlatbaDopreduResult) =
                    ( _
                    From c In myContext.SpPS9BeginSpojenaPlatbaDopredu( _
                       aPlatba.prvniho, aPlatba.posledniho _
                        , kon.ZpusobZaokrouhlovani _
                        , aPlatba.Okrsek _
                        , aPlatba.Pecovatelka _
                        , FaturaBudePlatitZdroj.Value _
                        , "" _
                        , SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID") _
                        , aPlatba.Donator).ToList _
                    Where c.BUDEPLATIT > 0 _
                    Select c _
                    ).ToList


                For Each itemPlatba In vsechnyPlatby
                    Dim FakturaVBDB = oFaktury.FakturaUhradaSpojenyDopredu(itemPlatba, aPlatba.Mesic, FaturaBudePlatitZdroj, False, datum, False)
                    lstFaktura.Add(FakturaVBDB)
                Next

            Case TypAgendy.Platba_Spojeny_Dopredu_Vratka
                Dim aPlatba = CType(Filtr, PlatbaFiltr)
                dOdData = aPlatba.prvniho
                dDoData = aPlatba.posledniho
                Dim seznamID = SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID")

                ' Unlike the other branches, CBool keeps any nonzero BUDEPLATIT, negative values
                ' included.
                Dim vsechnyPlatby As List(Of SpPS9BeginSpojenaPlatbaDopreduVratkaResult) =
                    ( _
                    From c In myContext.SpPS9BeginSpojenaPlatbaDopreduVratka( _
                       aPlatba.prvniho, aPlatba.posledniho _
                        , kon.ZpusobZaokrouhlovani _
                        , aPlatba.Okrsek _
                        , aPlatba.Pecovatelka _
                        , FaturaBudePlatitZdroj.Value _
                        , "" _
                        , SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID") _
                        , aPlatba.Donator).ToList _
                    Where CBool(c.BUDEPLATIT) _
                    Select c _
                    ).ToList


                For Each itemPlatba In vsechnyPlatby
                    Dim FakturaVBDB = oFaktury.FakturaUhradaSpojenyDopreduVratka(itemPlatba, aPlatba.Mesic, FaturaBudePlatitZdroj, False, datum, False)
                    lstFaktura.Add(FakturaVBDB)
                Next

            ' Other agendas show a message and leave before any file is written.
            Case Else
                InformacniHlaseni("Tato funkce není podporována.")
                Exit Sub
        End Select
        Dim export As New ReportExport()
        ' Every PDF from this run goes into one folder chosen from the period start.
        Dim pathfakt = export.PathToSlozkaDavky(dOdData)
        ' Counts only PDFs that UlozReportdoPDF reports as saved. This count feeds the final
        ' message.
        x = 0
        Dim maily As New List(Of JmenoKomuPriloha)
        ' Provider configuration is read once; its service name appears in every file name, and an
        ' empty string is used when no service is set.
        Dim oo = modOKPoskytovatel.ZentetroKonfigurace(myContext)
        For Each itemFaktura In lstFaktura
            ' Placeholders are service name, OSCIS, trimmed client name, then period start as
            ' yyyyMM. For example, service "ABC", OSCIS 12 and name "X" give Faktura_ABC_12_X_
            ' followed by six digits, year then month, and .pdf.
            Dim sFile = String.Format("Faktura_{2}_{3}_{1}_{0:yyyyMM}.pdf", dOdData, Trim(itemFaktura.ONAZEV), If(oo.OKPSLUZBY Is Nothing, "", oo.OKPSLUZBY.NAZEV), itemFaktura.OSCIS)


            ' Only the file name is cleaned of disallowed characters; the folder path is combined
            ' as returned.
            Dim pathfa = System.IO.Path.Combine(pathfakt, OdstranNepovoleneZnakySoubor(sFile))

            ' A fresh report per invoice, given a one-element list, so each PDF holds exactly one
            ' invoice.
            Dim xtmp = New rptFaktura(dOdData, dDoData, FaturaBudePlatitZdroj.Key, False)
            Dim ret = export.UlozReportdoPDF(xtmp, {itemFaktura}.ToList, pathfa, False)
            If ret Then x += 1

            ' Mail entries are created only for PDFs that were actually saved, so no message
            ' points at a missing attachment.
            If vytvoritEmaily AndAlso ret Then
                Dim idK = itemFaktura.ID
                Dim jmeno = Trim(itemFaktura.ONAZEV)
                ' The invoice ID is matched against KLIENT.ID. FirstOrDefault yields Nothing when
                ' no client matches, and the entry is still added with that empty recipient.
                Dim zApi = (From k In myContext.KLIENTs Where k.ID = idK Select k.EMAIL).FirstOrDefault

                maily.Add(New JmenoKomuPriloha With {.JMENO = jmeno, .KOMU = zApi, .PRILOHA = pathfa})
            End If

        Next

        If vytvoritEmaily Then
            ' Every saved invoice adds an entry when mailing, so this is empty when no PDF was
            ' saved.
            If maily.Count > 0 Then
                Dim m As New Mailing
                Dim textovka As String
                ' When the configured body still equals the stock template, month and year are
                ' filled in directly. A period starting in March gives "03/" followed by the
                ' four-digit year. Any other text goes through Mailing.NahradText.
                If kon.emailtext = "Posíláme Vám vyúčtování péče za měsíc mmmm/yyyy." Then
                    textovka = String.Format("Posíláme Vám vyúčtování péče za měsíc {0:MM}/{0:yyyy}.", dOdData)
                Else
                    textovka = m.NahradText(kon, dOdData)
                End If
                ' One call sends the whole batch, using the subject from the loaded configuration.
                m.PosliMaily(maily, kon.emailPredmet, textovka)
            Else
                InformacniHlaseni("Není komu poslat email.")
            End If

        Else
            ' Reports the saved count and the folder. Process.Start on a directory path opens it
            ' in the shell, and any failure is shown as an error message rather than propagated.
            If DotazovaciHlaseni("Uloženo {0} faktur(y) ve formátu PDF do složky '{1}'. Chcete otevřít složku s fakturami?", x, pathfakt) = vbYes Then
                Try
                    Process.Start(pathfakt)
                Catch ex As Exception
                    ChyboveHlaseni(ex.Message)
                End Try
            End If
        End If

    End Sub

#End Region

End Class
