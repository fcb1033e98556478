''' <summary>
''' Read-only mirror of the main window's readings. Nothing is written back to dd_gövde except menu
''' state, and the main window is shown again on close.
''' </summary>
Public Class OverclockPanel

    ''' <summary>
    ''' Runs once when the form loads. It copies the three logos and then fills every text field
    ''' through fonksiyon_update. After that, only the zaman timer refreshes the values.
    ''' </summary>
    Private Sub ocpanel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Trace.WriteLine("OCP Load")
        'Initialization
        Me.Icon = My.Resources.appicon
        ' The Image objects are shared with the main window rather than redrawn. They are assigned
        ' only here, so a logo that changes on dd_gövde later is not picked up by this panel.
        Me.cpu_logo.Image = dd_gövde.cpu_logo.Image
        Me.vga_logo.Image = dd_gövde.vga_logo.Image
        Me.mbo_logo.Image = dd_gövde.mbo_logo.Image
        'Form
        Me.fonksiyon_update()
    End Sub

    Private Sub ocp_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' F9 hands this form and its current caption to modul.CaptureForm. Other keys are ignored.
        If e.KeyData = Keys.F9 Then modul.CaptureForm(Me, Me.Text)
    End Sub

    Private Sub zaman_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zaman.Tick
        ' Each tick re-reads every mirrored value, so the panel is never more current than
        ' dd_gövde's own labels were at tick time.
        Me.fonksiyon_update()
    End Sub

    Private Sub fonksiyon_update()
        ' This trace line is written on the first load and again on every timer tick.
        Trace.WriteLine("OCP Update")
        'CPU
        Me.cpu.Text = dd_gövde.cpu_model.Text & ", " & dd_gövde.cpu_max.Text & " (" & dd_gövde.cpu_code.Text & " - " & dd_gövde.cpu_nm.Text & ")"
        Me.cpu_detay.Text = dd_gövde.cpu_komut.Text & " / " & dd_gövde.cpu_l1kod_l.Text & ": " & dd_gövde.cpu_l1kod.Text & " / " & dd_gövde.cpu_l1veri_l.Text & ": " & dd_gövde.cpu_l1veri.Text & " / " & dd_gövde.cpu_l2_l.Text & ": " & dd_gövde.cpu_l2.Text & " / " & dd_gövde.cpu_l3_l.Text & ": " & dd_gövde.cpu_l3.Text

        Me.cpu_hız.Text = dd_gövde.cpu_hız.Text
        Me.cpu_oc.Text = dd_gövde.cpu_oc.Text
        ' The colour is copied along with the text so that the main window's colouring of this
        ' value carries over unchanged.
        Me.cpu_oc.ForeColor = dd_gövde.cpu_oc.ForeColor
        Me.cpu_kullanım.Text = dd_gövde.cpu_kullanım.Text
        Me.cpu_çarpan.Text = dd_gövde.cpu_çarpan.Text
        Me.cpu_saat.Text = dd_gövde.cpu_saat.Text
        Me.cpu_fsb.Text = dd_gövde.cpu_fsb.Text
        Me.cpu_vcore.Text = dd_gövde.cpu_vcore.Text
        Me.cpu_ısı.Text = dd_gövde.cpu_ısı.Text
        ' This reads the fourth column of the first row of dd_gövde.cpu_core. That list must hold
        ' at least one row with four sub-items, or the indexing throws on every update.
        Me.cpu_cısı.Text = dd_gövde.cpu_core.Items(0).SubItems(3).Text
        Me.cpu_fan.Text = dd_gövde.cpu_fan.Text

        Me.cpu_hız_l.Text = dd_gövde.cpu_hız_l.Text
        Me.cpu_oc_l.Text = dd_gövde.cpu_oc_l.Text
        Me.cpu_kullanım_l.Text = dd_gövde.cpu_kullanım_l.Text
        Me.cpu_çarpan_l.Text = dd_gövde.cpu_çarpan_l.Text
        Me.cpu_saat_l.Text = dd_gövde.cpu_saat_l.Text
        Me.cpu_fsb_l.Text = dd_gövde.cpu_fsb_l.Text
        Me.cpu_vcore_l.Text = dd_gövde.cpu_vcore_l.Text
        Me.cpu_ısı_l.Text = dd_gövde.cpu_ısı_l.Text
        ' There is no separate caption for this value. It reuses the CPU temperature caption with
        ' " (D)" appended.
        Me.cpu_cısı_l.Text = dd_gövde.cpu_ısı_l.Text & " (D)"
        Me.cpu_fan_l.Text = dd_gövde.cpu_fan_l.Text

        ' The main window's Enabled flag, not its Visible flag, decides which of the FSB, QPI and
        ' HT link rows this panel shows.
        Me.cpu_fsb_l.Visible = dd_gövde.cpu_fsb_l.Enabled
        Me.cpu_qpi.Visible = dd_gövde.cpu_qpi.Enabled
        Me.cpu_htlink.Visible = dd_gövde.cpu_htlink.Enabled

        'RAM
        Me.ram.Text = dd_gövde.ram_boyut.Text & " " & dd_gövde.ram_tür.Text & " " & dd_gövde.ram_g.Text & " (" & dd_gövde.ram_kanal.Text & " " & dd_gövde.ram_kanal_l.Text & ")"
        Me.ram_detay.Text = dd_gövde.ram_modül.Text & " x " & dd_gövde.ram_üretici.Text & " " & dd_gövde.ram_kapasite.Text & " / " & dd_gövde.ram_bant.Text & " / " & dd_gövde.ram_max.Text

        Me.ram_hız.Text = dd_gövde.ram_hız.Text
        Me.ram_oran.Text = dd_gövde.ram_oran.Text
        Me.ram_oc.Text = dd_gövde.ram_oc.Text
        Me.ram_oc.ForeColor = dd_gövde.ram_oc.ForeColor
        Me.ram_kullanım.Text = dd_gövde.ram_kullanım.Text
        Me.ram_voltaj.Text = dd_gövde.ram_voltaj.Text
        ' The three timings become one string. For example, 9, 9 and 9 give "9 - 9 - 9".
        Me.ram_latency.Text = dd_gövde.ram_cl.Text & " - " & dd_gövde.ram_rcd.Text & " - " & dd_gövde.ram_rp.Text

        Me.ram_hız_l.Text = dd_gövde.ram_hız_l.Text
        Me.ram_oran_l.Text = dd_gövde.ram_oran_l.Text
        Me.ram_oc_l.Text = dd_gövde.ram_oc_l.Text
        Me.ram_oc_l.ForeColor = dd_gövde.ram_oc_l.ForeColor
        Me.ram_kullanım_l.Text = dd_gövde.ram_kullanım_l.Text
        Me.ram_voltaj_l.Text = dd_gövde.cpu_vcore_l.Text
        Me.ram_latency_l.Text = dd_gövde.ram_cl_l.Text & " - " & dd_gövde.ram_rcd_l.Text & " - " & dd_gövde.ram_rp_l.Text

        'VGA
        Me.vga.Text = dd_gövde.vga_üretici.Text & " " & dd_gövde.vga_model.Text & " " & dd_gövde.vga_ramsize.Text
        Me.vga_detay.Text = dd_gövde.vga_gpu_l.Text & ": " & dd_gövde.vga_gpu.Text & " - " & dd_gövde.vga_arabirim_l.Text & ": " & dd_gövde.vga_arabirim.Text

        Me.vga_ısı.Text = dd_gövde.vga_ısı.Text
        Me.vga_gpu.Text = dd_gövde.vga_gpuhız.Text
        Me.vga_shader.Text = dd_gövde.vga_shaderhız.Text
        Me.vga_ram.Text = dd_gövde.vga_ramhız.Text

        Me.vga_ısı_l.Text = dd_gövde.vga_ısı_l.Text
        ' Each VGA caption joins two dd_gövde labels with a space between them.
        Me.vga_gpu_l.Text = dd_gövde.vga_gpu_g.Text & " " & dd_gövde.vga_gpumax_l.Text
        Me.vga_shader_l.Text = dd_gövde.vga_shader_g.Text & " " & dd_gövde.vga_shadermax_l.Text
        Me.vga_ram_l.Text = dd_gövde.vga_ram_g.Text & " " & dd_gövde.vga_rammax_l.Text

        'Anakart
        Me.mbo.Text = dd_gövde.mbo_üretici.Text & " " & dd_gövde.mbo_model.Text
        Me.mbo_detay.Text = dd_gövde.mbo_kuzey.Text & " - " & dd_gövde.mbo_güney.Text & " - " & dd_gövde.mbo_bios_l.Text & ": " & dd_gövde.mbo_bios.Text

        Me.mbo_12v.Text = dd_gövde.mbo_12v.Text
        Me.mbo_3v.Text = dd_gövde.mbo_3v.Text
        Me.mbo_5v.Text = dd_gövde.mbo_5v.Text
        Me.mbo_5vsb.Text = dd_gövde.mbo_5vsb.Text
        Me.mbo_fan.Text = dd_gövde.mbo_fan.Text
        Me.mbo_ısı.Text = dd_gövde.mbo_ısı.Text

        Me.mbo_12v_l.Text = dd_gövde.mbo_12v_l.Text
        Me.mbo_3v_l.Text = dd_gövde.mbo_3v_l.Text
        Me.mbo_5v_l.Text = dd_gövde.mbo_5v_l.Text
        Me.mbo_5vsb_l.Text = dd_gövde.mbo_5vsb_l.Text
        Me.mbo_fan_l.Text = dd_gövde.mbo_fan_l.Text
        Me.mbo_ısı_l.Text = dd_gövde.mbo_ısı_l.Text

        'Disk
        Me.hdd_ısı.Text = dd_gövde.hdd_ısı.Text
        Me.hdd_ısı_l.Text = dd_gövde.hdd_ısı_l.Text

    End Sub

    Private Sub menü_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles menü.Click
        ' The "ocp" tag stays on menü_shot while this panel is open. FormClosing resets it to an
        ' empty string.
        dd_gövde.menü_shot.Tag = "ocp"
        ' The shared context menu opens 10 pixels right of and below the cursor, in screen
        ' coordinates. A cursor at (400, 300) puts the menu at (410, 310).
        dd_gövde.context.Show(System.Windows.Forms.Control.MousePosition.X + 10, System.Windows.Forms.Control.MousePosition.Y + 10)

    End Sub
    Private Sub kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles kapat.Click
        ' Closing goes through ocpanel_FormClosing, which restores the main window's state.
        Me.Close()
    End Sub

    Private Sub ocpanel_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Trace.WriteLine("OCP FormClosing")
        ' The main window is shown again only if it is hidden at this point.
        If Not dd_gövde.Visible Then dd_gövde.Show()
        ' menü_ocp is set to enabled whatever state it was in before.
        dd_gövde.menü_ocp.Enabled = True
        dd_gövde.menü_shot.Tag = ""
    End Sub


End Class
