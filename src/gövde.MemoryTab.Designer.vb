Partial Class gövde
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'cpu_core
        '
        Me.cpu_core.Location = New System.Drawing.Point(11, 164)
        Me.cpu_core.Name = "cpu_core"
        Me.cpu_core.Size = New System.Drawing.Size(405, 209)
        Me.cpu_core.SmallImageList = Me.image_midi
        Me.cpu_core.TabIndex = 128
        Me.cpu_core.UseCompatibleStateImageBehavior = False
        Me.cpu_core.View = System.Windows.Forms.View.Details
        '
        'cpu_çekirdek_c
        '
        Me.cpu_çekirdek_c.Text = "-"
        Me.cpu_çekirdek_c.Width = 106
        '
        'cpu_hız_c
        '
        Me.cpu_hız_c.Text = "-"
        Me.cpu_hız_c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cpu_hız_c.Width = 105
        '
        'cpu_kullanım_c
        '
        Me.cpu_kullanım_c.Text = "-"
        Me.cpu_kullanım_c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cpu_kullanım_c.Width = 70
        '
        'cpu_ısı_c
        '
        Me.cpu_ısı_c.Text = "-"
        Me.cpu_ısı_c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cpu_thread_c
        '
        Me.cpu_thread_c.Text = "-"
        Me.cpu_thread_c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'image_midi
        '
        Me.image_midi.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.image_midi.ImageSize = New System.Drawing.Size(22, 21)
        Me.image_midi.TransparentColor = System.Drawing.Color.Transparent
        '
        'cpu_komut
        '
        Me.cpu_komut.BackColor = System.Drawing.Color.White
        Me.cpu_komut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cpu_komut.Location = New System.Drawing.Point(189, 133)
        Me.cpu_komut.Name = "cpu_komut"
        Me.cpu_komut.ReadOnly = True
        Me.cpu_komut.Size = New System.Drawing.Size(451, 16)
        Me.cpu_komut.TabIndex = 216
        Me.cpu_komut.TabStop = False
        Me.cpu_komut.Text = "-"
        '
        'cpu_fsb_l
        '
        Me.cpu_fsb_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_fsb_l.Location = New System.Drawing.Point(428, 281)
        Me.cpu_fsb_l.Name = "cpu_fsb_l"
        Me.cpu_fsb_l.Size = New System.Drawing.Size(93, 15)
        Me.cpu_fsb_l.TabIndex = 129
        Me.cpu_fsb_l.Text = "-"
        '
        'cpu_htlink
        '
        Me.cpu_htlink.Enabled = False
        Me.cpu_htlink.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_htlink.Location = New System.Drawing.Point(428, 282)
        Me.cpu_htlink.Name = "cpu_htlink"
        Me.cpu_htlink.Size = New System.Drawing.Size(93, 15)
        Me.cpu_htlink.TabIndex = 230
        Me.cpu_htlink.Text = "-"
        Me.cpu_htlink.UseWaitCursor = True
        '
        'cpu_qpi
        '
        Me.cpu_qpi.Enabled = False
        Me.cpu_qpi.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_qpi.Location = New System.Drawing.Point(428, 282)
        Me.cpu_qpi.Name = "cpu_qpi"
        Me.cpu_qpi.Size = New System.Drawing.Size(93, 15)
        Me.cpu_qpi.TabIndex = 229
        Me.cpu_qpi.Text = "-"
        '
        'tab_ram
        '
        Me.tab_ram.BackColor = System.Drawing.Color.White
        Me.tab_ram.Controls.Add(Me.ram_gl)
        Me.tab_ram.Controls.Add(Me.ram_g)
        Me.tab_ram.Controls.Add(Me.ram_spd_g)
        Me.tab_ram.Location = New System.Drawing.Point(4, 34)
        Me.tab_ram.Name = "tab_ram"
        Me.tab_ram.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_ram.Size = New System.Drawing.Size(658, 384)
        Me.tab_ram.TabIndex = 1
        '
        'ram_gl
        '
        Me.ram_gl.Controls.Add(Me.ram_cr)
        Me.ram_gl.Controls.Add(Me.ram_cl_l)
        Me.ram_gl.Controls.Add(Me.ram_rcd_l)
        Me.ram_gl.Controls.Add(Me.ram_cr_l)
        Me.ram_gl.Controls.Add(Me.ram_rc)
        Me.ram_gl.Controls.Add(Me.ram_15)
        Me.ram_gl.Controls.Add(Me.ram_10)
        Me.ram_gl.Controls.Add(Me.ram_rp_l)
        Me.ram_gl.Controls.Add(Me.ram_12)
        Me.ram_gl.Controls.Add(Me.ram_cl)
        Me.ram_gl.Controls.Add(Me.ram_ras)
        Me.ram_gl.Controls.Add(Me.ram_ras_l)
        Me.ram_gl.Controls.Add(Me.ram_14)
        Me.ram_gl.Controls.Add(Me.ram_11)
        Me.ram_gl.Controls.Add(Me.ram_rcd)
        Me.ram_gl.Controls.Add(Me.ram_rc_l)
        Me.ram_gl.Controls.Add(Me.ram_rp)
        Me.ram_gl.Controls.Add(Me.ram_13)
        Me.ram_gl.Location = New System.Drawing.Point(10, 230)
        Me.ram_gl.Name = "ram_gl"
        Me.ram_gl.Size = New System.Drawing.Size(206, 146)
        Me.ram_gl.TabIndex = 179
        Me.ram_gl.TabStop = False
        '
        'ram_cr
        '
        Me.ram_cr.BackColor = System.Drawing.Color.White
        Me.ram_cr.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_cr.Location = New System.Drawing.Point(159, 123)
        Me.ram_cr.Name = "ram_cr"
        Me.ram_cr.ReadOnly = True
        Me.ram_cr.Size = New System.Drawing.Size(45, 16)
        Me.ram_cr.TabIndex = 200
        Me.ram_cr.TabStop = False
        Me.ram_cr.Text = "-"
        '
        'ram_cl_l
        '
        Me.ram_cl_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_cl_l.Location = New System.Drawing.Point(7, 18)
        Me.ram_cl_l.Name = "ram_cl_l"
        Me.ram_cl_l.Size = New System.Drawing.Size(138, 15)
        Me.ram_cl_l.TabIndex = 155
        Me.ram_cl_l.Text = "-"
        '
        'ram_rcd_l
        '
        Me.ram_rcd_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_rcd_l.Location = New System.Drawing.Point(7, 39)
        Me.ram_rcd_l.Name = "ram_rcd_l"
        Me.ram_rcd_l.Size = New System.Drawing.Size(138, 15)
        Me.ram_rcd_l.TabIndex = 157
        Me.ram_rcd_l.Text = "-"
        '
        'ram_cr_l
        '
        Me.ram_cr_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_cr_l.Location = New System.Drawing.Point(7, 123)
        Me.ram_cr_l.Name = "ram_cr_l"
        Me.ram_cr_l.Size = New System.Drawing.Size(138, 15)
        Me.ram_cr_l.TabIndex = 164
        Me.ram_cr_l.Text = "-"
        '
        'ram_rc
        '
        Me.ram_rc.BackColor = System.Drawing.Color.White
        Me.ram_rc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_rc.Location = New System.Drawing.Point(159, 102)
        Me.ram_rc.Name = "ram_rc"
        Me.ram_rc.ReadOnly = True
        Me.ram_rc.Size = New System.Drawing.Size(45, 16)
        Me.ram_rc.TabIndex = 199
        Me.ram_rc.TabStop = False
        Me.ram_rc.Text = "-"
        '
        'ram_15
        '
        Me.ram_15.AutoSize = True
        Me.ram_15.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_15.Location = New System.Drawing.Point(147, 123)
        Me.ram_15.Name = "ram_15"
        Me.ram_15.Size = New System.Drawing.Size(10, 15)
        Me.ram_15.TabIndex = 165
        Me.ram_15.Text = ":"
        '
        'ram_10
        '
        Me.ram_10.AutoSize = True
        Me.ram_10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_10.Location = New System.Drawing.Point(147, 18)
        Me.ram_10.Name = "ram_10"
        Me.ram_10.Size = New System.Drawing.Size(10, 15)
        Me.ram_10.TabIndex = 156
        Me.ram_10.Text = ":"
        '
        'ram_rp_l
        '
        Me.ram_rp_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_rp_l.Location = New System.Drawing.Point(7, 60)
        Me.ram_rp_l.Name = "ram_rp_l"
        Me.ram_rp_l.Size = New System.Drawing.Size(138, 15)
        Me.ram_rp_l.TabIndex = 161
        Me.ram_rp_l.Text = "-"
        '
        'ram_12
        '
        Me.ram_12.AutoSize = True
        Me.ram_12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_12.Location = New System.Drawing.Point(147, 60)
        Me.ram_12.Name = "ram_12"
        Me.ram_12.Size = New System.Drawing.Size(10, 15)
        Me.ram_12.TabIndex = 162
        Me.ram_12.Text = ":"
        '
        'ram_cl
        '
        Me.ram_cl.BackColor = System.Drawing.Color.White
        Me.ram_cl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_cl.Location = New System.Drawing.Point(159, 18)
        Me.ram_cl.Name = "ram_cl"
        Me.ram_cl.ReadOnly = True
        Me.ram_cl.Size = New System.Drawing.Size(45, 16)
        Me.ram_cl.TabIndex = 195
        Me.ram_cl.TabStop = False
        Me.ram_cl.Text = "-"
        '
        'ram_ras
        '
        Me.ram_ras.BackColor = System.Drawing.Color.White
        Me.ram_ras.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_ras.Location = New System.Drawing.Point(159, 81)
        Me.ram_ras.Name = "ram_ras"
        Me.ram_ras.ReadOnly = True
        Me.ram_ras.Size = New System.Drawing.Size(45, 16)
        Me.ram_ras.TabIndex = 198
        Me.ram_ras.TabStop = False
        Me.ram_ras.Text = "-"
        '
        'ram_ras_l
        '
        Me.ram_ras_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_ras_l.Location = New System.Drawing.Point(7, 81)
        Me.ram_ras_l.Name = "ram_ras_l"
        Me.ram_ras_l.Size = New System.Drawing.Size(138, 15)
        Me.ram_ras_l.TabIndex = 170
        Me.ram_ras_l.Text = "-"
        '
        'ram_14
        '
        Me.ram_14.AutoSize = True
        Me.ram_14.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_14.Location = New System.Drawing.Point(147, 102)
        Me.ram_14.Name = "ram_14"
        Me.ram_14.Size = New System.Drawing.Size(10, 15)
        Me.ram_14.TabIndex = 168
        Me.ram_14.Text = ":"
        '
        'ram_11
        '
        Me.ram_11.AutoSize = True
        Me.ram_11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_11.Location = New System.Drawing.Point(147, 39)
        Me.ram_11.Name = "ram_11"
        Me.ram_11.Size = New System.Drawing.Size(10, 15)
        Me.ram_11.TabIndex = 158
        Me.ram_11.Text = ":"
        '
        'ram_rcd
        '
        Me.ram_rcd.BackColor = System.Drawing.Color.White
        Me.ram_rcd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_rcd.Location = New System.Drawing.Point(159, 39)
        Me.ram_rcd.Name = "ram_rcd"
        Me.ram_rcd.ReadOnly = True
        Me.ram_rcd.Size = New System.Drawing.Size(45, 16)
        Me.ram_rcd.TabIndex = 196
        Me.ram_rcd.TabStop = False
        Me.ram_rcd.Text = "-"
        '
        'ram_rc_l
        '
        Me.ram_rc_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_rc_l.Location = New System.Drawing.Point(7, 102)
        Me.ram_rc_l.Name = "ram_rc_l"
        Me.ram_rc_l.Size = New System.Drawing.Size(138, 15)
        Me.ram_rc_l.TabIndex = 167
        Me.ram_rc_l.Text = "-"
        '
        'ram_rp
        '
        Me.ram_rp.BackColor = System.Drawing.Color.White
        Me.ram_rp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_rp.Location = New System.Drawing.Point(159, 60)
        Me.ram_rp.Name = "ram_rp"
        Me.ram_rp.ReadOnly = True
        Me.ram_rp.Size = New System.Drawing.Size(45, 16)
        Me.ram_rp.TabIndex = 197
        Me.ram_rp.TabStop = False
        Me.ram_rp.Text = "-"
        '
        'ram_13
        '
        Me.ram_13.AutoSize = True
        Me.ram_13.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_13.Location = New System.Drawing.Point(147, 81)
        Me.ram_13.Name = "ram_13"
        Me.ram_13.Size = New System.Drawing.Size(10, 15)
        Me.ram_13.TabIndex = 171
        Me.ram_13.Text = ":"
        '
        'ram_g
        '
        Me.ram_g.Controls.Add(Me.ram_performans_i)
        Me.ram_g.Controls.Add(Me.ram_modül)
        Me.ram_g.Controls.Add(Me.ram_slot_s)
        Me.ram_g.Controls.Add(Me.ram_performans)
        Me.ram_g.Controls.Add(Me.ram_performans_l)
        Me.ram_g.Controls.Add(Me.ram_slot)
        Me.ram_g.Controls.Add(Me.ram_voltaj)
        Me.ram_g.Controls.Add(Me.ram_voltaj_l)
        Me.ram_g.Controls.Add(Me.ram_27)
        Me.ram_g.Controls.Add(Me.ram_kullanım)
        Me.ram_g.Controls.Add(Me.ram_oc)
        Me.ram_g.Controls.Add(Me.ram_oran)
        Me.ram_g.Controls.Add(Me.ram_hız)
        Me.ram_g.Controls.Add(Me.ram_tür)
        Me.ram_g.Controls.Add(Me.ram_kanal)
        Me.ram_g.Controls.Add(Me.ram_boyut)
        Me.ram_g.Controls.Add(Me.ram_kullanım_l)
        Me.ram_g.Controls.Add(Me.ram_09)
        Me.ram_g.Controls.Add(Me.ram_oc_l)
        Me.ram_g.Controls.Add(Me.ram_08)
        Me.ram_g.Controls.Add(Me.ram_oran_l)
        Me.ram_g.Controls.Add(Me.ram_07)
        Me.ram_g.Controls.Add(Me.ram_slot_l)
        Me.ram_g.Controls.Add(Me.ram_02)
        Me.ram_g.Controls.Add(Me.ram_boyut_l)
        Me.ram_g.Controls.Add(Me.ram_hız_l)
        Me.ram_g.Controls.Add(Me.ram_tür_l)
        Me.ram_g.Controls.Add(Me.ram_kanal_l)
        Me.ram_g.Controls.Add(Me.ram_01)
        Me.ram_g.Controls.Add(Me.ram_06)
        Me.ram_g.Controls.Add(Me.ram_04)
        Me.ram_g.Controls.Add(Me.ram_05)
        Me.ram_g.Controls.Add(Me.ram_03)
        Me.ram_g.Location = New System.Drawing.Point(10, 10)
        Me.ram_g.Name = "ram_g"
        Me.ram_g.Size = New System.Drawing.Size(206, 221)
        Me.ram_g.TabIndex = 178
        Me.ram_g.TabStop = False
        '
        'ram_performans_i
        '
        Me.ram_performans_i.Cursor = System.Windows.Forms.Cursors.Help
        Me.ram_performans_i.Image = Global.BlackBox.My.Resources.Resources.icon
        Me.ram_performans_i.Location = New System.Drawing.Point(109, 180)
        Me.ram_performans_i.Name = "ram_performans_i"
        Me.ram_performans_i.Size = New System.Drawing.Size(12, 12)
        Me.ram_performans_i.TabIndex = 217
        Me.ram_performans_i.TabStop = False
        Me.ram_performans_i.Tag = "..."
        '
        'ram_modül
        '
        Me.ram_modül.BackColor = System.Drawing.Color.White
        Me.ram_modül.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_modül.Location = New System.Drawing.Point(112, 199)
        Me.ram_modül.Name = "ram_modül"
        Me.ram_modül.ReadOnly = True
        Me.ram_modül.Size = New System.Drawing.Size(10, 16)
        Me.ram_modül.TabIndex = 216
        Me.ram_modül.TabStop = False
        Me.ram_modül.Text = "-"
        '
        'ram_slot_s
        '
        Me.ram_slot_s.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_slot_s.Location = New System.Drawing.Point(123, 199)
        Me.ram_slot_s.Name = "ram_slot_s"
        Me.ram_slot_s.Size = New System.Drawing.Size(10, 16)
        Me.ram_slot_s.TabIndex = 215
        Me.ram_slot_s.Text = "/"
        '
        'ram_performans
        '
        Me.ram_performans.BackColor = System.Drawing.Color.White
        Me.ram_performans.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_performans.Enabled = False
        Me.ram_performans.Location = New System.Drawing.Point(112, 179)
        Me.ram_performans.Name = "ram_performans"
        Me.ram_performans.ReadOnly = True
        Me.ram_performans.Size = New System.Drawing.Size(86, 16)
        Me.ram_performans.TabIndex = 214
        Me.ram_performans.TabStop = False
        Me.ram_performans.Text = "-"
        '
        'ram_performans_l
        '
        Me.ram_performans_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_performans_l.Location = New System.Drawing.Point(8, 179)
        Me.ram_performans_l.Name = "ram_performans_l"
        Me.ram_performans_l.Size = New System.Drawing.Size(91, 15)
        Me.ram_performans_l.TabIndex = 213
        Me.ram_performans_l.Text = "-"
        '
        'ram_slot
        '
        Me.ram_slot.BackColor = System.Drawing.Color.White
        Me.ram_slot.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_slot.Location = New System.Drawing.Point(140, 199)
        Me.ram_slot.Name = "ram_slot"
        Me.ram_slot.ReadOnly = True
        Me.ram_slot.Size = New System.Drawing.Size(10, 16)
        Me.ram_slot.TabIndex = 209
        Me.ram_slot.TabStop = False
        Me.ram_slot.Text = "-"
        '
        'ram_voltaj
        '
        Me.ram_voltaj.BackColor = System.Drawing.Color.White
        Me.ram_voltaj.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_voltaj.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ram_voltaj.Location = New System.Drawing.Point(112, 159)
        Me.ram_voltaj.Name = "ram_voltaj"
        Me.ram_voltaj.ReadOnly = True
        Me.ram_voltaj.Size = New System.Drawing.Size(86, 16)
        Me.ram_voltaj.TabIndex = 212
        Me.ram_voltaj.TabStop = False
        Me.ram_voltaj.Text = "-"
        '
        'ram_voltaj_l
        '
        Me.ram_voltaj_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_voltaj_l.Location = New System.Drawing.Point(8, 159)
        Me.ram_voltaj_l.Name = "ram_voltaj_l"
        Me.ram_voltaj_l.Size = New System.Drawing.Size(91, 15)
        Me.ram_voltaj_l.TabIndex = 211
        Me.ram_voltaj_l.Text = "-"
        '
        'ram_27
        '
        Me.ram_27.AutoSize = True
        Me.ram_27.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_27.Location = New System.Drawing.Point(101, 159)
        Me.ram_27.Name = "ram_27"
        Me.ram_27.Size = New System.Drawing.Size(10, 15)
        Me.ram_27.TabIndex = 210
        Me.ram_27.Text = ":"
        '
        'ram_kullanım
        '
        Me.ram_kullanım.BackColor = System.Drawing.Color.White
        Me.ram_kullanım.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_kullanım.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ram_kullanım.Location = New System.Drawing.Point(112, 139)
        Me.ram_kullanım.Name = "ram_kullanım"
        Me.ram_kullanım.ReadOnly = True
        Me.ram_kullanım.Size = New System.Drawing.Size(86, 16)
        Me.ram_kullanım.TabIndex = 207
        Me.ram_kullanım.TabStop = False
        Me.ram_kullanım.Text = "-"
        '
        'ram_oc
        '
        Me.ram_oc.BackColor = System.Drawing.Color.White
        Me.ram_oc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_oc.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ram_oc.Location = New System.Drawing.Point(112, 119)
        Me.ram_oc.Name = "ram_oc"
        Me.ram_oc.ReadOnly = True
        Me.ram_oc.Size = New System.Drawing.Size(86, 16)
        Me.ram_oc.TabIndex = 206
        Me.ram_oc.TabStop = False
        Me.ram_oc.Text = "-"
        '
        'ram_oran
        '
        Me.ram_oran.BackColor = System.Drawing.Color.White
        Me.ram_oran.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_oran.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ram_oran.Location = New System.Drawing.Point(112, 99)
        Me.ram_oran.Name = "ram_oran"
        Me.ram_oran.ReadOnly = True
        Me.ram_oran.Size = New System.Drawing.Size(86, 16)
        Me.ram_oran.TabIndex = 205
        Me.ram_oran.TabStop = False
        Me.ram_oran.Text = "-"
        '
        'ram_hız
        '
        Me.ram_hız.BackColor = System.Drawing.Color.White
        Me.ram_hız.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_hız.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ram_hız.Location = New System.Drawing.Point(112, 79)
        Me.ram_hız.Name = "ram_hız"
        Me.ram_hız.ReadOnly = True
        Me.ram_hız.Size = New System.Drawing.Size(86, 16)
        Me.ram_hız.TabIndex = 204
        Me.ram_hız.TabStop = False
        Me.ram_hız.Text = "-"
        '
        'ram_tür
        '
        Me.ram_tür.BackColor = System.Drawing.Color.White
        Me.ram_tür.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_tür.Location = New System.Drawing.Point(112, 39)
        Me.ram_tür.Name = "ram_tür"
        Me.ram_tür.ReadOnly = True
        Me.ram_tür.Size = New System.Drawing.Size(86, 16)
        Me.ram_tür.TabIndex = 203
        Me.ram_tür.TabStop = False
        Me.ram_tür.Text = "-"
        '
        'ram_kanal
        '
        Me.ram_kanal.BackColor = System.Drawing.Color.White
        Me.ram_kanal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_kanal.Location = New System.Drawing.Point(112, 59)
        Me.ram_kanal.Name = "ram_kanal"
        Me.ram_kanal.ReadOnly = True
        Me.ram_kanal.Size = New System.Drawing.Size(86, 16)
        Me.ram_kanal.TabIndex = 202
        Me.ram_kanal.TabStop = False
        Me.ram_kanal.Text = "-"
        '
        'ram_boyut
        '
        Me.ram_boyut.BackColor = System.Drawing.Color.White
        Me.ram_boyut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_boyut.Location = New System.Drawing.Point(112, 19)
        Me.ram_boyut.Name = "ram_boyut"
        Me.ram_boyut.ReadOnly = True
        Me.ram_boyut.Size = New System.Drawing.Size(86, 16)
        Me.ram_boyut.TabIndex = 201
        Me.ram_boyut.TabStop = False
        Me.ram_boyut.Text = "-"
        '
        'ram_kullanım_l
        '
        Me.ram_kullanım_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_kullanım_l.Location = New System.Drawing.Point(8, 139)
        Me.ram_kullanım_l.Name = "ram_kullanım_l"
        Me.ram_kullanım_l.Size = New System.Drawing.Size(91, 15)
        Me.ram_kullanım_l.TabIndex = 112
        Me.ram_kullanım_l.Text = "-"
        '
        'ram_09
        '
        Me.ram_09.AutoSize = True
        Me.ram_09.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_09.Location = New System.Drawing.Point(101, 199)
        Me.ram_09.Name = "ram_09"
        Me.ram_09.Size = New System.Drawing.Size(10, 15)
        Me.ram_09.TabIndex = 113
        Me.ram_09.Text = ":"
        '
        'ram_oc_l
        '
        Me.ram_oc_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_oc_l.Location = New System.Drawing.Point(8, 119)
        Me.ram_oc_l.Name = "ram_oc_l"
        Me.ram_oc_l.Size = New System.Drawing.Size(91, 15)
        Me.ram_oc_l.TabIndex = 107
        Me.ram_oc_l.Text = "-"
        '
        'ram_08
        '
        Me.ram_08.AutoSize = True
        Me.ram_08.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_08.Location = New System.Drawing.Point(101, 179)
        Me.ram_08.Name = "ram_08"
        Me.ram_08.Size = New System.Drawing.Size(10, 15)
        Me.ram_08.TabIndex = 108
        Me.ram_08.Text = ":"
        '
        'ram_oran_l
        '
        Me.ram_oran_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_oran_l.Location = New System.Drawing.Point(8, 99)
        Me.ram_oran_l.Name = "ram_oran_l"
        Me.ram_oran_l.Size = New System.Drawing.Size(91, 15)
        Me.ram_oran_l.TabIndex = 104
        Me.ram_oran_l.Text = "-"
        '
        'ram_07
        '
        Me.ram_07.AutoSize = True
        Me.ram_07.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_07.Location = New System.Drawing.Point(101, 139)
        Me.ram_07.Name = "ram_07"
        Me.ram_07.Size = New System.Drawing.Size(10, 15)
        Me.ram_07.TabIndex = 105
        Me.ram_07.Text = ":"
        '
        'ram_slot_l
        '
        Me.ram_slot_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_slot_l.Location = New System.Drawing.Point(8, 199)
        Me.ram_slot_l.Name = "ram_slot_l"
        Me.ram_slot_l.Size = New System.Drawing.Size(91, 15)
        Me.ram_slot_l.TabIndex = 99
        Me.ram_slot_l.Text = "-"
        '
        'ram_02
        '
        Me.ram_02.AutoSize = True
        Me.ram_02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_02.Location = New System.Drawing.Point(101, 39)
        Me.ram_02.Name = "ram_02"
        Me.ram_02.Size = New System.Drawing.Size(10, 15)
        Me.ram_02.TabIndex = 100
        Me.ram_02.Text = ":"
        '
        'ram_boyut_l
        '
        Me.ram_boyut_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_boyut_l.Location = New System.Drawing.Point(8, 19)
        Me.ram_boyut_l.Name = "ram_boyut_l"
        Me.ram_boyut_l.Size = New System.Drawing.Size(91, 15)
        Me.ram_boyut_l.TabIndex = 78
        Me.ram_boyut_l.Text = "-"
        '
        'ram_hız_l
        '
        Me.ram_hız_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_hız_l.Location = New System.Drawing.Point(8, 79)
        Me.ram_hız_l.Name = "ram_hız_l"
        Me.ram_hız_l.Size = New System.Drawing.Size(91, 15)
        Me.ram_hız_l.TabIndex = 63
        Me.ram_hız_l.Text = "-"
        '
        'ram_tür_l
        '
        Me.ram_tür_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_tür_l.Location = New System.Drawing.Point(8, 39)
        Me.ram_tür_l.Name = "ram_tür_l"
        Me.ram_tür_l.Size = New System.Drawing.Size(91, 15)
        Me.ram_tür_l.TabIndex = 66
        Me.ram_tür_l.Text = "-"
        '
        'ram_kanal_l
        '
        Me.ram_kanal_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_kanal_l.Location = New System.Drawing.Point(8, 59)
        Me.ram_kanal_l.Name = "ram_kanal_l"
        Me.ram_kanal_l.Size = New System.Drawing.Size(91, 15)
        Me.ram_kanal_l.TabIndex = 87
        Me.ram_kanal_l.Text = "-"
        '
        'ram_01
        '
        Me.ram_01.AutoSize = True
        Me.ram_01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_01.Location = New System.Drawing.Point(101, 19)
        Me.ram_01.Name = "ram_01"
        Me.ram_01.Size = New System.Drawing.Size(10, 15)
        Me.ram_01.TabIndex = 93
        Me.ram_01.Text = ":"
        '
        'ram_06
        '
        Me.ram_06.AutoSize = True
        Me.ram_06.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_06.Location = New System.Drawing.Point(101, 119)
        Me.ram_06.Name = "ram_06"
        Me.ram_06.Size = New System.Drawing.Size(10, 15)
        Me.ram_06.TabIndex = 64
        Me.ram_06.Text = ":"
        '
        'ram_04
        '
        Me.ram_04.AutoSize = True
        Me.ram_04.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_04.Location = New System.Drawing.Point(101, 79)
        Me.ram_04.Name = "ram_04"
        Me.ram_04.Size = New System.Drawing.Size(10, 15)
        Me.ram_04.TabIndex = 88
        Me.ram_04.Text = ":"
        '
        'ram_05
        '
        Me.ram_05.AutoSize = True
        Me.ram_05.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_05.Location = New System.Drawing.Point(101, 99)
        Me.ram_05.Name = "ram_05"
        Me.ram_05.Size = New System.Drawing.Size(10, 15)
        Me.ram_05.TabIndex = 67
        Me.ram_05.Text = ":"
        '
        'ram_03
        '
        Me.ram_03.AutoSize = True
        Me.ram_03.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_03.Location = New System.Drawing.Point(101, 59)
        Me.ram_03.Name = "ram_03"
        Me.ram_03.Size = New System.Drawing.Size(10, 15)
        Me.ram_03.TabIndex = 79
        Me.ram_03.Text = ":"
        '
        'ram_spd_g
        '
        Me.ram_spd_g.Controls.Add(Me.ram_dw)
        Me.ram_spd_g.Controls.Add(Me.ram_21)
        Me.ram_spd_g.Controls.Add(Me.ram_dw_l)
        Me.ram_spd_g.Controls.Add(Me.ram_max)
        Me.ram_spd_g.Controls.Add(Me.ram_bant)
        Me.ram_spd_g.Controls.Add(Me.ram_spdtür)
        Me.ram_spd_g.Controls.Add(Me.ram_kapasite)
        Me.ram_spd_g.Controls.Add(Me.ram_seri)
        Me.ram_spd_g.Controls.Add(Me.ram_parti)
        Me.ram_spd_g.Controls.Add(Me.ram_üretim)
        Me.ram_spd_g.Controls.Add(Me.ram_üretici)
        Me.ram_spd_g.Controls.Add(Me.ram_yuva)
        Me.ram_spd_g.Controls.Add(Me.ram_index)
        Me.ram_spd_g.Controls.Add(Me.ram_down)
        Me.ram_spd_g.Controls.Add(Me.ram_up)
        Me.ram_spd_g.Controls.Add(Me.ram_spd)
        Me.ram_spd_g.Controls.Add(Me.ram_seri_l)
        Me.ram_spd_g.Controls.Add(Me.ram_26)
        Me.ram_spd_g.Controls.Add(Me.ram_25)
        Me.ram_spd_g.Controls.Add(Me.ram_parti_l)
        Me.ram_spd_g.Controls.Add(Me.ram_20)
        Me.ram_spd_g.Controls.Add(Me.ram_max_l)
        Me.ram_spd_g.Controls.Add(Me.ram_23)
        Me.ram_spd_g.Controls.Add(Me.ram_üretim_l)
        Me.ram_spd_g.Controls.Add(Me.ram_üretici_l)
        Me.ram_spd_g.Controls.Add(Me.ram_22)
        Me.ram_spd_g.Controls.Add(Me.ram_24)
        Me.ram_spd_g.Controls.Add(Me.ram_18)
        Me.ram_spd_g.Controls.Add(Me.ram_spdtür_l)
        Me.ram_spd_g.Controls.Add(Me.ram_bant_l)
        Me.ram_spd_g.Controls.Add(Me.ram_17)
        Me.ram_spd_g.Controls.Add(Me.ram_kapasite_l)
        Me.ram_spd_g.Controls.Add(Me.ram_yuva_l)
        Me.ram_spd_g.Controls.Add(Me.ram_19)
        Me.ram_spd_g.Controls.Add(Me.ram_16)
        Me.ram_spd_g.Location = New System.Drawing.Point(227, 10)
        Me.ram_spd_g.Name = "ram_spd_g"
        Me.ram_spd_g.Size = New System.Drawing.Size(419, 366)
        Me.ram_spd_g.TabIndex = 177
        Me.ram_spd_g.TabStop = False
        '
        'ram_dw
        '
        Me.ram_dw.BackColor = System.Drawing.Color.White
        Me.ram_dw.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_dw.Location = New System.Drawing.Point(110, 132)
        Me.ram_dw.Name = "ram_dw"
        Me.ram_dw.ReadOnly = True
        Me.ram_dw.Size = New System.Drawing.Size(95, 16)
        Me.ram_dw.TabIndex = 196
        Me.ram_dw.TabStop = False
        Me.ram_dw.Text = "-"
        '
        'ram_21
        '
        Me.ram_21.AutoSize = True
        Me.ram_21.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_21.Location = New System.Drawing.Point(98, 132)
        Me.ram_21.Name = "ram_21"
        Me.ram_21.Size = New System.Drawing.Size(10, 15)
        Me.ram_21.TabIndex = 194
        Me.ram_21.Text = ":"
        '
        'ram_dw_l
        '
        Me.ram_dw_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_dw_l.Location = New System.Drawing.Point(8, 132)
        Me.ram_dw_l.Name = "ram_dw_l"
        Me.ram_dw_l.Size = New System.Drawing.Size(87, 15)
        Me.ram_dw_l.TabIndex = 195
        Me.ram_dw_l.Text = "-"
        '
        'ram_max
        '
        Me.ram_max.BackColor = System.Drawing.Color.White
        Me.ram_max.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_max.Location = New System.Drawing.Point(110, 112)
        Me.ram_max.Name = "ram_max"
        Me.ram_max.ReadOnly = True
        Me.ram_max.Size = New System.Drawing.Size(95, 16)
        Me.ram_max.TabIndex = 193
        Me.ram_max.TabStop = False
        Me.ram_max.Text = "-"
        '
        'ram_bant
        '
        Me.ram_bant.BackColor = System.Drawing.Color.White
        Me.ram_bant.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_bant.Location = New System.Drawing.Point(110, 92)
        Me.ram_bant.Name = "ram_bant"
        Me.ram_bant.ReadOnly = True
        Me.ram_bant.Size = New System.Drawing.Size(95, 16)
        Me.ram_bant.TabIndex = 192
        Me.ram_bant.TabStop = False
        Me.ram_bant.Text = "-"
        '
        'ram_spdtür
        '
        Me.ram_spdtür.BackColor = System.Drawing.Color.White
        Me.ram_spdtür.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_spdtür.Location = New System.Drawing.Point(110, 72)
        Me.ram_spdtür.Name = "ram_spdtür"
        Me.ram_spdtür.ReadOnly = True
        Me.ram_spdtür.Size = New System.Drawing.Size(95, 16)
        Me.ram_spdtür.TabIndex = 191
        Me.ram_spdtür.TabStop = False
        Me.ram_spdtür.Text = "-"
        '
        'ram_kapasite
        '
        Me.ram_kapasite.BackColor = System.Drawing.Color.White
        Me.ram_kapasite.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_kapasite.Location = New System.Drawing.Point(110, 52)
        Me.ram_kapasite.Name = "ram_kapasite"
        Me.ram_kapasite.ReadOnly = True
        Me.ram_kapasite.Size = New System.Drawing.Size(95, 16)
        Me.ram_kapasite.TabIndex = 190
        Me.ram_kapasite.TabStop = False
        Me.ram_kapasite.Text = "-"
        '
        'ram_seri
        '
        Me.ram_seri.BackColor = System.Drawing.Color.White
        Me.ram_seri.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_seri.Location = New System.Drawing.Point(298, 132)
        Me.ram_seri.Name = "ram_seri"
        Me.ram_seri.ReadOnly = True
        Me.ram_seri.Size = New System.Drawing.Size(106, 16)
        Me.ram_seri.TabIndex = 189
        Me.ram_seri.TabStop = False
        Me.ram_seri.Text = "-"
        '
        'ram_parti
        '
        Me.ram_parti.BackColor = System.Drawing.Color.White
        Me.ram_parti.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_parti.Location = New System.Drawing.Point(298, 112)
        Me.ram_parti.Name = "ram_parti"
        Me.ram_parti.ReadOnly = True
        Me.ram_parti.Size = New System.Drawing.Size(106, 16)
        Me.ram_parti.TabIndex = 188
        Me.ram_parti.TabStop = False
        Me.ram_parti.Text = "-"
        '
        'ram_üretim
        '
        Me.ram_üretim.BackColor = System.Drawing.Color.White
        Me.ram_üretim.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_üretim.Location = New System.Drawing.Point(298, 92)
        Me.ram_üretim.Name = "ram_üretim"
        Me.ram_üretim.ReadOnly = True
        Me.ram_üretim.Size = New System.Drawing.Size(106, 16)
        Me.ram_üretim.TabIndex = 187
        Me.ram_üretim.TabStop = False
        Me.ram_üretim.Text = "-"
        '
        'ram_üretici
        '
        Me.ram_üretici.BackColor = System.Drawing.Color.White
        Me.ram_üretici.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_üretici.Location = New System.Drawing.Point(298, 72)
        Me.ram_üretici.Name = "ram_üretici"
        Me.ram_üretici.ReadOnly = True
        Me.ram_üretici.Size = New System.Drawing.Size(106, 16)
        Me.ram_üretici.TabIndex = 186
        Me.ram_üretici.TabStop = False
        Me.ram_üretici.Text = "-"
        '
        'ram_yuva
        '
        Me.ram_yuva.BackColor = System.Drawing.Color.White
        Me.ram_yuva.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ram_yuva.Location = New System.Drawing.Point(298, 52)
        Me.ram_yuva.Name = "ram_yuva"
        Me.ram_yuva.ReadOnly = True
        Me.ram_yuva.Size = New System.Drawing.Size(106, 16)
        Me.ram_yuva.TabIndex = 185
        Me.ram_yuva.TabStop = False
        Me.ram_yuva.Text = "-"
        '
        'ram_index
        '
        Me.ram_index.AutoSize = True
        Me.ram_index.Location = New System.Drawing.Point(93, 26)
        Me.ram_index.Name = "ram_index"
        Me.ram_index.Size = New System.Drawing.Size(13, 15)
        Me.ram_index.TabIndex = 183
        Me.ram_index.Text = "0"
        '
        'ram_down
        '
        Me.ram_down.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ram_down.Enabled = False
        Me.ram_down.Location = New System.Drawing.Point(34, 29)
        Me.ram_down.Name = "ram_down"
        Me.ram_down.Size = New System.Drawing.Size(16, 16)
        Me.ram_down.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ram_down.TabIndex = 182
        Me.ram_down.TabStop = False
        '
        'ram_up
        '
        Me.ram_up.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ram_up.Enabled = False
        Me.ram_up.Location = New System.Drawing.Point(14, 29)
        Me.ram_up.Name = "ram_up"
        Me.ram_up.Size = New System.Drawing.Size(16, 16)
        Me.ram_up.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ram_up.TabIndex = 181
        Me.ram_up.TabStop = False
        '
        'ram_spd
        '
        Me.ram_spd.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ram_hız_c, Me.ram_cl_c, Me.ram_rcd_c, Me.ram_rp_c, Me.ram_ras_c, Me.ram_rc_c, Me.ram_voltaj_c})
        Me.ram_spd.FullRowSelect = True
        Me.ram_spd.GridLines = True
        Me.ram_spd.Location = New System.Drawing.Point(11, 166)
        Me.ram_spd.Name = "ram_spd"
        Me.ram_spd.Size = New System.Drawing.Size(396, 188)
        Me.ram_spd.SmallImageList = Me.image_mini
        Me.ram_spd.TabIndex = 180
        Me.ram_spd.UseCompatibleStateImageBehavior = False
        Me.ram_spd.View = System.Windows.Forms.View.Details
        '
        'ram_hız_c
        '
        Me.ram_hız_c.Text = "-"
        Me.ram_hız_c.Width = 90
        '
        'ram_cl_c
        '
        Me.ram_cl_c.Text = "CL"
        Me.ram_cl_c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ram_cl_c.Width = 50
        '
        'ram_rcd_c
        '
        Me.ram_rcd_c.Text = "tRCD"
        Me.ram_rcd_c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ram_rcd_c.Width = 50
        '
        'ram_rp_c
        '
        Me.ram_rp_c.Text = "tRP"
        Me.ram_rp_c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ram_rp_c.Width = 50
        '
        'ram_ras_c
        '
        Me.ram_ras_c.Text = "tRAS"
        Me.ram_ras_c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ram_ras_c.Width = 50
        '
        'ram_rc_c
        '
        Me.ram_rc_c.Text = "tRC"
        Me.ram_rc_c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ram_rc_c.Width = 50
        '
        'ram_voltaj_c
        '
        Me.ram_voltaj_c.Text = "-"
        Me.ram_voltaj_c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ram_voltaj_c.Width = 52
        '
        'image_mini
        '
        Me.image_mini.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.image_mini.ImageSize = New System.Drawing.Size(22, 19)
        Me.image_mini.TransparentColor = System.Drawing.Color.Transparent
        '
        'ram_seri_l
        '
        Me.ram_seri_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_seri_l.Location = New System.Drawing.Point(209, 132)
        Me.ram_seri_l.Name = "ram_seri_l"
        Me.ram_seri_l.Size = New System.Drawing.Size(79, 15)
        Me.ram_seri_l.TabIndex = 128
        Me.ram_seri_l.Text = "-"
        '
        'ram_26
        '
        Me.ram_26.AutoSize = True
        Me.ram_26.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_26.Location = New System.Drawing.Point(287, 132)
        Me.ram_26.Name = "ram_26"
        Me.ram_26.Size = New System.Drawing.Size(10, 15)
        Me.ram_26.TabIndex = 126
        Me.ram_26.Text = ":"
        '
        'ram_25
        '
        Me.ram_25.AutoSize = True
        Me.ram_25.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_25.Location = New System.Drawing.Point(287, 112)
        Me.ram_25.Name = "ram_25"
        Me.ram_25.Size = New System.Drawing.Size(10, 15)
        Me.ram_25.TabIndex = 123
        Me.ram_25.Text = ":"
        '
        'ram_parti_l
        '
        Me.ram_parti_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_parti_l.Location = New System.Drawing.Point(209, 112)
        Me.ram_parti_l.Name = "ram_parti_l"
        Me.ram_parti_l.Size = New System.Drawing.Size(79, 15)
        Me.ram_parti_l.TabIndex = 119
        Me.ram_parti_l.Text = "-"
        '
        'ram_20
        '
        Me.ram_20.AutoSize = True
        Me.ram_20.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_20.Location = New System.Drawing.Point(98, 112)
        Me.ram_20.Name = "ram_20"
        Me.ram_20.Size = New System.Drawing.Size(10, 15)
        Me.ram_20.TabIndex = 120
        Me.ram_20.Text = ":"
        '
        'ram_max_l
        '
        Me.ram_max_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_max_l.Location = New System.Drawing.Point(8, 112)
        Me.ram_max_l.Name = "ram_max_l"
        Me.ram_max_l.Size = New System.Drawing.Size(87, 15)
        Me.ram_max_l.TabIndex = 122
        Me.ram_max_l.Text = "-"
        '
        'ram_23
        '
        Me.ram_23.AutoSize = True
        Me.ram_23.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_23.Location = New System.Drawing.Point(287, 72)
        Me.ram_23.Name = "ram_23"
        Me.ram_23.Size = New System.Drawing.Size(10, 15)
        Me.ram_23.TabIndex = 117
        Me.ram_23.Text = ":"
        '
        'ram_üretim_l
        '
        Me.ram_üretim_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_üretim_l.Location = New System.Drawing.Point(209, 92)
        Me.ram_üretim_l.Name = "ram_üretim_l"
        Me.ram_üretim_l.Size = New System.Drawing.Size(79, 15)
        Me.ram_üretim_l.TabIndex = 92
        Me.ram_üretim_l.Text = "-"
        '
        'ram_üretici_l
        '
        Me.ram_üretici_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_üretici_l.Location = New System.Drawing.Point(209, 72)
        Me.ram_üretici_l.Name = "ram_üretici_l"
        Me.ram_üretici_l.Size = New System.Drawing.Size(79, 15)
        Me.ram_üretici_l.TabIndex = 98
        Me.ram_üretici_l.Text = "-"
        '
        'ram_22
        '
        Me.ram_22.AutoSize = True
        Me.ram_22.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_22.Location = New System.Drawing.Point(287, 52)
        Me.ram_22.Name = "ram_22"
        Me.ram_22.Size = New System.Drawing.Size(10, 15)
        Me.ram_22.TabIndex = 114
        Me.ram_22.Text = ":"
        '
        'ram_24
        '
        Me.ram_24.AutoSize = True
        Me.ram_24.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_24.Location = New System.Drawing.Point(287, 92)
        Me.ram_24.Name = "ram_24"
        Me.ram_24.Size = New System.Drawing.Size(10, 15)
        Me.ram_24.TabIndex = 111
        Me.ram_24.Text = ":"
        '
        'ram_18
        '
        Me.ram_18.AutoSize = True
        Me.ram_18.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_18.Location = New System.Drawing.Point(98, 72)
        Me.ram_18.Name = "ram_18"
        Me.ram_18.Size = New System.Drawing.Size(10, 15)
        Me.ram_18.TabIndex = 99
        Me.ram_18.Text = ":"
        '
        'ram_spdtür_l
        '
        Me.ram_spdtür_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_spdtür_l.Location = New System.Drawing.Point(8, 72)
        Me.ram_spdtür_l.Name = "ram_spdtür_l"
        Me.ram_spdtür_l.Size = New System.Drawing.Size(87, 15)
        Me.ram_spdtür_l.TabIndex = 116
        Me.ram_spdtür_l.Text = "-"
        '
        'ram_bant_l
        '
        Me.ram_bant_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_bant_l.Location = New System.Drawing.Point(8, 92)
        Me.ram_bant_l.Name = "ram_bant_l"
        Me.ram_bant_l.Size = New System.Drawing.Size(87, 15)
        Me.ram_bant_l.TabIndex = 110
        Me.ram_bant_l.Text = "-"
        '
        'ram_17
        '
        Me.ram_17.AutoSize = True
        Me.ram_17.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_17.Location = New System.Drawing.Point(98, 52)
        Me.ram_17.Name = "ram_17"
        Me.ram_17.Size = New System.Drawing.Size(10, 15)
        Me.ram_17.TabIndex = 96
        Me.ram_17.Text = ":"
        '
        'ram_kapasite_l
        '
        Me.ram_kapasite_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_kapasite_l.Location = New System.Drawing.Point(8, 52)
        Me.ram_kapasite_l.Name = "ram_kapasite_l"
        Me.ram_kapasite_l.Size = New System.Drawing.Size(87, 15)
        Me.ram_kapasite_l.TabIndex = 113
        Me.ram_kapasite_l.Text = "-"
        '
        'ram_yuva_l
        '
        Me.ram_yuva_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_yuva_l.Location = New System.Drawing.Point(209, 52)
        Me.ram_yuva_l.Name = "ram_yuva_l"
        Me.ram_yuva_l.Size = New System.Drawing.Size(79, 15)
        Me.ram_yuva_l.TabIndex = 95
        Me.ram_yuva_l.Text = "-"
        '
        'ram_19
        '
        Me.ram_19.AutoSize = True
        Me.ram_19.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_19.Location = New System.Drawing.Point(98, 92)
        Me.ram_19.Name = "ram_19"
        Me.ram_19.Size = New System.Drawing.Size(10, 15)
        Me.ram_19.TabIndex = 93
        Me.ram_19.Text = ":"
        '
        'ram_16
        '
        Me.ram_16.AutoSize = True
        Me.ram_16.Location = New System.Drawing.Point(52, 26)
        Me.ram_16.Name = "ram_16"
        Me.ram_16.Size = New System.Drawing.Size(43, 15)
        Me.ram_16.TabIndex = 184
        Me.ram_16.Text = "RAM #"
        '
        'tab_vga
        '
        Me.tab_vga.BackColor = System.Drawing.Color.White
        Me.tab_vga.Controls.Add(Me.vga_ramtype)
        Me.tab_vga.Controls.Add(Me.vga_other)
        Me.tab_vga.Controls.Add(Me.VideoDdrStandardLabel)
        Me.tab_vga.Controls.Add(Me.VideoProfileCaption)
        Me.tab_vga.Controls.Add(Me.vga_arabirim)
        Me.tab_vga.Controls.Add(Me.vga_bandw_l)
        Me.tab_vga.Controls.Add(Me.vga_gpu)
        Me.tab_vga.Controls.Add(Me.vga_model)
        Me.tab_vga.Controls.Add(Me.vga_seri)
        Me.tab_vga.Controls.Add(Me.vga_üretici)
        Me.tab_vga.Controls.Add(Me.vga_ısı)
        Me.tab_vga.Controls.Add(Me.vga_bus)
        Me.tab_vga.Controls.Add(Me.vga_ramsize)
        Me.tab_vga.Controls.Add(Me.vga_transistor)
        Me.tab_vga.Controls.Add(Me.VideoProcessNode)
        Me.tab_vga.Controls.Add(Me.vga_transistor_l)
        Me.tab_vga.Controls.Add(Me.VideoProcessNodeLabel)
        Me.tab_vga.Controls.Add(Me.vga_09)
        Me.tab_vga.Controls.Add(Me.vga_08)
        Me.tab_vga.Controls.Add(Me.VideoDdrStandard)
        Me.tab_vga.Controls.Add(Me.vga_06)
        Me.tab_vga.Controls.Add(Me.vga_05)
        Me.tab_vga.Controls.Add(Me.vga_bandw)
        Me.tab_vga.Controls.Add(Me.vga_03)
        Me.tab_vga.Controls.Add(Me.vga_02)
        Me.tab_vga.Controls.Add(Me.vga_ısı_l)
        Me.tab_vga.Controls.Add(Me.vga_bus_l)
        Me.tab_vga.Controls.Add(Me.vga_ram_l)
        Me.tab_vga.Controls.Add(Me.vga_arabirim_l)
        Me.tab_vga.Controls.Add(Me.vga_model_l)
        Me.tab_vga.Controls.Add(Me.vga_gpu_l)
        Me.tab_vga.Controls.Add(Me.vga_seri_l)
        Me.tab_vga.Controls.Add(Me.vga_üretici_l)
        Me.tab_vga.Controls.Add(Me.vga_13)
        Me.tab_vga.Controls.Add(Me.vga_12)
        Me.tab_vga.Controls.Add(Me.vga_11)
        Me.tab_vga.Controls.Add(Me.vga_10)
        Me.tab_vga.Controls.Add(Me.vga_04)
        Me.tab_vga.Controls.Add(Me.vga_ram_g)
        Me.tab_vga.Controls.Add(Me.vga_shader_g)
        Me.tab_vga.Controls.Add(Me.vga_gpu_g)
        Me.tab_vga.Controls.Add(Me.vga_index)
        Me.tab_vga.Controls.Add(Me.vga_01)
        Me.tab_vga.Controls.Add(Me.vga_down)
        Me.tab_vga.Controls.Add(Me.vga_up)
        Me.tab_vga.Controls.Add(Me.vga_logo)
        Me.tab_vga.Location = New System.Drawing.Point(4, 34)
        Me.tab_vga.Name = "tab_vga"
        Me.tab_vga.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_vga.Size = New System.Drawing.Size(658, 384)
        Me.tab_vga.TabIndex = 5
        '
        'vga_ramtype
        '
        Me.vga_ramtype.BackColor = System.Drawing.Color.White
        Me.vga_ramtype.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_ramtype.Location = New System.Drawing.Point(18, 20)
        Me.vga_ramtype.Name = "vga_ramtype"
        Me.vga_ramtype.ReadOnly = True
        Me.vga_ramtype.Size = New System.Drawing.Size(17, 16)
        Me.vga_ramtype.TabIndex = 307
        Me.vga_ramtype.TabStop = False
        Me.vga_ramtype.Text = "-"
        Me.vga_ramtype.Visible = False
        '
        'vga_other
        '
        Me.vga_other.Controls.Add(Me.vga_watt_l)
        Me.vga_other.Controls.Add(Me.vga_profil)
        Me.vga_other.Controls.Add(Me.vga_ffpipe)
        Me.vga_other.Controls.Add(Me.vga_36)
        Me.vga_other.Controls.Add(Me.vga_opengl_l)
        Me.vga_other.Controls.Add(Me.vga_profil_l)
        Me.vga_other.Controls.Add(Me.vga_ffpipe_l)
        Me.vga_other.Controls.Add(Me.vga_scpu)
        Me.vga_other.Controls.Add(Me.vga_shader_l)
        Me.vga_other.Controls.Add(Me.vga_fan)
        Me.vga_other.Controls.Add(Me.vga_35)
        Me.vga_other.Controls.Add(Me.vga_25)
        Me.vga_other.Controls.Add(Me.vga_scpu_l)
        Me.vga_other.Controls.Add(Me.vga_26)
    End Sub
End Class
