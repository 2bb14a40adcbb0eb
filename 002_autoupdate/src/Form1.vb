Option Explicit On
Imports autoupdate.modul
Imports System.Net
Imports System
Imports System.IO
Imports System.Text
Imports System.Diagnostics
Imports System.Environment

' Solves the problem where using a WebClient to login to a website, 
' then with the same WebClient retrieving a page, credentials are lost. 
' 

Public Class Form1

    '  This simply extends WebClient to preserve cookies between requests. 
    Public Class CookieAwareWebClient
        Inherits WebClient
        ''' <summary>
        ''' Cookie jar kept for the life of this client. Cookies set by the login response are
        ''' stored here and sent with the later download, so the authenticated session carries over
        ''' from UploadData to DownloadFileAsync.
        ''' </summary>
        Private m_container As New CookieContainer()

        ''' <summary>
        ''' WebClient calls this for every request it makes. Attaching the same container to each
        ''' HttpWebRequest is what shares cookies between calls; a request that is not
        ''' HttpWebRequest passes through unchanged.
        ''' </summary>
        Protected Overrides Function GetWebRequest(ByVal address As Uri) As WebRequest
            Dim request As WebRequest = MyBase.GetWebRequest(address)
            If TypeOf request Is HttpWebRequest Then
                DirectCast(request, HttpWebRequest).CookieContainer = m_container
                If m_container.Count > 0 Then

                End If
            End If
            Return request
        End Function
    End Class

    ''' <summary>
    ''' WithEvents wires the download progress and completion handlers below. The single instance is
    ''' reused for login and download so its cookie jar links the two.
    ''' </summary>
    Private WithEvents client As New CookieAwareWebClient()
    ''' <summary>
    ''' Starts as NeniSit until ChangeStatus runs on Load. The value sets the button caption and
    ''' decides what btnDo_Click does.
    ''' </summary>
    Private _updateStatus As StatusEnum = StatusEnum.NeniSit
    ''' <summary>
    ''' Set by ChangeStatus from VerzeNaDisku and Nothing when the program is not found.
    ''' ChangeStatus leaves the status at VseOk only when this is not Nothing, which is the only
    ''' state in which btnDo_Click reads it.
    ''' </summary>
    Private localVersion As System.Diagnostics.FileVersionInfo = Nothing
    ''' <summary>
    ''' Handshake between client_DownloadFileCompleted and the wait loop in LoginAndDownloadFile;
    ''' both fields are reset before each download.
    ''' </summary>
    Private downloadDone As Boolean = False
    Private downloadError As Exception = Nothing

    ''' <summary>
    ''' NeniSit is 0, so it matches the default value of an uninitialised status.
    ''' </summary>
    Private Enum StatusEnum
        NeniSit = 0
        NenalezenProgram
        NeniJmenoHeslo
        PotizeSDAtumy
        MamNejnovejsiVerzi
        VseOk
    End Enum
    ''' <summary>
    ''' Assigning a status is enough to relabel cmdDo, because the setter picks the caption for each
    ''' value.
    ''' </summary>
    Private Property UpdateStatus() As StatusEnum
        Get
            Return _updateStatus
        End Get
        Set(ByVal value As StatusEnum)
            _updateStatus = value
            Select Case value
                Case StatusEnum.NenalezenProgram
                    cmdDo.Text = "Zavřít, není co aktualizovat"
                Case StatusEnum.MamNejnovejsiVerzi
                    cmdDo.Text = "Zavřít, program je aktuální"
                Case StatusEnum.NeniJmenoHeslo
                    cmdDo.Text = "Přihlásit"
                Case StatusEnum.NeniSit
                    cmdDo.Text = "Zavřít, není připojení"
                Case StatusEnum.VseOk
                    cmdDo.Text = "Aktualizovat"
                Case StatusEnum.PotizeSDAtumy
                    cmdDo.Text = "Zavřít, problémy na serveru"
                Case Else

            End Select
        End Set
    End Property


    ' returns true if the authentication and the download were successful.
    Public Function LoginAndDownloadFile(ByVal Jmeno As String, ByVal Heslo As String, ByVal DownloadUrl As String, Cil As String)

        ' Builds the form-encoded login body. EscapeDataString percent-encodes the name and
        ' password so an & or = inside them cannot split fields; for example "a&b" becomes
        ' "a%26b".
        Dim PostData As String = "user=" + Uri.EscapeDataString(Jmeno) + "&pass=" + Uri.EscapeDataString(Heslo) + "&logintype=login&pid=43"
        Dim LoginUrl As String = "https://www.updates.example/login/"
        Dim retbool As Boolean = False

        ' Setup the form post. 
        cmdDo.Enabled = False
        ' Any exception, including a download error rethrown below, is shown in a message box and
        ' leaves the result False. Finally re-enables the button on every path, the early Return
        ' included.
        Try
            ' Disables the Expect: 100-continue handshake so the POST body is sent at once; this
            ' is a process-wide ServicePointManager setting.
            Net.ServicePointManager.Expect100Continue = False

            ' An empty proxy setting assigns Nothing, which makes a direct connection instead of
            ' using the system default proxy.
            If My.Settings.proxy <> "" Then
                client.Proxy = New WebProxy(My.Settings.proxy)
            Else
                client.Proxy = Nothing
            End If

            client.Headers.Add("Content-Type", "application/x-www-form-urlencoded")

            ' don't cache.
            client.CachePolicy = New Cache.RequestCachePolicy(Cache.RequestCacheLevel.BypassCache)

            Dim requestBody As Byte() = Encoding.UTF8.GetBytes(PostData)

            ' Synchronous POST; the session cookies in the response are kept by the client's
            ' container.
            Dim responseBody As Byte() = client.UploadData(LoginUrl, "POST", requestBody)
            ' The decoded page is searched below for a failure phrase; any page without it counts
            ' as a successful login.
            Dim Response1 As String = Encoding.UTF8.GetString(responseBody)

            ' Tato stránka s autoupdatem umí vyhodnotit uživatelské jméno a heslo: buď vyhodnotí, že máte platné heslo a uživatelské jméno stránka obsahuje
            ' odkaz na soubor, který se smí stáhnout - proto následující pokyny parsují a ověřují, co je na této stránce. Parsování je SPATNE, nespoléhat na to do budoucna.

            If Response1.Contains("Přihlášení selhalo") Then
                MsgBox("Vaše přihlášení k aktualizačnímu serveru nebylo úspěšné. Buď máte špatně uživatelské jméno a/nebo heslo, nebo Vám vypršela uživatelská podpora.", MsgBoxStyle.Critical, "Aktualizace programu PS")
                ' SetLoginFailed runs before ChangeStatus so the name and password fields are
                ' shown again. The status is then set to NeniJmenoHeslo after ChangeStatus,
                ' overriding what it computed, so the button reads "Přihlásit".
                SetLoginFailed()
                ChangeStatus()
                UpdateStatus = StatusEnum.NeniJmenoHeslo
                Return False
            End If


            ' Both handshake fields are reset because the same form can run more than one
            ' download.
            downloadDone = False
            downloadError = Nothing
            client.DownloadFileAsync(New Uri(DownloadUrl), Cil)

            ' Pumps the message loop until the completion handler sets downloadDone. WebClient
            ' raises its events on the UI thread, so without DoEvents they could not run and the
            ' loop would never end. cmdDo is disabled meanwhile.
            While client.IsBusy OrElse Not downloadDone
                Application.DoEvents()
            End While
            ' An error captured by the completion handler is rethrown so the Catch reports it and
            ' the result stays False.
            If downloadError IsNot Nothing Then
                Throw downloadError
            End If
            retbool = True
            ' The successful-login flag is saved only after the file has fully downloaded.
            SetLoginOK()

        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            cmdDo.Enabled = True
        End Try

        Return retbool

    End Function

    Private Sub btnDo_Click(sender As Object, e As EventArgs) Handles cmdDo.Click
        Dim AnoBylojeUzivatelNaJames As Boolean = False
        Dim KamPosledneOtevrenJames As String = ""

        ' TOTO JSOU URL NAPEVNO NASTAVENE NA SOUBORY PRO STAHOVANI PELVALIX 5.0.3 (SOUBOR 63) NEBO NEJAKE VYSSI (SOUBOR 77)
        Dim DownloadUrl503 As String = "https://www.updates.example/index.php?id=36&no_cache=1&file=63&uid=73"
        Dim DownloadUrlVyssi As String = "https://www.updates.example/index.php?id=36&no_cache=1&file=77&uid=73"
        ' The installer is downloaded to a fixed file name in the user's temp folder, replacing
        ' any earlier copy.
        Dim Cil As String = Path.GetTempPath() + "ps4.exe"

        ' Writes the typed user name to a "service" file next to the executable, overwriting it.
        ' Errors are swallowed so the button action goes ahead anyway.
        Try
            Dim SouborSluzby As String = Path.Combine(Application.StartupPath, "service")
            Dim sw As New StreamWriter(SouborSluzby)
            sw.Write(txtUserName.Text)
            sw.Close()
        Catch ex As Exception

        End Try

        ' For NeniJmenoHeslo, NeniSit and PotizeSDAtumy the button only reruns ChangeStatus as a
        ' retry.
        Select Case UpdateStatus
            Case StatusEnum.NenalezenProgram ' neexistuje program 
                MsgBox("Zdá se, že na tomto počítači není program 'Pečovatelská služba' nainstalován. Nainstalujte, prosím, program z disku CD dodaného při zakoupení a zkuste akci zopakovat.", MsgBoxStyle.Critical, "Aktualizace PS")
                Me.Close()
            Case StatusEnum.NeniJmenoHeslo
                ChangeStatus()
            Case StatusEnum.NeniSit
                ChangeStatus()
            Case StatusEnum.PotizeSDAtumy
                ChangeStatus()
            Case StatusEnum.MamNejnovejsiVerzi
                Me.Close()
            Case StatusEnum.VseOk
                ' Combines product major and minor as major*1000+minor. For example, 5.3 gives
                ' 5003, below 5032, so the first URL is used; 6.0 gives 6000 and selects the
                ' second.
                Dim VerzeCislo As Integer = localVersion.ProductMajorPart * 1000 + localVersion.ProductMinorPart
                Dim DownloadUrl As String = ""
                If Not (VerzeCislo < 5032) Then
                    DownloadUrl = DownloadUrlVyssi
                Else
                    DownloadUrl = DownloadUrl503
                End If

                If LoginAndDownloadFile(Me.txtUserName.Text, Me.txtPassword.Text, DownloadUrl, Cil) Then
                    ' Each process whose main window title contains the given text is killed and
                    ' its executable path remembered. WaitForExit(1000) gives each process up to
                    ' one second to end before the installer starts.
                    Dim list As Process() = Process.GetProcesses()
                    Dim jed As Process
                    For Each jed In list
                        If jed.MainWindowTitle.Contains("James edition") Then
                            AnoBylojeUzivatelNaJames = True
                            KamPosledneOtevrenJames = jed.MainModule.FileName
                            jed.Kill()
                            jed.WaitForExit(1000)

                        End If
                    Next
                    ' The installer runs with "/silent" and is waited on, so the restart and the
                    ' temp-file delete happen only after it exits.
                    jed = Process.Start(Cil, "/silent")
                    jed.WaitForExit()
                    jed.Close()

                    MsgBox("Program byl zaktualizován na nejnovější verzi.", MsgBoxStyle.Information, "Aktualizace PS")

                    ' Only the path of the last matching process is kept, so at most one process
                    ' is restarted.
                    If AnoBylojeUzivatelNaJames Then
                        jed = Process.Start(KamPosledneOtevrenJames)
                    End If
                    ' Deletes the downloaded installer; a failure is ignored.
                    Try
                        Kill(Cil)
                    Catch ex As Exception

                    End Try
                    Me.Close()
                End If

        End Select

    End Sub


    ''' <summary>
    ''' Fires when the async download ends, whether it succeeded or failed. Storing e.Error and
    ''' setting downloadDone releases the wait loop; the label text is set either way.
    ''' </summary>
    Private Sub client_DownloadFileCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs) Handles client.DownloadFileCompleted
        lblPercent.Text = "Soubor byl stažen z internetu"
        downloadError = e.Error
        downloadDone = True
    End Sub

    Private Sub client_DownloadProgressChanged(sender As Object, e As System.Net.DownloadProgressChangedEventArgs) Handles client.DownloadProgressChanged
        lblPercent.Text = "Stahuji ... (hotovo " + e.ProgressPercentage.ToString + " %)"
    End Sub

    ''' <summary>
    ''' On close, the password goes through SaveMisc with a fixed second argument. Form1_Shown
    ''' reverses this with LoadMisc and the same argument.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.password = SaveMisc(txtPassword.Text, "My.Settings.Password")
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load

        ChangeStatus()

    End Sub

    ''' <summary>
    ''' Rebuilds the state in a fixed order: saved user name, support period, local version, server
    ''' version, then comparison. Each later step runs only while the status is still VseOk.
    ''' </summary>
    Private Sub ChangeStatus()
        Dim verzeWeb As String = Nothing

        If My.Settings.username = "" Then
            lblSupport.Text = "Vyplňte své jméno a heslo, prosím"
            Me.UpdateStatus = StatusEnum.NeniJmenoHeslo
            SetLoginFailed()
            SetLoginPasswordVisibility()
        Else
            ' VseOk is set before PodporaDoSlovy because that call may lower the status to
            ' PotizeSDAtumy. The check below keeps that lower status.
            Me.UpdateStatus = StatusEnum.VseOk
            lblSupport.Text = PodporaDoSlovy(My.Settings.username)

            localVersion = VerzeNaDisku()
            If localVersion Is Nothing Then
                lblLocal.Text = "Program nebyl na PC nalezen"
                Me.UpdateStatus = StatusEnum.NenalezenProgram
            Else
                lblLocal.Text = "Verze programu na PC je " + localVersion.ProductMajorPart.ToString + "." + localVersion.ProductMinorPart.ToString
                If Me.UpdateStatus <> StatusEnum.PotizeSDAtumy Then
                    Me.UpdateStatus = StatusEnum.VseOk
                End If
            End If

            If Me.UpdateStatus = StatusEnum.VseOk Then
                ' The server is queried only when the local program was found and the support date
                ' was read without trouble.
                verzeWeb = VerzeNaInternetu()
                If verzeWeb Is Nothing Then
                    lblRemote.Text = "Nelze zjistit verzi programu na internetu"
                    Me.UpdateStatus = StatusEnum.NeniSit
                Else
                    lblRemote.Text = "Na internetu " + verzeWeb
                End If
            Else
                lblRemote.Text = ""
            End If

            If Me.UpdateStatus = StatusEnum.VseOk Then

                If (Not verzeWeb Is Nothing) And (Not localVersion Is Nothing) Then
                    Dim LocalVersion2(2) As String
                    LocalVersion2(0) = localVersion.FileMajorPart.ToString
                    LocalVersion2(1) = localVersion.FileMinorPart.ToString
                    ' The server text is split on dots and each part converted with Val, so "5.4"
                    ' gives {5, 4}, and a part Val cannot read gives 0.
                    Dim RemoteVerze() As Double = Array.ConvertAll(verzeWeb.Split("."c), Function(s) Val(s))

                    ' A newer major version, or the same major with a newer minor, leaves VseOk so
                    ' the button offers an update; every other case sets MamNejnovejsiVerzi. For
                    ' example, local 5.3 against server "5.4" updates, while "5.3" counts as
                    ' current.
                    If RemoteVerze(0) > LocalVersion2(0) Then

                    ElseIf RemoteVerze(0) = LocalVersion2(0) And RemoteVerze(1) > LocalVersion2(1) Then

                    ElseIf RemoteVerze(0) = LocalVersion2(0) And RemoteVerze(1) = LocalVersion2(1) Then
                        Me.UpdateStatus = StatusEnum.MamNejnovejsiVerzi
                    Else
                        Me.UpdateStatus = StatusEnum.MamNejnovejsiVerzi
                    End If
                End If
            End If

            SetLoginPasswordVisibility()
        End If

    End Sub


    ''' <summary>
    ''' Prefers the version of a running process from GetPSProcess, then a fixed path under Program
    ''' Files, then the same path under the x86 folder. It returns Nothing when none is found.
    ''' </summary>
    Public Function VerzeNaDisku() As System.Diagnostics.FileVersionInfo
        Dim PSProces As System.Diagnostics.Process = GetPSProcess()
        If PSProces IsNot Nothing Then
            Return PSProces.MainModule.FileVersionInfo
        Else
            Dim path As String = GetFolderPath(SpecialFolder.ProgramFiles) + _
            "\Ukazkovy Vyrobce\Pečovatelská služba pro SQL server - James\pelvalix.exe"
            If FileExists(path) Then
                Return FileVersionInfo.GetVersionInfo(path)
            Else
                If FolderExists("C:\Program Files (x86)") Then
                    path = "C:\Program Files (x86)\Ukazkovy Vyrobce\Pečovatelská služba pro SQL server - James\pelvalix.exe"
                    If FileExists(path) Then
                        Return FileVersionInfo.GetVersionInfo(path)
                    End If
                End If
                Return Nothing
            End If

        End If
    End Function

    ''' <summary>
    ''' Returns the server's text unchanged, or Nothing on any failure, which ChangeStatus shows as
    ''' no network.
    ''' </summary>
    Public Function VerzeNaInternetu() As String
        Dim http As String = "https://www.updates.example/version.php?software=ps4"
        Dim wc As New WebClient
        Dim inText As String
        If My.Settings.proxy <> "" Then
            wc.Proxy = New WebProxy(My.Settings.proxy)
        Else
            wc.Proxy = Nothing
        End If

        Try
            inText = wc.DownloadString(http)
        Catch ex As Exception
            inText = Nothing
        Finally

            wc.Dispose()
            wc = Nothing

        End Try
        Return inText

    End Function

    ''' <summary>
    ''' Fetches and parses the support end date. Any failure returns a fixed sentinel date that
    ''' PodporaDoSlovy recognises, and a parse failure also sets PotizeSDAtumy.
    ''' </summary>
    Public Function PodporaDo(ByVal Uzivatel As String) As Date
        Dim http As String = "https://www.updates.example/podpora.php?user=" + Uzivatel
        Dim wc As New WebClient
        Dim inText As String
        If My.Settings.proxy <> "" Then
            wc.Proxy = New WebProxy(My.Settings.proxy)
        Else
            wc.Proxy = Nothing
        End If
        Try

            inText = wc.DownloadString(http)
            Return Date.Parse(inText)

        Catch ex As Exception

            If TypeOf ex Is FormatException Then
                Me.UpdateStatus = StatusEnum.PotizeSDAtumy
                Return New Date(624511296000000000L)
            Else
                Return New Date(624511296000000000L)
            End If

        Finally

            wc.Dispose()
            wc = Nothing

        End Try

    End Function


    ''' <summary>
    ''' The sentinel date gives a problem message and PotizeSDAtumy; a second fixed date means
    ''' unlimited support. Otherwise the date is shown as d.M.yyyy, and fewer than 60 days left
    ''' (including expired) turns the label red. For example, 30 days gives "ještě 30 dnů" and -5
    ''' gives "vypršela".
    ''' </summary>
    Public Function PodporaDoSlovy(ByVal Uzivatel As String)
        Dim datPodpora As Date
        datPodpora = PodporaDo(Uzivatel)

        Select Case datPodpora

            Case New Date(624511296000000000L)
                UpdateStatus = StatusEnum.PotizeSDAtumy
                Return "Potíže se zjištěním doby podpory"
            Case New Date(637449696000000000L)
                Return "Podpora na dobu neurčitou"
            Case Else

                If DateDiff(DateInterval.Day, Today, datPodpora) < 60 Then
                    lblSupport.BackColor = Color.Red
                End If

                If (DateDiff(DateInterval.Day, Today, datPodpora) < 60) And (DateDiff(DateInterval.Day, Today, datPodpora) >= 0) Then
                    Return "Podpora do " + Format(datPodpora, "d.M.yyyy") + ", ještě " + DateDiff(DateInterval.Day, Today, datPodpora).ToString + " dnů"
                ElseIf DateDiff(DateInterval.Day, Today, datPodpora) < 0 Then
                    Return "Podpora do " + Format(datPodpora, "d.M.yyyy") + ", vypršela "
                Else
                    Return "Podpora do " + Format(datPodpora, "d.M.yyyy")
                End If

        End Select

    End Function


    ''' <summary>
    ''' Restores the password only when a stored value exists.
    ''' </summary>
    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If My.Settings.password <> "" Then
            txtPassword.Text = LoadMisc(My.Settings.password, "My.Settings.Password")
        End If


    End Sub

    ''' <summary>
    ''' The proxy dialog opens modally. Every request reads My.Settings.proxy afresh, so a change
    ''' applies to the next call.
    ''' </summary>
    Private Sub lblPokrocilanastaveni_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblPokrocilanastaveni.LinkClicked
        frmProxy.ShowDialog()
    End Sub

#Region "zobraz/skryj přihlašovací festy"

    ''' <summary>
    ''' The persisted flag decides whether SetLoginPasswordVisibility hides the credential fields.
    ''' </summary>
    Private Sub SetLoginOK()
        My.Settings.successfulLogin = True
    End Sub

    Private Sub SetLoginFailed()
        My.Settings.successfulLogin = False
    End Sub

    Private Sub SetLoginPasswordVisibility()
        If My.Settings.successfulLogin = True Then
            HideLoginPassword()
        Else
            ShowLoginPassword()
        End If
    End Sub

    Private Sub HideLoginPassword()
        lblUserName.Visible = False
        lblHeslo.Visible = False
        txtUserName.Visible = False
        txtPassword.Visible = False
    End Sub

    Private Sub ShowLoginPassword()
        lblUserName.Visible = True
        lblHeslo.Visible = True
        txtUserName.Visible = True
        txtPassword.Visible = True

    End Sub

#End Region

#Region "Kontextove menu"

    ''' <summary>
    ''' The context menu opens only while the credential fields are hidden; its menu item shows them
    ''' again so the credentials can be changed.
    ''' </summary>
    Private Sub Context_MouseClick(sender As Object, e As MouseEventArgs) Handles Me.MouseClick, lblRemote.MouseClick, lblSupport.MouseClick, lblLocal.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right And Me.txtUserName.Visible = False Then
            mnuContext.Show(CType(sender, Control), e.Location)
        End If
    End Sub

    Private Sub mnuZobrazitFormulářUživatelskéJménoAHesloToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles mnuZobrazitFormulářUživatelskéJménoAHesloToolStripMenuItem.Click
        Me.ShowLoginPassword()
    End Sub
#End Region

End Class
