' Stands in for the web services the program calls (update check, login, data upload, crash report)
' and for a UPnP gateway (SSDP on UDP 127.0.0.1:1900 and its device description). Usage: mono WebServer.exe <port> <datafolder>
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System.Text
Imports System.Xml

''' <summary>
''' Main starts the SSDP thread, then accepts loopback TCP connections forever and hands each one to
''' its own background Serve thread. Serve parses one HTTP request and takes the host from a
''' proxy-form target or from the Host header. It then calls Dispatch under the shared Gate lock, so
''' the numbered upload and crash files and the default data files are created by one request at a
''' time. Dispatch routes by host and path to the login, upload and crash handlers, the startup data
''' file, the device description or the drawn icon, and answers 404 to anything else. Port and
''' Folder are set once in Main before either thread starts, and both threads then read them.
''' </summary>
Module WebServer
    Const B64 As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789+/"
    Const DeviceId As String = "uuid:0a1b2c3d-0000-1000-8000-020000c0ffee"
    Dim Port As Integer, Folder As String
    ReadOnly Gate As New Object

    Sub Main(args As String())
        Port = CInt(args(0))
        Folder = Path.GetFullPath(args(1))
        Directory.CreateDirectory(Folder)
        Dim udp As New Threading.Thread(AddressOf Ssdp) With {.IsBackground = True}
        udp.Start()
        Dim listener As New TcpListener(IPAddress.Loopback, Port)
        listener.Start()
        Console.WriteLine("web stand-in on 127.0.0.1:" & Port & ", data in " & Folder)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim worker As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
            worker.Start(client)
        Loop
    End Sub

    ' One request per connection: request line, headers, Content-Length body; the answer closes the connection.
    Sub Serve(o As Object)
        Try
            Using client As TcpClient = DirectCast(o, TcpClient), s As NetworkStream = client.GetStream()
                client.ReceiveTimeout = 10000
                Dim head As New List(Of Byte)
                Do
                    Dim b As Integer = s.ReadByte()
                    If b < 0 Then Exit Sub
                    head.Add(CByte(b))
                Loop Until head.Count >= 4 AndAlso head(head.Count - 1) = 10 AndAlso head(head.Count - 2) = 13 AndAlso head(head.Count - 3) = 10
                Dim lines As String() = Encoding.UTF8.GetString(head.ToArray()).Split({vbCrLf}, StringSplitOptions.None)
                Dim first As String() = lines(0).Split(" "c)
                Dim method As String = first(0), target As String = first(1)
                Dim headers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                For Each line As String In lines
                    Dim i As Integer = line.IndexOf(":"c)
                    If i > 0 Then headers(line.Substring(0, i).Trim()) = line.Substring(i + 1).Trim()
                Next
                Dim body As String = ""
                ' Only Content-Length framing is read here; a chunked request body, which HTTP/1.1
                ' allows, is never read in this stub, so the handlers see an empty body.
                Dim length As Integer = If(headers.ContainsKey("Content-Length"), CInt(headers("Content-Length")), 0)
                If length > 0 Then
                    If headers.ContainsKey("Expect") Then Send(s, "HTTP/1.1 100 Continue" & vbCrLf & vbCrLf)
                    Dim buf(length - 1) As Byte, got As Integer = 0
                    While got < length
                        Dim n As Integer = s.Read(buf, got, length - got)
                        If n = 0 Then Exit While
                        got += n
                    End While
                    body = Encoding.UTF8.GetString(buf, 0, got)
                End If
                ' Proxy form carries the host in the target; origin form in the Host header.
                Dim host As String, where As String
                If target.StartsWith("http://", StringComparison.OrdinalIgnoreCase) Then
                    Dim u As New Uri(target)
                    host = u.Host
                    where = u.AbsolutePath
                Else
                    host = If(headers.ContainsKey("Host"), headers("Host").Split(":"c)(0), "")
                    where = target.Split("?"c)(0)
                End If
                Dim status As Integer = 200, type As String = "text/plain", answer As String
                SyncLock Gate
                    answer = Dispatch(method, host.ToLowerInvariant(), where, body, status, type)
                End SyncLock
                Dim data As Byte() = If(type = "image/png", Icon(), Encoding.UTF8.GetBytes(answer))
                Send(s, "HTTP/1.1 " & status & If(status = 200, " OK", " Not Found") & vbCrLf &
                        "Content-Type: " & type & If(type = "image/png", "", "; charset=utf-8") & vbCrLf &
                        "Content-Length: " & data.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                s.Write(data, 0, data.Length)
                Console.WriteLine(method & " " & host & where & " (" & body.Length & " bytes) -> " & status & " " & Left(answer.Replace(vbLf, " "), 60))
            End Using
        Catch ex As Exception
            Console.WriteLine("request failed: " & ex.Message)
        End Try
    End Sub

    Sub Send(s As Stream, text As String)
        Dim b As Byte() = Encoding.ASCII.GetBytes(text)
        s.Write(b, 0, b.Length)
    End Sub

    Function Dispatch(method As String, host As String, where As String, body As String, ByRef status As Integer, ByRef type As String) As String
        If where = "/upnp/device.xml" Then type = "text/xml" : Return Device()
        If where = "/icon.png" Then type = "image/png" : Return ""
        Select Case host & where
            Case "updates.example/startupData.xml" : type = "text/xml" : Return DataFile("startupData.xml", DefaultStartup())
            Case "login.example/api/login", "id.example/api/partnerLogin" : Return Login(method, body)
            Case "data.example/api" : Return Upload(Form(body))
            Case "crashreports.example/reportCrash" : Return Crash(Form(body))
        End Select
        status = 404
        Return "not found"
    End Function

    ' Login answers. error 01: not a POST or no body; error 02: data[format] is not xml;
    ' error 03: data[username] or data[password] missing. users.txt holds name:password lines.
    Function Login(method As String, body As String) As String
        If method <> "POST" OrElse body = "" Then Return "error 01"
        Dim f As Dictionary(Of String, String) = Form(body)
        If Value(f, "data[format]") <> "xml" Then Return "error 02"
        Dim user As String = Value(f, "data[username]"), pass As String = Value(f, "data[password]")
        If user = "" OrElse pass = "" Then Return "error 03"
        Dim n As Integer = 0
        For Each line As String In DataFile("users.txt", "demo:demo" & vbLf).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            n += 1
            Dim i As Integer = line.IndexOf(":"c)
            If i > 0 AndAlso String.Equals(line.Substring(0, i), user, StringComparison.OrdinalIgnoreCase) AndAlso
                    String.Equals(Digest(MD5.Create(), line.Substring(i + 1)), pass, StringComparison.OrdinalIgnoreCase) Then
                Return "<login success=""1""><account id=""" & n & """ nickname=""" & System.Security.SecurityElement.Escape(line.Substring(0, i)) &
                       """><identifiers><identifier provider=""Çizgi RMA Services"" id=""" & (1000 + n) & """/></identifiers></account></login>"
            End If
        Next
        Return "<login success=""0""/>"
    End Function

    ' Upload answers. error 01: hash is not SHA1("API_HASH_SALT" & id); error 02: format is not xml;
    ' error 03: data does not decode to XML. Stores upload-<n>.xml.
    Function Upload(f As Dictionary(Of String, String)) As String
        If Value(f, "hash").ToLowerInvariant() <> Digest(SHA1.Create(), "API_HASH_SALT" & Value(f, "id")) Then Return "error 01"
        If Value(f, "format") <> "xml" Then Return "error 02"
        Dim xml As String
        Try
            xml = Unpack(Value(f, "data"))
            Dim doc As New XmlDocument With {.XmlResolver = Nothing}
            doc.LoadXml(xml)
        Catch ex As Exception
            Return "error 03"
        End Try
        Dim n As Integer = NextNumber("upload-", ".xml")
        File.WriteAllText(Path.Combine(Folder, "upload-" & n & ".xml"), xml)
        Return "<upload success=""1"" id=""" & n & """/>"
    End Function

    ' Crash report: "error" when data[confirm] is not SHA1("CONFIRM_SALT_PLACEHOLDER" & data[app]) or
    ' data[info] does not decode; else stores crash-<n>.txt and answers "ok".
    Function Crash(f As Dictionary(Of String, String)) As String
        If Value(f, "data[confirm]").ToLowerInvariant() <> Digest(SHA1.Create(), "CONFIRM_SALT_PLACEHOLDER" & Value(f, "data[app]")) Then Return "error"
        Dim text As String
        Try
            text = Unpack(Value(f, "data[info]"))
        Catch ex As Exception
            Return "error"
        End Try
        Dim n As Integer = NextNumber("crash-", ".txt")
        File.WriteAllText(Path.Combine(Folder, "crash-" & n & ".txt"), "app " & Value(f, "data[app]") & vbLf & text)
        Return "ok"
    End Function

    ' Form body: split on & and =, each value URL-decoded.
    Function Form(body As String) As Dictionary(Of String, String)
        Dim f As New Dictionary(Of String, String)
        For Each pair As String In body.Split("&"c)
            Dim i As Integer = pair.IndexOf("="c)
            If i > 0 Then f(pair.Substring(0, i)) = WebUtility.UrlDecode(pair.Substring(i + 1))
        Next
        Return f
    End Function

    Function Value(f As Dictionary(Of String, String), key As String) As String
        Return If(f.ContainsKey(key), f(key), "")
    End Function

    Function Digest(algorithm As HashAlgorithm, text As String) As String
        Return BitConverter.ToString(algorithm.ComputeHash(Encoding.UTF8.GetBytes(text))).Replace("-", "").ToLowerInvariant()
    End Function

    ' CreaDecode (each Base64 alphabet character shifted back by 13 of 64), then Base64 to UTF-8 text.
    Function Unpack(encoded As String) As String
        Dim b As New StringBuilder
        For Each c As Char In encoded
            Dim i As Integer = B64.IndexOf(c)
            b.Append(If(i < 0, c, B64((i + 51) Mod 64)))
        Next
        Return Encoding.UTF8.GetString(Convert.FromBase64String(b.ToString()))
    End Function

    Function NextNumber(prefix As String, suffix As String) As Integer
        Dim n As Integer = 1
        While File.Exists(Path.Combine(Folder, prefix & n & suffix))
            n += 1
        End While
        Return n
    End Function

    ' A file of the data folder, written with its default text first when missing.
    Function DataFile(name As String, fallback As String) As String
        Dim file As String = Path.Combine(Folder, name)
        If Not IO.File.Exists(file) Then IO.File.WriteAllText(file, fallback)
        Return IO.File.ReadAllText(file)
    End Function

    Function DefaultStartup() As String
        Dim site As String = "http://www.service-portal.example/blackbox"
        Return "<?xml version=""1.0"" encoding=""utf-8""?>" & vbLf &
            <startupData>
                <latestVersion>
                    <versionNumber>1.0.0.0</versionNumber>
                    <downloadUri>http://updates.example/download/BlackBox-setup.exe</downloadUri>
                </latestVersion>
                <infobar>
                    <messages>
                        <message lang="tr"><title bold="1" red="0">BlackBox'a hoş geldiniz</title><icon>info</icon><link><%= site %></link><description></description></message>
                        <message lang="en"><title bold="1" red="0">Welcome to BlackBox</title><icon>info</icon><link><%= site %>/en</link><description></description></message>
                        <message lang="en" section="cpu" item="vendor" operator="=" value="GenuineIntel"><title bold="0" red="0">Tips for your Intel processor</title><icon>tip</icon><link><%= site %>/en/cpu</link><description>Check the clock and multiplier on the processor tab.</description></message>
                        <message lang="tr" section="gfx" item="model" operator="!=" value="none"><title bold="2" red="1">Ekran kartı sürücünüzü güncelleyin</title><icon>warning</icon><link><%= site %>/gfx</link><description>Yeni sürücüler başarımı artırabilir.</description></message>
                        <message lang="en" section="gfx" item="model" operator="!=" value="none"><title bold="3" red="1">Update your display driver</title><icon>warning</icon><link><%= site %>/en/gfx</link><description>New drivers can improve performance.</description></message>
                        <message lang="en" section="other" item="lastupdate" value="2099-12-31"><title bold="0" red="0">Upload your system again</title><icon>note</icon><link><%= site %>/en/upload</link><description></description></message>
                        <message lang="en" section=""><title bold="4" red="0">News from the service portal</title><icon>http://127.0.0.1:<%= Port %>/icon.png</icon><link><%= site %>/en/news</link><description>Icon given as a link.</description></message>
                    </messages>
                </infobar>
            </startupData>.ToString()
    End Function

    ' The info bar's icon given as a link: a 12 x 12 blue disc with a white dot.
    Function Icon() As Byte()
        Using bmp As New Drawing.Bitmap(12, 12), g As Drawing.Graphics = Drawing.Graphics.FromImage(bmp), ms As New MemoryStream()
            g.SmoothingMode = Drawing.Drawing2D.SmoothingMode.AntiAlias
            g.FillEllipse(Drawing.Brushes.RoyalBlue, 0, 0, 11, 11)
            g.FillEllipse(Drawing.Brushes.White, 4, 4, 3, 3)
            bmp.Save(ms, Drawing.Imaging.ImageFormat.Png)
            Return ms.ToArray()
        End Using
    End Function

    Function Device() As String
        ' A standard Internet gateway description lists services such as WANIPConnection, with
        ' their control URLs, under its devices; this one has no serviceList, so a client can find
        ' the gateway but gets nothing it can control.
        Return <root xmlns="urn:schemas-upnp-org:device-1-0">
                   <specVersion><major>1</major><minor>0</minor></specVersion>
                   <device>
                       <deviceType>urn:schemas-upnp-org:device:InternetGatewayDevice:1</deviceType>
                       <friendlyName>Loopback Gateway</friendlyName>
                       <manufacturer>Example Networks</manufacturer>
                       <modelName>LG-100</modelName>
                       <UDN><%= DeviceId %></UDN>
                       <deviceList>
                           <device>
                               <deviceType>urn:schemas-upnp-org:device:WANDevice:1</deviceType>
                               <friendlyName>WANDevice</friendlyName>
                               <UDN><%= DeviceId %>-1</UDN>
                               <deviceList>
                                   <device>
                                       <deviceType>urn:schemas-upnp-org:device:WANConnectionDevice:1</deviceType>
                                       <friendlyName>Loopback Gateway WAN</friendlyName>
                                       <manufacturer>Example Networks</manufacturer>
                                       <modelDescription>ADSL WanConnectionDevice</modelDescription>
                                       <modelNumber>LG-100</modelNumber>
                                       <serialNumber>EXN0001234</serialNumber>
                                       <UDN><%= DeviceId %>-2</UDN>
                                   </device>
                               </deviceList>
                           </device>
                       </deviceList>
                   </device>
               </root>.ToString()
    End Function

    ' SSDP: any datagram with M-SEARCH gets a root-device answer pointing at the description above.
    Sub Ssdp()
        Try
            ' Standard SSDP searches go to the SSDP multicast group on port 1900, and a device
            ' answers only searches whose ST matches it; this stub binds unicast loopback port
            ' 1900 and replies to any M-SEARCH datagram at once, whatever its ST or MX.
            Dim u As New UdpClient(New IPEndPoint(IPAddress.Loopback, 1900))
            Do
                Dim from As New IPEndPoint(IPAddress.Any, 0)
                Dim text As String = Encoding.ASCII.GetString(u.Receive(from))
                If text.Contains("M-SEARCH") Then
                    Dim reply As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & "CACHE-CONTROL: max-age=1800" & vbCrLf &
                        "EXT:" & vbCrLf & "LOCATION: http://127.0.0.1:" & Port & "/upnp/device.xml" & vbCrLf &
                        "SERVER: Stand-in/1.0 UPnP/1.0" & vbCrLf & "ST: upnp:rootdevice" & vbCrLf &
                        "USN: " & DeviceId & "::upnp:rootdevice" & vbCrLf & vbCrLf)
                    u.Send(reply, reply.Length, from)
                    Console.WriteLine("SSDP M-SEARCH from " & from.ToString() & " -> answered")
                End If
            Loop
        Catch ex As Exception
            Console.WriteLine("SSDP stopped: " & ex.Message)
        End Try
    End Sub
End Module
