Imports System.IO
Imports System.Net
Imports System.Windows.Forms
Imports Xunit

' Starts the update-server stand-in on a free loopback port with its own data files and points autoupdate's
' proxy setting at it. The test process trusts the stand-in's certificate (and only it); autoupdate is unchanged.
Public Class UpdateServerFixture
    Implements IDisposable

    ''' <summary>
    ''' The GUID in "N" format gives each fixture its own temporary folder, so runs never share data
    ''' files. Dispose deletes the folder recursively.
    ''' </summary>
    Public ReadOnly DataDir As String = Path.Combine(Path.GetTempPath(), "autoupdate-tests-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Server As UpdateServer

    Public Sub New()
        Directory.CreateDirectory(DataDir)
        File.WriteAllText(Path.Combine(DataDir, "version-ps4.txt"), "5.4")
        ' Each line is "name;password". The second password holds &, + and %, which are special in
        ' URL and form encoding; APasswordWithAmpersandPlusAndPercentLogsIn relies on it.
        File.WriteAllText(Path.Combine(DataDir, "users.txt"), "novak;tajne-heslo" & vbLf & "kral;a&b+c%d" & vbLf)
        ' The tests below expect the signed entries to become dates that many days from today
        ' (+400, +30, -10). They expect 2020-12-31 to read as indefinite support and the last
        ' line, which is no date, to be reported as a server problem.
        File.WriteAllText(Path.Combine(DataDir, "podpora.txt"),
                          "daleko;+400" & vbLf & "brzy;+30" & vbLf & "propadla;-10" & vbLf & "neurcito;2020-12-31" & vbLf & "rozbita;zadne datum" & vbLf)
        ' New Byte(20000) has an upper bound of 20000, so the file holds 20001 zero bytes. The
        ' download test compares the saved copy with it byte for byte.
        File.WriteAllBytes(Path.Combine(DataDir, "file77.exe"), New Byte(20000) {})
        ' Port 0 lets the operating system pick a free port; Server.Port then reports the one
        ' chosen.
        Server = New UpdateServer(DataDir, 0)
        Server.Start()
        Dim thumbprint As String = Server.Certificate.GetCertHashString()
        ServicePointManager.ServerCertificateValidationCallback =
            Function(sender, cert, chain, errors) errors = Security.SslPolicyErrors.None OrElse cert.GetCertHashString() = thumbprint
        autoupdate.My.MySettings.Default.proxy = "http://127.0.0.1:" & Server.Port
    End Sub

    ''' <summary>
    ''' UpdaterNeedsUpdateComparesTheServersVersionWithItsOwn rewrites this file for each case.
    ''' Nothing restores it; it goes away only when Dispose deletes the folder.
    ''' </summary>
    Public Sub WriteUpdaterVersion(ByVal version As String)
        File.WriteAllText(Path.Combine(DataDir, "version-ps3autoupdate.txt"), version)
    End Sub

    ''' <summary>
    ''' The server is stopped first, then the shared proxy setting is emptied, and only then is the
    ''' data folder removed.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Stop()
        autoupdate.My.MySettings.Default.proxy = ""
        Directory.Delete(DataDir, True)
    End Sub
End Class

''' <summary>
''' Through ICollectionFixture, xUnit builds one UpdateServerFixture for every class marked
''' Collection("My.Settings") and disposes it after the last one. Tests in one collection run one at
''' a time, which these need because all of them change My.Settings.Default.
''' </summary>
<CollectionDefinition("My.Settings")>
Public Class SettingsCollection
    Implements ICollectionFixture(Of UpdateServerFixture)
End Class

<Collection("My.Settings")>
Public Class UpdateServerTests

    Private ReadOnly fixture As UpdateServerFixture

    Public Sub New(ByVal fixture As UpdateServerFixture)
        Me.fixture = fixture
    End Sub

    <Fact>
    Public Sub SupportMoreThan60DaysAwayShowsJustTheDate()
        Using f As New autoupdate.Form1
            ' PodporaDoSlovy asks the server about the given user and returns the text. At 400
            ' days, which is over 60, the text is just the date in d.M.yyyy form.
            Assert.Equal("Podpora do " & Today.AddDays(400).ToString("d.M.yyyy"), f.PodporaDoSlovy("daleko"))
            Assert.NotEqual(Drawing.Color.Red, f.lblSupport.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub SupportUnder60DaysCountsTheDaysInRed()
        Using f As New autoupdate.Form1
            ' At 30 days the remaining day count is appended. The method also turns lblSupport
            ' red, so it changes the label as well as returning text.
            Assert.Equal("Podpora do " & Today.AddDays(30).ToString("d.M.yyyy") & ", ještě 30 dnů", f.PodporaDoSlovy("brzy"))
            Assert.Equal(Drawing.Color.Red, f.lblSupport.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub ExpiredSupportSaysItExpired()
        Using f As New autoupdate.Form1
            ' The expected text ends with a trailing space after the last word.
            Assert.Equal("Podpora do " & Today.AddDays(-10).ToString("d.M.yyyy") & ", vypršela ", f.PodporaDoSlovy("propadla"))
        End Using
    End Sub

    <Fact>
    Public Sub TheServersOpenEndDateMeansIndefiniteSupport()
        Using f As New autoupdate.Form1
            Assert.Equal("Podpora na dobu neurčitou", f.PodporaDoSlovy("neurcito"))
        End Using
    End Sub

    <Theory>
    <InlineData("rozbita")>
    <InlineData("neznamy")>
    Public Sub AnAnswerThatIsNoDateIsAProblemOnTheServer(ByVal user As String)
        Using f As New autoupdate.Form1
            ' A line that is no date and a user missing from the file give the same text. In both
            ' cases the method also changes cmdDo's caption.
            Assert.Equal("Potíže se zjištěním doby podpory", f.PodporaDoSlovy(user))
            Assert.Equal("Zavřít, problémy na serveru", f.cmdDo.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("2.0", True)>
    <InlineData("1.1", True)>
    <InlineData("1.0", False)>
    <InlineData("0.9", False)>
    Public Sub UpdaterNeedsUpdateComparesTheServersVersionWithItsOwn(ByVal remote As String, ByVal expected As Boolean)
        ' autoupdate's own file version is 1.0
        fixture.WriteUpdaterVersion(remote)
        ' Only a strictly higher server version counts. 1.1 against 1.0 gives True; an equal 1.0
        ' gives False.
        Assert.Equal(expected, autoupdate.modul.UpdaterNeedsUpdate())
    End Sub

    <Fact>
    Public Sub StartWithAUserShowsTheSupportAndThatNoProgramIsInstalled()
        autoupdate.My.MySettings.Default.username = "daleko"
        autoupdate.My.MySettings.Default.successfulLogin = False
        Try
            Using f As New autoupdate.Form1
                f.Show()
                Assert.Equal("Podpora do " & Today.AddDays(400).ToString("d.M.yyyy"), f.lblSupport.Text)
                ' No file exists at the path autoupdate checks, so the form reports that the
                ' program was not found and offers only closing.
                Assert.Equal("Program nebyl na PC nalezen", f.lblLocal.Text)
                Assert.Equal("Zavřít, není co aktualizovat", f.cmdDo.Text)
            End Using
        Finally
            ' Resetting the user name lets later tests in the collection start without a user.
            autoupdate.My.MySettings.Default.username = ""
        End Try
    End Sub

    <Theory>
    <InlineData("5.4", "Aktualizovat")>
    <InlineData("1.0", "Zavřít, program je aktuální")>
    <InlineData("0.9", "Zavřít, program je aktuální")>
    Public Sub TheInstalledVersionIsComparedWithTheWebVersion(ByVal web As String, ByVal expected As String)
        ' The program is looked for where autoupdate looks (under Program Files); autoupdate.exe (1.0) stands in for it.
        Dim installed As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) &
            "\Ukazkovy Vyrobce\Pečovatelská služba pro SQL server - James\pelvalix.exe"
        Directory.CreateDirectory(Path.GetDirectoryName(installed))
        ' Overwrite is True, so a copy left behind by an earlier run does not make the test fail.
        File.Copy(GetType(autoupdate.Form1).Assembly.Location, installed, True)
        ' Against the local 1.0, the web version 5.4 offers the update. Both 1.0 and 0.9 count as
        ' current, so only a newer web version leads to updating.
        File.WriteAllText(Path.Combine(fixture.DataDir, "version-ps4.txt"), web)
        autoupdate.My.MySettings.Default.username = "daleko"
        Try
            Using f As New autoupdate.Form1
                f.Show()
                Assert.Equal("Verze programu na PC je 1.0", f.lblLocal.Text)
                Assert.Equal("Na internetu " & web, f.lblRemote.Text)
                Assert.Equal(expected, f.cmdDo.Text)
            End Using
        Finally
            autoupdate.My.MySettings.Default.username = ""
            File.WriteAllText(Path.Combine(fixture.DataDir, "version-ps4.txt"), "5.4")
            ' This deletes two levels up, removing the whole Ukazkovy Vyrobce folder under Program
            ' Files and not just the program's own folder.
            Directory.Delete(Path.GetDirectoryName(Path.GetDirectoryName(installed)), True)
        End Try
    End Sub

    <Fact>
    Public Sub TheRightPasswordDownloadsTheInstaller()
        Dim target As String = Path.Combine(fixture.DataDir, "ps4.exe")
        autoupdate.My.MySettings.Default.successfulLogin = False
        ' the download reports back through the form's own message loop
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Using f As New autoupdate.Form1
            ' LoginAndDownloadFile returns once the login is decided. The file and the label are
            ' completed by a callback posted to the message loop, which DoEvents runs before the
            ' asserts.
            Assert.True(f.LoginAndDownloadFile("novak", "tajne-heslo", "https://www.updates.example/index.php?id=36&no_cache=1&file=77&uid=73", target))
            Application.DoEvents()
            Assert.Equal(File.ReadAllBytes(Path.Combine(fixture.DataDir, "file77.exe")), File.ReadAllBytes(target))
            Assert.Equal("Soubor byl stažen z internetu", f.lblPercent.Text)
            Assert.True(autoupdate.My.MySettings.Default.successfulLogin)
        End Using
        ' Resetting the flag lets later tests start logged out.
        autoupdate.My.MySettings.Default.successfulLogin = False
    End Sub

    <Fact>
    Public Sub AWrongPasswordShowsTheProgramsFailureMessageAndAsksForTheLoginAgain()
        Dim target As String = Path.Combine(fixture.DataDir, "ps4-wrong.exe")
        Dim dialogs As New List(Of String)
        Using f As New autoupdate.Form1
            ' answers the program's message box the way a user would
            Using t As New Timer With {.Interval = 200}
                AddHandler t.Tick, Sub()
                                       For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
                                           ' This Windows Forms timer ticks on the UI thread while
                                           ' the program's modal window pumps messages. ToList
                                           ' copies OpenForms first because closing a window
                                           ' changes that collection during the loop.
                                           If dialog IsNot f Then dialogs.Add(dialog.Text) : dialog.Close()
                                       Next
                                   End Sub
                t.Start()
                Assert.False(f.LoginAndDownloadFile("novak", "spatne", "https://www.updates.example/index.php?id=36&no_cache=1&file=77&uid=73", target))
            End Using
            ' Exactly one other window appeared, and its title was recorded before it was closed.
            Assert.Equal({"Aktualizace programu PS"}, dialogs)
            Assert.Equal("Přihlásit", f.cmdDo.Text)
            Assert.False(autoupdate.My.MySettings.Default.successfulLogin)
            ' A failed login leaves no target file behind.
            Assert.False(File.Exists(target))
        End Using
    End Sub

    ' Logs in and downloads as the update button does, closing the program's message boxes the way a user would.
    Private Shared Function Stahni(ByVal user As String, ByVal pass As String, ByVal file As String, ByVal target As String) As Boolean
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Using f As New autoupdate.Form1, t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If dialog IsNot f Then dialog.Close()
                                   Next
                               End Sub
            t.Start()
            ' The file number goes into the URL's file parameter. The fixture's data folder holds
            ' only file77.exe.
            Return f.LoginAndDownloadFile(user, pass, "https://www.updates.example/index.php?id=36&no_cache=1&file=" & file & "&uid=73", target)
        End Using
    End Function

    <Fact>
    Public Sub APasswordWithAmpersandPlusAndPercentLogsIn()
        Assert.True(Stahni("kral", "a&b+c%d", "77", Path.Combine(fixture.DataDir, "ps4-kral.exe")))
        autoupdate.My.MySettings.Default.successfulLogin = False
    End Sub

    <Fact>
    Public Sub AFailedDownloadIsNoSuccess()
        ' the server has no file 99
        Assert.False(Stahni("novak", "tajne-heslo", "99", Path.Combine(fixture.DataDir, "ps4-chybi.exe")))
        ' The flag is reset even though the test expects failure, so a wrongly set flag cannot
        ' leak into later tests.
        autoupdate.My.MySettings.Default.successfulLogin = False
    End Sub

End Class

<Collection("My.Settings")>
Public Class PasswordKeptTests

    <Fact>
    Public Sub ThePasswordIsStoredCipheredOnCloseAndFilledInOnTheNextStart()
        autoupdate.My.MySettings.Default.username = ""
        Using f As New autoupdate.Form1
            f.Show()
            f.txtPassword.Text = "tajne-heslo"
            ' Closing the form is what stores the password in settings; the next line checks it
            ' was not stored as plain text.
            f.Close()
        End Using
        Assert.NotEqual("tajne-heslo", autoupdate.My.MySettings.Default.password)
        Using f As New autoupdate.Form1
            f.Show()
            ' DoEvents processes queued messages so the form's start-up work is done before the
            ' password field is read.
            Application.DoEvents()
            Assert.Equal("tajne-heslo", f.txtPassword.Text)
        End Using
        ' Clearing the stored password keeps it from filling in the form in later tests.
        autoupdate.My.MySettings.Default.password = ""
    End Sub

End Class
