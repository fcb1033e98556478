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
        Me.vga_other.Controls.Add(Me.vga_27)
        Me.vga_other.Controls.Add(Me.vga_vpipe)
        Me.vga_other.Controls.Add(Me.vga_28)
        Me.vga_other.Controls.Add(Me.vga_raster)
        Me.vga_other.Controls.Add(Me.vga_opengl)
        Me.vga_other.Controls.Add(Me.vga_texture)
        Me.vga_other.Controls.Add(Me.vga_40)
        Me.vga_other.Controls.Add(Me.vga_39)
        Me.vga_other.Controls.Add(Me.vga_shader)
        Me.vga_other.Controls.Add(Me.vga_38)
        Me.vga_other.Controls.Add(Me.VideoPowerCaption)
        Me.vga_other.Controls.Add(Me.vga_fan_l)
        Me.vga_other.Controls.Add(Me.vga_37)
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
        Me.vga_other.Controls.Add(Me.vga_tfr_l)
        Me.vga_other.Controls.Add(Me.vga_30)
        Me.vga_other.Controls.Add(Me.vga_pixel_l)
        Me.vga_other.Controls.Add(Me.VideoPixelFillRateLabel)
        Me.vga_other.Controls.Add(Me.vga_vshader_l)
        Me.vga_other.Controls.Add(Me.vga_flops)
        Me.vga_other.Controls.Add(Me.vga_31)
        Me.vga_other.Controls.Add(Me.vga_29)
        Me.vga_other.Controls.Add(Me.vga_32)
        Me.vga_other.Controls.Add(Me.vga_flops_l)
        Me.vga_other.Controls.Add(Me.vga_33)
        Me.vga_other.Controls.Add(Me.vga_vshader)
        Me.vga_other.Controls.Add(Me.vga_34)
        Me.vga_other.Controls.Add(Me.vga_pixel)
        Me.vga_other.Controls.Add(Me.vga_tfr)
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
        'vga_36
        '
        Me.vga_36.AutoSize = True
        Me.vga_36.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_36.Location = New System.Drawing.Point(531, 39)
        Me.vga_36.Name = "vga_36"
        Me.vga_36.Size = New System.Drawing.Size(10, 15)
        Me.vga_36.TabIndex = 304
        Me.vga_36.Text = ":"
        Me.vga_36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'vga_scpu
        '
        Me.vga_scpu.BackColor = System.Drawing.Color.White
        Me.vga_scpu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_scpu.Location = New System.Drawing.Point(332, 18)
        Me.vga_scpu.Name = "vga_scpu"
        Me.vga_scpu.ReadOnly = True
        Me.vga_scpu.Size = New System.Drawing.Size(86, 16)
        Me.vga_scpu.TabIndex = 302
        Me.vga_scpu.TabStop = False
        Me.vga_scpu.Text = "-"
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
        'vga_fan
        '
        Me.vga_fan.BackColor = System.Drawing.Color.White
        Me.vga_fan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_fan.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.vga_fan.Location = New System.Drawing.Point(542, 123)
        Me.vga_fan.Name = "vga_fan"
        Me.vga_fan.ReadOnly = True
        Me.vga_fan.Size = New System.Drawing.Size(86, 16)
        Me.vga_fan.TabIndex = 256
        Me.vga_fan.TabStop = False
        Me.vga_fan.Text = "-"
        '
        'vga_35
        '
        Me.vga_35.AutoSize = True
        Me.vga_35.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_35.Location = New System.Drawing.Point(531, 18)
        Me.vga_35.Name = "vga_35"
        Me.vga_35.Size = New System.Drawing.Size(10, 15)
        Me.vga_35.TabIndex = 301
        Me.vga_35.Text = ":"
        Me.vga_35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_25
        '
        Me.vga_25.AutoSize = True
        Me.vga_25.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_25.Location = New System.Drawing.Point(108, 60)
        Me.vga_25.Name = "vga_25"
        Me.vga_25.Size = New System.Drawing.Size(10, 15)
        Me.vga_25.TabIndex = 34
        Me.vga_25.Text = ":"
        Me.vga_25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_scpu_l
        '
        Me.vga_scpu_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_scpu_l.Location = New System.Drawing.Point(220, 18)
        Me.vga_scpu_l.Name = "vga_scpu_l"
        Me.vga_scpu_l.Size = New System.Drawing.Size(104, 15)
        Me.vga_scpu_l.TabIndex = 300
        Me.vga_scpu_l.Text = "-"
        Me.vga_scpu_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_26
        '
        Me.vga_26.AutoSize = True
        Me.vga_26.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_26.Location = New System.Drawing.Point(108, 81)
        Me.vga_26.Name = "vga_26"
        Me.vga_26.Size = New System.Drawing.Size(10, 15)
        Me.vga_26.TabIndex = 36
        Me.vga_26.Text = ":"
        Me.vga_26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'vga_27
        '
        Me.vga_27.AutoSize = True
        Me.vga_27.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_27.Location = New System.Drawing.Point(108, 102)
        Me.vga_27.Name = "vga_27"
        Me.vga_27.Size = New System.Drawing.Size(10, 15)
        Me.vga_27.TabIndex = 38
        Me.vga_27.Text = ":"
        Me.vga_27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'vga_28
        '
        Me.vga_28.AutoSize = True
        Me.vga_28.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_28.Location = New System.Drawing.Point(108, 123)
        Me.vga_28.Name = "vga_28"
        Me.vga_28.Size = New System.Drawing.Size(10, 15)
        Me.vga_28.TabIndex = 40
        Me.vga_28.Text = ":"
        Me.vga_28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'vga_40
        '
        Me.vga_40.AutoSize = True
        Me.vga_40.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_40.Location = New System.Drawing.Point(531, 123)
        Me.vga_40.Name = "vga_40"
        Me.vga_40.Size = New System.Drawing.Size(10, 15)
        Me.vga_40.TabIndex = 295
        Me.vga_40.Text = ":"
        Me.vga_40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_39
        '
        Me.vga_39.AutoSize = True
        Me.vga_39.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_39.Location = New System.Drawing.Point(531, 102)
        Me.vga_39.Name = "vga_39"
        Me.vga_39.Size = New System.Drawing.Size(10, 15)
        Me.vga_39.TabIndex = 293
        Me.vga_39.Text = ":"
        Me.vga_39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'vga_38
        '
        Me.vga_38.AutoSize = True
        Me.vga_38.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_38.Location = New System.Drawing.Point(531, 81)
        Me.vga_38.Name = "vga_38"
        Me.vga_38.Size = New System.Drawing.Size(10, 15)
        Me.vga_38.TabIndex = 291
        Me.vga_38.Text = ":"
        Me.vga_38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'vga_fan_l
        '
        Me.vga_fan_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_fan_l.Location = New System.Drawing.Point(430, 122)
        Me.vga_fan_l.Name = "vga_fan_l"
        Me.vga_fan_l.Size = New System.Drawing.Size(104, 15)
        Me.vga_fan_l.TabIndex = 245
        Me.vga_fan_l.Text = "-"
        '
        'vga_37
        '
        Me.vga_37.AutoSize = True
        Me.vga_37.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_37.Location = New System.Drawing.Point(531, 60)
        Me.vga_37.Name = "vga_37"
        Me.vga_37.Size = New System.Drawing.Size(10, 15)
        Me.vga_37.TabIndex = 289
        Me.vga_37.Text = ":"
        Me.vga_37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'vga_tfr_l
        '
        Me.vga_tfr_l.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_tfr_l.Location = New System.Drawing.Point(220, 123)
        Me.vga_tfr_l.Name = "vga_tfr_l"
        Me.vga_tfr_l.Size = New System.Drawing.Size(104, 15)
        Me.vga_tfr_l.TabIndex = 270
        Me.vga_tfr_l.Text = "-"
        Me.vga_tfr_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_30
        '
        Me.vga_30.AutoSize = True
        Me.vga_30.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_30.Location = New System.Drawing.Point(321, 39)
        Me.vga_30.Name = "vga_30"
        Me.vga_30.Size = New System.Drawing.Size(10, 15)
        Me.vga_30.TabIndex = 286
        Me.vga_30.Text = ":"
        Me.vga_30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'vga_31
        '
        Me.vga_31.AutoSize = True
        Me.vga_31.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_31.Location = New System.Drawing.Point(321, 60)
        Me.vga_31.Name = "vga_31"
        Me.vga_31.Size = New System.Drawing.Size(10, 15)
        Me.vga_31.TabIndex = 271
        Me.vga_31.Text = ":"
        Me.vga_31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_29
        '
        Me.vga_29.AutoSize = True
        Me.vga_29.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_29.Location = New System.Drawing.Point(321, 18)
        Me.vga_29.Name = "vga_29"
        Me.vga_29.Size = New System.Drawing.Size(10, 15)
        Me.vga_29.TabIndex = 283
        Me.vga_29.Text = ":"
        Me.vga_29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vga_32
        '
        Me.vga_32.AutoSize = True
        Me.vga_32.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_32.Location = New System.Drawing.Point(321, 81)
        Me.vga_32.Name = "vga_32"
        Me.vga_32.Size = New System.Drawing.Size(10, 15)
        Me.vga_32.TabIndex = 273
        Me.vga_32.Text = ":"
        Me.vga_32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'vga_33
        '
        Me.vga_33.AutoSize = True
        Me.vga_33.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_33.Location = New System.Drawing.Point(321, 102)
        Me.vga_33.Name = "vga_33"
        Me.vga_33.Size = New System.Drawing.Size(10, 15)
        Me.vga_33.TabIndex = 275
        Me.vga_33.Text = ":"
        Me.vga_33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'vga_34
        '
        Me.vga_34.AutoSize = True
        Me.vga_34.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_34.Location = New System.Drawing.Point(321, 123)
        Me.vga_34.Name = "vga_34"
        Me.vga_34.Size = New System.Drawing.Size(10, 15)
        Me.vga_34.TabIndex = 277
        Me.vga_34.Text = ":"
        Me.vga_34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'vga_tfr
        '
        Me.vga_tfr.BackColor = System.Drawing.Color.White
        Me.vga_tfr.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_tfr.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.vga_tfr.Location = New System.Drawing.Point(332, 123)
        Me.vga_tfr.Name = "vga_tfr"
        Me.vga_tfr.ReadOnly = True
        Me.vga_tfr.Size = New System.Drawing.Size(86, 16)
        Me.vga_tfr.TabIndex = 278
        Me.vga_tfr.TabStop = False
        Me.vga_tfr.Text = "-"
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
        'vga_gpu
        '
        Me.vga_gpu.BackColor = System.Drawing.Color.White
        Me.vga_gpu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vga_gpu.Location = New System.Drawing.Point(519, 14)
        Me.vga_gpu.Name = "vga_gpu"
        Me.vga_gpu.ReadOnly = True
        Me.vga_gpu.Size = New System.Drawing.Size(129, 16)
        Me.vga_gpu.TabIndex = 260
        Me.vga_gpu.TabStop = False
        Me.vga_gpu.Text = "-"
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
        'vga_09
        '
        Me.vga_09.AutoSize = True
        Me.vga_09.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_09.Location = New System.Drawing.Point(507, 34)
        Me.vga_09.Name = "vga_09"
        Me.vga_09.Size = New System.Drawing.Size(10, 15)
        Me.vga_09.TabIndex = 250
        Me.vga_09.Text = ":"
        '
        'vga_08
        '
        Me.vga_08.AutoSize = True
        Me.vga_08.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_08.Location = New System.Drawing.Point(507, 14)
        Me.vga_08.Name = "vga_08"
        Me.vga_08.Size = New System.Drawing.Size(10, 15)
        Me.vga_08.TabIndex = 248
        Me.vga_08.Text = ":"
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
        'vga_06
        '
        Me.vga_06.AutoSize = True
        Me.vga_06.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_06.Location = New System.Drawing.Point(192, 94)
        Me.vga_06.Name = "vga_06"
        Me.vga_06.Size = New System.Drawing.Size(10, 15)
        Me.vga_06.TabIndex = 238
        Me.vga_06.Text = ":"
        '
        'vga_05
        '
        Me.vga_05.AutoSize = True
        Me.vga_05.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_05.Location = New System.Drawing.Point(192, 74)
        Me.vga_05.Name = "vga_05"
        Me.vga_05.Size = New System.Drawing.Size(10, 15)
        Me.vga_05.TabIndex = 234
        Me.vga_05.Text = ":"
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
        'vga_03
        '
        Me.vga_03.AutoSize = True
        Me.vga_03.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_03.Location = New System.Drawing.Point(192, 34)
        Me.vga_03.Name = "vga_03"
        Me.vga_03.Size = New System.Drawing.Size(10, 15)
        Me.vga_03.TabIndex = 232
        Me.vga_03.Text = ":"
        '
        'vga_02
        '
        Me.vga_02.AutoSize = True
        Me.vga_02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_02.Location = New System.Drawing.Point(192, 14)
        Me.vga_02.Name = "vga_02"
        Me.vga_02.Size = New System.Drawing.Size(10, 15)
        Me.vga_02.TabIndex = 230
        Me.vga_02.Text = ":"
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
        'vga_13
        '
        Me.vga_13.AutoSize = True
        Me.vga_13.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_13.Location = New System.Drawing.Point(507, 114)
        Me.vga_13.Name = "vga_13"
        Me.vga_13.Size = New System.Drawing.Size(10, 15)
        Me.vga_13.TabIndex = 246
        Me.vga_13.Text = ":"
        '
        'vga_12
        '
        Me.vga_12.AutoSize = True
        Me.vga_12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_12.Location = New System.Drawing.Point(507, 94)
        Me.vga_12.Name = "vga_12"
        Me.vga_12.Size = New System.Drawing.Size(10, 15)
        Me.vga_12.TabIndex = 244
        Me.vga_12.Text = ":"
        '
        'vga_11
        '
        Me.vga_11.AutoSize = True
        Me.vga_11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_11.Location = New System.Drawing.Point(507, 74)
        Me.vga_11.Name = "vga_11"
        Me.vga_11.Size = New System.Drawing.Size(10, 15)
        Me.vga_11.TabIndex = 242
        Me.vga_11.Text = ":"
        '
        'vga_10
        '
        Me.vga_10.AutoSize = True
        Me.vga_10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_10.Location = New System.Drawing.Point(507, 54)
        Me.vga_10.Name = "vga_10"
        Me.vga_10.Size = New System.Drawing.Size(10, 15)
        Me.vga_10.TabIndex = 240
        Me.vga_10.Text = ":"
        '
        'vga_04
        '
        Me.vga_04.AutoSize = True
        Me.vga_04.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.vga_04.Location = New System.Drawing.Point(192, 54)
        Me.vga_04.Name = "vga_04"
        Me.vga_04.Size = New System.Drawing.Size(10, 15)
        Me.vga_04.TabIndex = 236
        Me.vga_04.Text = ":"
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
