''' <summary>
''' Uygulamanın Ana Formu
''' </summary>
''' <remarks></remarks>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class gövde
    Inherits System.Windows.Forms.Form

    'Windows Form Designer tarafından gerekli.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these fields visible anywhere in the assembly. WithEvents lets a Handles clause
    ''' name them. Assigning a new control to the field moves those handlers from the old control to
    ''' the new one, and assigning Nothing detaches them. Renaming a field breaks every Handles
    ''' clause that names it.
    ''' </summary>
    Friend WithEvents Tabs As System.Windows.Forms.TabControl
    Friend WithEvents tab_cpu As System.Windows.Forms.TabPage
    Friend WithEvents tab_ram As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Tab pages refer to images in this list by ImageIndex or ImageKey. Removing or reordering
    ''' images silently shifts index-based references onto other pictures, while key-based
    ''' references follow the image.
    ''' </summary>
    Friend WithEvents image_tabs As System.Windows.Forms.ImageList
    Friend WithEvents tab_system As System.Windows.Forms.TabPage
    Friend WithEvents tab_winsat As System.Windows.Forms.TabPage
    Friend WithEvents tab_son As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A Panel shown on top of other controls also takes their mouse input for as long as it stays
    ''' visible and in front.
    ''' </summary>
    Friend WithEvents loading As System.Windows.Forms.Panel
    ''' <summary>
    ''' DoWork on a BackgroundWorker runs on a thread-pool thread, so it must not touch any control
    ''' on this form. ProgressChanged and RunWorkerCompleted come back on the thread that started
    ''' the worker, which is the UI thread when it is started from a form event. RunWorkerAsync
    ''' throws InvalidOperationException while IsBusy is True, so a second start before the first
    ''' run ends fails rather than queueing.
    ''' </summary>
    Friend WithEvents bw_yükleme As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' An ImageList scales every image it holds to its single ImageSize. Images of other sizes in
    ''' image_mini, image_midi, image_bos or image_tabs are resized when added, not kept at their
    ''' own size.
    ''' </summary>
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
    Friend WithEvents HddGroup As System.Windows.Forms.GroupBox
    Friend WithEvents HddLabel07 As System.Windows.Forms.Label
    Friend WithEvents CpuLabel08 As System.Windows.Forms.Label
    Friend WithEvents cpu_rev_l As System.Windows.Forms.Label
    Friend WithEvents menü_xml As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menü_it As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MellatixLabel As System.Windows.Forms.Label
    Friend WithEvents menü_kapat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ram_voltaj As System.Windows.Forms.TextBox
    Friend WithEvents ram_voltaj_l As System.Windows.Forms.Label
    Friend WithEvents Ram27Label As System.Windows.Forms.Label
    Friend WithEvents cpu_ısı_l As System.Windows.Forms.Label
    Friend WithEvents CpuLabel25 As System.Windows.Forms.Label
    Friend WithEvents ram_dw As System.Windows.Forms.TextBox
    Friend WithEvents Ram21Label As System.Windows.Forms.Label
    Friend WithEvents ram_dw_l As System.Windows.Forms.Label
    Friend WithEvents tab_vga As System.Windows.Forms.TabPage
    Friend WithEvents vga_logo As System.Windows.Forms.PictureBox
    Friend WithEvents vga_index As System.Windows.Forms.Label
    Friend WithEvents Vga01Label As System.Windows.Forms.Label
    Friend WithEvents vga_down As System.Windows.Forms.PictureBox
    Friend WithEvents VgaUpButton As System.Windows.Forms.PictureBox
    Friend WithEvents mbo_logo As System.Windows.Forms.PictureBox
    Friend WithEvents MotherboardVoltage12V As System.Windows.Forms.TextBox
    Friend WithEvents MotherboardVoltage12VLabel As System.Windows.Forms.Label
    Friend WithEvents MotherboardLabel07 As System.Windows.Forms.Label
    Friend WithEvents MotherboardFan As System.Windows.Forms.TextBox
    Friend WithEvents MotherboardFanLabel As System.Windows.Forms.Label
    Friend WithEvents MotherboardLabel12 As System.Windows.Forms.Label
    Friend WithEvents mbo_ısı As System.Windows.Forms.TextBox
    Friend WithEvents mbo_ısı_l As System.Windows.Forms.Label
    Friend WithEvents MotherboardLabel11 As System.Windows.Forms.Label
    Friend WithEvents MotherboardStandby5V As System.Windows.Forms.TextBox
    Friend WithEvents MotherboardStandby5VLabel As System.Windows.Forms.Label
    Friend WithEvents MotherboardLabel10 As System.Windows.Forms.Label
    Friend WithEvents MotherboardVoltage5V As System.Windows.Forms.TextBox
    Friend WithEvents MotherboardVoltage5VLabel As System.Windows.Forms.Label
    Friend WithEvents MotherboardLabel09 As System.Windows.Forms.Label
    Friend WithEvents MotherboardVoltage3V As System.Windows.Forms.TextBox
    Friend WithEvents MotherboardVoltage3VLabel As System.Windows.Forms.Label
    Friend WithEvents MotherboardLabel08 As System.Windows.Forms.Label
    Friend WithEvents win_sp As System.Windows.Forms.TextBox
    Friend WithEvents win_sürüm As System.Windows.Forms.TextBox
    Friend WithEvents win_ad As System.Windows.Forms.TextBox
    Friend WithEvents hdd_ısı As System.Windows.Forms.TextBox
    Friend WithEvents hdd_ısı_l As System.Windows.Forms.Label
    Friend WithEvents HddLabel08 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Label shows only the text it is given. A value longer than its AutoSize or fixed width
    ''' allows is cut off, not wrapped, unless the Label's size permits wrapping.
    ''' </summary>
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
    ''' <summary>
    ''' A Label is drawn at its own bounds over its siblings only when it is in front of them in its
    ''' parent's z-order.
    ''' </summary>
    Friend WithEvents popup As System.Windows.Forms.Label
    ''' <summary>
    ''' up_register and up_forget raise only LinkClicked. Any navigation happens in the handler.
    ''' </summary>
    Friend WithEvents up_register As System.Windows.Forms.LinkLabel
    Friend WithEvents up_forget As System.Windows.Forms.LinkLabel
    Friend WithEvents valid As System.Windows.Forms.PictureBox
    Friend WithEvents menü_proxy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents winsat_pc_r As System.Windows.Forms.PictureBox
    Friend WithEvents winsat_pc_l As System.Windows.Forms.Label
    Friend WithEvents winsat_pc As System.Windows.Forms.Label
    Friend WithEvents winsat_pc_c As System.Windows.Forms.PictureBox
    Friend WithEvents hdd_üretici As System.Windows.Forms.TextBox
    Friend WithEvents HddLabel02 As System.Windows.Forms.Label
    Friend WithEvents hdd_üretici_l As System.Windows.Forms.Label
    Friend WithEvents hdd_yapı As System.Windows.Forms.TextBox
    Friend WithEvents hdd_performans As System.Windows.Forms.TextBox
    Friend WithEvents hdd_yapı_l As System.Windows.Forms.Label
    Friend WithEvents HddLabel10 As System.Windows.Forms.Label
    Friend WithEvents HddLabel09 As System.Windows.Forms.Label
    Friend WithEvents hdd_performans_l As System.Windows.Forms.Label
    Friend WithEvents OddGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OddLabel01 As System.Windows.Forms.Label

    ''' <summary>
    ''' These four Private String fields start as Nothing, so any code that reads them must treat
    ''' Nothing, an empty string and a message alike. Each pairs by name with one worker:
    ''' bw_yükleme, bw_performans, bw_winsat and bw_upload. bw_web, bw_info, UpnpWorker and
    ''' WmiWorker have no such field. A worker can write one of these in DoWork and the form can
    ''' read it in RunWorkerCompleted without a lock, because RunWorkerCompleted is raised only
    ''' after DoWork has returned. A read made anywhere else while the worker is still running has
    ''' no such ordering.
    ''' </summary>
    Private bw_yükleme_hata As String
    Private bw_performans_hata As String
    Private bw_winsat_hata As String
    Private bw_upload_hata As String

End Class
