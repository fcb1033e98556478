' Stands in for the Windows assessment tool (`winsat.exe formal -xml <file>`): times short jobs of
' its own, prints one progress line per assessment and writes the results XML from those timings.
Imports System.Globalization
Imports System.IO
Imports System.IO.Compression
Imports System.Security.Cryptography

''' <summary>
''' Main times CPU-bound jobs with Rate, each repeated for about 80 ms, and turns the runs per
''' second into MB/s, F/s, second and millisecond figures. It writes these, with scores from Score,
''' into the file named after -xml. The graphics and gaming figures come from Gfx loops over integer
''' arrays on the processor, unlike the real tool, which renders through Direct3D on the display
''' adapter. The disk figures come from reading a 16 MB temporary file that the program has just
''' written.
''' </summary>
Module WinSat
    Const MB As Double = 1048576
    Private ReadOnly Tex(4095) As Integer

    ' Runs work again and again for about 80 ms; returns runs per second.
    Function Rate(work As Action) As Double
        work()
        Dim sw = Stopwatch.StartNew(), n = 0
        Do
            work() : n += 1
        Loop While sw.ElapsedMilliseconds < 80
        Return n / sw.Elapsed.TotalSeconds
    End Function

    ' Frames per second of one software drawing job over the pixels px.
    Function Gfx(kind As Integer, px As Integer()) As Double
        Return Rate(Sub()
                        Dim x, y As Single
                        For j = 0 To px.Length - 1
                            Select Case kind
                                Case 0 : px(j) = j >> 6                             ' batches of 64 pixels
                                Case 1 : px(j) = (px(j) * 3 + (j And 255)) >> 2      ' alpha blend
                                Case 2 : px(j) = Tex((j * 7) And 4095)              ' texture fetch
                                Case 3 : px(j) = ((j * 13 + 7) * (j Xor 5)) >> 3    ' arithmetic
                                Case 4 : x = x * 0.5F + 0.25F * (j And 1023) : px(j) = CInt(x)  ' float4 vertex
                                Case 5 : x = x * 0.5F + 0.25F * (j And 1023) : y = y * 0.25F + x * 0.5F : px(j) = CInt(x + y)  ' 8-float vertex
                                Case 6 : If (j And 255) = 0 Then Array.Copy(Tex, j And 4032, px, j, 64) ' constant buffer update
                            End Select
                        Next
                    End Sub)
    End Function

    Function F(v As Double, Optional fmt As String = "0.###") As String
        Return v.ToString(fmt, CultureInfo.InvariantCulture)
    End Function

    ' 1.0 at base, one point more for each doubling, at most 7.9.
    Function Score(v As Double, base As Double) As String
        Return F(Math.Max(1.0, Math.Min(7.9, 1 + Math.Log(v / base, 2))), "0.0")
    End Function

    Sub Say(text As String)
        Console.WriteLine(text) : Console.Out.Flush()
    End Sub

    Function Main(args As String()) As Integer
        Dim a = Array.FindIndex(args, Function(s) s.Equals("-xml", StringComparison.OrdinalIgnoreCase))
        ' Only -xml and the name after it are read: the formal word and any other options are
        ' ignored, and a missing file name returns 1 before any timing runs.
        If a < 0 OrElse a + 1 >= args.Length Then Say("usage: winsat formal -xml <file>") : Return 1
        Dim rnd As New Random()
        For j = 0 To Tex.Length - 1 : Tex(j) = rnd.Next() : Next

        Say("> Running: CPU assessment")
        Dim data(1048575) As Byte, packed As Byte() = Nothing
        For j = 0 To data.Length - 1 : data(j) = CByte(97 + rnd.Next(16)) : Next
        Dim comp = Rate(Sub()
                            Using ms As New MemoryStream()
                                Using z As New DeflateStream(ms, CompressionLevel.Optimal) : z.Write(data, 0, data.Length) : End Using
                                packed = ms.ToArray()
                            End Using
                        End Sub)
        Dim decomp = Rate(Sub()
                              Using z As New DeflateStream(New MemoryStream(packed), CompressionMode.Decompress) : z.CopyTo(Stream.Null) : End Using
                          End Sub)
        Dim enc = Aes.Create().CreateEncryptor(), sha = SHA256.Create()
        Dim crypt = Rate(Sub() enc.TransformFinalBlock(data, 0, data.Length))
        Dim hash = Rate(Sub() sha.ComputeHash(data))
        Dim encode = 300 * 640 * 480 * 2 / MB / comp       ' seconds to pack 300 frames of 640x480

        Say("> Running: memory assessment")
        Dim big(16 * 1048576 - 1) As Byte, big2(big.Length - 1) As Byte
        rnd.NextBytes(big)
        Dim mem = Rate(Sub() Buffer.BlockCopy(big, 0, big2, 0, big.Length)) * big.Length / MB

        Say("> Running: graphics assessment")
        Dim scr(1920 * 1080 - 1) As Integer, back(scr.Length - 1) As Integer
        Dim dwm = Gfx(1, scr)
        Dim vmem = Rate(Sub() Array.Copy(scr, back, scr.Length)) * scr.Length * 4 / MB
        Dim mfdur = 300 * 1920 * 1080 * 1.5 / MB / decomp  ' seconds to unpack 300 frames of 1080p

        Say("> Running: gaming assessment")
        Dim px9(640 * 480 - 1) As Integer, px10(1280 * 720 - 1) As Integer
        Dim g9 = Enumerable.Range(0, 4).Select(Function(k) Gfx(k, px9)).ToArray()
        Dim g10 = Enumerable.Range(0, 7).Select(Function(k) Gfx(k, px10)).ToArray()

        Say("> Running: video decode assessment")
        ' Frames of a clip of ExpectedFrameCount frames at 30 F/s decoded in its playing time.
        Dim decode = Function(w As Integer, h As Integer, n As Integer) _
            <DecodeFrameCount Width=<%= w %> Height=<%= h %> ExpectedFrameCount=<%= n %> units="Frame">
                <%= Math.Min(n, Math.Floor(decomp * MB / (w * h * 1.5) * n / 30)) %></DecodeFrameCount>

        Say("> Running: disk assessment")
        Dim tmp = Path.GetTempFileName()
        File.WriteAllBytes(tmp, big)
        Dim sw = Stopwatch.StartNew()
        Using fs As New FileStream(tmp, FileMode.Open, FileAccess.Read) : fs.CopyTo(Stream.Null, 65536) : End Using
        Dim seq = big.Length / MB / sw.Elapsed.TotalSeconds
        Dim io As New List(Of Double), buf(4095) As Byte
        sw.Restart()
        Using fs As New FileStream(tmp, FileMode.Open, FileAccess.Read, FileShare.Read, 1)
            For j = 1 To 256
                Dim t = sw.Elapsed.TotalMilliseconds
                fs.Position = rnd.Next(big.Length \ 4096) * 4096L : fs.Read(buf, 0, 4096)
                io.Add(sw.Elapsed.TotalMilliseconds - t)
            Next
        End Using
        Dim ran = io.Count * 4096 / MB / sw.Elapsed.TotalSeconds
        File.Delete(tmp)

        Dim doc = <WinSAT>
                      <Metrics>
                          <CPUMetrics>
                              <CompressionMetric units="MB/s"><%= F(comp) %></CompressionMetric>
                              <Compression2Metric units="MB/s"><%= F(decomp) %></Compression2Metric>
                              <CPUCompression2Metric units="MB/s"><%= F(decomp) %></CPUCompression2Metric>
                              <EncryptionMetric units="MB/s"><%= F(crypt) %></EncryptionMetric>
                              <Encryption2Metric units="MB/s"><%= F(hash) %></Encryption2Metric>
                              <DshowEncodeTime units="s"><%= F(encode) %></DshowEncodeTime>
                          </CPUMetrics>
                          <MemoryMetrics><Bandwidth units="MB/s"><%= F(mem, "0") %></Bandwidth></MemoryMetrics>
                          <GraphicsMetrics>
                              <DWMFps units="F/s"><%= F(dwm) %></DWMFps>
                              <VideoMemBandwidth units="MB/s"><%= F(vmem) %></VideoMemBandwidth>
                              <MFVideoDecodeDur units="s"><%= F(mfdur) %></MFVideoDecodeDur>
                          </GraphicsMetrics>
                          <GamingMetrics>
                              <%= From k In Enumerable.Range(0, 11)
                                  Select New XElement({"BatchFps", "AlphaFps", "TexFps", "ALUFps", "GeomF4", "GeomV8", "CBuffer"}(If(k < 4, k, k - 4)),
                                      New XAttribute("DXVersion", If(k < 4, 9, 10)), New XAttribute("units", "F/s"), F(If(k < 4, g9(k), g10(k - 4)))) %>
                          </GamingMetrics>
                          <VideoDecodeMetrics>
                              <%= decode(1920, 1080, 300) %><%= decode(1920, 1080, 150) %><%= decode(720, 480, 300) %><%= decode(720, 480, 150) %>
                          </VideoDecodeMetrics>
                          <DiskMetrics>
                              <AvgThroughput kind="Sequential Read" units="MB/s"><%= F(seq) %></AvgThroughput>
                              <AvgThroughput kind="Random Read" units="MB/s"><%= F(ran) %></AvgThroughput>
                              <Responsiveness Kind="AverageIORate" units="ms"><%= F(io.Average()) %></Responsiveness>
                              <Responsiveness Kind="GroupedIOs" units="ms"><%= F(io.Average() * 8) %></Responsiveness>
                              <Responsiveness Kind="LongIOs" units="ms"><%= F(io.Max()) %></Responsiveness>
                              <Responsiveness Kind="Overall" units="ms"><%= F(io.Sum()) %></Responsiveness>
                          </DiskMetrics>
                      </Metrics>
                      <WinSPR>
                          <CpuScore><%= Score(Math.Min(comp, crypt), 1) %></CpuScore>
                          <MemoryScore><%= Score(mem, 500) %></MemoryScore>
                          <GraphicsScore><%= Score(dwm, 5) %></GraphicsScore>
                          <GamingScore><%= Score(g10(3), 10) %></GamingScore>
                          <VideoEncodeScore><%= Score(1 / encode, 0.005) %></VideoEncodeScore>
                          <DiskScore><%= Score(seq, 200) %></DiskScore>
                      </WinSPR>
                  </WinSAT>
        doc.Save(args(a + 1))
        Say("> Results written to " & args(a + 1))
        Return 0
    End Function
End Module
