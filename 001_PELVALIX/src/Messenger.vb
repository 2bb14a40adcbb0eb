' Records events in the messaging tables, manages the per-user subscription rows attached to them,
' and exports selected events as an iCalendar file. Creating an event builds an MSG_UDALOST with
' one MSG_ODBER for the current user and optional MSG_INVOLVE links, and all of them go to the
' database in one save. The subscription and deletion methods each open their own context through
' mod9.GetContext, look the row up by ID and save. Export reads the events by ID, builds a
' calendar, serializes it once and then lets a dialog decide where the text is written.
Imports System.IO
Imports System.Text
Imports Ical.Net
Imports Ical.Net.Serialization
Imports Ical.Net.DataTypes
Imports Ical.Net.CalendarComponents

Public Class Messenger

        ''' <summary>
        ''' Vytvoří systémovou událost pro přihlášeného uživatele.
        ''' </summary>
        ''' <param name="datumUdalosti">datum a čas události, ke kterému se vztahuje</param>
        ''' <param name="predmet">text předmětu, který se zobrazuje v notifikační řádce</param>
        ''' <param name="body">text vlastní zprávy (zobrazuje se v detailu)</param>
        ''' <param name="tykaSe">Entity (business objekty)</param>
        ''' <param name="zavaznost">Závažnost zprávy (1-5)</param>
        Sub VytvorSysUdalost(
            ByVal myContext As DDataContext, ByVal datumUdalosti As Date,
        ByVal predmet As String,
        ByVal body As String,
        Optional ByVal tykaSe() As BaseBusiness = Nothing,
        Optional ByVal zavaznost As Integer = 1)

            ' Any exception, including a failed save, is swallowed here. The message is shown only
            ' when modStart.IsIDE returns True, so callers get no signal that the event was not
            ' stored.
            Try
                ' Zprávu zasílám pouze uživateli, který existuje v tabulce OBEDY
                Dim kum = modul.UserName
                ' The event is created only if a row in OBEDies has NAZEV equal to the current
                ' user name. With no match, the method returns without saving or showing anything.
                Dim uziv = (From u In myContext.OBEDies
                            Where u.NAZEV = kum
                            Select u).FirstOrDefault
                If uziv IsNot Nothing Then

                    'založím událost (bez ní jsou odběry zbytečné)
                    Dim udalost As New MSG_UDALOST
                    'založím automatický odběr zasílaný sobě
                    Dim odber As New MSG_ODBER
                    'vyplním hlavičku události
                    udalost.DATUM_VYTVORENI = Now
                    udalost.DATUM_UDALOSTI = datumUdalosti
                    udalost.ZAVAZNOST = zavaznost
                    udalost.PREDMET = predmet
                    udalost.BODY = body
                    udalost.ORIGIN = False
                    ' The subscriber is the matched row's NAZEV, which is the current user, and
                    ' SEVERITY is fixed at 0 for this automatic self-subscription.
                    odber.UZIVATEL = uziv.NAZEV
                    odber.SEVERITY = 0
                    ' Adding the subscription and involvement rows to the new event's collections
                    ' lets the single InsertOnSubmit below insert them together with the event.
                    udalost.MSG_ODBERs.Add(odber)
                    'pokud se týká nějakých business objektů
                    If tykaSe IsNot Nothing Then
                        For Each o In tykaSe
                            If o IsNot Nothing Then
                                Dim ob As New MSG_INVOLVE
                                ' Each non-null entity is recorded by its runtime type name and by
                                ' its ID property, read through reflection. If a type has no
                                ' public ID property, GetProperty returns Nothing and the call
                                ' throws. The outer Catch then drops the whole event.
                                ob.ENTITA = o.GetType.Name
                                ob.ENTITA_ID = CInt(o.GetType.GetProperty("ID").GetValue(o, Nothing))
                                udalost.MSG_INVOLVEs.Add(ob)
                            End If
                        Next
                    End If
                    'zapíšu
                    myContext.MSG_UDALOSTs.InsertOnSubmit(udalost)
                    ' The confirmation message is shown only if SaveToDB returns without throwing.
                    mod9.SaveToDB(myContext, True, False)
                    modul.InformacniHlaseni("Událost byla uložena.")
                End If
            Catch ex As Exception
                If modStart.IsIDE() Then
                    modul.ChyboveHlaseni(ex.Message)
                End If
            End Try

        End Sub

        ''' <summary>
        ''' Nastaví nebo smaže parametr PŘEČTENO 
        ''' </summary>
        ''' <param name="id">ID záznamu</param>
        ''' <param name="precteno">Požadovaná hodnota </param>
        Sub OdberPrecteno(ByVal id As Integer, ByVal precteno As Boolean)

            ' An id of 0 is treated as no record. The same guard appears in every subscription and
            ' deletion method, and an unknown id is also ignored after FindByID.
            If id <> 0 Then
                Dim myContext = mod9.GetContext(False)
                Dim odber = mod9.FindByID(Of MSG_ODBER)(id, myContext)
                If odber IsNot Nothing Then
                    odber.PRECTENO = precteno
                    ' Marking as read stamps the current time, and unmarking clears it, so the
                    ' time matches the flag.
                    If precteno Then
                        odber.PRECTENO_KDY = Now
                    Else
                        odber.PRECTENO_KDY = Nothing
                    End If
                    Dim pcn As String
                    Try
                        ' The machine name is cut to at most 30 characters, and Strings.Left
                        ' returns shorter names unchanged. If the name cannot be read, the
                        ' location is an empty string.
                        pcn = Strings.Left(Environment.MachineName, 30)
                    Catch ex As InvalidOperationException
                        pcn = ""
                    End Try
                    ' The location is stored only while the flag is True and is reset to an empty
                    ' string when it is cleared.
                    If precteno Then
                        odber.PRECTENO_KDE = pcn
                    Else
                        odber.PRECTENO_KDE = ""
                    End If

                    mod9.SaveToDB(myContext, True, False)
                End If
            End If

        End Sub

        ''' <summary>
        ''' Nastaví nebo smaže parametr HVĚZDIČKA
        ''' </summary>
        ''' <param name="id">ID záznamu</param>
        ''' <param name="hvezdicka">Požadovaná hodnota</param>
        Sub OdberHvezdicka(ByVal id As Integer, ByVal hvezdicka As Boolean)

            If id <> 0 Then
                Dim myContext = mod9.GetContext(False)
                Dim odber = mod9.FindByID(Of MSG_ODBER)(id, myContext)
                If odber IsNot Nothing Then
                    odber.HVEZDICKA = hvezdicka
                    mod9.SaveToDB(myContext, True, False)
                End If
            End If

        End Sub

        ''' <summary>
        ''' Smaže odběr
        ''' </summary>
        ''' <param name="id">ID záznamu</param>
        Sub OdberSmazat(ByVal id As Integer)

            If id <> 0 Then
                Dim myContext = mod9.GetContext(False)
                Dim odber = mod9.FindByID(Of MSG_ODBER)(id, myContext)
                If odber IsNot Nothing Then
                    ' Only the subscription row is deleted here. Its MSG_UDALOST row is not
                    ' touched.
                    myContext.MSG_ODBERs.DeleteOnSubmit(odber)
                    mod9.SaveToDB(myContext, True, False)
                End If
            End If

        End Sub

        ''' <summary>
        ''' Smaže událost.
        ''' </summary>
        ''' <param name="id">ID záznamu</param>
        Sub UdalostSmazat(ByVal id As Integer)

            If id <> 0 Then
                Dim myContext = mod9.GetContext(False)
                Dim udalost = mod9.FindByID(Of MSG_UDALOST)(id, myContext)
                If udalost IsNot Nothing Then
                    myContext.MSG_UDALOSTs.DeleteOnSubmit(udalost)
                    mod9.SaveToDB(myContext, True, False)
                End If
            End If

        End Sub

        ''' <summary>
        ''' Exportuje vybrané události do formátu iCal.
        ''' </summary>
        Public Sub ExportDoiCal(ByVal myIDs As List(Of Integer))

            Dim udalosti As New Ical.Net.Calendar
            Dim udalost As Ical.Net.CalendarComponents.CalendarEvent

            Dim cisel As Ical.Net.Serialization.CalendarSerializer
            Dim ics As String

            Dim myContext = mod9.GetContext(True)
            ' LINQ to SQL translates Contains on the list into an SQL IN filter. IDs without a row
            ' are ignored, and an empty list yields no events, but the dialog is still shown.
            Dim zaznamy = (From u In myContext.MSG_UDALOSTs
                           Where myIDs.Contains(u.ID)).ToList
            Dim mesto As String = ""

            ' The location put on every exported event comes from the first workplace ordered by
            ' ID. If its MESTO is empty, the most frequent MESTO among KLIENT rows is used
            ' instead. Any failure in this lookup leaves the location as an empty string.
            Try
                ' Pokusím se načíst město z prvního pracoviště
                Dim klienty = (From p In myContext.PRACOVISTEs Order By p.ID Select New With {p.NAZEV, p.MESTO}).FirstOrDefault
                If klienty IsNot Nothing Then
                    If String.IsNullOrEmpty(klienty.MESTO) Then
                        ' Město není zadáno. Zkusím načíst nejčastěji používané město klientů
                        mesto = myContext.ExecuteQuery(Of String)("select top 1 MESTO from KLIENT group by MESTO order by COUNT (*) desc").SingleOrDefault
                        If mesto Is Nothing Then mesto = ""
                    Else
                        ' Pokud je město vyplněno, vezmu ho z prvního pracoviště
                        mesto = klienty.MESTO
                    End If
                Else
                    mesto = ""
                End If
            Catch ex As Exception
                ' Město se nepodařilo najít
            End Try
            For Each zaznam In zaznamy
                udalost = New CalendarEvent
                With udalost
                    .Start = New CalDateTime(zaznam.DATUM_UDALOSTI)
                    ' Start and end are the same instant, so each exported event has zero
                    ' duration.
                    .End = New CalDateTime(zaznam.DATUM_UDALOSTI) ' We do not have a syntax so far, how to define an "end time".
                    .Summary = String.Format("Událost - '{0}'", zaznam.PREDMET)
                    .IsAllDay = False
                    ' Severity 1 to 5 is inverted onto iCalendar priority, where 1 is highest. For
                    ' example, severity 5 becomes 1, severity 3 becomes 5 and severity 1 becomes
                    ' 9. Any other value leaves Priority unset.
                    Select Case zaznam.ZAVAZNOST
                        Case 1 : .Priority = 9
                        Case 2 : .Priority = 7
                        Case 3 : .Priority = 5
                        Case 4 : .Priority = 3
                        Case 5 : .Priority = 1
                    End Select
                    .Description = zaznam.BODY
                    .Location = mesto

                    Dim alarm As New Ical.Net.CalendarComponents.Alarm
                    alarm.Action = "DISPLAY"
                    alarm.Description = "Připomenutí před událostí"
                    ' The trigger is minus ten minutes relative to the start, so the display alarm
                    ' fires ten minutes before the event. Repeat = 1 requests one further
                    ' repetition.
                    alarm.Trigger = New Ical.Net.DataTypes.Trigger(New System.TimeSpan(0, -10, 0))
                    alarm.Repeat = 1
                    .Alarms.Add(alarm)
                End With
                udalosti.Events.Add(udalost)
            Next

            cisel = New CalendarSerializer()
            ' The calendar is serialized once before the dialog, so both save paths write
            ' identical text.
            ics = cisel.SerializeToString(udalosti)

            ' The dialog receives the event count. OK leads to a file chooser, and Retry saves
            ' next to the executable and opens the file. Any other result writes nothing.
            Dim frm = New frmUdalostExport(zaznamy.Count)
            Select Case frm.ShowDialog
                Case Windows.Forms.DialogResult.OK
                    ' Klasický export, nechám vybrat složku
                    Dim exportnidialog1 As New Windows.Forms.SaveFileDialog
                    Dim filepath1 = String.Format("udalosti_kalendar_{0:yyyy-MM-dd}.ics", Today)
                    exportnidialog1.FileName = filepath1
                    exportnidialog1.Filter = "Soubor formátu iCal (*.ics)|*.ics"
                    exportnidialog1.RestoreDirectory = True
                    If exportnidialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Try
                            ' Write failures are reported to the user.
                            File.WriteAllText(exportnidialog1.FileName, ics, Encoding.UTF8)
                        Catch ex As Exception
                            modul.ChyboveHlaseni(ex.Message)
                        End Try
                    End If

                Case Windows.Forms.DialogResult.Retry
                    Try
                        ' Uložení do složky aplikace a otevření
                        Dim filepath2 = String.Format("udalosti_kalendar_{0:yyyy-MM-dd}.ics", Today)
                        ' The file name depends only on today's date, so a second export on the
                        ' same day overwrites the earlier file in the startup folder, because
                        ' WriteAllText replaces existing content.
                        Dim fullpath = Path.Combine(Windows.Forms.Application.StartupPath, filepath2)
                        File.WriteAllText(fullpath, ics, Encoding.UTF8)
                        ' The file is written; a missing program for .ics is not reported.
                        Try
                            ' Process.Start on a file path hands the file to whatever program is
                            ' associated with the .ics extension.
                            System.Diagnostics.Process.Start(fullpath)
                        Catch
                        End Try
                    Catch ex As Exception
                        modul.ChyboveHlaseni(ex.Message)
                    End Try
            End Select
            ' A form shown with ShowDialog is not disposed when it closes, so it is released
            ' explicitly here.
            frm.Dispose()


        End Sub

    End Class
