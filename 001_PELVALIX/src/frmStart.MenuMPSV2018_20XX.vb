' Menu handlers on the start form for the MPSV statistics: data checks, printed control reports,
' client and employee exports, and help. The years 2018 to 2020 have fixed menu items wired with
' Handles, each handler with its year written in. For other years, CreateMPSV20XX builds a submenu
' at runtime whose items carry the year in Tag. Those items share one set of handlers that read
' the year back through GetToolStripMenuItemRok. Report printing picks a report class and stored
' procedure from the configured OKPSLUZBA value, then shows ReportDD and clears it, and export
' fills NULL KLIENT columns before calling DoIT.
Imports System.Data.OleDb
Imports System.Data.Linq.SqlClient
Imports System.Data.SqlClient

Partial Friend Class frmStart
    Inherits System.Windows.Forms.Form

    ' Verze pro MPSV roku 2018
    Private Sub MPSV2018Podklady_Click(sender As Object, e As EventArgs) Handles MPSV2018Podklady.Click

        ' The configuration row decides which report layout and procedure are used. For example,
        ' OKPSLUZBA 8 gives rptMPSV2017_ODL fed by spMPSV2018ODL. Report classes from earlier
        ' years are reused with the 2018 procedures.
        Dim o = ZentetroKonfigurace(myContext)

        Dim popisTiskove As String = "Statistika MPSV 2018 (kontrolní sestava)"

        Select Case o.OKPSLUZBA
            Case 8
                ZobrazReport(New rptMPSV2017_ODL(popisTiskove), "spMPSV2018ODL")
            Case 10
                ZobrazReport(New rptMPSV2013_DS(popisTiskove), "spMPSV2018DS")
            Case 9
                ZobrazReport(New rptMPSV2013_CDS(popisTiskove), "spMPSV2018CDS")
            Case 3
                ZobrazReport(New rptMPSV2013_OA(popisTiskove), "spMPSV2018OA")
            Case 4
                ' Value 4 is the only case whose procedure name has no suffix after the year.
                ZobrazReport(New rptMPSV2013_pecovatelska(popisTiskove), "spMPSV2018")
            Case 15
                ZobrazReport(New rptMPSV2014_CHB(popisTiskove), "spMPSV2018CHB")
            Case 5
                ZobrazReport(New rptMPSV2018_TP(popisTiskove), "spMPSV2018TP")
            Case Else
                ' No report is created on this path, but the two lines after the Select still run.
                InformacniHlaseni($"Program není plně uzpůsoben pro export dat pro sociální službu '{o.OKPSLUZBA}'. Kontaktujte nás na telefonu 123 456 789, dohodneme další postup.")
        End Select
        ' ReportDD is shown after the Select on every path and then set to Nothing, so this field
        ' does not carry the report into a later click.
        ZobrazReport(ReportDD, True)
        ReportDD = Nothing

    End Sub
    Private Sub MPSV2018PodkladyZam_Click(sender As Object, e As EventArgs) Handles MPSV2018PodkladyZam.Click

        PrintPodkladyZamestnanciMPSV2018()

    End Sub
    Private Sub MPSV2018Export_Click(sender As Object, e As EventArgs) Handles MPSV2018Export.Click

        ' Before the export, KLIENT rows with no OKPCILOVA get the fixed value 24 and rows with no
        ' NAROZENDNE get 1 January 1940. This way every client row has both columns filled when
        ' DoIT(2018) runs, and the change is written to the database, not just to the exported
        ' copy.
        Dim c As DDataContext = GetContext(False)
        ExecuteActionCommand(c, "UPDATE KLIENT SET OKPCILOVA = 24 WHERE OKPCILOVA IS NULL", True)
        ExecuteActionCommand(c, "UPDATE KLIENT SET NAROZENDNE = '1940-01-01' WHERE NAROZENDNE IS NULL", True)

        DoIT(2018)

    End Sub
    Private Sub MPSV2018ExportZam_Click(sender As Object, e As EventArgs) Handles MPSV2018ExportZam.Click

        CreateStatistikaMPSVZamestnanci(2018)

    End Sub
    Private Sub MPSV2018Napoveda_Click(sender As Object, e As EventArgs) Handles MPSV2018Napoveda.Click

        Napoveda("MPSV2018")

    End Sub

    ' Verze pro MPSV roku 2019
    Private Sub MPSV2019KontrolaOscis_Click(sender As Object, e As EventArgs) Handles MPSV2019KontrolaOscis.Click

        ' An empty result from the check procedure for 2019 means there is nothing to list, so
        ' only a message appears. Otherwise the report runs the same procedure, named in the
        ' string with the year appended as its argument.
        If myContext.SpKontrolaOSCIS2016(2019).Count = 0 Then
            InformacniHlaseni("Vaše osobní čísla jsou v programu přidělena správně.")
        Else
            ZobrazReport(New rptKontrolaOsCis(""), "spKontrolaOSCIS2016 2019")
        End If

    End Sub
    Private Sub MPSV2019KontrolaPohlavi_Click(sender As Object, e As EventArgs) Handles MPSV2019KontrolaPohlavi.Click

        ' The second argument is the procedure name followed by the year, 2019, that it receives.
        ZobrazReport(New rptKontrolaPohlavi(""), "spKontrolaPohlavi2016 2019")

    End Sub
    Private Sub MPSV2019KontrolaZamestnancu_Click(sender As Object, e As EventArgs) Handles MPSV2019KontrolaZamestnancu.Click

        ZkontrolujZamestnanceMPSV2019(myContext)

    End Sub
    Private Sub MPSV2019Podklady_Click(sender As Object, e As EventArgs) Handles MPSV2019Podklady.Click

        ' Same selection as the 2018 handler, with the 2019 procedures; the configuration is read
        ' again on each click.
        Dim o = ZentetroKonfigurace(myContext)

        Dim popisTiskove As String = "Statistika MPSV 2019 (kontrolní sestava)"

        Select Case o.OKPSLUZBA
            Case 8
                ZobrazReport(New rptMPSV2017_ODL(popisTiskove), "spMPSV2019ODL")
            Case 10
                ZobrazReport(New rptMPSV2013_DS(popisTiskove), "spMPSV2019DS")
            Case 9
                ZobrazReport(New rptMPSV2013_CDS(popisTiskove), "spMPSV2019CDS")
            Case 3
                ZobrazReport(New rptMPSV2013_OA(popisTiskove), "spMPSV2019OA")
            Case 4
                ZobrazReport(New rptMPSV2013_pecovatelska(popisTiskove), "spMPSV2019")
            Case 15
                ZobrazReport(New rptMPSV2014_CHB(popisTiskove), "spMPSV2019CHB")
            Case 5
                ZobrazReport(New rptMPSV2018_TP(popisTiskove), "spMPSV2019TP")
            Case Else
                InformacniHlaseni($"Program není plně uzpůsoben pro export dat pro sociální službu '{o.OKPSLUZBA}'. Kontaktujte nás na telefonu 123 456 789, dohodneme další postup.")
        End Select
        ZobrazReport(ReportDD, True)
        ReportDD = Nothing

    End Sub
    Private Sub MPSV2019PodkladyZam_Click(sender As Object, e As EventArgs) Handles MPSV2019PodkladyZam.Click

        PrintPodkladyZamestnanciMPSV2019()

    End Sub
    Private Sub MPSV2019Export_Click(sender As Object, e As EventArgs) Handles MPSV2019Export.Click

        ' Same NULL fill as the 2018 export, repeated so this menu item works on its own before
        ' DoIT(2019).
        Dim c As DDataContext = GetContext(False)
        ExecuteActionCommand(c, "UPDATE KLIENT SET OKPCILOVA = 24 WHERE OKPCILOVA IS NULL", True)
        ExecuteActionCommand(c, "UPDATE KLIENT SET NAROZENDNE = '1940-01-01' WHERE NAROZENDNE IS NULL", True)

        DoIT(2019)

    End Sub
    Private Sub MPSV2019ExportZam_Click(sender As Object, e As EventArgs) Handles MPSV2019ExportZam.Click

        CreateStatistikaMPSVZamestnanci(2019)

    End Sub
    Private Sub MPSV2019Napoveda_Click(sender As Object, e As EventArgs) Handles MPSV2019Napoveda.Click

        Napoveda("MPSV2019")

    End Sub

    ' Verze pro MPSV roku 2020
    Private Sub MPSV2020KontrolaOscis_Click(sender As Object, e As EventArgs) Handles MPSV2020KontrolaOscis.Click

        ' Same check as the 2019 item, with 2020 passed both to the direct call and to the report
        ' procedure string.
        If myContext.SpKontrolaOSCIS2016(2020).Count = 0 Then
            InformacniHlaseni("Vaše osobní čísla jsou v programu přidělena správně.")
        Else
            ZobrazReport(New rptKontrolaOsCis(""), "spKontrolaOSCIS2016 2020")
        End If

    End Sub
    Private Sub MPSV2020KontrolaPohlavi_Click(sender As Object, e As EventArgs) Handles MPSV2020KontrolaPohlavi.Click

        ZobrazReport(New rptKontrolaPohlavi(""), "spKontrolaPohlavi2016 2020")

    End Sub
    Private Sub MPSV2020KontrolaZamestnancu_Click(sender As Object, e As EventArgs) Handles MPSV2020KontrolaZamestnancu.Click

        ZkontrolujZamestnanceMPSV2020(myContext)

    End Sub
    Private Sub MPSV2020Podklady_Click(sender As Object, e As EventArgs) Handles MPSV2020Podklady.Click

        Dim o = ZentetroKonfigurace(myContext)

        Dim popisTiskove As String = "Statistika MPSV 2020 (kontrolní sestava)"

        ' Same OKPSLUZBA mapping as 2018 and 2019, using the 2020 procedures.
        Select Case o.OKPSLUZBA
            Case 8
                ZobrazReport(New rptMPSV2017_ODL(popisTiskove), "spMPSV2020ODL")
            Case 10
                ZobrazReport(New rptMPSV2013_DS(popisTiskove), "spMPSV2020DS")
            Case 9
                ZobrazReport(New rptMPSV2013_CDS(popisTiskove), "spMPSV2020CDS")
            Case 3
                ZobrazReport(New rptMPSV2013_OA(popisTiskove), "spMPSV2020OA")
            Case 4
                ZobrazReport(New rptMPSV2013_pecovatelska(popisTiskove), "spMPSV2020")
            Case 15
                ZobrazReport(New rptMPSV2014_CHB(popisTiskove), "spMPSV2020CHB")
            Case 5
                ZobrazReport(New rptMPSV2018_TP(popisTiskove), "spMPSV2020TP")
            Case Else
                InformacniHlaseni($"Program není plně uzpůsoben pro export dat pro sociální službu '{o.OKPSLUZBA}'. Kontaktujte nás na telefonu 123 456 789, dohodneme další postup.")
        End Select
        ZobrazReport(ReportDD, True)
        ReportDD = Nothing

    End Sub
    Private Sub MPSV2020PodkladyZam_Click(sender As Object, e As EventArgs) Handles MPSV2020PodkladyZam.Click

        PrintPodkladyZamestnanciMPSV2020()

    End Sub
    Private Sub MPSV2020Export_Click(sender As Object, e As EventArgs) Handles MPSV2020Export.Click

        ' NULL OKPCILOVA and NAROZENDNE values in KLIENT are filled before DoIT(2020), as in the
        ' earlier years.
        Dim c As DDataContext = GetContext(False)
        ExecuteActionCommand(c, "UPDATE KLIENT SET OKPCILOVA = 24 WHERE OKPCILOVA IS NULL", True)
        ExecuteActionCommand(c, "UPDATE KLIENT SET NAROZENDNE = '1940-01-01' WHERE NAROZENDNE IS NULL", True)

        DoIT(2020)

    End Sub
    Private Sub MPSV2020ExportZam_Click(sender As Object, e As EventArgs) Handles MPSV2020ExportZam.Click

        CreateStatistikaMPSVZamestnanci(2020)

    End Sub
    Private Sub MPSV2020Napoveda_Click(sender As Object, e As EventArgs) Handles MPSV2020Napoveda.Click

        Napoveda("MPSV2020")

    End Sub

    ''' <summary>
    ''' Adds a submenu named "MPSV &lt;rok&gt;" under MPSVToolStripMenuItem, with check, print,
    ''' export and help items. Each item except help stores rok in its Tag, which the shared 20XX
    ''' handlers read back. For rok 2021, a click on "Export dat" gives Tag 2021, and the handler
    ''' then calls DoIT(2021).
    ''' </summary>
    Private Sub CreateMPSV20XX(rok As Integer)
        Dim ctm = rok
        Try
            Dim jmeno = $"MPSV {ctm}"
            With MPSVToolStripMenuItem

                ' The submenu's Name equals its text, so ContainsKey finds an existing one.
                ' Calling this twice for the same year leaves the first submenu as it is and adds
                ' no duplicate items.
                If .DropDownItems.ContainsKey(jmeno) Then
                Else

                    Dim TSMI_20XX = New ToolStripMenuItem(jmeno) With {
                        .Name = jmeno
                    }
                    .DropDownItems.Add(TSMI_20XX)

                    ' Tag is set to the Integer ctm because GetToolStripMenuItemRok accepts only
                    ' an Integer Tag. Any other type would make the handlers report an unknown
                    ' year.
                    Dim MPSV20XXKontrolaOscis = New System.Windows.Forms.ToolStripMenuItem("Kontrola osobních čísel") With {.Tag = ctm}
                    AddHandler MPSV20XXKontrolaOscis.Click, AddressOf MPSV20XXKontrolaOscis_Click
                    TSMI_20XX.DropDownItems.Add(MPSV20XXKontrolaOscis)
                    Dim MPSV20XXKontrolaPohlavi = New System.Windows.Forms.ToolStripMenuItem("Kontrola pohlaví") With {.Tag = ctm}
                    AddHandler MPSV20XXKontrolaPohlavi.Click, AddressOf MPSV20XXKontrolaPohlavi_Click
                    TSMI_20XX.DropDownItems.Add(MPSV20XXKontrolaPohlavi)
                    Dim MPSV20XXKontrolaZamestnancu = New System.Windows.Forms.ToolStripMenuItem("Kontrola zaměstnanců") With {.Tag = ctm}
                    AddHandler MPSV20XXKontrolaZamestnancu.Click, AddressOf MPSV20XXKontrolaZamestnancu_Click
                    TSMI_20XX.DropDownItems.Add(MPSV20XXKontrolaZamestnancu)

                    TSMI_20XX.DropDownItems.Add(New System.Windows.Forms.ToolStripSeparator)

                    Dim MPSV20XXPodklady = New System.Windows.Forms.ToolStripMenuItem("Vytisknout podklady") With {.Tag = ctm, .Image = My.Resources.tisk16x16}
                    AddHandler MPSV20XXPodklady.Click, AddressOf MPSV20XXPodklady_Click
                    TSMI_20XX.DropDownItems.Add(MPSV20XXPodklady)
                    Dim MPSV20XXPodkladyZam = New System.Windows.Forms.ToolStripMenuItem("Vytisknout podklady zaměstnanci") With {.Tag = ctm, .Image = My.Resources.tisk16x16}
                    AddHandler MPSV20XXPodkladyZam.Click, AddressOf MPSV20XXPodkladyZam_Click
                    TSMI_20XX.DropDownItems.Add(MPSV20XXPodkladyZam)

                    TSMI_20XX.DropDownItems.Add(New System.Windows.Forms.ToolStripSeparator)

                    Dim MPSV20XXExport = New System.Windows.Forms.ToolStripMenuItem("Export dat") With {.Tag = ctm, .Image = My.Resources.klienti16x16}
                    AddHandler MPSV20XXExport.Click, AddressOf MPSV20XXExport_Click
                    TSMI_20XX.DropDownItems.Add(MPSV20XXExport)
                    Dim MPSV20XXExportZam = New System.Windows.Forms.ToolStripMenuItem("Export dat zaměstnanců") With {.Tag = ctm, .Image = My.Resources.pracovnik16x16}
                    AddHandler MPSV20XXExportZam.Click, AddressOf MPSV20XXExportZam_Click
                    TSMI_20XX.DropDownItems.Add(MPSV20XXExportZam)

                    Dim MPSV20XXNapoveda = New System.Windows.Forms.ToolStripMenuItem("Nápověda k exportu...") With {.Image = My.Resources.help16x16}
                    ' The help item has no Tag; its lambda captures ctm instead, so it opens help
                    ' keyed "MPSV<rok>", for example "MPSV2021".
                    AddHandler MPSV20XXNapoveda.Click, Sub() Napoveda($"MPSV{ctm}")
                    TSMI_20XX.DropDownItems.Add(MPSV20XXNapoveda)

                End If
            End With
        Catch ex As Exception
            ' Error details are shown only when running under the IDE. Otherwise the exception is
            ' dropped, and the submenu keeps whatever items were added before the failure.
            If modStart.IsIDE Then
                ChyboveHlaseni(ex.ToString)
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Returns the Integer stored in the clicked item's Tag. If the sender is not a
    ''' ToolStripMenuItem, or its Tag is not an Integer, the function's return value is never
    ''' assigned and stays at the default 0. Every caller treats 0 as an unknown year.
    ''' </summary>
    Private Function GetToolStripMenuItemRok(sender As Object) As Integer
        If TypeOf sender Is ToolStripMenuItem Then
            Dim TSMI = DirectCast(sender, ToolStripMenuItem)
            If TypeOf TSMI.Tag Is Integer Then GetToolStripMenuItemRok = CInt(TSMI.Tag)
        End If
    End Function
    Private Sub MPSV20XXKontrolaOscis_Click(sender As Object, e As EventArgs)
        Dim nRok = GetToolStripMenuItemRok(sender)
        ' Stops before any database call when the year cannot be read from the item.
        If nRok = 0 Then
            ChyboveHlaseni("Neznámý rok statistiky MPSV.")
            Exit Sub
        End If
        ' Same check as the fixed-year items, but the year comes from the Tag. For a Tag of 2021,
        ' the report receives "spKontrolaOSCIS2016 2021".
        If myContext.SpKontrolaOSCIS2016(nRok).Count = 0 Then
            InformacniHlaseni("Vaše osobní čísla jsou v programu přidělena správně.")
        Else
            ZobrazReport(New rptKontrolaOsCis(""), $"spKontrolaOSCIS2016 {nRok}")
        End If
    End Sub
    Private Sub MPSV20XXKontrolaPohlavi_Click(sender As Object, e As EventArgs)
        Dim nRok = GetToolStripMenuItemRok(sender)
        If nRok = 0 Then
            ChyboveHlaseni("Neznámý rok statistiky MPSV.")
            Exit Sub
        End If
        ' Builds the procedure string from the Tag year, for example "spKontrolaPohlavi2016 2021".
        ZobrazReport(New rptKontrolaPohlavi(""), $"spKontrolaPohlavi2016 {nRok}")
    End Sub
    Private Sub MPSV20XXKontrolaZamestnancu_Click(sender As Object, e As EventArgs)
        Dim nRok = GetToolStripMenuItemRok(sender)
        If nRok = 0 Then
            ChyboveHlaseni("Neznámý rok statistiky MPSV.")
            Exit Sub
        End If
        ' The year read from the Tag is used only for the zero check here.
        ZkontrolujZamestnanceMPSV2020(myContext)
    End Sub
    Private Sub MPSV20XXPodklady_Click(sender As Object, e As EventArgs)
        Dim nRok = GetToolStripMenuItemRok(sender)
        If nRok = 0 Then
            ChyboveHlaseni("Neznámý rok statistiky MPSV.")
            Exit Sub
        End If
        ' Unlike the fixed-year handlers, the 20XX procedures take the year as a parameter.
        ' OKPSLUZBA 10 with Tag 2021 gives rptMPSV2013_DS fed by "spMPSV20XXDS 2021", and the
        ' caption reads "Statistika MPSV 2021 (kontrolní sestava)".
        Dim o = ZentetroKonfigurace(myContext)

        Dim popisTiskove As String = $"Statistika MPSV {nRok} (kontrolní sestava)"

        Select Case o.OKPSLUZBA
            Case 8
                ZobrazReport(New rptMPSV2017_ODL(popisTiskove), $"spMPSV20XXODL {nRok}")
            Case 10
                ZobrazReport(New rptMPSV2013_DS(popisTiskove), $"spMPSV20XXDS {nRok}")
            Case 9
                ZobrazReport(New rptMPSV2013_CDS(popisTiskove), $"spMPSV20XXCDS {nRok}")
            Case 3
                ZobrazReport(New rptMPSV2013_OA(popisTiskove), $"spMPSV20XXOA {nRok}")
            Case 4
                ZobrazReport(New rptMPSV2013_pecovatelska(popisTiskove), $"spMPSV20XX {nRok}")
            Case 15
                ZobrazReport(New rptMPSV2014_CHB(popisTiskove), $"spMPSV20XXCHB {nRok}")
            Case 5
                ZobrazReport(New rptMPSV2018_TP(popisTiskove), $"spMPSV20XXTP {nRok}")
            Case Else
                InformacniHlaseni($"Program není plně uzpůsoben pro export dat pro sociální službu '{o.OKPSLUZBA}'. Kontaktujte nás na telefonu 123 456 789, dohodneme další postup.")
        End Select
        ' As in the fixed-year handlers, ReportDD is shown and cleared after the Select, including
        ' after the Case Else message.
        ZobrazReport(ReportDD, True)
        ReportDD = Nothing
    End Sub
    Private Sub MPSV20XXPodkladyZam_Click(sender As Object, e As EventArgs)
        Dim nRok = GetToolStripMenuItemRok(sender)
        If nRok = 0 Then
            ChyboveHlaseni("Neznámý rok statistiky MPSV.")
            Exit Sub
        End If
        ' The year is passed on, so one employee print routine serves all runtime-built years.
        PrintPodkladyZamestnanciMPSV20XX(nRok)
    End Sub
    Private Sub MPSV20XXExport_Click(sender As Object, e As EventArgs)
        Dim nRok = GetToolStripMenuItemRok(sender)
        If nRok = 0 Then
            ChyboveHlaseni("Neznámý rok statistiky MPSV.")
            Exit Sub
        End If
        ' Fills NULL OKPCILOVA with 24 and NULL NAROZENDNE with 1 January 1940 in KLIENT, then
        ' exports for the Tag year.
        Dim c As DDataContext = GetContext(False)
        ExecuteActionCommand(c, "UPDATE KLIENT SET OKPCILOVA = 24 WHERE OKPCILOVA IS NULL", True)
        ExecuteActionCommand(c, "UPDATE KLIENT SET NAROZENDNE = '1940-01-01' WHERE NAROZENDNE IS NULL", True)
        DoIT(nRok)
    End Sub
    Private Sub MPSV20XXExportZam_Click(sender As Object, e As EventArgs)
        Dim nRok = GetToolStripMenuItemRok(sender)
        If nRok = 0 Then
            ChyboveHlaseni("Neznámý rok statistiky MPSV.")
            Exit Sub
        End If
        ' The employee export receives the Tag year, as the fixed-year items pass their own year.
        CreateStatistikaMPSVZamestnanci(nRok)
    End Sub

    Private Sub PoObcíchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PoObcíchToolStripMenuItem.Click
        ' The dialog is modal, so DatumOd and DatumDo are read only after it closes. Any result
        ' other than Cancel, including OK or a closed window, goes on to build the report.
        Dim F As New frmObdobiLib
        F.ShowDialog()
        If F.DialogResult <> Windows.Forms.DialogResult.Cancel Then
            Dim report = New rptUkonyPoObcich
            ' The two dates are formatted by SQLDate and placed into the {0} and {1} slots of the
            ' procedure call text.
            report.SetDataSourceSQL("spUkonyPodleObci {0}, {1}", SQLDate(F.DatumOd), SQLDate(F.DatumDo))
            ZobrazReport(report, True)
        End If
        ' The dialog is disposed on both paths, after its dates have been read.
        F.Dispose()
    End Sub
    Private Sub PoOkrscíchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PoOkrscíchToolStripMenuItem.Click
        ' Tisková sestava Úkony podle okrsků (varianta B)
        Try
            ' Any exception from opening the form is shown to the user as an error message.
            frmUkonyPoOkrscich.Show()
        Catch ex As Exception
            ' Only the message text is shown, not the stack trace, and this happens outside the
            ' IDE too.
            ChyboveHlaseni(ex.Message)
        End Try
    End Sub
    Private Sub PoOkrscíchAKlientechToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PoOkrscíchAKlientechToolStripMenuItem.Click
        TiskUkonuPoOkrscichAKlientech()
    End Sub
    Private Sub PodleZkratekToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PodleZkratekToolStripMenuItem.Click
        UkonyPodleZkratek()
    End Sub
    Private Sub SouhrnněToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SouhrnněToolStripMenuItem.Click
        ' Souhrnne is set on the form's default instance before Show. The other handler that shows
        ' this form does not set the property.
        frmUkonyPoOkrscich.Souhrnne = True
        frmUkonyPoOkrscich.Show()
    End Sub

End Class
