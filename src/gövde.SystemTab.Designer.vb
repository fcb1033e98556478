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
        vga_gpu_g.Controls.Add(VideoGpuMax)
        vga_gpu_g.Controls.Add(VideoGpuMaxCaption)
        vga_gpu_g.Controls.Add(VideoGpuMaxLabel)
        vga_gpu_g.Controls.Add(VideoGpuOverclock)
        vga_gpu_g.Controls.Add(VideoGpuOverclockCaption)
        vga_gpu_g.Controls.Add(VideoGpuOverclockLabel)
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
        'VideoGpuMax
        '
        VideoGpuMax.BackColor = System.Drawing.Color.White
        VideoGpuMax.BorderStyle = System.Windows.Forms.BorderStyle.None
        VideoGpuMax.Location = New System.Drawing.Point(110, 24)
        VideoGpuMax.Name = "VideoGpuMax"
        VideoGpuMax.ReadOnly = True
        VideoGpuMax.Size = New System.Drawing.Size(89, 16)
        VideoGpuMax.TabIndex = 260
        VideoGpuMax.TabStop = False
        VideoGpuMax.Text = "-"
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
        'VideoGpuMaxLabel
        '
        VideoGpuMaxLabel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        VideoGpuMaxLabel.Location = New System.Drawing.Point(8, 24)
        VideoGpuMaxLabel.Name = "VideoGpuMaxLabel"
        VideoGpuMaxLabel.Size = New System.Drawing.Size(88, 15)
        VideoGpuMaxLabel.TabIndex = 258
        VideoGpuMaxLabel.Text = "-"
        VideoGpuMaxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VideoGpuOverclock
        '
        VideoGpuOverclock.BackColor = System.Drawing.Color.White
        VideoGpuOverclock.BorderStyle = System.Windows.Forms.BorderStyle.None
        VideoGpuOverclock.ForeColor = System.Drawing.SystemColors.HotTrack
        VideoGpuOverclock.Location = New System.Drawing.Point(110, 66)
        VideoGpuOverclock.Name = "VideoGpuOverclock"
        VideoGpuOverclock.ReadOnly = True
        VideoGpuOverclock.Size = New System.Drawing.Size(89, 16)
        VideoGpuOverclock.TabIndex = 66
        VideoGpuOverclock.TabStop = False
        VideoGpuOverclock.Text = "-"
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
        'VideoGpuOverclockLabel
        '
        VideoGpuOverclockLabel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        VideoGpuOverclockLabel.Location = New System.Drawing.Point(8, 66)
        VideoGpuOverclockLabel.Name = "VideoGpuOverclockLabel"
        VideoGpuOverclockLabel.Size = New System.Drawing.Size(89, 15)
        VideoGpuOverclockLabel.TabIndex = 33
        VideoGpuOverclockLabel.Text = "-"
        VideoGpuOverclockLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Vga01Label
        '
        Vga01Label.AutoSize = True
        Vga01Label.Location = New System.Drawing.Point(26, 100)
        Vga01Label.Name = "Vga01Label"
        Vga01Label.Size = New System.Drawing.Size(40, 15)
        Vga01Label.TabIndex = 190
        Vga01Label.Text = "VGA #"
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
        'VgaUpButton
        '
        VgaUpButton.Cursor = System.Windows.Forms.Cursors.Hand
        VgaUpButton.Enabled = False
        VgaUpButton.Location = New System.Drawing.Point(31, 119)
        VgaUpButton.Name = "VgaUpButton"
        VgaUpButton.Size = New System.Drawing.Size(16, 16)
        VgaUpButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        VgaUpButton.TabIndex = 187
        VgaUpButton.TabStop = False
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
        tab_system.Controls.Add(OddGroup)
        tab_system.Controls.Add(win_sp)
        tab_system.Controls.Add(win_sürüm)
        tab_system.Controls.Add(win_ad)
        tab_system.Controls.Add(mbo_logo)
        tab_system.Controls.Add(MotherboardFan)
        tab_system.Controls.Add(MotherboardFanLabel)
        tab_system.Controls.Add(MotherboardLabel12)
        tab_system.Controls.Add(mbo_ısı)
        tab_system.Controls.Add(mbo_ısı_l)
        tab_system.Controls.Add(MotherboardLabel11)
        tab_system.Controls.Add(MotherboardStandby5V)
        tab_system.Controls.Add(MotherboardStandby5VLabel)
        tab_system.Controls.Add(MotherboardLabel10)
        tab_system.Controls.Add(MotherboardVoltage5V)
        tab_system.Controls.Add(MotherboardVoltage5VLabel)
        tab_system.Controls.Add(MotherboardLabel09)
        tab_system.Controls.Add(MotherboardVoltage3V)
        tab_system.Controls.Add(MotherboardVoltage3VLabel)
        tab_system.Controls.Add(MotherboardLabel08)
        tab_system.Controls.Add(MotherboardVoltage12V)
        tab_system.Controls.Add(MotherboardVoltage12VLabel)
        tab_system.Controls.Add(MotherboardLabel07)
        tab_system.Controls.Add(mbo_slot)
        tab_system.Controls.Add(mbo_güney)
        tab_system.Controls.Add(mbo_kuzey)
        tab_system.Controls.Add(mbo_bios)
        tab_system.Controls.Add(MotherboardValue6Label)
        tab_system.Controls.Add(EthernetGroup)
        tab_system.Controls.Add(MotherboardValue5Label)
        tab_system.Controls.Add(hdd_g)
        tab_system.Controls.Add(MotherboardValue4Label)
        tab_system.Controls.Add(mbo_bios_l)
        tab_system.Controls.Add(mbo_slot_l)
        tab_system.Controls.Add(mbo_model)
        tab_system.Controls.Add(mbo_güney_l)
        tab_system.Controls.Add(mbo_üretici_l)
        tab_system.Controls.Add(mbo_kuzey_l)
        tab_system.Controls.Add(MotherboardLabel13)
        tab_system.Controls.Add(mbo_model_l)
        tab_system.Controls.Add(mbo_üretici)
        tab_system.Controls.Add(MotherboardLabel01)
        tab_system.Controls.Add(MotherboardValue2Label)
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
        'OddGroup
        '
        OddGroup.Controls.Add(OddLabel01)
        OddGroup.Controls.Add(odd_index)
        OddGroup.Controls.Add(odd_down)
        OddGroup.Controls.Add(OddUpButton)
        OddGroup.Controls.Add(odd_tür)
        OddGroup.Controls.Add(odd_model)
        OddGroup.Controls.Add(OpticalDriveCaptionThree)
        OddGroup.Controls.Add(OpticalDriveCaptionTwo)
        OddGroup.Controls.Add(odd_model_l)
        OddGroup.Controls.Add(odd_tür_l)
        OddGroup.Location = New System.Drawing.Point(333, 143)
        OddGroup.Name = "OddGroup"
        OddGroup.Size = New System.Drawing.Size(313, 92)
        OddGroup.TabIndex = 255
        OddGroup.TabStop = False
        '
        'OddLabel01
        '
        OddLabel01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        OddLabel01.AutoSize = True
        OddLabel01.Location = New System.Drawing.Point(57, 70)
        OddLabel01.Name = "OddLabel01"
        OddLabel01.Size = New System.Drawing.Size(14, 15)
        OddLabel01.TabIndex = 61
        OddLabel01.Text = "#"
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
        'OddUpButton
        '
        OddUpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        OddUpButton.Cursor = System.Windows.Forms.Cursors.Hand
        OddUpButton.Enabled = False
        OddUpButton.Location = New System.Drawing.Point(13, 73)
        OddUpButton.Name = "OddUpButton"
        OddUpButton.Size = New System.Drawing.Size(16, 16)
        OddUpButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        OddUpButton.TabIndex = 57
        OddUpButton.TabStop = False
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
        'OpticalDriveCaptionThree
        '
        OpticalDriveCaptionThree.AutoSize = True
        OpticalDriveCaptionThree.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        OpticalDriveCaptionThree.Location = New System.Drawing.Point(97, 45)
        OpticalDriveCaptionThree.Name = "OpticalDriveCaptionThree"
        OpticalDriveCaptionThree.Size = New System.Drawing.Size(10, 15)
        OpticalDriveCaptionThree.TabIndex = 36
        OpticalDriveCaptionThree.Text = ":"
        OpticalDriveCaptionThree.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OpticalDriveCaptionTwo
        '
        OpticalDriveCaptionTwo.AutoSize = True
        OpticalDriveCaptionTwo.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        OpticalDriveCaptionTwo.Location = New System.Drawing.Point(97, 24)
        OpticalDriveCaptionTwo.Name = "OpticalDriveCaptionTwo"
        OpticalDriveCaptionTwo.Size = New System.Drawing.Size(10, 15)
        OpticalDriveCaptionTwo.TabIndex = 34
        OpticalDriveCaptionTwo.Text = ":"
        OpticalDriveCaptionTwo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'MotherboardFan
        '
        MotherboardFan.BackColor = System.Drawing.Color.White
        MotherboardFan.BorderStyle = System.Windows.Forms.BorderStyle.None
        MotherboardFan.ForeColor = System.Drawing.SystemColors.HotTrack
        MotherboardFan.Location = New System.Drawing.Point(411, 119)
        MotherboardFan.Name = "MotherboardFan"
        MotherboardFan.ReadOnly = True
        MotherboardFan.Size = New System.Drawing.Size(55, 16)
        MotherboardFan.TabIndex = 251
        MotherboardFan.TabStop = False
        MotherboardFan.Text = "-"
        '
        'MotherboardFanLabel
        '
        MotherboardFanLabel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MotherboardFanLabel.Location = New System.Drawing.Point(301, 119)
        MotherboardFanLabel.Name = "MotherboardFanLabel"
        MotherboardFanLabel.Size = New System.Drawing.Size(93, 15)
        MotherboardFanLabel.TabIndex = 249
        MotherboardFanLabel.Text = "-"
        '
        'MotherboardLabel12
        '
        MotherboardLabel12.AutoSize = True
        MotherboardLabel12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MotherboardLabel12.Location = New System.Drawing.Point(400, 119)
        MotherboardLabel12.Name = "MotherboardLabel12"
        MotherboardLabel12.Size = New System.Drawing.Size(10, 15)
        MotherboardLabel12.TabIndex = 250
        MotherboardLabel12.Text = ":"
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
        'MotherboardLabel11
        '
        MotherboardLabel11.AutoSize = True
        MotherboardLabel11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MotherboardLabel11.Location = New System.Drawing.Point(400, 98)
        MotherboardLabel11.Name = "MotherboardLabel11"
        MotherboardLabel11.Size = New System.Drawing.Size(10, 15)
        MotherboardLabel11.TabIndex = 247
        MotherboardLabel11.Text = ":"
        '
        'MotherboardStandby5V
        '
        MotherboardStandby5V.BackColor = System.Drawing.Color.White
        MotherboardStandby5V.BorderStyle = System.Windows.Forms.BorderStyle.None
        MotherboardStandby5V.ForeColor = System.Drawing.SystemColors.HotTrack
        MotherboardStandby5V.Location = New System.Drawing.Point(411, 77)
        MotherboardStandby5V.Name = "MotherboardStandby5V"
        MotherboardStandby5V.ReadOnly = True
        MotherboardStandby5V.Size = New System.Drawing.Size(55, 16)
        MotherboardStandby5V.TabIndex = 245
        MotherboardStandby5V.TabStop = False
        MotherboardStandby5V.Text = "-"
        '
        'MotherboardStandby5VLabel
        '
        MotherboardStandby5VLabel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MotherboardStandby5VLabel.Location = New System.Drawing.Point(301, 77)
        MotherboardStandby5VLabel.Name = "MotherboardStandby5VLabel"
        MotherboardStandby5VLabel.Size = New System.Drawing.Size(93, 15)
        MotherboardStandby5VLabel.TabIndex = 243
        MotherboardStandby5VLabel.Text = "-"
        '
        'MotherboardLabel10
        '
        MotherboardLabel10.AutoSize = True
        MotherboardLabel10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MotherboardLabel10.Location = New System.Drawing.Point(400, 77)
        MotherboardLabel10.Name = "MotherboardLabel10"
        MotherboardLabel10.Size = New System.Drawing.Size(10, 15)
        MotherboardLabel10.TabIndex = 244
        MotherboardLabel10.Text = ":"
        '
        'MotherboardVoltage5V
        '
        MotherboardVoltage5V.BackColor = System.Drawing.Color.White
        MotherboardVoltage5V.BorderStyle = System.Windows.Forms.BorderStyle.None
        MotherboardVoltage5V.ForeColor = System.Drawing.SystemColors.HotTrack
        MotherboardVoltage5V.Location = New System.Drawing.Point(411, 56)
        MotherboardVoltage5V.Name = "MotherboardVoltage5V"
        MotherboardVoltage5V.ReadOnly = True
        MotherboardVoltage5V.Size = New System.Drawing.Size(55, 16)
        MotherboardVoltage5V.TabIndex = 242
        MotherboardVoltage5V.TabStop = False
        MotherboardVoltage5V.Text = "-"
        '
        'MotherboardVoltage5VLabel
        '
        MotherboardVoltage5VLabel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MotherboardVoltage5VLabel.Location = New System.Drawing.Point(301, 56)
        MotherboardVoltage5VLabel.Name = "MotherboardVoltage5VLabel"
        MotherboardVoltage5VLabel.Size = New System.Drawing.Size(93, 15)
        MotherboardVoltage5VLabel.TabIndex = 240
        MotherboardVoltage5VLabel.Text = "-"
        '
        'MotherboardLabel09
        '
        MotherboardLabel09.AutoSize = True
        MotherboardLabel09.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MotherboardLabel09.Location = New System.Drawing.Point(400, 56)
        MotherboardLabel09.Name = "MotherboardLabel09"
        MotherboardLabel09.Size = New System.Drawing.Size(10, 15)
        MotherboardLabel09.TabIndex = 241
        MotherboardLabel09.Text = ":"
        '
        'MotherboardVoltage3V
        '
        MotherboardVoltage3V.BackColor = System.Drawing.Color.White
        MotherboardVoltage3V.BorderStyle = System.Windows.Forms.BorderStyle.None
        MotherboardVoltage3V.ForeColor = System.Drawing.SystemColors.HotTrack
        MotherboardVoltage3V.Location = New System.Drawing.Point(411, 35)
        MotherboardVoltage3V.Name = "MotherboardVoltage3V"
        MotherboardVoltage3V.ReadOnly = True
        MotherboardVoltage3V.Size = New System.Drawing.Size(55, 16)
        MotherboardVoltage3V.TabIndex = 239
        MotherboardVoltage3V.TabStop = False
        MotherboardVoltage3V.Text = "-"
        '
        'MotherboardVoltage3VLabel
        '
        MotherboardVoltage3VLabel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MotherboardVoltage3VLabel.Location = New System.Drawing.Point(301, 35)
        MotherboardVoltage3VLabel.Name = "MotherboardVoltage3VLabel"
        MotherboardVoltage3VLabel.Size = New System.Drawing.Size(93, 15)
        MotherboardVoltage3VLabel.TabIndex = 237
        MotherboardVoltage3VLabel.Text = "-"
        '
        'MotherboardLabel08
        '
        MotherboardLabel08.AutoSize = True
        MotherboardLabel08.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MotherboardLabel08.Location = New System.Drawing.Point(400, 35)
        MotherboardLabel08.Name = "MotherboardLabel08"
        MotherboardLabel08.Size = New System.Drawing.Size(10, 15)
        MotherboardLabel08.TabIndex = 238
        MotherboardLabel08.Text = ":"
        '
        'MotherboardVoltage12V
        '
        MotherboardVoltage12V.BackColor = System.Drawing.Color.White
        MotherboardVoltage12V.BorderStyle = System.Windows.Forms.BorderStyle.None
        MotherboardVoltage12V.ForeColor = System.Drawing.SystemColors.HotTrack
        MotherboardVoltage12V.Location = New System.Drawing.Point(411, 14)
        MotherboardVoltage12V.Name = "MotherboardVoltage12V"
        MotherboardVoltage12V.ReadOnly = True
        MotherboardVoltage12V.Size = New System.Drawing.Size(55, 16)
        MotherboardVoltage12V.TabIndex = 236
        MotherboardVoltage12V.TabStop = False
        MotherboardVoltage12V.Text = "-"
        '
        'MotherboardVoltage12VLabel
        '
        MotherboardVoltage12VLabel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MotherboardVoltage12VLabel.Location = New System.Drawing.Point(301, 14)
        MotherboardVoltage12VLabel.Name = "MotherboardVoltage12VLabel"
        MotherboardVoltage12VLabel.Size = New System.Drawing.Size(93, 15)
        MotherboardVoltage12VLabel.TabIndex = 234
        MotherboardVoltage12VLabel.Text = "-"
        '
        'MotherboardLabel07
        '
        MotherboardLabel07.AutoSize = True
        MotherboardLabel07.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MotherboardLabel07.Location = New System.Drawing.Point(400, 14)
        MotherboardLabel07.Name = "MotherboardLabel07"
        MotherboardLabel07.Size = New System.Drawing.Size(10, 15)
        MotherboardLabel07.TabIndex = 235
        MotherboardLabel07.Text = ":"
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
        'MotherboardValue6Label
        '
        MotherboardValue6Label.AutoSize = True
        MotherboardValue6Label.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MotherboardValue6Label.Location = New System.Drawing.Point(101, 119)
        MotherboardValue6Label.Name = "MotherboardValue6Label"
        MotherboardValue6Label.Size = New System.Drawing.Size(10, 15)
        MotherboardValue6Label.TabIndex = 70
        MotherboardValue6Label.Text = ":"
        MotherboardValue6Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EthernetGroup
        '
        EthernetGroup.Controls.Add(eth_ortak)
        EthernetGroup.Controls.Add(EthernetLabel04)
        EthernetGroup.Controls.Add(EthernetLabel01)
        EthernetGroup.Controls.Add(eth_index)
        EthernetGroup.Controls.Add(eth_down)
        EthernetGroup.Controls.Add(EthUpButton)
        EthernetGroup.Controls.Add(eth_mac)
        EthernetGroup.Controls.Add(eth_tür)
        EthernetGroup.Controls.Add(eth_model)
        EthernetGroup.Controls.Add(EthernetLabel05)
        EthernetGroup.Controls.Add(EthernetLabel03)
        EthernetGroup.Controls.Add(EthernetLabel02)
        EthernetGroup.Controls.Add(eth_mac_l)
        EthernetGroup.Controls.Add(eth_model_l)
        EthernetGroup.Controls.Add(eth_tür_l)
        EthernetGroup.Controls.Add(eth_hız_l)
        EthernetGroup.Controls.Add(eth_seri_l)
        EthernetGroup.Location = New System.Drawing.Point(333, 243)
        EthernetGroup.Name = "EthernetGroup"
        EthernetGroup.Size = New System.Drawing.Size(313, 133)
        EthernetGroup.TabIndex = 187
        EthernetGroup.TabStop = False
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
        'EthernetLabel04
        '
        EthernetLabel04.AutoSize = True
        EthernetLabel04.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EthernetLabel04.Location = New System.Drawing.Point(97, 66)
        EthernetLabel04.Name = "EthernetLabel04"
        EthernetLabel04.Size = New System.Drawing.Size(10, 15)
        EthernetLabel04.TabIndex = 53
        EthernetLabel04.Text = ":"
        EthernetLabel04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EthernetLabel01
        '
        EthernetLabel01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        EthernetLabel01.AutoSize = True
        EthernetLabel01.Location = New System.Drawing.Point(57, 111)
        EthernetLabel01.Name = "EthernetLabel01"
        EthernetLabel01.Size = New System.Drawing.Size(14, 15)
        EthernetLabel01.TabIndex = 61
        EthernetLabel01.Text = "#"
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
        'EthUpButton
        '
        EthUpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        EthUpButton.Cursor = System.Windows.Forms.Cursors.Hand
        EthUpButton.Enabled = False
        EthUpButton.Location = New System.Drawing.Point(13, 114)
        EthUpButton.Name = "EthUpButton"
        EthUpButton.Size = New System.Drawing.Size(16, 16)
        EthUpButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        EthUpButton.TabIndex = 57
        EthUpButton.TabStop = False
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
        'EthernetLabel05
        '
        EthernetLabel05.AutoSize = True
        EthernetLabel05.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EthernetLabel05.Location = New System.Drawing.Point(97, 87)
        EthernetLabel05.Name = "EthernetLabel05"
        EthernetLabel05.Size = New System.Drawing.Size(10, 15)
        EthernetLabel05.TabIndex = 38
        EthernetLabel05.Text = ":"
        EthernetLabel05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EthernetLabel03
        '
        EthernetLabel03.AutoSize = True
        EthernetLabel03.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EthernetLabel03.Location = New System.Drawing.Point(97, 45)
        EthernetLabel03.Name = "EthernetLabel03"
        EthernetLabel03.Size = New System.Drawing.Size(10, 15)
        EthernetLabel03.TabIndex = 36
        EthernetLabel03.Text = ":"
        EthernetLabel03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EthernetLabel02
        '
        EthernetLabel02.AutoSize = True
        EthernetLabel02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EthernetLabel02.Location = New System.Drawing.Point(97, 24)
        EthernetLabel02.Name = "EthernetLabel02"
        EthernetLabel02.Size = New System.Drawing.Size(10, 15)
        EthernetLabel02.TabIndex = 34
        EthernetLabel02.Text = ":"
        EthernetLabel02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'MotherboardValue5Label
        '
        MotherboardValue5Label.AutoSize = True
        MotherboardValue5Label.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MotherboardValue5Label.Location = New System.Drawing.Point(101, 98)
        MotherboardValue5Label.Name = "MotherboardValue5Label"
        MotherboardValue5Label.Size = New System.Drawing.Size(10, 15)
        MotherboardValue5Label.TabIndex = 46
        MotherboardValue5Label.Text = ":"
        MotherboardValue5Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        hdd_g.Controls.Add(HddLabel10)
        hdd_g.Controls.Add(HddLabel09)
        hdd_g.Controls.Add(hdd_performans_l)
        hdd_g.Controls.Add(hdd_üretici)
        hdd_g.Controls.Add(HddLabel02)
        hdd_g.Controls.Add(hdd_üretici_l)
        hdd_g.Controls.Add(hdd_ısı)
        hdd_g.Controls.Add(hdd_boyut)
        hdd_g.Controls.Add(hdd_ısı_l)
        hdd_g.Controls.Add(HddLabel08)
        hdd_g.Controls.Add(HddFirmware)
        hdd_g.Controls.Add(hdd_tür)
        hdd_g.Controls.Add(hdd_model)
        hdd_g.Controls.Add(HddLabel01)
        hdd_g.Controls.Add(hdd_index)
        hdd_g.Controls.Add(hdd_down)
        hdd_g.Controls.Add(HddUpButton)
        hdd_g.Controls.Add(hdd_07)
        hdd_g.Controls.Add(HddValue6Label)
        hdd_g.Controls.Add(HddValue5Label)
        hdd_g.Controls.Add(HddLabel04)
        hdd_g.Controls.Add(hdd_boyut_l)
        hdd_g.Controls.Add(HddFirmwareLabel)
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
        'HddLabel10
        '
        HddLabel10.AutoSize = True
        HddLabel10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        HddLabel10.Location = New System.Drawing.Point(97, 191)
        HddLabel10.Name = "HddLabel10"
        HddLabel10.Size = New System.Drawing.Size(10, 15)
        HddLabel10.TabIndex = 265
        HddLabel10.Text = ":"
        '
        'HddLabel09
        '
        HddLabel09.AutoSize = True
        HddLabel09.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        HddLabel09.Location = New System.Drawing.Point(97, 170)
        HddLabel09.Name = "HddLabel09"
        HddLabel09.Size = New System.Drawing.Size(10, 15)
        HddLabel09.TabIndex = 262
        HddLabel09.Text = ":"
        HddLabel09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
