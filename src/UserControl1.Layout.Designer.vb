Partial Class UserControl1
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControl1))
        Me.lblt4.Size = New System.Drawing.Size(42, 13)
        Me.lblt4.TabIndex = 291
        Me.lblt4.Text = "Teploty"
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(520, 83)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(18, 9)
        Me.Label14.TabIndex = 292
        Me.Label14.Text = "D/A"
        Me.lblT5.AutoSize = True
        Me.lblT5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT5.Location = New System.Drawing.Point(31, 155)
        Me.lblT5.Name = "lblT5"
        Me.lblT5.Size = New System.Drawing.Size(42, 13)
        Me.lblT5.TabIndex = 293
        Me.lblT5.Text = "Teploty"
        Me.Label70.AutoSize = True
        Me.Label70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label70.Location = New System.Drawing.Point(617, 3)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(63, 13)
        Me.Label70.TabIndex = 294
        Me.Label70.Text = "Fuzhou 300"
        Me.picCe5.BackgroundImage = CType(resources.GetObject("picCe5.BackgroundImage"), System.Drawing.Image)
        Me.picCe5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCe5.Image = CType(resources.GetObject("picCe5.Image"), System.Drawing.Image)
        Me.picCe5.Location = New System.Drawing.Point(442, 403)
        Me.picCe5.Name = "picCe5"
        Me.picCe5.Size = New System.Drawing.Size(20, 20)
        Me.picCe5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe5.TabIndex = 295
        Me.picCe5.TabStop = False
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Open Sans", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label71.Location = New System.Drawing.Point(462, 417)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(20, 15)
        Me.Label71.TabIndex = 296
        Me.Label71.Text = "P5"
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label72.Location = New System.Drawing.Point(366, 509)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(22, 13)
        Me.Label72.TabIndex = 297
        Me.Label72.Text = "P2"
        Me.picCe2.BackgroundImage = CType(resources.GetObject("picCe2.BackgroundImage"), System.Drawing.Image)
        Me.picCe2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCe2.Image = CType(resources.GetObject("picCe2.Image"), System.Drawing.Image)
        Me.picCe2.Location = New System.Drawing.Point(382, 480)
        Me.picCe2.Name = "picCe2"
        Me.picCe2.Size = New System.Drawing.Size(36, 36)
        Me.picCe2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe2.TabIndex = 298
        Me.picCe2.TabStop = False
        Me.picCe3.BackgroundImage = CType(resources.GetObject("picCe3.BackgroundImage"), System.Drawing.Image)
        Me.picCe3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCe3.Image = CType(resources.GetObject("picCe3.Image"), System.Drawing.Image)
        Me.picCe3.Location = New System.Drawing.Point(434, 451)
        Me.picCe3.Name = "picCe3"
        Me.picCe3.Size = New System.Drawing.Size(30, 30)
        Me.picCe3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe3.TabIndex = 299
        Me.picCe3.TabStop = False
        Me.picCe4.BackgroundImage = CType(resources.GetObject("picCe4.BackgroundImage"), System.Drawing.Image)
        Me.picCe4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCe4.Image = CType(resources.GetObject("picCe4.Image"), System.Drawing.Image)
        Me.picCe4.Location = New System.Drawing.Point(391, 423)
        Me.picCe4.Name = "picCe4"
        Me.picCe4.Size = New System.Drawing.Size(25, 25)
        Me.picCe4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe4.TabIndex = 300
        Me.picCe4.TabStop = False
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label73.Location = New System.Drawing.Point(38, 454)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(30, 13)
        Me.Label73.TabIndex = 301
        Me.Label73.Text = "VZ6"
        Me.picK15.BackColor = System.Drawing.Color.Transparent
        Me.picK15.BackgroundImage = CType(resources.GetObject("picK15.BackgroundImage"), System.Drawing.Image)
        Me.picK15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK15.Image = CType(resources.GetObject("picK15.Image"), System.Drawing.Image)
        Me.picK15.Location = New System.Drawing.Point(93, 398)
        Me.picK15.Name = "picK15"
        Me.picK15.Size = New System.Drawing.Size(20, 20)
        Me.picK15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK15.TabIndex = 302
        Me.picK15.TabStop = False
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label74.Location = New System.Drawing.Point(118, 396)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(30, 13)
        Me.Label74.TabIndex = 303
        Me.Label74.Text = "VZ7"
        Me.GaugeIndicator6.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicator6.BackColorG = System.Drawing.Color.Teal
        Me.GaugeIndicator6.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GaugeIndicator6.Horizontal = True
        Me.GaugeIndicator6.Location = New System.Drawing.Point(462, 342)
        Me.GaugeIndicator6.Name = "GaugeIndicator6"
        Me.GaugeIndicator6.Size = New System.Drawing.Size(46, 11)
        Me.GaugeIndicator6.TabIndex = 305
        Me.GaugeIndicator6.Value = 10
        Me.picVRZ1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picVRZ1.Image = CType(resources.GetObject("picVRZ1.Image"), System.Drawing.Image)
        Me.picVRZ1.Location = New System.Drawing.Point(464, 353)
        Me.picVRZ1.Name = "picVRZ1"
        Me.picVRZ1.Size = New System.Drawing.Size(20, 20)
        Me.picVRZ1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picVRZ1.TabIndex = 304
        Me.picVRZ1.TabStop = False
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(462, 475)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(22, 13)
        Me.Label17.TabIndex = 306
        Me.Label17.Text = "P3"
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(366, 442)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(22, 13)
        Me.Label18.TabIndex = 307
        Me.Label18.Text = "P4"
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(425, 303)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 13)
        Me.Label10.TabIndex = 308
        Me.Label10.Text = "VL12"
        Me.GaugeIndicatorP4.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicatorP4.BackColorG = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP4.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP4.Horizontal = True
        Me.GaugeIndicatorP4.Location = New System.Drawing.Point(377, 412)
        Me.GaugeIndicatorP4.Name = "GaugeIndicatorP4"
        Me.GaugeIndicatorP4.Size = New System.Drawing.Size(49, 11)
        Me.GaugeIndicatorP4.TabIndex = 309
        Me.GaugeIndicatorP4.Value = 10
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Red
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Yellow
        Me.Label20.Location = New System.Drawing.Point(496, 532)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(42, 16)
        Me.Label20.TabIndex = 310
        Me.Label20.Text = "Error"
        Me.Label20.Visible = False
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Red
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Yellow
        Me.Label24.Location = New System.Drawing.Point(496, 491)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(42, 16)
        Me.Label24.TabIndex = 311
        Me.Label24.Text = "Error"
        Me.Label24.Visible = False
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(835, 412)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(114, 17)
        Me.CheckBox4.TabIndex = 312
        Me.CheckBox4.Text = "Logovat command"
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.GaugeKl4.BackColor = System.Drawing.Color.Transparent
        Me.GaugeKl4.BackColorG = System.Drawing.Color.Black
        Me.GaugeKl4.ForeColorG = System.Drawing.Color.Teal
        Me.GaugeKl4.Horizontal = True
        Me.GaugeKl4.Location = New System.Drawing.Point(406, 79)
        Me.GaugeKl4.Name = "GaugeKl4"
        Me.GaugeKl4.Size = New System.Drawing.Size(30, 8)
        Me.GaugeKl4.TabIndex = 313
        Me.GaugeKl4.Value = 10
        Me.GaugeIndicatorP2.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicatorP2.BackColorG = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP2.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP2.Horizontal = True
        Me.GaugeIndicatorP2.Location = New System.Drawing.Point(372, 470)
        Me.GaugeIndicatorP2.Name = "GaugeIndicatorP2"
        Me.GaugeIndicatorP2.Size = New System.Drawing.Size(49, 11)
        Me.GaugeIndicatorP2.TabIndex = 314
        Me.GaugeIndicatorP2.Value = 10
        Me.GaugeIndicatorP3.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicatorP3.BackColorG = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP3.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP3.Horizontal = True
        Me.GaugeIndicatorP3.Location = New System.Drawing.Point(426, 442)
        Me.GaugeIndicatorP3.Name = "GaugeIndicatorP3"
        Me.GaugeIndicatorP3.Size = New System.Drawing.Size(49, 11)
        Me.GaugeIndicatorP3.TabIndex = 315
        Me.GaugeIndicatorP3.Value = 10
        Me.GaugeIndicatorP5.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicatorP5.BackColorG = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP5.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP5.Horizontal = True
        Me.GaugeIndicatorP5.Location = New System.Drawing.Point(428, 396)
        Me.GaugeIndicatorP5.Name = "GaugeIndicatorP5"
        Me.GaugeIndicatorP5.Size = New System.Drawing.Size(49, 11)
        Me.GaugeIndicatorP5.TabIndex = 316
        Me.GaugeIndicatorP5.Value = 10
        Me.GaugeIndicatorP7.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicatorP7.BackColorG = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP7.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP7.Horizontal = True
        Me.GaugeIndicatorP7.Location = New System.Drawing.Point(381, 371)
        Me.GaugeIndicatorP7.Name = "GaugeIndicatorP7"
        Me.GaugeIndicatorP7.Size = New System.Drawing.Size(49, 11)
        Me.GaugeIndicatorP7.TabIndex = 317
        Me.GaugeIndicatorP7.Value = 10
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Red
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Yellow
        Me.Label34.Location = New System.Drawing.Point(496, 460)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(42, 16)
        Me.Label34.TabIndex = 318
        Me.Label34.Text = "Error"
        Me.Label34.Visible = False
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Red
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Yellow
        Me.Label75.Location = New System.Drawing.Point(496, 433)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(42, 16)
        Me.Label75.TabIndex = 319
        Me.Label75.Text = "Error"
        Me.Label75.Visible = False
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Red
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Yellow
        Me.Label76.Location = New System.Drawing.Point(496, 406)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(42, 16)
        Me.Label76.TabIndex = 320
        Me.Label76.Text = "Error"
        Me.Label76.Visible = False
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Red
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Yellow
        Me.Label77.Location = New System.Drawing.Point(496, 382)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(42, 16)
        Me.Label77.TabIndex = 321
        Me.Label77.Text = "Error"
        Me.Label77.Visible = False
        Me.Label78.BackColor = System.Drawing.Color.Aqua
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(445, 206)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(90, 20)
        Me.Label78.TabIndex = 322
        Me.Label78.Text = "Etalon5"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label78.Visible = False
        Me.picCe6.BackgroundImage = CType(resources.GetObject("picCe6.BackgroundImage"), System.Drawing.Image)
        Me.picCe6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCe6.Image = CType(resources.GetObject("picCe6.Image"), System.Drawing.Image)
        Me.picCe6.Location = New System.Drawing.Point(338, 551)
        Me.picCe6.Name = "picCe6"
        Me.picCe6.Size = New System.Drawing.Size(20, 20)
        Me.picCe6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe6.TabIndex = 323
        Me.picCe6.TabStop = False
        Me.picCe7.BackgroundImage = CType(resources.GetObject("picCe7.BackgroundImage"), System.Drawing.Image)
        Me.picCe7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCe7.Image = CType(resources.GetObject("picCe7.Image"), System.Drawing.Image)
        Me.picCe7.Location = New System.Drawing.Point(395, 380)
        Me.picCe7.Name = "picCe7"
        Me.picCe7.Size = New System.Drawing.Size(20, 20)
        Me.picCe7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe7.TabIndex = 324
        Me.picCe7.TabStop = False
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label79.Location = New System.Drawing.Point(330, 538)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(22, 13)
        Me.Label79.TabIndex = 325
        Me.Label79.Text = "P6"
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label80.Location = New System.Drawing.Point(369, 394)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(22, 13)
        Me.Label80.TabIndex = 326
        Me.Label80.Text = "P7"
        Me.picK7.BackColor = System.Drawing.Color.Transparent
        Me.picK7.BackgroundImage = CType(resources.GetObject("picK7.BackgroundImage"), System.Drawing.Image)
        Me.picK7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK7.Cursor = System.Windows.Forms.Cursors.Default
        Me.picK7.Image = CType(resources.GetObject("picK7.Image"), System.Drawing.Image)
        Me.picK7.Location = New System.Drawing.Point(265, 509)
        Me.picK7.Name = "picK7"
        Me.picK7.Size = New System.Drawing.Size(38, 38)
        Me.picK7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK7.TabIndex = 327
        Me.picK7.TabStop = False
        Me.picK25.BackColor = System.Drawing.Color.Transparent
        Me.picK25.BackgroundImage = CType(resources.GetObject("picK25.BackgroundImage"), System.Drawing.Image)
        Me.picK25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK25.Image = CType(resources.GetObject("picK25.Image"), System.Drawing.Image)
        Me.picK25.Location = New System.Drawing.Point(780, 160)
        Me.picK25.Name = "picK25"
        Me.picK25.Size = New System.Drawing.Size(20, 20)
        Me.picK25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK25.TabIndex = 328
        Me.picK25.TabStop = False
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label81.Location = New System.Drawing.Point(766, 188)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(34, 13)
        Me.Label81.TabIndex = 329
        Me.Label81.Text = "VI1P"
        Me.picK23.BackColor = System.Drawing.Color.Transparent
        Me.picK23.BackgroundImage = CType(resources.GetObject("picK23.BackgroundImage"), System.Drawing.Image)
        Me.picK23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK23.Image = CType(resources.GetObject("picK23.Image"), System.Drawing.Image)
        Me.picK23.Location = New System.Drawing.Point(888, 210)
        Me.picK23.Name = "picK23"
        Me.picK23.Size = New System.Drawing.Size(32, 32)
        Me.picK23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK23.TabIndex = 330
        Me.picK23.TabStop = False
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label82.Location = New System.Drawing.Point(920, 190)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(33, 13)
        Me.Label82.TabIndex = 331
        Me.Label82.Text = "VI14"
        Me.picK20.BackColor = System.Drawing.Color.Transparent
        Me.picK20.BackgroundImage = CType(resources.GetObject("picK20.BackgroundImage"), System.Drawing.Image)
        Me.picK20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK20.Image = CType(resources.GetObject("picK20.Image"), System.Drawing.Image)
        Me.picK20.Location = New System.Drawing.Point(615, 420)
        Me.picK20.Name = "picK20"
        Me.picK20.Size = New System.Drawing.Size(20, 20)
        Me.picK20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK20.TabIndex = 332
        Me.picK20.TabStop = False
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label83.Location = New System.Drawing.Point(655, 427)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(33, 13)
        Me.Label83.TabIndex = 333
        Me.Label83.Text = "VI53"
        Me.picK19.BackColor = System.Drawing.Color.Transparent
        Me.picK19.BackgroundImage = CType(resources.GetObject("picK19.BackgroundImage"), System.Drawing.Image)
        Me.picK19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK19.Image = CType(resources.GetObject("picK19.Image"), System.Drawing.Image)
        Me.picK19.Location = New System.Drawing.Point(623, 375)
        Me.picK19.Name = "picK19"
        Me.picK19.Size = New System.Drawing.Size(38, 38)
        Me.picK19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK19.TabIndex = 334
        Me.picK19.TabStop = False
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label84.Location = New System.Drawing.Point(666, 374)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(33, 13)
        Me.Label84.TabIndex = 335
        Me.Label84.Text = "VI51"
        Me.picK10.BackColor = System.Drawing.Color.Transparent
        Me.picK10.BackgroundImage = CType(resources.GetObject("picK10.BackgroundImage"), System.Drawing.Image)
        Me.picK10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK10.Image = CType(resources.GetObject("picK10.Image"), System.Drawing.Image)
        Me.picK10.Location = New System.Drawing.Point(155, 377)
        Me.picK10.Name = "picK10"
        Me.picK10.Size = New System.Drawing.Size(20, 20)
        Me.picK10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK10.TabIndex = 336
        Me.picK10.TabStop = False
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label85.Location = New System.Drawing.Point(163, 360)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(37, 13)
        Me.Label85.TabIndex = 337
        Me.Label85.Text = "VZ13"
        Me.picK8.BackColor = System.Drawing.Color.Transparent
        Me.picK8.BackgroundImage = CType(resources.GetObject("picK8.BackgroundImage"), System.Drawing.Image)
        Me.picK8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK8.Cursor = System.Windows.Forms.Cursors.Default
        Me.picK8.Image = CType(resources.GetObject("picK8.Image"), System.Drawing.Image)
        Me.picK8.Location = New System.Drawing.Point(169, 509)
        Me.picK8.Name = "picK8"
        Me.picK8.Size = New System.Drawing.Size(38, 38)
        Me.picK8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK8.TabIndex = 338
        Me.picK8.TabStop = False
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label86.Location = New System.Drawing.Point(136, 538)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(39, 13)
        Me.Label86.TabIndex = 339
        Me.Label86.Text = "VM22"
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label87.Location = New System.Drawing.Point(296, 543)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(39, 13)
        Me.Label87.TabIndex = 340
        Me.Label87.Text = "VM21"
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label88.Location = New System.Drawing.Point(277, 436)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(39, 13)
        Me.Label88.TabIndex = 341
        Me.Label88.Text = "VM11"
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label89.Location = New System.Drawing.Point(181, 436)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(39, 13)
        Me.Label89.TabIndex = 342
        Me.Label89.Text = "VM12"
        Me.picK6.BackColor = System.Drawing.Color.Transparent
        Me.picK6.BackgroundImage = CType(resources.GetObject("picK6.BackgroundImage"), System.Drawing.Image)
        Me.picK6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK6.Cursor = System.Windows.Forms.Cursors.Default
        Me.picK6.Image = CType(resources.GetObject("picK6.Image"), System.Drawing.Image)
        Me.picK6.Location = New System.Drawing.Point(172, 455)
        Me.picK6.Name = "picK6"
        Me.picK6.Size = New System.Drawing.Size(38, 38)
        Me.picK6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK6.TabIndex = 343
        Me.picK6.TabStop = False
        Me.picK5.BackColor = System.Drawing.Color.Transparent
        Me.picK5.BackgroundImage = CType(resources.GetObject("picK5.BackgroundImage"), System.Drawing.Image)
        Me.picK5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK5.Cursor = System.Windows.Forms.Cursors.Default
        Me.picK5.Image = CType(resources.GetObject("picK5.Image"), System.Drawing.Image)
        Me.picK5.Location = New System.Drawing.Point(265, 456)
        Me.picK5.Name = "picK5"
        Me.picK5.Size = New System.Drawing.Size(38, 38)
        Me.picK5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK5.TabIndex = 344
        Me.picK5.TabStop = False
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label90.Location = New System.Drawing.Point(242, 546)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(25, 13)
        Me.Label90.TabIndex = 345
        Me.Label90.Text = "I12"
        Me.picEtal5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picEtal5.Image = CType(resources.GetObject("picEtal5.Image"), System.Drawing.Image)
        Me.picEtal5.Location = New System.Drawing.Point(435, 233)
        Me.picEtal5.Name = "picEtal5"
        Me.picEtal5.Size = New System.Drawing.Size(20, 20)
        Me.picEtal5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEtal5.TabIndex = 346
        Me.picEtal5.TabStop = False
        Me.LineShape60.BorderColor = System.Drawing.Color.Gray
        Me.LineShape60.BorderWidth = 15
        Me.LineShape60.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape60.Name = "LineShape60"
        Me.LineShape60.X1 = 644
        Me.LineShape60.X2 = 644
        Me.LineShape60.Y1 = 332
        Me.LineShape60.Y2 = 518
        Me.LineShape61.BorderColor = System.Drawing.Color.Gray
        Me.LineShape61.BorderWidth = 15
        Me.LineShape61.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape61.Name = "LineShape61"
        Me.LineShape61.X1 = 608
        Me.LineShape61.X2 = 651
        Me.LineShape61.Y1 = 510
        Me.LineShape61.Y2 = 510
        Me.LineShape73.BorderColor = System.Drawing.Color.Gray
        Me.LineShape73.BorderWidth = 6
        Me.LineShape73.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape73.Name = "LineShape73"
        Me.LineShape73.X1 = 608
        Me.LineShape73.X2 = 651
        Me.LineShape73.Y1 = 430
        Me.LineShape73.Y2 = 430
        Me.LineShape80.BorderColor = System.Drawing.Color.Gray
        Me.LineShape80.BorderWidth = 6
        Me.LineShape80.Name = "LineShape80"
        Me.LineShape80.X1 = 525
        Me.LineShape80.X2 = 525
        Me.LineShape80.Y1 = 373
        Me.LineShape80.Y2 = 361
        Me.LineShape91.BorderColor = System.Drawing.Color.Silver
        Me.LineShape91.BorderWidth = 10
        Me.LineShape91.Name = "LineShape91"
        Me.LineShape91.X1 = 1046
        Me.LineShape91.X2 = 1021
        Me.LineShape91.Y1 = 58
        Me.LineShape91.Y2 = 106
        Me.OvalShape12.BackColor = System.Drawing.Color.Gray
        Me.OvalShape12.FillColor = System.Drawing.Color.Gray
        Me.OvalShape12.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape12.Location = New System.Drawing.Point(1067, 75)
        Me.OvalShape12.Name = "OvalShape12"
        Me.OvalShape12.Size = New System.Drawing.Size(26, 15)
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label91.Location = New System.Drawing.Point(302, 75)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(35, 13)
        Me.Label91.TabIndex = 347
        Me.Label91.Text = "DIV4"
        Me.Button14.BackColor = System.Drawing.Color.Teal
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Yellow
        Me.Button14.Location = New System.Drawing.Point(301, 50)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(54, 24)
        Me.Button14.TabIndex = 348
        Me.Button14.Text = "Test"
        Me.Button14.UseVisualStyleBackColor = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.picEtal5)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.picK5)
        Me.Controls.Add(Me.picK6)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.picK8)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.picK10)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.picK19)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.picK20)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.picK23)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.picK25)
        Me.Controls.Add(Me.picK7)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.picCe7)
        Me.Controls.Add(Me.picCe6)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.picVRZ1)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.picK15)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.picCe4)
        Me.Controls.Add(Me.picCe3)
        Me.Controls.Add(Me.picCe2)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.picCe5)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.lblT5)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.lblt4)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.picDole2)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.lblT2)
        Me.Controls.Add(Me.lblT1)
        Me.Controls.Add(Me.lblT3)
        Me.Controls.Add(Me.lblT0)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.lblVaha1)
        Me.Controls.Add(Me.lblVaha2)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.picK9)
        Me.Controls.Add(Me.picK14)
        Me.Controls.Add(Me.picVB1)
        Me.Controls.Add(Me.picVB2)
        Me.Controls.Add(Me.picK33)
        Me.Controls.Add(Me.picK29)
        Me.Controls.Add(Me.picEtal3)
        Me.Controls.Add(Me.picK30)
        Me.Controls.Add(Me.picK34)
        Me.Controls.Add(Me.picK31)
        Me.Controls.Add(Me.picK28)
        Me.Controls.Add(Me.picK27)
        Me.Controls.Add(Me.picK26)
        Me.Controls.Add(Me.picK24)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.picK21)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.picK17)
        Me.Controls.Add(Me.picK32)
        Me.Controls.Add(Me.picK16)
        Me.Controls.Add(Me.picEtal1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.picK22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.picK18)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.picK13)
        Me.Controls.Add(Me.picK12)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.picRV4)
        Me.Controls.Add(Me.picRV5)
        Me.Controls.Add(Me.picRV3)
        Me.Controls.Add(Me.picRV2)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.lblIndikComR)
        Me.Controls.Add(Me.picEtal2)
        Me.Controls.Add(Me.picEtal4)
        Me.Controls.Add(Me.picK11)
        Me.Controls.Add(Me.lblKK1)
        Me.Controls.Add(Me.lblRV1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblChyba)
        Me.Controls.Add(Me.picRV1)
        Me.Controls.Add(Me.picCe1)
        Me.Controls.Add(Me.lblIndikCom)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GaugeKl3)
        Me.Controls.Add(Me.gaugeVaha2)
        Me.Controls.Add(Me.GaugeIndicatorP3)
        Me.Controls.Add(Me.GaugeKl1)
        Me.Controls.Add(Me.GaugeKl2)
        Me.Controls.Add(Me.GaugeIndicator1)
        Me.Controls.Add(Me.GaugeIndicatorP4)
        Me.Controls.Add(Me.GaugeIndicatorP5)
        Me.Controls.Add(Me.GaugeKl4)
        Me.Controls.Add(Me.GaugeIndicator5)
        Me.Controls.Add(Me.GaugeIndicator3)
        Me.Controls.Add(Me.GaugeIndicatorP1)
        Me.Controls.Add(Me.GaugeIndicatorP2)
        Me.Controls.Add(Me.GaugeIndicator4)
        Me.Controls.Add(Me.GaugeIndicator2)
        Me.Controls.Add(Me.gaugeVaha1)
        Me.Controls.Add(Me.GaugeIndicator6)
        Me.Controls.Add(Me.GaugeIndicatorP7)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "UserControl1"
        Me.Size = New System.Drawing.Size(1098, 574)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.picEtal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEtal4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRV4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCe1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRV3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRV5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.picK12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEtal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEtal3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picVB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picVB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDole2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCe5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCe2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCe3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCe4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picVRZ1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCe6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCe7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEtal5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
