' Shows desktop alerts for incoming messages and event reminders, and sends the main window's menu
' and toolbar clicks to the agendas and tools they open. A message record of type SpMsgAlertResult
' is shown either as a popup alert (ShowAlertMsg) or as a modal dialog (ShowModalMsg). Either
' route can open the event detail form and mark the subscription as read through
' messenger.OdberPrecteno. InitScheduler builds an in-memory scheduler storage from a list of
' event records, and UpdateScheduler later adds or edits single appointments in it, so
' InitScheduler has to run first. The storage's ReminderAlert handler shows a count alert and the
' notification form. Most agenda menu items check a right with JePravo before calling
' NahrajAgendu.
Imports DevExpress.XtraScheduler
Imports System.Data.Linq.SqlClient
Imports DevExpress.XtraBars.Alerter
Imports Newtonsoft.Json
Imports GrapeCity.ActiveReports

Partial Friend Class frmStart
    Inherits System.Windows.Forms.Form


#Region "Definice proměnných"
#End Region
#Region "zpravy"
    ''' <summary>
    ''' Handles both alert buttons. "btnOpen" opens the event inbox. "btnOpenMsq" reads the
    ''' SpMsgAlertResult that ShowAlertMsg stored in the alert's Tag, opens that event's detail
    ''' form, and then marks the subscription as read. Any exception, including a failed cast, is
    ''' swallowed, so a click then does nothing.
    ''' </summary>
    Private Sub altMessaging_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Alerter.AlertButtonClickEventArgs) Handles altMessaging.ButtonClick
        Try

            If e.ButtonName = "btnOpen" Then
                UdálostiToolStripMenuItem_Click(sender, e)

            ElseIf e.ButtonName = "btnOpenMsq" Then
                Dim line As SpMsgAlertResult
                ' ShowNotificationMsg does not change the button's visibility and sets no Tag, so
                ' its alerts can still show btnOpenMsq after a message alert. This check makes
                ' such a click do nothing.
                If TryCast(e, DevExpress.XtraBars.Alerter.AlertClickEventArgs).Info.Tag IsNot Nothing Then
                    line = TryCast(TryCast(e, DevExpress.XtraBars.Alerter.AlertClickEventArgs).Info.Tag, SpMsgAlertResult)
                    Dim frm = New frmUdalostUser With {.ID = line.ID}
                    frm.Show()
                    messenger.OdberPrecteno(line.ODBER_ID, True)
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Shows a plain title and text alert with the "posta" image. The parameters are untyped, so
    ''' any objects accepted by the AlertInfo constructor can be passed.
    ''' </summary>
    Private Sub ShowAlert(ByVal nadpis, ByVal text)

        Try
            Dim info As DevExpress.XtraBars.Alerter.AlertInfo
            info = New DevExpress.XtraBars.Alerter.AlertInfo(nadpis, text)
            info.Image = Me.imgMessaging.Images("posta")
            ' All alerts from altMessaging share one Buttons collection, so each Show method sets
            ' this button's visibility just before showing. No record is attached here, so the
            ' button is hidden.
            Me.altMessaging.Buttons("btnOpenMsq").Visible = False
            Me.altMessaging.Show(Me, info)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' msg must be an SpMsgAlertResult, because DirectCast throws on any other type and the Catch
    ''' then drops the alert. ZAVAZNOST picks the image by name: for example, 3 gives
    ''' "exclamation3". A value outside 1 to 5, such as 0 or 6, leaves the alert without an image.
    ''' </summary>
    Private Sub ShowAlertMsg(msg As Object)
        Try
            Dim sazba As SpMsgAlertResult = DirectCast(msg, SpMsgAlertResult)
            Dim info As DevExpress.XtraBars.Alerter.AlertInfo
            info = New DevExpress.XtraBars.Alerter.AlertInfo(sazba.PREDMET, sazba.BODY)
            With info
                If sazba.ZAVAZNOST >= 1 And sazba.ZAVAZNOST <= 5 Then
                    .Image = Me.imgMessaging.Images("exclamation" & sazba.ZAVAZNOST)
                End If
                .HotTrackedText = "(zobrazit detaily)"
                ' The record is kept in Tag so that altMessaging_ButtonClick can open this event
                ' and mark its subscription as read.
                .Tag = sazba
            End With
            Me.altMessaging.Buttons("btnOpenMsq").Visible = True
            Me.altMessaging.Show(Me, info)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the message in a modal dialog. OK opens the event detail and marks the subscription as
    ''' read. Retry opens the inbox without marking anything. Any other result does nothing.
    ''' </summary>
    Private Sub ShowModalMsg(msg As Object)
        Try
            Dim vysledek As DialogResult
            Dim sazba As SpMsgAlertResult = DirectCast(msg, SpMsgAlertResult)
            vysledek = (New frmDialogUdalost(sazba)).ShowDialog(Me)
            Select Case vysledek
                Case DialogResult.OK
                    Dim frm = New frmUdalostUser With {.ID = sazba.ID}
                    frm.Show()
                    messenger.OdberPrecteno(sazba.ODBER_ID, True)
                Case DialogResult.Retry
                    UdálostiToolStripMenuItem_Click(Nothing, Nothing)
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' msg is converted with CInt, so it is expected to be a count, as passed by the ReminderAlert
    ''' handler. For example, 3 due reminders give the text "Počet připomenutých událostí: 3".
    ''' </summary>
    Private Sub ShowNotificationMsg(msg As Object)
        Try
            Dim pocet = CInt(msg)
            Dim info As DevExpress.XtraBars.Alerter.AlertInfo
            info = New DevExpress.XtraBars.Alerter.AlertInfo("Připomenutí události", $"Počet připomenutých událostí: {pocet}")
            info.Image = Me.imgMessaging.Images("zvonek")
            info.HotTrackedText = "(zobrazit události)"
            Me.altMessaging.Show(Me, info)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' WithEvents ties SchedulerStorage_ReminderAlert to whichever instance is currently assigned,
    ''' so a new instance from InitScheduler keeps the handler. No scheduler view is attached here,
    ''' so the storage works only as a source of reminders.
    ''' </summary>
    Private WithEvents SchedulerStorage As DevExpress.XtraScheduler.SchedulerStorage

    ''' <summary>
    ''' Replaces the whole storage with a new one built from data, which drops all appointments from
    ''' the previous call. A call from a worker thread is sent back to the UI thread through Invoke
    ''' before any work is done.
    ''' </summary>
    Private Sub InitScheduler(data As List(Of SpMsgAlertResult))

        Try

            If InvokeRequired Then
                Invoke(Sub() InitScheduler(data))
                Return
            End If

            SchedulerStorage = New DevExpress.XtraScheduler.SchedulerStorage()
            ' These mappings let each appointment carry the event ID and subscription ID.
            ' UpdateScheduler looks up appointments by "ID", and ODBER_ID identifies the
            ' subscription to mark as read.
            SchedulerStorage.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("ID", "ID"))
            SchedulerStorage.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("ODBER_ID", "ODBER_ID"))
            Dim appointments As System.Collections.Generic.List(Of Appointment) = New List(Of Appointment)

            For Each Udalost In data
                Dim appointment As Appointment = SchedulerStorage.CreateAppointment(AppointmentType.Normal)

                With appointment
                    .CustomFields("ID") = Udalost.ID
                    .CustomFields("ODBER_ID") = Udalost.ODBER_ID
                    .Subject = Udalost.PREDMET
                    .Description = Udalost.BODY
                    .Start = Udalost.DATUM_UDALOSTI
                    ' Every appointment lasts a fixed hour, because only the start date comes from
                    ' the record.
                    .End = .Start.AddHours(1)
                    Dim reminder As Reminder = .CreateNewReminder()
                    ' NOTIFIKACE is read as ticks before the start. For example, 36,000,000,000
                    ' ticks is one hour, so an event at 10:00 alerts at 9:00.
                    reminder.AlertTime = .Start.AddTicks(-Udalost.NOTIFIKACE)
                    .Reminders.Add(reminder)
                End With

                appointments.Add(appointment)
            Next

            ' Adding the list between BeginUpdate and EndUpdate applies all appointments in one
            ' batch.
            SchedulerStorage.BeginUpdate()
            SchedulerStorage.Appointments.AddRange(appointments.ToArray())
            SchedulerStorage.EndUpdate()
            ' Asks the storage to check reminders immediately, so reminders already due fire now
            ' rather than on a later check.
            SchedulerStorage.TriggerAlerts()

        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Keeps one event's appointment in line with an edited record. It returns without touching the
    ''' storage if the event is dated before today, if the current user has no subscription, or if
    ''' the subscription has no NOTIFIKACE. For example, an event dated yesterday is ignored.
    ''' </summary>
    Public Sub UpdateScheduler(u As MSG_UDALOST)

        Try

            If u.DATUM_UDALOSTI < Now.Date Then
                Return
            End If

            ' The subscription is matched by the current user name, and the first match wins when
            ' there are several.
            Dim odber As MSG_ODBER = u.MSG_ODBERs.Where(Function(f) f.UZIVATEL = UserName()).FirstOrDefault

            If odber Is Nothing Then
                Exit Sub
            End If

            If odber.NOTIFIKACE Is Nothing Then
                Return
            End If

            SchedulerStorage.BeginUpdate()


            ' Finds an existing appointment through the "ID" custom field set by InitScheduler or
            ' by an earlier call.
            Dim appointment As Appointment = SchedulerStorage.Appointments.Items.Where(Function(f) f.CustomFields("ID") = u.ID).FirstOrDefault

            If appointment Is Nothing Then
                appointment = SchedulerStorage.CreateAppointment(AppointmentType.Normal)
                ' A new appointment is added to the storage before its fields are filled in. This
                ' happens inside the BeginUpdate block, so the changes are applied together at
                ' EndUpdate.
                SchedulerStorage.Appointments.Add(appointment)

                With appointment
                    .CustomFields("ID") = u.ID
                    .CustomFields("ODBER_ID") = odber.ID
                    .Start = u.DATUM_UDALOSTI
                    .End = .Start.AddHours(1)

                End With
            Else
                ' An existing appointment takes the event's current date. Its reminders are rebuilt
                ' below, along with the subject and body.
                appointment.Start = u.DATUM_UDALOSTI
                appointment.End = appointment.Start.AddHours(1)
                appointment.Reminders.Clear()
            End If

            appointment.Subject = u.PREDMET
            appointment.Description = u.BODY
            If odber.NOTIFIKACE IsNot Nothing Then
                Dim reminder As Reminder = appointment.CreateNewReminder()
                ' The reminder offset is subtracted in ticks, just as in InitScheduler.
                reminder.AlertTime = appointment.Start.AddTicks(-odber.NOTIFIKACE)
                appointment.Reminders.Add(reminder)
            End If

            SchedulerStorage.EndUpdate()

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Raised when reminders fall due. It first shows a desktop alert with the number of due
    ''' notifications, then passes the event arguments to a frmNotifikace built with the storage as
    ''' its sender.
    ''' </summary>
    Private Sub SchedulerStorage_ReminderAlert(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.ReminderEventArgs) Handles SchedulerStorage.ReminderAlert
        Try
            ShowNotificationMsg(e.AlertNotifications.Count)
            'display the alert form  
            With New frmNotifikace(sender)
                .StartPosition = FormStartPosition.CenterScreen
                .OnReminderAlert(e)
            End With
        Catch ex As Exception

        End Try

    End Sub
#End Region
    ''' <summary>
    ''' Runs the disk backup on a separate thread so the menu click returns at once. The thread is
    ''' not awaited, and no exception from it is caught here.
    ''' </summary>
    Private Sub NaDiskToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NaDiskToolStripMenuItem.Click
        Dim drctr = New System.Threading.Thread(Sub()
                                                    Call ZalohovatNaDisk(False)
                                                End Sub)
        drctr.Start()
    End Sub

    ''' <summary>
    ''' Runs "spUdrzba" through ExecuteActionCommand on myContext. Any exception replaces the
    ''' success message with an error message.
    ''' </summary>
    Private Sub ÚdržbaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÚdržbaToolStripMenuItem.Click
        Try
            ' The completion message is shown only when the command finishes without an
            ' exception.
            ExecuteActionCommand(myContext, "spUdrzba", True)
            InformacniHlaseni("Údržba databáze byla provedena.")
        Catch ex As Exception
            ChyboveHlaseni("Údržba databáze se nezdařila.")
        End Try

    End Sub

    ''' <summary>
    ''' The Boolean returned by RestoreDatabase decides whether the success or the failure message
    ''' is shown.
    ''' </summary>
    Private Sub ObnovaDatToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ObnovaDatToolStripMenuItem.Click
        If RestoreDatabase() Then
            InformacniHlaseni("Obnova dat byla úspěšná")

        Else
            ChyboveHlaseni("Obnova dat byla neúspěšná")
        End If

    End Sub

    ''' <summary>
    ''' Prints only when the active MDI child is the form named "frmTisk". With no child, or any
    ''' other child, the click does nothing.
    ''' </summary>
    Private Sub TiskToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TiskToolStripMenuItem.Click
        If ActiveMdiChild IsNot Nothing Then
            If ActiveMdiChild.Name = "frmTisk" Then
                CType(ActiveMdiChild, frmTisk).viewer.Document.Print()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the default frmNoveHeslo instance modally.
    ''' </summary>
    Private Sub ZměnitHesloToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZměnitHesloToolStripMenuItem.Click
        frmNoveHeslo.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shared by the menu item and the toolbar button. No right is checked here before the users
    ''' agenda is loaded.
    ''' </summary>
    Private Sub UživateléToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UživateléToolStripMenuItem.Click, toolSpravaUzivatelu.Click
        NahrajAgendu(TypAgendy.Uzivatele, Nothing)

    End Sub

    ''' <summary>
    ''' The login, record and print history agendas all require the Spravce right. Without it,
    ''' JePravoChyboveHlaseni reports the missing right.
    ''' </summary>
    Private Sub HistoriePřihlášeníToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HistoriePřihlášeníToolStripMenuItem.Click
        If JePravo(PravaEnum.Spravce, "") Then
            NahrajAgendu(TypAgendy.HistoriePrihlaseni, Nothing)
        Else
            JePravoChyboveHlaseni(PravaEnum.Spravce)
        End If
    End Sub

    Private Sub HistorieZáznamůToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HistorieZáznamůToolStripMenuItem.Click
        If JePravo(PravaEnum.Spravce, "") Then
            NahrajAgendu(TypAgendy.HistorieZaznamu, Nothing)
        Else
            JePravoChyboveHlaseni(PravaEnum.Spravce)
        End If
    End Sub

    Private Sub HistorieTiskuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HistorieTiskuToolStripMenuItem.Click
        If JePravo(PravaEnum.Spravce, "") Then
            NahrajAgendu(TypAgendy.HistorieTisku, Nothing)
        Else
            JePravoChyboveHlaseni(PravaEnum.Spravce)
        End If
    End Sub

    ''' <summary>
    ''' Each click creates and shows a new, modeless inbox window.
    ''' </summary>
    Private Sub UdálostiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UdálostiToolStripMenuItem.Click

        With New frmSchranka
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' End stops the process right after Close, even if closing the form is cancelled.
    ''' </summary>
    Private Sub KonecToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KonecToolStripMenuItem.Click
        Me.Close()
        End
    End Sub

    ''' <summary>
    ''' The edit commands send keystrokes with SendKeys to whatever control has focus: ^ stands for
    ''' Ctrl, and {DEL} for the Delete key.
    ''' </summary>
    Private Sub VyjmoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VyjmoutToolStripMenuItem.Click
        SendKeys.Send("^X")
    End Sub

    Private Sub KopírovatToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KopírovatToolStripMenuItem.Click
        SendKeys.Send("^C")
    End Sub

    Private Sub VložitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VložitToolStripMenuItem.Click
        SendKeys.Send("^V")
    End Sub

    Private Sub OdstranitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OdstranitToolStripMenuItem.Click
        SendKeys.Send("{DEL}")
    End Sub

    ''' <summary>
    ''' The clicked item is passed on to the helper.
    ''' </summary>
    Private Sub PanelNástrojůToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PanelNástrojůToolStripMenuItem.Click
        ZobrazCiSkryjPanelNastroju(sender)
    End Sub

    Private Sub StavovýŘádekToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StavovýŘádekToolStripMenuItem.Click
        ZobrazCiSkryjStavovyRadek(sender)
    End Sub

    Private Sub KlientiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KlientiToolStripMenuItem.Click, toolKlienti.Click
        If JePravo(PravaEnum.Klienti, "") Then
            NahrajAgendu(TypAgendy.Klienti, Nothing)
        Else
            JePravoChyboveHlaseni(PravaEnum.Klienti)
        End If
    End Sub

    Private Sub Klienti2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Klienti2ToolStripMenuItem.Click
        If JePravo(PravaEnum.Klienti, "") Then
            With New frmTabulka3
                ' It joins the main window before it is shown: Mono raises Load again when Load does so, and the second
                ' Load's workers, which closing doesn't stop, then call Invoke on the closed window (the program ended).
                .MdiParent = Me
                .Show()
            End With
        Else
            JePravoChyboveHlaseni(PravaEnum.Klienti)
        End If
    End Sub

    Private Sub PnPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PnPToolStripMenuItem.Click
        If JePravo(PravaEnum.Klienti, "") Then
            NahrajAgendu(TypAgendy.Zavislost, Nothing)
        Else
            JePravoChyboveHlaseni(PravaEnum.Klienti)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the client handlers, this and several later handlers report missing rights with
    ''' InformacniHlaseni instead of JePravoChyboveHlaseni. They also swallow any exception.
    ''' </summary>
    Private Sub KontaktyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KontaktyToolStripMenuItem.Click
        Try
            If JePravo(PravaEnum.Kontakty, "") Then
                NahrajAgendu(TypAgendy.Kontakty, Nothing)
            Else
                InformacniHlaseni("Nemáte odpovídající práva pro zobrazení kontaktů.")
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub PracovníciToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PracovníciToolStripMenuItem.Click, toolPracovnici.Click
        Try
            If JePravo(PravaEnum.Pracovnici, "") Then
                NahrajAgendu(TypAgendy.Pracovnici, Nothing)
            Else
                InformacniHlaseni("Nemáte odpovídající práva pro zobrazení záznamů.")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SměnyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SměnyToolStripMenuItem.Click
        Try
            If JePravo(PravaEnum.LidskeZdroje, "") Then
                NahrajAgendu(TypAgendy.Smeny, Nothing)
            Else
                InformacniHlaseni("Nemáte odpovídající práva pro zobrazení záznamů.")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PlánKlientůToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PlánKlientůToolStripMenuItem.Click
        Try
            If JePravo(PravaEnum.LidskeZdroje, "") Then
                NahrajAgendu(TypAgendy.PlanKlienti, Nothing)
            Else
                InformacniHlaseni("Nemáte odpovídající práva pro zobrazení záznamů.")
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The cloud check comes first, so without cloud the dialog is shown and the rights check never
    ''' runs.
    ''' </summary>
    Private Sub SměnyVizualizaceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SměnyVizualizaceToolStripMenuItem.Click
        Try
            If Not Cloud.IsCloud() Then
                Cloud.ZobrazDialogNemasCloud("")
                Return
            End If

            If JePravo(PravaEnum.LidskeZdroje, "") Then

                With New frmSmenyVizualizace
                    .Show()

                End With
            Else
                InformacniHlaseni("Nemáte odpovídající práva pro zobrazení záznamů.")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub VzdelavaniToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VzdelavaniToolStripMenuItem.Click
        Try
            If JePravo(PravaEnum.Pracovnici, "") Then
                NahrajAgendu(TypAgendy.VzdelavaciAktivita, Nothing)
            Else
                InformacniHlaseni("Nemáte odpovídající práva pro zobrazení záznamů.")
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads the agenda with no rights check.
    ''' </summary>
    Private Sub CizíStrávníciToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CizíStrávníciToolStripMenuItem.Click, ToolStripButtonCizi.Click
        NahrajAgendu(TypAgendy.Civilisti, Nothing)
    End Sub

    Private Sub KontrolyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KontrolyToolStripMenuItem.Click, toolKontroly.Click
        Try
            If JePravo(PravaEnum.Kontroly, "") Then
                NahrajAgendu(TypAgendy.Kontroly, Nothing)
            Else
                InformacniHlaseni("Nemáte odpovídající práva pro zobrazení záznamů.")
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub TestySoběstačnostiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TestySoběstačnostiToolStripMenuItem.Click, ToolStripButtonTestySobestacnosti.Click
        If JePravo(PravaEnum.Klienti, "") Then
            NahrajAgendu(TypAgendy.TestySobestacnosti, Nothing)
        Else
            JePravoChyboveHlaseni(PravaEnum.Klienti)
        End If

    End Sub

    Private Sub StížnostiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StížnostiToolStripMenuItem.Click, ToolStripButtonStiznosti.Click
        Try
            If JePravo(PravaEnum.Stiznosti, "") Then
                NahrajAgendu(TypAgendy.Stiznosti, Nothing)
            Else
                InformacniHlaseni("Nemáte odpovídající práva pro zobrazení stížností.")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub IPPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IPPToolStripMenuItem.Click
        Try
            If JePravo(PravaEnum.STANDARDY, "") Then
                NahrajAgendu(TypAgendy.IPP, Nothing)
            Else
                JePravoChyboveHlaseni(PravaEnum.STANDARDY)
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub KnihaŠetřeníToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KnihaŠetřeníToolStripMenuItem.Click, toolSetreni.Click
        Try
            If JePravo(PravaEnum.Setreni, "") Then
                NahrajAgendu(TypAgendy.Setreni, Nothing)
            Else
                InformacniHlaseni("Nemáte odpovídající práva pro zobrazení Šetření")
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Loads the agenda with no rights check.
    ''' </summary>
    Private Sub KnihaDPSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KnihaDPSToolStripMenuItem.Click, toolKnihaDPS.Click
        NahrajAgendu(TypAgendy.KnihaDPS, Nothing)
    End Sub

    ''' <summary>
    ''' Requires exactly one OKP record: zero or several give an error and stop. The provider's
    ''' OKPSLUZBA must then be one of the services listed in KSSOBLASTs. For example, provider
    ''' service 7 against listed services {2, 5} gives the "not possible" message. Only after both
    ''' checks does the Klienti right decide.
    ''' </summary>
    Private Sub KSSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KSSToolStripMenuItem.Click, ToolStripButtonKSS.Click

        Dim context As DDataContext = GetContext(True)

        Dim ok As ZENTETRO

        If context.OKPs.Count = 1 Then
            ok = context.OKPs.First()

        ElseIf context.OKPs.Count = 0 Then
            ChyboveHlaseni("Nemohu zobrazit agendu 'Karty sociálních služeb', protože není nastaven OK-Poskytovatel. (viz nabídka Nastavení -> OK-Poskytovatel )")
            Exit Sub
        Else
            ChyboveHlaseni("Nemohu zobrazit agendu 'Karty sociálních služeb', protože je nastaveno více OK-Poskytovatelů. (viz nabídka Nastavení -> OK-Poskytovatel )")
            Exit Sub
        End If

        ' Builds the distinct set of services that support the agenda, and the provider's service
        ' is checked against it.
        Dim zentetroSluzby As Integer() = (From f In context.KSSOBLASTs Select f.OKPSLUZBA).Distinct.ToArray

        If zentetroSluzby.Contains(ok.OKPSLUZBA) = False Then
            ' The provider name falls back to an empty string when no OKPSLUZBY record is linked.
            InformacniHlaseni($"Pro poskytovatele: '{If(ok.OKPSLUZBY Is Nothing, "", ok.OKPSLUZBY.NAZEV)}' není možné používat agendu 'Karty sociálních služeb'.")
            Exit Sub
        End If

        If JePravo(PravaEnum.Klienti, "") Then
            NahrajAgendu(TypAgendy.KSS, Nothing)
        Else
            JePravoChyboveHlaseni(PravaEnum.Klienti)
        End If

    End Sub

    Private Sub DokumentyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DokumentyToolStripMenuItem.Click
        Try
            If JePravo(PravaEnum.Dokumenty, "") Then
                NahrajAgendu(TypAgendy.Dokumenty, Nothing)
            Else
                InformacniHlaseni("Nemáte odpovídající práva pro zobrazení Dokumentů.")
            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Shows the default frmBeginDen instance with no rights check, and swallows any exception.
    ''' </summary>
    Private Sub DenníObjednávkaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DenníObjednávkaToolStripMenuItem.Click
        Try
            frmBeginDen.Show()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Both the menu planner and the route organizer require the Uctovani right and open default
    ''' form instances.
    ''' </summary>
    Private Sub JídelníčekToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JídelníčekToolStripMenuItem.Click
        If JePravo(PravaEnum.Uctovani, "") Then
            frmJidelnicek.Show()
        Else
            JePravoChyboveHlaseni(PravaEnum.Uctovani)
        End If
    End Sub

    Private Sub OrganizátorTrasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OrganizátorTrasToolStripMenuItem.Click
        If JePravo(PravaEnum.Uctovani, "") Then
            frmOrgTras.Show()
        Else
            JePravoChyboveHlaseni(PravaEnum.Uctovani)
        End If
    End Sub


End Class
