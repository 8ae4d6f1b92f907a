Namespace ControlComponent_Bravotia2014
Partial Class UserControl1
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControl1))
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Maroon
        Me.Label65.Location = New System.Drawing.Point(1179, 133)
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
        Me.Label66.Location = New System.Drawing.Point(633, 102)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(25, 12)
        Me.Label66.TabIndex = 283
        Me.Label66.Text = "VI12"
        '
        'GaugeKl1
        '
        Me.GaugeKl1.BackColor = System.Drawing.Color.Transparent
        Me.GaugeKl1.BackColorG = System.Drawing.Color.Black
        Me.GaugeKl1.ForeColorG = System.Drawing.Color.Teal
        Me.GaugeKl1.Horizontal = True
        Me.GaugeKl1.Location = New System.Drawing.Point(1146, 55)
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
        Me.GaugeKl2.Location = New System.Drawing.Point(1233, 29)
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
        Me.GaugeKl3.Location = New System.Drawing.Point(600, 34)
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
        Me.Label68.Location = New System.Drawing.Point(351, 22)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(42, 15)
        Me.Label68.TabIndex = 289
        Me.Label68.Text = "Tlak3"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Location = New System.Drawing.Point(352, 7)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(42, 15)
        Me.Label69.TabIndex = 290
        Me.Label69.Text = "Tlak4"
        '
        'lblt4
        '
        Me.lblt4.AutoSize = True
        Me.lblt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblt4.Location = New System.Drawing.Point(763, 7)
        Me.lblt4.Name = "lblt4"
        Me.lblt4.Size = New System.Drawing.Size(42, 13)
        Me.lblt4.TabIndex = 291
        Me.lblt4.Text = "Teploty"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(111, 35)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(18, 9)
        Me.Label14.TabIndex = 292
        Me.Label14.Text = "D/A"
        '
        'lblT5
        '
        Me.lblT5.AutoSize = True
        Me.lblT5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT5.Location = New System.Drawing.Point(737, 54)
        Me.lblT5.Name = "lblT5"
        Me.lblT5.Size = New System.Drawing.Size(42, 13)
        Me.lblT5.TabIndex = 293
        Me.lblT5.Text = "Teploty"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label70.Location = New System.Drawing.Point(851, 7)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(45, 13)
        Me.Label70.TabIndex = 294
        Me.Label70.Text = "Genesis"
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Open Sans", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label71.Location = New System.Drawing.Point(366, 603)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(24, 12)
        Me.Label71.TabIndex = 296
        Me.Label71.Text = "P5"
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label72.Location = New System.Drawing.Point(380, 533)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(22, 11)
        Me.Label72.TabIndex = 297
        Me.Label72.Text = "P2"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label73.Location = New System.Drawing.Point(34, 391)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(30, 13)
        Me.Label73.TabIndex = 301
        Me.Label73.Text = "VZ6"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label74.Location = New System.Drawing.Point(116, 392)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(30, 13)
        Me.Label74.TabIndex = 303
        Me.Label74.Text = "VZ7"
        '
        'GaugeIndicator8
        '
        Me.GaugeIndicator8.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicator8.BackColorG = System.Drawing.Color.Teal
        Me.GaugeIndicator8.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GaugeIndicator8.Horizontal = True
        Me.GaugeIndicator8.Location = New System.Drawing.Point(359, 397)
        Me.GaugeIndicator8.Name = "GaugeIndicator8"
        Me.GaugeIndicator8.Size = New System.Drawing.Size(46, 11)
        Me.GaugeIndicator8.TabIndex = 305
        Me.GaugeIndicator8.Value = 10
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(502, 472)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(22, 12)
        Me.Label17.TabIndex = 306
        Me.Label17.Text = "P3"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(461, 400)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(22, 13)
        Me.Label18.TabIndex = 307
        Me.Label18.Text = "P4"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(451, 291)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 13)
        Me.Label10.TabIndex = 308
        Me.Label10.Text = "VL12"
        '
        'GaugeIndicatorP4
        '
        Me.GaugeIndicatorP4.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicatorP4.BackColorG = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP4.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP4.Horizontal = True
        Me.GaugeIndicatorP4.Location = New System.Drawing.Point(417, 368)
        Me.GaugeIndicatorP4.Name = "GaugeIndicatorP4"
        Me.GaugeIndicatorP4.Size = New System.Drawing.Size(49, 11)
        Me.GaugeIndicatorP4.TabIndex = 309
        Me.GaugeIndicatorP4.Value = 10
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Red
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Yellow
        Me.Label20.Location = New System.Drawing.Point(510, 539)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(42, 16)
        Me.Label20.TabIndex = 310
        Me.Label20.Text = "Error"
        Me.Label20.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Red
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Yellow
        Me.Label24.Location = New System.Drawing.Point(432, 499)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(42, 16)
        Me.Label24.TabIndex = 311
        Me.Label24.Text = "Error"
        Me.Label24.Visible = False
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(1157, 425)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(114, 17)
        Me.CheckBox4.TabIndex = 312
        Me.CheckBox4.Text = "Logovat command"
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.CheckBox4.Visible = False
        '
        'GaugeIndicatorP2
        '
        Me.GaugeIndicatorP2.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicatorP2.BackColorG = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP2.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP2.Horizontal = True
        Me.GaugeIndicatorP2.Location = New System.Drawing.Point(382, 473)
        Me.GaugeIndicatorP2.Name = "GaugeIndicatorP2"
        Me.GaugeIndicatorP2.Size = New System.Drawing.Size(49, 11)
        Me.GaugeIndicatorP2.TabIndex = 314
        Me.GaugeIndicatorP2.Value = 10
        '
        'GaugeIndicatorP3
        '
        Me.GaugeIndicatorP3.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicatorP3.BackColorG = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP3.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP3.Horizontal = True
        Me.GaugeIndicatorP3.Location = New System.Drawing.Point(458, 431)
        Me.GaugeIndicatorP3.Name = "GaugeIndicatorP3"
        Me.GaugeIndicatorP3.Size = New System.Drawing.Size(49, 11)
        Me.GaugeIndicatorP3.TabIndex = 315
        Me.GaugeIndicatorP3.Value = 10
        '
        'GaugeIndicatorP5
        '
        Me.GaugeIndicatorP5.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicatorP5.BackColorG = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP5.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP5.Horizontal = True
        Me.GaugeIndicatorP5.Location = New System.Drawing.Point(328, 565)
        Me.GaugeIndicatorP5.Name = "GaugeIndicatorP5"
        Me.GaugeIndicatorP5.Size = New System.Drawing.Size(49, 11)
        Me.GaugeIndicatorP5.TabIndex = 316
        Me.GaugeIndicatorP5.Value = 10
        Me.GaugeIndicatorP5.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Red
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Yellow
        Me.Label34.Location = New System.Drawing.Point(526, 448)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(42, 16)
        Me.Label34.TabIndex = 318
        Me.Label34.Text = "Error"
        Me.Label34.Visible = False
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Aqua
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(675, 230)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(90, 20)
        Me.Label78.TabIndex = 322
        Me.Label78.Text = "Etalon5"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label78.Visible = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label81.Location = New System.Drawing.Point(506, 345)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(30, 13)
        Me.Label81.TabIndex = 329
        Me.Label81.Text = "VV1"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label83.Location = New System.Drawing.Point(469, 100)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(33, 13)
        Me.Label83.TabIndex = 333
        Me.Label83.Text = "VI53"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label84.Location = New System.Drawing.Point(473, 155)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(33, 13)
        Me.Label84.TabIndex = 335
        Me.Label84.Text = "VI5p"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label85.Location = New System.Drawing.Point(152, 354)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(37, 13)
        Me.Label85.TabIndex = 337
        Me.Label85.Text = "VZ13"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label86.Location = New System.Drawing.Point(69, 564)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(39, 13)
        Me.Label86.TabIndex = 339
        Me.Label86.Text = "VM22"
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label87.Location = New System.Drawing.Point(267, 515)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(39, 11)
        Me.Label87.TabIndex = 340
        Me.Label87.Text = "VM21"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label88.Location = New System.Drawing.Point(277, 440)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(39, 13)
        Me.Label88.TabIndex = 341
        Me.Label88.Text = "VM11"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label89.Location = New System.Drawing.Point(45, 464)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(39, 13)
        Me.Label89.TabIndex = 342
        Me.Label89.Text = "VM12"
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label90.Location = New System.Drawing.Point(184, 573)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(25, 11)
        Me.Label90.TabIndex = 345
        Me.Label90.Text = "I12"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(369, 435)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(39, 13)
        Me.Label29.TabIndex = 349
        Me.Label29.Text = "VRZ1"
        '
        'lblT6
        '
        Me.lblT6.AutoSize = True
        Me.lblT6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT6.Location = New System.Drawing.Point(410, 64)
        Me.lblT6.Name = "lblT6"
        Me.lblT6.Size = New System.Drawing.Size(42, 13)
        Me.lblT6.TabIndex = 350
        Me.lblT6.Text = "Teploty"
        '
        'lblT7
        '
        Me.lblT7.AutoSize = True
        Me.lblT7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT7.Location = New System.Drawing.Point(560, 413)
        Me.lblT7.Name = "lblT7"
        Me.lblT7.Size = New System.Drawing.Size(42, 13)
        Me.lblT7.TabIndex = 351
        Me.lblT7.Text = "Teploty"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label30.Location = New System.Drawing.Point(378, 341)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(30, 13)
        Me.Label30.TabIndex = 356
        Me.Label30.Text = "VV2"
        '
        'GaugeIndicator6
        '
        Me.GaugeIndicator6.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicator6.BackColorG = System.Drawing.Color.Teal
        Me.GaugeIndicator6.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GaugeIndicator6.Horizontal = False
        Me.GaugeIndicator6.Location = New System.Drawing.Point(533, 81)
        Me.GaugeIndicator6.Name = "GaugeIndicator6"
        Me.GaugeIndicator6.Size = New System.Drawing.Size(10, 47)
        Me.GaugeIndicator6.TabIndex = 359
        Me.GaugeIndicator6.Value = 10
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.Location = New System.Drawing.Point(783, 89)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(45, 15)
        Me.Label31.TabIndex = 360
        Me.Label31.Text = "VIR42"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label37.Location = New System.Drawing.Point(791, 171)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(33, 13)
        Me.Label37.TabIndex = 361
        Me.Label37.Text = "VI43"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label79.Location = New System.Drawing.Point(171, 277)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(32, 13)
        Me.Label79.TabIndex = 365
        Me.Label79.Text = "VM1"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label80.Location = New System.Drawing.Point(240, 277)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(32, 13)
        Me.Label80.TabIndex = 366
        Me.Label80.Text = "VM2"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label91.Location = New System.Drawing.Point(303, 279)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(32, 13)
        Me.Label91.TabIndex = 367
        Me.Label91.Text = "VM3"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox2.Location = New System.Drawing.Point(105, 69)
        Me.TextBox2.MaxLength = 5
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(43, 20)
        Me.TextBox2.TabIndex = 368
        Me.TextBox2.Text = "0"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.TextBox2)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.picRV9)
        Me.GroupBox3.Controls.Add(Me.picK63)
        Me.GroupBox3.Controls.Add(Me.picK62)
        Me.GroupBox3.Controls.Add(Me.Label98)
        Me.GroupBox3.Controls.Add(Me.picK61)
        Me.GroupBox3.Controls.Add(Me.picK60)
        Me.GroupBox3.Controls.Add(Me.picK59)
        Me.GroupBox3.Controls.Add(Me.picK58)
        Me.GroupBox3.Controls.Add(Me.picK57)
        Me.GroupBox3.Controls.Add(Me.Label94)
        Me.GroupBox3.Controls.Add(Me.ShapeContainer2)
        Me.GroupBox3.Location = New System.Drawing.Point(238, 164)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(156, 91)
        Me.GroupBox3.TabIndex = 369
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "rezervy"
        Me.GroupBox3.Visible = False
        '
        'picRV9
        '
        Me.picRV9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picRV9.Image = CType(resources.GetObject("picRV9.Image"), System.Drawing.Image)
        Me.picRV9.Location = New System.Drawing.Point(117, 49)
        Me.picRV9.Name = "picRV9"
        Me.picRV9.Size = New System.Drawing.Size(18, 18)
        Me.picRV9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRV9.TabIndex = 411
        Me.picRV9.TabStop = False
        '
        'picK63
        '
        Me.picK63.BackColor = System.Drawing.Color.Transparent
        Me.picK63.BackgroundImage = CType(resources.GetObject("picK63.BackgroundImage"), System.Drawing.Image)
        Me.picK63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK63.Image = CType(resources.GetObject("picK63.Image"), System.Drawing.Image)
        Me.picK63.Location = New System.Drawing.Point(37, 49)
        Me.picK63.Name = "picK63"
        Me.picK63.Size = New System.Drawing.Size(20, 20)
        Me.picK63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK63.TabIndex = 376
        Me.picK63.TabStop = False
        '
        'picK62
        '
        Me.picK62.BackColor = System.Drawing.Color.Transparent
        Me.picK62.BackgroundImage = CType(resources.GetObject("picK62.BackgroundImage"), System.Drawing.Image)
        Me.picK62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK62.Image = CType(resources.GetObject("picK62.Image"), System.Drawing.Image)
        Me.picK62.Location = New System.Drawing.Point(11, 49)
        Me.picK62.Name = "picK62"
        Me.picK62.Size = New System.Drawing.Size(20, 20)
        Me.picK62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK62.TabIndex = 375
        Me.picK62.TabStop = False
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label98.Location = New System.Drawing.Point(140, 36)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(14, 13)
        Me.Label98.TabIndex = 372
        Me.Label98.Text = "6"
        '
        'picK61
        '
        Me.picK61.BackColor = System.Drawing.Color.Transparent
        Me.picK61.BackgroundImage = CType(resources.GetObject("picK61.BackgroundImage"), System.Drawing.Image)
        Me.picK61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK61.Image = CType(resources.GetObject("picK61.Image"), System.Drawing.Image)
        Me.picK61.Location = New System.Drawing.Point(130, 11)
        Me.picK61.Name = "picK61"
        Me.picK61.Size = New System.Drawing.Size(20, 20)
        Me.picK61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK61.TabIndex = 371
        Me.picK61.TabStop = False
        '
        'picK60
        '
        Me.picK60.BackColor = System.Drawing.Color.Transparent
        Me.picK60.BackgroundImage = CType(resources.GetObject("picK60.BackgroundImage"), System.Drawing.Image)
        Me.picK60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK60.Image = CType(resources.GetObject("picK60.Image"), System.Drawing.Image)
        Me.picK60.Location = New System.Drawing.Point(103, 11)
        Me.picK60.Name = "picK60"
        Me.picK60.Size = New System.Drawing.Size(20, 20)
        Me.picK60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK60.TabIndex = 370
        Me.picK60.TabStop = False
        '
        'picK59
        '
        Me.picK59.BackColor = System.Drawing.Color.Transparent
        Me.picK59.BackgroundImage = CType(resources.GetObject("picK59.BackgroundImage"), System.Drawing.Image)
        Me.picK59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK59.Image = CType(resources.GetObject("picK59.Image"), System.Drawing.Image)
        Me.picK59.Location = New System.Drawing.Point(79, 11)
        Me.picK59.Name = "picK59"
        Me.picK59.Size = New System.Drawing.Size(20, 20)
        Me.picK59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK59.TabIndex = 369
        Me.picK59.TabStop = False
        '
        'picK58
        '
        Me.picK58.BackColor = System.Drawing.Color.Transparent
        Me.picK58.BackgroundImage = CType(resources.GetObject("picK58.BackgroundImage"), System.Drawing.Image)
        Me.picK58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK58.Image = CType(resources.GetObject("picK58.Image"), System.Drawing.Image)
        Me.picK58.Location = New System.Drawing.Point(53, 11)
        Me.picK58.Name = "picK58"
        Me.picK58.Size = New System.Drawing.Size(20, 20)
        Me.picK58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK58.TabIndex = 368
        Me.picK58.TabStop = False
        '
        'picK57
        '
        Me.picK57.BackColor = System.Drawing.Color.Transparent
        Me.picK57.BackgroundImage = CType(resources.GetObject("picK57.BackgroundImage"), System.Drawing.Image)
        Me.picK57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK57.Image = CType(resources.GetObject("picK57.Image"), System.Drawing.Image)
        Me.picK57.Location = New System.Drawing.Point(31, 11)
        Me.picK57.Name = "picK57"
        Me.picK57.Size = New System.Drawing.Size(20, 20)
        Me.picK57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK57.TabIndex = 367
        Me.picK57.TabStop = False
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label94.Location = New System.Drawing.Point(5, 32)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(14, 13)
        Me.Label94.TabIndex = 366
        Me.Label94.Text = "1"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape98})
        Me.ShapeContainer2.Size = New System.Drawing.Size(150, 72)
        Me.ShapeContainer2.TabIndex = 373
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape98
        '
        Me.LineShape98.BorderColor = System.Drawing.Color.Gray
        Me.LineShape98.BorderWidth = 4
        Me.LineShape98.Name = "LineShape98"
        Me.LineShape98.X1 = 98
        Me.LineShape98.X2 = 50
        Me.LineShape98.Y1 = 25
        Me.LineShape98.Y2 = 25
        '
        'picK64
        '
        Me.picK64.BackColor = System.Drawing.Color.Transparent
        Me.picK64.BackgroundImage = CType(resources.GetObject("picK64.BackgroundImage"), System.Drawing.Image)
        Me.picK64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK64.Image = CType(resources.GetObject("picK64.Image"), System.Drawing.Image)
        Me.picK64.Location = New System.Drawing.Point(277, 403)
        Me.picK64.Name = "picK64"
        Me.picK64.Size = New System.Drawing.Size(20, 20)
        Me.picK64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK64.TabIndex = 377
        Me.picK64.TabStop = False
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label96.Location = New System.Drawing.Point(206, 435)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(39, 11)
        Me.Label96.TabIndex = 374
        Me.Label96.Text = "V11a"
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label97.Location = New System.Drawing.Point(203, 511)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(39, 11)
        Me.Label97.TabIndex = 375
        Me.Label97.Text = "V11b"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Aqua
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(135, 508)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(90, 19)
        Me.Label58.TabIndex = 376
        Me.Label58.Text = "10.023m3/h"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label58.Visible = False
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label99.Location = New System.Drawing.Point(1006, 204)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(30, 13)
        Me.Label99.TabIndex = 387
        Me.Label99.Text = "--"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label99.Visible = False
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label100.Location = New System.Drawing.Point(962, 206)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(30, 13)
        Me.Label100.TabIndex = 388
        Me.Label100.Text = "--"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label100.Visible = False
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label101.Location = New System.Drawing.Point(857, 196)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(30, 13)
        Me.Label101.TabIndex = 389
        Me.Label101.Text = "--"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label101.Visible = False
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label102.Location = New System.Drawing.Point(728, 156)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(30, 13)
        Me.Label102.TabIndex = 390
        Me.Label102.Text = "--"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label102.Visible = False
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label103.Location = New System.Drawing.Point(789, 155)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(30, 13)
        Me.Label103.TabIndex = 391
        Me.Label103.Text = "--"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label103.Visible = False
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label104.Location = New System.Drawing.Point(723, 498)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(30, 13)
        Me.Label104.TabIndex = 392
        Me.Label104.Text = "--"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label104.Visible = False
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label105.Location = New System.Drawing.Point(327, 399)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(30, 13)
        Me.Label105.TabIndex = 393
        Me.Label105.Text = "--"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label105.Visible = False
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Red
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Yellow
        Me.Label76.Location = New System.Drawing.Point(464, 380)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(42, 16)
        Me.Label76.TabIndex = 394
        Me.Label76.Text = "Error"
        Me.Label76.Visible = False
        '
        'GaugeVaha3
        '
        Me.GaugeVaha3.BackColor = System.Drawing.Color.Transparent
        Me.GaugeVaha3.BackColorG = System.Drawing.Color.Black
        Me.GaugeVaha3.ForeColorG = System.Drawing.Color.Blue
        Me.GaugeVaha3.Horizontal = False
        Me.GaugeVaha3.Location = New System.Drawing.Point(415, 84)
        Me.GaugeVaha3.Name = "GaugeVaha3"
        Me.GaugeVaha3.Size = New System.Drawing.Size(52, 70)
        Me.GaugeVaha3.TabIndex = 396
        Me.GaugeVaha3.Value = 10
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label108.Location = New System.Drawing.Point(417, 90)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(34, 13)
        Me.Label108.TabIndex = 397
        Me.Label108.Text = "WT3"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Maroon
        Me.Label109.Location = New System.Drawing.Point(427, 105)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(25, 12)
        Me.Label109.TabIndex = 398
        Me.Label109.Text = "VI12"
        '
        'lblVaha3
        '
        Me.lblVaha3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblVaha3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVaha3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVaha3.ForeColor = System.Drawing.Color.Yellow
        Me.lblVaha3.Location = New System.Drawing.Point(321, 136)
        Me.lblVaha3.Name = "lblVaha3"
        Me.lblVaha3.Size = New System.Drawing.Size(93, 25)
        Me.lblVaha3.TabIndex = 401
        Me.lblVaha3.Text = "1000.00 kg"
        Me.lblVaha3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.Blue
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Location = New System.Drawing.Point(540, 383)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(44, 13)
        Me.Label111.TabIndex = 400
        Me.Label111.Text = "WRES"
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.Aqua
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Location = New System.Drawing.Point(470, 198)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(90, 20)
        Me.Label110.TabIndex = 404
        Me.Label110.Text = "Etalon6"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label110.Visible = False
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label112.Location = New System.Drawing.Point(530, 259)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(33, 13)
        Me.Label112.TabIndex = 405
        Me.Label112.Text = "VI51"
        '
        'GaugeIndicator7
        '
        Me.GaugeIndicator7.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicator7.BackColorG = System.Drawing.Color.Teal
        Me.GaugeIndicator7.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GaugeIndicator7.Horizontal = False
        Me.GaugeIndicator7.Location = New System.Drawing.Point(729, 448)
        Me.GaugeIndicator7.Name = "GaugeIndicator7"
        Me.GaugeIndicator7.Size = New System.Drawing.Size(10, 47)
        Me.GaugeIndicator7.TabIndex = 411
        Me.GaugeIndicator7.Value = 10
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label114.Location = New System.Drawing.Point(530, 132)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(30, 13)
        Me.Label114.TabIndex = 412
        Me.Label114.Text = "--"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label115.Location = New System.Drawing.Point(526, 152)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(33, 13)
        Me.Label115.TabIndex = 413
        Me.Label115.Text = "VI52"
        '
        'GaugeKl4
        '
        Me.GaugeKl4.BackColor = System.Drawing.Color.Transparent
        Me.GaugeKl4.BackColorG = System.Drawing.Color.Black
        Me.GaugeKl4.ForeColorG = System.Drawing.Color.Teal
        Me.GaugeKl4.Horizontal = True
        Me.GaugeKl4.Location = New System.Drawing.Point(651, 49)
        Me.GaugeKl4.Name = "GaugeKl4"
        Me.GaugeKl4.Size = New System.Drawing.Size(30, 8)
        Me.GaugeKl4.TabIndex = 414
        Me.GaugeKl4.Value = 10
        '
        'GaugeKl5
        '
        Me.GaugeKl5.BackColor = System.Drawing.Color.Transparent
        Me.GaugeKl5.BackColorG = System.Drawing.Color.Black
        Me.GaugeKl5.ForeColorG = System.Drawing.Color.Teal
        Me.GaugeKl5.Horizontal = True
        Me.GaugeKl5.Location = New System.Drawing.Point(449, 51)
        Me.GaugeKl5.Name = "GaugeKl5"
        Me.GaugeKl5.Size = New System.Drawing.Size(30, 8)
        Me.GaugeKl5.TabIndex = 415
        Me.GaugeKl5.Value = 10
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Teal
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.Yellow
        Me.Button16.Location = New System.Drawing.Point(672, 25)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(54, 24)
        Me.Button16.TabIndex = 416
        Me.Button16.Text = "Test"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Teal
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.Yellow
        Me.Button17.Location = New System.Drawing.Point(437, 22)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(54, 24)
        Me.Button17.TabIndex = 417
        Me.Button17.Text = "Test"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label116.Location = New System.Drawing.Point(733, 375)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(35, 15)
        Me.Label116.TabIndex = 419
        Me.Label116.Text = "VI61"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label117.Location = New System.Drawing.Point(523, 63)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(37, 15)
        Me.Label117.TabIndex = 420
        Me.Label117.Text = "VIR5"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label95.Location = New System.Drawing.Point(658, 403)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(35, 15)
        Me.Label95.TabIndex = 422
        Me.Label95.Text = "VI63"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label113.Location = New System.Drawing.Point(725, 36)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(35, 13)
        Me.Label113.TabIndex = 423
        Me.Label113.Text = "DIV4"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label118.Location = New System.Drawing.Point(495, 37)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(35, 13)
        Me.Label118.TabIndex = 424
        Me.Label118.Text = "DIV5"
        '
    End Sub

End Class
End Namespace
