''' <summary>
''' Plain holders that keep their constructor arguments in public fields; the upload holder also
''' reports an error through ChyboveHlaseni, and the check result derives VelikostKb from velikost.
''' </summary>
Public Class DownloadDokumentParam
    Public ID As Integer
    Public origFileName As String
    Public S3 As Boolean

    Public Sub New(iD As Integer, origFileName As String, s3 As Boolean)
        Me.ID = iD
        Me.origFileName = origFileName
        Me.S3 = s3
    End Sub
End Class

Public Class UploadDokumentParam
    Public ID As Integer
    Public origFileName As String
    Public filePath As String
    Public MD5HASH As String
    Public ETAG As String
    Public velikost As Long

    Public Sub New(iD As Integer, origFileName As String, filePath As String, mD5HASH As String, ETAG As String, velikost As Long)
        Me.ID = iD
        Me.origFileName = origFileName
        Me.filePath = filePath
        Me.MD5HASH = mD5HASH
        Me.ETAG = ETAG
        Me.velikost = velikost
        ' And evaluates both operands, so IsIDE() runs even when ETAG is set; the message appears
        ' only when IsIDE() is true and ETAG is Nothing or empty.
        If IsIDE() And String.IsNullOrEmpty(ETAG) Then ChyboveHlaseni("Etag je NULLový!")
    End Sub
End Class

Public Class DeleteDokumentParam
    Public ID As Integer
    Public origFileName As String

    Public Sub New(iD As Integer, origFileName As String)
        Me.ID = iD
        Me.origFileName = origFileName
    End Sub
End Class

Public Class KontrolaDokumentuVysledek
    Public status As Boolean
    Public popis As String
    Public dokument As String
    Public dokumentCesta As String
    Public velikost As Long

    Public ReadOnly Property VelikostKb As Integer
        Get
            ' The / operator yields a Double, and CInt rounds half to even: 1536 gives 1.5, which
            ' becomes 2, while 2560 gives 2.5, which also becomes 2. A quotient above
            ' Integer.MaxValue throws OverflowException.
            Return CInt(velikost / 1024)
        End Get
    End Property

    Public Sub New(status As Boolean, popis As String, dokument As String, dokumentCesta As String, velikost As Long)
        Me.status = status
        Me.popis = popis
        Me.dokument = dokument
        Me.dokumentCesta = dokumentCesta
        Me.velikost = velikost
    End Sub
End Class
