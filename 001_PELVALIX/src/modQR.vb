Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

Module modQR
    ''' <summary>
    ''' Guards the cached flag so that concurrent callers run the database check at most once
    ''' between them.
    ''' </summary>
    Private QRLock As Object = New Object
    ''' <summary>
    ''' True once TestQR has stored a result; QRServiceValue is meaningful only after that.
    ''' </summary>
    Private QRServiceSet As Boolean = False
    Private QRServiceValue As Boolean = False
    Enum DochazkaQREnum
        PRICHOD = 1
        ODCHOD = 2
        PRESTAVKA_ZACATEK = 3
        PRESTAVKA_KONEC = 4
        NEMOC_ZACATEK = 5
        NEMOC_KONEC = 6
        LEKAR_ZACATEK = 7
        LEKAR_KONEC = 8
        OCR_ZACATEK = 9
        OCR_KONEC = 10
        DOVOLENA_ZACATEK = 11
        DOVOLENA_KONEC = 12
        NAHRADNI_ZACATEK = 13
        NAHRADNI_KONEC = 14
        PREKAZKA_ZACATEK = 15
        PREKAZKA_KONEC = 16
        JINE_ZACATEK = 17
        JINE_KONEC = 18
    End Enum

    Function IsQR() As Boolean
        ' Returns False without caching, so a call made after connecting still runs the check.
        If myConnection Is Nothing Then Return False
        SyncLock QRLock
            Try
                If Not QRServiceSet Then
                    TestQR()
                End If
                Return QRServiceValue
            Catch ex As Exception
                ' A failed query leaves QRServiceSet False, so the next call retries.
                Return False
            End Try
        End SyncLock
    End Function
    Private Sub TestQR()
        ' In the IDE the flag is fixed to False without any query.
        If IsIDE() Then
            NastavPriznakQR(False)
        Else
            ' QR counts as in use when any reader record from the last month has a reader number
            ' of 999999 or more; run on 15 March, records stamped from 15 February count.
            NastavPriznakQR(GetAnotherContext.CTECKADATAs.Where(Function(cd) cd.BC_TIMESTAMP >= DateAdd(DateInterval.Month, -1, Today) AndAlso cd.CTECKA >= 999999).Select(Function(cd) cd.ID).Any)
        End If
    End Sub
    Private Sub NastavPriznakQR(hodnota As Boolean)
        QRServiceSet = True
        QRServiceValue = hodnota
    End Sub
    Function QRURL(Text As String) As String
        Dim SECRETKEY As String = "<QR_SECRET_KEY>"
        ' The AES key is the 32-byte SHA-256 digest of the key text, which gives AES-256.
        Dim key As Byte() = SHA256.Create().ComputeHash(Encoding.ASCII.GetBytes(SECRETKEY))
        Dim iv = New Byte(15) {}
        Return EncryptString(Text, key, iv)
    End Function
    Public Function EncryptString(plainText As String, key As Byte(), iv As Byte()) As String
        Dim aesAlg As Aes = Aes.Create
        aesAlg.Mode = CipherMode.CBC

        aesAlg.Key = key
        aesAlg.IV = iv

        Dim encryptStream As MemoryStream = New MemoryStream
        Dim aesEncrypt As ICryptoTransform = aesAlg.CreateEncryptor
        Dim encryptor = New CryptoStream(encryptStream, aesEncrypt, CryptoStreamMode.Write)
        ' ASCII encoding turns characters outside its range into '?' before encryption.
        Dim textBytes As Byte() = Encoding.ASCII.GetBytes(plainText)
        encryptor.Write(textBytes, 0, textBytes.Length)
        ' Adds the final padded block (PKCS7 by default), so the output length is a multiple of
        ' 16; 20 text bytes give 32.
        encryptor.FlushFinalBlock()

        Dim encrypted As Byte() = encryptStream.ToArray
        encryptStream.Close
        encryptor.Close
        ' Base64 output grows by a third, so 32 cipher bytes become 44 characters.
        Return Convert.ToBase64String(encrypted, 0, encrypted.Length)
    End Function

End Module
