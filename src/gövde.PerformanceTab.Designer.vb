Imports System.Text
Imports System.IO.Ports
Imports Microsoft.Win32
Imports System.Management
Imports System.Security.Cryptography
Imports Microsoft.VisualBasic.FileIO
Imports System.Windows.Forms.TabControl


Partial Public Class gövde
    Inherits System.Windows.Forms.Form

#Region "Karmaşık Parça"

		<System.Diagnostics.DebuggerStepThrough()> _
		Private Sub InitializeComponentPart5()
			Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(gövde))
			Me.hdd_performans_l.Text = "-"
			Me.hdd_performans_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.hdd_üretici.BackColor = System.Drawing.Color.White
			Me.hdd_üretici.BorderStyle = System.Windows.Forms.BorderStyle.None
			Me.hdd_üretici.Location = New System.Drawing.Point(109, 24)
			Me.hdd_üretici.Name = "hdd_üretici"
			Me.hdd_üretici.ReadOnly = True
			Me.hdd_üretici.Size = New System.Drawing.Size(200, 16)
			Me.hdd_üretici.TabIndex = 260
			Me.hdd_üretici.TabStop = False
			Me.hdd_üretici.Text = "-"
			Me.hdd_02.AutoSize = True
			Me.hdd_02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.hdd_02.Location = New System.Drawing.Point(97, 24)
			Me.hdd_02.Name = "hdd_02"
			Me.hdd_02.Size = New System.Drawing.Size(10, 15)
			Me.hdd_02.TabIndex = 259
			Me.hdd_02.Text = ":"
			Me.hdd_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.hdd_üretici_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.hdd_üretici_l.Location = New System.Drawing.Point(7, 24)
			Me.hdd_üretici_l.Name = "hdd_üretici_l"
			Me.hdd_üretici_l.Size = New System.Drawing.Size(88, 15)
			Me.hdd_üretici_l.TabIndex = 258
			Me.hdd_üretici_l.Text = "-"
			Me.hdd_üretici_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.hdd_ısı.BackColor = System.Drawing.Color.White
			Me.hdd_ısı.BorderStyle = System.Windows.Forms.BorderStyle.None
			Me.hdd_ısı.ForeColor = System.Drawing.SystemColors.HotTrack
			Me.hdd_ısı.Location = New System.Drawing.Point(109, 192)
			Me.hdd_ısı.Name = "hdd_ısı"
			Me.hdd_ısı.ReadOnly = True
			Me.hdd_ısı.Size = New System.Drawing.Size(200, 16)
			Me.hdd_ısı.TabIndex = 257
			Me.hdd_ısı.TabStop = False
			Me.hdd_ısı.Text = "-"
			Me.hdd_boyut.BackColor = System.Drawing.Color.White
			Me.hdd_boyut.BorderStyle = System.Windows.Forms.BorderStyle.None
			Me.hdd_boyut.Location = New System.Drawing.Point(109, 129)
			Me.hdd_boyut.Name = "hdd_boyut"
			Me.hdd_boyut.ReadOnly = True
			Me.hdd_boyut.Size = New System.Drawing.Size(200, 16)
			Me.hdd_boyut.TabIndex = 69
			Me.hdd_boyut.TabStop = False
			Me.hdd_boyut.Text = "-"
			Me.hdd_ısı_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.hdd_ısı_l.Location = New System.Drawing.Point(7, 192)
			Me.hdd_ısı_l.Name = "hdd_ısı_l"
			Me.hdd_ısı_l.Size = New System.Drawing.Size(88, 15)
			Me.hdd_ısı_l.TabIndex = 255
			Me.hdd_ısı_l.Text = "-"
			Me.hdd_08.AutoSize = True
			Me.hdd_08.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.hdd_08.Location = New System.Drawing.Point(97, 150)
			Me.hdd_08.Name = "hdd_08"
			Me.hdd_08.Size = New System.Drawing.Size(10, 15)
			Me.hdd_08.TabIndex = 256
			Me.hdd_08.Text = ":"
			Me.hdd_fw.BackColor = System.Drawing.Color.White
			Me.hdd_fw.BorderStyle = System.Windows.Forms.BorderStyle.None
			Me.hdd_fw.Location = New System.Drawing.Point(109, 108)
			Me.hdd_fw.Name = "hdd_fw"
			Me.hdd_fw.ReadOnly = True
			Me.hdd_fw.Size = New System.Drawing.Size(200, 16)
			Me.hdd_fw.TabIndex = 68
			Me.hdd_fw.TabStop = False
			Me.hdd_fw.Text = "-"
			Me.hdd_tür.BackColor = System.Drawing.Color.White
			Me.hdd_tür.BorderStyle = System.Windows.Forms.BorderStyle.None
			Me.hdd_tür.Location = New System.Drawing.Point(109, 87)
			Me.hdd_tür.Name = "hdd_tür"
			Me.hdd_tür.ReadOnly = True
			Me.hdd_tür.Size = New System.Drawing.Size(200, 16)
			Me.hdd_tür.TabIndex = 67
			Me.hdd_tür.TabStop = False
			Me.hdd_tür.Text = "-"
			Me.hdd_model.BackColor = System.Drawing.Color.White
			Me.hdd_model.BorderStyle = System.Windows.Forms.BorderStyle.None
			Me.hdd_model.Location = New System.Drawing.Point(109, 66)
			Me.hdd_model.Name = "hdd_model"
			Me.hdd_model.ReadOnly = True
			Me.hdd_model.Size = New System.Drawing.Size(200, 16)
			Me.hdd_model.TabIndex = 66
			Me.hdd_model.TabStop = False
			Me.hdd_model.Text = "-"
			Me.hdd_01.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
			Me.hdd_01.AutoSize = True
			Me.hdd_01.Location = New System.Drawing.Point(57, 211)
			Me.hdd_01.Name = "hdd_01"
			Me.hdd_01.Size = New System.Drawing.Size(14, 15)
			Me.hdd_01.TabIndex = 65
			Me.hdd_01.Text = "#"
			Me.hdd_index.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
			Me.hdd_index.AutoSize = True
			Me.hdd_index.Location = New System.Drawing.Point(68, 211)
			Me.hdd_index.Name = "hdd_index"
			Me.hdd_index.Size = New System.Drawing.Size(13, 15)
			Me.hdd_index.TabIndex = 64
			Me.hdd_index.Text = "0"
			Me.hdd_down.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
			Me.hdd_down.Cursor = System.Windows.Forms.Cursors.Hand
			Me.hdd_down.Enabled = False
			Me.hdd_down.Location = New System.Drawing.Point(35, 214)
			Me.hdd_down.Name = "hdd_down"
			Me.hdd_down.Size = New System.Drawing.Size(16, 16)
			Me.hdd_down.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
			Me.hdd_down.TabIndex = 63
			Me.hdd_down.TabStop = False
			Me.hdd_up.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
			Me.hdd_up.Cursor = System.Windows.Forms.Cursors.Hand
			Me.hdd_up.Enabled = False
			Me.hdd_up.Location = New System.Drawing.Point(13, 214)
			Me.hdd_up.Name = "hdd_up"
			Me.hdd_up.Size = New System.Drawing.Size(16, 16)
			Me.hdd_up.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
			Me.hdd_up.TabIndex = 62
			Me.hdd_up.TabStop = False
			Me.hdd_07.AutoSize = True
			Me.hdd_07.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.hdd_07.Location = New System.Drawing.Point(97, 129)
			Me.hdd_07.Name = "hdd_07"
			Me.hdd_07.Size = New System.Drawing.Size(10, 15)
			Me.hdd_07.TabIndex = 40
			Me.hdd_07.Text = ":"
			Me.hdd_07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.hdd_06.AutoSize = True
			Me.hdd_06.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.hdd_06.Location = New System.Drawing.Point(97, 108)
			Me.hdd_06.Name = "hdd_06"
			Me.hdd_06.Size = New System.Drawing.Size(10, 15)
			Me.hdd_06.TabIndex = 38
			Me.hdd_06.Text = ":"
			Me.hdd_06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.hdd_05.AutoSize = True
			Me.hdd_05.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.hdd_05.Location = New System.Drawing.Point(97, 87)
			Me.hdd_05.Name = "hdd_05"
			Me.hdd_05.Size = New System.Drawing.Size(10, 15)
			Me.hdd_05.TabIndex = 36
			Me.hdd_05.Text = ":"
			Me.hdd_05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.hdd_04.AutoSize = True
			Me.hdd_04.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.hdd_04.Location = New System.Drawing.Point(97, 66)
			Me.hdd_04.Name = "hdd_04"
			Me.hdd_04.Size = New System.Drawing.Size(10, 15)
			Me.hdd_04.TabIndex = 34
			Me.hdd_04.Text = ":"
			Me.hdd_04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.hdd_boyut_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.hdd_boyut_l.Location = New System.Drawing.Point(7, 129)
			Me.hdd_boyut_l.Name = "hdd_boyut_l"
			Me.hdd_boyut_l.Size = New System.Drawing.Size(88, 15)
			Me.hdd_boyut_l.TabIndex = 39
			Me.hdd_boyut_l.Text = "-"
			Me.hdd_boyut_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.hdd_fw_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.hdd_fw_l.Location = New System.Drawing.Point(7, 108)
			Me.hdd_fw_l.Name = "hdd_fw_l"
			Me.hdd_fw_l.Size = New System.Drawing.Size(88, 15)
			Me.hdd_fw_l.TabIndex = 37
			Me.hdd_fw_l.Text = "-"
			Me.hdd_fw_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.hdd_model_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.hdd_model_l.Location = New System.Drawing.Point(7, 66)
			Me.hdd_model_l.Name = "hdd_model_l"
			Me.hdd_model_l.Size = New System.Drawing.Size(88, 15)
			Me.hdd_model_l.TabIndex = 33
			Me.hdd_model_l.Text = "-"
			Me.hdd_model_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.hdd_tür_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.hdd_tür_l.Location = New System.Drawing.Point(7, 87)
			Me.hdd_tür_l.Name = "hdd_tür_l"
			Me.hdd_tür_l.Size = New System.Drawing.Size(88, 15)
			Me.hdd_tür_l.TabIndex = 35
			Me.hdd_tür_l.Text = "-"
			Me.hdd_tür_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.mbo_04.AutoSize = True
			Me.mbo_04.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.mbo_04.Location = New System.Drawing.Point(101, 77)
			Me.mbo_04.Name = "mbo_04"
			Me.mbo_04.Size = New System.Drawing.Size(10, 15)
			Me.mbo_04.TabIndex = 40
			Me.mbo_04.Text = ":"
			Me.mbo_04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.mbo_bios_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.mbo_bios_l.Location = New System.Drawing.Point(12, 56)
			Me.mbo_bios_l.Name = "mbo_bios_l"
			Me.mbo_bios_l.Size = New System.Drawing.Size(88, 15)
			Me.mbo_bios_l.TabIndex = 33
			Me.mbo_bios_l.Text = "-"
			Me.mbo_bios_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.mbo_slot_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.mbo_slot_l.Location = New System.Drawing.Point(12, 119)
			Me.mbo_slot_l.Name = "mbo_slot_l"
			Me.mbo_slot_l.Size = New System.Drawing.Size(88, 15)
			Me.mbo_slot_l.TabIndex = 69
			Me.mbo_slot_l.Text = "-"
			Me.mbo_slot_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.mbo_model.BackColor = System.Drawing.Color.White
			Me.mbo_model.BorderStyle = System.Windows.Forms.BorderStyle.None
			Me.mbo_model.Location = New System.Drawing.Point(113, 35)
			Me.mbo_model.Name = "mbo_model"
			Me.mbo_model.ReadOnly = True
			Me.mbo_model.Size = New System.Drawing.Size(185, 16)
			Me.mbo_model.TabIndex = 79
			Me.mbo_model.TabStop = False
			Me.mbo_model.Text = "-"
			Me.mbo_güney_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.mbo_güney_l.Location = New System.Drawing.Point(12, 98)
			Me.mbo_güney_l.Name = "mbo_güney_l"
			Me.mbo_güney_l.Size = New System.Drawing.Size(88, 15)
			Me.mbo_güney_l.TabIndex = 45
			Me.mbo_güney_l.Text = "-"
			Me.mbo_güney_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.mbo_üretici_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.mbo_üretici_l.Location = New System.Drawing.Point(12, 14)
			Me.mbo_üretici_l.Name = "mbo_üretici_l"
			Me.mbo_üretici_l.Size = New System.Drawing.Size(88, 15)
			Me.mbo_üretici_l.TabIndex = 33
			Me.mbo_üretici_l.Text = "-"
			Me.mbo_üretici_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.mbo_kuzey_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.mbo_kuzey_l.Location = New System.Drawing.Point(12, 77)
			Me.mbo_kuzey_l.Name = "mbo_kuzey_l"
			Me.mbo_kuzey_l.Size = New System.Drawing.Size(88, 15)
			Me.mbo_kuzey_l.TabIndex = 39
			Me.mbo_kuzey_l.Text = "-"
			Me.mbo_kuzey_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.mbo_13.AutoSize = True
			Me.mbo_13.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.mbo_13.Location = New System.Drawing.Point(101, 56)
			Me.mbo_13.Name = "mbo_13"
			Me.mbo_13.Size = New System.Drawing.Size(10, 15)
			Me.mbo_13.TabIndex = 34
			Me.mbo_13.Text = ":"
			Me.mbo_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.mbo_model_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.mbo_model_l.Location = New System.Drawing.Point(12, 35)
			Me.mbo_model_l.Name = "mbo_model_l"
			Me.mbo_model_l.Size = New System.Drawing.Size(88, 15)
			Me.mbo_model_l.TabIndex = 35
			Me.mbo_model_l.Text = "-"
			Me.mbo_model_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.mbo_üretici.BackColor = System.Drawing.Color.White
			Me.mbo_üretici.BorderStyle = System.Windows.Forms.BorderStyle.None
			Me.mbo_üretici.Location = New System.Drawing.Point(113, 14)
			Me.mbo_üretici.Name = "mbo_üretici"
			Me.mbo_üretici.ReadOnly = True
			Me.mbo_üretici.Size = New System.Drawing.Size(185, 16)
			Me.mbo_üretici.TabIndex = 78
			Me.mbo_üretici.TabStop = False
			Me.mbo_üretici.Text = "-"
			Me.mbo_01.AutoSize = True
			Me.mbo_01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.mbo_01.Location = New System.Drawing.Point(101, 14)
			Me.mbo_01.Name = "mbo_01"
			Me.mbo_01.Size = New System.Drawing.Size(10, 15)
			Me.mbo_01.TabIndex = 34
			Me.mbo_01.Text = ":"
			Me.mbo_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.mbo_02.AutoSize = True
			Me.mbo_02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.mbo_02.Location = New System.Drawing.Point(101, 35)
			Me.mbo_02.Name = "mbo_02"
			Me.mbo_02.Size = New System.Drawing.Size(10, 15)
			Me.mbo_02.TabIndex = 36
			Me.mbo_02.Text = ":"
			Me.mbo_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.tab_winsat.BackColor = System.Drawing.Color.White
			Me.tab_winsat.Controls.Add(Me.winsat_g)
			Me.tab_winsat.Controls.Add(Me.winsat_run_l)
			Me.tab_winsat.Controls.Add(Me.winsat_logo)
			Me.tab_winsat.Controls.Add(Me.winsat_run)
			Me.tab_winsat.Controls.Add(Me.winsat_spot)
			Me.tab_winsat.Controls.Add(Me.winsat_ad)
			Me.tab_winsat.Controls.Add(Me.winsat_test)
			Me.tab_winsat.Controls.Add(Me.winsat_win7)
			Me.tab_winsat.Location = New System.Drawing.Point(4, 34)
			Me.tab_winsat.Name = "tab_winsat"
			Me.tab_winsat.Padding = New System.Windows.Forms.Padding(3)
			Me.tab_winsat.Size = New System.Drawing.Size(658, 384)
			Me.tab_winsat.TabIndex = 3
			Me.winsat_g.Controls.Add(Me.winsat_video_r)
			Me.winsat_g.Controls.Add(Me.winsat_3d_r)
			Me.winsat_g.Controls.Add(Me.winsat_pc_r)
			Me.winsat_g.Controls.Add(Me.winsat_hdd_r)
			Me.winsat_g.Controls.Add(Me.winsat_vga_r)
			Me.winsat_g.Controls.Add(Me.winsat_ram_r)
			Me.winsat_g.Controls.Add(Me.winsat_pc_l)
			Me.winsat_g.Controls.Add(Me.winsat_cpu_r)
			Me.winsat_g.Controls.Add(Me.winsat_pc)
			Me.winsat_g.Controls.Add(Me.winsat_hdd_l)
			Me.winsat_g.Controls.Add(Me.winsat_video_l)
			Me.winsat_g.Controls.Add(Me.winsat_3d_l)
			Me.winsat_g.Controls.Add(Me.winsat_vga_l)
			Me.winsat_g.Controls.Add(Me.winsat_ram_l)
			Me.winsat_g.Controls.Add(Me.winsat_cpu_l)
			Me.winsat_g.Controls.Add(Me.winsat_video)
			Me.winsat_g.Controls.Add(Me.winsat_hdd)
			Me.winsat_g.Controls.Add(Me.winsat_vga)
			Me.winsat_g.Controls.Add(Me.winsat_3d)
			Me.winsat_g.Controls.Add(Me.winsat_cpu)
			Me.winsat_g.Controls.Add(Me.winsat_ram)
			Me.winsat_g.Controls.Add(Me.winsat_hdd_c)
			Me.winsat_g.Controls.Add(Me.winsat_3d_c)
			Me.winsat_g.Controls.Add(Me.winsat_video_c)
			Me.winsat_g.Controls.Add(Me.winsat_vga_c)
			Me.winsat_g.Controls.Add(Me.winsat_ram_c)
			Me.winsat_g.Controls.Add(Me.winsat_cpu_c)
			Me.winsat_g.Controls.Add(Me.winsat_pc_c)
			Me.winsat_g.Location = New System.Drawing.Point(390, 75)
			Me.winsat_g.Name = "winsat_g"
			Me.winsat_g.Size = New System.Drawing.Size(254, 270)
			Me.winsat_g.TabIndex = 143
			Me.winsat_g.TabStop = False
			Me.winsat_video_r.Cursor = System.Windows.Forms.Cursors.Hand
			Me.winsat_video_r.Location = New System.Drawing.Point(14, 163)
			Me.winsat_video_r.Name = "winsat_video_r"
			Me.winsat_video_r.Size = New System.Drawing.Size(24, 24)
			Me.winsat_video_r.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
			Me.winsat_video_r.TabIndex = 157
			Me.winsat_video_r.TabStop = False
			Me.winsat_3d_r.Cursor = System.Windows.Forms.Cursors.Hand
			Me.winsat_3d_r.Location = New System.Drawing.Point(14, 199)
			Me.winsat_3d_r.Name = "winsat_3d_r"
			Me.winsat_3d_r.Size = New System.Drawing.Size(24, 24)
			Me.winsat_3d_r.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
			Me.winsat_3d_r.TabIndex = 156
			Me.winsat_3d_r.TabStop = False
			Me.winsat_pc_r.Cursor = System.Windows.Forms.Cursors.Hand
			Me.winsat_pc_r.Location = New System.Drawing.Point(14, 19)
			Me.winsat_pc_r.Name = "winsat_pc_r"
			Me.winsat_pc_r.Size = New System.Drawing.Size(24, 24)
			Me.winsat_pc_r.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
			Me.winsat_pc_r.TabIndex = 155
			Me.winsat_pc_r.TabStop = False
			Me.winsat_hdd_r.Cursor = System.Windows.Forms.Cursors.Hand
			Me.winsat_hdd_r.Location = New System.Drawing.Point(14, 235)
			Me.winsat_hdd_r.Name = "winsat_hdd_r"
			Me.winsat_hdd_r.Size = New System.Drawing.Size(24, 24)
			Me.winsat_hdd_r.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
			Me.winsat_hdd_r.TabIndex = 154
			Me.winsat_hdd_r.TabStop = False
			Me.winsat_vga_r.Cursor = System.Windows.Forms.Cursors.Hand
			Me.winsat_vga_r.Location = New System.Drawing.Point(14, 127)
			Me.winsat_vga_r.Name = "winsat_vga_r"
			Me.winsat_vga_r.Size = New System.Drawing.Size(24, 24)
			Me.winsat_vga_r.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
			Me.winsat_vga_r.TabIndex = 153
			Me.winsat_vga_r.TabStop = False
			Me.winsat_ram_r.Cursor = System.Windows.Forms.Cursors.Hand
			Me.winsat_ram_r.Location = New System.Drawing.Point(14, 91)
			Me.winsat_ram_r.Name = "winsat_ram_r"
			Me.winsat_ram_r.Size = New System.Drawing.Size(24, 24)
			Me.winsat_ram_r.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
			Me.winsat_ram_r.TabIndex = 152
			Me.winsat_ram_r.TabStop = False
			Me.winsat_pc_l.AutoSize = True
			Me.winsat_pc_l.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
			Me.winsat_pc_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.winsat_pc_l.Location = New System.Drawing.Point(42, 16)
			Me.winsat_pc_l.Name = "winsat_pc_l"
			Me.winsat_pc_l.Size = New System.Drawing.Size(11, 13)
			Me.winsat_pc_l.TabIndex = 91
			Me.winsat_pc_l.Text = "-"
			Me.winsat_pc_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.winsat_cpu_r.Cursor = System.Windows.Forms.Cursors.Hand
			Me.winsat_cpu_r.Location = New System.Drawing.Point(14, 55)
			Me.winsat_cpu_r.Name = "winsat_cpu_r"
			Me.winsat_cpu_r.Size = New System.Drawing.Size(24, 24)
			Me.winsat_cpu_r.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
			Me.winsat_cpu_r.TabIndex = 151
			Me.winsat_cpu_r.TabStop = False
			Me.winsat_pc.AutoSize = True
			Me.winsat_pc.FlatStyle = System.Windows.Forms.FlatStyle.Popup
			Me.winsat_pc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
			Me.winsat_pc.ForeColor = System.Drawing.SystemColors.HotTrack
			Me.winsat_pc.Location = New System.Drawing.Point(43, 31)
			Me.winsat_pc.Name = "winsat_pc"
			Me.winsat_pc.Size = New System.Drawing.Size(12, 15)
			Me.winsat_pc.TabIndex = 92
			Me.winsat_pc.Text = "-"
			Me.winsat_pc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.winsat_hdd_l.AutoSize = True
			Me.winsat_hdd_l.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
			Me.winsat_hdd_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.winsat_hdd_l.Location = New System.Drawing.Point(42, 232)
			Me.winsat_hdd_l.Name = "winsat_hdd_l"
			Me.winsat_hdd_l.Size = New System.Drawing.Size(11, 13)
			Me.winsat_hdd_l.TabIndex = 88
			Me.winsat_hdd_l.Text = "-"
			Me.winsat_hdd_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.winsat_video_l.AutoSize = True
			Me.winsat_video_l.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
			Me.winsat_video_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.winsat_video_l.Location = New System.Drawing.Point(42, 160)
			Me.winsat_video_l.Name = "winsat_video_l"
			Me.winsat_video_l.Size = New System.Drawing.Size(11, 13)
			Me.winsat_video_l.TabIndex = 85
			Me.winsat_video_l.Text = "-"
			Me.winsat_video_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.winsat_3d_l.AutoSize = True
			Me.winsat_3d_l.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
			Me.winsat_3d_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.winsat_3d_l.Location = New System.Drawing.Point(42, 196)
			Me.winsat_3d_l.Name = "winsat_3d_l"
			Me.winsat_3d_l.Size = New System.Drawing.Size(11, 13)
			Me.winsat_3d_l.TabIndex = 82
			Me.winsat_3d_l.Text = "-"
			Me.winsat_3d_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.winsat_vga_l.AutoSize = True
			Me.winsat_vga_l.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
			Me.winsat_vga_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.winsat_vga_l.Location = New System.Drawing.Point(42, 124)
			Me.winsat_vga_l.Name = "winsat_vga_l"
			Me.winsat_vga_l.Size = New System.Drawing.Size(11, 13)
			Me.winsat_vga_l.TabIndex = 79
			Me.winsat_vga_l.Text = "-"
			Me.winsat_vga_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.winsat_ram_l.AutoSize = True
			Me.winsat_ram_l.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
			Me.winsat_ram_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.winsat_ram_l.Location = New System.Drawing.Point(42, 88)
			Me.winsat_ram_l.Name = "winsat_ram_l"
			Me.winsat_ram_l.Size = New System.Drawing.Size(11, 13)
			Me.winsat_ram_l.TabIndex = 70
			Me.winsat_ram_l.Text = "-"
			Me.winsat_ram_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.winsat_cpu_l.AutoSize = True
			Me.winsat_cpu_l.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
			Me.winsat_cpu_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.winsat_cpu_l.Location = New System.Drawing.Point(42, 52)
			Me.winsat_cpu_l.Name = "winsat_cpu_l"
			Me.winsat_cpu_l.Size = New System.Drawing.Size(11, 13)
			Me.winsat_cpu_l.TabIndex = 66
			Me.winsat_cpu_l.Text = "-"
			Me.winsat_cpu_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.winsat_video.AutoSize = True
			Me.winsat_video.FlatStyle = System.Windows.Forms.FlatStyle.Popup
			Me.winsat_video.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
			Me.winsat_video.ForeColor = System.Drawing.SystemColors.HotTrack
			Me.winsat_video.Location = New System.Drawing.Point(43, 175)
			Me.winsat_video.Name = "winsat_video"
			Me.winsat_video.Size = New System.Drawing.Size(12, 15)
			Me.winsat_video.TabIndex = 87
			Me.winsat_video.Text = "-"
			Me.winsat_video.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.winsat_hdd.AutoSize = True
			Me.winsat_hdd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
			Me.winsat_hdd.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
			Me.winsat_hdd.ForeColor = System.Drawing.SystemColors.HotTrack
			Me.winsat_hdd.Location = New System.Drawing.Point(43, 247)
			Me.winsat_hdd.Name = "winsat_hdd"
			Me.winsat_hdd.Size = New System.Drawing.Size(12, 15)
			Me.winsat_hdd.TabIndex = 90
			Me.winsat_hdd.Text = "-"
			Me.winsat_hdd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.winsat_vga.AutoSize = True
			Me.winsat_vga.FlatStyle = System.Windows.Forms.FlatStyle.Popup
			Me.winsat_vga.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
			Me.winsat_vga.ForeColor = System.Drawing.SystemColors.HotTrack
			Me.winsat_vga.Location = New System.Drawing.Point(43, 139)
			Me.winsat_vga.Name = "winsat_vga"
			Me.winsat_vga.Size = New System.Drawing.Size(12, 15)
			Me.winsat_vga.TabIndex = 81
			Me.winsat_vga.Text = "-"
			Me.winsat_vga.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.winsat_3d.AutoSize = True
			Me.winsat_3d.FlatStyle = System.Windows.Forms.FlatStyle.Popup
			Me.winsat_3d.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
			Me.winsat_3d.ForeColor = System.Drawing.SystemColors.HotTrack
			Me.winsat_3d.Location = New System.Drawing.Point(43, 211)
			Me.winsat_3d.Name = "winsat_3d"
			Me.winsat_3d.Size = New System.Drawing.Size(12, 15)
			Me.winsat_3d.TabIndex = 84
			Me.winsat_3d.Text = "-"
			Me.winsat_3d.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.winsat_cpu.AutoSize = True
			Me.winsat_cpu.FlatStyle = System.Windows.Forms.FlatStyle.Popup
			Me.winsat_cpu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
			Me.winsat_cpu.ForeColor = System.Drawing.SystemColors.HotTrack
			Me.winsat_cpu.Location = New System.Drawing.Point(43, 67)
			Me.winsat_cpu.Name = "winsat_cpu"
			Me.winsat_cpu.Size = New System.Drawing.Size(12, 15)
			Me.winsat_cpu.TabIndex = 68
			Me.winsat_cpu.Text = "-"
			Me.winsat_cpu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.winsat_ram.AutoSize = True
			Me.winsat_ram.FlatStyle = System.Windows.Forms.FlatStyle.Popup
			Me.winsat_ram.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
			Me.winsat_ram.ForeColor = System.Drawing.SystemColors.HotTrack
			Me.winsat_ram.Location = New System.Drawing.Point(43, 103)
			Me.winsat_ram.Name = "winsat_ram"
			Me.winsat_ram.Size = New System.Drawing.Size(12, 15)
			Me.winsat_ram.TabIndex = 72
			Me.winsat_ram.Text = "-"
			Me.winsat_ram.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
			Me.winsat_hdd_c.Location = New System.Drawing.Point(45, 249)
			Me.winsat_hdd_c.Name = "winsat_hdd_c"
			Me.winsat_hdd_c.Size = New System.Drawing.Size(185, 11)
			Me.winsat_hdd_c.TabIndex = 164
			Me.winsat_hdd_c.TabStop = False
			Me.winsat_3d_c.Location = New System.Drawing.Point(45, 213)
			Me.winsat_3d_c.Name = "winsat_3d_c"
			Me.winsat_3d_c.Size = New System.Drawing.Size(185, 11)
			Me.winsat_3d_c.TabIndex = 163
			Me.winsat_3d_c.TabStop = False
			Me.winsat_video_c.Location = New System.Drawing.Point(45, 177)
			Me.winsat_video_c.Name = "winsat_video_c"
			Me.winsat_video_c.Size = New System.Drawing.Size(185, 11)
			Me.winsat_video_c.TabIndex = 162
			Me.winsat_video_c.TabStop = False
			Me.winsat_vga_c.Location = New System.Drawing.Point(45, 141)
			Me.winsat_vga_c.Name = "winsat_vga_c"
			Me.winsat_vga_c.Size = New System.Drawing.Size(185, 11)
			Me.winsat_vga_c.TabIndex = 161
			Me.winsat_vga_c.TabStop = False
			Me.winsat_ram_c.Location = New System.Drawing.Point(45, 105)
			Me.winsat_ram_c.Name = "winsat_ram_c"
			Me.winsat_ram_c.Size = New System.Drawing.Size(185, 11)
			Me.winsat_ram_c.TabIndex = 160
			Me.winsat_ram_c.TabStop = False
			Me.winsat_cpu_c.Location = New System.Drawing.Point(45, 69)
			Me.winsat_cpu_c.Name = "winsat_cpu_c"
			Me.winsat_cpu_c.Size = New System.Drawing.Size(185, 11)
			Me.winsat_cpu_c.TabIndex = 159
			Me.winsat_cpu_c.TabStop = False
			Me.winsat_pc_c.Location = New System.Drawing.Point(45, 33)
			Me.winsat_pc_c.Name = "winsat_pc_c"
			Me.winsat_pc_c.Size = New System.Drawing.Size(185, 11)
			Me.winsat_pc_c.TabIndex = 158
			Me.winsat_pc_c.TabStop = False
			Me.winsat_run_l.AutoSize = True
			Me.winsat_run_l.ForeColor = System.Drawing.Color.Red
			Me.winsat_run_l.Location = New System.Drawing.Point(471, 352)
			Me.winsat_run_l.Name = "winsat_run_l"
			Me.winsat_run_l.Size = New System.Drawing.Size(12, 15)
			Me.winsat_run_l.TabIndex = 150
			Me.winsat_run_l.Text = "-"
			Me.winsat_run_l.Visible = False
			Me.winsat_logo.Cursor = System.Windows.Forms.Cursors.Default
			Me.winsat_logo.Image = My.Resources.Resources.performans
			Me.winsat_logo.Location = New System.Drawing.Point(567, 12)
			Me.winsat_logo.Name = "winsat_logo"
			Me.winsat_logo.Size = New System.Drawing.Size(76, 60)
			Me.winsat_logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
			Me.winsat_logo.TabIndex = 146
			Me.winsat_logo.TabStop = False
			Me.winsat_run.Location = New System.Drawing.Point(390, 348)
			Me.winsat_run.Name = "winsat_run"
			Me.winsat_run.Size = New System.Drawing.Size(75, 23)
			Me.winsat_run.TabIndex = 145
			Me.winsat_run.UseVisualStyleBackColor = True
			Me.winsat_spot.Location = New System.Drawing.Point(12, 42)
			Me.winsat_spot.Name = "winsat_spot"
			Me.winsat_spot.Size = New System.Drawing.Size(549, 30)
			Me.winsat_spot.TabIndex = 138
			Me.winsat_spot.Text = "-"
			Me.winsat_ad.AutoSize = True
			Me.winsat_ad.Font = New System.Drawing.Font("Segoe UI", 14.0!)
			Me.winsat_ad.Location = New System.Drawing.Point(10, 14)
			Me.winsat_ad.Name = "winsat_ad"
			Me.winsat_ad.Size = New System.Drawing.Size(20, 25)
			Me.winsat_ad.TabIndex = 137
			Me.winsat_ad.Text = "-"
			Me.winsat_test.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.winsat_hw_c, Me.winsat_test_c, Me.winsat_veri_c})
			Me.winsat_test.FullRowSelect = True
			Me.winsat_test.GridLines = True
			Me.winsat_test.Location = New System.Drawing.Point(13, 82)
			Me.winsat_test.Name = "winsat_test"
			Me.winsat_test.Size = New System.Drawing.Size(367, 289)
			Me.winsat_test.SmallImageList = Me.image_mini
			Me.winsat_test.TabIndex = 144
			Me.winsat_test.UseCompatibleStateImageBehavior = False
			Me.winsat_test.View = System.Windows.Forms.View.Details
			Me.winsat_hw_c.Text = "-"
			Me.winsat_hw_c.Width = 100
			Me.winsat_test_c.Text = "-"
			Me.winsat_test_c.Width = 142
			Me.winsat_veri_c.Text = "-"
			Me.winsat_veri_c.Width = 120
			Me.winsat_win7.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.winsat_hw_c7, Me.winsat_test_c7, Me.winsat_veri_c7})
			Me.winsat_win7.FullRowSelect = True
			Me.winsat_win7.GridLines = True
			Me.winsat_win7.Location = New System.Drawing.Point(13, 82)
			Me.winsat_win7.Name = "winsat_win7"
			Me.winsat_win7.Size = New System.Drawing.Size(367, 289)
			Me.winsat_win7.SmallImageList = Me.image_mini
			Me.winsat_win7.TabIndex = 145
			Me.winsat_win7.UseCompatibleStateImageBehavior = False
			Me.winsat_win7.View = System.Windows.Forms.View.Details
			Me.winsat_hw_c7.Text = "-"
			Me.winsat_hw_c7.Width = 100
			Me.winsat_test_c7.Text = "-"
			Me.winsat_test_c7.Width = 122
			Me.winsat_veri_c7.Text = "-"
			Me.winsat_veri_c7.Width = 120
			Me.tab_son.BackColor = System.Drawing.Color.White
			Me.tab_son.Controls.Add(Me.sürüm)
			Me.tab_son.Controls.Add(Me.sdksürüm)
			Me.tab_son.Controls.Add(Me.logo)
			Me.tab_son.Controls.Add(Me.hwmania_l)
			Me.tab_son.Controls.Add(Me.hwmania)
			Me.tab_son.Controls.Add(Me.hakkında)
			Me.tab_son.Controls.Add(Me.up_g)
			Me.tab_son.Location = New System.Drawing.Point(4, 34)
			Me.tab_son.Name = "tab_son"
			Me.tab_son.Padding = New System.Windows.Forms.Padding(3)
			Me.tab_son.Size = New System.Drawing.Size(658, 384)
			Me.tab_son.TabIndex = 4
			Me.sürüm.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.sürüm.Location = New System.Drawing.Point(358, 300)
			Me.sürüm.Name = "sürüm"
			Me.sürüm.Size = New System.Drawing.Size(276, 15)
			Me.sürüm.TabIndex = 152
			Me.sürüm.Text = "-"
			Me.sdksürüm.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.sdksürüm.Location = New System.Drawing.Point(358, 319)
			Me.sdksürüm.Name = "sdksürüm"
			Me.sdksürüm.Size = New System.Drawing.Size(276, 15)
			Me.sdksürüm.TabIndex = 151
			Me.sdksürüm.Text = "-"
			Me.logo.Cursor = System.Windows.Forms.Cursors.Hand
			Me.logo.Image = My.Resources.Resources.logolar
			Me.logo.Location = New System.Drawing.Point(12, 299)
			Me.logo.Name = "logo"
			Me.logo.Size = New System.Drawing.Size(325, 72)
			Me.logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
			Me.logo.TabIndex = 150
			Me.logo.TabStop = False
			Me.logo.Tag = "http://www.hardware-portal.example"
			Me.hwmania_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.hwmania_l.Location = New System.Drawing.Point(358, 338)
			Me.hwmania_l.Name = "hwmania_l"
			Me.hwmania_l.Size = New System.Drawing.Size(276, 15)
			Me.hwmania_l.TabIndex = 149
			Me.hwmania_l.Text = "-"
			Me.hwmania.Location = New System.Drawing.Point(358, 357)
			Me.hwmania.Name = "hwmania"
			Me.hwmania.Size = New System.Drawing.Size(276, 15)
			Me.hwmania.TabIndex = 147
			Me.hwmania.TabStop = True
			Me.hwmania.Tag = "http://www.diagnostic-suite.example"
			Me.hwmania.Text = "http://www.diagnostic-suite.example"
			Me.hakkında.BackColor = System.Drawing.Color.White
			Me.hakkında.Font = New System.Drawing.Font("Segoe UI", 8.0!)
			Me.hakkında.ForeColor = System.Drawing.SystemColors.ControlDarkDark
			Me.hakkında.Location = New System.Drawing.Point(17, 20)
			Me.hakkında.Multiline = True
			Me.hakkında.Name = "hakkında"
			Me.hakkında.ReadOnly = True
			Me.hakkında.ScrollBars = System.Windows.Forms.ScrollBars.Both
			Me.hakkında.Size = New System.Drawing.Size(325, 269)
			Me.hakkında.TabIndex = 145
			Me.hakkında.Text = resources.GetString("hakkında.Text")
			Me.up_g.Controls.Add(Me.valid)
			Me.up_g.Controls.Add(Me.up_forget)
			Me.up_g.Controls.Add(Me.up_register)
			Me.up_g.Controls.Add(Me.up_panel)
			Me.up_g.Controls.Add(Me.up_adres)
			Me.up_g.Controls.Add(Me.up_run)
			Me.up_g.Controls.Add(Me.up_dosya)
			Me.up_g.Controls.Add(Me.up_run_l)
			Me.up_g.Controls.Add(Me.up_güncel)
			Me.up_g.Controls.Add(Me.up_seç)
			Me.up_g.Location = New System.Drawing.Point(355, 11)
			Me.up_g.Name = "up_g"
			Me.up_g.Size = New System.Drawing.Size(286, 278)
			Me.up_g.TabIndex = 144
			Me.up_g.TabStop = False
			Me.valid.Cursor = System.Windows.Forms.Cursors.Hand
			Me.valid.Image = My.Resources.Resources.validate
			Me.valid.Location = New System.Drawing.Point(6, 199)
			Me.valid.Name = "valid"
			Me.valid.Size = New System.Drawing.Size(80, 71)
			Me.valid.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
			Me.valid.TabIndex = 238
			Me.valid.TabStop = False
			Me.valid.Tag = ""
			Me.valid.Visible = False
			Me.up_forget.AutoSize = True
			Me.up_forget.Location = New System.Drawing.Point(110, 255)
			Me.up_forget.Name = "up_forget"
			Me.up_forget.Size = New System.Drawing.Size(12, 15)
			Me.up_forget.TabIndex = 237
			Me.up_forget.TabStop = True
			Me.up_forget.Tag = "http://go.hardware-portal.example/resetpassword"
			Me.up_forget.Text = "-"
			Me.up_register.AutoSize = True
			Me.up_register.Location = New System.Drawing.Point(110, 234)
			Me.up_register.Name = "up_register"
			Me.up_register.Size = New System.Drawing.Size(12, 15)
			Me.up_register.TabIndex = 236
			Me.up_register.TabStop = True
			Me.up_register.Tag = "http://go.hardware-portal.example/register"
			Me.up_register.Text = "-"
			Me.up_panel.Controls.Add(Me.up_anonim)
			Me.up_panel.Controls.Add(Me.up_lanlavio)
			Me.up_panel.Controls.Add(Me.up_nick)
			Me.up_panel.Controls.Add(Me.up_nick_l)
			Me.up_panel.Controls.Add(Me.up_pass_l)
			Me.up_panel.Controls.Add(Me.up_fake)
			Me.up_panel.Controls.Add(Me.up_pass)
			Me.up_panel.Location = New System.Drawing.Point(6, 96)
			Me.up_panel.Name = "up_panel"
			Me.up_panel.Size = New System.Drawing.Size(273, 108)
			Me.up_panel.TabIndex = 164
			Me.up_anonim.AutoSize = True
			Me.up_anonim.Checked = True
			Me.up_anonim.Location = New System.Drawing.Point(9, 3)
			Me.up_anonim.Name = "up_anonim"
			Me.up_anonim.Size = New System.Drawing.Size(28, 17)
			Me.up_anonim.TabIndex = 152
			Me.up_anonim.TabStop = True
			Me.up_anonim.Text = "-"
			Me.up_anonim.UseVisualStyleBackColor = True
			Me.up_lanlavio.AutoSize = True
			Me.up_lanlavio.Location = New System.Drawing.Point(9, 28)
			Me.up_lanlavio.Name = "up_lanlavio"
			Me.up_lanlavio.Size = New System.Drawing.Size(28, 17)
			Me.up_lanlavio.TabIndex = 153
			Me.up_lanlavio.Text = "-"
			Me.up_lanlavio.UseVisualStyleBackColor = True
			Me.up_nick.Enabled = False
			Me.up_nick.Location = New System.Drawing.Point(102, 53)
			Me.up_nick.Name = "up_nick"
			Me.up_nick.Size = New System.Drawing.Size(153, 23)
			Me.up_nick.TabIndex = 154
			Me.up_nick_l.Location = New System.Drawing.Point(30, 56)
			Me.up_nick_l.Name = "up_nick_l"
			Me.up_nick_l.Size = New System.Drawing.Size(66, 15)
			Me.up_nick_l.TabIndex = 155
			Me.up_nick_l.Text = "-"
			Me.up_nick_l.TextAlign = System.Drawing.ContentAlignment.MiddleRight
			Me.up_pass_l.Location = New System.Drawing.Point(30, 85)
			Me.up_pass_l.Name = "up_pass_l"
			Me.up_pass_l.Size = New System.Drawing.Size(66, 15)
			Me.up_pass_l.TabIndex = 157
			Me.up_pass_l.Text = "-"
			Me.up_pass_l.TextAlign = System.Drawing.ContentAlignment.MiddleRight
			Me.up_fake.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic)
			Me.up_fake.Location = New System.Drawing.Point(102, 82)
			Me.up_fake.Name = "up_fake"
			Me.up_fake.ReadOnly = True
			Me.up_fake.Size = New System.Drawing.Size(153, 23)
			Me.up_fake.TabIndex = 160
			Me.up_fake.Visible = False
			Me.up_pass.Enabled = False
			Me.up_pass.Location = New System.Drawing.Point(102, 82)
			Me.up_pass.Name = "up_pass"
			Me.up_pass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
			Me.up_pass.Size = New System.Drawing.Size(153, 23)
			Me.up_pass.TabIndex = 156
			Me.up_adres.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic)
			Me.up_adres.Location = New System.Drawing.Point(35, 71)
			Me.up_adres.Name = "up_adres"
			Me.up_adres.ReadOnly = True
			Me.up_adres.Size = New System.Drawing.Size(226, 23)
			Me.up_adres.TabIndex = 161
			Me.up_run.Location = New System.Drawing.Point(108, 207)
			Me.up_run.Name = "up_run"
			Me.up_run.Size = New System.Drawing.Size(57, 23)
			Me.up_run.TabIndex = 163
			Me.up_run.UseVisualStyleBackColor = True
			Me.up_dosya.AutoSize = True
			Me.up_dosya.Location = New System.Drawing.Point(15, 47)
			Me.up_dosya.Name = "up_dosya"
			Me.up_dosya.Size = New System.Drawing.Size(28, 17)
			Me.up_dosya.TabIndex = 154
			Me.up_dosya.Text = "-"
			Me.up_dosya.UseVisualStyleBackColor = True
			Me.up_run_l.AutoSize = True
			Me.up_run_l.ForeColor = System.Drawing.Color.Red
			Me.up_run_l.Location = New System.Drawing.Point(169, 211)
			Me.up_run_l.Name = "up_run_l"
			Me.up_run_l.Size = New System.Drawing.Size(12, 15)
			Me.up_run_l.TabIndex = 149
			Me.up_run_l.Text = "-"
			Me.up_run_l.Visible = False
			Me.up_güncel.AutoSize = True
			Me.up_güncel.Checked = True
			Me.up_güncel.Location = New System.Drawing.Point(15, 22)
			Me.up_güncel.Name = "up_güncel"
			Me.up_güncel.Size = New System.Drawing.Size(28, 17)
			Me.up_güncel.TabIndex = 153
			Me.up_güncel.TabStop = True
			Me.up_güncel.Text = "-"
			Me.up_güncel.UseVisualStyleBackColor = True
			Me.up_seç.AutoSize = True
			Me.up_seç.Location = New System.Drawing.Point(264, 74)
			Me.up_seç.Name = "up_seç"
			Me.up_seç.Size = New System.Drawing.Size(16, 15)
			Me.up_seç.TabIndex = 168
			Me.up_seç.TabStop = True
			Me.up_seç.Text = "..."
			Me.up_seç.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
			Me.image_tabs.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
			Me.image_tabs.ImageSize = New System.Drawing.Size(24, 24)
			Me.image_tabs.TransparentColor = System.Drawing.Color.Transparent
			Me.image_bos.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
			Me.image_bos.ImageSize = New System.Drawing.Size(8, 16)
			Me.image_bos.TransparentColor = System.Drawing.Color.Transparent
			Me.load_logo.Dock = System.Windows.Forms.DockStyle.Top
			Me.load_logo.Image = My.Resources.Resources.logo
			Me.load_logo.Location = New System.Drawing.Point(0, 0)
			Me.load_logo.Name = "load_logo"
			Me.load_logo.Size = New System.Drawing.Size(284, 129)
			Me.load_logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
			Me.load_logo.TabIndex = 0
			Me.load_logo.TabStop = False
			Me.loading.BackColor = System.Drawing.Color.Transparent
			Me.loading.Controls.Add(Me.load_logo)
			Me.loading.Controls.Add(Me.load_bar)
			Me.loading.Location = New System.Drawing.Point(0, 0)
			Me.loading.Name = "loading"
			Me.loading.Size = New System.Drawing.Size(284, 164)
			Me.loading.TabIndex = 1
			Me.load_bar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
				Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
			Me.load_bar.Location = New System.Drawing.Point(73, 131)
			Me.load_bar.Name = "load_bar"
			Me.load_bar.Size = New System.Drawing.Size(134, 20)
			Me.load_bar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
			Me.load_bar.TabIndex = 1
			Me.bw_upload.WorkerReportsProgress = True
			Me.bw_upload.WorkerSupportsCancellation = True
			Me.bw_winsat.WorkerReportsProgress = True
			Me.bw_winsat.WorkerSupportsCancellation = True
			Me.bw_performans.WorkerReportsProgress = True
			Me.bw_performans.WorkerSupportsCancellation = True
			Me.context.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menü_shot, Me.menü_metin, Me.menü_xml, Me.menü_dosya, Me.menü_separator, Me.menü_ocp, Me.menü_refresh, Me.menü_gadget, Me.menü_sayaç, Me.menü_arayüz, Me.menü_proxy, Me.menü_kapat})
			Me.context.Name = "context_alıcılar"
			Me.context.Size = New System.Drawing.Size(99, 252)
			Me.menü_shot.Image = My.Resources.Resources.shot
			Me.menü_shot.Name = "menü_shot"
			Me.menü_shot.ShortcutKeyDisplayString = ""
		End Sub

#End Region

End Class
