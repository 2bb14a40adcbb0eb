Imports System.IO
Imports System.Reactive.Linq
Imports Minio
Imports Minio.Exceptions
Imports Minio.DataModel
Imports Minio.DataModel.Args

Public Class DokumentyZaloha
    ''' <summary>
    ''' S3 settings loaded on the first KonfiguraceS3 call and reused by all later calls on this
    ''' instance.
    ''' </summary>
    Dim S3 As S3
    ''' <summary>
    ''' User settings singleton, fetched again at the start of the backup and restore methods before
    ''' their fields are read.
    ''' </summary>
    Dim myUserSettings As clsKonfiguraceUser = Nothing

    ''' <summary>
    ''' Runs the template backup at most once per 30 days unless vynutZalohu is set, then records
    ''' today's date in the user settings. It validates the folder first and then hands the file
    ''' list to ProvedZalohuSouboru.
    ''' </summary>
    Public Sub ProvedZalohuSablon(dB As DDataContext, Optional showInfoError As Boolean = False, Optional vynutZalohu As Boolean = False)
        Try
            myUserSettings = clsKonfiguraceUser.GetSingleton()

            ' Worked example: with the last backup 10 days ago, the value is 10, so the check
            ' below exits. At 30 days or more the backup proceeds.
            Dim pocetDniOdPosledniZalohy As Long = DateDiff(DateInterval.Day, myUserSettings.PosledniZalohaSablon, Today)

            ' When PosledniZalohaSablon has never been set, the 30-day gate is skipped, so the
            ' first run always backs up.
            If Not vynutZalohu And myUserSettings.PosledniZalohaSablon <> Nothing Then
                If pocetDniOdPosledniZalohy < 30 Then
                    Exit Sub
                End If
            End If

            Dim cesta As String = myUserSettings.cestaksablonam

            If String.IsNullOrEmpty(cesta) Then
                If showInfoError Then
                    ChyboveHlaseni("Cesta k šablonám není zadaná.")
                End If
                Exit Sub
            Else
                If Not Directory.Exists(cesta) Then
                    If showInfoError Then
                        ChyboveHlaseni("Cesta k šablonám neexistuje.")
                    End If
                    Exit Sub
                End If
            End If

            ' GetFiles without a search option returns only top-level files, so templates in
            ' subfolders are not backed up.
            Dim soubory As String() = Directory.GetFiles(cesta)

            If soubory.Count = 0 Then
                If showInfoError Then
                    ChyboveHlaseni("Složka se šablonami neobsahuje žádné soubory.")
                End If
                Exit Sub
            End If

            Dim objectFolder As String = "SABLONY"
            ' Contains does an exact string match on Path.GetExtension, so an upper-case extension
            ' such as .DOCX is not in this list and its file is skipped.
            Dim podporovaneSoubory As String() = {".doc", ".docx",
                                                  ".dot", ".dotx", ".dotm",
                                                  ".odt", ".ott",
                                                  ".stw", ".sxw"}

            ProvedZalohuSouboru(objectFolder, soubory.ToList(), podporovaneSoubory, dB, showInfoError)

            ' The date is saved whenever ProvedZalohuSouboru returns without throwing, whatever
            ' number of files it uploaded. An exception thrown from inside it skips this step, so
            ' the next call tries again.
            myUserSettings.PosledniZalohaSablon = Today
            myUserSettings.Save()
        Catch ex As Exception
            ' Outside the IDE the exception is swallowed without any message.
            If IsIDE() Then
                ChyboveHlaseni(ex.Message)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Returns the computer names that have a folder under SABLONY/ in the bucket. It returns
    ''' Nothing when S3 is not configured or the listing fails.
    ''' </summary>
    Public Function ZiskejSeznamPocitacu(dB As DDataContext, Optional showInfoError As Boolean = False) As List(Of String)
        Try
            If Not KonfiguraceS3(dB, showInfoError) Then Return Nothing

            Dim minioClient As MinioClient = New MinioClient() _
                    .WithEndpoint(Me.S3.ENDPOINT) _
                    .WithCredentials(Me.S3.ACCESSKEY, Me.S3.SECRETKEY) _
                    .WithSSL() _
                    .Build()

            Dim stromovaStruktura As IList(Of Minio.DataModel.Item)
            Dim prefix As String = "SABLONY" & "/"

            ' stromovaStruktura is filled inside the lambda. It is safe to read after GetResult
            ' returns, because that call blocks until the enumeration has finished.
            If Not Task.Run(Async Function()
                                Try
                                    stromovaStruktura = New List(Of Minio.DataModel.Item)
                                    Dim polozky = minioClient.ListObjectsEnumAsync(New ListObjectsArgs().WithBucket(Me.S3.BUCKET).WithPrefix(prefix)).GetAsyncEnumerator()
                                    While Await polozky.MoveNextAsync() : stromovaStruktura.Add(polozky.Current) : End While
                                    Return True

                                Catch ex As Exception
                                    If showInfoError Then
                                        Me.HlaseniMinIOException("Nepodařilo získat seznam počítačů.", ex)
                                    End If
                                    Return False
                                End Try
                            End Function).GetAwaiter().GetResult() Then
                ' With showInfoError set, a failed listing shows two messages: the detailed one
                ' from HlaseniMinIOException and then this generic one.
                If showInfoError Then ChyboveHlaseni("Nepodařilo získat seznam počítačů.")
                Return Nothing
            End If

            ' Both the folder name and every slash are removed from each key. For example,
            ' SABLONY/PC1/ becomes /PC1/ and then PC1.
            Return stromovaStruktura.Select(Function(p)
                                                Return Replace(Replace(p.Key, "SABLONY", ""), "/", "")
                                            End Function).ToList()

        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Downloads every object under SABLONY/&lt;nazevPC&gt;/ into a folder the user chooses. Files
    ''' that are locked locally are skipped, and the number of successful downloads is reported.
    ''' </summary>
    Public Sub ProvedObnovuSablon(dB As DDataContext, nazevPC As String, Optional showInfoError As Boolean = False)
        Try
            myUserSettings = clsKonfiguraceUser.GetSingleton()

            If Not KonfiguraceS3(dB, showInfoError) Then Return

            ' The dialog starts at the configured template folder. A null path becomes an empty
            ' string.
            Dim dialog As New FolderBrowserDialog() With {
                .RootFolder = Environment.SpecialFolder.Desktop,
                .SelectedPath = If(myUserSettings.cestaksablonam, ""),
                .Description = "Zvolte složku pro obnovu šablon"
            }

            If dialog.ShowDialog() <> DialogResult.OK Then Return

            ' The computer name is checked only after the dialog closes with OK, so with an empty
            ' name the user still sees the dialog first.
            If String.IsNullOrEmpty(nazevPC) Then
                If showInfoError Then ChyboveHlaseni("Nevybrán název počítače.")
                Return
            End If

            Dim minioClient As MinioClient = New MinioClient() _
                    .WithEndpoint(Me.S3.ENDPOINT) _
                    .WithCredentials(Me.S3.ACCESSKEY, Me.S3.SECRETKEY) _
                    .WithSSL() _
                    .Build()

            Dim stromovaStruktura As IList(Of Minio.DataModel.Item)
            ' The trailing slash keeps a name such as PC1 from also matching keys under
            ' SABLONY/PC10/.
            Dim prefix As String = "SABLONY" & "/" & nazevPC & "/"

            If Not Task.Run(Async Function()
                                Try
                                    stromovaStruktura = New List(Of Minio.DataModel.Item)
                                    Dim polozky = minioClient.ListObjectsEnumAsync(New ListObjectsArgs().WithBucket(Me.S3.BUCKET).WithPrefix(prefix)).GetAsyncEnumerator()
                                    While Await polozky.MoveNextAsync() : stromovaStruktura.Add(polozky.Current) : End While
                                    Return True

                                Catch ex As Exception
                                    If showInfoError Then
                                        Me.HlaseniMinIOException("Nepodařilo získat seznam souborů.", ex)
                                    End If
                                    Return False
                                End Try
                            End Function).GetAwaiter().GetResult() Then
                If showInfoError Then ChyboveHlaseni("Nepodařilo získat seznam šablon.")
                Return
            End If

            Dim pocetObnovenychSouboru As Integer = 0
            Dim args As GetObjectArgs = Nothing
            Dim fstream As FileStream = Nothing
            Dim fileName As String

            For Each item As Minio.DataModel.Item In stromovaStruktura
                Try
                    ' Only the last segment of the key is used, so the file lands directly in the
                    ' chosen folder.
                    fileName = Path.GetFileName(item.Key)

                    ' This message is shown even when showInfoError is off, and the file is
                    ' skipped without changing the count.
                    If FileInUse(Path.Combine(dialog.SelectedPath, fileName)) Then
                        ChyboveHlaseni("Soubor je již používán. {0}", {fileName})
                        Continue For
                    End If

                    args = New GetObjectArgs() _
                            .WithBucket(Me.S3.BUCKET) _
                            .WithObject(item.Key) _
                            .WithFile(Path.Combine(dialog.SelectedPath, fileName))

                    Dim bOK As Boolean
                    ' Each download blocks before the next one starts. A failure is reported
                    ' through HlaseniMinIOException and only leaves that file out of the count.
                    bOK = Task.Run(Async Function()
                                       Try
                                           Await minioClient.GetObjectAsync(args)
                                           Return True

                                       Catch ex As Exception
                                           If showInfoError Then
                                               Me.HlaseniMinIOException("Nepodařilo se stáhnout soubor z úložiště.", ex)
                                           End If
                                           Return False
                                       End Try
                                   End Function).GetAwaiter().GetResult()
                    If bOK Then pocetObnovenychSouboru += 1

                Catch ex As Exception
                    If showInfoError Then ChyboveHlaseni(ex.Message)
                    Continue For

                Finally
                    If fstream IsNot Nothing Then
                        fstream.Close()
                        fstream = Nothing
                    End If

                    If args IsNot Nothing Then args = Nothing
                End Try
            Next

            ' When no file was restored, nothing is shown here.
            If pocetObnovenychSouboru > 0 Then
                InformacniHlaseni("Počet obnovených šablon: {0}", pocetObnovenychSouboru)
            End If

        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    Private Sub ProvedZalohuSouboru(objectFolder As String, soubory As List(Of String), podporovaneSoubory As String(),
                                    dB As DDataContext, Optional showInfoError As Boolean = False)
        If KonfiguraceS3(dB, showInfoError) Then
            Dim pocetZaloz As Integer = 0
            Dim pcJmeno As String = Environment.MachineName
            ' A fixed fallback name keeps the key at three segments when the machine name is
            ' empty.
            If String.IsNullOrEmpty(pcJmeno) Then pcJmeno = "DEFAULT-PC"

            Dim minioClient As MinioClient = New MinioClient() _
                            .WithEndpoint(Me.S3.ENDPOINT) _
                            .WithCredentials(Me.S3.ACCESSKEY, Me.S3.SECRETKEY) _
                            .WithSSL() _
                            .Build()

            Dim args As StatObjectArgs = Nothing
            Dim putObjectArgs As PutObjectArgs = Nothing
            Dim fstream As FileStream = Nothing
            Dim bJeIhned As Boolean
            Dim md5Hash As String
            Dim etag As String

            For Each fileName As String In soubory
                Dim objStat As ObjectStat
                args = Nothing : putObjectArgs = Nothing
                Dim pripona As String = Path.GetExtension(fileName)

                ' Files whose extension is not listed, or that are larger than
                ' maxUploadFileSizeCloud, are skipped silently.
                If podporovaneSoubory.Contains(pripona) AndAlso New FileInfo(fileName).Length <= maxUploadFileSizeCloud Then
                    Dim soubor As String = Path.GetFileName(fileName)
                    ' For example, smlouva.docx on machine KANCELAR1 becomes
                    ' SABLONY/KANCELAR1/smlouva.docx.
                    Dim objectName As String = objectFolder & "/" & pcJmeno & "/" & soubor

                    args = New StatObjectArgs() _
                        .WithBucket(Me.S3.BUCKET) _
                        .WithObject(objectName)
                    objStat = Nothing

                    ' Any exception from the stat, including a missing object or a connection
                    ' error, gives False, and the file is then treated as not yet uploaded.
                    bJeIhned = Task.Run(Async Function()
                                            Try
                                                objStat = Await minioClient.StatObjectAsync(args)
                                                Return True

                                            Catch ex As Exception
                                                Return False
                                            End Try
                                        End Function).GetAwaiter().GetResult()

                    Dim jePotrebaNahratSoubor As Boolean = False
                    md5Hash = GetHashFromFile(fileName)
                    ' The stored ETag counts as current when it equals either of these two values.
                    ' Both comparisons ignore case.
                    etag = GetEtagFromFile(fileName, 16)

                    If bJeIhned Then
                        ' Znamná, že soubor je již nahraný.
                        If objStat.ETag.ToLower <> md5Hash.ToLower And objStat.ETag.ToLower <> etag.ToLower Then
                            jePotrebaNahratSoubor = True
                        End If
                    Else
                        jePotrebaNahratSoubor = True
                    End If

                    If jePotrebaNahratSoubor Then
                        ' An exception from File.Open, or earlier from FileInfo, is not caught
                        ' here. It ends the whole loop and reaches the caller's handler.
                        fstream = File.Open(fileName, FileMode.Open, FileAccess.Read)

                        putObjectArgs = New PutObjectArgs() _
                            .WithBucket(Me.S3.BUCKET) _
                            .WithObject(objectName) _
                            .WithStreamData(fstream) _
                            .WithObjectSize(fstream.Length)

                        ' The Boolean result is discarded. A failed upload shows up only through
                        ' the message and through the verification stat below.
                        Task.Run(Async Function()
                                     Try
                                         Await minioClient.PutObjectAsync(putObjectArgs)

                                     Catch ex As Exception
                                         If showInfoError Then
                                             Me.HlaseniMinIOException("Nepodařilo se nahrát soubor do úložiště.", ex)
                                         End If
                                         Return False
                                     End Try
                                 End Function).GetAwaiter().GetResult()

                        fstream.Close() : fstream = Nothing

                        ' Kontrola MD5.
                        args = New StatObjectArgs() _
                            .WithBucket(Me.S3.BUCKET) _
                            .WithObject(objectName)
                        objStat = Nothing
                        ' If the upload failed but an older object exists, this stat reads the old
                        ' ETag, so the file falls into the mismatch branch and is not counted.
                        Task.Run(Async Function()
                                     Try
                                         objStat = Await minioClient.StatObjectAsync(args)
                                         Return True

                                     Catch ex As Exception
                                         If showInfoError Then
                                             Me.HlaseniMinIOException("Nepodařilo se ověřit soubor (MD5) v úložišti.", ex)
                                         End If
                                         Return False
                                     End Try
                                 End Function).GetAwaiter().GetResult()

                        ' A file counts as backed up only when the stored ETag matches one of the
                        ' local hashes after upload. A failed stat leaves the file uncounted.
                        If objStat Is Nothing Then
                        ElseIf objStat.ETag.ToLower <> md5Hash.ToLower And objStat.ETag.ToLower <> etag.ToLower Then
                            If showInfoError Then ChyboveHlaseni("Nesouhlasí MD5 hash dokumentů. ({0})", fileName)
                        Else
                            pocetZaloz += 1
                        End If

                    End If
                End If
            Next

            ' Files already up to date in the bucket were never uploaded, so the reported count
            ' leaves them out.
            minioClient = Nothing

            If showInfoError Then
                InformacniHlaseni("Nahráno celkem {0} šablon.", pocetZaloz)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when ENDPOINT, BUCKET, ACCESSKEY and SECRETKEY are all non-blank. A loaded
    ''' configuration is kept, so changes made after the first call are not picked up by this
    ''' instance.
    ''' </summary>
    Private Function KonfiguraceS3(dB As DDataContext, Optional showInfoError As Boolean = False) As Boolean
        Dim bOK As Boolean = False

        If Me.S3 Is Nothing Then Me.S3 = S3Konfigurace(dB)

        If Me.S3 IsNot Nothing Then
            If Not String.IsNullOrWhiteSpace(Me.S3.ENDPOINT) And Not String.IsNullOrWhiteSpace(Me.S3.BUCKET) _
                And Not String.IsNullOrWhiteSpace(Me.S3.ACCESSKEY) And Not String.IsNullOrWhiteSpace(Me.S3.SECRETKEY) Then
                bOK = True
            End If
        End If

        If Not bOK Then
            If showInfoError Then ChyboveHlaseni("S3 není nastaveno.")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Builds a Czech message from the exception type and shows it. Branches are tested in order,
    ''' so the specific MinIO types must stay above the general MinioException branch to keep their
    ''' own text.
    ''' </summary>
    Private Sub HlaseniMinIOException(uvodniText As String, ex As Exception)
        Dim msg As String = uvodniText & " "
        If TypeOf ex Is Minio.Exceptions.AuthorizationException Then ' Chybně zadané access a secret key.
            msg &= "Chybně zadáné přístupové údaje."

        ElseIf TypeOf ex Is Minio.Exceptions.InvalidBucketNameException Then
            msg &= "Chybně zadán název bucketu."

        ElseIf TypeOf ex Is InvalidObjectNameException Then
            msg &= "Chybně zadán název dokumentu."

        ElseIf TypeOf ex Is Minio.Exceptions.ConnectionException Then
            msg &= "Chyba při připojení."

        ElseIf TypeOf ex Is InternalClientException Then
            msg &= "Interní chyba knihovny."

        ElseIf TypeOf ex Is Minio.Exceptions.EntityTooLargeException Then
            msg &= "Příliš velký soubor."

        ElseIf TypeOf ex Is Minio.Exceptions.UnexpectedShortReadException Then
            msg &= "Chyba při čtení souboru (UnexpectedShortReadException)."

        ElseIf TypeOf ex Is ArgumentNullException Then
            msg &= "Prázdný soubor."

        ElseIf TypeOf ex Is InvalidOperationException Then
            msg &= "Špatný parametr."

        ElseIf TypeOf ex Is Minio.Exceptions.MinioException Then
            msg &= $"Jiná chyba úložiště ({CType(ex, Minio.Exceptions.MinioException).ServerMessage})."

        Else
            msg &= ex.Message
        End If

        ChyboveHlaseni(msg)
    End Sub

    ''' <summary>
    ''' Returns True only when the file exists and cannot be opened for read and write with no
    ''' sharing. Any failure counts as in use, including a read-only file or denied access. A
    ''' missing file gives False.
    ''' </summary>
    Private Function FileInUse(sFile As String) As Boolean
        Dim bJeVPouziti As Boolean = False

        If File.Exists(sFile) Then
            Try
                Using fs As New FileStream(sFile, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
                End Using
            Catch
                bJeVPouziti = True
            End Try
        End If

        Return bJeVPouziti
    End Function


End Class
