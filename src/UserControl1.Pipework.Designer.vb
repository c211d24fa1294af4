Partial Class UserControl1
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    'Do not modify the contents of this method with the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControl1))
        '
        'LineShape78
        '
        Me.LineShape78.X1 = 146
        Me.LineShape78.X2 = 162
        Me.LineShape78.Y1 = 497
        Me.LineShape78.Y2 = 469
        '
        'LineShape74
        '
        Me.LineShape74.BorderColor = System.Drawing.Color.Gray
        Me.LineShape74.BorderWidth = 6
        Me.LineShape74.Name = "LineShape74"
        Me.LineShape74.X1 = 528
        Me.LineShape74.X2 = 338
        Me.LineShape74.Y1 = 363
        Me.LineShape74.Y2 = 363
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Blue
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.Location = New System.Drawing.Point(488, 371)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(120, 199)
        '
        'LineShape69
        '
        Me.LineShape69.BorderColor = System.Drawing.Color.Gray
        Me.LineShape69.BorderWidth = 6
        Me.LineShape69.Name = "LineShape69"
        Me.LineShape69.X1 = 83
        Me.LineShape69.X2 = 103
        Me.LineShape69.Y1 = 386
        Me.LineShape69.Y2 = 386
        '
        'LineShape66
        '
        Me.LineShape66.BorderColor = System.Drawing.Color.Gray
        Me.LineShape66.BorderWidth = 6
        Me.LineShape66.Name = "LineShape66"
        Me.LineShape66.X1 = 105
        Me.LineShape66.X2 = 67
        Me.LineShape66.Y1 = 454
        Me.LineShape66.Y2 = 454
        '
        'LineShape62
        '
        Me.LineShape62.BorderColor = System.Drawing.Color.Gray
        Me.LineShape62.BorderWidth = 6
        Me.LineShape62.Name = "LineShape62"
        Me.LineShape62.X1 = 219
        Me.LineShape62.X2 = 163
        Me.LineShape62.Y1 = 387
        Me.LineShape62.Y2 = 456
        '
        'LineShape55
        '
        Me.LineShape55.BorderColor = System.Drawing.Color.Blue
        Me.LineShape55.BorderWidth = 6
        Me.LineShape55.Name = "LineShape55"
        Me.LineShape55.X1 = 515
        Me.LineShape55.X2 = 406
        Me.LineShape55.Y1 = 435
        Me.LineShape55.Y2 = 435
        '
        'LineShape53
        '
        Me.LineShape53.BorderColor = System.Drawing.Color.Blue
        Me.LineShape53.BorderWidth = 8
        Me.LineShape53.Name = "LineShape53"
        Me.LineShape53.X1 = 535
        Me.LineShape53.X2 = 447
        Me.LineShape53.Y1 = 466
        Me.LineShape53.Y2 = 466
        '
        'LineShape47
        '
        Me.LineShape47.BorderColor = System.Drawing.Color.Blue
        Me.LineShape47.BorderWidth = 15
        Me.LineShape47.Name = "LineShape47"
        Me.LineShape47.X1 = 522
        Me.LineShape47.X2 = 413
        Me.LineShape47.Y1 = 498
        Me.LineShape47.Y2 = 498
        '
        'RectangleShape6
        '
        Me.RectangleShape6.BackColor = System.Drawing.Color.Blue
        Me.RectangleShape6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape6.BorderColor = System.Drawing.Color.Blue
        Me.RectangleShape6.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RectangleShape6.Location = New System.Drawing.Point(340, 560)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(148, 6)
        '
        'LineShape41
        '
        Me.LineShape41.BorderColor = System.Drawing.Color.Gray
        Me.LineShape41.BorderWidth = 6
        Me.LineShape41.Name = "LineShape41"
        Me.LineShape41.X1 = 336
        Me.LineShape41.X2 = 10
        Me.LineShape41.Y1 = 561
        Me.LineShape41.Y2 = 562
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BackColor = System.Drawing.Color.Blue
        Me.RectangleShape4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape4.Location = New System.Drawing.Point(6, 190)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(86, 47)
        '
        'LineShape40
        '
        Me.LineShape40.BorderColor = System.Drawing.Color.Gray
        Me.LineShape40.BorderWidth = 6
        Me.LineShape40.Name = "LineShape40"
        Me.LineShape40.X1 = 10
        Me.LineShape40.X2 = 10
        Me.LineShape40.Y1 = 565
        Me.LineShape40.Y2 = 231
        '
        'LineShape8
        '
        Me.LineShape8.BorderColor = System.Drawing.Color.Gray
        Me.LineShape8.BorderWidth = 15
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 948
        Me.LineShape8.X2 = 982
        Me.LineShape8.Y1 = 53
        Me.LineShape8.Y2 = 78
        '
        'LineShape79
        '
        Me.LineShape79.BorderColor = System.Drawing.Color.Blue
        Me.LineShape79.BorderWidth = 6
        Me.LineShape79.Name = "LineShape79"
        Me.LineShape79.X1 = 84
        Me.LineShape79.X2 = 84
        Me.LineShape79.Y1 = 271
        Me.LineShape79.Y2 = 226
        '
        'LineShape76
        '
        Me.LineShape76.BorderColor = System.Drawing.Color.Gray
        Me.LineShape76.BorderWidth = 15
        Me.LineShape76.Name = "LineShape76"
        Me.LineShape76.X1 = 360
        Me.LineShape76.X2 = 448
        Me.LineShape76.Y1 = 536
        Me.LineShape76.Y2 = 536
        '
        'OvalShape13
        '
        Me.OvalShape13.BackColor = System.Drawing.Color.DarkGray
        Me.OvalShape13.FillColor = System.Drawing.Color.DarkGray
        Me.OvalShape13.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape13.Location = New System.Drawing.Point(128, 415)
        Me.OvalShape13.Name = "OvalShape13"
        Me.OvalShape13.Size = New System.Drawing.Size(39, 31)
        '
        'LineShape3
        '
        Me.LineShape3.BorderColor = System.Drawing.Color.Gray
        Me.LineShape3.BorderWidth = 15
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 26
        Me.LineShape3.X2 = 25
        Me.LineShape3.Y1 = 504
        Me.LineShape3.Y2 = 331
        '
        'LineShape71
        '
        Me.LineShape71.BorderColor = System.Drawing.Color.Gray
        Me.LineShape71.BorderWidth = 6
        Me.LineShape71.Name = "LineShape71"
        Me.LineShape71.X1 = 149
        Me.LineShape71.X2 = 103
        Me.LineShape71.Y1 = 430
        Me.LineShape71.Y2 = 430
        '
        'LineShape70
        '
        Me.LineShape70.BorderColor = System.Drawing.Color.Gray
        Me.LineShape70.BorderWidth = 6
        Me.LineShape70.Name = "LineShape70"
        Me.LineShape70.X1 = 84
        Me.LineShape70.X2 = 63
        Me.LineShape70.Y1 = 386
        Me.LineShape70.Y2 = 386
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BackColor = System.Drawing.Color.Gray
        Me.RectangleShape5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape5.CornerRadius = 2
        Me.RectangleShape5.Location = New System.Drawing.Point(86, 423)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(36, 20)
        '
        'LineShape65
        '
        Me.LineShape65.BorderColor = System.Drawing.Color.Gray
        Me.LineShape65.BorderWidth = 7
        Me.LineShape65.Name = "LineShape65"
        Me.LineShape65.X1 = 1031
        Me.LineShape65.X2 = 1031
        Me.LineShape65.Y1 = 238
        Me.LineShape65.Y2 = 210
        '
        'LineShape64
        '
        Me.LineShape64.BorderColor = System.Drawing.Color.Gray
        Me.LineShape64.BorderWidth = 7
        Me.LineShape64.Name = "LineShape64"
        Me.LineShape64.X1 = 1031
        Me.LineShape64.X2 = 1031
        Me.LineShape64.Y1 = 218
        Me.LineShape64.Y2 = 183
        '
        'LineShape63
        '
        Me.LineShape63.BorderColor = System.Drawing.Color.Gray
        Me.LineShape63.BorderWidth = 7
        Me.LineShape63.Name = "LineShape63"
        Me.LineShape63.X1 = 357
        Me.LineShape63.X2 = 357
        Me.LineShape63.Y1 = 206
        Me.LineShape63.Y2 = 177
        '
        'LineShape14
        '
        Me.LineShape14.BorderColor = System.Drawing.Color.Gray
        Me.LineShape14.BorderWidth = 7
        Me.LineShape14.Name = "LineShape14"
        Me.LineShape14.X1 = 357
        Me.LineShape14.X2 = 357
        Me.LineShape14.Y1 = 186
        Me.LineShape14.Y2 = 155
        '
        'OvalShape11
        '
        Me.OvalShape11.BackColor = System.Drawing.Color.Gray
        Me.OvalShape11.FillColor = System.Drawing.Color.Gray
        Me.OvalShape11.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape11.Location = New System.Drawing.Point(372, 261)
        Me.OvalShape11.Name = "OvalShape11"
        Me.OvalShape11.Size = New System.Drawing.Size(20, 15)
        '
        'OvalShape9
        '
        Me.OvalShape9.BackColor = System.Drawing.Color.Gray
        Me.OvalShape9.FillColor = System.Drawing.Color.Gray
        Me.OvalShape9.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape9.Location = New System.Drawing.Point(121, 263)
        Me.OvalShape9.Name = "OvalShape9"
        Me.OvalShape9.Size = New System.Drawing.Size(20, 15)
        '
        'OvalShape8
        '
        Me.OvalShape8.BackColor = System.Drawing.Color.Gray
        Me.OvalShape8.FillColor = System.Drawing.Color.Gray
        Me.OvalShape8.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape8.Location = New System.Drawing.Point(743, 157)
        Me.OvalShape8.Name = "OvalShape8"
        Me.OvalShape8.Size = New System.Drawing.Size(20, 15)
        '
        'OvalShape7
        '
        Me.OvalShape7.BackColor = System.Drawing.Color.Gray
        Me.OvalShape7.FillColor = System.Drawing.Color.Gray
        Me.OvalShape7.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape7.Location = New System.Drawing.Point(647, 114)
        Me.OvalShape7.Name = "OvalShape7"
        Me.OvalShape7.Size = New System.Drawing.Size(20, 15)
        '
        'OvalShape6
        '
        Me.OvalShape6.BackColor = System.Drawing.Color.Gray
        Me.OvalShape6.FillColor = System.Drawing.Color.Gray
        Me.OvalShape6.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape6.Location = New System.Drawing.Point(377, 206)
        Me.OvalShape6.Name = "OvalShape6"
        Me.OvalShape6.Size = New System.Drawing.Size(20, 15)
        '
        'OvalShape5
        '
        Me.OvalShape5.BackColor = System.Drawing.Color.Gray
        Me.OvalShape5.FillColor = System.Drawing.Color.Gray
        Me.OvalShape5.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape5.Location = New System.Drawing.Point(1021, 230)
        Me.OvalShape5.Name = "OvalShape5"
        Me.OvalShape5.Size = New System.Drawing.Size(20, 15)
        '
        'OvalShape4
        '
        Me.OvalShape4.BackColor = System.Drawing.Color.Gray
        Me.OvalShape4.FillColor = System.Drawing.Color.Gray
        Me.OvalShape4.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape4.Location = New System.Drawing.Point(347, 193)
        Me.OvalShape4.Name = "OvalShape4"
        Me.OvalShape4.Size = New System.Drawing.Size(20, 15)
        '
        'LineShape56
        '
        Me.LineShape56.BorderColor = System.Drawing.Color.Gray
        Me.LineShape56.BorderWidth = 15
        Me.LineShape56.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape56.Name = "LineShape56"
        Me.LineShape56.X1 = 440
        Me.LineShape56.X2 = 45
        Me.LineShape56.Y1 = 339
        Me.LineShape56.Y2 = 339
        '
        'LineShape45
        '
        Me.LineShape45.BorderColor = System.Drawing.Color.Gray
        Me.LineShape45.BorderWidth = 5
        Me.LineShape45.Name = "LineShape45"
        Me.LineShape45.X1 = 131
        Me.LineShape45.X2 = 131
        Me.LineShape45.Y1 = 344
        Me.LineShape45.Y2 = 272
        '
        'LineShape44
        '
        Me.LineShape44.BorderColor = System.Drawing.Color.Gray
        Me.LineShape44.BorderWidth = 5
        Me.LineShape44.Name = "LineShape44"
        Me.LineShape44.X1 = 382
        Me.LineShape44.X2 = 382
        Me.LineShape44.Y1 = 342
        Me.LineShape44.Y2 = 270
        '
        'LineShape43
        '
        Me.LineShape43.BorderColor = System.Drawing.Color.Gray
        Me.LineShape43.BorderWidth = 15
        Me.LineShape43.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape43.Name = "LineShape43"
        Me.LineShape43.X1 = 704
        Me.LineShape43.X2 = 426
        Me.LineShape43.Y1 = 338
        Me.LineShape43.Y2 = 339
        '
        'LineShape39
        '
        Me.LineShape39.BorderColor = System.Drawing.Color.Gray
        Me.LineShape39.BorderWidth = 10
        Me.LineShape39.Name = "LineShape39"
        Me.LineShape39.X1 = 597
        Me.LineShape39.X2 = 683
        Me.LineShape39.Y1 = 322
        Me.LineShape39.Y2 = 336
        '
        'LineShape38
        '
        Me.LineShape38.BorderColor = System.Drawing.Color.Gray
        Me.LineShape38.BorderWidth = 10
        Me.LineShape38.Name = "LineShape38"
        Me.LineShape38.X1 = 603
        Me.LineShape38.X2 = 603
        Me.LineShape38.Y1 = 118
        Me.LineShape38.Y2 = 326
        '
        'LineShape37
        '
        Me.LineShape37.BorderColor = System.Drawing.Color.Gray
        Me.LineShape37.BorderWidth = 7
        Me.LineShape37.Name = "LineShape37"
        Me.LineShape37.X1 = 614
        Me.LineShape37.X2 = 446
        Me.LineShape37.Y1 = 323
        Me.LineShape37.Y2 = 293
        '
        'LineShape36
        '
        Me.LineShape36.BorderColor = System.Drawing.Color.Gray
        Me.LineShape36.BorderWidth = 7
        Me.LineShape36.Name = "LineShape36"
        Me.LineShape36.X1 = 445
        Me.LineShape36.X2 = 445
        Me.LineShape36.Y1 = 297
        Me.LineShape36.Y2 = 208
        '
        'LineShape35
        '
        Me.LineShape35.BorderColor = System.Drawing.Color.Gray
        Me.LineShape35.BorderWidth = 10
        Me.LineShape35.Name = "LineShape35"
        Me.LineShape35.X1 = 706
        Me.LineShape35.X2 = 994
        Me.LineShape35.Y1 = 84
        Me.LineShape35.Y2 = 20
        '
        'LineShape10
        '
        Me.LineShape10.BorderColor = System.Drawing.Color.Gray
        Me.LineShape10.BorderWidth = 10
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 702
        Me.LineShape10.X2 = 703
        Me.LineShape10.Y1 = 81
        Me.LineShape10.Y2 = 161
        '
        'LineShape34
        '
        Me.LineShape34.BorderColor = System.Drawing.Color.Gray
        Me.LineShape34.BorderWidth = 4
        Me.LineShape34.Name = "LineShape34"
        Me.LineShape34.X1 = 748
        Me.LineShape34.X2 = 708
        Me.LineShape34.Y1 = 165
        Me.LineShape34.Y2 = 165
        '
        'LineShape17
        '
        Me.LineShape17.BorderColor = System.Drawing.Color.Gray
        Me.LineShape17.BorderWidth = 10
        Me.LineShape17.Name = "LineShape17"
        Me.LineShape17.X1 = 603
        Me.LineShape17.X2 = 603
        Me.LineShape17.Y1 = 64
        Me.LineShape17.Y2 = 119
        '
        'LineShape33
        '
        Me.LineShape33.BorderColor = System.Drawing.Color.Gray
        Me.LineShape33.BorderWidth = 4
        Me.LineShape33.Name = "LineShape33"
        Me.LineShape33.X1 = 651
        Me.LineShape33.X2 = 603
        Me.LineShape33.Y1 = 122
        Me.LineShape33.Y2 = 122
        '
        'LineShape32
        '
        Me.LineShape32.BorderColor = System.Drawing.Color.Gray
        Me.LineShape32.BorderWidth = 4
        Me.LineShape32.Name = "LineShape32"
        Me.LineShape32.X1 = 444
        Me.LineShape32.X2 = 393
        Me.LineShape32.Y1 = 214
        Me.LineShape32.Y2 = 214
        '
        'LineShape15
        '
        Me.LineShape15.BorderColor = System.Drawing.Color.Gray
        Me.LineShape15.BorderWidth = 15
        Me.LineShape15.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape15.Name = "LineShape15"
        Me.LineShape15.X1 = 861
        Me.LineShape15.X2 = 904
        Me.LineShape15.Y1 = 258
        Me.LineShape15.Y2 = 257
        '
        'LineShape16
        '
        Me.LineShape16.BorderColor = System.Drawing.Color.Gray
        Me.LineShape16.BorderWidth = 15
        Me.LineShape16.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape16.Name = "LineShape16"
        Me.LineShape16.X1 = 814
        Me.LineShape16.X2 = 812
        Me.LineShape16.Y1 = 102
        Me.LineShape16.Y2 = 348
        '
        'LineShape31
        '
        Me.LineShape31.BorderColor = System.Drawing.Color.Gray
        Me.LineShape31.BorderWidth = 15
        Me.LineShape31.Name = "LineShape31"
        Me.LineShape31.X1 = 816
        Me.LineShape31.X2 = 863
        Me.LineShape31.Y1 = 277
        Me.LineShape31.Y2 = 263
        '
        'LineShape30
        '
        Me.LineShape30.BorderColor = System.Drawing.Color.Gray
        Me.LineShape30.BorderWidth = 10
        Me.LineShape30.Name = "LineShape30"
        Me.LineShape30.X1 = 703
        Me.LineShape30.X2 = 703
        Me.LineShape30.Y1 = 160
        Me.LineShape30.Y2 = 339
        '
        'LineShape29
        '
        Me.LineShape29.BorderColor = System.Drawing.Color.Gray
        Me.LineShape29.BorderWidth = 15
        Me.LineShape29.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape29.Name = "LineShape29"
        Me.LineShape29.X1 = 820
        Me.LineShape29.X2 = 698
        Me.LineShape29.Y1 = 337
        Me.LineShape29.Y2 = 338
        '
        'LineShape28
        '
        Me.LineShape28.BorderColor = System.Drawing.Color.Gray
        Me.LineShape28.BorderWidth = 10
        Me.LineShape28.Name = "LineShape28"
        Me.LineShape28.X1 = 1051
        Me.LineShape28.X2 = 992
        Me.LineShape28.Y1 = 60
        Me.LineShape28.Y2 = 18
        '
        'LineShape27
        '
        Me.LineShape27.BorderColor = System.Drawing.Color.Gray
        Me.LineShape27.BorderWidth = 10
        Me.LineShape27.Name = "LineShape27"
        Me.LineShape27.X1 = 605
        Me.LineShape27.X2 = 428
        Me.LineShape27.Y1 = 68
        Me.LineShape27.Y2 = 5
        '
        'LineShape26
        '
        Me.LineShape26.BorderColor = System.Drawing.Color.Gray
        Me.LineShape26.BorderWidth = 7
        Me.LineShape26.Name = "LineShape26"
        Me.LineShape26.X1 = 412
        Me.LineShape26.X2 = 446
        Me.LineShape26.Y1 = 65
        Me.LineShape26.Y2 = 82
        '
        'LineShape25
        '
        Me.LineShape25.BorderColor = System.Drawing.Color.Gray
        Me.LineShape25.BorderWidth = 7
        Me.LineShape25.Name = "LineShape25"
        Me.LineShape25.X1 = 445
        Me.LineShape25.X2 = 444
        Me.LineShape25.Y1 = 216
        Me.LineShape25.Y2 = 79
        '
        'LineShape24
        '
        Me.LineShape24.BorderColor = System.Drawing.Color.Gray
        Me.LineShape24.BorderWidth = 10
        Me.LineShape24.Name = "LineShape24"
        Me.LineShape24.X1 = 1080
        Me.LineShape24.X2 = 1048
        Me.LineShape24.Y1 = 79
        Me.LineShape24.Y2 = 58
        '
        'OvalShape3
        '
        Me.OvalShape3.BackColor = System.Drawing.Color.Gray
        Me.OvalShape3.FillColor = System.Drawing.Color.Gray
        Me.OvalShape3.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape3.Location = New System.Drawing.Point(402, 95)
        Me.OvalShape3.Name = "OvalShape3"
        Me.OvalShape3.Size = New System.Drawing.Size(20, 15)
        '
        'LineShape23
        '
        Me.LineShape23.BorderColor = System.Drawing.Color.Gray
        Me.LineShape23.BorderWidth = 7
        Me.LineShape23.Name = "LineShape23"
        Me.LineShape23.X1 = 394
        Me.LineShape23.X2 = 414
        Me.LineShape23.Y1 = 82
        Me.LineShape23.Y2 = 64
        '
        'LineShape22
        '
        Me.LineShape22.BorderColor = System.Drawing.Color.Gray
        Me.LineShape22.BorderWidth = 7
        Me.LineShape22.Name = "LineShape22"
        Me.LineShape22.X1 = 396
        Me.LineShape22.X2 = 415
        Me.LineShape22.Y1 = 79
        Me.LineShape22.Y2 = 102
        '
        'OvalShape2
        '
        Me.OvalShape2.BackColor = System.Drawing.Color.Gray
        Me.OvalShape2.FillColor = System.Drawing.Color.Gray
        Me.OvalShape2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape2.Location = New System.Drawing.Point(428, 36)
        Me.OvalShape2.Name = "OvalShape2"
        Me.OvalShape2.Size = New System.Drawing.Size(30, 22)
        '
        'LineShape21
        '
        Me.LineShape21.BorderColor = System.Drawing.Color.Gray
        Me.LineShape21.BorderWidth = 10
        Me.LineShape21.Name = "LineShape21"
        Me.LineShape21.X1 = 412
        Me.LineShape21.X2 = 432
        Me.LineShape21.Y1 = 23
        Me.LineShape21.Y2 = 4
        '
        'LineShape20
        '
        Me.LineShape20.BorderColor = System.Drawing.Color.Gray
        Me.LineShape20.BorderWidth = 10
        Me.LineShape20.Name = "LineShape20"
        Me.LineShape20.X1 = 449
        Me.LineShape20.X2 = 415
        Me.LineShape20.Y1 = 48
        Me.LineShape20.Y2 = 19
        '
        'LineShape19
        '
        Me.LineShape19.BorderColor = System.Drawing.Color.Silver
        Me.LineShape19.BorderWidth = 7
        Me.LineShape19.Name = "LineShape19"
        Me.LineShape19.X1 = 375
        Me.LineShape19.X2 = 397
        Me.LineShape19.Y1 = 99
        Me.LineShape19.Y2 = 79
        '
        'LineShape18
        '
        Me.LineShape18.BorderColor = System.Drawing.Color.Silver
        Me.LineShape18.BorderWidth = 10
        Me.LineShape18.Name = "LineShape18"
        Me.LineShape18.X1 = 336
        Me.LineShape18.X2 = 418
        Me.LineShape18.Y1 = 101
        Me.LineShape18.Y2 = 17
        '
        'LineShape13
        '
        Me.LineShape13.BorderColor = System.Drawing.Color.Gray
        Me.LineShape13.BorderWidth = 12
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 909
        Me.LineShape13.X2 = 856
        Me.LineShape13.Y1 = 179
        Me.LineShape13.Y2 = 175
        '
        'LineShape12
        '
        Me.LineShape12.BorderColor = System.Drawing.Color.Gray
        Me.LineShape12.BorderWidth = 15
        Me.LineShape12.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = 816
        Me.LineShape12.X2 = 868
        Me.LineShape12.Y1 = 159
        Me.LineShape12.Y2 = 180
        '
        'LineShape11
        '
        Me.LineShape11.BorderColor = System.Drawing.Color.Gray
        Me.LineShape11.BorderWidth = 13
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 861
        Me.LineShape11.X2 = 863
        Me.LineShape11.Y1 = 172
        Me.LineShape11.Y2 = 269
        '
        'LineShape9
        '
        Me.LineShape9.BorderColor = System.Drawing.Color.Gray
        Me.LineShape9.BorderWidth = 15
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 809
        Me.LineShape9.X2 = 955
        Me.LineShape9.Y1 = 106
        Me.LineShape9.Y2 = 55
        '
        'OvalShape1
        '
        Me.OvalShape1.BackColor = System.Drawing.Color.Gray
        Me.OvalShape1.FillColor = System.Drawing.Color.Gray
        Me.OvalShape1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape1.Location = New System.Drawing.Point(938, 94)
        Me.OvalShape1.Name = "OvalShape1"
        Me.OvalShape1.Size = New System.Drawing.Size(40, 25)
        '
        'LineShape7
        '
        Me.LineShape7.BorderColor = System.Drawing.Color.Gray
        Me.LineShape7.BorderWidth = 15
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 956
        Me.LineShape7.X2 = 980
        Me.LineShape7.Y1 = 101
        Me.LineShape7.Y2 = 69
        '
        'LineShape6
        '
        Me.LineShape6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LineShape6.BorderWidth = 6
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 82
        Me.LineShape6.X2 = 84
        Me.LineShape6.Y1 = 388
        Me.LineShape6.Y2 = 268
        '
        'LineShape5
        '
        Me.LineShape5.BorderColor = System.Drawing.Color.Gray
        Me.LineShape5.BorderWidth = 6
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 102
        Me.LineShape5.X2 = 102
        Me.LineShape5.Y1 = 389
        Me.LineShape5.Y2 = 339
        '
        'LineShape4
        '
        Me.LineShape4.BorderColor = System.Drawing.Color.Gray
        Me.LineShape4.BorderWidth = 15
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 19
        Me.LineShape4.X2 = 70
        Me.LineShape4.Y1 = 339
        Me.LineShape4.Y2 = 339
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.Lime
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.Location = New System.Drawing.Point(118, 97)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(31, 32)
        Me.RectangleShape1.Visible = False
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.Silver
        Me.LineShape2.BorderWidth = 15
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 971
        Me.LineShape2.X2 = 1018
        Me.LineShape2.Y1 = 70
        Me.LineShape2.Y2 = 113
        '
        'GaugeIndicator1
        '
        Me.GaugeIndicator1.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicator1.BackColorG = System.Drawing.Color.Teal
        Me.GaugeIndicator1.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GaugeIndicator1.Horizontal = False
        Me.GaugeIndicator1.Location = New System.Drawing.Point(832, 196)
        Me.GaugeIndicator1.Name = "GaugeIndicator1"
        Me.GaugeIndicator1.Size = New System.Drawing.Size(11, 47)
        Me.GaugeIndicator1.TabIndex = 165
        Me.GaugeIndicator1.Value = 10
        '
        'GaugeIndicatorP1
        '
        Me.GaugeIndicatorP1.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicatorP1.BackColorG = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP1.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP1.Horizontal = True
        Me.GaugeIndicatorP1.Location = New System.Drawing.Point(419, 510)
        Me.GaugeIndicatorP1.Name = "GaugeIndicatorP1"
        Me.GaugeIndicatorP1.Size = New System.Drawing.Size(49, 11)
        Me.GaugeIndicatorP1.TabIndex = 166
        Me.GaugeIndicatorP1.Value = 10
        '
        'GaugeIndicator2
        '
        Me.GaugeIndicator2.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicator2.BackColorG = System.Drawing.Color.Teal
        Me.GaugeIndicator2.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GaugeIndicator2.Horizontal = False
        Me.GaugeIndicator2.Location = New System.Drawing.Point(728, 176)
        Me.GaugeIndicator2.Name = "GaugeIndicator2"
        Me.GaugeIndicator2.Size = New System.Drawing.Size(10, 47)
        Me.GaugeIndicator2.TabIndex = 167
        Me.GaugeIndicator2.Value = 10
        '
        'GaugeIndicator3
        '
        Me.GaugeIndicator3.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicator3.BackColorG = System.Drawing.Color.Teal
        Me.GaugeIndicator3.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GaugeIndicator3.Horizontal = False
        Me.GaugeIndicator3.Location = New System.Drawing.Point(622, 135)
        Me.GaugeIndicator3.Name = "GaugeIndicator3"
        Me.GaugeIndicator3.Size = New System.Drawing.Size(11, 47)
        Me.GaugeIndicator3.TabIndex = 168
        Me.GaugeIndicator3.Value = 10
        '
        'GaugeIndicator4
        '
        Me.GaugeIndicator4.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicator4.BackColorG = System.Drawing.Color.Teal
        Me.GaugeIndicator4.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GaugeIndicator4.Horizontal = False
        Me.GaugeIndicator4.Location = New System.Drawing.Point(459, 99)
        Me.GaugeIndicator4.Name = "GaugeIndicator4"
        Me.GaugeIndicator4.Size = New System.Drawing.Size(10, 47)
        Me.GaugeIndicator4.TabIndex = 169
        Me.GaugeIndicator4.Value = 10
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(706, 378)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(120, 186)
        Me.ListBox2.TabIndex = 170
        Me.ListBox2.Visible = False
        '
        'picRV2
        '
        Me.picRV2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picRV2.Image = CType(resources.GetObject("picRV2.Image"), System.Drawing.Image)
        Me.picRV2.Location = New System.Drawing.Point(690, 184)
        Me.picRV2.Name = "picRV2"
        Me.picRV2.Size = New System.Drawing.Size(28, 28)
        Me.picRV2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRV2.TabIndex = 171
        Me.picRV2.TabStop = False
        '
        'picRV3
        '
        Me.picRV3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picRV3.Image = CType(resources.GetObject("picRV3.Image"), System.Drawing.Image)
        Me.picRV3.Location = New System.Drawing.Point(591, 146)
        Me.picRV3.Name = "picRV3"
        Me.picRV3.Size = New System.Drawing.Size(24, 24)
        Me.picRV3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRV3.TabIndex = 172
        Me.picRV3.TabStop = False
        '
        'picRV5
        '
        Me.picRV5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picRV5.Image = CType(resources.GetObject("picRV5.Image"), System.Drawing.Image)
        Me.picRV5.Location = New System.Drawing.Point(630, 456)
        Me.picRV5.Name = "picRV5"
        Me.picRV5.Size = New System.Drawing.Size(30, 30)
        Me.picRV5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRV5.TabIndex = 173
        Me.picRV5.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.lblK15)
        Me.GroupBox2.Controls.Add(Me.lblK14)
        Me.GroupBox2.Controls.Add(Me.lblK13)
        Me.GroupBox2.Controls.Add(Me.lblK12)
        Me.GroupBox2.Controls.Add(Me.lblK11)
        Me.GroupBox2.Controls.Add(Me.lblK10)
        Me.GroupBox2.Controls.Add(Me.lblK9)
        Me.GroupBox2.Controls.Add(Me.lblK8)
        Me.GroupBox2.Controls.Add(Me.lblK7)
        Me.GroupBox2.Controls.Add(Me.lblK6)
        Me.GroupBox2.Controls.Add(Me.lblK5)
        Me.GroupBox2.Controls.Add(Me.lblK4)
        Me.GroupBox2.Controls.Add(Me.lblK3)
        Me.GroupBox2.Controls.Add(Me.lblK2)
        Me.GroupBox2.Controls.Add(Me.lblK1)
        Me.GroupBox2.Controls.Add(Me.lblK0)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Location = New System.Drawing.Point(928, 251)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(167, 147)
        Me.GroupBox2.TabIndex = 174
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Measured"
        Me.GroupBox2.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(6, 55)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(15, 13)
        Me.Label33.TabIndex = 178
        Me.Label33.Text = "H"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(6, 38)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(15, 13)
        Me.Label27.TabIndex = 177
        Me.Label27.Text = "H"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(69, 19)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(28, 13)
        Me.Label25.TabIndex = 176
        Me.Label25.Text = "Freq"
        '
        'lblK15
        '
        Me.lblK15.AutoSize = True
        Me.lblK15.BackColor = System.Drawing.Color.Gray
        Me.lblK15.Enabled = False
        Me.lblK15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblK15.Location = New System.Drawing.Point(47, 91)
        Me.lblK15.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK15.Name = "lblK15"
        Me.lblK15.Size = New System.Drawing.Size(9, 9)
        Me.lblK15.TabIndex = 175
        '
        'lblK14
        '
        Me.lblK14.AutoSize = True
        Me.lblK14.BackColor = System.Drawing.Color.Gray
        Me.lblK14.Enabled = False
        Me.lblK14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblK14.Location = New System.Drawing.Point(61, 91)
        Me.lblK14.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK14.Name = "lblK14"
        Me.lblK14.Size = New System.Drawing.Size(9, 9)
        Me.lblK14.TabIndex = 174
        '
        'lblK13
        '
        Me.lblK13.AutoSize = True
        Me.lblK13.BackColor = System.Drawing.Color.Gray
        Me.lblK13.Enabled = False
        Me.lblK13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblK13.Location = New System.Drawing.Point(75, 91)
        Me.lblK13.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK13.Name = "lblK13"
        Me.lblK13.Size = New System.Drawing.Size(9, 9)
        Me.lblK13.TabIndex = 173
        '
        'lblK12
        '
        Me.lblK12.AutoSize = True
        Me.lblK12.BackColor = System.Drawing.Color.Gray
        Me.lblK12.Enabled = False
        Me.lblK12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblK12.Location = New System.Drawing.Point(89, 91)
        Me.lblK12.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK12.Name = "lblK12"
        Me.lblK12.Size = New System.Drawing.Size(9, 9)
        Me.lblK12.TabIndex = 172
        '
        'lblK11
        '
        Me.lblK11.AutoSize = True
        Me.lblK11.BackColor = System.Drawing.Color.Gray
        Me.lblK11.Enabled = False
        Me.lblK11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblK11.Location = New System.Drawing.Point(103, 91)
        Me.lblK11.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK11.Name = "lblK11"
        Me.lblK11.Size = New System.Drawing.Size(9, 9)
        Me.lblK11.TabIndex = 171
        '
        'lblK10
        '
        Me.lblK10.AutoSize = True
        Me.lblK10.BackColor = System.Drawing.Color.Gray
        Me.lblK10.Enabled = False
        Me.lblK10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblK10.Location = New System.Drawing.Point(117, 91)
        Me.lblK10.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK10.Name = "lblK10"
        Me.lblK10.Size = New System.Drawing.Size(9, 9)
        Me.lblK10.TabIndex = 170
        '
        'lblK9
        '
        Me.lblK9.AutoSize = True
        Me.lblK9.BackColor = System.Drawing.Color.Gray
        Me.lblK9.Enabled = False
        Me.lblK9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblK9.Location = New System.Drawing.Point(131, 91)
        Me.lblK9.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK9.Name = "lblK9"
        Me.lblK9.Size = New System.Drawing.Size(9, 9)
        Me.lblK9.TabIndex = 169
        '
        'lblK8
        '
        Me.lblK8.AutoSize = True
        Me.lblK8.BackColor = System.Drawing.Color.Gray
        Me.lblK8.Enabled = False
        Me.lblK8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblK8.Location = New System.Drawing.Point(145, 91)
        Me.lblK8.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK8.Name = "lblK8"
        Me.lblK8.Size = New System.Drawing.Size(9, 9)
        Me.lblK8.TabIndex = 168
        '
        'lblK7
        '
        Me.lblK7.AutoSize = True
        Me.lblK7.BackColor = System.Drawing.Color.Gray
        Me.lblK7.Enabled = False
        Me.lblK7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblK7.Location = New System.Drawing.Point(47, 72)
        Me.lblK7.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK7.Name = "lblK7"
        Me.lblK7.Size = New System.Drawing.Size(9, 9)
        Me.lblK7.TabIndex = 167
        '
        'lblK6
        '
        Me.lblK6.AutoSize = True
        Me.lblK6.BackColor = System.Drawing.Color.Gray
        Me.lblK6.Enabled = False
        Me.lblK6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblK6.Location = New System.Drawing.Point(61, 72)
        Me.lblK6.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK6.Name = "lblK6"
        Me.lblK6.Size = New System.Drawing.Size(9, 9)
        Me.lblK6.TabIndex = 166
        '
        'lblK5
        '
        Me.lblK5.AutoSize = True
        Me.lblK5.BackColor = System.Drawing.Color.Gray
        Me.lblK5.Enabled = False
        Me.lblK5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblK5.Location = New System.Drawing.Point(75, 72)
        Me.lblK5.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK5.Name = "lblK5"
        Me.lblK5.Size = New System.Drawing.Size(9, 9)
        Me.lblK5.TabIndex = 165
        '
        'lblK4
        '
        Me.lblK4.AutoSize = True
        Me.lblK4.BackColor = System.Drawing.Color.Gray
        Me.lblK4.Enabled = False
        Me.lblK4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblK4.Location = New System.Drawing.Point(89, 72)
        Me.lblK4.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK4.Name = "lblK4"
        Me.lblK4.Size = New System.Drawing.Size(9, 9)
        Me.lblK4.TabIndex = 164
        '
        'lblK3
        '
        Me.lblK3.AutoSize = True
        Me.lblK3.BackColor = System.Drawing.Color.Gray
        Me.lblK3.Enabled = False
        Me.lblK3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblK3.Location = New System.Drawing.Point(103, 72)
        Me.lblK3.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK3.Name = "lblK3"
        Me.lblK3.Size = New System.Drawing.Size(9, 9)
        Me.lblK3.TabIndex = 163
        '
        'lblK2
        '
        Me.lblK2.AutoSize = True
        Me.lblK2.BackColor = System.Drawing.Color.Gray
        Me.lblK2.Enabled = False
        Me.lblK2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblK2.Location = New System.Drawing.Point(117, 72)
        Me.lblK2.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK2.Name = "lblK2"
        Me.lblK2.Size = New System.Drawing.Size(9, 9)
        Me.lblK2.TabIndex = 162
        '
        'lblK1
        '
        Me.lblK1.AutoSize = True
        Me.lblK1.BackColor = System.Drawing.Color.Gray
        Me.lblK1.Enabled = False
        Me.lblK1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblK1.Location = New System.Drawing.Point(131, 72)
        Me.lblK1.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK1.Name = "lblK1"
        Me.lblK1.Size = New System.Drawing.Size(9, 9)
        Me.lblK1.TabIndex = 161
        '
        'lblK0
        '
        Me.lblK0.AutoSize = True
        Me.lblK0.BackColor = System.Drawing.Color.Gray
        Me.lblK0.Enabled = False
        Me.lblK0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblK0.Location = New System.Drawing.Point(145, 72)
        Me.lblK0.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK0.Name = "lblK0"
        Me.lblK0.Size = New System.Drawing.Size(9, 9)
        Me.lblK0.TabIndex = 160
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(110, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 13)
        Me.Label7.TabIndex = 159
        Me.Label7.Text = "OUT"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(110, 38)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(18, 13)
        Me.Label13.TabIndex = 158
        Me.Label13.Text = "IN"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Lime
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(117, 102)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(30, 13)
        Me.Label12.TabIndex = 157
        Me.Label12.Text = "K9V"
        Me.Label12.Visible = False
        '
        'gaugeVaha1
        '
        Me.gaugeVaha1.BackColor = System.Drawing.Color.Transparent
        Me.gaugeVaha1.BackColorG = System.Drawing.Color.Black
        Me.gaugeVaha1.ForeColorG = System.Drawing.Color.Blue
        Me.gaugeVaha1.Horizontal = False
        Me.gaugeVaha1.Location = New System.Drawing.Point(983, 95)
        Me.gaugeVaha1.Name = "gaugeVaha1"
        Me.gaugeVaha1.Size = New System.Drawing.Size(101, 103)
        Me.gaugeVaha1.TabIndex = 175
        Me.gaugeVaha1.Value = 10
        '
        'gaugeVaha2
        '
        Me.gaugeVaha2.BackColor = System.Drawing.Color.Transparent
        Me.gaugeVaha2.BackColorG = System.Drawing.Color.Black
        Me.gaugeVaha2.ForeColorG = System.Drawing.Color.Blue
    End Sub

End Class
