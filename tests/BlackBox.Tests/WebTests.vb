Imports System.IO
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Xml
Imports BlackBox

''' <summary>
''' Jobs 5 (network page), 14 (proxy dialog), 15 (start-up check and info bar), 16 (upload) and 17
''' (crash report) against the web stand-in. Links served here point at 127.0.0.1; under Mono here
''' Process.Start of an http link throws and opens nothing.
''' </summary>
Public Class WebTests

    ''' <summary>
    ''' Texts of the message boxes answered by Boxes, in the order they were answered. Callbacks add
    ''' to it on the window's thread while a test clears and reads it, so the adds and Upload's
    ''' clear take a lock. A test reads Said(0) only after clearing, so index 0 is always the first
    ''' message of the step under test.
    ''' </summary>
    ReadOnly Said As New List(Of String)

    ''' <summary>
    ''' From a timer (it also ticks inside modal loops), runs Act once on each new open window that
    ''' Match picks, on that window's own thread.
    ''' </summary>
    Private Shared Function Watch(ByVal Match As Func(Of Form, Boolean), ByVal Act As Action(Of Form)) As Timer
        ' Holds every window already handed to Act. A message box stays in OpenForms and stays
        ' visible for a moment after its DialogResult is set, so without this set later ticks
        ' would answer it again.
        Dim Done As New HashSet(Of Form)
        ' Ticks arrive through the message loop, including the loop a modal ShowDialog runs. A
        ' test can therefore make a blocking call such as PerformClick and still have the dialog
        ' it opens answered within about 100 ms.
        Dim Ticker As New Timer With {.Interval = 100}
        AddHandler Ticker.Tick, Sub()
                                    ' Takes a snapshot, because Act may close or open forms and
                                    ' change OpenForms while it is being enumerated.
                                    For Each Window As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                        ' BeginInvoke needs a created handle, so windows without
                                        ' one wait for a later tick. Match is checked last, so it
                                        ' only runs on windows not yet handled.
                                        If Window.Visible AndAlso Window.IsHandleCreated AndAlso Not Done.Contains(Window) AndAlso Match(Window) Then
                                            Done.Add(Window)
                                            ' Posts Act instead of calling it inside the tick. It
                                            ' then runs once the window's own message loop is
                                            ' pumping, after the tick handler has returned.
                                            Window.BeginInvoke(New MethodInvoker(Sub() Act(Window)))
                                        End If
                                    Next
                                End Sub
        ' Callers wrap the returned timer in Using. Disposing it stops the ticks, which ends the
        ' watch once the step that opens the dialog is over.
        Ticker.Start()
        Return Ticker
    End Function

    ''' <summary>
    ''' Answers every message box with Answer and keeps its text in Said.
    ''' </summary>
    Private Function Boxes(Optional ByVal Answer As DialogResult = DialogResult.OK) As Timer
        ' The message box window is matched by its class name, since its type isn't reachable by
        ' reference.
        Return Watch(Function(F) F.GetType.Name = "MessageBoxForm",
                     Sub(F)
                         SyncLock Said
                             ' Reads the box's text from its private field msgbox_text by
                             ' reflection.
                             Said.Add(CStr(F.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F)))
                         End SyncLock
                         ' Setting DialogResult on a modal form closes it, and MessageBox.Show
                         ' then returns Answer to the program.
                         F.DialogResult = Answer
                     End Sub)
    End Function

    ''' <summary>
    ''' Types Name into a file dialog the program opens and presses its Save / Open button.
    ''' </summary>
    Private Shared Function FileAnswer(ByVal Dialog As FileDialog, ByVal Name As String) As Timer
        ' The lookup starts from FileDialog rather than Dialog's runtime type because the private
        ' fields are declared on that base class.
        Dim Field = Function(N As String) GetType(FileDialog).GetField(N, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Dialog)
        ' Each tick re-reads the dialog's private form field, so only the window belonging to this
        ' dialog matches. Before the dialog opens, the field doesn't hold a visible form and
        ' nothing matches.
        Return Watch(Function(F) F Is Field("form"),
                     Sub(F)
                         DirectCast(Field("fileNameComboBox"), ComboBox).Text = Name
                         ' Clicking after the text is set makes the dialog take Name as if a user
                         ' had typed it.
                         DirectCast(Field("openSaveButton"), Button).PerformClick()
                     End Sub)
    End Function

    ''' <summary>
    ''' Calls a non-public instance method by name with the given arguments. An exception thrown
    ''' inside it arrives wrapped in TargetInvocationException.
    ''' </summary>
    Private Shared Function Run(ByVal Target As Object, ByVal Name As String, ParamArray Args() As Object) As Object
        Return Target.GetType.GetMethod(Name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, Args)
    End Function

    ''' <summary>
    ''' Raises Click through the protected OnClick, for controls that offer no PerformClick.
    ''' </summary>
    Private Shared Sub Click(ByVal Target As Control)
        Run(Target, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Clicks Upload and waits for the message it ends with.
    ''' </summary>
    Private Function Upload(ByVal Form As gövde) As String
        ' Clearing first makes Said(0) the message that this upload ends with, not one left from
        ' an earlier step.
        SyncLock Said
            Said.Clear()
        End SyncLock
        Form.up_run.PerformClick()
        ' Waits until a message box has been answered and the worker has finished, so the next
        ' upload doesn't start while bw_upload is still busy.
        Pump(Function() Said.Count > 0 AndAlso Not Form.bw_upload.IsBusy, 60)
        Return Said(0)
    End Function

    Private Shared Function Uploads() As String()
        ' Each upload the server receives is saved as one upload-*.xml file in ServerFolder, so
        ' the tests count these files.
        Return Directory.GetFiles(ServerFolder, "upload-*.xml")
    End Function

    Private Shared Function ClosedPort() As String
        ' Port 0 lets the system pick a free loopback port.
        Dim Probe As New TcpListener(IPAddress.Loopback, 0)
        Probe.Start()
        Dim Free As Integer = CType(Probe.LocalEndpoint, IPEndPoint).Port
        ' Stopping the listener leaves nothing on that port. A later connection to it is refused,
        ' which the tests use to make proxy traffic fail.
        Probe.Stop()
        Return CStr(Free)
    End Function

    <Fact>
    Public Sub NetworkPageShowsGatewayThenAdapters()
        Dim Form As gövde = Open()
        Try
            ' eth_index.Tag holds the entry count: one gateway entry plus each adapter that passes
            ' AdapterCheck. For example, three such adapters give 4.
            Dim Adapters = NetworkInterface.GetAllNetworkInterfaces().Where(AddressOf AdapterCheck).ToArray()
            Assert.Equal(1 + Adapters.Length, CInt(Form.eth_index.Tag))
            ' The first entry shown is the gateway, with the values the served data gives for it.
            Assert.Equal("1", Form.eth_index.Text)
            Assert.Equal("Example Networks Loopback Gateway WAN", Form.eth_model.Text)
            Assert.Equal("ADSL LG-100", Form.eth_tür.Text)
            Assert.Equal("EXN0001234", Form.eth_ortak.Text)
            Assert.Equal("0a1b2c3d-0000-1000-8000-020000c0ffee", Form.eth_mac.Text)
            If Adapters.Length > 0 Then
                ' eth_down steps to the next entry, which is the first local adapter.
                Click(Form.eth_down)
                Assert.Equal("2", Form.eth_index.Text)
                Assert.Equal(Adapters(0).Description, Form.eth_model.Text)
                Assert.EndsWith(" MBit/s", Form.eth_ortak.Text)
                ' The pattern also accepts an empty string, for adapters that report no physical
                ' address.
                Assert.Matches("^([0-9A-F]{2}(:[0-9A-F]{2})*)?$", Form.eth_mac.Text)
            End If
        Finally
            Close(Form)
        End Try
    End Sub

    <Fact>
    Public Sub ProxyDialogShowsAndSavesAllFive()
        Dim Form As gövde = Open()
        Dim Shown As String = ""
        Try
            ' menü_proxy.PerformClick blocks in the modal proxy dialog. This watch reads what the
            ' dialog first shows, then fills in the fields and presses kaydet, which ends the
            ' modal call.
            Using Watch(Function(F) TypeOf F Is proxy,
                        Sub(F)
                            Dim P As proxy = DirectCast(F, proxy)
                            Shown = P.sunucu.Text & " " & P.port.Value & " " & P.local.Checked & " " & P.ad.Text
                            P.local.Checked = True
                            P.ad.Text = "ad"
                            P.parola.Text = "parola"
                            P.kaydet.PerformClick()
                        End Sub)
                Form.menü_proxy.PerformClick()
            End Using
            ' The trailing space is the empty ad text. The password is not part of Shown.
            Assert.Equal("127.0.0.1 " & Port & " False ", Shown)
            ' All five fields must come back from the settings under their keys.
            Assert.Equal({"127.0.0.1", CStr(Port), "True", "ad", "parola"},
                         {"proxy", "proxy port", "proxy local", "proxy ad", "proxy parola"}.Select(AddressOf dd_ayar.GetValue).ToArray())
            ' Web traffic goes through the saved settings.
            Assert.Contains("<startupData>", WebRequest("http://updates.example/startupData.xml", ""))
        Finally
            Close(Form)
        End Try
    End Sub

    <Fact>
    Public Sub StartupCheckAsksForNewerVersionThenRotatesInfoBar()
        StartServer()
        Dim Link As String = "http://127.0.0.1:" & Port & "/"
        Dim Message = Function(Lang As String, Extra As String, Title As String, Description As String) _
            "<message lang=""" & Lang & """ " & Extra & "><title bold=""1"" red=""0"">" & Title & "</title><icon>info</icon><link>" & Link & Title & "</link><description>" & Description & "</description></message>"
        File.WriteAllText(Path.Combine(ServerFolder, "startupData.xml"),
            "<startupData><latestVersion><versionNumber>99.0.0.0</versionNumber><downloadUri>" & Link & "download</downloadUri></latestVersion><infobar><messages>" &
            Message("tr", "", "Turkish", "") & Message("en", "section=""cpu"" item=""vendor"" operator=""="" value=""none""", "Other", "") &
            Message("en", "", "First", "") & Message("en", "section=""""", "Second", "Details") & "</messages></infobar></startupData>")
        Dim Form As gövde = Nothing
        Dim Window As String = Nothing
        Try
            ' Yes answers the newer-version question; Said(0) must be the versiyon text.
            Using Boxes(DialogResult.Yes)
                Form = Open()
                Pump(Function() Said.Count > 0, 30)
                Assert.Equal(CStr(dd_lang("versiyon")), Said(0))
                Pump(Function() Form.bar_info.Text = "First", 30)
                ' The loading bar is hidden once the first message is on the bar.
                Assert.False(Form.bar_loading.Visible)
                Pump(Function() Form.bar_info.Text = "Second", 30)
            End Using
            ' Clicking bar_info opens an infobar window for the current message. The watch copies
            ' its metin text and closes it.
            Using Watch(Function(F) TypeOf F Is infobar, Sub(F)
                                                             Window = DirectCast(F, infobar).metin.Text
                                                             F.Close()
                                                         End Sub)
                Click(Form.bar_info)
            End Using
            ' Title, blank line, description, blank line, link. Carriage returns are removed so
            ' the check doesn't depend on the line-ending form.
            Assert.Equal("Second" & vbLf & vbLf & "Details" & vbLf & vbLf & Link & "Second", Window.Replace(vbCr, ""))
        Finally
            ' The file is removed so later starts don't see a newer version.
            File.Delete(Path.Combine(ServerFolder, "startupData.xml"))
            If Form IsNot Nothing Then Close(Form)
        End Try
    End Sub

    <Fact>
    Public Sub InfoBarRulesLanguageSectionOperatorValidityLastUpdate()
        Dim Form As gövde = Open()
        Try
            ' Builds one message element with the given attributes and passes it to the form's
            ' private info_check, which returns whether the message applies.
            Dim Check = Function(Attributes As String) As Boolean
                            Dim Doc As New XmlDocument
                            Doc.LoadXml("<message " & Attributes & "/>")
                            Return CBool(Run(Form, "info_check", Doc.DocumentElement))
                        End Function
            ' Compares a field with the control's Tag. Escape is needed because Tag may hold &, <
            ' or quotes that would break the attribute.
            Dim Same = Function(Section As String, Item As String, Target As Control) _
                Check("lang=""en"" section=""" & Section & """ item=""" & Item & """ operator=""="" value=""" & System.Security.SecurityElement.Escape(CStr(Target.Tag)) & """")
            Assert.True(Check("lang=""en"""))
            Assert.False(Check("lang=""tr"""))
            Assert.True(Check("lang=""en"" section="""""))
            ' The sound vendor rule with an empty value must fail.
            Assert.False(Check("lang=""en"" section=""sound"" item=""vendor"" operator=""="" value="""""))
            Dim Vendor As String = "lang=""en"" section=""cpu"" item=""vendor"" value=""" & CStr(Form.cpu_üretici.Tag) & """ operator="
            ' With the real vendor as value, "=" passes while "!=" and "<" fail.
            Assert.Equal({True, False, False}, {Check(Vendor & """="""), Check(Vendor & """!="""), Check(Vendor & """&lt;""")})
            ' Prefixing an x makes the value differ, so "=" fails and "!=" passes.
            Assert.Equal({False, True}, {Check(Vendor.Replace("value=""", "value=""x") & """="""), Check(Vendor.Replace("value=""", "value=""x") & """!=""")})
            For Each Row In {Tuple.Create("cpu", "family", CType(Form.cpu_family, Control)), Tuple.Create("cpu", "codename", CType(Form.cpu_code, Control)),
                             Tuple.Create("cpu", "model", CType(Form.cpu_model, Control)), Tuple.Create("cpu", "package", CType(Form.cpu_yapı, Control)),
                             Tuple.Create("cpu", "default_speed", CType(Form.cpu_max, Control)), Tuple.Create("mem", "type", CType(Form.ram_tür, Control)),
                             Tuple.Create("mem", "size", CType(Form.ram_boyut, Control)), Tuple.Create("gfx", "vendor", CType(Form.vga_üretici, Control)),
                             Tuple.Create("gfx", "model", CType(Form.vga_model, Control)), Tuple.Create("gfx", "gpu", CType(Form.vga_gpu, Control)),
                             Tuple.Create("hdd", "model", CType(Form.hdd_model, Control)), Tuple.Create("hdd", "capacity", CType(Form.HddCapacity, Control)),
                             Tuple.Create("mobo", "vendor", CType(Form.mbo_üretici, Control)), Tuple.Create("mobo", "bios_date", CType(Form.mbo_bios_tarih, Control)),
                             Tuple.Create("os", "version", CType(Form.win_sürüm, Control)), Tuple.Create("os", "architecture", CType(Form.win_yapı, Control))}
                Assert.True(Same(Row.Item1, Row.Item2, Row.Item3), Row.Item1 & "/" & Row.Item2)
            Next
            ' isvalid follows the id setting. Value 0 matches before an id is stored, and value 1
            ' matches after id 5 is set.
            Assert.True(Check("lang=""en"" section=""other"" item=""isvalid"" operator=""="" value=""0"""))
            dd_ayar.SetValue("id", "5")
            Assert.True(Check("lang=""en"" section=""other"" item=""isvalid"" operator=""="" value=""1"""))
            ' lastupdate holds the time of the last upload as the upload stores it.
            Dim Before = Function(Stored As Date) As Boolean
                             ' No operator is given for lastupdate.
                             dd_ayar.SetValue("lastupdate", Stored)
                             Return Check("lang=""en"" section=""other"" item=""lastupdate"" value=""2024-06-01""")
                         End Function
            ' VB date literals are month/day/year. The rule matches only when the stored date is
            ' before 2024-06-01: 15 Jan 2024 passes, while 15 Jan 2025 and 1 Dec 2024 do not.
            Assert.Equal({True, False, False}, {Before(#1/15/2024#), Before(#1/15/2025#), Before(#12/1/2024#)})
            ' Switching arayüz to tr flips which language rule matches.
            dd_ayar.SetValue("arayüz", "tr")
            Assert.Equal({True, False}, {Check("lang=""tr"""), Check("lang=""en""")})
        Finally
            Close(Form)
        End Try
    End Sub

    <Fact>
    Public Sub AnonymousUploadOfCurrentData()
        Dim Form As gövde = Open()
        Try
            ' The last tab is selected before the upload controls are used.
            Form.Tabs.SelectedIndex = Form.Tabs.TabCount - 1
            Dim Count As Integer = Uploads().Length
            Using Boxes()
                Assert.Equal(CStr(dd_lang("upload_success")), Upload(Form))
            End Using
            Assert.Equal(Count + 1, Uploads().Length)
            Dim Stored As String = File.ReadAllText(Path.Combine(ServerFolder, "upload-" & dd_ayar.GetValue("id") & ".xml"))
            ' An anonymous upload sends empty id and hwmid items.
            Assert.Contains("<blackbox><client><item key=""id"" type=""str"" value="""" /><item key=""hwmid"" type=""str"" value="""" />", Stored)
            ' Each group is named after the tab text plus " # 1", and each item is keyed by its
            ' label's text.
            Assert.Contains("<group name=""" & Form.tab_cpu.Text & " # 1""><item key=""" & Form.cpu_model_l.Text & """ type=""str"" value=""" & Form.cpu_model.Text & """ />", Stored)
            Assert.Equal("anonim", dd_ayar.GetValue("post"))
            Assert.True(IsDate(dd_ayar.GetValue("lastupdate")))
        Finally
            Close(Form)
        End Try
    End Sub

    <Fact>
    Public Sub MemberUploadChecksPasswordThenShowsValid()
        Dim Form As gövde = Open()
        Try
            Form.Tabs.SelectedIndex = Form.Tabs.TabCount - 1
            Form.up_lanlavio.Checked = True
            Form.up_nick.Text = "demo"
            Form.up_pass.Text = "wrong"
            Dim Count As Integer = Uploads().Length
            Using Boxes()
                ' A wrong password ends with login_fail; nothing reaches the server and valid
                ' stays hidden.
                Assert.Equal(CStr(dd_lang("login_fail")), Upload(Form))
                Assert.Equal(Count, Uploads().Length)
                Assert.False(Form.valid.Visible)
                Form.up_pass.Text = "demo"
                Assert.Equal(CStr(dd_lang("upload_success")), Upload(Form))
            End Using
            ' After login, the settings hold post, user, the MD5 of the password, hwmid and nick.
            Assert.Equal({"lanlavio", "demo", GetMD5("demo"), "1", "demo"}, {"post", "user", "pass", "hwmid", "nick"}.Select(AddressOf dd_ayar.GetValue).ToArray())
            Assert.Contains("<item key=""hwmid"" type=""str"" value=""1"" />", File.ReadAllText(Path.Combine(ServerFolder, "upload-" & dd_ayar.GetValue("id") & ".xml")))
            Assert.True(Form.valid.Visible)
            Assert.True(Form.bar_valid.Visible)
            Assert.False(Form.bar_novalid.Visible)
        Finally
            Close(Form)
        End Try
    End Sub

    <Fact>
    Public Sub UploadFromSavedDataFileSetsClientIds()
        Dim Form As gövde = Open()
        ' A random name keeps separate runs from reusing one file.
        Dim Saved As String = Path.Combine(Folder, Guid.NewGuid.ToString("N") & ".dat")
        Try
            Form.Tabs.SelectedIndex = Form.Tabs.TabCount - 1
            dd_ayar.SetValue("id", "41")
            dd_ayar.SetValue("hwmid", "7")
            ' menü_dosya opens save_file; FileAnswer answers it with Saved.
            Using FileAnswer(Form.save_file, Saved)
                Form.menü_dosya.PerformClick()
            End Using
            Assert.True(File.Exists(Saved))
            Using FileAnswer(Form.open_file, Saved)
                ' The link is raised through the protected OnLinkClicked with its first link.
                ' open_file is answered with Saved.
                Run(Form.up_seç, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Form.up_seç.Links(0)))
            End Using
            Assert.Equal(Saved, Form.up_adres.Text)
            Assert.True(Form.up_dosya.Checked)
            ' A later upload gave a new id; the anonymous upload clears the member id.
            dd_ayar.SetValue("id", "42")
            Using Boxes()
                Assert.Equal(CStr(dd_lang("upload_success")), Upload(Form))
            End Using
            Dim Stored As String = File.ReadAllText(Path.Combine(ServerFolder, "upload-" & dd_ayar.GetValue("id") & ".xml"))
            ' The saved file's upload keeps id 42 but sends an empty hwmid.
            Assert.Contains("<client><item key=""id"" type=""str"" value=""42"" /><item key=""hwmid"" type=""str"" value="""" />", Stored)
            Assert.Contains("<group name=""" & Form.tab_cpu.Text & " # 1"">", Stored)
            ' The file dialog offers the kind of file the program saves.
            Assert.Contains("*" & Path.GetExtension(Saved), Form.open_file.Filter)
            ' Another edition keeps the member's ids under its own prefix, and the upload sends those.
            dd_soft = "cizgirma"
            File.Delete(Saved)
            Using FileAnswer(Form.save_file, Saved)
                Form.menü_dosya.PerformClick()
            End Using
            Form.up_lanlavio.Checked = True
            Form.up_nick.Text = "demo"
            Form.up_pass.Text = "demo"
            Using Boxes()
                Assert.Equal(CStr(dd_lang("upload_success")), Upload(Form))
            End Using
            Stored = File.ReadAllText(Path.Combine(ServerFolder, "upload-" & dd_ayar.GetValue("id") & ".xml"))
            ' The upload sends the ids kept under the cizgirma element, not the current settings.
            Assert.Contains("<cizgirma><client><item key=""id"" type=""str"" value=""1001"" /><item key=""hwmid"" type=""str"" value=""1"" />", Stored)
        Finally
            ' Restored here so later tests see the default edition.
            dd_soft = "blackbox"
            File.Delete(Saved)
            Close(Form)
        End Try
    End Sub

    <Fact>
    Public Sub UploadMessagesForFileChecksLoginAnswersAndErrorCodes()
        Dim Form As gövde = Open()
        Dim Big As String = Path.Combine(Folder, "big.dat"), Bad As String = Path.Combine(Folder, "bad.dat")
        Try
            Form.Tabs.SelectedIndex = Form.Tabs.TabCount - 1
            ' One character over 150000, so the size check rejects it.
            File.WriteAllText(Big, New String("A"c, 150001))
            File.WriteAllText(Bad, "no data file")
            Dim Crashes As New List(Of String)
            ' Each crash dialog has its detay text recorded and is continued with devam.
            Dim Continues As Timer = Watch(Function(F) TypeOf F Is hata, Sub(F)
                                                                          Crashes.Add(DirectCast(F, hata).detay.Text)
                                                                          DirectCast(F, hata).devam.PerformClick()
                                                                      End Sub)
            ' Both timers are stopped when the block ends.
            Using Answers = Boxes(), Dialogs = Continues
                Form.up_dosya.Checked = True
                Dim Messages As New List(Of String)
                ' An empty path, a missing file and the oversized file each give their own
                ' message, in that order.
                For Each Name As String In {"", Big & ".missing", Big}
                    Form.up_adres.Text = Name
                    Messages.Add(Upload(Form))
                Next
                Assert.Equal({"upload_dosya", "upload_erişim", "upload_boyut"}.Select(Function(K) CStr(dd_lang(K))), Messages)
                ' A broken file fails in the worker: the crash dialog, Continue, and the uploads below
                ' still end with their messages.
                Form.up_adres.Text = Bad
                Form.up_run.PerformClick()
                ' Waits until the crash dialog was continued and the worker has stopped.
                Pump(Function() Crashes.Count > 0 AndAlso Not Form.bw_upload.IsBusy)
                Assert.Contains("FormatException", Crashes(0))
                Form.up_güncel.Checked = True
                Form.up_lanlavio.Checked = True
                Form.up_nick.Text = ""
                Form.up_pass.Text = "demo"
                ' An empty nick gives login_response.
                Assert.Equal(CStr(dd_lang("login_response")), Upload(Form))
                ' Pointing the proxy at a refused port makes the login request fail and gives
                ' login_unexpected.
                dd_ayar.SetValue("proxy port", ClosedPort())
                Assert.Equal(CStr(dd_lang("login_unexpected")), Upload(Form))
                ' Upload answers: error 01..03, other errors, no success.
                Messages.Clear()
                ' Each answer is placed in dd_uploadresult and the completion handler is called
                ' directly. Its message box is answered during the call, so Said(0) is ready when
                ' Run returns.
                For Each Answer As String In {"error 01", "error 02", "error 03", "error Connection refused", "<upload success=""0"" />"}
                    Said.Clear()
                    dd_uploadmesaj = ""
                    dd_uploadresult = Answer
                    Run(Form, "bw_upload_RunWorkerCompleted", Form.bw_upload, Nothing)
                    Messages.Add(Said(0))
                Next
                Assert.Equal({"upload_crash", "upload_server", "upload_response", "upload_unexpected", "upload_fail"}.Select(Function(K) CStr(dd_lang(K))), Messages)
                ' Only the broken file opened a crash dialog.
                Assert.Single(Crashes)
            End Using
        Finally
            File.Delete(Big)
            File.Delete(Bad)
            Close(Form)
        End Try
    End Sub

    <Fact>
    Public Sub CrashDialogSendsReportOrShowsFailure()
        ' Starts from fresh settings, so the report shows the default values.
        dd_ayar = New CreaSet(NewSettings())
        ' The trace log as the start opens it.
        dd_trace = Path.Combine(Folder, "trace.log")
        ' ReadWrite sharing lets the report read the log while this writer holds it open.
        ' AutoFlush puts each line on disk at once.
        Dim Log As New TextWriterTraceListener(New StreamWriter(New FileStream(dd_trace, FileMode.Create, FileAccess.Write, FileShare.ReadWrite)) With {.AutoFlush = True})
        Trace.Listeners.Add(Log)
        Trace.WriteLine("trace line for the report")
        Dim Results As New List(Of String)
        ' For each crash dialog, the watch records whether devam is enabled and the rapor text
        ' after clicking it, then cancels the dialog.
        Using Watch(Function(F) TypeOf F Is hata,
                    Sub(F)
                        Dim Dialog As hata = DirectCast(F, hata)
                        Results.Add(Dialog.devam.Enabled.ToString)
                        Dialog.rapor.PerformClick()
                        Results.Add(Dialog.rapor.Text)
                        Dialog.DialogResult = DialogResult.Cancel
                    End Sub)
            ' A successful report adds crash-(Count+1).txt in ServerFolder.
            Dim Count As Integer = Directory.GetFiles(ServerFolder, "crash-*.txt").Length
            dd_loading = False
            ' Called as a thread-exception handler would be, with no sender.
            ErrorDialog(Nothing, New Threading.ThreadExceptionEventArgs(New InvalidOperationException("crash for the report")))
            Dim Report As String = File.ReadAllText(Path.Combine(ServerFolder, "crash-" & (Count + 1) & ".txt"))
            Assert.Contains("System.InvalidOperationException: crash for the report", Report)
            Assert.Contains("trace line for the report", Report)
            Assert.Contains("arayüz: en", Report)
            ' With the proxy on a refused port and dd_loading set, the second report fails to send
            ' and devam is disabled.
            dd_ayar.SetValue("proxy port", ClosedPort())
            dd_loading = True
            ErrorDialog(Nothing, New Threading.ThreadExceptionEventArgs(New InvalidOperationException("second crash")))
            ' The failed send must leave no new report.
            Assert.Equal(Count + 1, Directory.GetFiles(ServerFolder, "crash-*.txt").Length)
        End Using
        dd_loading = False
        ' The listener is removed and closed so later tracing doesn't write to this file.
        Trace.Listeners.Remove(Log)
        Log.Close()
        ' The first crash gives enabled devam and Report Sent; the second gives disabled devam and
        ' Sending Fail.
        Assert.Equal({"True", "Report Sent", "False", "Sending Fail"}, Results)
    End Sub

End Class
