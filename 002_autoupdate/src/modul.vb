''' <summary>
''' Shared helpers for the updater: string encryption and decryption, process lookup, file and
''' folder checks, and a remote version check. UpdaterNeedsUpdate calls Verzeupdateru to download a
''' version string over HTTP, using the proxy from settings when one is set. It then compares the
''' first two dot-separated parts of that string with the running assembly's file version. SaveMisc
''' and LoadMisc are inverses for the same key, since both use the key's first 8 characters and the
''' same fixed IV. Both return the exception message as their result instead of throwing.
''' </summary>
Module modul

    Public Function SaveMisc(ByVal strText As String, ByVal strEncrKey As String) As String
        ' LoadMisc uses the same 8-byte IV, and decryption only succeeds when the two match.
        Dim iv() As Byte = {18, 52, 86, 120, 144, 171, 205, 239}
        Try
            ' DES needs an 8-byte key, so a key shorter than 8 characters, or non-ASCII characters
            ' that change the UTF-8 byte count, makes CreateEncryptor throw and the message is
            ' returned.
            Dim bBytKey As Byte() = System.Text.Encoding.UTF8.GetBytes(Left(strEncrKey, 8))
            Dim bBytText As Byte() = System.Text.Encoding.UTF8.GetBytes(strText)
            Dim desEncrypter As New System.Security.Cryptography.DESCryptoServiceProvider
            Dim ms As New System.IO.MemoryStream
            Dim cs As New System.Security.Cryptography.CryptoStream(ms, desEncrypter.CreateEncryptor(bBytKey, iv), _
            System.Security.Cryptography.CryptoStreamMode.Write)
            cs.Write(bBytText, 0, bBytText.Length)
            ' FlushFinalBlock writes the padded last block; without it, ms would lack the final
            ' bytes.
            cs.FlushFinalBlock()
            SaveMisc = Convert.ToBase64String(ms.ToArray())
        Catch ex As Exception
            ' The error text takes the place of the Base64 ciphertext.
            SaveMisc = ex.Message
        End Try
    End Function

    Public Function LoadMisc(ByVal strText As String, ByVal sDecrKey As String) As String
        Dim iv() As Byte = {18, 52, 86, 120, 144, 171, 205, 239}
        Dim inputByteArray(strText.Length) As Byte
        Try
            Dim sKey As Byte() = (System.Text.Encoding.UTF8.GetBytes(Microsoft.VisualBasic.Left(sDecrKey, 8)))
            Dim des As New System.Security.Cryptography.DESCryptoServiceProvider
            ' Text that is not valid Base64 throws here, and its message becomes the result.
            inputByteArray = Convert.FromBase64String(strText)
            Dim ms As New System.IO.MemoryStream
            Dim cs As New System.Security.Cryptography.CryptoStream(ms, des.CreateDecryptor(sKey, iv), _
            System.Security.Cryptography.CryptoStreamMode.Write)
            cs.Write(inputByteArray, 0, inputByteArray.Length)
            cs.FlushFinalBlock()
            Dim encoding As System.Text.Encoding = System.Text.Encoding.UTF8
            LoadMisc = encoding.GetString(ms.ToArray())
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    Public Function GetPSProcess() As Process
        Dim procs() As Process = Process.GetProcesses
        Dim proc As Process
        For Each proc In procs
            ' The first process whose window title contains this text and whose main module name
            ' contains the executable name is returned.
            If proc.MainWindowTitle.Contains("James edition") Then
                If proc.MainModule.ModuleName.Contains("pelvalix.exe") Then Return proc
            End If
        Next
        Return Nothing
    End Function

    Public Function FileExists(ByVal FileFullPath As String) As Boolean
        Dim file As New System.IO.FileInfo(FileFullPath)
        Return file.Exists
    End Function

    Public Function FolderExists(ByVal FolderPath As String) As Boolean
        Dim folder As New System.IO.DirectoryInfo(FolderPath)
        Return folder.Exists
    End Function

    Public Function Verzeupdateru() As String
        Dim url As String = "https://updates.example/version.php?software=ps3autoupdate"
        Dim ws As New System.Net.WebClient
        ' An empty proxy setting leaves WebClient's default proxy in place.
        If My.Settings.proxy <> "" Then
            ws.Proxy = New System.Net.WebProxy(My.Settings.proxy)
        End If
        Try
            Return ws.DownloadString(url)
        Catch ex As Exception
            ' Any download failure yields Nothing, which UpdaterNeedsUpdate treats as no update.
            Return Nothing
        Finally
            ws.Dispose()
            ws = Nothing
        End Try
    End Function

    Public Function UpdaterNeedsUpdate() As Boolean
        Dim remoteVer As String = Verzeupdateru()
        If remoteVer Is Nothing Then Return False
        ' Examples with an own version of 2.3: a remote "3.0" gives True, a remote "2.5" gives
        ' True because the majors are equal and 5 > 3, and a remote "2.3" gives False; parts after
        ' the minor are ignored.
        Dim remoteVerParts As String() = remoteVer.Split(".")
        Dim ownVer As FileVersionInfo = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If CDbl(remoteVerParts(0)) > ownVer.FileMajorPart Then
            Return True
        ElseIf CDbl(remoteVerParts(0)) = ownVer.FileMajorPart And CDbl(remoteVerParts(1)) > ownVer.FileMinorPart Then
            Return True
        Else
            Return False
        End If
    End Function

End Module
