<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OverclockPanel
    Inherits System.Windows.Forms.Form

    'Form, bileşen listesini temizlemek için dispose geçersiz kılınır.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form Tasarımcısı için gerekli
    Private components As System.ComponentModel.IContainer

    'NOT: Sonraki yordam Windows Form Tasarımcısı için gereklidir.
    'Windows Form Tasarımcısı kullanılarak değiştirilebilir.  
    'Kod düzenleyicisini kullanarak değiştirmeyin.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.menü = New System.Windows.Forms.PictureBox()
        Me.zaman = New System.Windows.Forms.Timer(Me.components)
        Me.cpu_logo = New System.Windows.Forms.PictureBox()
        Me.cpu_hız_l = New System.Windows.Forms.Label()
        Me.cpu_çarpan_l = New System.Windows.Forms.Label()
        Me.cpu = New System.Windows.Forms.Label()
        Me.cpu_oc_l = New System.Windows.Forms.Label()
        Me.cpu_fsb_l = New System.Windows.Forms.Label()
        Me.cpu_saat_l = New System.Windows.Forms.Label()
        Me.cpu_kullanım_l = New System.Windows.Forms.Label()
        Me.cpu_vcore_l = New System.Windows.Forms.Label()
        Me.cpu_detay = New System.Windows.Forms.Label()
        Me.ara_01 = New System.Windows.Forms.Panel()
        Me.ram = New System.Windows.Forms.Label()
        Me.ram_detay = New System.Windows.Forms.Label()
        Me.ram_hız_l = New System.Windows.Forms.Label()
        Me.ara_02 = New System.Windows.Forms.Panel()
        Me.ram_oran_l = New System.Windows.Forms.Label()
        Me.ram_oc_l = New System.Windows.Forms.Label()
        Me.ram_kullanım_l = New System.Windows.Forms.Label()
        Me.cpu_hız = New System.Windows.Forms.TextBox()
        Me.cpu_fsb = New System.Windows.Forms.TextBox()
        Me.cpu_saat = New System.Windows.Forms.TextBox()
        Me.cpu_kullanım = New System.Windows.Forms.TextBox()
        Me.cpu_oc = New System.Windows.Forms.TextBox()
        Me.ram_oc = New System.Windows.Forms.TextBox()
        Me.ram_kullanım = New System.Windows.Forms.TextBox()
        Me.ram_hız = New System.Windows.Forms.TextBox()
        Me.ram_oran = New System.Windows.Forms.TextBox()
        Me.cpu_vcore = New System.Windows.Forms.TextBox()
        Me.cpu_çarpan = New System.Windows.Forms.TextBox()
        Me.cpu_htlink = New System.Windows.Forms.Label()
        Me.cpu_qpi = New System.Windows.Forms.Label()
        Me.cpu_ısı = New System.Windows.Forms.TextBox()
        Me.cpu_ısı_l = New System.Windows.Forms.Label()
        Me.cpu_cısı = New System.Windows.Forms.TextBox()
        Me.cpu_cısı_l = New System.Windows.Forms.Label()
        Me.cpu_fan = New System.Windows.Forms.TextBox()
        Me.cpu_fan_l = New System.Windows.Forms.Label()
        Me.ram_voltaj = New System.Windows.Forms.TextBox()
        Me.ram_voltaj_l = New System.Windows.Forms.Label()
        Me.ram_latency = New System.Windows.Forms.TextBox()
        Me.ram_latency_l = New System.Windows.Forms.Label()
        Me.mbo_detay = New System.Windows.Forms.Label()
        Me.mbo = New System.Windows.Forms.Label()
        Me.mbo_logo = New System.Windows.Forms.PictureBox()
        Me.mbo_12v = New System.Windows.Forms.TextBox()
        Me.mbo_12v_l = New System.Windows.Forms.Label()
        Me.vga_logo = New System.Windows.Forms.PictureBox()
        Me.ara_03 = New System.Windows.Forms.Panel()
        Me.mbo_3v = New System.Windows.Forms.TextBox()
        Me.mbo_3v_l = New System.Windows.Forms.Label()
        Me.mbo_5v = New System.Windows.Forms.TextBox()
        Me.mbo_5v_l = New System.Windows.Forms.Label()
        Me.mbo_5vsb = New System.Windows.Forms.TextBox()
        Me.mbo_5vsb_l = New System.Windows.Forms.Label()
        Me.mbo_ısı = New System.Windows.Forms.TextBox()
        Me.mbo_ısı_l = New System.Windows.Forms.Label()
        Me.mbo_fan = New System.Windows.Forms.TextBox()
        Me.mbo_fan_l = New System.Windows.Forms.Label()
        Me.hdd_ısı = New System.Windows.Forms.TextBox()
        Me.hdd_ısı_l = New System.Windows.Forms.Label()
        Me.vga_detay = New System.Windows.Forms.Label()
        Me.vga = New System.Windows.Forms.Label()
        Me.vga_ısı = New System.Windows.Forms.TextBox()
        Me.vga_ısı_l = New System.Windows.Forms.Label()
        Me.kapat = New System.Windows.Forms.PictureBox()
        Me.vga_gpu = New System.Windows.Forms.TextBox()
        Me.vga_gpu_l = New System.Windows.Forms.Label()
        Me.vga_shader = New System.Windows.Forms.TextBox()
        Me.vga_shader_l = New System.Windows.Forms.Label()
        Me.vga_ram = New System.Windows.Forms.TextBox()
        Me.vga_ram_l = New System.Windows.Forms.Label()
        CType(Me.menü, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cpu_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mbo_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vga_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'menü
        '
        Me.menü.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.menü.Cursor = System.Windows.Forms.Cursors.Hand
        Me.menü.Image = Global.BlackBox.My.Resources.Resources.menü
        Me.menü.Location = New System.Drawing.Point(803, 9)
        Me.menü.Name = "menü"
        Me.menü.Size = New System.Drawing.Size(26, 16)
        Me.menü.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.menü.TabIndex = 92
        Me.menü.TabStop = False
        '
        'zaman
        '
        Me.zaman.Enabled = True
        Me.zaman.Interval = 1000
        '
        'cpu_logo
        '
        Me.cpu_logo.Location = New System.Drawing.Point(12, 58)
        Me.cpu_logo.Name = "cpu_logo"
        Me.cpu_logo.Size = New System.Drawing.Size(75, 90)
        Me.cpu_logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.cpu_logo.TabIndex = 95
        Me.cpu_logo.TabStop = False
        '
        'cpu_hız_l
        '
        Me.cpu_hız_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_hız_l.Location = New System.Drawing.Point(99, 100)
        Me.cpu_hız_l.Name = "cpu_hız_l"
        Me.cpu_hız_l.Size = New System.Drawing.Size(184, 15)
        Me.cpu_hız_l.TabIndex = 154
        Me.cpu_hız_l.Text = "-"
        '
        'cpu_çarpan_l
        '
        Me.cpu_çarpan_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_çarpan_l.Location = New System.Drawing.Point(292, 162)
        Me.cpu_çarpan_l.Name = "cpu_çarpan_l"
        Me.cpu_çarpan_l.Size = New System.Drawing.Size(87, 15)
        Me.cpu_çarpan_l.TabIndex = 155
        Me.cpu_çarpan_l.Text = "-"
        '
        'cpu
        '
        Me.cpu.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cpu.Location = New System.Drawing.Point(12, 9)
        Me.cpu.Name = "cpu"
        Me.cpu.Size = New System.Drawing.Size(763, 21)
        Me.cpu.TabIndex = 156
        Me.cpu.Text = "-"
        Me.cpu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cpu_oc_l
        '
        Me.cpu_oc_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_oc_l.Location = New System.Drawing.Point(292, 100)
        Me.cpu_oc_l.Name = "cpu_oc_l"
        Me.cpu_oc_l.Size = New System.Drawing.Size(145, 15)
        Me.cpu_oc_l.TabIndex = 158
        Me.cpu_oc_l.Text = "-"
        '
        'cpu_fsb_l
        '
        Me.cpu_fsb_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_fsb_l.Location = New System.Drawing.Point(442, 101)
        Me.cpu_fsb_l.Name = "cpu_fsb_l"
        Me.cpu_fsb_l.Size = New System.Drawing.Size(184, 15)
        Me.cpu_fsb_l.TabIndex = 160
        Me.cpu_fsb_l.Text = "-"
        '
        'cpu_saat_l
        '
        Me.cpu_saat_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_saat_l.Location = New System.Drawing.Point(99, 163)
        Me.cpu_saat_l.Name = "cpu_saat_l"
        Me.cpu_saat_l.Size = New System.Drawing.Size(184, 15)
        Me.cpu_saat_l.TabIndex = 162
        Me.cpu_saat_l.Text = "-"
        '
        'cpu_kullanım_l
        '
        Me.cpu_kullanım_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_kullanım_l.Location = New System.Drawing.Point(483, 163)
        Me.cpu_kullanım_l.Name = "cpu_kullanım_l"
        Me.cpu_kullanım_l.Size = New System.Drawing.Size(146, 15)
        Me.cpu_kullanım_l.TabIndex = 164
        Me.cpu_kullanım_l.Text = "-"
        '
        'cpu_vcore_l
        '
        Me.cpu_vcore_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_vcore_l.Location = New System.Drawing.Point(388, 162)
        Me.cpu_vcore_l.Name = "cpu_vcore_l"
        Me.cpu_vcore_l.Size = New System.Drawing.Size(87, 15)
        Me.cpu_vcore_l.TabIndex = 166
        Me.cpu_vcore_l.Text = "-"
        '
        'cpu_detay
        '
        Me.cpu_detay.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cpu_detay.Location = New System.Drawing.Point(13, 34)
        Me.cpu_detay.Name = "cpu_detay"
        Me.cpu_detay.Size = New System.Drawing.Size(808, 13)
        Me.cpu_detay.TabIndex = 187
        Me.cpu_detay.Text = "-"
        Me.cpu_detay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ara_01
        '
        Me.ara_01.BackColor = System.Drawing.Color.Gainsboro
        Me.ara_01.Location = New System.Drawing.Point(16, 185)
        Me.ara_01.Name = "ara_01"
        Me.ara_01.Size = New System.Drawing.Size(805, 1)
        Me.ara_01.TabIndex = 206
        '
        'ram
        '
        Me.ram.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ram.Location = New System.Drawing.Point(12, 193)
        Me.ram.Name = "ram"
        Me.ram.Size = New System.Drawing.Size(809, 21)
        Me.ram.TabIndex = 207
        Me.ram.Text = "-"
        Me.ram.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ram_detay
        '
        Me.ram_detay.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ram_detay.Location = New System.Drawing.Point(13, 218)
        Me.ram_detay.Name = "ram_detay"
        Me.ram_detay.Size = New System.Drawing.Size(808, 13)
        Me.ram_detay.TabIndex = 210
        Me.ram_detay.Text = "-"
        Me.ram_detay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ram_hız_l
        '
        Me.ram_hız_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_hız_l.Location = New System.Drawing.Point(14, 283)
        Me.ram_hız_l.Name = "ram_hız_l"
        Me.ram_hız_l.Size = New System.Drawing.Size(184, 15)
        Me.ram_hız_l.TabIndex = 212
        Me.ram_hız_l.Text = "-"
        '
        'ara_02
        '
        Me.ara_02.BackColor = System.Drawing.Color.Gainsboro
        Me.ara_02.Location = New System.Drawing.Point(16, 309)
        Me.ara_02.Name = "ara_02"
        Me.ara_02.Size = New System.Drawing.Size(805, 1)
        Me.ara_02.TabIndex = 213
        '
        'ram_oran_l
        '
        Me.ram_oran_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_oran_l.Location = New System.Drawing.Point(207, 283)
        Me.ram_oran_l.Name = "ram_oran_l"
        Me.ram_oran_l.Size = New System.Drawing.Size(87, 15)
        Me.ram_oran_l.TabIndex = 217
        Me.ram_oran_l.Text = "-"
        '
        'ram_oc_l
        '
        Me.ram_oc_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_oc_l.Location = New System.Drawing.Point(301, 283)
        Me.ram_oc_l.Name = "ram_oc_l"
        Me.ram_oc_l.Size = New System.Drawing.Size(146, 15)
        Me.ram_oc_l.TabIndex = 215
        Me.ram_oc_l.Text = "-"
        '
        'ram_kullanım_l
        '
        Me.ram_kullanım_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_kullanım_l.Location = New System.Drawing.Point(452, 283)
        Me.ram_kullanım_l.Name = "ram_kullanım_l"
        Me.ram_kullanım_l.Size = New System.Drawing.Size(146, 15)
        Me.ram_kullanım_l.TabIndex = 219
        Me.ram_kullanım_l.Text = "-"
        '
        'cpu_hız
        '
        Me.cpu_hız.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cpu_hız.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cpu_hız.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cpu_hız.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cpu_hız.Location = New System.Drawing.Point(100, 58)
        Me.cpu_hız.Multiline = True
        Me.cpu_hız.Name = "cpu_hız"
        Me.cpu_hız.ReadOnly = True
        Me.cpu_hız.Size = New System.Drawing.Size(186, 40)
        Me.cpu_hız.TabIndex = 315
        Me.cpu_hız.TabStop = False
        Me.cpu_hız.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cpu_fsb
        '
        Me.cpu_fsb.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cpu_fsb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cpu_fsb.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cpu_fsb.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cpu_fsb.Location = New System.Drawing.Point(443, 58)
        Me.cpu_fsb.Multiline = True
        Me.cpu_fsb.Name = "cpu_fsb"
        Me.cpu_fsb.ReadOnly = True
        Me.cpu_fsb.Size = New System.Drawing.Size(186, 40)
        Me.cpu_fsb.TabIndex = 316
        Me.cpu_fsb.TabStop = False
        Me.cpu_fsb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cpu_saat
        '
        Me.cpu_saat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cpu_saat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cpu_saat.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cpu_saat.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cpu_saat.Location = New System.Drawing.Point(100, 120)
        Me.cpu_saat.Multiline = True
        Me.cpu_saat.Name = "cpu_saat"
        Me.cpu_saat.ReadOnly = True
        Me.cpu_saat.Size = New System.Drawing.Size(186, 40)
        Me.cpu_saat.TabIndex = 317
        Me.cpu_saat.TabStop = False
        Me.cpu_saat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cpu_kullanım
        '
        Me.cpu_kullanım.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cpu_kullanım.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cpu_kullanım.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cpu_kullanım.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cpu_kullanım.Location = New System.Drawing.Point(484, 120)
        Me.cpu_kullanım.Multiline = True
        Me.cpu_kullanım.Name = "cpu_kullanım"
        Me.cpu_kullanım.ReadOnly = True
        Me.cpu_kullanım.Size = New System.Drawing.Size(145, 40)
        Me.cpu_kullanım.TabIndex = 318
        Me.cpu_kullanım.TabStop = False
        Me.cpu_kullanım.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cpu_oc
        '
        Me.cpu_oc.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cpu_oc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cpu_oc.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cpu_oc.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cpu_oc.Location = New System.Drawing.Point(292, 58)
        Me.cpu_oc.Multiline = True
        Me.cpu_oc.Name = "cpu_oc"
        Me.cpu_oc.ReadOnly = True
        Me.cpu_oc.Size = New System.Drawing.Size(145, 40)
        Me.cpu_oc.TabIndex = 319
        Me.cpu_oc.TabStop = False
        Me.cpu_oc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ram_oc
        '
        Me.ram_oc.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ram_oc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ram_oc.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ram_oc.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ram_oc.Location = New System.Drawing.Point(302, 241)
        Me.ram_oc.Multiline = True
        Me.ram_oc.Name = "ram_oc"
        Me.ram_oc.ReadOnly = True
        Me.ram_oc.Size = New System.Drawing.Size(145, 40)
        Me.ram_oc.TabIndex = 320
        Me.ram_oc.TabStop = False
        Me.ram_oc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ram_kullanım
        '
        Me.ram_kullanım.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ram_kullanım.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ram_kullanım.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ram_kullanım.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ram_kullanım.Location = New System.Drawing.Point(453, 241)
        Me.ram_kullanım.Multiline = True
        Me.ram_kullanım.Name = "ram_kullanım"
        Me.ram_kullanım.ReadOnly = True
        Me.ram_kullanım.Size = New System.Drawing.Size(145, 40)
        Me.ram_kullanım.TabIndex = 321
        Me.ram_kullanım.TabStop = False
        Me.ram_kullanım.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ram_hız
        '
        Me.ram_hız.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ram_hız.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ram_hız.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ram_hız.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ram_hız.Location = New System.Drawing.Point(15, 241)
        Me.ram_hız.Multiline = True
        Me.ram_hız.Name = "ram_hız"
        Me.ram_hız.ReadOnly = True
        Me.ram_hız.Size = New System.Drawing.Size(186, 40)
        Me.ram_hız.TabIndex = 322
        Me.ram_hız.TabStop = False
        Me.ram_hız.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ram_oran
        '
        Me.ram_oran.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ram_oran.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ram_oran.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ram_oran.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ram_oran.Location = New System.Drawing.Point(207, 241)
        Me.ram_oran.Multiline = True
        Me.ram_oran.Name = "ram_oran"
        Me.ram_oran.ReadOnly = True
        Me.ram_oran.Size = New System.Drawing.Size(90, 40)
        Me.ram_oran.TabIndex = 323
        Me.ram_oran.TabStop = False
        Me.ram_oran.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cpu_vcore
        '
        Me.cpu_vcore.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cpu_vcore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cpu_vcore.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cpu_vcore.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cpu_vcore.Location = New System.Drawing.Point(388, 120)
        Me.cpu_vcore.Multiline = True
        Me.cpu_vcore.Name = "cpu_vcore"
        Me.cpu_vcore.ReadOnly = True
        Me.cpu_vcore.Size = New System.Drawing.Size(90, 40)
        Me.cpu_vcore.TabIndex = 324
        Me.cpu_vcore.TabStop = False
        Me.cpu_vcore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cpu_çarpan
        '
        Me.cpu_çarpan.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cpu_çarpan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cpu_çarpan.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cpu_çarpan.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cpu_çarpan.Location = New System.Drawing.Point(292, 120)
        Me.cpu_çarpan.Multiline = True
        Me.cpu_çarpan.Name = "cpu_çarpan"
        Me.cpu_çarpan.ReadOnly = True
        Me.cpu_çarpan.Size = New System.Drawing.Size(90, 40)
        Me.cpu_çarpan.TabIndex = 325
        Me.cpu_çarpan.TabStop = False
        Me.cpu_çarpan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cpu_htlink
        '
        Me.cpu_htlink.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_htlink.Location = New System.Drawing.Point(442, 101)
        Me.cpu_htlink.Name = "cpu_htlink"
        Me.cpu_htlink.Size = New System.Drawing.Size(184, 15)
        Me.cpu_htlink.TabIndex = 328
        Me.cpu_htlink.Text = "-"
        Me.cpu_htlink.UseWaitCursor = True
        Me.cpu_htlink.Visible = False
        '
        'cpu_qpi
        '
        Me.cpu_qpi.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_qpi.Location = New System.Drawing.Point(442, 101)
        Me.cpu_qpi.Name = "cpu_qpi"
        Me.cpu_qpi.Size = New System.Drawing.Size(184, 15)
        Me.cpu_qpi.TabIndex = 327
        Me.cpu_qpi.Text = "-"
        Me.cpu_qpi.Visible = False
        '
        'cpu_ısı
        '
        Me.cpu_ısı.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cpu_ısı.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cpu_ısı.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cpu_ısı.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cpu_ısı.Location = New System.Drawing.Point(635, 120)
        Me.cpu_ısı.Multiline = True
        Me.cpu_ısı.Name = "cpu_ısı"
        Me.cpu_ısı.ReadOnly = True
        Me.cpu_ısı.Size = New System.Drawing.Size(90, 40)
        Me.cpu_ısı.TabIndex = 330
        Me.cpu_ısı.TabStop = False
        Me.cpu_ısı.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cpu_ısı_l
        '
        Me.cpu_ısı_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_ısı_l.Location = New System.Drawing.Point(635, 162)
        Me.cpu_ısı_l.Name = "cpu_ısı_l"
        Me.cpu_ısı_l.Size = New System.Drawing.Size(87, 15)
        Me.cpu_ısı_l.TabIndex = 329
        Me.cpu_ısı_l.Text = "-"
        '
        'cpu_cısı
        '
        Me.cpu_cısı.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cpu_cısı.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cpu_cısı.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cpu_cısı.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cpu_cısı.Location = New System.Drawing.Point(731, 120)
        Me.cpu_cısı.Multiline = True
        Me.cpu_cısı.Name = "cpu_cısı"
        Me.cpu_cısı.ReadOnly = True
        Me.cpu_cısı.Size = New System.Drawing.Size(90, 40)
        Me.cpu_cısı.TabIndex = 332
        Me.cpu_cısı.TabStop = False
        Me.cpu_cısı.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cpu_cısı_l
        '
        Me.cpu_cısı_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_cısı_l.Location = New System.Drawing.Point(731, 162)
        Me.cpu_cısı_l.Name = "cpu_cısı_l"
        Me.cpu_cısı_l.Size = New System.Drawing.Size(87, 15)
        Me.cpu_cısı_l.TabIndex = 331
        Me.cpu_cısı_l.Text = "-"
        '
        'cpu_fan
        '
        Me.cpu_fan.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cpu_fan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cpu_fan.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cpu_fan.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cpu_fan.Location = New System.Drawing.Point(635, 58)
        Me.cpu_fan.Multiline = True
        Me.cpu_fan.Name = "cpu_fan"
        Me.cpu_fan.ReadOnly = True
        Me.cpu_fan.Size = New System.Drawing.Size(186, 40)
        Me.cpu_fan.TabIndex = 336
        Me.cpu_fan.TabStop = False
        Me.cpu_fan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cpu_fan_l
        '
        Me.cpu_fan_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cpu_fan_l.Location = New System.Drawing.Point(634, 101)
        Me.cpu_fan_l.Name = "cpu_fan_l"
        Me.cpu_fan_l.Size = New System.Drawing.Size(187, 15)
        Me.cpu_fan_l.TabIndex = 335
        Me.cpu_fan_l.Text = "-"
        '
        'ram_voltaj
        '
        Me.ram_voltaj.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ram_voltaj.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ram_voltaj.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ram_voltaj.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ram_voltaj.Location = New System.Drawing.Point(604, 241)
        Me.ram_voltaj.Multiline = True
        Me.ram_voltaj.Name = "ram_voltaj"
        Me.ram_voltaj.ReadOnly = True
        Me.ram_voltaj.Size = New System.Drawing.Size(90, 40)
        Me.ram_voltaj.TabIndex = 338
        Me.ram_voltaj.TabStop = False
        Me.ram_voltaj.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ram_voltaj_l
        '
        Me.ram_voltaj_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_voltaj_l.Location = New System.Drawing.Point(604, 283)
        Me.ram_voltaj_l.Name = "ram_voltaj_l"
        Me.ram_voltaj_l.Size = New System.Drawing.Size(87, 15)
        Me.ram_voltaj_l.TabIndex = 337
        Me.ram_voltaj_l.Text = "-"
        '
        'ram_latency
        '
        Me.ram_latency.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ram_latency.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ram_latency.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ram_latency.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ram_latency.Location = New System.Drawing.Point(700, 241)
        Me.ram_latency.Multiline = True
        Me.ram_latency.Name = "ram_latency"
        Me.ram_latency.ReadOnly = True
        Me.ram_latency.Size = New System.Drawing.Size(121, 40)
        Me.ram_latency.TabIndex = 340
        Me.ram_latency.TabStop = False
        Me.ram_latency.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ram_latency_l
        '
        Me.ram_latency_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ram_latency_l.Location = New System.Drawing.Point(700, 283)
        Me.ram_latency_l.Name = "ram_latency_l"
        Me.ram_latency_l.Size = New System.Drawing.Size(121, 15)
        Me.ram_latency_l.TabIndex = 339
        Me.ram_latency_l.Text = "-"
        '
        'mbo_detay
        '
        Me.mbo_detay.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.mbo_detay.Location = New System.Drawing.Point(174, 345)
        Me.mbo_detay.Name = "mbo_detay"
        Me.mbo_detay.Size = New System.Drawing.Size(647, 13)
        Me.mbo_detay.TabIndex = 342
        Me.mbo_detay.Text = "-"
        Me.mbo_detay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mbo
        '
        Me.mbo.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.mbo.Location = New System.Drawing.Point(173, 320)
        Me.mbo.Name = "mbo"
        Me.mbo.Size = New System.Drawing.Size(648, 21)
        Me.mbo.TabIndex = 341
        Me.mbo.Text = "-"
        Me.mbo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mbo_logo
        '
        Me.mbo_logo.Location = New System.Drawing.Point(12, 317)
        Me.mbo_logo.Name = "mbo_logo"
        Me.mbo_logo.Size = New System.Drawing.Size(150, 50)
        Me.mbo_logo.TabIndex = 343
        Me.mbo_logo.TabStop = False
        '
        'mbo_12v
        '
        Me.mbo_12v.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mbo_12v.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mbo_12v.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.mbo_12v.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.mbo_12v.Location = New System.Drawing.Point(15, 375)
        Me.mbo_12v.Multiline = True
        Me.mbo_12v.Name = "mbo_12v"
        Me.mbo_12v.ReadOnly = True
        Me.mbo_12v.Size = New System.Drawing.Size(134, 40)
        Me.mbo_12v.TabIndex = 345
        Me.mbo_12v.TabStop = False
        Me.mbo_12v.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mbo_12v_l
        '
        Me.mbo_12v_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.mbo_12v_l.Location = New System.Drawing.Point(15, 417)
        Me.mbo_12v_l.Name = "mbo_12v_l"
        Me.mbo_12v_l.Size = New System.Drawing.Size(87, 15)
        Me.mbo_12v_l.TabIndex = 344
        Me.mbo_12v_l.Text = "-"
        '
        'vga_logo
        '
        Me.vga_logo.Location = New System.Drawing.Point(12, 450)
        Me.vga_logo.Name = "vga_logo"
        Me.vga_logo.Size = New System.Drawing.Size(80, 80)
        Me.vga_logo.TabIndex = 347
        Me.vga_logo.TabStop = False
        '
        'ara_03
        '
        Me.ara_03.BackColor = System.Drawing.Color.Gainsboro
        Me.ara_03.Location = New System.Drawing.Point(16, 441)
        Me.ara_03.Name = "ara_03"
        Me.ara_03.Size = New System.Drawing.Size(805, 1)
        Me.ara_03.TabIndex = 346
        '
        'mbo_3v
        '
        Me.mbo_3v.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mbo_3v.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mbo_3v.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.mbo_3v.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.mbo_3v.Location = New System.Drawing.Point(155, 375)
        Me.mbo_3v.Multiline = True
        Me.mbo_3v.Name = "mbo_3v"
        Me.mbo_3v.ReadOnly = True
        Me.mbo_3v.Size = New System.Drawing.Size(90, 40)
        Me.mbo_3v.TabIndex = 349
        Me.mbo_3v.TabStop = False
        Me.mbo_3v.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mbo_3v_l
        '
        Me.mbo_3v_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.mbo_3v_l.Location = New System.Drawing.Point(155, 417)
        Me.mbo_3v_l.Name = "mbo_3v_l"
        Me.mbo_3v_l.Size = New System.Drawing.Size(87, 15)
        Me.mbo_3v_l.TabIndex = 348
        Me.mbo_3v_l.Text = "-"
        '
        'mbo_5v
        '
        Me.mbo_5v.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mbo_5v.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mbo_5v.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.mbo_5v.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.mbo_5v.Location = New System.Drawing.Point(251, 375)
        Me.mbo_5v.Multiline = True
        Me.mbo_5v.Name = "mbo_5v"
        Me.mbo_5v.ReadOnly = True
        Me.mbo_5v.Size = New System.Drawing.Size(90, 40)
        Me.mbo_5v.TabIndex = 351
        Me.mbo_5v.TabStop = False
        Me.mbo_5v.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mbo_5v_l
        '
        Me.mbo_5v_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.mbo_5v_l.Location = New System.Drawing.Point(251, 417)
        Me.mbo_5v_l.Name = "mbo_5v_l"
        Me.mbo_5v_l.Size = New System.Drawing.Size(87, 15)
        Me.mbo_5v_l.TabIndex = 350
        Me.mbo_5v_l.Text = "-"
        '
        'mbo_5vsb
        '
        Me.mbo_5vsb.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mbo_5vsb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mbo_5vsb.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.mbo_5vsb.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.mbo_5vsb.Location = New System.Drawing.Point(347, 375)
        Me.mbo_5vsb.Multiline = True
        Me.mbo_5vsb.Name = "mbo_5vsb"
        Me.mbo_5vsb.ReadOnly = True
        Me.mbo_5vsb.Size = New System.Drawing.Size(90, 40)
        Me.mbo_5vsb.TabIndex = 353
        Me.mbo_5vsb.TabStop = False
        Me.mbo_5vsb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mbo_5vsb_l
        '
        Me.mbo_5vsb_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.mbo_5vsb_l.Location = New System.Drawing.Point(347, 417)
        Me.mbo_5vsb_l.Name = "mbo_5vsb_l"
        Me.mbo_5vsb_l.Size = New System.Drawing.Size(87, 15)
        Me.mbo_5vsb_l.TabIndex = 352
        Me.mbo_5vsb_l.Text = "-"
        '
        'mbo_ısı
        '
        Me.mbo_ısı.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mbo_ısı.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mbo_ısı.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.mbo_ısı.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.mbo_ısı.Location = New System.Drawing.Point(443, 375)
        Me.mbo_ısı.Multiline = True
        Me.mbo_ısı.Name = "mbo_ısı"
        Me.mbo_ısı.ReadOnly = True
        Me.mbo_ısı.Size = New System.Drawing.Size(90, 40)
        Me.mbo_ısı.TabIndex = 355
        Me.mbo_ısı.TabStop = False
        Me.mbo_ısı.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mbo_ısı_l
        '
        Me.mbo_ısı_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.mbo_ısı_l.Location = New System.Drawing.Point(443, 417)
        Me.mbo_ısı_l.Name = "mbo_ısı_l"
        Me.mbo_ısı_l.Size = New System.Drawing.Size(87, 15)
        Me.mbo_ısı_l.TabIndex = 354
        Me.mbo_ısı_l.Text = "-"
        '
        'mbo_fan
        '
        Me.mbo_fan.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mbo_fan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mbo_fan.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.mbo_fan.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.mbo_fan.Location = New System.Drawing.Point(539, 375)
        Me.mbo_fan.Multiline = True
        Me.mbo_fan.Name = "mbo_fan"
        Me.mbo_fan.ReadOnly = True
        Me.mbo_fan.Size = New System.Drawing.Size(186, 40)
        Me.mbo_fan.TabIndex = 357
        Me.mbo_fan.TabStop = False
        Me.mbo_fan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mbo_fan_l
        '
        Me.mbo_fan_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.mbo_fan_l.Location = New System.Drawing.Point(538, 418)
        Me.mbo_fan_l.Name = "mbo_fan_l"
        Me.mbo_fan_l.Size = New System.Drawing.Size(187, 15)
        Me.mbo_fan_l.TabIndex = 356
        Me.mbo_fan_l.Text = "-"
        '
        'hdd_ısı
        '
        Me.hdd_ısı.BackColor = System.Drawing.Color.WhiteSmoke
        Me.hdd_ısı.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hdd_ısı.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.hdd_ısı.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.hdd_ısı.Location = New System.Drawing.Point(731, 375)
        Me.hdd_ısı.Multiline = True
        Me.hdd_ısı.Name = "hdd_ısı"
        Me.hdd_ısı.ReadOnly = True
        Me.hdd_ısı.Size = New System.Drawing.Size(90, 40)
        Me.hdd_ısı.TabIndex = 359
        Me.hdd_ısı.TabStop = False
        Me.hdd_ısı.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hdd_ısı_l
        '
        Me.hdd_ısı_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.hdd_ısı_l.Location = New System.Drawing.Point(731, 417)
        Me.hdd_ısı_l.Name = "hdd_ısı_l"
        Me.hdd_ısı_l.Size = New System.Drawing.Size(87, 15)
        Me.hdd_ısı_l.TabIndex = 358
        Me.hdd_ısı_l.Text = "-"
        '
        'vga_detay
        '
        Me.vga_detay.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.vga_detay.Location = New System.Drawing.Point(102, 475)
        Me.vga_detay.Name = "vga_detay"
        Me.vga_detay.Size = New System.Drawing.Size(719, 13)
        Me.vga_detay.TabIndex = 361
        Me.vga_detay.Text = "-"
        Me.vga_detay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga
        '
        Me.vga.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.vga.Location = New System.Drawing.Point(101, 450)
        Me.vga.Name = "vga"
        Me.vga.Size = New System.Drawing.Size(720, 21)
        Me.vga.TabIndex = 360
        Me.vga.Text = "-"
        Me.vga.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_ısı
        '
        Me.vga_ısı.BackColor = System.Drawing.Color.WhiteSmoke
        Me.vga_ısı.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vga_ısı.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.vga_ısı.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.vga_ısı.Location = New System.Drawing.Point(105, 496)
        Me.vga_ısı.Multiline = True
        Me.vga_ısı.Name = "vga_ısı"
        Me.vga_ısı.ReadOnly = True
        Me.vga_ısı.Size = New System.Drawing.Size(90, 40)
        Me.vga_ısı.TabIndex = 363
        Me.vga_ısı.TabStop = False
        Me.vga_ısı.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vga_ısı_l
        '
        Me.vga_ısı_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_ısı_l.Location = New System.Drawing.Point(105, 538)
        Me.vga_ısı_l.Name = "vga_ısı_l"
        Me.vga_ısı_l.Size = New System.Drawing.Size(87, 15)
        Me.vga_ısı_l.TabIndex = 362
        Me.vga_ısı_l.Text = "-"
        '
        'kapat
        '
        Me.kapat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.kapat.Image = Global.BlackBox.My.Resources.Resources.geri
        Me.kapat.Location = New System.Drawing.Point(781, 9)
        Me.kapat.Name = "kapat"
        Me.kapat.Size = New System.Drawing.Size(16, 16)
        Me.kapat.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.kapat.TabIndex = 364
        Me.kapat.TabStop = False
        '
        'vga_gpu
        '
        Me.vga_gpu.BackColor = System.Drawing.Color.WhiteSmoke
        Me.vga_gpu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vga_gpu.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.vga_gpu.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.vga_gpu.Location = New System.Drawing.Point(201, 496)
        Me.vga_gpu.Multiline = True
        Me.vga_gpu.Name = "vga_gpu"
        Me.vga_gpu.ReadOnly = True
        Me.vga_gpu.Size = New System.Drawing.Size(186, 40)
        Me.vga_gpu.TabIndex = 366
        Me.vga_gpu.TabStop = False
        Me.vga_gpu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vga_gpu_l
        '
        Me.vga_gpu_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_gpu_l.Location = New System.Drawing.Point(200, 539)
        Me.vga_gpu_l.Name = "vga_gpu_l"
        Me.vga_gpu_l.Size = New System.Drawing.Size(187, 15)
        Me.vga_gpu_l.TabIndex = 365
        Me.vga_gpu_l.Text = "-"
        '
        'vga_shader
        '
        Me.vga_shader.BackColor = System.Drawing.Color.WhiteSmoke
        Me.vga_shader.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vga_shader.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.vga_shader.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.vga_shader.Location = New System.Drawing.Point(393, 496)
        Me.vga_shader.Multiline = True
        Me.vga_shader.Name = "vga_shader"
        Me.vga_shader.ReadOnly = True
        Me.vga_shader.Size = New System.Drawing.Size(186, 40)
        Me.vga_shader.TabIndex = 368
        Me.vga_shader.TabStop = False
        Me.vga_shader.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vga_shader_l
        '
        Me.vga_shader_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_shader_l.Location = New System.Drawing.Point(392, 539)
        Me.vga_shader_l.Name = "vga_shader_l"
        Me.vga_shader_l.Size = New System.Drawing.Size(187, 15)
        Me.vga_shader_l.TabIndex = 367
        Me.vga_shader_l.Text = "-"
        '
        'vga_ram
        '
        Me.vga_ram.BackColor = System.Drawing.Color.WhiteSmoke
        Me.vga_ram.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vga_ram.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.vga_ram.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.vga_ram.Location = New System.Drawing.Point(585, 496)
        Me.vga_ram.Multiline = True
        Me.vga_ram.Name = "vga_ram"
        Me.vga_ram.ReadOnly = True
        Me.vga_ram.Size = New System.Drawing.Size(186, 40)
        Me.vga_ram.TabIndex = 370
        Me.vga_ram.TabStop = False
        Me.vga_ram.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vga_ram_l
        '
        Me.vga_ram_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_ram_l.Location = New System.Drawing.Point(584, 539)
        Me.vga_ram_l.Name = "vga_ram_l"
        Me.vga_ram_l.Size = New System.Drawing.Size(187, 15)
        Me.vga_ram_l.TabIndex = 369
        Me.vga_ram_l.Text = "-"
        '
        'OverclockPanel
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(839, 559)
        Me.Controls.Add(Me.vga_ram)
        Me.Controls.Add(Me.vga_ram_l)
        Me.Controls.Add(Me.vga_shader)
        Me.Controls.Add(Me.vga_shader_l)
        Me.Controls.Add(Me.vga_gpu)
        Me.Controls.Add(Me.vga_gpu_l)
        Me.Controls.Add(Me.kapat)
        Me.Controls.Add(Me.vga_ısı)
        Me.Controls.Add(Me.vga_ısı_l)
        Me.Controls.Add(Me.vga_detay)
        Me.Controls.Add(Me.vga)
        Me.Controls.Add(Me.hdd_ısı)
        Me.Controls.Add(Me.hdd_ısı_l)
        Me.Controls.Add(Me.mbo_fan)
        Me.Controls.Add(Me.mbo_fan_l)
        Me.Controls.Add(Me.mbo_ısı)
        Me.Controls.Add(Me.mbo_ısı_l)
        Me.Controls.Add(Me.mbo_5vsb)
        Me.Controls.Add(Me.mbo_5vsb_l)
        Me.Controls.Add(Me.mbo_5v)
        Me.Controls.Add(Me.mbo_5v_l)
        Me.Controls.Add(Me.mbo_3v)
        Me.Controls.Add(Me.mbo_3v_l)
        Me.Controls.Add(Me.vga_logo)
        Me.Controls.Add(Me.ara_03)
        Me.Controls.Add(Me.mbo_12v)
        Me.Controls.Add(Me.mbo_12v_l)
        Me.Controls.Add(Me.mbo_logo)
        Me.Controls.Add(Me.mbo_detay)
        Me.Controls.Add(Me.mbo)
        Me.Controls.Add(Me.ram_latency)
        Me.Controls.Add(Me.ram_latency_l)
        Me.Controls.Add(Me.ram_voltaj)
        Me.Controls.Add(Me.ram_voltaj_l)
        Me.Controls.Add(Me.cpu_fan)
        Me.Controls.Add(Me.cpu_fan_l)
        Me.Controls.Add(Me.cpu_cısı)
        Me.Controls.Add(Me.cpu_cısı_l)
        Me.Controls.Add(Me.cpu_ısı)
        Me.Controls.Add(Me.cpu_ısı_l)
        Me.Controls.Add(Me.cpu_çarpan)
        Me.Controls.Add(Me.cpu_vcore)
        Me.Controls.Add(Me.ram_oran)
        Me.Controls.Add(Me.ram_hız)
        Me.Controls.Add(Me.ram_kullanım)
        Me.Controls.Add(Me.ram_oc)
        Me.Controls.Add(Me.cpu_oc)
        Me.Controls.Add(Me.cpu_kullanım)
        Me.Controls.Add(Me.cpu_saat)
        Me.Controls.Add(Me.cpu_fsb)
        Me.Controls.Add(Me.cpu_hız)
        Me.Controls.Add(Me.ram_kullanım_l)
        Me.Controls.Add(Me.ram_oran_l)
        Me.Controls.Add(Me.ram_oc_l)
        Me.Controls.Add(Me.ara_02)
        Me.Controls.Add(Me.ram_hız_l)
        Me.Controls.Add(Me.ram_detay)
        Me.Controls.Add(Me.ram)
        Me.Controls.Add(Me.ara_01)
        Me.Controls.Add(Me.cpu_detay)
        Me.Controls.Add(Me.cpu_vcore_l)
        Me.Controls.Add(Me.cpu_kullanım_l)
        Me.Controls.Add(Me.cpu_saat_l)
        Me.Controls.Add(Me.cpu_fsb_l)
        Me.Controls.Add(Me.cpu_oc_l)
        Me.Controls.Add(Me.cpu)
        Me.Controls.Add(Me.cpu_çarpan_l)
        Me.Controls.Add(Me.cpu_hız_l)
        Me.Controls.Add(Me.cpu_logo)
        Me.Controls.Add(Me.menü)
        Me.Controls.Add(Me.cpu_htlink)
        Me.Controls.Add(Me.cpu_qpi)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OverclockPanel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Overclocking Panel"
        CType(Me.menü, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cpu_logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mbo_logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vga_logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kapat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents menü As System.Windows.Forms.PictureBox
    Friend WithEvents zaman As System.Windows.Forms.Timer
    Friend WithEvents cpu_logo As System.Windows.Forms.PictureBox
    Friend WithEvents cpu_hız_l As System.Windows.Forms.Label
    Friend WithEvents cpu_çarpan_l As System.Windows.Forms.Label
    Friend WithEvents cpu As System.Windows.Forms.Label
    Friend WithEvents cpu_oc_l As System.Windows.Forms.Label
    Friend WithEvents cpu_fsb_l As System.Windows.Forms.Label
    Friend WithEvents cpu_saat_l As System.Windows.Forms.Label
    Friend WithEvents cpu_kullanım_l As System.Windows.Forms.Label
    Friend WithEvents cpu_vcore_l As System.Windows.Forms.Label
    Friend WithEvents cpu_detay As System.Windows.Forms.Label
    Friend WithEvents ara_01 As System.Windows.Forms.Panel
    Friend WithEvents ram As System.Windows.Forms.Label
    Friend WithEvents ram_detay As System.Windows.Forms.Label
    Friend WithEvents ram_hız_l As System.Windows.Forms.Label
    Friend WithEvents ara_02 As System.Windows.Forms.Panel
    Friend WithEvents ram_oran_l As System.Windows.Forms.Label
    Friend WithEvents ram_oc_l As System.Windows.Forms.Label
    Friend WithEvents ram_kullanım_l As System.Windows.Forms.Label
    Friend WithEvents cpu_hız As System.Windows.Forms.TextBox
    Friend WithEvents cpu_fsb As System.Windows.Forms.TextBox
    Friend WithEvents cpu_saat As System.Windows.Forms.TextBox
    Friend WithEvents cpu_kullanım As System.Windows.Forms.TextBox
    Friend WithEvents cpu_oc As System.Windows.Forms.TextBox
    Friend WithEvents ram_oc As System.Windows.Forms.TextBox
    Friend WithEvents ram_kullanım As System.Windows.Forms.TextBox
    Friend WithEvents ram_hız As System.Windows.Forms.TextBox
    Friend WithEvents ram_oran As System.Windows.Forms.TextBox
    Friend WithEvents cpu_vcore As System.Windows.Forms.TextBox
    Friend WithEvents cpu_çarpan As System.Windows.Forms.TextBox
    Friend WithEvents cpu_htlink As System.Windows.Forms.Label
    Friend WithEvents cpu_qpi As System.Windows.Forms.Label
    Friend WithEvents cpu_ısı As System.Windows.Forms.TextBox
    Friend WithEvents cpu_ısı_l As System.Windows.Forms.Label
    Friend WithEvents cpu_cısı As System.Windows.Forms.TextBox
    Friend WithEvents cpu_cısı_l As System.Windows.Forms.Label
    Friend WithEvents cpu_fan As System.Windows.Forms.TextBox
    Friend WithEvents cpu_fan_l As System.Windows.Forms.Label
    Friend WithEvents ram_voltaj As System.Windows.Forms.TextBox
    Friend WithEvents ram_voltaj_l As System.Windows.Forms.Label
    Friend WithEvents ram_latency As System.Windows.Forms.TextBox
    Friend WithEvents ram_latency_l As System.Windows.Forms.Label
    Friend WithEvents mbo_detay As System.Windows.Forms.Label
    Friend WithEvents mbo As System.Windows.Forms.Label
    Friend WithEvents mbo_logo As System.Windows.Forms.PictureBox
    Friend WithEvents mbo_12v As System.Windows.Forms.TextBox
    Friend WithEvents mbo_12v_l As System.Windows.Forms.Label
    Friend WithEvents vga_logo As System.Windows.Forms.PictureBox
    Friend WithEvents ara_03 As System.Windows.Forms.Panel
    Friend WithEvents mbo_3v As System.Windows.Forms.TextBox
    Friend WithEvents mbo_3v_l As System.Windows.Forms.Label
    Friend WithEvents mbo_5v As System.Windows.Forms.TextBox
    Friend WithEvents mbo_5v_l As System.Windows.Forms.Label
    Friend WithEvents mbo_5vsb As System.Windows.Forms.TextBox
    Friend WithEvents mbo_5vsb_l As System.Windows.Forms.Label
    Friend WithEvents mbo_ısı As System.Windows.Forms.TextBox
    Friend WithEvents mbo_ısı_l As System.Windows.Forms.Label
    Friend WithEvents mbo_fan As System.Windows.Forms.TextBox
    Friend WithEvents mbo_fan_l As System.Windows.Forms.Label
    Friend WithEvents hdd_ısı As System.Windows.Forms.TextBox
    Friend WithEvents hdd_ısı_l As System.Windows.Forms.Label
    Friend WithEvents vga_detay As System.Windows.Forms.Label
    Friend WithEvents vga As System.Windows.Forms.Label
    Friend WithEvents vga_ısı As System.Windows.Forms.TextBox
    Friend WithEvents vga_ısı_l As System.Windows.Forms.Label
    Friend WithEvents kapat As System.Windows.Forms.PictureBox
    Friend WithEvents vga_gpu As System.Windows.Forms.TextBox
    Friend WithEvents vga_gpu_l As System.Windows.Forms.Label
    Friend WithEvents vga_shader As System.Windows.Forms.TextBox
    Friend WithEvents vga_shader_l As System.Windows.Forms.Label
    Friend WithEvents vga_ram As System.Windows.Forms.TextBox
    Friend WithEvents vga_ram_l As System.Windows.Forms.Label
End Class
