Namespace ControlComponent_Daldevo2015
Partial Class UserControl1
    Inherits System.Windows.Forms.UserControl

    'POZOR: Nasledujúca procedúra je vyžadovaná programom Windows Form Designer
    'Môže byť modifikovaná pomocou programu Windows Form Designer.  
    'Neupravovajte ju v editore zdrojového kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControl1))
        '
        'gaugeVaha2
        '
        Me.gaugeVaha2.Location = New System.Drawing.Point(1085, 145)
        Me.gaugeVaha2.Name = "gaugeVaha2"
        Me.gaugeVaha2.Size = New System.Drawing.Size(73, 90)
        Me.gaugeVaha2.TabIndex = 490
        Me.gaugeVaha2.Value = 10
        '
        'gaugeRV4
        '
        Me.gaugeRV4.BackColor = System.Drawing.Color.Transparent
        Me.gaugeRV4.BackColorG = System.Drawing.Color.Teal
        Me.gaugeRV4.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.gaugeRV4.Horizontal = False
        Me.gaugeRV4.Location = New System.Drawing.Point(587, 107)
        Me.gaugeRV4.Name = "gaugeRV4"
        Me.gaugeRV4.Size = New System.Drawing.Size(11, 47)
        Me.gaugeRV4.TabIndex = 491
        Me.gaugeRV4.Value = 10
        '
        'lblVaha2
        '
        Me.lblVaha2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblVaha2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVaha2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVaha2.ForeColor = System.Drawing.Color.Yellow
        Me.lblVaha2.Location = New System.Drawing.Point(1086, 243)
        Me.lblVaha2.Name = "lblVaha2"
        Me.lblVaha2.Size = New System.Drawing.Size(93, 25)
        Me.lblVaha2.TabIndex = 492
        Me.lblVaha2.Text = "100.000 kg"
        Me.lblVaha2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStatRV4
        '
        Me.lblStatRV4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblStatRV4.Location = New System.Drawing.Point(579, 89)
        Me.lblStatRV4.Name = "lblStatRV4"
        Me.lblStatRV4.Size = New System.Drawing.Size(20, 13)
        Me.lblStatRV4.TabIndex = 493
        Me.lblStatRV4.Text = "--"
        Me.lblStatRV4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblStatRV4.Visible = False
        '
        'lblValRV4
        '
        Me.lblValRV4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblValRV4.Location = New System.Drawing.Point(585, 162)
        Me.lblValRV4.Name = "lblValRV4"
        Me.lblValRV4.Size = New System.Drawing.Size(25, 13)
        Me.lblValRV4.TabIndex = 494
        Me.lblValRV4.Text = "0"
        Me.lblValRV4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.Location = New System.Drawing.Point(526, 154)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(33, 15)
        Me.Label35.TabIndex = 495
        Me.Label35.Text = "VR4"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label36.Location = New System.Drawing.Point(528, 178)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(26, 13)
        Me.Label36.TabIndex = 496
        Me.Label36.Text = "VI4"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label37.Location = New System.Drawing.Point(61, 505)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(37, 13)
        Me.Label37.TabIndex = 499
        Me.Label37.Text = "VZ12"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label39.Location = New System.Drawing.Point(1087, 271)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(30, 13)
        Me.Label39.TabIndex = 502
        Me.Label39.Text = "VB2"
        '
        'lblMaxVaha2
        '
        Me.lblMaxVaha2.AutoSize = True
        Me.lblMaxVaha2.BackColor = System.Drawing.Color.Transparent
        Me.lblMaxVaha2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMaxVaha2.ForeColor = System.Drawing.Color.Maroon
        Me.lblMaxVaha2.Location = New System.Drawing.Point(1106, 179)
        Me.lblMaxVaha2.Name = "lblMaxVaha2"
        Me.lblMaxVaha2.Size = New System.Drawing.Size(25, 12)
        Me.lblMaxVaha2.TabIndex = 503
        Me.lblMaxVaha2.Text = "VI12"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label50.Location = New System.Drawing.Point(1089, 149)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(34, 13)
        Me.Label50.TabIndex = 504
        Me.Label50.Text = "WT2"
        '
        'picDole2
        '
        Me.picDole2.BackColor = System.Drawing.Color.Transparent
        Me.picDole2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picDole2.Image = CType(resources.GetObject("picDole2.Image"), System.Drawing.Image)
        Me.picDole2.Location = New System.Drawing.Point(1157, 274)
        Me.picDole2.Name = "picDole2"
        Me.picDole2.Size = New System.Drawing.Size(20, 20)
        Me.picDole2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picDole2.TabIndex = 501
        Me.picDole2.TabStop = False
        '
        'picVB2
        '
        Me.picVB2.BackColor = System.Drawing.Color.Transparent
        Me.picVB2.BackgroundImage = CType(resources.GetObject("picVB2.BackgroundImage"), System.Drawing.Image)
        Me.picVB2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picVB2.Image = CType(resources.GetObject("picVB2.Image"), System.Drawing.Image)
        Me.picVB2.Location = New System.Drawing.Point(1120, 275)
        Me.picVB2.Name = "picVB2"
        Me.picVB2.Size = New System.Drawing.Size(20, 20)
        Me.picVB2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picVB2.TabIndex = 500
        Me.picVB2.TabStop = False
        '
        'picCe4
        '
        Me.picCe4.BackgroundImage = CType(resources.GetObject("picCe4.BackgroundImage"), System.Drawing.Image)
        Me.picCe4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCe4.Image = CType(resources.GetObject("picCe4.Image"), System.Drawing.Image)
        Me.picCe4.Location = New System.Drawing.Point(43, 526)
        Me.picCe4.Name = "picCe4"
        Me.picCe4.Size = New System.Drawing.Size(24, 20)
        Me.picCe4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe4.TabIndex = 498
        Me.picCe4.TabStop = False
        '
        'picK15
        '
        Me.picK15.BackColor = System.Drawing.Color.Transparent
        Me.picK15.BackgroundImage = CType(resources.GetObject("picK15.BackgroundImage"), System.Drawing.Image)
        Me.picK15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK15.Image = CType(resources.GetObject("picK15.Image"), System.Drawing.Image)
        Me.picK15.Location = New System.Drawing.Point(46, 483)
        Me.picK15.Name = "picK15"
        Me.picK15.Size = New System.Drawing.Size(20, 20)
        Me.picK15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK15.TabIndex = 497
        Me.picK15.TabStop = False
        '
        'picK14
        '
        Me.picK14.BackColor = System.Drawing.Color.Transparent
        Me.picK14.BackgroundImage = CType(resources.GetObject("picK14.BackgroundImage"), System.Drawing.Image)
        Me.picK14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK14.Image = CType(resources.GetObject("picK14.Image"), System.Drawing.Image)
        Me.picK14.Location = New System.Drawing.Point(92, 456)
        Me.picK14.Name = "picK14"
        Me.picK14.Size = New System.Drawing.Size(24, 20)
        Me.picK14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK14.TabIndex = 385
        Me.picK14.TabStop = False
        '
        'picRV4
        '
        Me.picRV4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picRV4.Image = CType(resources.GetObject("picRV4.Image"), System.Drawing.Image)
        Me.picRV4.Location = New System.Drawing.Point(556, 128)
        Me.picRV4.Name = "picRV4"
        Me.picRV4.Size = New System.Drawing.Size(25, 25)
        Me.picRV4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRV4.TabIndex = 489
        Me.picRV4.TabStop = False
        '
        'picKryt
        '
        Me.picKryt.BackColor = System.Drawing.Color.Transparent
        Me.picKryt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picKryt.Image = CType(resources.GetObject("picKryt.Image"), System.Drawing.Image)
        Me.picKryt.Location = New System.Drawing.Point(371, 216)
        Me.picKryt.Name = "picKryt"
        Me.picKryt.Size = New System.Drawing.Size(20, 20)
        Me.picKryt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picKryt.TabIndex = 440
        Me.picKryt.TabStop = False
        Me.picKryt.Visible = False
        '
        'picK11
        '
        Me.picK11.BackColor = System.Drawing.Color.Transparent
        Me.picK11.BackgroundImage = CType(resources.GetObject("picK11.BackgroundImage"), System.Drawing.Image)
        Me.picK11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK11.Image = CType(resources.GetObject("picK11.Image"), System.Drawing.Image)
        Me.picK11.Location = New System.Drawing.Point(820, 285)
        Me.picK11.Name = "picK11"
        Me.picK11.Size = New System.Drawing.Size(28, 28)
        Me.picK11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK11.TabIndex = 486
        Me.picK11.TabStop = False
        '
        'picK2
        '
        Me.picK2.BackColor = System.Drawing.Color.Transparent
        Me.picK2.BackgroundImage = CType(resources.GetObject("picK2.BackgroundImage"), System.Drawing.Image)
        Me.picK2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK2.Image = CType(resources.GetObject("picK2.Image"), System.Drawing.Image)
        Me.picK2.Location = New System.Drawing.Point(516, 339)
        Me.picK2.Name = "picK2"
        Me.picK2.Size = New System.Drawing.Size(38, 38)
        Me.picK2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK2.TabIndex = 485
        Me.picK2.TabStop = False
        '
        'picCe3
        '
        Me.picCe3.BackgroundImage = CType(resources.GetObject("picCe3.BackgroundImage"), System.Drawing.Image)
        Me.picCe3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCe3.Image = CType(resources.GetObject("picCe3.Image"), System.Drawing.Image)
        Me.picCe3.Location = New System.Drawing.Point(426, 461)
        Me.picCe3.Name = "picCe3"
        Me.picCe3.Size = New System.Drawing.Size(26, 26)
        Me.picCe3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe3.TabIndex = 449
        Me.picCe3.TabStop = False
        '
        'picK22
        '
        Me.picK22.BackColor = System.Drawing.Color.Transparent
        Me.picK22.BackgroundImage = CType(resources.GetObject("picK22.BackgroundImage"), System.Drawing.Image)
        Me.picK22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK22.Image = CType(resources.GetObject("picK22.Image"), System.Drawing.Image)
        Me.picK22.Location = New System.Drawing.Point(219, 414)
        Me.picK22.Name = "picK22"
        Me.picK22.Size = New System.Drawing.Size(20, 20)
        Me.picK22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK22.TabIndex = 382
        Me.picK22.TabStop = False
        '
        'picK12
        '
        Me.picK12.BackColor = System.Drawing.Color.Transparent
        Me.picK12.BackgroundImage = CType(resources.GetObject("picK12.BackgroundImage"), System.Drawing.Image)
        Me.picK12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK12.Image = CType(resources.GetObject("picK12.Image"), System.Drawing.Image)
        Me.picK12.Location = New System.Drawing.Point(628, 82)
        Me.picK12.Name = "picK12"
        Me.picK12.Size = New System.Drawing.Size(24, 24)
        Me.picK12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK12.TabIndex = 446
        Me.picK12.TabStop = False
        '
        'picK16
        '
        Me.picK16.BackColor = System.Drawing.Color.Transparent
        Me.picK16.BackgroundImage = CType(resources.GetObject("picK16.BackgroundImage"), System.Drawing.Image)
        Me.picK16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK16.Image = CType(resources.GetObject("picK16.Image"), System.Drawing.Image)
        Me.picK16.Location = New System.Drawing.Point(409, 386)
        Me.picK16.Name = "picK16"
        Me.picK16.Size = New System.Drawing.Size(20, 20)
        Me.picK16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK16.TabIndex = 438
        Me.picK16.TabStop = False
        '
        'picK4
        '
        Me.picK4.BackColor = System.Drawing.Color.Transparent
        Me.picK4.BackgroundImage = CType(resources.GetObject("picK4.BackgroundImage"), System.Drawing.Image)
        Me.picK4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK4.Image = CType(resources.GetObject("picK4.Image"), System.Drawing.Image)
        Me.picK4.Location = New System.Drawing.Point(76, 385)
        Me.picK4.Name = "picK4"
        Me.picK4.Size = New System.Drawing.Size(20, 20)
        Me.picK4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK4.TabIndex = 435
        Me.picK4.TabStop = False
        '
        'picK13
        '
        Me.picK13.BackColor = System.Drawing.Color.Transparent
        Me.picK13.BackgroundImage = CType(resources.GetObject("picK13.BackgroundImage"), System.Drawing.Image)
        Me.picK13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK13.Image = CType(resources.GetObject("picK13.Image"), System.Drawing.Image)
        Me.picK13.Location = New System.Drawing.Point(558, 175)
        Me.picK13.Name = "picK13"
        Me.picK13.Size = New System.Drawing.Size(20, 20)
        Me.picK13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK13.TabIndex = 431
        Me.picK13.TabStop = False
        '
        'picK20
        '
        Me.picK20.BackColor = System.Drawing.Color.Transparent
        Me.picK20.BackgroundImage = CType(resources.GetObject("picK20.BackgroundImage"), System.Drawing.Image)
        Me.picK20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK20.Image = CType(resources.GetObject("picK20.Image"), System.Drawing.Image)
        Me.picK20.Location = New System.Drawing.Point(483, 369)
        Me.picK20.Name = "picK20"
        Me.picK20.Size = New System.Drawing.Size(20, 20)
        Me.picK20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK20.TabIndex = 411
        Me.picK20.TabStop = False
        '
        'picK21
        '
        Me.picK21.BackColor = System.Drawing.Color.Transparent
        Me.picK21.BackgroundImage = CType(resources.GetObject("picK21.BackgroundImage"), System.Drawing.Image)
        Me.picK21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK21.Image = CType(resources.GetObject("picK21.Image"), System.Drawing.Image)
        Me.picK21.Location = New System.Drawing.Point(448, 300)
        Me.picK21.Name = "picK21"
        Me.picK21.Size = New System.Drawing.Size(20, 20)
        Me.picK21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK21.TabIndex = 410
        Me.picK21.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(164, 339)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 396
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(215, 339)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 395
        Me.PictureBox6.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(264, 339)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 394
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(313, 339)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 393
        Me.PictureBox1.TabStop = False
        '
        'picK7
        '
        Me.picK7.BackColor = System.Drawing.Color.Transparent
        Me.picK7.BackgroundImage = CType(resources.GetObject("picK7.BackgroundImage"), System.Drawing.Image)
        Me.picK7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK7.Image = CType(resources.GetObject("picK7.Image"), System.Drawing.Image)
        Me.picK7.Location = New System.Drawing.Point(499, 257)
        Me.picK7.Name = "picK7"
        Me.picK7.Size = New System.Drawing.Size(38, 38)
        Me.picK7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK7.TabIndex = 381
        Me.picK7.TabStop = False
        '
        'picK6
        '
        Me.picK6.BackColor = System.Drawing.Color.Transparent
        Me.picK6.BackgroundImage = CType(resources.GetObject("picK6.BackgroundImage"), System.Drawing.Image)
        Me.picK6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK6.Image = CType(resources.GetObject("picK6.Image"), System.Drawing.Image)
        Me.picK6.Location = New System.Drawing.Point(39, 257)
        Me.picK6.Name = "picK6"
        Me.picK6.Size = New System.Drawing.Size(38, 38)
        Me.picK6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK6.TabIndex = 380
        Me.picK6.TabStop = False
        '
        'picK5
        '
        Me.picK5.BackColor = System.Drawing.Color.Transparent
        Me.picK5.BackgroundImage = CType(resources.GetObject("picK5.BackgroundImage"), System.Drawing.Image)
        Me.picK5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK5.Image = CType(resources.GetObject("picK5.Image"), System.Drawing.Image)
        Me.picK5.Location = New System.Drawing.Point(391, 298)
        Me.picK5.Name = "picK5"
        Me.picK5.Size = New System.Drawing.Size(20, 20)
        Me.picK5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK5.TabIndex = 379
        Me.picK5.TabStop = False
        '
        'picK3
        '
        Me.picK3.BackColor = System.Drawing.Color.Transparent
        Me.picK3.BackgroundImage = CType(resources.GetObject("picK3.BackgroundImage"), System.Drawing.Image)
        Me.picK3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK3.Image = CType(resources.GetObject("picK3.Image"), System.Drawing.Image)
        Me.picK3.Location = New System.Drawing.Point(118, 393)
        Me.picK3.Name = "picK3"
        Me.picK3.Size = New System.Drawing.Size(20, 20)
        Me.picK3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK3.TabIndex = 377
        Me.picK3.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(313, 259)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 375
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(363, 259)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 374
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(364, 339)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 373
        Me.PictureBox3.TabStop = False
        '
        'picK1
        '
        Me.picK1.BackColor = System.Drawing.Color.Transparent
        Me.picK1.BackgroundImage = CType(resources.GetObject("picK1.BackgroundImage"), System.Drawing.Image)
        Me.picK1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK1.Image = CType(resources.GetObject("picK1.Image"), System.Drawing.Image)
        Me.picK1.Location = New System.Drawing.Point(39, 339)
        Me.picK1.Name = "picK1"
        Me.picK1.Size = New System.Drawing.Size(38, 38)
        Me.picK1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK1.TabIndex = 370
        Me.picK1.TabStop = False
        '
        'picEvac
        '
        Me.picEvac.BackColor = System.Drawing.Color.RoyalBlue
        Me.picEvac.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picEvac.Image = CType(resources.GetObject("picEvac.Image"), System.Drawing.Image)
        Me.picEvac.Location = New System.Drawing.Point(364, 411)
        Me.picEvac.Name = "picEvac"
        Me.picEvac.Size = New System.Drawing.Size(48, 27)
        Me.picEvac.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEvac.TabIndex = 369
        Me.picEvac.TabStop = False
        Me.picEvac.Visible = False
        '
        'picDole1
        '
        Me.picDole1.BackColor = System.Drawing.Color.Transparent
        Me.picDole1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picDole1.Image = CType(resources.GetObject("picDole1.Image"), System.Drawing.Image)
        Me.picDole1.Location = New System.Drawing.Point(998, 263)
        Me.picDole1.Name = "picDole1"
        Me.picDole1.Size = New System.Drawing.Size(20, 20)
        Me.picDole1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picDole1.TabIndex = 354
        Me.picDole1.TabStop = False
        '
        'picVRZ1
        '
        Me.picVRZ1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picVRZ1.Image = CType(resources.GetObject("picVRZ1.Image"), System.Drawing.Image)
        Me.picVRZ1.Location = New System.Drawing.Point(318, 440)
        Me.picVRZ1.Name = "picVRZ1"
        Me.picVRZ1.Size = New System.Drawing.Size(20, 20)
        Me.picVRZ1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picVRZ1.TabIndex = 304
        Me.picVRZ1.TabStop = False
        '
        'picK10
        '
        Me.picK10.BackColor = System.Drawing.Color.Transparent
        Me.picK10.BackgroundImage = CType(resources.GetObject("picK10.BackgroundImage"), System.Drawing.Image)
        Me.picK10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK10.Image = CType(resources.GetObject("picK10.Image"), System.Drawing.Image)
        Me.picK10.Location = New System.Drawing.Point(707, 302)
        Me.picK10.Name = "picK10"
        Me.picK10.Size = New System.Drawing.Size(38, 38)
        Me.picK10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK10.TabIndex = 302
        Me.picK10.TabStop = False
        '
        'picCe2
        '
        Me.picCe2.BackgroundImage = CType(resources.GetObject("picCe2.BackgroundImage"), System.Drawing.Image)
        Me.picCe2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCe2.Image = CType(resources.GetObject("picCe2.Image"), System.Drawing.Image)
        Me.picCe2.Location = New System.Drawing.Point(383, 500)
        Me.picCe2.Name = "picCe2"
        Me.picCe2.Size = New System.Drawing.Size(32, 32)
        Me.picCe2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe2.TabIndex = 298
        Me.picCe2.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(215, 259)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox13.TabIndex = 233
        Me.PictureBox13.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(164, 259)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox12.TabIndex = 232
        Me.PictureBox12.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(264, 260)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 228
        Me.PictureBox8.TabStop = False
        '
        'picVB1
        '
        Me.picVB1.BackColor = System.Drawing.Color.Transparent
        Me.picVB1.BackgroundImage = CType(resources.GetObject("picVB1.BackgroundImage"), System.Drawing.Image)
        Me.picVB1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picVB1.Image = CType(resources.GetObject("picVB1.Image"), System.Drawing.Image)
        Me.picVB1.Location = New System.Drawing.Point(1021, 242)
        Me.picVB1.Name = "picVB1"
        Me.picVB1.Size = New System.Drawing.Size(20, 20)
        Me.picVB1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picVB1.TabIndex = 225
        Me.picVB1.TabStop = False
        '
        'picEtal3
        '
        Me.picEtal3.BackColor = System.Drawing.Color.Transparent
        Me.picEtal3.BackgroundImage = My.Resources.Resources.KOHUTPNE
        Me.picEtal3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picEtal3.Image = CType(resources.GetObject("picEtal3.Image"), System.Drawing.Image)
        Me.picEtal3.Location = New System.Drawing.Point(628, 266)
        Me.picEtal3.Name = "picEtal3"
        Me.picEtal3.Size = New System.Drawing.Size(24, 24)
        Me.picEtal3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEtal3.TabIndex = 216
        Me.picEtal3.TabStop = False
        '
        'picK9
        '
        Me.picK9.BackColor = System.Drawing.Color.Transparent
        Me.picK9.BackgroundImage = CType(resources.GetObject("picK9.BackgroundImage"), System.Drawing.Image)
        Me.picK9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK9.Image = CType(resources.GetObject("picK9.Image"), System.Drawing.Image)
        Me.picK9.Location = New System.Drawing.Point(248, 440)
        Me.picK9.Name = "picK9"
        Me.picK9.Size = New System.Drawing.Size(20, 20)
        Me.picK9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK9.TabIndex = 210
        Me.picK9.TabStop = False
        '
        'picEtal1
        '
        Me.picEtal1.BackColor = System.Drawing.Color.Transparent
        Me.picEtal1.BackgroundImage = My.Resources.Resources.KOHUTPNE
        Me.picEtal1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picEtal1.Image = CType(resources.GetObject("picEtal1.Image"), System.Drawing.Image)
        Me.picEtal1.Location = New System.Drawing.Point(707, 249)
        Me.picEtal1.Name = "picEtal1"
        Me.picEtal1.Size = New System.Drawing.Size(38, 38)
        Me.picEtal1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEtal1.TabIndex = 198
        Me.picEtal1.TabStop = False
        '
        'picK8
        '
        Me.picK8.BackColor = System.Drawing.Color.Transparent
        Me.picK8.BackgroundImage = CType(resources.GetObject("picK8.BackgroundImage"), System.Drawing.Image)
        Me.picK8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK8.Image = CType(resources.GetObject("picK8.Image"), System.Drawing.Image)
        Me.picK8.Location = New System.Drawing.Point(94, 311)
        Me.picK8.Name = "picK8"
        Me.picK8.Size = New System.Drawing.Size(20, 20)
        Me.picK8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK8.TabIndex = 181
        Me.picK8.TabStop = False
        '
        'picRV3
        '
        Me.picRV3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picRV3.Image = CType(resources.GetObject("picRV3.Image"), System.Drawing.Image)
        Me.picRV3.Location = New System.Drawing.Point(628, 170)
        Me.picRV3.Name = "picRV3"
        Me.picRV3.Size = New System.Drawing.Size(25, 25)
        Me.picRV3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRV3.TabIndex = 172
        Me.picRV3.TabStop = False
        '
        'picRV2
        '
        Me.picRV2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picRV2.Image = CType(resources.GetObject("picRV2.Image"), System.Drawing.Image)
        Me.picRV2.Location = New System.Drawing.Point(819, 154)
        Me.picRV2.Name = "picRV2"
        Me.picRV2.Size = New System.Drawing.Size(28, 28)
        Me.picRV2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRV2.TabIndex = 171
        Me.picRV2.TabStop = False
        '
        'picEtal2
        '
        Me.picEtal2.BackColor = System.Drawing.Color.Transparent
        Me.picEtal2.BackgroundImage = My.Resources.Resources.KOHUTPNE
        Me.picEtal2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picEtal2.Image = CType(resources.GetObject("picEtal2.Image"), System.Drawing.Image)
        Me.picEtal2.Location = New System.Drawing.Point(819, 243)
        Me.picEtal2.Name = "picEtal2"
        Me.picEtal2.Size = New System.Drawing.Size(28, 28)
        Me.picEtal2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEtal2.TabIndex = 161
        Me.picEtal2.TabStop = False
        '
        'picRV1
        '
        Me.picRV1.BackColor = System.Drawing.Color.Transparent
        Me.picRV1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picRV1.Image = CType(resources.GetObject("picRV1.Image"), System.Drawing.Image)
        Me.picRV1.Location = New System.Drawing.Point(708, 151)
        Me.picRV1.Name = "picRV1"
        Me.picRV1.Size = New System.Drawing.Size(35, 35)
        Me.picRV1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRV1.TabIndex = 119
        Me.picRV1.TabStop = False
        '
        'picCe1
        '
        Me.picCe1.BackgroundImage = CType(resources.GetObject("picCe1.BackgroundImage"), System.Drawing.Image)
        Me.picCe1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCe1.Image = CType(resources.GetObject("picCe1.Image"), System.Drawing.Image)
        Me.picCe1.Location = New System.Drawing.Point(426, 547)
        Me.picCe1.Name = "picCe1"
        Me.picCe1.Size = New System.Drawing.Size(36, 36)
        Me.picCe1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe1.TabIndex = 116
        Me.picCe1.TabStop = False
        '
        'picZavazie1a
        '
        Me.picZavazie1a.Image = My.Resources.Resources.zavazia3
        Me.picZavazie1a.Location = New System.Drawing.Point(878, 274)
        Me.picZavazie1a.Name = "picZavazie1a"
        Me.picZavazie1a.Size = New System.Drawing.Size(32, 32)
        Me.picZavazie1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picZavazie1a.TabIndex = 505
        Me.picZavazie1a.TabStop = False
        '
        'picDoleZ1a
        '
        Me.picDoleZ1a.BackColor = System.Drawing.Color.Transparent
        Me.picDoleZ1a.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picDoleZ1a.Image = CType(resources.GetObject("picDoleZ1a.Image"), System.Drawing.Image)
        Me.picDoleZ1a.Location = New System.Drawing.Point(885, 312)
        Me.picDoleZ1a.Name = "picDoleZ1a"
        Me.picDoleZ1a.Size = New System.Drawing.Size(20, 20)
        Me.picDoleZ1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picDoleZ1a.TabIndex = 506
        Me.picDoleZ1a.TabStop = False
        '
        'picZavazie2
        '
        Me.picZavazie2.Image = My.Resources.Resources.zavazia3
        Me.picZavazie2.Location = New System.Drawing.Point(1053, 184)
        Me.picZavazie2.Name = "picZavazie2"
        Me.picZavazie2.Size = New System.Drawing.Size(30, 30)
        Me.picZavazie2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picZavazie2.TabIndex = 507
        Me.picZavazie2.TabStop = False
        '
        'picDoleZ2
        '
        Me.picDoleZ2.BackColor = System.Drawing.Color.Transparent
        Me.picDoleZ2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picDoleZ2.Image = CType(resources.GetObject("picDoleZ2.Image"), System.Drawing.Image)
        Me.picDoleZ2.Location = New System.Drawing.Point(1058, 218)
        Me.picDoleZ2.Name = "picDoleZ2"
        Me.picDoleZ2.Size = New System.Drawing.Size(20, 20)
        Me.picDoleZ2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picDoleZ2.TabIndex = 508
        Me.picDoleZ2.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(673, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 13)
        Me.Label8.TabIndex = 509
        Me.Label8.Text = "VI31"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label61.Location = New System.Drawing.Point(136, 416)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(36, 13)
        Me.Label61.TabIndex = 511
        Me.Label61.Text = "VL14"
        '
        'picZavazie1b
        '
        Me.picZavazie1b.Image = My.Resources.Resources.zavazia3
        Me.picZavazie1b.Location = New System.Drawing.Point(913, 272)
        Me.picZavazie1b.Name = "picZavazie1b"
        Me.picZavazie1b.Size = New System.Drawing.Size(35, 35)
        Me.picZavazie1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picZavazie1b.TabIndex = 512
        Me.picZavazie1b.TabStop = False
        '
        'picZavazie1c
        '
        Me.picZavazie1c.Image = My.Resources.Resources.zavazia3
        Me.picZavazie1c.Location = New System.Drawing.Point(953, 268)
        Me.picZavazie1c.Name = "picZavazie1c"
        Me.picZavazie1c.Size = New System.Drawing.Size(39, 39)
        Me.picZavazie1c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picZavazie1c.TabIndex = 513
        Me.picZavazie1c.TabStop = False
        '
        'picDoleZ1b
        '
        Me.picDoleZ1b.BackColor = System.Drawing.Color.Transparent
        Me.picDoleZ1b.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picDoleZ1b.Image = CType(resources.GetObject("picDoleZ1b.Image"), System.Drawing.Image)
        Me.picDoleZ1b.Location = New System.Drawing.Point(922, 312)
        Me.picDoleZ1b.Name = "picDoleZ1b"
        Me.picDoleZ1b.Size = New System.Drawing.Size(20, 20)
        Me.picDoleZ1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picDoleZ1b.TabIndex = 514
        Me.picDoleZ1b.TabStop = False
        '
        'picDoleZ1c
        '
        Me.picDoleZ1c.BackColor = System.Drawing.Color.Transparent
        Me.picDoleZ1c.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picDoleZ1c.Image = CType(resources.GetObject("picDoleZ1c.Image"), System.Drawing.Image)
        Me.picDoleZ1c.Location = New System.Drawing.Point(959, 312)
        Me.picDoleZ1c.Name = "picDoleZ1c"
        Me.picDoleZ1c.Size = New System.Drawing.Size(20, 20)
        Me.picDoleZ1c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picDoleZ1c.TabIndex = 515
        Me.picDoleZ1c.TabStop = False
        '
        'picK33
        '
        Me.picK33.BackColor = System.Drawing.Color.Transparent
        Me.picK33.BackgroundImage = CType(resources.GetObject("picK33.BackgroundImage"), System.Drawing.Image)
        Me.picK33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK33.Image = CType(resources.GetObject("picK33.Image"), System.Drawing.Image)
        Me.picK33.Location = New System.Drawing.Point(138, 432)
        Me.picK33.Name = "picK33"
        Me.picK33.Size = New System.Drawing.Size(20, 20)
        Me.picK33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK33.TabIndex = 487
        Me.picK33.TabStop = False
        '
        'picK34
        '
        Me.picK34.BackColor = System.Drawing.Color.Transparent
        Me.picK34.BackgroundImage = CType(resources.GetObject("picK34.BackgroundImage"), System.Drawing.Image)
        Me.picK34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK34.Image = CType(resources.GetObject("picK34.Image"), System.Drawing.Image)
        Me.picK34.Location = New System.Drawing.Point(654, 111)
        Me.picK34.Name = "picK34"
        Me.picK34.Size = New System.Drawing.Size(24, 24)
        Me.picK34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK34.TabIndex = 516
        Me.picK34.TabStop = False
        '
        'picK39
        '
        Me.picK39.BackColor = System.Drawing.Color.Transparent
        Me.picK39.BackgroundImage = CType(resources.GetObject("picK39.BackgroundImage"), System.Drawing.Image)
        Me.picK39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK39.Image = CType(resources.GetObject("picK39.Image"), System.Drawing.Image)
        Me.picK39.Location = New System.Drawing.Point(621, 470)
        Me.picK39.Name = "picK39"
        Me.picK39.Size = New System.Drawing.Size(20, 20)
        Me.picK39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK39.TabIndex = 517
        Me.picK39.TabStop = False
        '
        'picK40
        '
        Me.picK40.BackColor = System.Drawing.Color.Transparent
        Me.picK40.BackgroundImage = CType(resources.GetObject("picK40.BackgroundImage"), System.Drawing.Image)
        Me.picK40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK40.Image = CType(resources.GetObject("picK40.Image"), System.Drawing.Image)
        Me.picK40.Location = New System.Drawing.Point(621, 442)
        Me.picK40.Name = "picK40"
        Me.picK40.Size = New System.Drawing.Size(20, 20)
        Me.picK40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK40.TabIndex = 518
        Me.picK40.TabStop = False
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label62.Location = New System.Drawing.Point(879, 336)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(38, 13)
        Me.Label62.TabIndex = 519
        Me.Label62.Text = "VD11"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label64.Location = New System.Drawing.Point(921, 335)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(38, 13)
        Me.Label64.TabIndex = 520
        Me.Label64.Text = "VD12"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label65.Location = New System.Drawing.Point(959, 336)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(38, 13)
        Me.Label65.TabIndex = 521
        Me.Label65.Text = "VD13"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label66.Location = New System.Drawing.Point(1046, 242)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(38, 13)
        Me.Label66.TabIndex = 522
        Me.Label66.Text = "VD21"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label68.Location = New System.Drawing.Point(612, 495)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(29, 13)
        Me.Label68.TabIndex = 523
        Me.Label68.Text = "Soh"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label79.Location = New System.Drawing.Point(615, 418)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(32, 13)
        Me.Label79.TabIndex = 524
        Me.Label79.Text = "Schl"
        '
        'UserControl1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.picK40)
        Me.Controls.Add(Me.picK39)
        Me.Controls.Add(Me.picK34)
        Me.Controls.Add(Me.picK33)
        Me.Controls.Add(Me.picDoleZ1c)
        Me.Controls.Add(Me.picDoleZ1b)
        Me.Controls.Add(Me.picZavazie1c)
        Me.Controls.Add(Me.picZavazie1b)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.picDoleZ2)
        Me.Controls.Add(Me.picZavazie2)
        Me.Controls.Add(Me.picDoleZ1a)
        Me.Controls.Add(Me.picZavazie1a)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.lblMaxVaha2)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.picDole2)
        Me.Controls.Add(Me.picVB2)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.picCe4)
        Me.Controls.Add(Me.picK15)
        Me.Controls.Add(Me.picK14)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.lblValRV4)
        Me.Controls.Add(Me.lblStatRV4)
        Me.Controls.Add(Me.lblVaha2)
        Me.Controls.Add(Me.picRV4)
        Me.Controls.Add(Me.Label17)

    End Sub
End Class
End Namespace
