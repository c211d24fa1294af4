Partial Class UserControl1
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControl1))
        '
        'gaugeVaha2
        '
        Me.gaugeVaha2.Horizontal = False
        Me.gaugeVaha2.Location = New System.Drawing.Point(324, 93)
        Me.gaugeVaha2.Name = "gaugeVaha2"
        Me.gaugeVaha2.Size = New System.Drawing.Size(66, 70)
        Me.gaugeVaha2.TabIndex = 176
        Me.gaugeVaha2.Value = 10
        '
        'GaugeIndicator5
        '
        Me.GaugeIndicator5.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicator5.BackColorG = System.Drawing.Color.Teal
        Me.GaugeIndicator5.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GaugeIndicator5.Horizontal = False
        Me.GaugeIndicator5.Location = New System.Drawing.Point(668, 447)
        Me.GaugeIndicator5.Name = "GaugeIndicator5"
        Me.GaugeIndicator5.Size = New System.Drawing.Size(10, 47)
        Me.GaugeIndicator5.TabIndex = 177
        Me.GaugeIndicator5.Value = 10
        '
        'picK12
        '
        Me.picK12.BackColor = System.Drawing.Color.Transparent
        Me.picK12.BackgroundImage = CType(resources.GetObject("picK12.BackgroundImage"), System.Drawing.Image)
        Me.picK12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK12.Image = CType(resources.GetObject("picK12.Image"), System.Drawing.Image)
        Me.picK12.Location = New System.Drawing.Point(93, 355)
        Me.picK12.Name = "picK12"
        Me.picK12.Size = New System.Drawing.Size(20, 20)
        Me.picK12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK12.TabIndex = 179
        Me.picK12.TabStop = False
        '
        'picK13
        '
        Me.picK13.BackColor = System.Drawing.Color.Transparent
        Me.picK13.BackgroundImage = CType(resources.GetObject("picK13.BackgroundImage"), System.Drawing.Image)
        Me.picK13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK13.Image = CType(resources.GetObject("picK13.Image"), System.Drawing.Image)
        Me.picK13.Location = New System.Drawing.Point(74, 257)
        Me.picK13.Name = "picK13"
        Me.picK13.Size = New System.Drawing.Size(20, 20)
        Me.picK13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK13.TabIndex = 181
        Me.picK13.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(114, 355)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.TabIndex = 187
        Me.Label9.Text = "VL13"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(34, 262)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 13)
        Me.Label15.TabIndex = 189
        Me.Label15.Text = "VL4"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(462, 543)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(22, 13)
        Me.Label16.TabIndex = 190
        Me.Label16.Text = "P1"
        '
        'picK18
        '
        Me.picK18.BackColor = System.Drawing.Color.Transparent
        Me.picK18.BackgroundImage = CType(resources.GetObject("picK18.BackgroundImage"), System.Drawing.Image)
        Me.picK18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK18.Image = CType(resources.GetObject("picK18.Image"), System.Drawing.Image)
        Me.picK18.Location = New System.Drawing.Point(415, 320)
        Me.picK18.Name = "picK18"
        Me.picK18.Size = New System.Drawing.Size(38, 38)
        Me.picK18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK18.TabIndex = 191
        Me.picK18.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(97, 311)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(30, 13)
        Me.Label21.TabIndex = 195
        Me.Label21.Text = "VP5"
        '
        'picK22
        '
        Me.picK22.BackColor = System.Drawing.Color.Transparent
        Me.picK22.BackgroundImage = CType(resources.GetObject("picK22.BackgroundImage"), System.Drawing.Image)
        Me.picK22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK22.Image = CType(resources.GetObject("picK22.Image"), System.Drawing.Image)
        Me.picK22.Location = New System.Drawing.Point(844, 212)
        Me.picK22.Name = "picK22"
        Me.picK22.Size = New System.Drawing.Size(35, 35)
        Me.picK22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK22.TabIndex = 196
        Me.picK22.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(823, 249)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(33, 13)
        Me.Label22.TabIndex = 197
        Me.Label22.Text = "VI12"
        '
        'picEtal1
        '
        Me.picEtal1.BackColor = System.Drawing.Color.Transparent
        Me.picEtal1.BackgroundImage = My.Resources.Resources.KOHUTPNE
        Me.picEtal1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picEtal1.Image = CType(resources.GetObject("picEtal1.Image"), System.Drawing.Image)
        Me.picEtal1.Location = New System.Drawing.Point(218, 454)
        Me.picEtal1.Name = "picEtal1"
        Me.picEtal1.Size = New System.Drawing.Size(38, 38)
        Me.picEtal1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEtal1.TabIndex = 198
        Me.picEtal1.TabStop = False
        '
        'picK16
        '
        Me.picK16.BackColor = System.Drawing.Color.Transparent
        Me.picK16.BackgroundImage = CType(resources.GetObject("picK16.BackgroundImage"), System.Drawing.Image)
        Me.picK16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK16.Image = CType(resources.GetObject("picK16.Image"), System.Drawing.Image)
        Me.picK16.Location = New System.Drawing.Point(121, 289)
        Me.picK16.Name = "picK16"
        Me.picK16.Size = New System.Drawing.Size(20, 20)
        Me.picK16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK16.TabIndex = 199
        Me.picK16.TabStop = False
        '
        'picK32
        '
        Me.picK32.BackColor = System.Drawing.Color.Transparent
        Me.picK32.BackgroundImage = CType(resources.GetObject("picK32.BackgroundImage"), System.Drawing.Image)
        Me.picK32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK32.Image = CType(resources.GetObject("picK32.Image"), System.Drawing.Image)
        Me.picK32.Location = New System.Drawing.Point(435, 259)
        Me.picK32.Name = "picK32"
        Me.picK32.Size = New System.Drawing.Size(20, 20)
        Me.picK32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK32.TabIndex = 200
        Me.picK32.TabStop = False
        '
        'picK17
        '
        Me.picK17.BackColor = System.Drawing.Color.Transparent
        Me.picK17.BackgroundImage = CType(resources.GetObject("picK17.BackgroundImage"), System.Drawing.Image)
        Me.picK17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK17.Image = CType(resources.GetObject("picK17.Image"), System.Drawing.Image)
        Me.picK17.Location = New System.Drawing.Point(372, 288)
        Me.picK17.Name = "picK17"
        Me.picK17.Size = New System.Drawing.Size(20, 20)
        Me.picK17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK17.TabIndex = 201
        Me.picK17.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(396, 292)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 202
        Me.Label8.Text = "VP6"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.Location = New System.Drawing.Point(459, 270)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(33, 13)
        Me.Label23.TabIndex = 203
        Me.Label23.Text = "VI41"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.Location = New System.Drawing.Point(836, 296)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(33, 13)
        Me.Label28.TabIndex = 208
        Me.Label28.Text = "VI11"
        '
        'picK21
        '
        Me.picK21.BackColor = System.Drawing.Color.Transparent
        Me.picK21.BackgroundImage = CType(resources.GetObject("picK21.BackgroundImage"), System.Drawing.Image)
        Me.picK21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK21.Cursor = System.Windows.Forms.Cursors.Default
        Me.picK21.Image = CType(resources.GetObject("picK21.Image"), System.Drawing.Image)
        Me.picK21.Location = New System.Drawing.Point(792, 288)
        Me.picK21.Name = "picK21"
        Me.picK21.Size = New System.Drawing.Size(38, 38)
        Me.picK21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK21.TabIndex = 207
        Me.picK21.TabStop = False
        '
        'picK24
        '
        Me.picK24.BackColor = System.Drawing.Color.Transparent
        Me.picK24.BackgroundImage = CType(resources.GetObject("picK24.BackgroundImage"), System.Drawing.Image)
        Me.picK24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK24.Image = CType(resources.GetObject("picK24.Image"), System.Drawing.Image)
        Me.picK24.Location = New System.Drawing.Point(795, 113)
        Me.picK24.Name = "picK24"
        Me.picK24.Size = New System.Drawing.Size(38, 38)
        Me.picK24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK24.TabIndex = 209
        Me.picK24.TabStop = False
        '
        'picK26
        '
        Me.picK26.BackColor = System.Drawing.Color.Transparent
        Me.picK26.BackgroundImage = CType(resources.GetObject("picK26.BackgroundImage"), System.Drawing.Image)
        Me.picK26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK26.Image = CType(resources.GetObject("picK26.Image"), System.Drawing.Image)
        Me.picK26.Location = New System.Drawing.Point(688, 276)
        Me.picK26.Name = "picK26"
        Me.picK26.Size = New System.Drawing.Size(32, 32)
        Me.picK26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK26.TabIndex = 210
        Me.picK26.TabStop = False
        '
        'picK27
        '
        Me.picK27.BackColor = System.Drawing.Color.Transparent
        Me.picK27.BackgroundImage = CType(resources.GetObject("picK27.BackgroundImage"), System.Drawing.Image)
        Me.picK27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK27.Image = CType(resources.GetObject("picK27.Image"), System.Drawing.Image)
        Me.picK27.Location = New System.Drawing.Point(687, 111)
        Me.picK27.Name = "picK27"
        Me.picK27.Size = New System.Drawing.Size(32, 32)
        Me.picK27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK27.TabIndex = 211
        Me.picK27.TabStop = False
        '
        'picK28
        '
        Me.picK28.BackColor = System.Drawing.Color.Transparent
        Me.picK28.BackgroundImage = CType(resources.GetObject("picK28.BackgroundImage"), System.Drawing.Image)
        Me.picK28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK28.Image = CType(resources.GetObject("picK28.Image"), System.Drawing.Image)
        Me.picK28.Location = New System.Drawing.Point(715, 155)
        Me.picK28.Name = "picK28"
        Me.picK28.Size = New System.Drawing.Size(20, 20)
        Me.picK28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK28.TabIndex = 212
        Me.picK28.TabStop = False
        '
        'picK31
        '
        Me.picK31.BackColor = System.Drawing.Color.Transparent
        Me.picK31.BackgroundImage = CType(resources.GetObject("picK31.BackgroundImage"), System.Drawing.Image)
        Me.picK31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK31.Image = CType(resources.GetObject("picK31.Image"), System.Drawing.Image)
        Me.picK31.Location = New System.Drawing.Point(620, 112)
        Me.picK31.Name = "picK31"
        Me.picK31.Size = New System.Drawing.Size(20, 20)
        Me.picK31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK31.TabIndex = 213
        Me.picK31.TabStop = False
        '
        'picK34
        '
        Me.picK34.BackColor = System.Drawing.Color.Transparent
        Me.picK34.BackgroundImage = CType(resources.GetObject("picK34.BackgroundImage"), System.Drawing.Image)
        Me.picK34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK34.Image = CType(resources.GetObject("picK34.Image"), System.Drawing.Image)
        Me.picK34.Location = New System.Drawing.Point(403, 204)
        Me.picK34.Name = "picK34"
        Me.picK34.Size = New System.Drawing.Size(20, 20)
        Me.picK34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK34.TabIndex = 214
        Me.picK34.TabStop = False
        '
        'picK30
        '
        Me.picK30.BackColor = System.Drawing.Color.Transparent
        Me.picK30.BackgroundImage = CType(resources.GetObject("picK30.BackgroundImage"), System.Drawing.Image)
        Me.picK30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK30.Image = CType(resources.GetObject("picK30.Image"), System.Drawing.Image)
        Me.picK30.Location = New System.Drawing.Point(589, 84)
        Me.picK30.Name = "picK30"
        Me.picK30.Size = New System.Drawing.Size(28, 28)
        Me.picK30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK30.TabIndex = 215
        Me.picK30.TabStop = False
        '
        'picEtal3
        '
        Me.picEtal3.BackColor = System.Drawing.Color.Transparent
        Me.picEtal3.BackgroundImage = My.Resources.Resources.KOHUTPNE
        Me.picEtal3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picEtal3.Image = CType(resources.GetObject("picEtal3.Image"), System.Drawing.Image)
        Me.picEtal3.Location = New System.Drawing.Point(690, 229)
        Me.picEtal3.Name = "picEtal3"
        Me.picEtal3.Size = New System.Drawing.Size(26, 26)
        Me.picEtal3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEtal3.TabIndex = 216
        Me.picEtal3.TabStop = False
        '
        'picK29
        '
        Me.picK29.BackColor = System.Drawing.Color.Transparent
        Me.picK29.BackgroundImage = CType(resources.GetObject("picK29.BackgroundImage"), System.Drawing.Image)
        Me.picK29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK29.Image = CType(resources.GetObject("picK29.Image"), System.Drawing.Image)
        Me.picK29.Location = New System.Drawing.Point(589, 276)
        Me.picK29.Name = "picK29"
        Me.picK29.Size = New System.Drawing.Size(28, 28)
        Me.picK29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK29.TabIndex = 217
        Me.picK29.TabStop = False
        '
        'picK33
        '
        Me.picK33.BackColor = System.Drawing.Color.Transparent
        Me.picK33.BackgroundImage = CType(resources.GetObject("picK33.BackgroundImage"), System.Drawing.Image)
        Me.picK33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK33.Image = CType(resources.GetObject("picK33.Image"), System.Drawing.Image)
        Me.picK33.Location = New System.Drawing.Point(435, 161)
        Me.picK33.Name = "picK33"
        Me.picK33.Size = New System.Drawing.Size(20, 20)
        Me.picK33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK33.TabIndex = 219
        Me.picK33.TabStop = False
        '
        'picVB2
        '
        Me.picVB2.BackColor = System.Drawing.Color.Transparent
        Me.picVB2.BackgroundImage = CType(resources.GetObject("picVB2.BackgroundImage"), System.Drawing.Image)
        Me.picVB2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picVB2.Image = CType(resources.GetObject("picVB2.Image"), System.Drawing.Image)
        Me.picVB2.Location = New System.Drawing.Point(347, 169)
        Me.picVB2.Name = "picVB2"
        Me.picVB2.Size = New System.Drawing.Size(20, 20)
        Me.picVB2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picVB2.TabIndex = 224
        Me.picVB2.TabStop = False
        '
        'picVB1
        '
        Me.picVB1.BackColor = System.Drawing.Color.Transparent
        Me.picVB1.BackgroundImage = CType(resources.GetObject("picVB1.BackgroundImage"), System.Drawing.Image)
        Me.picVB1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picVB1.Image = CType(resources.GetObject("picVB1.Image"), System.Drawing.Image)
        Me.picVB1.Location = New System.Drawing.Point(1022, 203)
        Me.picVB1.Name = "picVB1"
        Me.picVB1.Size = New System.Drawing.Size(20, 20)
        Me.picVB1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picVB1.TabIndex = 225
        Me.picVB1.TabStop = False
        '
        'picK14
        '
        Me.picK14.BackColor = System.Drawing.Color.Transparent
        Me.picK14.BackgroundImage = CType(resources.GetObject("picK14.BackgroundImage"), System.Drawing.Image)
        Me.picK14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK14.Image = CType(resources.GetObject("picK14.Image"), System.Drawing.Image)
        Me.picK14.Location = New System.Drawing.Point(55, 420)
        Me.picK14.Name = "picK14"
        Me.picK14.Size = New System.Drawing.Size(20, 20)
        Me.picK14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK14.TabIndex = 226
        Me.picK14.TabStop = False
        '
        'picK9
        '
        Me.picK9.BackColor = System.Drawing.Color.Transparent
        Me.picK9.BackgroundImage = CType(resources.GetObject("picK9.BackgroundImage"), System.Drawing.Image)
        Me.picK9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK9.Image = CType(resources.GetObject("picK9.Image"), System.Drawing.Image)
        Me.picK9.Location = New System.Drawing.Point(360, 351)
        Me.picK9.Name = "picK9"
        Me.picK9.Size = New System.Drawing.Size(20, 20)
        Me.picK9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK9.TabIndex = 227
        Me.picK9.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "ZATVH.ICO")
        Me.ImageList1.Images.SetKeyName(1, "ZATVORC.ICO")
        Me.ImageList1.Images.SetKeyName(2, "OTVORH.ICO")
        Me.ImageList1.Images.SetKeyName(3, "OTVORV.ICO")
        Me.ImageList1.Images.SetKeyName(4, "ZATVORH.ICO")
        Me.ImageList1.Images.SetKeyName(5, "KOHUTPNE.ICO")
        Me.ImageList1.Images.SetKeyName(6, "KOHUTMNE.ICO")
        Me.ImageList1.Images.SetKeyName(7, "CENET.ICO")
        Me.ImageList1.Images.SetKeyName(8, "VENTILNE.ICO")
        Me.ImageList1.Images.SetKeyName(9, "ETNET1.ICO")
        Me.ImageList1.Images.SetKeyName(10, "ZATVV.ICO")
        Me.ImageList1.Images.SetKeyName(11, "ARW02DN.ICO")
        Me.ImageList1.Images.SetKeyName(12, "ARW02UP.ICO")
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(299, 320)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 228
        Me.PictureBox8.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(164, 320)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox12.TabIndex = 232
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(232, 319)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox13.TabIndex = 233
        Me.PictureBox13.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(169, 271)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(32, 13)
        Me.Label29.TabIndex = 234
        Me.Label29.Text = "VM1"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label30.Location = New System.Drawing.Point(235, 272)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(32, 13)
        Me.Label30.TabIndex = 235
        Me.Label30.Text = "VM2"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.Location = New System.Drawing.Point(308, 271)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(32, 13)
        Me.Label31.TabIndex = 236
        Me.Label31.Text = "VM3"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label32.Location = New System.Drawing.Point(348, 371)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(37, 13)
        Me.Label32.TabIndex = 237
        Me.Label32.Text = "VZ14"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.Location = New System.Drawing.Point(371, 174)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(30, 13)
        Me.Label35.TabIndex = 240
        Me.Label35.Text = "VB2"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label36.Location = New System.Drawing.Point(451, 183)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(33, 13)
        Me.Label36.TabIndex = 241
        Me.Label36.Text = "VI42"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label37.Location = New System.Drawing.Point(528, 182)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(33, 13)
        Me.Label37.TabIndex = 242
        Me.Label37.Text = "VI43"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label38.Location = New System.Drawing.Point(554, 266)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(33, 13)
        Me.Label38.TabIndex = 243
        Me.Label38.Text = "VI31"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label39.Location = New System.Drawing.Point(627, 96)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(34, 13)
        Me.Label39.TabIndex = 244
        Me.Label39.Text = "VI3P"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label40.Location = New System.Drawing.Point(713, 140)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(34, 13)
        Me.Label40.TabIndex = 245
        Me.Label40.Text = "VI2P"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label41.Location = New System.Drawing.Point(554, 91)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(33, 13)
        Me.Label41.TabIndex = 246
        Me.Label41.Text = "VI32"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label42.Location = New System.Drawing.Point(733, 124)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(33, 13)
        Me.Label42.TabIndex = 247
        Me.Label42.Text = "VI22"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label43.Location = New System.Drawing.Point(729, 251)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(18, 13)
        Me.Label43.TabIndex = 248
        Me.Label43.Text = "I2"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label44.Location = New System.Drawing.Point(229, 440)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(25, 13)
        Me.Label44.TabIndex = 249
        Me.Label44.Text = "I11"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label45.Location = New System.Drawing.Point(612, 249)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(18, 13)
        Me.Label45.TabIndex = 250
        Me.Label45.Text = "I3"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label46.Location = New System.Drawing.Point(459, 239)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(18, 13)
        Me.Label46.TabIndex = 251
        Me.Label46.Text = "I4"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label47.Location = New System.Drawing.Point(386, 230)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(34, 13)
        Me.Label47.TabIndex = 252
        Me.Label47.Text = "VI4P"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label48.Location = New System.Drawing.Point(1048, 210)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(30, 13)
        Me.Label48.TabIndex = 253
        Me.Label48.Text = "VB1"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label49.Location = New System.Drawing.Point(988, 65)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(35, 13)
        Me.Label49.TabIndex = 254
        Me.Label49.Text = "DIV1"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label50.Location = New System.Drawing.Point(1016, 7)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(35, 13)
        Me.Label50.TabIndex = 255
        Me.Label50.Text = "DIV2"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label51.Location = New System.Drawing.Point(846, 133)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(33, 13)
        Me.Label51.TabIndex = 256
        Me.Label51.Text = "VI13"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label52.Location = New System.Drawing.Point(731, 306)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(33, 13)
        Me.Label52.TabIndex = 257
        Me.Label52.Text = "VI21"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(655, 193)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(33, 15)
        Me.Label53.TabIndex = 258
        Me.Label53.Text = "VR2"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label54.Location = New System.Drawing.Point(561, 160)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(33, 15)
        Me.Label54.TabIndex = 259
        Me.Label54.Text = "VR3"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label55.Location = New System.Drawing.Point(655, 501)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(33, 15)
        Me.Label55.TabIndex = 260
        Me.Label55.Text = "VR5"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label56.Location = New System.Drawing.Point(397, 135)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(33, 15)
        Me.Label56.TabIndex = 261
        Me.Label56.Text = "VR4"
        '
        'lblVaha1
        '
        Me.lblVaha1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblVaha1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVaha1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVaha1.ForeColor = System.Drawing.Color.Yellow
        Me.lblVaha1.Location = New System.Drawing.Point(923, 207)
        Me.lblVaha1.Name = "lblVaha1"
        Me.lblVaha1.Size = New System.Drawing.Size(93, 25)
        Me.lblVaha1.TabIndex = 263
        Me.lblVaha1.Text = "100.000 kg"
        Me.lblVaha1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVaha2
        '
        Me.lblVaha2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblVaha2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVaha2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVaha2.ForeColor = System.Drawing.Color.Yellow
        Me.lblVaha2.Location = New System.Drawing.Point(228, 126)
        Me.lblVaha2.Name = "lblVaha2"
        Me.lblVaha2.Size = New System.Drawing.Size(93, 25)
        Me.lblVaha2.TabIndex = 262
        Me.lblVaha2.Text = "1000.00 kg"
        Me.lblVaha2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Aqua
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(653, 214)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(90, 20)
        Me.Label57.TabIndex = 266
        Me.Label57.Text = "Etalon3"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label57.Visible = False
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Aqua
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(204, 417)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(90, 19)
        Me.Label58.TabIndex = 265
        Me.Label58.Text = "10.023m3/h"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label58.Visible = False
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Aqua
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(192, 489)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(90, 20)
        Me.Label59.TabIndex = 264
        Me.Label59.Text = "Etalon1"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label59.Visible = False
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Aqua
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(545, 197)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(90, 20)
        Me.Label60.TabIndex = 267
        Me.Label60.Text = "Etalon4"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label60.Visible = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Teal
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.Yellow
        Me.Button11.Location = New System.Drawing.Point(1040, 20)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(54, 24)
        Me.Button11.TabIndex = 269
        Me.Button11.Text = "Test"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Teal
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Yellow
        Me.Button10.Location = New System.Drawing.Point(896, 76)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(53, 24)
        Me.Button10.TabIndex = 268
        Me.Button10.Text = "Test"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(371, 5)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 13)
        Me.Label11.TabIndex = 271
        Me.Label11.Text = "DIV3"
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Teal
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Yellow
        Me.Button12.Location = New System.Drawing.Point(337, 17)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(54, 24)
        Me.Button12.TabIndex = 272
        Me.Button12.Text = "Test"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'lblT2
        '
        Me.lblT2.AutoSize = True
        Me.lblT2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT2.Location = New System.Drawing.Point(468, 314)
        Me.lblT2.Name = "lblT2"
        Me.lblT2.Size = New System.Drawing.Size(42, 13)
        Me.lblT2.TabIndex = 277
        Me.lblT2.Text = "Teploty"
        '
        'lblT1
        '
        Me.lblT1.AutoSize = True
        Me.lblT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT1.Location = New System.Drawing.Point(477, 3)
        Me.lblT1.Name = "lblT1"
        Me.lblT1.Size = New System.Drawing.Size(42, 13)
        Me.lblT1.TabIndex = 276
        Me.lblT1.Text = "Teploty"
        '
        'lblT3
        '
        Me.lblT3.AutoSize = True
        Me.lblT3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT3.Location = New System.Drawing.Point(890, 103)
        Me.lblT3.Name = "lblT3"
        Me.lblT3.Size = New System.Drawing.Size(42, 13)
        Me.lblT3.TabIndex = 275
        Me.lblT3.Text = "Teploty"
        '
        'lblT0
        '
        Me.lblT0.AutoSize = True
        Me.lblT0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT0.Location = New System.Drawing.Point(18, 303)
        Me.lblT0.Name = "lblT0"
        Me.lblT0.Size = New System.Drawing.Size(42, 13)
        Me.lblT0.TabIndex = 274
        Me.lblT0.Text = "Teploty"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(20, 281)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(36, 19)
        Me.Label61.TabIndex = 278
        Me.Label61.Text = "Tlak1"
        Me.Label61.UseCompatibleTextRendering = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label62.Location = New System.Drawing.Point(667, 353)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(42, 15)
        Me.Label62.TabIndex = 279
        Me.Label62.Text = "Tlak2"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label63.Location = New System.Drawing.Point(1017, 117)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(34, 13)
        Me.Label63.TabIndex = 280
        Me.Label63.Text = "WT1"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label64.Location = New System.Drawing.Point(332, 101)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(34, 13)
        Me.Label64.TabIndex = 281
        Me.Label64.Text = "WT2"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Maroon
        Me.Label65.Location = New System.Drawing.Point(1020, 145)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(25, 12)
        Me.Label65.TabIndex = 282
        Me.Label65.Text = "VI12"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Maroon
        Me.Label66.Location = New System.Drawing.Point(344, 120)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(25, 12)
        Me.Label66.TabIndex = 283
        Me.Label66.Text = "VI12"
        '
        'picDole2
        '
        Me.picDole2.BackColor = System.Drawing.Color.Transparent
        Me.picDole2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picDole2.Image = CType(resources.GetObject("picDole2.Image"), System.Drawing.Image)
        Me.picDole2.Location = New System.Drawing.Point(398, 174)
        Me.picDole2.Name = "picDole2"
        Me.picDole2.Size = New System.Drawing.Size(20, 20)
        Me.picDole2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picDole2.TabIndex = 284
        Me.picDole2.TabStop = False
        '
        'GaugeKl1
        '
        Me.GaugeKl1.BackColor = System.Drawing.Color.Transparent
        Me.GaugeKl1.BackColorG = System.Drawing.Color.Black
        Me.GaugeKl1.ForeColorG = System.Drawing.Color.Teal
        Me.GaugeKl1.Horizontal = True
        Me.GaugeKl1.Location = New System.Drawing.Point(962, 55)
        Me.GaugeKl1.Name = "GaugeKl1"
        Me.GaugeKl1.Size = New System.Drawing.Size(30, 8)
        Me.GaugeKl1.TabIndex = 285
        Me.GaugeKl1.Value = 10
        '
        'GaugeKl2
        '
        Me.GaugeKl2.BackColor = System.Drawing.Color.Transparent
        Me.GaugeKl2.BackColorG = System.Drawing.Color.Black
        Me.GaugeKl2.ForeColorG = System.Drawing.Color.Teal
        Me.GaugeKl2.Horizontal = True
        Me.GaugeKl2.Location = New System.Drawing.Point(1038, 81)
        Me.GaugeKl2.Name = "GaugeKl2"
        Me.GaugeKl2.Size = New System.Drawing.Size(30, 8)
        Me.GaugeKl2.TabIndex = 286
        Me.GaugeKl2.Value = 10
        '
        'GaugeKl3
        '
        Me.GaugeKl3.BackColor = System.Drawing.Color.Transparent
        Me.GaugeKl3.BackColorG = System.Drawing.Color.Black
        Me.GaugeKl3.ForeColorG = System.Drawing.Color.Teal
        Me.GaugeKl3.Horizontal = True
        Me.GaugeKl3.Location = New System.Drawing.Point(396, 38)
        Me.GaugeKl3.Name = "GaugeKl3"
        Me.GaugeKl3.Size = New System.Drawing.Size(30, 8)
        Me.GaugeKl3.TabIndex = 287
        Me.GaugeKl3.Value = 10
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Red
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Yellow
        Me.Label67.Location = New System.Drawing.Point(5, 5)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(57, 16)
        Me.Label67.TabIndex = 288
        Me.Label67.Text = "STOP !"
        Me.Label67.Visible = False
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Location = New System.Drawing.Point(642, 34)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(42, 15)
        Me.Label68.TabIndex = 289
        Me.Label68.Text = "Tlak3"
        Me.Label68.Visible = False
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Location = New System.Drawing.Point(638, 53)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(42, 15)
        Me.Label69.TabIndex = 290
        Me.Label69.Text = "Tlak4"
        Me.Label69.Visible = False
        '
        'lblt4
        '
        Me.lblt4.AutoSize = True
        Me.lblt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblt4.Location = New System.Drawing.Point(459, 61)
        Me.lblt4.Name = "lblt4"
    End Sub

End Class
