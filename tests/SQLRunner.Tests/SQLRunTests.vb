Imports System.Data.SqlClient
Imports System.IO
Imports Xunit
Imports SQL_Runner

''' <summary>The SQL Server stand-in on a free loopback port, with its own data folder and login.</summary>
Public Class StandInServer
    Implements IDisposable

    Public ReadOnly Server As SqlServer.Server
    ''' <summary>
    ''' Each fixture instance gets its own folder, named with a new GUID, so separate runs do not
    ''' share data files.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "sqlrunner-tests-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(folder)
        Dim ini = Path.Combine(folder, "sqlserver.ini")
        ' Port=0 lets the server choose a free port; DataSource reads Server.Port once Start has
        ' bound one. The User line defines the login that ConnectionString uses, with the sysadmin
        ' role.
        File.WriteAllLines(ini, {"Address=127.0.0.1", "Port=0", "DataFolder=data", "User=sa;Pelvalix1;sysadmin"})
        Server = New SqlServer.Server(SqlServer.Settings.Load(ini))
        Server.Start()
    End Sub

    Public ReadOnly Property DataSource As String
        Get
            ' The host,port form is how a SqlClient data source names a TCP port.
            Return "127.0.0.1," & Server.Port
        End Get
    End Property

    Public Function ConnectionString(database As String) As String
        Return "Data Source=" & DataSource & ";Initial Catalog=" & database & ";User ID=sa;Password=Pelvalix1;Connect Timeout=10"
    End Function

    ''' <summary>
    ''' The server is stopped before its folder is deleted. A failed delete is swallowed, so files
    ''' still held open do not fail the teardown.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Stop()
        Try
            Directory.Delete(folder, True)
        Catch
        End Try
    End Sub
End Class

Public Class SQLRunTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly db As StandInServer

    Public Sub New(db As StandInServer)
        Me.db = db
    End Sub

    <Fact>
    Public Sub AScriptRunsBatchByBatchAndAFailingBatchLetsTheNextRun()
        Using c As New SqlConnection(db.ConnectionString("master"))
            c.Open()
            Dim tisky As New List(Of String)
            ' PRINT output reaches the connection's InfoMessage event, not the runner, so it is
            ' collected here.
            AddHandler c.InfoMessage, Sub(s, e) tisky.Add(e.Message)
            Dim runner As New SQLRun(c)
            Dim chyby As New List(Of String)
            ' VyhozeniChyby is raised with the text of an error; exactly one is expected, from the
            ' middle batch.
            AddHandler runner.VyhozeniChyby, Sub(msg) chyby.Add(msg)

            ' Three batches: the first returns two result sets, the second fails on the missing
            ' table, and the third prints and then returns one more result set.
            runner.AddQuery("SELECT 1 AS a, 'x' AS b; SELECT 2 AS c" & vbCrLf & "GO" & vbCrLf &
                            "SELECT * FROM neni_tabulka" & vbCrLf & "GO" & vbCrLf &
                            "PRINT 'hotovo'" & vbCrLf & "SELECT name FROM master.dbo.sysdatabases")
            runner.RunCommands()

            ' Two sets from the first batch, none from the failing one and one from the last give
            ' 3 tables.
            Assert.Equal(3, runner.Data.Tables.Count)
            Assert.Equal({"a", "b"}, runner.Data.Tables(0).Columns.Cast(Of DataColumn).Select(Function(col) col.ColumnName))
            Assert.Equal("x", runner.Data.Tables(0).Rows(0)("b"))
            ' Values come back as text, so 2 is compared as "2".
            Assert.Equal("2", runner.Data.Tables(1).Rows(0)("c"))
            Assert.Contains("master", runner.Data.Tables(2).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("name"))))
            Assert.Contains("neni_tabulka", Assert.Single(chyby))
            Assert.Contains("hotovo", Assert.Single(tisky))
            ' ResultText lists each table as a header line of tab-separated column names followed
            ' by its rows. The prefix stops at the third table's "name" header because its row
            ' values depend on the server's databases.
            Assert.StartsWith(String.Join(Environment.NewLine, {"a" & vbTab & "b", "1" & vbTab & "x", "c", "2", "name"}), runner.ResultText)
            ' The total time must be positive after a run.
            Assert.True(runner.GetCelkovyCas > TimeSpan.Zero)
        End Using
    End Sub

    <Fact>
    Public Sub AnEmptyResultSetKeepsItsHeaderAndTheResultSetsAfterIt()
        Using c As New SqlConnection(db.ConnectionString("master"))
            c.Open()
            Dim runner As New SQLRun(c)
            runner.AddQuery("SELECT name FROM master.dbo.sysdatabases WHERE 1 = 0; SELECT 2 AS c")
            runner.RunCommands()

            ' The empty result set still yields a table and a header line "name", followed
            ' directly by the next table's "c" and "2".
            Assert.Empty(runner.Data.Tables(0).Rows)
            Assert.Equal("2", runner.Data.Tables(1).Rows(0)("c"))
            Assert.StartsWith(String.Join(Environment.NewLine, {"name", "c", "2"}), runner.ResultText)
        End Using
    End Sub

    <Fact>
    Public Sub ThreeColumnsOfOneNameAllComeBack()
        Using c As New SqlConnection(db.ConnectionString("master"))
            c.Open()
            Dim runner As New SQLRun(c)
            runner.AddQuery("SELECT 1 AS id, 2 AS id, 3 AS id")
            runner.RunCommands()

            ' A DataTable needs distinct column names, so all three values being present shows
            ' that none of the columns was dropped.
            Assert.Equal({"1", "2", "3"}, runner.Data.Tables(0).Rows(0).ItemArray)
            ' The names as the query gave them survive in Caption, so that is what is checked.
            Assert.Equal({"id", "id", "id"}, runner.Data.Tables(0).Columns.Cast(Of DataColumn).Select(Function(col) col.Caption))
        End Using
    End Sub

    <Fact>
    Public Sub TheReadyScriptsOnProceduresTablesAndReindexReturnTheirRows()
        Using c As New SqlConnection(db.ConnectionString("master"))
            c.Open()
            ' Builds database stat with one indexed table of 3 rows and a procedure run twice,
            ' which is the execution count the proc script is expected to report.
            For Each prikaz In {"CREATE DATABASE stat", "USE stat", "CREATE TABLE POLOZKA (ID int PRIMARY KEY, NAZEV nvarchar(50))", "CREATE INDEX IX_NAZEV ON POLOZKA (NAZEV)",
                             "INSERT INTO POLOZKA (ID, NAZEV) VALUES (1, 'a'), (2, 'b'), (3, 'c')", "CREATE PROCEDURE spPocet AS SELECT COUNT(*) FROM POLOZKA",
                             "EXEC spPocet", "EXEC spPocet"}
                Using cmd As New SqlCommand(prikaz, c)
                    cmd.ExecuteNonQuery()
                End Using
            Next
            ' The ready scripts are read by name from SQL_Runner's own resources, the same ones
            ' the editor's menu offers.
            Dim skripty As New Resources.ResourceManager("SQL_Runner.Resources", GetType(SQLRun).Assembly)
            Dim runner As New SQLRun(c)
            Dim chyby As New List(Of String)
            AddHandler runner.VyhozeniChyby, Sub(msg) chyby.Add(msg)
            ' All three scripts are queued on one runner and run by a single RunCommands. Tables 0
            ' and 1 come from proc and tabulky; the reindex script has to finish without raising
            ' an error.
            For Each skript In {"proc", "tabulky", "preindexuj"}
                runner.AddQuery(skripty.GetString(skript))
            Next
            runner.RunCommands()

            Assert.Empty(chyby)
            Dim storky = runner.Data.Tables(0).Rows.Cast(Of DataRow)().Single()
            Assert.Equal("spPocet", storky("procedura"))
            Assert.Equal("2", storky("spusteni"))
            Dim tabulka = runner.Data.Tables(1).Rows.Cast(Of DataRow)().Single()
            Assert.Equal("POLOZKA", tabulka("tabulka"))
            Assert.Equal("3", tabulka("radku"))
            ' The table's reported size must be at least 16 KB.
            Assert.True(CInt(tabulka("celkem_kb")) >= 16)
        End Using
    End Sub

End Class
