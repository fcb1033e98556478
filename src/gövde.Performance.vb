' Fills the performance tab from a Windows System Assessment Tool result file and can rerun that
' tool in the background, then writes desktop gadget files and copies current CPU and RAM label
' texts into registry values. winsat_start builds the result rows for the running Windows version,
' reads winsat.xml from the application folder and sizes seven score bars against the highest
' score. A click starts bw_winsat, whose worker runs winsat.exe and mirrors its output into
' winsat_spot. The completion handler restores the controls and calls winsat_start again so the
' new file is shown. The animasyon timer blinks an indicator while work is under way.
Imports Microsoft.VisualBasic
Imports System.Math
Imports System.IO
Imports System.Diagnostics
Imports System.Xml
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32

Partial Public Class gövde
    Inherits System.Windows.Forms.Form

#Region "winsat işlemleri"

    ''' <summary>
    ''' Rebuilds the whole tab on every call, so it serves both at start-up and after a run. Bars
    ''' collapse to zero width and the list is emptied before rows are added again, which keeps rows
    ''' from doubling on repeat calls. Row layout and XML paths differ between Windows 7 and other
    ''' versions. The score block runs only when winsat.xml exists; otherwise the bars stay at zero
    ''' width.
    ''' </summary>
    Private Sub winsat_start()
        Trace.WriteLine("Winsat işlemleri")

        ' seven
        If dd_windows = WindowsType.Win7 Then
            winsat_test.Columns(0).Width = 90
            winsat_test.Columns(1).Width = 136
        End If

        winsat_pc_c.Width = 0
        winsat_cpu_c.Width = 0
        winsat_ram_c.Width = 0
        winsat_vga_c.Width = 0
        winsat_3d_c.Width = 0
        winsat_video_c.Width = 0
        winsat_hdd_c.Width = 0
        winsat_test.Items.Clear()

        ' winsat cpu
        CreateWinsatItem(1, "winsat_cpu", "winsat_comp1")
        CreateWinsatItem(1, "winsat_cpu", "winsat_comp2")
        CreateWinsatItem(1, "winsat_cpu", "winsat_encrytp1")
        CreateWinsatItem(1, "winsat_cpu", "winsat_encrytp2")
        CreateWinsatItem(1, "winsat_cpu", "winsat_dshow")

        ' winsat ram
        CreateWinsatItem(2, "winsat_ram", "winsat_bw")

        ' winsat gpu
        CreateWinsatItem(3, "winsat_vga", "winsat_desktop")
        CreateWinsatItem(3, "winsat_vga", "winsat_rambw")
        CreateWinsatItem(3, "winsat_vga", "winsat_encode")
        ' Row positions matter. The RAM block further down reads Items(5), which is the winsat_bw
        ' row only because five CPU rows come before it in both branches. The metric numbers below
        ' also follow this same creation order.
        If dd_windows = WindowsType.Win7 Then
            ' winsat dx9
            CreateWinsatItem(3, "winsat_vgadx9", "winsat_batch")
            CreateWinsatItem(3, "winsat_vgadx9", "winsat_alpha")
            CreateWinsatItem(3, "winsat_vgadx9", "winsat_texture")
            CreateWinsatItem(3, "winsat_vgadx9", "winsat_alu")

            ' winsat dx10
            CreateWinsatItem(3, "winsat_vgadx10", "winsat_batch")
            CreateWinsatItem(3, "winsat_vgadx10", "winsat_alpha")
            CreateWinsatItem(3, "winsat_vgadx10", "winsat_texture")
            CreateWinsatItem(3, "winsat_vgadx10", "winsat_alu")
            CreateWinsatItem(3, "winsat_vgadx10", "winsat_geomf4")
            CreateWinsatItem(3, "winsat_vgadx10", "winsat_geomv8")
            CreateWinsatItem(3, "winsat_vgadx10", "winsat_cbuffer")

            ' winsat video
            CreateWinsatItem(5, "winsat_fdecode", "1920x1080 (300)")
            CreateWinsatItem(5, "winsat_fdecode", "1920x1080 (150)")
            CreateWinsatItem(5, "winsat_fdecode", "720x480 (300)")
            CreateWinsatItem(5, "winsat_fdecode", "720x480 (150)")

            ' winsat hdd
            CreateWinsatItem(4, "winsat_hdd", "winsat_seq")
            CreateWinsatItem(4, "winsat_hdd", "winsat_random")
            CreateWinsatItem(4, "winsat_hdd", "winsat_iorate")
            CreateWinsatItem(4, "winsat_hdd", "winsat_groupedio")
            CreateWinsatItem(4, "winsat_hdd", "winsat_longio")
            CreateWinsatItem(4, "winsat_hdd", "winsat_overall")
        Else
            CreateWinsatItem(3, "winsat_vga", "winsat_alpha")
            CreateWinsatItem(3, "winsat_vga", "winsat_texture")
            CreateWinsatItem(3, "winsat_vga", "winsat_alu")
            CreateWinsatItem(4, "winsat_hdd", "winsat_thput")
        End If

        ' This is the file the worker tells winsat.exe to write, so after a run it holds fresh
        ' results. When it is absent, the rows stay without values and the score labels are not
        ' touched.
        If File.Exists(dd_apppath & "winsat.xml") Then
            dd_winsat = New XmlDocument
            dd_winsat.Load(dd_apppath & "winsat.xml")

            ' winsat
            If dd_windows = WindowsType.Win7 Then
                ' The first argument runs in the same order as the rows created above. For
                ' example, 5 pairs the memory bandwidth path with the sixth row, winsat_bw, and 24
                ' to 29 go with the six disk rows. The attribute filters separate DirectX 9 from
                ' DirectX 10 results and pick one decode size and frame count per row. The Frame
                ' argument is passed only for those four decode rows.
                GetWinsatMetric(0, "Metrics/CPUMetrics/CompressionMetric")
                GetWinsatMetric(1, "Metrics/CPUMetrics/CPUCompression2Metric")
                GetWinsatMetric(2, "Metrics/CPUMetrics/EncryptionMetric")
                GetWinsatMetric(3, "Metrics/CPUMetrics/Encryption2Metric")
                GetWinsatMetric(4, "Metrics/CPUMetrics/DshowEncodeTime")
                GetWinsatMetric(5, "Metrics/MemoryMetrics/Bandwidth")
                GetWinsatMetric(6, "Metrics/GraphicsMetrics/DWMFps")
                GetWinsatMetric(7, "Metrics/GraphicsMetrics/VideoMemBandwidth")
                GetWinsatMetric(8, "Metrics/GraphicsMetrics/MFVideoDecodeDur")
                GetWinsatMetric(9, "Metrics/GamingMetrics/BatchFps[@DXVersion='9']")
                GetWinsatMetric(10, "Metrics/GamingMetrics/AlphaFps[@DXVersion='9']")
                GetWinsatMetric(11, "Metrics/GamingMetrics/TexFps[@DXVersion='9']")
                GetWinsatMetric(12, "Metrics/GamingMetrics/ALUFps[@DXVersion='9']")
                GetWinsatMetric(13, "Metrics/GamingMetrics/BatchFps[@DXVersion='10']")
                GetWinsatMetric(14, "Metrics/GamingMetrics/AlphaFps[@DXVersion='10']")
                GetWinsatMetric(15, "Metrics/GamingMetrics/TexFps[@DXVersion='10']")
                GetWinsatMetric(16, "Metrics/GamingMetrics/ALUFps[@DXVersion='10']")
                GetWinsatMetric(17, "Metrics/GamingMetrics/GeomF4[@DXVersion='10']")
                GetWinsatMetric(18, "Metrics/GamingMetrics/GeomV8[@DXVersion='10']")
                GetWinsatMetric(19, "Metrics/GamingMetrics/CBuffer[@DXVersion='10']")
                GetWinsatMetric(20, "Metrics/VideoDecodeMetrics/DecodeFrameCount[@Width='1920' and @Height='1080' and @ExpectedFrameCount='300']", "Frame")
                GetWinsatMetric(21, "Metrics/VideoDecodeMetrics/DecodeFrameCount[@Width='1920' and @Height='1080' and @ExpectedFrameCount='150']", "Frame")
                GetWinsatMetric(22, "Metrics/VideoDecodeMetrics/DecodeFrameCount[@Width='720' and @Height='480' and @ExpectedFrameCount='300']", "Frame")
                GetWinsatMetric(23, "Metrics/VideoDecodeMetrics/DecodeFrameCount[@Width='720' and @Height='480' and @ExpectedFrameCount='150']", "Frame")
                GetWinsatMetric(24, "Metrics/DiskMetrics/AvgThroughput[@kind='Sequential Read']")
                GetWinsatMetric(25, "Metrics/DiskMetrics/AvgThroughput[@kind='Random Read']")
                GetWinsatMetric(26, "Metrics/DiskMetrics/Responsiveness[@Kind='AverageIORate']")
                GetWinsatMetric(27, "Metrics/DiskMetrics/Responsiveness[@Kind='GroupedIOs']")
                GetWinsatMetric(28, "Metrics/DiskMetrics/Responsiveness[@Kind='LongIOs']")
                GetWinsatMetric(29, "Metrics/DiskMetrics/Responsiveness[@Kind='Overall']")
            Else
                ' These paths have no DXVersion filters, and the disk path takes AvgThroughput
                ' with no kind. The 13 numbers 0 to 12 match the rows created in the other branch,
                ' ending with winsat_thput.
                GetWinsatMetric(0, "Metrics/CPUMetrics/CompressionMetric")
                GetWinsatMetric(1, "Metrics/CPUMetrics/Compression2Metric")
                GetWinsatMetric(2, "Metrics/CPUMetrics/EncryptionMetric")
                GetWinsatMetric(3, "Metrics/CPUMetrics/Encryption2Metric")
                GetWinsatMetric(4, "Metrics/CPUMetrics/DshowEncodeTime")
                GetWinsatMetric(5, "Metrics/MemoryMetrics/Bandwidth")
                GetWinsatMetric(6, "Metrics/GraphicsMetrics/DWMFps")
                GetWinsatMetric(7, "Metrics/GraphicsMetrics/VideoMemBandwidth")
                GetWinsatMetric(8, "Metrics/GraphicsMetrics/MFVideoDecodeDur")
                GetWinsatMetric(9, "Metrics/GamingMetrics/AlphaFps")
                GetWinsatMetric(10, "Metrics/GamingMetrics/TexFps")
                GetWinsatMetric(11, "Metrics/GamingMetrics/ALUFps")
                GetWinsatMetric(12, "Metrics/DiskMetrics/AvgThroughput")
            End If

            ' winsat ram performans
            If winsat_test.Items(5).SubItems(2).Text <> "" Then
                ram_performans.Text = winsat_test.Items(5).SubItems(2).Text
                Try
                    ' The text is split at spaces: the first part must parse as a number and the
                    ' second part becomes the suffix. So a value such as 5120 followed by a unit
                    ' gives 5120 and that unit with a leading space. Text without a space, or with
                    ' a non-numeric first part, throws and is only traced, leaving the copied text
                    ' in place.
                    DataBind(ram_performans, CDbl(ram_performans.Text.Split(" "c)(0)), " " & ram_performans.Text.Split(" "c)(1), "#0")
                Catch ex As Exception
                    Trace.WriteLine("Winsat RAM Performans : " & ex.ToString)
                End Try
                ' These two steps run even when the parse failed, so the label is enabled showing
                ' the raw copied text.
                ram_performans.Enabled = True
                ram_performans_i.Visible = False
            End If

            ' winsat
            Dim cpu_score As Single = GetWinsatScore("WinSPR/CpuScore")
            Dim ram_score As Single = GetWinsatScore("WinSPR/MemoryScore")
            Dim gpu_score As Single = GetWinsatScore("WinSPR/GraphicsScore")
            Dim d3_score As Single = GetWinsatScore("WinSPR/GamingScore")
            Dim hd_score As Single = GetWinsatScore("WinSPR/VideoEncodeScore")
            Dim hdd_score As Single = GetWinsatScore("WinSPR/DiskScore")
            ' This is a plain average of the six category scores, so a category scored 0 pulls it
            ' down. For example, 7.0, 6.0, 5.0, 5.0, 6.0 and 5.0 give 34 / 6 = 5.67, which the
            ' #0.0 format shows as 5.7.
            Dim pc_score As Single = (cpu_score + ram_score + gpu_score + d3_score + hd_score + hdd_score) / 6.0F
            Dim max_score As Single
            ' max_score ends as the largest of all seven scores and is the common reference for
            ' every bar. It starts at 0, so when every score is 0 it stays 0. Since an average
            ' never exceeds the largest value, the pc line never changes it.
            If pc_score > max_score Then max_score = pc_score
            If cpu_score > max_score Then max_score = cpu_score
            If ram_score > max_score Then max_score = ram_score
            If gpu_score > max_score Then max_score = gpu_score
            If d3_score > max_score Then max_score = d3_score
            If hd_score > max_score Then max_score = hd_score
            If hdd_score > max_score Then max_score = hdd_score
            Dim label_gap As Int32 = 45
            ' All seven bars share bar_width as their full length. It is passed with the common
            ' max_score to MathWinsat, so bar lengths compare across rows.
            Dim bar_width As Int32 = 170

            ' calculate pc stats
            If pc_score = 0 Then winsat_pc.Text = "-" Else DataBind(winsat_pc, pc_score, "", "#0.0")
            winsat_pc_c.Width = MathWinsat(pc_score, max_score, bar_width)
            ' The score label sits label_gap (45) pixels right of the bar's width, so it follows the
            ' bar's end. A 120-pixel bar puts the label at x = 165.
            winsat_pc.Location = New Point(winsat_pc_c.Width + label_gap, winsat_pc.Location.Y)

            ' calculate cpu stats
            If cpu_score = 0 Then winsat_cpu.Text = "-" Else DataBind(winsat_cpu, cpu_score, "", "#0.0")
            winsat_cpu_c.Width = MathWinsat(cpu_score, max_score, bar_width)
            winsat_cpu.Location = New Point(winsat_cpu_c.Width + label_gap, winsat_cpu.Location.Y)

            ' calculate ram stats
            If ram_score = 0 Then winsat_ram.Text = "-" Else DataBind(winsat_ram, ram_score, "", "#0.0")
            winsat_ram_c.Width = MathWinsat(ram_score, max_score, bar_width)
            winsat_ram.Location = New Point(winsat_ram_c.Width + label_gap, winsat_ram.Location.Y)

            ' calculate vga stats
            If gpu_score = 0 Then winsat_vga.Text = "-" Else DataBind(winsat_vga, gpu_score, "", "#0.0")
            winsat_vga_c.Width = MathWinsat(gpu_score, max_score, bar_width)
            winsat_vga.Location = New Point(winsat_vga_c.Width + label_gap, winsat_vga.Location.Y)

            ' calculate 3d stats
            If d3_score = 0 Then winsat_3d.Text = "-" Else DataBind(winsat_3d, d3_score, "", "#0.0")
            winsat_3d_c.Width = MathWinsat(d3_score, max_score, bar_width)
            winsat_3d.Location = New Point(winsat_3d_c.Width + label_gap, winsat_3d.Location.Y)

            ' calculate video stats
            If hd_score = 0 Then winsat_video.Text = "-" Else DataBind(winsat_video, hd_score, "", "#0.0")
            winsat_video_c.Width = MathWinsat(hd_score, max_score, bar_width)
            winsat_video.Location = New Point(winsat_video_c.Width + label_gap, winsat_video.Location.Y)

            ' calculate hdd stats
            If hdd_score = 0 Then winsat_hdd.Text = "-" Else DataBind(winsat_hdd, hdd_score, "", "#0.0")
            ' Each score row repeats the same three steps. A new row also needs its bar reset to
            ' zero at the top of the method, or with no result file it keeps the width from an
            ' earlier call.
            winsat_hdd_c.Width = MathWinsat(hdd_score, max_score, bar_width)
            winsat_hdd.Location = New Point(winsat_hdd_c.Width + label_gap, winsat_hdd.Location.Y)

        End If
    End Sub

    ''' <summary>
    ''' One button both starts and stops. While the worker is idle, it starts the worker and the
    ''' blink timer. While busy, it kills the winsat process, which ends the worker's read loop so
    ''' the completion handler restores the button. dd_cmd can still be Nothing if the worker has
    ''' not yet created a process.
    ''' </summary>
    Private Sub winsat_run_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles winsat_run.Click
        ' winsat
        If Not Me.bw_winsat.IsBusy Then
            Trace.WriteLine("Winsat run")
            Me.bw_winsat.RunWorkerAsync()
            animasyon.Enabled = True
        Else
            Trace.WriteLine("Winsat stop")
            If dd_cmd IsNot Nothing Then
                Try
                    dd_cmd.Kill()
                    Trace.WriteLine("Winsat stopped")
                Catch ex As Exception
                    Trace.WriteLine("Winsat stop: " & ex.ToString)
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' All seven bar panels share this handler. sender is late-bound, so Width and Height come from
    ''' whichever panel is painting. The dark-to-light blue gradient therefore spans that panel's
    ''' current width.
    ''' </summary>
    Private Sub winsat_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles winsat_pc_c.Paint, winsat_cpu_c.Paint, winsat_ram_c.Paint, winsat_vga_c.Paint, winsat_3d_c.Paint, winsat_hdd_c.Paint, winsat_video_c.Paint
        Using linear As New Drawing2D.LinearGradientBrush( _
        New RectangleF(0, 0, sender.Width, sender.Height), _
        Color.FromArgb(0, 47, 85), Color.FromArgb(0, 149, 215), Drawing2D.LinearGradientMode.Horizontal)
            e.Graphics.FillRectangle(linear, New RectangleF(0, 0, sender.Width, sender.Height))
        End Using
    End Sub

    ''' <summary>
    ''' Runs off the UI thread. winsat.exe is started with formal and an -xml target in the
    ''' application folder, the same file winsat_start loads. Output is redirected so each line can
    ''' be shown in winsat_spot.
    ''' </summary>
    Private Sub bw_winsat_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bw_winsat.DoWork
        Try
            Trace.WriteLine("Winsat DoWork")
            ' Controls are set on the UI thread: Mono's drawing library is not thread-safe.
            Invoke(New MethodInvoker(Sub()
                                         winsat_run.Text = dd_lang("durdur")
                                         ' The current status text is parked in Tag so the
                                         ' completion handler can put it back after progress lines
                                         ' overwrite it.
                                         winsat_spot.Tag = winsat_spot.Text
                                     End Sub))
            dd_cmd = New Process
            dd_cmd.StartInfo.FileName = "winsat.exe"
            dd_cmd.StartInfo.Arguments = "formal -xml """ & dd_apppath & "winsat.xml"""
            dd_cmd.StartInfo.CreateNoWindow = True
            dd_cmd.StartInfo.UseShellExecute = False
            dd_cmd.StartInfo.RedirectStandardOutput = True
            dd_cmd.StartInfo.RedirectStandardError = True
            dd_cmd.StartInfo.WindowStyle = ProcessWindowStyle.Hidden

            Try
                dd_cmd.Start()
                ' HasExited is checked before each read, and ReadLine waits for the next line. So
                ' the status label updates line by line, and the loop ends once the process has
                ' exited, including after a kill from the button.
                While True
                    If dd_cmd.HasExited Then
                        Exit While
                    Else
                        Dim Line As String = dd_cmd.StandardOutput.ReadLine
                        ' Line is declared inside the loop, so each lambda captures that
                        ' iteration's text. Invoke waits for the UI thread before the next read
                        ' starts.
                        Invoke(New MethodInvoker(Sub() winsat_spot.Text = Line))
                    End If
                End While
            Catch ex As Exception
                ' Start or read failures are shown in the status label and traced rather than
                ' stored in bw_winsat_hata. The completion handler therefore still resets the
                ' controls afterwards.
                Invoke(New MethodInvoker(Sub() winsat_spot.Text = ex.GetBaseException.Message))
                Trace.WriteLine("Winsat DoWork : " & ex.ToString)
            End Try
        Catch ex As Exception
            ' Only failures outside the inner block, such as building the process, land here. The
            ' text reaches RunWorkerCompleted through this field.
            bw_winsat_hata = ex.ToString
        End Try
    End Sub

    Private Sub bw_winsat_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bw_winsat.RunWorkerCompleted
        ' The worker cannot throw across threads, so its failure text is shown here on the UI
        ' thread and cleared for the next run. This happens before the resets below, so on that
        ' path the animation and button text are left as they were.
        If bw_winsat_hata IsNot Nothing Then
            Dim dd_hata As New Exception(bw_winsat_hata)
            bw_winsat_hata = Nothing
            ErrorDialog(Me, New Threading.ThreadExceptionEventArgs(dd_hata)) : Exit Sub
        End If
        ' On the normal path: stop blinking, hide the indicator the timer may have left visible,
        ' restore the parked status text and the button caption, then reload results so a finished
        ' run shows at once.
        animasyon.Enabled = False
        winsat_run_l.Visible = False
        winsat_spot.Text = CStr(winsat_spot.Tag)
        winsat_run.Text = dd_lang("çalıştır")
        winsat_start()
        ' Disposed after winsat_start, which works from the XML file rather than the process. The
        ' next click's worker creates a new Process.
        dd_cmd.Dispose()
    End Sub

    ''' <summary>
    ''' One timer serves two indicators. While the benchmark worker runs, it toggles winsat_run_l;
    ''' otherwise it toggles up_run_l. Anything else that enables animasyon gets its blink only
    ''' while bw_winsat is idle.
    ''' </summary>
    Private Sub animasyon_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles animasyon.Tick
        If bw_winsat.IsBusy Then
            If winsat_run_l.Visible Then
                winsat_run_l.Visible = False
            Else
                winsat_run_l.Visible = True
            End If
        Else
            If up_run_l.Visible Then
                up_run_l.Visible = False
            Else
                up_run_l.Visible = True
            End If
        End If
    End Sub

#End Region

#Region "gadget"

    ''' <summary>
    ''' Does nothing on XP, relying on WindowsType ordering later versions above XP. It writes six
    ''' images and two text files into the gadget folder under local application data, creating the
    ''' folder path if needed. Each save overwrites earlier copies, so every call refreshes the
    ''' gadget from the embedded resources.
    ''' </summary>
    Private Sub gadget_start()
        If dd_windows > WindowsType.XP Then

            Trace.WriteLine("Gadget export")
            ' Built with the system's separator: the images are saved by GDI+, which Mono's path mapping does not reach.
            Dim gadget_path As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Microsoft", "Windows Sidebar", "Gadgets", "BlackBox.Gadget") & Path.DirectorySeparatorChar
            Dim fs_writer As StreamWriter

            If Not Directory.Exists(gadget_path) Then Directory.CreateDirectory(gadget_path)
            My.Resources.gadget_background.Save(gadget_path & "background.png")
            My.Resources.gadget_drag.Save(gadget_path & "drag.png")
            My.Resources.gadget_icon.Save(gadget_path & "icon.png")
            My.Resources.gadget_logo.Save(gadget_path & "logo.png")
            My.Resources.gadget_left.Save(gadget_path & "left.png")
            My.Resources.gadget_right.Save(gadget_path & "right.png")

            ' FileMode.Create truncates an existing file. Both text files use the ISO-8859-9 code
            ' page whatever the interface language is. Each writer is closed before the next one
            ' opens, so the file is flushed and released.
            fs_writer = New StreamWriter(File.Open(gadget_path & "BlackBox.htm", FileMode.Create), System.Text.Encoding.GetEncoding("ISO-8859-9"))
            fs_writer.Write(My.Resources.gadget_html)
            fs_writer.Close()

            fs_writer = New StreamWriter(File.Open(gadget_path & "gadget.xml", FileMode.Create), System.Text.Encoding.GetEncoding("ISO-8859-9"))
            fs_writer.Write(My.Resources.gadget_xml)
            fs_writer.Close()
        End If
    End Sub

    ''' <summary>
    ''' Opens the per-user key with write access once and keeps it in dd_registry for later calls.
    ''' If the key is missing, it is created and then reopened for writing. Written values are the
    ''' current time, an encoding name chosen by interface language, and HTML-encoded label and
    ''' value texts.
    ''' </summary>
    Private Sub gadget_realtime()
        If dd_registry Is Nothing Then
            dd_registry = Registry.CurrentUser.OpenSubKey("Software\LANLAVIO BlackBox", True)
            If dd_registry Is Nothing Then
                Registry.CurrentUser.CreateSubKey("Software\LANLAVIO BlackBox")
                dd_registry = Registry.CurrentUser.OpenSubKey("Software\LANLAVIO BlackBox", True)
            End If
        End If

        dd_dynamic.AppendLine("Gadget zaman")
        dd_registry.SetValue("year", CStr(Now.Year), RegistryValueKind.String)
        dd_registry.SetValue("month", CStr(Now.Month), RegistryValueKind.String)
        dd_registry.SetValue("day", CStr(Now.Day), RegistryValueKind.String)
        dd_registry.SetValue("hour", CStr(Now.Hour), RegistryValueKind.String)
        dd_registry.SetValue("minute", CStr(Now.Minute), RegistryValueKind.String)
        ' Each time part is stored as its own string. Seconds are written five ahead without
        ' carrying into the minute, so 57 is stored as 62.
        dd_registry.SetValue("second", CStr(Now.Second + 5), RegistryValueKind.String)

        dd_dynamic.AppendLine("Gadget etiketler")
        ' Languages not listed here fall back to the same encoding as tr.
        Select Case dd_ayar.GetValue("arayüz")
            Case "tr"
                dd_registry.SetValue("encode", "iso-8859-9")
            Case "en"
                dd_registry.SetValue("encode", "iso-8859-1")
            Case "de"
                dd_registry.SetValue("encode", "iso-8859-15")
            Case "fr"
                dd_registry.SetValue("encode", "iso-8859-1")
            Case "cn"
                dd_registry.SetValue("encode", "UTF-8")
            Case Else
                dd_registry.SetValue("encode", "iso-8859-9")
        End Select
        ' Keys come in pairs: _a holds a caption and _b the value shown beside it. Both are
        ' HTML-encoded before storage.
        dd_registry.SetValue("cpu_tab", HtmlEncode(tab_cpu.Text))
        dd_registry.SetValue("cpu_hiz_a", HtmlEncode(cpu_hız_l.Text))
        dd_registry.SetValue("cpu_hiz_b", HtmlEncode(cpu_hız.Text))
        dd_registry.SetValue("cpu_oc_a", HtmlEncode(cpu_oc_l.Text))
        dd_registry.SetValue("cpu_oc_b", HtmlEncode(cpu_oc.Text))
        dd_registry.SetValue("cpu_kullanim_a", HtmlEncode(cpu_kullanım_l.Text))
        dd_registry.SetValue("cpu_kullanim_b", HtmlEncode(cpu_kullanım.Text))
        dd_registry.SetValue("cpu_carpan_a", HtmlEncode(cpu_çarpan_l.Text))
        dd_registry.SetValue("cpu_carpan_b", HtmlEncode(cpu_çarpan.Text))
        ' The temperature pair comes from the core list: the caption is the fourth column's header
        ' and the value is the first row's fourth cell. At least one row must exist, or this line
        ' throws and the later values are not written.
        dd_registry.SetValue("cpu_sicaklik_a", HtmlEncode(cpu_core.Columns(3).Text))
        dd_registry.SetValue("cpu_sicaklik_b", HtmlEncode(cpu_core.Items(0).SubItems(3).Text))
        dd_registry.SetValue("cpu_saat_a", HtmlEncode(cpu_saat_l.Text))
        dd_registry.SetValue("cpu_saat_b", HtmlEncode(cpu_saat.Text))
        dd_registry.SetValue("cpu_fsb_a", HtmlEncode(cpu_fsb_l.Text))
        dd_registry.SetValue("cpu_fsb_b", HtmlEncode(cpu_fsb.Text))

        dd_dynamic.AppendLine("Gadget değerler")
        ' The RAM pairs follow the same caption and value pattern, read from the RAM tab's labels.
        dd_registry.SetValue("ram_tab", HtmlEncode(tab_ram.Text))
        dd_registry.SetValue("ram_boyut_a", HtmlEncode(ram_boyut_l.Text))
        dd_registry.SetValue("ram_boyut_b", HtmlEncode(ram_boyut.Text))
        dd_registry.SetValue("ram_frekans_a", HtmlEncode(ram_hız_l.Text))
        dd_registry.SetValue("ram_frekans_b", HtmlEncode(ram_hız.Text))
        dd_registry.SetValue("ram_oran_a", HtmlEncode(ram_oran_l.Text))
        dd_registry.SetValue("ram_oran_b", HtmlEncode(ram_oran.Text))
        dd_registry.SetValue("ram_oc_a", HtmlEncode(ram_oc_l.Text))
        dd_registry.SetValue("ram_oc_b", HtmlEncode(ram_oc.Text))
        dd_registry.SetValue("ram_kullanim_a", HtmlEncode(ram_kullanım_l.Text))
        dd_registry.SetValue("ram_kullanim_b", HtmlEncode(ram_kullanım.Text))
    End Sub

#End Region

End Class
