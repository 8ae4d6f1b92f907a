Namespace ControlComponent3F300
Partial Class UserControl1
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControl1))
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(920, 175)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(33, 13)
        Me.Label82.TabIndex = 331
        Me.Label82.Text = "VI14"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label83.Location = New System.Drawing.Point(655, 427)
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
        Me.Label84.Location = New System.Drawing.Point(666, 374)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(33, 13)
        Me.Label84.TabIndex = 335
        Me.Label84.Text = "VI51"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label85.Location = New System.Drawing.Point(118, 230)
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
        Me.Label86.Location = New System.Drawing.Point(109, 541)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(39, 13)
        Me.Label86.TabIndex = 339
        Me.Label86.Text = "VM22"
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label87.Location = New System.Drawing.Point(301, 543)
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
        Me.Label88.Location = New System.Drawing.Point(277, 436)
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
        Me.Label89.Location = New System.Drawing.Point(181, 436)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(39, 13)
        Me.Label89.TabIndex = 342
        Me.Label89.Text = "VM12"
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label90.Location = New System.Drawing.Point(243, 546)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(25, 11)
        Me.Label90.TabIndex = 345
        Me.Label90.Text = "I12"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label91.Location = New System.Drawing.Point(302, 75)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(35, 13)
        Me.Label91.TabIndex = 347
        Me.Label91.Text = "DIV4"
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Teal
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Yellow
        Me.Button14.Location = New System.Drawing.Point(301, 50)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(54, 24)
        Me.Button14.TabIndex = 348
        Me.Button14.Text = "Test"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(504, 342)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(39, 13)
        Me.Label29.TabIndex = 349
        Me.Label29.Text = "VRZ1"
        '
        'lblT6
        '
        Me.lblT6.AutoSize = True
        Me.lblT6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT6.Location = New System.Drawing.Point(552, 393)
        Me.lblT6.Name = "lblT6"
        Me.lblT6.Size = New System.Drawing.Size(42, 13)
        Me.lblT6.TabIndex = 350
        Me.lblT6.Text = "Teploty"
        '
        'lblT7
        '
        Me.lblT7.AutoSize = True
        Me.lblT7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT7.Location = New System.Drawing.Point(552, 422)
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
        Me.Label30.Location = New System.Drawing.Point(67, 477)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(37, 13)
        Me.Label30.TabIndex = 353
        Me.Label30.Text = "VZ15"
        '
        'picVZ15
        '
        Me.picVZ15.BackColor = System.Drawing.Color.Transparent
        Me.picVZ15.BackgroundImage = CType(resources.GetObject("picVZ15.BackgroundImage"), System.Drawing.Image)
        Me.picVZ15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picVZ15.Image = CType(resources.GetObject("picVZ15.Image"), System.Drawing.Image)
        Me.picVZ15.Location = New System.Drawing.Point(105, 461)
        Me.picVZ15.Name = "picVZ15"
        Me.picVZ15.Size = New System.Drawing.Size(20, 20)
        Me.picVZ15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picVZ15.TabIndex = 352
        Me.picVZ15.TabStop = False
        '
        'picEtal5
        '
        Me.picEtal5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picEtal5.Image = CType(resources.GetObject("picEtal5.Image"), System.Drawing.Image)
        Me.picEtal5.Location = New System.Drawing.Point(435, 224)
        Me.picEtal5.Name = "picEtal5"
        Me.picEtal5.Size = New System.Drawing.Size(20, 20)
        Me.picEtal5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEtal5.TabIndex = 346
        Me.picEtal5.TabStop = False
        '
        'picK5
        '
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
        '
        'picK6
        '
        Me.picK6.BackColor = System.Drawing.Color.Transparent
        Me.picK6.BackgroundImage = CType(resources.GetObject("picK6.BackgroundImage"), System.Drawing.Image)
        Me.picK6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK6.Cursor = System.Windows.Forms.Cursors.Default
        Me.picK6.Image = CType(resources.GetObject("picK6.Image"), System.Drawing.Image)
        Me.picK6.Location = New System.Drawing.Point(168, 455)
        Me.picK6.Name = "picK6"
        Me.picK6.Size = New System.Drawing.Size(38, 38)
        Me.picK6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK6.TabIndex = 343
        Me.picK6.TabStop = False
        '
        'picK8
        '
        Me.picK8.BackColor = System.Drawing.Color.Transparent
        Me.picK8.BackgroundImage = CType(resources.GetObject("picK8.BackgroundImage"), System.Drawing.Image)
        Me.picK8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK8.Cursor = System.Windows.Forms.Cursors.Default
        Me.picK8.Image = CType(resources.GetObject("picK8.Image"), System.Drawing.Image)
        Me.picK8.Location = New System.Drawing.Point(165, 517)
        Me.picK8.Name = "picK8"
        Me.picK8.Size = New System.Drawing.Size(38, 38)
        Me.picK8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK8.TabIndex = 338
        Me.picK8.TabStop = False
        '
        'picK10
        '
        Me.picK10.BackColor = System.Drawing.Color.Transparent
        Me.picK10.BackgroundImage = CType(resources.GetObject("picK10.BackgroundImage"), System.Drawing.Image)
        Me.picK10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK10.Image = CType(resources.GetObject("picK10.Image"), System.Drawing.Image)
        Me.picK10.Location = New System.Drawing.Point(98, 240)
        Me.picK10.Name = "picK10"
        Me.picK10.Size = New System.Drawing.Size(20, 20)
        Me.picK10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK10.TabIndex = 336
        Me.picK10.TabStop = False
        '
        'picK19
        '
        Me.picK19.BackColor = System.Drawing.Color.Transparent
        Me.picK19.BackgroundImage = CType(resources.GetObject("picK19.BackgroundImage"), System.Drawing.Image)
        Me.picK19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK19.Image = CType(resources.GetObject("picK19.Image"), System.Drawing.Image)
        Me.picK19.Location = New System.Drawing.Point(626, 375)
        Me.picK19.Name = "picK19"
        Me.picK19.Size = New System.Drawing.Size(38, 38)
        Me.picK19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK19.TabIndex = 334
        Me.picK19.TabStop = False
        '
        'picK20
        '
        Me.picK20.BackColor = System.Drawing.Color.Transparent
        Me.picK20.BackgroundImage = CType(resources.GetObject("picK20.BackgroundImage"), System.Drawing.Image)
        Me.picK20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK20.Image = CType(resources.GetObject("picK20.Image"), System.Drawing.Image)
        Me.picK20.Location = New System.Drawing.Point(612, 420)
        Me.picK20.Name = "picK20"
        Me.picK20.Size = New System.Drawing.Size(20, 20)
        Me.picK20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK20.TabIndex = 332
        Me.picK20.TabStop = False
        '
        'picK23
        '
        Me.picK23.BackColor = System.Drawing.Color.Transparent
        Me.picK23.BackgroundImage = CType(resources.GetObject("picK23.BackgroundImage"), System.Drawing.Image)
        Me.picK23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK23.Image = CType(resources.GetObject("picK23.Image"), System.Drawing.Image)
        Me.picK23.Location = New System.Drawing.Point(889, 191)
        Me.picK23.Name = "picK23"
        Me.picK23.Size = New System.Drawing.Size(32, 32)
        Me.picK23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK23.TabIndex = 330
        Me.picK23.TabStop = False
        '
        'picK25
        '
        Me.picK25.BackColor = System.Drawing.Color.Transparent
        Me.picK25.BackgroundImage = CType(resources.GetObject("picK25.BackgroundImage"), System.Drawing.Image)
        Me.picK25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK25.Image = CType(resources.GetObject("picK25.Image"), System.Drawing.Image)
        Me.picK25.Location = New System.Drawing.Point(780, 149)
        Me.picK25.Name = "picK25"
        Me.picK25.Size = New System.Drawing.Size(20, 20)
        Me.picK25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK25.TabIndex = 328
        Me.picK25.TabStop = False
        '
        'picK7
        '
        Me.picK7.BackColor = System.Drawing.Color.Transparent
        Me.picK7.BackgroundImage = CType(resources.GetObject("picK7.BackgroundImage"), System.Drawing.Image)
        Me.picK7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK7.Cursor = System.Windows.Forms.Cursors.Default
        Me.picK7.Image = CType(resources.GetObject("picK7.Image"), System.Drawing.Image)
        Me.picK7.Location = New System.Drawing.Point(264, 516)
        Me.picK7.Name = "picK7"
        Me.picK7.Size = New System.Drawing.Size(38, 38)
        Me.picK7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK7.TabIndex = 327
        Me.picK7.TabStop = False
        '
        'picCe7
        '
        Me.picCe7.BackgroundImage = CType(resources.GetObject("picCe7.BackgroundImage"), System.Drawing.Image)
        Me.picCe7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCe7.Image = CType(resources.GetObject("picCe7.Image"), System.Drawing.Image)
        Me.picCe7.Location = New System.Drawing.Point(395, 380)
        Me.picCe7.Name = "picCe7"
        Me.picCe7.Size = New System.Drawing.Size(20, 20)
        Me.picCe7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe7.TabIndex = 324
        Me.picCe7.TabStop = False
        '
        'picCe6
        '
        Me.picCe6.BackgroundImage = CType(resources.GetObject("picCe6.BackgroundImage"), System.Drawing.Image)
        Me.picCe6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCe6.Image = CType(resources.GetObject("picCe6.Image"), System.Drawing.Image)
        Me.picCe6.Location = New System.Drawing.Point(344, 551)
        Me.picCe6.Name = "picCe6"
        Me.picCe6.Size = New System.Drawing.Size(20, 20)
        Me.picCe6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe6.TabIndex = 323
        Me.picCe6.TabStop = False
        '
        'picVRZ1
        '
        Me.picVRZ1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picVRZ1.Image = CType(resources.GetObject("picVRZ1.Image"), System.Drawing.Image)
        Me.picVRZ1.Location = New System.Drawing.Point(466, 352)
        Me.picVRZ1.Name = "picVRZ1"
        Me.picVRZ1.Size = New System.Drawing.Size(20, 20)
        Me.picVRZ1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picVRZ1.TabIndex = 304
        Me.picVRZ1.TabStop = False
        '
        'picK15
        '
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
        '
        'picCe4
        '
        Me.picCe4.BackgroundImage = CType(resources.GetObject("picCe4.BackgroundImage"), System.Drawing.Image)
        Me.picCe4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCe4.Image = CType(resources.GetObject("picCe4.Image"), System.Drawing.Image)
        Me.picCe4.Location = New System.Drawing.Point(391, 423)
        Me.picCe4.Name = "picCe4"
        Me.picCe4.Size = New System.Drawing.Size(25, 25)
        Me.picCe4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe4.TabIndex = 300
        Me.picCe4.TabStop = False
        '
        'picCe3
        '
        Me.picCe3.BackgroundImage = CType(resources.GetObject("picCe3.BackgroundImage"), System.Drawing.Image)
        Me.picCe3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCe3.Image = CType(resources.GetObject("picCe3.Image"), System.Drawing.Image)
        Me.picCe3.Location = New System.Drawing.Point(434, 451)
        Me.picCe3.Name = "picCe3"
        Me.picCe3.Size = New System.Drawing.Size(30, 30)
        Me.picCe3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe3.TabIndex = 299
        Me.picCe3.TabStop = False
        '
        'picCe2
        '
        Me.picCe2.BackgroundImage = CType(resources.GetObject("picCe2.BackgroundImage"), System.Drawing.Image)
        Me.picCe2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCe2.Image = CType(resources.GetObject("picCe2.Image"), System.Drawing.Image)
        Me.picCe2.Location = New System.Drawing.Point(383, 480)
        Me.picCe2.Name = "picCe2"
        Me.picCe2.Size = New System.Drawing.Size(36, 36)
        Me.picCe2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe2.TabIndex = 298
        Me.picCe2.TabStop = False
        '
        'picCe5
        '
        Me.picCe5.BackgroundImage = CType(resources.GetObject("picCe5.BackgroundImage"), System.Drawing.Image)
        Me.picCe5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCe5.Image = CType(resources.GetObject("picCe5.Image"), System.Drawing.Image)
        Me.picCe5.Location = New System.Drawing.Point(442, 403)
        Me.picCe5.Name = "picCe5"
        Me.picCe5.Size = New System.Drawing.Size(20, 20)
        Me.picCe5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe5.TabIndex = 295
        Me.picCe5.TabStop = False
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
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(232, 309)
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
        Me.PictureBox12.Location = New System.Drawing.Point(164, 309)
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
        Me.PictureBox8.Location = New System.Drawing.Point(299, 310)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 228
        Me.PictureBox8.TabStop = False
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
        'picK14
        '
        Me.picK14.BackColor = System.Drawing.Color.Transparent
        Me.picK14.BackgroundImage = CType(resources.GetObject("picK14.BackgroundImage"), System.Drawing.Image)
        Me.picK14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK14.Image = CType(resources.GetObject("picK14.Image"), System.Drawing.Image)
        Me.picK14.Location = New System.Drawing.Point(56, 420)
        Me.picK14.Name = "picK14"
        Me.picK14.Size = New System.Drawing.Size(20, 20)
        Me.picK14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK14.TabIndex = 226
        Me.picK14.TabStop = False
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
        'picK29
        '
        Me.picK29.BackColor = System.Drawing.Color.Transparent
        Me.picK29.BackgroundImage = CType(resources.GetObject("picK29.BackgroundImage"), System.Drawing.Image)
        Me.picK29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK29.Image = CType(resources.GetObject("picK29.Image"), System.Drawing.Image)
        Me.picK29.Location = New System.Drawing.Point(589, 250)
        Me.picK29.Name = "picK29"
        Me.picK29.Size = New System.Drawing.Size(28, 28)
        Me.picK29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK29.TabIndex = 217
        Me.picK29.TabStop = False
        '
        'picEtal3
        '
        Me.picEtal3.BackColor = System.Drawing.Color.Transparent
        Me.picEtal3.BackgroundImage = My.Resources.Resources.KOHUTPNE
        Me.picEtal3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picEtal3.Image = CType(resources.GetObject("picEtal3.Image"), System.Drawing.Image)
        Me.picEtal3.Location = New System.Drawing.Point(690, 225)
        Me.picEtal3.Name = "picEtal3"
        Me.picEtal3.Size = New System.Drawing.Size(26, 26)
        Me.picEtal3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEtal3.TabIndex = 216
        Me.picEtal3.TabStop = False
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
        'picK28
        '
        Me.picK28.BackColor = System.Drawing.Color.Transparent
        Me.picK28.BackgroundImage = CType(resources.GetObject("picK28.BackgroundImage"), System.Drawing.Image)
        Me.picK28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK28.Image = CType(resources.GetObject("picK28.Image"), System.Drawing.Image)
        Me.picK28.Location = New System.Drawing.Point(715, 149)
        Me.picK28.Name = "picK28"
        Me.picK28.Size = New System.Drawing.Size(20, 20)
        Me.picK28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK28.TabIndex = 212
        Me.picK28.TabStop = False
        '
        'picK27
        '
        Me.picK27.BackColor = System.Drawing.Color.Transparent
        Me.picK27.BackgroundImage = CType(resources.GetObject("picK27.BackgroundImage"), System.Drawing.Image)
        Me.picK27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK27.Image = CType(resources.GetObject("picK27.Image"), System.Drawing.Image)
        Me.picK27.Location = New System.Drawing.Point(687, 101)
        Me.picK27.Name = "picK27"
        Me.picK27.Size = New System.Drawing.Size(32, 32)
        Me.picK27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK27.TabIndex = 211
        Me.picK27.TabStop = False
        '
        'picK26
        '
        Me.picK26.BackColor = System.Drawing.Color.Transparent
        Me.picK26.BackgroundImage = CType(resources.GetObject("picK26.BackgroundImage"), System.Drawing.Image)
        Me.picK26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK26.Image = CType(resources.GetObject("picK26.Image"), System.Drawing.Image)
        Me.picK26.Location = New System.Drawing.Point(688, 256)
        Me.picK26.Name = "picK26"
        Me.picK26.Size = New System.Drawing.Size(32, 32)
        Me.picK26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK26.TabIndex = 210
        Me.picK26.TabStop = False
        '
        'picK24
        '
        Me.picK24.BackColor = System.Drawing.Color.Transparent
        Me.picK24.BackgroundImage = CType(resources.GetObject("picK24.BackgroundImage"), System.Drawing.Image)
        Me.picK24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK24.Image = CType(resources.GetObject("picK24.Image"), System.Drawing.Image)
        Me.picK24.Location = New System.Drawing.Point(792, 101)
        Me.picK24.Name = "picK24"
        Me.picK24.Size = New System.Drawing.Size(38, 38)
        Me.picK24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK24.TabIndex = 209
        Me.picK24.TabStop = False
        '
        'picK21
        '
        Me.picK21.BackColor = System.Drawing.Color.Transparent
        Me.picK21.BackgroundImage = CType(resources.GetObject("picK21.BackgroundImage"), System.Drawing.Image)
        Me.picK21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK21.Cursor = System.Windows.Forms.Cursors.Default
        Me.picK21.Image = CType(resources.GetObject("picK21.Image"), System.Drawing.Image)
        Me.picK21.Location = New System.Drawing.Point(792, 275)
        Me.picK21.Name = "picK21"
        Me.picK21.Size = New System.Drawing.Size(38, 38)
        Me.picK21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK21.TabIndex = 207
        Me.picK21.TabStop = False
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
        'picK32
        '
        Me.picK32.BackColor = System.Drawing.Color.Transparent
        Me.picK32.BackgroundImage = CType(resources.GetObject("picK32.BackgroundImage"), System.Drawing.Image)
        Me.picK32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK32.Image = CType(resources.GetObject("picK32.Image"), System.Drawing.Image)
        Me.picK32.Location = New System.Drawing.Point(435, 254)
        Me.picK32.Name = "picK32"
        Me.picK32.Size = New System.Drawing.Size(20, 20)
        Me.picK32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK32.TabIndex = 200
        Me.picK32.TabStop = False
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
        'picEtal1
        '
        Me.picEtal1.BackColor = System.Drawing.Color.Transparent
        Me.picEtal1.BackgroundImage = My.Resources.Resources.KOHUTPNE
        Me.picEtal1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picEtal1.Image = CType(resources.GetObject("picEtal1.Image"), System.Drawing.Image)
        Me.picEtal1.Location = New System.Drawing.Point(212, 454)
        Me.picEtal1.Name = "picEtal1"
        Me.picEtal1.Size = New System.Drawing.Size(38, 38)
        Me.picEtal1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEtal1.TabIndex = 198
        Me.picEtal1.TabStop = False
        '
        'picK22
        '
        Me.picK22.BackColor = System.Drawing.Color.Transparent
        Me.picK22.BackgroundImage = CType(resources.GetObject("picK22.BackgroundImage"), System.Drawing.Image)
        Me.picK22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK22.Image = CType(resources.GetObject("picK22.Image"), System.Drawing.Image)
        Me.picK22.Location = New System.Drawing.Point(844, 189)
        Me.picK22.Name = "picK22"
        Me.picK22.Size = New System.Drawing.Size(35, 35)
        Me.picK22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK22.TabIndex = 196
        Me.picK22.TabStop = False
        '
        'picK18
        '
        Me.picK18.BackColor = System.Drawing.Color.Transparent
        Me.picK18.BackgroundImage = CType(resources.GetObject("picK18.BackgroundImage"), System.Drawing.Image)
        Me.picK18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK18.Image = CType(resources.GetObject("picK18.Image"), System.Drawing.Image)
        Me.picK18.Location = New System.Drawing.Point(415, 308)
        Me.picK18.Name = "picK18"
        Me.picK18.Size = New System.Drawing.Size(38, 38)
        Me.picK18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK18.TabIndex = 191
        Me.picK18.TabStop = False
        '
        'picK13
        '
        Me.picK13.BackColor = System.Drawing.Color.Transparent
        Me.picK13.BackgroundImage = CType(resources.GetObject("picK13.BackgroundImage"), System.Drawing.Image)
        Me.picK13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK13.Image = CType(resources.GetObject("picK13.Image"), System.Drawing.Image)
        Me.picK13.Location = New System.Drawing.Point(74, 272)
        Me.picK13.Name = "picK13"
        Me.picK13.Size = New System.Drawing.Size(20, 20)
        Me.picK13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK13.TabIndex = 181
        Me.picK13.TabStop = False
        '
        'picK12
        '
        Me.picK12.BackColor = System.Drawing.Color.Transparent
        Me.picK12.BackgroundImage = CType(resources.GetObject("picK12.BackgroundImage"), System.Drawing.Image)
        Me.picK12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK12.Image = CType(resources.GetObject("picK12.Image"), System.Drawing.Image)
        Me.picK12.Location = New System.Drawing.Point(94, 355)
        Me.picK12.Name = "picK12"
        Me.picK12.Size = New System.Drawing.Size(20, 20)
        Me.picK12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK12.TabIndex = 179
        Me.picK12.TabStop = False
        '
        'picRV4
        '
        Me.picRV4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picRV4.Image = CType(resources.GetObject("picRV4.Image"), System.Drawing.Image)
        Me.picRV4.Location = New System.Drawing.Point(435, 114)
        Me.picRV4.Name = "picRV4"
        Me.picRV4.Size = New System.Drawing.Size(18, 18)
        Me.picRV4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRV4.TabIndex = 145
        Me.picRV4.TabStop = False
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
        'picRV2
        '
        Me.picRV2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picRV2.Image = CType(resources.GetObject("picRV2.Image"), System.Drawing.Image)
        Me.picRV2.Location = New System.Drawing.Point(690, 176)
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
        Me.picEtal2.Location = New System.Drawing.Point(210, 516)
        Me.picEtal2.Name = "picEtal2"
        Me.picEtal2.Size = New System.Drawing.Size(38, 38)
        Me.picEtal2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEtal2.TabIndex = 161
        Me.picEtal2.TabStop = False
        '
        'picEtal4
        '
        Me.picEtal4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picEtal4.Image = CType(resources.GetObject("picEtal4.Image"), System.Drawing.Image)
        Me.picEtal4.Location = New System.Drawing.Point(592, 212)
        Me.picEtal4.Name = "picEtal4"
        Me.picEtal4.Size = New System.Drawing.Size(24, 24)
        Me.picEtal4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEtal4.TabIndex = 160
        Me.picEtal4.TabStop = False
        '
        'picK11
        '
        Me.picK11.BackColor = System.Drawing.Color.Transparent
        Me.picK11.BackgroundImage = CType(resources.GetObject("picK11.BackgroundImage"), System.Drawing.Image)
        Me.picK11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK11.Image = CType(resources.GetObject("picK11.Image"), System.Drawing.Image)
        Me.picK11.Location = New System.Drawing.Point(36, 307)
        Me.picK11.Name = "picK11"
        Me.picK11.Size = New System.Drawing.Size(38, 38)
        Me.picK11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK11.TabIndex = 158
        Me.picK11.TabStop = False
        '
        'picRV1
        '
        Me.picRV1.BackColor = System.Drawing.Color.Transparent
        Me.picRV1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picRV1.Image = CType(resources.GetObject("picRV1.Image"), System.Drawing.Image)
        Me.picRV1.Location = New System.Drawing.Point(795, 191)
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
        Me.picCe1.Location = New System.Drawing.Point(426, 519)
        Me.picCe1.Name = "picCe1"
        Me.picCe1.Size = New System.Drawing.Size(36, 36)
        Me.picCe1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe1.TabIndex = 116
        Me.picCe1.TabStop = False
        '
        'lblExeption
        '
        Me.lblExeption.AutoSize = True
        Me.lblExeption.BackColor = System.Drawing.Color.LightPink
        Me.lblExeption.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblExeption.ForeColor = System.Drawing.Color.Black
        Me.lblExeption.Location = New System.Drawing.Point(577, 19)
        Me.lblExeption.Name = "lblExeption"
        Me.lblExeption.Size = New System.Drawing.Size(68, 16)
        Me.lblExeption.TabIndex = 463
        Me.lblExeption.Text = "Exeption"
        Me.lblExeption.Visible = False
        '
        'UserControl1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblExeption)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.picVZ15)
        Me.Controls.Add(Me.lblT7)
        Me.Controls.Add(Me.lblT6)
        Me.Controls.Add(Me.Label29)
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

    End Sub

End Class
End Namespace
