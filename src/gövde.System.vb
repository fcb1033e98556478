Imports System.Text
Imports System.Threading
Imports System.Xml
Imports System.Management
Partial Public Class gövde
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs whenever the drive number changes: from hdd_down_Click and hdd_up_Click, and from the
    ''' loop in func_txt. Until the Tag holds the drive count, changes are ignored.
    ''' </summary>
    Private Sub hdd_index_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hdd_index.TextChanged
        If hdd_index.Tag Is Nothing Then Exit Sub

        ' The text converts implicitly, so non-numeric text throws here. The box shows a 1-based
        ' number, and WMI is queried with i - 1.
        Dim i As Integer = hdd_index.Text
        If i > 0 Then
            ' dd_win32 must point at this drive before the GetWin32String and GetWin32Integer
            ' calls below read from it.
            dd_win32 = GetManagementObject("Win32_DiskDrive", i - 1)
            Dim model As String = GetWin32String("Model")
            ' dd_hddxml is loaded in odd_start, so that must run before a drive number is set. The
            ' lookup is an exact match of the WMI model string against the model attribute.
            dd_hdd = dd_hddxml.SelectSingleNode("/hdd/item[@model='" + model + "']")
            ' With no database entry, only the WMI-derived size and model are shown and the other
            ' fields read "-".
            If dd_hdd Is Nothing Then
                DataBind(hdd_üretici, "-")
                DataBind(hdd_seri, "-")
                DataBind(hdd_model, model)

                ' Size is in bytes and is divided by 1024 three times, e.g. 500107862016 bytes
                ' shows as "465.76 GB".
                DataBind(hdd_boyut, GetWin32Integer("Size") / 1024 / 1024 / 1024, " GB", "#0.00")
                DataBind(HddCapacity, "-")
                DataBind(hdd_yapı, "-")
                DataBind(hdd_arabirim, "-")
                DataBind(hdd_performans, "-")
                DataBind(hdd_bellek, "-")
                DataBind(hdd_seek, "-")
            Else
                DataBind(hdd_üretici, dd_hdd.Attributes.ItemOf("manufacturer"))
                DataBind(hdd_seri, dd_hdd.Attributes.ItemOf("series"))
                DataBind(hdd_model, model)

                DataBind(hdd_boyut, GetWin32Integer("Size") / 1024 / 1024 / 1024, " GB", "#0.00")
                DataBind(HddCapacity, dd_hdd.Attributes.ItemOf("size"), " GB", "#0")
                ' The database size comes first and the WMI size follows in brackets, e.g. "500 GB
                ' (465.76 GB)".
                hdd_boyut.Text = HddCapacity.Text & " (" & hdd_boyut.Text & ")"
                DataBind(hdd_yapı, dd_hdd.Attributes.ItemOf("form"))
                DataBind(hdd_arabirim, dd_hdd.Attributes.ItemOf("interface"))
                ' hdd_yapı ends up showing form and interface together, while hdd_arabirim keeps
                ' only the interface.
                hdd_yapı.Text = hdd_yapı.Text & " - " & hdd_arabirim.Text
                DataBind(hdd_performans, dd_hdd.Attributes.ItemOf("rpm"), " RPM")
                DataBind(hdd_bellek, dd_hdd.Attributes.ItemOf("cahce"), " MB")
                DataBind(hdd_seek, dd_hdd.Attributes.ItemOf("seek"), " msec")
                ' hdd_performans is rebuilt from the three boxes bound just above, so those binds
                ' must come first.
                hdd_performans.Text = hdd_performans.Text & " - " & hdd_bellek.Text & " - " & hdd_seek.Text
            End If
            DataBind(hdd_tür, GetWin32String("MediaType"))
            DataBind(hdd_fw, GetWin32String("FirmwareRevision"))

            ' sensor_hddtmp is cleared first so a sensor matched for a previous drive is not kept.
            ' The first sensor whose Name occurs inside the model string is used.
            If sensor_hdd IsNot Nothing Then
                sensor_hddtmp = Nothing
                For Each s As sensor In sensor_hdd
                    If model.Contains(s.Name) Then
                        sensor_hddtmp = s
                        Exit For
                    End If
                Next
            End If

            ' The temperature box is reset to "-" here, and hdd_realtime overwrites it only when a
            ' sensor matched.
            If sensor_hdd IsNot Nothing Then
                DataBind(hdd_ısı, "-")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the matched drive sensor after the SDK refresh in bw_performans_DoWork. With no match,
    ''' the box keeps the "-" set on drive change.
    ''' </summary>
    Private Sub hdd_realtime()
        Dim rt As Single
        If sensor_hddtmp IsNot Nothing Then
            dd_sdk.HardwareMonitorSensorInfo(sensor_hddtmp.Monitor, sensor_hddtmp.Index, CPUIDSDK.SensorClasses.Temperature, Nothing, Nothing, rt, Nothing, Nothing)
            DynamicDataBind(hdd_ısı, rt, " °C", "#0")
        End If
    End Sub

    Private Sub hdd_down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hdd_down.Click
        ' Setting Text raises hdd_index_TextChanged, which reloads the drive.
        hdd_index.Text = CInt(hdd_index.Text) + 1
        ' The text is compared with the drive count stored in Tag, so the button is disabled on
        ' the last drive.
        If hdd_index.Text = hdd_index.Tag Then
            hdd_down.Enabled = False
        End If
        hdd_up.Enabled = True
    End Sub

    Private Sub hdd_up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hdd_up.Click
        hdd_index.Text = CInt(hdd_index.Text) - 1
        ' Drive 1 is the first, so stepping up stops there.
        If hdd_index.Text = 1 Then
            hdd_up.Enabled = False
        End If
        hdd_down.Enabled = True
    End Sub

    ''' <summary>
    ''' Also loads the drive database that hdd_index_TextChanged queries, so this must run before
    ''' any drive number is set.
    ''' </summary>
    Private Sub odd_start()
        Trace.WriteLine("Optik işlemleri")

        dd_hddxml = New XmlDocument
        dd_hddxml.LoadXml(My.Resources.db_hdd)

        Dim c As Integer
        Dim mc As ManagementClass = GetManagementClass("Win32_CDROMDrive")
        ' Any failure while counting drives leaves the count at 0, so no drive number is set and
        ' nothing loads.
        Try
            c = mc.GetInstances.Count
        Catch ex As Exception
            c = 0
        End Try
        Trace.WriteLine("ODDCount: " & c)
        ' Tag is set before Text so odd_index_TextChanged does not skip the first load.
        ' Down-stepping is enabled only from two drives.
        odd_index.Tag = c
        If c > 0 Then
            odd_index.Text = 1
        End If
        If c > 1 Then
            odd_down.Enabled = True
        End If
    End Sub

    Private Sub odd_index_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles odd_index.TextChanged
        If odd_index.Tag Is Nothing Then Exit Sub

        Dim i As Integer = odd_index.Text
        If i > 0 Then
            ' Converts the 1-based box number to the 0-based WMI index. dd_win32 must be set
            ' before the reads below.
            dd_win32 = GetManagementObject("Win32_CDROMDrive", i - 1)
            DataBind(odd_model, GetWin32String("Name"))
            DataBind(odd_tür, GetWin32String("MediaType"))
            DataBind(odd_revision, GetWin32String("MfrAssignedRevisionLevel"))
            ' The revision is folded into the type box as "type / revision".
            odd_tür.Text = odd_tür.Text & " / " & odd_revision.Text
        End If
    End Sub

    Private Sub odd_down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles odd_down.Click
        odd_index.Text = CInt(odd_index.Text) + 1
        If odd_index.Text = odd_index.Tag Then
            odd_down.Enabled = False
        End If
        odd_up.Enabled = True
    End Sub

    Private Sub odd_up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles odd_up.Click
        odd_index.Text = CInt(odd_index.Text) - 1
        If odd_index.Text = 1 Then
            odd_up.Enabled = False
        End If
        odd_down.Enabled = True
    End Sub

    Private Sub eth_index_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eth_index.TextChanged
        If eth_index.Tag Is Nothing Then Exit Sub

        Dim i As Integer = eth_index.Text
        If i > 0 Then
            ' Each child of the dd_network root is one adapter, in display order. Number 1 reads
            ' the first child.
            Dim eth As XmlNode = dd_network.DocumentElement.ChildNodes(i - 1)
            ' Two labels share one spot, and BringToFront decides which caption shows. Group "0"
            ' shows the seri attribute in eth_ortak, and any other group shows the hız attribute
            ' as a speed in MBit/s.
            If eth.Attributes.ItemOf("grup").Value = 0 Then
                eth_seri_l.BringToFront()
                DataBind(eth_model, eth.Attributes.ItemOf("model").Value)
                DataBind(eth_tür, eth.Attributes.ItemOf("tür").Value)
                DataBind(eth_ortak, eth.Attributes.ItemOf("seri").Value)
                DataBind(eth_mac, eth.Attributes.ItemOf("mac").Value)
            Else
                eth_hız_l.BringToFront()
                DataBind(eth_model, eth.Attributes.ItemOf("model").Value)
                DataBind(eth_tür, eth.Attributes.ItemOf("tür").Value)
                DataBind(eth_ortak, eth.Attributes.ItemOf("hız").Value, " MBit/s", "#0")
                DataBind(eth_mac, eth.Attributes.ItemOf("mac").Value)
            End If
        End If
    End Sub

    Private Sub eth_down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eth_down.Click
        ' Setting Text raises eth_index_TextChanged, and the Tag comparison disables the button on
        ' the last adapter.
        eth_index.Text = CInt(eth_index.Text) + 1
        If eth_index.Text = eth_index.Tag Then
            eth_down.Enabled = False
        End If
        eth_up.Enabled = True
    End Sub

    Private Sub eth_up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eth_up.Click
        eth_index.Text = CInt(eth_index.Text) - 1
        If eth_index.Text = 1 Then
            eth_up.Enabled = False
        End If
        eth_down.Enabled = True
    End Sub

    ''' <summary>
    ''' Each run does a single refresh cycle. bw_performans_RunWorkerCompleted starts the next one,
    ''' which makes the loop.
    ''' </summary>
    Private Sub bw_performans_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bw_performans.DoWork
        Try
            ' Milliseconds between cycles. 0 means no pause, and -1 means the loop is not
            ' restarted.
            Dim iRefresh As Integer = dd_ayar.GetValue("refresh")

            ' Her seferinde refresh ile anlık verileri dynamic klasörüne atıyoruz
            dd_dynamic = New StringBuilder
            dd_dynamic.AppendLine("Refresh")

            ' The SDK data is refreshed before performans_show reads it, so every display in a
            ' cycle sees the same snapshot.
            dd_sdk.RefreshInformation()
            ' The readings are shown on the UI thread: Mono's drawing library is not thread-safe.
            Invoke(New MethodInvoker(AddressOf performans_show))

            ' Küçük bir uyku ki, tüm uğraşılar bu camların ardından seyredilsin
            If iRefresh > 0 Then
                ' The pause comes after the display, so one cycle lasts the work time plus
                ' iRefresh.
                Thread.Sleep(iRefresh)
            End If
        Catch ex As Exception
            ' The exception is kept as text and reported from bw_performans_RunWorkerCompleted, on
            ' the UI thread, after the worker ends.
            bw_performans_hata = ex.ToString
        End Try
    End Sub

    ''' <summary>
    ''' The first call fills every tab once. Later calls update only the visible tab, plus the
    ''' gadget when enabled.
    ''' </summary>
    Private Sub performans_show()
        Dim iRefresh As Integer = dd_ayar.GetValue("refresh")
        ' Standart birimlerdeki (voltaj, sıcaklık, fan, bellek, v.s) bilgileri CPUIDSDK üzerinden denetlenmektedir.
        ' Sensörler fiziki olarak değiştirilemediği için sadece ilk defa ekranda gösterilecek tanımları yapmak yeterlidir.
        If dd_first Then
            cpu_realtime()
            ram_realtime()
            vga_realtime()
            mbo_realtime()
            hdd_realtime()
            ' dd_first is cleared only after all five realtime methods have run once.
            dd_first = False

            ' İlk açılış süresini görebilmek için
            Trace.WriteLine(dd_dynamic.ToString)

        Else
            ' Ana gövdede bulunan TABLAR hangisi aktif ise sadece onda değişecek veriler çekiliyor.
            ' Herkes her zaman çekilmek zorunda değil
            Select Case Tabs.SelectedTab.Name
                Case "tab_cpu"
                    cpu_realtime()
                Case "tab_ram"
                    ram_realtime()
                Case "tab_vga"
                    vga_realtime()
                Case "tab_system"
                    mbo_realtime()
                    hdd_realtime()
            End Select

            ' Eğer gadget aktif ise gadget'ı tazele
            If dd_ayar.GetValue("gadget") = "ok" Then
                gadget_realtime()
            End If
        End If

        ' Refresh durumunu menüde işaretle
        Select Case iRefresh
            ' Each preset delay checks its menu entry: -1 off, 5000 slow, 1500 normal, 500 fast, 0
            ' real time. Any other value checks nothing.
            Case -1
                menü_refresh_kapalı.Checked = True
            Case 5000
                menü_refresh_yavaş.Checked = True
            Case 1500
                menü_refresh_normal.Checked = True
            Case 500
                menü_refresh_hızlı.Checked = True
            Case 0
                menü_refresh_gerçek.Checked = True
        End Select
    End Sub

    Private Sub bw_performans_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bw_performans.RunWorkerCompleted
        ' dd_close lets the form close only once the worker has finished.
        If dd_close Then
            Me.Close()
        Else
            ' Tüm işler öldükten sonra hataları ver
            If bw_performans_hata IsNot Nothing Then
                ' The dynamic trace shows which step of the last cycle ran before the failure.
                Trace.WriteLine(dd_dynamic.ToString)
                Dim dd_hata As New Exception(bw_performans_hata)
                bw_performans_hata = Nothing
                ' Exit Sub stops the refresh loop after an error, because the worker is not
                ' restarted.
                ErrorDialog(Me, New Threading.ThreadExceptionEventArgs(dd_hata)) : Exit Sub
            End If
            ' The refresh value is read again, so a menu change made during the cycle takes effect
            ' here.
            If dd_ayar.GetValue("refresh") > -1 Then
                bw_performans.RunWorkerAsync()
            End If
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all six down buttons. sender is accessed late-bound, and the enabled
    ''' state picks between the two arrow images.
    ''' </summary>
    Private Sub down_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
 Handles eth_down.EnabledChanged, hdd_down.EnabledChanged, ram_down.EnabledChanged, cpu_down.EnabledChanged, vga_down.EnabledChanged, odd_down.EnabledChanged
        If sender.Enabled = True Then
            sender.Image = My.Resources.downa
        Else
            sender.Image = My.Resources.downb
        End If
    End Sub

    ''' <summary>
    ''' Same as down_EnabledChanged, using the up arrow images.
    ''' </summary>
    Private Sub up_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
 Handles eth_up.EnabledChanged, hdd_up.EnabledChanged, ram_up.EnabledChanged, cpu_up.EnabledChanged, vga_up.EnabledChanged, odd_up.EnabledChanged
        If sender.Enabled = True Then
            sender.Image = My.Resources.upa
        Else
            sender.Image = My.Resources.upb
        End If
    End Sub

End Class
