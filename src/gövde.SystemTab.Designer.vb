Partial Class gövde
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        VideoShaderMaxCaption.Size = New System.Drawing.Size(10, 15)
        VideoShaderMaxCaption.TabIndex = 259
        VideoShaderMaxCaption.Text = ":"
        VideoShaderMaxCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_shadermax_l
        '
        vga_shadermax_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        vga_shadermax_l.Location = New System.Drawing.Point(8, 24)
        vga_shadermax_l.Name = "vga_shadermax_l"
        vga_shadermax_l.Size = New System.Drawing.Size(88, 15)
        vga_shadermax_l.TabIndex = 258
        vga_shadermax_l.Text = "-"
        vga_shadermax_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_shaderoc
        '
        vga_shaderoc.BackColor = System.Drawing.Color.White
        vga_shaderoc.BorderStyle = System.Windows.Forms.BorderStyle.None
        vga_shaderoc.ForeColor = System.Drawing.SystemColors.HotTrack
        vga_shaderoc.Location = New System.Drawing.Point(110, 66)
        vga_shaderoc.Name = "vga_shaderoc"
        vga_shaderoc.ReadOnly = True
        vga_shaderoc.Size = New System.Drawing.Size(89, 16)
        vga_shaderoc.TabIndex = 66
        vga_shaderoc.TabStop = False
        vga_shaderoc.Text = "-"
        '
        'VideoShaderOverclockCaption
        '
        VideoShaderOverclockCaption.AutoSize = True
        VideoShaderOverclockCaption.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        VideoShaderOverclockCaption.Location = New System.Drawing.Point(97, 66)
        VideoShaderOverclockCaption.Name = "VideoShaderOverclockCaption"
        VideoShaderOverclockCaption.Size = New System.Drawing.Size(10, 15)
        VideoShaderOverclockCaption.TabIndex = 34
        VideoShaderOverclockCaption.Text = ":"
        VideoShaderOverclockCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_shaderoc_l
        '
        vga_shaderoc_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        vga_shaderoc_l.Location = New System.Drawing.Point(8, 66)
        vga_shaderoc_l.Name = "vga_shaderoc_l"
        vga_shaderoc_l.Size = New System.Drawing.Size(89, 15)
        vga_shaderoc_l.TabIndex = 33
        vga_shaderoc_l.Text = "-"
        vga_shaderoc_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_gpu_g
        '
        vga_gpu_g.Controls.Add(vga_gpuhız)
        vga_gpu_g.Controls.Add(VideoGpuSpeedCaption)
        vga_gpu_g.Controls.Add(vga_gpuhız_l)
        vga_gpu_g.Controls.Add(vga_gpumax)
        vga_gpu_g.Controls.Add(VideoGpuMaxCaption)
        vga_gpu_g.Controls.Add(vga_gpumax_l)
        vga_gpu_g.Controls.Add(vga_gpuoc)
        vga_gpu_g.Controls.Add(VideoGpuOverclockCaption)
        vga_gpu_g.Controls.Add(vga_gpuoc_l)
        vga_gpu_g.Location = New System.Drawing.Point(10, 140)
        vga_gpu_g.Name = "vga_gpu_g"
        vga_gpu_g.Size = New System.Drawing.Size(205, 90)
        vga_gpu_g.TabIndex = 193
        vga_gpu_g.TabStop = False
        '
        'vga_gpuhız
        '
        vga_gpuhız.BackColor = System.Drawing.Color.White
        vga_gpuhız.BorderStyle = System.Windows.Forms.BorderStyle.None
        vga_gpuhız.ForeColor = System.Drawing.SystemColors.HotTrack
        vga_gpuhız.Location = New System.Drawing.Point(110, 45)
        vga_gpuhız.Name = "vga_gpuhız"
        vga_gpuhız.ReadOnly = True
        vga_gpuhız.Size = New System.Drawing.Size(89, 16)
        vga_gpuhız.TabIndex = 269
        vga_gpuhız.TabStop = False
        vga_gpuhız.Text = "-"
        '
        'VideoGpuSpeedCaption
        '
        VideoGpuSpeedCaption.AutoSize = True
        VideoGpuSpeedCaption.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        VideoGpuSpeedCaption.Location = New System.Drawing.Point(97, 45)
        VideoGpuSpeedCaption.Name = "VideoGpuSpeedCaption"
        VideoGpuSpeedCaption.Size = New System.Drawing.Size(10, 15)
        VideoGpuSpeedCaption.TabIndex = 268
        VideoGpuSpeedCaption.Text = ":"
        VideoGpuSpeedCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_gpuhız_l
        '
        vga_gpuhız_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        vga_gpuhız_l.Location = New System.Drawing.Point(8, 45)
        vga_gpuhız_l.Name = "vga_gpuhız_l"
        vga_gpuhız_l.Size = New System.Drawing.Size(88, 15)
        vga_gpuhız_l.TabIndex = 267
        vga_gpuhız_l.Text = "-"
        vga_gpuhız_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_gpumax
        '
        vga_gpumax.BackColor = System.Drawing.Color.White
        vga_gpumax.BorderStyle = System.Windows.Forms.BorderStyle.None
        vga_gpumax.Location = New System.Drawing.Point(110, 24)
        vga_gpumax.Name = "vga_gpumax"
        vga_gpumax.ReadOnly = True
        vga_gpumax.Size = New System.Drawing.Size(89, 16)
        vga_gpumax.TabIndex = 260
        vga_gpumax.TabStop = False
        vga_gpumax.Text = "-"
        '
        'VideoGpuMaxCaption
        '
        VideoGpuMaxCaption.AutoSize = True
        VideoGpuMaxCaption.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        VideoGpuMaxCaption.Location = New System.Drawing.Point(97, 24)
        VideoGpuMaxCaption.Name = "VideoGpuMaxCaption"
        VideoGpuMaxCaption.Size = New System.Drawing.Size(10, 15)
        VideoGpuMaxCaption.TabIndex = 259
        VideoGpuMaxCaption.Text = ":"
        VideoGpuMaxCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_gpumax_l
        '
        vga_gpumax_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        vga_gpumax_l.Location = New System.Drawing.Point(8, 24)
        vga_gpumax_l.Name = "vga_gpumax_l"
        vga_gpumax_l.Size = New System.Drawing.Size(88, 15)
        vga_gpumax_l.TabIndex = 258
        vga_gpumax_l.Text = "-"
        vga_gpumax_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_gpuoc
        '
        vga_gpuoc.BackColor = System.Drawing.Color.White
        vga_gpuoc.BorderStyle = System.Windows.Forms.BorderStyle.None
        vga_gpuoc.ForeColor = System.Drawing.SystemColors.HotTrack
        vga_gpuoc.Location = New System.Drawing.Point(110, 66)
        vga_gpuoc.Name = "vga_gpuoc"
        vga_gpuoc.ReadOnly = True
        vga_gpuoc.Size = New System.Drawing.Size(89, 16)
        vga_gpuoc.TabIndex = 66
        vga_gpuoc.TabStop = False
        vga_gpuoc.Text = "-"
        '
        'VideoGpuOverclockCaption
        '
        VideoGpuOverclockCaption.AutoSize = True
        VideoGpuOverclockCaption.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        VideoGpuOverclockCaption.Location = New System.Drawing.Point(97, 66)
        VideoGpuOverclockCaption.Name = "VideoGpuOverclockCaption"
        VideoGpuOverclockCaption.Size = New System.Drawing.Size(10, 15)
        VideoGpuOverclockCaption.TabIndex = 34
        VideoGpuOverclockCaption.Text = ":"
        VideoGpuOverclockCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_gpuoc_l
        '
        vga_gpuoc_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        vga_gpuoc_l.Location = New System.Drawing.Point(8, 66)
        vga_gpuoc_l.Name = "vga_gpuoc_l"
        vga_gpuoc_l.Size = New System.Drawing.Size(89, 15)
        vga_gpuoc_l.TabIndex = 33
        vga_gpuoc_l.Text = "-"
        vga_gpuoc_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_index
        '
        vga_index.AutoSize = True
        vga_index.Location = New System.Drawing.Point(63, 100)
        vga_index.Name = "vga_index"
        vga_index.Size = New System.Drawing.Size(13, 15)
        vga_index.TabIndex = 189
        vga_index.Text = "0"
        '
        'vga_01
        '
        vga_01.AutoSize = True
        vga_01.Location = New System.Drawing.Point(26, 100)
        vga_01.Name = "vga_01"
        vga_01.Size = New System.Drawing.Size(40, 15)
        vga_01.TabIndex = 190
        vga_01.Text = "VGA #"
        '
        'vga_down
        '
        vga_down.Cursor = System.Windows.Forms.Cursors.Hand
        vga_down.Enabled = False
        vga_down.Location = New System.Drawing.Point(53, 119)
        vga_down.Name = "vga_down"
        vga_down.Size = New System.Drawing.Size(16, 16)
        vga_down.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        vga_down.TabIndex = 188
        vga_down.TabStop = False
        '
        'vga_up
        '
        vga_up.Cursor = System.Windows.Forms.Cursors.Hand
        vga_up.Enabled = False
        vga_up.Location = New System.Drawing.Point(31, 119)
        vga_up.Name = "vga_up"
        vga_up.Size = New System.Drawing.Size(16, 16)
        vga_up.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        vga_up.TabIndex = 187
        vga_up.TabStop = False
        '
        'vga_logo
        '
        vga_logo.Location = New System.Drawing.Point(12, 14)
        vga_logo.Name = "vga_logo"
        vga_logo.Size = New System.Drawing.Size(80, 80)
        vga_logo.TabIndex = 91
        vga_logo.TabStop = False
        '
        'tab_system
        '
        tab_system.BackColor = System.Drawing.Color.White
        tab_system.Controls.Add(odd_revision)
        tab_system.Controls.Add(win_yapı)
        tab_system.Controls.Add(hdd_seek)
        tab_system.Controls.Add(hdd_bellek)
        tab_system.Controls.Add(hdd_arabirim)
        tab_system.Controls.Add(mbo_güney_revision)
        tab_system.Controls.Add(mbo_kuzey_revision)
        tab_system.Controls.Add(mbo_bios_tarih)
        tab_system.Controls.Add(mbo_revision)
        tab_system.Controls.Add(odd_g)
        tab_system.Controls.Add(win_sp)
        tab_system.Controls.Add(win_sürüm)
        tab_system.Controls.Add(win_ad)
        tab_system.Controls.Add(mbo_logo)
        tab_system.Controls.Add(mbo_fan)
        tab_system.Controls.Add(mbo_fan_l)
        tab_system.Controls.Add(mbo_12)
        tab_system.Controls.Add(mbo_ısı)
        tab_system.Controls.Add(mbo_ısı_l)
        tab_system.Controls.Add(mbo_11)
        tab_system.Controls.Add(mbo_5vsb)
        tab_system.Controls.Add(mbo_5vsb_l)
        tab_system.Controls.Add(mbo_10)
        tab_system.Controls.Add(mbo_5v)
        tab_system.Controls.Add(mbo_5v_l)
        tab_system.Controls.Add(mbo_09)
        tab_system.Controls.Add(mbo_3v)
        tab_system.Controls.Add(mbo_3v_l)
        tab_system.Controls.Add(mbo_08)
        tab_system.Controls.Add(mbo_12v)
        tab_system.Controls.Add(mbo_12v_l)
        tab_system.Controls.Add(mbo_07)
        tab_system.Controls.Add(mbo_slot)
        tab_system.Controls.Add(mbo_güney)
        tab_system.Controls.Add(mbo_kuzey)
        tab_system.Controls.Add(mbo_bios)
        tab_system.Controls.Add(mbo_06)
        tab_system.Controls.Add(eth_g)
        tab_system.Controls.Add(mbo_05)
        tab_system.Controls.Add(hdd_g)
        tab_system.Controls.Add(mbo_04)
        tab_system.Controls.Add(mbo_bios_l)
        tab_system.Controls.Add(mbo_slot_l)
        tab_system.Controls.Add(mbo_model)
        tab_system.Controls.Add(mbo_güney_l)
        tab_system.Controls.Add(mbo_üretici_l)
        tab_system.Controls.Add(mbo_kuzey_l)
        tab_system.Controls.Add(mbo_13)
        tab_system.Controls.Add(mbo_model_l)
        tab_system.Controls.Add(mbo_üretici)
        tab_system.Controls.Add(mbo_01)
        tab_system.Controls.Add(mbo_02)
        tab_system.Location = New System.Drawing.Point(4, 34)
        tab_system.Name = "tab_system"
        tab_system.Padding = New System.Windows.Forms.Padding(3)
        tab_system.Size = New System.Drawing.Size(658, 384)
        tab_system.TabIndex = 2
        '
        'odd_revision
        '
        odd_revision.BackColor = System.Drawing.Color.White
        odd_revision.BorderStyle = System.Windows.Forms.BorderStyle.None
        odd_revision.Location = New System.Drawing.Point(579, 41)
        odd_revision.Name = "odd_revision"
        odd_revision.ReadOnly = True
        odd_revision.Size = New System.Drawing.Size(17, 16)
        odd_revision.TabIndex = 264
        odd_revision.TabStop = False
        odd_revision.Text = "-"
        odd_revision.Visible = False
        '
        'win_yapı
        '
        win_yapı.BackColor = System.Drawing.Color.White
        win_yapı.BorderStyle = System.Windows.Forms.BorderStyle.None
        win_yapı.Location = New System.Drawing.Point(560, 41)
        win_yapı.Name = "win_yapı"
        win_yapı.ReadOnly = True
        win_yapı.Size = New System.Drawing.Size(17, 16)
        win_yapı.TabIndex = 263
        win_yapı.TabStop = False
        win_yapı.Text = "-"
        win_yapı.Visible = False
        '
        'hdd_seek
        '
        hdd_seek.BackColor = System.Drawing.Color.White
        hdd_seek.BorderStyle = System.Windows.Forms.BorderStyle.None
        hdd_seek.Location = New System.Drawing.Point(540, 41)
        hdd_seek.Name = "hdd_seek"
        hdd_seek.ReadOnly = True
        hdd_seek.Size = New System.Drawing.Size(17, 16)
        hdd_seek.TabIndex = 262
        hdd_seek.TabStop = False
        hdd_seek.Text = "-"
        hdd_seek.Visible = False
        '
        'hdd_bellek
        '
        hdd_bellek.BackColor = System.Drawing.Color.White
        hdd_bellek.BorderStyle = System.Windows.Forms.BorderStyle.None
        hdd_bellek.Location = New System.Drawing.Point(520, 41)
        hdd_bellek.Name = "hdd_bellek"
        hdd_bellek.ReadOnly = True
        hdd_bellek.Size = New System.Drawing.Size(17, 16)
        hdd_bellek.TabIndex = 261
        hdd_bellek.TabStop = False
        hdd_bellek.Text = "-"
        hdd_bellek.Visible = False
        '
        'hdd_arabirim
        '
        hdd_arabirim.BackColor = System.Drawing.Color.White
        hdd_arabirim.BorderStyle = System.Windows.Forms.BorderStyle.None
        hdd_arabirim.Location = New System.Drawing.Point(500, 41)
        hdd_arabirim.Name = "hdd_arabirim"
        hdd_arabirim.ReadOnly = True
        hdd_arabirim.Size = New System.Drawing.Size(17, 16)
        hdd_arabirim.TabIndex = 260
        hdd_arabirim.TabStop = False
        hdd_arabirim.Text = "-"
        hdd_arabirim.Visible = False
        '
        'mbo_güney_revision
        '
        mbo_güney_revision.BackColor = System.Drawing.Color.White
        mbo_güney_revision.BorderStyle = System.Windows.Forms.BorderStyle.None
        mbo_güney_revision.Location = New System.Drawing.Point(560, 19)
        mbo_güney_revision.Name = "mbo_güney_revision"
        mbo_güney_revision.ReadOnly = True
        mbo_güney_revision.Size = New System.Drawing.Size(17, 16)
        mbo_güney_revision.TabIndex = 259
        mbo_güney_revision.TabStop = False
        mbo_güney_revision.Text = "-"
        mbo_güney_revision.Visible = False
        '
        'mbo_kuzey_revision
        '
        mbo_kuzey_revision.BackColor = System.Drawing.Color.White
        mbo_kuzey_revision.BorderStyle = System.Windows.Forms.BorderStyle.None
        mbo_kuzey_revision.Location = New System.Drawing.Point(540, 19)
        mbo_kuzey_revision.Name = "mbo_kuzey_revision"
        mbo_kuzey_revision.ReadOnly = True
        mbo_kuzey_revision.Size = New System.Drawing.Size(17, 16)
        mbo_kuzey_revision.TabIndex = 258
        mbo_kuzey_revision.TabStop = False
        mbo_kuzey_revision.Text = "-"
        mbo_kuzey_revision.Visible = False
        '
        'mbo_bios_tarih
        '
        mbo_bios_tarih.BackColor = System.Drawing.Color.White
        mbo_bios_tarih.BorderStyle = System.Windows.Forms.BorderStyle.None
        mbo_bios_tarih.Location = New System.Drawing.Point(520, 19)
        mbo_bios_tarih.Name = "mbo_bios_tarih"
        mbo_bios_tarih.ReadOnly = True
        mbo_bios_tarih.Size = New System.Drawing.Size(17, 16)
        mbo_bios_tarih.TabIndex = 257
        mbo_bios_tarih.TabStop = False
        mbo_bios_tarih.Text = "-"
        mbo_bios_tarih.Visible = False
        '
        'mbo_revision
        '
        mbo_revision.BackColor = System.Drawing.Color.White
        mbo_revision.BorderStyle = System.Windows.Forms.BorderStyle.None
        mbo_revision.Location = New System.Drawing.Point(500, 19)
        mbo_revision.Name = "mbo_revision"
        mbo_revision.ReadOnly = True
        mbo_revision.Size = New System.Drawing.Size(17, 16)
        mbo_revision.TabIndex = 256
        mbo_revision.TabStop = False
        mbo_revision.Text = "-"
        mbo_revision.Visible = False
        '
        'odd_g
        '
        odd_g.Controls.Add(odd_01)
        odd_g.Controls.Add(odd_index)
        odd_g.Controls.Add(odd_down)
        odd_g.Controls.Add(odd_up)
        odd_g.Controls.Add(odd_tür)
        odd_g.Controls.Add(odd_model)
        odd_g.Controls.Add(odd_03)
        odd_g.Controls.Add(odd_02)
        odd_g.Controls.Add(odd_model_l)
        odd_g.Controls.Add(odd_tür_l)
        odd_g.Location = New System.Drawing.Point(333, 143)
        odd_g.Name = "odd_g"
        odd_g.Size = New System.Drawing.Size(313, 92)
        odd_g.TabIndex = 255
        odd_g.TabStop = False
        '
        'odd_01
        '
        odd_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        odd_01.AutoSize = True
        odd_01.Location = New System.Drawing.Point(57, 70)
        odd_01.Name = "odd_01"
        odd_01.Size = New System.Drawing.Size(14, 15)
        odd_01.TabIndex = 61
        odd_01.Text = "#"
        '
        'odd_index
        '
        odd_index.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        odd_index.AutoSize = True
        odd_index.Location = New System.Drawing.Point(68, 70)
        odd_index.Name = "odd_index"
        odd_index.Size = New System.Drawing.Size(13, 15)
        odd_index.TabIndex = 60
        odd_index.Text = "0"
        '
        'odd_down
        '
        odd_down.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        odd_down.Cursor = System.Windows.Forms.Cursors.Hand
        odd_down.Enabled = False
        odd_down.Location = New System.Drawing.Point(35, 73)
        odd_down.Name = "odd_down"
        odd_down.Size = New System.Drawing.Size(16, 16)
        odd_down.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        odd_down.TabIndex = 58
        odd_down.TabStop = False
        '
        'odd_up
        '
        odd_up.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        odd_up.Cursor = System.Windows.Forms.Cursors.Hand
        odd_up.Enabled = False
        odd_up.Location = New System.Drawing.Point(13, 73)
        odd_up.Name = "odd_up"
        odd_up.Size = New System.Drawing.Size(16, 16)
        odd_up.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        odd_up.TabIndex = 57
        odd_up.TabStop = False
        '
        'odd_tür
        '
        odd_tür.BackColor = System.Drawing.Color.White
        odd_tür.BorderStyle = System.Windows.Forms.BorderStyle.None
        odd_tür.Location = New System.Drawing.Point(109, 45)
        odd_tür.Name = "odd_tür"
        odd_tür.ReadOnly = True
        odd_tür.Size = New System.Drawing.Size(200, 16)
        odd_tür.TabIndex = 54
        odd_tür.TabStop = False
        odd_tür.Text = "-"
        '
        'odd_model
        '
        odd_model.BackColor = System.Drawing.Color.White
        odd_model.BorderStyle = System.Windows.Forms.BorderStyle.None
        odd_model.Location = New System.Drawing.Point(109, 24)
        odd_model.Name = "odd_model"
        odd_model.ReadOnly = True
        odd_model.Size = New System.Drawing.Size(200, 16)
        odd_model.TabIndex = 0
        odd_model.TabStop = False
        odd_model.Text = "-"
        '
        'odd_03
        '
        odd_03.AutoSize = True
        odd_03.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        odd_03.Location = New System.Drawing.Point(97, 45)
        odd_03.Name = "odd_03"
        odd_03.Size = New System.Drawing.Size(10, 15)
        odd_03.TabIndex = 36
        odd_03.Text = ":"
        odd_03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'odd_02
        '
        odd_02.AutoSize = True
        odd_02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        odd_02.Location = New System.Drawing.Point(97, 24)
        odd_02.Name = "odd_02"
        odd_02.Size = New System.Drawing.Size(10, 15)
        odd_02.TabIndex = 34
        odd_02.Text = ":"
        odd_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'odd_model_l
        '
        odd_model_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        odd_model_l.Location = New System.Drawing.Point(7, 24)
        odd_model_l.Name = "odd_model_l"
        odd_model_l.Size = New System.Drawing.Size(88, 15)
        odd_model_l.TabIndex = 33
        odd_model_l.Text = "-"
        odd_model_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'odd_tür_l
        '
        odd_tür_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        odd_tür_l.Location = New System.Drawing.Point(7, 45)
        odd_tür_l.Name = "odd_tür_l"
        odd_tür_l.Size = New System.Drawing.Size(88, 15)
        odd_tür_l.TabIndex = 35
        odd_tür_l.Text = "-"
        odd_tür_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'win_sp
        '
        win_sp.BackColor = System.Drawing.Color.White
        win_sp.BorderStyle = System.Windows.Forms.BorderStyle.None
        win_sp.Location = New System.Drawing.Point(471, 116)
        win_sp.Name = "win_sp"
        win_sp.ReadOnly = True
        win_sp.Size = New System.Drawing.Size(169, 16)
        win_sp.TabIndex = 254
        win_sp.TabStop = False
        win_sp.Text = "-"
        win_sp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'win_sürüm
        '
        win_sürüm.BackColor = System.Drawing.Color.White
        win_sürüm.BorderStyle = System.Windows.Forms.BorderStyle.None
        win_sürüm.Location = New System.Drawing.Point(471, 99)
        win_sürüm.Name = "win_sürüm"
        win_sürüm.ReadOnly = True
        win_sürüm.Size = New System.Drawing.Size(169, 16)
        win_sürüm.TabIndex = 253
        win_sürüm.TabStop = False
        win_sürüm.Text = "-"
        win_sürüm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'win_ad
        '
        win_ad.BackColor = System.Drawing.Color.White
        win_ad.BorderStyle = System.Windows.Forms.BorderStyle.None
        win_ad.Location = New System.Drawing.Point(471, 82)
        win_ad.Name = "win_ad"
        win_ad.ReadOnly = True
        win_ad.Size = New System.Drawing.Size(169, 16)
        win_ad.TabIndex = 252
        win_ad.TabStop = False
        win_ad.Text = "-"
        win_ad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mbo_logo
        '
        mbo_logo.Location = New System.Drawing.Point(493, 13)
        mbo_logo.Name = "mbo_logo"
        mbo_logo.Size = New System.Drawing.Size(150, 50)
        mbo_logo.TabIndex = 188
        mbo_logo.TabStop = False
        '
        'mbo_fan
        '
        mbo_fan.BackColor = System.Drawing.Color.White
        mbo_fan.BorderStyle = System.Windows.Forms.BorderStyle.None
        mbo_fan.ForeColor = System.Drawing.SystemColors.HotTrack
        mbo_fan.Location = New System.Drawing.Point(411, 119)
        mbo_fan.Name = "mbo_fan"
        mbo_fan.ReadOnly = True
        mbo_fan.Size = New System.Drawing.Size(55, 16)
        mbo_fan.TabIndex = 251
        mbo_fan.TabStop = False
        mbo_fan.Text = "-"
        '
        'mbo_fan_l
        '
        mbo_fan_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        mbo_fan_l.Location = New System.Drawing.Point(301, 119)
        mbo_fan_l.Name = "mbo_fan_l"
        mbo_fan_l.Size = New System.Drawing.Size(93, 15)
        mbo_fan_l.TabIndex = 249
        mbo_fan_l.Text = "-"
        '
        'mbo_12
        '
        mbo_12.AutoSize = True
        mbo_12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        mbo_12.Location = New System.Drawing.Point(400, 119)
        mbo_12.Name = "mbo_12"
        mbo_12.Size = New System.Drawing.Size(10, 15)
        mbo_12.TabIndex = 250
        mbo_12.Text = ":"
        '
        'mbo_ısı
        '
        mbo_ısı.BackColor = System.Drawing.Color.White
        mbo_ısı.BorderStyle = System.Windows.Forms.BorderStyle.None
        mbo_ısı.ForeColor = System.Drawing.SystemColors.HotTrack
        mbo_ısı.Location = New System.Drawing.Point(411, 98)
        mbo_ısı.Name = "mbo_ısı"
        mbo_ısı.ReadOnly = True
        mbo_ısı.Size = New System.Drawing.Size(55, 16)
        mbo_ısı.TabIndex = 248
        mbo_ısı.TabStop = False
        mbo_ısı.Text = "-"
        '
        'mbo_ısı_l
        '
        mbo_ısı_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        mbo_ısı_l.Location = New System.Drawing.Point(301, 98)
        mbo_ısı_l.Name = "mbo_ısı_l"
        mbo_ısı_l.Size = New System.Drawing.Size(93, 15)
        mbo_ısı_l.TabIndex = 246
        mbo_ısı_l.Text = "-"
        '
        'mbo_11
        '
        mbo_11.AutoSize = True
        mbo_11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        mbo_11.Location = New System.Drawing.Point(400, 98)
        mbo_11.Name = "mbo_11"
        mbo_11.Size = New System.Drawing.Size(10, 15)
        mbo_11.TabIndex = 247
        mbo_11.Text = ":"
        '
        'mbo_5vsb
        '
        mbo_5vsb.BackColor = System.Drawing.Color.White
        mbo_5vsb.BorderStyle = System.Windows.Forms.BorderStyle.None
        mbo_5vsb.ForeColor = System.Drawing.SystemColors.HotTrack
        mbo_5vsb.Location = New System.Drawing.Point(411, 77)
        mbo_5vsb.Name = "mbo_5vsb"
        mbo_5vsb.ReadOnly = True
        mbo_5vsb.Size = New System.Drawing.Size(55, 16)
        mbo_5vsb.TabIndex = 245
        mbo_5vsb.TabStop = False
        mbo_5vsb.Text = "-"
        '
        'mbo_5vsb_l
        '
        mbo_5vsb_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        mbo_5vsb_l.Location = New System.Drawing.Point(301, 77)
        mbo_5vsb_l.Name = "mbo_5vsb_l"
        mbo_5vsb_l.Size = New System.Drawing.Size(93, 15)
        mbo_5vsb_l.TabIndex = 243
        mbo_5vsb_l.Text = "-"
        '
        'mbo_10
        '
        mbo_10.AutoSize = True
        mbo_10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        mbo_10.Location = New System.Drawing.Point(400, 77)
        mbo_10.Name = "mbo_10"
        mbo_10.Size = New System.Drawing.Size(10, 15)
        mbo_10.TabIndex = 244
        mbo_10.Text = ":"
        '
        'mbo_5v
        '
        mbo_5v.BackColor = System.Drawing.Color.White
        mbo_5v.BorderStyle = System.Windows.Forms.BorderStyle.None
        mbo_5v.ForeColor = System.Drawing.SystemColors.HotTrack
        mbo_5v.Location = New System.Drawing.Point(411, 56)
        mbo_5v.Name = "mbo_5v"
        mbo_5v.ReadOnly = True
        mbo_5v.Size = New System.Drawing.Size(55, 16)
        mbo_5v.TabIndex = 242
        mbo_5v.TabStop = False
        mbo_5v.Text = "-"
        '
        'mbo_5v_l
        '
        mbo_5v_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        mbo_5v_l.Location = New System.Drawing.Point(301, 56)
        mbo_5v_l.Name = "mbo_5v_l"
        mbo_5v_l.Size = New System.Drawing.Size(93, 15)
        mbo_5v_l.TabIndex = 240
        mbo_5v_l.Text = "-"
        '
        'mbo_09
        '
        mbo_09.AutoSize = True
        mbo_09.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        mbo_09.Location = New System.Drawing.Point(400, 56)
        mbo_09.Name = "mbo_09"
        mbo_09.Size = New System.Drawing.Size(10, 15)
        mbo_09.TabIndex = 241
        mbo_09.Text = ":"
        '
        'mbo_3v
        '
        mbo_3v.BackColor = System.Drawing.Color.White
        mbo_3v.BorderStyle = System.Windows.Forms.BorderStyle.None
        mbo_3v.ForeColor = System.Drawing.SystemColors.HotTrack
        mbo_3v.Location = New System.Drawing.Point(411, 35)
        mbo_3v.Name = "mbo_3v"
        mbo_3v.ReadOnly = True
        mbo_3v.Size = New System.Drawing.Size(55, 16)
        mbo_3v.TabIndex = 239
        mbo_3v.TabStop = False
        mbo_3v.Text = "-"
        '
        'mbo_3v_l
        '
        mbo_3v_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        mbo_3v_l.Location = New System.Drawing.Point(301, 35)
        mbo_3v_l.Name = "mbo_3v_l"
        mbo_3v_l.Size = New System.Drawing.Size(93, 15)
        mbo_3v_l.TabIndex = 237
        mbo_3v_l.Text = "-"
        '
        'mbo_08
        '
        mbo_08.AutoSize = True
        mbo_08.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        mbo_08.Location = New System.Drawing.Point(400, 35)
        mbo_08.Name = "mbo_08"
        mbo_08.Size = New System.Drawing.Size(10, 15)
        mbo_08.TabIndex = 238
        mbo_08.Text = ":"
        '
        'mbo_12v
        '
        mbo_12v.BackColor = System.Drawing.Color.White
        mbo_12v.BorderStyle = System.Windows.Forms.BorderStyle.None
        mbo_12v.ForeColor = System.Drawing.SystemColors.HotTrack
        mbo_12v.Location = New System.Drawing.Point(411, 14)
        mbo_12v.Name = "mbo_12v"
        mbo_12v.ReadOnly = True
        mbo_12v.Size = New System.Drawing.Size(55, 16)
        mbo_12v.TabIndex = 236
        mbo_12v.TabStop = False
        mbo_12v.Text = "-"
        '
        'mbo_12v_l
        '
        mbo_12v_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        mbo_12v_l.Location = New System.Drawing.Point(301, 14)
        mbo_12v_l.Name = "mbo_12v_l"
        mbo_12v_l.Size = New System.Drawing.Size(93, 15)
        mbo_12v_l.TabIndex = 234
        mbo_12v_l.Text = "-"
        '
        'mbo_07
        '
        mbo_07.AutoSize = True
        mbo_07.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        mbo_07.Location = New System.Drawing.Point(400, 14)
        mbo_07.Name = "mbo_07"
        mbo_07.Size = New System.Drawing.Size(10, 15)
        mbo_07.TabIndex = 235
        mbo_07.Text = ":"
        '
        'mbo_slot
        '
        mbo_slot.BackColor = System.Drawing.Color.White
        mbo_slot.BorderStyle = System.Windows.Forms.BorderStyle.None
        mbo_slot.Location = New System.Drawing.Point(113, 119)
        mbo_slot.Name = "mbo_slot"
        mbo_slot.ReadOnly = True
        mbo_slot.Size = New System.Drawing.Size(185, 16)
        mbo_slot.TabIndex = 82
        mbo_slot.TabStop = False
        mbo_slot.Text = "-"
        '
        'mbo_güney
        '
        mbo_güney.BackColor = System.Drawing.Color.White
        mbo_güney.BorderStyle = System.Windows.Forms.BorderStyle.None
        mbo_güney.Location = New System.Drawing.Point(113, 98)
        mbo_güney.Name = "mbo_güney"
        mbo_güney.ReadOnly = True
        mbo_güney.Size = New System.Drawing.Size(185, 16)
        mbo_güney.TabIndex = 81
        mbo_güney.TabStop = False
        mbo_güney.Text = "-"
        '
        'mbo_kuzey
        '
        mbo_kuzey.BackColor = System.Drawing.Color.White
        mbo_kuzey.BorderStyle = System.Windows.Forms.BorderStyle.None
        mbo_kuzey.Location = New System.Drawing.Point(113, 77)
        mbo_kuzey.Name = "mbo_kuzey"
        mbo_kuzey.ReadOnly = True
        mbo_kuzey.Size = New System.Drawing.Size(185, 16)
        mbo_kuzey.TabIndex = 80
        mbo_kuzey.TabStop = False
        mbo_kuzey.Text = "-"
        '
        'mbo_bios
        '
        mbo_bios.BackColor = System.Drawing.Color.White
        mbo_bios.BorderStyle = System.Windows.Forms.BorderStyle.None
        mbo_bios.Location = New System.Drawing.Point(113, 56)
        mbo_bios.Name = "mbo_bios"
        mbo_bios.ReadOnly = True
        mbo_bios.Size = New System.Drawing.Size(185, 16)
        mbo_bios.TabIndex = 69
        mbo_bios.TabStop = False
        mbo_bios.Text = "-"
        '
        'mbo_06
        '
        mbo_06.AutoSize = True
        mbo_06.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        mbo_06.Location = New System.Drawing.Point(101, 119)
        mbo_06.Name = "mbo_06"
        mbo_06.Size = New System.Drawing.Size(10, 15)
        mbo_06.TabIndex = 70
        mbo_06.Text = ":"
        mbo_06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'eth_g
        '
        eth_g.Controls.Add(eth_ortak)
        eth_g.Controls.Add(eth_04)
        eth_g.Controls.Add(eth_01)
        eth_g.Controls.Add(eth_index)
        eth_g.Controls.Add(eth_down)
        eth_g.Controls.Add(eth_up)
        eth_g.Controls.Add(eth_mac)
        eth_g.Controls.Add(eth_tür)
        eth_g.Controls.Add(eth_model)
        eth_g.Controls.Add(eth_05)
        eth_g.Controls.Add(eth_03)
        eth_g.Controls.Add(eth_02)
        eth_g.Controls.Add(eth_mac_l)
        eth_g.Controls.Add(eth_model_l)
        eth_g.Controls.Add(eth_tür_l)
        eth_g.Controls.Add(eth_hız_l)
        eth_g.Controls.Add(eth_seri_l)
        eth_g.Location = New System.Drawing.Point(333, 243)
        eth_g.Name = "eth_g"
        eth_g.Size = New System.Drawing.Size(313, 133)
        eth_g.TabIndex = 187
        eth_g.TabStop = False
        '
        'eth_ortak
        '
        eth_ortak.BackColor = System.Drawing.Color.White
        eth_ortak.BorderStyle = System.Windows.Forms.BorderStyle.None
        eth_ortak.Location = New System.Drawing.Point(109, 66)
        eth_ortak.Name = "eth_ortak"
        eth_ortak.ReadOnly = True
        eth_ortak.Size = New System.Drawing.Size(200, 16)
        eth_ortak.TabIndex = 56
        eth_ortak.TabStop = False
        eth_ortak.Text = "-"
        '
        'eth_04
        '
        eth_04.AutoSize = True
        eth_04.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        eth_04.Location = New System.Drawing.Point(97, 66)
        eth_04.Name = "eth_04"
        eth_04.Size = New System.Drawing.Size(10, 15)
        eth_04.TabIndex = 53
        eth_04.Text = ":"
        eth_04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'eth_01
        '
        eth_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        eth_01.AutoSize = True
        eth_01.Location = New System.Drawing.Point(57, 111)
        eth_01.Name = "eth_01"
        eth_01.Size = New System.Drawing.Size(14, 15)
        eth_01.TabIndex = 61
        eth_01.Text = "#"
        '
        'eth_index
        '
        eth_index.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        eth_index.AutoSize = True
        eth_index.Location = New System.Drawing.Point(68, 111)
        eth_index.Name = "eth_index"
        eth_index.Size = New System.Drawing.Size(13, 15)
        eth_index.TabIndex = 60
        eth_index.Text = "0"
        '
        'eth_down
        '
        eth_down.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        eth_down.Cursor = System.Windows.Forms.Cursors.Hand
        eth_down.Enabled = False
        eth_down.Location = New System.Drawing.Point(35, 114)
        eth_down.Name = "eth_down"
        eth_down.Size = New System.Drawing.Size(16, 16)
        eth_down.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        eth_down.TabIndex = 58
        eth_down.TabStop = False
        '
        'eth_up
        '
        eth_up.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        eth_up.Cursor = System.Windows.Forms.Cursors.Hand
        eth_up.Enabled = False
        eth_up.Location = New System.Drawing.Point(13, 114)
        eth_up.Name = "eth_up"
        eth_up.Size = New System.Drawing.Size(16, 16)
        eth_up.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        eth_up.TabIndex = 57
        eth_up.TabStop = False
        '
        'eth_mac
        '
        eth_mac.BackColor = System.Drawing.Color.White
        eth_mac.BorderStyle = System.Windows.Forms.BorderStyle.None
        eth_mac.Location = New System.Drawing.Point(109, 87)
        eth_mac.Name = "eth_mac"
        eth_mac.ReadOnly = True
        eth_mac.Size = New System.Drawing.Size(200, 16)
        eth_mac.TabIndex = 55
        eth_mac.TabStop = False
        eth_mac.Text = "-"
        '
        'eth_tür
        '
        eth_tür.BackColor = System.Drawing.Color.White
        eth_tür.BorderStyle = System.Windows.Forms.BorderStyle.None
        eth_tür.Location = New System.Drawing.Point(109, 45)
        eth_tür.Name = "eth_tür"
        eth_tür.ReadOnly = True
        eth_tür.Size = New System.Drawing.Size(200, 16)
        eth_tür.TabIndex = 54
        eth_tür.TabStop = False
        eth_tür.Text = "-"
        '
        'eth_model
        '
        eth_model.BackColor = System.Drawing.Color.White
        eth_model.BorderStyle = System.Windows.Forms.BorderStyle.None
        eth_model.Location = New System.Drawing.Point(109, 24)
        eth_model.Name = "eth_model"
        eth_model.ReadOnly = True
        eth_model.Size = New System.Drawing.Size(200, 16)
        eth_model.TabIndex = 0
        eth_model.TabStop = False
        eth_model.Text = "-"
        '
        'eth_05
        '
        eth_05.AutoSize = True
        eth_05.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        eth_05.Location = New System.Drawing.Point(97, 87)
        eth_05.Name = "eth_05"
        eth_05.Size = New System.Drawing.Size(10, 15)
        eth_05.TabIndex = 38
        eth_05.Text = ":"
        eth_05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'eth_03
        '
        eth_03.AutoSize = True
        eth_03.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        eth_03.Location = New System.Drawing.Point(97, 45)
        eth_03.Name = "eth_03"
        eth_03.Size = New System.Drawing.Size(10, 15)
        eth_03.TabIndex = 36
        eth_03.Text = ":"
        eth_03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'eth_02
        '
        eth_02.AutoSize = True
        eth_02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        eth_02.Location = New System.Drawing.Point(97, 24)
        eth_02.Name = "eth_02"
        eth_02.Size = New System.Drawing.Size(10, 15)
        eth_02.TabIndex = 34
        eth_02.Text = ":"
        eth_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'eth_mac_l
        '
        eth_mac_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        eth_mac_l.Location = New System.Drawing.Point(7, 87)
        eth_mac_l.Name = "eth_mac_l"
        eth_mac_l.Size = New System.Drawing.Size(88, 15)
        eth_mac_l.TabIndex = 37
        eth_mac_l.Text = "-"
        eth_mac_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'eth_model_l
        '
        eth_model_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        eth_model_l.Location = New System.Drawing.Point(7, 24)
        eth_model_l.Name = "eth_model_l"
        eth_model_l.Size = New System.Drawing.Size(88, 15)
        eth_model_l.TabIndex = 33
        eth_model_l.Text = "-"
        eth_model_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'eth_tür_l
        '
        eth_tür_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        eth_tür_l.Location = New System.Drawing.Point(7, 45)
        eth_tür_l.Name = "eth_tür_l"
        eth_tür_l.Size = New System.Drawing.Size(88, 15)
        eth_tür_l.TabIndex = 35
        eth_tür_l.Text = "-"
        eth_tür_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'eth_hız_l
        '
        eth_hız_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        eth_hız_l.Location = New System.Drawing.Point(7, 66)
        eth_hız_l.Name = "eth_hız_l"
        eth_hız_l.Size = New System.Drawing.Size(88, 15)
        eth_hız_l.TabIndex = 52
        eth_hız_l.Text = "-"
        eth_hız_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'eth_seri_l
        '
        eth_seri_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        eth_seri_l.Location = New System.Drawing.Point(7, 66)
        eth_seri_l.Name = "eth_seri_l"
        eth_seri_l.Size = New System.Drawing.Size(88, 15)
        eth_seri_l.TabIndex = 62
        eth_seri_l.Text = "-"
        eth_seri_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mbo_05
        '
        mbo_05.AutoSize = True
        mbo_05.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        mbo_05.Location = New System.Drawing.Point(101, 98)
        mbo_05.Name = "mbo_05"
        mbo_05.Size = New System.Drawing.Size(10, 15)
        mbo_05.TabIndex = 46
        mbo_05.Text = ":"
        mbo_05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hdd_g
        '
        hdd_g.Controls.Add(HddCapacity)
        hdd_g.Controls.Add(hdd_seri)
        hdd_g.Controls.Add(HardDiskCaption)
        hdd_g.Controls.Add(hdd_seri_l)
        hdd_g.Controls.Add(hdd_yapı)
        hdd_g.Controls.Add(hdd_performans)
        hdd_g.Controls.Add(hdd_yapı_l)
        hdd_g.Controls.Add(hdd_10)
        hdd_g.Controls.Add(hdd_09)
        hdd_g.Controls.Add(hdd_performans_l)
        hdd_g.Controls.Add(hdd_üretici)
        hdd_g.Controls.Add(hdd_02)
        hdd_g.Controls.Add(hdd_üretici_l)
        hdd_g.Controls.Add(hdd_ısı)
        hdd_g.Controls.Add(hdd_boyut)
        hdd_g.Controls.Add(hdd_ısı_l)
        hdd_g.Controls.Add(hdd_08)
        hdd_g.Controls.Add(hdd_fw)
        hdd_g.Controls.Add(hdd_tür)
        hdd_g.Controls.Add(hdd_model)
        hdd_g.Controls.Add(hdd_01)
        hdd_g.Controls.Add(hdd_index)
        hdd_g.Controls.Add(hdd_down)
        hdd_g.Controls.Add(hdd_up)
        hdd_g.Controls.Add(hdd_07)
        hdd_g.Controls.Add(hdd_06)
        hdd_g.Controls.Add(hdd_05)
        hdd_g.Controls.Add(hdd_04)
        hdd_g.Controls.Add(hdd_boyut_l)
        hdd_g.Controls.Add(hdd_fw_l)
        hdd_g.Controls.Add(hdd_model_l)
        hdd_g.Controls.Add(hdd_tür_l)
        hdd_g.Location = New System.Drawing.Point(10, 143)
        hdd_g.Name = "hdd_g"
        hdd_g.Size = New System.Drawing.Size(313, 233)
        hdd_g.TabIndex = 185
        hdd_g.TabStop = False
        '
        'HddCapacity
        '
        HddCapacity.BackColor = System.Drawing.Color.White
        HddCapacity.BorderStyle = System.Windows.Forms.BorderStyle.None
        HddCapacity.Location = New System.Drawing.Point(90, 214)
        HddCapacity.Name = "HddCapacity"
        HddCapacity.ReadOnly = True
        HddCapacity.Size = New System.Drawing.Size(17, 16)
        HddCapacity.TabIndex = 308
        HddCapacity.TabStop = False
        HddCapacity.Text = "-"
        HddCapacity.Visible = False
        '
        'hdd_seri
        '
        hdd_seri.BackColor = System.Drawing.Color.White
        hdd_seri.BorderStyle = System.Windows.Forms.BorderStyle.None
        hdd_seri.Location = New System.Drawing.Point(109, 45)
        hdd_seri.Name = "hdd_seri"
        hdd_seri.ReadOnly = True
        hdd_seri.Size = New System.Drawing.Size(200, 16)
        hdd_seri.TabIndex = 269
        hdd_seri.TabStop = False
        hdd_seri.Text = "-"
        '
        'HardDiskCaption
        '
        HardDiskCaption.AutoSize = True
        HardDiskCaption.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        HardDiskCaption.Location = New System.Drawing.Point(97, 45)
        HardDiskCaption.Name = "HardDiskCaption"
        HardDiskCaption.Size = New System.Drawing.Size(10, 15)
        HardDiskCaption.TabIndex = 268
        HardDiskCaption.Text = ":"
        HardDiskCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hdd_seri_l
        '
        hdd_seri_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        hdd_seri_l.Location = New System.Drawing.Point(7, 45)
        hdd_seri_l.Name = "hdd_seri_l"
        hdd_seri_l.Size = New System.Drawing.Size(88, 15)
        hdd_seri_l.TabIndex = 267
        hdd_seri_l.Text = "-"
        hdd_seri_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hdd_yapı
        '
        hdd_yapı.BackColor = System.Drawing.Color.White
        hdd_yapı.BorderStyle = System.Windows.Forms.BorderStyle.None
        hdd_yapı.Location = New System.Drawing.Point(109, 150)
        hdd_yapı.Name = "hdd_yapı"
        hdd_yapı.ReadOnly = True
        hdd_yapı.Size = New System.Drawing.Size(200, 16)
        hdd_yapı.TabIndex = 266
        hdd_yapı.TabStop = False
        hdd_yapı.Text = "-"
        '
        'hdd_performans
        '
        hdd_performans.BackColor = System.Drawing.Color.White
        hdd_performans.BorderStyle = System.Windows.Forms.BorderStyle.None
        hdd_performans.Location = New System.Drawing.Point(109, 171)
        hdd_performans.Name = "hdd_performans"
        hdd_performans.ReadOnly = True
        hdd_performans.Size = New System.Drawing.Size(200, 16)
        hdd_performans.TabIndex = 263
        hdd_performans.TabStop = False
        hdd_performans.Text = "-"
        '
        'hdd_yapı_l
        '
        hdd_yapı_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        hdd_yapı_l.Location = New System.Drawing.Point(7, 150)
        hdd_yapı_l.Name = "hdd_yapı_l"
        hdd_yapı_l.Size = New System.Drawing.Size(88, 15)
        hdd_yapı_l.TabIndex = 264
        hdd_yapı_l.Text = "-"
        '
        'hdd_10
        '
        hdd_10.AutoSize = True
        hdd_10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        hdd_10.Location = New System.Drawing.Point(97, 191)
        hdd_10.Name = "hdd_10"
        hdd_10.Size = New System.Drawing.Size(10, 15)
        hdd_10.TabIndex = 265
        hdd_10.Text = ":"
        '
        'hdd_09
        '
        hdd_09.AutoSize = True
        hdd_09.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        hdd_09.Location = New System.Drawing.Point(97, 170)
        hdd_09.Name = "hdd_09"
        hdd_09.Size = New System.Drawing.Size(10, 15)
        hdd_09.TabIndex = 262
        hdd_09.Text = ":"
        hdd_09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hdd_performans_l
        '
        hdd_performans_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        hdd_performans_l.Location = New System.Drawing.Point(7, 171)
        hdd_performans_l.Name = "hdd_performans_l"
        hdd_performans_l.Size = New System.Drawing.Size(88, 15)
        hdd_performans_l.TabIndex = 261
    End Sub

End Class
