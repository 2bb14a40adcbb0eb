' Service form that shows a live latency gauge for the SQL Server host and offers maintenance
' tools: debug-mode toggle, SQL runner, manual backup, address validation, training dialog, and
' template backup and restore. On load, the host is derived from the connection's DataSource, and
' a background thread pings it once per second. Each result goes to the gauge through BeginInvoke
' on the UI thread. The thread stops when closing sets a flag under a lock and then joins it. The
' three template handlers share one lazily created data context and backup object.
Imports System.Net.NetworkInformation
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGauges.Core.Model
Imports PELVALIX.modThreads
Imports System.Threading

Public Class frmServis
    Private threadPing As Threading.Thread
    Private host As String
    ''' <summary>
    ''' Guards stopPing, which the UI thread writes and the ping thread reads.
    ''' </summary>
    Private myLock = New Object
    Private stopPing As Boolean = False
    ''' <summary>
    ''' Created once so each ping result can be marshalled to UpdatePing on the UI thread.
    ''' </summary>
    Private DelegateUpdatePing As New CallBackDelegate1(AddressOf UpdatePing)

    Private DB As DDataContext
    Private zalohaSablony As DokumentyZaloha

    Private Sub frmServis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        chkDebug.Checked = PracujeVDebugModu

        ArcScaleComponent.EnableAnimation = True
        ArcScaleComponent.EasingMode = EasingMode.EaseOut
        ArcScaleComponent.EasingFunction = New BackEase

        ArcScaleComponent.EnableAnimation = True
        ArcScaleComponent.EasingMode = EasingMode.EaseIn
        ArcScaleComponent.EasingFunction = New CircleEase

        host = GetHostSQLServer()
        lblPing.Text = $"Latence k SQL serveru: ({host})"

        threadPing = New Threading.Thread(AddressOf Pinguj)
        threadPing.Start()

        btnValidaceAdres.Enabled = IsIDE()
        ' The training and template buttons are enabled only for the user "sa" or when running in
        ' the IDE.
        btnSkoleni.Enabled = (UserName() = "sa") Or IsIDE()

        btnSablonyZaloha.Enabled = (UserName() = "sa") Or IsIDE()
        btnSablonyObnova.Enabled = (UserName() = "sa") Or IsIDE()
    End Sub

    Private Sub frmServis_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        SyncLock myLock
            stopPing = True
        End SyncLock

        ' Blocks until Pinguj leaves its loop, which can take up to its one-second sleep plus the
        ' time of a ping in progress.
        threadPing.Join()
    End Sub

    Private Sub chkDebug_CheckedChanged(sender As Object, e As EventArgs) Handles chkDebug.CheckedChanged
        PracujeVDebugModu = chkDebug.Checked
    End Sub

    Private Sub btnCheckDebug_Click(sender As Object, e As EventArgs) Handles btnCheckDebug.Click
        Dim kehula As Decimal = 0

        Dim zkouska As Decimal = 0 / kehula
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Turns the DataSource into a host name that Ping can use. "." and "(local)" become loopback,
    ''' everything from the first "\" or "," and a protocol prefix up to ":" are dropped, e.g. "tcp:srv\INST,1433" gives "srv".
    ''' </summary>
    Private Function GetHostSQLServer() As String
        Dim server = myConnection.DataSource

        If server = "." OrElse server = "(local)" Then
            Return "127.0.0.1"
        End If

        If server.Contains("\") Then
            server = Split(server, "\").First
        End If

        ' The protocol prefix is taken off after the instance name, so "tcp:srv,1433" becomes
        ' "srv,1433" here and then "srv" below.
        If server.Contains(":") Then
            server = Split(server, ":").Last
        End If

        If server.Contains(",") Then
            server = Split(server, ",").First
        End If

        Return server
    End Function

    Private Sub Pinguj()
        Dim keepPinging As Boolean = True
        Dim pinger = New Ping
        Dim grafRoundtripTime As Long

        ' The loop ends either when the form sets stopPing or after the first exception from Send.
        While keepPinging
            Dim stop1 As Boolean

            SyncLock myLock
                stop1 = stopPing
            End SyncLock

            If stop1 Then
                Exit While
            End If

            Try
                Dim reply = pinger.Send(host)
                ' Replies over 400 ms and failed replies are both drawn as 400, so the gauge never
                ' goes beyond that value.
                grafRoundtripTime = If(reply.Status = IPStatus.Success AndAlso reply.RoundtripTime < 400, reply.RoundtripTime, 400)
            Catch ex As Exception
                ChyboveHlaseni(ex.Message)
                ' After an exception the loop stops, but Finally still posts 400 and sleeps once
                ' before it exits.
                keepPinging = False
                grafRoundtripTime = 400
            Finally
                Me.BeginInvoke(DelegateUpdatePing, {grafRoundtripTime})
                Threading.Thread.Sleep(1000)
            End Try

        End While

        pinger.Dispose()
    End Sub

    ''' <summary>
    ''' The parameter is untyped, so it arrives as the boxed Long from the BeginInvoke argument
    ''' array.
    ''' </summary>
    Private Sub UpdatePing(latency)
        ArcScaleComponent.Value = latency
    End Sub

    Private Sub lnkSqlRunner_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkSqlRunner.LinkClicked
        Dim x As New frmTSQLRunner(myConnection.ConnectionString)
        x.Show()
    End Sub

    Private Sub lnkmanualBackup_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkmanualBackup.LinkClicked
        MakeBackup(GetContext(False))
    End Sub

    Private Sub btnValidaceAdres_Click(sender As Object, e As EventArgs) Handles btnValidaceAdres.Click
        Dim x = New AdresyHromadnaValidace
        x.Show()
    End Sub

    Private Sub btnSkoleni_Click(sender As Object, e As EventArgs) Handles btnSkoleni.Click
        Dim d As New frmDialogSkoleni
        d.ShowDialog()

    End Sub

    Private Sub btnSablonyZaloha_Click(sender As Object, e As EventArgs) Handles btnSablonyZaloha.Click
        ' The context and backup object are created on first use by any template handler and then
        ' reused.
        If DB Is Nothing Then
            DB = GetContext(True)
        End If

        If zalohaSablony Is Nothing Then
            zalohaSablony = New DokumentyZaloha
        End If

        zalohaSablony.ProvedZalohuSablon(DB, True, True)
    End Sub

    Private Sub btnSablonyObnova_Click(sender As Object, e As EventArgs) Handles btnSablonyObnova.Click
        If DB Is Nothing Then
            DB = GetContext(True)
        End If

        If zalohaSablony Is Nothing Then
            zalohaSablony = New DokumentyZaloha
        End If

        Dim polozkyMenu = zalohaSablony.ZiskejSeznamPocitacu(DB, True)

        ' A null or empty list of computers means no template backup exists, so the user is told
        ' and no menu is shown.
        If polozkyMenu Is Nothing OrElse polozkyMenu.Count = 0 Then
            InformacniHlaseni("Záloha šablon nebyla pořízena.")
            Exit Sub
        End If

        Dim menu As New Windows.Forms.ContextMenuStrip

        For Each pc In polozkyMenu
            Dim mi As New Windows.Forms.ToolStripMenuItem
            mi.Text = pc
            ' The Tag holds the computer name that popupMenuPC_Click reads to pick which backup to
            ' restore.
            mi.Tag = pc
            mi.Image = My.Resources.cloud16x16
            menu.Items.Add(mi)
            AddHandler mi.Click, AddressOf popupMenuPC_Click
        Next

        ' Opens the menu just below the button's lower left corner.
        menu.Show(btnSablonyObnova, New Point(0, btnSablonyObnova.Height))
    End Sub

    Private Sub popupMenuPC_Click(sender As Object, e As EventArgs)
        Dim PCname As String = CType(sender, Windows.Forms.ToolStripMenuItem).Tag

        If String.IsNullOrEmpty(PCname) Then
            Exit Sub
        End If

        If DB Is Nothing Then
            DB = GetContext(True)
        End If

        If zalohaSablony Is Nothing Then
            zalohaSablony = New DokumentyZaloha
        End If

        ' Restores the templates saved for the computer the user picked from the menu.
        Me.zalohaSablony.ProvedObnovuSablon(DB, PCname, True)
    End Sub
End Class
