Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Xunit
Imports SQL_Runner

' libgdiplus is not safe for forms made on two threads at once, so the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Form1 against the stand-in, as the user works it: the connect dialog, the database list, a script of several batches, Cancel.</summary>
Public Class Form1Tests
    Implements IClassFixture(Of StandInServer)

    ''' <summary>
    ''' xUnit creates one StandInServer for this class and hands the same instance to the
    ''' constructor of each test, so the tests share one server and whatever databases it already
    ''' holds.
    ''' </summary>
    Private ReadOnly db As StandInServer

    Public Sub New(db As StandInServer)
        Me.db = db
    End Sub

    ''' <summary>
    ''' Polls the condition on the calling thread and pumps the message loop between polls. Returns
    ''' the condition's value after the loop, so it is true if the condition held at any check up to
    ''' the deadline (20 s by default) and false if it never did.
    ''' </summary>
    Private Shared Function WaitFor(cond As Func(Of Boolean), Optional ms As Integer = 20000) As Boolean
        Dim sw = Stopwatch.StartNew()
        While Not cond() AndAlso sw.ElapsedMilliseconds < ms
            ' The timer ticks and the form's own callbacks run on this thread, so a plain Sleep
            ' without DoEvents would stop them and the condition could never change.
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return cond()
    End Function

    ''' <summary>
    ''' Puts the script into the editor and clicks Execute as a user would; callers then wait for
    ''' btnExecute to be enabled again before they read tabs or the console.
    ''' </summary>
    Private Shared Sub Spust(f As Form1, skript As String)
        f.rtbSkript.Text = skript
        f.btnExecute.PerformClick()
    End Sub

    <Fact>
    Public Sub ConnectingListsTheDatabasesAndAScriptShowsItsTabsErrorsTimeAndCancel()
        ' Creates psx so that the database list holds exactly two names, master and psx, as
        ' asserted below.
        Using c As New SqlConnection(db.ConnectionString("master"))
            c.Open()
            Using cmd As New SqlCommand("CREATE DATABASE psx", c)
                cmd.ExecuteNonQuery()
            End Using
        End Using

        Dim f As New Form1
        ' Fills and confirms the connect dialog. Mono can't list SQL servers, so the dialog's
        ' search reports that in a message box; that box is closed before the dialog is confirmed.
        Dim boxSeen = False
        ' A Windows Forms timer ticks through this thread's message loop, so it keeps firing while
        ' a modal dialog pumps its own loop. That lets it act on the connect dialog and the
        ' message boxes that show up during f.Show().
        Dim obsluha As New Timer With {.Interval = 200}
        AddHandler obsluha.Tick,
            Sub()
                ' The boxes are found by type name and collected with ToList first. BeginInvoke
                ' posts each Close to run after this handler returns, so OpenForms is not changed
                ' while it is being enumerated.
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                    boxSeen = True
                    box.BeginInvoke(New MethodInvoker(AddressOf box.Close))
                Next
                Dim dlg = Application.OpenForms.OfType(Of frmTSQLConnect)().FirstOrDefault()
                ' Until a box has been seen the dialog is left alone; after that, any tick that
                ' still finds the dialog fills it in and confirms it.
                If dlg IsNot Nothing AndAlso boxSeen Then
                    dlg.cmbServer.Text = db.DataSource
                    dlg.txtLogin.Text = "sa"
                    dlg.txtHeslo.Text = "Pelvalix1"
                    dlg.btnOK.PerformClick()
                End If
            End Sub
        obsluha.Start()
        Try
            f.Show()
            Assert.True(WaitFor(Function() f.cmbDatabaze.Items.Count > 0))
            ' The order of the list is not part of the check, so the names are sorted; master must
            ' still be the selected one.
            Assert.Equal({"master", "psx"}, f.cmbDatabaze.Items.Cast(Of String)().OrderBy(Function(n) n))
            Assert.Equal("master", f.cmbDatabaze.SelectedItem)

            ' two result sets in two batches, a failing batch between them
            Spust(f, "SELECT 1 AS a" & vbCrLf & "GO" & vbCrLf & "SELECT * FROM neni" & vbCrLf & "GO" & vbCrLf & "PRINT 'tisk'" & vbCrLf & "SELECT 2 AS b")
            Assert.True(WaitFor(Function() f.btnExecute.Enabled))
            ' Each result set gets a tab named by its number and row count. The failing middle
            ' batch adds none, so SELECT 1 becomes Table1 (1) and SELECT 2 becomes Table2 (1).
            Assert.Equal({"Messages", "Table1 (1)", "Table2 (1)"}, f.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text))
            Assert.Contains("Invalid object name 'neni'", f.rtbKonzole.Text)
            Assert.Contains("tisk", f.rtbKonzole.Text)
            Assert.Contains("Uplynulý čas: ", f.rtbKonzole.Text)

            ' Cancel stops the running batch; the next batch still runs
            Spust(f, "DECLARE @i int" & vbCrLf & "SET @i = 0" & vbCrLf & "WHILE @i < 200000 SET @i = @i + 1" & vbCrLf & "SELECT @i AS i" & vbCrLf & "GO" & vbCrLf & "SELECT 5 AS dalsi")
            Assert.True(WaitFor(Function() f.btnCancel.Enabled))
            ' Gives the WHILE loop time to be running on the server before Cancel is pressed.
            Threading.Thread.Sleep(200)
            f.btnCancel.PerformClick()
            Assert.True(WaitFor(Function() f.btnExecute.Enabled))
            Assert.Contains("Operation cancelled by user.", f.rtbKonzole.Text)
            ' The previous run's tabs are gone and the cancelled batch produced none, so the only
            ' table is the next batch's SELECT 5.
            Assert.Equal({"Messages", "Table1 (1)"}, f.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text))
        Finally
            f.Close()
            f.Dispose()
            ' Waits up to 3 s for every form to close, including boxes the timer is still closing;
            ' the timer is disposed only after that.
            WaitFor(Function() Not Application.OpenForms.Cast(Of Form)().Any(), 3000)
            obsluha.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CancellingTheConnectDialogKeepsTheConnection()
        Dim f As New Form1
        ' The first dialog is confirmed, the second cancelled, each once its search has shown its message box.
        Dim boxy = 0, dialogy = 0
        ' Remembers the last dialog instance handled, so that a new instance counts as the next
        ' dialog.
        Dim posledni As frmTSQLConnect = Nothing
        Dim obsluha As New Timer With {.Interval = 200}
        AddHandler obsluha.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                    boxy += 1
                    box.BeginInvoke(New MethodInvoker(AddressOf box.Close))
                Next
                Dim dlg = Application.OpenForms.OfType(Of frmTSQLConnect)().FirstOrDefault()
                If dlg Is Nothing Then Return
                If dlg IsNot posledni Then posledni = dlg : dialogy += 1
                ' A dialog is acted on only once as many boxes have been seen as dialogs, so each
                ' dialog waits for its own search box.
                If boxy < dialogy Then Return
                If dialogy = 1 Then
                    dlg.cmbServer.Text = db.DataSource
                    dlg.txtLogin.Text = "sa"
                    dlg.txtHeslo.Text = "Pelvalix1"
                    dlg.btnOK.PerformClick()
                Else
                    dlg.btnStorno.PerformClick()
                End If
            End Sub
        obsluha.Start()
        Try
            f.Show()
            Assert.True(WaitFor(Function() f.cmbDatabaze.Items.Count > 0))
            ' The second dialog opens from here and is cancelled by the timer; the count is
            ' checked right after the click.
            f.btnConnect.PerformClick()
            Assert.Equal(2, dialogy)
            ' The status line still names the server, database and login of the first, confirmed
            ' connection.
            Assert.StartsWith("Připojeno k: (" & db.DataSource & ").master (sa)", f.lblSqlStatus.Text)
        Finally
            f.Close()
            f.Dispose()
            WaitFor(Function() Not Application.OpenForms.Cast(Of Form)().Any(), 3000)
            obsluha.Dispose()
        End Try
    End Sub

End Class
