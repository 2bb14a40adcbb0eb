''' <summary>
''' Backs up the database by writing each base table, except a fixed exclusion list, to its own XML
''' file in a fresh temp folder, zipping those files, uploading the zip over HTTP and then deleting
''' the local files. The zip name joins GlobaldbName, the first OKPs identifier, a timestamp and the
''' most frequent KLIENT city. WelberioWebClient is a WebClient that applies an optional per-request
''' timeout and is used for the upload. modSklad asks for a date and lets the user pick records
''' through dialogs, then passes a report object and a stored-procedure call string to ZobrazReport.
''' </summary>
Module modRemotebackup

    Public Function MakeBackup(ByVal myContext As DDataContext) As Boolean
        ' create temp directory
        Dim tempPath As String = GetTempFolder()
        ' GetTempFolder only returns a path that does not exist yet, so the folder is created here
        ' before any XML or zip is written into it.
        IO.Directory.CreateDirectory(tempPath)

        'create backup filename 
        Dim backupFilename As String = IO.Path.Combine(tempPath, GlobaldbName & "_")
        ' Uses only the first ZENTETRO row. If there is no row or the value is NULL, "unknown_" is used
        ' instead.
        Dim EvCislo As Integer? = (From o In myContext.OKPs Select o.IDENTIFIKATORSLUZBY).FirstOrDefault
        If EvCislo.HasValue Then
            backupFilename = backupFilename & EvCislo.ToString & "_"
        Else
            backupFilename = backupFilename & "unknown_"
        End If
        ' The yyyyMMdd-HHmmss format gives eight date digits, a dash and six time digits, so file
        ' names sort in time order.
        backupFilename = backupFilename & $"{Now:yyyyMMdd-HHmmss}_"
        ' Picks the MESTO value with the most KLIENT rows. With no clients, SingleOrDefault yields
        ' Nothing, which & turns into empty text, so the name ends in "_.zip".
        Dim Mesto As String = myContext.ExecuteQuery(Of String)("select top 1 MESTO from KLIENT group by MESTO order by COUNT (*) desc").SingleOrDefault
        backupFilename = backupFilename & Mesto & ".zip"

        'polozky tabulek, ktere nezalohovat (nastavuji se importem, verifikovat zmenu, mazu...)
        Dim qsql As String = "SELECT TABLE_NAME FROM INFORMATION_SCHEMA.TABLES WHERE TABLE_TYPE='BASE TABLE' AND TABLE_NAME NOT IN ('LOG_LOGIN', 'LOG_PRINT', 'LOG_ZAZNAM', 'CTECKALOG', 'PSC')"
        Dim xmls As New List(Of String)

        'reading the list of tables
        Dim TableNames As List(Of String) = myContext.ExecuteQuery(Of String)(qsql).ToList

        'dump all tables as xml
        Dim sql As String = ""
        Dim xmlFile As String = ""

        For Each tbl In TableNames
            ' FOR XML AUTO returns one XML fragment split across rows of a single column. The
            ' brackets let table names that contain spaces work.
            sql = $"SELECT * FROM [{tbl}] FOR XML AUTO"
            xmlFile = $"{tempPath}\{tbl}.xml"
            ' The path is recorded before the dump so the cleanup loop also covers it.
            xmls.Add(xmlFile)
            Try
                backupSQLToFile(myContext, sql, xmlFile)
            Catch ex As Exception
                ChyboveHlaseni(ex.ToString)
                ' The first failing table aborts the backup. The recursive delete removes every
                ' XML file already written, and no zip is made.
                IO.Directory.Delete(tempPath, True)
                Return False
            End Try
        Next

        'compress files
        ZipIt(tempPath, backupFilename, "*.xml")

        ' delete temp XML files
        For Each file In xmls
            ' The XML files are deleted after zipping, so the folder is left holding only the zip.
            IO.File.Delete(file)
        Next

        'upload file
        If Not UploadFile(backupFilename) Then Return False

        ' delete temp ZIP files
        IO.File.Delete(backupFilename)

        'remove temp directory
        IO.Directory.Delete(tempPath)
        Return True

    End Function

    Private Function GetTempFolder() As String
        ' The loop retries random names until neither a file nor a folder with that name exists.
        Dim folderName As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName)

        While IO.Directory.Exists(folderName) Or IO.File.Exists(folderName)
            folderName = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName)
        End While
        Return folderName
    End Function
    Private Sub backupSQLToFile(myContext As DDataContext, SQL As String, OutputFilename As String)
        ' This is the DataContext's own connection. It is opened here and closed in Finally, so
        ' each per-table call finds it closed again. SqlConnection.Open throws if the connection
        ' is already open.
        Dim myConn As SqlClient.SqlConnection = myContext.Connection
        Try
            myConn.Open()
            Dim myCmd As New SqlClient.SqlCommand(SQL, myConn)
            Dim myReader As SqlClient.SqlDataReader
            myReader = myCmd.ExecuteReader()
            Using fs As New IO.StreamWriter(OutputFilename)
                While myReader.Read()
                    ' Each row's first column is appended with no separator, rebuilding the
                    ' complete XML text.
                    fs.Write(myReader(0))
                End While
            End Using
        Finally
            myConn.Close()
        End Try
    End Sub

    Private Function UploadFile(File As String) As Boolean
        ' The timeout is 10000 ms, so a stalled upload fails after ten seconds and is caught
        ' below.
        Dim uploadClient As New WelberioWebClient(10000)
        Try
            Dim bresult As Byte() = uploadClient.UploadFile("https://backup.services.example/upload.php", File)
            ' The server's reply bytes are decoded as UTF-8 and shown to the user.
            InformacniHlaseni(Text.Encoding.UTF8.GetString(bresult))
        Catch ex As Exception
            ChyboveHlaseni(ex.ToString)
            Return False
        End Try
        Return True
    End Function
End Module

Public Class WelberioWebClient
    Inherits System.Net.WebClient
    ''' <summary>
    ''' A value of 0 leaves the WebRequest's default timeout in place.
    ''' </summary>
    Private _TimeoutMS As Integer = 0

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal TimeoutMS As Integer)
        MyBase.New()
        _TimeoutMS = TimeoutMS
    End Sub

    Public WriteOnly Property setTimeout() As Integer
        Set(ByVal Value As Integer)
            _TimeoutMS = Value
        End Set
    End Property

    Protected Overrides Function GetWebRequest(ByVal address As System.Uri) As System.Net.WebRequest
        Dim objWebRequest As System.Net.WebRequest = MyBase.GetWebRequest(address)
        If Not (_TimeoutMS = 0) Then
            objWebRequest.Timeout = _TimeoutMS
        End If
        Return objWebRequest
    End Function

End Class

Module modSklad

    Public Sub TiskInventury()
        Dim strDate As String
        'tisk inventury skladu
        Dim sf As New frmSearchKlient
        ' InputBox returns empty text on Cancel, which IsDate rejects, so nothing is printed.
        strDate = InputBox("Zadejte datum inventury", "Inventura skladu", Now.ToShortDateString)
        If IsDate(strDate) Then
            sf.SQL = "SELECT ID, NAZEV FROM SKLADY ORDER BY NAZEV"
            sf.ShowDialog("Zvolte sklad ze seznamu")
            ' Only Cancel aborts. Any other result continues with sf.Vysledek.
            If sf.DialogResult <> System.Windows.Forms.DialogResult.Cancel Then
                Dim r As New rptInventura("Ke dni " & CDate(strDate).ToShortDateString & ", Sklad: " & Udaj(sf.Vysledek, "NAZEV", "SKLADY"))
                ZobrazReport(r, "spInventura " & SQLDate(CDate(strDate)) & ", " & sf.Vysledek)
            End If
        End If
    End Sub
    Public Sub TiskZapujcenychVeci()
        Dim strDate As String
        'tisk zapzapujcenych veci
        strDate = InputBox("Zadejte datum inventury", "Tisk zapůjčených věcí", Now.ToShortDateString)
        If IsDate(strDate) Then
            Dim r As New rptSeznamPujceneho("Ke dni " & CDate(strDate).ToShortDateString)
            ZobrazReport(r, "spSeznamZapujcenychVeci " & SQLDate(CDate(strDate)))
        End If
    End Sub

    Public Sub TiskKartyZbozi()
        Dim sfSklad As New frmSearchKlient
        Dim sfZbozi As New frmSearchKlient
        Dim sfDatum As New frmObdobiLib
        sfZbozi.SQL = "SELECT ID, ISNULL(KOD,'') + ' - ' + NAZEV as NAZEV FROM ZBOZI ORDER BY KOD, NAZEV"
        sfZbozi.ShowDialog("Zvolte zboží ze seznamu")
        If sfZbozi.DialogResult <> System.Windows.Forms.DialogResult.Cancel Then
            sfDatum.DatumOd = #1/1/2006#
            sfDatum.DatumDo = Today
            sfDatum.ShowDialog()
            If sfDatum.DialogResult <> System.Windows.Forms.DialogResult.Cancel Then
                sfSklad.SQL = "SELECT ID, NAZEV FROM SKLADY ORDER BY NAZEV"
                sfSklad.ShowDialog("Zvolte sklad ze seznamu")
                If sfSklad.DialogResult <> System.Windows.Forms.DialogResult.Cancel Then
                    ' Goods, period and SKLADY record are chosen in that order. Cancelling any of
                    ' the three dialogs ends without a report. The period defaults to 1/1/2006
                    ' through today.
                    Dim rptKarta As New rptKartaZbozi("Karta zboží - " & NTS(Udaj(sfZbozi.Vysledek, "NAZEV", "ZBOZI")), "Pro období od " & sfDatum.DatumOd.ToShortDateString & " do " & sfDatum.DatumDo.ToShortDateString & " - Sklad: " & Udaj(sfSklad.Vysledek, "NAZEV", "SKLADY"))
                    ' spKartaZbozi @D1 datetime, @D2 datetime, @Zbozi int, @Sklad int
                    ZobrazReport(rptKarta, "spKartaZbozi " & SQLDate(sfDatum.DatumOd) & ", " & sqlDate(sfDatum.DatumDo) & ", " & sfZbozi.Vysledek & "," & sfSklad.Vysledek)
                End If
            End If
        End If
    End Sub

End Module
