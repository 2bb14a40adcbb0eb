' Stand-in for SignLib.Pdf: PdfSignature signs a PDF with an X509 certificate. The signature is a
' detached CMS (System.Security.Cryptography.Pkcs SignedCms) over the PDF's byte range, stamped by
' the RFC 3161 server in TimeStamping.ServerUrl when one is set, and written with an invisible
' signature field and its signature dictionary as an incremental update appended to the
' document. The visible-signature settings (text, position, pages) are held but not drawn. The
' licence string is accepted as given.
Imports System.IO
Imports System.IO.Compression
Imports System.Security.Cryptography
Imports System.Security.Cryptography.Pkcs
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Text.RegularExpressions

Namespace SignLib

    Public Enum HashAlgorithm
        SHA1
        SHA256
        SHA384
        SHA512
    End Enum

End Namespace

Namespace SignLib.Pdf

    ' Where a visible signature would be placed on the page.
    Public Enum SignaturePosition
        TopLeft
        TopMiddle
        TopRight
        BottomLeft
        BottomMiddle
        BottomRight
    End Enum

    ' Cms writes /adbe.pkcs7.detached, Cades /ETSI.CAdES.detached (PAdES) with the
    ' signing-certificate-v2 attribute.
    Public Enum PdfSignatureStandard
        Cms
        Cades
    End Enum

    ' A certifying (DocMDP) signature and what it still allows.
    Public Enum CertifyMethod
        None
        NoChangesAllowed
    End Enum

    Public Class TimeStamping
        Public Property ServerUrl As Uri
    End Class

    Public Class PdfSignature
        Private Const ContentsSize As Integer = 16384
        Private Shared ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)

        Private ReadOnly licence As String
        Private document As Byte()

        Public Property SigningReason As String
        Public Property SigningLocation As String
        Public Property SignatureText As String
        Public Property DigitalSignatureCertificate As X509Certificate2
        Public Property SignaturePosition As SignaturePosition
        Public Property SignaturePage As Integer = 1
        Public Property SignatureAppearsOnAllPages As Boolean
        Public Property HashAlgorithm As HashAlgorithm = HashAlgorithm.SHA256
        Public Property SignatureStandard As PdfSignatureStandard
        Public Property CertifySignature As CertifyMethod
        Public ReadOnly Property TimeStamping As New TimeStamping()

        Public Sub New(ByVal licence As String)
            Me.licence = licence
        End Sub

        Public Sub LoadPdfDocument(ByVal pdf As Byte())
            document = pdf
        End Sub

        ' Returns the document with the signature appended.
        Public Function ApplyDigitalSignature() As Byte()
            If document Is Nothing Then Throw New InvalidOperationException("No PDF document is loaded.")
            If DigitalSignatureCertificate Is Nothing Then Throw New InvalidOperationException("No signing certificate is set.")
            If Not DigitalSignatureCertificate.HasPrivateKey Then Throw New CryptographicException("The signing certificate has no private key.")

            Dim text As String = Latin1.GetString(document)
            Dim startxref As Match = Regex.Match(text, "startxref\s+(\d+)\s+%%EOF\s*$", RegexOptions.RightToLeft)
            If Not startxref.Success Then Throw New InvalidDataException("The file is not a PDF document (no startxref).")
            Dim prevXref As Integer = Integer.Parse(startxref.Groups(1).Value)
            Dim xrefStream As Boolean = Not text.Substring(prevXref, 4).Equals("xref")
            Dim trailer As String = ReadDictionary(text, If(xrefStream, prevXref, text.IndexOf("trailer", prevXref, StringComparison.Ordinal)))

            Dim root As Match = Regex.Match(trailer, "/Root\s+(\d+)\s+(\d+)\s+R")
            Dim size As Integer = Integer.Parse(Regex.Match(trailer, "/Size\s+(\d+)").Groups(1).Value)
            Dim info As Match = Regex.Match(trailer, "/Info\s+\d+\s+\d+\s+R")
            Dim id As Match = Regex.Match(trailer, "/ID\s*\[[^\]]*\]")
            Dim rootNumber As Integer = Integer.Parse(root.Groups(1).Value)
            Dim rootGeneration As Integer = Integer.Parse(root.Groups(2).Value)
            Dim catalog As String = FindObject(text, rootNumber, rootGeneration)
            If Regex.IsMatch(catalog, "/AcroForm\b") Then Throw New NotSupportedException("The PDF already holds a form; signing it is not supported.")

            Dim sigNumber As Integer = size
            Dim fieldNumber As Integer = size + 1
            Dim newSize As Integer = size + 2
            Dim certified As Boolean = CertifySignature <> CertifyMethod.None

            ' The new catalog: the old dictionary with the signature form (and DocMDP permission).
            Dim extra As String = String.Format("/AcroForm << /Fields [{0} 0 R] /SigFlags 3 >>", fieldNumber)
            If certified Then extra &= String.Format(" /Perms << /DocMDP {0} 0 R >>", sigNumber)
            catalog = catalog.Substring(0, catalog.Length - 2).TrimEnd() & " " & extra & " >>"

            Dim out As New StringBuilder(text)
            If Not text.EndsWith(vbLf) AndAlso Not text.EndsWith(vbCr) Then out.Append(vbLf)
            Dim offsets As New SortedDictionary(Of Integer, Integer)

            offsets(rootNumber) = out.Length
            out.AppendFormat("{0} {1} obj{2}{3}{2}endobj{2}", rootNumber, rootGeneration, vbLf, catalog)

            offsets(sigNumber) = out.Length
            out.AppendFormat("{0} 0 obj{1}<< /Type /Sig /Filter /Adobe.PPKLite /SubFilter /{2}", sigNumber, vbLf, If(SignatureStandard = PdfSignatureStandard.Cades, "ETSI.CAdES.detached", "adbe.pkcs7.detached"))
            Dim byteRangeAt As Integer = out.Length + " /ByteRange [".Length
            out.Append(" /ByteRange [0 0000000000 0000000000 0000000000]")
            out.Append(" /Contents ")
            Dim contentsAt As Integer = out.Length
            out.Append("<"c).Append("0"c, ContentsSize * 2).Append(">"c)
            out.AppendFormat(" /M {0}", PdfText(PdfDate(DateTimeOffset.Now), False))
            out.AppendFormat(" /Name {0}", PdfText(DigitalSignatureCertificate.GetNameInfo(X509NameType.SimpleName, False), True))
            If SigningReason IsNot Nothing Then out.AppendFormat(" /Reason {0}", PdfText(SigningReason, True))
            If SigningLocation IsNot Nothing Then out.AppendFormat(" /Location {0}", PdfText(SigningLocation, True))
            If certified Then out.Append(" /Reference [<< /Type /SigRef /TransformMethod /DocMDP /TransformParams << /Type /TransformParams /P 1 /V /1.2 >> >>]")
            out.AppendFormat(" >>{0}endobj{0}", vbLf)

            offsets(fieldNumber) = out.Length
            out.AppendFormat("{0} 0 obj{1}<< /Type /Annot /Subtype /Widget /FT /Sig /T {2} /F 132 /Rect [0 0 0 0] /V {3} 0 R >>{1}endobj{1}", fieldNumber, vbLf, PdfText("Signature" & sigNumber, False), sigNumber)

            Dim trailerEntries As String = String.Format("/Root {0} {1} R /Prev {2}", rootNumber, rootGeneration, prevXref)
            If info.Success Then trailerEntries &= " " & info.Value
            If id.Success Then trailerEntries &= " " & id.Value
            Dim xrefAt As Integer = out.Length
            If xrefStream Then
                ' A file indexed by a cross-reference stream gets one for its update too.
                Dim xrefNumber As Integer = newSize
                offsets(xrefNumber) = xrefAt
                Dim entries As New StringBuilder()
                Dim index As New StringBuilder()
                For Each pair In offsets
                    index.AppendFormat("{0} 1 ", pair.Key)
                    entries.Append(ChrW(1)).Append(ChrW((pair.Value >> 24) And 255)).Append(ChrW((pair.Value >> 16) And 255)).Append(ChrW((pair.Value >> 8) And 255)).Append(ChrW(pair.Value And 255))
                    entries.Append(ChrW(0)).Append(ChrW(If(pair.Key = rootNumber, rootGeneration, 0)))
                Next
                out.AppendFormat("{0} 0 obj{1}<< /Type /XRef /Size {2} /Index [{3}] /W [1 4 2] {4} /Length {5} >>{1}stream{1}{6}{1}endstream{1}endobj{1}",
                                 xrefNumber, vbLf, xrefNumber + 1, index.ToString().TrimEnd(), trailerEntries, entries.Length, entries)
            Else
                out.Append("xref").Append(vbLf)
                For Each pair In offsets
                    out.AppendFormat("{0} 1{1}{2:0000000000} {3:00000} n{4}", pair.Key, vbLf, pair.Value, If(pair.Key = rootNumber, rootGeneration, 0), vbCrLf)
                Next
                out.AppendFormat("trailer{0}<< /Size {1} {2} >>{0}", vbLf, newSize, trailerEntries)
            End If
            out.AppendFormat("startxref{0}{1}{0}%%EOF{0}", vbLf, xrefAt)

            ' The byte range covers everything but the hex string of /Contents.
            Dim result As Byte() = Latin1.GetBytes(out.ToString())
            Dim contentsEnd As Integer = contentsAt + ContentsSize * 2 + 2
            Dim byteRange As String = String.Format("{0:0000000000} {1:0000000000} {2:0000000000}", contentsAt, contentsEnd, result.Length - contentsEnd)
            Latin1.GetBytes(byteRange, 0, byteRange.Length, result, byteRangeAt + 2)

            Dim signed(contentsAt + result.Length - contentsEnd - 1) As Byte
            Array.Copy(result, 0, signed, 0, contentsAt)
            Array.Copy(result, contentsEnd, signed, contentsAt, result.Length - contentsEnd)
            Dim signature As Byte() = SignCms(signed)
            If signature.Length > ContentsSize Then Throw New CryptographicException("The signature does not fit its reserved space.")
            Dim hex As String = BitConverter.ToString(signature).Replace("-", "")
            Latin1.GetBytes(hex, 0, hex.Length, result, contentsAt + 1)
            Return result
        End Function

        Private Function SignCms(ByVal data As Byte()) As Byte()
            Dim cms As New SignedCms(New ContentInfo(data), True)
            Dim signer As New CmsSigner(SubjectIdentifierType.IssuerAndSerialNumber, DigitalSignatureCertificate)
            signer.IncludeOption = X509IncludeOption.EndCertOnly
            signer.DigestAlgorithm = New Oid(DigestOid())
            If SignatureStandard = PdfSignatureStandard.Cades Then
                ' signing-certificate-v2: the SHA-256 hash of the signer's certificate.
                Dim hash As Byte()
                Using sha As SHA256 = SHA256.Create()
                    hash = sha.ComputeHash(DigitalSignatureCertificate.RawData)
                End Using
                Dim der As New List(Of Byte) From {&H30, 38, &H30, 36, &H30, 34, &H4, 32}
                der.AddRange(hash)
                Dim oid As New Oid("1.2.840.113549.1.9.16.2.47")
                signer.SignedAttributes.Add(New CryptographicAttributeObject(oid, New AsnEncodedDataCollection(New AsnEncodedData(oid, der.ToArray()))))
            Else
                signer.SignedAttributes.Add(New Pkcs9SigningTime(Date.Now))
            End If
            cms.ComputeSignature(signer, True)
            If TimeStamping.ServerUrl Is Nothing Then Return cms.Encode()
            Return AddTimestamp(cms.Encode())
        End Function

        ' Asks the timestamp server (RFC 3161) to stamp the signature value and adds the token to
        ' the signer as its signature-time-stamp attribute.
        Private Function AddTimestamp(ByVal cms As Byte()) As Byte()
            Dim contentInfo = Children(cms)(0).Value
            Dim outer = Children(contentInfo)
            Dim signedData = Children(Children(outer(1).Value)(0).Value)
            Dim last As Integer = signedData.Count - 1
            Dim signerInfos = Children(signedData(last).Value)
            Dim signerInfo = Children(signerInfos(0).Value)
            Dim signature As Byte() = signerInfo.First(Function(c) c.Key = &H4).Value

            Dim token As Byte() = RequestTimestamp(signature)
            Dim oid As Byte() = {&H2A, &H86, &H48, &H86, &HF7, &HD, &H1, &H9, &H10, &H2, &HE}
            signerInfo.Add(New KeyValuePair(Of Byte, Byte())(&HA1, Tlv(&H30, Tlv(&H6, oid).Concat(Tlv(&H31, token)).ToArray())))
            signerInfos(0) = New KeyValuePair(Of Byte, Byte())(&H30, Join(signerInfo))
            signedData(last) = New KeyValuePair(Of Byte, Byte())(&H31, Join(signerInfos))
            outer(1) = New KeyValuePair(Of Byte, Byte())(&HA0, Tlv(&H30, Join(signedData)))
            Return Tlv(&H30, Join(outer))
        End Function

        Private Function RequestTimestamp(ByVal signature As Byte()) As Byte()
            Dim hash As Byte()
            Using sha As SHA256 = SHA256.Create()
                hash = sha.ComputeHash(signature)
            End Using
            Dim nonce(7) As Byte
            Using random = RandomNumberGenerator.Create()
                random.GetBytes(nonce)
            End Using
            nonce(0) = CByte(nonce(0) And &H7F)
            Dim sha256Oid As Byte() = {&H60, &H86, &H48, &H1, &H65, &H3, &H4, &H2, &H1}
            Dim imprint As Byte() = Tlv(&H30, Tlv(&H30, Tlv(&H6, sha256Oid).Concat({CByte(&H5), CByte(0)}).ToArray()).Concat(Tlv(&H4, hash)).ToArray())
            Dim request As Byte() = Tlv(&H30, New Byte() {&H2, &H1, &H1}.Concat(imprint).Concat(Tlv(&H2, nonce)).Concat({CByte(&H1), CByte(&H1), CByte(&HFF)}).ToArray())

            Dim web = CType(Net.WebRequest.Create(TimeStamping.ServerUrl), Net.HttpWebRequest)
            web.Method = "POST"
            web.ContentType = "application/timestamp-query"
            web.ContentLength = request.Length
            Using body = web.GetRequestStream()
                body.Write(request, 0, request.Length)
            End Using
            Dim response As Byte()
            Using answer = web.GetResponse(), input = answer.GetResponseStream(), copy As New MemoryStream()
                input.CopyTo(copy)
                response = copy.ToArray()
            End Using

            ' TimeStampResp: the status (0 granted, 1 granted with changes) and the token.
            Dim parts = Children(Children(response)(0).Value)
            Dim status As Byte() = Children(parts(0).Value)(0).Value
            If status.Length <> 1 OrElse status(0) > 1 OrElse parts.Count < 2 Then Throw New CryptographicException("Server časových razítek razítko odmítl.")
            Return Tlv(parts(1).Key, parts(1).Value)
        End Function

        ' The DER elements (tag, content) that follow each other in data.
        Private Shared Function Children(ByVal data As Byte()) As List(Of KeyValuePair(Of Byte, Byte()))
            Dim list As New List(Of KeyValuePair(Of Byte, Byte()))
            Dim i As Integer = 0
            While i < data.Length
                Dim tag As Byte = data(i)
                Dim length As Integer = data(i + 1)
                i += 2
                If length > &H7F Then
                    Dim count As Integer = length And &H7F
                    length = 0
                    For k As Integer = 1 To count
                        length = (length << 8) Or data(i)
                        i += 1
                    Next
                End If
                Dim value(length - 1) As Byte
                Array.Copy(data, i, value, 0, length)
                list.Add(New KeyValuePair(Of Byte, Byte())(tag, value))
                i += length
            End While
            Return list
        End Function

        Private Shared Function Tlv(ByVal tag As Byte, ByVal content As Byte()) As Byte()
            Dim result As New List(Of Byte) From {tag}
            If content.Length < &H80 Then
                result.Add(CByte(content.Length))
            Else
                Dim length As New List(Of Byte)
                Dim n As Integer = content.Length
                While n > 0
                    length.Insert(0, CByte(n And &HFF))
                    n >>= 8
                End While
                result.Add(CByte(&H80 Or length.Count))
                result.AddRange(length)
            End If
            result.AddRange(content)
            Return result.ToArray()
        End Function

        Private Shared Function Join(ByVal elements As List(Of KeyValuePair(Of Byte, Byte()))) As Byte()
            Return elements.SelectMany(Function(e) Tlv(e.Key, e.Value)).ToArray()
        End Function

        Private Function DigestOid() As String
            Select Case HashAlgorithm
                Case HashAlgorithm.SHA1 : Return "1.3.14.3.2.26"
                Case HashAlgorithm.SHA384 : Return "2.16.840.1.101.3.4.2.2"
                Case HashAlgorithm.SHA512 : Return "2.16.840.1.101.3.4.2.3"
                Case Else : Return "2.16.840.1.101.3.4.2.1"
            End Select
        End Function

        ' The dictionary that starts at the first "<<" after position start.
        Private Shared Function ReadDictionary(ByVal text As String, ByVal start As Integer) As String
            Dim begin As Integer = If(start < 0, -1, text.IndexOf("<<", start, StringComparison.Ordinal))
            If begin < 0 Then Throw New InvalidDataException("A PDF dictionary was expected.")
            Dim depth As Integer = 0
            Dim i As Integer = begin
            While i < text.Length
                Dim c As Char = text(i)
                If c = "<"c AndAlso i + 1 < text.Length AndAlso text(i + 1) = "<"c Then
                    depth += 1
                    i += 2
                    Continue While
                ElseIf c = ">"c AndAlso i + 1 < text.Length AndAlso text(i + 1) = ">"c Then
                    depth -= 1
                    i += 2
                    If depth = 0 Then Return text.Substring(begin, i - begin)
                    Continue While
                ElseIf c = "<"c Then
                    i = text.IndexOf(">"c, i)
                ElseIf c = "("c Then
                    Dim nesting As Integer = 0
                    Do
                        If text(i) = "\"c Then
                            i += 1
                        ElseIf text(i) = "("c Then
                            nesting += 1
                        ElseIf text(i) = ")"c Then
                            nesting -= 1
                        End If
                        i += 1
                    Loop While nesting > 0
                    Continue While
                End If
                i += 1
            End While
            Throw New InvalidDataException("A PDF dictionary is not closed.")
        End Function

        ' The dictionary of object number/generation: its last definition in the file, or its
        ' place in a compressed object stream.
        Private Shared Function FindObject(ByVal text As String, ByVal number As Integer, ByVal generation As Integer) As String
            Dim header As Match = Regex.Match(text, String.Format("(?<![0-9]){0}\s+{1}\s+obj\b", number, generation), RegexOptions.RightToLeft)
            If header.Success Then Return ReadDictionary(text, header.Index + header.Length)
            For Each stm As Match In Regex.Matches(text, "(?<![0-9])\d+\s+\d+\s+obj\s*<<")
                Dim dictionary As String = ReadDictionary(text, stm.Index)
                If Not Regex.IsMatch(dictionary, "/Type\s*/ObjStm") Then Continue For
                Dim first As Integer = Integer.Parse(Regex.Match(dictionary, "/First\s+(\d+)").Groups(1).Value)
                Dim length As Integer = Integer.Parse(Regex.Match(dictionary, "/Length\s+(\d+)(?!\s+\d+\s+R)").Groups(1).Value)
                Dim data As Integer = text.IndexOf("stream", stm.Index + dictionary.Length, StringComparison.Ordinal) + "stream".Length
                If text(data) = vbCr Then data += 1
                If text(data) = vbLf Then data += 1
                Dim content As String
                ' FlateDecode data: a 2-byte zlib header before the deflate stream.
                Using input As New MemoryStream(Latin1.GetBytes(text.Substring(data + 2, length - 2))), inflate As New DeflateStream(input, CompressionMode.Decompress), reader As New StreamReader(inflate, Latin1)
                    content = reader.ReadToEnd()
                End Using
                Dim numbers As String() = content.Substring(0, first).Split(New Char() {" "c, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
                For k As Integer = 0 To numbers.Length - 2 Step 2
                    If Integer.Parse(numbers(k)) = number Then Return ReadDictionary(content, first + Integer.Parse(numbers(k + 1)))
                Next
            Next
            Throw New InvalidDataException(String.Format("The PDF object {0} {1} R was not found.", number, generation))
        End Function

        ' A PDF text string: literal for ASCII, otherwise hex UTF-16BE with a byte-order mark.
        Private Shared Function PdfText(ByVal value As String, ByVal unicode As Boolean) As String
            If Not unicode OrElse value.All(Function(c) AscW(c) >= 32 AndAlso AscW(c) < 127) Then
                Return "(" & value.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ")"
            End If
            Return "<FEFF" & BitConverter.ToString(Encoding.BigEndianUnicode.GetBytes(value)).Replace("-", "") & ">"
        End Function

        ' D:YYYYMMDDHHmmSS+HH'mm'
        Private Shared Function PdfDate(ByVal value As DateTimeOffset) As String
            Dim offset As TimeSpan = value.Offset
            Return String.Format("D:{0:yyyyMMddHHmmss}{1}{2:00}'{3:00}'", value, If(offset < TimeSpan.Zero, "-", "+"), Math.Abs(offset.Hours), Math.Abs(offset.Minutes))
        End Function

    End Class

End Namespace
