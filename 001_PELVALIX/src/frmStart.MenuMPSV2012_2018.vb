' Menu handlers on the start form that prepare the yearly MPSV statistics, with one region for
' each reporting year from 2012 to 2018. Each year follows the same pattern: checks of personal
' numbers, gender and employees, a printed control report chosen by the configured service code,
' an employee report, and exports of client and employee data through shared helpers that take the
' year. Reports are shown through ZobrazReport, which receives a report object and a string naming
' the stored procedure, with a trailing year from 2016 on. The podklady handlers also read and
' then reset the form-level ReportDD field.
Imports DevExpress
Imports DevExpress.XtraBars
Imports System.Data.Linq

Imports System.Threading.Thread
Imports System.Globalization.CultureInfo
Imports System.Web

Partial Class frmStart
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints the 2012 control report. 2012 has no report classes of its own, so the 2013 layouts
    ''' are reused while the procedure names carry 2012. The class and procedure are chosen from the
    ''' OKPSLUZBA code in the ZENTETRO configuration. For example, code 10 gives rptMPSV2013_DS fed
    ''' by spMPSV2012DS.
    ''' </summary>
    Private Sub MPSV2012Podklady_Click(sender As Object, e As EventArgs) Handles MPSV2012Podklady.Click
        ' ZentetroKonfigurace is called on every click rather than being kept on the form.
        Dim Konfigurace As ZENTETRO = ZentetroKonfigurace(myContext)
        Dim Nadpis As String = "Statistika MPSV 2012 (kontrolní sestava)"


        ' Only codes 8, 10, 9, 3 and 4 are handled for 2012. Any other code falls to Case Else,
        ' and no report object is built.
        Select Case Konfigurace.OKPSLUZBA
            Case 8
                ZobrazReport(New rptMPSV2013_ODL(Nadpis), "spMPSV2012ODL")

            Case 10
                ZobrazReport(New rptMPSV2013_DS(Nadpis), "spMPSV2012DS")
            Case 9
                ZobrazReport(New rptMPSV2013_CDS(Nadpis), "spMPSV2012CDS")

                ' osobní asistence
            Case 3
                ZobrazReport(New rptMPSV2013_OA(Nadpis), "spMPSV2012OA")

                ' Pečovatelská služba
            Case 4
                ' Care service uses the bare procedure name with no suffix, unlike the other
                ' branches. Keep that pattern when adding a year.
                ZobrazReport(New rptMPSV2013_pecovatelska(Nadpis), "spMPSV2012")
            Case Else
                ' The message includes the unhandled code itself so the user can quote it.
                ' Execution still continues to the ReportDD display below.
                InformacniHlaseni(String.Format("Program není plně uzpůsoben pro export dat pro sociální službu '{0}'. Kontaktujte nás na telefonu 600 000 000, dohodneme další postup.", Konfigurace.OKPSLUZBA))
        End Select
        ' This runs after the Select whichever branch was taken, passing ReportDD with True. These
        ' handlers never assign ReportDD; they only read and reset it.
        ZobrazReport(ReportDD, True)
        ' Resetting the shared field keeps whatever it held from being shown again by the next
        ' podklady click.
        ReportDD = Nothing
    End Sub

    ''' <summary>
    ''' Exports 2012 client data. The two updates run on a context from GetContext(False), not on
    ''' the form's myContext.
    ''' </summary>
    Private Sub MPSV2012Export_Click(sender As Object, e As EventArgs) Handles MPSV2012Export.Click
        Dim cont As DDataContext = GetContext(False)
        ' Fills missing OKPCILOVA values with 24 directly in the KLIENT table. Only NULL rows
        ' change, so repeated exports leave existing values alone, but the filled value stays in
        ' the database after the export.
        ExecuteActionCommand(cont, "UPDATE KLIENT SET OKPCILOVA = 24 WHERE OKPCILOVA IS NULL", True)
        ' Missing birth dates become 1 January 1940. Afterwards, a client with no recorded date
        ' can no longer be told apart from one born on that day.
        ExecuteActionCommand(cont, "UPDATE KLIENT SET NAROZENDNE = '1940-01-01' WHERE NAROZENDNE IS NULL", True)
        ' DoIT runs only after both updates, so it sees no NULL in either column. The year
        ' argument is the only thing that differs between the yearly export handlers.
        DoIT(2012)
    End Sub

#Region "ZENTETRO 2013"
    ''' <summary>
    ''' Runs the 2013 personal-number check once just to count its rows. With zero rows the user
    ''' gets a confirmation. Otherwise the report is opened with the procedure name rather than with
    ''' x, so this result set serves only for the count.
    ''' </summary>
    Private Sub KontrolaOsobníchČíselToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles KontrolaOsobníchČíselToolStripMenuItem2.Click
        Dim x = myContext.SpKontrolaOSCIS2013()
        If x.Count = 0 Then
            InformacniHlaseni("Vaše osobní čísla jsou v programu přidělena správně.")
        Else
            Dim rpt As New rptKontrolaOsCis("")
            ZobrazReport(rpt, "spKontrolaOSCIS2013")
        End If
    End Sub

    ''' <summary>
    ''' The gender check has no empty-result shortcut, so the report opens even when the procedure
    ''' returns nothing.
    ''' </summary>
    Private Sub KontrolaPohlavíToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles KontrolaPohlavíToolStripMenuItem2.Click
        Dim rpt As New rptKontrolaPohlavi("")
        ZobrazReport(rpt, "spKontrolaPohlavi2013")
    End Sub

    ''' <summary>
    ''' Employee checking is handed entirely to a year-specific helper that takes the form's
    ''' myContext.
    ''' </summary>
    Private Sub KontrolaZaměstnancůToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KontrolaZaměstnancůToolStripMenuItem.Click
        ZkontrolujZamestnanceMPSV2013(myContext)
    End Sub

    ''' <summary>
    ''' Uses the same selection as the 2012 handler, with procedures suffixed 2013. Later years keep
    ''' these layout classes except where a newer class is named.
    ''' </summary>
    Private Sub VytisknoutPodkladyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VytisknoutPodkladyToolStripMenuItem.Click
        Dim Konfigurace As ZENTETRO = ZentetroKonfigurace(myContext)
        Dim Nadpis As String = "Statistika MPSV 2013 (kontrolní sestava)"


        Select Case Konfigurace.OKPSLUZBA
            Case 8
                ZobrazReport(New rptMPSV2013_ODL(Nadpis), "spMPSV2013ODL")

            Case 10
                ZobrazReport(New rptMPSV2013_DS(Nadpis), "spMPSV2013DS")
            Case 9
                ZobrazReport(New rptMPSV2013_CDS(Nadpis), "spMPSV2013CDS")

                ' osobní asistence
            Case 3
                ZobrazReport(New rptMPSV2013_OA(Nadpis), "spMPSV2013OA")

                ' Pečovatelská služba
            Case 4
                ZobrazReport(New rptMPSV2013_pecovatelska(Nadpis), "spMPSV2013")
            Case Else
                InformacniHlaseni(String.Format("Program není plně uzpůsoben pro export dat pro sociální službu '{0}'. Kontaktujte nás na telefonu 600 000 000, dohodneme další postup.", Konfigurace.OKPSLUZBA))
        End Select
        ZobrazReport(ReportDD, True)
        ReportDD = Nothing
    End Sub

    ''' <summary>
    ''' Each year has its own parameterless routine for employee podklady instead of one routine
    ''' taking the year.
    ''' </summary>
    Private Sub VytisknoutPodkladyZaměstnanciToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VytisknoutPodkladyZaměstnanciToolStripMenuItem.Click
        PrintPodkladyZamestnanciMPSV2013()
    End Sub


    ''' <summary>
    ''' Identical to the 2012 export apart from the year passed to DoIT.
    ''' </summary>
    Private Sub ExportDatToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportDatToolStripMenuItem.Click
        Dim cont As DDataContext = GetContext(False)
        ExecuteActionCommand(cont, "UPDATE KLIENT SET OKPCILOVA = 24 WHERE OKPCILOVA IS NULL", True)
        ExecuteActionCommand(cont, "UPDATE KLIENT SET NAROZENDNE = '1940-01-01' WHERE NAROZENDNE IS NULL", True)
        DoIT(2013)
    End Sub

    ''' <summary>
    ''' Employee export shares one routine across years and takes the year as its argument, unlike
    ''' the employee print and check helpers.
    ''' </summary>
    Private Sub ExportDatZaměstnancůToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportDatZaměstnancůToolStripMenuItem.Click
        CreateStatistikaMPSVZamestnanci(2013)
    End Sub

#End Region

#Region "ZENTETRO 2014"
    ''' <summary>
    ''' In 2013 to 2015, each year has its own check procedure with no parameter. From 2016 on, a
    ''' single procedure takes the year.
    ''' </summary>
    Private Sub KontrolaOsobníchČíselToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles KontrolaOsobníchČíselToolStripMenuItem3.Click
        Dim x = myContext.SpKontrolaOSCIS2014()
        If x.Count = 0 Then
            InformacniHlaseni("Vaše osobní čísla jsou v programu přidělena správně.")
        Else
            Dim rpt As New rptKontrolaOsCis("")
            ZobrazReport(rpt, "spKontrolaOSCIS2014")
        End If
    End Sub
    Private Sub KontrolaPohlavíToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles KontrolaPohlavíToolStripMenuItem3.Click
        Dim rpt As New rptKontrolaPohlavi("")
        ZobrazReport(rpt, "spKontrolaPohlavi2014")
    End Sub

    Private Sub KontrolaZaměstnancůToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles KontrolaZaměstnancůToolStripMenuItem1.Click
        ZkontrolujZamestnanceMPSV2014(myContext)

    End Sub
    Private Sub VytisknoutPodkladyToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles VytisknoutPodkladyToolStripMenuItem1.Click
        Dim Konfigurace As ZENTETRO = ZentetroKonfigurace(myContext)
        Dim Nadpis As String = "Statistika MPSV 2014 (kontrolní sestava)"


        Select Case Konfigurace.OKPSLUZBA
            Case 8
                ZobrazReport(New rptMPSV2013_ODL(Nadpis), "spMPSV2014ODL")

            Case 10
                ZobrazReport(New rptMPSV2013_DS(Nadpis), "spMPSV2014DS")
            Case 9
                ZobrazReport(New rptMPSV2013_CDS(Nadpis), "spMPSV2014CDS")

                ' osobní asistence
            Case 3
                ZobrazReport(New rptMPSV2013_OA(Nadpis), "spMPSV2014OA")

                ' Pečovatelská služba
            Case 4
                ZobrazReport(New rptMPSV2013_pecovatelska(Nadpis), "spMPSV2014")
            ' 2014 adds code 15, handled by the rptMPSV2014_CHB layout, which 2015 to 2017 also
            ' reuse.
            Case 15
                ZobrazReport(New rptMPSV2014_CHB(Nadpis), "spMPSV2014CHB")
            Case Else
                InformacniHlaseni(String.Format("Program není plně uzpůsoben pro export dat pro sociální službu '{0}'. Kontaktujte nás na telefonu 600 000 000, dohodneme další postup.", Konfigurace.OKPSLUZBA))
        End Select
        ZobrazReport(ReportDD, True)
        ReportDD = Nothing
    End Sub

    Private Sub VytisknoutPodkladyZaměstnanciToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles VytisknoutPodkladyZaměstnanciToolStripMenuItem1.Click
        PrintPodkladyZamestnanciMPSV2014()
    End Sub

    Private Sub ExportDatToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ExportDatToolStripMenuItem1.Click
        Dim cont As DDataContext = GetContext(False)
        ExecuteActionCommand(cont, "UPDATE KLIENT SET OKPCILOVA = 24 WHERE OKPCILOVA IS NULL", True)
        ExecuteActionCommand(cont, "UPDATE KLIENT SET NAROZENDNE = '1940-01-01' WHERE NAROZENDNE IS NULL", True)
        DoIT(2014)
    End Sub

    Private Sub ExportDatZaměstnancůToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ExportDatZaměstnancůToolStripMenuItem1.Click
        CreateStatistikaMPSVZamestnanci(2014)
    End Sub

#End Region

#Region "MPSV2015"
    Private Sub MPSV2015KontrolaOscis_Click(sender As Object, e As EventArgs) Handles MPSV2015KontrolaOscis.Click
        Dim x = myContext.SpKontrolaOSCIS2015()
        If x.Count = 0 Then
            InformacniHlaseni("Vaše osobní čísla jsou v programu přidělena správně.")
        Else
            Dim rpt As New rptKontrolaOsCis("")
            ZobrazReport(rpt, "spKontrolaOSCIS2015")
        End If
    End Sub
    Private Sub MPSV2015KontrolaPohlavi_Click(sender As Object, e As EventArgs) Handles MPSV2015KontrolaPohlavi.Click
        Dim rpt As New rptKontrolaPohlavi("")
        ZobrazReport(rpt, "spKontrolaPohlavi2015")

    End Sub
    Private Sub MPSV2015KontrolaZamestnancu_Click(sender As Object, e As EventArgs) Handles MPSV2015KontrolaZamestnancu.Click
        ZkontrolujZamestnanceMPSV2015(myContext)
    End Sub
    ''' <summary>
    ''' Compared with 2014, only the title and the procedure suffix change. The same six codes are
    ''' handled.
    ''' </summary>
    Private Sub MPSV2015Podklady_Click(sender As Object, e As EventArgs) Handles MPSV2015Podklady.Click
        Dim Konfigurace As ZENTETRO = ZentetroKonfigurace(myContext)
        Dim Nadpis As String = "Statistika MPSV 2015 (kontrolní sestava)"


        Select Case Konfigurace.OKPSLUZBA
            Case 8
                ZobrazReport(New rptMPSV2013_ODL(Nadpis), "spMPSV2015ODL")

            Case 10
                ZobrazReport(New rptMPSV2013_DS(Nadpis), "spMPSV2015DS")
            Case 9
                ZobrazReport(New rptMPSV2013_CDS(Nadpis), "spMPSV2015CDS")

                ' osobní asistence
            Case 3
                ZobrazReport(New rptMPSV2013_OA(Nadpis), "spMPSV2015OA")

                ' Pečovatelská služba
            Case 4
                ZobrazReport(New rptMPSV2013_pecovatelska(Nadpis), "spMPSV2015")
            Case 15
                ZobrazReport(New rptMPSV2014_CHB(Nadpis), "spMPSV2015CHB")
            Case Else
                InformacniHlaseni(String.Format("Program není plně uzpůsoben pro export dat pro sociální službu '{0}'. Kontaktujte nás na telefonu 600 000 000, dohodneme další postup.", Konfigurace.OKPSLUZBA))
        End Select
        ZobrazReport(ReportDD, True)
        ReportDD = Nothing
    End Sub
    Private Sub MPSV2015PodkladyZam_Click(sender As Object, e As EventArgs) Handles MPSV2015PodkladyZam.Click
        PrintPodkladyZamestnanciMPSV2015()
    End Sub

    Private Sub MPSV2015Export_Click(sender As Object, e As EventArgs) Handles MPSV2015Export.Click
        Dim cont As DDataContext = GetContext(False)
        ExecuteActionCommand(cont, "UPDATE KLIENT SET OKPCILOVA = 24 WHERE OKPCILOVA IS NULL", True)
        ExecuteActionCommand(cont, "UPDATE KLIENT SET NAROZENDNE = '1940-01-01' WHERE NAROZENDNE IS NULL", True)
        DoIT(2015)
    End Sub
    ''' <summary>
    ''' Despite the 2012 in its name, this handler sits in the 2015 menu and exports employee data
    ''' for 2015.
    ''' </summary>
    Private Sub MPSV2012ExportZam_Click(sender As Object, e As EventArgs) Handles MPSV2012ExportZam.Click
        CreateStatistikaMPSVZamestnanci(2015)
    End Sub


#End Region

#Region "MPSV2016"
    ''' <summary>
    ''' SpKontrolaOSCIS2016 is called with the year as a parameter, and the same procedure serves
    ''' 2016, 2017 and 2018.
    ''' </summary>
    Private Sub MPSV2016KontrolaOscis_Click(sender As Object, e As EventArgs) Handles MPSV2016KontrolaOscis.Click
        Dim x = myContext.SpKontrolaOSCIS2016(2016)
        If x.Count = 0 Then
            InformacniHlaseni("Vaše osobní čísla jsou v programu přidělena správně.")
        Else
            Dim rpt As New rptKontrolaOsCis("")
            ' The string repeats the procedure and the year used in the call above, separated by a
            ' space. Keep the two in step when changing the year.
            ZobrazReport(rpt, "spKontrolaOSCIS2016 2016")
        End If
    End Sub

    Private Sub MPSV2016KontrolaPohlavi_Click(sender As Object, e As EventArgs) Handles MPSV2016KontrolaPohlavi.Click
        Dim rpt As New rptKontrolaPohlavi("")
        ' Unlike 2017 and 2018, the 2016 gender check passes its procedure name with no trailing
        ' year.
        ZobrazReport(rpt, "spKontrolaPohlavi2016")

    End Sub
    Private Sub MPSV2016KontrolaZamestnancu_Click(sender As Object, e As EventArgs) Handles MPSV2016KontrolaZamestnancu.Click
        ZkontrolujZamestnanceMPSV2016(myContext)
    End Sub
    ''' <summary>
    ''' Has the same structure as the 2015 handler, including code 15, with procedures suffixed
    ''' 2016.
    ''' </summary>
    Private Sub MPSV2016Podklady_Click(sender As Object, e As EventArgs) Handles MPSV2016Podklady.Click
        Dim Konfigurace As ZENTETRO = ZentetroKonfigurace(myContext)
        Dim Nadpis As String = "Statistika MPSV 2016 (kontrolní sestava)"


        Select Case Konfigurace.OKPSLUZBA
            Case 8
                ZobrazReport(New rptMPSV2013_ODL(Nadpis), "spMPSV2016ODL")

            Case 10
                ZobrazReport(New rptMPSV2013_DS(Nadpis), "spMPSV2016DS")
            Case 9
                ZobrazReport(New rptMPSV2013_CDS(Nadpis), "spMPSV2016CDS")

                ' osobní asistence
            Case 3
                ZobrazReport(New rptMPSV2013_OA(Nadpis), "spMPSV2016OA")

                ' Pečovatelská služba
            Case 4
                ZobrazReport(New rptMPSV2013_pecovatelska(Nadpis), "spMPSV2016")
            Case 15
                ZobrazReport(New rptMPSV2014_CHB(Nadpis), "spMPSV2016CHB")
            Case Else
                InformacniHlaseni(String.Format("Program není plně uzpůsoben pro export dat pro sociální službu '{0}'. Kontaktujte nás na telefonu 600 000 000, dohodneme další postup.", Konfigurace.OKPSLUZBA))
        End Select
        ZobrazReport(ReportDD, True)
        ReportDD = Nothing
    End Sub
    Private Sub MPSV2016PodkladyZam_Click(sender As Object, e As EventArgs) Handles MPSV2016PodkladyZam.Click
        PrintPodkladyZamestnanciMPSV2016()
    End Sub

    Private Sub MPSV2016Export_Click(sender As Object, e As EventArgs) Handles MPSV2016Export.Click
        Dim cont As DDataContext = GetContext(False)
        ExecuteActionCommand(cont, "UPDATE KLIENT SET OKPCILOVA = 24 WHERE OKPCILOVA IS NULL", True)
        ExecuteActionCommand(cont, "UPDATE KLIENT SET NAROZENDNE = '1940-01-01' WHERE NAROZENDNE IS NULL", True)
        DoIT(2016)
    End Sub
    Private Sub MPSV2016ExportZam_Click(sender As Object, e As EventArgs) Handles MPSV2016ExportZam.Click
        CreateStatistikaMPSVZamestnanci(2016)
    End Sub

    ''' <summary>
    ''' Help is looked up by the key string, and each year from 2016 has its own key.
    ''' </summary>
    Private Sub MPSV2016Napoveda_Click(sender As Object, e As EventArgs) Handles MPSV2016Napoveda.Click
        Napoveda("MPSV2016")
    End Sub

#End Region

#Region "MPSV2017"
    ''' <summary>
    ''' Reuses the 2016 procedure with 2017 as the year. Only the number differs from the 2016
    ''' handler.
    ''' </summary>
    Private Sub MPSV2017KontrolaOscis_Click(sender As Object, e As EventArgs) Handles MPSV2017KontrolaOscis.Click
        Dim x = myContext.SpKontrolaOSCIS2016(2017)
        If x.Count = 0 Then
            InformacniHlaseni("Vaše osobní čísla jsou v programu přidělena správně.")
        Else
            Dim rpt As New rptKontrolaOsCis("")
            ZobrazReport(rpt, "spKontrolaOSCIS2016 2017")
        End If
    End Sub

    Private Sub MPSV2017KontrolaPohlavi_Click(sender As Object, e As EventArgs) Handles MPSV2017KontrolaPohlavi.Click
        Dim rpt As New rptKontrolaPohlavi("")
        ' From 2017 on, the gender check also uses the 2016 procedure name with the year appended
        ' after a space.
        ZobrazReport(rpt, "spKontrolaPohlavi2016 2017")
    End Sub
    Private Sub MPSV2017KontrolaZamestnancu_Click(sender As Object, e As EventArgs) Handles MPSV2017KontrolaZamestnancu.Click
        ZkontrolujZamestnanceMPSV2017(myContext)
    End Sub
    Private Sub MPSV2017Podklady_Click(sender As Object, e As EventArgs) Handles MPSV2017Podklady.Click
        Dim Konfigurace As ZENTETRO = ZentetroKonfigurace(myContext)
        Dim Nadpis As String = "Statistika MPSV 2017 (kontrolní sestava)"


        Select Case Konfigurace.OKPSLUZBA
            Case 8
                ' 2017 is the only year with its own layout for code 8, rptMPSV2017_ODL. The other
                ' codes keep the earlier classes.
                ZobrazReport(New rptMPSV2017_ODL(Nadpis), "spMPSV2017ODL")

            Case 10
                ZobrazReport(New rptMPSV2013_DS(Nadpis), "spMPSV2017DS")
            Case 9
                ZobrazReport(New rptMPSV2013_CDS(Nadpis), "spMPSV2017CDS")

                ' osobní asistence
            Case 3
                ZobrazReport(New rptMPSV2013_OA(Nadpis), "spMPSV2017OA")

                ' Pečovatelská služba
            Case 4
                ZobrazReport(New rptMPSV2013_pecovatelska(Nadpis), "spMPSV2017")
            Case 15
                ZobrazReport(New rptMPSV2014_CHB(Nadpis), "spMPSV2017CHB")
            Case Else
                InformacniHlaseni(String.Format("Program není plně uzpůsoben pro export dat pro sociální službu '{0}'. Kontaktujte nás na telefonu 600 000 000, dohodneme další postup.", Konfigurace.OKPSLUZBA))
        End Select
        ZobrazReport(ReportDD, True)
        ReportDD = Nothing
    End Sub
    Private Sub MPSV2017PodkladyZam_Click(sender As Object, e As EventArgs) Handles MPSV2017PodkladyZam.Click
        PrintPodkladyZamestnanciMPSV2017()
    End Sub

    Private Sub MPSV2017Export_Click(sender As Object, e As EventArgs) Handles MPSV2017Export.Click
        Dim cont As DDataContext = GetContext(False)
        ExecuteActionCommand(cont, "UPDATE KLIENT SET OKPCILOVA = 24 WHERE OKPCILOVA IS NULL", True)
        ExecuteActionCommand(cont, "UPDATE KLIENT SET NAROZENDNE = '1940-01-01' WHERE NAROZENDNE IS NULL", True)
        DoIT(2017)
    End Sub
    Private Sub MPSV2017ExportZam_Click(sender As Object, e As EventArgs) Handles MPSV2017ExportZam.Click
        CreateStatistikaMPSVZamestnanci(2017)
    End Sub


    ''' <summary>
    ''' Opens help with the 2017 key, the same way as the 2016 handler.
    ''' </summary>
    Private Sub MPSV2017Napoveda_Click(sender As Object, e As EventArgs) Handles MPSV2017Napoveda.Click
        Napoveda("MPSV2017")
    End Sub
#End Region

#Region "MPSV2018"
    ''' <summary>
    ''' The 2018 menu here offers only the three checks, all built on the 2016 procedures with 2018
    ''' as the year.
    ''' </summary>
    Private Sub MPSV2018KontrolaOscis_Click(sender As Object, e As EventArgs) Handles MPSV2018KontrolaOscis.Click
        Dim x = myContext.SpKontrolaOSCIS2016(2018)
        If x.Count = 0 Then
            InformacniHlaseni("Vaše osobní čísla jsou v programu přidělena správně.")
        Else
            Dim rpt As New rptKontrolaOsCis("")
            ZobrazReport(rpt, "spKontrolaOSCIS2016 2018")
        End If
    End Sub
    Private Sub MPSV2018KontrolaPohlavi_Click(sender As Object, e As EventArgs) Handles MPSV2018KontrolaPohlavi.Click
        Dim rpt As New rptKontrolaPohlavi("")
        ' Like 2017, the year after the space must match the menu's year, here 2018.
        ZobrazReport(rpt, "spKontrolaPohlavi2016 2018")

    End Sub
    ''' <summary>
    ''' As in earlier years, employee checking for 2018 goes through its own year-specific helper.
    ''' </summary>
    Private Sub MPSV2018KontrolaZamestnancu_Click(sender As Object, e As EventArgs) Handles MPSV2018KontrolaZamestnancu.Click
        ZkontrolujZamestnanceMPSV2018(myContext)
    End Sub
#End Region
End Class
