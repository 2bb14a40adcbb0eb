''' <summary>
''' Supplies document-upload helpers: size limits and tooltip text chosen by IsCloud(), MD5 hex
''' digests of files, a chunked ETag, and a bracket-prefix trimmer. For the ETag, the file is read
''' in chunks and each chunk is hashed with GetMD5HashFromBytes. Each lowercase hex digest is turned
''' back into raw bytes by Hex2Bin, those bytes are concatenated and hashed again, and the part
''' count is appended. The size limits are public mutable fields, so both text helpers show whatever
''' values they hold at call time.
''' </summary>
Module modDokumenty
    Public bufferSize As Integer = 1024 * 1024                  '1MB   
    Public maxUploadFileSize As Integer = 10 * 1024 * 1024      '10MB
    Public maxUploadFileSizeCloud As Integer = 20 * 1024 * 1024 '20MB
    Public ReadOnly Property MaxUploadFileSizeText() As String
        Get
            ' Dividing by 1024 twice gives a Double, so 10*1024*1024 is shown as 10, and a limit
            ' that is not a whole number of MB would show a fraction.
            Return $"Maximalní velikost dokumentu {If(IsCloud(), maxUploadFileSizeCloud / 1024 / 1024, maxUploadFileSize / 1024 / 1024)} MB."
        End Get
    End Property
    Public Sub PridejSuperToolTipMaxUpload(ByVal control As Control)
        Dim m As String = ""
        Dim d As String = ""
        ' With cloud on, the detail text says the limit was raised; otherwise it advertises the
        ' larger cloud limit.
        Select Case IsCloud()
            Case True
                m = $"Maximální velikost dokumentu je {maxUploadFileSizeCloud / 1024 / 1024} MB."
                d = $"Využívate CLOUD, a proto vám byla navýšena maximální velikost dokumentu na {maxUploadFileSizeCloud / 1024 / 1024} MB."
            Case Else
                m = $"Maximální velikost dokumentu je {maxUploadFileSize / 1024 / 1024} MB."
                d = $"Pro CLOUD je maximální velikost dokumentu navýšena na {maxUploadFileSizeCloud / 1024 / 1024} MB."
        End Select
        PridejSuperToolTipUserControl(control, My.Resources.dokumenty32x32, "Velikost dokumentu", m, d, 10000)
    End Sub

    Public Function GetHashFromFile(ByVal filePath As String) As String
        ' A missing file yields an empty string instead of an exception; otherwise the result is
        ' 32 uppercase hex characters.
        If Not IO.File.Exists(filePath) Then Return ""
        Dim hashValue() As Byte
        ' FileShare.ReadWrite lets the hash be computed while another handle has the file open for
        ' writing.
        Using stream As IO.FileStream = New IO.FileStream(filePath, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
            Using md5 = New Security.Cryptography.MD5CryptoServiceProvider()
                hashValue = md5.ComputeHash(stream)
            End Using
        End Using
        GetHashFromFile = BitConverter.ToString(hashValue).Replace("-", "")
    End Function

    Public Function GetMD5HashFromFile(ByVal filePath As String) As String
        If Not IO.File.Exists(filePath) Then Return ""
        Using md5 As System.Security.Cryptography.MD5 = System.Security.Cryptography.MD5.Create()
            Using stream As IO.FileStream = IO.File.OpenRead(filePath)
                Dim hash As Byte() = md5.ComputeHash(stream)
                Return BitConverter.ToString(hash).Replace("-", "")
            End Using
        End Using
    End Function
    Public Function GetEtagFromFile(ByVal FilePath As String, ByVal ChunkSize As Integer) As String
        If Not IO.File.Exists(FilePath) Then Return ""

        ' ChunkSize is in megabytes, so 5 becomes 5,242,880 bytes.
        Dim chunk As Integer = ChunkSize * 1024 * 1024
        Dim fileInfo As New System.IO.FileInfo(FilePath)
        Dim fileSize As Long = fileInfo.Length
        Dim md5List As New List(Of String)
        Dim countOfParts As Integer = 0

        Using stream As New IO.FileStream(FilePath, IO.FileMode.Open, IO.FileAccess.Read)
            Using binaryReader As New IO.BinaryReader(stream)
                Dim offset As Integer = 0
                ' The loop runs once per chunk: a 12 MB file with 5 MB chunks gives three parts,
                ' the last holding 2 MB. An empty file gives zero parts.
                While offset < fileSize
                    Dim curBuffer As Byte() = binaryReader.ReadBytes(chunk)
                    md5List.Add(GetMD5HashFromBytes(curBuffer).ToLower)
                    offset += chunk
                    countOfParts += 1
                End While
            End Using
        End Using

        ' Each 32-character digest becomes 16 bytes, so three parts hash 48 bytes, giving
        ' "<lowercase md5>-3".
        Dim byteMd5 As New List(Of Byte)
        For Each item In md5List
            byteMd5.AddRange(Hex2Bin(item).ToList)
        Next
        Return String.Format("{0}-{1}", GetMD5HashFromBytes(byteMd5.ToArray).ToLower, countOfParts)
    End Function
    ''' <summary>
    ''' Keeps the text after the first "]", so "[2] a.pdf" becomes " a.pdf" with its leading space;
    ''' text without "]" is returned unchanged.
    ''' </summary>
    Public Function SouborOsekejZavorky(ByVal retezec As String) As String
        Dim indexZavorky As Integer = retezec.IndexOf("]"c)
        If indexZavorky = -1 Then
            Return retezec
        End If
        Return retezec.Substring(indexZavorky + 1, retezec.Length - indexZavorky - 1)
    End Function
    Private Function GetMD5HashFromBytes(ByVal someBytes As Byte()) As String
        Using md5 As System.Security.Cryptography.MD5 = System.Security.Cryptography.MD5.Create()
            Dim hash As Byte() = md5.ComputeHash(someBytes)
            Return BitConverter.ToString(hash).Replace("-", "")
        End Using
    End Function
    Private Function Hex2Bin(ByVal data As String) As Byte()
        ' Expects an even-length hex string, so a 32-character digest gives 16 bytes.
        Dim count As Integer = CInt(data.Length / 2)
        Dim bytes(count - 1) As Byte
        For i As Integer = 0 To count - 1
            Dim substring = data.Substring(i * 2, 2)
            bytes(i) = Byte.Parse(substring, Globalization.NumberStyles.HexNumber)
        Next
        Return bytes
    End Function
End Module
