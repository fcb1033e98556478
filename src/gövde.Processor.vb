Imports System.Threading
Imports Microsoft.Win32

Partial Public Class gövde
    Inherits System.Windows.Forms.Form

    Friend WithEvents cpu_logo As System.Windows.Forms.PictureBox 'CPU logo
    Friend WithEvents cpu_core As System.Windows.Forms.ListView 'CPU core
    Friend WithEvents cpu_fsb_l As System.Windows.Forms.Label

    Friend WithEvents cpu_kullanım As System.Windows.Forms.TextBox
    Friend WithEvents cpu_oc As System.Windows.Forms.TextBox
    Friend WithEvents cpu_hız As System.Windows.Forms.TextBox
    Friend WithEvents cpu_max As System.Windows.Forms.TextBox
    Friend WithEvents cpu_rev As System.Windows.Forms.TextBox
    Friend WithEvents cpu_htlink As System.Windows.Forms.Label
    Friend WithEvents cpu_qpi As System.Windows.Forms.Label
    Friend WithEvents cpu_ısı As System.Windows.Forms.TextBox
    Friend WithEvents ram_modül As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Reloads every static processor field for the one-based index typed in cpu_index. A Tag of
    ''' Nothing stops it before any parsing, and an index of 0 or below changes nothing. CInt throws
    ''' on text that is not a number. The one-based value is then turned into the zero-based index
    ''' that every SDK call here takes, so a Text of "1" queries processor 0.
    ''' </summary>
    Private Sub cpu_index_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cpu_index.TextChanged
        If (cpu_index.Tag Is Nothing) Then
            Exit Sub
        End If

        Dim cpu_indx As Integer = CInt(cpu_index.Text)
        If (cpu_indx > 0) Then
            cpu_indx -= 1

            ' dd_win32 is assigned before the GetWin32String calls for Version and Revision
            ' further down in this method.
            dd_win32 = GetManagementObject("Win32_Processor", cpu_indx)
            ' Kept in a field because cpu_realtime passes it to OCDrawing as the stock clock it
            ' compares the live clock against.
            dd_cpumax = dd_sdk.ProcessorStockClockFrequency(cpu_indx)

            ' Kept in a field because the core loop at the end of this method and the one in
            ' cpu_realtime both run from 0 to dd_cpucore - 1, indexing cpu_core.Items directly.
            dd_cpucore = dd_sdk.ProcessorCoreCount(cpu_indx)
            DataBind(cpu_çekirdek, dd_cpucore)
            DataBind(cpu_thread, dd_sdk.ProcessorThreadCount(cpu_indx))

            Trace.WriteLine("CPU logo tespit")
            Dim cpu_logo_value As String = dd_sdk.ProcessorManufacturerName(cpu_indx)
            Dim cpu_aile_value As String = dd_sdk.ProcessorFamilyName(cpu_indx)
            Dim cpu_model_value As String = dd_sdk.ProcessorModelName(cpu_indx)
            ' Nothing becomes "", so the comparisons, Contains calls and resource lookups below
            ' work on a string.
            If (cpu_logo_value Is Nothing) Then cpu_logo_value = ""
            If (cpu_aile_value Is Nothing) Then cpu_aile_value = ""
            If (cpu_model_value Is Nothing) Then cpu_model_value = ""

            If (cpu_logo_value = "") Then
                ' When the SDK gives no manufacturer, the name is searched instead. AMD is tested
                ' second, so a name holding both words ends as "AMD".
                If (dd_sdk.ProcessorName(cpu_indx).IndexOf("Intel") >= 0) Then cpu_logo_value = "Intel"
                If (dd_sdk.ProcessorName(cpu_indx).IndexOf("AMD") >= 0) Then cpu_logo_value = "AMD"
            End If

            ' These blocks only switch the FSB label off and the HyperTransport or QPI label on.
            ' The lines after them make each label's Visible match its Enabled.
            If (cpu_logo_value = "AMD") Then
                cpu_fsb_l.Enabled = False
                cpu_htlink.Enabled = True
            End If

            If (cpu_model_value.Contains("Corei5") Or cpu_model_value.Contains("Corei7")) Then
                cpu_fsb_l.Enabled = False
                cpu_qpi.Enabled = True
            End If

            cpu_fsb_l.Visible = cpu_fsb_l.Enabled
            cpu_qpi.Visible = cpu_qpi.Enabled
            cpu_htlink.Visible = cpu_htlink.Enabled

            DataBind(cpu_model, dd_sdk.ProcessorName(cpu_indx))
            DataBind(cpu_fullname, dd_sdk.ProcessorSpecification(cpu_indx))

            Trace.WriteLine("CPU üretici: " & cpu_logo_value)
            Trace.WriteLine("CPU aile: " & cpu_aile_value)
            Trace.WriteLine("CPU model: " & cpu_model_value)
            Trace.Write("CPU logo: ")

            DataBind(cpu_üretici, cpu_logo_value)
            DataBind(cpu_family, cpu_aile_value)

            ' The image is cleared first so a failed lookup leaves no earlier logo. A resource
            ' named after the model wins, then one named after the manufacturer, and Tag records
            ' which key was used. For example, with no "Corei7" resource but an "Intel" one, the
            ' Intel image is shown and Tag becomes "Intel".
            cpu_logo.Image = Nothing
            If (My.Resources.ResourceManager.GetObject(cpu_model_value) Is Nothing) Then
                If (My.Resources.ResourceManager.GetObject(cpu_logo_value) IsNot Nothing) Then
                    cpu_logo.Image = CType(My.Resources.ResourceManager.GetObject(cpu_logo_value), Image)
                    cpu_logo.Tag = cpu_logo_value
                End If
            Else
                cpu_logo.Image = CType(My.Resources.ResourceManager.GetObject(cpu_model_value), Image)
                cpu_logo.Tag = cpu_model_value
            End If
            ' Finishes the "CPU logo: " trace line with the result of the lookup.
            If (cpu_logo.Image Is Nothing) Then
                Trace.WriteLine("Error")
            Else
                Trace.WriteLine("OK")
            End If

            DataBind(cpu_yapı, dd_sdk.ProcessorPackage(cpu_indx))
            DataBind(cpu_sürüm, GetWin32String("Version"))
            DataBind(cpu_rev, dd_sdk.ProcessorStepping(cpu_indx) & " - " & GetWin32String("Revision"))
            DataBind(cpu_komut, dd_sdk.ProcessorInstructionSet(cpu_indx))
            DataBind(cpu_code, dd_sdk.ProcessorCodeName(cpu_indx))
            ' The manufacturing process is multiplied by 1000 and rounded by CInt, so a value of
            ' 0.032 gives "32 nm".
            DataBind(cpu_nm, CInt(dd_sdk.ProcessorManufacturingProcess(cpu_indx) * 1000), " nm")

            DataBind(cpu_max, dd_cpumax, " MHz", "#0.00")

            Dim cache_count As Integer
            Dim cache_value As Double
            ' ProcessorCacheParameters is called four times: level 1 with the data and instruction
            ' types for the code and data boxes, then levels 2 and 3 with the unified type.
            dd_sdk.ProcessorCacheParameters(cpu_indx, 1, CPUIDSDK.CacheTypes.Data, cache_count, cache_value)
            DataBind(cpu_l1kod, cache_value, " KB", "#0")
            DataBind(cpu_l1kodx, cache_count)
            ' When cache_count is above 1 it is prefixed, giving text such as "4 x 32 KB"; a value
            ' of 1 leaves the plain size.
            If (cache_count > 1) Then cpu_l1kod.Text = cache_count & " x " & cpu_l1kod.Text

            dd_sdk.ProcessorCacheParameters(cpu_indx, 1, CPUIDSDK.CacheTypes.Instruction, cache_count, cache_value)
            DataBind(cpu_l1veri, cache_value, " KB", "#0")
            DataBind(cpu_l1verix, cache_count)
            If (cache_count > 1) Then cpu_l1veri.Text = cache_count & " x " & cpu_l1veri.Text

            dd_sdk.ProcessorCacheParameters(cpu_indx, 2, CPUIDSDK.CacheTypes.Unified, cache_count, cache_value)
            DataBind(cpu_l2, cache_value, " KB", "#0")
            DataBind(cpu_l2x, cache_count)
            If (cache_count > 1) Then cpu_l2.Text = cache_count & " x " & cpu_l2.Text

            dd_sdk.ProcessorCacheParameters(cpu_indx, 3, CPUIDSDK.CacheTypes.Unified, cache_count, cache_value)
            ' Level 3 is divided by 1024 so it shows in MB, unlike the KB boxes above: 8192
            ' becomes "8 MB", or "2 x 8 MB" when the count is 2.
            DataBind(cpu_l3, cache_value / 1024, " MB", "#0")
            DataBind(cpu_l3x, cache_count)
            If (cache_count > 1) Then cpu_l3.Text = cache_count & " x " & cpu_l3.Text

            ' Every row is first greyed out and filled with "-", so rows past the new processor's
            ' core count look inactive. Each item must already have sub-items 1 to 4.
            For Each item As ListViewItem In cpu_core.Items
                item.ForeColor = SystemColors.ScrollBar
                item.ImageIndex = 0
                item.SubItems(1).Text = "-"
                item.SubItems(2).Text = "-"
                item.SubItems(3).Text = "-"
                item.SubItems(4).Text = "-"
            Next

            ' Each active core gets performance-counter slot i + 2 with instance i, so core 0 uses
            ' slot 2. Slot 1 is taken by the memory counter in ram_start, and cpu_realtime reads
            ' slot 0 for overall usage.
            For i As Integer = 0 To dd_cpucore - 1

                CounterCreate(i + 2, "Processor", "% Processor Time", i)
                With cpu_core.Items(i)
                    .ImageIndex = 1
                    .ForeColor = SystemColors.ControlText
                    DataBind(.SubItems(4), dd_sdk.ProcessorCoreThreadCount(cpu_indx, i))
                End With
            Next
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the changing processor values. It reads cpu_index.Text without the Tag check, so
    ''' it expects a valid selection. It also relies on dd_cpumax and dd_cpucore from the last index
    ''' change.
    ''' </summary>
    Private Sub cpu_realtime()
        dd_dynamic.AppendLine("Dynamic CPU")
        Dim cpu_indx As Integer = CInt(cpu_index.Text) - 1

        CounterBind(cpu_kullanım, 0)
        ' Core 0's clock stands for the whole processor in the speed box and in the overclock
        ' comparison.
        Dim cpu_val As Single = dd_sdk.ProcessorCoreClockFrequency(cpu_indx, 0)
        DynamicDataBind(cpu_hız, cpu_val, " MHz", "#0.00")
        DynamicDataBind(cpu_çarpan, dd_sdk.ProcessorCoreClockMultiplier(cpu_indx, 0), " x", "#0.0")
        DynamicDataBind(cpu_saat, dd_sdk.ProcessorBusFrequency, " MHz", "#0.00")
        DynamicDataBind(cpu_fsb, dd_sdk.ProcessorRatedBusFrequency(cpu_indx), " MHz", "#0.00")
        OCDrawing(cpu_oc, cpu_val, dd_cpumax)

        dd_dynamic.AppendLine("Dynamic CPU Core")
        For i As Integer = 0 To dd_cpucore - 1
            With cpu_core.Items(i)
                DynamicDataBind(.SubItems(1), dd_sdk.ProcessorCoreClockFrequency(cpu_indx, i), " MHz", "#0.00")
                CounterBind(.SubItems(2), i + 2)
                DynamicDataBind(.SubItems(3), dd_sdk.ProcessorCoreTemperature(cpu_indx, i), " °C", "#0.0")
            End With
        Next

        ' The VCore sensor is tried first. If the box then reads "-", it falls back to the voltage
        ' ID with three decimals.
        DynamicDataBind(cpu_vcore, dd_sdk.HardwareMonitorSensorValue(CPUIDSDK.SensorTypes.VoltageVCore, 0, 0), " V", "#0.00")
        If (cpu_vcore.Text = "-") Then
            DynamicDataBind(cpu_vcore, dd_sdk.ProcessorVoltageID(cpu_indx), " V", "#0.000")
        End If

        ' One variable receives all three sensor readings. A reading is taken only when its sensor
        ' object exists; otherwise that box is left as it was.
        Dim sensor_value As Single
        If (sensor_cputmp IsNot Nothing) Then
            dd_sdk.HardwareMonitorSensorInfo(sensor_cputmp.Monitor, sensor_cputmp.Index, CPUIDSDK.SensorClasses.Temperature, Nothing, Nothing, sensor_value, Nothing, Nothing)
            DynamicDataBind(cpu_ısı, sensor_value, " °C", "#0.0")
        End If

        If (sensor_cpufan IsNot Nothing) Then
            dd_sdk.HardwareMonitorSensorInfo(sensor_cpufan.Monitor, sensor_cpufan.Index, CPUIDSDK.SensorClasses.Fan, Nothing, Nothing, sensor_value, Nothing, Nothing)
            DynamicDataBind(cpu_fan, sensor_value, " RPM", "#0")
        End If

        If (sensor_cputdp IsNot Nothing) Then
            dd_sdk.HardwareMonitorSensorInfo(sensor_cputdp.Monitor, sensor_cputdp.Index, CPUIDSDK.SensorClasses.Power, Nothing, Nothing, sensor_value, Nothing, Nothing)
            DynamicDataBind(cpu_tdp, sensor_value, " W", "#0")
        End If
    End Sub

    ''' <summary>
    ''' Moves to the next processor. Setting Text raises TextChanged, which reloads the static
    ''' fields. Tag holds the highest index, and reaching it disables this button.
    ''' </summary>
    Private Sub cpu_down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cpu_down.Click
        cpu_index.Text = CInt(cpu_index.Text) + 1
        If cpu_index.Text = cpu_index.Tag Then cpu_down.Enabled = False
        cpu_up.Enabled = True
    End Sub

    ''' <summary>
    ''' Moves to the previous processor through the same TextChanged reload, disabling this button
    ''' once the index reaches 1.
    ''' </summary>
    Private Sub cpu_up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cpu_up.Click
        cpu_index.Text = CInt(cpu_index.Text) - 1
        If CDbl(cpu_index.Text) = 1 Then cpu_up.Enabled = False
        cpu_down.Enabled = True

    End Sub

    ''' <summary>
    ''' Fills the static memory fields and creates the memory usage counter. It then prepares the
    ''' module selector, whose Tag becomes the upper bound of the module index.
    ''' </summary>
    Private Sub ram_start()

        Trace.WriteLine("RAM işlemleri")

        Dim ram_index_value As Integer
        Dim ram_usedslots As Integer
        Dim ram_slotmap As Integer
        Dim ram_maxmodule As Integer
        Dim ram_slots As Integer

        DataBind(ram_modül, dd_sdk.SPDModuleCount())
        ' Of the four values this fills in, only the slot total is shown here.
        dd_sdk.MemorySlotsConfig(ram_slots, ram_usedslots, ram_slotmap, ram_maxmodule)
        DataBind(ram_slot, ram_slots)
        DataBind(ram_boyut, dd_sdk.MemorySize(), " MB", "#0")
        DataBind(ram_kanal, dd_sdk.MemoryChannel().ToString())
        DataBind(ram_tür, dd_sdk.MemoryType().ToString())
        ' Counter slot 1 is used for memory, with an empty instance name.
        CounterCreate(1, "Memory", "% Committed Bytes In Use", "")

        DataBind(ram_cl, dd_sdk.MemoryCASLatency())
        DataBind(ram_rcd, dd_sdk.MemoryRAStoCASDelay())
        DataBind(ram_rp, dd_sdk.MemoryRASPrecharge())
        DataBind(ram_ras, dd_sdk.MemoryTRAS())
        DataBind(ram_rc, dd_sdk.MemoryTRC())
        DataBind(ram_cr, dd_sdk.MemoryCommandRate(), "T")

        ram_index_value = dd_sdk.SPDModuleCount()
        Trace.WriteLine("SPDModuleCount: " & ram_index_value)
        ram_index.Tag = ram_index_value
        ' With at least one module the first is selected, and moving down is enabled only when a
        ' second exists. With none, the index text is left unset.
        If (ram_index_value > 0) Then ram_index.Text = 1
        If (ram_index_value > 1) Then ram_down.Enabled = True

    End Sub

End Class
