' Fills the graphics tab of the main form for the adapter picked by a 1-based index box, and sets
' up the disk index for the HDD tab. Changing vga_index (directly or through the up/down buttons)
' runs the loader, which reads WMI and the CPUID SDK, picks at most one entry from the graphics
' XML database into the shared dd_gfx, and binds the static fields. vga_realtime then reads live
' clocks and, when dd_gfx was found, multiplies them by per-clock factors from that entry, so it
' depends on the loader having run for the same index. Write and WriteLine here are the imported
' Trace methods, used as a progress log.
Imports System.Diagnostics.Trace

Partial Public Class gövde
    Inherits System.Windows.Forms.Form

#Region " VGA "
    'ekran kartı offset bilgisi
    Private Sub vga_index_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vga_index.TextChanged
        ' Text changes made while the adapter count is not yet stored in Tag are ignored, so
        ' nothing is loaded before the range is known.
        If vga_index.Tag Is Nothing Then Exit Sub
        Dim VGAIndexInt As Integer = CInt(vga_index.Text)
        ' The box is 1-based while the SDK and WMI are 0-based, so "2" selects adapter 1, and zero
        ' or less loads nothing.
        If VGAIndexInt > 0 Then
            VGAIndexInt -= 1
            ' The database row of the adapter shown before must not carry over to this one.
            dd_gfx = Nothing

            'win32 vga bilgisi alınıyor
            dd_win32 = GetManagementObject("Win32_VideoController", VGAIndexInt)

            'sdk vga bilgisi
            Dim VGAModel As String = dd_sdk.DisplayAdapterName(VGAIndexInt)
            ' When the SDK has no name for this adapter, the WMI Name property is used instead.
            If VGAModel = "" Then VGAModel = GetWin32String("Name")

            'sdk bus, link bilgisi
            Dim VGABusType As CPUIDSDK.BusTypes
            Dim VGALink As Integer
            ' Both values are filled by reference and are reused later for the interface text and
            ' to narrow the database lookup.
            dd_sdk.GraphicBusLinkParameters(VGABusType, VGALink)
            WriteLine("BusTypes: " & VGABusType.ToString)
            WriteLine("Link: " & VGALink)

            'vga logo işlemleri
            Write("VGA logo: ")
            ' The logo is cleared first, so an adapter that matches no brand shows no image and
            ' the log records "Error".
            vga_logo.Image = Nothing
            Dim VGAMarka As String = "-"
            ' The brand is stripped from the model, e.g. "NVIDIA GeForce 8800 GT" becomes "GeForce
            ' 8800 GT", and that stripped text is the key matched against the model attribute
            ' below.
            If VGAModel.Contains("NVIDIA") Then
                VGAMarka = "NVIDIA"
                VGAModel = VGAModel.Replace(VGAMarka, "").Trim
                If VGAModel.Contains("GeForce") Then
                    vga_logo.Image = My.Resources.gfx_geforce
                    vga_logo.Tag = "gfx_geforce"
                ElseIf VGAModel.Contains("Quadro FX") Then
                    vga_logo.Image = My.Resources.gfx_qudrofx
                    vga_logo.Tag = "gfx_qudrofx"
                Else
                    vga_logo.Image = My.Resources.gfx_nvidia
                    vga_logo.Tag = "gfx_nvidia"
                End If
            ElseIf (VGAModel.Contains("ATI") Or VGAModel.Contains("RADEON") Or VGAModel.Contains("Radeon")) Then
                ' Adapters matched only by "RADEON" or "Radeon" also get the ATI brand; only the
                ' literal "ATI" is removed from the model.
                VGAMarka = "ATI"
                VGAModel = VGAModel.Replace(VGAMarka, "").Trim
                vga_logo.Image = My.Resources.gfx_ati
                vga_logo.Tag = "gfx_ati"
            End If
            If (vga_logo.Image Is Nothing) Then WriteLine("Error") Else WriteLine("OK")

            'bellek miktarı sdk ile kontrol ediliyor, olmadıysa wmi kullanılıyor
            Dim VGAMemory As Integer
            dd_sdk.DisplayAdapterMemorySize(VGAIndexInt, VGAMemory)
            ' WMI AdapterRAM is in bytes and is divided twice by 1024 to get MB, e.g. 268435456
            ' gives 256.
            If VGAMemory < 1 Then VGAMemory = GetWin32Integer("AdapterRAM") / 1024 / 1024

            'vga xml offset bilgisi alınmaya çalışılıyor
            DataBind(vga_üretici, VGAMarka)
            DataBind(vga_model, VGAModel)
            ' The lookup narrows in steps: model alone, then model plus GPU code name, then model
            ' plus bus interface; each step runs only while more than one entry still matches, and
            ' dd_gfx is set only when exactly one remains.
            Dim VGANode As System.Xml.XmlNodeList = dd_gfxxml.SelectNodes("/gfx/item[@model='" & VGAModel & "']")
            If VGANode.Count = 1 Then dd_gfx = VGANode(0)
            If (dd_gfx Is Nothing) And (VGANode.Count > 1) Then
                VGANode = dd_gfxxml.SelectNodes("/gfx/item[@model='" & VGAModel & "' and @gpu='" & dd_sdk.DisplayAdapterCodeName(VGAIndexInt) & "']")
                If VGANode.Count = 1 Then dd_gfx = VGANode(0)
            End If
            If (dd_gfx Is Nothing) And (VGANode.Count > 1) Then
                Select Case VGABusType
                    Case CPUIDSDK.BusTypes.PCIE
                        VGANode = dd_gfxxml.SelectNodes("/gfx/item[@model='" & VGAModel & "' and contains(@interface,'PCI-E')]")
                        If VGANode.Count = 1 Then dd_gfx = VGANode(0)
                    Case CPUIDSDK.BusTypes.AGP
                        VGANode = dd_gfxxml.SelectNodes("/gfx/item[@model='" & VGAModel & "' and contains(@interface,'AGP')]")
                        If VGANode.Count = 1 Then dd_gfx = VGANode(0)
                        If (dd_gfx Is Nothing) And (VGANode.Count > 1) Then
                            ' For AGP the link width picks the exact interface, e.g. a link of 8
                            ' looks for 'AGP 8X'.
                            VGANode = dd_gfxxml.SelectNodes("/gfx/item[@model='" & VGAModel & "' and @interface = 'AGP " & VGALink & "X']")
                            If VGANode.Count = 1 Then dd_gfx = VGANode(0)
                        End If
                    Case Else
                        ' Buses other than PCIE and AGP must match an interface of exactly 'PCI'.
                        VGANode = dd_gfxxml.SelectNodes("/gfx/item[@model='" & VGAModel & "' and @interface = 'PCI']")
                        If VGANode.Count = 1 Then dd_gfx = VGANode(0)
                End Select
            End If

            ' Without a database entry the fields come from the SDK where it offers them, and
            ' everything it cannot supply is shown as "-".
            If (dd_gfx Is Nothing) Then 'xml dataya bilgisi yoksa
                DataBind(vga_seri, "-")
                DataBind(vga_gpu, dd_sdk.DisplayAdapterCodeName(VGAIndexInt))
                Select Case VGABusType
                    Case CPUIDSDK.BusTypes.AGP : DataBind(vga_arabirim, "AGP " & VGALink & "x")
                    ' The SDK text "PCI-E x16" is shown as "PCI Express x16", matching how the
                    ' database branch words the interface.
                    Case CPUIDSDK.BusTypes.PCIE : DataBind(vga_arabirim, "PCI-E x" & VGALink) : vga_arabirim.Text = vga_arabirim.Text.Replace("PCI-E", "PCI Express")
                    Case Else : DataBind(vga_arabirim, "PCI")
                End Select
                ' The SDK process value is multiplied by 1000 for nanometres, e.g. 0.09 gives 90
                ' nm.
                DataBind(VideoProcessNode, dd_sdk.DisplayAdapterManufacturingProcess(VGAIndexInt) * 1000, " nm")
                DataBind(vga_transistor, "-")
                Dim VGAType As CPUIDSDK.DisplayMemoryType
                dd_sdk.DisplayAdapterMemoryType(VGAIndexInt, VGAType)
                DataBind(vga_ramsize, VGAMemory, " MB", "#0")
                DataBind(vga_ramtype, VGAType.ToString)
                ' Size and memory type share one label, the type text being appended after the
                ' size.
                vga_ramsize.Text = vga_ramsize.Text & " " & vga_ramtype.Text
                Dim VGABus As Integer
                dd_sdk.DisplayAdapterMemoryBusWidth(VGAIndexInt, VGABus)
                DataBind(vga_bus, VGABus, " Bit")
                DataBind(vga_watt, "-")
                'diğerleri boş bırakılıyor
                DataBind(vga_directx, dd_sdk.DisplayDirectXVersion)
                DataBind(vga_opengl, "-")
                DataBind(vga_pixel, "-")
                DataBind(vga_vshader, "-")
                DataBind(vga_scpu, "-")
                DataBind(vga_ffpipe, "-")
                DataBind(vga_texture, "-")
                DataBind(vga_raster, "-")
                DataBind(vga_vpipe, "-")
                DataBind(vga_pipeline, "-")
            Else
                Dim VGAAttribute As System.Xml.XmlAttribute
                ' The attribute values are rewritten inside the shared XML document, so the
                ' implicit string-to-number conversions in vga_realtime parse them with the
                ' current culture; once replaced, no commas remain, so repeating this on a later
                ' load changes nothing.
                For Each VGAAttribute In dd_gfx.Attributes 'vga ondalıklı sayılardaki , kısmını sistemin ondalık ayırıcısı yapıyoruz
                    VGAAttribute.Value = VGAAttribute.Value.Replace(",", Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)
                Next

                'özel ati logosu
                If dd_gfx.Attributes("series").Value = "Radeon HD 5k" Then vga_logo.Image = My.Resources.gfx_atihd5 : vga_logo.Tag = "gfx_atihd5"

                'dataya yazıyoruz
                DataBind(vga_seri, dd_gfx.Attributes("series"))
                DataBind(vga_gpu, dd_gfx.Attributes("gpu"))
                DataBind(vga_arabirim, dd_gfx.Attributes("interface")) : vga_arabirim.Text = vga_arabirim.Text.Replace("PCI-E", "PCI Express")
                DataBind(VideoProcessNode, dd_gfx.Attributes("process"), " nm")
                DataBind(vga_transistor, dd_gfx.Attributes("transistors"), " M")
                DataBind(vga_ramsize, VGAMemory, " MB", "#0")
                DataBind(vga_ramtype, dd_gfx.Attributes("memory_type"))
                vga_ramsize.Text = vga_ramsize.Text & " " & vga_ramtype.Text
                DataBind(vga_bus, dd_gfx.Attributes("memory_bus"), " Bit")
                DataBind(vga_directx, dd_gfx.Attributes("directx"))
                DataBind(vga_opengl, dd_gfx.Attributes("opengl"))
                DataBind(vga_pixel, dd_gfx.Attributes("pixel_shader"))
                DataBind(vga_vshader, dd_gfx.Attributes("vertex_shader"))
                DataBind(vga_ffpipe, dd_gfx.Attributes("fragment_pipeline"))
                DataBind(vga_scpu, dd_gfx.Attributes("shader_processor"))
                DataBind(vga_texture, dd_gfx.Attributes("texture_units"))
                DataBind(vga_vpipe, dd_gfx.Attributes("vertex_units"))
                DataBind(vga_raster, dd_gfx.Attributes("raster_operators"))
                DataBind(vga_pipeline, dd_gfx.Attributes("pipeline_layout"))
                ' This field is bound from the attribute's Value string rather than the attribute
                ' object passed for the others.
                DataBind(vga_watt, dd_gfx.Attributes("max_power").Value, " Watt")
            End If
        End If
    End Sub

    Private Sub vga_realtime()
        dd_dynamic.AppendLine("Dynamic VGA")
        ' Same 1-based to 0-based mapping as the loader, e.g. "1" reads adapter 0.
        Dim VGAIndex As Integer = CInt(vga_index.Text) - 1
        ' Every stock and current clock below is read for this one performance level, so rated and
        ' current values are compared at the same level.
        Dim VGAPerf As Integer = dd_sdk.DisplayAdapterCurrentPerformanceLevel(VGAIndex)
        Dim VGAGPURated As Double = dd_sdk.DisplayAdapterStockClock(VGAIndex, VGAPerf, CPUIDSDK.DisplaySource.GPU)
        Dim VGASHADERRated As Double = dd_sdk.DisplayAdapterStockClock(VGAIndex, VGAPerf, CPUIDSDK.DisplaySource.Shader)
        Dim VGAMEMORYRated As Double = dd_sdk.DisplayAdapterStockClock(VGAIndex, VGAPerf, CPUIDSDK.DisplaySource.Memory)
        Dim VGAGPUClock As Double = dd_sdk.DisplayAdapterClock(VGAIndex, VGAPerf, CPUIDSDK.DisplaySource.GPU)
        Dim VGASHADERClock As Double = dd_sdk.DisplayAdapterClock(VGAIndex, VGAPerf, CPUIDSDK.DisplaySource.Shader)
        Dim VGAMEMORYClock As Double = dd_sdk.DisplayAdapterClock(VGAIndex, VGAPerf, CPUIDSDK.DisplaySource.Memory)

        Dim VGAString As String
        ' Derived throughput figures need the per-clock factors from the database, so without an
        ' entry they are all "-".
        If dd_gfx Is Nothing Then
            DynamicDataBind(VideoDdrStandard, "-")
            DynamicDataBind(vga_bandw, "-")
            DynamicDataBind(vga_shader, "-")
            DynamicDataBind(vga_flops, "-")
            DynamicDataBind(VideoPixelFillRate, "-")
            DynamicDataBind(vga_tfr, "-")
            DynamicDataBind(vga_vertex, "-")
        Else
            ' SDK clocks below 1 count as missing and fall back to the database value; the shader
            ' clock falls back only when the entry does not mark it "n/a".
            If VGAGPURated < 1 Then VGAGPURated = dd_gfx.Attributes("core_clock").Value
            If (VGASHADERRated < 1) And (dd_gfx.Attributes("shader_clock").Value <> "n/a") Then VGASHADERRated = dd_gfx.Attributes("shader_clock").Value
            If VGAMEMORYRated < 1 Then VGAMEMORYRated = dd_gfx.Attributes("memory_clock").Value
            If VGAGPUClock < 1 Then VGAGPUClock = dd_gfx.Attributes("core_clock").Value
            If (VGASHADERClock < 1) And (dd_gfx.Attributes("shader_clock").Value <> "n/a") Then VGASHADERClock = dd_gfx.Attributes("shader_clock").Value
            If VGAMEMORYClock < 1 Then VGAMEMORYClock = dd_gfx.Attributes("memory_clock").Value

            ' Each figure is a clock times a database factor, e.g. a memory clock of 900 with
            ' ddr_clock 2 shows 1800.00 MHz.
            DynamicDataBind(VideoDdrStandard, VGAMEMORYClock * dd_gfx.Attributes("ddr_clock").Value, " MHz", "#0.00")
            DynamicDataBind(vga_bandw, VGAMEMORYClock * dd_gfx.Attributes("bandwidth").Value, " GB/s", "#0.00")
            VGAString = dd_gfx.Attributes("shader_operations").Value
            ' "-" and "n/a" cannot be multiplied, so they are shown as they stand.
            If VGAString = "-" Then
                DynamicDataBind(vga_shader, "-")
            ElseIf VGAString = "n/a" Then
                DynamicDataBind(vga_shader, "n/a")
            Else
                DynamicDataBind(vga_shader, VGAGPUClock * dd_gfx.Attributes("shader_operations").Value, " Mop./s", "#0")
            End If
            VGAString = dd_gfx.Attributes("flops").Value
            If VGAString = "-" Then
                DynamicDataBind(vga_flops, "-")
            ElseIf VGAString = "n/a" Then
                DynamicDataBind(vga_flops, "n/a")
            Else
                ' FLOPS scale with the shader clock, while shader, fill-rate and vertex figures
                ' scale with the core clock.
                DynamicDataBind(vga_flops, VGASHADERClock * dd_gfx.Attributes("flops").Value, "", "#0.00")
            End If
            DynamicDataBind(VideoPixelFillRate, VGAGPUClock * dd_gfx.Attributes("pixel_fillrate").Value, " MP/s", "#0")
            DynamicDataBind(vga_tfr, VGAGPUClock * dd_gfx.Attributes("texture_fillrate").Value, " MT/s", "#0")
            VGAString = dd_gfx.Attributes("vertex_operations").Value
            If VGAString = "-" Then
                DynamicDataBind(vga_vertex, "-")
            ElseIf VGAString = "n/a" Then
                DynamicDataBind(vga_vertex, "n/a")
            Else
                DynamicDataBind(vga_vertex, VGAGPUClock * dd_gfx.Attributes("vertex_operations").Value, " MV/s", "#0")
            End If
        End If

        DynamicDataBind(vga_profil, dd_sdk.DisplayAdapterPerformanceLevelName(VGAIndex, VGAPerf))

        DynamicDataBind(vga_gpumax, VGAGPURated, " MHz", "#0.00")
        DynamicDataBind(vga_gpuhız, VGAGPUClock, " MHz", "#0.00")
        ' OCDrawing gets the current clock first and the rated clock second, for each of core,
        ' shader and memory.
        OCDrawing(vga_gpuoc, VGAGPUClock, VGAGPURated)

        If dd_gfx Is Nothing Then
            DynamicDataBind(vga_shadermax, VGASHADERRated, " MHz", "#0.00")
            DynamicDataBind(vga_shaderhız, VGASHADERClock, " MHz", "#0.00")
            OCDrawing(vga_shaderoc, VGASHADERClock, VGASHADERRated)
        Else
            ' A database entry marking the shader clock "n/a" blanks all three shader fields,
            ' including the one otherwise drawn by OCDrawing.
            If dd_gfx.Attributes("shader_clock").Value = "n/a" Then
                DynamicDataBind(vga_shadermax, "n/a")
                DynamicDataBind(vga_shaderhız, "n/a")
                DynamicDataBind(vga_shaderoc, "n/a")
            Else
                DynamicDataBind(vga_shadermax, VGASHADERRated, " MHz", "#0.00")
                DynamicDataBind(vga_shaderhız, VGASHADERClock, " MHz", "#0.00")
                OCDrawing(vga_shaderoc, VGASHADERClock, VGASHADERRated)
            End If
        End If
        DynamicDataBind(vga_rammax, VGAMEMORYRated, " MHz", "#0.00")
        DynamicDataBind(vga_ramhız, VGAMEMORYClock, " MHz", "#0.00")
        OCDrawing(vga_ramoc, VGAMEMORYClock, VGAMEMORYRated)
        ' Temperature and fan speed come straight from the SDK, whether or not a database entry
        ' exists.
        DynamicDataBind(vga_ısı, dd_sdk.DisplayAdapterTemperature(VGAIndex, CPUIDSDK.DisplaySource.GPU), " °C", "#0")
        DynamicDataBind(vga_fan, dd_sdk.DisplayAdapterFanSpeed(VGAIndex), " RPM", "#0")
    End Sub

    Private Sub vga_down_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles vga_down.Click
        ' Setting the text fires the TextChanged handler, which reloads all static data for the
        ' new adapter.
        vga_index.Text = CInt(vga_index.Text) + 1
        ' Tag holds the adapter count, so reaching it disables moving further down.
        If vga_index.Text = vga_index.Tag Then vga_down.Enabled = False
        vga_up.Enabled = True
    End Sub

    Private Sub vga_up_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles vga_up.Click
        vga_index.Text = CInt(vga_index.Text) - 1
        ' Index 1 is the first adapter, so moving up stops there.
        If vga_index.Text = 1 Then vga_up.Enabled = False
        vga_down.Enabled = True
    End Sub
#End Region

#Region " HDD "
    ''' <summary>
    ''' Sabit disk bilgisini elde eder
    ''' </summary>
    Private Sub hdd_start()
        WriteLine("Sabit disk işlemleri")
        dd_hddxml = New Xml.XmlDocument
        ' The disk database is loaded from an embedded resource on each call, replacing any
        ' earlier document.
        dd_hddxml.LoadXml(My.Resources.db_hdd)

        Dim DiskCount As Integer
        Dim DiskDrives As System.Management.ManagementClass = GetManagementClass("Win32_DiskDrive")
        ' If WMI enumeration fails, the count is treated as zero drives.
        Try : DiskCount = DiskDrives.GetInstances.Count : Catch ex As Exception : DiskCount = 0 : End Try
        WriteLine("DiskDriveCount: " & DiskCount)

        ' The count goes into Tag as the upper bound, as with the VGA index; the first drive is
        ' selected only when one exists, and the down button is enabled only when there is a
        ' second drive to move to.
        hdd_index.Tag = DiskCount
        If DiskCount > 0 Then hdd_index.Text = 1
        If DiskCount > 1 Then hdd_down.Enabled = True

    End Sub
#End Region

End Class
