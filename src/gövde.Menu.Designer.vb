Partial Class gövde
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'menü_shot
        '
        Me.menü_shot.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.menü_shot.Size = New System.Drawing.Size(98, 22)
        Me.menü_shot.Text = "-"
        '
        'menü_metin
        '
        Me.menü_metin.Image = My.Resources.Resources.metin
        Me.menü_metin.Name = "menü_metin"
        Me.menü_metin.Size = New System.Drawing.Size(98, 22)
        Me.menü_metin.Text = "-"
        '
        'menü_xml
        '
        Me.menü_xml.Image = My.Resources.Resources.xml
        Me.menü_xml.Name = "menü_xml"
        Me.menü_xml.Size = New System.Drawing.Size(98, 22)
        Me.menü_xml.Text = "-"
        '
        'menü_dosya
        '
        Me.menü_dosya.Image = My.Resources.Resources.yükleme
        Me.menü_dosya.Name = "menü_dosya"
        Me.menü_dosya.Size = New System.Drawing.Size(98, 22)
        Me.menü_dosya.Text = "-"
        '
        'menü_separator
        '
        Me.menü_separator.Name = "menü_separator"
        Me.menü_separator.Size = New System.Drawing.Size(95, 6)
        '
        'menü_ocp
        '
        Me.menü_ocp.Image = My.Resources.Resources.ocpanel
        Me.menü_ocp.Name = "menü_ocp"
        Me.menü_ocp.Size = New System.Drawing.Size(98, 22)
        Me.menü_ocp.Text = "-"
        '
        'menü_refresh
        '
        Me.menü_refresh.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menü_refresh_kapalı, Me.menü_refresh_yavaş, Me.menü_refresh_normal, Me.menü_refresh_hızlı, Me.menü_refresh_gerçek})
        Me.menü_refresh.Image = My.Resources.Resources.yenileme
        Me.menü_refresh.Name = "menü_refresh"
        Me.menü_refresh.Size = New System.Drawing.Size(98, 22)
        Me.menü_refresh.Text = "-"
        '
        'menü_refresh_kapalı
        '
        Me.menü_refresh_kapalı.Name = "menü_refresh_kapalı"
        Me.menü_refresh_kapalı.Size = New System.Drawing.Size(79, 22)
        Me.menü_refresh_kapalı.Text = "-"
        '
        'menü_refresh_yavaş
        '
        Me.menü_refresh_yavaş.Name = "menü_refresh_yavaş"
        Me.menü_refresh_yavaş.Size = New System.Drawing.Size(79, 22)
        Me.menü_refresh_yavaş.Text = "-"
        '
        'menü_refresh_normal
        '
        Me.menü_refresh_normal.Name = "menü_refresh_normal"
        Me.menü_refresh_normal.Size = New System.Drawing.Size(79, 22)
        Me.menü_refresh_normal.Text = "-"
        '
        'menü_refresh_hızlı
        '
        Me.menü_refresh_hızlı.Name = "menü_refresh_hızlı"
        Me.menü_refresh_hızlı.Size = New System.Drawing.Size(79, 22)
        Me.menü_refresh_hızlı.Text = "-"
        '
        'menü_refresh_gerçek
        '
        Me.menü_refresh_gerçek.Name = "menü_refresh_gerçek"
        Me.menü_refresh_gerçek.Size = New System.Drawing.Size(79, 22)
        Me.menü_refresh_gerçek.Text = "-"
        '
        'menü_gadget
        '
        Me.menü_gadget.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menü_gadget_kapalı, Me.menü_gadget_açık})
        Me.menü_gadget.Image = My.Resources.Resources.sidebar
        Me.menü_gadget.Name = "menü_gadget"
        Me.menü_gadget.Size = New System.Drawing.Size(98, 22)
        Me.menü_gadget.Text = "-"
        '
        'menü_gadget_kapalı
        '
        Me.menü_gadget_kapalı.Name = "menü_gadget_kapalı"
        Me.menü_gadget_kapalı.Size = New System.Drawing.Size(79, 22)
        Me.menü_gadget_kapalı.Text = "-"
        '
        'menü_gadget_açık
        '
        Me.menü_gadget_açık.Name = "menü_gadget_açık"
        Me.menü_gadget_açık.Size = New System.Drawing.Size(79, 22)
        Me.menü_gadget_açık.Text = "-"
        '
        'menü_sayaç
        '
        Me.menü_sayaç.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menü_sayaç_kapalı, Me.menü_sayaç_açık})
        Me.menü_sayaç.Image = My.Resources.Resources.sayaç
        Me.menü_sayaç.Name = "menü_sayaç"
        Me.menü_sayaç.Size = New System.Drawing.Size(98, 22)
        Me.menü_sayaç.Text = "-"
        '
        'menü_sayaç_kapalı
        '
        Me.menü_sayaç_kapalı.Name = "menü_sayaç_kapalı"
        Me.menü_sayaç_kapalı.Size = New System.Drawing.Size(79, 22)
        Me.menü_sayaç_kapalı.Text = "-"
        '
        'menü_sayaç_açık
        '
        Me.menü_sayaç_açık.Name = "menü_sayaç_açık"
        Me.menü_sayaç_açık.Size = New System.Drawing.Size(79, 22)
        Me.menü_sayaç_açık.Text = "-"
        '
        'menü_arayüz
        '
        Me.menü_arayüz.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menü_tr, Me.menü_en, Me.menü_de, Me.menü_fr, Me.menü_it, Me.menü_cn})
        Me.menü_arayüz.Image = My.Resources.Resources.arayüz
        Me.menü_arayüz.Name = "menü_arayüz"
        Me.menü_arayüz.Size = New System.Drawing.Size(98, 22)
        Me.menü_arayüz.Text = "-"
        '
        'menü_tr
        '
        Me.menü_tr.Name = "menü_tr"
        Me.menü_tr.Size = New System.Drawing.Size(133, 22)
        Me.menü_tr.Tag = "tr"
        Me.menü_tr.Text = "Türkçe"
        '
        'menü_en
        '
        Me.menü_en.Name = "menü_en"
        Me.menü_en.Size = New System.Drawing.Size(133, 22)
        Me.menü_en.Tag = "en"
        Me.menü_en.Text = "English"
        '
        'menü_de
        '
        Me.menü_de.Name = "menü_de"
        Me.menü_de.Size = New System.Drawing.Size(133, 22)
        Me.menü_de.Tag = "de"
        Me.menü_de.Text = "Deutsch"
        '
        'menü_fr
        '
        Me.menü_fr.Name = "menü_fr"
        Me.menü_fr.Size = New System.Drawing.Size(133, 22)
        Me.menü_fr.Tag = "fr"
        Me.menü_fr.Text = "Français"
        '
        'menü_it
        '
        Me.menü_it.Name = "menü_it"
        Me.menü_it.Size = New System.Drawing.Size(133, 22)
        Me.menü_it.Tag = "it"
        Me.menü_it.Text = "Italian"
        '
        'menü_cn
        '
        Me.menü_cn.Name = "menü_cn"
        Me.menü_cn.Size = New System.Drawing.Size(133, 22)
        Me.menü_cn.Tag = "cn"
        Me.menü_cn.Text = "汉语 / 漢語"
        '
        'menü_proxy
        '
        Me.menü_proxy.Image = My.Resources.Resources.proxy
        Me.menü_proxy.Name = "menü_proxy"
        Me.menü_proxy.Size = New System.Drawing.Size(98, 22)
        Me.menü_proxy.Text = "-"
        '
        'menü_kapat
        '
        Me.menü_kapat.Image = My.Resources.Resources.kapat
        Me.menü_kapat.Name = "menü_kapat"
        Me.menü_kapat.Size = New System.Drawing.Size(98, 22)
        Me.menü_kapat.Text = "-"
        '
        'bw_web
        '
        Me.bw_web.WorkerReportsProgress = True
        Me.bw_web.WorkerSupportsCancellation = True
        '
        'notify
        '
        Me.notify.ContextMenuStrip = Me.context
        '
        'menü
        '
        Me.menü.Cursor = System.Windows.Forms.Cursors.Hand
        Me.menü.Image = My.Resources.Resources.menü
        Me.menü.Location = New System.Drawing.Point(639, 14)
        Me.menü.Name = "menü"
        Me.menü.Size = New System.Drawing.Size(21, 13)
        Me.menü.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.menü.TabIndex = 91
        Me.menü.TabStop = False
        Me.menü.Visible = False
        '
        'animasyon
        '
        Me.animasyon.Interval = 300
        '
        'popup
        '
        Me.popup.AutoSize = True
        Me.popup.BackColor = System.Drawing.SystemColors.Info
        Me.popup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.popup.Location = New System.Drawing.Point(650, 0)
        Me.popup.Name = "popup"
        Me.popup.Padding = New System.Windows.Forms.Padding(5)
        Me.popup.Size = New System.Drawing.Size(24, 27)
        Me.popup.TabIndex = 92
        Me.popup.Text = "-"
        Me.popup.Visible = False
        '
        'bar_infopanel
        '
        Me.bar_infopanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.bar_infopanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bar_infopanel.Controls.Add(Me.bar_icon)
        Me.bar_infopanel.Controls.Add(Me.bar_loading)
        Me.bar_infopanel.Controls.Add(Me.bar_info)
        Me.bar_infopanel.Location = New System.Drawing.Point(9, 426)
        Me.bar_infopanel.Name = "bar_infopanel"
        Me.bar_infopanel.Size = New System.Drawing.Size(509, 18)
        Me.bar_infopanel.TabIndex = 94
        '
        'bar_icon
        '
        Me.bar_icon.Location = New System.Drawing.Point(3, 1)
        Me.bar_icon.Name = "bar_icon"
        Me.bar_icon.Size = New System.Drawing.Size(12, 12)
        Me.bar_icon.TabIndex = 1
        Me.bar_icon.TabStop = False
        '
        'bar_loading
        '
        Me.bar_loading.AutoSize = True
        Me.bar_loading.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.bar_loading.ForeColor = System.Drawing.Color.Gray
        Me.bar_loading.Location = New System.Drawing.Point(18, 0)
        Me.bar_loading.Name = "bar_loading"
        Me.bar_loading.Size = New System.Drawing.Size(11, 13)
        Me.bar_loading.TabIndex = 2
        Me.bar_loading.Text = "-"
        '
        'bar_info
        '
        Me.bar_info.AutoSize = True
        Me.bar_info.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bar_info.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.bar_info.Location = New System.Drawing.Point(18, 0)
        Me.bar_info.Name = "bar_info"
        Me.bar_info.Size = New System.Drawing.Size(11, 13)
        Me.bar_info.TabIndex = 3
        Me.bar_info.Text = "-"
        '
        'bar_validpanel
        '
        Me.bar_validpanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.bar_validpanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bar_validpanel.Controls.Add(Me.top10logo)
        Me.bar_validpanel.Controls.Add(Me.bar_validicon)
        Me.bar_validpanel.Controls.Add(Me.bar_novalid)
        Me.bar_validpanel.Controls.Add(Me.bar_valid)
        Me.bar_validpanel.Location = New System.Drawing.Point(520, 426)
        Me.bar_validpanel.Name = "bar_validpanel"
        Me.bar_validpanel.Size = New System.Drawing.Size(145, 18)
        Me.bar_validpanel.TabIndex = 96
        '
        'top10logo
        '
        Me.top10logo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.top10logo.Image = My.Resources.Resources.top10
        Me.top10logo.Location = New System.Drawing.Point(106, 0)
        Me.top10logo.Name = "top10logo"
        Me.top10logo.Size = New System.Drawing.Size(36, 15)
        Me.top10logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.top10logo.TabIndex = 3
        Me.top10logo.TabStop = False
        Me.top10logo.Tag = "http://www.rankings.example"
        '
        'bar_validicon
        '
        Me.bar_validicon.Image = My.Resources.Resources.warning
        Me.bar_validicon.Location = New System.Drawing.Point(3, 1)
        Me.bar_validicon.Name = "bar_validicon"
        Me.bar_validicon.Size = New System.Drawing.Size(12, 12)
        Me.bar_validicon.TabIndex = 0
        Me.bar_validicon.TabStop = False
        '
        'bar_novalid
        '
        Me.bar_novalid.AutoSize = True
        Me.bar_novalid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bar_novalid.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.bar_novalid.ForeColor = System.Drawing.Color.Red
        Me.bar_novalid.Location = New System.Drawing.Point(18, 0)
        Me.bar_novalid.Name = "bar_novalid"
        Me.bar_novalid.Size = New System.Drawing.Size(11, 13)
        Me.bar_novalid.TabIndex = 1
        Me.bar_novalid.Tag = "http://login.rankings.example/"
        Me.bar_novalid.Text = "-"
        Me.bar_novalid.Visible = False
        '
        'bar_valid
        '
        Me.bar_valid.AutoSize = True
        Me.bar_valid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bar_valid.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.bar_valid.ForeColor = System.Drawing.Color.Green
        Me.bar_valid.Location = New System.Drawing.Point(18, 0)
        Me.bar_valid.Name = "bar_valid"
        Me.bar_valid.Size = New System.Drawing.Size(11, 13)
        Me.bar_valid.TabIndex = 2
        Me.bar_valid.Tag = "http://login.rankings.example"
        Me.bar_valid.Text = "-"
        Me.bar_valid.Visible = False
        '
        'bw_info
        '
        Me.bw_info.WorkerReportsProgress = True
        Me.bw_info.WorkerSupportsCancellation = True
        '
        'bw_upnp
        '
        Me.bw_upnp.WorkerReportsProgress = True
        '
        'bw_wmi
        '
        Me.bw_wmi.WorkerReportsProgress = True
        '
        'gövde
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(674, 449)
        Me.Controls.Add(Me.popup)
        Me.Controls.Add(Me.menü)
        Me.Controls.Add(Me.Tabs)
        Me.Controls.Add(Me.loading)
        Me.Controls.Add(Me.bar_infopanel)
        Me.Controls.Add(Me.bar_validpanel)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "gövde"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "LANLAVIO BlackBox"
        Me.Text = "LANLAVIO BlackBox"
        Me.Tabs.ResumeLayout(False)
        Me.tab_cpu.ResumeLayout(False)
        Me.tab_cpu.PerformLayout()
        CType(Me.cpu_down, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cpu_up, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cpu_logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab_ram.ResumeLayout(False)
        Me.ram_gl.ResumeLayout(False)
        Me.ram_gl.PerformLayout()
        Me.ram_g.ResumeLayout(False)
        Me.ram_g.PerformLayout()
        CType(Me.ram_performans_i, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ram_spd_g.ResumeLayout(False)
        Me.ram_spd_g.PerformLayout()
        CType(Me.ram_down, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ram_up, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab_vga.ResumeLayout(False)
        Me.tab_vga.PerformLayout()
        Me.vga_other.ResumeLayout(False)
        Me.vga_other.PerformLayout()
        Me.vga_ram_g.ResumeLayout(False)
        Me.vga_ram_g.PerformLayout()
        Me.vga_shader_g.ResumeLayout(False)
        Me.vga_shader_g.PerformLayout()
        Me.vga_gpu_g.ResumeLayout(False)
        Me.vga_gpu_g.PerformLayout()
        CType(Me.vga_down, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vga_up, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vga_logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab_system.ResumeLayout(False)
        Me.tab_system.PerformLayout()
        Me.odd_g.ResumeLayout(False)
        Me.odd_g.PerformLayout()
        CType(Me.odd_down, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.odd_up, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mbo_logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eth_g.ResumeLayout(False)
        Me.eth_g.PerformLayout()
        CType(Me.eth_down, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eth_up, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hdd_g.ResumeLayout(False)
        Me.hdd_g.PerformLayout()
        CType(Me.hdd_down, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hdd_up, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab_winsat.ResumeLayout(False)
        Me.tab_winsat.PerformLayout()
        Me.winsat_g.ResumeLayout(False)
        Me.winsat_g.PerformLayout()
        CType(Me.winsat_video_r, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.winsat_3d_r, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.winsat_pc_r, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.winsat_hdd_r, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.winsat_vga_r, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.winsat_ram_r, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.winsat_cpu_r, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.winsat_hdd_c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.winsat_3d_c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.winsat_video_c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.winsat_vga_c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.winsat_ram_c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.winsat_cpu_c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.winsat_pc_c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.winsat_logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab_son.ResumeLayout(False)
        Me.tab_son.PerformLayout()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.up_g.ResumeLayout(False)
        Me.up_g.PerformLayout()
        CType(Me.valid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.up_panel.ResumeLayout(False)
        Me.up_panel.PerformLayout()
        CType(Me.load_logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.loading.ResumeLayout(False)
        Me.context.ResumeLayout(False)
        CType(Me.menü, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bar_infopanel.ResumeLayout(False)
        Me.bar_infopanel.PerformLayout()
        CType(Me.bar_icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bar_validpanel.ResumeLayout(False)
        Me.bar_validpanel.PerformLayout()
        CType(Me.top10logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bar_validicon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
