Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Data.SqlClient
Imports System.IO
Imports Xunit

''' <summary>Starts the SQL Server stand-in on a free loopback port with its own data folder and settings file.</summary>
Public Class ServerFixture
    Implements IDisposable

    ''' <summary>
    ''' Started in the constructor and stopped in Dispose; the tests also use its Settings,
    ''' ProcedureFile and InUseByOthers.
    ''' </summary>
    Public ReadOnly Server As SqlServer.Server
    Public ReadOnly Folder As String
    Public Const Password As String = "Heslo-123"

    Public Sub New()
        ' A new GUID per fixture keeps the data folder and the settings file apart between runs.
        Folder = Path.Combine(Path.GetTempPath(), "sqlserver-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Dim ini = Path.Combine(Folder, "sqlserver.ini")
        ' Port=0 lets the server choose a free port. The Database line declares vzor as a database
        ' with a template of the same name, and the User lines define sa with the sysadmin role
        ' and a second login with no role, which a later test changes the password of.
        File.WriteAllLines(ini, {"Address=127.0.0.1", "Port=0", "DataFolder=data", "Database=vzor;vzor", "User=sa;" & Password & ";sysadmin", "User=Pecovatelska sluzba;ps"})
        ' the template of database vzor: a table with computed columns, its rows, a procedure body
        Directory.CreateDirectory(Path.Combine(Folder, "vzor", "procedures"))
        ' The template schema holds computed columns: PRAJM joins the surname and first name,
        ' DENOD floors OD to midnight, and PLATNA copies AKTIVNI. Its batches are split by GO.
        File.WriteAllText(Path.Combine(Folder, "vzor", "schema.sql"), "CREATE TABLE [dbo].[OSOBA]([ID] Int NOT NULL IDENTITY, [JMENO] VarChar(20), [PRIJMENI] VarChar(20), [AKTIVNI] Bit NOT NULL," & vbLf &
            "  [PRAJM] AS ((isnull([PRIJMENI],'')+' ')+isnull([JMENO],'')), [OD] DateTime, [DENOD] AS (CONVERT([datetime],floor(CONVERT([float],[OD],0)),0)), [PLATNA] AS ([AKTIVNI])," & vbLf &
            "  CONSTRAINT [PK_dbo.OSOBA] PRIMARY KEY ([ID]))" & vbLf & "GO" & vbLf)
        ' One seed row, with AKTIVNI 1 and a time of day in OD that DENOD should drop.
        File.WriteAllText(Path.Combine(Folder, "vzor", "seed.sql"), "INSERT INTO OSOBA (JMENO, PRIJMENI, AKTIVNI, OD) VALUES ('Marie', 'Nováková', 1, '2024-03-05 13:45')" & vbLf & "GO" & vbLf)
        ' The body file's first line declares the parameters by name; the procedure's name is
        ' taken from the file name.
        File.WriteAllText(Path.Combine(Folder, "vzor", "procedures", "spPocet.sql"), "-- params: @Aktivni" & vbLf & "SELECT COUNT(*) AS POCET FROM OSOBA WHERE AKTIVNI = @Aktivni" & vbLf)
        Server = New SqlServer.Server(SqlServer.Settings.Load(ini))
        Server.Start()
    End Sub

    Public Function ConnectionString(database As String, Optional user As String = "sa", Optional pwd As String = Password) As String
        ' Pooling=false makes every Open a new session and every Close a real disconnect, which
        ' the restore test relies on when the other session ends.
        Return "Data Source=127.0.0.1," & Server.Port & ";Initial Catalog=" & database & ";User ID=" & user & ";Password=" & pwd & ";Pooling=false;Connect Timeout=10"
    End Function

    ''' <summary>A new database of its own for one test.</summary>
    Public Function NewDatabase() As String
        ' The name starts with a letter followed by 8 hex digits of a new GUID, so each test gets
        ' a database no other test uses.
        Dim name = "t" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Using c As New SqlConnection(ConnectionString("master"))
            c.Open()
            Using cmd As New SqlCommand("CREATE DATABASE [" & name & "]", c)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Return name
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Stop()
        Try
            Directory.Delete(Folder, True)
        Catch
        End Try
    End Sub
End Class

''' <summary>
''' Column set of the mapping used by the LINQ tests. It differs from vzor's OSOBA, so these tests
''' create the table themselves or through CreateDatabase.
''' </summary>
<Table(Name:="dbo.OSOBA")>
Public Class Osoba
    <Column(DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public ID As Integer
    <Column(DbType:="NVarChar(50)")>
    Public JMENO As String
    <Column(DbType:="Money NOT NULL")>
    Public CASTKA As Decimal
    <Column(DbType:="Bit NOT NULL")>
    Public AKTIVNI As Boolean
    <Column(DbType:="DateTime")>
    Public DATUM As Date?
End Class

''' <summary>
''' Sql2005Provider sets the SQL dialect LINQ to SQL generates for queries, inserts, updates and
''' CreateDatabase.
''' </summary>
<Database(Name:="linq")>
<Provider(GetType(System.Data.Linq.SqlClient.Sql2005Provider))>
Public Class TestDataContext
    Inherits DataContext
    Public Sub New(cs As String)
        MyBase.New(cs, New AttributeMappingSource())
    End Sub
    Public ReadOnly Property OSOBAs As Table(Of Osoba)
        Get
            Return GetTable(Of Osoba)()
        End Get
    End Property

    ''' <summary>
    ''' ExecuteMethodCall reads the parameter attributes of this method through reflection. The
    ''' output parameter comes back at index 1 and is copied into the ByRef argument, and the result
    ''' is the procedure's RETURN value.
    ''' </summary>
    <[Function](Name:="dbo.spDalsiCislo")>
    Public Function SpDalsiCislo(<Parameter(Name:="Okrsek", DbType:="Int")> okrsek As Integer?, <Parameter(DbType:="Int")> ByRef cislo As Integer?) As <Parameter(DbType:="Int")> Integer
        Dim result = ExecuteMethodCall(Me, CType(Reflection.MethodInfo.GetCurrentMethod(), Reflection.MethodInfo), okrsek, cislo)
        cislo = CType(result.GetParameterValue(1), Integer?)
        Return CInt(result.ReturnValue)
    End Function

    <[Function](Name:="dbo.spSeznamOsob")>
    Public Function SpSeznamOsob(<Parameter(Name:="Jmeno", DbType:="NVarChar(50)")> jmeno As String) As ISingleResult(Of Osoba)
        ' Rows of the procedure's result set are mapped to Osoba by column name.
        Return CType(ExecuteMethodCall(Me, CType(Reflection.MethodInfo.GetCurrentMethod(), Reflection.MethodInfo), jmeno).ReturnValue, ISingleResult(Of Osoba))
    End Function
End Class

Public Class SqlServerTests
    Implements IClassFixture(Of ServerFixture)

    Private ReadOnly fx As ServerFixture

    Public Sub New(fx As ServerFixture)
        Me.fx = fx
    End Sub

    Private Function Open(db As String) As SqlConnection
        Dim c As New SqlConnection(fx.ConnectionString(db))
        c.Open()
        Return c
    End Function

    Private Shared Function Exec(c As SqlConnection, sql As String, ParamArray args As Object()) As Integer
        Using cmd As New SqlCommand(sql, c)
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Private Shared Function Scalar(c As SqlConnection, sql As String) As Object
        Using cmd As New SqlCommand(sql, c)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    <Fact>
    Public Sub Login_checks_user_and_password()
        Using c = Open("master")
            ' The version string the server reports to the client on login.
            Assert.Equal("15.00.2000", c.ServerVersion)
            Assert.Equal("sa", Scalar(c, "SELECT SUSER_SNAME()"))
            Assert.Equal(1, Scalar(c, "SELECT IS_SRVROLEMEMBER('sysadmin')"))
        End Using
        ' A wrong password must fail at login with the server's login-failure number.
        Dim ex = Assert.Throws(Of SqlException)(Sub() OpenAndClose(fx.ConnectionString("master", "sa", "wrong")))
        Assert.Equal(18456, ex.Number)
        ' A database that neither exists nor has a template fails with the cannot-open-database
        ' number.
        ex = Assert.Throws(Of SqlException)(Sub() OpenAndClose(fx.ConnectionString("nosuchdb")))
        Assert.Equal(4060, ex.Number)
    End Sub

    Private Shared Sub OpenAndClose(cs As String)
        Using c As New SqlConnection(cs)
            c.Open()
        End Using
    End Sub

    <Fact>
    Public Sub Typed_round_trip_through_parameters()
        Using c = Open(fx.NewDatabase())
            Exec(c, "CREATE TABLE [dbo].[KLIENT]([ID] [int] IDENTITY(1,1) NOT NULL, [JMENO] [nvarchar](50) NULL, [NAROZEN] [datetime] NULL, [CASTKA] [money] NOT NULL DEFAULT ((0)), [AKTIVNI] [bit] NOT NULL, CONSTRAINT [PK_KLIENT] PRIMARY KEY CLUSTERED ([ID] ASC)) ON [PRIMARY]")
            ' One inserted row; the decimal has four places, the scale of money.
            Assert.Equal(1, Exec(c, "INSERT INTO KLIENT (JMENO, NAROZEN, CASTKA, AKTIVNI) VALUES (@p0, @p1, @p2, @p3)", "Čermák", New Date(1950, 3, 14, 10, 30, 0), 1234.5678D, True))
            Using cmd As New SqlCommand("SELECT ID, JMENO, NAROZEN, CASTKA, AKTIVNI, SCOPE_IDENTITY() FROM KLIENT WHERE JMENO = @p0", c)
                ' The lower-case lookup must still find "Čermák", so text comparison ignores case,
                ' including on Č.
                cmd.Parameters.AddWithValue("@p0", "čermák")
                Using rd = cmd.ExecuteReader()
                    Assert.True(rd.Read())
                    Assert.Equal(GetType(Integer), rd.GetFieldType(0))
                    Assert.Equal(1, rd.GetInt32(0))
                    Assert.Equal("Čermák", rd.GetString(1))
                    Assert.Equal(New Date(1950, 3, 14, 10, 30, 0), rd.GetDateTime(2))
                    ' The column keeps its declared type name, and the value keeps all four
                    ' decimals.
                    Assert.Equal("money", rd.GetDataTypeName(3))
                    Assert.Equal(1234.5678D, rd.GetDecimal(3))
                    Assert.True(rd.GetBoolean(4))
                    Assert.False(rd.Read())
                End Using
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Update_and_delete_report_their_row_counts()
        Using c = Open(fx.NewDatabase())
            Exec(c, "CREATE TABLE UKON (ID int IDENTITY NOT NULL PRIMARY KEY, NAZEV nvarchar(40), CENA money)")
            ' Three INSERTs in one batch without semicolons must all run.
            Exec(c, "INSERT INTO UKON (NAZEV, CENA) VALUES (N'Nákup', 50) INSERT INTO UKON (NAZEV, CENA) VALUES (N'Úklid', 80) INSERT INTO UKON (NAZEV, CENA) VALUES (N'Oběd', 70)")
            ' Only 50 and 70 are below 75, so 2 rows become 60 and 80.
            Assert.Equal(2, Exec(c, "UPDATE UKON SET CENA = CENA + 10 WHERE CENA < @p0", 75))
            Assert.Equal(0, Exec(c, "UPDATE UKON SET CENA = 1 WHERE NAZEV = @p0", "nic"))
            Assert.Equal(1, Exec(c, "DELETE FROM UKON WHERE NAZEV = N'Úklid'"))
            ' After the update the prices are 60, 80 and 80; deleting Úklid leaves 60 + 80 = 140.
            Assert.Equal(140D, CDec(Scalar(c, "SELECT SUM(CENA) FROM UKON")))
        End Using
    End Sub

    <Fact>
    Public Sub Rolled_back_transaction_leaves_no_rows()
        Using c = Open(fx.NewDatabase())
            Exec(c, "CREATE TABLE LOG (ID int IDENTITY NOT NULL, TEXT nvarchar(100))")
            Using tx = c.BeginTransaction()
                Using cmd As New SqlCommand("INSERT INTO LOG (TEXT) VALUES (@p0)", c, tx)
                    cmd.Parameters.AddWithValue("@p0", "pryč")
                    cmd.ExecuteNonQuery()
                End Using
                Using cmd As New SqlCommand("SELECT COUNT(*) FROM LOG", c, tx)
                    ' Inside the transaction its own uncommitted row is visible.
                    Assert.Equal(1, cmd.ExecuteScalar())
                End Using
                tx.Rollback()
            End Using
            ' The rollback removed the row: the count is 0 again.
            Assert.Equal(0, Scalar(c, "SELECT COUNT(*) FROM LOG"))
            Using tx = c.BeginTransaction()
                Using cmd As New SqlCommand("INSERT INTO LOG (TEXT) VALUES ('zůstane')", c, tx)
                    cmd.ExecuteNonQuery()
                End Using
                tx.Commit()
            End Using
            Assert.Equal(1, Scalar(c, "SELECT COUNT(*) FROM LOG"))
            ' as on SQL Server, the identity value the rolled back row took is not given again
            Assert.Equal(2, Scalar(c, "SELECT ID FROM LOG"))
        End Using
    End Sub

    <Fact>
    Public Sub TSql_is_rewritten_for_SQLite()
        Using c = Open(fx.NewDatabase())
            Exec(c, "CREATE TABLE DATUMY (ID int IDENTITY NOT NULL, DATUM datetime, POZN varchar(20))")
            ' ODBC escape literals {d ...} and {ts ...} must be accepted as dates.
            Exec(c, "INSERT INTO DATUMY (DATUM, POZN) VALUES ({d '2024-01-31'}, NULL) INSERT INTO DATUMY (DATUM, POZN) VALUES ({ts '2024-02-15 08:00:00'}, 'únor') INSERT INTO DATUMY (DATUM, POZN) VALUES ({d '2023-12-24'}, 'Vánoce')")
            ' The filter drops 2023-12-24, so TOP 2 returns Jan 31 and Feb 15. Jan 31 has no POZN,
            ' which gives "- 31.01.2024" in style 104 (dd.mm.yyyy). DATEADD of one month clamps
            ' Jan 31 to Feb 29, 2024 being a leap year.
            Using cmd As New SqlCommand("SELECT TOP 2 ISNULL(POZN, N'-') + ' ' + CONVERT(varchar(10), DATUM, 104) AS T, DATEADD(month, 1, DATUM) AS D, YEAR(DATUM) FROM DATUMY WHERE DATUM >= {d '2024-01-01'} ORDER BY DATUM", c)
                Using rd = cmd.ExecuteReader()
                    Assert.True(rd.Read())
                    Assert.Equal("- 31.01.2024", rd.GetString(0))
                    Assert.Equal(New Date(2024, 2, 29), rd.GetDateTime(1))
                    Assert.Equal(2024, rd.GetInt32(2))
                    Assert.True(rd.Read())
                    Assert.Equal("únor 15.02.2024", rd.GetString(0))
                    Assert.False(rd.Read())
                End Using
            End Using
            ' LEN ignores trailing blanks: 'abc  ' counts 3.
            Assert.Equal(3, Scalar(c, "SELECT LEN('abc  ')"))
            ' DATEDIFF in days counts day boundaries: Feb 15 08:00 to Feb 16 gives 1, Jan 31 gives
            ' 16 and Dec 24 more, so only one row matches.
            Assert.Equal(1, Scalar(c, "SELECT COUNT(*) FROM DATUMY WHERE DATEDIFF(dd, DATUM, {d '2024-02-16'}) = 1"))
        End Using
    End Sub

    <Fact>
    Public Sub Linq_to_Sql_insert_read_update_delete()
        ' A new name that exists nowhere yet, so DatabaseExists must be false before
        ' CreateDatabase.
        Dim db = "linq" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using ctx As New TestDataContext(fx.ConnectionString(db))
            Assert.False(ctx.DatabaseExists())
            ctx.CreateDatabase()
            Assert.True(ctx.DatabaseExists())
            Dim o As New Osoba With {.JMENO = "Hruška", .CASTKA = 99.5D, .AKTIVNI = True, .DATUM = New Date(2024, 5, 1)}
            ctx.OSOBAs.InsertOnSubmit(o)
            ' The second row leaves AKTIVNI False and DATUM empty, which the Bit NOT NULL and
            ' nullable DateTime columns must accept.
            ctx.OSOBAs.InsertOnSubmit(New Osoba With {.JMENO = "Cibulka", .CASTKA = 1D})
            ctx.SubmitChanges()
            ' SubmitChanges writes the identity value back into the object.
            Assert.True(o.ID > 0)
        End Using
        ' A fresh context reads from the database instead of the first context's cached objects.
        Using ctx As New TestDataContext(fx.ConnectionString(db))
            Dim o = ctx.OSOBAs.Single(Function(x) x.JMENO.StartsWith("Hru"))
            Assert.Equal(99.5D, o.CASTKA)
            Assert.Equal(New Date(2024, 5, 1), o.DATUM.Value)
            o.CASTKA = 120D
            o.AKTIVNI = False
            ctx.SubmitChanges()
            Assert.Equal(2, ctx.OSOBAs.Count())
            ' Skip(0).Take(2) makes the provider generate paging SQL, which has to run too.
            Assert.Equal(New String() {"Cibulka", "Hruška"}, ctx.OSOBAs.OrderBy(Function(x) x.JMENO).Skip(0).Take(2).Select(Function(x) x.JMENO).ToArray())
        End Using
        Using ctx As New TestDataContext(fx.ConnectionString(db))
            Dim o = ctx.OSOBAs.Single(Function(x) x.JMENO = "Hruška")
            Assert.Equal(120D, o.CASTKA)
            Assert.False(o.AKTIVNI)
            ctx.OSOBAs.DeleteOnSubmit(o)
            ctx.SubmitChanges()
            Assert.Equal(1, ctx.OSOBAs.Count())
        End Using
    End Sub

    <Fact>
    Public Sub Procedures_and_functions_run_their_body_files_and_unknown_procedures_answer_empty()
        Dim db = fx.NewDatabase()
        Using c = Open(db)
            Exec(c, "CREATE TABLE [dbo].[OSOBA]([ID] Int NOT NULL IDENTITY, [JMENO] NVarChar(50), [CASTKA] Money NOT NULL, [AKTIVNI] Bit NOT NULL, [DATUM] DateTime, CONSTRAINT [PK_dbo.OSOBA] PRIMARY KEY ([ID]))")
            Exec(c, "INSERT INTO OSOBA (JMENO, CASTKA, AKTIVNI) VALUES ('Cibulka', 5, 1) INSERT INTO OSOBA (JMENO, CASTKA, AKTIVNI) VALUES ('Čermák', 7, 0)")
        End Using
        Using ctx As New TestDataContext(fx.ConnectionString(db))
            Dim cislo As Integer? = 4
            ' Before the procedure exists, the call answers 0 and leaves the output parameter at
            ' 4.
            Assert.Equal(0, ctx.SpDalsiCislo(10, cislo))
            Assert.Equal(4, cislo)
            ' MAX(ID) is 2, so the output becomes 2 + 10 = 12, and the call returns 3.
            ctx.ExecuteCommand("CREATE PROCEDURE [dbo].[spDalsiCislo] @Okrsek int, @Cislo int OUTPUT AS" & vbCrLf & "BEGIN" & vbCrLf & "  SELECT @Cislo = MAX(ID) + @Okrsek FROM OSOBA" & vbCrLf & "  RETURN 3" & vbCrLf & "END")
            Assert.Equal(3, ctx.SpDalsiCislo(10, cislo))
            Assert.Equal(12, cislo)
        End Using
        ' Writing the body file at ProcedureFile's path defines spSeznamOsob directly; its first
        ' line declares @Jmeno.
        File.WriteAllText(fx.Server.ProcedureFile(db, "spSeznamOsob"), "-- params: @Jmeno" & vbLf & "SELECT * FROM OSOBA WHERE JMENO LIKE @Jmeno + '%'")
        Using ctx As New TestDataContext(fx.ConnectionString(db))
            ' The prefix "ČER" matches only Čermák, the LIKE comparison also ignoring case.
            Assert.Equal("Čermák", ctx.SpSeznamOsob("ČER").Single().JMENO)
        End Using
        Using c = Open(db)
            ' An unknown procedure called with literal arguments runs without error and reports -1
            ' affected rows.
            Assert.Equal(-1, Exec(c, "spNeznama 1, {d '2024-01-01'}, N'x'"))
            Exec(c, "CREATE FUNCTION [dbo].[Dvojnasobek](@x money) RETURNS money AS BEGIN RETURN @x * 2 END")
            ' Čermák's CASTKA is 7, so the function returns 14.
            Assert.Equal(14D, CDec(Scalar(c, "SELECT [dbo].[Dvojnasobek](CASTKA) FROM OSOBA WHERE JMENO = N'Čermák'")))
        End Using
    End Sub

    <Fact>
    Public Sub A_missing_database_with_a_template_is_created_from_it_with_computed_columns_and_procedures()
        ' vzor has not been created; connecting to it builds it from the template's schema, seed
        ' and procedure files.
        Using c = Open("vzor")
            Assert.Equal("Nováková Marie", Scalar(c, "SELECT PRAJM FROM OSOBA"))
            ' Changing JMENO and AKTIVNI must update the computed PRAJM and PLATNA on the next
            ' read.
            Exec(c, "UPDATE OSOBA SET JMENO = @p0, AKTIVNI = 0", "Jana")
            Using cmd As New SqlCommand("SELECT PRAJM, DENOD, PLATNA FROM OSOBA", c), rd = cmd.ExecuteReader()
                Assert.True(rd.Read())
                Assert.Equal("Nováková Jana", rd.GetString(0))
                ' DENOD drops the seed's 13:45 and leaves the date at midnight.
                Assert.Equal(New DateTime(2024, 3, 5), rd.GetDateTime(1))
                ' PLATNA copies AKTIVNI, so it is reported as bit and is now false.
                Assert.Equal("bit", rd.GetDataTypeName(2))
                Assert.False(rd.GetBoolean(2))
            End Using
            ' After the update the one row has AKTIVNI 0, so the template's spPocet counts 1.
            Assert.Equal(1, CInt(Scalar(c, "EXEC spPocet 0")))
            ' a body written by CREATE PROCEDURE goes to the data folder and wins over the template's
            Exec(c, "CREATE PROCEDURE spPocet @Aktivni bit AS SELECT 42")
            Assert.Equal(42, CInt(Scalar(c, "EXEC spPocet 0")))
        End Using
        ' A database with no template of its name fails like any other missing database.
        Dim ex = Assert.Throws(Of SqlException)(Sub() Open("nevzor"))
        Assert.Equal(4060, ex.Number)
    End Sub

    <Fact>
    Public Sub System_queries_are_answered_from_the_stand_in_state()
        Dim db = fx.NewDatabase()
        Using c = Open(db)
            ' serverproperty gives the version in this four-part form, not the login's
            ' "15.00.2000".
            Assert.Equal("15.0.2000.5", Scalar(c, "select serverproperty('productversion')"))
            Assert.Equal(db, Scalar(c, "select db_name()"))
            Using cmd As New SqlCommand("SELECT name FROM master.dbo.sysdatabases", c), rd = cmd.ExecuteReader()
                Dim names As New List(Of String)
                While rd.Read() : names.Add(rd.GetString(0)) : End While
                Assert.Contains("master", names)
                Assert.Contains(db, names)
            End Using
            ' The value comes back typed as a Guid, not as text.
            Assert.IsType(Of Guid)(Scalar(c, "select service_broker_guid from sys.databases where name = db_name()"))
            ' sp_spaceused returns two result sets; the first names the current database.
            Using cmd As New SqlCommand("sp_spaceused", c) With {.CommandType = CommandType.StoredProcedure}
                Dim ds As New DataSet()
                Call New SqlDataAdapter(cmd).Fill(ds)
                Assert.Equal(2, ds.Tables.Count)
                Assert.Equal(db, ds.Tables(0).Rows(0)("database_name"))
            End Using
            ' Only the file name of the DISK path counts: the backup lands in the data folder as
            ' db.dbb.
            Exec(c, "BACKUP DATABASE [" & db & "] TO DISK='C:\Program Files\BACKUPS\" & db & ".dbb'")
            Assert.True(File.Exists(Path.Combine(fx.Server.Settings.DataFolder, db & ".dbb")))
            ' sp_password with NULL for the old password sets the named login's new password and
            ' rewrites the settings file.
            Exec(c, "EXEC sp_password NULL, 'nove', [Pecovatelska sluzba]")
        End Using
        Assert.Contains("User=Pecovatelska sluzba;nove", File.ReadAllText(fx.Server.Settings.FilePath))
        Using c As New SqlConnection(fx.ConnectionString(db, "Pecovatelska sluzba", "nove"))
            c.Open()
            ' The cast makes the result a Boolean; False times 1 is 0 under VB's late binding, so
            ' the login is not sysadmin.
            Assert.Equal(0, Scalar(c, "SELECT CAST(IS_SRVROLEMEMBER('sysadmin') AS BIT)") * 1)
            Assert.Equal("Pecovatelska sluzba", Scalar(c, "SELECT SUSER_SNAME()"))
        End Using
    End Sub

    <Fact>
    Public Sub Cancel_stops_a_running_batch_promptly_and_the_connection_goes_on()
        Using c = Open(fx.NewDatabase())
            ' Two batches that would run for a long time: a counting loop and a recursive CTE with
            ' no end condition.
            For Each prikaz In {"DECLARE @i int" & vbLf & "SET @i = 0" & vbLf & "WHILE @i < 100000000 SET @i = @i + 1",
                             "WITH r(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM r) SELECT COUNT(*) FROM r"}
                Using cmd As New SqlCommand(prikaz, c)
                    Dim sw = Stopwatch.StartNew()
                    ' Cancel is issued from another task after 300 ms. ExecuteNonQuery must then
                    ' throw and return within 2 s in all.
                    Dim cancel = Threading.Tasks.Task.Run(Sub()
                                                              Threading.Thread.Sleep(300)
                                                              cmd.Cancel()
                                                          End Sub)
                    Assert.Throws(Of SqlException)(Sub() cmd.ExecuteNonQuery())
                    Assert.True(sw.ElapsedMilliseconds < 2000, prikaz & ": cancelled after " & sw.ElapsedMilliseconds & " ms")
                    cancel.Wait()
                End Using
                ' The same connection must still run a query after the cancel.
                Assert.Equal(1, Scalar(c, "SELECT 1"))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Restore_of_a_database_another_session_uses_answers_3101_at_once()
        Dim db = fx.NewDatabase()
        Using c = Open("master")
            Exec(c, "BACKUP DATABASE [" & db & "] TO DISK='C:\BACKUPS\" & db & ".bak'")
            Dim restore = "RESTORE DATABASE [" & db & "] FROM DISK='C:\BACKUPS\" & db & ".bak' WITH REPLACE"
            ' While another session is using the database, the restore has to fail with 3101
            ' within 5 s instead of waiting for that session.
            Using other = Open(db)
                Dim sw = Stopwatch.StartNew()
                Dim ex = Assert.Throws(Of SqlException)(Sub() Exec(c, restore))
                Assert.Equal(3101, ex.Number)
                Assert.True(sw.ElapsedMilliseconds < 5000)
            End Using
            Dim gone = Stopwatch.StartNew()
            ' The server may notice the other session's close a little late, so it is polled for
            ' up to 5 s before the restore that must succeed.
            While fx.Server.InUseByOthers(db, Nothing) AndAlso gone.ElapsedMilliseconds < 5000
                Threading.Thread.Sleep(20)
            End While
            Exec(c, restore)
        End Using
    End Sub

    <Fact>
    Public Sub Sp_MSforeachtable_runs_the_command_for_each_table()
        Using c = Open(fx.NewDatabase())
            Exec(c, "CREATE TABLE A (ID int)")
            Exec(c, "CREATE TABLE B (ID int)")
            Exec(c, "INSERT INTO B (ID) VALUES (1)")
            Dim ds As New DataSet()
            ' Each table's name replaces ?, and each table gives its own result set. Their order
            ' is not fixed, so the counts are sorted: A gives 0 and B gives 1.
            Call New SqlDataAdapter(New SqlCommand("EXEC sp_MSforeachtable 'SELECT COUNT(*) AS N FROM ?'", c)).Fill(ds)
            Assert.Equal({0, 1}, ds.Tables.Cast(Of DataTable).Select(Function(t) CInt(t.Rows(0)("N"))).OrderBy(Function(n) n))
        End Using
    End Sub
End Class
