' Downloads text over HTTP, optionally through a proxy, and uses it to check for a newer program
' version. DownloadFile returns the response body, or an empty string on any failure, and
' ZjistiNovouVerzi treats an empty answer as nothing to report. The update check is throttled
' through LastUpdateCheck in the user configuration singleton, which it both reads and writes.
Imports System.Net

Module modInet
    Public Function DownloadFile(ByRef sURL As String) As String

        Dim ret As String
        Dim config As clsKonfiguraceUser = clsKonfiguraceUser.GetSingleton()
        Try
            Dim proxy As WebProxy
            Dim webClient As ExtendedWebClient
            webClient = New ExtendedWebClient(New Uri(sURL))

            ' The proxy address comes from the user configuration. An empty value sets Proxy to
            ' Nothing, so the request goes direct without the system default proxy.
            If config.proxy <> "" Then
                proxy = New WebProxy(config.proxy)
                webClient.Proxy = proxy
            Else
                webClient.Proxy = Nothing
            End If

            ret = webClient.DownloadString(New Uri(sURL))
        Catch ex As System.Net.HttpListenerException
            ' Every failure ends as an empty string, so callers must test for "" instead of
            ' catching exceptions.
            ret = ""
        Catch ex As Exception
            ret = ""
        End Try
        Return ret
    End Function

    Public Sub ZjistiNovouVerzi(Optional ByVal PokudUbehloViceNez As Int32 = -1, Optional ByVal InformujVzdyOVysledku As Boolean = False)
        Dim currentVersion As String ' z VERSION.PHP
        Dim myVersion As String ' aktualni z programu
        Dim ood1 As String()
        Dim ood2 As String()
        Dim sHlaseni As String
        Dim config As clsKonfiguraceUser = clsKonfiguraceUser.GetSingleton()

        Try
            Dim dtLastUpdateCheck As String
            dtLastUpdateCheck = config.LastUpdateCheck
            ' PokudUbehloViceNez is a number of days. With 7 and a last check 3 days ago, 3 <= 7
            ' and nothing happens; the default -1 lets every check run, since the day count is not
            ' negative. A bad stored date makes CDate throw, and the outer Catch swallows it.
            If DateDiff(DateInterval.Day, CDate(dtLastUpdateCheck), Now()) <= PokudUbehloViceNez Then Exit Sub

            ' The timestamp is set before the download, so a failed or empty download still counts
            ' as a check for the throttle.
            config.LastUpdateCheck = Now()

            currentVersion = DownloadFile("http://www.updates-server.example/version.php?software=ps4")
            ' The string is built from major, minor and revision, but only the first two parts are
            ' compared below.
            myVersion = My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision

            If currentVersion = "" Then
                Exit Sub
            End If

            ood1 = Split(currentVersion, ".")
            ood2 = Split(myVersion, ".")

            ' The major number decides first, so server 3.0 against local 2.9 is a new generation.
            ' With equal majors, a higher minor is a new version. A server version lower than the
            ' local one shows nothing.
            If CInt(ood1(0)) > CInt(ood2(0)) Then
                ' NOVÁ GENERACE
                sHlaseni = "Na internetu je k dispozici nová GENERACE programu." & vbNewLine & vbNewLine
                sHlaseni = sHlaseni & "Vaše verze: " & myVersion & vbNewLine
                sHlaseni = sHlaseni & "Na internetu: " & currentVersion & vbNewLine & vbNewLine
                sHlaseni = sHlaseni & "Kontaktuje autora aplikace. Dohodneme další postup."
                InformacniHlaseni(sHlaseni)
            ElseIf CInt(ood1(0)) = CInt(ood2(0)) And CInt(ood1(1)) > CInt(ood2(1)) Then
                ' NOVÁ VERZE
                sHlaseni = "Na internetu JE k dispozici NOVÁ VERZE programu." & vbNewLine & vbNewLine
                sHlaseni = sHlaseni & "Vaše verze: " & myVersion & vbNewLine
                sHlaseni = sHlaseni & "Na internetu: " & currentVersion & vbNewLine & vbNewLine
                sHlaseni = sHlaseni & "Pokud využíváte uživatelskou podporu, můžete si novou verzi stáhnout pomocí webového rozhraní s údaji, které jste obdrželi."
                ' Dir returns "" when autoupdate.exe is missing from the program folder, and then
                ' the user is only told. Otherwise they are asked, and the updater is started if
                ' they answer yes.
                If Dir(My.Application.Info.DirectoryPath & "\autoupdate.exe") = "" Then
                    InformacniHlaseni(sHlaseni)
                Else
                    sHlaseni = sHlaseni & vbNewLine & vbNewLine & "Chcete novou verzi nainstalovat nyní?"
                    If DotazovaciHlaseni(sHlaseni) = vbYes Then
                        Process.Start(My.Application.Info.DirectoryPath & "\autoupdate.exe")
                    End If
                End If
            ElseIf CInt(ood1(0)) = CInt(ood2(0)) And CInt(ood1(1)) = CInt(ood2(1)) Then
                ' NEMÁME NOVOU VERZI
                If InformujVzdyOVysledku = True Then
                    sHlaseni = "Vaše verze programu je aktuální." & vbNewLine & vbNewLine
                    sHlaseni = sHlaseni & "Vaše verze: " & myVersion & vbNewLine
                    sHlaseni = sHlaseni & "Na internetu: " & currentVersion & vbNewLine & vbNewLine
                    InformacniHlaseni(sHlaseni)
                End If
            End If
        Catch ex As Exception
            ' Možná nemá připojení k Internetu.
        End Try

    End Sub
End Module
