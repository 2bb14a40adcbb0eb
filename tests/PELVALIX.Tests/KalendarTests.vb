Imports System.IO
Imports System.Windows.Forms
Imports PELVALIX
Imports Xunit

''' <summary>
''' The calendar export (Messenger.ExportDoiCal) through the Ical.Net stand-in: two events stored through the program's data layer
''' come out, after "Otevřít" in frmUdalostExport, as an iCalendar file next to the application.
''' </summary>
Public Class KalendarTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly sql As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
    End Sub

    <Fact>
    Public Sub TwoEventsAreExportedAsAnICalendarFileWithPriorityAndAlarm()
        Dim ok = False
        Assert.Empty(Dialogy.Zavirej(Sub() ok = mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password)))
        Assert.True(ok)

        ' as frmUdalostUser stores a new event: OnCreated fills the originator and dates, the form the rest
        Dim db = mod9.GetContext(True)
        Dim porada As New MSG_UDALOST With {.PREDMET = "Porada", .BODY = "Plán služeb", .ZAVAZNOST = 2, .ORIGIN = True,
                                             .DATUM_UDALOSTI = New Date(2026, 4, 14, 9, 30, 0)}
        Dim navsteva As New MSG_UDALOST With {.PREDMET = "Návštěva u klientky", .BODY = "Převaz", .ZAVAZNOST = 5, .ORIGIN = True,
                                               .DATUM_UDALOSTI = New Date(2026, 4, 15, 13, 0, 0)}
        ' an event needs at least one follower: the logged-in user, as VytvorSysUdalost adds him
        porada.MSG_ODBERs.Add(New MSG_ODBER With {.UZIVATEL = StandInServer.User})
        navsteva.MSG_ODBERs.Add(New MSG_ODBER With {.UZIVATEL = StandInServer.User})
        db.MSG_UDALOSTs.InsertOnSubmit(porada)
        db.MSG_UDALOSTs.InsertOnSubmit(navsteva)
        Assert.True(mod9.SaveToDB(db, True, False))

        ' "Otevřít" (Retry) saves the file next to the application (here the runner's folder, so it is removed) and opens it; on Mono
        ' without a program for .ics Process.Start throws and the export catches it
        Dim soubor = Path.Combine(Application.StartupPath, String.Format("udalosti_kalendar_{0:yyyy-MM-dd}.ics", Today))
        Dim ics As String
        Using hlidac As New Timer With {.Interval = 150}
            AddHandler hlidac.Tick, Sub()
                                        For Each f In Application.OpenForms.OfType(Of frmUdalostExport)().ToList()
                                            CType(f.Controls.Find("btnRun", True).Single(), Button).PerformClick()
                                        Next
                                    End Sub
            hlidac.Start()
            Call New Messenger().ExportDoiCal(New List(Of Integer) From {porada.ID, navsteva.ID})
            hlidac.Stop()
        End Using
        Try
            ics = File.ReadAllText(soubor)
        Finally
            File.Delete(soubor)
        End Try

        Assert.StartsWith("BEGIN:VCALENDAR" & vbCrLf, ics)
        Assert.EndsWith("END:VCALENDAR" & vbCrLf, ics)
        Assert.DoesNotContain(vbLf, ics.Replace(vbCrLf, ""))
        Dim udalosti = ics.Split({"BEGIN:VEVENT" & vbCrLf}, StringSplitOptions.None).Skip(1).ToList()
        Assert.Equal(2, udalosti.Count)
        Dim prvni = udalosti.Single(Function(u) u.Contains("SUMMARY:Událost - 'Porada'" & vbCrLf))
        Assert.Contains("DTSTART:20260414T093000" & vbCrLf, prvni)
        Assert.Contains("PRIORITY:7" & vbCrLf, prvni)
        Dim druha = udalosti.Single(Function(u) u.Contains("SUMMARY:Událost - 'Návštěva u klientky'" & vbCrLf))
        Assert.Contains("DTSTART:20260415T130000" & vbCrLf, druha)
        Assert.Contains("PRIORITY:1" & vbCrLf, druha)
        For Each u In udalosti
            Assert.Contains("BEGIN:VALARM" & vbCrLf & "ACTION:DISPLAY" & vbCrLf, u)
            Assert.Contains("TRIGGER:-PT10M" & vbCrLf, u)
        Next
    End Sub

End Class
