Partial Class gövde
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'vga_other
        '
        Me.vga_other.Controls.Add(Me.vga_pipeline)
        Me.vga_other.Controls.Add(Me.VideoCaptionTwentySeven)
        Me.vga_other.Controls.Add(Me.vga_vpipe)
        Me.vga_other.Controls.Add(Me.VideoCaptionTwentyEight)
        Me.vga_other.Controls.Add(Me.vga_raster)
        Me.vga_other.Controls.Add(Me.vga_opengl)
        Me.vga_other.Controls.Add(Me.vga_texture)
        Me.vga_other.Controls.Add(Me.VgaCaption40)
        Me.vga_other.Controls.Add(Me.VgaCaption39)
        Me.vga_other.Controls.Add(Me.vga_shader)
        Me.vga_other.Controls.Add(Me.VgaCaption38)
        Me.vga_other.Controls.Add(Me.VideoPowerCaption)
        Me.vga_other.Controls.Add(Me.VideoFanLabel)
        Me.vga_other.Controls.Add(Me.VgaCaption37)
        Me.vga_other.Controls.Add(Me.vga_watt)
        Me.vga_other.Controls.Add(Me.vga_pipeline_l)
        Me.vga_other.Controls.Add(Me.vga_directx_l)
        Me.vga_other.Controls.Add(Me.vga_vpipe_l)
        Me.vga_other.Controls.Add(Me.VideoDirectXCaption)
        Me.vga_other.Controls.Add(Me.vga_texture_l)
        Me.vga_other.Controls.Add(Me.vga_directx)
        Me.vga_other.Controls.Add(Me.vga_raster_l)
        Me.vga_other.Controls.Add(Me.vga_vertex_l)
        Me.vga_other.Controls.Add(Me.VideoPixelFillRate)
        Me.vga_other.Controls.Add(Me.VgaTfrLabel)
        Me.vga_other.Controls.Add(Me.VideoCaptionThirty)
        Me.vga_other.Controls.Add(Me.vga_pixel_l)
        Me.vga_other.Controls.Add(Me.VideoPixelFillRateLabel)
        Me.vga_other.Controls.Add(Me.vga_vshader_l)
        Me.vga_other.Controls.Add(Me.vga_flops)
        Me.vga_other.Controls.Add(Me.VgaCaption31)
        Me.vga_other.Controls.Add(Me.VideoCaptionTwentyNine)
        Me.vga_other.Controls.Add(Me.VgaCaption32)
        Me.vga_other.Controls.Add(Me.vga_flops_l)
        Me.vga_other.Controls.Add(Me.VgaCaption33)
        Me.vga_other.Controls.Add(Me.vga_vshader)
        Me.vga_other.Controls.Add(Me.VgaCaption34)
        Me.vga_other.Controls.Add(Me.vga_pixel)
        Me.vga_other.Controls.Add(Me.VgaTfrBox)
        Me.vga_other.Controls.Add(Me.vga_vertex)
        Me.vga_other.Location = New System.Drawing.Point(10, 230)
        Me.vga_other.Name = "vga_other"
        Me.vga_other.Size = New System.Drawing.Size(636, 146)
        Me.vga_other.TabIndex = 306
        Me.vga_other.TabStop = False
        '
        'vga_watt_l
        '
        Me.vga_watt_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_watt_l.Location = New System.Drawing.Point(7, 39)
        Me.vga_watt_l.Name = "vga_watt_l"
        Me.vga_watt_l.Size = New System.Drawing.Size(104, 15)
        Me.vga_watt_l.TabIndex = 258
        Me.vga_watt_l.Text = "-"
        Me.vga_watt_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_profil
        '
        Me.vga_profil.BackColor = System.Drawing.Color.White
        Me.vga_profil.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_profil.Location = New System.Drawing.Point(119, 18)
        Me.vga_profil.Name = "vga_profil"
        Me.vga_profil.ReadOnly = True
        Me.vga_profil.Size = New System.Drawing.Size(86, 16)
        Me.vga_profil.TabIndex = 264
        Me.vga_profil.TabStop = False
        Me.vga_profil.Text = "-"
        '
        'vga_ffpipe
        '
        Me.vga_ffpipe.BackColor = System.Drawing.Color.White
        Me.vga_ffpipe.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_ffpipe.Location = New System.Drawing.Point(542, 81)
        Me.vga_ffpipe.Name = "vga_ffpipe"
        Me.vga_ffpipe.ReadOnly = True
        Me.vga_ffpipe.Size = New System.Drawing.Size(86, 16)
        Me.vga_ffpipe.TabIndex = 305
        Me.vga_ffpipe.TabStop = False
        Me.vga_ffpipe.Text = "-"
        '
        'VgaCaption36
        '
        Me.VgaCaption36.AutoSize = True
        Me.VgaCaption36.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VgaCaption36.Location = New System.Drawing.Point(531, 39)
        Me.VgaCaption36.Name = "VgaCaption36"
        Me.VgaCaption36.Size = New System.Drawing.Size(10, 15)
        Me.VgaCaption36.TabIndex = 304
        Me.VgaCaption36.Text = ":"
        Me.VgaCaption36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_opengl_l
        '
        Me.vga_opengl_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_opengl_l.Location = New System.Drawing.Point(7, 81)
        Me.vga_opengl_l.Name = "vga_opengl_l"
        Me.vga_opengl_l.Size = New System.Drawing.Size(104, 15)
        Me.vga_opengl_l.TabIndex = 33
        Me.vga_opengl_l.Text = "-"
        Me.vga_opengl_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_profil_l
        '
        Me.vga_profil_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_profil_l.Location = New System.Drawing.Point(7, 18)
        Me.vga_profil_l.Name = "vga_profil_l"
        Me.vga_profil_l.Size = New System.Drawing.Size(104, 15)
        Me.vga_profil_l.TabIndex = 262
        Me.vga_profil_l.Text = "-"
        '
        'vga_ffpipe_l
        '
        Me.vga_ffpipe_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_ffpipe_l.Location = New System.Drawing.Point(430, 81)
        Me.vga_ffpipe_l.Name = "vga_ffpipe_l"
        Me.vga_ffpipe_l.Size = New System.Drawing.Size(104, 15)
        Me.vga_ffpipe_l.TabIndex = 303
        Me.vga_ffpipe_l.Text = "-"
        Me.vga_ffpipe_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VgaScpuBox
        '
        Me.VgaScpuBox.BackColor = System.Drawing.Color.White
        Me.VgaScpuBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.VgaScpuBox.Location = New System.Drawing.Point(332, 18)
        Me.VgaScpuBox.Name = "VgaScpuBox"
        Me.VgaScpuBox.ReadOnly = True
        Me.VgaScpuBox.Size = New System.Drawing.Size(86, 16)
        Me.VgaScpuBox.TabIndex = 302
        Me.VgaScpuBox.TabStop = False
        Me.VgaScpuBox.Text = "-"
        '
        'vga_shader_l
        '
        Me.vga_shader_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_shader_l.Location = New System.Drawing.Point(430, 18)
        Me.vga_shader_l.Name = "vga_shader_l"
        Me.vga_shader_l.Size = New System.Drawing.Size(104, 15)
        Me.vga_shader_l.TabIndex = 39
        Me.vga_shader_l.Text = "-"
        Me.vga_shader_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VideoFan
        '
        Me.VideoFan.BackColor = System.Drawing.Color.White
        Me.VideoFan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.VideoFan.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.VideoFan.Location = New System.Drawing.Point(542, 123)
        Me.VideoFan.Name = "VideoFan"
        Me.VideoFan.ReadOnly = True
        Me.VideoFan.Size = New System.Drawing.Size(86, 16)
        Me.VideoFan.TabIndex = 256
        Me.VideoFan.TabStop = False
        Me.VideoFan.Text = "-"
        '
        'VgaCaption35
        '
        Me.VgaCaption35.AutoSize = True
        Me.VgaCaption35.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VgaCaption35.Location = New System.Drawing.Point(531, 18)
        Me.VgaCaption35.Name = "VgaCaption35"
        Me.VgaCaption35.Size = New System.Drawing.Size(10, 15)
        Me.VgaCaption35.TabIndex = 301
        Me.VgaCaption35.Text = ":"
        Me.VgaCaption35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VideoCaptionTwentyFive
        '
        Me.VideoCaptionTwentyFive.AutoSize = True
        Me.VideoCaptionTwentyFive.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoCaptionTwentyFive.Location = New System.Drawing.Point(108, 60)
        Me.VideoCaptionTwentyFive.Name = "VideoCaptionTwentyFive"
        Me.VideoCaptionTwentyFive.Size = New System.Drawing.Size(10, 15)
        Me.VideoCaptionTwentyFive.TabIndex = 34
        Me.VideoCaptionTwentyFive.Text = ":"
        Me.VideoCaptionTwentyFive.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VgaScpuLabel
        '
        Me.VgaScpuLabel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VgaScpuLabel.Location = New System.Drawing.Point(220, 18)
        Me.VgaScpuLabel.Name = "VgaScpuLabel"
        Me.VgaScpuLabel.Size = New System.Drawing.Size(104, 15)
        Me.VgaScpuLabel.TabIndex = 300
        Me.VgaScpuLabel.Text = "-"
        Me.VgaScpuLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VideoCaptionTwentySix
        '
        Me.VideoCaptionTwentySix.AutoSize = True
        Me.VideoCaptionTwentySix.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoCaptionTwentySix.Location = New System.Drawing.Point(108, 81)
        Me.VideoCaptionTwentySix.Name = "VideoCaptionTwentySix"
        Me.VideoCaptionTwentySix.Size = New System.Drawing.Size(10, 15)
        Me.VideoCaptionTwentySix.TabIndex = 36
        Me.VideoCaptionTwentySix.Text = ":"
        Me.VideoCaptionTwentySix.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_pipeline
        '
        Me.vga_pipeline.BackColor = System.Drawing.Color.White
        Me.vga_pipeline.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_pipeline.Location = New System.Drawing.Point(542, 102)
        Me.vga_pipeline.Name = "vga_pipeline"
        Me.vga_pipeline.ReadOnly = True
        Me.vga_pipeline.Size = New System.Drawing.Size(86, 16)
        Me.vga_pipeline.TabIndex = 299
        Me.vga_pipeline.TabStop = False
        Me.vga_pipeline.Text = "-"
        '
        'VideoCaptionTwentySeven
        '
        Me.VideoCaptionTwentySeven.AutoSize = True
        Me.VideoCaptionTwentySeven.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoCaptionTwentySeven.Location = New System.Drawing.Point(108, 102)
        Me.VideoCaptionTwentySeven.Name = "VideoCaptionTwentySeven"
        Me.VideoCaptionTwentySeven.Size = New System.Drawing.Size(10, 15)
        Me.VideoCaptionTwentySeven.TabIndex = 38
        Me.VideoCaptionTwentySeven.Text = ":"
        Me.VideoCaptionTwentySeven.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_vpipe
        '
        Me.vga_vpipe.BackColor = System.Drawing.Color.White
        Me.vga_vpipe.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_vpipe.Location = New System.Drawing.Point(542, 60)
        Me.vga_vpipe.Name = "vga_vpipe"
        Me.vga_vpipe.ReadOnly = True
        Me.vga_vpipe.Size = New System.Drawing.Size(86, 16)
        Me.vga_vpipe.TabIndex = 298
        Me.vga_vpipe.TabStop = False
        Me.vga_vpipe.Text = "-"
        '
        'VideoCaptionTwentyEight
        '
        Me.VideoCaptionTwentyEight.AutoSize = True
        Me.VideoCaptionTwentyEight.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoCaptionTwentyEight.Location = New System.Drawing.Point(108, 123)
        Me.VideoCaptionTwentyEight.Name = "VideoCaptionTwentyEight"
        Me.VideoCaptionTwentyEight.Size = New System.Drawing.Size(10, 15)
        Me.VideoCaptionTwentyEight.TabIndex = 40
        Me.VideoCaptionTwentyEight.Text = ":"
        Me.VideoCaptionTwentyEight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_raster
        '
        Me.vga_raster.BackColor = System.Drawing.Color.White
        Me.vga_raster.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_raster.Location = New System.Drawing.Point(332, 60)
        Me.vga_raster.Name = "vga_raster"
        Me.vga_raster.ReadOnly = True
        Me.vga_raster.Size = New System.Drawing.Size(86, 16)
        Me.vga_raster.TabIndex = 297
        Me.vga_raster.TabStop = False
        Me.vga_raster.Text = "-"
        '
        'vga_opengl
        '
        Me.vga_opengl.BackColor = System.Drawing.Color.White
        Me.vga_opengl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_opengl.Location = New System.Drawing.Point(119, 81)
        Me.vga_opengl.Name = "vga_opengl"
        Me.vga_opengl.ReadOnly = True
        Me.vga_opengl.Size = New System.Drawing.Size(86, 16)
        Me.vga_opengl.TabIndex = 66
        Me.vga_opengl.TabStop = False
        Me.vga_opengl.Text = "-"
        '
        'vga_texture
        '
        Me.vga_texture.BackColor = System.Drawing.Color.White
        Me.vga_texture.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_texture.Location = New System.Drawing.Point(332, 39)
        Me.vga_texture.Name = "vga_texture"
        Me.vga_texture.ReadOnly = True
        Me.vga_texture.Size = New System.Drawing.Size(86, 16)
        Me.vga_texture.TabIndex = 296
        Me.vga_texture.TabStop = False
        Me.vga_texture.Text = "-"
        '
        'VgaCaption40
        '
        Me.VgaCaption40.AutoSize = True
        Me.VgaCaption40.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VgaCaption40.Location = New System.Drawing.Point(531, 123)
        Me.VgaCaption40.Name = "VgaCaption40"
        Me.VgaCaption40.Size = New System.Drawing.Size(10, 15)
        Me.VgaCaption40.TabIndex = 295
        Me.VgaCaption40.Text = ":"
        Me.VgaCaption40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VgaCaption39
        '
        Me.VgaCaption39.AutoSize = True
        Me.VgaCaption39.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VgaCaption39.Location = New System.Drawing.Point(531, 102)
        Me.VgaCaption39.Name = "VgaCaption39"
        Me.VgaCaption39.Size = New System.Drawing.Size(10, 15)
        Me.VgaCaption39.TabIndex = 293
        Me.VgaCaption39.Text = ":"
        Me.VgaCaption39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_shader
        '
        Me.vga_shader.BackColor = System.Drawing.Color.White
        Me.vga_shader.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_shader.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.vga_shader.Location = New System.Drawing.Point(542, 18)
        Me.vga_shader.Name = "vga_shader"
        Me.vga_shader.ReadOnly = True
        Me.vga_shader.Size = New System.Drawing.Size(86, 16)
        Me.vga_shader.TabIndex = 69
        Me.vga_shader.TabStop = False
        Me.vga_shader.Text = "-"
        '
        'VgaCaption38
        '
        Me.VgaCaption38.AutoSize = True
        Me.VgaCaption38.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VgaCaption38.Location = New System.Drawing.Point(531, 81)
        Me.VgaCaption38.Name = "VgaCaption38"
        Me.VgaCaption38.Size = New System.Drawing.Size(10, 15)
        Me.VgaCaption38.TabIndex = 291
        Me.VgaCaption38.Text = ":"
        Me.VgaCaption38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VideoPowerCaption
        '
        Me.VideoPowerCaption.AutoSize = True
        Me.VideoPowerCaption.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoPowerCaption.Location = New System.Drawing.Point(108, 18)
        Me.VideoPowerCaption.Name = "VideoPowerCaption"
        Me.VideoPowerCaption.Size = New System.Drawing.Size(10, 15)
        Me.VideoPowerCaption.TabIndex = 259
        Me.VideoPowerCaption.Text = ":"
        Me.VideoPowerCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VideoFanLabel
        '
        Me.VideoFanLabel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoFanLabel.Location = New System.Drawing.Point(430, 122)
        Me.VideoFanLabel.Name = "VideoFanLabel"
        Me.VideoFanLabel.Size = New System.Drawing.Size(104, 15)
        Me.VideoFanLabel.TabIndex = 245
        Me.VideoFanLabel.Text = "-"
        '
        'VgaCaption37
        '
        Me.VgaCaption37.AutoSize = True
        Me.VgaCaption37.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VgaCaption37.Location = New System.Drawing.Point(531, 60)
        Me.VgaCaption37.Name = "VgaCaption37"
        Me.VgaCaption37.Size = New System.Drawing.Size(10, 15)
        Me.VgaCaption37.TabIndex = 289
        Me.VgaCaption37.Text = ":"
        Me.VgaCaption37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_watt
        '
        Me.vga_watt.BackColor = System.Drawing.Color.White
        Me.vga_watt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_watt.Location = New System.Drawing.Point(119, 39)
        Me.vga_watt.Name = "vga_watt"
        Me.vga_watt.ReadOnly = True
        Me.vga_watt.Size = New System.Drawing.Size(86, 16)
        Me.vga_watt.TabIndex = 260
        Me.vga_watt.TabStop = False
        Me.vga_watt.Text = "-"
        '
        'vga_pipeline_l
        '
        Me.vga_pipeline_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_pipeline_l.Location = New System.Drawing.Point(430, 102)
        Me.vga_pipeline_l.Name = "vga_pipeline_l"
        Me.vga_pipeline_l.Size = New System.Drawing.Size(104, 15)
        Me.vga_pipeline_l.TabIndex = 294
        Me.vga_pipeline_l.Text = "-"
        Me.vga_pipeline_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_directx_l
        '
        Me.vga_directx_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_directx_l.Location = New System.Drawing.Point(7, 60)
        Me.vga_directx_l.Name = "vga_directx_l"
        Me.vga_directx_l.Size = New System.Drawing.Size(104, 15)
        Me.vga_directx_l.TabIndex = 267
        Me.vga_directx_l.Text = "-"
        Me.vga_directx_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_vpipe_l
        '
        Me.vga_vpipe_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_vpipe_l.Location = New System.Drawing.Point(430, 60)
        Me.vga_vpipe_l.Name = "vga_vpipe_l"
        Me.vga_vpipe_l.Size = New System.Drawing.Size(104, 15)
        Me.vga_vpipe_l.TabIndex = 292
        Me.vga_vpipe_l.Text = "-"
        Me.vga_vpipe_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VideoDirectXCaption
        '
        Me.VideoDirectXCaption.AutoSize = True
        Me.VideoDirectXCaption.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoDirectXCaption.Location = New System.Drawing.Point(108, 39)
        Me.VideoDirectXCaption.Name = "VideoDirectXCaption"
        Me.VideoDirectXCaption.Size = New System.Drawing.Size(10, 15)
        Me.VideoDirectXCaption.TabIndex = 268
        Me.VideoDirectXCaption.Text = ":"
        Me.VideoDirectXCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_texture_l
        '
        Me.vga_texture_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_texture_l.Location = New System.Drawing.Point(220, 39)
        Me.vga_texture_l.Name = "vga_texture_l"
        Me.vga_texture_l.Size = New System.Drawing.Size(104, 15)
        Me.vga_texture_l.TabIndex = 288
        Me.vga_texture_l.Text = "-"
        Me.vga_texture_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_directx
        '
        Me.vga_directx.BackColor = System.Drawing.Color.White
        Me.vga_directx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_directx.Location = New System.Drawing.Point(119, 60)
        Me.vga_directx.Name = "vga_directx"
        Me.vga_directx.ReadOnly = True
        Me.vga_directx.Size = New System.Drawing.Size(86, 16)
        Me.vga_directx.TabIndex = 269
        Me.vga_directx.TabStop = False
        Me.vga_directx.Text = "-"
        '
        'vga_raster_l
        '
        Me.vga_raster_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_raster_l.Location = New System.Drawing.Point(220, 60)
        Me.vga_raster_l.Name = "vga_raster_l"
        Me.vga_raster_l.Size = New System.Drawing.Size(104, 15)
        Me.vga_raster_l.TabIndex = 290
        Me.vga_raster_l.Text = "-"
        Me.vga_raster_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_vertex_l
        '
        Me.vga_vertex_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_vertex_l.Location = New System.Drawing.Point(430, 39)
        Me.vga_vertex_l.Name = "vga_vertex_l"
        Me.vga_vertex_l.Size = New System.Drawing.Size(104, 15)
        Me.vga_vertex_l.TabIndex = 272
        Me.vga_vertex_l.Text = "-"
        Me.vga_vertex_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VideoPixelFillRate
        '
        Me.VideoPixelFillRate.BackColor = System.Drawing.Color.White
        Me.VideoPixelFillRate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.VideoPixelFillRate.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.VideoPixelFillRate.Location = New System.Drawing.Point(332, 102)
        Me.VideoPixelFillRate.Name = "VideoPixelFillRate"
        Me.VideoPixelFillRate.ReadOnly = True
        Me.VideoPixelFillRate.Size = New System.Drawing.Size(86, 16)
        Me.VideoPixelFillRate.TabIndex = 287
        Me.VideoPixelFillRate.TabStop = False
        Me.VideoPixelFillRate.Text = "-"
        '
        'VgaTfrLabel
        '
        Me.VgaTfrLabel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VgaTfrLabel.Location = New System.Drawing.Point(220, 123)
        Me.VgaTfrLabel.Name = "VgaTfrLabel"
        Me.VgaTfrLabel.Size = New System.Drawing.Size(104, 15)
        Me.VgaTfrLabel.TabIndex = 270
        Me.VgaTfrLabel.Text = "-"
        Me.VgaTfrLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VideoCaptionThirty
        '
        Me.VideoCaptionThirty.AutoSize = True
        Me.VideoCaptionThirty.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoCaptionThirty.Location = New System.Drawing.Point(321, 39)
        Me.VideoCaptionThirty.Name = "VideoCaptionThirty"
        Me.VideoCaptionThirty.Size = New System.Drawing.Size(10, 15)
        Me.VideoCaptionThirty.TabIndex = 286
        Me.VideoCaptionThirty.Text = ":"
        Me.VideoCaptionThirty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_pixel_l
        '
        Me.vga_pixel_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_pixel_l.Location = New System.Drawing.Point(7, 102)
        Me.vga_pixel_l.Name = "vga_pixel_l"
        Me.vga_pixel_l.Size = New System.Drawing.Size(104, 15)
        Me.vga_pixel_l.TabIndex = 274
        Me.vga_pixel_l.Text = "-"
        Me.vga_pixel_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VideoPixelFillRateLabel
        '
        Me.VideoPixelFillRateLabel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoPixelFillRateLabel.Location = New System.Drawing.Point(220, 102)
        Me.VideoPixelFillRateLabel.Name = "VideoPixelFillRateLabel"
        Me.VideoPixelFillRateLabel.Size = New System.Drawing.Size(104, 15)
        Me.VideoPixelFillRateLabel.TabIndex = 285
        Me.VideoPixelFillRateLabel.Text = "-"
        Me.VideoPixelFillRateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_vshader_l
        '
        Me.vga_vshader_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_vshader_l.Location = New System.Drawing.Point(7, 123)
        Me.vga_vshader_l.Name = "vga_vshader_l"
        Me.vga_vshader_l.Size = New System.Drawing.Size(104, 15)
        Me.vga_vshader_l.TabIndex = 276
        Me.vga_vshader_l.Text = "-"
        Me.vga_vshader_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_flops
        '
        Me.vga_flops.BackColor = System.Drawing.Color.White
        Me.vga_flops.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_flops.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.vga_flops.Location = New System.Drawing.Point(332, 81)
        Me.vga_flops.Name = "vga_flops"
        Me.vga_flops.ReadOnly = True
        Me.vga_flops.Size = New System.Drawing.Size(86, 16)
        Me.vga_flops.TabIndex = 284
        Me.vga_flops.TabStop = False
        Me.vga_flops.Text = "-"
        '
        'VgaCaption31
        '
        Me.VgaCaption31.AutoSize = True
        Me.VgaCaption31.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VgaCaption31.Location = New System.Drawing.Point(321, 60)
        Me.VgaCaption31.Name = "VgaCaption31"
        Me.VgaCaption31.Size = New System.Drawing.Size(10, 15)
        Me.VgaCaption31.TabIndex = 271
        Me.VgaCaption31.Text = ":"
        Me.VgaCaption31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VideoCaptionTwentyNine
        '
        Me.VideoCaptionTwentyNine.AutoSize = True
        Me.VideoCaptionTwentyNine.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoCaptionTwentyNine.Location = New System.Drawing.Point(321, 18)
        Me.VideoCaptionTwentyNine.Name = "VideoCaptionTwentyNine"
        Me.VideoCaptionTwentyNine.Size = New System.Drawing.Size(10, 15)
        Me.VideoCaptionTwentyNine.TabIndex = 283
        Me.VideoCaptionTwentyNine.Text = ":"
        Me.VideoCaptionTwentyNine.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VgaCaption32
        '
        Me.VgaCaption32.AutoSize = True
        Me.VgaCaption32.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VgaCaption32.Location = New System.Drawing.Point(321, 81)
        Me.VgaCaption32.Name = "VgaCaption32"
        Me.VgaCaption32.Size = New System.Drawing.Size(10, 15)
        Me.VgaCaption32.TabIndex = 273
        Me.VgaCaption32.Text = ":"
        Me.VgaCaption32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_flops_l
        '
        Me.vga_flops_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_flops_l.Location = New System.Drawing.Point(220, 81)
        Me.vga_flops_l.Name = "vga_flops_l"
        Me.vga_flops_l.Size = New System.Drawing.Size(104, 15)
        Me.vga_flops_l.TabIndex = 282
        Me.vga_flops_l.Text = "-"
        Me.vga_flops_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VgaCaption33
        '
        Me.VgaCaption33.AutoSize = True
        Me.VgaCaption33.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VgaCaption33.Location = New System.Drawing.Point(321, 102)
        Me.VgaCaption33.Name = "VgaCaption33"
        Me.VgaCaption33.Size = New System.Drawing.Size(10, 15)
        Me.VgaCaption33.TabIndex = 275
        Me.VgaCaption33.Text = ":"
        Me.VgaCaption33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_vshader
        '
        Me.vga_vshader.BackColor = System.Drawing.Color.White
        Me.vga_vshader.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_vshader.Location = New System.Drawing.Point(119, 123)
        Me.vga_vshader.Name = "vga_vshader"
        Me.vga_vshader.ReadOnly = True
        Me.vga_vshader.Size = New System.Drawing.Size(86, 16)
        Me.vga_vshader.TabIndex = 281
        Me.vga_vshader.TabStop = False
        Me.vga_vshader.Text = "-"
        '
        'VgaCaption34
        '
        Me.VgaCaption34.AutoSize = True
        Me.VgaCaption34.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VgaCaption34.Location = New System.Drawing.Point(321, 123)
        Me.VgaCaption34.Name = "VgaCaption34"
        Me.VgaCaption34.Size = New System.Drawing.Size(10, 15)
        Me.VgaCaption34.TabIndex = 277
        Me.VgaCaption34.Text = ":"
        Me.VgaCaption34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_pixel
        '
        Me.vga_pixel.BackColor = System.Drawing.Color.White
        Me.vga_pixel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_pixel.Location = New System.Drawing.Point(119, 102)
        Me.vga_pixel.Name = "vga_pixel"
        Me.vga_pixel.ReadOnly = True
        Me.vga_pixel.Size = New System.Drawing.Size(86, 16)
        Me.vga_pixel.TabIndex = 280
        Me.vga_pixel.TabStop = False
        Me.vga_pixel.Text = "-"
        '
        'VgaTfrBox
        '
        Me.VgaTfrBox.BackColor = System.Drawing.Color.White
        Me.VgaTfrBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.VgaTfrBox.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.VgaTfrBox.Location = New System.Drawing.Point(332, 123)
        Me.VgaTfrBox.Name = "VgaTfrBox"
        Me.VgaTfrBox.ReadOnly = True
        Me.VgaTfrBox.Size = New System.Drawing.Size(86, 16)
        Me.VgaTfrBox.TabIndex = 278
        Me.VgaTfrBox.TabStop = False
        Me.VgaTfrBox.Text = "-"
        '
        'vga_vertex
        '
        Me.vga_vertex.BackColor = System.Drawing.Color.White
        Me.vga_vertex.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_vertex.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.vga_vertex.Location = New System.Drawing.Point(542, 39)
        Me.vga_vertex.Name = "vga_vertex"
        Me.vga_vertex.ReadOnly = True
        Me.vga_vertex.Size = New System.Drawing.Size(86, 16)
        Me.vga_vertex.TabIndex = 279
        Me.vga_vertex.TabStop = False
        Me.vga_vertex.Text = "-"
        '
        'VideoDdrStandardLabel
        '
        Me.VideoDdrStandardLabel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoDdrStandardLabel.Location = New System.Drawing.Point(421, 94)
        Me.VideoDdrStandardLabel.Name = "VideoDdrStandardLabel"
        Me.VideoDdrStandardLabel.Size = New System.Drawing.Size(86, 15)
        Me.VideoDdrStandardLabel.TabIndex = 35
        Me.VideoDdrStandardLabel.Text = "-"
        Me.VideoDdrStandardLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VideoProfileCaption
        '
        Me.VideoProfileCaption.AutoSize = True
        Me.VideoProfileCaption.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoProfileCaption.Location = New System.Drawing.Point(192, 114)
        Me.VideoProfileCaption.Name = "VideoProfileCaption"
        Me.VideoProfileCaption.Size = New System.Drawing.Size(10, 15)
        Me.VideoProfileCaption.TabIndex = 263
        Me.VideoProfileCaption.Text = ":"
        '
        'vga_arabirim
        '
        Me.vga_arabirim.BackColor = System.Drawing.Color.White
        Me.vga_arabirim.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_arabirim.Location = New System.Drawing.Point(204, 74)
        Me.vga_arabirim.Name = "vga_arabirim"
        Me.vga_arabirim.ReadOnly = True
        Me.vga_arabirim.Size = New System.Drawing.Size(207, 16)
        Me.vga_arabirim.TabIndex = 261
        Me.vga_arabirim.TabStop = False
        Me.vga_arabirim.Text = "-"
        '
        'vga_bandw_l
        '
        Me.vga_bandw_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_bandw_l.Location = New System.Drawing.Point(421, 114)
        Me.vga_bandw_l.Name = "vga_bandw_l"
        Me.vga_bandw_l.Size = New System.Drawing.Size(86, 15)
        Me.vga_bandw_l.TabIndex = 37
        Me.vga_bandw_l.Text = "-"
        Me.vga_bandw_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VideoGpu
        '
        Me.VideoGpu.BackColor = System.Drawing.Color.White
        Me.VideoGpu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.VideoGpu.Location = New System.Drawing.Point(519, 14)
        Me.VideoGpu.Name = "VideoGpu"
        Me.VideoGpu.ReadOnly = True
        Me.VideoGpu.Size = New System.Drawing.Size(129, 16)
        Me.VideoGpu.TabIndex = 260
        Me.VideoGpu.TabStop = False
        Me.VideoGpu.Text = "-"
        '
        'vga_model
        '
        Me.vga_model.BackColor = System.Drawing.Color.White
        Me.vga_model.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_model.Location = New System.Drawing.Point(204, 54)
        Me.vga_model.Name = "vga_model"
        Me.vga_model.ReadOnly = True
        Me.vga_model.Size = New System.Drawing.Size(207, 16)
        Me.vga_model.TabIndex = 259
        Me.vga_model.TabStop = False
        Me.vga_model.Text = "-"
        '
        'vga_seri
        '
        Me.vga_seri.BackColor = System.Drawing.Color.White
        Me.vga_seri.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_seri.Location = New System.Drawing.Point(204, 34)
        Me.vga_seri.Name = "vga_seri"
        Me.vga_seri.ReadOnly = True
        Me.vga_seri.Size = New System.Drawing.Size(207, 16)
        Me.vga_seri.TabIndex = 258
        Me.vga_seri.TabStop = False
        Me.vga_seri.Text = "-"
        '
        'vga_üretici
        '
        Me.vga_üretici.BackColor = System.Drawing.Color.White
        Me.vga_üretici.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_üretici.Location = New System.Drawing.Point(204, 14)
        Me.vga_üretici.Name = "vga_üretici"
        Me.vga_üretici.ReadOnly = True
        Me.vga_üretici.Size = New System.Drawing.Size(207, 16)
        Me.vga_üretici.TabIndex = 257
        Me.vga_üretici.TabStop = False
        Me.vga_üretici.Text = "-"
        '
        'vga_ısı
        '
        Me.vga_ısı.BackColor = System.Drawing.Color.White
        Me.vga_ısı.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_ısı.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.vga_ısı.Location = New System.Drawing.Point(519, 74)
        Me.vga_ısı.Name = "vga_ısı"
        Me.vga_ısı.ReadOnly = True
        Me.vga_ısı.Size = New System.Drawing.Size(129, 16)
        Me.vga_ısı.TabIndex = 255
        Me.vga_ısı.TabStop = False
        Me.vga_ısı.Text = "-"
        '
        'vga_bus
        '
        Me.vga_bus.BackColor = System.Drawing.Color.White
        Me.vga_bus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_bus.Location = New System.Drawing.Point(204, 114)
        Me.vga_bus.Name = "vga_bus"
        Me.vga_bus.ReadOnly = True
        Me.vga_bus.Size = New System.Drawing.Size(207, 16)
        Me.vga_bus.TabIndex = 254
        Me.vga_bus.TabStop = False
        Me.vga_bus.Text = "-"
        '
        'vga_ramsize
        '
        Me.vga_ramsize.BackColor = System.Drawing.Color.White
        Me.vga_ramsize.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_ramsize.Location = New System.Drawing.Point(204, 94)
        Me.vga_ramsize.Name = "vga_ramsize"
        Me.vga_ramsize.ReadOnly = True
        Me.vga_ramsize.Size = New System.Drawing.Size(207, 16)
        Me.vga_ramsize.TabIndex = 253
        Me.vga_ramsize.TabStop = False
        Me.vga_ramsize.Text = "-"
        '
        'vga_transistor
        '
        Me.vga_transistor.BackColor = System.Drawing.Color.White
        Me.vga_transistor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_transistor.Location = New System.Drawing.Point(519, 54)
        Me.vga_transistor.Name = "vga_transistor"
        Me.vga_transistor.ReadOnly = True
        Me.vga_transistor.Size = New System.Drawing.Size(129, 16)
        Me.vga_transistor.TabIndex = 252
        Me.vga_transistor.TabStop = False
        Me.vga_transistor.Text = "-"
        '
        'VideoProcessNode
        '
        Me.VideoProcessNode.BackColor = System.Drawing.Color.White
        Me.VideoProcessNode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.VideoProcessNode.Location = New System.Drawing.Point(519, 34)
        Me.VideoProcessNode.Name = "VideoProcessNode"
        Me.VideoProcessNode.ReadOnly = True
        Me.VideoProcessNode.Size = New System.Drawing.Size(129, 16)
        Me.VideoProcessNode.TabIndex = 251
        Me.VideoProcessNode.TabStop = False
        Me.VideoProcessNode.Text = "-"
        '
        'vga_transistor_l
        '
        Me.vga_transistor_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_transistor_l.Location = New System.Drawing.Point(421, 54)
        Me.vga_transistor_l.Name = "vga_transistor_l"
        Me.vga_transistor_l.Size = New System.Drawing.Size(86, 15)
        Me.vga_transistor_l.TabIndex = 249
        Me.vga_transistor_l.Text = "-"
        '
        'VideoProcessNodeLabel
        '
        Me.VideoProcessNodeLabel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoProcessNodeLabel.Location = New System.Drawing.Point(421, 34)
        Me.VideoProcessNodeLabel.Name = "VideoProcessNodeLabel"
        Me.VideoProcessNodeLabel.Size = New System.Drawing.Size(86, 15)
        Me.VideoProcessNodeLabel.TabIndex = 247
        Me.VideoProcessNodeLabel.Text = "-"
        '
        'VideoCaptionNine
        '
        Me.VideoCaptionNine.AutoSize = True
        Me.VideoCaptionNine.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoCaptionNine.Location = New System.Drawing.Point(507, 34)
        Me.VideoCaptionNine.Name = "VideoCaptionNine"
        Me.VideoCaptionNine.Size = New System.Drawing.Size(10, 15)
        Me.VideoCaptionNine.TabIndex = 250
        Me.VideoCaptionNine.Text = ":"
        '
        'VideoCaptionEight
        '
        Me.VideoCaptionEight.AutoSize = True
        Me.VideoCaptionEight.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoCaptionEight.Location = New System.Drawing.Point(507, 14)
        Me.VideoCaptionEight.Name = "VideoCaptionEight"
        Me.VideoCaptionEight.Size = New System.Drawing.Size(10, 15)
        Me.VideoCaptionEight.TabIndex = 248
        Me.VideoCaptionEight.Text = ":"
        '
        'VideoDdrStandard
        '
        Me.VideoDdrStandard.BackColor = System.Drawing.Color.White
        Me.VideoDdrStandard.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.VideoDdrStandard.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.VideoDdrStandard.Location = New System.Drawing.Point(519, 94)
        Me.VideoDdrStandard.Name = "VideoDdrStandard"
        Me.VideoDdrStandard.ReadOnly = True
        Me.VideoDdrStandard.Size = New System.Drawing.Size(129, 16)
        Me.VideoDdrStandard.TabIndex = 67
        Me.VideoDdrStandard.TabStop = False
        Me.VideoDdrStandard.Text = "-"
        '
        'VideoCaptionSix
        '
        Me.VideoCaptionSix.AutoSize = True
        Me.VideoCaptionSix.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoCaptionSix.Location = New System.Drawing.Point(192, 94)
        Me.VideoCaptionSix.Name = "VideoCaptionSix"
        Me.VideoCaptionSix.Size = New System.Drawing.Size(10, 15)
        Me.VideoCaptionSix.TabIndex = 238
        Me.VideoCaptionSix.Text = ":"
        '
        'VideoCaptionFive
        '
        Me.VideoCaptionFive.AutoSize = True
        Me.VideoCaptionFive.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoCaptionFive.Location = New System.Drawing.Point(192, 74)
        Me.VideoCaptionFive.Name = "VideoCaptionFive"
        Me.VideoCaptionFive.Size = New System.Drawing.Size(10, 15)
        Me.VideoCaptionFive.TabIndex = 234
        Me.VideoCaptionFive.Text = ":"
        '
        'vga_bandw
        '
        Me.vga_bandw.BackColor = System.Drawing.Color.White
        Me.vga_bandw.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_bandw.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.vga_bandw.Location = New System.Drawing.Point(519, 114)
        Me.vga_bandw.Name = "vga_bandw"
        Me.vga_bandw.ReadOnly = True
        Me.vga_bandw.Size = New System.Drawing.Size(129, 16)
        Me.vga_bandw.TabIndex = 68
        Me.vga_bandw.TabStop = False
        Me.vga_bandw.Text = "-"
        '
        'VideoCaptionThree
        '
        Me.VideoCaptionThree.AutoSize = True
        Me.VideoCaptionThree.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoCaptionThree.Location = New System.Drawing.Point(192, 34)
        Me.VideoCaptionThree.Name = "VideoCaptionThree"
        Me.VideoCaptionThree.Size = New System.Drawing.Size(10, 15)
        Me.VideoCaptionThree.TabIndex = 232
        Me.VideoCaptionThree.Text = ":"
        '
        'VideoCaptionTwo
        '
        Me.VideoCaptionTwo.AutoSize = True
        Me.VideoCaptionTwo.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoCaptionTwo.Location = New System.Drawing.Point(192, 14)
        Me.VideoCaptionTwo.Name = "VideoCaptionTwo"
        Me.VideoCaptionTwo.Size = New System.Drawing.Size(10, 15)
        Me.VideoCaptionTwo.TabIndex = 230
        Me.VideoCaptionTwo.Text = ":"
        '
        'vga_ısı_l
        '
        Me.vga_ısı_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_ısı_l.Location = New System.Drawing.Point(421, 74)
        Me.vga_ısı_l.Name = "vga_ısı_l"
        Me.vga_ısı_l.Size = New System.Drawing.Size(86, 15)
        Me.vga_ısı_l.TabIndex = 243
        Me.vga_ısı_l.Text = "-"
        '
        'vga_bus_l
        '
        Me.vga_bus_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_bus_l.Location = New System.Drawing.Point(105, 114)
        Me.vga_bus_l.Name = "vga_bus_l"
        Me.vga_bus_l.Size = New System.Drawing.Size(86, 15)
        Me.vga_bus_l.TabIndex = 241
        Me.vga_bus_l.Text = "-"
        '
        'vga_ram_l
        '
        Me.vga_ram_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_ram_l.Location = New System.Drawing.Point(105, 94)
        Me.vga_ram_l.Name = "vga_ram_l"
        Me.vga_ram_l.Size = New System.Drawing.Size(86, 15)
        Me.vga_ram_l.TabIndex = 239
        Me.vga_ram_l.Text = "-"
        '
        'vga_arabirim_l
        '
        Me.vga_arabirim_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_arabirim_l.Location = New System.Drawing.Point(105, 74)
        Me.vga_arabirim_l.Name = "vga_arabirim_l"
        Me.vga_arabirim_l.Size = New System.Drawing.Size(86, 15)
        Me.vga_arabirim_l.TabIndex = 237
        Me.vga_arabirim_l.Text = "-"
        '
        'vga_model_l
        '
        Me.vga_model_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_model_l.Location = New System.Drawing.Point(105, 54)
        Me.vga_model_l.Name = "vga_model_l"
        Me.vga_model_l.Size = New System.Drawing.Size(86, 15)
        Me.vga_model_l.TabIndex = 235
        Me.vga_model_l.Text = "-"
        '
        'vga_gpu_l
        '
        Me.vga_gpu_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_gpu_l.Location = New System.Drawing.Point(421, 14)
        Me.vga_gpu_l.Name = "vga_gpu_l"
        Me.vga_gpu_l.Size = New System.Drawing.Size(86, 15)
        Me.vga_gpu_l.TabIndex = 233
        Me.vga_gpu_l.Text = "-"
        '
        'vga_seri_l
        '
        Me.vga_seri_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_seri_l.Location = New System.Drawing.Point(105, 34)
        Me.vga_seri_l.Name = "vga_seri_l"
        Me.vga_seri_l.Size = New System.Drawing.Size(86, 15)
        Me.vga_seri_l.TabIndex = 231
        Me.vga_seri_l.Text = "-"
        '
        'vga_üretici_l
        '
        Me.vga_üretici_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_üretici_l.Location = New System.Drawing.Point(105, 14)
        Me.vga_üretici_l.Name = "vga_üretici_l"
        Me.vga_üretici_l.Size = New System.Drawing.Size(86, 15)
        Me.vga_üretici_l.TabIndex = 229
        Me.vga_üretici_l.Text = "-"
        '
        'VideoCaptionThirteen
        '
        Me.VideoCaptionThirteen.AutoSize = True
        Me.VideoCaptionThirteen.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoCaptionThirteen.Location = New System.Drawing.Point(507, 114)
        Me.VideoCaptionThirteen.Name = "VideoCaptionThirteen"
        Me.VideoCaptionThirteen.Size = New System.Drawing.Size(10, 15)
        Me.VideoCaptionThirteen.TabIndex = 246
        Me.VideoCaptionThirteen.Text = ":"
        '
        'VideoCaptionTwelve
        '
        Me.VideoCaptionTwelve.AutoSize = True
        Me.VideoCaptionTwelve.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoCaptionTwelve.Location = New System.Drawing.Point(507, 94)
        Me.VideoCaptionTwelve.Name = "VideoCaptionTwelve"
        Me.VideoCaptionTwelve.Size = New System.Drawing.Size(10, 15)
        Me.VideoCaptionTwelve.TabIndex = 244
        Me.VideoCaptionTwelve.Text = ":"
        '
        'VideoCaptionEleven
        '
        Me.VideoCaptionEleven.AutoSize = True
        Me.VideoCaptionEleven.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoCaptionEleven.Location = New System.Drawing.Point(507, 74)
        Me.VideoCaptionEleven.Name = "VideoCaptionEleven"
        Me.VideoCaptionEleven.Size = New System.Drawing.Size(10, 15)
        Me.VideoCaptionEleven.TabIndex = 242
        Me.VideoCaptionEleven.Text = ":"
        '
        'VideoCaptionTen
        '
        Me.VideoCaptionTen.AutoSize = True
        Me.VideoCaptionTen.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoCaptionTen.Location = New System.Drawing.Point(507, 54)
        Me.VideoCaptionTen.Name = "VideoCaptionTen"
        Me.VideoCaptionTen.Size = New System.Drawing.Size(10, 15)
        Me.VideoCaptionTen.TabIndex = 240
        Me.VideoCaptionTen.Text = ":"
        '
        'VideoCaptionFour
        '
        Me.VideoCaptionFour.AutoSize = True
        Me.VideoCaptionFour.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoCaptionFour.Location = New System.Drawing.Point(192, 54)
        Me.VideoCaptionFour.Name = "VideoCaptionFour"
        Me.VideoCaptionFour.Size = New System.Drawing.Size(10, 15)
        Me.VideoCaptionFour.TabIndex = 236
        Me.VideoCaptionFour.Text = ":"
        '
        'vga_ram_g
        '
        Me.vga_ram_g.Controls.Add(Me.vga_ramhız)
        Me.vga_ram_g.Controls.Add(Me.VideoRamSpeedCaption)
        Me.vga_ram_g.Controls.Add(Me.vga_ramhız_l)
        Me.vga_ram_g.Controls.Add(Me.vga_rammax)
        Me.vga_ram_g.Controls.Add(Me.VideoRamMaxCaption)
        Me.vga_ram_g.Controls.Add(Me.vga_rammax_l)
        Me.vga_ram_g.Controls.Add(Me.vga_ramoc)
        Me.vga_ram_g.Controls.Add(Me.VideoRamOverclockCaption)
        Me.vga_ram_g.Controls.Add(Me.vga_ramoc_l)
        Me.vga_ram_g.Location = New System.Drawing.Point(440, 140)
        Me.vga_ram_g.Name = "vga_ram_g"
        Me.vga_ram_g.Size = New System.Drawing.Size(205, 90)
        Me.vga_ram_g.TabIndex = 195
        Me.vga_ram_g.TabStop = False
        '
        'vga_ramhız
        '
        Me.vga_ramhız.BackColor = System.Drawing.Color.White
        Me.vga_ramhız.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_ramhız.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.vga_ramhız.Location = New System.Drawing.Point(110, 45)
        Me.vga_ramhız.Name = "vga_ramhız"
        Me.vga_ramhız.ReadOnly = True
        Me.vga_ramhız.Size = New System.Drawing.Size(89, 16)
        Me.vga_ramhız.TabIndex = 269
        Me.vga_ramhız.TabStop = False
        Me.vga_ramhız.Text = "-"
        '
        'VideoRamSpeedCaption
        '
        Me.VideoRamSpeedCaption.AutoSize = True
        Me.VideoRamSpeedCaption.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoRamSpeedCaption.Location = New System.Drawing.Point(97, 45)
        Me.VideoRamSpeedCaption.Name = "VideoRamSpeedCaption"
        Me.VideoRamSpeedCaption.Size = New System.Drawing.Size(10, 15)
        Me.VideoRamSpeedCaption.TabIndex = 268
        Me.VideoRamSpeedCaption.Text = ":"
        Me.VideoRamSpeedCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_ramhız_l
        '
        Me.vga_ramhız_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_ramhız_l.Location = New System.Drawing.Point(8, 45)
        Me.vga_ramhız_l.Name = "vga_ramhız_l"
        Me.vga_ramhız_l.Size = New System.Drawing.Size(88, 15)
        Me.vga_ramhız_l.TabIndex = 267
        Me.vga_ramhız_l.Text = "-"
        Me.vga_ramhız_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_rammax
        '
        Me.vga_rammax.BackColor = System.Drawing.Color.White
        Me.vga_rammax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_rammax.Location = New System.Drawing.Point(110, 24)
        Me.vga_rammax.Name = "vga_rammax"
        Me.vga_rammax.ReadOnly = True
        Me.vga_rammax.Size = New System.Drawing.Size(89, 16)
        Me.vga_rammax.TabIndex = 260
        Me.vga_rammax.TabStop = False
        Me.vga_rammax.Text = "-"
        '
        'VideoRamMaxCaption
        '
        Me.VideoRamMaxCaption.AutoSize = True
        Me.VideoRamMaxCaption.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoRamMaxCaption.Location = New System.Drawing.Point(97, 24)
        Me.VideoRamMaxCaption.Name = "VideoRamMaxCaption"
        Me.VideoRamMaxCaption.Size = New System.Drawing.Size(10, 15)
        Me.VideoRamMaxCaption.TabIndex = 259
        Me.VideoRamMaxCaption.Text = ":"
        Me.VideoRamMaxCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_rammax_l
        '
        Me.vga_rammax_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_rammax_l.Location = New System.Drawing.Point(8, 24)
        Me.vga_rammax_l.Name = "vga_rammax_l"
        Me.vga_rammax_l.Size = New System.Drawing.Size(88, 15)
        Me.vga_rammax_l.TabIndex = 258
        Me.vga_rammax_l.Text = "-"
        Me.vga_rammax_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_ramoc
        '
        Me.vga_ramoc.BackColor = System.Drawing.Color.White
        Me.vga_ramoc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_ramoc.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.vga_ramoc.Location = New System.Drawing.Point(110, 66)
        Me.vga_ramoc.Name = "vga_ramoc"
        Me.vga_ramoc.ReadOnly = True
        Me.vga_ramoc.Size = New System.Drawing.Size(89, 16)
        Me.vga_ramoc.TabIndex = 66
        Me.vga_ramoc.TabStop = False
        Me.vga_ramoc.Text = "-"
        '
        'VideoRamOverclockCaption
        '
        Me.VideoRamOverclockCaption.AutoSize = True
        Me.VideoRamOverclockCaption.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoRamOverclockCaption.Location = New System.Drawing.Point(97, 66)
        Me.VideoRamOverclockCaption.Name = "VideoRamOverclockCaption"
        Me.VideoRamOverclockCaption.Size = New System.Drawing.Size(10, 15)
        Me.VideoRamOverclockCaption.TabIndex = 34
        Me.VideoRamOverclockCaption.Text = ":"
        Me.VideoRamOverclockCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_ramoc_l
        '
        Me.vga_ramoc_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_ramoc_l.Location = New System.Drawing.Point(8, 66)
        Me.vga_ramoc_l.Name = "vga_ramoc_l"
        Me.vga_ramoc_l.Size = New System.Drawing.Size(89, 15)
        Me.vga_ramoc_l.TabIndex = 33
        Me.vga_ramoc_l.Text = "-"
        Me.vga_ramoc_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_shader_g
        '
        Me.vga_shader_g.Controls.Add(Me.vga_shaderhız)
        Me.vga_shader_g.Controls.Add(Me.VideoShaderSpeedCaption)
        Me.vga_shader_g.Controls.Add(Me.vga_shaderhız_l)
        Me.vga_shader_g.Controls.Add(Me.vga_shadermax)
        Me.vga_shader_g.Controls.Add(Me.VideoShaderMaxCaption)
        Me.vga_shader_g.Controls.Add(Me.vga_shadermax_l)
        Me.vga_shader_g.Controls.Add(Me.vga_shaderoc)
        Me.vga_shader_g.Controls.Add(Me.VideoShaderOverclockCaption)
        Me.vga_shader_g.Controls.Add(Me.vga_shaderoc_l)
        Me.vga_shader_g.Location = New System.Drawing.Point(225, 140)
        Me.vga_shader_g.Name = "vga_shader_g"
        Me.vga_shader_g.Size = New System.Drawing.Size(205, 90)
        Me.vga_shader_g.TabIndex = 194
        Me.vga_shader_g.TabStop = False
        '
        'vga_shaderhız
        '
        Me.vga_shaderhız.BackColor = System.Drawing.Color.White
        Me.vga_shaderhız.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_shaderhız.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.vga_shaderhız.Location = New System.Drawing.Point(110, 45)
        Me.vga_shaderhız.Name = "vga_shaderhız"
        Me.vga_shaderhız.ReadOnly = True
        Me.vga_shaderhız.Size = New System.Drawing.Size(89, 16)
        Me.vga_shaderhız.TabIndex = 269
        Me.vga_shaderhız.TabStop = False
        Me.vga_shaderhız.Text = "-"
        '
        'VideoShaderSpeedCaption
        '
        Me.VideoShaderSpeedCaption.AutoSize = True
        Me.VideoShaderSpeedCaption.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoShaderSpeedCaption.Location = New System.Drawing.Point(97, 45)
        Me.VideoShaderSpeedCaption.Name = "VideoShaderSpeedCaption"
        Me.VideoShaderSpeedCaption.Size = New System.Drawing.Size(10, 15)
        Me.VideoShaderSpeedCaption.TabIndex = 268
        Me.VideoShaderSpeedCaption.Text = ":"
        Me.VideoShaderSpeedCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_shaderhız_l
        '
        Me.vga_shaderhız_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_shaderhız_l.Location = New System.Drawing.Point(8, 45)
        Me.vga_shaderhız_l.Name = "vga_shaderhız_l"
        Me.vga_shaderhız_l.Size = New System.Drawing.Size(88, 15)
        Me.vga_shaderhız_l.TabIndex = 267
        Me.vga_shaderhız_l.Text = "-"
        Me.vga_shaderhız_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_shadermax
        '
        Me.vga_shadermax.BackColor = System.Drawing.Color.White
        Me.vga_shadermax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_shadermax.Location = New System.Drawing.Point(110, 24)
        Me.vga_shadermax.Name = "vga_shadermax"
        Me.vga_shadermax.ReadOnly = True
        Me.vga_shadermax.Size = New System.Drawing.Size(89, 16)
        Me.vga_shadermax.TabIndex = 260
        Me.vga_shadermax.TabStop = False
        Me.vga_shadermax.Text = "-"
        '
        'VideoShaderMaxCaption
        '
        Me.VideoShaderMaxCaption.AutoSize = True
        Me.VideoShaderMaxCaption.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.VideoShaderMaxCaption.Location = New System.Drawing.Point(97, 24)
        Me.VideoShaderMaxCaption.Name = "VideoShaderMaxCaption"
    End Sub

End Class
