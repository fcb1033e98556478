' Fills the memory, mainboard and display-adapter tabs of the form with hardware data read through
' the SDK object and WMI. For RAM, ram_index holds a one-based module number and its Tag the
' module count. The up and down buttons step that number, and each change of its text rereads one
' module and rebuilds the ram_spd timing list from its standard, EPP and XMP profiles.
' ram_realtime and mbo_realtime refresh live values such as memory clock, bus ratio, voltages,
' temperature and fan speed. vga_start loads the graphics XML and sets up the adapter index in the
' same Tag-plus-Text way.
Imports System.Xml

Partial Public Class gövde
    Inherits System.Windows.Forms.Form

#Region "RAM Tab"

    Private Sub ram_index_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ram_index.TextChanged

        ' An unset Tag means the module count has not been stored yet, so text changes made before
        ' then are ignored.
        If ram_index.Tag Is Nothing Then Exit Sub

        ' The text is the one-based module number shown to the user, and CInt throws if it is not
        ' numeric. mod_sayac turns it into the zero-based index that every WMI and SDK call below
        ' expects; for example, text "2" gives index 1.
        Dim mod_say As Integer = CInt(ram_index.Text)
        Dim mod_sayac As Integer ' index için geçici sayaç

        If mod_say > 0 Then ' modul varsa
            mod_sayac = mod_say - 1

            ' The WMI object for this module is stored on modul, and the GetWin32String call that
            ' follows reads its property from that stored object.
            modul.dd_win32 = modul.GetManagementObject("Win32_PhysicalMemory", mod_sayac)

            ' Win32 Veriler
            ram_yuva.DataBind(modul.GetWin32String("DeviceLocator"))

            ' SPDModule Veriler
            ram_üretici.DataBind(modul.dd_sdk.SPDModuleManufacturer(mod_sayac))

            Dim week As Integer
            Dim year As Integer
            modul.dd_sdk.SPDModuleManufacturingDate(mod_sayac, year, week)
            ' Year is shown before week, each passed to ZeroAddForName with width 2.
            ram_üretim.DataBind(modul.ZeroAddForName(year, 2) & " / " & modul.ZeroAddForName(week, 2))

            ram_kapasite.DataBind(modul.dd_sdk.SPDModuleSize(mod_sayac), " MB", "#0")
            ram_spdtür.DataBind(modul.dd_sdk.SPDModuleType(mod_sayac).ToString)
            ram_bant.DataBind(modul.dd_sdk.SPDModuleSpecification(mod_sayac))
            ' The rated maximum frequency is kept in modul.dd_rammax as well as shown, so it stays
            ' available after this handler returns.
            modul.dd_rammax = modul.dd_sdk.SPDModuleMaxFrequency(mod_sayac)
            ram_max.DataBind(modul.dd_rammax, " MHz", "#0")
            ram_parti.DataBind(modul.dd_sdk.SPDModulePartNumber(mod_sayac))
            ram_seri.DataBind(modul.dd_sdk.SPDModuleSerialNumber(mod_sayac))
            ram_dw.DataBind(modul.dd_sdk.SPDModuleDataWidth(mod_sayac), " Bit")
            ' RAM SPD
            Dim profiles As Integer
            Dim çarpan As Double
            Dim cl As Double
            Dim freq As Double
            Dim voltaj As Double
            Dim timingrcd As Single
            Dim timingrp As Single
            Dim timingras As Single
            Dim timingrc As Single

            profiles = modul.dd_sdk.SPDModuleProfilesCount(mod_sayac)

            ' The base timings are read once per module and reused for every standard profile.
            ' Only the frequency factor changes from row to row.
            timingrcd = modul.dd_sdk.SPDModuleMinTRCD(mod_sayac)
            timingrp = modul.dd_sdk.SPDModuleMinTRP(mod_sayac)
            timingras = modul.dd_sdk.SPDModuleMinTRAS(mod_sayac)
            timingrc = modul.dd_sdk.SPDModuleMinTRC(mod_sayac)

            ' The list is cleared first so that moving to another module replaces its rows instead
            ' of adding to them.
            ram_spd.Items.Clear()

            Trace.WriteLine("SPDModule Profiles")
            ' With a profile count of 0 the loop does not run, and the list stays empty for this
            ' section.
            For j As Integer = 0 To profiles - 1

                Trace.WriteLine("Profiles " & CStr(j))
                modul.dd_sdk.SPDModuleProfileInfo(mod_sayac, j, freq, cl, voltaj)
                ' The factor is the profile frequency divided by 1000; for example, 800 MHz gives
                ' 0.8. MathSPD receives it with each timing.
                Try
                    çarpan = freq / 1000
                Catch ex As Exception
                    çarpan = 0
                End Try

                Trace.WriteLine("Profiles çarpan: " & CStr(çarpan))

                ' A new ListViewItem starts with one subitem for its own text. The six added here
                ' make SubItems(1) to (6) hold cl, trcd, trp, tras, trc and voltage.
                Dim ram_spd_item As New ListViewItem
                ram_spd_item.SubItems.Add("") ' 2 : cl
                ram_spd_item.SubItems.Add("") ' 3 : trcd
                ram_spd_item.SubItems.Add("") ' 4 : trp
                ram_spd_item.SubItems.Add("") ' 5 : tras
                ram_spd_item.SubItems.Add("") ' 6 : trc
                ram_spd_item.SubItems.Add("") ' 7 : v

                ram_spd_item.DataBind(freq, " MHz", "#0")
                ram_spd_item.SubItems(1).DataBind(cl)
                ram_spd_item.SubItems(2).DataBind(modul.MathSPD(timingrcd, çarpan))
                ram_spd_item.SubItems(3).DataBind(modul.MathSPD(timingrp, çarpan))
                ram_spd_item.SubItems(4).DataBind(modul.MathSPD(timingras, çarpan))
                ram_spd_item.SubItems(5).DataBind(modul.MathSPD(timingrc, çarpan))
                ram_spd_item.SubItems(6).DataBind(voltaj, " V", "#0.0")
                ram_spd_item.ImageIndex = 2

                ram_spd.Items.Add(ram_spd_item)

            Next

            ' RAM EPP
            Trace.WriteLine("SPDModule EPPProfiles")
            Dim epprevision As Double
            ' The EPP revision comes back through epprevision, and profiles is reused as this
            ' loop's bound.
            profiles = modul.dd_sdk.SPDModuleEPPProfilesCount(mod_sayac, epprevision)

            For j As Integer = 0 To profiles - 1

                Trace.WriteLine("EPPProfiles " & CStr(j))

                ' Each EPP profile supplies its own frequency, CL, timings and voltage, which
                ' overwrite the values left in the shared variables. Those variables still hold
                ' the last values when the XMP section starts.
                modul.dd_sdk.SPDModuleEPPProfileInfo(mod_sayac, j, freq, cl, timingrcd, timingras, timingrp, timingrc, voltaj)

                ' Profiles reporting frequency 0 add no row.
                If freq > 0 Then

                    Try
                        çarpan = freq / 1000
                    Catch ex As Exception
                        çarpan = 0
                    End Try

                    Trace.WriteLine("EPPProfiles çarpan: " & CStr(çarpan))

                    Dim ram_spd_item As New ListViewItem
                    ram_spd_item.SubItems.Add("") ' 2 : cl
                    ram_spd_item.SubItems.Add("") ' 3 : trcd
                    ram_spd_item.SubItems.Add("") ' 4 : trp
                    ram_spd_item.SubItems.Add("") ' 5 : tras
                    ram_spd_item.SubItems.Add("") ' 6 : trc
                    ram_spd_item.SubItems.Add("") ' 7 : v

                    ram_spd_item.DataBind(freq, " MHz", "#0")
                    ram_spd_item.SubItems(1).DataBind(cl)
                    ram_spd_item.SubItems(2).DataBind(modul.MathSPD(timingrcd, çarpan))
                    ram_spd_item.SubItems(3).DataBind(modul.MathSPD(timingrp, çarpan))
                    ram_spd_item.SubItems(4).DataBind(modul.MathSPD(timingras, çarpan))
                    ram_spd_item.SubItems(5).DataBind(modul.MathSPD(timingrc, çarpan))
                    ram_spd_item.SubItems(6).DataBind(voltaj, " V", "#0.0")
                    ram_spd_item.ImageIndex = 2

                    ram_spd.Items.Add(ram_spd_item)

                End If

            Next

            ' RAM XMP
            Trace.WriteLine("SPDModule XMPProfiles")
            Dim xmprevision As Integer
            profiles = modul.dd_sdk.SPDModuleXMPProfilesCount(mod_sayac, xmprevision)

            For j As Integer = 0 To profiles - 1

                Trace.WriteLine("XMPProfiles " & CStr(j))
                ' This call refreshes trcd, tras, trp and voltage but not trc. The row below
                ' therefore writes 0 in the trc column instead.
                modul.dd_sdk.SPDModuleXMPProfileInfo(mod_sayac, j, timingrcd, timingras, timingrp, voltaj, 0, 0)
                ' Each pass overwrites freq and cl, so the XMP row shows the last CL entry of
                ' the profile; a profile without CL entries adds no row.
                freq = 0
                For clN As Integer = 0 To modul.dd_sdk.SPDModuleXMPProfileCLCount(mod_sayac, j) - 1
                    modul.dd_sdk.SPDModuleXMPProfileCLInfos(mod_sayac, j, clN, freq, cl)
                Next

                If freq > 0 Then

                    Try
                        çarpan = freq / 1000
                    Catch ex As Exception
                        çarpan = 0
                    End Try

                    Trace.WriteLine("XMPProfiles çarpan: " & CStr(çarpan))

                    Dim ram_spd_item As New ListViewItem
                    ram_spd_item.SubItems.Add("") ' 2 : cl
                    ram_spd_item.SubItems.Add("") ' 3 : trcd
                    ram_spd_item.SubItems.Add("") ' 4 : trp
                    ram_spd_item.SubItems.Add("") ' 5 : tras
                    ram_spd_item.SubItems.Add("") ' 6 : trc
                    ram_spd_item.SubItems.Add("") ' 7 : v

                    ram_spd_item.DataBind(freq, " MHz", "#0")
                    ram_spd_item.SubItems(1).DataBind(cl)
                    ram_spd_item.SubItems(2).DataBind(modul.MathSPD(timingrcd, çarpan))
                    ram_spd_item.SubItems(3).DataBind(modul.MathSPD(timingrp, çarpan))
                    ram_spd_item.SubItems(4).DataBind(modul.MathSPD(timingras, çarpan))
                    ram_spd_item.SubItems(5).DataBind(0)
                    ram_spd_item.SubItems(6).DataBind(voltaj, " V", "#0.0")
                    ram_spd_item.ImageIndex = 2

                    ram_spd.Items.Add(ram_spd_item)

                End If

            Next

        End If

    End Sub

    ''' <summary>
    ''' Refreshes live RAM values: the memory clock, the memory-to-bus ratio text, the overclock
    ''' drawing, a usage counter and the DRAM voltage sensor.
    ''' </summary>
    Private Sub ram_realtime()

        modul.dd_dynamic.AppendLine("Dynamic RAM")

        Dim fsb As Integer
        ' The SDK clock is rounded to whole MHz, because the ratio arithmetic below works on
        ' integers.
        Dim m_sim As Integer = CInt(modul.dd_sdk.MemoryClockFrequency)
        Dim m_fsb As String

        ram_hız.DynamicDataBind(m_sim, " MHz", "#0")
        Dim buffer As Double
        Dim buffer2 As Double

        m_fsb = "-"
        fsb = CInt(modul.dd_sdk.ProcessorBusFrequency)
        ' Worked examples: with fsb 200 and m_sim 400, the remainder is 0, giving "1 : 2". With
        ' fsb 200 and m_sim 533, the difference 333 exceeds 200, so fsb becomes 333. The remainder
        ' of 533 by 333 is 200, giving CInt(1.665) to CInt(2.665), that is "2 : 3". With fsb 400
        ' and m_sim 200, the result is "2 : 1".
        Select Case fsb
            Case m_sim
                m_fsb = "1 : 1"
            Case Is < m_sim
                ' When fsb is 0 and the memory clock is positive, this step sets fsb to m_sim. The
                ' Mod below then never divides by zero, and the result is "1 : 1".
                If (m_sim - fsb) > fsb Then
                    fsb = m_sim - fsb
                End If
                buffer = m_sim Mod fsb
                If buffer = 0 Then
                    m_fsb = "1 : " & CInt(m_sim / fsb)
                Else
                    m_fsb = CInt(fsb / buffer) & " : " & CInt(m_sim / buffer)
                End If
            Case Is > m_sim
                ' The same guard covers m_sim 0 with a positive bus clock, so the Mod by m_sim is
                ' never a Mod by zero.
                If (fsb - m_sim) > m_sim Then
                    m_sim = fsb - m_sim
                End If
                buffer2 = fsb Mod m_sim
                If buffer2 = 0 Then
                    m_fsb = CInt(fsb / m_sim) & " : 1"
                Else
                    m_fsb = CInt(fsb / buffer2) & " : " & CInt(m_sim / buffer2)
                End If
        End Select

        ram_oran.DynamicDataBind(m_fsb)
        ' OCDrawing receives m_sim after the ratio step. That step replaces it with fsb minus
        ' m_sim when the bus clock is more than twice the memory clock.
        ram_oc.OCDrawing(m_sim, dd_rammax)
        ram_kullanım.CounterBind(1)

        ram_voltaj.DynamicDataBind(dd_sdk.HardwareMonitorSensorValue(CPUIDSDK.SensorTypes.VoltageDRAM, 0, 0), " V", "#0.00")

    End Sub

    Private Sub ram_down_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ram_down.Click
        ' Writing Text raises TextChanged, which reloads the newly selected module. The down
        ' button is disabled once the index equals the count stored in Tag.
        ram_index.Text = CInt(ram_index.Text) + 1
        If ram_index.Text = ram_index.Tag Then ram_down.Enabled = False
        ram_up.Enabled = True
    End Sub

    Private Sub ram_up_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ram_up.Click
        ram_index.Text = CInt(ram_index.Text) - 1
        ' Index 1 is the first module, so the up button is disabled there.
        If ram_index.Text = 1 Then ram_up.Enabled = False
        ram_down.Enabled = True
    End Sub

    Private Sub ram_performans_i_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ram_performans_i.Click
        Tabs.SelectedTab = tab_ram
    End Sub

#End Region

#Region "Mainboard Tab"

    ''' <summary>
    ''' Fills the mainboard tab and picks a vendor logo. Model, northbridge, southbridge and BIOS
    ''' each get their revision or date appended after the separate labels are bound.
    ''' </summary>
    Private Sub mbo_start()

        Trace.WriteLine("Anakart işlemleri")

        Dim sayac As Integer

        mbo_üretici.DataBind(dd_sdk.MainboardVendor)

        Trace.Write("Anakart logo: ")
        For sayac = 0 To dd_mbologo.Length - 1
            ' The bound vendor text is lowercased, dotless ı is changed to i, and two vendor names
            ' are mapped to the logo keys. The first dd_mbologo entry contained in the result
            ' wins, so the order of that array decides ties.
            If mbo_üretici.Text.ToLowerInvariant.Replace("ı", "i").Replace("hewlett-packard", "hp").Replace("sony", "vaio").Contains(dd_mbologo(sayac)) Then
                ' The resource name is "mbo_" plus the matched key, and Tag keeps the key itself.
                mbo_logo.Image = My.Resources.ResourceManager.GetObject("mbo_" & dd_mbologo(sayac))
                mbo_logo.Tag = dd_mbologo(sayac)
                Trace.WriteLine("mbo_" & dd_mbologo(sayac))
                Exit For
            End If
        Next
        ' This ends the "Anakart logo: " trace line when no key matched.
        If mbo_logo.Image Is Nothing Then Trace.WriteLine(" Error")

        mbo_model.DataBind(dd_sdk.MainboardModel)
        mbo_revision.DataBind(dd_sdk.MainboardRevision)
        mbo_model.Text = mbo_model.Text & " " & mbo_revision.Text

        mbo_kuzey.DataBind(dd_sdk.NorthBridgeVendor & " " & dd_sdk.NorthBridgeModel)
        mbo_kuzey_revision.DataBind(dd_sdk.NorthBridgeRevision)
        mbo_kuzey.Text = mbo_kuzey.Text & " " & mbo_kuzey_revision.Text

        mbo_güney.DataBind(dd_sdk.SouthBridgeVendor & " " & dd_sdk.SouthBridgeModel)
        mbo_güney_revision.DataBind(dd_sdk.SouthBridgeRevision)
        mbo_güney.Text = mbo_güney.Text & " " & mbo_güney_revision.Text

        mbo_slot.DataBind(GetWin32Slots)

        mbo_bios.DataBind(dd_sdk.BIOSVersion)
        mbo_bios_tarih.DataBind(dd_sdk.BIOSDate)
        mbo_bios.Text = mbo_bios.Text & " - " & mbo_bios_tarih.Text

    End Sub

    Private Sub mbo_realtime()

        modul.dd_dynamic.AppendLine("Dynamic MBO")

        Dim value_temp As Integer
        Dim value As Single

        ' value_temp starts at 0 and is passed for both trailing arguments of every voltage read.
        mbo_12v.DynamicDataBind(dd_sdk.HardwareMonitorSensorValue(CPUIDSDK.SensorTypes.VoltageP12V, value_temp, value_temp), " V", "#0.00")
        mbo_3v.DynamicDataBind(dd_sdk.HardwareMonitorSensorValue(CPUIDSDK.SensorTypes.Voltage33V, value_temp, value_temp), " V", "#0.00")
        mbo_5v.DynamicDataBind(dd_sdk.HardwareMonitorSensorValue(CPUIDSDK.SensorTypes.VoltageP5V, value_temp, value_temp), " V", "#0.00")
        mbo_5vsb.DynamicDataBind(dd_sdk.HardwareMonitorSensorValue(CPUIDSDK.SensorTypes.Voltage5VSB, value_temp, value_temp), " V", "#0.00")

        ' Temperature and fan reads happen only when the matching sensor object was found.
        ' Otherwise those labels are not refreshed, and value is shared by both reads.
        If Not sensor_mbotmp Is Nothing Then
            dd_sdk.HardwareMonitorSensorInfo(sensor_mbotmp.Monitor, sensor_mbotmp.Index, CPUIDSDK.SensorClasses.Temperature, Nothing, 0, value, 0, 0)
            mbo_ısı.DynamicDataBind(value, " °C", "#0")
        End If
        If Not sensor_mbofan Is Nothing Then
            dd_sdk.HardwareMonitorSensorInfo(sensor_mbofan.Monitor, sensor_mbofan.Index, CPUIDSDK.SensorClasses.Fan, Nothing, 0, value, 0, 0)
            mbo_fan.DynamicDataBind(value, " RPM", "#0")
        End If

    End Sub

#End Region

#Region "Display(VGA) Tab"

    ''' <summary>
    ''' Loads the graphics XML from resources into dd_gfxxml and stores the adapter count in
    ''' vga_index.Tag. Text becomes 1 only when at least one adapter exists, and setting it raises
    ''' TextChanged after Tag is already set. The down button is enabled only when there is more
    ''' than one adapter.
    ''' </summary>
    Private Sub vga_start()

        Trace.WriteLine("Ekran kartı işlemleri")

        dd_gfxxml = New XmlDocument
        dd_gfxxml.LoadXml(My.Resources.db_gfx)

        Dim say As Integer = dd_sdk.DisplayAdapterCount
        Trace.WriteLine("DisplayAdapterCount: " & CStr(say))

        vga_index.Tag = say
        If say > 0 Then vga_index.Text = 1
        If say > 1 Then vga_down.Enabled = True

    End Sub

#End Region

End Class
