' Handlers on the main MDI form for period statistics reports, the region menu, switching the
' connected database, sending server and usage data, and shutdown. Each statistics handler opens
' frmObdobiLib, formats its DatumOdSQL and DatumDoSQL into a query that checks whether PECE holds
' rows with nonzero POCET in that range, and stops with an information message if none exist.
' Otherwise it builds a report bound to a stored procedure call built from the same date strings
' and hands it to ZobrazReport. NastavNabidkuKraje shows region menu entries from a permission map
' read from the database. ChangeDBTo closes every MDI child before reconnecting and calls
' InicializujProstredi only after a successful connection.
Imports System.Web.Security.Membership
Imports PELVALIX.EasterCalendar
Imports System.IO
Imports PELVALIX.clsVypocetMzdy
Imports System.Threading
Imports System.Collections.Generic
Imports PELVALIX.clsModul

Partial Class frmStart
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Combination report: lists the distinct UKON rows used in PECE within the period, lets the
    ''' user pick some, and passes the picked names to the report constructor and the picked IDs to
    ''' spKombinaceUkonu.
    ''' </summary>
    Private Sub KombinaceÚkonůToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KombinaceÚkonůToolStripMenuItem.Click
        Dim PanelObdobi As New frmObdobiLib

        PanelObdobi.ShowDialog()

        ' Any dialog result other than Cancel continues, so only an explicit cancel skips the
        ' report.
        If PanelObdobi.DialogResult <> System.Windows.Forms.DialogResult.Cancel Then

            Dim PSQL As String

            ' The placeholders receive DatumOdSQL and DatumDoSQL exactly as given, so these must
            ' already be complete SQL literals; BETWEEN includes both end dates.
            PSQL = "SELECT DISTINCT UKON.* FROM UKON JOIN UKONY ON UKON.ID = UKONY.UKON JOIN PECE ON UKONY.ID = PECE.UKONY WHERE PECE.DATUM BETWEEN {0} AND {1} AND POCET <> 0 ORDER BY UKON.NAZEV"

            PSQL = String.Format(PSQL, PanelObdobi.DatumOdSQL, PanelObdobi.DatumDoSQL)

            Dim Uzivatele As IEnumerable(Of UKON)

            Uzivatele = myContext.ExecuteQuery(Of UKON)(PSQL)


            Dim Seznam As Dictionary(Of Integer, String)

            ' DISTINCT over UKON.* collapses the rows repeated by the joins, so each action
            ' appears once; ToDictionary needs that because it rejects duplicate keys.
            Seznam = Uzivatele.ToDictionary(Function(F) F.ID, Function(F) F.NAZEV)

            ' With no actions in the period, the user is told and the selection dialog is never
            ' shown.
            If Seznam.Count = 0 Then
                InformacniHlaseni("Ve zvoleném období nejsou evidovány žádné úkony, není možné statistiku sestavit.")
                Exit Sub
            End If

            Dim FormaVyberu As New frmVyberZVicePolozek

            ' The selection form gets the ID-to-name map; VybraneAsSeznamNazvu and
            ' VybraneAsSeznamID are read only after it closes with something other than Cancel.
            FormaVyberu.Seznam = Seznam
            If FormaVyberu.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then Exit Sub


            Dim Report As New rptKombinace(FormaVyberu.VybraneAsSeznamNazvu)


            ' The third placeholder sits inside quotes, so the whole list of selected IDs reaches
            ' the procedure as a single string argument.
            Report.SetDataSourceSQL("spKombinaceUkonu {0}, {1}, '{2}'", PanelObdobi.DatumOdSQL, PanelObdobi.DatumDoSQL, FormaVyberu.VybraneAsSeznamID)

            ZobrazReport(Report, True)

        End If
    End Sub

    ''' <summary>
    ''' Report by form: the same period check as the combination report, done with a count, and no
    ''' selection step.
    ''' </summary>
    Private Sub DleFormyToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DleFormyToolStripMenuItem.Click
        Dim PanelObdobi As New frmObdobiLib

        PanelObdobi.ShowDialog()

        If PanelObdobi.DialogResult <> System.Windows.Forms.DialogResult.Cancel Then

            Dim PSQL As String
            PSQL = "SELECT COUNT(*) FROM UKON JOIN UKONY ON UKON.ID = UKONY.UKON JOIN PECE ON UKONY.ID = PECE.UKONY WHERE PECE.DATUM BETWEEN {0} AND {1} AND POCET <> 0 "
            PSQL = String.Format(PSQL, PanelObdobi.DatumOdSQL, PanelObdobi.DatumDoSQL)

            ' COUNT(*) always returns exactly one row, so First reads the count; zero means no
            ' care records with nonzero POCET in the range.
            Dim Pocet As List(Of Integer) = myContext.ExecuteQuery(Of Integer)(PSQL).ToList

            If Pocet.First = 0 Then
                InformacniHlaseni("Ve zvoleném období nejsou evidovány žádné úkony, není možné statistiku sestavit.")
                Exit Sub
            End If


            Dim Report As New rptUkonyDleFormy

            Report.SetDataSourceSQL("spPrintStatistikaUkonyForma {0}, {1}", PanelObdobi.DatumOdSQL, PanelObdobi.DatumDoSQL)

            ZobrazReport(Report, True)

        End If
    End Sub

    ''' <summary>
    ''' Totals by form: the action list is loaded only to decide whether the period has any data,
    ''' and its contents are not used afterwards.
    ''' </summary>
    Private Sub FormyCelkemToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FormyCelkemToolStripMenuItem.Click
        Dim PanelObdobi As New frmObdobiLib

        PanelObdobi.ShowDialog()

        If PanelObdobi.DialogResult <> System.Windows.Forms.DialogResult.Cancel Then

            Dim PSQL As String
            PSQL = "SELECT DISTINCT UKON.* FROM UKON JOIN UKONY ON UKON.ID = UKONY.UKON JOIN PECE ON UKONY.ID = PECE.UKONY WHERE PECE.DATUM BETWEEN {0} AND {1} AND POCET <> 0 ORDER BY UKON.NAZEV"
            PSQL = String.Format(PSQL, PanelObdobi.DatumOdSQL, PanelObdobi.DatumDoSQL)

            Dim Uzivatele As IEnumerable(Of UKON)

            Uzivatele = myContext.ExecuteQuery(Of UKON)(PSQL)


            Dim Seznam As Dictionary(Of Integer, String)

            Seznam = Uzivatele.ToDictionary(Function(F) F.ID, Function(F) F.NAZEV)

            If Seznam.Count = 0 Then
                InformacniHlaseni("Ve zvoleném období nejsou evidovány žádné úkony, není možné statistiku sestavit.")
                Exit Sub
            End If


            PSQL = String.Format("spPrintStatistikaUkonyFormaCelkem {0}, {1}", PanelObdobi.DatumOdSQL, PanelObdobi.DatumDoSQL)



            Dim Report As New rptUkonyDleFormyCelkem

            Report.SetDataSourceSQL("spPrintStatistikaUkonyFormaCelkem {0}, {1}", PanelObdobi.DatumOdSQL, PanelObdobi.DatumDoSQL)

            ZobrazReport(Report, True)

        End If
    End Sub

    ''' <summary>
    ''' Offers one report, which needs a single year; only the year of DatumOd is used, both for the
    ''' report constructor and as the only stored procedure argument.
    ''' </summary>
    Private Sub KartySociálníchSlužebToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KartySociálníchSlužebToolStripMenuItem.Click
        Dim myReportDialog As New frmReportDialog2
        myReportDialog.AddReport("Seznam řešených potřeb", TypKategorie.Zakladni, PozadujeKalendar.JedenRok, Nothing, Nothing, Nothing, False)
        ' SelectedReport is compared with the same caption that was passed to AddReport, so the
        ' two strings must stay identical.
        If myReportDialog.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            Select Case myReportDialog.SelectedReport
                Case "Seznam řešených potřeb"
                    Dim report As New rptKSSResene(myReportDialog.DatumOd.Year)
                    report.ReportName = myReportDialog.SelectedReport
                    Dim SQL As String = "spPrintKSSResenePotreby {0}"
                    SQL = String.Format(SQL, myReportDialog.DatumOd.Year)
                    ZobrazReport(report, SQL)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Maps each KRAJ from SpKrajePusobnost to its ALLOWED flag, then sets the visibility of each
    ''' dropdown ToolStripMenuItem whose Tag parses as an integer region number; separators and
    ''' items with non-numeric tags keep their designer visibility.
    ''' </summary>
    Private Sub NastavNabidkuKraje(myContext As DDataContext)

        Dim Kraje = myContext.SpKrajePusobnost

        ' Value unwraps the nullable KRAJ and ALLOWED columns; the tag lookup below expects every
        ' tagged region to appear as a key.
        Dim Opravneni = Kraje.ToDictionary(Function(f) f.KRAJ.Value, Function(f) f.ALLOWED.Value)


        ' An empty permission map leaves the whole region menu as the designer set it.
        If Opravneni.Count <> 0 Then
            With Me.KrajeToolStripMenuItem.DropDownItems
                Dim ID As Integer
                For Each oMI As ToolStripItem In .Cast(Of System.Windows.Forms.ToolStripItem)
                    If TypeOf (oMI) Is System.Windows.Forms.ToolStripMenuItem Then
                        If Integer.TryParse(oMI.Tag.ToString, ID) Then
                            oMI.Visible = Opravneni(ID)
                        End If
                    End If
                Next


                ' The top-level region menu is shown only when at least one region is allowed; if
                ' every flag is False it is hidden completely.
                Me.KrajeToolStripMenuItem.Visible = Opravneni.ContainsValue(True)
            End With
        End If


    End Sub


    ''' <summary>
    ''' This entry and the next differ only in the flag passed to RozborPeceZaObdobiAObec: False
    ''' here, True for all municipalities.
    ''' </summary>
    Private Sub ObecníÚřadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ObecníÚřadToolStripMenuItem.Click
        Dim AutomatickyZaVsechnyObce As Boolean = False
        RozborPeceZaObdobiAObec(AutomatickyZaVsechnyObce)
    End Sub

    Private Sub VšechnyObecníÚřadyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VšechnyObecníÚřadyToolStripMenuItem.Click
        Dim AutomatickyZaVsechnyObce As Boolean = True 'TADY JE ROZDÍL
        RozborPeceZaObdobiAObec(AutomatickyZaVsechnyObce)
    End Sub


    ''' <summary>
    ''' Every region entry below shows this same information message and produces no statistics.
    ''' </summary>
    Private Sub mnuKrajePraha_Click(sender As Object, e As EventArgs) Handles mnuKrajePraha.Click
        MessageBox.Show("Pošlete nám prosím podklady pro statistiky, které po Vás požaduje Váš kraj.", "Pečovatelská služba", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub mnuKrajeStredocesky_Click(sender As Object, e As EventArgs) Handles mnuKrajeStredocesky.Click
        MessageBox.Show("Pošlete nám prosím podklady pro statistiky, které po Vás požaduje Váš kraj.", "Pečovatelská služba", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub mnuKrajeJihocesky_Click(sender As Object, e As EventArgs) Handles mnuKrajeJihocesky.Click
        MessageBox.Show("Pošlete nám prosím podklady pro statistiky, které po Vás požaduje Váš kraj.", "Pečovatelská služba", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub mnuKrajePlzensky_Click(sender As Object, e As EventArgs) Handles mnuKrajePlzensky.Click
        MessageBox.Show("Pošlete nám prosím podklady pro statistiky, které po Vás požaduje Váš kraj.", "Pečovatelská služba", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub mnuKrajeKarlovarsky_Click(sender As Object, e As EventArgs) Handles mnuKrajeKarlovarsky.Click
        MessageBox.Show("Pošlete nám prosím podklady pro statistiky, které po Vás požaduje Váš kraj.", "Pečovatelská služba", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub mnuKrajeUstecky_Click(sender As Object, e As EventArgs) Handles mnuKrajeUstecky.Click
        MessageBox.Show("Pošlete nám prosím podklady pro statistiky, které po Vás požaduje Váš kraj.", "Pečovatelská služba", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub mnuKrajeValnomexky_Click(sender As Object, e As EventArgs) Handles mnuKrajeValnomexky.Click
        MessageBox.Show("Pošlete nám prosím podklady pro statistiky, které po Vás požaduje Váš kraj.", "Pečovatelská služba", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub mnuKrajeKralovehradecky_Click(sender As Object, e As EventArgs) Handles mnuKrajeKralovehradecky.Click
        MessageBox.Show("Pošlete nám prosím podklady pro statistiky, které po Vás požaduje Váš kraj.", "Pečovatelská služba", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub mnuKrajePardubicky_Click(sender As Object, e As EventArgs) Handles mnuKrajePardubicky.Click
        MessageBox.Show("Pošlete nám prosím podklady pro statistiky, které po Vás požaduje Váš kraj.", "Pečovatelská služba", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub mnuKrajeOlomoucky_Click(sender As Object, e As EventArgs) Handles mnuKrajeOlomoucky.Click
        MessageBox.Show("Pošlete nám prosím podklady pro statistiky, které po Vás požaduje Váš kraj.", "Pečovatelská služba", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub mnuKrajeMoravskoslezsky_Click(sender As Object, e As EventArgs) Handles mnuKrajeMoravskoslezsky.Click
        MessageBox.Show("Pošlete nám prosím podklady pro statistiky, které po Vás požaduje Váš kraj.", "Pečovatelská služba", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    Private Sub mnuKrajeJihomoravsky_Click(sender As Object, e As EventArgs) Handles mnuKrajeJihomoravsky.Click
        MessageBox.Show("Pošlete nám prosím podklady pro statistiky, které po Vás požaduje Váš kraj.", "Pečovatelská služba", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    Private Sub mnuKrajeZlinsky_Click(sender As Object, e As EventArgs) Handles mnuKrajeZlinsky.Click
        MessageBox.Show("Pošlete nám prosím podklady pro statistiky, které po Vás požaduje Váš kraj.", "Pečovatelská služba", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub mnuKrajeVysocina_Click(sender As Object, e As EventArgs) Handles mnuKrajeVysocina.Click
        MessageBox.Show("Pošlete nám prosím podklady pro statistiky, které po Vás požaduje Váš kraj.", "Pečovatelská služba", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub


    ''' <summary>
    ''' Ignored while the form is still loading, so filling the combo box at startup does not
    ''' trigger a reconnect.
    ''' </summary>
    Private Sub tscmbSluzby_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tscmbSluzby.SelectedIndexChanged

        If Me.Loading Then Exit Sub

        ' SelectedItem is converted to KeyValuePair(Of String, String); its Key and Value become
        ' the database arguments of ZkusSePripojit.
        ChangeDBTo(tscmbSluzby.SelectedItem)

    End Sub

    ''' <summary>
    ''' Reconnects the application to another service database using the global server name and
    ''' credentials.
    ''' </summary>
    Public Sub ChangeDBTo(WhatDB As KeyValuePair(Of String, String))


        Dim FormaZprac As Form

        ' Closing every MDI child first means no open window keeps showing data from the previous
        ' database.
        For Each FormaZprac In Me.MdiChildren
            FormaZprac.Close()
        Next

        ' The two branches differ only in the last argument to ZkusSePripojit, which is the value
        ' of GlobalTrusted.
        If modStart.GlobalTrusted Then

            If ZkusSePripojit(modStart.GlobalServerName, WhatDB.Key, WhatDB.Value, modStart.GlobalUserName, modStart.GlobalPassword, True) Then
                ' The environment is reinitialised only after a successful connection; on failure
                ' the user gets only an error message.
                InicializujProstredi()
            Else
                ChyboveHlaseni("Během změny služby nastaly potíže")
            End If
        Else


            If ZkusSePripojit(modStart.GlobalServerName, WhatDB.Key, WhatDB.Value, modStart.GlobalUserName, modStart.GlobalPassword, False) Then
                InicializujProstredi()
            Else
                ChyboveHlaseni("Během změny služby nastaly potíže")
            End If
        End If


    End Sub


    ''' <summary>
    ''' Collects server name, server version, the database's service broker GUID, the content of the
    ''' "service" file, the most common client town and the count of VwIntervalAktivnis, and passes
    ''' them to NahrajReklamu; its result goes to GenerujAutoupdateIni, and any exception silently
    ''' ends the method.
    ''' </summary>
    Private Sub ReklamaZWebu()

        Try
            ' Uses a separate context from GetAnotherContext, not the form's myContext.
            Dim myContext As DDataContext = GetAnotherContext()


            Dim ServerName As String = myContext.ExecuteQuery(Of String)("select serverproperty('servername')").SingleOrDefault


            Dim Ver As String = myContext.ExecuteQuery(Of String)("select serverproperty('productversion')").SingleOrDefault


            ' Casting to VARCHAR(36) matches the length of a GUID in its hyphenated text form.
            Dim UUID As String = myContext.ExecuteQuery(Of String)("Select CAST(service_broker_guid as VARCHAR(36)) from Sys.Databases where name = db_name()").SingleOrDefault


            ' A version string starting with "8." gets an HTML warning appended, so Ver can carry
            ' markup from here on.
            If Ver.StartsWith("8.") Then
                Ver = Ver & " - <b><span style='color:red'> zastaralá verze SQL serveru, nutně potřebuje upgrade, kontaktujte nás, vyřešíme v rámci podpory zdarma !!!</span></b>"
            End If

            Dim Service = GetFileContents(Path.Combine(Application.StartupPath, "service"))
            ' An empty file content is replaced by "unknown" before sending.
            If Service = "" Then Service = "unknown"

            ' Groups non-anonymous clients by MESTO and takes the most frequent; with no clients
            ' the result is Nothing, which becomes an empty string.
            Dim Mesto As String = myContext.ExecuteQuery(Of String)("select top 1 MESTO from KLIENT where anonym = 0 group by MESTO order by COUNT (*) desc").SingleOrDefault
            If Mesto Is Nothing Then Mesto = ""

            Dim Pocet As Integer = (From sml In myContext.VwIntervalAktivnis).Count

            GenerujAutoupdateIni(NahrajReklamu(Service, modStart.GlobaldbName, UserName, ZiskejUzivatelskaData, ZiskejDataOS, ServerName, Ver, Pocet, Mesto, UUID))

        Catch ex As Exception

        End Try

    End Sub

    Private Sub AktualizačníÚdajeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AktualizačníÚdajeToolStripMenuItem.Click
        Dim casokac As New frmAktualizace
        casokac.ShowDialog()



    End Sub


    ''' <summary>
    ''' On close, shuts any open frmDispecerQR windows, then aborts ThreadSablony if it is running
    ''' or waiting; errors in both steps are ignored so closing goes on.
    ''' </summary>
    Private Sub frmStart_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            For Each a As Object In Application.OpenForms
                If TypeOf (a) Is frmDispecerQR Then
                    CType(a, frmDispecerQR).Close()
                End If
            Next
        Catch ex As Exception

        End Try

        If ThreadSablony IsNot Nothing AndAlso (ThreadSablony.ThreadState = Threading.ThreadState.Running Or ThreadSablony.ThreadState = Threading.ThreadState.WaitSleepJoin) Then
            Try
                ThreadSablony.Abort()
            Catch ex As Exception

            End Try
        End If
    End Sub
End Class
