Imports System.IO
Imports System.Reflection
Imports System.Text
Imports System.Threading
Imports System.Xml

Partial Public Class gövde
    Inherits Form

#Region "Ana Form"

    ''' <summary>
    ''' Runs on the bw_web worker thread. It posts the settings and version to the update endpoint,
    ''' parses the XML reply, offers a newer download, then loads the infobar messages and starts
    ''' bw_info. Everything sits in one Try, so the first exception skips all later steps, including
    ''' hiding bar_loading, and is only traced.
    ''' </summary>
    Private Sub bw_web_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bw_web.DoWork

        Try

            'Web veri al
            Trace.WriteLine("Yeni sürüm kontrol")
            Dim web_data As New StringBuilder
            web_data.Append("data[hwmid]=" & dd_ayar.GetValue("hwmid"))
            web_data.Append("&data[version]=" & My.Application.Info.Version.ToString)
            web_data.Append("&data[lang]=" & dd_ayar.GetValue("arayüz"))

            ' The reply text is parsed as XML next. A reply that is not well-formed XML makes
            ' LoadXml throw, which lands in the outer Catch.
            Dim web_xml As String = WebRequest("http://updates.example/startupData.xml", web_data.ToString)
            Dim dd_current As Version

            Dim dd_dataxml As New XmlDocument
            ' With no resolver, external entities and DTD references in the reply are not fetched
            ' while it is loaded.
            dd_dataxml.XmlResolver = Nothing
            dd_dataxml.LoadXml(web_xml)

            'Sürümü kontrol et 
            dd_current = New Version(dd_dataxml.DocumentElement.SelectSingleNode("latestVersion/versionNumber").InnerText.Trim)
            If dd_current > My.Application.Info.Version Then

                ' The dialog blocks this worker until the user answers, so infobar loading waits
                ' for the answer.
                Dim dd_uyarı As DialogResult = MessageBox.Show(dd_lang("versiyon"), "", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                If dd_uyarı = DialogResult.Yes Then
                    Dim dd_download As String = dd_dataxml.DocumentElement.SelectSingleNode("latestVersion/downloadUri").InnerText.Trim
                    ' The download address is opened only when link_check accepts it as an
                    ' absolute http or https URI. Any other address is silently ignored.
                    If link_check(dd_download) Then
                        Try
                            ' Process.Start hands the URL to the system's default handler. A
                            ' failure here is traced and does not stop the infobar step.
                            Process.Start(dd_download)
                        Catch ex As Exception
                            Trace.WriteLine("Download: " & ex.GetBaseException.Message)
                        End Try
                    End If
                End If
            End If

            ' dd_infobar is shared with bw_info, info_show and bar_info_Click, which all index
            ' into it. A reply without infobar/messages makes SelectSingleNode return Nothing, so
            ' .ChildNodes throws into the outer Catch.
            dd_infobar = dd_dataxml.DocumentElement.SelectSingleNode("infobar/messages").ChildNodes
            ' The rotating bar is started only when at least one message exists. Otherwise bw_info
            ' never runs, and bar_info keeps its designer text.
            If dd_infobar.Count > 0 Then bw_info.RunWorkerAsync()

            ' Invoke runs the lambda on the UI thread that owns bar_loading, because this method
            ' runs on the worker thread.
            Invoke(New MethodInvoker(Sub() bar_loading.Visible = False))
        Catch ex As Exception
            Trace.WriteLine("Web veri alma hatası; " & ex.GetBaseException.ToString)
        End Try 'Web kontrol ve notice

    End Sub

#End Region

#Region "Info Bar"
    ''' <summary>
    ''' Cycles through dd_infobar endlessly until dd_close is set. Each message that passes
    ''' info_check is shown through info_show, and its title is typed out one character at a time
    ''' and then held. Messages that fail the check are skipped with no delay.
    ''' </summary>
    Private Sub bw_info_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bw_info.DoWork
        Dim dd_index As Integer = 0
        Dim dd_title As String = ""

        Do

            ' info_check runs on this worker thread and reads the Tag values that the hardware
            ' sections stored on their controls.
            If info_check(dd_infobar(dd_index)) = True Then
                ' Shown on the UI thread: Mono's drawing library is not thread-safe.
                Invoke(New Action(Of Integer)(AddressOf info_show), dd_index)
                dd_title = dd_infobar(dd_index).SelectSingleNode("title").InnerText
                ' Each step shows one more character. For example, the title "Hello" is sent as H,
                ' He, Hel, Hell, Hello, which is five Invokes about 10 ms apart.
                For i As Integer = 1 To dd_title.Length
                    Invoke(New Action(Of String)(AddressOf info_text), dd_title.Substring(0, i))
                    Thread.Sleep(10)
                Next

                ' The full title stays for five seconds before the next message is checked.
                Thread.Sleep(5000)

            End If

            ' The index wraps after the last node. For example, with 3 messages it runs 0, 1, 2,
            ' 0. dd_close is tested only once per pass, so closing can wait for the typing and the
            ' hold.
            dd_index += 1
            If dd_index = dd_infobar.Count Then
                dd_index = 0
            End If

        Loop Until dd_close

    End Sub

    ''' <summary>
    ''' Called through Invoke from bw_info, so the label is always written on the UI thread.
    ''' </summary>
    Private Sub info_text(ByVal Text As String)
        bar_info.Text = Text
    End Sub

    ''' <summary>
    ''' Prepares the bar for message dd_index. It clears the text for the typing effect, stores the
    ''' link in bar_info.Tag, and sets bar_icon.Tag to the index, or to "" when the description is
    ''' empty. bar_info_Click reads that Tag to choose between opening the link and showing the
    ''' detail panel.
    ''' </summary>
    Private Sub info_show(ByVal dd_index As Integer)
        Dim rss_node As XmlNode = dd_infobar(dd_index).SelectSingleNode("title")
        Dim info_icon As String = dd_infobar(dd_index).SelectSingleNode("icon").InnerText

        bar_info.Text = ""
        bar_info.Tag = dd_infobar(dd_index).SelectSingleNode("link").InnerText
        If dd_infobar(dd_index).SelectSingleNode("description").InnerText = "" Then
            bar_icon.Tag = ""
        Else
            bar_icon.Tag = dd_index
        End If

        ' The bold attribute is parsed as an integer and cast to FontStyle flags. For example, 0
        ' gives Regular, 1 gives Bold, and 3 gives Bold plus Italic. A new Font is built for every
        ' message.
        bar_info.Font = New Font(bar_info.Font, CType(CInt(rss_node.Attributes("bold").Value), FontStyle))

        ' Any nonzero red value colours both the label and the panel red. The panel colour is kept
        ' so that bar_rss_MouseLeave can restore it after hovering.
        If CDbl(rss_node.Attributes("red").Value) = 0 Then
            bar_info.ForeColor = SystemColors.ControlText
            bar_infopanel.ForeColor = SystemColors.ControlText
        Else
            bar_info.ForeColor = Color.Red
            bar_infopanel.ForeColor = Color.Red
        End If

        'Icon ekle
        Try
            ' The four known names map to embedded images. Any other text is given to the
            ' PictureBox as an image location, such as a file path or URL. Errors are written to
            ' dd_dynamic, not to Trace.
            Select Case info_icon
                Case "info"
                    bar_icon.Image = My.Resources.info
                Case "warning"
                    bar_icon.Image = My.Resources.warning
                Case "note"
                    bar_icon.Image = My.Resources.note
                Case "tip"
                    bar_icon.Image = My.Resources.tip
                Case Else
                    bar_icon.ImageLocation = info_icon
            End Select
        Catch ex As Exception
            dd_dynamic.AppendLine("Info logo:" & ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Decides whether one infobar message is shown, from its language and an optional section/item
    ''' condition. When the interface is "tr", only "tr" messages pass; for any other interface
    ''' language, only non-"tr" messages pass.
    ''' </summary>
    Private Function info_check(ByVal dd_info As XmlNode) As Boolean

        'dil kontrol
        If dd_ayar.GetValue("arayüz") = "tr" Then
            If dd_info.Attributes("lang").Value <> "tr" Then Return False
        Else
            If dd_info.Attributes("lang").Value = "tr" Then Return False
        End If

        'başka bir var mı diye kontrol
        If dd_info.Attributes("section") Is Nothing Then Return True

        'verilere göre durum tespit
        Select Case dd_info.Attributes("section").Value
            ' A missing or empty section means the message has no hardware condition, so it is
            ' shown to every user who passes the language check.
            Case "" : Return True

            ' Each section/item pair names a form control, and info_compare tests the control's
            ' Tag, not its displayed Text. An unknown item in a known section ends the Select and
            ' falls through to Return False.
            Case "cpu"
                Select Case dd_info.Attributes("item").Value
                    Case "vendor" : Return info_compare(dd_info, cpu_üretici)
                    Case "family" : Return info_compare(dd_info, cpu_family)
                    Case "codename" : Return info_compare(dd_info, cpu_code)
                    Case "model" : Return info_compare(dd_info, cpu_model)
                    Case "package" : Return info_compare(dd_info, cpu_yapı)
                    Case "default_speed" : Return info_compare(dd_info, cpu_max)
                End Select

            Case "mem"
                Select Case dd_info.Attributes("item").Value
                    Case "vendor" : Return info_compare(dd_info, ram_üretici)
                    Case "type" : Return info_compare(dd_info, ram_tür)
                    Case "size" : Return info_compare(dd_info, ram_boyut)
                End Select

            Case "gfx"
                Select Case dd_info.Attributes("item").Value
                    Case "vendor" : Return info_compare(dd_info, vga_üretici)
                    Case "series" : Return info_compare(dd_info, vga_seri)
                    Case "gpu" : Return info_compare(dd_info, vga_gpu)
                    Case "model" : Return info_compare(dd_info, vga_model)
                    Case "ram_type" : Return info_compare(dd_info, vga_ramtype)
                    Case "ram_size" : Return info_compare(dd_info, vga_ramsize)
                End Select

            Case "hdd"
                Select Case dd_info.Attributes("item").Value
                    Case "vendor" : Return info_compare(dd_info, hdd_üretici)
                    Case "model" : Return info_compare(dd_info, hdd_model)
                    Case "capacity" : Return info_compare(dd_info, HddCapacity)
                End Select

            Case "mobo"
                Select Case dd_info.Attributes("item").Value
                    Case "vendor" : Return info_compare(dd_info, mbo_üretici)
                    Case "model" : Return info_compare(dd_info, mbo_model)
                    Case "bios_version" : Return info_compare(dd_info, mbo_bios)
                    Case "bios_date" : Return info_compare(dd_info, mbo_bios_tarih)
                End Select

            Case "os"
                Select Case dd_info.Attributes("item").Value
                    Case "name" : Return info_compare(dd_info, win_ad)
                    Case "version" : Return info_compare(dd_info, win_sürüm)
                    Case "architecture" : Return info_compare(dd_info, win_yapı)
                End Select

            Case "other"
                Select Case dd_info.Attributes("item").Value
                    Case "isvalid"

                        ' isvalid compares "1" when the id setting holds any text, and "0" when it
                        ' is empty.
                        If dd_ayar.GetValue("id") = "" Then
                            Return info_compare(dd_info, "0")
                        Else
                            Return info_compare(dd_info, "1")
                        End If

                    Case "userid" : Return info_compare(dd_info, dd_ayar.GetValue("hwmid"))

                    Case "lastupdate"
                        ' The message is shown only when the stored lastupdate parses as a date
                        ' and is earlier than the message's value. The stored setting is read with
                        ' CDate in the current culture, while the value attribute is parsed with
                        ' the invariant culture. An unparseable setting hides the message.
                        If IsDate(dd_ayar.GetValue("lastupdate")) = True Then
                            If CDate(dd_ayar.GetValue("lastupdate")) < Date.Parse(dd_info.Attributes("value").Value, Globalization.CultureInfo.InvariantCulture) Then
                                Return True
                            Else
                                Return False
                            End If
                        Else
                            Return False
                        End If
                End Select

        End Select

        ' Reached for an unknown section, or a known section with an unknown item. Such messages
        ' are never shown.
        Return False

    End Function
    ''' <summary>
    ''' Accepts only absolute URIs whose scheme is http or https. For example, a relative path or a
    ''' file: URI returns False. Every Process.Start in this file runs only after this check passes.
    ''' </summary>
    Private Shared Function link_check(ByVal dd_link As String) As Boolean
        Dim dd_uri As Uri = Nothing
        If Not Uri.TryCreate(dd_link, UriKind.Absolute, dd_uri) Then Return False
        Return dd_uri.Scheme = Uri.UriSchemeHttp OrElse dd_uri.Scheme = Uri.UriSchemeHttps
    End Function

    ''' <summary>
    ''' Target is either a literal string or a control. For a control, its Tag is converted with
    ''' CStr, which turns a Tag of Nothing into "". Only the "=" and "!=" operators match; any other
    ''' operator value returns False.
    ''' </summary>
    Private Function info_compare(ByVal InfoNode As XmlNode, ByVal Target As Object) As Boolean

        Dim dd_target As String

        If TypeOf Target Is String Then
            dd_target = CStr(Target)
        Else
            dd_target = CStr(Target.Tag)
        End If

        Select Case InfoNode.Attributes("operator").Value

            Case "="
                If InfoNode.Attributes("value").Value = dd_target Then
                    Return True
                Else
                    Return False
                End If

            Case "!="
                If InfoNode.Attributes("value").Value <> dd_target Then
                    Return True
                Else
                    Return False
                End If
        End Select

        Return False

    End Function

    ''' <summary>
    ''' When bar_icon.Tag is "", meaning the message has no description, the link stored in
    ''' bar_info.Tag is opened after link_check. Otherwise the Tag is an index into dd_infobar, and
    ''' that message is shown in a modal infobar window.
    ''' </summary>
    Private Sub bar_info_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bar_info.Click

        If bar_icon.Tag.ToString = "" Then

            Try
                Dim dd_link As String = CStr(sender.Tag).Trim
                If link_check(dd_link) Then
                    Process.Start(dd_link)
                End If
            Catch ex As Exception
                Trace.WriteLine("ClickEvent: " & ex.GetBaseException.ToString)
            End Try

        Else 'Info paneli göster

            ' The index is the one info_show stored, and it points into the same dd_infobar list
            ' that bw_info is cycling through.
            Dim dd_info As XmlNode = dd_infobar(CInt(bar_icon.Tag))
            Dim infowm As New infobar

            infowm.metin.Text = dd_info.SelectSingleNode("title").InnerText
            ' The title is selected first so that the 16-pixel bold font is applied to the title
            ' text.
            infowm.metin.SelectAll()
            infowm.metin.SelectionFont = New Font(infowm.metin.SelectionFont.FontFamily, 16, FontStyle.Bold, GraphicsUnit.Pixel)

            ' Blank lines separate the title, description and link, giving the layout title, blank
            ' line, description, blank line, link.
            infowm.metin.AppendText(vbCrLf & vbCrLf) 'Text ekliyoruz.
            infowm.metin.AppendText(dd_info.SelectSingleNode("description").InnerText)

            infowm.metin.AppendText(vbCrLf & vbCrLf) 'Text ekliyoruz.
            infowm.metin.AppendText(dd_info.SelectSingleNode("link").InnerText)

            ' ShowDialog blocks the UI until the panel is closed, while bw_info keeps rotating the
            ' bar in the background.
            infowm.ShowDialog()

        End If

    End Sub
    Private Sub bar_rss_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles bar_info.MouseEnter
        bar_info.ForeColor = SystemColors.HotTrack
    End Sub
    Private Sub bar_rss_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles bar_info.MouseLeave
        ' The panel's colour is restored rather than a fixed colour, so a red message stays red
        ' after the pointer leaves.
        bar_info.ForeColor = bar_infopanel.ForeColor
    End Sub
#End Region

#Region "Data Edit"
    ''' <summary>
    ''' Chooses the 32- or 64-bit DLL from the process bitness, deletes any copy in the system
    ''' folder, and writes the embedded copy there. It then creates the SDK object and initialises
    ''' it from that folder. If the delete fails, the mesaj_uac message is shown and the export is
    ''' skipped, but initialisation still runs.
    ''' </summary>
    Private Sub sdk_start()

        Trace.WriteLine("DLL kontrol")
        Const dll_name = "HWMBlackBox"

        '32 mi 64 mü ?
        Dim sdk_folder As String, sdk_file, sdk_path As String
        sdk_folder = Environment.GetFolderPath(Environment.SpecialFolder.System) & "\"
        ' IntPtr.Size is 8 only in a 64-bit process, so the DLL that is written always matches the
        ' running process.
        If IntPtr.Size = 8 Then
            sdk_file = dll_name & "X64.dll"
        Else
            sdk_file = dll_name & "X86.dll"
        End If
        sdk_path = sdk_folder & sdk_file
        Trace.WriteLine("DLL dizin: " & sdk_path)

        'Eski DLL siliniyor 'Dll kontrol
        Dim sdk_valid As Boolean
        Try
            If File.Exists(sdk_path) Then
                File.Delete(sdk_path)
            End If
            sdk_valid = True
        Catch ex As Exception
            Trace.WriteLine("DLL kontrol hatası: " & ex.GetBaseException.ToString)
            MessageBox.Show(dd_lang("mesaj_uac"), "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

        If sdk_valid Then

            'Dll dışarı aktarılsın.
            Trace.WriteLine("DLL export")
            Dim hwmdll As Stream
            Try 'Dll Load
                If IntPtr.Size = 8 Then
                    ' The resource name is "BlackBox." plus the file name.
                    ' GetManifestResourceStream returns Nothing for an absent name rather than
                    ' throwing, which the IsNot Nothing check below handles.
                    hwmdll = Assembly.GetExecutingAssembly.GetManifestResourceStream("BlackBox." & dll_name & "X64.dll")
                Else
                    hwmdll = Assembly.GetExecutingAssembly.GetManifestResourceStream("BlackBox." & dll_name & "X86.dll")
                End If
            Catch Ex As Exception
                MessageBox.Show(dd_lang("mesaj_lib"), "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Trace.WriteLine("DLL load : " & Ex.ToString)
                hwmdll = Nothing
            End Try

            If hwmdll IsNot Nothing Then
                ' In VB the array's upper bound is Length - 1, so it holds exactly Length bytes.
                ' For example, a 1024-byte stream gives indexes 0 to 1023.
                Dim hwmdll_data(CInt(hwmdll.Length) - 1) As Byte
                hwmdll.Read(hwmdll_data, 0, hwmdll_data.Length)
                Try 'Dll Write
                    File.WriteAllBytes(sdk_path, hwmdll_data)
                Catch ex As Exception
                    MessageBox.Show(dd_lang("mesaj_lib"), "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Trace.WriteLine("DLL write : " & ex.ToString)
                End Try

                hwmdll.Close()
                hwmdll.Dispose()
            End If
            hwmdll = Nothing

        End If

        Trace.WriteLine("SDK erişimi")
        'DLL Init
        dd_sdk = New CPUIDSDK
        dd_sdk.CreateInstance()

        Dim dd_error As Integer = 0
        Dim dd_exterror As Integer = 0
        ' Init is given the folder the DLL was just written to. The error codes come back through
        ' the ByRef arguments.
        Dim dd_Init As Boolean = dd_sdk.Init(sdk_folder, CPUIDSDK.ConfigFlag.Everything, dd_error, dd_exterror)

    End Sub

    ''' <summary>
    ''' Walks every hardware monitor the SDK reports and fills the sensor_* fields by monitor class:
    ''' mainboard temperatures and fans, processor power, and drive temperatures. Each monitor and
    ''' each sensor group has its own Try, so one failure is traced and the rest are still scanned.
    ''' </summary>
    Private Sub sensor_start()

        Trace.WriteLine("Sensor işlemleri")
        'Sensorler
        Dim dd_count As Integer = dd_sdk.HardwareMonitorsCount()
        Dim dd_mclass As CPUIDSDK.MonitorClasses, dd_monname As String = "", dd_sensorcount As Integer = 0
        Dim dd_sensname As String = ""
        Trace.WriteLine("Monitor count: " & dd_count)
        For x As Integer = 0 To dd_count - 1
            Try

                'Temp sensörlerini buluyoruz
                dd_monname = dd_sdk.HardwareMonitorName(x)
                dd_mclass = dd_sdk.HardwareMonitorClass(x)

                Trace.WriteLine("Monitor: " & dd_monname)
                Select Case dd_mclass

                    '######################################################
                    'Anakart sensörleri
                    '######################################################
                    Case CPUIDSDK.MonitorClasses.MAINBOARD
                        'Temperature
                        Try
                            Trace.Write("Temp sensor count: ")
                            dd_sensorcount = dd_sdk.HardwareMonitorSensorsCount(x, CPUIDSDK.SensorClasses.Temperature)
                            Trace.WriteLine(dd_sensorcount)

                            For y As Integer = 0 To dd_sensorcount - 1

                                Dim dd_sencap As Integer = 0 : Dim dd_senmin As Single = 0
                                Dim dd_senmax As Single = 0 : Dim dd_senval As Single
                                If dd_sdk.HardwareMonitorSensorInfo(x, y, CPUIDSDK.SensorClasses.Temperature, dd_sensname, dd_sencap, dd_senval, dd_senmin, dd_senmax) Then

                                    ' A temperature whose name contains "CPU" replaces
                                    ' sensor_cputmp, so the last such sensor wins. Other sensors
                                    ' keep the lowest positive reading. For example, readings 45,
                                    ' 30 and 0 keep 45 first, then 30; the 0 is ignored because it
                                    ' is not above 0.
                                    If dd_sensname.Contains("CPU") Then
                                        sensor_cputmp = New sensor(x, y, dd_sensname, dd_senval)
                                        Trace.WriteLine("sensor_cputmp: " & dd_sensname)
                                    Else
                                        If sensor_mbotmp Is Nothing Then
                                            sensor_mbotmp = New sensor(x, y, dd_sensname, dd_senval)
                                            Trace.WriteLine("sensor_mbotmp: " & dd_sensname)
                                        ElseIf sensor_mbotmp.Value > dd_senval And dd_senval > 0 Then
                                            sensor_mbotmp = New sensor(x, y, dd_sensname, dd_senval)
                                            Trace.WriteLine("sensor_mbotmp: " & dd_sensname)
                                        End If
                                    End If

                                End If

                            Next
                        Catch ex As Exception
                            Trace.WriteLine("Temp sensor: " & ex.ToString)
                        End Try

                        'Fan
                        Try
                            Trace.Write("Fan sensor count: ")
                            dd_sensorcount = dd_sdk.HardwareMonitorSensorsCount(x, CPUIDSDK.SensorClasses.Fan)
                            Trace.WriteLine(dd_sensorcount)

                            For y As Integer = 0 To dd_sensorcount - 1
                                Dim dd_sencap As Integer = 0 : Dim dd_senmin As Single = 0
                                Dim dd_senmax As Single = 0 : Dim dd_senval As Single
                                If dd_sdk.HardwareMonitorSensorInfo(x, y, CPUIDSDK.SensorClasses.Fan, dd_sensname, dd_sencap, dd_senval, dd_senmin, dd_senmax) Then

                                    ' Fans follow the same name split with no value test, so the
                                    ' last CPU-named fan and the last other fan are kept.
                                    If dd_sensname.Contains("CPU") Then
                                        sensor_cpufan = New sensor(x, y, dd_sensname, dd_senval)
                                        Trace.WriteLine("sensor_cpufan: " & dd_sensname)
                                    Else
                                        sensor_mbofan = New sensor(x, y, dd_sensname, dd_senval)
                                        Trace.WriteLine("sensor_mbofan: " & dd_sensname)
                                    End If

                                End If
                            Next
                        Catch ex As Exception
                            Trace.WriteLine("Fan sensor: " & ex.ToString)
                        End Try

                        '######################################################
                        'Prosesor sensörleri
                        '######################################################
                    Case CPUIDSDK.MonitorClasses.PROCESSOR

                        Try

                            Trace.Write("CPU power sensor count: ")
                            dd_sensorcount = dd_sdk.HardwareMonitorSensorsCount(x, CPUIDSDK.SensorClasses.Power)
                            Trace.WriteLine(dd_sensorcount)

                            For y As Integer = 0 To dd_sensorcount - 1
                                Dim dd_sencap As Integer = 0 : Dim dd_senmin As Single = 0
                                Dim dd_senmax As Single = 0 : Dim dd_senval As Single
                                If dd_sdk.HardwareMonitorSensorInfo(x, y, CPUIDSDK.SensorClasses.Power, dd_sensname, dd_sencap, dd_senval, dd_senmin, dd_senmax) Then
                                    ' Each power sensor replaces the last one, so sensor_cputdp
                                    ' ends as the final power sensor of the final processor
                                    ' monitor.
                                    sensor_cputdp = New sensor(x, y, dd_sensname, dd_senval)
                                    Trace.WriteLine("sensor_cputdp: " & dd_sensname)
                                End If
                            Next

                        Catch ex As Exception
                            Trace.WriteLine("CPU power sensor: " & ex.ToString)
                        End Try

                        '######################################################
                        'Disk sensörleri
                        '######################################################
                    Case CPUIDSDK.MonitorClasses.DRIVE
                        Try

                            Trace.Write("HDD temp sensor count: ")
                            dd_sensorcount = dd_sdk.HardwareMonitorSensorsCount(x, CPUIDSDK.SensorClasses.Temperature)
                            Trace.WriteLine(dd_sensorcount)

                            For y As Integer = 0 To dd_sensorcount - 1
                                Dim dd_sencap As Integer = 0 : Dim dd_senmin As Single = 0
                                Dim dd_senmax As Single = 0 : Dim dd_senval As Single
                                If dd_sdk.HardwareMonitorSensorInfo(x, y, CPUIDSDK.SensorClasses.Temperature, dd_sensname, dd_sencap, dd_senval, dd_senmin, dd_senmax) Then
                                    ' A drive sensor is labelled with its monitor's name, not the
                                    ' sensor name, so each disk shows under its drive name.
                                    Dim dd_senhdd As New sensor(x, y, dd_monname, dd_senval)

                                    If sensor_hdd Is Nothing Then
                                        Dim dd_hdd(0) As sensor
                                        dd_hdd(0) = dd_senhdd
                                        sensor_hdd = dd_hdd
                                        Trace.WriteLine("sensor_hdd: " & dd_sensname)
                                    Else
                                        ' The array grows by one per reading. For example, two
                                        ' drives with one sensor each give sensor_hdd a length of
                                        ' 2.
                                        Array.Resize(sensor_hdd, sensor_hdd.Length + 1)
                                        sensor_hdd(sensor_hdd.Length - 1) = dd_senhdd
                                        Trace.WriteLine("sensor_hdd: " & dd_sensname)
                                    End If
                                End If
                            Next
                        Catch ex As Exception
                            Trace.WriteLine("HDD temp sensor: " & ex.ToString)
                        End Try
                End Select
            Catch ex As Exception
                Trace.WriteLine("Sensor error: " & ex.ToString)
            End Try

        Next

    End Sub

    ''' <summary>
    ''' Follows the same pattern as hdd_start. cpu_index.Tag holds the processor count, which is the
    ''' last 1-based index. Text becomes 1 only when at least one processor exists, and the down
    ''' button is enabled only for two or more.
    ''' </summary>
    Private Sub cpu_start()

        Trace.WriteLine("CPU işlemleri")
        Dim dd_numcpu As Integer = dd_sdk.ProcessorCount()
        Trace.WriteLine("ProcessorCount: " & dd_numcpu)
        cpu_index.Tag = dd_numcpu
        If dd_numcpu > 0 Then
            cpu_index.Text = CStr(1)
        End If
        If dd_numcpu > 1 Then
            cpu_down.Enabled = True
        End If

        'Sayısal işlemler
        CounterCreate(0, "Processor", "% Processor Time", "_Total")

    End Sub
#End Region

End Class
