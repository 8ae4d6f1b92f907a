Namespace ControlComponent_Bravotia2014
Partial Class UserControl1
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShape19, Me.LineShape86, Me.LineShape43, Me.LineShape36, Me.LineShape29, Me.LineShape30, Me.LineShape81, Me.OvalShape18, Me.LineShape50, Me.LineShape48, Me.LineShape77, Me.LineShape87, Me.OvalShape17, Me.LineShape108, Me.LineShape107, Me.OvalShape16, Me.LineShape106, Me.LineShape105, Me.LineShape104, Me.LineShape103, Me.OvalShape15, Me.LineShape102, Me.LineShape101, Me.LineShape100, Me.LineShape99, Me.OvalShape14, Me.LineShape73, Me.LineShape39, Me.LineShape28, Me.LineShape97, Me.LineShape74, Me.LineShape9, Me.LineShape56, Me.LineShape90, Me.LineShape51, Me.LineShape35, Me.OvalShape9, Me.OvalShape10, Me.OvalShape3, Me.LineShape96, Me.LineShape95, Me.LineShape85, Me.LineShape80, Me.LineShape59, Me.LineShape55, Me.LineShape49, Me.LineShape42, Me.LineShape26, Me.RectangleShape3, Me.LineShape23, Me.LineShape22, Me.LineShape19, Me.LineShape15, Me.LineShape13, Me.LineShape68, Me.OvalShape8, Me.LineShape11, Me.LineShape57, Me.LineShape93, Me.LineShape1, Me.OvalShape12, Me.LineShape91, Me.LineShape61, Me.LineShape60, Me.LineShape54, Me.LineShape52, Me.LineShape46, Me.LineShape89, Me.LineShape88, Me.LineShape84, Me.LineShape83, Me.LineShape58, Me.LineShape82, Me.LineShape75, Me.LineShape72, Me.LineShape67, Me.LineShape78, Me.RectangleShape2, Me.LineShape69, Me.LineShape66, Me.LineShape62, Me.LineShape53, Me.LineShape47, Me.LineShape41, Me.RectangleShape4, Me.LineShape40, Me.LineShape8, Me.LineShape79, Me.LineShape76, Me.OvalShape13, Me.LineShape3, Me.LineShape71, Me.LineShape70, Me.RectangleShape5, Me.LineShape65, Me.LineShape64, Me.LineShape63, Me.LineShape14, Me.OvalShape11, Me.OvalShape7, Me.OvalShape6, Me.OvalShape5, Me.OvalShape4, Me.LineShape45, Me.LineShape44, Me.LineShape38, Me.LineShape37, Me.LineShape10, Me.LineShape34, Me.LineShape17, Me.LineShape33, Me.LineShape32, Me.LineShape16, Me.LineShape31, Me.LineShape27, Me.LineShape25, Me.LineShape24, Me.OvalShape2, Me.LineShape21, Me.LineShape20, Me.LineShape18, Me.LineShape12, Me.OvalShape1, Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.RectangleShape1, Me.LineShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1285, 623)
        Me.ShapeContainer1.TabIndex = 164
        Me.ShapeContainer1.TabStop = False
        '
        'OvalShape19
        '
        Me.OvalShape19.BackColor = System.Drawing.Color.Gray
        Me.OvalShape19.FillColor = System.Drawing.Color.Gray
        Me.OvalShape19.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape19.Location = New System.Drawing.Point(277, 426)
        Me.OvalShape19.Name = "OvalShape19"
        Me.OvalShape19.Size = New System.Drawing.Size(20, 13)
        '
        'LineShape86
        '
        Me.LineShape86.BorderColor = System.Drawing.Color.Gray
        Me.LineShape86.BorderWidth = 6
        Me.LineShape86.Name = "LineShape86"
        Me.LineShape86.X1 = 287
        Me.LineShape86.X2 = 287
        Me.LineShape86.Y1 = 431
        Me.LineShape86.Y2 = 395
        '
        'LineShape43
        '
        Me.LineShape43.BorderColor = System.Drawing.Color.Gray
        Me.LineShape43.BorderWidth = 15
        Me.LineShape43.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape43.Name = "LineShape43"
        Me.LineShape43.X1 = 722
        Me.LineShape43.X2 = 462
        Me.LineShape43.Y1 = 327
        Me.LineShape43.Y2 = 327
        '
        'LineShape36
        '
        Me.LineShape36.BorderColor = System.Drawing.Color.Gray
        Me.LineShape36.BorderWidth = 7
        Me.LineShape36.Name = "LineShape36"
        Me.LineShape36.X1 = 714
        Me.LineShape36.X2 = 714
        Me.LineShape36.Y1 = 325
        Me.LineShape36.Y2 = 221
        '
        'LineShape29
        '
        Me.LineShape29.BorderColor = System.Drawing.Color.Gray
        Me.LineShape29.BorderWidth = 15
        Me.LineShape29.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape29.Name = "LineShape29"
        Me.LineShape29.X1 = 1055
        Me.LineShape29.X2 = 718
        Me.LineShape29.Y1 = 327
        Me.LineShape29.Y2 = 327
        '
        'LineShape30
        '
        Me.LineShape30.BorderColor = System.Drawing.Color.Gray
        Me.LineShape30.BorderWidth = 10
        Me.LineShape30.Name = "LineShape30"
        Me.LineShape30.X1 = 953
        Me.LineShape30.X2 = 953
        Me.LineShape30.Y1 = 139
        Me.LineShape30.Y2 = 329
        '
        'LineShape81
        '
        Me.LineShape81.BorderColor = System.Drawing.Color.Gray
        Me.LineShape81.BorderWidth = 6
        Me.LineShape81.Name = "LineShape81"
        Me.LineShape81.X1 = 708
        Me.LineShape81.X2 = 653
        Me.LineShape81.Y1 = 433
        Me.LineShape81.Y2 = 433
        '
        'OvalShape18
        '
        Me.OvalShape18.BackColor = System.Drawing.Color.Gray
        Me.OvalShape18.FillColor = System.Drawing.Color.Gray
        Me.OvalShape18.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape18.Location = New System.Drawing.Point(188, 372)
        Me.OvalShape18.Name = "OvalShape18"
        Me.OvalShape18.Size = New System.Drawing.Size(20, 15)
        '
        'LineShape50
        '
        Me.LineShape50.BorderColor = System.Drawing.Color.Gray
        Me.LineShape50.BorderWidth = 6
        Me.LineShape50.Name = "LineShape50"
        Me.LineShape50.X1 = 106
        Me.LineShape50.X2 = 195
        Me.LineShape50.Y1 = 380
        Me.LineShape50.Y2 = 380
        '
        'LineShape48
        '
        Me.LineShape48.BorderColor = System.Drawing.Color.Blue
        Me.LineShape48.BorderWidth = 6
        Me.LineShape48.Name = "LineShape48"
        Me.LineShape48.X1 = 550
        Me.LineShape48.X2 = 355
        Me.LineShape48.Y1 = 591
        Me.LineShape48.Y2 = 591
        '
        'LineShape77
        '
        Me.LineShape77.BorderColor = System.Drawing.Color.Gray
        Me.LineShape77.BorderWidth = 15
        Me.LineShape77.Name = "LineShape77"
        Me.LineShape77.X1 = 324
        Me.LineShape77.X2 = 365
        Me.LineShape77.Y1 = 512
        Me.LineShape77.Y2 = 512
        '
        'LineShape87
        '
        Me.LineShape87.BorderColor = System.Drawing.Color.Gray
        Me.LineShape87.BorderWidth = 6
        Me.LineShape87.Name = "LineShape87"
        Me.LineShape87.X1 = 225
        Me.LineShape87.X2 = 448
        Me.LineShape87.Y1 = 393
        Me.LineShape87.Y2 = 393
        '
        'OvalShape17
        '
        Me.OvalShape17.BackColor = System.Drawing.Color.Gray
        Me.OvalShape17.FillColor = System.Drawing.Color.Gray
        Me.OvalShape17.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape17.Location = New System.Drawing.Point(419, 201)
        Me.OvalShape17.Name = "OvalShape17"
        Me.OvalShape17.Size = New System.Drawing.Size(20, 15)
        '
        'LineShape108
        '
        Me.LineShape108.BorderColor = System.Drawing.Color.Gray
        Me.LineShape108.BorderWidth = 6
        Me.LineShape108.Name = "LineShape108"
        Me.LineShape108.X1 = 429
        Me.LineShape108.X2 = 429
        Me.LineShape108.Y1 = 209
        Me.LineShape108.Y2 = 174
        '
        'LineShape107
        '
        Me.LineShape107.BorderColor = System.Drawing.Color.Gray
        Me.LineShape107.BorderWidth = 6
        Me.LineShape107.Name = "LineShape107"
        Me.LineShape107.X1 = 429
        Me.LineShape107.X2 = 429
        Me.LineShape107.Y1 = 185
        Me.LineShape107.Y2 = 150
        '
        'OvalShape16
        '
        Me.OvalShape16.BackColor = System.Drawing.Color.Gray
        Me.OvalShape16.FillColor = System.Drawing.Color.Gray
        Me.OvalShape16.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape16.Location = New System.Drawing.Point(478, 79)
        Me.OvalShape16.Name = "OvalShape16"
        Me.OvalShape16.Size = New System.Drawing.Size(26, 15)
        '
        'LineShape106
        '
        Me.LineShape106.BorderColor = System.Drawing.Color.Gray
        Me.LineShape106.BorderWidth = 6
        Me.LineShape106.Name = "LineShape106"
        Me.LineShape106.X1 = 517
        Me.LineShape106.X2 = 491
        Me.LineShape106.Y1 = 71
        Me.LineShape106.Y2 = 55
        '
        'LineShape105
        '
        Me.LineShape105.BorderColor = System.Drawing.Color.Gray
        Me.LineShape105.BorderWidth = 6
        Me.LineShape105.Name = "LineShape105"
        Me.LineShape105.X1 = 494
        Me.LineShape105.X2 = 475
        Me.LineShape105.Y1 = 55
        Me.LineShape105.Y2 = 70
        '
        'LineShape104
        '
        Me.LineShape104.BorderColor = System.Drawing.Color.Gray
        Me.LineShape104.BorderWidth = 6
        Me.LineShape104.Name = "LineShape104"
        Me.LineShape104.X1 = 493
        Me.LineShape104.X2 = 475
        Me.LineShape104.Y1 = 85
        Me.LineShape104.Y2 = 66
        '
        'LineShape103
        '
        Me.LineShape103.BorderColor = System.Drawing.Color.Silver
        Me.LineShape103.BorderWidth = 6
        Me.LineShape103.Name = "LineShape103"
        Me.LineShape103.X1 = 450
        Me.LineShape103.X2 = 479
        Me.LineShape103.Y1 = 90
        Me.LineShape103.Y2 = 67
        '
        'OvalShape15
        '
        Me.OvalShape15.BackColor = System.Drawing.Color.Gray
        Me.OvalShape15.FillColor = System.Drawing.Color.Gray
        Me.OvalShape15.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape15.Location = New System.Drawing.Point(683, 76)
        Me.OvalShape15.Name = "OvalShape15"
        Me.OvalShape15.Size = New System.Drawing.Size(26, 15)
        '
        'LineShape102
        '
        Me.LineShape102.BorderColor = System.Drawing.Color.Gray
        Me.LineShape102.BorderWidth = 7
        Me.LineShape102.Name = "LineShape102"
        Me.LineShape102.X1 = 716
        Me.LineShape102.X2 = 692
        Me.LineShape102.Y1 = 63
        Me.LineShape102.Y2 = 50
        '
        'LineShape101
        '
        Me.LineShape101.BorderColor = System.Drawing.Color.Gray
        Me.LineShape101.BorderWidth = 7
        Me.LineShape101.Name = "LineShape101"
        Me.LineShape101.X1 = 695
        Me.LineShape101.X2 = 678
        Me.LineShape101.Y1 = 50
        Me.LineShape101.Y2 = 65
        '
        'LineShape100
        '
        Me.LineShape100.BorderColor = System.Drawing.Color.Gray
        Me.LineShape100.BorderWidth = 7
        Me.LineShape100.Name = "LineShape100"
        Me.LineShape100.X1 = 699
        Me.LineShape100.X2 = 680
        Me.LineShape100.Y1 = 83
        Me.LineShape100.Y2 = 59
        '
        'LineShape99
        '
        Me.LineShape99.BorderColor = System.Drawing.Color.Silver
        Me.LineShape99.BorderWidth = 7
        Me.LineShape99.Name = "LineShape99"
        Me.LineShape99.X1 = 662
        Me.LineShape99.X2 = 680
        Me.LineShape99.Y1 = 82
        Me.LineShape99.Y2 = 63
        '
        'OvalShape14
        '
        Me.OvalShape14.BackColor = System.Drawing.Color.Gray
        Me.OvalShape14.FillColor = System.Drawing.Color.Gray
        Me.OvalShape14.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape14.Location = New System.Drawing.Point(451, 172)
        Me.OvalShape14.Name = "OvalShape14"
        Me.OvalShape14.Size = New System.Drawing.Size(20, 15)
        '
        'LineShape73
        '
        Me.LineShape73.BorderColor = System.Drawing.Color.Gray
        Me.LineShape73.BorderWidth = 6
        Me.LineShape73.Name = "LineShape73"
        Me.LineShape73.X1 = 454
        Me.LineShape73.X2 = 519
        Me.LineShape73.Y1 = 180
        Me.LineShape73.Y2 = 180
        '
        'LineShape39
        '
        Me.LineShape39.BorderColor = System.Drawing.Color.Gray
        Me.LineShape39.BorderWidth = 6
        Me.LineShape39.Name = "LineShape39"
        Me.LineShape39.X1 = 516
        Me.LineShape39.X2 = 516
        Me.LineShape39.Y1 = 182
        Me.LineShape39.Y2 = 68
        '
        'LineShape28
        '
        Me.LineShape28.BorderColor = System.Drawing.Color.Gray
        Me.LineShape28.BorderWidth = 6
        Me.LineShape28.Name = "LineShape28"
        Me.LineShape28.X1 = 516
        Me.LineShape28.X2 = 516
        Me.LineShape28.Y1 = 292
        Me.LineShape28.Y2 = 178
        '
        'LineShape97
        '
        Me.LineShape97.BorderColor = System.Drawing.Color.Blue
        Me.LineShape97.BorderWidth = 8
        Me.LineShape97.Name = "LineShape97"
        Me.LineShape97.Visible = False
        Me.LineShape97.X1 = 107
        Me.LineShape97.X2 = 99
        Me.LineShape97.Y1 = 379
        Me.LineShape97.Y2 = 379
        '
        'LineShape74
        '
        Me.LineShape74.BorderColor = System.Drawing.Color.Gray
        Me.LineShape74.BorderWidth = 6
        Me.LineShape74.Name = "LineShape74"
        Me.LineShape74.X1 = 534
        Me.LineShape74.X2 = 343
        Me.LineShape74.Y1 = 423
        Me.LineShape74.Y2 = 422
        '
        'LineShape9
        '
        Me.LineShape9.BorderColor = System.Drawing.Color.Gray
        Me.LineShape9.BorderWidth = 15
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 1042
        Me.LineShape9.X2 = 1114
        Me.LineShape9.Y1 = 58
        Me.LineShape9.Y2 = 44
        '
        'LineShape56
        '
        Me.LineShape56.BorderColor = System.Drawing.Color.Gray
        Me.LineShape56.BorderWidth = 15
        Me.LineShape56.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape56.Name = "LineShape56"
        Me.LineShape56.X1 = 464
        Me.LineShape56.X2 = 46
        Me.LineShape56.Y1 = 327
        Me.LineShape56.Y2 = 327
        '
        'LineShape90
        '
        Me.LineShape90.BorderColor = System.Drawing.Color.Gray
        Me.LineShape90.BorderWidth = 14
        Me.LineShape90.Name = "LineShape90"
        Me.LineShape90.X1 = 130
        Me.LineShape90.X2 = 323
        Me.LineShape90.Y1 = 551
        Me.LineShape90.Y2 = 551
        '
        'LineShape51
        '
        Me.LineShape51.BorderColor = System.Drawing.Color.Gray
        Me.LineShape51.BorderWidth = 14
        Me.LineShape51.Name = "LineShape51"
        Me.LineShape51.X1 = 322
        Me.LineShape51.X2 = 126
        Me.LineShape51.Y1 = 477
        Me.LineShape51.Y2 = 477
        '
        'LineShape35
        '
        Me.LineShape35.BorderColor = System.Drawing.Color.Gray
        Me.LineShape35.BorderWidth = 9
        Me.LineShape35.Name = "LineShape35"
        Me.LineShape35.X1 = 686
        Me.LineShape35.X2 = 848
        Me.LineShape35.Y1 = 5
        Me.LineShape35.Y2 = 59
        '
        'OvalShape9
        '
        Me.OvalShape9.BackColor = System.Drawing.Color.Gray
        Me.OvalShape9.FillColor = System.Drawing.Color.Gray
        Me.OvalShape9.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape9.Location = New System.Drawing.Point(126, 263)
        Me.OvalShape9.Name = "OvalShape9"
        Me.OvalShape9.Size = New System.Drawing.Size(20, 15)
        '
        'OvalShape10
        '
        Me.OvalShape10.BackColor = System.Drawing.Color.Gray
        Me.OvalShape10.FillColor = System.Drawing.Color.Gray
        Me.OvalShape10.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape10.Location = New System.Drawing.Point(243, 492)
        Me.OvalShape10.Name = "OvalShape10"
        Me.OvalShape10.Size = New System.Drawing.Size(20, 13)
        '
        'OvalShape3
        '
        Me.OvalShape3.BackColor = System.Drawing.Color.Gray
        Me.OvalShape3.FillColor = System.Drawing.Color.Gray
        Me.OvalShape3.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape3.Location = New System.Drawing.Point(244, 425)
        Me.OvalShape3.Name = "OvalShape3"
        Me.OvalShape3.Size = New System.Drawing.Size(20, 13)
        '
        'LineShape96
        '
        Me.LineShape96.BorderColor = System.Drawing.Color.Gray
        Me.LineShape96.BorderWidth = 5
        Me.LineShape96.Name = "LineShape96"
        Me.LineShape96.X1 = 252
        Me.LineShape96.X2 = 252
        Me.LineShape96.Y1 = 544
        Me.LineShape96.Y2 = 497
        '
        'LineShape95
        '
        Me.LineShape95.BorderColor = System.Drawing.Color.Gray
        Me.LineShape95.BorderWidth = 5
        Me.LineShape95.Name = "LineShape95"
        Me.LineShape95.X1 = 254
        Me.LineShape95.X2 = 254
        Me.LineShape95.Y1 = 479
        Me.LineShape95.Y2 = 432
        '
        'LineShape85
        '
        Me.LineShape85.BorderColor = System.Drawing.Color.Gray
        Me.LineShape85.BorderWidth = 6
        Me.LineShape85.Name = "LineShape85"
        Me.LineShape85.X1 = 346
        Me.LineShape85.X2 = 346
        Me.LineShape85.Y1 = 510
        Me.LineShape85.Y2 = 420
        '
        'LineShape80
        '
        Me.LineShape80.BorderColor = System.Drawing.Color.Gray
        Me.LineShape80.BorderWidth = 6
        Me.LineShape80.Name = "LineShape80"
        Me.LineShape80.X1 = 343
        Me.LineShape80.X2 = 301
        Me.LineShape80.Y1 = 267
        Me.LineShape80.Y2 = 267
        '
        'LineShape59
        '
        Me.LineShape59.BorderColor = System.Drawing.Color.Gray
        Me.LineShape59.BorderWidth = 6
        Me.LineShape59.Name = "LineShape59"
        Me.LineShape59.X1 = 272
        Me.LineShape59.X2 = 230
        Me.LineShape59.Y1 = 266
        Me.LineShape59.Y2 = 266
        '
        'LineShape55
        '
        Me.LineShape55.BorderColor = System.Drawing.Color.Gray
        Me.LineShape55.BorderWidth = 6
        Me.LineShape55.Name = "LineShape55"
        Me.LineShape55.X1 = 200
        Me.LineShape55.X2 = 158
        Me.LineShape55.Y1 = 266
        Me.LineShape55.Y2 = 266
        '
        'LineShape49
        '
        Me.LineShape49.BorderColor = System.Drawing.Color.Gray
        Me.LineShape49.BorderWidth = 5
        Me.LineShape49.Name = "LineShape49"
        Me.LineShape49.X1 = 780
        Me.LineShape49.X2 = 715
        Me.LineShape49.Y1 = 91
        Me.LineShape49.Y2 = 62
        '
        'LineShape42
        '
        Me.LineShape42.BorderColor = System.Drawing.Color.Gray
        Me.LineShape42.BorderWidth = 5
        Me.LineShape42.Name = "LineShape42"
        Me.LineShape42.X1 = 711
        Me.LineShape42.X2 = 781
        Me.LineShape42.Y1 = 226
        Me.LineShape42.Y2 = 201
        '
        'LineShape26
        '
        Me.LineShape26.BorderColor = System.Drawing.Color.Gray
        Me.LineShape26.BorderWidth = 5
        Me.LineShape26.Name = "LineShape26"
        Me.LineShape26.X1 = 779
        Me.LineShape26.X2 = 779
        Me.LineShape26.Y1 = 201
        Me.LineShape26.Y2 = 88
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BackColor = System.Drawing.Color.Gray
        Me.RectangleShape3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape3.CornerRadius = 2
        Me.RectangleShape3.Location = New System.Drawing.Point(349, 358)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(33, 13)
        '
        'LineShape23
        '
        Me.LineShape23.BorderColor = System.Drawing.Color.Gray
        Me.LineShape23.BorderWidth = 6
        Me.LineShape23.Name = "LineShape23"
        Me.LineShape23.X1 = 366
        Me.LineShape23.X2 = 366
        Me.LineShape23.Y1 = 334
        Me.LineShape23.Y2 = 366
        '
        'LineShape22
        '
        Me.LineShape22.BorderColor = System.Drawing.Color.Gray
        Me.LineShape22.BorderWidth = 6
        Me.LineShape22.Name = "LineShape22"
        Me.LineShape22.X1 = 551
        Me.LineShape22.X2 = 551
        Me.LineShape22.Y1 = 361
        Me.LineShape22.Y2 = 370
        '
        'LineShape19
        '
        Me.LineShape19.BorderColor = System.Drawing.Color.Gray
        Me.LineShape19.BorderWidth = 6
        Me.LineShape19.Name = "LineShape19"
        Me.LineShape19.X1 = 553
        Me.LineShape19.X2 = 275
        Me.LineShape19.Y1 = 364
        Me.LineShape19.Y2 = 364
        '
        'LineShape15
        '
        Me.LineShape15.BorderColor = System.Drawing.Color.Gray
        Me.LineShape15.BorderWidth = 6
        Me.LineShape15.Name = "LineShape15"
        Me.LineShape15.X1 = 276
        Me.LineShape15.X2 = 276
        Me.LineShape15.Y1 = 393
        Me.LineShape15.Y2 = 362
        '
        'LineShape13
        '
        Me.LineShape13.BorderColor = System.Drawing.Color.Gray
        Me.LineShape13.BorderWidth = 9
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 615
        Me.LineShape13.X2 = 692
        Me.LineShape13.Y1 = 57
        Me.LineShape13.Y2 = 4
        '
        'LineShape68
        '
        Me.LineShape68.BorderColor = System.Drawing.Color.Gray
        Me.LineShape68.BorderWidth = 6
        Me.LineShape68.Name = "LineShape68"
        Me.LineShape68.X1 = 163
        Me.LineShape68.X2 = 98
        Me.LineShape68.Y1 = 451
        Me.LineShape68.Y2 = 451
        '
        'OvalShape8
        '
        Me.OvalShape8.BackColor = System.Drawing.Color.Gray
        Me.OvalShape8.FillColor = System.Drawing.Color.Gray
        Me.OvalShape8.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape8.Location = New System.Drawing.Point(989, 136)
        Me.OvalShape8.Name = "OvalShape8"
        Me.OvalShape8.Size = New System.Drawing.Size(20, 15)
        '
        'LineShape11
        '
        Me.LineShape11.BorderColor = System.Drawing.Color.Gray
        Me.LineShape11.BorderWidth = 13
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 1099
        Me.LineShape11.X2 = 1099
        Me.LineShape11.Y1 = 134
        Me.LineShape11.Y2 = 254
        '
        'LineShape57
        '
        Me.LineShape57.BorderColor = System.Drawing.Color.Gray
        Me.LineShape57.BorderWidth = 8
        Me.LineShape57.Name = "LineShape57"
        Me.LineShape57.X1 = 370
        Me.LineShape57.X2 = 352
        Me.LineShape57.Y1 = 458
        Me.LineShape57.Y2 = 513
        '
        'LineShape93
        '
        Me.LineShape93.BorderColor = System.Drawing.Color.Gray
        Me.LineShape93.BorderWidth = 15
        Me.LineShape93.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape93.Name = "LineShape93"
        Me.LineShape93.X1 = 1048
        Me.LineShape93.X2 = 1048
        Me.LineShape93.Y1 = 50
        Me.LineShape93.Y2 = 137
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.Gray
        Me.LineShape1.BorderWidth = 15
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 19
        Me.LineShape1.X2 = 87
        Me.LineShape1.Y1 = 514
        Me.LineShape1.Y2 = 514
        '
        'OvalShape12
        '
        Me.OvalShape12.BackColor = System.Drawing.Color.Gray
        Me.OvalShape12.FillColor = System.Drawing.Color.Gray
        Me.OvalShape12.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape12.Location = New System.Drawing.Point(575, 74)
        Me.OvalShape12.Name = "OvalShape12"
        Me.OvalShape12.Size = New System.Drawing.Size(26, 15)
        '
        'LineShape91
        '
        Me.LineShape91.BorderColor = System.Drawing.Color.Silver
        Me.LineShape91.BorderWidth = 9
        Me.LineShape91.Name = "LineShape91"
        Me.LineShape91.X1 = 616
        Me.LineShape91.X2 = 645
        Me.LineShape91.Y1 = 51
        Me.LineShape91.Y2 = 83
        '
        'LineShape61
        '
        Me.LineShape61.BorderColor = System.Drawing.Color.Gray
        Me.LineShape61.BorderWidth = 15
        Me.LineShape61.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape61.Name = "LineShape61"
        Me.LineShape61.X1 = 653
        Me.LineShape61.X2 = 715
        Me.LineShape61.Y1 = 511
        Me.LineShape61.Y2 = 511
        '
        'LineShape60
        '
        Me.LineShape60.BorderColor = System.Drawing.Color.Gray
        Me.LineShape60.BorderWidth = 15
        Me.LineShape60.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape60.Name = "LineShape60"
        Me.LineShape60.X1 = 708
        Me.LineShape60.X2 = 708
        Me.LineShape60.Y1 = 324
        Me.LineShape60.Y2 = 518
        '
        'LineShape54
        '
        Me.LineShape54.BorderColor = System.Drawing.Color.Gray
        Me.LineShape54.BorderWidth = 14
        Me.LineShape54.Name = "LineShape54"
        Me.LineShape54.X1 = 146
        Me.LineShape54.X2 = 95
        Me.LineShape54.Y1 = 551
        Me.LineShape54.Y2 = 551
        '
        'LineShape52
        '
        Me.LineShape52.BorderColor = System.Drawing.Color.Gray
        Me.LineShape52.BorderWidth = 14
        Me.LineShape52.Name = "LineShape52"
        Me.LineShape52.X1 = 142
        Me.LineShape52.X2 = 99
        Me.LineShape52.Y1 = 477
        Me.LineShape52.Y2 = 477
        '
        'LineShape46
        '
        Me.LineShape46.BorderColor = System.Drawing.Color.Gray
        Me.LineShape46.BorderWidth = 15
        Me.LineShape46.Name = "LineShape46"
        Me.LineShape46.X1 = 101
        Me.LineShape46.X2 = 72
        Me.LineShape46.Y1 = 552
        Me.LineShape46.Y2 = 515
        '
        'LineShape89
        '
        Me.LineShape89.BorderColor = System.Drawing.Color.Gray
        Me.LineShape89.BorderWidth = 15
        Me.LineShape89.Name = "LineShape89"
        Me.LineShape89.X1 = 317
        Me.LineShape89.X2 = 337
        Me.LineShape89.Y1 = 552
        Me.LineShape89.Y2 = 514
        '
        'LineShape88
        '
        Me.LineShape88.BorderColor = System.Drawing.Color.Gray
        Me.LineShape88.BorderWidth = 15
        Me.LineShape88.Name = "LineShape88"
        Me.LineShape88.X1 = 316
        Me.LineShape88.X2 = 336
        Me.LineShape88.Y1 = 474
        Me.LineShape88.Y2 = 515
        '
        'LineShape84
        '
        Me.LineShape84.BorderColor = System.Drawing.Color.Gray
        Me.LineShape84.BorderWidth = 8
        Me.LineShape84.Name = "LineShape84"
        Me.LineShape84.X1 = 366
        Me.LineShape84.X2 = 491
        Me.LineShape84.Y1 = 460
        Me.LineShape84.Y2 = 460
        '
        'LineShape83
        '
        Me.LineShape83.BorderColor = System.Drawing.Color.Gray
        Me.LineShape83.BorderWidth = 15
        Me.LineShape83.Name = "LineShape83"
        Me.LineShape83.X1 = 351
        Me.LineShape83.X2 = 375
        Me.LineShape83.Y1 = 510
        Me.LineShape83.Y2 = 556
        '
        'LineShape58
        '
        Me.LineShape58.BorderColor = System.Drawing.Color.Gray
        Me.LineShape58.BorderWidth = 15
        Me.LineShape58.Name = "LineShape58"
        Me.LineShape58.X1 = 351
        Me.LineShape58.X2 = 408
        Me.LineShape58.Y1 = 512
        Me.LineShape58.Y2 = 512
        '
        'LineShape82
        '
        Me.LineShape82.BorderColor = System.Drawing.Color.Blue
        Me.LineShape82.BorderWidth = 6
        Me.LineShape82.Name = "LineShape82"
        Me.LineShape82.X1 = 595
        Me.LineShape82.X2 = 444
        Me.LineShape82.Y1 = 393
        Me.LineShape82.Y2 = 393
        '
        'LineShape75
        '
        Me.LineShape75.BorderColor = System.Drawing.Color.Blue
        Me.LineShape75.BorderWidth = 15
        Me.LineShape75.Name = "LineShape75"
        Me.LineShape75.X1 = 591
        Me.LineShape75.X2 = 482
        Me.LineShape75.Y1 = 554
        Me.LineShape75.Y2 = 554
        '
        'LineShape72
        '
        Me.LineShape72.BorderColor = System.Drawing.Color.Gray
        Me.LineShape72.BorderWidth = 6
        Me.LineShape72.Name = "LineShape72"
        Me.LineShape72.X1 = 103
        Me.LineShape72.X2 = 103
        Me.LineShape72.Y1 = 451
        Me.LineShape72.Y2 = 378
        '
        'LineShape67
        '
        Me.LineShape67.BorderColor = System.Drawing.Color.Gray
        Me.LineShape67.BorderWidth = 6
        Me.LineShape67.Name = "LineShape67"
        Me.LineShape67.X1 = 67
        Me.LineShape67.X2 = 67
        Me.LineShape67.Y1 = 451
        Me.LineShape67.Y2 = 378
        '
        'LineShape78
        '
        Me.LineShape78.BorderColor = System.Drawing.Color.Gray
        Me.LineShape78.BorderWidth = 15
        Me.LineShape78.Name = "LineShape78"
        Me.LineShape78.X1 = 72
        Me.LineShape78.X2 = 103
        Me.LineShape78.Y1 = 513
        Me.LineShape78.Y2 = 474
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Blue
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.Location = New System.Drawing.Point(533, 371)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(120, 230)
        '
        'LineShape69
        '
        Me.LineShape69.BorderColor = System.Drawing.Color.Gray
        Me.LineShape69.BorderWidth = 6
        Me.LineShape69.Name = "LineShape69"
        Me.LineShape69.X1 = 81
        Me.LineShape69.X2 = 103
        Me.LineShape69.Y1 = 380
        Me.LineShape69.Y2 = 380
        '
        'LineShape66
        '
        Me.LineShape66.BorderColor = System.Drawing.Color.Gray
        Me.LineShape66.BorderWidth = 6
        Me.LineShape66.Name = "LineShape66"
        Me.LineShape66.X1 = 102
        Me.LineShape66.X2 = 64
        Me.LineShape66.Y1 = 451
        Me.LineShape66.Y2 = 451
        '
        'LineShape62
        '
        Me.LineShape62.BorderColor = System.Drawing.Color.Gray
        Me.LineShape62.BorderWidth = 6
        Me.LineShape62.Name = "LineShape62"
        Me.LineShape62.X1 = 230
        Me.LineShape62.X2 = 162
        Me.LineShape62.Y1 = 392
        Me.LineShape62.Y2 = 451
        '
        'LineShape53
        '
        Me.LineShape53.BorderColor = System.Drawing.Color.Blue
        Me.LineShape53.BorderWidth = 8
        Me.LineShape53.Name = "LineShape53"
        Me.LineShape53.X1 = 573
        Me.LineShape53.X2 = 485
        Me.LineShape53.Y1 = 461
        Me.LineShape53.Y2 = 461
        '
        'LineShape47
        '
        Me.LineShape47.BorderColor = System.Drawing.Color.Blue
        Me.LineShape47.BorderWidth = 15
        Me.LineShape47.Name = "LineShape47"
        Me.LineShape47.X1 = 538
        Me.LineShape47.X2 = 413
        Me.LineShape47.Y1 = 512
        Me.LineShape47.Y2 = 512
        '
        'LineShape41
        '
        Me.LineShape41.BorderColor = System.Drawing.Color.Gray
        Me.LineShape41.BorderWidth = 6
        Me.LineShape41.Name = "LineShape41"
        Me.LineShape41.X1 = 353
        Me.LineShape41.X2 = 10
        Me.LineShape41.Y1 = 590
        Me.LineShape41.Y2 = 591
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
        Me.LineShape40.Y1 = 594
        Me.LineShape40.Y2 = 231
        '
        'LineShape8
        '
        Me.LineShape8.BorderColor = System.Drawing.Color.Gray
        Me.LineShape8.BorderWidth = 15
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 1109
        Me.LineShape8.X2 = 1155
        Me.LineShape8.Y1 = 44
        Me.LineShape8.Y2 = 84
        '
        'LineShape79
        '
        Me.LineShape79.BorderColor = System.Drawing.Color.Blue
        Me.LineShape79.BorderWidth = 6
        Me.LineShape79.Name = "LineShape79"
        Me.LineShape79.X1 = 84
        Me.LineShape79.X2 = 84
        Me.LineShape79.Y1 = 286
        Me.LineShape79.Y2 = 226
        '
        'LineShape76
        '
        Me.LineShape76.BorderColor = System.Drawing.Color.Gray
        Me.LineShape76.BorderWidth = 15
        Me.LineShape76.Name = "LineShape76"
        Me.LineShape76.X1 = 369
        Me.LineShape76.X2 = 490
        Me.LineShape76.Y1 = 554
        Me.LineShape76.Y2 = 554
        '
        'OvalShape13
        '
        Me.OvalShape13.BackColor = System.Drawing.Color.DarkGray
        Me.OvalShape13.FillColor = System.Drawing.Color.DarkGray
        Me.OvalShape13.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape13.Location = New System.Drawing.Point(129, 409)
        Me.OvalShape13.Name = "OvalShape13"
        Me.OvalShape13.Size = New System.Drawing.Size(39, 31)
        '
        'LineShape3
        '
        Me.LineShape3.BorderColor = System.Drawing.Color.Gray
        Me.LineShape3.BorderWidth = 15
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 26
        Me.LineShape3.X2 = 26
        Me.LineShape3.Y1 = 513
        Me.LineShape3.Y2 = 319
        '
        'LineShape71
        '
        Me.LineShape71.BorderColor = System.Drawing.Color.Gray
        Me.LineShape71.BorderWidth = 6
        Me.LineShape71.Name = "LineShape71"
        Me.LineShape71.X1 = 149
        Me.LineShape71.X2 = 103
        Me.LineShape71.Y1 = 426
        Me.LineShape71.Y2 = 426
        '
        'LineShape70
        '
        Me.LineShape70.BorderColor = System.Drawing.Color.Gray
        Me.LineShape70.BorderWidth = 6
        Me.LineShape70.Name = "LineShape70"
        Me.LineShape70.X1 = 85
        Me.LineShape70.X2 = 64
        Me.LineShape70.Y1 = 380
        Me.LineShape70.Y2 = 380
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BackColor = System.Drawing.Color.Gray
        Me.RectangleShape5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape5.CornerRadius = 2
        Me.RectangleShape5.Location = New System.Drawing.Point(86, 416)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(36, 20)
        '
        'LineShape65
        '
        Me.LineShape65.BorderColor = System.Drawing.Color.Gray
        Me.LineShape65.BorderWidth = 7
        Me.LineShape65.Name = "LineShape65"
        Me.LineShape65.X1 = 1231
        Me.LineShape65.X2 = 1231
        Me.LineShape65.Y1 = 251
        Me.LineShape65.Y2 = 223
        '
        'LineShape64
        '
        Me.LineShape64.BorderColor = System.Drawing.Color.Gray
        Me.LineShape64.BorderWidth = 7
        Me.LineShape64.Name = "LineShape64"
        Me.LineShape64.X1 = 1231
        Me.LineShape64.X2 = 1231
        Me.LineShape64.Y1 = 231
        Me.LineShape64.Y2 = 196
        '
        'LineShape63
        '
        Me.LineShape63.BorderColor = System.Drawing.Color.Gray
        Me.LineShape63.BorderWidth = 7
        Me.LineShape63.Name = "LineShape63"
        Me.LineShape63.X1 = 647
        Me.LineShape63.X2 = 647
        Me.LineShape63.Y1 = 209
        Me.LineShape63.Y2 = 187
        '
        'LineShape14
        '
        Me.LineShape14.BorderColor = System.Drawing.Color.Gray
        Me.LineShape14.BorderWidth = 7
        Me.LineShape14.Name = "LineShape14"
        Me.LineShape14.X1 = 647
        Me.LineShape14.X2 = 647
        Me.LineShape14.Y1 = 188
        Me.LineShape14.Y2 = 151
        '
        'OvalShape11
        '
        Me.OvalShape11.BackColor = System.Drawing.Color.Gray
        Me.OvalShape11.FillColor = System.Drawing.Color.Gray
        Me.OvalShape11.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape11.Location = New System.Drawing.Point(401, 262)
        Me.OvalShape11.Name = "OvalShape11"
        Me.OvalShape11.Size = New System.Drawing.Size(20, 15)
        '
        'OvalShape7
        '
        Me.OvalShape7.BackColor = System.Drawing.Color.Gray
        Me.OvalShape7.FillColor = System.Drawing.Color.Gray
        Me.OvalShape7.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape7.Location = New System.Drawing.Point(889, 122)
        Me.OvalShape7.Name = "OvalShape7"
        Me.OvalShape7.Size = New System.Drawing.Size(20, 15)
        '
        'OvalShape6
        '
        Me.OvalShape6.BackColor = System.Drawing.Color.Gray
        Me.OvalShape6.FillColor = System.Drawing.Color.Gray
        Me.OvalShape6.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape6.Location = New System.Drawing.Point(654, 218)
        Me.OvalShape6.Name = "OvalShape6"
        Me.OvalShape6.Size = New System.Drawing.Size(20, 15)
        '
        'OvalShape5
        '
        Me.OvalShape5.BackColor = System.Drawing.Color.Gray
        Me.OvalShape5.FillColor = System.Drawing.Color.Gray
        Me.OvalShape5.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape5.Location = New System.Drawing.Point(1221, 243)
        Me.OvalShape5.Name = "OvalShape5"
        Me.OvalShape5.Size = New System.Drawing.Size(20, 15)
        '
        'OvalShape4
        '
        Me.OvalShape4.BackColor = System.Drawing.Color.Gray
        Me.OvalShape4.FillColor = System.Drawing.Color.Gray
        Me.OvalShape4.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape4.Location = New System.Drawing.Point(637, 204)
        Me.OvalShape4.Name = "OvalShape4"
        Me.OvalShape4.Size = New System.Drawing.Size(20, 15)
        '
        'LineShape45
        '
        Me.LineShape45.BorderColor = System.Drawing.Color.Gray
        Me.LineShape45.BorderWidth = 5
        Me.LineShape45.Name = "LineShape45"
        Me.LineShape45.X1 = 135
        Me.LineShape45.X2 = 135
        Me.LineShape45.Y1 = 329
        Me.LineShape45.Y2 = 272
        '
        'LineShape44
        '
        Me.LineShape44.BorderColor = System.Drawing.Color.Gray
        Me.LineShape44.BorderWidth = 5
        Me.LineShape44.Name = "LineShape44"
        Me.LineShape44.X1 = 410
        Me.LineShape44.X2 = 410
        Me.LineShape44.Y1 = 330
        Me.LineShape44.Y2 = 270
        '
        'LineShape38
        '
        Me.LineShape38.BorderColor = System.Drawing.Color.Gray
        Me.LineShape38.BorderWidth = 9
        Me.LineShape38.Name = "LineShape38"
        Me.LineShape38.X1 = 846
        Me.LineShape38.X2 = 846
        Me.LineShape38.Y1 = 129
        Me.LineShape38.Y2 = 326
        '
        'LineShape37
        '
        Me.LineShape37.BorderColor = System.Drawing.Color.Gray
        Me.LineShape37.BorderWidth = 6
        Me.LineShape37.Name = "LineShape37"
        Me.LineShape37.X1 = 698
        Me.LineShape37.X2 = 513
        Me.LineShape37.Y1 = 324
        Me.LineShape37.Y2 = 290
        '
        'LineShape10
        '
        Me.LineShape10.BorderColor = System.Drawing.Color.Gray
        Me.LineShape10.BorderWidth = 10
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 953
        Me.LineShape10.X2 = 953
        Me.LineShape10.Y1 = 44
        Me.LineShape10.Y2 = 141
        '
        'LineShape34
        '
        Me.LineShape34.BorderColor = System.Drawing.Color.Gray
        Me.LineShape34.BorderWidth = 4
        Me.LineShape34.Name = "LineShape34"
        Me.LineShape34.X1 = 991
        Me.LineShape34.X2 = 951
        Me.LineShape34.Y1 = 143
        Me.LineShape34.Y2 = 143
        '
        'LineShape17
        '
        Me.LineShape17.BorderColor = System.Drawing.Color.Gray
        Me.LineShape17.BorderWidth = 9
        Me.LineShape17.Name = "LineShape17"
        Me.LineShape17.X1 = 846
        Me.LineShape17.X2 = 846
        Me.LineShape17.Y1 = 56
        Me.LineShape17.Y2 = 130
        '
        'LineShape33
        '
        Me.LineShape33.BorderColor = System.Drawing.Color.Gray
        Me.LineShape33.BorderWidth = 4
        Me.LineShape33.Name = "LineShape33"
        Me.LineShape33.X1 = 895
        Me.LineShape33.X2 = 842
        Me.LineShape33.Y1 = 131
        Me.LineShape33.Y2 = 131
        '
        'LineShape32
        '
        Me.LineShape32.BorderColor = System.Drawing.Color.Gray
        Me.LineShape32.BorderWidth = 4
        Me.LineShape32.Name = "LineShape32"
        Me.LineShape32.X1 = 718
        Me.LineShape32.X2 = 672
        Me.LineShape32.Y1 = 226
        Me.LineShape32.Y2 = 226
        '
        'LineShape16
        '
        Me.LineShape16.BorderColor = System.Drawing.Color.Gray
        Me.LineShape16.BorderWidth = 15
        Me.LineShape16.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape16.Name = "LineShape16"
        Me.LineShape16.X1 = 1048
        Me.LineShape16.X2 = 1048
        Me.LineShape16.Y1 = 133
        Me.LineShape16.Y2 = 332
        '
        'LineShape31
        '
        Me.LineShape31.BorderColor = System.Drawing.Color.Gray
        Me.LineShape31.BorderWidth = 15
        Me.LineShape31.Name = "LineShape31"
        Me.LineShape31.X1 = 1051
        Me.LineShape31.X2 = 1104
        Me.LineShape31.Y1 = 259
        Me.LineShape31.Y2 = 248
        '
        'LineShape27
        '
        Me.LineShape27.BorderColor = System.Drawing.Color.Gray
        Me.LineShape27.BorderWidth = 10
        Me.LineShape27.Name = "LineShape27"
        Me.LineShape27.X1 = 1174
        Me.LineShape27.X2 = 950
        Me.LineShape27.Y1 = 9
        Me.LineShape27.Y2 = 48
        '
        'LineShape25
        '
        Me.LineShape25.BorderColor = System.Drawing.Color.Gray
        Me.LineShape25.BorderWidth = 7
        Me.LineShape25.Name = "LineShape25"
        Me.LineShape25.X1 = 714
        Me.LineShape25.X2 = 714
        Me.LineShape25.Y1 = 239
        Me.LineShape25.Y2 = 60
        '
        'LineShape24
        '
        Me.LineShape24.BorderColor = System.Drawing.Color.Gray
        Me.LineShape24.BorderWidth = 9
        Me.LineShape24.Name = "LineShape24"
        Me.LineShape24.X1 = 618
        Me.LineShape24.X2 = 587
        Me.LineShape24.Y1 = 55
        Me.LineShape24.Y2 = 78
        '
    End Sub

End Class
End Namespace
