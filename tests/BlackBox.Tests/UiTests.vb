Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Web
Imports System.Xml
Imports Microsoft.Win32
Imports BlackBox

''' <summary>
''' The menu, file, screenshot, OC panel, gadget, crash dialog, trace window, tray and popup jobs,
''' driven through the real main form.
''' </summary>
Public Class UiTests

    ''' <summary>
    ''' New settings pointed at the stand-in, with these extra key/value pairs.
    ''' </summary>
    Private Shared Function Settings(ParamArray Pairs() As String) As String
        Dim Folder As String = NewSettings()
        Dim Saved As New CreaSet(Folder)
        ' Pairs are read two at a time as key and value; an odd count throws on the last key.
        For Index As Integer = 0 To Pairs.Length - 1 Step 2
            Saved.SetValue(Pairs(Index), Pairs(Index + 1))
        Next
        Return Folder
    End Function

    ''' <summary>
    ''' Calls a control's protected event raiser (OnClick, OnKeyDown, ...) as a user's action does.
    ''' </summary>
    Private Shared Sub Raise(ByVal Target As Object, ByVal Name As String, ByVal Args As EventArgs)
        ' A lookup of non-public instance methods finds the protected OnX raisers; a wrong name
        ' gives Nothing and Invoke throws, and errors from the handler arrive wrapped in
        ' TargetInvocationException.
        Target.GetType().GetMethod(Name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Target, New Object() {Args})
    End Sub

    ''' <summary>
    ''' Runs Start; as soon as the window Find returns is shown (also inside a modal loop), a timer
    ''' hands it to Act. A failing Act closes the window and fails the test.
    ''' </summary>
    Private Shared Sub Answer(ByVal Find As Func(Of Form), ByVal Act As Action(Of Form), ByVal Start As Action)
        Dim Done As Boolean
        Dim Failure As Exception = Nothing
        ' A Forms timer ticks on the UI thread, and it keeps ticking inside a modal dialog's own
        ' loop, so Act runs while Start is still blocked in ShowDialog.
        Using Clock As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler Clock.Tick, Sub()
                                       Dim Dialog As Form = Find()
                                       ' The window is not there or not shown yet, so the next
                                       ' tick looks again.
                                       If Dialog Is Nothing OrElse Not Dialog.Visible Then Exit Sub
                                       ' The timer stops before Act so that a slow Act is not
                                       ' entered again by a later tick.
                                       Clock.Stop()
                                       Try
                                           Act(Dialog)
                                       Catch ex As Exception
                                           Failure = ex
                                           ' Closing the window lets a blocked Start return, so
                                           ' the test fails instead of hanging.
                                           Dialog.Close()
                                       End Try
                                       Done = True
                                   End Sub
            Clock.Start()
            Start()
            ' Pump keeps messages flowing when Start returned without blocking; if the window
            ' never appears, it times out after 20 s.
            Pump(Function() Done, 20)
        End Using
        ' The failure is rethrown with its original stack trace.
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    Private Shared Function OpenForm(Of T As Form)() As Func(Of Form)
        ' Returns the first open form of type T, or Nothing, so Answer can poll for it.
        Return Function() Application.OpenForms.OfType(Of T).FirstOrDefault
    End Function

    ''' <summary>
    ''' Picks a menu item that opens the save dialog and types FileName into Mono's dialog.
    ''' </summary>
    Private Shared Sub SaveAs(ByVal Main As gövde, ByVal Item As ToolStripMenuItem, ByVal FileName As String)
        ' Reads private fields of the save dialog through reflection. Owner names the declaring
        ' type because GetField does not find private fields declared on base types.
        Dim Field = Function(Owner As Type, Name As String) Owner.GetField(Name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Main.save_file)
        Answer(Function() CType(Field(GetType(CommonDialog), "form"), Form),
               Sub(Dialog)
                   ' Typing the name and pressing the dialog's button stands in for the user.
                   CType(Field(GetType(FileDialog), "fileNameComboBox"), ComboBox).Text = FileName
                   CType(Field(GetType(FileDialog), "openSaveButton"), Button).PerformClick()
               End Sub,
               Sub() Item.PerformClick())
    End Sub

    ''' <summary>
    ''' Points the Desktop (SpecialDirectories.Desktop, from XDG_DESKTOP_DIR under Mono) at a new
    ''' empty folder; EndDesktop puts it back and deletes the folder with what the program wrote.
    ''' </summary>
    Private Shared Function UseDesktop() As String
        ' A new empty folder per test, so the file patterns below find only this test's output.
        Dim Folder As String = Path.Combine(Harness.Folder, "Desktop-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Folder)
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", Folder)
        Return Folder
    End Function

    Private Shared Sub EndDesktop(ByVal Folder As String)
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", Nothing)
        ' The recursive delete also removes what the program wrote there.
        Directory.Delete(Folder, True)
    End Sub

    Private Shared Function DataFileXml(ByVal FileName As String) As String
        Dim Xml As New XmlDocument
        ' Undoes the data file's layers outermost first: URL decoding, then CreaDecode, then
        ' Base64, which gives the XML text.
        Xml.LoadXml(Base64Decode(CreaDecode(HttpUtility.UrlDecode(File.ReadAllText(FileName)))))
        Return Xml.DocumentElement.OuterXml
    End Function

    ''' <summary>
    ''' A picture of a window holds more than its background colour.
    ''' </summary>
    Private Shared Sub AssertPicture(ByVal FileName As String)
        Using Picture As New Bitmap(FileName)
            Dim Colours As New HashSet(Of Integer)
            ' Every third pixel in each direction is sampled, enough to count distinct colours.
            For X As Integer = 0 To Picture.Width - 1 Step 3
                For Y As Integer = 0 To Picture.Height - 1 Step 3
                    Colours.Add(Picture.GetPixel(X, Y).ToArgb)
                Next
            Next
            ' More than 10 distinct colours are required, so a blank or single-colour picture
            ' fails.
            Assert.True(Colours.Count > 10, FileName & " holds " & Colours.Count & " colours")
        End Using
    End Sub

    <Fact>
    Public Sub RefreshMenuSavesTheRateAndRestartsTheLiveValues()
        ' A refresh of -1 starts with live updates off.
        Dim Folder As String = Settings("refresh", "-1")
        Dim Main As gövde = Open(Folder)
        Try
            Assert.True(Main.menü_refresh_kapalı.Checked)
            ' The worker must be idle before cpu_hız is cleared, so any new text comes from the
            ' restarted refresh.
            Pump(Function() Not Main.bw_performans.IsBusy)
            Main.cpu_hız.Text = ""
            Main.menü_refresh_hızlı.PerformClick()
            ' The fast item saves 500; the normal item saves 1500.
            Assert.Equal("500", New CreaSet(Folder).GetValue("refresh"))
            Assert.False(Main.menü_refresh_kapalı.Checked)
            ' A refill within 5 s shows that the live values restarted.
            Pump(Function() Main.cpu_hız.Text <> "", 5)
            ' Off and on again while the refresh still runs: the running worker goes on.
            Main.menü_refresh_kapalı.PerformClick()
            Assert.Equal("-1", dd_ayar.GetValue("refresh"))
            Main.menü_refresh_normal.PerformClick()
            Assert.True(Main.menü_refresh_normal.Checked)
            Assert.Equal("1500", dd_ayar.GetValue("refresh"))
            ' Clearing again and waiting for a refill shows that the refresh still updates after
            ' off and on.
            Main.cpu_hız.Text = ""
            Pump(Function() Main.cpu_hız.Text <> "", 5)
        Finally
            Close(Main)
        End Try
    End Sub

    <Fact>
    Public Sub SavesDataFileXmlAndTextOfEveryPage()
        ' With refresh off, the values should not change between the saves compared below; id and
        ' hwmid must reach the client section of the XML.
        Dim Main As gövde = Open(Settings("refresh", "-1", "id", "42", "hwmid", "7"))
        Dim Folder As String = UseDesktop()
        Try
            Pump(Function() Not Main.bw_performans.IsBusy)
            SaveAs(Main, Main.menü_metin, Path.Combine(Folder, "bb.txt"))
            SaveAs(Main, Main.menü_xml, Path.Combine(Folder, "bb.xml"))
            SaveAs(Main, Main.menü_dosya, Path.Combine(Folder, "bb.dat"))
            ' F10 saves without a dialog, to the Desktop, as "bb-<year>-….dat".
            Raise(Main, "OnKeyDown", New KeyEventArgs(Keys.F10))
            Dim F10() As String = Directory.GetFiles(Folder, "bb-" & Now.Year & "-*.dat")
            Assert.Single(F10)

            Dim Text As String = File.ReadAllText(Path.Combine(Folder, "bb.txt"))
            Assert.Contains(Main.cpu_model_l.Text & ": " & Main.cpu_model.Text, Text)
            For Each Pager In {Tuple.Create(Main.tab_cpu.Text, Main.cpu_index), Tuple.Create(Main.ram_spd_g.Text, Main.ram_index), Tuple.Create(Main.tab_vga.Text, Main.vga_index),
                               Tuple.Create(Main.hdd_g.Text, Main.hdd_index), Tuple.Create(Main.odd_g.Text, Main.odd_index), Tuple.Create(Main.eth_g.Text, Main.eth_index)}
                ' Each pager's Tag holds its page count, and every page must be written as
                ' "<title> # <n>: ---".
                Assert.True(CInt(Pager.Item2.Tag) > 0, Pager.Item1)
                For Page As Integer = 1 To CInt(Pager.Item2.Tag)
                    Assert.Contains(Pager.Item1 & " # " & Page & ": ---", Text)
                Next
            Next
            Dim Last As ListViewItem = Main.winsat_test.Items(Main.winsat_test.Items.Count - 1)
            ' The last performance row appears as "<test> / <subtest>: ".
            Assert.Contains(Last.Text & " / " & Last.SubItems(1).Text & ": ", Text)

            Dim Xml As New XmlDocument
            Xml.Load(Path.Combine(Folder, "bb.xml"))
            ' dd_soft names the element under /data that holds the client items.
            Dim Client As XmlNode = Xml.SelectSingleNode("/data/" & dd_soft & "/client")
            Assert.Equal("42", Client.SelectSingleNode("item[@key='id']/@value").Value)
            Assert.Equal("7", Client.SelectSingleNode("item[@key='hwmid']/@value").Value)
            ' Each module page holds its own values; a label holding ": " stays whole.
            Dim Part = Function(Page As Integer) Xml.SelectSingleNode("//group[@name='" & Main.ram_spd_g.Text & " # " & Page & "']/item[@key='" & Main.ram_parti_l.Text & "']/@value")?.Value
            Assert.NotNull(Part(1))
            Assert.NotEqual(Part(1), Part(2))
            Assert.Equal(Main.ram_oran.Text, Xml.SelectSingleNode("//group/item[@key='" & Main.ram_oran_l.Text & "']/@value")?.Value)

            ' The data files saved through the dialog and through F10 must both decode to exactly
            ' the XML export.
            Assert.Equal(Xml.DocumentElement.OuterXml, DataFileXml(Path.Combine(Folder, "bb.dat")))
            Assert.Equal(Xml.DocumentElement.OuterXml, DataFileXml(F10(0)))
        Finally
            Close(Main)
            EndDesktop(Folder)
        End Try
    End Sub

    <Fact>
    Public Sub ScreenshotsOfTheMainWindowAndTheOcPanel()
        Dim Main As gövde = Open()
        Dim Folder As String = UseDesktop()
        Try
            ' Three shots are taken: the main window's F9, the menu shot after the panel's menu
            ' click, and the panel's own F9. Each must give exactly one "<name>-<year>-*.png".
            Raise(Main, "OnKeyDown", New KeyEventArgs(Keys.F9))
            Main.menü_ocp.PerformClick()
            Pump(Function() dd_ocp.Visible)
            ' The panel's menu click sets menü_shot.Tag to "ocp", as the next test checks, so the
            ' menu shot that follows captures the panel.
            Raise(dd_ocp.menü, "OnClick", EventArgs.Empty)
            Main.menü_shot.PerformClick()
            Raise(dd_ocp, "OnKeyDown", New KeyEventArgs(Keys.F9))
            For Each Name As String In {Main.tab_cpu.Text, "OC Panel", dd_ocp.Text}
                Dim Pictures() As String = Directory.GetFiles(Folder, Name & "-" & Now.Year & "-*.png")
                Assert.True(Pictures.Length = 1, Name & " picture on the Desktop")
                AssertPicture(Pictures(0))
            Next
        Finally
            ' dd_ocp is shared, so a panel still open is closed here and does not outlive the
            ' test.
            If dd_ocp IsNot Nothing AndAlso Not dd_ocp.IsDisposed Then dd_ocp.Close()
            Close(Main)
            EndDesktop(Folder)
        End Try
    End Sub

    <Fact>
    Public Sub OcPanelMirrorsTheReadingsAndGivesTheMainWindowBack()
        Dim Main As gövde = Open()
        Try
            Main.menü_ocp.PerformClick()
            Dim Panel As OverclockPanel = dd_ocp
            Pump(Function() Panel.Visible)
            ' While the panel is open, the main window is hidden and its panel item is disabled,
            ' so no second panel can be opened.
            Assert.False(Main.Visible)
            Assert.False(Main.menü_ocp.Enabled)
            ' The panel shows the same Image objects as the main form.
            Assert.Same(Main.cpu_logo.Image, Panel.cpu_logo.Image)
            Assert.Same(Main.mbo_logo.Image, Panel.mbo_logo.Image)
            Assert.Equal(Main.cpu_hız_l.Text, Panel.cpu_hız_l.Text)
            Assert.Equal(Main.mbo_12v.Text, Panel.mbo_12v.Text)
            Panel.cpu_hız.Text = ""
            ' The cleared value must be refilled within 5 s and match the main window's value.
            Pump(Function() Panel.cpu_hız.Text <> "" AndAlso Panel.cpu_hız.Text = Main.cpu_hız.Text, 5)
            Raise(Panel.menü, "OnClick", EventArgs.Empty)
            Assert.Equal("ocp", Main.menü_shot.Tag)
            Main.context.Hide()
            ' Closing the panel disposes it, shows the main window again, enables its item and
            ' clears menü_shot.Tag.
            Raise(Panel.kapat, "OnClick", EventArgs.Empty)
            Assert.True(Panel.IsDisposed)
            Assert.True(Main.Visible)
            Assert.True(Main.menü_ocp.Enabled)
            Assert.Equal("", Main.menü_shot.Tag)
        Finally
            Close(Main)
        End Try
    End Sub

    <Fact>
    Public Sub GadgetOnWritesItsFilesAndTheLiveValuesToTheRegistry()
        Dim Data As String = Path.Combine(Harness.Folder, Guid.NewGuid.ToString("N"))
        Dim Saved As String = Environment.GetEnvironmentVariable("XDG_DATA_HOME")
        ' The gadget files go under XDG_DATA_HOME, so it points at a fresh folder here and is
        ' restored in Finally.
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Data)
        ' A refresh of 500 makes the registry values appear quickly.
        Dim Folder As String = Settings("refresh", "500")
        Dim Main As gövde = Open(Folder)
        Try
            Main.menü_gadget_açık.PerformClick()
            Assert.Equal("ok", New CreaSet(Folder).GetValue("gadget"))
            Dim Gadget As String = Path.Combine(Data, "Microsoft", "Windows Sidebar", "Gadgets", "BlackBox.Gadget")
            For Each Name As String In {"background.png", "drag.png", "icon.png", "logo.png", "left.png", "right.png", "BlackBox.htm", "gadget.xml"}
                Assert.True(File.Exists(Path.Combine(Gadget, Name)), Name)
            Next
            Assert.Contains("<gadget>", File.ReadAllText(Path.Combine(Gadget, "gadget.xml")))
            ' Value is Nothing while the key or name is missing.
            Dim Value = Function(Name As String) Registry.CurrentUser.OpenSubKey("Software\LANLAVIO BlackBox")?.GetValue(Name)
            ' CStr(Nothing) compares equal to "", so this waits until the value has actually been
            ' written.
            Pump(Function() CStr(Value("ram_kullanim_b")) <> "", 10)
            Assert.Equal(CStr(Now.Year), Value("year"))
            ' The tab caption is stored HTML-encoded.
            Assert.Equal(HtmlEncode(Main.tab_cpu.Text), Value("cpu_tab"))
            Assert.NotEqual("", CStr(Value("cpu_hiz_b")))
            Main.menü_gadget_kapalı.PerformClick()
            ' Turning the gadget off stores "" rather than removing the setting.
            Assert.Equal("", dd_ayar.GetValue("gadget"))
            Assert.True(Main.menü_gadget_kapalı.Checked)
        Finally
            Close(Main)
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", Saved)
            If Directory.Exists(Data) Then Directory.Delete(Data, True)
            ' The key is deleted so later tests start without it.
            If Registry.CurrentUser.OpenSubKey("Software\LANLAVIO BlackBox") IsNot Nothing Then Registry.CurrentUser.DeleteSubKeyTree("Software\LANLAVIO BlackBox")
        End Try
    End Sub

    <Fact>
    Public Sub CounterMenuSavesTheSetting()
        Dim Folder As String = Settings()
        Dim Main As gövde = Open(Folder)
        Try
            ' Settings without a "sayaç" entry start with the counter on.
            Assert.True(Main.menü_sayaç_açık.Checked)
            Main.menü_sayaç_kapalı.PerformClick()
            ' Off saves "no"; on saves "".
            Assert.Equal("no", New CreaSet(Folder).GetValue("sayaç"))
            Assert.False(Main.menü_sayaç_açık.Checked)
            Main.menü_sayaç_açık.PerformClick()
            Assert.Equal("", New CreaSet(Folder).GetValue("sayaç"))
            Assert.True(Main.menü_sayaç_açık.Checked)
        Finally
            Close(Main)
        End Try
    End Sub

    <Fact>
    Public Sub CrashDialogShowsAnErrorContinuesAndCloses()
        Dim Main As gövde = Open()
        Dim Bad As String = Path.Combine(Harness.Folder, Guid.NewGuid.ToString("N") & ".dat")
        File.WriteAllText(Bad, "no data file")
        Try
            ' An upload from a broken data file fails in its worker.
            Main.Tabs.SelectedTab = Main.tab_son
            ' An upload from a file that holds no data makes the worker fail, and the hata dialog
            ' appears.
            Main.up_dosya.Checked = True
            Main.up_adres.Text = Bad
            Answer(OpenForm(Of hata)(),
                   Sub(Dialog As hata)
                       Assert.Contains("Exception", Dialog.detay.Text)
                       Assert.True(Dialog.devam.Enabled)
                       Dialog.devam.PerformClick()
                   End Sub,
                   Sub() Main.up_run.PerformClick())
            ' Continuing keeps the main window open and the program running.
            Assert.True(Main.Visible)
            Assert.False(dd_close)
            ' While loading, only Close is offered, and it ends the program.
            dd_loading = True
            Answer(OpenForm(Of hata)(),
                   Sub(Dialog As hata)
                       Assert.Contains("loading error", Dialog.detay.Text)
                       Assert.False(Dialog.devam.Enabled)
                       Dialog.kapat.PerformClick()
                   End Sub,
                   Sub() ErrorDialog(Nothing, New ThreadExceptionEventArgs(New Exception("loading error"))))
            ' kapat closes the main window and sets dd_close.
            Pump(Function() Main.IsDisposed OrElse Not Main.Visible)
            Assert.True(dd_close)
        Finally
            ' dd_loading is reset so the close below and later tests do not run in loading mode.
            dd_loading = False
            Close(Main)
            File.Delete(Bad)
        End Try
    End Sub

    <Fact>
    Public Sub CtrlTShowsTheTraceLog()
        ' dd_trace names the file the trace window reads; FileShare.ReadWrite lets it be read
        ' while the listener holds it open.
        dd_trace = Path.Combine(Harness.Folder, Guid.NewGuid.ToString("N") & ".log")
        Dim Log As New TextWriterTraceListener(New StreamWriter(New FileStream(dd_trace, FileMode.Create, FileAccess.Write, FileShare.ReadWrite)))
        Trace.Listeners.Add(Log)
        ' AutoFlush puts the startup trace lines into the file before the window reads it.
        Trace.AutoFlush = True
        Dim Main As gövde = Open()
        Try
            Answer(OpenForm(Of tracer)(),
                   Sub(Window As tracer)
                       ' The startup trace must already hold InitializeComponent.
                       Assert.Contains("InitializeComponent", Window.metin.Text)
                       Window.Close()
                   End Sub,
                   Sub() Raise(Main, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.T)))
        Finally
            Close(Main)
            Trace.Listeners.Remove(Log)
            Log.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TrayLinksAndPopups()
        Dim Main As gövde = Open()
        Dim Marker As String = Path.Combine(Harness.Folder, Guid.NewGuid.ToString("N"))
        Dim Opener As String = Marker & ".sh"
        ' Each run of this script appends one line to Marker, so the link clicks can be counted
        ' without a browser.
        File.WriteAllText(Opener, "#!/bin/sh" & vbLf & "echo opened >> """ & Marker & """" & vbLf)
        ' The script is made executable so Process.Start can run it.
        Process.Start("chmod", "+x """ & Opener & """").WaitForExit()
        Try
            ' Calling the handler directly: the first double click hides the window and the second
            ' shows it again.
            Main.notify_MouseDoubleClick(Main.notify, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
            Assert.False(Main.Visible)
            Main.notify_MouseDoubleClick(Main.notify, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
            Assert.True(Main.Visible)

            ' Each link opens what its Tag holds: a web address, here a program that leaves a mark.
            Assert.StartsWith("http://", CStr(Main.hwmania.Tag))
            Assert.StartsWith("http://", CStr(Main.logo.Tag))
            Main.hwmania.Tag = Opener
            Raise(Main.hwmania, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Main.hwmania.Links(0)))
            ' One line after the first click; the logo click must make it two.
            Pump(Function() File.Exists(Marker) AndAlso File.ReadAllLines(Marker).Length = 1, 10)
            Main.logo.Tag = Opener
            Raise(Main.logo, "OnClick", EventArgs.Empty)
            Pump(Function() File.ReadAllLines(Marker).Length = 2, 10)

            ' Moving over a mark shows its Tag in the popup, and leaving it hides the popup.
            For Each Mark As Control In {Main.ram_performans_i}
                Raise(Mark, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
                Assert.True(Main.popup.Visible)
                Assert.Equal(CStr(Mark.Tag), Main.popup.Text)
                Raise(Mark, "OnMouseLeave", EventArgs.Empty)
                Assert.False(Main.popup.Visible)
            Next
        Finally
            Close(Main)
            File.Delete(Opener)
            File.Delete(Marker)
        End Try
    End Sub

    <Fact>
    Public Sub DataFileEncodingIsUndoneForEveryBase64Character()
        ' The 64 Base64 characters plus the padding "=".
        Dim Alphabet As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789+/="
        Dim Encoded As String = CreaEncode(Alphabet)
        ' CreaEncode must change the text, keep all 65 characters distinct and use only alphabet
        ' characters, so every character maps to a different one.
        Assert.NotEqual(Alphabet, Encoded)
        Assert.Equal(Alphabet.Length, Encoded.Distinct.Count)
        Assert.True(Encoded.All(Function(Character) Alphabet.Contains(Character)))
        ' The round trip goes through URL encoding because the data file is URL-encoded; "+", "/"
        ' and "=" must come back intact.
        Assert.Equal(Alphabet, CreaDecode(HttpUtility.UrlDecode(HttpUtility.UrlEncode(Encoded))))
    End Sub

End Class
