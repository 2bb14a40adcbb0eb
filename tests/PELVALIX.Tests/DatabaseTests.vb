Imports System.IO
Imports System.Windows.Forms
Imports PELVALIX
Imports Xunit

' The program keeps its connection, context and settings in module fields (mod9.myConnection, mod9.aaa) and has one UI
' thread: its tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The SQL Server stand-in on a free loopback port with a temporary data folder; its settings name 001's Database folder as
''' the template of psx and the program itself as the mapping of procedure shapes, as the shipped sqlserver.ini does.</summary>
Public Class StandInServer
    Implements IDisposable

    Public Const User As String = "Pecovatelska sluzba"
    Public Const Password As String = "Heslo-123"
    Public ReadOnly Server As SqlServer.Server
    Public ReadOnly Folder As String

    Public Sub New()
        Folder = Path.Combine(Path.GetTempPath(), "pelvalix-db-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Dim repo = New DirectoryInfo(Path.GetDirectoryName(GetType(StandInServer).Assembly.Location))
        While Not Directory.Exists(Path.Combine(repo.FullName, "001_PELVALIX", "src", "Database"))
            repo = repo.Parent
        End While
        Dim ini = Path.Combine(Folder, "sqlserver.ini")
        File.WriteAllLines(ini, {"Address=127.0.0.1", "Port=0", "DataFolder=data",
                                 "Database=psx;" & Path.Combine(repo.FullName, "001_PELVALIX", "src", "Database"),
                                 "Mapping=" & GetType(DDataContext).Assembly.Location,
                                 "User=" & User & ";" & Password & ";sysadmin"})
        Server = New SqlServer.Server(SqlServer.Settings.Load(ini))
        Server.Start()
    End Sub

    ''' <summary>The server as the login form's server field takes it (ZkusSePripojit writes "Data Source=" and this).</summary>
    Public ReadOnly Property Address As String
        Get
            Return "127.0.0.1," & Server.Port
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        Data.SqlClient.SqlConnection.ClearAllPools()
        Server.Stop()
        Try
            Directory.Delete(Folder, True)
        Catch
        End Try
    End Sub
End Class

''' <summary>
''' The program's login (ZkusSePripojit) and its data layer (DDataContext through GetContext/GetAnotherContext) against the stand-in:
''' the first login creates psx from 001's Database folder; a wrong password ends in the login help; LINQ to SQL reads and writes
''' a client with its computed name; procedures and functions without a body answer with their declared shape.
''' </summary>
Public Class DatabaseTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly sql As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
    End Sub

    Private Function Prihlas(heslo As String, ByRef napovedaVidena As Boolean) As Boolean
        Dim videna = False
        Using hlidac As New Timer With {.Interval = 200}
            AddHandler hlidac.Tick, Sub()
                                        For Each f As Form In Application.OpenForms
                                            If TypeOf f Is frmLogonHelp Then
                                                videna = True
                                                f.Close()
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            hlidac.Start()
            Dim ok = mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, heslo)
            hlidac.Stop()
            napovedaVidena = videna
            Return ok
        End Using
    End Function

    Private Sub Prihlas()
        Dim napoveda As Boolean
        Assert.True(Prihlas(StandInServer.Password, napoveda))
        Assert.False(napoveda)
    End Sub

    <Fact>
    Public Sub ALoginWithTheConfiguredUserFindsPsxCreatedFromTheProgramsDatabaseFolder()
        Prihlas()
        Assert.True(File.Exists(Path.Combine(sql.Folder, "data", "psx.sqlite")))
        Dim db = mod9.GetContext()
        Assert.Equal(CShort(5213), db.VersionTracking4s.Max(Function(v) v.Verze))
        Assert.True(db.OBEDies.Any(Function(o) o.NAZEV = StandInServer.User))
    End Sub

    <Fact>
    Public Sub AWrongPasswordFailsWithTheLoginHelp()
        Dim napoveda As Boolean
        Assert.False(Prihlas("spatne-heslo", napoveda))
        Assert.True(napoveda)
    End Sub

    <Fact>
    Public Sub AClientIsInsertedReadUpdatedAndDeletedThroughTheDataContextWithItsComputedName()
        Prihlas()
        Dim db = mod9.GetAnotherContext()
        Dim novy As New KLIENT With {.PRIJMENI = "Nováková", .JMENO = "Marie"}
        db.KLIENTs.InsertOnSubmit(novy)
        db.SubmitChanges()
        Assert.True(novy.ID > 0)
        Assert.Equal("Nováková Marie", novy.PRAJM)

        Dim jiny = mod9.GetAnotherContext()
        Dim cteny = jiny.KLIENTs.Single(Function(k) k.ID = novy.ID)
        Assert.Equal("Nováková Marie", cteny.PRAJM)
        cteny.JMENO = "Jana"
        jiny.SubmitChanges()
        Assert.Equal("Nováková Jana", cteny.PRAJM)
        Assert.Equal("Nováková Jana", mod9.GetAnotherContext().KLIENTs.Where(Function(k) k.ID = novy.ID).Select(Function(k) k.PRAJM).Single())

        jiny.KLIENTs.DeleteOnSubmit(cteny)
        jiny.SubmitChanges()
        Assert.False(mod9.GetAnotherContext().KLIENTs.Any(Function(k) k.ID = novy.ID))
    End Sub

    <Fact>
    Public Sub ProceduresAndFunctionsWithoutABodyAnswerWithTheirDeclaredShape()
        Prihlas()
        Dim db = mod9.GetAnotherContext()
        Dim pocet As Integer? = Nothing
        Dim vysledky = db.SpPecAppkaKlientiHledej2("Novák", pocet)
        Assert.Empty(vysledky.GetResult(Of SpPecAppkaKlientiHledej2Result1)().ToList())
        Assert.Empty(vysledky.GetResult(Of SpPecAppkaKlientiHledej2Result2)().ToList())
        Assert.Null(db.PosledniSekundaDen(Date.Today))
        ' a function with a body in the template folder still runs it
        Assert.InRange(db.LocalDbTimeDiff(Date.Now).Value, 0, 5)
    End Sub

End Class
