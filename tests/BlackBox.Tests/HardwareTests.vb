Imports System.IO
Imports System.Reflection
Imports BlackBox

''' <summary>
''' Jobs 2-5 and 19: the processor, memory, graphics and system tabs and the probe window, read
''' from a machine description through the hardware library and WMI stand-ins.
''' </summary>
Public Class HardwareTests

    ''' <summary>
    ''' The build's machine description.
    ''' </summary>
    Private Shared Function Sample() As String
        ' Tests never write to this file; every edited variant goes through Machine, so each test
        ' starts from the same text.
        Return File.ReadAllText(Path.Combine(Bin, "machine.ini"))
    End Function

    ''' <summary>
    ''' Text with the part from From up to (not including) Until replaced by Insert.
    ''' </summary>
    Private Shared Function Cut(ByVal Text As String, ByVal From As String, ByVal Until As String, ByVal Insert As String) As String
        ' Start is where From begins, and Until is searched from there, so Until must follow From;
        ' From is dropped and Until is kept. For example, Cut("a[x]b[y]c", "[x]", "[y]", "Z")
        ' gives "aZ[y]c", and an empty Insert simply removes the section. If either marker is not
        ' found, IndexOf gives -1 and Substring throws.
        Dim Start As Integer = Text.IndexOf(From)
        Return Text.Substring(0, Start) & Insert & Text.Substring(Text.IndexOf(Until, Start))
    End Function

    Private Shared Function Machine(ByVal Text As String) As String
        ' The folder is created first because File.WriteAllText does not create directories; the
        ' GUID name gives each call its own file, so tests that rewrite their machine file never
        ' touch one another's.
        Directory.CreateDirectory(Folder)
        Dim Name As String = Path.Combine(Folder, Guid.NewGuid.ToString("N") & ".ini")
        File.WriteAllText(Name, Text)
        Return Name
    End Function

    ''' <summary>
    ''' A click on a control; the up/down buttons are picture boxes.
    ''' </summary>
    Private Shared Sub Click(ByVal Target As Control)
        ' Control.OnClick is protected, so it is reached through reflection; calling it raises the
        ' Click handlers without a mouse event, which also works for picture boxes, since they
        ' have no PerformClick.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Waits for the live refresh to show Expected, then compares.
    ''' </summary>
    Private Shared Sub Shows(ByVal Expected As String, ByVal Read As Func(Of String))
        ' Pump is given the comparison as its condition. A TimeoutException is swallowed so that
        ' the assertion below still runs and fails with the expected and actual texts, not with a
        ' bare timeout.
        Try
            Pump(Function() Read() = Expected, 10)
        Catch ex As TimeoutException
        End Try
        Assert.Equal(Expected, Read())
    End Sub

    Private Shared Function Row(ByVal List As ListView, ByVal Index As Integer, Optional ByVal Columns As Integer = 6) As String
        ' SubItems(0) is the item's own text, so Columns counts it. With the default of 6, later
        ' cells are dropped, and Columns = 4 gives rows such as "Voltage|-|VCore|1.1".
        Dim Texts As New List(Of String)
        For Each Cell As ListViewItem.ListViewSubItem In List.Items(Index).SubItems
            If Texts.Count < Columns Then Texts.Add(Cell.Text)
        Next
        Return String.Join("|", Texts.ToArray)
    End Function

    <Fact>
    Public Sub ProcessorTab()
        Dim Form As gövde = Open()
        Try
            ' These values are asserted straight after Open, so they must already be filled when
            ' it returns; the sensor-driven ones further down are awaited with Shows.
            Assert.Equal("Intel Xeon E5520", Form.cpu_model.Text)
            Assert.Equal("Intel(R) Xeon(R) CPU E5520 @ 2.27GHz", Form.cpu_fullname.Text)
            Assert.Equal("Intel", Form.cpu_logo.Tag)
            Assert.Equal("Nehalem|Gainestown|Socket 1366 LGA|45 nm", String.Join("|", Form.cpu_family.Text, Form.cpu_code.Text, Form.cpu_yapı.Text, Form.cpu_nm.Text))
            Assert.Equal("Model 10, Stepping 5|D0 - 6661", Form.cpu_sürüm.Text & "|" & Form.cpu_rev.Text)
            Assert.Equal("MMX, SSE (1-2-3-4.1-4.2), SSSE3, EM64T, NX, VMX", Form.cpu_komut.Text)
            Assert.Equal("4|8|4 x 32 KB|4 x 32 KB|4 x 256 KB|8 MB|2267.00 MHz", String.Join("|", Form.cpu_çekirdek.Text, Form.cpu_thread.Text, Form.cpu_l1kod.Text, Form.cpu_l1veri.Text, Form.cpu_l2.Text, Form.cpu_l3.Text, Form.cpu_max.Text))
            Assert.Equal("2", Form.cpu_core.Items(3).SubItems(4).Text)
            Assert.Equal("-", Form.cpu_core.Items(4).SubItems(4).Text)
            ' The overclock text matches (2380.10 / 2267.00 − 1) × 100 ≈ 4.99, the live clock
            ' against the 2267.00 MHz maximum asserted above, and 17.0 x 140.00 MHz gives 2380.
            Shows("2380.10 MHz|+4.99 %|17.0 x|140.00 MHz|3080.10 MHz", Function() String.Join("|", Form.cpu_hız.Text, Form.cpu_oc.Text, Form.cpu_çarpan.Text, Form.cpu_saat.Text, Form.cpu_fsb.Text))
            Shows("1.10 V|42.0 °C|1850 RPM|63 W", Function() String.Join("|", Form.cpu_vcore.Text, Form.cpu_ısı.Text, Form.cpu_fan.Text, Form.cpu_tdp.Text))
            Shows("2379.80 MHz|44.0 °C", Function() Form.cpu_core.Items(1).SubItems(1).Text & "|" & Form.cpu_core.Items(1).SubItems(3).Text)

            ' One step down reaches index 2 and disables the down button, and one step up returns
            ' to 1 and disables up, so the sample has two processors; the per-core temperature
            ' changes with the selected processor.
            Click(Form.cpu_down)
            Assert.Equal("2", Form.cpu_index.Text)
            Assert.False(Form.cpu_down.Enabled)
            Shows("38.0 °C", Function() Form.cpu_core.Items(0).SubItems(3).Text)
            Click(Form.cpu_up)
            Assert.Equal("1", Form.cpu_index.Text)
            Assert.False(Form.cpu_up.Enabled)
            Shows("41.0 °C", Function() Form.cpu_core.Items(0).SubItems(3).Text)
        Finally
            Close(Form)
        End Try
    End Sub

    ''' <summary>
    ''' FSB for Intel, HyperTransport for AMD, QPI for Core i5/i7, chosen again on each page; an
    ''' undefined value shows "-", and without a VCore sensor the voltage ID stands in.
    ''' </summary>
    <Fact>
    Public Sub BusLabelAndUndefinedValues()
        Dim Processors As String =
            "[processor 0]" & vbLf & "name = Intel Core 2 Quad Q9550" & vbLf & "id = 0x1008005" & vbLf & "cores = 4" & vbLf & "threads = 4" & vbLf & "l2_unified = 2, 6144" & vbLf & "stock_clock = 2833" & vbLf & "vid = 1.25" & vbLf & vbLf &
            "[processor 1]" & vbLf & "name = Intel Core i7 920" & vbLf & "id = 0x1020001" & vbLf & "cores = 4" & vbLf & "threads = 8" & vbLf & vbLf
        Dim Amd As String = "[processor 0]" & vbLf & "name = AMD Phenom II X4 940" & vbLf & "id = 0x200400F" & vbLf & "cores = 4" & vbLf & "threads = 4" & vbLf & vbLf
        ' Cutting from the first monitor section up to the WMI processor section removes the
        ' monitors, so no VCore sensor is left and the field falls back to vid = 1.25, shown as
        ' "1.250 V".
        Dim Text As String = Cut(Sample(), "[monitor 0]", "[Win32_Processor 0]", "")
        ' The sample's processor sections, up to [memory], are replaced by two that give no code
        ' name, process or L1 and L3 sizes, so those fields show "-", while l2_unified = 2, 6144
        ' shows as "2 x 6144 KB".
        Dim Form As gövde = Open(Nothing, Machine(Cut(Text, "[processor 0]", "[memory]", Processors)))
        Try
            Dim Labels As Func(Of String) = Function() String.Join("|", Form.cpu_fsb_l.Visible, Form.cpu_qpi.Visible, Form.cpu_htlink.Visible)
            Assert.Equal("True|False|False", Labels())
            Assert.Equal("Core2Quad", Form.cpu_logo.Tag)
            Assert.Equal("-|-|-|-|2 x 6144 KB", String.Join("|", Form.cpu_code.Text, Form.cpu_nm.Text, Form.cpu_l3.Text, Form.cpu_l1kod.Text, Form.cpu_l2.Text))
            Shows("1.250 V", Function() Form.cpu_vcore.Text)
            ' After the move to the second processor section, only cpu_qpi is visible.
            Click(Form.cpu_down)
            Assert.Equal("False|True|False", Labels())
            ' The first form is closed before the third machine description opens; Form is
            ' reassigned so the Finally block closes the second form.
            Close(Form)
            Form = Open(Nothing, Machine(Cut(Text, "[processor 0]", "[memory]", Amd)))
            Assert.Equal("False|False|True", Labels())
            Assert.Equal("AMD|K10", Form.cpu_üretici.Text & "|" & Form.cpu_family.Text)
        Finally
            Close(Form)
        End Try
    End Sub

    <Fact>
    Public Sub MemoryTab()
        Dim Form As gövde = Open()
        Try
            ' These static fields are checked before the memory tab is selected; the live speed,
            ' ratio, overclock and voltage are awaited only after tab_ram becomes the selected
            ' tab.
            Assert.Equal("8192 MB|DDR3|Dual|2|6", String.Join("|", Form.ram_boyut.Text, Form.ram_tür.Text, Form.ram_kanal.Text, Form.ram_modül.Text, Form.ram_slot.Text))
            Assert.Equal("8-8-8-20-28-1T", String.Join("-", Form.ram_cl.Text, Form.ram_rcd.Text, Form.ram_rp.Text, Form.ram_ras.Text, Form.ram_rc.Text, Form.ram_cr.Text))
            Assert.Equal("1|DIMM_A1|Kingston|2009 / 42|4096 MB|DDR3|PC3-10700 (667 MHz)|667 MHz|KHX1600C9D3/4G|2C1B4A9E|64 Bit", String.Join("|", Form.ram_index.Text, Form.ram_yuva.Text, Form.ram_üretici.Text, Form.ram_üretim.Text, Form.ram_kapasite.Text, Form.ram_spdtür.Text, Form.ram_bant.Text, Form.ram_max.Text, Form.ram_parti.Text, Form.ram_seri.Text, Form.ram_dw.Text))
            ' Three SPD profiles and one XMP profile (its CL from the last CL entry, no tRC).
            Assert.Equal(4, Form.ram_spd.Items.Count)
            ' Row 0 is read with 7 columns so that the profile voltage is included; the other rows
            ' compare only the first six cells.
            Assert.Equal("667 MHz|9|9|9|24|33|1.5 V", Row(Form.ram_spd, 0, 7))
            Assert.Equal("400 MHz|6|6|6|15|20", Row(Form.ram_spd, 2))
            Assert.Equal("800 MHz|9|9|9|27|-", Row(Form.ram_spd, 3))

            ' Going down to the second module disables the down button, and the SPD list is
            ' rebuilt with that module's profiles.
            Click(Form.ram_down)
            Assert.Equal("2|DIMM_B2|Corsair|2010 / 07", String.Join("|", Form.ram_index.Text, Form.ram_yuva.Text, Form.ram_üretici.Text, Form.ram_üretim.Text))
            Assert.False(Form.ram_down.Enabled)
            ' Two SPD profiles, then the two EPP profiles with their own timings.
            Assert.Equal(4, Form.ram_spd.Items.Count)
            Assert.Equal("667 MHz|9|9|9|24|33", Row(Form.ram_spd, 0))
            Assert.Equal("800 MHz|9|9|9|27|36", Row(Form.ram_spd, 2))
            Assert.Equal("667 MHz|8|8|8|24|32", Row(Form.ram_spd, 3))

            Form.Tabs.SelectedTab = Form.tab_ram
            ' The overclock text matches (560 / 667 − 1) × 100 ≈ −16.04, the live 560 MHz against
            ' the 667 MHz shown in ram_max.
            Shows("560 MHz|3 : 4|-16.04 %|1.52 V", Function() String.Join("|", Form.ram_hız.Text, Form.ram_oran.Text, Form.ram_oc.Text, Form.ram_voltaj.Text))
        Finally
            Close(Form)
        End Try
    End Sub

    ''' <summary>
    ''' The FSB:DRAM text follows the live bus and memory clocks.
    ''' </summary>
    <Fact>
    Public Sub FsbDramRatio()
        Dim Name As String = Machine(Sample())
        Dim Form As gövde = Open(Nothing, Name)
        Try
            ' The refresh setting is changed before the memory tab is selected. Each case then
            ' rewrites the same machine file, so the expected text can appear only after a refresh
            ' reads the file again.
            dd_ayar.SetValue("refresh", "500")
            Form.Tabs.SelectedTab = Form.tab_ram
            For Each Case_ As String() In New String()() {
                New String() {"200", "200", "1 : 1"}, New String() {"200", "400", "1 : 2"},
                New String() {"200", "266", "3 : 4"}, New String() {"400", "200", "2 : 1"}}
                ' Both Replace calls rely on the sample holding "bus = 140.0" and "clock = 560.0"
                ' exactly; if either is missing, that value stays unchanged and Shows fails on the
                ' first case.
                File.WriteAllText(Name, Sample().Replace("bus = 140.0", "bus = " & Case_(0)).Replace("clock = 560.0", "clock = " & Case_(1)))
                Shows(Case_(1) & " MHz|" & Case_(2), Function() Form.ram_hız.Text & "|" & Form.ram_oran.Text)
            Next
        Finally
            Close(Form)
        End Try
    End Sub

    <Fact>
    Public Sub GraphicsTab()
        Dim Form As gövde = Open()
        Try
            ' Two database rows share the model; the GPU code name G94 picks the 65 nm one.
            Assert.Equal("NVIDIA|gfx_geforce|GeForce 9600 GT|GeForce 9|G94|65 nm|505 M", String.Join("|", Form.vga_üretici.Text, Form.vga_logo.Tag, Form.vga_model.Text, Form.vga_seri.Text, Form.vga_gpu.Text, Form.VideoProcessNode.Text, Form.vga_transistor.Text))
            Assert.Equal("PCI Express 2.0 x16|512 MB GDDR3|256 Bit|64|95 Watt", String.Join("|", Form.vga_arabirim.Text, Form.vga_ramsize.Text, Form.vga_bus.Text, Form.vga_scpu.Text, Form.vga_watt.Text))
            Form.Tabs.SelectedTab = Form.tab_vga
            ' The expected texts fit the figures above: (700 / 650 − 1) × 100 ≈ +7.69 %, and a
            ' 1800 MHz memory clock on a 256-bit bus gives 1800 × 256 / 8 = 57 600 MB/s, shown as
            ' 57.60 GB/s.
            Shows("3D|650.00 MHz|700.00 MHz|+7.69 %|1800.00 MHz|57.60 GB/s|336.00|11200 MP/s|58 °C|1650 RPM", Function() String.Join("|", Form.vga_profil.Text, Form.vga_gpumax.Text, Form.vga_gpuhız.Text, Form.vga_gpuoc.Text, Form.VideoDdrStandard.Text, Form.vga_bandw.Text, Form.vga_flops.Text, Form.VideoPixelFillRate.Text, Form.vga_ısı.Text, Form.vga_fan.Text))

            ' Not in the database, and the library knows no name or memory size: WMI answers.
            Click(Form.vga_down)
            ' The down button is disabled at index 2, so the sample lists two displays.
            Assert.Equal("2", Form.vga_index.Text)
            Assert.False(Form.vga_down.Enabled)
            Assert.Equal("ATI|gfx_ati|Radeon HD 4350|-|RV710|55 nm|-", String.Join("|", Form.vga_üretici.Text, Form.vga_logo.Tag, Form.vga_model.Text, Form.vga_seri.Text, Form.vga_gpu.Text, Form.VideoProcessNode.Text, Form.vga_transistor.Text))
            Assert.Equal("PCI Express x16|512 MB DDR2|64 Bit|-", String.Join("|", Form.vga_arabirim.Text, Form.vga_ramsize.Text, Form.vga_bus.Text, Form.vga_watt.Text))
            ' The second card's expected profile is 2D, with its bandwidth and shader maximum left
            ' as "-".
            Shows("2D|110.00 MHz|-|-", Function() String.Join("|", Form.vga_profil.Text, Form.vga_gpuhız.Text, Form.vga_bandw.Text, Form.vga_shadermax.Text))
        Finally
            Close(Form)
        End Try
    End Sub

    ''' <summary>
    ''' The database row by model alone, by bus interface when the GPU leaves two, or none (the
    ''' library's values and "-"); the logo by vendor and series.
    ''' </summary>
    <Fact>
    Public Sub GraphicsDatabaseNarrowing()
        Dim Displays As String =
            "[display 0]" & vbLf & "name = NVIDIA GeForce 6600 GT" & vbLf & "codename = NV43" & vbLf & "bus = 3" & vbLf & "link = 8" & vbLf & vbLf &
            "[display 1]" & vbLf & "name = ATI Radeon HD 5770" & vbLf & vbLf &
            "[display 2]" & vbLf & "name = NVIDIA Quadro FX 1700" & vbLf & "memory_size = 512" & vbLf & "memory_type = 2" & vbLf & vbLf &
            "[display 3]" & vbLf & "name = Matrox G550" & vbLf & vbLf
        ' The sample's display sections, up to the first monitor, are replaced by four new ones,
        ' which the down button visits in order.
        Dim Form As gövde = Open(Nothing, Machine(Cut(Sample(), "[display 0]", "[monitor 0]", Displays)))
        Try
            Dim Shown As Func(Of String) = Function() String.Join("|", Form.vga_üretici.Text, Form.vga_logo.Tag, Form.vga_seri.Text, Form.vga_gpu.Text, Form.vga_arabirim.Text, Form.vga_ramsize.Text)
            ' The first display gives a GPU code name plus bus and link fields, the case where the
            ' bus interface decides between two database rows; the chosen row gives "AGP 8X".
            Assert.Equal("NVIDIA|gfx_geforce|GeForce 6|NV43|AGP 8X|512 MB GDDR3", Shown())
            Click(Form.vga_down)
            Assert.Equal("ATI|gfx_atihd5|Radeon HD 5k|Juniper XT|PCI Express 2.1 x16|512 MB GDDR5", Shown())
            Click(Form.vga_down)
            ' The third display has no database row, so series and GPU are "-", and the memory
            ' text comes from the section's own memory fields.
            Assert.Equal("NVIDIA|gfx_qudrofx|-|-|AGP 8x|512 MB DDR2", Shown())
            Click(Form.vga_down)
            ' An unknown vendor leaves the vendor text as "-" and no logo image at all.
            Assert.Equal("-", Form.vga_üretici.Text)
            Assert.Null(Form.vga_logo.Image)
        Finally
            Close(Form)
        End Try
    End Sub

    <Fact>
    Public Sub SystemTab()
        ' A second optical drive section is appended to the sample, so odd_down has a drive to
        ' move to, and the test expects down to be disabled on it.
        Dim Text As String = Sample() & vbLf & "[Win32_CDROMDrive 1]" & vbLf & "Name = HL-DT-ST BD-RE BH10LS30" & vbLf & "MediaType = Blu-ray Writer" & vbLf & "MfrAssignedRevisionLevel = 1.00" & vbLf
        Dim Form As gövde = Open(Nothing, Machine(Text))
        Try
            Assert.Equal("ASUSTeK Computer INC.|asus|Z8NA-D6 Rev 1.xx|Intel 5500 13|Intel 82801JR (ICH10R) 00|1102 - 09/25/2009", String.Join("|", Form.mbo_üretici.Text, Form.mbo_logo.Tag, Form.mbo_model.Text, Form.mbo_kuzey.Text, Form.mbo_güney.Text, Form.mbo_bios.Text))
            Assert.Equal("PCIE1 (x16) (In Use), PCIE2 (x8) (Available), PCIE3 (x16) (In Use), PCI1 (Available)", Form.mbo_slot.Text)
            Assert.Equal("Western Digital|Caviar Blue|WDC WD6400AAKS-00A7B0|Fixed hard disk media|01.03B01|640 GB (596.17 GB)", String.Join("|", Form.hdd_üretici.Text, Form.hdd_seri.Text, Form.hdd_model.Text, Form.hdd_tür.Text, Form.hdd_fw.Text, Form.hdd_boyut.Text))
            Assert.Equal("3.5"" - SATA 3.0 Gb/s|7200 RPM - 16 MB - 8.9 msec", Form.hdd_yapı.Text & "|" & Form.hdd_performans.Text)
            Assert.Equal("TSSTcorp CDDVDW SH-S223C|DVD Writer / SB01", Form.odd_model.Text & "|" & Form.odd_tür.Text)
            Assert.Equal("64-bit / Service Pack 1", Form.win_sp.Text)
            Form.Tabs.SelectedTab = Form.tab_system
            Shows("12.10 V|3.31 V|5.05 V|5.01 V|36 °C|1210 RPM|35 °C", Function() String.Join("|", Form.mbo_12v.Text, Form.mbo_3v.Text, Form.mbo_5v.Text, Form.mbo_5vsb.Text, Form.mbo_ısı.Text, Form.mbo_fan.Text, Form.hdd_ısı.Text))

            ' A disk that is not in the database and has no temperature sensor.
            Click(Form.hdd_down)
            ' Unlike the first disk's "640 GB (596.17 GB)", this disk shows a single figure,
            ' "111.79 GB", and HddCapacity stays "-".
            Assert.Equal("2|OCZ-VERTEX2|-|-|111.79 GB|-|-", String.Join("|", Form.hdd_index.Text, Form.hdd_model.Text, Form.hdd_üretici.Text, Form.HddCapacity.Text, Form.hdd_boyut.Text, Form.hdd_performans.Text, Form.hdd_ısı.Text))
            Click(Form.hdd_up)
            ' Going back up brings back the first disk's live temperature, so the temperature
            ' field follows the selected disk.
            Shows("35 °C", Function() Form.hdd_ısı.Text)
            Click(Form.odd_down)
            Assert.Equal("HL-DT-ST BD-RE BH10LS30|Blu-ray Writer / 1.00", Form.odd_model.Text & "|" & Form.odd_tür.Text)
            Assert.False(Form.odd_down.Enabled)
        Finally
            Close(Form)
        End Try
    End Sub

    ''' <summary>
    ''' The probe window lists the fixed voltages and every monitor's sensors (stopped fans left
    ''' out) and rebuilds the list from new readings.
    ''' </summary>
    <Fact>
    Public Sub ProbeWindow()
        Dim Name As String = Machine(Sample())
        ' dd_probe is set before Open, which is what puts a probe window among the open forms; it
        ' is reset in Finally so later tests open without one.
        dd_probe = True
        Dim Form As gövde = Open(Nothing, Name)
        Dim Window As probe = Nothing
        Try
            ' Single throws unless exactly one probe window is open.
            Window = Application.OpenForms.OfType(Of probe).Single
            ' The list has 32 rows. The fixed voltages come first (VCore at row 0, +12V at row 2),
            ' followed by the monitors' sensors, such as the chassis fan at row 21 and the drive
            ' temperature at row 28.
            Assert.Equal(32, Window.liste.Items.Count)
            Assert.Equal("Voltage|-|VCore|1.1", Row(Window.liste, 0, 4))
            Assert.Equal("Winbond W83667HG Fan|MAINBOARD|Chassis Fan|1210", Row(Window.liste, 21, 4))
            Assert.Equal("WDC WD6400AAKS-00A7B0 Temp|DRIVE|Assembly|35", Row(Window.liste, 28, 4))
            ' Only the +12V reading changes in the rewritten file, so row 2 must show 11.85 once
            ' the window rebuilds its list from the new readings.
            File.WriteAllText(Name, Sample().Replace("+12V, 12.10", "+12V, 11.85"))
            Shows("Voltage|-|+12V|11.85", Function() Row(Window.liste, 2, 4))
        Finally
            dd_probe = False
            ' The probe window is closed before the main form, and only if it was found.
            If Window IsNot Nothing Then Window.Close()
            Close(Form)
        End Try
    End Sub

End Class
