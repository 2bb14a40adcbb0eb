' Stand-in for autoupdate's update server (www.updates.example): a small HTTP proxy on 127.0.0.1 that answers the
' updater's requests from the files in its data folder. autoupdate reaches it through its own proxy setting (frmProxy):
' https requests arrive as CONNECT and are answered over TLS with the stand-in's own certificate for updates.example,
' made by openssl on first start (data\updates.example.pem), which the machine has to trust (see README).
'   version.php?software=X   -> data\version-X.txt
'   podpora.php?user=U       -> support end date of U from data\podpora.txt (yyyy-MM-dd, or +N/-N days from today)
'   POST login/              -> checks user/pass against data\users.txt; failure page says "Přihlášení selhalo"
'   index.php?...file=N      -> data\fileN.exe, for a logged-in session only
' Started with /silent the program is the installer the server hands out: it exits with 0.
' Each host the proxy serves has its own answer (see the hosts table in New); plain http requests of other programs reach
' it through the proxy that Mono takes from http_proxy. Besides the update server it stands in for the maps server that
' 001's altitude lookup (modGoogleMaps) asks over plain http:
'   maps.googleapis.com/maps/api/geocode/xml?address=A        -> the coordinates of A from data\maps.txt
'   maps.googleapis.com/maps/api/elevation/xml?locations=L,G  -> the altitude of the place at L,G from data\maps.txt
' data\maps.txt: one place a line, "address;latitude;longitude;altitude in metres" (# starts a comment).
' It also stands in for the maker's servers that 001 asks (through its own proxy setting): the new-version check's
' www.updates-server.example (the answers of the update server), and over https, for the database's service broker GUID G:
'   download.sluzba-vyrobce.example/faktura.php?dbguid=G  -> the links of G's unpaid invoices, separated by |, or "Ok"
'   download.sluzba-vyrobce.example/faktury/F             -> the invoice PDF data\faktury\F
'   skoleni.sluzba-vyrobce.example/lecture.php?dbguid=G   -> the date of G's last training (dd/MM/yyyy), or "Ok"
' data\faktury.txt: one unpaid invoice a line, "G;F"; data\skoleni.txt: "G;yyyy-MM-dd" (or +N/-N days from today).
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Authentication
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Threading

Public Module Program

    Public Function Main(ByVal args() As String) As Integer
        If args.Length > 0 AndAlso args(0).Equals("/silent", StringComparison.OrdinalIgnoreCase) Then
            Console.WriteLine("Update server stand-in installer: installed.")
            Return 0
        End If
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8080)
        Dim dataDir As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data"))
        Dim server As New UpdateServer(dataDir, port)
        server.Start()
        Console.WriteLine("Update server stand-in: proxy http://127.0.0.1:" & server.Port & ", data " & dataDir)
        Console.WriteLine("Its certificate: " & server.CertificatePemPath)
        Thread.Sleep(Timeout.Infinite)
        Return 0
    End Function

End Module

Public Class UpdateServer

    Public Const ServerHost As String = "updates.example"
    Public Const MapsHost As String = "maps.googleapis.com"
    Public Const InvoiceHost As String = "download.sluzba-vyrobce.example"
    Public Const TrainingHost As String = "skoleni.sluzba-vyrobce.example"
    ''' <summary>The hosts answered over https (CONNECT): the names of the stand-in's certificate.</summary>
    Public Shared ReadOnly TlsHosts() As String = {ServerHost, "www." & ServerHost, InvoiceHost, TrainingHost}
    Private Const PfxPassword As String = "updates.example"
    Private Const SessionCookie As String = "standin_session"

    Private ReadOnly dataDir As String
    Private ReadOnly listener As TcpListener
    Private ReadOnly sessions As New HashSet(Of String)
    Private _certificate As X509Certificate2
    ''' <summary>The hosts served, each by its own answer to a request (path and query); another host is one more entry.</summary>
    Private ReadOnly hosts As New Dictionary(Of String, Action(Of Stream, Request, String))(StringComparer.OrdinalIgnoreCase)

    Public Sub New(ByVal dataDir As String, ByVal port As Integer)
        Me.dataDir = dataDir
        listener = New TcpListener(IPAddress.Loopback, port)
        hosts(ServerHost) = AddressOf AnswerUpdates
        hosts("www." & ServerHost) = AddressOf AnswerUpdates
        hosts(MapsHost) = AddressOf AnswerMaps
        hosts("www.updates-server.example") = AddressOf AnswerUpdates
        hosts(InvoiceHost) = AddressOf AnswerInvoices
        hosts(TrainingHost) = AddressOf AnswerTraining
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public ReadOnly Property Certificate As X509Certificate2
        Get
            Return _certificate
        End Get
    End Property

    Public ReadOnly Property CertificatePemPath As String
        Get
            Return Path.Combine(dataDir, ServerHost & ".pem")
        End Get
    End Property

    Public Sub Start()
        _certificate = LoadOrCreateCertificate()
        listener.Start()
        Dim t As New Thread(AddressOf AcceptLoop)
        t.IsBackground = True
        t.Start()
    End Sub

    Public Sub [Stop]()
        listener.Stop()
    End Sub

    Private Sub AcceptLoop()
        Do
            Dim client As TcpClient
            Try
                client = listener.AcceptTcpClient()
            Catch ex As Exception
                Return
            End Try
            ThreadPool.QueueUserWorkItem(Sub() Serve(client))
        Loop
    End Sub

    Private Function LoadOrCreateCertificate() As X509Certificate2
        Dim pfx As String = Path.Combine(dataDir, ServerHost & ".pfx")
        Dim names As String = Path.Combine(dataDir, ServerHost & ".hosts")
        ' made again when an earlier one lacks a host served now
        If Not File.Exists(pfx) OrElse Not File.Exists(names) OrElse File.ReadAllText(names) <> String.Join(",", TlsHosts) Then
            Dim key As String = Path.Combine(dataDir, ServerHost & ".key")
            RunOpenSsl("req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=www." & ServerHost &
                       " -addext subjectAltName=" & String.Join(",", TlsHosts.Select(Function(h) "DNS:" & h)) &
                       " -keyout """ & key & """ -out """ & CertificatePemPath & """")
            File.WriteAllText(names, String.Join(",", TlsHosts))
            ' Mono's TLS (BoringSSL) reads only the older PKCS#12 encryption
            RunOpenSsl("pkcs12 -export -certpbe PBE-SHA1-3DES -keypbe PBE-SHA1-3DES -macalg sha1 -passout pass:" & PfxPassword &
                       " -inkey """ & key & """ -in """ & CertificatePemPath & """ -out """ & pfx & """")
        End If
        Return New X509Certificate2(pfx, PfxPassword)
    End Function

    Private Shared Sub RunOpenSsl(ByVal arguments As String)
        Dim psi As New ProcessStartInfo("openssl", arguments)
        psi.UseShellExecute = False
        psi.RedirectStandardError = True
        Using p As Process = Process.Start(psi)
            Dim err As String = p.StandardError.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New InvalidOperationException("openssl " & arguments & ": " & err)
        End Using
    End Sub

    Private Class Request
        Public Method As String
        Public Target As String
        Public Headers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Public Body As Byte() = New Byte() {}
    End Class

    Private Sub Serve(ByVal client As TcpClient)
        Try
            Using client
                Dim stream As Stream = client.GetStream()
                Dim req As Request = ReadRequest(stream)
                If req Is Nothing Then Return
                Dim host As String = Nothing
                If req.Method = "CONNECT" Then
                    ' TLS only for the hosts of the stand-in's certificate
                    host = req.Target.Split(":"c)(0)
                    If Not TlsHosts.Contains(host.ToLowerInvariant()) Then
                        WriteResponse(stream, "502 Bad Gateway", "text/plain", Encoding.UTF8.GetBytes("Only " & String.Join(", ", TlsHosts) & " are served here over https"), Nothing)
                        Return
                    End If
                    WriteAscii(stream, "HTTP/1.1 200 Connection established" & vbCrLf & vbCrLf)
                    Dim ssl As New SslStream(stream)
                    ssl.AuthenticateAsServer(_certificate, False, SslProtocols.Tls12, False)
                    stream = ssl
                    req = ReadRequest(stream)
                    If req Is Nothing Then Return
                End If
                Answer(stream, req, host)
                stream.Flush()
            End Using
        Catch ex As Exception
            Console.Error.WriteLine("Update server stand-in: " & ex.Message)
        End Try
    End Sub


    Private Shared Function ReadRequest(ByVal stream As Stream) As Request
        Dim head As New StringBuilder
        Do
            Dim b As Integer = stream.ReadByte()
            If b < 0 Then Return Nothing
            head.Append(ChrW(b))
            If head.Length >= 4 AndAlso head.ToString(head.Length - 4, 4) = vbCrLf & vbCrLf Then Exit Do
        Loop
        Dim lines() As String = head.ToString().Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
        Dim first() As String = lines(0).Split(" "c)
        Dim req As New Request With {.Method = first(0).ToUpperInvariant(), .Target = first(1)}
        For i As Integer = 1 To lines.Length - 1
            Dim colon As Integer = lines(i).IndexOf(":"c)
            If colon > 0 Then req.Headers(lines(i).Substring(0, colon).Trim()) = lines(i).Substring(colon + 1).Trim()
        Next
        If req.Headers.ContainsKey("Content-Length") Then
            Dim length As Integer = CInt(req.Headers("Content-Length"))
            req.Body = New Byte(length - 1) {}
            Dim read As Integer = 0
            While read < length
                Dim n As Integer = stream.Read(req.Body, read, length - read)
                If n <= 0 Then Exit While
                read += n
            End While
        End If
        Return req
    End Function

    ''' <summary>Answers a request by the answer of its host: the host of an absolute target (a proxy request), of the CONNECT
    ''' tunnel it came through, or of its Host header.</summary>
    Private Sub Answer(ByVal stream As Stream, ByVal req As Request, ByVal host As String)
        Dim pathAndQuery As String = req.Target
        If req.Target.StartsWith("http://", StringComparison.OrdinalIgnoreCase) OrElse req.Target.StartsWith("https://", StringComparison.OrdinalIgnoreCase) Then
            Dim uri As New Uri(req.Target)
            host = uri.Host
            pathAndQuery = uri.PathAndQuery
        ElseIf host Is Nothing AndAlso req.Headers.ContainsKey("Host") Then
            host = req.Headers("Host").Split(":"c)(0)
        End If
        If host Is Nothing OrElse Not hosts.ContainsKey(host) Then
            WriteResponse(stream, "502 Bad Gateway", "text/plain", Encoding.UTF8.GetBytes("Only " & String.Join(", ", hosts.Keys) & " are served here"), Nothing)
            Return
        End If
        hosts(host)(stream, req, pathAndQuery)
    End Sub

    Private Sub AnswerUpdates(ByVal stream As Stream, ByVal req As Request, ByVal pathAndQuery As String)
        Dim q As Integer = pathAndQuery.IndexOf("?"c)
        Dim pagePath As String = If(q < 0, pathAndQuery, pathAndQuery.Substring(0, q)).ToLowerInvariant()
        Dim query As Dictionary(Of String, String) = ParseForm(If(q < 0, "", pathAndQuery.Substring(q + 1)))

        Select Case pagePath
            Case "/version.php"
                Dim software As String = Value(query, "software")
                Dim file As String = Path.Combine(dataDir, "version-" & software & ".txt")
                If software <> "" AndAlso software.All(Function(c) Char.IsLetterOrDigit(c)) AndAlso IO.File.Exists(file) Then
                    WriteText(stream, "200 OK", IO.File.ReadAllText(file).Trim())
                Else
                    WriteText(stream, "404 Not Found", "Neznámý software")
                End If
            Case "/podpora.php"
                Dim endDate As String = SupportEnd(Value(query, "user"))
                WriteText(stream, "200 OK", If(endDate, "Neznámý uživatel"))
            Case "/login", "/login/"
                Dim form As Dictionary(Of String, String) = ParseForm(Encoding.UTF8.GetString(req.Body))
                If req.Method = "POST" AndAlso PasswordOf(Value(form, "user")) IsNot Nothing AndAlso PasswordOf(Value(form, "user")) = Value(form, "pass") Then
                    Dim session As String = Guid.NewGuid().ToString("N")
                    SyncLock sessions
                        sessions.Add(session)
                    End SyncLock
                    WriteResponse(stream, "200 OK", "text/html; charset=utf-8",
                                  Encoding.UTF8.GetBytes("<html><body>Přihlášen: " & WebUtility.HtmlEncode(Value(form, "user")) &
                                                         " <a href=""index.php?id=36&amp;no_cache=1&amp;file=77&amp;uid=73"">PELVALIX</a></body></html>"),
                                  SessionCookie & "=" & session & "; path=/")
                Else
                    WriteResponse(stream, "200 OK", "text/html; charset=utf-8", Encoding.UTF8.GetBytes(LoginFailedPage), Nothing)
                End If
            Case "/index.php"
                Dim file As String = Path.Combine(dataDir, "file" & Value(query, "file") & ".exe")
                If Not LoggedIn(req) Then
                    WriteResponse(stream, "403 Forbidden", "text/html; charset=utf-8", Encoding.UTF8.GetBytes(LoginFailedPage), Nothing)
                ElseIf Value(query, "file").All(Function(c) Char.IsDigit(c)) AndAlso IO.File.Exists(file) Then
                    WriteResponse(stream, "200 OK", "application/octet-stream", IO.File.ReadAllBytes(file), Nothing)
                Else
                    WriteText(stream, "404 Not Found", "Soubor neexistuje")
                End If
            Case Else
                WriteText(stream, "404 Not Found", "Stránka neexistuje")
        End Select
    End Sub

    ''' <summary>The maps server's geocode and elevation answers (XML, status first) from the places of data\maps.txt.</summary>
    Private Sub AnswerMaps(ByVal stream As Stream, ByVal req As Request, ByVal pathAndQuery As String)
        Dim q As Integer = pathAndQuery.IndexOf("?"c)
        Dim pagePath As String = If(q < 0, pathAndQuery, pathAndQuery.Substring(0, q)).ToLowerInvariant()
        Dim query As Dictionary(Of String, String) = ParseForm(If(q < 0, "", pathAndQuery.Substring(q + 1)))
        Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
        Select Case pagePath
            Case "/maps/api/geocode/xml"
                ' The key parameter is never read in this stub, so a request without a key still
                ' gets an answer; Google's geocoding service answers REQUEST_DENIED when the key
                ' is missing or invalid.
                Dim address As String = Value(query, "address").Trim()
                ' This stub finds an address only when it equals the first field of a maps.txt
                ' line, ignoring case and surrounding spaces; any other spelling or a partial
                ' address gives ZERO_RESULTS. Google's geocoding service also matches partial and
                ' differently written addresses.
                Dim place = Places().FirstOrDefault(Function(p) String.Equals(p.Item1, address, StringComparison.CurrentCultureIgnoreCase))
                If place Is Nothing Then
                    WriteXml(stream, "<GeocodeResponse><status>ZERO_RESULTS</status></GeocodeResponse>")
                Else
                    ' This stub echoes the address as written in maps.txt and gives only
                    ' formatted_address and location. Google's answer returns its own normalized
                    ' formatted_address and adds address_components, types and further geometry
                    ' fields, which code reading them will not find here.
                    WriteXml(stream, "<GeocodeResponse><status>OK</status><result><formatted_address>" & WebUtility.HtmlEncode(place.Item1) &
                             "</formatted_address><geometry><location><lat>" & place.Item2.ToString(inv) & "</lat><lng>" & place.Item3.ToString(inv) &
                             "</lng></location></geometry></result></GeocodeResponse>")
                End If
            Case "/maps/api/elevation/xml"
                ' Exactly one "lat,lng" point is accepted here. A pipe-separated list of several
                ' points, which Google's elevation service answers with one result per point,
                ' splits into more than two parts in this stub and gets INVALID_REQUEST.
                Dim parts() As String = Value(query, "locations").Split(","c)
                Dim lat, lng As Double
                Dim place As Tuple(Of String, Double, Double, Double) = Nothing
                If parts.Length = 2 AndAlso Double.TryParse(parts(0), Globalization.NumberStyles.Float, inv, lat) AndAlso Double.TryParse(parts(1), Globalization.NumberStyles.Float, inv, lng) Then
                    ' This stub answers only points within 0.00001 degrees of a listed place, so a
                    ' valid point that is not in maps.txt gets INVALID_REQUEST. Google's elevation
                    ' service gives an elevation for any valid point on earth and keeps
                    ' INVALID_REQUEST for malformed requests.
                    place = Places().FirstOrDefault(Function(p) Math.Abs(p.Item2 - lat) < 0.00001 AndAlso Math.Abs(p.Item3 - lng) < 0.00001)
                End If
                If place Is Nothing Then
                    WriteXml(stream, "<ElevationResponse><status>INVALID_REQUEST</status></ElevationResponse>")
                Else
                    ' The elevation is the altitude column of maps.txt, returned as written. This
                    ' stub omits the resolution element that Google's elevation results carry.
                    WriteXml(stream, "<ElevationResponse><status>OK</status><result><location><lat>" & place.Item2.ToString(inv) & "</lat><lng>" & place.Item3.ToString(inv) &
                             "</lng></location><elevation>" & place.Item4.ToString(inv) & "</elevation></result></ElevationResponse>")
                End If
            Case Else
                WriteText(stream, "404 Not Found", "Stránka neexistuje")
        End Select
    End Sub

    ''' <summary>The maker's invoice server: the links of the database's unpaid invoices (data\faktury.txt) and their PDFs.</summary>
    Private Sub AnswerInvoices(ByVal stream As Stream, ByVal req As Request, ByVal pathAndQuery As String)
        Dim q As Integer = pathAndQuery.IndexOf("?"c)
        Dim pagePath As String = If(q < 0, pathAndQuery, pathAndQuery.Substring(0, q))
        Dim dbguid As String = Value(ParseForm(If(q < 0, "", pathAndQuery.Substring(q + 1))), "dbguid")
        If pagePath.Equals("/faktura.php", StringComparison.OrdinalIgnoreCase) Then
            Dim links As New List(Of String)
            Dim file As String = Path.Combine(dataDir, "faktury.txt")
            If dbguid <> "" AndAlso IO.File.Exists(file) Then
                For Each line As String In IO.File.ReadAllLines(file)
                    Dim kv() As String = line.Split(New Char() {";"c}, 2)
                    If Not line.StartsWith("#") AndAlso kv.Length = 2 AndAlso kv(0).Trim().Equals(dbguid, StringComparison.OrdinalIgnoreCase) Then
                        links.Add("https://" & InvoiceHost & "/faktury/" & Uri.EscapeDataString(kv(1).Trim()))
                    End If
                Next
            End If
            WriteText(stream, "200 OK", If(links.Count = 0, "Ok", String.Join("|", links)))
            Return
        End If
        Dim name As String = Uri.UnescapeDataString(pagePath.Substring(pagePath.LastIndexOf("/"c) + 1))
        Dim pdf As String = Path.Combine(dataDir, "faktury", name)
        If pagePath.StartsWith("/faktury/", StringComparison.OrdinalIgnoreCase) AndAlso name.Trim("."c) <> "" AndAlso
           name.IndexOfAny(Path.GetInvalidFileNameChars()) < 0 AndAlso IO.File.Exists(pdf) Then
            WriteResponse(stream, "200 OK", "application/pdf", IO.File.ReadAllBytes(pdf), Nothing)
        Else
            WriteText(stream, "404 Not Found", "Stránka neexistuje")
        End If
    End Sub

    ''' <summary>The maker's training server: the date of the database's last training (data\skoleni.txt) as dd/MM/yyyy.</summary>
    Private Sub AnswerTraining(ByVal stream As Stream, ByVal req As Request, ByVal pathAndQuery As String)
        Dim q As Integer = pathAndQuery.IndexOf("?"c)
        If Not If(q < 0, pathAndQuery, pathAndQuery.Substring(0, q)).Equals("/lecture.php", StringComparison.OrdinalIgnoreCase) Then
            WriteText(stream, "404 Not Found", "Stránka neexistuje")
            Return
        End If
        Dim day As String = DateOf(LookUp("skoleni.txt", Value(ParseForm(If(q < 0, "", pathAndQuery.Substring(q + 1))), "dbguid")))
        WriteText(stream, "200 OK", If(day Is Nothing, "Ok", day.Substring(8, 2) & "/" & day.Substring(5, 2) & "/" & day.Substring(0, 4)))
    End Sub

    ''' <summary>The places of data\maps.txt: address, latitude, longitude, altitude.</summary>
    Private Function Places() As List(Of Tuple(Of String, Double, Double, Double))
        Dim result As New List(Of Tuple(Of String, Double, Double, Double))
        Dim file As String = Path.Combine(dataDir, "maps.txt")
        If Not IO.File.Exists(file) Then Return result
        Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
        For Each line As String In IO.File.ReadAllLines(file)
            Dim f() As String = line.Split(";"c)
            If line.StartsWith("#") OrElse f.Length < 4 Then Continue For
            result.Add(Tuple.Create(f(0).Trim(), Double.Parse(f(1), inv), Double.Parse(f(2), inv), Double.Parse(f(3), inv)))
        Next
        Return result
    End Function

    Private Shared Sub WriteXml(ByVal stream As Stream, ByVal xml As String)
        WriteResponse(stream, "200 OK", "application/xml; charset=UTF-8", Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""UTF-8""?>" & xml), Nothing)
    End Sub

    Private Const LoginFailedPage As String = "<html><body><p>Přihlášení selhalo</p></body></html>"

    Private Function LoggedIn(ByVal req As Request) As Boolean
        If Not req.Headers.ContainsKey("Cookie") Then Return False
        For Each part As String In req.Headers("Cookie").Split(";"c)
            Dim kv() As String = part.Trim().Split(New Char() {"="c}, 2)
            If kv.Length = 2 AndAlso kv(0) = SessionCookie Then
                SyncLock sessions
                    If sessions.Contains(kv(1)) Then Return True
                End SyncLock
            End If
        Next
        Return False
    End Function

    ' the value of the "user;value" line for user in a data file, Nothing if there is none
    Private Function LookUp(ByVal fileName As String, ByVal user As String) As String
        Dim file As String = Path.Combine(dataDir, fileName)
        If user = "" OrElse Not IO.File.Exists(file) Then Return Nothing
        For Each line As String In IO.File.ReadAllLines(file)
            If line.StartsWith("#") Then Continue For
            Dim kv() As String = line.Split(New Char() {";"c}, 2)
            If kv.Length = 2 AndAlso kv(0).Trim().Equals(user, StringComparison.OrdinalIgnoreCase) Then Return kv(1).Trim()
        Next
        Return Nothing
    End Function

    Private Function PasswordOf(ByVal user As String) As String
        Return LookUp("users.txt", user)
    End Function

    Private Function SupportEnd(ByVal user As String) As String
        Return DateOf(LookUp("podpora.txt", user))
    End Function

    ' a data file's date: yyyy-MM-dd as written, or +N/-N days from today
    Private Shared Function DateOf(ByVal value As String) As String
        If value Is Nothing Then Return Nothing
        If value.StartsWith("+") OrElse value.StartsWith("-") Then
            Return Date.Today.AddDays(CInt(value)).ToString("yyyy-MM-dd")
        End If
        Return value
    End Function

    Private Shared Function ParseForm(ByVal text As String) As Dictionary(Of String, String)
        Dim result As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each pair As String In text.Split("&"c)
            Dim kv() As String = pair.Split(New Char() {"="c}, 2)
            If kv(0) <> "" Then result(Uri.UnescapeDataString(kv(0))) = If(kv.Length = 2, Uri.UnescapeDataString(kv(1).Replace("+", " ")), "")
        Next
        Return result
    End Function

    Private Shared Function Value(ByVal values As Dictionary(Of String, String), ByVal name As String) As String
        Return If(values.ContainsKey(name), values(name), "")
    End Function

    Private Shared Sub WriteText(ByVal stream As Stream, ByVal status As String, ByVal text As String)
        WriteResponse(stream, status, "text/plain; charset=utf-8", Encoding.UTF8.GetBytes(text), Nothing)
    End Sub

    Private Shared Sub WriteResponse(ByVal stream As Stream, ByVal status As String, ByVal contentType As String, ByVal body As Byte(), ByVal setCookie As String)
        Dim head As String = "HTTP/1.1 " & status & vbCrLf &
                             "Content-Type: " & contentType & vbCrLf &
                             "Content-Length: " & body.Length & vbCrLf &
                             If(setCookie Is Nothing, "", "Set-Cookie: " & setCookie & vbCrLf) &
                             "Cache-Control: no-cache" & vbCrLf &
                             "Connection: close" & vbCrLf & vbCrLf
        WriteAscii(stream, head)
        ' in pieces, so that a download reports its progress
        For offset As Integer = 0 To body.Length - 1 Step 4096
            stream.Write(body, offset, Math.Min(4096, body.Length - offset))
        Next
    End Sub

    Private Shared Sub WriteAscii(ByVal stream As Stream, ByVal text As String)
        Dim bytes() As Byte = Encoding.ASCII.GetBytes(text)
        stream.Write(bytes, 0, bytes.Length)
    End Sub

End Class
