' Moves stored documents of five tables between the SQL database and an S3-compatible bucket
' through the Minio client, in both directions. Each table's rows are picked by their S3 flag. The
' bulk methods copy every document to a file in a local folder under the user's Documents, send it
' to the other side, update or clean the source, and finally delete the local files. The table
' list and the two procedure-name dictionaries must stay in step. Progress and errors reach the
' caller through the two status events and the Boolean each transfer method returns.
Imports System.IO
Imports System.Reflection
Imports Minio
Imports Minio.Exceptions
Imports Minio.DataModel
Imports Minio.DataModel.Args

Public Class DokumentyTransfer

    ''' <summary>
    ''' Data context shared by all transfers. It is used three ways: LINQ queries pick the
    ''' documents, stored procedures are called by reflection to read document bytes in chunks, and
    ''' raw SQL updates run through ExecuteQuery.
    ''' </summary>
    Protected DB As DDataContext

    ''' <summary>
    ''' Sets the order in which tables are processed. Every name here must be a key in both
    ''' dictionaries below, because each transfer method looks it up with Item, which throws
    ''' KeyNotFoundException for a missing key. Each name also doubles as the table name in raw SQL
    ''' and as the object key prefix in the bucket.
    ''' </summary>
    Private ReadOnly Entity() As String = New String() {"DOKUMENTYKLIENT", "DOKUMENTYPRACOVNIK", "DOKUMENTYKONTROLA", "DOKUMENTYKNIHADPS", "DOKUMENTYUDALOST"}
    ''' <summary>
    ''' Names of the DataContext methods that read a document. The bulk upload looks them up by
    ''' reflection with three nullable Integer parameters: document ID, 1-based start offset and
    ''' chunk length.
    ''' </summary>
    Private ReadOnly LoadProcedures As New Dictionary(Of String, String) From {
        {"DOKUMENTYKLIENT", "SpLoadDokumentKlient"},
        {"DOKUMENTYPRACOVNIK", "SpLoadDokumentPracovnik"},
        {"DOKUMENTYKONTROLA", "SpLoadDokumentKontrola"},
        {"DOKUMENTYKNIHADPS", "SpLoadDokumentKnihaDPS"},
        {"DOKUMENTYUDALOST", "SpLoadDokumentUdalost"}
    }
    ''' <summary>
    ''' Names of the save procedures, passed to Dokumenty. The bulk methods also look them up with
    ''' an extra Binary parameter.
    ''' </summary>
    Private ReadOnly SaveProcedures As New Dictionary(Of String, String) From {
        {"DOKUMENTYKLIENT", "SpSaveDokumentKlient"},
        {"DOKUMENTYPRACOVNIK", "SpSaveDokumentPracovnik"},
        {"DOKUMENTYKONTROLA", "SpSaveDokumentKontrola"},
        {"DOKUMENTYKNIHADPS", "SpSaveDokumentKnihaDPS"},
        {"DOKUMENTYUDALOST", "SpSaveDokumentUdalost"}
    }

    ''' <summary>
    ''' Progress messages. The bulk methods mark the upload phase with a leading "*" and the
    ''' storage-delete phase with "-". Copy phases carry no prefix.
    ''' </summary>
    Public Event StatusInfo(ByVal status As String)
    ''' <summary>
    ''' Error messages. Inside the Task.Run lambdas this event is raised on a thread-pool thread,
    ''' not the caller's thread.
    ''' </summary>
    Public Event StatusChyba(ByVal chyba As String)

    ''' <summary>
    ''' 1048576 bytes. It is both the length asked of the load procedure and the test for whether
    ''' more chunks follow. Any chunk of exactly this length makes the reader ask for another one.
    ''' </summary>
    Const bufferSize As Integer = 1024 * 1024  '1MB
    ''' <summary>
    ''' Local folder for copied files, formed under the user's Documents folder.
    ''' </summary>
    Const downloadPathFormat = "{0}\Power Care"
    Dim downloadPath As String
    ''' <summary>
    ''' Bucket endpoint, credentials and bucket name, used to build the Minio clients in both bulk
    ''' methods.
    ''' </summary>
    Private S3 As S3

    ''' <summary>
    ''' Reads the storage settings from the database and makes sure the local folder exists before
    ''' any transfer runs. Directory.CreateDirectory would also succeed on an existing folder; the
    ''' Exists check only avoids the call.
    ''' </summary>
    Public Sub New(ByVal dB As DDataContext)
        Me.DB = dB
        Me.S3 = S3Konfigurace(dB)

        Dim profilSlozka As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        downloadPath = String.Format(downloadPathFormat, profilSlozka)

        If Not Directory.Exists(downloadPath) Then Directory.CreateDirectory(downloadPath)
    End Sub

    ''' <summary>
    ''' Moves documents one by one from the database to storage, handing each to
    ''' Dokumenty.TransferToMinIO. Only rows with S3 = False are picked. The result is False if any
    ''' document failed, but the loop still goes on through every document and table.
    ''' </summary>
    <Obsolete>
    Public Function TransferAllToMinIO() As Boolean
        Dim result As Boolean = True

        For Each entita As String In Entity
            Dim nazevNacteniDokumentu As String = LoadProcedures.Item(entita)
            Dim nazevUlozeniDokumentu As String = SaveProcedures.Item(entita)
            ' One Dokumenty helper per table, built with that table's name and procedure names.
            Dim transfer As New Dokumenty(Me.DB, entita, nazevNacteniDokumentu, nazevUlozeniDokumentu)

            Dim dokumentyKTransferu As Dictionary(Of Integer, String) = Nothing

            Select Case entita
                Case "DOKUMENTYKLIENT"
                    ' Loads ID and file name only, not the content. ToDictionary throws
                    ' ArgumentException if two rows share an ID.
                    dokumentyKTransferu = DB.DOKUMENTYKLIENTs.Where(Function(d) d.S3 = False).Select(Function(d) New With {.ID = d.ID, .SOUBOR = d.SOUBOR}).ToDictionary(Function(f) f.ID, Function(f) f.SOUBOR)
                Case "DOKUMENTYPRACOVNIK"
                    dokumentyKTransferu = DB.DOKUMENTYPRACOVNIKs.Where(Function(d) d.S3 = False).Select(Function(d) New With {.ID = d.ID, .SOUBOR = d.SOUBOR}).ToDictionary(Function(f) f.ID, Function(f) f.SOUBOR)
                Case "DOKUMENTYKONTROLA"
                    dokumentyKTransferu = DB.DOKUMENTYKONTROLAs.Where(Function(d) d.S3 = False).Select(Function(d) New With {.ID = d.ID, .SOUBOR = d.SOUBOR}).ToDictionary(Function(f) f.ID, Function(f) f.SOUBOR)
                Case "DOKUMENTYKNIHADPS"
                    dokumentyKTransferu = DB.DOKUMENTYKNIHADPS.Where(Function(d) d.S3 = False).Select(Function(d) New With {.ID = d.ID, .SOUBOR = d.SOUBOR}).ToDictionary(Function(f) f.ID, Function(f) f.SOUBOR)
                Case "DOKUMENTYUDALOST"
                    dokumentyKTransferu = DB.DOKUMENTYUDALOSTs.Where(Function(d) d.S3 = False).Select(Function(d) New With {.ID = d.ID, .SOUBOR = d.SOUBOR}).ToDictionary(Function(f) f.ID, Function(f) f.SOUBOR)
            End Select

            If dokumentyKTransferu.Count <> 0 Then
                For Each transferovyDokument As KeyValuePair(Of Integer, String) In dokumentyKTransferu
                    Dim idDokumentu As Integer = transferovyDokument.Key
                    Dim nazevDokumentu As String = transferovyDokument.Value
                    Dim dokument As New DownloadDokumentParam(idDokumentu, nazevDokumentu, False)
                    Dim aTransfer As Boolean = transfer.TransferToMinIO(dokument)
                    If aTransfer Then
                        RaiseEvent StatusInfo($"{entita}: Dokument '{nazevDokumentu}' (ID={idDokumentu}).")
                    Else
                        RaiseEvent StatusChyba($"{entita}: Dokument '{nazevDokumentu}' (ID={idDokumentu}) nebyl převeden do úložiště (S3).")
                        result = False
                    End If
                    ' Lets the Windows Forms message loop run between documents, so status
                    ' handlers can repaint during a long run.
                    Application.DoEvents()
                Next
                ' Drops the per-table helper and list and forces a collection before the next
                ' table, releasing memory held by the previous table's transfers.
                transfer = Nothing
                dokumentyKTransferu = Nothing
                GC.Collect()
            End If
        Next

        Return result
    End Function

    ''' <summary>
    ''' Bulk database-to-storage transfer, done per table in three passes. First each S3 = False
    ''' document is read in 1 MB chunks into a local file. Then each fully written file is uploaded,
    ''' and its row is emptied and flagged S3 = 1. Finally all local files for that table are
    ''' deleted. A failure in one document sets the result to False but does not stop the others.
    ''' </summary>
    Public Function TransferAllToMinIOHromadne() As Boolean
        Dim result As Boolean = True

        For Each entita As String In Entity
            Dim nazevNacteniDokumentu As String = LoadProcedures.Item(entita)
            Dim nazevUlozeniDokumentu As String = SaveProcedures.Item(entita)
            Dim transfer As New Dokumenty(Me.DB, entita, nazevNacteniDokumentu, nazevUlozeniDokumentu)
            Dim nacteniDokumentu As MethodInfo = Nothing

            Dim dokumentyKTransferu As Dictionary(Of Integer, TranferDokument) = Nothing

            'direktní přístup na DB abychom netransferovali soubor přes webserver (díky tomu musíme dělat hromadný přenos souboru v části)
            Try
                Dim typ As Type = DB.GetType
                ' Finds the load procedure on the DataContext's runtime type by name and by its
                ' three Integer? parameters. If none matches, nacteniDokumentu stays Nothing and
                ' the later Invoke throws inside the per-document Try, so each document of that
                ' table ends up in nenactene.
                nacteniDokumentu = typ.GetMethod(nazevNacteniDokumentu, New Type() {GetType(Integer?), GetType(Integer?), GetType(Integer?)})
                Dim ulozeniDokumentu = typ.GetMethod(nazevUlozeniDokumentu, New Type() {GetType(Integer?), GetType(Integer?), GetType(Integer?), GetType(Data.Linq.Binary)})
            Catch ex As Exception
                ChyboveHlaseni(ex.ToString)
            End Try

            Select Case entita
                Case "DOKUMENTYKLIENT"
                    ' Entries start with Nothing for both storage fields, so the linked-table
                    ' update after upload depends on those fields being set elsewhere.
                    dokumentyKTransferu = DB.DOKUMENTYKLIENTs.Where(Function(d) d.S3 = False).Select(Function(d) New With {.ID = d.ID, .SOUBOR = d.SOUBOR}).ToDictionary(Function(f) f.ID, Function(f) New TranferDokument(f.SOUBOR, Nothing, Nothing))
                Case "DOKUMENTYPRACOVNIK"
                    dokumentyKTransferu = DB.DOKUMENTYPRACOVNIKs.Where(Function(d) d.S3 = False).Select(Function(d) New With {.ID = d.ID, .SOUBOR = d.SOUBOR}).ToDictionary(Function(f) f.ID, Function(f) New TranferDokument(f.SOUBOR, Nothing, Nothing))
                Case "DOKUMENTYKONTROLA"
                    dokumentyKTransferu = DB.DOKUMENTYKONTROLAs.Where(Function(d) d.S3 = False).Select(Function(d) New With {.ID = d.ID, .SOUBOR = d.SOUBOR}).ToDictionary(Function(f) f.ID, Function(f) New TranferDokument(f.SOUBOR, Nothing, Nothing))
                Case "DOKUMENTYKNIHADPS"
                    dokumentyKTransferu = DB.DOKUMENTYKNIHADPS.Where(Function(d) d.S3 = False).Select(Function(d) New With {.ID = d.ID, .SOUBOR = d.SOUBOR}).ToDictionary(Function(f) f.ID, Function(f) New TranferDokument(f.SOUBOR, Nothing, Nothing))
                Case "DOKUMENTYUDALOST"
                    dokumentyKTransferu = DB.DOKUMENTYUDALOSTs.Where(Function(d) d.S3 = False).Select(Function(d) New With {.ID = d.ID, .SOUBOR = d.SOUBOR}).ToDictionary(Function(f) f.ID, Function(f) New TranferDokument(f.SOUBOR, Nothing, Nothing))
            End Select

            If dokumentyKTransferu.Count <> 0 Then
                Dim idDokumentu As Integer
                Dim nazevDokumentu As String = ""
                ' IDs whose local file was not fully written. The upload pass skips them, so their
                ' rows keep S3 = False and a later run picks them up again.
                Dim nenactene As New HashSet(Of Integer)

                ' ziskat dokumenty
                For Each transferovyDokument As KeyValuePair(Of Integer, TranferDokument) In dokumentyKTransferu
                    idDokumentu = transferovyDokument.Key
                    nazevDokumentu = transferovyDokument.Value.SOUBOR
                    Dim dokument As New DownloadDokumentParam(idDokumentu, nazevDokumentu, False)
                    ' The same name is rebuilt in each pass from entity and document, so download,
                    ' upload and cleanup all refer to the same file and object key.
                    Dim nazevSouboru As String = GetNazevSouboru(entita, dokument)
                    Dim dokumentPath As String = Path.Combine(downloadPath, nazevSouboru)

                    RaiseEvent StatusInfo($"{entita}: '{nazevDokumentu}' (ID={idDokumentu}).")
                    Dim fs As FileStream = Nothing
                    Try
                        'cokoliv by asi šlo udělat lépe, ale protože nemáme jiný doklad toho co je v "a" tak jen kodujeme :-/
                        Dim metodaNacteniDokumentu As MethodInfo = nacteniDokumentu
                        Try
                            ' FileMode.Create overwrites a leftover file of the same name. An
                            ' IOException here, such as the file being held open elsewhere, skips
                            ' only this document.
                            fs = New FileStream(Path.Combine(downloadPath, nazevSouboru), FileMode.Create, FileAccess.Write)
                        Catch ex As IOException
                            RaiseEvent StatusChyba("Dokument již využívá v systému jiný proces.")
                            result = False
                            nenactene.Add(idDokumentu)
                            Continue For
                        End Try
                        Dim bw = New BinaryWriter(fs)
                        ' The procedure returns rows as IEnumerable(Of Object). Only the first row
                        ' is used, and its Dokument property is read by reflection because each
                        ' table's procedure has its own result type. A procedure returning no rows
                        ' makes First throw, which the outer Catch reports.
                        Dim a = CType(metodaNacteniDokumentu.Invoke(DB, {CType(idDokumentu, Object), CType(1, Object), CType(bufferSize, Object)}), IEnumerable(Of Object)).First
                        Dim typ As Type = a.GetType
                        Dim obsah() As Byte = CType(typ.GetProperty("Dokument").GetValue(a, Nothing), Data.Linq.Binary).ToArray
                        ' 1-based offset of the next chunk. For a 2.5 MB document: offset 1
                        ' returns 1 MB, then offset 1048577 returns 1 MB, then offset 2097153
                        ' returns 0.5 MB. That last chunk is shorter than bufferSize, so the loop
                        ' ends and the line after it writes the rest.
                        Dim cursor As Integer = 1

                        ' Each full chunk is written and flushed before the next is fetched, so at
                        ' most one chunk is held in memory.
                        Do While obsah.Length = bufferSize
                            bw.Write(obsah)
                            bw.Flush()
                            cursor = cursor + bufferSize
                            a = CType(metodaNacteniDokumentu.Invoke(DB, {CType(idDokumentu, Object), CType(cursor, Object), CType(bufferSize, Object)}), IEnumerable(Of Object)).First
                            obsah = CType(typ.GetProperty("Dokument").GetValue(a, Nothing), Data.Linq.Binary).ToArray
                        Loop

                        bw.Write(obsah)

                        bw.Flush()
                        ' Closing the BinaryWriter also closes the FileStream beneath it,
                        ' releasing the file before the upload pass opens it for reading.
                        bw.Close()
                        fs.Close()

                        bw = Nothing
                        fs = Nothing
                        obsah = Nothing

                    Catch ex As Exception
                        RaiseEvent StatusChyba(ex.Message)
                        result = False
                        nenactene.Add(idDokumentu)
                        ' A partly written file stays on disk until the cleanup pass deletes it.
                        ' Its ID is already in nenactene, so it is never uploaded.
                        If fs IsNot Nothing Then fs.Close()
                    End Try

                Next

                ' upload dokumentu
                Dim minioClient As MinioClient = New MinioClient() _
                               .WithEndpoint(Me.S3.ENDPOINT) _
                               .WithCredentials(Me.S3.ACCESSKEY, Me.S3.SECRETKEY) _
                               .WithSSL() _
                               .Build()

                ' These are declared outside the loop because the Async lambda reads ObjectArgs
                ' when it runs. GetResult blocks until the upload finishes, so the Finally block
                ' nulls the variable only after the lambda has used it.
                Dim ObjectArgs As PutObjectArgs = Nothing
                Dim fileStream As FileStream = Nothing
                For Each transferovyDokument As KeyValuePair(Of Integer, TranferDokument) In dokumentyKTransferu
                    idDokumentu = transferovyDokument.Key
                    If nenactene.Contains(idDokumentu) Then Continue For
                    nazevDokumentu = transferovyDokument.Value.SOUBOR
                    Dim dokument As New DownloadDokumentParam(idDokumentu, nazevDokumentu, False)
                    Dim nazevSouboru As String = GetNazevSouboru(entita, dokument)
                    Dim dokumentPath As String = Path.Combine(downloadPath, nazevSouboru)

                    Dim infoSoubor As New FileInfo(dokumentPath)
                    ' Size in KB with CInt's banker's rounding: 1536 bytes gives 1.5, which rounds
                    ' to 2, while 2560 bytes gives 2.5, which also rounds to 2.
                    Dim velikostSouboru As Integer = CInt(infoSoubor.Length / 1024)
                    ' Hash and size come from the local copy and are stored in the row at the
                    ' UPDATE below once the upload succeeds.
                    Dim hash As String = GetMD5HashFromFile(dokumentPath)
                    Dim etag As String = GetEtagFromFile(dokumentPath, 16)

                    Dim uploadParams As New UploadDokumentParam(dokument.ID, dokument.origFileName, dokumentPath, hash, etag, velikostSouboru)

                    RaiseEvent StatusInfo($"*{entita}: '{nazevDokumentu}' (ID={idDokumentu}).")

                    Try
                        ' Object key is the table name as a folder plus the local file name. For
                        ' example, a document with ID 42 in DOKUMENTYKLIENT is stored under
                        ' DOKUMENTYKLIENT/[DOKUMENTYKLIENT][42] followed by its file name.
                        Dim objectPath As String = $"{entita}/{nazevSouboru}"

                        fileStream = File.Open(dokumentPath, FileMode.Open, FileAccess.Read)
                        ObjectArgs = New PutObjectArgs() _
                            .WithBucket(Me.S3.BUCKET) _
                            .WithObject(objectPath) _
                            .WithStreamData(fileStream) _
                            .WithObjectSize(fileStream.Length)

                        ' Runs the async upload on the thread pool and blocks until it finishes.
                        ' With ConfigureAwait(False), the await does not need the caller's
                        ' synchronization context, so a caller on a UI thread does not deadlock
                        ' waiting on it. Exceptions are turned into False inside the lambda.
                        Dim result3 As Boolean = Task.Run(Async Function()
                                                              Try
                                                                  Await minioClient.PutObjectAsync(ObjectArgs).ConfigureAwait(False)
                                                                  Return True
                                                              Catch ex As ConnectionException
                                                                  RaiseEvent StatusChyba(ex.ServerMessage)
                                                                  Return False
                                                              Catch ex As Exception
                                                                  RaiseEvent StatusChyba(ex.Message)
                                                                  Return False
                                                              End Try
                                                          End Function).GetAwaiter().GetResult()

                        ' The database row is changed only after a successful upload. On failure
                        ' the row keeps its content and S3 = False.
                        If Not result3 Then
                            RaiseEvent StatusChyba("Nepodařilo se nahrát soubor do úložiště.")
                            result = False
                            Continue For
                        End If

                        ' Doubled braces give literal {0}, {1} and {2}, which ExecuteQuery sends
                        ' as parameters. The table name is taken from the fixed entity list.
                        ' DOKUMENT is set to an empty binary, and S3 = 1 keeps the row out of the
                        ' next S3 = False selection.
                        Dim sql As String = $"UPDATE {entita} SET DOKUMENT = 0x0, MD5HASH={{0}}, VELIKOST={{1}}, S3=1 FROM {entita} WHERE ID = {{2}}"
                        DB.ExecuteQuery(Of String)(sql, hash, velikostSouboru, idDokumentu)

                        ' Runs only when both storage fields are set. STORAGE_DB is formatted to
                        ' three digits to pick the table, so a value of 7 gives
                        ' DokumentyKlient007.
                        If transferovyDokument.Value.STORAGE_DB IsNot Nothing AndAlso transferovyDokument.Value.STORAGE_ID IsNot Nothing Then
                            Dim entitaLinkedDB As String = ""
                            Select Case entita
                                Case "DOKUMENTYKLIENT"
                                    entitaLinkedDB = "DokumentyKlient"
                                Case "DOKUMENTYNAVSTEVA"
                                    entitaLinkedDB = "DokumentyNavsteva"
                                Case Else
                                    ' For a table without a mapping, the method returns False at
                                    ' once. That abandons the remaining documents and tables and
                                    ' skips the local-file cleanup for this table.
                                    ChyboveHlaseni("Neznámá LinkedDB pro {0}.", entita)
                                    Return False
                            End Select

                            sql = $"UPDATE dbo.{entitaLinkedDB}{transferovyDokument.Value.STORAGE_DB.Value:000} SET DOKUMENT = 0x0 WHERE ID = {{0}}"
                            DB.ExecuteQuery(Of String)(sql, transferovyDokument.Value.STORAGE_ID.Value)
                        End If

                    Catch ex As Exception
                        RaiseEvent StatusChyba(ex.Message)
                        result = False
                        ' Continue For from the Catch still runs the Finally block, so the read
                        ' stream is always closed before the next document.
                        Continue For
                    Finally
                        If fileStream IsNot Nothing Then
                            fileStream.Close()
                            fileStream = Nothing
                        End If
                        If ObjectArgs IsNot Nothing Then
                            ObjectArgs = Nothing
                        End If
                    End Try
                Next

                'Smazat lokální dokumenty
                For Each transferovyDokument As KeyValuePair(Of Integer, TranferDokument) In dokumentyKTransferu
                    idDokumentu = transferovyDokument.Key
                    nazevDokumentu = transferovyDokument.Value.SOUBOR
                    Dim dokument As New DownloadDokumentParam(idDokumentu, nazevDokumentu, False)
                    Dim nazevSouboru As String = GetNazevSouboru(entita, dokument)
                    Dim dokumentPath As String = Path.Combine(downloadPath, nazevSouboru)
                    Try
                        If File.Exists(dokumentPath) Then File.Delete(dokumentPath)
                    Catch ex As Exception
                    End Try
                Next

            End If
        Next

        Return result
    End Function

    ''' <summary>
    ''' Per-document data for the bulk upload: file name plus optional linked-storage table number
    ''' and row ID, which the upload pass reads.
    ''' </summary>
    Private Class TranferDokument
        Public SOUBOR As String
        Public STORAGE_DB As Integer?
        Public STORAGE_ID As Integer?
        Public Sub New(sOUBOR As String, sTORAGE_DB As Integer?, sTORAGE_ID As Integer?)
            Me.SOUBOR = sOUBOR
            Me.STORAGE_DB = sTORAGE_DB
            Me.STORAGE_ID = sTORAGE_ID
        End Sub
    End Class

    ''' <summary>
    ''' Moves documents one by one from storage back to the database through
    ''' Dokumenty.TransferToMSSQL, for rows with S3 = True. It reports and continues on each failure
    ''' the same way TransferAllToMinIO does.
    ''' </summary>
    <Obsolete>
    Public Function TransferAllToMSSQL() As Boolean
        Dim result As Boolean = True

        For Each entita As String In Entity
            Dim nazevNacteniDokumentu As String = LoadProcedures.Item(entita)
            Dim nazevUlozeniDokumentu As String = SaveProcedures.Item(entita)
            Dim transfer As New Dokumenty(Me.DB, entita, nazevNacteniDokumentu, nazevUlozeniDokumentu)

            Dim dokumentyKTransferu As Dictionary(Of Integer, String) = Nothing

            Select Case entita
                Case "DOKUMENTYKLIENT"
                    dokumentyKTransferu = DB.DOKUMENTYKLIENTs.Where(Function(d) d.S3 = True).Select(Function(d) New With {.ID = d.ID, .SOUBOR = d.SOUBOR}).ToDictionary(Function(f) f.ID, Function(f) f.SOUBOR)
                Case "DOKUMENTYPRACOVNIK"
                    dokumentyKTransferu = DB.DOKUMENTYPRACOVNIKs.Where(Function(d) d.S3 = True).Select(Function(d) New With {.ID = d.ID, .SOUBOR = d.SOUBOR}).ToDictionary(Function(f) f.ID, Function(f) f.SOUBOR)
                Case "DOKUMENTYKONTROLA"
                    dokumentyKTransferu = DB.DOKUMENTYKONTROLAs.Where(Function(d) d.S3 = True).Select(Function(d) New With {.ID = d.ID, .SOUBOR = d.SOUBOR}).ToDictionary(Function(f) f.ID, Function(f) f.SOUBOR)
                Case "DOKUMENTYKNIHADPS"
                    dokumentyKTransferu = DB.DOKUMENTYKNIHADPS.Where(Function(d) d.S3 = True).Select(Function(d) New With {.ID = d.ID, .SOUBOR = d.SOUBOR}).ToDictionary(Function(f) f.ID, Function(f) f.SOUBOR)
                Case "DOKUMENTYUDALOST"
                    dokumentyKTransferu = DB.DOKUMENTYUDALOSTs.Where(Function(d) d.S3 = True).Select(Function(d) New With {.ID = d.ID, .SOUBOR = d.SOUBOR}).ToDictionary(Function(f) f.ID, Function(f) f.SOUBOR)
            End Select

            If dokumentyKTransferu.Count <> 0 Then
                For Each transferovyDokument As KeyValuePair(Of Integer, String) In dokumentyKTransferu
                    Dim idDokumentu As Integer = transferovyDokument.Key
                    Dim nazevDokumentu As String = transferovyDokument.Value
                    Dim dokument As New DownloadDokumentParam(idDokumentu, nazevDokumentu, False)
                    Dim aTransfer As Boolean = transfer.TransferToMSSQL(dokument)
                    If aTransfer Then
                        RaiseEvent StatusInfo($"{entita}: Dokument '{nazevDokumentu}' (ID={idDokumentu}).")
                    Else
                        RaiseEvent StatusChyba($"{entita}: Dokument '{nazevDokumentu}' (ID={idDokumentu}) nebyl převeden do databáze (MSSQL).")
                        result = False
                    End If
                    ' Keeps the message loop running between documents, as in the upload
                    ' direction.
                    Application.DoEvents()
                Next
                transfer = Nothing
                dokumentyKTransferu = Nothing
                GC.Collect()
            End If
        Next

        Return result
    End Function

    ''' <summary>
    ''' Bulk storage-to-database transfer, done per table in four passes over the S3 = True rows.
    ''' Objects are downloaded to local files, each file is saved into the database through
    ''' Dokumenty.UploadDokument_MSSQL, objects are removed from the bucket only for documents in
    ''' neither failure path, and local files are deleted. The result is False if any step failed
    ''' for any document.
    ''' </summary>
    Public Function TransferAllToMSSQLHromadne() As Boolean
        Dim result As Boolean = True

        For Each entita As String In Entity
            Dim nazevNacteniDokumentu As String = LoadProcedures.Item(entita)
            Dim nazevUlozeniDokumentu As String = SaveProcedures.Item(entita)
            Dim transfer As New Dokumenty(Me.DB, entita, nazevNacteniDokumentu, nazevUlozeniDokumentu)

            Dim dokumentyKTransferu As Dictionary(Of Integer, String) = Nothing

            'direktní přístup na DB abychom netransferovali soubor přes webserver (díky tomu musíme dělat hromadný přenos souboru v části)
            Try
                Dim typ As Type = DB.GetType
                Dim nacteniDokumentu As MethodInfo = typ.GetMethod(nazevNacteniDokumentu, New Type() {GetType(Integer?), GetType(Integer?), GetType(Integer?)})
                Dim ulozeniDokumentu = typ.GetMethod(nazevUlozeniDokumentu, New Type() {GetType(Integer?), GetType(Integer?), GetType(Integer?), GetType(Data.Linq.Binary)})
            Catch ex As Exception
                ChyboveHlaseni(ex.ToString)
            End Try

            Select Case entita
                Case "DOKUMENTYKLIENT"
                    dokumentyKTransferu = DB.DOKUMENTYKLIENTs.Where(Function(d) d.S3 = True).Select(Function(d) New With {.ID = d.ID, .SOUBOR = d.SOUBOR}).ToDictionary(Function(f) f.ID, Function(f) f.SOUBOR)
                Case "DOKUMENTYPRACOVNIK"
                    dokumentyKTransferu = DB.DOKUMENTYPRACOVNIKs.Where(Function(d) d.S3 = True).Select(Function(d) New With {.ID = d.ID, .SOUBOR = d.SOUBOR}).ToDictionary(Function(f) f.ID, Function(f) f.SOUBOR)
                Case "DOKUMENTYKONTROLA"
                    dokumentyKTransferu = DB.DOKUMENTYKONTROLAs.Where(Function(d) d.S3 = True).Select(Function(d) New With {.ID = d.ID, .SOUBOR = d.SOUBOR}).ToDictionary(Function(f) f.ID, Function(f) f.SOUBOR)
                Case "DOKUMENTYKNIHADPS"
                    dokumentyKTransferu = DB.DOKUMENTYKNIHADPS.Where(Function(d) d.S3 = True).Select(Function(d) New With {.ID = d.ID, .SOUBOR = d.SOUBOR}).ToDictionary(Function(f) f.ID, Function(f) f.SOUBOR)
                Case "DOKUMENTYUDALOST"
                    dokumentyKTransferu = DB.DOKUMENTYUDALOSTs.Where(Function(d) d.S3 = True).Select(Function(d) New With {.ID = d.ID, .SOUBOR = d.SOUBOR}).ToDictionary(Function(f) f.ID, Function(f) f.SOUBOR)
            End Select

            If dokumentyKTransferu.Count <> 0 Then
                Dim idDokumentu As Integer
                Dim nazevDokumentu As String = ""

                ' stažení dokumentů z úložiště
                Dim minioClient As MinioClient = New MinioClient() _
                               .WithEndpoint(Me.S3.ENDPOINT) _
                               .WithCredentials(Me.S3.ACCESSKEY, Me.S3.SECRETKEY) _
                               .WithSSL() _
                               .Build()

                ' IDs whose download or database save failed. The remove pass skips them, so a
                ' document is deleted from storage only after it has been both downloaded and
                ' saved.
                Dim neprevedene As New HashSet(Of Integer)
                Dim GetObjectArgs As GetObjectArgs = Nothing
                Dim fileStream As FileStream = Nothing
                For Each transferovyDokument As KeyValuePair(Of Integer, String) In dokumentyKTransferu
                    idDokumentu = transferovyDokument.Key
                    nazevDokumentu = transferovyDokument.Value
                    Dim dokument As New DownloadDokumentParam(idDokumentu, nazevDokumentu, False)
                    Dim nazevSouboru As String = GetNazevSouboru(entita, dokument)
                    Dim dokumentPath As String = Path.Combine(downloadPath, nazevSouboru)

                    RaiseEvent StatusInfo($"{entita}: '{nazevDokumentu}' (ID={idDokumentu}).")

                    Try
                        Dim objectPath As String = $"{entita}/{nazevSouboru}"

                        ' WithFile makes the Minio client write the object straight to the local
                        ' path, so no stream is opened here. The fileStream variable stays Nothing
                        ' in this pass.
                        GetObjectArgs = New GetObjectArgs() _
                            .WithBucket(Me.S3.BUCKET) _
                            .WithObject(objectPath) _
                            .WithFile(Path.Combine(downloadPath, nazevSouboru))

                        Dim result3 As Boolean = Task.Run(Async Function()
                                                              Try
                                                                  Await minioClient.GetObjectAsync(GetObjectArgs).ConfigureAwait(False)
                                                                  Return True
                                                              Catch ex As Exception
                                                                  ChyboveHlaseni(ex.Message)
                                                                  Return False
                                                              End Try
                                                          End Function).GetAwaiter().GetResult()

                        ' A failed download is reported and the document stays in the save phase
                        ' below, but its object is kept in storage.
                        If Not result3 Then
                            RaiseEvent StatusChyba("Nepodařilo se stáhnout soubor z úložiště.")
                            result = False
                            neprevedene.Add(idDokumentu)
                        End If
                    Catch ex As Exception
                        RaiseEvent StatusChyba(ex.Message)
                        result = False
                        neprevedene.Add(idDokumentu)
                        Continue For
                    Finally
                        If fileStream IsNot Nothing Then
                            fileStream.Close()
                            fileStream = Nothing
                        End If
                        If GetObjectArgs IsNot Nothing Then
                            GetObjectArgs = Nothing
                        End If
                    End Try

                Next

                ' ulozeni dokumentu do databaze
                For Each transferovyDokument As KeyValuePair(Of Integer, String) In dokumentyKTransferu
                    ' The save pass covers every entry, including failed downloads. A missing
                    ' local file makes FileInfo.Length throw, so such documents land in the Catch.
                    RaiseEvent StatusInfo($"*{entita}: '{transferovyDokument.Value}' (ID={transferovyDokument.Key}).")
                    Try
                        idDokumentu = transferovyDokument.Key
                        nazevDokumentu = transferovyDokument.Value
                        Dim dokument As New DownloadDokumentParam(idDokumentu, nazevDokumentu, False)
                        Dim nazevSouboru As String = GetNazevSouboru(entita, dokument)
                        Dim dokumentPath As String = Path.Combine(downloadPath, nazevSouboru)

                        Dim infoSoubor As New FileInfo(dokumentPath)
                        ' Implicit Double-to-Integer conversion with the same banker's rounding as
                        ' CInt: 1536 bytes gives 2 KB.
                        Dim velikostSouboru As Integer = infoSoubor.Length / 1024
                        Dim hash As String = GetMD5HashFromFile(dokumentPath)
                        Dim etag As String = GetEtagFromFile(dokumentPath, 16)

                        Dim uploadParams As New UploadDokumentParam(dokument.ID, dokument.origFileName, dokumentPath, hash, etag, velikostSouboru)

                        ' An exception here adds the ID to neprevedene, which keeps the object in
                        ' storage for a later run.
                        transfer.UploadDokument_MSSQL(uploadParams, True)
                    Catch ex As Exception
                        RaiseEvent StatusChyba(ex.Message)
                        result = False
                        neprevedene.Add(transferovyDokument.Key)
                        Continue For
                    End Try
                Next

                ' smazat dokumenty z úložiště
                Dim RemoveObjectArgs As RemoveObjectArgs = Nothing
                For Each transferovyDokument As KeyValuePair(Of Integer, String) In dokumentyKTransferu
                    idDokumentu = transferovyDokument.Key
                    ' Only documents that were both downloaded and saved reach RemoveObjectAsync.
                    If neprevedene.Contains(idDokumentu) Then Continue For
                    nazevDokumentu = transferovyDokument.Value
                    Dim dokument As New DownloadDokumentParam(idDokumentu, nazevDokumentu, False)
                    Dim nazevSouboru As String = GetNazevSouboru(entita, dokument)

                    RaiseEvent StatusInfo($"-{entita}: '{nazevDokumentu}' (ID={idDokumentu}).")

                    Try
                        Dim objectPath As String = $"{entita}/{nazevSouboru}"
                        RemoveObjectArgs = New RemoveObjectArgs() _
                                                       .WithBucket(Me.S3.BUCKET) _
                                                       .WithObject(objectPath)

                        ' Same blocking pattern as the upload. A failed removal only sets the
                        ' result to False, and the database already holds the document.
                        Dim result3 As Boolean = Task.Run(Async Function()
                                                              Try
                                                                  Await minioClient.RemoveObjectAsync(RemoveObjectArgs).ConfigureAwait(False)
                                                                  Return True
                                                              Catch ex As ConnectionException
                                                                  ChyboveHlaseni(ex.ServerMessage)
                                                                  Return False
                                                              Catch ex As Exception
                                                                  ChyboveHlaseni(ex.Message)
                                                                  Return False
                                                              End Try
                                                          End Function).GetAwaiter().GetResult()

                        If Not result3 Then
                            RaiseEvent StatusChyba("Nepodařilo se smazat soubor z úložiště.")
                            result = False
                        End If
                    Catch ex As Exception
                        RaiseEvent StatusChyba(ex.Message)
                        result = False
                        Continue For
                    Finally
                        If RemoveObjectArgs IsNot Nothing Then
                            RemoveObjectArgs = Nothing
                        End If
                    End Try
                Next

                'Smazat lokální dokumenty
                For Each transferovyDokument As KeyValuePair(Of Integer, String) In dokumentyKTransferu
                    idDokumentu = transferovyDokument.Key
                    nazevDokumentu = transferovyDokument.Value
                    Dim dokument As New DownloadDokumentParam(idDokumentu, nazevDokumentu, False)
                    Dim nazevSouboru As String = GetNazevSouboru(entita, dokument)
                    Dim dokumentPath As String = Path.Combine(downloadPath, nazevSouboru)
                    Try
                        If File.Exists(dokumentPath) Then File.Delete(dokumentPath)
                    Catch ex As Exception
                    End Try
                Next

            End If
        Next

        Return result
    End Function

    ''' <summary>
    ''' Local file name that is unique per table and ID, e.g. "[DOKUMENTYKLIENT][42]" followed by
    ''' the document's file name. The same ID in different tables gives different files, so tables
    ''' processed in turn cannot overwrite each other's copies.
    ''' </summary>
    Private Function GetNazevSouboru(ByVal entita As String, ByVal dokument As DownloadDokumentParam) As String
        Return $"[{entita}][{dokument.ID}]{dokument.origFileName}"
    End Function

    ''' <summary>
    ''' Builds a Czech error text from the given prefix and a message chosen by exception type. The
    ''' specific Minio exception types are checked before the general MinioException branch, so a
    ''' subclass of it gets its own message rather than the server-message fallback. The combined
    ''' text goes to ChyboveHlaseni.
    ''' </summary>
    Private Sub HlaseniMinIOException(uvodniText As String, ex As Exception)
        Dim Chyba As String = uvodniText & " "
        If TypeOf ex Is AuthorizationException Then
            Chyba += "Chybně zadáné přístupové údaje."
        ElseIf TypeOf ex Is InvalidBucketNameException Then
            Chyba += "Chybně zadán název bucketu."
        ElseIf TypeOf ex Is InvalidObjectNameException Then
            Chyba += "Chybně zadán název dokumentu."
        ElseIf TypeOf ex Is ConnectionException Then
            Chyba += "Chyba při připojení."
        ElseIf TypeOf ex Is InternalClientException Then
            Chyba += "Interní chyba knihovny."
        ElseIf TypeOf ex Is EntityTooLargeException Then
            Chyba += "Příliš velký soubor."
        ElseIf TypeOf ex Is UnexpectedShortReadException Then
            Chyba += "Chyba při čtení souboru (UnexpectedShortReadException)."
        ElseIf TypeOf ex Is ArgumentNullException Then
            Chyba += "Prázdný soubor."
        ElseIf TypeOf ex Is System.InvalidOperationException Then
            Chyba += "Špatný parametr."
        ElseIf TypeOf ex Is MinioException Then
            ' Fallback for other Minio errors shows the server's own message. Non-Minio exceptions
            ' fall through to their Message.
            Chyba += $"Jiná chyba úložiště ({DirectCast(ex, MinioException).ServerMessage})."
        Else
            Chyba += ex.Message
        End If

        ChyboveHlaseni(Chyba)
    End Sub

End Class
