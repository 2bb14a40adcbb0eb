' Stores and retrieves documents attached to rows of one table, whose name is given as entita,
' keeping each file's content either in the row's DOKUMENT column or as an object in an S3 bucket
' accessed through the MinIO client. Downloads go to a local folder under the user's Documents.
' editFiles remembers each document opened there, so that KontrolaDokumentu can later compare it
' by MD5 with the row and offer to upload a changed copy back to the storage the row names.
' Transfer methods move one document between the two storages by downloading it, uploading it to
' the other side and removing the old copy. Database chunks are read and written through two
' methods of DB, found by name at construction time.
Imports System.Data.Linq.SqlClient

Imports Minio
Imports Minio.Exceptions
Imports Minio.DataModel.Args

Public Class Dokumenty

#Region "Class variables"
    ''' <summary>
    ''' Shared by every method: plain SQL goes through ExecuteQuery and Connection, and the two
    ''' chunk procedures are invoked on it by reflection.
    ''' </summary>
    Protected DB As DDataContext

    ''' <summary>
    ''' Table name placed into every SQL statement, and also the first part of local file names and
    ''' S3 object keys, so one instance serves exactly one table.
    ''' </summary>
    Private entita As String
    ''' <summary>
    ''' Both are looked up in the constructor and stay Nothing if no method with the exact parameter
    ''' types exists.
    ''' </summary>
    Private loadProcedure, saveProcedure As Reflection.MethodInfo
    ' Slovník pro ukládání jména upravovaného souboru - pro kontrolu a uložení této změny do databáze
    ' První int je ID dokumentu, druhý je název souboru
    Private editFiles As New Dictionary(Of Integer, String)
#End Region

#Region "Events"
    ''' <summary>
    ''' Raised by UploadDokument_MSSQL after each chunk, with the running byte count kept in
    ''' progressStatus.
    ''' </summary>
    Event UpdateProgressBarEvent(ByVal status As Integer)
    ''' <summary>
    ''' Raised by UploadDokument whether the upload succeeded or not.
    ''' </summary>
    Event KonecNahravani()
#End Region

#Region "Class fields"

    ' Velikost bufferu pro nahrávání
    Private Const bufferSize As Integer = 1048576 ' 1MB

    'Složka pro ukládání dokumentů
    Private Const downloadPathFormat As String = "{0}\Pečovatelská služba"
    ''' <summary>
    ''' Fixed for the object's lifetime; every download, upload check and transfer reads and writes
    ''' its temporary files here.
    ''' </summary>
    Private downloadPath As String

    ''' <summary>
    ''' True only when the configuration exists and all four of endpoint, bucket, access key and
    ''' secret key are non-blank. The S3 download path and DeleteDokument test it.
    ''' </summary>
    Private isSetS3 As Boolean = False
    Private S3 As S3

    Private Const S3_Timeout As Int64 = 10000 ' 10 sec

#End Region

    ''' <summary>
    ''' The configuration is read once here. Every later MinIO call builds a fresh client from these
    ''' same values.
    ''' </summary>
    Public Sub New(ByVal DB As DDataContext, ByVal entita As String, ByVal loadProcedureName As String, ByVal saveProcedureName As String)
        Me.DB = DB

        Me.entita = entita
        Me.S3 = modul.S3Konfigurace(DB)

        'pokud jsou vyplněny propertky pro přístup k S3 úložišti
        If Not Me.S3 Is Nothing AndAlso Not String.IsNullOrWhiteSpace(S3.ENDPOINT) AndAlso Not String.IsNullOrWhiteSpace(S3.BUCKET) AndAlso Not String.IsNullOrWhiteSpace(S3.ACCESSKEY) AndAlso Not String.IsNullOrWhiteSpace(S3.SECRETKEY) Then isSetS3 = True

        Try
            ' The lookup needs the exact parameter types. Loading takes three nullable integers
            ' (ID, offset, length). Saving takes the same three plus a Binary chunk.
            Dim thisType As Type = DB.GetType()
            ' Dynamické přiřazení metod
            loadProcedure = thisType.GetMethod(loadProcedureName, {GetType(System.Nullable(Of Integer)), GetType(System.Nullable(Of Integer)), GetType(System.Nullable(Of Integer))})
            saveProcedure = thisType.GetMethod(saveProcedureName, {GetType(System.Nullable(Of Integer)), GetType(System.Nullable(Of Integer)), GetType(System.Nullable(Of Integer)), GetType(System.Data.Linq.Binary)})
        Catch ex As Exception
            ChyboveHlaseni(ex.ToString)
        End Try

        ' A missing method is only reported. Construction still finishes, and the first chunk
        ' transfer that needs the method then fails.
        If loadProcedure Is Nothing Then ChyboveHlaseni($"Nenalezena metoda '{loadProcedureName}'.")
        If saveProcedure Is Nothing Then ChyboveHlaseni($"Nenalezena metoda '{saveProcedureName}'.")

        ' Nastavení složky pro stahované dokumenty
        Dim myDocDir = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        ' The result is "<Documents>\Pečovatelská služba". It is created if absent so that later
        ' FileStream and GetObject calls can write into it.
        downloadPath = String.Format(downloadPathFormat, myDocDir)
        ' Pokud neexistuje, vytvoří složku
        If Not IO.Directory.Exists(downloadPath) Then IO.Directory.CreateDirectory(downloadPath)

    End Sub

    ''' <summary>
    ''' Vrati FileInfo objekt pro otevření dokumentu
    ''' </summary>
    ''' <param name="param">DownloadDokumentParam - parametry pro stažení dokumentu</param>
    ''' <returns>FileInfo objekt pro otevření dokumentu, pokud nastane chyba vrací Nothing</returns>
    Public Function DownloadDokument(param As DownloadDokumentParam) As IO.FileInfo
        ' Chooses the storage from the document's own S3 flag, not from isSetS3. Both branches
        ' write the same local file name, so the returned FileInfo points at the file either one
        ' produced.
        Dim ret As Boolean
        Dim nazevSouboru As String = GetNazevSouboru(param)

        Select Case param.S3
            Case True 'S3
                ret = DownloadDokument_MinIO(nazevSouboru)
            Case False 'MSSQL
                ret = DownloadDokument_MSSQL(param.ID, nazevSouboru)
        End Select

        ' A failed download is not recorded in editFiles, so KontrolaDokumentu never asks about
        ' it.
        If ret = False Then Return Nothing 'vratí nothing, protože stahování dokumentu se nezdařilo

        'uložení dokumentu pro porovnání
        If Not editFiles.ContainsKey(param.ID) Then editFiles.Add(param.ID, param.origFileName)

        ' Only the original file name is stored, keyed by ID, and a second open of the same ID
        ' keeps the first entry. KontrolaDokumentu rebuilds the local name from it with the same
        ' "[entita][ID]" prefix.
        Return New IO.FileInfo(IO.Path.Combine(downloadPath, nazevSouboru))
    End Function

    ''' <summary>
    ''' Provede upload dokumentu
    ''' </summary>
    ''' <param name="param">UploadDokumentParam - parametry pro nahlání dokumentu</param>
    ''' <returns>Vrací True v případě, že se povedlo uložit dokument. V opačném případě False.</returns>
    Public Function UploadDokument(param As Object) As Boolean
        ' The argument is typed Object but must really be an UploadDokumentParam. Any other type
        ' fails this conversion.
        Dim dokument As UploadDokumentParam = param
        Dim ret As Boolean

        ' New uploads go to S3 only when it is configured and its TARGET flag is set. Otherwise
        ' the content is written into the table.
        If isSetS3 AndAlso S3.TARGET Then 'upload to S3 iff S3 config is set
            ret = UploadDokument_MinIO(dokument)
            If Not ret Then
                ' Nastalo chyba - DB radka je zalozena pred uploadem do S3. 
                ' Pokud se tedy nepodari nahrat dokument na S3 je treba radek v DB smazat.
                Try
                    ' The row already exists before the S3 upload, so a failed upload deletes it
                    ' to avoid a row without content. Any error from this delete is ignored and
                    ' the method still returns False.
                    Dim sqlStr As String = $"DELETE FROM {entita} WHERE ID = {dokument.ID}"
                    DB.ExecuteQuery(Of String)(sqlStr)
                Catch ex As Exception
                End Try

            End If
        Else 'upload to MSSQL
            ' This branch reports success unconditionally. An exception from the chunked write is
            ' not caught here and reaches the caller without KonecNahravani being raised.
            UploadDokument_MSSQL(dokument)
            ret = True
        End If

        RaiseEvent KonecNahravani()

        Return ret
    End Function

    ''' <summary>
    ''' Provede smazání dokumentu
    ''' </summary>
    ''' <param name="dokument">DeleteDokumentParam - info o dokumentu, který má být odstraněn</param>
    ''' <returns>Vrací True v případě, že se povedlo smazat dokument. V opačném případě False.</returns>
    Public Function DeleteDokument(dokument As DeleteDokumentParam) As Boolean
        Dim ret As Boolean
        ' With S3 configured, the object is removed from the bucket. Without it there is nothing
        ' to remove, because the row itself holds the content, so True is returned.
        Select Case isSetS3
            Case True
                ret = DeleteDokument_MinIO(dokument)
                'mazání se u databázové verze nprovádí - známe pouze název souboru, nic víc, DB nezná příloha_ID
            Case False
                ret = True
        End Select
        Return ret
    End Function

    ''' <summary>
    ''' Zkontroluje, zda byly v Pečovatelské službě otevřeny nějaké dokumenty a pokud došlo k jejich změně, nabídne uložení zpět do databáze.
    ''' </summary>
    Public Sub KontrolaDokumentu()
        ' Runs once for every document opened through DownloadDokument since the last check. Rows
        ' deleted in the meantime are skipped and their local files are left in place.
        For Each key In editFiles
            ' The count guards the reader below. Without it a missing row would leave MD5Base
            ' empty, and the file would be offered for upload to a row that no longer exists.
            If DB.ExecuteQuery(Of Integer)($"SELECT COUNT(ID) FROM {entita} WHERE ID = {key.Key}").First() >= 1 Then
                Dim MD5Base As String = ""
                Dim dbS3 As Boolean
                ' The connection is opened and closed by hand around this reader, so it must not
                ' already be open when this method runs.
                Dim command = DB.Connection.CreateCommand()
                command.CommandText = $"SELECT MD5HASH, S3 FROM {entita} WHERE ID={key.Key}"
                command.Connection.Open()
                Dim reader As SqlClient.SqlDataReader = command.ExecuteReader()
                If reader.HasRows Then
                    reader.Read()
                    MD5Base = reader.GetValue(0)
                    dbS3 = reader.GetValue(1)
                End If
                reader.Close()
                command.Connection.Close()

                Dim MD5File, ETagFile As String
                ' Rebuilt the same way as GetNazevSouboru builds it from a DownloadDokumentParam,
                ' so it names the file DownloadDokument wrote.
                Dim nazev = $"[{entita}][{key.Key}]{key.Value}"
                ' If the user deleted or renamed the local copy, only a message is shown and the
                ' document is skipped. It is still dropped from editFiles at the end.
                If System.IO.File.Exists(System.IO.Path.Combine(downloadPath, nazev)) Then
                    Dim path As String = System.IO.Path.Combine(downloadPath, nazev)

                    MD5File = GetMD5HashFromFile(path)
                    ' The ETag is computed as well, because UploadDokument_MinIO accepts the
                    ' bucket's ETag if it matches either the MD5 or this value.
                    ETagFile = GetEtagFromFile(path, 16)

                Else
                    ChyboveHlaseni($"Soubor {nazev} již na disku neexistuje, a proto nemůže být uložen do databáze.")
                    Continue For
                End If

                ' The question is asked only when the hashes differ, because AndAlso
                ' short-circuits. An unchanged file gets no prompt and goes straight to deletion
                ' below.
                If Not MD5Base = MD5File AndAlso DotazovaciHlaseni($"Dokument '{nazev}' byl změněn. Chcete tento dokument uložit do databáze?") = MsgBoxResult.Yes Then
                    Dim fiTmp = New IO.FileInfo(IO.Path.Combine(downloadPath, nazev))
                    ' Size is passed in kilobytes. For example, 1536 bytes gives 1536 / 1024 =
                    ' 1.5.
                    Dim param As UploadDokumentParam = New UploadDokumentParam(key.Key, key.Value, IO.Path.Combine(downloadPath, nazev), MD5File, ETagFile, (fiTmp.Length / 1024))

                    ' Storage follows the row's current S3 flag, not S3.TARGET. An edited file
                    ' goes back where it came from; one that fails to upload is kept on disk.
                    Select Case dbS3
                        Case True 'S3
                            ' Continue For skips the File.Delete below, so a file that could not
                            ' be stored stays on disk for the user.
                            If Not UploadDokument_MinIO(param) Then Continue For
                        Case False 'MSSQL
                            UploadDokument_MSSQL(param)
                    End Select
                End If

                ' The local copy is removed after it is saved, declined or found unchanged. A
                ' failure here, for example because another program still holds the file open, is
                ' ignored.
                Try
                    System.IO.File.Delete(System.IO.Path.Combine(downloadPath, nazev))
                Catch ex As Exception
                End Try
            End If
        Next
        ' Tracking starts empty after each check, including for entries that were skipped.
        editFiles.Clear()
    End Sub

    ''' <summary>
    ''' Reads ID, S3 and SOUBOR by reflection from any row object that has those properties. It
    ''' returns Nothing if any property is missing or has an incompatible type.
    ''' </summary>
    Private Function GetDokumentInfo(ByVal entita As Object) As DokumentInfo
        Dim objProperty As Type, entitaID As Integer, entitaS3 As Boolean, entitaSoubor As String

        Try
            objProperty = entita.GetType
            entitaID = objProperty.GetProperty("ID").GetValue(entita, Nothing)
            entitaS3 = objProperty.GetProperty("S3").GetValue(entita, Nothing)
            entitaSoubor = objProperty.GetProperty("SOUBOR").GetValue(entita, Nothing)
            Return New DokumentInfo With {.ID = entitaID, .S3 = entitaS3, .SOUBOR = entitaSoubor}
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Return Nothing
        End Try

    End Function

#Region "MSSQL"
    ''' <summary>
    ''' Downloads the column in bufferSize pieces through loadProcedure, which takes (ID, start,
    ''' length) with start counted from 1. Pieces are appended to a local file that is created or
    ''' truncated first.
    ''' </summary>
    Private Function DownloadDokument_MSSQL(ByVal dokumentID As Integer, ByVal nazevSouboru As String) As Boolean
        Try
            Dim saveFile As IO.FileStream, result As IO.BinaryWriter, loadResult As Object, loadResultType As Type, contentArray As Byte()
            Try
                ' An IOException here usually means the previous copy is still open in another
                ' program. The user is told to close it, and the download returns False.
                saveFile = New IO.FileStream(IO.Path.Combine(downloadPath, nazevSouboru), IO.FileMode.Create, IO.FileAccess.Write)
            Catch ex As IO.IOException
                ChyboveHlaseni($"Dokument: '{nazevSouboru}' nemůže být uložen, protože ho již využívá v systému jiný proces. Uzavřete program, který používá daný dokument.")
                Return False
            End Try

            result = New IO.BinaryWriter(saveFile)
            ' Only the first row of the result is used, and its "Dokument" property is read by
            ' reflection because the result type is known only at run time.
            loadResult = CType(loadProcedure.Invoke(DB, {dokumentID, 1, bufferSize}), IEnumerable(Of Object)).First() ' Volání metody
            loadResultType = loadResult.GetType()
            contentArray = CType(loadResultType.GetProperty("Dokument").GetValue(loadResult, Nothing), System.Data.Linq.Binary).ToArray()
            Dim index As Integer = 1
            ' A full piece means more may follow. With bufferSize 1048576, a 2.5 MB file is read
            ' at starts 1, 1048577 and 2097153, and the third, shorter piece ends the loop. A file
            ' that is an exact multiple gets one more call, which returns an empty piece.
            While contentArray.Length = bufferSize 'Načítam postupně dokument dokud není na posledních dvou čtení menší
                result.Write(contentArray)
                result.Flush()
                index += bufferSize
                loadResult = CType(loadProcedure.Invoke(DB, {dokumentID, index, bufferSize}), IEnumerable(Of Object)).First() ' Volání metody
                contentArray = CType(loadResultType.GetProperty("Dokument").GetValue(loadResult, Nothing), System.Data.Linq.Binary).ToArray()
            End While
            result.Write(contentArray)
            result.Flush()
            result.Close()
            saveFile.Close()
            result = Nothing
            saveFile = Nothing
            contentArray = Nothing
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Writes the file into the row in bufferSize pieces through saveProcedure, which takes (ID,
    ''' position, length, data) with position starting at 0. The row is first reset, so the pieces
    ''' build the column content from empty.
    ''' </summary>
    Public Sub UploadDokument_MSSQL(ByVal dokument As UploadDokumentParam, Optional ByVal updateProgressBar As Boolean = True)
        ' FileShare.ReadWrite lets the file be read while another program, such as the editor the
        ' user opened it in, still has it open.
        Dim dokumentFS = New IO.FileStream(dokument.filePath, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
        Dim dokumentBR As IO.BinaryReader = New IO.BinaryReader(dokumentFS)
        Dim contentArray As Byte() = dokumentBR.ReadBytes(bufferSize)
        Dim pos As Integer = 0

        ' The doubled braces leave a literal {0}, which ExecuteQuery fills as a query parameter
        ' with the MD5. A missing hash is stored as an empty string. S3=0 marks the row as holding
        ' its content in the database.
        Dim sql As String = $"UPDATE {entita} SET DOKUMENT = 0x0, MD5HASH={{0}}, VELIKOST={dokument.velikost}, S3=0 FROM {entita} WHERE ID = {dokument.ID}"
        DB.ExecuteQuery(Of String)(sql, If(dokument.MD5HASH, ""))

        ' progressStatus - pro plynulejší běh progress baru, ali ne zcela přesný při uploadu do MsSQL
        progressStatus = 0
        ' ReadBytes returns an empty array at end of file. An empty file therefore makes no
        ' saveProcedure call and leaves DOKUMENT as 0x0.
        While contentArray.Length > 0
            Me.saveProcedure.Invoke(DB, {dokument.ID, pos, contentArray.Length, CType(contentArray, System.Data.Linq.Binary)})
            pos += bufferSize
            contentArray = dokumentBR.ReadBytes(bufferSize)
            ' A full bufferSize is added even for the last short piece, so the reported total can
            ' exceed the file. A 2.5 MB file reports 3145728 after three pieces.
            progressStatus += bufferSize
            If updateProgressBar Then RaiseEvent UpdateProgressBarEvent(progressStatus)
        End While
        dokumentBR.Close()
        dokumentFS.Close()
        dokumentBR = Nothing
        dokumentFS = Nothing
        contentArray = Nothing
    End Sub
#End Region

#Region "MinIO"


    ''' <summary>
    ''' Checks the S3 settings by a full round trip: it uploads a small local test file, downloads
    ''' it back over the same path, and removes it from the bucket. Any failed step is reported and
    ''' returns False.
    ''' </summary>
    Public Function TestPripojeni_MinIO() As Boolean
        Dim fileName As String = Nothing
        Dim filePath As String = Nothing
        Dim fs As IO.FileStream = Nothing
        Try

            ' This key has no "entita/" prefix, so the test object sits at the bucket root, apart
            ' from real documents.
            fileName = "[-1]TestPripojeni.txt"
            filePath = IO.Path.Combine(downloadPath, fileName)

            ' UTF-8 BOM
            Dim data As Byte() = {&HEF, &HBB, &HBF, &H41, &H68, &H6F, &H6A}
            IO.File.WriteAllBytes(filePath, data)

            ' WithSSL makes every request use HTTPS, and all other MinIO methods here build their
            ' clients the same way.
            Dim Minio = New MinioClient().WithEndpoint(S3.ENDPOINT).WithCredentials(S3.ACCESSKEY, S3.SECRETKEY).WithSSL().Build()


            fs = IO.File.Open(filePath, IO.FileMode.Open, IO.FileAccess.Read)
            Dim args = New PutObjectArgs().WithBucket(S3.BUCKET).WithObject(fileName).WithStreamData(fs).WithObjectSize(fs.Length)
            If Not Task.Run(Async Function()
                                Try
                                    Await Minio.PutObjectAsync(args).ConfigureAwait(False)
                                    Return True
                                Catch ex As Exception
                                    HlaseniMinIOException("Nepodařilo se nahrát soubor do úložiště.", ex)
                                    Return False
                                End Try
                            End Function).GetAwaiter().GetResult() Then
                ChyboveHlaseni("Nepodařilo se nahrát soubor do úložiště.")
                Return False
            End If
            args = Nothing
            ' The read stream must be closed before GetObject writes the download to the same
            ' path.
            fs.Close()
            fs = Nothing

            Dim getArgs = New GetObjectArgs().WithBucket(S3.BUCKET).WithObject(fileName).WithFile(filePath)
            If Not Task.Run(Async Function()
                                Try
                                    Await Minio.GetObjectAsync(getArgs).ConfigureAwait(False)
                                    Return True
                                Catch ex As Exception
                                    HlaseniMinIOException("Nepodařilo se stáhnout soubor z úložiště.", ex)
                                    Return False
                                End Try
                            End Function).GetAwaiter().GetResult() Then
                ChyboveHlaseni("Nepodařilo se stáhnout soubor z úložiště.")
                Return False
            End If
            getArgs = Nothing

            Dim removeArgs = (New RemoveObjectArgs()).WithBucket(S3.BUCKET).WithObject(fileName)
            If Not Task.Run(Async Function()
                                Try
                                    Await Minio.RemoveObjectAsync(removeArgs).ConfigureAwait(False)
                                    Return True
                                Catch ex As ConnectionException
                                    ChyboveHlaseni(ex.ServerMessage)
                                    Return False
                                Catch ex As Exception
                                    ChyboveHlaseni(ex.Message)
                                    Return False
                                End Try
                            End Function).GetAwaiter().GetResult() Then
                ChyboveHlaseni("Nepodařilo se smazat soubor z úložiště.")
                Return False
            End If
            removeArgs = Nothing

            Minio = Nothing

        Catch ex As Exception
            ' Any exception outside the three tasks, for example from the local file write or
            ' building the client, ends up here.
            HlaseniMinIOException("Test připojení na úložiště se nezdařil.", ex)
            Return False
        Finally
            If Not fs Is Nothing Then
                fs.Close()
                fs = Nothing
            End If
        End Try

        ' The local test file is removed only after a successful run. After a failure it stays in
        ' downloadPath.
        Try
            If IO.File.Exists(filePath) Then
                IO.File.Delete(filePath)
            End If
        Catch ex As Exception
        End Try

        Return True
    End Function


#Region "Download"

    ''' <summary>
    ''' Provede stažení dokumentu z úložiště
    ''' </summary>
    ''' <param name="nazevDokumentu">Název dokumentu</param>
    ''' <returns>Vrací True v případě, že se povedlo stáhnout dokument. V opačném případě vrací False.</returns>
    Private Function DownloadDokument_MinIO(ByVal nazevDokumentu As String) As Boolean
        ' This check is needed because DownloadDokument chooses S3 from the document's own flag,
        ' which can be set even when this installation has no S3 settings.
        If Not isSetS3 Then
            ChyboveHlaseni("Nejsou zadány údaje pro úložiště (S3).")
            Return False
        End If

        Try
            Dim Minio = New MinioClient().WithEndpoint(S3.ENDPOINT).WithCredentials(S3.ACCESSKEY, S3.SECRETKEY).WithSSL().Build()

            ' Objects are grouped under the table name, for example "Tab/[Tab][42]zprava.pdf".
            ' Uploads and deletes build the same key.
            Dim objName As String = $"{entita}/{nazevDokumentu}"
            Dim getArgs = New GetObjectArgs().WithBucket(S3.BUCKET).WithObject(objName).WithFile(IO.Path.Combine(downloadPath, nazevDokumentu))

            Dim dwStopwatch As New Stopwatch
            dwStopwatch.Start()

            ' The async call runs on a thread-pool thread and is waited on synchronously.
            ' ConfigureAwait(False) keeps its continuation off the caller's context, so blocking
            ' here does not wait on itself.
            Dim ret As Boolean = Task.Run(Async Function()
                                              Try
                                                  Await Minio.GetObjectAsync(getArgs).ConfigureAwait(False)
                                                  Return True
                                              Catch ex As Exception
                                                  HlaseniMinIOException("Nepodařilo se stáhnout soubor z úložiště.", ex)
                                                  Return False
                                              End Try
                                          End Function).GetAwaiter().GetResult()
            ' On failure the detailed message from HlaseniMinIOException has already been shown,
            ' and this adds a general one.
            If Not ret Then
                ChyboveHlaseni("Nepodařilo se stáhnout soubor z úložiště.")
                Return False
            End If
            dwStopwatch.Stop()

            Minio = Nothing
            getArgs = Nothing

        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Return False
        End Try
        Return True
    End Function


#End Region


#Region "Upload"

    ''' <summary>
    ''' Provede nahrání dokumentu do úložiště
    ''' </summary>
    ''' <param name="dokument">UploadDokumentParam - parametry pro nahlání dokumentu</param>
    ''' <returns>Vrací True v případě, že se povedlo nahrát dokument. V opačném případě vrací False.</returns>
    Private Function UploadDokument_MinIO(ByVal dokument As UploadDokumentParam) As Boolean
        ' Uploads the file, checks the stored object's ETag against the hashes, and only then
        ' marks the row as S3 and clears its database content.
        Dim fs As IO.FileStream = Nothing
        Try
            Dim Minio = New MinioClient().WithEndpoint(S3.ENDPOINT).WithCredentials(S3.ACCESSKEY, S3.SECRETKEY).WithSSL().Build()

            ' The key uses origFileName from the parameter, not the local path, so it matches what
            ' downloads and deletes compute for the same ID.
            Dim nazevSouboru As String = GetNazevSouboru(dokument)
            Dim objName As String = $"{entita}/{nazevSouboru}"

            ' Nahrání do úložiště
            fs = IO.File.Open(dokument.filePath, IO.FileMode.Open, IO.FileAccess.Read)
            Dim putArgs = New PutObjectArgs().WithBucket(S3.BUCKET).WithObject(objName).WithStreamData(fs).WithObjectSize(fs.Length)
            If Not Task.Run(Async Function()
                                Try
                                    Await Minio.PutObjectAsync(putArgs).ConfigureAwait(False)
                                    Return True
                                Catch ex As Exception
                                    HlaseniMinIOException("Nepodařilo se nahrát soubor do úložiště.", ex)
                                    Return False
                                End Try
                            End Function).GetAwaiter().GetResult() Then
                ChyboveHlaseni("Nepodařilo se nahrát soubor do úložiště.")
                Return False
            End If

            ' Kontrola nahraného souboru
            Dim stat_args = New StatObjectArgs().WithBucket(S3.BUCKET).WithObject(objName)
            Dim stat_objectStat As Minio.DataModel.ObjectStat = Nothing
            ' Any failure here is reported inside the task and leaves stat_objectStat as Nothing.
            ' Reading its ETag below then throws into the outer Catch, so the method returns
            ' False.
            Task.Run(Async Function()
                         Try
                             stat_objectStat = Await Minio.StatObjectAsync(stat_args).ConfigureAwait(False)
                             Return True
                         Catch ex As Exception
                             HlaseniMinIOException("Nepodařilo se ověřit soubor (MD5) v úložišti.", ex)
                             Return False
                         End Try
                     End Function).GetAwaiter().GetResult()
            ' The comparison ignores case. A plain single-part S3 upload has an ETag equal to the
            ' content MD5, and the precomputed ETAG covers an ETag in another form. Matching
            ' either one passes.
            If stat_objectStat.ETag.ToLower() <> dokument.MD5HASH.ToLower() And stat_objectStat.ETag.ToLower() <> dokument.ETAG.ToLower() Then
                ChyboveHlaseni("Nesouhlasí MD5 hash dokumentů.")
                Return False
            End If

            ' Smazání obsahu z DB 
            putArgs = Nothing
            Minio = Nothing

            ' Runs only after the object has been verified, so the row never says S3=1 for an
            ' object that was not confirmed. DOKUMENT is emptied because the bucket now holds the
            ' content.
            Dim sql As String = $"UPDATE {entita} SET DOKUMENT = 0x0, MD5HASH={{0}}, VELIKOST={dokument.velikost}, S3=1 FROM {entita} WHERE ID = {dokument.ID}"
            DB.ExecuteQuery(Of String)(sql, dokument.MD5HASH)

        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Return False
        Finally
            If Not fs Is Nothing Then
                fs.Close()
                fs = Nothing
            End If
        End Try

        Return True
    End Function

#End Region

#Region "Delete"

    ''' <summary>
    ''' Provede smazání dokumentu z úložiště
    ''' </summary>
    ''' <param name="dokument">DeleteDokumentParam - info o dokumentu, který má být odstraněn</param>
    ''' <returns>Vrací True v případě, že se povedlo smazat dokument. V opačném případě False.</returns>
    Private Function DeleteDokument_MinIO(ByVal dokument As DeleteDokumentParam) As Boolean
        ' Returns False only when the removal task fails. An exception outside it is reported only
        ' in the IDE, and the method still returns True.
        Try
            Dim Minio = New MinioClient().WithEndpoint(S3.ENDPOINT).WithCredentials(S3.ACCESSKEY, S3.SECRETKEY).WithSSL().Build()

            Dim nazevSouboru As String = GetNazevSouboru(dokument)
            Dim objName As String = $"{entita}/{nazevSouboru}"

            'smazat úložiště objekt
            Dim removeArgs = (New RemoveObjectArgs()).WithBucket(S3.BUCKET).WithObject(objName)
            If Not Task.Run(Async Function()
                                Try
                                    Await Minio.RemoveObjectAsync(removeArgs).ConfigureAwait(False)
                                    Return True
                                Catch ex As ConnectionException
                                    ChyboveHlaseni(ex.ServerMessage)
                                    Return False
                                Catch ex As Exception
                                    ChyboveHlaseni(ex.Message)
                                    Return False
                                End Try
                            End Function).GetAwaiter().GetResult() Then
                ChyboveHlaseni("Nepodařilo se smazat soubor z úložiště.")
                Return False
            End If

            'uklidit
            Minio = Nothing
            removeArgs = Nothing

        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
        Return True
    End Function

#End Region

    ''' <summary>
    ''' Builds one message from the given intro plus a description of the exception type. The first
    ''' matching branch wins, so the general MinioException case comes after the specific types, and
    ''' anything else falls back to ex.Message.
    ''' </summary>
    Private Sub HlaseniMinIOException(ByVal uvodniText As String, ex As Exception)
        Dim cilovaChyba As String = uvodniText & " "

        If TypeOf ex Is AuthorizationException Then
            cilovaChyba = cilovaChyba & "Chybně zadáné přístupové údaje."
        ElseIf TypeOf ex Is InvalidBucketNameException Then
            cilovaChyba = cilovaChyba & "Chybně zadán název bucketu."
        ElseIf TypeOf ex Is InvalidObjectNameException Then
            cilovaChyba = cilovaChyba & "Chybně zadán název dokumentu."
        ElseIf TypeOf ex Is ConnectionException Then
            cilovaChyba = cilovaChyba & "Chyba při připojení."
        ElseIf TypeOf ex Is InternalClientException Then
            cilovaChyba = cilovaChyba & "Interní chyba knihovny."
        ElseIf TypeOf ex Is EntityTooLargeException Then
            cilovaChyba = cilovaChyba & "Příliš velký soubor."
        ElseIf TypeOf ex Is UnexpectedShortReadException Then
            cilovaChyba = cilovaChyba & "Chyba při čtení souboru (UnexpectedShortReadException)."
        ElseIf TypeOf ex Is ArgumentNullException Then
            cilovaChyba = cilovaChyba & "Prázdný soubor."
        ElseIf TypeOf ex Is InvalidOperationException Then
            cilovaChyba = cilovaChyba & "Špatný parametr."
        ElseIf TypeOf ex Is MinioException Then
            Dim e As MinioException = ex
            cilovaChyba = cilovaChyba & $"Jiná chyba úložiště ({e.ServerMessage})."
        Else
            cilovaChyba = cilovaChyba + ex.Message
        End If

        ChyboveHlaseni(cilovaChyba)
    End Sub

#End Region
    ''' <summary>
    ''' Provede přesunutí dokumentu z MSSQL do úložiště S3
    ''' </summary>
    ''' <param name="param">DownloadDokumentParam - parametr pro stažení § uložení dokumentu do úložiště.</param>
    ''' <returns>Vrací True v případě, že se povedlo přesunout dokument. V opačném případě vrací False.</returns>
    Public Function TransferToMinIO(ByVal param As DownloadDokumentParam) As Boolean
        ' Moves a database-stored document to S3 through a temporary file in downloadPath. The row
        ' is switched by UploadDokument_MinIO only after the object is verified.
        Dim nazevSouboru As String = GetNazevSouboru(param)
        Dim cilovaCesta As String = IO.Path.Combine(downloadPath, nazevSouboru)
        Dim velikostKB As Integer
        Dim MD5HASH As String
        Dim ETAG As String
        Dim ret As Boolean

        'stáhne dokument z MSSQL
        ret = DownloadDokument_MSSQL(param.ID, nazevSouboru)
        ' If the database download fails, nothing has changed yet on either side.
        If ret = False Then Return False

        'nahraje dokument do S3
        Dim fi = New IO.FileInfo(cilovaCesta)
        ' The Double quotient is converted to Integer with rounding to even. For example, 1536
        ' bytes gives 1.5, which becomes 2, and 2560 bytes gives 2.5, which also becomes 2.
        velikostKB = fi.Length / 1024
        MD5HASH = GetMD5HashFromFile(cilovaCesta)
        ETAG = GetEtagFromFile(cilovaCesta, 16)

        Dim uploadParam As UploadDokumentParam = New UploadDokumentParam(param.ID, param.origFileName, cilovaCesta, MD5HASH, ETAG, velikostKB)
        ret = UploadDokument_MinIO(uploadParam)
        If ret = False Then Return False

        Try
            ' The temporary copy is removed only after success. A failed upload returns early and
            ' leaves it in downloadPath.
            If IO.File.Exists(cilovaCesta) Then IO.File.Delete(cilovaCesta)
        Catch ex As Exception
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Provede přesunutí dokumentu z úložiště v S3 do umístění v MSSQL
    ''' </summary>
    ''' <param name="param">DownloadDokumentParam - parametr pro stažení § uložení dokumentu do MSSQL.</param>
    ''' <returns>Vrací True v případě, že se povedlo přesunout dokument. V opačném případě vrací False.</returns>
    Public Function TransferToMSSQL(ByVal param As DownloadDokumentParam) As Boolean
        ' Moves an S3-stored document into the row: download, chunked database upload without
        ' progress events, then removal of the object. The result is that of the removal.
        Dim nazevSouboru As String = GetNazevSouboru(param)
        Dim cilovaCesta As String = IO.Path.Combine(downloadPath, nazevSouboru)
        Dim velikostKB As Integer
        Dim MD5HASH As String
        Dim ETAG As String
        Dim ret As Boolean

        'stáhne dokument z S3
        ret = DownloadDokument_MinIO(nazevSouboru)
        ' A failed download leaves the object and row untouched.
        If ret = False Then Return False

        'nahraje dokument do MSSQL
        Dim fi = New IO.FileInfo(cilovaCesta)
        velikostKB = fi.Length / 1024
        MD5HASH = modDokumenty.GetMD5HashFromFile(cilovaCesta)
        ETAG = modDokumenty.GetEtagFromFile(cilovaCesta, 16)

        Dim uploadParam As UploadDokumentParam = New UploadDokumentParam(param.ID, param.origFileName, cilovaCesta, MD5HASH, ETAG, velikostKB)
        ' This call returns nothing. If it throws, the exception leaves this method before the S3
        ' object is deleted.
        UploadDokument_MSSQL(uploadParam, False)

        'pokud proběhlo nahrání do MSSQL správně, smaže dokument z S3
        Dim deleteParam As DeleteDokumentParam = New DeleteDokumentParam(param.ID, param.origFileName)
        ' The object is removed only after the database write has run. The returned value reports
        ' this removal, not the upload.
        ret = DeleteDokument_MinIO(deleteParam)

        Try
            If IO.File.Exists(cilovaCesta) Then IO.File.Delete(cilovaCesta)
        Catch ex As Exception
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Every overload produces "[entita][ID]name". For example, table "Tab", ID 42 and "zprava.pdf"
    ''' give "[Tab][42]zprava.pdf", which is used both as the local file name and after "entita/" as
    ''' the object key.
    ''' </summary>
    Private Function GetNazevSouboru(dokument As DokumentInfo) As String
        Return $"[{entita}][{dokument.ID}]{dokument.SOUBOR}"
    End Function

    Private Function GetNazevSouboru(dokument As DownloadDokumentParam) As String
        Return $"[{entita}][{dokument.ID}]{dokument.origFileName}"
    End Function

    Private Function GetNazevSouboru(dokument As UploadDokumentParam) As String
        Return $"[{entita}][{dokument.ID}]{dokument.origFileName}"
    End Function

    Private Function GetNazevSouboru(dokument As DeleteDokumentParam) As String
        Return $"[{entita}][{dokument.ID}]{dokument.origFileName}"
    End Function

    ''' <summary>
    ''' Carries the three values GetDokumentInfo reads from a row object, in the shape the first
    ''' GetNazevSouboru overload expects.
    ''' </summary>
    Private Class DokumentInfo
        Public ID As Integer
        Public S3 As Boolean
        Public SOUBOR As String
    End Class

    ''' <summary>
    ''' Provede kontrolu cesty k dokumentu, zda existuje specifický soubor při ukládání do databáze.
    ''' </summary>
    ''' <param name="dokumentCesta">Umístění dokumentu pro kontrolu</param>
    ''' <returns>KontrolaDokumentuVysledek - výsledek kontroly pro daný dokument.</returns>
    Public Function KontrolaDokumentu(ByVal dokumentCesta As String) As KontrolaDokumentuVysledek
        ' A blank path yields Nothing rather than a result object, so callers must check for
        ' Nothing before reading it.
        If String.IsNullOrWhiteSpace(dokumentCesta) Then
            If IsIDE() Then ChyboveHlaseni("Cesta k dokumentu je prázdná.")
            Return Nothing
        End If

        Dim ok As Boolean = True

        'kontrola, zda jsou povoleny jen určité typy souborů

        'přípony souborů, které nesmějí být uloženy v databázi
        Dim zakazanePripony As String() = {"exe", "cmd", "bat", "run", "bin", "jar"}
        ' Only the extension after the dot is kept, for example "setup.exe" gives "exe". Contains
        ' compares exact strings, so it matches the spellings listed.
        Dim pripona As String = Replace(IO.Path.GetExtension(dokumentCesta), ".", "")

        ' The size check still runs after a rejected extension, so the user can see both messages
        ' for one file.
        If zakazanePripony.Contains(pripona) Then
            ChyboveHlaseni("Dokument '{0}' je spustitelný soubor, a proto nemůže být uložen do databáze. Soubory nesmí mít příponu: {1}.", IO.Path.GetFileName(dokumentCesta), String.Join(", ", zakazanePripony))
            ok = False
        End If

        'kontrola, zda soubor není moc velký
        Dim fi = New IO.FileInfo(dokumentCesta)

        Dim maxVelikost As Integer
        ' Cloud.IsCloud decides which byte limit applies to this file.
        Select Case Cloud.IsCloud
            Case False
                maxVelikost = maxUploadFileSize
            Case True
                maxVelikost = maxUploadFileSizeCloud
        End Select

        ' New FileInfo does not check that the file exists, but reading Length of a missing file
        ' throws.
        If fi.Length > maxVelikost Then
            ' Both limits are shown in MB whichever one applied. For example, a limit of 10485760
            ' bytes appears as 10.
            ChyboveHlaseni("Dokument '{0}' je příliš velký. Maximální povolená velikost dokumentu je {1} MB. Pro CLOUD je povolená velikost {2} MB.", IO.Path.GetFileName(dokumentCesta), (maxUploadFileSize / 1024 / 1024), (maxUploadFileSizeCloud / 1024 / 1024))
            ok = False
        End If

        ' A result is returned even when ok is False, with the name without extension, full name,
        ' path and size in bytes, so the caller decides what to do with a rejected file.
        Return New KontrolaDokumentuVysledek(ok, IO.Path.GetFileNameWithoutExtension(dokumentCesta), IO.Path.GetFileName(dokumentCesta), dokumentCesta, fi.Length)
    End Function
#Region "Download dokument param"
    ''' <summary>
    ''' Running byte count for UploadDokument_MSSQL. It is reset at the start of each upload and
    ''' sent with every UpdateProgressBarEvent.
    ''' </summary>
    Private progressStatus As Integer = 0
#End Region
End Class
