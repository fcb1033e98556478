Imports System.Xml
Imports System.IO
Imports System.Web
Imports System.Text
Imports System.ComponentModel

Partial Public Class gövde
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves through every processor, memory module, video card, drive and adapter by setting each
    ''' index box, which reloads the controls through TextChanged. It collects label/value pairs
    ''' with TextCollect and restores each index afterward. A pair whose value is "---" opens a
    ''' group, and an empty pair closes it, as func_xml expects.
    ''' </summary>
    Private Sub func_txt()

        Trace.WriteLine("TXT veri dosyası oluşturma")

        dd_text = New System.Text.StringBuilder
        Dim cpu_i, cpu_core_i, ram_i, count As Integer
        Dim item_list As ListViewItem
        Dim vga_i, hdd_i, odd_i, eth_i As Integer

        ' The current processor number is saved so the view can be restored after the loop.
        Dim cpu_indexo As Integer = CInt(cpu_index.Text)
        For cpu_i = 1 To cpu_index.Tag

            ' Setting Text reloads the static data for processor cpu_i, including dd_cpucore,
            ' which bounds the core loop below.
            cpu_index.Text = cpu_i

            'İşlemci
            TextCollect(tab_cpu.Text & " # " & cpu_i, "---")
            TextCollect(cpu_model_l.Text, cpu_model.Text)
            TextCollect(cpu_code_l.Text, cpu_code.Text)
            TextCollect(cpu_nm_l.Text, cpu_nm.Text)
            TextCollect(cpu_yapı_l.Text, cpu_yapı.Text)
            TextCollect(cpu_sürüm_l.Text, cpu_sürüm.Text)
            TextCollect(cpu_rev_l.Text, cpu_rev.Text)
            TextCollect(cpu_komut_l.Text, cpu_komut.Text)
            TextCollect(cpu_çekirdek_l.Text, cpu_çekirdek.Text)
            TextCollect(cpu_thread_l.Text, cpu_thread.Text)
            TextCollect(cpu_l1kod_l.Text, cpu_l1kod.Text)
            TextCollect(cpu_l1veri_l.Text, cpu_l1veri.Text)
            TextCollect(cpu_l2_l.Text, cpu_l2.Text)
            TextCollect(cpu_l3_l.Text, cpu_l3.Text)
            TextCollect(cpu_max_l.Text, cpu_max.Text)
            TextCollect(cpu_hız_l.Text, cpu_hız.Text)
            TextCollect(cpu_oc_l.Text, cpu_oc.Text)
            TextCollect(cpu_kullanım_l.Text, cpu_kullanım.Text)
            TextCollect(cpu_çarpan_l.Text, cpu_çarpan.Text)
            TextCollect(cpu_saat_l.Text, cpu_saat.Text)
            TextCollect(cpu_fsb_l.Text, cpu_fsb.Text)
            TextCollect(cpu_vcore_l.Text, cpu_vcore.Text)
            TextCollect(cpu_tdp_l.Text, cpu_tdp.Text)
            TextCollect(cpu_fan_l.Text, cpu_fan.Text)
            TextCollect(cpu_ısı_l.Text, cpu_ısı.Text)
            TextCollect("", "")
            ' Core rows use 0-based numbers in the heading, while processors use 1-based numbers.
            For cpu_core_i = 0 To (dd_cpucore - 1)
                TextCollect(tab_cpu.Text & " # " & cpu_i & " / " & cpu_core.Columns(0).Text & " # " & cpu_core_i, "---")
                TextCollect(cpu_core.Columns(1).Text, cpu_core.Items(cpu_core_i).SubItems(1).Text)
                TextCollect(cpu_core.Columns(2).Text, cpu_core.Items(cpu_core_i).SubItems(2).Text)
                TextCollect(cpu_core.Columns(3).Text, cpu_core.Items(cpu_core_i).SubItems(3).Text)
                TextCollect(cpu_core.Columns(4).Text, cpu_core.Items(cpu_core_i).SubItems(4).Text)
                TextCollect("", "")
            Next

        Next
        cpu_index.Text = cpu_indexo

        'RAM
        TextCollect(tab_ram.Text, "---")
        TextCollect(ram_boyut_l.Text, ram_boyut.Text)
        TextCollect(ram_tür_l.Text, ram_tür.Text)
        TextCollect(ram_kanal_l.Text, ram_kanal.Text)
        TextCollect(ram_hız_l.Text, ram_hız.Text)
        TextCollect(ram_oran_l.Text, ram_oran.Text)
        TextCollect(ram_oc_l.Text, ram_oc.Text)
        TextCollect(ram_kullanım_l.Text, ram_kullanım.Text)
        TextCollect(ram_voltaj_l.Text, ram_voltaj.Text)
        TextCollect(ram_performans_l.Text, ram_performans.Text)
        ' The slot caption is split at "/" into two captions: the first labels the module count
        ' and the second the slot count. The caption must contain a "/", or index 1 throws.
        ' func_xml trims the spaces left by the split.
        TextCollect(ram_slot_l.Text.Split("/")(0), ram_modül.Text)
        TextCollect(ram_slot_l.Text.Split("/")(1), ram_slot.Text)
        TextCollect(ram_cl_l.Text, ram_cl.Text)
        TextCollect(ram_rcd_l.Text, ram_rcd.Text)
        TextCollect(ram_rp_l.Text, ram_rp.Text)
        TextCollect(ram_ras_l.Text, ram_ras.Text)
        TextCollect(ram_rc_l.Text, ram_rc.Text)
        TextCollect(ram_cr_l.Text, ram_cr.Text)
        TextCollect("", "")
        Dim ram_indexo As Integer = CInt(ram_index.Text)
        ' The Tag holds the SPD module count set in ram_start. With 0 modules the loop body never
        ' runs.
        For ram_i = 1 To ram_index.Tag
            ram_index.Text = ram_i
            TextCollect(ram_spd_g.Text & " # " & ram_i, "---")
            TextCollect(ram_kapasite_l.Text, ram_kapasite.Text)
            TextCollect(ram_spdtür_l.Text, ram_spdtür.Text)
            TextCollect(ram_bant_l.Text, ram_bant.Text)
            TextCollect(ram_max_l.Text, ram_max.Text)
            TextCollect(ram_dw_l.Text, ram_dw.Text)
            TextCollect(ram_yuva_l.Text, ram_yuva.Text)
            TextCollect(ram_üretici_l.Text, ram_üretici.Text)
            TextCollect(ram_üretim_l.Text, ram_üretim.Text)
            TextCollect(ram_parti_l.Text, ram_parti.Text)
            TextCollect(ram_seri_l.Text, ram_seri.Text)
            count = 0
            For Each item_list In ram_spd.Items
                count = count + 1
                ' Each SPD row is joined into one value from its text and six subitems separated
                ' by " - ", so every row needs at least seven columns.
                TextCollect("SPD # " & count, item_list.Text & " - " & item_list.SubItems(1).Text & " - " & item_list.SubItems(2).Text & " - " & item_list.SubItems(3).Text & " - " & item_list.SubItems(4).Text & " - " & item_list.SubItems(5).Text & " - " & item_list.SubItems(6).Text)
            Next
            TextCollect("", "")
        Next
        ram_index.Text = ram_indexo

        'Ekran
        Dim vga_indexo As Integer = CInt(vga_index.Text)
        For vga_i = 1 To vga_index.Tag
            vga_index.Text = vga_i
            TextCollect(tab_vga.Text & " # " & vga_i, "---")
            TextCollect(vga_üretici_l.Text, vga_üretici.Text)
            TextCollect(vga_seri_l.Text, vga_seri.Text)
            TextCollect(vga_model_l.Text, vga_model.Text)
            TextCollect(vga_arabirim_l.Text, vga_arabirim.Text)
            TextCollect(vga_ram_l.Text, vga_ramsize.Text)
            TextCollect(vga_bus_l.Text, vga_bus.Text)
            TextCollect(vga_gpu_l.Text, vga_gpu.Text)
            TextCollect(VideoProcessNodeLabel.Text, VideoProcessNode.Text)
            TextCollect(vga_transistor_l.Text, vga_transistor.Text)
            TextCollect(vga_ısı_l.Text, vga_ısı.Text)
            TextCollect(VideoDdrStandardLabel.Text, VideoDdrStandard.Text)
            TextCollect(vga_bandw_l.Text, vga_bandw.Text)
            TextCollect(vga_gpu_g.Text & " " & vga_gpumax_l.Text, vga_gpumax.Text)
            TextCollect(vga_gpu_g.Text & " " & vga_gpuhız_l.Text, vga_gpuhız.Text)
            TextCollect(vga_gpu_g.Text & " " & vga_gpuoc_l.Text, vga_gpuoc.Text)
            TextCollect(vga_shader_g.Text & " " & vga_shadermax_l.Text, vga_shadermax.Text)
            TextCollect(vga_shader_g.Text & " " & vga_shaderhız_l.Text, vga_shaderhız.Text)
            TextCollect(vga_shader_g.Text & " " & vga_shaderoc_l.Text, vga_shaderoc.Text)
            TextCollect(vga_ram_g.Text & " " & vga_rammax_l.Text, vga_rammax.Text)
            TextCollect(vga_ram_g.Text & " " & vga_ramhız_l.Text, vga_ramhız.Text)
            TextCollect(vga_ram_g.Text & " " & vga_ramoc_l.Text, vga_ramoc.Text)
            TextCollect(vga_profil_l.Text, vga_profil.Text)
            TextCollect(vga_watt_l.Text, vga_watt.Text)
            TextCollect(vga_directx_l.Text, vga_directx.Text)
            TextCollect(vga_opengl_l.Text, vga_opengl.Text)
            TextCollect(vga_pixel_l.Text, vga_pixel.Text)
            TextCollect(vga_vshader_l.Text, vga_vshader.Text)
            TextCollect(vga_scpu_l.Text, vga_scpu.Text)
            TextCollect(vga_texture_l.Text, vga_texture.Text)
            TextCollect(vga_raster_l.Text, vga_raster.Text)
            TextCollect(vga_flops_l.Text, vga_flops.Text)
            TextCollect(VideoPixelFillRateLabel.Text, VideoPixelFillRate.Text)
            TextCollect(vga_tfr_l.Text, vga_tfr.Text)
            TextCollect(vga_shader_l.Text, vga_shader.Text)
            TextCollect(vga_vertex_l.Text, vga_vertex.Text)
            TextCollect(vga_vpipe_l.Text, vga_vpipe.Text)
            TextCollect(vga_ffpipe_l.Text, vga_ffpipe.Text)
            TextCollect(vga_pipeline_l.Text, vga_pipeline.Text)
            TextCollect(vga_fan_l.Text, vga_fan.Text)
            TextCollect("", "")
        Next
        vga_index.Text = vga_indexo

        'Anakart
        TextCollect(mbo_üretici_l.Text, mbo_üretici.Text)
        TextCollect(mbo_model_l.Text, mbo_model.Text)
        TextCollect(mbo_bios_l.Text, mbo_bios.Text)
        TextCollect(mbo_kuzey_l.Text, mbo_kuzey.Text)
        TextCollect(mbo_güney_l.Text, mbo_güney.Text)
        TextCollect(mbo_slot_l.Text, mbo_slot.Text)
        TextCollect(mbo_12v_l.Text, mbo_12v.Text)
        TextCollect(mbo_3v_l.Text, mbo_3v.Text)
        TextCollect(mbo_5v_l.Text, mbo_5v.Text)
        TextCollect(mbo_5vsb_l.Text, mbo_5vsb.Text)
        TextCollect(mbo_ısı_l.Text, mbo_ısı.Text)
        TextCollect(mbo_fan_l.Text, mbo_fan.Text)
        TextCollect("", "")

        'Sabit Disk
        Dim hdd_indexo As Integer = CInt(hdd_index.Text)
        ' Setting each drive number reruns hdd_index_TextChanged, including the database lookup
        ' and sensor match.
        For hdd_i = 1 To hdd_index.Tag
            hdd_index.Text = hdd_i
            TextCollect(hdd_g.Text & " # " & hdd_i, "---")
            TextCollect(hdd_üretici_l.Text, hdd_üretici.Text)
            TextCollect(hdd_model_l.Text, hdd_model.Text)
            TextCollect(hdd_tür_l.Text, hdd_tür.Text)
            TextCollect(hdd_fw_l.Text, hdd_fw.Text)
            TextCollect(hdd_boyut_l.Text, hdd_boyut.Text)
            TextCollect(hdd_yapı_l.Text, hdd_yapı.Text)
            TextCollect(hdd_performans_l.Text, hdd_performans.Text)
            TextCollect(hdd_ısı_l.Text, hdd_ısı.Text)
            TextCollect("", "")
        Next
        hdd_index.Text = hdd_indexo

        'Optik Disk
        Dim odd_indexo As Integer = CInt(odd_index.Text)
        For odd_i = 1 To odd_index.Tag
            odd_index.Text = odd_i
            TextCollect(odd_g.Text & " # " & odd_i, "---")
            TextCollect(odd_model_l.Text, odd_model.Text)
            TextCollect(odd_tür_l.Text, odd_tür.Text)
            TextCollect("", "")
        Next
        odd_index.Text = odd_indexo

        'Ağ
        Dim eth_indexo As Integer = CInt(eth_index.Text)
        For eth_i = 1 To eth_index.Tag
            eth_index.Text = eth_i
            TextCollect(eth_g.Text & " # " & eth_i, "---")
            TextCollect(eth_model_l.Text, eth_model.Text)
            TextCollect(eth_tür_l.Text, eth_tür.Text)
            TextCollect(eth_hız_l.Text, eth_ortak.Text)
            TextCollect(eth_mac_l.Text, eth_mac.Text)
            TextCollect("", "")
        Next
        eth_index.Text = eth_indexo

        'İşletim Sistemi
        TextCollect("Windows", win_ad.Text & " " & win_sürüm.Text & " " & win_sp.Text)
        ' XP adds no score entries. Vista adds 13 and Win7 adds 30, so winsat_test must hold at
        ' least that many items.
        Select Case dd_windows
            Case WindowsType.XP

            Case WindowsType.Vista
                TextCollect(winsat_test.Items(0))
                TextCollect(winsat_test.Items(1))
                TextCollect(winsat_test.Items(2))
                TextCollect(winsat_test.Items(3))
                TextCollect(winsat_test.Items(4))
                TextCollect(winsat_test.Items(5))
                TextCollect(winsat_test.Items(6))
                TextCollect(winsat_test.Items(7))
                TextCollect(winsat_test.Items(8))
                TextCollect(winsat_test.Items(9))
                TextCollect(winsat_test.Items(10))
                TextCollect(winsat_test.Items(11))
                TextCollect(winsat_test.Items(12))
            Case WindowsType.Win7
                TextCollect(winsat_test.Items(0))
                TextCollect(winsat_test.Items(1))
                TextCollect(winsat_test.Items(2))
                TextCollect(winsat_test.Items(3))
                TextCollect(winsat_test.Items(4))
                TextCollect(winsat_test.Items(5))
                TextCollect(winsat_test.Items(6))
                TextCollect(winsat_test.Items(7))
                TextCollect(winsat_test.Items(8))
                TextCollect(winsat_test.Items(9))
                TextCollect(winsat_test.Items(10))
                TextCollect(winsat_test.Items(11))
                TextCollect(winsat_test.Items(12))
                TextCollect(winsat_test.Items(13))
                TextCollect(winsat_test.Items(14))
                TextCollect(winsat_test.Items(15))
                TextCollect(winsat_test.Items(16))
                TextCollect(winsat_test.Items(17))
                TextCollect(winsat_test.Items(18))
                TextCollect(winsat_test.Items(19))
                TextCollect(winsat_test.Items(20))
                TextCollect(winsat_test.Items(21))
                TextCollect(winsat_test.Items(22))
                TextCollect(winsat_test.Items(23))
                TextCollect(winsat_test.Items(24))
                TextCollect(winsat_test.Items(25))
                TextCollect(winsat_test.Items(26))
                TextCollect(winsat_test.Items(27))
                TextCollect(winsat_test.Items(28))
                TextCollect(winsat_test.Items(29))
        End Select

    End Sub

    ''' <summary>
    ''' Builds dd_dataxml from the fields func_txt collects: each "---" line opens a group, a blank
    ''' line closes it, every other line becomes an item. The client element holds the ids that a
    ''' file upload replaces.
    ''' </summary>
    Friend Sub func_xml()

        Trace.WriteLine("XML veri dosyası oluşturma")

        ' dd_textitems is cleared before func_txt refills it, so only pairs from this run are
        ' turned into XML.
        dd_textitems.Clear()
        func_txt()

        dd_dataxml = New XmlDocument
        dd_dataxml.AppendChild(dd_dataxml.CreateXmlDeclaration("1.0", "utf-8", Nothing))
        ' The tree is data > element named after dd_soft > client and hardware.
        Dim xml_soft As XmlNode = dd_dataxml.AppendChild(dd_dataxml.CreateElement("data")).AppendChild(dd_dataxml.CreateElement(dd_soft))
        Dim xml_client As XmlNode = xml_soft.AppendChild(dd_dataxml.CreateElement("client"))
        ' One dd_soft value reads the plain keys "id" and "hwmid". Any other value prefixes them
        ' with its name and a dash, so a value x reads "x-id".
        func_xmlitem(xml_client, "id", dd_ayar.GetValue(If(dd_soft = "blackbox", "", dd_soft & "-") & "id"))
        func_xmlitem(xml_client, "hwmid", dd_ayar.GetValue(If(dd_soft = "blackbox", "", dd_soft & "-") & "hwmid"))

        Dim xml_data As XmlNode = xml_soft.AppendChild(dd_dataxml.CreateElement("hardware"))
        Dim xml_group As XmlNode = xml_data
        ' For example, ("Processor # 1", "---") opens a group named "Processor # 1", ("Model",
        ' value) adds an item to it, and ("", "") returns to the hardware element, so later pairs
        ' without a heading go there.
        For Each line As String() In dd_textitems
            ' The empty-pair test comes first, so a blank line always closes the group rather than
            ' becoming an empty item.
            If line(0) = "" AndAlso line(1) = "" Then
                xml_group = xml_data
            ElseIf line(1) = "---" Then
                Dim group As XmlElement = xml_data.AppendChild(dd_dataxml.CreateElement("group"))
                group.SetAttribute("name", line(0).Trim)
                xml_group = group
            Else
                func_xmlitem(xml_group, line(0).Trim, line(1))
            End If
        Next

    End Sub

    ''' <summary>
    ''' Every value is stored as an item element with attributes key, type and value. The type is
    ''' always "str".
    ''' </summary>
    Private Sub func_xmlitem(ByVal parent As XmlNode, ByVal key As String, ByVal value As String)
        Dim item As XmlElement = parent.AppendChild(dd_dataxml.CreateElement("item"))
        item.SetAttribute("key", key)
        item.SetAttribute("type", "str")
        item.SetAttribute("value", value)
    End Sub

    Private Sub up_pass_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles up_pass.TextChanged

        ' Only the MD5 of the password is kept, in Tag. Login and saved settings use this value,
        ' not the typed text.
        up_pass.Tag = GetMD5(up_pass.Text)

    End Sub

    Private Sub up_anonim_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles up_anonim.CheckedChanged

        If up_anonim.Checked Then
            up_nick.Enabled = False
            up_nick.ReadOnly = False
            up_pass.Enabled = False
            ' The stored hash is emptied so an anonymous upload keeps no earlier password.
            up_pass.Tag = ""
            up_fake.Visible = False
        End If

    End Sub

    Private Sub up_lanlavio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles up_lanlavio.CheckedChanged

        If up_lanlavio.Checked Then
            up_nick.Enabled = True
            up_pass.Enabled = True
        End If

    End Sub

    Private Sub up_seç_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles up_seç.LinkClicked

        Trace.WriteLine("Yükleme dosyası seçme")

        open_file.DefaultExt = "dat"
        ' Only .dat files are offered, and the filter caption comes from the language table.
        open_file.Filter = dd_lang.Item("hwmfile") & "|*.dat"
        open_file.FileName = ""

        If open_file.ShowDialog() = Windows.Forms.DialogResult.OK Then
            up_adres.Text = open_file.FileName
            ' Choosing a file switches the upload to file mode, which bw_upload_DoWork checks
            ' through up_dosya.
            up_dosya.Checked = True
        End If

    End Sub

    Private Sub up_run_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles up_run.Click

        ' RunWorkerAsync throws if the worker is already running, so a second click during an
        ' upload does nothing.
        If (Not (bw_upload.IsBusy)) Then

            bw_upload.RunWorkerAsync()
            animasyon.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Runs off the UI thread. A user-facing message goes to dd_uploadmesaj, the server reply to
    ''' dd_uploadresult, and any exception text to bw_upload_hata. Each early Exit Sub leaves only
    ''' the message set.
    ''' </summary>
    Private Sub bw_upload_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bw_upload.DoWork

        Try


            Trace.WriteLine("Yükleme start")
            ' Both results are cleared so a message from a previous run is not reported again.
            dd_uploadmesaj = ""
            dd_uploadresult = ""
            Dim dd_data As String
            Dim dd_xml As New XmlDocument
            ' With no resolver, DTDs and external references in the loaded XML are not fetched.
            dd_xml.XmlResolver = Nothing

            If up_dosya.Checked Then

                Trace.WriteLine("Yükleme dosyası kontrol")

                If up_adres.Text = "" Then
                    dd_uploadmesaj = dd_lang.Item("upload_dosya")
                    Exit Sub
                End If

                If Not File.Exists(up_adres.Text) Then
                    dd_uploadmesaj = dd_lang.Item("upload_erişim")
                    Exit Sub
                End If

                Dim info_file As New IO.FileInfo(up_adres.Text)

                ' Files larger than 150000 bytes are refused before any login is attempted.
                If info_file.Length > 150000 Then
                    dd_uploadmesaj = dd_lang.Item("upload_boyut")
                    Exit Sub
                End If

            End If

            If up_lanlavio.Checked Then

                Trace.WriteLine("Üye yüklemesi; " & up_nick.Text)

                Dim login As New System.Text.StringBuilder
                login.Append("data[format]=xml")
                ' The username is URL-encoded, and the password field carries the stored hash from
                ' up_pass.Tag.
                login.Append("&" & "data[username]=" & HttpUtility.UrlEncode(up_nick.Text))
                login.Append("&" & "data[password]=" & up_pass.Tag)


                ' The login endpoint depends on dd_soft.
                If dd_soft = "cizgirma" Then
                    dd_data = WebRequest("http://id.example/api/partnerLogin", login.ToString)
                Else
                    dd_data = WebRequest("http://login.example/api/login", login.ToString)
                End If

                Trace.WriteLine("Oturum cevabı alındı")
                Trace.WriteLine(dd_data)

                ' Any reply containing "error" stops the upload. The three exact codes get their
                ' own messages, and any other such reply gets the unexpected-reply message.
                If dd_data.Contains("error") Then

                    Trace.WriteLine("Oturumda sunucu iletişim hatası")

                    Select Case dd_data
                        Case "error 01"
                            dd_uploadmesaj = dd_lang.Item("login_crash")
                            Exit Sub
                        Case "error 02"
                            dd_uploadmesaj = dd_lang.Item("login_server")
                            Exit Sub
                        Case "error 03"
                            dd_uploadmesaj = dd_lang.Item("login_response")
                            Exit Sub
                        Case Else
                            dd_uploadmesaj = dd_lang.Item("login_unexpected")
                            Exit Sub
                    End Select

                End If

                Dim dd_loginxml As New XmlDocument
                dd_loginxml.XmlResolver = Nothing
                dd_loginxml.LoadXml(dd_data)

                ' The success attribute is read as a number, and 1 means logged in. A missing
                ' attribute or malformed XML throws and ends up in bw_upload_hata.
                If (CDbl(dd_loginxml.DocumentElement.Attributes("success").Value) = 1) Then

                    Dim dd_account As XmlNode
                    dd_account = dd_loginxml.DocumentElement.SelectSingleNode("account")

                    Trace.WriteLine("Oturum başarılı")

                    ' One dd_soft value stores the account under plain keys, and any other stores
                    ' it under keys prefixed with its name. func_xml and the file path below read
                    ' the same keys.
                    If dd_soft = "blackbox" Then

                        dd_ayar.SetValue("post", "lanlavio")
                        dd_ayar.SetValue("user", up_nick.Text)
                        dd_ayar.SetValue("pass", up_pass.Tag)
                        dd_ayar.SetValue("hwmid", dd_account.Attributes("id").Value)
                        dd_ayar.SetValue("nick", dd_account.Attributes("nickname").Value)

                        ' Controls are set on the UI thread, as in the Invoke below.
                        Invoke(New MethodInvoker(Sub() valid.Visible = True))

                    Else

                        Dim dd_identifiers As XmlNode

                        dd_identifiers = dd_account.SelectSingleNode("identifiers")

                        dd_ayar.SetValue(dd_soft & "-post", dd_soft)
                        dd_ayar.SetValue(dd_soft & "-user", up_nick.Text)
                        dd_ayar.SetValue(dd_soft & "-pass", up_pass.Tag)
                        ' The identifier is chosen by its provider attribute. If it is absent, the
                        ' chained calls throw and the upload fails through the Catch.
                        dd_ayar.SetValue(dd_soft & "-id", dd_identifiers.SelectSingleNode("identifier[@provider='Çizgi RMA Services']").Attributes("id").Value)
                        dd_ayar.SetValue(dd_soft & "-hwmid", dd_account.Attributes("id").Value)
                        dd_ayar.SetValue(dd_soft & "-nick", dd_account.Attributes("nickname").Value)

                    End If


                    ' Controls are set on the UI thread: Mono's drawing library is not thread-safe.
                    Invoke(New MethodInvoker(Sub()
                                                 bar_validicon.Image = My.Resources.Resources.ok
                                                 bar_valid.Visible = True
                                                 bar_novalid.Visible = False
                                             End Sub))

                Else

                    Trace.WriteLine("Oturum başarısız")

                    dd_uploadmesaj = dd_lang.Item("login_fail")
                    Exit Sub

                End If

            Else

                Trace.WriteLine("Anonim yükleme")

                ' An anonymous upload wipes the stored account, so the client ids written below
                ' are read back as empty.
                dd_ayar.SetValue("post", "anonim")
                dd_ayar.SetValue("user", "")
                dd_ayar.SetValue("pass", "")
                dd_ayar.SetValue("hwmid", "")
                dd_ayar.SetValue("nick", "")

            End If


            If up_dosya.Checked Then

                Trace.WriteLine("Yükleme dosyası işlemleri")

                ' The file contents are decoded in the reverse order of the encoding used for the
                ' upload data below: URL decoding, then CreaDecode, then Base64 decoding.
                Dim dd_filestream As New StreamReader(up_adres.Text)
                dd_data = dd_filestream.ReadToEnd
                dd_filestream.Close()
                dd_data = HttpUtility.UrlDecode(dd_data)
                dd_data = CreaDecode(dd_data)
                dd_data = Base64Decode(dd_data)

                dd_xml.LoadXml(dd_data)

                ' The client element is found under an element named after the current dd_soft. A
                ' file made under another value finds none, and the next line throws.
                Dim dd_clientnode As XmlNode = dd_xml.SelectSingleNode("//" & dd_soft & "/client")
                Dim dd_element As XmlElement

                ' A missing id item is created, and its value is always replaced with the current
                ' account's id. The hwmid item below is handled the same way.
                dd_element = dd_clientnode.SelectSingleNode("item[@key='id']")
                If dd_element Is Nothing Then

                    dd_element = dd_clientnode.AppendChild(dd_xml.CreateElement("item"))
                    dd_element.SetAttribute("key", "id")
                    dd_element.SetAttribute("type", "str")

                End If
                dd_element.SetAttribute("value", dd_ayar.GetValue(If(dd_soft = "blackbox", "", dd_soft & "-") & "id"))

                dd_element = dd_clientnode.SelectSingleNode("item[@key='hwmid']")
                If dd_element Is Nothing Then

                    dd_element = dd_clientnode.AppendChild(dd_xml.CreateElement("item"))
                    dd_element.SetAttribute("key", "hwmid")
                    dd_element.SetAttribute("type", "str")

                End If
                dd_element.SetAttribute("value", dd_ayar.GetValue(If(dd_soft = "blackbox", "", dd_soft & "-") & "hwmid"))

            Else

                Trace.WriteLine("Yükleme XML derlemesi")

                ' func_xml runs on the UI thread because func_txt changes index boxes, which
                ' reloads controls through their TextChanged handlers.
                Invoke(New MethodInvoker(AddressOf func_xml))

                ' The built document is copied into dd_xml by reparsing its InnerXml, so both
                ' upload paths continue from dd_xml.
                dd_xml.LoadXml(dd_dataxml.InnerXml)

            End If


            Trace.WriteLine("Yükleme verisi")

            Dim dd_upload As New StringBuilder
            ' The id is the first processor's SDK id. The hash is the lowercased SHA-1 of a fixed
            ' prefix joined with that id.
            dd_upload.Append("id=" & dd_sdk.ProcessorID(0))
            dd_upload.Append("&hash=" & GetSHA1("API_HASH_SALT" & dd_sdk.ProcessorID(0)).ToLower)
            dd_upload.Append("&version=" & My.Application.Info.Version.ToString)
            ' The XML is Base64-encoded, then passed through CreaEncode, then URL-encoded. This is
            ' the mirror of the decoding applied to uploaded files above.
            dd_upload.Append("&data=" & HttpUtility.UrlEncode(CreaEncode(Base64Encode(dd_xml.InnerXml))))
            dd_upload.Append("&format=xml")
            ' The extra software field is sent for only one dd_soft value.
            If dd_soft = "cizgirma" Then dd_upload.Append("&software=cizgirma")

            ' The raw reply is kept in dd_uploadresult and traced, with no parsing here.
            dd_uploadresult = WebRequest("http://data.example/api", dd_upload.ToString)

            Trace.WriteLine("Yükleme yanıtı")
            Trace.WriteLine(dd_uploadresult)

        Catch ex As Exception
            ' Any failure, including XML or network errors, is kept as text in bw_upload_hata, and
            ' no exception leaves the worker.
            bw_upload_hata = ex.ToString
        End Try

    End Sub

End Class
