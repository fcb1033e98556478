''' <summary>
''' Uygulamanın Ana Formu
''' </summary>
''' <remarks></remarks>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class gövde
    Inherits System.Windows.Forms.Form

    'Windows Form Designer tarafından gerekli.
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim cpu_th_1_l1v As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.Windows.Forms.ListViewItem.ListViewSubItem() {New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.ScrollBar, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-")}, -1)
        Dim cpu_th_1_l1k As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.Windows.Forms.ListViewItem.ListViewSubItem() {New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.ScrollBar, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-")}, -1)
        Dim cpu_th_1_l2v As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.Windows.Forms.ListViewItem.ListViewSubItem() {New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.ScrollBar, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-")}, -1)
        Dim cpu_th_1_l3v As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.Windows.Forms.ListViewItem.ListViewSubItem() {New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.ScrollBar, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-")}, -1)
        Dim cpu_th_1_saat As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.Windows.Forms.ListViewItem.ListViewSubItem() {New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.ScrollBar, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-")}, -1)
        Dim cpu_th_1_fsb As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.Windows.Forms.ListViewItem.ListViewSubItem() {New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.ScrollBar, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-")}, -1)
        Dim cpu_th_1_hız As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.Windows.Forms.ListViewItem.ListViewSubItem() {New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.ScrollBar, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-")}, -1)
        Dim cpu_th_1_max As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.Windows.Forms.ListViewItem.ListViewSubItem() {New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.ScrollBar, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-", System.Drawing.SystemColors.HotTrack, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "-")}, -1)
        Me.Tabs = New System.Windows.Forms.TabControl
        Me.tab_cpu = New System.Windows.Forms.TabPage
        Me.cpu_l3x = New System.Windows.Forms.TextBox
        Me.cpu_l2x = New System.Windows.Forms.TextBox
        Me.cpu_l1verix = New System.Windows.Forms.TextBox
        Me.cpu_l1kodx = New System.Windows.Forms.TextBox
        Me.cpu_fullname = New System.Windows.Forms.TextBox
        Me.cpu_family = New System.Windows.Forms.TextBox
        Me.cpu_üretici = New System.Windows.Forms.TextBox
        Me.cpu_tdp = New System.Windows.Forms.TextBox
        Me.cpu_tdp_l = New System.Windows.Forms.Label
        Me.cpu_26 = New System.Windows.Forms.Label
        Me.cpu_ısı = New System.Windows.Forms.TextBox
        Me.cpu_ısı_l = New System.Windows.Forms.Label
        Me.cpu_25 = New System.Windows.Forms.Label
        Me.cpu_rev = New System.Windows.Forms.TextBox
        Me.cpu_08 = New System.Windows.Forms.Label
        Me.cpu_rev_l = New System.Windows.Forms.Label
        Me.cpu_fan = New System.Windows.Forms.TextBox
        Me.cpu_vcore = New System.Windows.Forms.TextBox
        Me.cpu_fsb = New System.Windows.Forms.TextBox
        Me.cpu_saat = New System.Windows.Forms.TextBox
        Me.cpu_çarpan = New System.Windows.Forms.TextBox
        Me.cpu_kullanım = New System.Windows.Forms.TextBox
        Me.cpu_oc = New System.Windows.Forms.TextBox
        Me.cpu_hız = New System.Windows.Forms.TextBox
        Me.cpu_max = New System.Windows.Forms.TextBox
        Me.cpu_sürüm = New System.Windows.Forms.TextBox
        Me.cpu_yapı = New System.Windows.Forms.TextBox
        Me.cpu_nm = New System.Windows.Forms.TextBox
        Me.cpu_code = New System.Windows.Forms.TextBox
        Me.cpu_model = New System.Windows.Forms.TextBox
        Me.cpu_l3 = New System.Windows.Forms.TextBox
        Me.cpu_l2 = New System.Windows.Forms.TextBox
        Me.cpu_l1veri = New System.Windows.Forms.TextBox
        Me.cpu_l1kod = New System.Windows.Forms.TextBox
        Me.cpu_thread = New System.Windows.Forms.TextBox
        Me.cpu_çekirdek = New System.Windows.Forms.TextBox
        Me.cpu_index = New System.Windows.Forms.Label
        Me.cpu_01 = New System.Windows.Forms.Label
        Me.cpu_down = New System.Windows.Forms.PictureBox
        Me.cpu_up = New System.Windows.Forms.PictureBox
        Me.cpu_09 = New System.Windows.Forms.Label
        Me.cpu_thread_l = New System.Windows.Forms.Label
        Me.cpu_çekirdek_l = New System.Windows.Forms.Label
        Me.cpu_11 = New System.Windows.Forms.Label
        Me.cpu_10 = New System.Windows.Forms.Label
        Me.cpu_kullanım_l = New System.Windows.Forms.Label
        Me.cpu_19 = New System.Windows.Forms.Label
        Me.cpu_07 = New System.Windows.Forms.Label
        Me.cpu_06 = New System.Windows.Forms.Label
        Me.cpu_04 = New System.Windows.Forms.Label
        Me.cpu_03 = New System.Windows.Forms.Label
        Me.cpu_oc_l = New System.Windows.Forms.Label
        Me.cpu_hız_l = New System.Windows.Forms.Label
        Me.cpu_çarpan_l = New System.Windows.Forms.Label
        Me.cpu_l3_l = New System.Windows.Forms.Label
        Me.cpu_l2_l = New System.Windows.Forms.Label
        Me.cpu_saat_l = New System.Windows.Forms.Label
        Me.cpu_max_l = New System.Windows.Forms.Label
        Me.cpu_l1veri_l = New System.Windows.Forms.Label
        Me.cpu_l1kod_l = New System.Windows.Forms.Label
        Me.cpu_fan_l = New System.Windows.Forms.Label
        Me.cpu_vcore_l = New System.Windows.Forms.Label
        Me.cpu_komut_l = New System.Windows.Forms.Label
        Me.cpu_sürüm_l = New System.Windows.Forms.Label
        Me.cpu_nm_l = New System.Windows.Forms.Label
        Me.cpu_yapı_l = New System.Windows.Forms.Label
        Me.cpu_code_l = New System.Windows.Forms.Label
        Me.cpu_model_l = New System.Windows.Forms.Label
        Me.cpu_18 = New System.Windows.Forms.Label
        Me.cpu_17 = New System.Windows.Forms.Label
        Me.cpu_20 = New System.Windows.Forms.Label
        Me.cpu_15 = New System.Windows.Forms.Label
        Me.cpu_14 = New System.Windows.Forms.Label
        Me.cpu_21 = New System.Windows.Forms.Label
        Me.cpu_16 = New System.Windows.Forms.Label
        Me.cpu_13 = New System.Windows.Forms.Label
        Me.cpu_12 = New System.Windows.Forms.Label
        Me.cpu_22 = New System.Windows.Forms.Label
        Me.cpu_24 = New System.Windows.Forms.Label
        Me.cpu_23 = New System.Windows.Forms.Label
        Me.cpu_05 = New System.Windows.Forms.Label
        Me.cpu_logo = New System.Windows.Forms.PictureBox
        Me.cpu_core = New System.Windows.Forms.ListView
        Me.cpu_çekirdek_c = New System.Windows.Forms.ColumnHeader
        Me.cpu_hız_c = New System.Windows.Forms.ColumnHeader
        Me.cpu_kullanım_c = New System.Windows.Forms.ColumnHeader
        Me.cpu_ısı_c = New System.Windows.Forms.ColumnHeader
        Me.cpu_thread_c = New System.Windows.Forms.ColumnHeader
        Me.image_midi = New System.Windows.Forms.ImageList(Me.components)
        Me.cpu_komut = New System.Windows.Forms.TextBox
        Me.cpu_fsb_l = New System.Windows.Forms.Label
        Me.cpu_htlink = New System.Windows.Forms.Label
        Me.cpu_qpi = New System.Windows.Forms.Label
        Me.tab_ram = New System.Windows.Forms.TabPage
        Me.ram_gl = New System.Windows.Forms.GroupBox
        Me.ram_cr = New System.Windows.Forms.TextBox
        Me.ram_cl_l = New System.Windows.Forms.Label
        Me.ram_rcd_l = New System.Windows.Forms.Label
        Me.ram_cr_l = New System.Windows.Forms.Label
        Me.ram_rc = New System.Windows.Forms.TextBox
        Me.ram_15 = New System.Windows.Forms.Label
        Me.ram_10 = New System.Windows.Forms.Label
        Me.ram_rp_l = New System.Windows.Forms.Label
        Me.ram_12 = New System.Windows.Forms.Label
        Me.ram_cl = New System.Windows.Forms.TextBox
        Me.ram_ras = New System.Windows.Forms.TextBox
        Me.ram_ras_l = New System.Windows.Forms.Label
        Me.ram_14 = New System.Windows.Forms.Label
        Me.ram_11 = New System.Windows.Forms.Label
        Me.ram_rcd = New System.Windows.Forms.TextBox
        Me.ram_rc_l = New System.Windows.Forms.Label
        Me.ram_rp = New System.Windows.Forms.TextBox
        Me.ram_13 = New System.Windows.Forms.Label
        Me.ram_g = New System.Windows.Forms.GroupBox
        Me.ram_performans_i = New System.Windows.Forms.PictureBox
        Me.ram_modül = New System.Windows.Forms.TextBox
        Me.ram_slot_s = New System.Windows.Forms.Label
        Me.ram_performans = New System.Windows.Forms.TextBox
        Me.ram_performans_l = New System.Windows.Forms.Label
        Me.ram_slot = New System.Windows.Forms.TextBox
        Me.ram_voltaj = New System.Windows.Forms.TextBox
        Me.ram_voltaj_l = New System.Windows.Forms.Label
        Me.ram_27 = New System.Windows.Forms.Label
        Me.ram_kullanım = New System.Windows.Forms.TextBox
        Me.ram_oc = New System.Windows.Forms.TextBox
        Me.ram_oran = New System.Windows.Forms.TextBox
        Me.ram_hız = New System.Windows.Forms.TextBox
        Me.ram_tür = New System.Windows.Forms.TextBox
        Me.ram_kanal = New System.Windows.Forms.TextBox
        Me.ram_boyut = New System.Windows.Forms.TextBox
        Me.ram_kullanım_l = New System.Windows.Forms.Label
        Me.ram_09 = New System.Windows.Forms.Label
        Me.ram_oc_l = New System.Windows.Forms.Label
        Me.ram_08 = New System.Windows.Forms.Label
        Me.ram_oran_l = New System.Windows.Forms.Label
        Me.ram_07 = New System.Windows.Forms.Label
        Me.ram_slot_l = New System.Windows.Forms.Label
        Me.ram_02 = New System.Windows.Forms.Label
        Me.ram_boyut_l = New System.Windows.Forms.Label
        Me.ram_hız_l = New System.Windows.Forms.Label
        Me.ram_tür_l = New System.Windows.Forms.Label
        Me.ram_kanal_l = New System.Windows.Forms.Label
        Me.ram_01 = New System.Windows.Forms.Label
        Me.ram_06 = New System.Windows.Forms.Label
        Me.ram_04 = New System.Windows.Forms.Label
        Me.ram_05 = New System.Windows.Forms.Label
        Me.ram_03 = New System.Windows.Forms.Label
        Me.ram_spd_g = New System.Windows.Forms.GroupBox
        Me.ram_dw = New System.Windows.Forms.TextBox
        Me.ram_21 = New System.Windows.Forms.Label
        Me.ram_dw_l = New System.Windows.Forms.Label
        Me.ram_max = New System.Windows.Forms.TextBox
        Me.ram_bant = New System.Windows.Forms.TextBox
        Me.ram_spdtür = New System.Windows.Forms.TextBox
        Me.ram_kapasite = New System.Windows.Forms.TextBox
        Me.ram_seri = New System.Windows.Forms.TextBox
        Me.ram_parti = New System.Windows.Forms.TextBox
        Me.ram_üretim = New System.Windows.Forms.TextBox
        Me.ram_üretici = New System.Windows.Forms.TextBox
        Me.ram_yuva = New System.Windows.Forms.TextBox
        Me.ram_index = New System.Windows.Forms.Label
        Me.ram_down = New System.Windows.Forms.PictureBox
        Me.ram_up = New System.Windows.Forms.PictureBox
        Me.ram_spd = New System.Windows.Forms.ListView
        Me.ram_hız_c = New System.Windows.Forms.ColumnHeader
        Me.ram_cl_c = New System.Windows.Forms.ColumnHeader
        Me.ram_rcd_c = New System.Windows.Forms.ColumnHeader
        Me.ram_rp_c = New System.Windows.Forms.ColumnHeader
        Me.ram_ras_c = New System.Windows.Forms.ColumnHeader
        Me.ram_rc_c = New System.Windows.Forms.ColumnHeader
        Me.ram_voltaj_c = New System.Windows.Forms.ColumnHeader
        Me.image_mini = New System.Windows.Forms.ImageList(Me.components)
        Me.ram_seri_l = New System.Windows.Forms.Label
        Me.ram_26 = New System.Windows.Forms.Label
        Me.ram_25 = New System.Windows.Forms.Label
        Me.ram_parti_l = New System.Windows.Forms.Label
        Me.ram_20 = New System.Windows.Forms.Label
        Me.ram_max_l = New System.Windows.Forms.Label
        Me.ram_23 = New System.Windows.Forms.Label
        Me.ram_üretim_l = New System.Windows.Forms.Label
        Me.ram_üretici_l = New System.Windows.Forms.Label
        Me.ram_22 = New System.Windows.Forms.Label
        Me.ram_24 = New System.Windows.Forms.Label
        Me.ram_18 = New System.Windows.Forms.Label
        Me.ram_spdtür_l = New System.Windows.Forms.Label
        Me.ram_bant_l = New System.Windows.Forms.Label
        Me.ram_17 = New System.Windows.Forms.Label
        Me.ram_kapasite_l = New System.Windows.Forms.Label
        Me.ram_yuva_l = New System.Windows.Forms.Label
        Me.ram_19 = New System.Windows.Forms.Label
        Me.ram_16 = New System.Windows.Forms.Label
        Me.tab_vga = New System.Windows.Forms.TabPage
        Me.vga_ramtype = New System.Windows.Forms.TextBox
        Me.vga_other = New System.Windows.Forms.GroupBox
        Me.vga_watt_l = New System.Windows.Forms.Label
        Me.vga_profil = New System.Windows.Forms.TextBox
        Me.vga_ffpipe = New System.Windows.Forms.TextBox
        Me.vga_36 = New System.Windows.Forms.Label
        Me.vga_opengl_l = New System.Windows.Forms.Label
        Me.vga_profil_l = New System.Windows.Forms.Label
        Me.vga_ffpipe_l = New System.Windows.Forms.Label
        Me.vga_scpu = New System.Windows.Forms.TextBox
        Me.vga_shader_l = New System.Windows.Forms.Label
        Me.vga_fan = New System.Windows.Forms.TextBox
        Me.vga_35 = New System.Windows.Forms.Label
        Me.vga_25 = New System.Windows.Forms.Label
        Me.vga_scpu_l = New System.Windows.Forms.Label
        Me.vga_26 = New System.Windows.Forms.Label
        Me.vga_pipeline = New System.Windows.Forms.TextBox
        Me.vga_27 = New System.Windows.Forms.Label
        Me.vga_vpipe = New System.Windows.Forms.TextBox
        Me.vga_28 = New System.Windows.Forms.Label
        Me.vga_raster = New System.Windows.Forms.TextBox
        Me.vga_opengl = New System.Windows.Forms.TextBox
        Me.vga_texture = New System.Windows.Forms.TextBox
        Me.vga_40 = New System.Windows.Forms.Label
        Me.vga_39 = New System.Windows.Forms.Label
        Me.vga_shader = New System.Windows.Forms.TextBox
        Me.vga_38 = New System.Windows.Forms.Label
        Me.VideoPowerCaption = New System.Windows.Forms.Label
        Me.vga_fan_l = New System.Windows.Forms.Label
        Me.vga_37 = New System.Windows.Forms.Label
        Me.vga_watt = New System.Windows.Forms.TextBox
        Me.vga_pipeline_l = New System.Windows.Forms.Label
        Me.vga_directx_l = New System.Windows.Forms.Label
        Me.vga_vpipe_l = New System.Windows.Forms.Label
        Me.VideoDirectXCaption = New System.Windows.Forms.Label
        Me.vga_texture_l = New System.Windows.Forms.Label
        Me.vga_directx = New System.Windows.Forms.TextBox
        Me.vga_raster_l = New System.Windows.Forms.Label
        Me.vga_vertex_l = New System.Windows.Forms.Label
        Me.VideoPixelFillRate = New System.Windows.Forms.TextBox
        Me.vga_tfr_l = New System.Windows.Forms.Label
        Me.vga_30 = New System.Windows.Forms.Label
        Me.vga_pixel_l = New System.Windows.Forms.Label
        Me.VideoPixelFillRateLabel = New System.Windows.Forms.Label
        Me.vga_vshader_l = New System.Windows.Forms.Label
        Me.vga_flops = New System.Windows.Forms.TextBox
        Me.vga_31 = New System.Windows.Forms.Label
        Me.vga_29 = New System.Windows.Forms.Label
        Me.vga_32 = New System.Windows.Forms.Label
        Me.vga_flops_l = New System.Windows.Forms.Label
        Me.vga_33 = New System.Windows.Forms.Label
        Me.vga_vshader = New System.Windows.Forms.TextBox
        Me.vga_34 = New System.Windows.Forms.Label
        Me.vga_pixel = New System.Windows.Forms.TextBox
        Me.vga_tfr = New System.Windows.Forms.TextBox
        Me.vga_vertex = New System.Windows.Forms.TextBox
        Me.VideoDdrStandardLabel = New System.Windows.Forms.Label
        Me.VideoProfileCaption = New System.Windows.Forms.Label
        Me.vga_arabirim = New System.Windows.Forms.TextBox
        Me.vga_bandw_l = New System.Windows.Forms.Label
        Me.vga_gpu = New System.Windows.Forms.TextBox
        Me.vga_model = New System.Windows.Forms.TextBox
        Me.vga_seri = New System.Windows.Forms.TextBox
        Me.vga_üretici = New System.Windows.Forms.TextBox
        Me.vga_ısı = New System.Windows.Forms.TextBox
        Me.vga_bus = New System.Windows.Forms.TextBox
        Me.vga_ramsize = New System.Windows.Forms.TextBox
        Me.vga_transistor = New System.Windows.Forms.TextBox
        Me.VideoProcessNode = New System.Windows.Forms.TextBox
        Me.vga_transistor_l = New System.Windows.Forms.Label
        Me.VideoProcessNodeLabel = New System.Windows.Forms.Label
        Me.vga_09 = New System.Windows.Forms.Label
        Me.vga_08 = New System.Windows.Forms.Label
        Me.VideoDdrStandard = New System.Windows.Forms.TextBox
        Me.vga_06 = New System.Windows.Forms.Label
        Me.vga_05 = New System.Windows.Forms.Label
        Me.vga_bandw = New System.Windows.Forms.TextBox
        Me.vga_03 = New System.Windows.Forms.Label
        Me.vga_02 = New System.Windows.Forms.Label
        Me.vga_ısı_l = New System.Windows.Forms.Label
        Me.vga_bus_l = New System.Windows.Forms.Label
        Me.vga_ram_l = New System.Windows.Forms.Label
        Me.vga_arabirim_l = New System.Windows.Forms.Label
        Me.vga_model_l = New System.Windows.Forms.Label
        Me.vga_gpu_l = New System.Windows.Forms.Label
        Me.vga_seri_l = New System.Windows.Forms.Label
        Me.vga_üretici_l = New System.Windows.Forms.Label
        Me.vga_13 = New System.Windows.Forms.Label
        Me.vga_12 = New System.Windows.Forms.Label
        Me.vga_11 = New System.Windows.Forms.Label
        Me.vga_10 = New System.Windows.Forms.Label
        Me.vga_04 = New System.Windows.Forms.Label
        Me.vga_ram_g = New System.Windows.Forms.GroupBox
        Me.vga_ramhız = New System.Windows.Forms.TextBox
        Me.VideoRamSpeedCaption = New System.Windows.Forms.Label
        Me.vga_ramhız_l = New System.Windows.Forms.Label
        Me.vga_rammax = New System.Windows.Forms.TextBox
        Me.VideoRamMaxCaption = New System.Windows.Forms.Label
        Me.vga_rammax_l = New System.Windows.Forms.Label
        Me.vga_ramoc = New System.Windows.Forms.TextBox
        Me.VideoRamOverclockCaption = New System.Windows.Forms.Label
        Me.vga_ramoc_l = New System.Windows.Forms.Label
        Me.vga_shader_g = New System.Windows.Forms.GroupBox
        Me.vga_shaderhız = New System.Windows.Forms.TextBox
        Me.VideoShaderSpeedCaption = New System.Windows.Forms.Label
        Me.vga_shaderhız_l = New System.Windows.Forms.Label
        Me.vga_shadermax = New System.Windows.Forms.TextBox
        Me.VideoShaderMaxCaption = New System.Windows.Forms.Label
        Me.vga_shadermax_l = New System.Windows.Forms.Label
        Me.vga_shaderoc = New System.Windows.Forms.TextBox
        Me.VideoShaderOverclockCaption = New System.Windows.Forms.Label
        Me.vga_shaderoc_l = New System.Windows.Forms.Label
        Me.vga_gpu_g = New System.Windows.Forms.GroupBox
        Me.vga_gpuhız = New System.Windows.Forms.TextBox
        Me.VideoGpuSpeedCaption = New System.Windows.Forms.Label
        Me.vga_gpuhız_l = New System.Windows.Forms.Label
        Me.vga_gpumax = New System.Windows.Forms.TextBox
        Me.VideoGpuMaxCaption = New System.Windows.Forms.Label
        Me.vga_gpumax_l = New System.Windows.Forms.Label
        Me.vga_gpuoc = New System.Windows.Forms.TextBox
        Me.VideoGpuOverclockCaption = New System.Windows.Forms.Label
        Me.vga_gpuoc_l = New System.Windows.Forms.Label
        Me.vga_index = New System.Windows.Forms.Label
        Me.vga_01 = New System.Windows.Forms.Label
        Me.vga_down = New System.Windows.Forms.PictureBox
        Me.vga_up = New System.Windows.Forms.PictureBox
        Me.vga_logo = New System.Windows.Forms.PictureBox
        Me.tab_system = New System.Windows.Forms.TabPage
        Me.odd_revision = New System.Windows.Forms.TextBox
        Me.win_yapı = New System.Windows.Forms.TextBox
        Me.hdd_seek = New System.Windows.Forms.TextBox
        Me.hdd_bellek = New System.Windows.Forms.TextBox
        Me.hdd_arabirim = New System.Windows.Forms.TextBox
        Me.mbo_güney_revision = New System.Windows.Forms.TextBox
        Me.mbo_kuzey_revision = New System.Windows.Forms.TextBox
        Me.mbo_bios_tarih = New System.Windows.Forms.TextBox
        Me.mbo_revision = New System.Windows.Forms.TextBox
        Me.odd_g = New System.Windows.Forms.GroupBox
        Me.odd_01 = New System.Windows.Forms.Label
        Me.odd_index = New System.Windows.Forms.Label
        Me.odd_down = New System.Windows.Forms.PictureBox
        Me.odd_up = New System.Windows.Forms.PictureBox
        Me.odd_tür = New System.Windows.Forms.TextBox
        Me.odd_model = New System.Windows.Forms.TextBox
        Me.odd_03 = New System.Windows.Forms.Label
        Me.odd_02 = New System.Windows.Forms.Label
        Me.odd_model_l = New System.Windows.Forms.Label
        Me.odd_tür_l = New System.Windows.Forms.Label
        Me.win_sp = New System.Windows.Forms.TextBox
        Me.win_sürüm = New System.Windows.Forms.TextBox
        Me.win_ad = New System.Windows.Forms.TextBox
        Me.mbo_logo = New System.Windows.Forms.PictureBox
        Me.mbo_fan = New System.Windows.Forms.TextBox
        Me.mbo_fan_l = New System.Windows.Forms.Label
        Me.mbo_12 = New System.Windows.Forms.Label
        Me.mbo_ısı = New System.Windows.Forms.TextBox
        Me.mbo_ısı_l = New System.Windows.Forms.Label
        Me.mbo_11 = New System.Windows.Forms.Label
        Me.mbo_5vsb = New System.Windows.Forms.TextBox
        Me.mbo_5vsb_l = New System.Windows.Forms.Label
        Me.mbo_10 = New System.Windows.Forms.Label
        Me.mbo_5v = New System.Windows.Forms.TextBox
        Me.mbo_5v_l = New System.Windows.Forms.Label
        Me.mbo_09 = New System.Windows.Forms.Label
        Me.mbo_3v = New System.Windows.Forms.TextBox
        Me.mbo_3v_l = New System.Windows.Forms.Label
        Me.mbo_08 = New System.Windows.Forms.Label
        Me.mbo_12v = New System.Windows.Forms.TextBox
        Me.mbo_12v_l = New System.Windows.Forms.Label
        Me.mbo_07 = New System.Windows.Forms.Label
        Me.mbo_slot = New System.Windows.Forms.TextBox
        Me.mbo_güney = New System.Windows.Forms.TextBox
        Me.mbo_kuzey = New System.Windows.Forms.TextBox
        Me.mbo_bios = New System.Windows.Forms.TextBox
        Me.mbo_06 = New System.Windows.Forms.Label
        Me.eth_g = New System.Windows.Forms.GroupBox
        Me.eth_ortak = New System.Windows.Forms.TextBox
        Me.eth_04 = New System.Windows.Forms.Label
        Me.eth_01 = New System.Windows.Forms.Label
        Me.eth_index = New System.Windows.Forms.Label
        Me.eth_down = New System.Windows.Forms.PictureBox
        Me.eth_up = New System.Windows.Forms.PictureBox
        Me.eth_mac = New System.Windows.Forms.TextBox
        Me.eth_tür = New System.Windows.Forms.TextBox
        Me.eth_model = New System.Windows.Forms.TextBox
        Me.eth_05 = New System.Windows.Forms.Label
        Me.eth_03 = New System.Windows.Forms.Label
        Me.eth_02 = New System.Windows.Forms.Label
        Me.eth_mac_l = New System.Windows.Forms.Label
        Me.eth_model_l = New System.Windows.Forms.Label
        Me.eth_tür_l = New System.Windows.Forms.Label
        Me.eth_hız_l = New System.Windows.Forms.Label
        Me.eth_seri_l = New System.Windows.Forms.Label
        Me.mbo_05 = New System.Windows.Forms.Label
        Me.hdd_g = New System.Windows.Forms.GroupBox
        Me.HddCapacity = New System.Windows.Forms.TextBox
        Me.hdd_seri = New System.Windows.Forms.TextBox
        Me.HardDiskCaption = New System.Windows.Forms.Label
        Me.hdd_seri_l = New System.Windows.Forms.Label
        Me.hdd_yapı = New System.Windows.Forms.TextBox
        Me.hdd_performans = New System.Windows.Forms.TextBox
        Me.hdd_yapı_l = New System.Windows.Forms.Label
        Me.hdd_10 = New System.Windows.Forms.Label
        Me.hdd_09 = New System.Windows.Forms.Label
        Me.hdd_performans_l = New System.Windows.Forms.Label
        Me.hdd_üretici = New System.Windows.Forms.TextBox
        Me.hdd_02 = New System.Windows.Forms.Label
        Me.hdd_üretici_l = New System.Windows.Forms.Label
        Me.hdd_ısı = New System.Windows.Forms.TextBox
        Me.hdd_boyut = New System.Windows.Forms.TextBox
        Me.hdd_ısı_l = New System.Windows.Forms.Label
        Me.hdd_08 = New System.Windows.Forms.Label
        Me.hdd_fw = New System.Windows.Forms.TextBox
        Me.hdd_tür = New System.Windows.Forms.TextBox
        Me.hdd_model = New System.Windows.Forms.TextBox
        Me.hdd_01 = New System.Windows.Forms.Label
        Me.hdd_index = New System.Windows.Forms.Label
        Me.hdd_down = New System.Windows.Forms.PictureBox
        Me.hdd_up = New System.Windows.Forms.PictureBox
        Me.hdd_07 = New System.Windows.Forms.Label
        Me.hdd_06 = New System.Windows.Forms.Label
        Me.hdd_05 = New System.Windows.Forms.Label
        Me.hdd_04 = New System.Windows.Forms.Label
        Me.hdd_boyut_l = New System.Windows.Forms.Label
        Me.hdd_fw_l = New System.Windows.Forms.Label
        Me.hdd_model_l = New System.Windows.Forms.Label
        Me.hdd_tür_l = New System.Windows.Forms.Label
        Me.mbo_04 = New System.Windows.Forms.Label
        Me.mbo_bios_l = New System.Windows.Forms.Label
        Me.mbo_slot_l = New System.Windows.Forms.Label
        Me.mbo_model = New System.Windows.Forms.TextBox
        Me.mbo_güney_l = New System.Windows.Forms.Label
        Me.mbo_üretici_l = New System.Windows.Forms.Label
        Me.mbo_kuzey_l = New System.Windows.Forms.Label
        Me.mbo_13 = New System.Windows.Forms.Label
        Me.mbo_model_l = New System.Windows.Forms.Label
        Me.mbo_üretici = New System.Windows.Forms.TextBox
        Me.mbo_01 = New System.Windows.Forms.Label
        Me.mbo_02 = New System.Windows.Forms.Label
        Me.tab_winsat = New System.Windows.Forms.TabPage
        Me.winsat_g = New System.Windows.Forms.GroupBox
        Me.winsat_video_r = New System.Windows.Forms.PictureBox
        Me.winsat_3d_r = New System.Windows.Forms.PictureBox
        Me.winsat_pc_r = New System.Windows.Forms.PictureBox
        Me.winsat_hdd_r = New System.Windows.Forms.PictureBox
        Me.winsat_vga_r = New System.Windows.Forms.PictureBox
        Me.winsat_ram_r = New System.Windows.Forms.PictureBox
        Me.winsat_pc_l = New System.Windows.Forms.Label
        Me.winsat_cpu_r = New System.Windows.Forms.PictureBox
        Me.winsat_pc = New System.Windows.Forms.Label
        Me.winsat_hdd_l = New System.Windows.Forms.Label
        Me.winsat_video_l = New System.Windows.Forms.Label
        Me.winsat_3d_l = New System.Windows.Forms.Label
        Me.winsat_vga_l = New System.Windows.Forms.Label
        Me.winsat_ram_l = New System.Windows.Forms.Label
        Me.winsat_cpu_l = New System.Windows.Forms.Label
        Me.winsat_video = New System.Windows.Forms.Label
        Me.winsat_hdd = New System.Windows.Forms.Label
        Me.winsat_vga = New System.Windows.Forms.Label
        Me.winsat_3d = New System.Windows.Forms.Label
        Me.winsat_cpu = New System.Windows.Forms.Label
        Me.winsat_ram = New System.Windows.Forms.Label
        Me.winsat_hdd_c = New System.Windows.Forms.PictureBox
        Me.winsat_3d_c = New System.Windows.Forms.PictureBox
        Me.winsat_video_c = New System.Windows.Forms.PictureBox
        Me.winsat_vga_c = New System.Windows.Forms.PictureBox
        Me.winsat_ram_c = New System.Windows.Forms.PictureBox
        Me.winsat_cpu_c = New System.Windows.Forms.PictureBox
        Me.winsat_pc_c = New System.Windows.Forms.PictureBox
        Me.winsat_run_l = New System.Windows.Forms.Label
        Me.winsat_logo = New System.Windows.Forms.PictureBox
        Me.winsat_run = New System.Windows.Forms.Button
        Me.winsat_spot = New System.Windows.Forms.Label
        Me.winsat_ad = New System.Windows.Forms.Label
        Me.winsat_test = New System.Windows.Forms.ListView
        Me.winsat_hw_c = New System.Windows.Forms.ColumnHeader
        Me.winsat_test_c = New System.Windows.Forms.ColumnHeader
        Me.winsat_veri_c = New System.Windows.Forms.ColumnHeader
        Me.winsat_win7 = New System.Windows.Forms.ListView
        Me.winsat_hw_c7 = New System.Windows.Forms.ColumnHeader
        Me.winsat_test_c7 = New System.Windows.Forms.ColumnHeader
        Me.winsat_veri_c7 = New System.Windows.Forms.ColumnHeader
        Me.tab_son = New System.Windows.Forms.TabPage
        Me.sürüm = New System.Windows.Forms.Label
        Me.sdksürüm = New System.Windows.Forms.Label
        Me.logo = New System.Windows.Forms.PictureBox
        Me.hwmania_l = New System.Windows.Forms.Label
        Me.hwmania = New System.Windows.Forms.LinkLabel
        Me.MellatixLabel = New System.Windows.Forms.Label
        Me.MellatixLinkLabel = New System.Windows.Forms.LinkLabel
        Me.hakkında = New System.Windows.Forms.TextBox
        Me.up_g = New System.Windows.Forms.GroupBox
        Me.valid = New System.Windows.Forms.PictureBox
        Me.up_forget = New System.Windows.Forms.LinkLabel
        Me.up_register = New System.Windows.Forms.LinkLabel
        Me.up_panel = New System.Windows.Forms.Panel
        Me.up_anonim = New System.Windows.Forms.RadioButton
        Me.up_lanlavio = New System.Windows.Forms.RadioButton
        Me.up_nick = New System.Windows.Forms.TextBox
        Me.up_nick_l = New System.Windows.Forms.Label
        Me.up_pass_l = New System.Windows.Forms.Label
        Me.up_fake = New System.Windows.Forms.TextBox
        Me.up_pass = New System.Windows.Forms.TextBox
        Me.up_adres = New System.Windows.Forms.TextBox
        Me.up_run = New System.Windows.Forms.Button
        Me.up_dosya = New System.Windows.Forms.RadioButton
        Me.up_run_l = New System.Windows.Forms.Label
        Me.up_güncel = New System.Windows.Forms.RadioButton
        Me.up_seç = New System.Windows.Forms.LinkLabel
        Me.image_tabs = New System.Windows.Forms.ImageList(Me.components)
        Me.image_bos = New System.Windows.Forms.ImageList(Me.components)
        Me.load_logo = New System.Windows.Forms.PictureBox
        Me.loading = New System.Windows.Forms.Panel
        Me.load_bar = New System.Windows.Forms.ProgressBar
        Me.bw_yükleme = New System.ComponentModel.BackgroundWorker
        Me.bw_upload = New System.ComponentModel.BackgroundWorker
        Me.bw_winsat = New System.ComponentModel.BackgroundWorker
        Me.save_file = New System.Windows.Forms.SaveFileDialog
        Me.bw_performans = New System.ComponentModel.BackgroundWorker
        Me.context = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menü_shot = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_metin = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_xml = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_dosya = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_separator = New System.Windows.Forms.ToolStripSeparator
        Me.menü_ocp = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_refresh = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_refresh_kapalı = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_refresh_yavaş = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_refresh_normal = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_refresh_hızlı = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_refresh_gerçek = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_gadget = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_gadget_kapalı = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_gadget_açık = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_sayaç = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_sayaç_kapalı = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_sayaç_açık = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_arayüz = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_tr = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_en = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_de = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_fr = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_it = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_cn = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_proxy = New System.Windows.Forms.ToolStripMenuItem
        Me.menü_kapat = New System.Windows.Forms.ToolStripMenuItem
        Me.bw_web = New System.ComponentModel.BackgroundWorker
        Me.notify = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.open_file = New System.Windows.Forms.OpenFileDialog
        Me.menü = New System.Windows.Forms.PictureBox
        Me.animasyon = New System.Windows.Forms.Timer(Me.components)
        Me.popup = New System.Windows.Forms.Label
        Me.bar_infopanel = New System.Windows.Forms.Panel
        Me.bar_icon = New System.Windows.Forms.PictureBox
        Me.bar_loading = New System.Windows.Forms.Label
        Me.bar_info = New System.Windows.Forms.Label
        Me.bar_validpanel = New System.Windows.Forms.Panel
        Me.top10logo = New System.Windows.Forms.PictureBox
        Me.bar_validicon = New System.Windows.Forms.PictureBox
        Me.bar_novalid = New System.Windows.Forms.Label
        Me.bar_valid = New System.Windows.Forms.Label
        Me.bw_info = New System.ComponentModel.BackgroundWorker
        Me.bw_upnp = New System.ComponentModel.BackgroundWorker
        Me.bw_wmi = New System.ComponentModel.BackgroundWorker
        Me.Tabs.SuspendLayout()
        Me.tab_cpu.SuspendLayout()
        CType(Me.cpu_down, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cpu_up, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cpu_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab_ram.SuspendLayout()
        Me.ram_gl.SuspendLayout()
        Me.ram_g.SuspendLayout()
        CType(Me.ram_performans_i, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ram_spd_g.SuspendLayout()
        CType(Me.ram_down, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ram_up, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab_vga.SuspendLayout()
        Me.vga_other.SuspendLayout()
        Me.vga_ram_g.SuspendLayout()
        Me.vga_shader_g.SuspendLayout()
        Me.vga_gpu_g.SuspendLayout()
        CType(Me.vga_down, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vga_up, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vga_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab_system.SuspendLayout()
        Me.odd_g.SuspendLayout()
        CType(Me.odd_down, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.odd_up, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mbo_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eth_g.SuspendLayout()
        CType(Me.eth_down, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eth_up, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hdd_g.SuspendLayout()
        CType(Me.hdd_down, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hdd_up, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab_winsat.SuspendLayout()
        Me.winsat_g.SuspendLayout()
        CType(Me.winsat_video_r, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.winsat_3d_r, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.winsat_pc_r, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.winsat_hdd_r, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.winsat_vga_r, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.winsat_ram_r, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.winsat_cpu_r, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.winsat_hdd_c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.winsat_3d_c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.winsat_video_c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.winsat_vga_c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.winsat_ram_c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.winsat_cpu_c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.winsat_pc_c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.winsat_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab_son.SuspendLayout()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.up_g.SuspendLayout()
        CType(Me.valid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.up_panel.SuspendLayout()
        CType(Me.load_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.loading.SuspendLayout()
        Me.context.SuspendLayout()
        CType(Me.menü, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bar_infopanel.SuspendLayout()
        CType(Me.bar_icon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bar_validpanel.SuspendLayout()
        CType(Me.top10logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bar_validicon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tabs
        '
        Me.Tabs.Controls.Add(Me.tab_cpu)
        Me.Tabs.Controls.Add(Me.tab_ram)
        Me.Tabs.Controls.Add(Me.tab_vga)
        Me.Tabs.Controls.Add(Me.tab_system)
        Me.Tabs.Controls.Add(Me.tab_winsat)
        Me.Tabs.Controls.Add(Me.tab_son)
        Me.Tabs.ImageList = Me.image_tabs
        Me.Tabs.ItemSize = New System.Drawing.Size(104, 30)
        Me.Tabs.Location = New System.Drawing.Point(5, 5)
        Me.Tabs.Name = "tabs"
        Me.Tabs.Padding = New System.Drawing.Point(0, 0)
        Me.Tabs.SelectedIndex = 0
        Me.Tabs.Size = New System.Drawing.Size(666, 422)
        Me.Tabs.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tabs.TabIndex = 0
        Me.Tabs.Visible = False
        '
        'tab_cpu
        '
        Me.tab_cpu.BackColor = System.Drawing.Color.White
        Me.tab_cpu.Controls.Add(Me.cpu_l3x)
        Me.tab_cpu.Controls.Add(Me.cpu_l2x)
        Me.tab_cpu.Controls.Add(Me.cpu_l1verix)
        Me.tab_cpu.Controls.Add(Me.cpu_l1kodx)
        Me.tab_cpu.Controls.Add(Me.cpu_fullname)
        Me.tab_cpu.Controls.Add(Me.cpu_family)
        Me.tab_cpu.Controls.Add(Me.cpu_üretici)
        Me.tab_cpu.Controls.Add(Me.cpu_tdp)
        Me.tab_cpu.Controls.Add(Me.cpu_tdp_l)
        Me.tab_cpu.Controls.Add(Me.cpu_26)
        Me.tab_cpu.Controls.Add(Me.cpu_ısı)
        Me.tab_cpu.Controls.Add(Me.cpu_ısı_l)
        Me.tab_cpu.Controls.Add(Me.cpu_25)
        Me.tab_cpu.Controls.Add(Me.cpu_rev)
        Me.tab_cpu.Controls.Add(Me.cpu_08)
        Me.tab_cpu.Controls.Add(Me.cpu_rev_l)
        Me.tab_cpu.Controls.Add(Me.cpu_fan)
        Me.tab_cpu.Controls.Add(Me.cpu_vcore)
        Me.tab_cpu.Controls.Add(Me.cpu_fsb)
        Me.tab_cpu.Controls.Add(Me.cpu_saat)
        Me.tab_cpu.Controls.Add(Me.cpu_çarpan)
        Me.tab_cpu.Controls.Add(Me.cpu_kullanım)
        Me.tab_cpu.Controls.Add(Me.cpu_oc)
        Me.tab_cpu.Controls.Add(Me.cpu_hız)
        Me.tab_cpu.Controls.Add(Me.cpu_max)
        Me.tab_cpu.Controls.Add(Me.cpu_sürüm)
        Me.tab_cpu.Controls.Add(Me.cpu_yapı)
        Me.tab_cpu.Controls.Add(Me.cpu_nm)
        Me.tab_cpu.Controls.Add(Me.cpu_code)
        Me.tab_cpu.Controls.Add(Me.cpu_model)
        Me.tab_cpu.Controls.Add(Me.cpu_l3)
        Me.tab_cpu.Controls.Add(Me.cpu_l2)
        Me.tab_cpu.Controls.Add(Me.cpu_l1veri)
        Me.tab_cpu.Controls.Add(Me.cpu_l1kod)
        Me.tab_cpu.Controls.Add(Me.cpu_thread)
        Me.tab_cpu.Controls.Add(Me.cpu_çekirdek)
        Me.tab_cpu.Controls.Add(Me.cpu_index)
        Me.tab_cpu.Controls.Add(Me.cpu_01)
        Me.tab_cpu.Controls.Add(Me.cpu_down)
        Me.tab_cpu.Controls.Add(Me.cpu_up)
        Me.tab_cpu.Controls.Add(Me.cpu_09)
        Me.tab_cpu.Controls.Add(Me.cpu_thread_l)
        Me.tab_cpu.Controls.Add(Me.cpu_çekirdek_l)
        Me.tab_cpu.Controls.Add(Me.cpu_11)
        Me.tab_cpu.Controls.Add(Me.cpu_10)
        Me.tab_cpu.Controls.Add(Me.cpu_kullanım_l)
        Me.tab_cpu.Controls.Add(Me.cpu_19)
        Me.tab_cpu.Controls.Add(Me.cpu_07)
        Me.tab_cpu.Controls.Add(Me.cpu_06)
        Me.tab_cpu.Controls.Add(Me.cpu_04)
        Me.tab_cpu.Controls.Add(Me.cpu_03)
        Me.tab_cpu.Controls.Add(Me.cpu_oc_l)
        Me.tab_cpu.Controls.Add(Me.cpu_hız_l)
        Me.tab_cpu.Controls.Add(Me.cpu_çarpan_l)
        Me.tab_cpu.Controls.Add(Me.cpu_l3_l)
        Me.tab_cpu.Controls.Add(Me.cpu_l2_l)
        Me.tab_cpu.Controls.Add(Me.cpu_saat_l)
        Me.tab_cpu.Controls.Add(Me.cpu_max_l)
        Me.tab_cpu.Controls.Add(Me.cpu_l1veri_l)
        Me.tab_cpu.Controls.Add(Me.cpu_l1kod_l)
        Me.tab_cpu.Controls.Add(Me.cpu_fan_l)
        Me.tab_cpu.Controls.Add(Me.cpu_vcore_l)
        Me.tab_cpu.Controls.Add(Me.cpu_komut_l)
        Me.tab_cpu.Controls.Add(Me.cpu_sürüm_l)
        Me.tab_cpu.Controls.Add(Me.cpu_nm_l)
        Me.tab_cpu.Controls.Add(Me.cpu_yapı_l)
        Me.tab_cpu.Controls.Add(Me.cpu_code_l)
        Me.tab_cpu.Controls.Add(Me.cpu_model_l)
        Me.tab_cpu.Controls.Add(Me.cpu_18)
        Me.tab_cpu.Controls.Add(Me.cpu_17)
        Me.tab_cpu.Controls.Add(Me.cpu_20)
        Me.tab_cpu.Controls.Add(Me.cpu_15)
        Me.tab_cpu.Controls.Add(Me.cpu_14)
        Me.tab_cpu.Controls.Add(Me.cpu_21)
        Me.tab_cpu.Controls.Add(Me.cpu_16)
        Me.tab_cpu.Controls.Add(Me.cpu_13)
        Me.tab_cpu.Controls.Add(Me.cpu_12)
        Me.tab_cpu.Controls.Add(Me.cpu_22)
        Me.tab_cpu.Controls.Add(Me.cpu_24)
        Me.tab_cpu.Controls.Add(Me.cpu_23)
        Me.tab_cpu.Controls.Add(Me.cpu_05)
        Me.tab_cpu.Controls.Add(Me.cpu_logo)
        Me.tab_cpu.Controls.Add(Me.cpu_core)
        Me.tab_cpu.Controls.Add(Me.cpu_komut)
        Me.tab_cpu.Controls.Add(Me.cpu_fsb_l)
        Me.tab_cpu.Controls.Add(Me.cpu_htlink)
        Me.tab_cpu.Controls.Add(Me.cpu_qpi)
        Me.tab_cpu.Location = New System.Drawing.Point(4, 34)
        Me.tab_cpu.Name = "tab_cpu"
        Me.tab_cpu.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_cpu.Size = New System.Drawing.Size(658, 384)
        Me.tab_cpu.TabIndex = 0
        '
        'cpu_l3x
        '
        Me.cpu_l3x.BackColor = System.Drawing.Color.White
        Me.cpu_l3x.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_l3x.Location = New System.Drawing.Point(41, 81)
        Me.cpu_l3x.Name = "cpu_l3x"
        Me.cpu_l3x.ReadOnly = True
        Me.cpu_l3x.Size = New System.Drawing.Size(17, 16)
        Me.cpu_l3x.TabIndex = 245
        Me.cpu_l3x.TabStop = False
        Me.cpu_l3x.Text = "-"
        Me.cpu_l3x.Visible = False
        '
        'cpu_l2x
        '
        Me.cpu_l2x.BackColor = System.Drawing.Color.White
        Me.cpu_l2x.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_l2x.Location = New System.Drawing.Point(41, 61)
        Me.cpu_l2x.Name = "cpu_l2x"
        Me.cpu_l2x.ReadOnly = True
        Me.cpu_l2x.Size = New System.Drawing.Size(17, 16)
        Me.cpu_l2x.TabIndex = 244
        Me.cpu_l2x.TabStop = False
        Me.cpu_l2x.Text = "-"
        Me.cpu_l2x.Visible = False
        '
        'cpu_l1verix
        '
        Me.cpu_l1verix.BackColor = System.Drawing.Color.White
        Me.cpu_l1verix.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_l1verix.Location = New System.Drawing.Point(41, 40)
        Me.cpu_l1verix.Name = "cpu_l1verix"
        Me.cpu_l1verix.ReadOnly = True
        Me.cpu_l1verix.Size = New System.Drawing.Size(17, 16)
        Me.cpu_l1verix.TabIndex = 243
        Me.cpu_l1verix.TabStop = False
        Me.cpu_l1verix.Text = "-"
        Me.cpu_l1verix.Visible = False
        '
        'cpu_l1kodx
        '
        Me.cpu_l1kodx.BackColor = System.Drawing.Color.White
        Me.cpu_l1kodx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_l1kodx.Location = New System.Drawing.Point(41, 20)
        Me.cpu_l1kodx.Name = "cpu_l1kodx"
        Me.cpu_l1kodx.ReadOnly = True
        Me.cpu_l1kodx.Size = New System.Drawing.Size(17, 16)
        Me.cpu_l1kodx.TabIndex = 242
        Me.cpu_l1kodx.TabStop = False
        Me.cpu_l1kodx.Text = "-"
        Me.cpu_l1kodx.Visible = False
        '
        'cpu_fullname
        '
        Me.cpu_fullname.BackColor = System.Drawing.Color.White
        Me.cpu_fullname.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_fullname.Location = New System.Drawing.Point(18, 61)
        Me.cpu_fullname.Name = "cpu_fullname"
        Me.cpu_fullname.ReadOnly = True
        Me.cpu_fullname.Size = New System.Drawing.Size(17, 16)
        Me.cpu_fullname.TabIndex = 241
        Me.cpu_fullname.TabStop = False
        Me.cpu_fullname.Text = "-"
        Me.cpu_fullname.Visible = False
        '
        'cpu_family
        '
        Me.cpu_family.BackColor = System.Drawing.Color.White
        Me.cpu_family.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_family.Location = New System.Drawing.Point(18, 40)
        Me.cpu_family.Name = "cpu_family"
        Me.cpu_family.ReadOnly = True
        Me.cpu_family.Size = New System.Drawing.Size(17, 16)
        Me.cpu_family.TabIndex = 240
        Me.cpu_family.TabStop = False
        Me.cpu_family.Text = "-"
        Me.cpu_family.Visible = False
        '
        'cpu_üretici
        '
        Me.cpu_üretici.BackColor = System.Drawing.Color.White
        Me.cpu_üretici.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_üretici.Location = New System.Drawing.Point(18, 20)
        Me.cpu_üretici.Name = "cpu_üretici"
        Me.cpu_üretici.ReadOnly = True
        Me.cpu_üretici.Size = New System.Drawing.Size(17, 16)
        Me.cpu_üretici.TabIndex = 239
        Me.cpu_üretici.TabStop = False
        Me.cpu_üretici.Text = "-"
        Me.cpu_üretici.Visible = False
        '
        'cpu_tdp
        '
        Me.cpu_tdp.BackColor = System.Drawing.Color.White
        Me.cpu_tdp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_tdp.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cpu_tdp.Location = New System.Drawing.Point(539, 321)
        Me.cpu_tdp.Name = "cpu_tdp"
        Me.cpu_tdp.ReadOnly = True
        Me.cpu_tdp.Size = New System.Drawing.Size(104, 16)
        Me.cpu_tdp.TabIndex = 238
        Me.cpu_tdp.TabStop = False
        Me.cpu_tdp.Text = "-"
        '
        'cpu_tdp_l
        '
        Me.cpu_tdp_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_tdp_l.Location = New System.Drawing.Point(428, 321)
        Me.cpu_tdp_l.Name = "cpu_tdp_l"
        Me.cpu_tdp_l.Size = New System.Drawing.Size(93, 15)
        Me.cpu_tdp_l.TabIndex = 236
        Me.cpu_tdp_l.Text = "-"
        '
        'cpu_26
        '
        Me.cpu_26.AutoSize = True
        Me.cpu_26.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_26.Location = New System.Drawing.Point(527, 321)
        Me.cpu_26.Name = "cpu_26"
        Me.cpu_26.Size = New System.Drawing.Size(10, 15)
        Me.cpu_26.TabIndex = 237
        Me.cpu_26.Text = ":"
        '
        'cpu_ısı
        '
        Me.cpu_ısı.BackColor = System.Drawing.Color.White
        Me.cpu_ısı.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_ısı.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cpu_ısı.Location = New System.Drawing.Point(539, 361)
        Me.cpu_ısı.Name = "cpu_ısı"
        Me.cpu_ısı.ReadOnly = True
        Me.cpu_ısı.Size = New System.Drawing.Size(104, 16)
        Me.cpu_ısı.TabIndex = 233
        Me.cpu_ısı.TabStop = False
        Me.cpu_ısı.Text = "-"
        '
        'cpu_ısı_l
        '
        Me.cpu_ısı_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_ısı_l.Location = New System.Drawing.Point(428, 361)
        Me.cpu_ısı_l.Name = "cpu_ısı_l"
        Me.cpu_ısı_l.Size = New System.Drawing.Size(93, 15)
        Me.cpu_ısı_l.TabIndex = 231
        Me.cpu_ısı_l.Text = "-"
        '
        'cpu_25
        '
        Me.cpu_25.AutoSize = True
        Me.cpu_25.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_25.Location = New System.Drawing.Point(527, 361)
        Me.cpu_25.Name = "cpu_25"
        Me.cpu_25.Size = New System.Drawing.Size(10, 15)
        Me.cpu_25.TabIndex = 232
        Me.cpu_25.Text = ":"
        '
        'cpu_rev
        '
        Me.cpu_rev.BackColor = System.Drawing.Color.White
        Me.cpu_rev.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_rev.Location = New System.Drawing.Point(189, 113)
        Me.cpu_rev.Name = "cpu_rev"
        Me.cpu_rev.ReadOnly = True
        Me.cpu_rev.Size = New System.Drawing.Size(223, 16)
        Me.cpu_rev.TabIndex = 228
        Me.cpu_rev.TabStop = False
        Me.cpu_rev.Text = "-"
        '
        'cpu_08
        '
        Me.cpu_08.AutoSize = True
        Me.cpu_08.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_08.Location = New System.Drawing.Point(177, 113)
        Me.cpu_08.Name = "cpu_08"
        Me.cpu_08.Size = New System.Drawing.Size(10, 15)
        Me.cpu_08.TabIndex = 227
        Me.cpu_08.Text = ":"
        '
        'cpu_rev_l
        '
        Me.cpu_rev_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_rev_l.Location = New System.Drawing.Point(100, 113)
        Me.cpu_rev_l.Name = "cpu_rev_l"
        Me.cpu_rev_l.Size = New System.Drawing.Size(77, 15)
        Me.cpu_rev_l.TabIndex = 226
        Me.cpu_rev_l.Text = "-"
        '
        'cpu_fan
        '
        Me.cpu_fan.BackColor = System.Drawing.Color.White
        Me.cpu_fan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_fan.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cpu_fan.Location = New System.Drawing.Point(539, 341)
        Me.cpu_fan.Name = "cpu_fan"
        Me.cpu_fan.ReadOnly = True
        Me.cpu_fan.Size = New System.Drawing.Size(104, 16)
        Me.cpu_fan.TabIndex = 225
        Me.cpu_fan.TabStop = False
        Me.cpu_fan.Text = "-"
        '
        'cpu_vcore
        '
        Me.cpu_vcore.BackColor = System.Drawing.Color.White
        Me.cpu_vcore.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_vcore.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cpu_vcore.Location = New System.Drawing.Point(539, 301)
        Me.cpu_vcore.Name = "cpu_vcore"
        Me.cpu_vcore.ReadOnly = True
        Me.cpu_vcore.Size = New System.Drawing.Size(104, 16)
        Me.cpu_vcore.TabIndex = 224
        Me.cpu_vcore.TabStop = False
        Me.cpu_vcore.Text = "-"
        '
        'cpu_fsb
        '
        Me.cpu_fsb.BackColor = System.Drawing.Color.White
        Me.cpu_fsb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_fsb.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cpu_fsb.Location = New System.Drawing.Point(539, 281)
        Me.cpu_fsb.Name = "cpu_fsb"
        Me.cpu_fsb.ReadOnly = True
        Me.cpu_fsb.Size = New System.Drawing.Size(104, 16)
        Me.cpu_fsb.TabIndex = 223
        Me.cpu_fsb.TabStop = False
        Me.cpu_fsb.Text = "-"
        '
        'cpu_saat
        '
        Me.cpu_saat.BackColor = System.Drawing.Color.White
        Me.cpu_saat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_saat.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cpu_saat.Location = New System.Drawing.Point(539, 261)
        Me.cpu_saat.Name = "cpu_saat"
        Me.cpu_saat.ReadOnly = True
        Me.cpu_saat.Size = New System.Drawing.Size(104, 16)
        Me.cpu_saat.TabIndex = 222
        Me.cpu_saat.TabStop = False
        Me.cpu_saat.Text = "-"
        '
        'cpu_çarpan
        '
        Me.cpu_çarpan.BackColor = System.Drawing.Color.White
        Me.cpu_çarpan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_çarpan.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cpu_çarpan.Location = New System.Drawing.Point(539, 241)
        Me.cpu_çarpan.Name = "cpu_çarpan"
        Me.cpu_çarpan.ReadOnly = True
        Me.cpu_çarpan.Size = New System.Drawing.Size(104, 16)
        Me.cpu_çarpan.TabIndex = 221
        Me.cpu_çarpan.TabStop = False
        Me.cpu_çarpan.Text = "-"
        '
        'cpu_kullanım
        '
        Me.cpu_kullanım.BackColor = System.Drawing.Color.White
        Me.cpu_kullanım.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_kullanım.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cpu_kullanım.Location = New System.Drawing.Point(539, 221)
        Me.cpu_kullanım.Name = "cpu_kullanım"
        Me.cpu_kullanım.ReadOnly = True
        Me.cpu_kullanım.Size = New System.Drawing.Size(104, 16)
        Me.cpu_kullanım.TabIndex = 220
        Me.cpu_kullanım.TabStop = False
        Me.cpu_kullanım.Text = "-"
        '
        'cpu_oc
        '
        Me.cpu_oc.BackColor = System.Drawing.Color.White
        Me.cpu_oc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_oc.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cpu_oc.Location = New System.Drawing.Point(539, 201)
        Me.cpu_oc.Name = "cpu_oc"
        Me.cpu_oc.ReadOnly = True
        Me.cpu_oc.Size = New System.Drawing.Size(104, 16)
        Me.cpu_oc.TabIndex = 219
        Me.cpu_oc.TabStop = False
        Me.cpu_oc.Text = "-"
        '
        'cpu_hız
        '
        Me.cpu_hız.BackColor = System.Drawing.Color.White
        Me.cpu_hız.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_hız.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cpu_hız.Location = New System.Drawing.Point(539, 181)
        Me.cpu_hız.Name = "cpu_hız"
        Me.cpu_hız.ReadOnly = True
        Me.cpu_hız.Size = New System.Drawing.Size(104, 16)
        Me.cpu_hız.TabIndex = 218
        Me.cpu_hız.TabStop = False
        Me.cpu_hız.Text = "-"
        '
        'cpu_max
        '
        Me.cpu_max.BackColor = System.Drawing.Color.White
        Me.cpu_max.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_max.Location = New System.Drawing.Point(539, 161)
        Me.cpu_max.Name = "cpu_max"
        Me.cpu_max.ReadOnly = True
        Me.cpu_max.Size = New System.Drawing.Size(104, 16)
        Me.cpu_max.TabIndex = 217
        Me.cpu_max.TabStop = False
        Me.cpu_max.Text = "-"
        '
        'cpu_sürüm
        '
        Me.cpu_sürüm.BackColor = System.Drawing.Color.White
        Me.cpu_sürüm.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_sürüm.Location = New System.Drawing.Point(189, 93)
        Me.cpu_sürüm.Name = "cpu_sürüm"
        Me.cpu_sürüm.ReadOnly = True
        Me.cpu_sürüm.Size = New System.Drawing.Size(223, 16)
        Me.cpu_sürüm.TabIndex = 215
        Me.cpu_sürüm.TabStop = False
        Me.cpu_sürüm.Text = "-"
        '
        'cpu_yapı
        '
        Me.cpu_yapı.BackColor = System.Drawing.Color.White
        Me.cpu_yapı.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_yapı.Location = New System.Drawing.Point(189, 73)
        Me.cpu_yapı.Name = "cpu_yapı"
        Me.cpu_yapı.ReadOnly = True
        Me.cpu_yapı.Size = New System.Drawing.Size(223, 16)
        Me.cpu_yapı.TabIndex = 214
        Me.cpu_yapı.TabStop = False
        Me.cpu_yapı.Text = "-"
        '
        'cpu_nm
        '
        Me.cpu_nm.BackColor = System.Drawing.Color.White
        Me.cpu_nm.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_nm.Location = New System.Drawing.Point(189, 53)
        Me.cpu_nm.Name = "cpu_nm"
        Me.cpu_nm.ReadOnly = True
        Me.cpu_nm.Size = New System.Drawing.Size(223, 16)
        Me.cpu_nm.TabIndex = 213
        Me.cpu_nm.TabStop = False
        Me.cpu_nm.Text = "-"
        '
        'cpu_code
        '
        Me.cpu_code.BackColor = System.Drawing.Color.White
        Me.cpu_code.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_code.Location = New System.Drawing.Point(189, 33)
        Me.cpu_code.Name = "cpu_code"
        Me.cpu_code.ReadOnly = True
        Me.cpu_code.Size = New System.Drawing.Size(223, 16)
        Me.cpu_code.TabIndex = 212
        Me.cpu_code.TabStop = False
        Me.cpu_code.Text = "-"
        '
        'cpu_model
        '
        Me.cpu_model.BackColor = System.Drawing.Color.White
        Me.cpu_model.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_model.Location = New System.Drawing.Point(189, 13)
        Me.cpu_model.Name = "cpu_model"
        Me.cpu_model.ReadOnly = True
        Me.cpu_model.Size = New System.Drawing.Size(223, 16)
        Me.cpu_model.TabIndex = 211
        Me.cpu_model.TabStop = False
        Me.cpu_model.Text = "-"
        '
        'cpu_l3
        '
        Me.cpu_l3.BackColor = System.Drawing.Color.White
        Me.cpu_l3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_l3.Location = New System.Drawing.Point(539, 113)
        Me.cpu_l3.Name = "cpu_l3"
        Me.cpu_l3.ReadOnly = True
        Me.cpu_l3.Size = New System.Drawing.Size(104, 16)
        Me.cpu_l3.TabIndex = 195
        Me.cpu_l3.TabStop = False
        Me.cpu_l3.Text = "-"
        '
        'cpu_l2
        '
        Me.cpu_l2.BackColor = System.Drawing.Color.White
        Me.cpu_l2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_l2.Location = New System.Drawing.Point(539, 93)
        Me.cpu_l2.Name = "cpu_l2"
        Me.cpu_l2.ReadOnly = True
        Me.cpu_l2.Size = New System.Drawing.Size(104, 16)
        Me.cpu_l2.TabIndex = 194
        Me.cpu_l2.TabStop = False
        Me.cpu_l2.Text = "-"
        '
        'cpu_l1veri
        '
        Me.cpu_l1veri.BackColor = System.Drawing.Color.White
        Me.cpu_l1veri.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_l1veri.Location = New System.Drawing.Point(539, 73)
        Me.cpu_l1veri.Name = "cpu_l1veri"
        Me.cpu_l1veri.ReadOnly = True
        Me.cpu_l1veri.Size = New System.Drawing.Size(104, 16)
        Me.cpu_l1veri.TabIndex = 193
        Me.cpu_l1veri.TabStop = False
        Me.cpu_l1veri.Text = "-"
        '
        'cpu_l1kod
        '
        Me.cpu_l1kod.BackColor = System.Drawing.Color.White
        Me.cpu_l1kod.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_l1kod.Location = New System.Drawing.Point(539, 53)
        Me.cpu_l1kod.Name = "cpu_l1kod"
        Me.cpu_l1kod.ReadOnly = True
        Me.cpu_l1kod.Size = New System.Drawing.Size(104, 16)
        Me.cpu_l1kod.TabIndex = 192
        Me.cpu_l1kod.TabStop = False
        Me.cpu_l1kod.Text = "-"
        '
        'cpu_thread
        '
        Me.cpu_thread.BackColor = System.Drawing.Color.White
        Me.cpu_thread.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_thread.Location = New System.Drawing.Point(539, 33)
        Me.cpu_thread.Name = "cpu_thread"
        Me.cpu_thread.ReadOnly = True
        Me.cpu_thread.Size = New System.Drawing.Size(104, 16)
        Me.cpu_thread.TabIndex = 191
        Me.cpu_thread.TabStop = False
        Me.cpu_thread.Text = "-"
        '
        'cpu_çekirdek
        '
        Me.cpu_çekirdek.BackColor = System.Drawing.Color.White
        Me.cpu_çekirdek.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_çekirdek.Location = New System.Drawing.Point(539, 13)
        Me.cpu_çekirdek.Name = "cpu_çekirdek"
        Me.cpu_çekirdek.ReadOnly = True
        Me.cpu_çekirdek.Size = New System.Drawing.Size(104, 16)
        Me.cpu_çekirdek.TabIndex = 190
        Me.cpu_çekirdek.TabStop = False
        Me.cpu_çekirdek.Text = "-"
        '
        'cpu_index
        '
        Me.cpu_index.AutoSize = True
        Me.cpu_index.Location = New System.Drawing.Point(62, 107)
        Me.cpu_index.Name = "cpu_index"
        Me.cpu_index.Size = New System.Drawing.Size(13, 15)
        Me.cpu_index.TabIndex = 185
        Me.cpu_index.Text = "0"
        '
        'cpu_01
        '
        Me.cpu_01.AutoSize = True
        Me.cpu_01.Location = New System.Drawing.Point(25, 107)
        Me.cpu_01.Name = "cpu_01"
        Me.cpu_01.Size = New System.Drawing.Size(40, 15)
        Me.cpu_01.TabIndex = 186
        Me.cpu_01.Text = "CPU #"
        '
        'cpu_down
        '
        Me.cpu_down.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cpu_down.Enabled = False
        Me.cpu_down.Location = New System.Drawing.Point(52, 126)
        Me.cpu_down.Name = "cpu_down"
        Me.cpu_down.Size = New System.Drawing.Size(16, 16)
        Me.cpu_down.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.cpu_down.TabIndex = 184
        Me.cpu_down.TabStop = False
        '
        'cpu_up
        '
        Me.cpu_up.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cpu_up.Enabled = False
        Me.cpu_up.Location = New System.Drawing.Point(32, 126)
        Me.cpu_up.Name = "cpu_up"
        Me.cpu_up.Size = New System.Drawing.Size(16, 16)
        Me.cpu_up.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.cpu_up.TabIndex = 183
        Me.cpu_up.TabStop = False
        '
        'cpu_09
        '
        Me.cpu_09.AutoSize = True
        Me.cpu_09.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_09.Location = New System.Drawing.Point(177, 133)
        Me.cpu_09.Name = "cpu_09"
        Me.cpu_09.Size = New System.Drawing.Size(10, 15)
        Me.cpu_09.TabIndex = 170
        Me.cpu_09.Text = ":"
        '
        'cpu_thread_l
        '
        Me.cpu_thread_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_thread_l.Location = New System.Drawing.Point(428, 33)
        Me.cpu_thread_l.Name = "cpu_thread_l"
        Me.cpu_thread_l.Size = New System.Drawing.Size(93, 15)
        Me.cpu_thread_l.TabIndex = 165
        Me.cpu_thread_l.Text = "-"
        '
        'cpu_çekirdek_l
        '
        Me.cpu_çekirdek_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_çekirdek_l.Location = New System.Drawing.Point(428, 13)
        Me.cpu_çekirdek_l.Name = "cpu_çekirdek_l"
        Me.cpu_çekirdek_l.Size = New System.Drawing.Size(93, 15)
        Me.cpu_çekirdek_l.TabIndex = 162
        Me.cpu_çekirdek_l.Text = "-"
        '
        'cpu_11
        '
        Me.cpu_11.AutoSize = True
        Me.cpu_11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_11.Location = New System.Drawing.Point(527, 33)
        Me.cpu_11.Name = "cpu_11"
        Me.cpu_11.Size = New System.Drawing.Size(10, 15)
        Me.cpu_11.TabIndex = 166
        Me.cpu_11.Text = ":"
        '
        'cpu_10
        '
        Me.cpu_10.AutoSize = True
        Me.cpu_10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_10.Location = New System.Drawing.Point(527, 13)
        Me.cpu_10.Name = "cpu_10"
        Me.cpu_10.Size = New System.Drawing.Size(10, 15)
        Me.cpu_10.TabIndex = 163
        Me.cpu_10.Text = ":"
        '
        'cpu_kullanım_l
        '
        Me.cpu_kullanım_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_kullanım_l.Location = New System.Drawing.Point(428, 221)
        Me.cpu_kullanım_l.Name = "cpu_kullanım_l"
        Me.cpu_kullanım_l.Size = New System.Drawing.Size(93, 15)
        Me.cpu_kullanım_l.TabIndex = 159
        Me.cpu_kullanım_l.Text = "-"
        '
        'cpu_19
        '
        Me.cpu_19.AutoSize = True
        Me.cpu_19.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_19.Location = New System.Drawing.Point(527, 221)
        Me.cpu_19.Name = "cpu_19"
        Me.cpu_19.Size = New System.Drawing.Size(10, 15)
        Me.cpu_19.TabIndex = 160
        Me.cpu_19.Text = ":"
        '
        'cpu_07
        '
        Me.cpu_07.AutoSize = True
        Me.cpu_07.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_07.Location = New System.Drawing.Point(177, 93)
        Me.cpu_07.Name = "cpu_07"
        Me.cpu_07.Size = New System.Drawing.Size(10, 15)
        Me.cpu_07.TabIndex = 113
        Me.cpu_07.Text = ":"
        '
        'cpu_06
        '
        Me.cpu_06.AutoSize = True
        Me.cpu_06.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_06.Location = New System.Drawing.Point(177, 73)
        Me.cpu_06.Name = "cpu_06"
        Me.cpu_06.Size = New System.Drawing.Size(10, 15)
        Me.cpu_06.TabIndex = 99
        Me.cpu_06.Text = ":"
        '
        'cpu_04
        '
        Me.cpu_04.AutoSize = True
        Me.cpu_04.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_04.Location = New System.Drawing.Point(177, 33)
        Me.cpu_04.Name = "cpu_04"
        Me.cpu_04.Size = New System.Drawing.Size(10, 15)
        Me.cpu_04.TabIndex = 97
        Me.cpu_04.Text = ":"
        '
        'cpu_03
        '
        Me.cpu_03.AutoSize = True
        Me.cpu_03.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_03.Location = New System.Drawing.Point(177, 13)
        Me.cpu_03.Name = "cpu_03"
        Me.cpu_03.Size = New System.Drawing.Size(10, 15)
        Me.cpu_03.TabIndex = 95
        Me.cpu_03.Text = ":"
        '
        'cpu_oc_l
        '
        Me.cpu_oc_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_oc_l.Location = New System.Drawing.Point(428, 201)
        Me.cpu_oc_l.Name = "cpu_oc_l"
        Me.cpu_oc_l.Size = New System.Drawing.Size(93, 15)
        Me.cpu_oc_l.TabIndex = 156
        Me.cpu_oc_l.Text = "-"
        '
        'cpu_hız_l
        '
        Me.cpu_hız_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_hız_l.Location = New System.Drawing.Point(428, 181)
        Me.cpu_hız_l.Name = "cpu_hız_l"
        Me.cpu_hız_l.Size = New System.Drawing.Size(93, 15)
        Me.cpu_hız_l.TabIndex = 153
        Me.cpu_hız_l.Text = "-"
        '
        'cpu_çarpan_l
        '
        Me.cpu_çarpan_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_çarpan_l.Location = New System.Drawing.Point(428, 241)
        Me.cpu_çarpan_l.Name = "cpu_çarpan_l"
        Me.cpu_çarpan_l.Size = New System.Drawing.Size(93, 15)
        Me.cpu_çarpan_l.TabIndex = 150
        Me.cpu_çarpan_l.Text = "-"
        '
        'cpu_l3_l
        '
        Me.cpu_l3_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_l3_l.Location = New System.Drawing.Point(428, 113)
        Me.cpu_l3_l.Name = "cpu_l3_l"
        Me.cpu_l3_l.Size = New System.Drawing.Size(93, 15)
        Me.cpu_l3_l.TabIndex = 147
        Me.cpu_l3_l.Text = "-"
        '
        'cpu_l2_l
        '
        Me.cpu_l2_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_l2_l.Location = New System.Drawing.Point(428, 93)
        Me.cpu_l2_l.Name = "cpu_l2_l"
        Me.cpu_l2_l.Size = New System.Drawing.Size(93, 15)
        Me.cpu_l2_l.TabIndex = 144
        Me.cpu_l2_l.Text = "-"
        '
        'cpu_saat_l
        '
        Me.cpu_saat_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_saat_l.Location = New System.Drawing.Point(428, 261)
        Me.cpu_saat_l.Name = "cpu_saat_l"
        Me.cpu_saat_l.Size = New System.Drawing.Size(93, 15)
        Me.cpu_saat_l.TabIndex = 141
        Me.cpu_saat_l.Text = "-"
        '
        'cpu_max_l
        '
        Me.cpu_max_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_max_l.Location = New System.Drawing.Point(428, 161)
        Me.cpu_max_l.Name = "cpu_max_l"
        Me.cpu_max_l.Size = New System.Drawing.Size(93, 15)
        Me.cpu_max_l.TabIndex = 138
        Me.cpu_max_l.Text = "-"
        '
        'cpu_l1veri_l
        '
        Me.cpu_l1veri_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_l1veri_l.Location = New System.Drawing.Point(428, 73)
        Me.cpu_l1veri_l.Name = "cpu_l1veri_l"
        Me.cpu_l1veri_l.Size = New System.Drawing.Size(93, 15)
        Me.cpu_l1veri_l.TabIndex = 135
        Me.cpu_l1veri_l.Text = "-"
        '
        'cpu_l1kod_l
        '
        Me.cpu_l1kod_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_l1kod_l.Location = New System.Drawing.Point(428, 53)
        Me.cpu_l1kod_l.Name = "cpu_l1kod_l"
        Me.cpu_l1kod_l.Size = New System.Drawing.Size(93, 15)
        Me.cpu_l1kod_l.TabIndex = 132
        Me.cpu_l1kod_l.Text = "-"
        '
        'cpu_fan_l
        '
        Me.cpu_fan_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_fan_l.Location = New System.Drawing.Point(428, 341)
        Me.cpu_fan_l.Name = "cpu_fan_l"
        Me.cpu_fan_l.Size = New System.Drawing.Size(93, 15)
        Me.cpu_fan_l.TabIndex = 125
        Me.cpu_fan_l.Text = "-"
        '
        'cpu_vcore_l
        '
        Me.cpu_vcore_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_vcore_l.Location = New System.Drawing.Point(428, 301)
        Me.cpu_vcore_l.Name = "cpu_vcore_l"
        Me.cpu_vcore_l.Size = New System.Drawing.Size(93, 15)
        Me.cpu_vcore_l.TabIndex = 118
        Me.cpu_vcore_l.Text = "-"
        '
        'cpu_komut_l
        '
        Me.cpu_komut_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_komut_l.Location = New System.Drawing.Point(100, 133)
        Me.cpu_komut_l.Name = "cpu_komut_l"
        Me.cpu_komut_l.Size = New System.Drawing.Size(77, 15)
        Me.cpu_komut_l.TabIndex = 116
        Me.cpu_komut_l.Text = "-"
        '
        'cpu_sürüm_l
        '
        Me.cpu_sürüm_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_sürüm_l.Location = New System.Drawing.Point(100, 93)
        Me.cpu_sürüm_l.Name = "cpu_sürüm_l"
        Me.cpu_sürüm_l.Size = New System.Drawing.Size(77, 15)
        Me.cpu_sürüm_l.TabIndex = 112
        Me.cpu_sürüm_l.Text = "-"
        '
        'cpu_nm_l
        '
        Me.cpu_nm_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_nm_l.Location = New System.Drawing.Point(100, 53)
        Me.cpu_nm_l.Name = "cpu_nm_l"
        Me.cpu_nm_l.Size = New System.Drawing.Size(77, 15)
        Me.cpu_nm_l.TabIndex = 100
        Me.cpu_nm_l.Text = "-"
        '
        'cpu_yapı_l
        '
        Me.cpu_yapı_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_yapı_l.Location = New System.Drawing.Point(100, 73)
        Me.cpu_yapı_l.Name = "cpu_yapı_l"
        Me.cpu_yapı_l.Size = New System.Drawing.Size(77, 15)
        Me.cpu_yapı_l.TabIndex = 98
        Me.cpu_yapı_l.Text = "-"
        '
        'cpu_code_l
        '
        Me.cpu_code_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_code_l.Location = New System.Drawing.Point(100, 33)
        Me.cpu_code_l.Name = "cpu_code_l"
        Me.cpu_code_l.Size = New System.Drawing.Size(77, 15)
        Me.cpu_code_l.TabIndex = 96
        Me.cpu_code_l.Text = "-"
        '
        'cpu_model_l
        '
        Me.cpu_model_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_model_l.Location = New System.Drawing.Point(100, 13)
        Me.cpu_model_l.Name = "cpu_model_l"
        Me.cpu_model_l.Size = New System.Drawing.Size(77, 15)
        Me.cpu_model_l.TabIndex = 94
        Me.cpu_model_l.Text = "-"
        '
        'cpu_18
        '
        Me.cpu_18.AutoSize = True
        Me.cpu_18.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_18.Location = New System.Drawing.Point(527, 201)
        Me.cpu_18.Name = "cpu_18"
        Me.cpu_18.Size = New System.Drawing.Size(10, 15)
        Me.cpu_18.TabIndex = 157
        Me.cpu_18.Text = ":"
        '
        'cpu_17
        '
        Me.cpu_17.AutoSize = True
        Me.cpu_17.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_17.Location = New System.Drawing.Point(527, 181)
        Me.cpu_17.Name = "cpu_17"
        Me.cpu_17.Size = New System.Drawing.Size(10, 15)
        Me.cpu_17.TabIndex = 154
        Me.cpu_17.Text = ":"
        '
        'cpu_20
        '
        Me.cpu_20.AutoSize = True
        Me.cpu_20.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_20.Location = New System.Drawing.Point(527, 241)
        Me.cpu_20.Name = "cpu_20"
        Me.cpu_20.Size = New System.Drawing.Size(10, 15)
        Me.cpu_20.TabIndex = 151
        Me.cpu_20.Text = ":"
        '
        'cpu_15
        '
        Me.cpu_15.AutoSize = True
        Me.cpu_15.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_15.Location = New System.Drawing.Point(527, 113)
        Me.cpu_15.Name = "cpu_15"
        Me.cpu_15.Size = New System.Drawing.Size(10, 15)
        Me.cpu_15.TabIndex = 148
        Me.cpu_15.Text = ":"
        '
        'cpu_14
        '
        Me.cpu_14.AutoSize = True
        Me.cpu_14.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_14.Location = New System.Drawing.Point(527, 93)
        Me.cpu_14.Name = "cpu_14"
        Me.cpu_14.Size = New System.Drawing.Size(10, 15)
        Me.cpu_14.TabIndex = 145
        Me.cpu_14.Text = ":"
        '
        'cpu_21
        '
        Me.cpu_21.AutoSize = True
        Me.cpu_21.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_21.Location = New System.Drawing.Point(527, 261)
        Me.cpu_21.Name = "cpu_21"
        Me.cpu_21.Size = New System.Drawing.Size(10, 15)
        Me.cpu_21.TabIndex = 142
        Me.cpu_21.Text = ":"
        '
        'cpu_16
        '
        Me.cpu_16.AutoSize = True
        Me.cpu_16.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_16.Location = New System.Drawing.Point(527, 161)
        Me.cpu_16.Name = "cpu_16"
        Me.cpu_16.Size = New System.Drawing.Size(10, 15)
        Me.cpu_16.TabIndex = 139
        Me.cpu_16.Text = ":"
        '
        'cpu_13
        '
        Me.cpu_13.AutoSize = True
        Me.cpu_13.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_13.Location = New System.Drawing.Point(527, 73)
        Me.cpu_13.Name = "cpu_13"
        Me.cpu_13.Size = New System.Drawing.Size(10, 15)
        Me.cpu_13.TabIndex = 136
        Me.cpu_13.Text = ":"
        '
        'cpu_12
        '
        Me.cpu_12.AutoSize = True
        Me.cpu_12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_12.Location = New System.Drawing.Point(527, 53)
        Me.cpu_12.Name = "cpu_12"
        Me.cpu_12.Size = New System.Drawing.Size(10, 15)
        Me.cpu_12.TabIndex = 133
        Me.cpu_12.Text = ":"
        '
        'cpu_22
        '
        Me.cpu_22.AutoSize = True
        Me.cpu_22.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_22.Location = New System.Drawing.Point(527, 281)
        Me.cpu_22.Name = "cpu_22"
        Me.cpu_22.Size = New System.Drawing.Size(10, 15)
        Me.cpu_22.TabIndex = 130
        Me.cpu_22.Text = ":"
        '
        'cpu_24
        '
        Me.cpu_24.AutoSize = True
        Me.cpu_24.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_24.Location = New System.Drawing.Point(527, 341)
        Me.cpu_24.Name = "cpu_24"
        Me.cpu_24.Size = New System.Drawing.Size(10, 15)
        Me.cpu_24.TabIndex = 126
        Me.cpu_24.Text = ":"
        '
        'cpu_23
        '
        Me.cpu_23.AutoSize = True
        Me.cpu_23.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_23.Location = New System.Drawing.Point(527, 301)
        Me.cpu_23.Name = "cpu_23"
        Me.cpu_23.Size = New System.Drawing.Size(10, 15)
        Me.cpu_23.TabIndex = 119
        Me.cpu_23.Text = ":"
        '
        'cpu_05
        '
        Me.cpu_05.AutoSize = True
        Me.cpu_05.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_05.Location = New System.Drawing.Point(177, 53)
        Me.cpu_05.Name = "cpu_05"
        Me.cpu_05.Size = New System.Drawing.Size(10, 15)
        Me.cpu_05.TabIndex = 101
        Me.cpu_05.Text = ":"
        '
        'cpu_logo
        '
        Me.cpu_logo.Location = New System.Drawing.Point(12, 14)
        Me.cpu_logo.Name = "cpu_logo"
        Me.cpu_logo.Size = New System.Drawing.Size(75, 90)
        Me.cpu_logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.cpu_logo.TabIndex = 90
        Me.cpu_logo.TabStop = False
        '
        'cpu_core
        '
        Me.cpu_core.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.cpu_çekirdek_c, Me.cpu_hız_c, Me.cpu_kullanım_c, Me.cpu_ısı_c, Me.cpu_thread_c})
        Me.cpu_core.FullRowSelect = True
        cpu_th_1_l1v.UseItemStyleForSubItems = False
        cpu_th_1_l1k.UseItemStyleForSubItems = False
        cpu_th_1_l2v.UseItemStyleForSubItems = False
        cpu_th_1_l3v.UseItemStyleForSubItems = False
        cpu_th_1_saat.UseItemStyleForSubItems = False
        cpu_th_1_fsb.UseItemStyleForSubItems = False
        cpu_th_1_hız.UseItemStyleForSubItems = False
        cpu_th_1_max.UseItemStyleForSubItems = False
        Me.cpu_core.Items.AddRange(New System.Windows.Forms.ListViewItem() {cpu_th_1_l1v, cpu_th_1_l1k, cpu_th_1_l2v, cpu_th_1_l3v, cpu_th_1_saat, cpu_th_1_fsb, cpu_th_1_hız, cpu_th_1_max})
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub


    Friend WithEvents Tabs As System.Windows.Forms.TabControl
    Friend WithEvents tab_cpu As System.Windows.Forms.TabPage
    Friend WithEvents tab_ram As System.Windows.Forms.TabPage
    Friend WithEvents image_tabs As System.Windows.Forms.ImageList
    Friend WithEvents tab_system As System.Windows.Forms.TabPage
    Friend WithEvents tab_winsat As System.Windows.Forms.TabPage
    Friend WithEvents tab_son As System.Windows.Forms.TabPage
    Friend WithEvents loading As System.Windows.Forms.Panel
    Friend WithEvents bw_yükleme As System.ComponentModel.BackgroundWorker
    Friend WithEvents image_mini As System.Windows.Forms.ImageList
    Friend WithEvents cpu_kullanım_l As System.Windows.Forms.Label
    Friend WithEvents cpu_19 As System.Windows.Forms.Label
    Friend WithEvents cpu_oc_l As System.Windows.Forms.Label
    Friend WithEvents cpu_hız_l As System.Windows.Forms.Label
    Friend WithEvents cpu_çarpan_l As System.Windows.Forms.Label
    Friend WithEvents cpu_l3_l As System.Windows.Forms.Label
    Friend WithEvents cpu_l2_l As System.Windows.Forms.Label
    Friend WithEvents cpu_saat_l As System.Windows.Forms.Label
    Friend WithEvents cpu_max_l As System.Windows.Forms.Label
    Friend WithEvents cpu_l1veri_l As System.Windows.Forms.Label
    Friend WithEvents cpu_l1kod_l As System.Windows.Forms.Label
    Friend WithEvents cpu_fan_l As System.Windows.Forms.Label
    Friend WithEvents cpu_vcore_l As System.Windows.Forms.Label
    Friend WithEvents cpu_komut_l As System.Windows.Forms.Label
    Friend WithEvents cpu_sürüm_l As System.Windows.Forms.Label
    Friend WithEvents cpu_nm_l As System.Windows.Forms.Label
    Friend WithEvents cpu_yapı_l As System.Windows.Forms.Label
    Friend WithEvents cpu_code_l As System.Windows.Forms.Label
    Friend WithEvents cpu_model_l As System.Windows.Forms.Label
    Friend WithEvents cpu_18 As System.Windows.Forms.Label
    Friend WithEvents cpu_17 As System.Windows.Forms.Label
    Friend WithEvents cpu_20 As System.Windows.Forms.Label
    Friend WithEvents cpu_21 As System.Windows.Forms.Label
    Friend WithEvents cpu_16 As System.Windows.Forms.Label
    Friend WithEvents cpu_22 As System.Windows.Forms.Label
    Friend WithEvents cpu_24 As System.Windows.Forms.Label
    Friend WithEvents cpu_23 As System.Windows.Forms.Label
    Friend WithEvents cpu_çekirdek_c As System.Windows.Forms.ColumnHeader
    Friend WithEvents cpu_hız_c As System.Windows.Forms.ColumnHeader
    Friend WithEvents cpu_kullanım_c As System.Windows.Forms.ColumnHeader
    Friend WithEvents cpu_ısı_c As System.Windows.Forms.ColumnHeader
    Friend WithEvents cpu_thread_c As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' The SubItems in ram_spd rows follow the order of ram_hız_c through ram_voltaj_c in the
    ''' Columns collection, position for position.
    ''' </summary>
    Friend WithEvents ram_spd As System.Windows.Forms.ListView
    Friend WithEvents ram_hız_c As System.Windows.Forms.ColumnHeader
    Friend WithEvents ram_cl_c As System.Windows.Forms.ColumnHeader
    Friend WithEvents ram_rcd_c As System.Windows.Forms.ColumnHeader
    Friend WithEvents ram_rp_c As System.Windows.Forms.ColumnHeader
    Friend WithEvents ram_ras_c As System.Windows.Forms.ColumnHeader
    Friend WithEvents ram_rc_c As System.Windows.Forms.ColumnHeader
    Friend WithEvents ram_voltaj_c As System.Windows.Forms.ColumnHeader
    Friend WithEvents ram_cl_l As System.Windows.Forms.Label
    Friend WithEvents ram_cr_l As System.Windows.Forms.Label
    Friend WithEvents ram_rcd_l As System.Windows.Forms.Label
    Friend WithEvents ram_15 As System.Windows.Forms.Label
    Friend WithEvents ram_10 As System.Windows.Forms.Label
    Friend WithEvents ram_12 As System.Windows.Forms.Label
    Friend WithEvents ram_ras_l As System.Windows.Forms.Label
    Friend WithEvents ram_14 As System.Windows.Forms.Label
    Friend WithEvents ram_rc_l As System.Windows.Forms.Label
    Friend WithEvents ram_13 As System.Windows.Forms.Label
    Friend WithEvents ram_11 As System.Windows.Forms.Label
    Friend WithEvents ram_rp_l As System.Windows.Forms.Label
    Friend WithEvents ram_g As System.Windows.Forms.GroupBox
    Friend WithEvents ram_kullanım_l As System.Windows.Forms.Label
    Friend WithEvents ram_09 As System.Windows.Forms.Label
    Friend WithEvents ram_oc_l As System.Windows.Forms.Label
    Friend WithEvents ram_08 As System.Windows.Forms.Label
    Friend WithEvents ram_oran_l As System.Windows.Forms.Label
    Friend WithEvents ram_07 As System.Windows.Forms.Label
    Friend WithEvents ram_slot_l As System.Windows.Forms.Label
    Friend WithEvents ram_02 As System.Windows.Forms.Label
    Friend WithEvents ram_boyut_l As System.Windows.Forms.Label
    Friend WithEvents ram_hız_l As System.Windows.Forms.Label
    Friend WithEvents ram_tür_l As System.Windows.Forms.Label
    Friend WithEvents ram_kanal_l As System.Windows.Forms.Label
    Friend WithEvents ram_01 As System.Windows.Forms.Label
    Friend WithEvents ram_06 As System.Windows.Forms.Label
    Friend WithEvents ram_04 As System.Windows.Forms.Label
    Friend WithEvents ram_05 As System.Windows.Forms.Label
    Friend WithEvents ram_03 As System.Windows.Forms.Label
    Friend WithEvents ram_spd_g As System.Windows.Forms.GroupBox
    Friend WithEvents ram_seri_l As System.Windows.Forms.Label
    Friend WithEvents ram_max_l As System.Windows.Forms.Label
    Friend WithEvents ram_parti_l As System.Windows.Forms.Label
    Friend WithEvents ram_spdtür_l As System.Windows.Forms.Label
    Friend WithEvents ram_kapasite_l As System.Windows.Forms.Label
    Friend WithEvents ram_bant_l As System.Windows.Forms.Label
    Friend WithEvents ram_üretici_l As System.Windows.Forms.Label
    Friend WithEvents ram_yuva_l As System.Windows.Forms.Label
    Friend WithEvents ram_üretim_l As System.Windows.Forms.Label
    Friend WithEvents ram_26 As System.Windows.Forms.Label
    Friend WithEvents ram_25 As System.Windows.Forms.Label
    Friend WithEvents ram_20 As System.Windows.Forms.Label
    Friend WithEvents ram_23 As System.Windows.Forms.Label
    Friend WithEvents ram_22 As System.Windows.Forms.Label
    Friend WithEvents ram_24 As System.Windows.Forms.Label
    Friend WithEvents ram_18 As System.Windows.Forms.Label
    Friend WithEvents ram_17 As System.Windows.Forms.Label
    Friend WithEvents ram_19 As System.Windows.Forms.Label
    Friend WithEvents cpu_08 As System.Windows.Forms.Label
    Friend WithEvents cpu_rev_l As System.Windows.Forms.Label
    Friend WithEvents menü_xml As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menü_it As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MellatixLabel As System.Windows.Forms.Label
    Friend WithEvents menü_kapat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ram_voltaj As System.Windows.Forms.TextBox
    Friend WithEvents ram_voltaj_l As System.Windows.Forms.Label
    Friend WithEvents ram_27 As System.Windows.Forms.Label
    Friend WithEvents cpu_ısı_l As System.Windows.Forms.Label
    Friend WithEvents cpu_25 As System.Windows.Forms.Label
    Friend WithEvents ram_dw As System.Windows.Forms.TextBox
    Friend WithEvents ram_21 As System.Windows.Forms.Label
    Friend WithEvents ram_dw_l As System.Windows.Forms.Label
    Friend WithEvents tab_vga As System.Windows.Forms.TabPage
    Friend WithEvents vga_logo As System.Windows.Forms.PictureBox
    Friend WithEvents vga_index As System.Windows.Forms.Label
    Friend WithEvents vga_01 As System.Windows.Forms.Label
    Friend WithEvents vga_down As System.Windows.Forms.PictureBox
    Friend WithEvents vga_up As System.Windows.Forms.PictureBox
    Friend WithEvents mbo_logo As System.Windows.Forms.PictureBox
    Friend WithEvents mbo_12v As System.Windows.Forms.TextBox
    Friend WithEvents mbo_12v_l As System.Windows.Forms.Label
    Friend WithEvents mbo_07 As System.Windows.Forms.Label
    Friend WithEvents mbo_fan As System.Windows.Forms.TextBox
    Friend WithEvents mbo_fan_l As System.Windows.Forms.Label
    Friend WithEvents mbo_12 As System.Windows.Forms.Label
    Friend WithEvents mbo_ısı As System.Windows.Forms.TextBox
    Friend WithEvents mbo_ısı_l As System.Windows.Forms.Label
    Friend WithEvents mbo_11 As System.Windows.Forms.Label
    Friend WithEvents mbo_5vsb As System.Windows.Forms.TextBox
    Friend WithEvents mbo_5vsb_l As System.Windows.Forms.Label
    Friend WithEvents mbo_10 As System.Windows.Forms.Label
    Friend WithEvents mbo_5v As System.Windows.Forms.TextBox
    Friend WithEvents mbo_5v_l As System.Windows.Forms.Label
    Friend WithEvents mbo_09 As System.Windows.Forms.Label
    Friend WithEvents mbo_3v As System.Windows.Forms.TextBox
    Friend WithEvents mbo_3v_l As System.Windows.Forms.Label
    Friend WithEvents mbo_08 As System.Windows.Forms.Label
    Friend WithEvents win_sp As System.Windows.Forms.TextBox
    Friend WithEvents win_sürüm As System.Windows.Forms.TextBox
    Friend WithEvents win_ad As System.Windows.Forms.TextBox
    Friend WithEvents hdd_ısı As System.Windows.Forms.TextBox
    Friend WithEvents hdd_ısı_l As System.Windows.Forms.Label
    Friend WithEvents hdd_08 As System.Windows.Forms.Label
    Friend WithEvents sdksürüm As System.Windows.Forms.Label
    Friend WithEvents sürüm As System.Windows.Forms.Label
    Friend WithEvents ram_gl As System.Windows.Forms.GroupBox
    Friend WithEvents winsat_hdd_c As System.Windows.Forms.PictureBox
    Friend WithEvents winsat_3d_c As System.Windows.Forms.PictureBox
    Friend WithEvents winsat_video_c As System.Windows.Forms.PictureBox
    Friend WithEvents winsat_vga_c As System.Windows.Forms.PictureBox
    Friend WithEvents winsat_ram_c As System.Windows.Forms.PictureBox
    Friend WithEvents winsat_cpu_c As System.Windows.Forms.PictureBox
    Friend WithEvents ram_performans As System.Windows.Forms.TextBox
    Friend WithEvents ram_performans_l As System.Windows.Forms.Label
    Friend WithEvents ram_slot_s As System.Windows.Forms.Label
    Friend WithEvents ram_performans_i As System.Windows.Forms.PictureBox
    Friend WithEvents popup As System.Windows.Forms.Label
    Friend WithEvents up_register As System.Windows.Forms.LinkLabel
    Friend WithEvents up_forget As System.Windows.Forms.LinkLabel
    Friend WithEvents valid As System.Windows.Forms.PictureBox
    Friend WithEvents menü_proxy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents winsat_pc_r As System.Windows.Forms.PictureBox
    Friend WithEvents winsat_pc_l As System.Windows.Forms.Label
    Friend WithEvents winsat_pc As System.Windows.Forms.Label
    Friend WithEvents winsat_pc_c As System.Windows.Forms.PictureBox
    Friend WithEvents hdd_üretici As System.Windows.Forms.TextBox
    Friend WithEvents hdd_02 As System.Windows.Forms.Label
    Friend WithEvents hdd_üretici_l As System.Windows.Forms.Label
    Friend WithEvents hdd_yapı As System.Windows.Forms.TextBox
    Friend WithEvents hdd_performans As System.Windows.Forms.TextBox
    Friend WithEvents hdd_yapı_l As System.Windows.Forms.Label
    Friend WithEvents hdd_10 As System.Windows.Forms.Label
    Friend WithEvents hdd_09 As System.Windows.Forms.Label
    Friend WithEvents hdd_performans_l As System.Windows.Forms.Label
    Friend WithEvents odd_g As System.Windows.Forms.GroupBox
    Friend WithEvents odd_01 As System.Windows.Forms.Label

    Friend WithEvents hdd_06 As System.Windows.Forms.Label
    Friend WithEvents hdd_05 As System.Windows.Forms.Label
    Friend WithEvents hdd_boyut_l As System.Windows.Forms.Label
    Friend WithEvents hdd_fw_l As System.Windows.Forms.Label
    Friend WithEvents hdd_tür_l As System.Windows.Forms.Label
    Friend WithEvents mbo_slot_l As System.Windows.Forms.Label
    Friend WithEvents mbo_güney_l As System.Windows.Forms.Label
    Friend WithEvents mbo_kuzey_l As System.Windows.Forms.Label
    Friend WithEvents mbo_üretici_l As System.Windows.Forms.Label
    Friend WithEvents mbo_06 As System.Windows.Forms.Label
    Friend WithEvents mbo_05 As System.Windows.Forms.Label
    Friend WithEvents mbo_04 As System.Windows.Forms.Label
    Friend WithEvents mbo_02 As System.Windows.Forms.Label
    Friend WithEvents winsat_test As System.Windows.Forms.ListView
    Friend WithEvents winsat_hw_c As System.Windows.Forms.ColumnHeader
    Friend WithEvents winsat_test_c As System.Windows.Forms.ColumnHeader
    Friend WithEvents winsat_veri_c As System.Windows.Forms.ColumnHeader
    Friend WithEvents winsat_g As System.Windows.Forms.GroupBox
    Friend WithEvents winsat_hdd_l As System.Windows.Forms.Label
    Friend WithEvents winsat_video_l As System.Windows.Forms.Label
    Friend WithEvents winsat_3d_l As System.Windows.Forms.Label
    Friend WithEvents winsat_vga_l As System.Windows.Forms.Label
    Friend WithEvents winsat_ram_l As System.Windows.Forms.Label
    Friend WithEvents winsat_cpu_l As System.Windows.Forms.Label
    Friend WithEvents winsat_video As System.Windows.Forms.Label
    Friend WithEvents winsat_hdd As System.Windows.Forms.Label
    Friend WithEvents winsat_vga As System.Windows.Forms.Label
    Friend WithEvents winsat_3d As System.Windows.Forms.Label
    Friend WithEvents winsat_cpu As System.Windows.Forms.Label
    Friend WithEvents winsat_ram As System.Windows.Forms.Label
    Friend WithEvents winsat_spot As System.Windows.Forms.Label
    Friend WithEvents winsat_ad As System.Windows.Forms.Label
    Friend WithEvents winsat_run As System.Windows.Forms.Button
    Friend WithEvents up_g As System.Windows.Forms.GroupBox
    Friend WithEvents up_fake As System.Windows.Forms.TextBox
    Friend WithEvents up_pass_l As System.Windows.Forms.Label
    Friend WithEvents up_pass As System.Windows.Forms.TextBox
    Friend WithEvents up_nick_l As System.Windows.Forms.Label
    Friend WithEvents up_nick As System.Windows.Forms.TextBox
    Friend WithEvents up_lanlavio As System.Windows.Forms.RadioButton
    Friend WithEvents up_anonim As System.Windows.Forms.RadioButton
    Friend WithEvents up_run As System.Windows.Forms.Button
    Friend WithEvents up_run_l As System.Windows.Forms.Label
    Friend WithEvents bw_upload As System.ComponentModel.BackgroundWorker
    Friend WithEvents hakkında As System.Windows.Forms.TextBox
    Friend WithEvents MellatixLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents up_panel As System.Windows.Forms.Panel
    Friend WithEvents up_dosya As System.Windows.Forms.RadioButton
    Friend WithEvents up_güncel As System.Windows.Forms.RadioButton
    Friend WithEvents up_adres As System.Windows.Forms.TextBox
    Friend WithEvents bw_winsat As System.ComponentModel.BackgroundWorker
    Friend WithEvents save_file As System.Windows.Forms.SaveFileDialog
    Friend WithEvents bw_performans As System.ComponentModel.BackgroundWorker
    Friend WithEvents context As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menü_arayüz As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menü_separator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menü_shot As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bw_web As System.ComponentModel.BackgroundWorker
    Friend WithEvents notify As System.Windows.Forms.NotifyIcon
    Friend WithEvents open_file As System.Windows.Forms.OpenFileDialog
    Friend WithEvents up_seç As System.Windows.Forms.LinkLabel
    Friend WithEvents menü As System.Windows.Forms.PictureBox
    Friend WithEvents menü_dosya As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menü_metin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents winsat_logo As System.Windows.Forms.PictureBox
    Friend WithEvents menü_tr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menü_en As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menü_de As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menü_fr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menü_cn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents logo As System.Windows.Forms.PictureBox
    Friend WithEvents animasyon As System.Windows.Forms.Timer
    Friend WithEvents winsat_run_l As System.Windows.Forms.Label
    Friend WithEvents winsat_cpu_r As System.Windows.Forms.PictureBox
    Friend WithEvents winsat_vga_r As System.Windows.Forms.PictureBox
    Friend WithEvents winsat_ram_r As System.Windows.Forms.PictureBox
    Friend WithEvents winsat_hdd_r As System.Windows.Forms.PictureBox
    Friend WithEvents winsat_video_r As System.Windows.Forms.PictureBox
    Friend WithEvents winsat_3d_r As System.Windows.Forms.PictureBox
    Friend WithEvents menü_ocp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cpu_thread_l As System.Windows.Forms.Label
    Friend WithEvents cpu_çekirdek_l As System.Windows.Forms.Label
    Friend WithEvents cpu_07 As System.Windows.Forms.Label
    Friend WithEvents cpu_06 As System.Windows.Forms.Label
    Friend WithEvents cpu_04 As System.Windows.Forms.Label

    Friend WithEvents cpu_03 As System.Windows.Forms.Label
    Friend WithEvents cpu_05 As System.Windows.Forms.Label
    Friend WithEvents cpu_11 As System.Windows.Forms.Label
    Friend WithEvents cpu_10 As System.Windows.Forms.Label
    Friend WithEvents cpu_15 As System.Windows.Forms.Label
    Friend WithEvents cpu_14 As System.Windows.Forms.Label
    Friend WithEvents cpu_13 As System.Windows.Forms.Label
    Friend WithEvents cpu_12 As System.Windows.Forms.Label
    Friend WithEvents cpu_09 As System.Windows.Forms.Label
    Friend WithEvents eth_g As System.Windows.Forms.GroupBox
    Friend WithEvents eth_05 As System.Windows.Forms.Label
    Friend WithEvents eth_03 As System.Windows.Forms.Label
    Friend WithEvents eth_mac_l As System.Windows.Forms.Label
    Friend WithEvents eth_tür_l As System.Windows.Forms.Label
    Friend WithEvents eth_04 As System.Windows.Forms.Label
    Friend WithEvents eth_hız_l As System.Windows.Forms.Label
    Friend WithEvents eth_02 As System.Windows.Forms.Label
    Friend WithEvents eth_model_l As System.Windows.Forms.Label
    Friend WithEvents hdd_04 As System.Windows.Forms.Label
    Friend WithEvents hdd_model_l As System.Windows.Forms.Label
    Friend WithEvents mbo_bios_l As System.Windows.Forms.Label
    Friend WithEvents mbo_13 As System.Windows.Forms.Label
    Friend WithEvents mbo_01 As System.Windows.Forms.Label
    Friend WithEvents mbo_model_l As System.Windows.Forms.Label
    Friend WithEvents image_bos As System.Windows.Forms.ImageList
    Friend WithEvents eth_model As System.Windows.Forms.TextBox
    Friend WithEvents eth_ortak As System.Windows.Forms.TextBox
    Friend WithEvents eth_mac As System.Windows.Forms.TextBox
    Friend WithEvents eth_tür As System.Windows.Forms.TextBox
    Friend WithEvents eth_up As System.Windows.Forms.PictureBox
    Friend WithEvents eth_down As System.Windows.Forms.PictureBox
    Friend WithEvents eth_index As System.Windows.Forms.Label
    Friend WithEvents eth_01 As System.Windows.Forms.Label
    Friend WithEvents hdd_01 As System.Windows.Forms.Label
    Friend WithEvents hdd_index As System.Windows.Forms.Label
    Friend WithEvents hdd_down As System.Windows.Forms.PictureBox
    Friend WithEvents hdd_up As System.Windows.Forms.PictureBox
    Friend WithEvents ram_index As System.Windows.Forms.Label
    Friend WithEvents ram_down As System.Windows.Forms.PictureBox
    Friend WithEvents ram_up As System.Windows.Forms.PictureBox
    Friend WithEvents ram_16 As System.Windows.Forms.Label
    Friend WithEvents cpu_index As System.Windows.Forms.Label
    Friend WithEvents cpu_01 As System.Windows.Forms.Label
    Friend WithEvents cpu_down As System.Windows.Forms.PictureBox
    Friend WithEvents cpu_up As System.Windows.Forms.PictureBox
    Friend WithEvents hdd_boyut As System.Windows.Forms.TextBox
    Friend WithEvents hdd_fw As System.Windows.Forms.TextBox
    Friend WithEvents hdd_tür As System.Windows.Forms.TextBox
    Friend WithEvents hdd_model As System.Windows.Forms.TextBox
    Friend WithEvents mbo_bios As System.Windows.Forms.TextBox
    Friend WithEvents mbo_slot As System.Windows.Forms.TextBox
    Friend WithEvents mbo_güney As System.Windows.Forms.TextBox
    Friend WithEvents mbo_kuzey As System.Windows.Forms.TextBox
    Friend WithEvents mbo_model As System.Windows.Forms.TextBox
    Friend WithEvents mbo_üretici As System.Windows.Forms.TextBox
    Friend WithEvents ram_üretim As System.Windows.Forms.TextBox
    Friend WithEvents ram_üretici As System.Windows.Forms.TextBox
    Friend WithEvents ram_yuva As System.Windows.Forms.TextBox
    Friend WithEvents ram_seri As System.Windows.Forms.TextBox
    Friend WithEvents ram_parti As System.Windows.Forms.TextBox
    Friend WithEvents ram_max As System.Windows.Forms.TextBox
    Friend WithEvents ram_bant As System.Windows.Forms.TextBox
    Friend WithEvents ram_spdtür As System.Windows.Forms.TextBox
    Friend WithEvents ram_kapasite As System.Windows.Forms.TextBox
    Friend WithEvents ram_cr As System.Windows.Forms.TextBox
    Friend WithEvents ram_rc As System.Windows.Forms.TextBox
    Friend WithEvents ram_ras As System.Windows.Forms.TextBox
    Friend WithEvents ram_rp As System.Windows.Forms.TextBox
    Friend WithEvents ram_rcd As System.Windows.Forms.TextBox
    Friend WithEvents ram_cl As System.Windows.Forms.TextBox
    Friend WithEvents ram_slot As System.Windows.Forms.TextBox
    Friend WithEvents ram_kullanım As System.Windows.Forms.TextBox
    Friend WithEvents ram_oc As System.Windows.Forms.TextBox
    Friend WithEvents ram_oran As System.Windows.Forms.TextBox
    Friend WithEvents ram_hız As System.Windows.Forms.TextBox
    Friend WithEvents ram_tür As System.Windows.Forms.TextBox
    Friend WithEvents ram_kanal As System.Windows.Forms.TextBox
    Friend WithEvents ram_boyut As System.Windows.Forms.TextBox
    Friend WithEvents cpu_l3 As System.Windows.Forms.TextBox
    Friend WithEvents cpu_l2 As System.Windows.Forms.TextBox
    Friend WithEvents cpu_l1veri As System.Windows.Forms.TextBox
    Friend WithEvents cpu_l1kod As System.Windows.Forms.TextBox
    Friend WithEvents cpu_thread As System.Windows.Forms.TextBox
    Friend WithEvents cpu_çekirdek As System.Windows.Forms.TextBox
    Friend WithEvents cpu_komut As System.Windows.Forms.TextBox
    Friend WithEvents cpu_sürüm As System.Windows.Forms.TextBox
    Friend WithEvents cpu_yapı As System.Windows.Forms.TextBox
    Friend WithEvents cpu_nm As System.Windows.Forms.TextBox
    Friend WithEvents cpu_code As System.Windows.Forms.TextBox
    Friend WithEvents cpu_model As System.Windows.Forms.TextBox
    Friend WithEvents cpu_fan As System.Windows.Forms.TextBox
    Friend WithEvents cpu_vcore As System.Windows.Forms.TextBox
    Friend WithEvents cpu_fsb As System.Windows.Forms.TextBox
    Friend WithEvents cpu_saat As System.Windows.Forms.TextBox
    Friend WithEvents cpu_çarpan As System.Windows.Forms.TextBox

    Friend WithEvents odd_index As System.Windows.Forms.Label
    Friend WithEvents odd_down As System.Windows.Forms.PictureBox
    Friend WithEvents odd_up As System.Windows.Forms.PictureBox
    Friend WithEvents odd_tür As System.Windows.Forms.TextBox
    Friend WithEvents odd_model As System.Windows.Forms.TextBox
    Friend WithEvents odd_03 As System.Windows.Forms.Label
    Friend WithEvents odd_02 As System.Windows.Forms.Label
    Friend WithEvents odd_model_l As System.Windows.Forms.Label
    Friend WithEvents odd_tür_l As System.Windows.Forms.Label
    Friend WithEvents hdd_seri As System.Windows.Forms.TextBox
    Friend WithEvents HardDiskCaption As System.Windows.Forms.Label
    Friend WithEvents hdd_seri_l As System.Windows.Forms.Label
    Friend WithEvents winsat_win7 As System.Windows.Forms.ListView
    Friend WithEvents winsat_hw_c7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents winsat_test_c7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents winsat_veri_c7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents vga_gpu_g As System.Windows.Forms.GroupBox
    Friend WithEvents vga_gpuhız As System.Windows.Forms.TextBox
    Friend WithEvents VideoGpuSpeedCaption As System.Windows.Forms.Label
    Friend WithEvents vga_gpuhız_l As System.Windows.Forms.Label
    Friend WithEvents vga_gpumax As System.Windows.Forms.TextBox
    Friend WithEvents VideoGpuMaxCaption As System.Windows.Forms.Label
    Friend WithEvents vga_gpumax_l As System.Windows.Forms.Label
    Friend WithEvents vga_gpuoc As System.Windows.Forms.TextBox
    Friend WithEvents VideoGpuOverclockCaption As System.Windows.Forms.Label
    Friend WithEvents vga_gpuoc_l As System.Windows.Forms.Label
    Friend WithEvents vga_ram_g As System.Windows.Forms.GroupBox
    Friend WithEvents vga_ramhız As System.Windows.Forms.TextBox
    Friend WithEvents VideoRamSpeedCaption As System.Windows.Forms.Label
    Friend WithEvents vga_ramhız_l As System.Windows.Forms.Label
    Friend WithEvents vga_rammax As System.Windows.Forms.TextBox
    Friend WithEvents VideoRamMaxCaption As System.Windows.Forms.Label
    Friend WithEvents vga_rammax_l As System.Windows.Forms.Label
    Friend WithEvents vga_ramoc As System.Windows.Forms.TextBox
    Friend WithEvents VideoRamOverclockCaption As System.Windows.Forms.Label
    Friend WithEvents vga_ramoc_l As System.Windows.Forms.Label
    Friend WithEvents vga_shader_g As System.Windows.Forms.GroupBox
    Friend WithEvents vga_shaderhız As System.Windows.Forms.TextBox
    Friend WithEvents VideoShaderSpeedCaption As System.Windows.Forms.Label
    Friend WithEvents vga_shaderhız_l As System.Windows.Forms.Label
    Friend WithEvents vga_shadermax As System.Windows.Forms.TextBox
    Friend WithEvents VideoShaderMaxCaption As System.Windows.Forms.Label
    Friend WithEvents vga_shadermax_l As System.Windows.Forms.Label
    Friend WithEvents vga_shaderoc As System.Windows.Forms.TextBox
    Friend WithEvents VideoShaderOverclockCaption As System.Windows.Forms.Label
    Friend WithEvents vga_shaderoc_l As System.Windows.Forms.Label
    Friend WithEvents vga_profil As System.Windows.Forms.TextBox
    Friend WithEvents VideoProfileCaption As System.Windows.Forms.Label
    Friend WithEvents vga_profil_l As System.Windows.Forms.Label
    Friend WithEvents vga_arabirim As System.Windows.Forms.TextBox
    Friend WithEvents vga_gpu As System.Windows.Forms.TextBox
    Friend WithEvents vga_model As System.Windows.Forms.TextBox
    Friend WithEvents vga_seri As System.Windows.Forms.TextBox
    Friend WithEvents vga_üretici As System.Windows.Forms.TextBox
    Friend WithEvents vga_fan As System.Windows.Forms.TextBox
    Friend WithEvents vga_ısı As System.Windows.Forms.TextBox
    Friend WithEvents vga_bus As System.Windows.Forms.TextBox
    Friend WithEvents vga_ramsize As System.Windows.Forms.TextBox
    Friend WithEvents vga_transistor As System.Windows.Forms.TextBox
    Friend WithEvents VideoProcessNode As System.Windows.Forms.TextBox
    Friend WithEvents vga_transistor_l As System.Windows.Forms.Label
    Friend WithEvents VideoProcessNodeLabel As System.Windows.Forms.Label
    Friend WithEvents vga_09 As System.Windows.Forms.Label
    Friend WithEvents vga_08 As System.Windows.Forms.Label
    Friend WithEvents vga_06 As System.Windows.Forms.Label
    Friend WithEvents vga_05 As System.Windows.Forms.Label
    Friend WithEvents vga_03 As System.Windows.Forms.Label
    Friend WithEvents vga_02 As System.Windows.Forms.Label
    Friend WithEvents vga_fan_l As System.Windows.Forms.Label
    Friend WithEvents vga_ısı_l As System.Windows.Forms.Label
    Friend WithEvents vga_bus_l As System.Windows.Forms.Label
    Friend WithEvents vga_ram_l As System.Windows.Forms.Label
    Friend WithEvents vga_arabirim_l As System.Windows.Forms.Label
    Friend WithEvents vga_model_l As System.Windows.Forms.Label
    Friend WithEvents vga_gpu_l As System.Windows.Forms.Label
    Friend WithEvents vga_seri_l As System.Windows.Forms.Label
    Friend WithEvents vga_üretici_l As System.Windows.Forms.Label
    Friend WithEvents vga_13 As System.Windows.Forms.Label
    Friend WithEvents vga_12 As System.Windows.Forms.Label
    Friend WithEvents vga_11 As System.Windows.Forms.Label
    Friend WithEvents vga_10 As System.Windows.Forms.Label
    Friend WithEvents vga_04 As System.Windows.Forms.Label
    Friend WithEvents vga_directx As System.Windows.Forms.TextBox
    Friend WithEvents VideoDirectXCaption As System.Windows.Forms.Label
    Friend WithEvents vga_directx_l As System.Windows.Forms.Label
    Friend WithEvents vga_watt As System.Windows.Forms.TextBox
    Friend WithEvents VideoPowerCaption As System.Windows.Forms.Label
    Friend WithEvents vga_watt_l As System.Windows.Forms.Label
    Friend WithEvents vga_shader As System.Windows.Forms.TextBox
    Friend WithEvents vga_bandw As System.Windows.Forms.TextBox
    Friend WithEvents VideoDdrStandard As System.Windows.Forms.TextBox
    Friend WithEvents vga_opengl As System.Windows.Forms.TextBox
    Friend WithEvents vga_28 As System.Windows.Forms.Label
    Friend WithEvents vga_27 As System.Windows.Forms.Label
    Friend WithEvents vga_26 As System.Windows.Forms.Label
    Friend WithEvents vga_25 As System.Windows.Forms.Label
    Friend WithEvents vga_shader_l As System.Windows.Forms.Label
    Friend WithEvents vga_bandw_l As System.Windows.Forms.Label
    Friend WithEvents vga_opengl_l As System.Windows.Forms.Label
    Friend WithEvents VideoDdrStandardLabel As System.Windows.Forms.Label
    Friend WithEvents VideoPixelFillRate As System.Windows.Forms.TextBox
    Friend WithEvents vga_30 As System.Windows.Forms.Label
    Friend WithEvents VideoPixelFillRateLabel As System.Windows.Forms.Label
    Friend WithEvents vga_flops As System.Windows.Forms.TextBox
    Friend WithEvents vga_29 As System.Windows.Forms.Label

    Friend WithEvents vga_flops_l As Label
    Friend WithEvents vga_vshader As TextBox
    Friend WithEvents vga_pixel As TextBox
    Friend WithEvents vga_vertex As TextBox
    Friend WithEvents vga_tfr As TextBox
    Friend WithEvents vga_34 As Label
    Friend WithEvents vga_33 As Label
    Friend WithEvents vga_32 As Label
    Friend WithEvents vga_31 As Label
    Friend WithEvents vga_vshader_l As Label
    Friend WithEvents vga_pixel_l As Label
    Friend WithEvents vga_tfr_l As Label
    Friend WithEvents vga_vertex_l As Label
    Friend WithEvents vga_ffpipe As TextBox
    Friend WithEvents vga_36 As Label
    Friend WithEvents vga_ffpipe_l As Label
    Friend WithEvents vga_scpu As TextBox
    Friend WithEvents vga_35 As Label
    Friend WithEvents vga_scpu_l As Label
    Friend WithEvents vga_pipeline As TextBox
    Friend WithEvents vga_vpipe As TextBox
    Friend WithEvents vga_raster As TextBox
    Friend WithEvents vga_texture As TextBox
    Friend WithEvents vga_40 As Label
    Friend WithEvents vga_39 As Label
    Friend WithEvents vga_38 As Label
    Friend WithEvents vga_37 As Label
    Friend WithEvents vga_pipeline_l As Label
    Friend WithEvents vga_vpipe_l As Label
    Friend WithEvents vga_texture_l As Label
    Friend WithEvents vga_raster_l As Label
    Friend WithEvents vga_other As GroupBox
    Friend WithEvents bar_infopanel As System.Windows.Forms.Panel
    Friend WithEvents bar_validpanel As System.Windows.Forms.Panel
    Friend WithEvents bar_validicon As System.Windows.Forms.PictureBox
    Friend WithEvents bar_novalid As System.Windows.Forms.Label
    Friend WithEvents bar_loading As System.Windows.Forms.Label
    Friend WithEvents bar_icon As System.Windows.Forms.PictureBox
    Friend WithEvents bar_valid As System.Windows.Forms.Label
    Friend WithEvents bar_info As System.Windows.Forms.Label
    Friend WithEvents bw_info As System.ComponentModel.BackgroundWorker
    Friend WithEvents top10logo As System.Windows.Forms.PictureBox
    Friend WithEvents cpu_tdp As System.Windows.Forms.TextBox
    Friend WithEvents cpu_tdp_l As System.Windows.Forms.Label
    Friend WithEvents cpu_26 As System.Windows.Forms.Label
    Friend WithEvents image_midi As System.Windows.Forms.ImageList
    Friend WithEvents cpu_üretici As System.Windows.Forms.TextBox
    Friend WithEvents cpu_family As System.Windows.Forms.TextBox
    Friend WithEvents cpu_fullname As System.Windows.Forms.TextBox
    Friend WithEvents vga_ramtype As System.Windows.Forms.TextBox
    Friend WithEvents HddCapacity As System.Windows.Forms.TextBox
    Friend WithEvents cpu_l3x As System.Windows.Forms.TextBox
    Friend WithEvents cpu_l2x As System.Windows.Forms.TextBox
    Friend WithEvents cpu_l1verix As System.Windows.Forms.TextBox
    Friend WithEvents cpu_l1kodx As System.Windows.Forms.TextBox
    Friend WithEvents mbo_revision As System.Windows.Forms.TextBox
    Friend WithEvents mbo_güney_revision As System.Windows.Forms.TextBox
    Friend WithEvents mbo_kuzey_revision As System.Windows.Forms.TextBox
    Friend WithEvents mbo_bios_tarih As System.Windows.Forms.TextBox
    Friend WithEvents win_yapı As System.Windows.Forms.TextBox
    Friend WithEvents hdd_seek As System.Windows.Forms.TextBox
    Friend WithEvents hdd_bellek As System.Windows.Forms.TextBox
    Friend WithEvents hdd_arabirim As System.Windows.Forms.TextBox
    Friend WithEvents odd_revision As System.Windows.Forms.TextBox
    Friend WithEvents menü_refresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menü_refresh_kapalı As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menü_refresh_yavaş As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menü_refresh_normal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menü_refresh_hızlı As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menü_refresh_gerçek As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menü_gadget As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menü_gadget_kapalı As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menü_gadget_açık As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menü_sayaç As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menü_sayaç_kapalı As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menü_sayaç_açık As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bw_upnp As System.ComponentModel.BackgroundWorker
    Friend WithEvents bw_wmi As System.ComponentModel.BackgroundWorker
    Friend WithEvents eth_seri_l As Label

    Private WithEvents load_logo As System.Windows.Forms.PictureBox
    Private WithEvents load_bar As System.Windows.Forms.ProgressBar
    Friend WithEvents hdd_g As System.Windows.Forms.GroupBox
    Friend WithEvents hdd_07 As System.Windows.Forms.Label

End Class
