' Builds the main window of a hardware-information tool and runs its start-up loading. The
' constructor loads images and interface texts, restores menu choices from dd_ayar and detects the
' Windows generation. When rendering is on, it also shrinks the window to a loading view under
' extended glass. Load starts three workers: the UPnP/network worker fills the dd_network XML, the
' WMI worker fills the Windows fields, and the loading worker starts the hardware modules and then
' waits for the other two. Its completion handler either shows the stored error or fills the
' upload panel from settings, restores the full window and starts the performance and web workers.
Imports System.Xml
Imports System.ComponentModel
Imports System.Web
Imports System.IO
Imports System.Text
Imports System.Net
Imports System.Net.Sockets
Imports System.Net.NetworkInformation

Partial Public Class gövde
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Worker errors, kept as text in DoWork and shown in the crash dialog by RunWorkerCompleted.
  ''' </summary>
  Private bw_yükleme_hata As String
  Private bw_performans_hata As String
  Private bw_winsat_hata As String
  Private bw_upload_hata As String

  ''' <summary>
  ''' InitializeComponent must run before any control is touched below; dd_gövde is set to this form
  ''' so shared state can reach it.
  ''' </summary>
  Public Sub New()
    Trace.WriteLine("InitializeComponent")
    InitializeComponent()
    If dd_soft = "lorvarex" Then
      load_logo.Image = My.Resources.logo_rma
      up_register.Tag = "http://www.service-portal.example/e-service/registration.aspx"
      up_forget.Tag = "http://www.service-portal.example/e-service/forget.aspx"
      hwmania.Tag = "http://www.service-portal.example/blackbox"
      hwmania.Text = "http://www.service-portal.example/blackbox"
      bar_novalid.Tag = "http://www.service-portal.example/e-service/login.aspx"
    End If
    Trace.WriteLine("Resources")
    dd_gövde = Me
    image_tabs.Images.Add(My.Resources.icon_cpu)
    image_tabs.Images.Add(My.Resources.icon_ram)
    image_tabs.Images.Add(My.Resources.icon_grafik)
    image_tabs.Images.Add(My.Resources.icon_sistem)
    image_tabs.Images.Add(My.Resources.icon_performans)
    image_tabs.Images.Add(My.Resources.icon_program)
    ' Each tab gets the image at its own position, so the order of the Add calls above must match
    ' the order of the tabs.
    For Index As Integer = 0 To Tabs.TabCount - 1
      Tabs.TabPages(Index).ImageIndex = Index
    Next
    image_mini.Images.Add(My.Resources.mini_ghost)
    image_mini.Images.Add(My.Resources.mini_cpu)
    image_mini.Images.Add(My.Resources.mini_ram)
    image_mini.Images.Add(My.Resources.mini_vga)
    image_mini.Images.Add(My.Resources.mini_hdd)
    image_mini.Images.Add(My.Resources.mini_video)
    image_midi.Images.Add(My.Resources.midi_ghost)
    image_midi.Images.Add(My.Resources.midi_cpu)

    winsat_pc_r.Image = My.Resources.icon_pc
    winsat_cpu_r.Image = My.Resources.icon_cpu
    winsat_ram_r.Image = My.Resources.icon_ram
    winsat_vga_r.Image = My.Resources.icon_grafik
    winsat_video_r.Image = My.Resources.icon_video
    winsat_3d_r.Image = My.Resources.icon_game
    winsat_hdd_r.Image = My.Resources.icon_hdd

    Trace.WriteLine("Arayüz metinlerini yükleme; " & dd_ayar.GetValue("arayüz"))
    dd_lang = RenderTextField(Me)
    ' Runs after RenderTextField, so these fixed texts and positions replace whatever the language
    ' pass set for these controls.
    If dd_soft = "lorvarex" Then
      up_g.Text = "RMA Services Veri Yükleme"
      up_anonim.Visible = False
      up_lanlavio.Visible = False
      up_nick_l.Location = New Point(30, 7)
      up_nick.Location = New Point(102, 4)
      up_pass_l.Location = New Point(30, 36)
      up_pass.Location = New Point(102, 33)
      up_fake.Location = New Point(102, 33)
      up_panel.Size = New Size(273, 60)
      up_run.Location = New Point(108, 161)
      up_run_l.Location = New Point(169, 165)
      up_register.Location = New Point(110, 188)
      up_forget.Location = New Point(110, 209)
    End If

    Dim A As ToolStripMenuItem
    Dim I As Integer

    ' Checks each interface menu item whose Tag equals the saved "arayüz" setting; if none
    ' matches, nothing is checked.
    For Each A In menü_arayüz.DropDownItems
      If A.Tag = dd_ayar.GetValue("arayüz") Then
        A.Checked = True
      End If
    Next

    ' An empty setting is stored as 1500 first, so the CInt below gets a number on a first run.
    If dd_ayar.GetValue("refresh") = "" Then
      dd_ayar.SetValue("refresh", 1500)
    End If
    I = CInt(dd_ayar.GetValue("refresh"))
    ' Only these five values map to a menu item; any other stored number leaves every refresh item
    ' unchecked.
    If I = -1 Then
      menü_refresh_kapalı.Checked = True
    ElseIf I = 5000 Then
      menü_refresh_yavaş.Checked = True
    ElseIf I = 1500 Then
      menü_refresh_normal.Checked = True
    ElseIf I = 500 Then
      menü_refresh_hızlı.Checked = True
    ElseIf I = 0 Then
      menü_refresh_gerçek.Checked = True
    End If

    ' Only the exact text "ok" counts as on; any other value, empty included, checks the off item.
    If dd_ayar.GetValue("gadget") = "ok" Then
      menü_gadget_açık.Checked = True
    Else
      menü_gadget_kapalı.Checked = True
    End If

    ' Here the meaning is reversed: an empty setting means the counter is on, and any non-empty
    ' value means off.
    If dd_ayar.GetValue("sayaç") = "" Then
      menü_sayaç_açık.Checked = True
    Else
      menü_sayaç_kapalı.Checked = True
    End If

    Trace.WriteLine("Vista ve üzeri kontrolü: " & Environment.OSVersion.Version.ToString)
    ' Major below 6 is XP, for example 5.1; otherwise minor 0 is Vista, as in 6.0, and any other
    ' minor, such as 6.1, is Win7.
    If Environment.OSVersion.Version.Major < 6 Then
      dd_windows = WindowsType.XP
    ElseIf Environment.OSVersion.Version.Minor = 0 Then
      dd_windows = WindowsType.Vista
    Else
      dd_windows = WindowsType.Win7
    End If
    If dd_windows = WindowsType.XP Then
      winsat_run.Enabled = False
      menü_gadget.Enabled = False
    End If

    Icon = My.Resources.appicon
    notify.Icon = My.Resources.appicon

    ' MaximumSize keeps the designed size before the window shrinks to 300×200; the completion
    ' handler restores the window from it.
    If dd_render Then
      Trace.WriteLine("Başlangıç pencere konumu ayarlama")
      MaximumSize = Size
      Size = New Size(300, 200)
      ControlBox = False
      If dd_windows = WindowsType.XP Then
        dd_aero = False
      Else
        Try
          ' Any exception from the DWM call leaves dd_aero off, so FitGlass and the Paint handler
          ' do nothing.
          DwmIsCompositionEnabled(dd_aero)
        Catch ex As Exception
          dd_aero = False
        End Try
      End If
      ' A margin of -1 asks DWM to spread glass over the whole client area during loading.
      dd_margin = -1
      FitGlass()
    End If
  End Sub

  ''' <summary>
  ''' Applies dd_margin to all four sides; if the DWM call throws, dd_aero is turned off and later
  ''' Paint calls stop clearing the background.
  ''' </summary>
  Private Sub FitGlass()
    Trace.WriteLine("Aero FitGlass; " & dd_aero)
    If dd_aero Then
      AddHandler Paint, AddressOf gövde_Paint
      Dim Margins As AeroMargins
      Margins.aero_top = dd_margin
      Margins.aero_bottom = dd_margin
      Margins.aero_left = dd_margin
      Margins.aero_right = dd_margin
      Try
        DwmExtendFrameIntoClientArea(Handle, Margins)
      Catch ex As Exception
        dd_aero = False
      End Try
    End If
  End Sub

  ''' <summary>
  ''' While the margin is -1, the form is cleared to Transparent so the glass shows through; once
  ''' the margin is 0, it is cleared to the normal control colour.
  ''' </summary>
  Private Sub gövde_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
    If dd_aero And dd_render Then
      If dd_margin = 0 Then
        e.Graphics.Clear(SystemColors.Control)
      Else
        e.Graphics.Clear(Color.Transparent)
      End If
    End If
  End Sub

  Private Sub gövde_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
    ' Keys are compared as the text of KeyData, so Ctrl+T appears as "T, Control" and plain
    ' letters without a modifier fall through.
    Dim Key As String = e.KeyData.ToString
    Dim Dosya As String
    If Key = "F9" Then
      Trace.WriteLine("Ekran görüntüsü kaydetme: " & Tabs.SelectedTab.Text)
      CaptureForm(Me, Tabs.SelectedTab.Text)
    ElseIf Key = "F10" Then
      Trace.WriteLine("F10 ile dosya kaydetme")
      ' Every date part after the year is padded to two digits, so names change once per second; a
      ' second press within the same second reuses the name, and CreateText overwrites that file.
      Dosya = My.Computer.FileSystem.SpecialDirectories.Desktop & "\bb-" & Now.Year & "-" & ZeroAddForName(Now.Month, 2) & "-" & ZeroAddForName(Now.Day, 2) & "-" & ZeroAddForName(Now.Hour, 2) & "-" & ZeroAddForName(Now.Minute, 2) & "-" & ZeroAddForName(Now.Second, 2) & ".dat"
      ' func_xml runs before dd_dataxml is read; the text is then encoded by Base64Encode, then
      ' CreaEncode, then UrlEncode, innermost first.
      func_xml()
      Dim SW As StreamWriter = File.CreateText(Dosya)
      SW.Write(HttpUtility.UrlEncode(CreaEncode(Base64Encode(dd_dataxml.InnerXml))))
      SW.Close()
    ElseIf Key = "T, Control" Then
      Dim A As New tracer
      A.ShowDialog()
    End If
  End Sub

  ''' <summary>
  ''' The title is Tag plus major.minor; builds whose dd_derleme is below Derleme.RMA also show the
  ''' build number in the title and the version label.
  ''' </summary>
  Friend Sub gövde_Load(ByVal Gönderen As Object, ByVal E As EventArgs) Handles MyBase.Load
    Text = Tag & " " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor
    sürüm.Text = dd_lang("sürüm") & ": " & My.Application.Info.Version.ToString
    If dd_derleme < Derleme.RMA Then
      Text = Text & " [" & dd_derleme.ToString & " Build " & My.Application.Info.Version.Build & "]"
      sürüm.Text = sürüm.Text & " [" & dd_derleme.ToString & "]"
    End If
    notify.Text = Text
    ' All three workers start together; the loading worker's completion handler does the final UI
    ' setup, so it must be the one that waits for the other two.
    bw_upnp.RunWorkerAsync()
    bw_wmi.RunWorkerAsync()
    bw_yükleme.RunWorkerAsync()
  End Sub

  ''' <summary>
  ''' Starts the modules in a fixed order, reads the SDK version into dd_sürüm, then polls IsBusy
  ''' until both other workers have ended, so RunWorkerCompleted fires only after all loading is
  ''' done.
  ''' </summary>
  Private Sub bw_yükleme_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles bw_yükleme.DoWork
    Try
      sdk_start()
      sensor_start()
      cpu_start()
      ram_start()
      mbo_start()
      vga_start()
      dd_sdk.DllVersion(dd_sürüm)
      If dd_ayar.GetValue("gadget") = "ok" Then
        gadget_start()
      End If
      Do
      Loop While bw_wmi.IsBusy = True
      Do
      Loop While bw_upnp.IsBusy = True
    Catch ex As Exception
      ' Errors are kept as text and shown on the UI thread in RunWorkerCompleted. All three
      ' workers write this one field, so only the last error survives.
      bw_yükleme_hata = ex.ToString
    End Try
  End Sub

  Private Sub bw_wmi_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles bw_wmi.DoWork
    Try
      hdd_start()
      odd_start()
      ' winsat_start is run on the UI thread through Invoke, while the disk and optical steps run
      ' on this worker.
      Invoke(New MethodInvoker(AddressOf winsat_start))
      Trace.WriteLine("Windows işlemleri")
      dd_win32 = GetManagementObject("Win32_OperatingSystem", 0)
      Try
        If My.Computer.Info.OSFullName IsNot Nothing Then
          ' The OS name comes from My.Computer.Info when available; if that is Nothing or throws,
          ' the WMI Caption is used, with the same trimming either way.
          DataBind(win_ad, My.Computer.Info.OSFullName.Replace("Microsoft", "").Replace("®", "").Trim)
        Else
          DataBind(win_ad, GetWin32String("Caption").Replace("Microsoft", "").Replace("®", "").Trim)
        End If
      Catch ex As Exception
        DataBind(win_ad, GetWin32String("Caption").Replace("Microsoft", "").Replace("®", "").Trim)
      End Try
      Try
        If My.Computer.Info.OSVersion IsNot Nothing Then
          ' New Version normalises the version text; if parsing throws or the value is Nothing,
          ' the WMI Version string is used instead.
          DataBind(win_sürüm, New Version(My.Computer.Info.OSVersion).ToString)
        Else
          DataBind(win_sürüm, GetWin32String("Version"))
        End If
      Catch ex As Exception
        DataBind(win_sürüm, GetWin32String("Version"))
      End Try
      DataBind(win_sp, GetWin32String("CSDVersion"))
      DataBind(win_yapı, GetWin32String("OSArchitecture"))
      ' Runs on the UI thread after both labels are bound; a non-empty architecture is put in
      ' front of the service pack, as in "64-bit / Service Pack 1".
      Invoke(New MethodInvoker(Sub()
                                 If win_yapı.Text <> "" Then
                                   win_sp.Text = win_yapı.Text & " / " & win_sp.Text
                                 End If
                               End Sub))
    Catch ex As Exception
      bw_yükleme_hata = ex.ToString
    End Try
  End Sub

  ''' <summary>
  ''' Builds dd_network with one outer device element: first an optional gateway entry with grup 0,
  ''' then one entry with grup 1 for each adapter that passes AdapterCheck.
  ''' </summary>
  Private Sub bw_upnp_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles bw_upnp.DoWork
    Try
      Trace.WriteLine("UpnP işlemleri")
      dd_network = New XmlDocument
      dd_network.AppendChild(dd_network.CreateXmlDeclaration("1.0", "utf-8", Nothing))
      Dim Groups As XmlNode = dd_network.CreateElement("device")
      dd_network.AppendChild(Groups)

      Dim Bulunan As Socket = Nothing
      Try
        Dim Gönderilen As String
        Dim Encode As Byte() 'Encode Data to Send
        Dim SendPoint As IPEndPoint
        Dim Receive As Byte()
        Dim BytesReceived As Int32
        Dim Expression As String

        Bulunan = New Socket(AddressFamily.InterNetwork, SocketType.Dgram, ProtocolType.Udp)
        Bulunan.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.Broadcast, 1)
        ' Receive below blocks for up to 30 seconds and only the first reply is read, so only one
        ' answering device is examined.
        Bulunan.ReceiveTimeout = 30000

        ' An SSDP M-SEARCH request; when the "upnp" setting is empty, it is sent to the broadcast
        ' address on port 1900.
        Gönderilen = "M-SEARCH * HTTP/1.1" & vbCrLf & _
                    "MX: 10" & vbCrLf & _
                    "ST: ssdp:all" & vbCrLf & _
                    "HOST: 239.255.255.250:1900" & vbCrLf & _
                    "MAN: ""ssdp:discover""" & vbCrLf

        Encode = System.Text.ASCIIEncoding.ASCII.GetBytes(Gönderilen)
        ' The setting "upnp" points the search at one address; empty keeps the broadcast.
        SendPoint = New IPEndPoint(If(dd_ayar.GetValue("upnp") = "", IPAddress.Broadcast, IPAddress.Parse(dd_ayar.GetValue("upnp"))), 1900)
        Receive = New Byte(4095) {} 'Receive data buffer
        Bulunan.SendTo(Encode, SendPoint) 'yayını gerçekleştirir

        BytesReceived = Bulunan.Receive(Receive) 'cihazlaradan yanıt bekler
        ' The reply is lowercased so the search for "location:" matches whatever case the device
        ' used.
        Expression = Encoding.ASCII.GetString(Receive, 0, BytesReceived).ToLowerInvariant 'Alınan veriyi ASCII olarak çözer

        If Expression.Contains("upnp:rootdevice") Then
          ' 9 is the length of "location:"; the text from there up to the next CR is the URL of
          ' the device description.
          Expression = Expression.Substring(Expression.IndexOf("location:") + 9)
          Expression = Expression.Substring(0, Expression.IndexOf(vbCr)).Trim()
          ' The default namespace is removed so the unprefixed XPath "root/device" can match.
          Expression = WebRequest(Expression, "").Replace("<root xmlns=""urn:schemas-upnp-org:device-1-0"">", "<root>")
          Dim Doc As New XmlDocument
          ' With no resolver, loading the description does not follow external references.
          Doc.XmlResolver = Nothing
          Doc.LoadXml(Expression)
          Dim Nary As XmlNode = Doc.SelectSingleNode("root/device")
          If Nary.SelectSingleNode("deviceType").InnerText.Contains("InternetGatewayDevice") Then
            ' The WAN connection device sits two deviceList levels down; the model, type and
            ' serial come from it, while the mac comes from the root device's UDN without "uuid:".
            Dim Modem As XmlNode = Nary.SelectSingleNode("deviceList/device/deviceList/device[deviceType='urn:schemas-upnp-org:device:WANConnectionDevice:1']")
            Dim Item As XmlElement = dd_network.CreateElement("device")
            Item.SetAttribute("grup", 0)
            Item.SetAttribute("model", Modem.SelectSingleNode("manufacturer").InnerText.Trim & " " & Modem.SelectSingleNode("friendlyName").InnerText.Trim)
            Item.SetAttribute("tür", Modem.SelectSingleNode("modelDescription").InnerText.Replace("WanConnectionDevice", "").Trim & " " & Modem.SelectSingleNode("modelNumber").InnerText.Trim)
            Item.SetAttribute("seri", Modem.SelectSingleNode("serialNumber").InnerText.Trim)
            Item.SetAttribute("mac", Nary.SelectSingleNode("UDN").InnerText.Trim.Replace("uuid:", ""))
            Groups.AppendChild(Item)
          End If
        End If
      Catch ex As Exception
        ' Any discovery failure is only traced; the adapter list below is still built, and Finally
        ' closes the socket.
        Trace.WriteLine(ex.ToString)
      Finally
        If Bulunan IsNot Nothing Then Bulunan.Close()
      End Try
      Trace.WriteLine("Ağ işlemleri")
      Dim Ethernet As NetworkInterface
      For Each Ethernet In NetworkInterface.GetAllNetworkInterfaces
        If AdapterCheck(Ethernet) Then
          Dim Mac As String = Ethernet.GetPhysicalAddress.ToString
          If Mac.Length > 0 Then
            Dim Builder As New StringBuilder
            ' PhysicalAddress gives hex with no separators; a colon follows each odd index except
            ' the last, so "001A2B3C4D5E" becomes "00:1A:2B:3C:4D:5E".
            For Index As Integer = 0 To Mac.Length - 1
              Builder.Append(Mac.Substring(Index, 1))
              If Index Mod 2 = 1 And Index < Mac.Length - 1 Then
                Builder.Append(":")
              End If
            Next
            Mac = Builder.ToString
          End If
          Dim Item As XmlElement = dd_network.CreateElement("device")
          Item.SetAttribute("grup", 1)
          Item.SetAttribute("model", Ethernet.Description)
          Item.SetAttribute("tür", Ethernet.NetworkInterfaceType.ToString)
          ' Speed is in bits per second, so 100000000 is stored as 100.
          Item.SetAttribute("hız", Ethernet.Speed / 1000000)
          Item.SetAttribute("mac", Mac)
          Groups.AppendChild(Item)
        End If
      Next
      ' eth_index.Tag holds the entry count; the index starts at 1 when any entry exists, and the
      ' down button is enabled only when there are at least two.
      Invoke(New MethodInvoker(Sub()
                                 eth_index.Tag = Groups.ChildNodes.Count
                                 If Groups.ChildNodes.Count > 0 Then
                                   eth_index.Text = 1
                                 End If
                                 If Groups.ChildNodes.Count > 1 Then
                                   eth_down.Enabled = True
                                 End If
                               End Sub))
    Catch ex As Exception
      bw_yükleme_hata = ex.ToString
    End Try
  End Sub

  Private Sub bw_yükleme_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bw_yükleme.RunWorkerCompleted
    ' Shows the worker error, with its full text, in the crash dialog.
    If bw_yükleme_hata IsNot Nothing Then
      ErrorDialog(Me, New Threading.ThreadExceptionEventArgs(New Exception(bw_yükleme_hata))) : Exit Sub
    End If
    ' dd_sürüm was filled by DllVersion on the loading worker.
    sdksürüm.Text = dd_lang("derleme") & ": " & dd_sürüm
    ' One edition reads the plain "post", "user", "pass" and "nick" keys; every other edition
    ' reads keys prefixed with dd_soft and "-". In both cases the saved password goes into
    ' up_pass.Tag rather than into the text box.
    If dd_soft = "blackbox" Then
      If dd_ayar.GetValue("post") = "lanlavio" Then
        up_lanlavio.Checked = True
        up_nick.ReadOnly = True
        up_fake.Visible = True
        up_nick.Text = dd_ayar.GetValue("user")
        up_pass.Tag = dd_ayar.GetValue("pass")
        valid.Visible = True
        valid.Tag = "http://go.validation.example/validate/" & dd_ayar.GetValue("nick")
        bar_validicon.Image = My.Resources.ok
        bar_valid.Visible = True
        bar_valid.Tag = valid.Tag
        bar_novalid.Visible = False
      Else
        up_anonim.Checked = True
        bar_validicon.Image = My.Resources.warning
        bar_valid.Visible = False
        bar_novalid.Visible = True
      End If
    Else
      up_lanlavio.Checked = True
      If dd_ayar.GetValue(dd_soft & "-post") = dd_soft Then
        up_nick.ReadOnly = True
        up_fake.Visible = True
        up_nick.Text = dd_ayar.GetValue(dd_soft & "-user")
        up_pass.Tag = dd_ayar.GetValue(dd_soft & "-pass")
        valid.Tag = "http://www.service-portal.example/e-service/blackbox.aspx?id=" & dd_ayar.GetValue(dd_soft & "-id")
        bar_validicon.Image = My.Resources.ok
        bar_valid.Visible = True
        bar_valid.Tag = valid.Tag
        bar_novalid.Visible = False
        bar_valid.Text = "Yüklendi"
        valid.Visible = True
      Else
        valid.Visible = False
        bar_validicon.Image = My.Resources.warning
        bar_valid.Visible = False
        bar_novalid.Visible = True
        bar_novalid.Text = "Yüklenmedi"
      End If
    End If
    ' Margin 0 removes the glass and Invalidate repaints with the control colour; setting
    ' MinimumSize before and after Size fixes the window at the designed size held in MaximumSize.
    If dd_render Then
      Trace.WriteLine("Gerçek pencere boyutuna geçiş")
      dd_margin = 0
      FitGlass()
      Invalidate()
      Controls.Remove(loading)
      MinimumSize = MaximumSize
      Size = MaximumSize
      MinimumSize = MaximumSize
      ' Centres on the primary screen; for a 1920-pixel-wide screen and an 800-pixel-wide form, x
      ' = 960 − 400 = 560.
      Location = New Point((Screen.PrimaryScreen.Bounds.Width / 2) - (Size.Width / 2), (Screen.PrimaryScreen.Bounds.Height / 2) - (Size.Height / 2))
      ControlBox = True
    End If
    ' The WMI worker showed the first disk before sensor_start had found the disk sensors.
    hdd_index_TextChanged(hdd_index, EventArgs.Empty)
    menü.Visible = True
    Tabs.Visible = True
    notify.Visible = True
    If dd_probe Then
      Dim Test As New probe
      Test.Show()
    End If
    ' The flags are set before the performance and web workers start.
    dd_first = True
    dd_loading = False
    bw_performans.RunWorkerAsync()
    bw_web.RunWorkerAsync()
    ' This suffix is added after the title that Load built, so it appears at the end.
    If dd_soft = "lorvarex" Then
      Me.Text = Me.Text & " (RMA Services Edition)"
    End If
  End Sub
End Class
