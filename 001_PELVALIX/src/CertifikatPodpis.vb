' Signs a PDF file with a certificate from the current user's personal store and remembers the
' chosen certificate's simple name in the user configuration. PodepisDokumentPDF reads the whole
' file, picks a certificate (the remembered one if it is found exactly and the user confirms,
' otherwise through a picker window), saves its name, warns about expiry, sets the signature
' appearance and hashing, and writes the signed bytes to the output path. Any failure is shown as
' a message and returns False; only a missing certificate, a declined expired one or an exception
' stop the write.
Imports SignLib.Certificates
Imports System.IO
Imports System.Security.Cryptography.X509Certificates
Imports SignLib
Imports SignLib.Pdf

Public Class CertifikatPodpis

    Private ReadOnly licence As String = "YOUR-SIGNLIB-LICENSE-KEY"
    'pokud nema vybrat cenrifikaty expirovane poslenim dnem certifikatu
    Private ReadOnly pouzeValidniCertifikaty As Boolean = True
    ''' <summary>
    ''' Singleton user settings; its Certifikat value carries the last used certificate name between
    ''' runs, and Save persists it.
    ''' </summary>
    Private ReadOnly konfigurace As clsKonfiguraceUser
    Private ReadOnly duvod As String = "Podepsání dokumentu"
    Private ReadOnly umisteni As String = "PowerCare App"

    Public Sub New()
        konfigurace = clsKonfiguraceUser.GetSingleton()
    End Sub

    ''' <summary>
    ''' With smazatPuvodni set the input is deleted after writing, so the two paths must differ or
    ''' the freshly signed file is removed.
    ''' </summary>
    Public Function PodepisDokumentPDF(dokumentNepodepsany As String, dokumentPodepsany As String, Optional smazatPuvodni As Boolean = False) As Boolean
        Try

            Dim p = New PdfSignature(licence)
            ' The whole input is read into memory first, so the source is not held open while
            ' signing.
            p.LoadPdfDocument(File.ReadAllBytes(dokumentNepodepsany))
            p.SigningReason = duvod
            p.SigningLocation = umisteni
            Dim certificate As X509Certificate2 = Nothing

            If Not String.IsNullOrEmpty(konfigurace.Certifikat) Then
                certificate = NajdiCertifikat(konfigurace.Certifikat)
                ' A remembered name with no unique exact match falls back to the picker instead of
                ' failing.
                If certificate Is Nothing Then
                    certificate = OknoVyberCertifikatuWindowsStore()
                Else
                    ' The answer No discards the remembered certificate and opens the picker.
                    If DotazovaciHlaseni("Naposledy byl použit certifikát: {0}, platný do {1:g}. Má se použít pro podpis dokumentu? Pokud zvolíte možnost Ne, otevře se nabídka pro výběr certifikátu.",
                                         certificate.GetNameInfo(X509NameType.SimpleName, False),
                                         certificate.NotAfter.Date) = MsgBoxResult.No Then
                        certificate = OknoVyberCertifikatuWindowsStore()
                    End If
                End If
            Else
                certificate = OknoVyberCertifikatuWindowsStore()
            End If

            ' Reached when the picker returns nothing, for example when the user closes it.
            If certificate Is Nothing Then
                InformacniHlaseni("Pro podepsání musí být vybrán platný certifikát.")
                Return False
            Else
                'nastaveni podpisu
                p.DigitalSignatureCertificate = certificate
                ' The name is saved before the expiry check, so a certificate the user then
                ' refuses still becomes the remembered one.
                konfigurace.Certifikat = p.DigitalSignatureCertificate.GetNameInfo(X509NameType.SimpleName, False)
                konfigurace.Save()

                Dim datumExpirace = p.DigitalSignatureCertificate.NotAfter.Date
                ' Comparing a Date with Nothing compares with the default Date value; because the
                ' date part is midnight, a certificate expiring later today already counts as
                ' expired.
                If datumExpirace <> Nothing AndAlso datumExpirace < Now Then
                    If DotazovaciHlaseni("Vybraný certifikát má prošlou expiraci - {0:g}. Chcete přesto podepsat tímto certifikátem?", datumExpirace) = MsgBoxResult.No Then
                        Return False
                    End If
                End If

                ' The visible text shows the signer's simple name and the signing time as
                ' day.month.year hours:minutes.
                p.SignatureText = "Podepsáno: " & p.DigitalSignatureCertificate.GetNameInfo(X509NameType.SimpleName, False) & Environment.NewLine &
                              "Datum: " & DateTime.Now.ToString("dd.MM.yyyy HH:mm")
                p.SignaturePosition = CType(3, SignaturePosition)
                p.SignaturePage = 1
                p.SignatureAppearsOnAllPages = True
                p.HashAlgorithm = HashAlgorithm.SHA256
                p.SignatureStandard = CType(1, PdfSignatureStandard)
                ' Certifies the document with no further changes allowed.
                p.CertifySignature = CertifyMethod.NoChangesAllowed
                p.TimeStamping.ServerUrl = New Uri("http://timestamp.digicert.com")

                ' WriteAllBytes overwrites any existing file at the output path.
                File.WriteAllBytes(dokumentPodepsany, p.ApplyDigitalSignature())
            End If
        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
            Return False
        End Try

        ' Kept in a separate Try so that a failed delete cannot turn a finished signature into a
        ' False result.
        Try
            If smazatPuvodni Then
                File.Delete(dokumentNepodepsany)
            End If
        Catch
            'pokud smazani nevyjde, ignoruji to
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Returns the one certificate whose simple name equals SubjectName exactly, or Nothing when
    ''' there is none, more than one, or the store cannot be read.
    ''' </summary>
    Private Function NajdiCertifikat(SubjectName As String) As X509Certificate2
        Dim uloziste = New X509Store(StoreName.My, StoreLocation.CurrentUser)
        Try
            uloziste.Open(OpenFlags.OpenExistingOnly)
            ' Subject-name search matches substrings, so only a single certificate whose simple name
            ' equals the remembered name is used; otherwise the user picks one.
            Dim certifikaty = uloziste.Certificates.Find(X509FindType.FindBySubjectName, SubjectName, pouzeValidniCertifikaty)
            Dim nalezeny As X509Certificate2 = Nothing
            For Each c As X509Certificate2 In certifikaty
                ' Ordinal comparison means case must match too; a search for ABC may also return
                ' ABC Ltd, which this test drops.
                If String.Equals(c.GetNameInfo(X509NameType.SimpleName, False), SubjectName, StringComparison.Ordinal) Then
                    If nalezeny IsNot Nothing Then
                        Return Nothing
                    End If
                    nalezeny = c
                End If
            Next
            Return nalezeny
        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
            Return Nothing
        Finally
            ' Finally closes the store on every path, including the early returns inside the loop.
            uloziste.Close()
        End Try
    End Function

    'okno pro vyber certifikatu z windows certificate store
    Private Function OknoVyberCertifikatuWindowsStore() As X509Certificate2
        Return DigitalCertificate.LoadCertificate(pouzeValidniCertifikaty,
                                                  String.Empty,
                                                  "Výběr certifikátu",
                                                  "Zvolte platný certifikát pro digitální podpis")
    End Function

    ''' <summary>
    ''' Lists the current user's personal certificates, asking Find for valid ones only; on error it
    ''' shows the message and returns Nothing, so callers must check for that.
    ''' </summary>
    Public Shared Function GetValidniCertifikaty() As X509Certificate2Collection
        Dim uloziste = New X509Store(StoreName.My, StoreLocation.CurrentUser)
        Try
            uloziste.Open(OpenFlags.OpenExistingOnly)
            Return uloziste.Certificates.Find(X509FindType.FindByIssuerName, "", True)
        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
            Return Nothing
        Finally
            uloziste.Close()
        End Try
    End Function

End Class
