Namespace ControlComponent_Daldevo2015
Partial Class UserControl1
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControl1))
        '
        'Label44
        '
        Me.Label44.TabIndex = 249
        Me.Label44.Text = "I1"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label45.Location = New System.Drawing.Point(606, 286)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(18, 13)
        Me.Label45.TabIndex = 250
        Me.Label45.Text = "I3"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label48.Location = New System.Drawing.Point(1044, 257)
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
        Me.Label49.Location = New System.Drawing.Point(955, 116)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(35, 13)
        Me.Label49.TabIndex = 254
        Me.Label49.Text = "DIV1"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label52.Location = New System.Drawing.Point(790, 294)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(26, 13)
        Me.Label52.TabIndex = 257
        Me.Label52.Text = "VI2"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(791, 132)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(33, 15)
        Me.Label53.TabIndex = 258
        Me.Label53.Text = "VR2"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label54.Location = New System.Drawing.Point(601, 198)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(33, 15)
        Me.Label54.TabIndex = 259
        Me.Label54.Text = "VR3"
        '
        'lblVaha1
        '
        Me.lblVaha1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblVaha1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVaha1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVaha1.ForeColor = System.Drawing.Color.Yellow
        Me.lblVaha1.Location = New System.Drawing.Point(928, 235)
        Me.lblVaha1.Name = "lblVaha1"
        Me.lblVaha1.Size = New System.Drawing.Size(93, 25)
        Me.lblVaha1.TabIndex = 263
        Me.lblVaha1.Text = "100.000 kg"
        Me.lblVaha1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Aqua
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(591, 237)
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
        Me.Label58.Location = New System.Drawing.Point(790, 218)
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
        Me.Label59.Location = New System.Drawing.Point(683, 220)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(90, 20)
        Me.Label59.TabIndex = 264
        Me.Label59.Text = "Etalon1"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label59.Visible = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Teal
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Yellow
        Me.Button10.Location = New System.Drawing.Point(912, 74)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(53, 24)
        Me.Button10.TabIndex = 268
        Me.Button10.Text = "Test"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'lblT2
        '
        Me.lblT2.AutoSize = True
        Me.lblT2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT2.Location = New System.Drawing.Point(93, 208)
        Me.lblT2.Name = "lblT2"
        Me.lblT2.Size = New System.Drawing.Size(42, 13)
        Me.lblT2.TabIndex = 277
        Me.lblT2.Text = "Teploty"
        '
        'lblT1
        '
        Me.lblT1.AutoSize = True
        Me.lblT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT1.Location = New System.Drawing.Point(588, 369)
        Me.lblT1.Name = "lblT1"
        Me.lblT1.Size = New System.Drawing.Size(42, 13)
        Me.lblT1.TabIndex = 276
        Me.lblT1.Text = "Teploty"
        '
        'lblT3
        '
        Me.lblT3.AutoSize = True
        Me.lblT3.BackColor = System.Drawing.Color.NavajoWhite
        Me.lblT3.Location = New System.Drawing.Point(516, 208)
        Me.lblT3.Name = "lblT3"
        Me.lblT3.Size = New System.Drawing.Size(42, 13)
        Me.lblT3.TabIndex = 275
        Me.lblT3.Text = "Teploty"
        '
        'lblT0
        '
        Me.lblT0.AutoSize = True
        Me.lblT0.BackColor = System.Drawing.Color.NavajoWhite
        Me.lblT0.Location = New System.Drawing.Point(181, 319)
        Me.lblT0.Name = "lblT0"
        Me.lblT0.Size = New System.Drawing.Size(42, 13)
        Me.lblT0.TabIndex = 274
        Me.lblT0.Text = "20.9 °C"
        '
        'lblP1
        '
        Me.lblP1.AutoSize = True
        Me.lblP1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblP1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblP1.Location = New System.Drawing.Point(171, 379)
        Me.lblP1.Name = "lblP1"
        Me.lblP1.Size = New System.Drawing.Size(36, 19)
        Me.lblP1.TabIndex = 278
        Me.lblP1.Text = "Tlak1"
        Me.lblP1.UseCompatibleTextRendering = True
        '
        'lblP2
        '
        Me.lblP2.AutoSize = True
        Me.lblP2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblP2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblP2.Location = New System.Drawing.Point(588, 387)
        Me.lblP2.Name = "lblP2"
        Me.lblP2.Size = New System.Drawing.Size(42, 15)
        Me.lblP2.TabIndex = 279
        Me.lblP2.Text = "Tlak2"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label63.Location = New System.Drawing.Point(927, 145)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(34, 13)
        Me.Label63.TabIndex = 280
        Me.Label63.Text = "WT1"
        '
        'lblMaxVaha1
        '
        Me.lblMaxVaha1.AutoSize = True
        Me.lblMaxVaha1.BackColor = System.Drawing.Color.Transparent
        Me.lblMaxVaha1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMaxVaha1.ForeColor = System.Drawing.Color.Maroon
        Me.lblMaxVaha1.Location = New System.Drawing.Point(965, 174)
        Me.lblMaxVaha1.Name = "lblMaxVaha1"
        Me.lblMaxVaha1.Size = New System.Drawing.Size(25, 12)
        Me.lblMaxVaha1.TabIndex = 282
        Me.lblMaxVaha1.Text = "VI12"
        '
        'GaugeKl1
        '
        Me.GaugeKl1.BackColor = System.Drawing.Color.Transparent
        Me.GaugeKl1.BackColorG = System.Drawing.Color.Black
        Me.GaugeKl1.ForeColorG = System.Drawing.Color.Teal
        Me.GaugeKl1.Horizontal = True
        Me.GaugeKl1.Location = New System.Drawing.Point(933, 101)
        Me.GaugeKl1.Name = "GaugeKl1"
        Me.GaugeKl1.Size = New System.Drawing.Size(30, 8)
        Me.GaugeKl1.TabIndex = 285
        Me.GaugeKl1.Value = 10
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
        'lblP3
        '
        Me.lblP3.AutoSize = True
        Me.lblP3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblP3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblP3.Location = New System.Drawing.Point(98, 231)
        Me.lblP3.Name = "lblP3"
        Me.lblP3.Size = New System.Drawing.Size(42, 15)
        Me.lblP3.TabIndex = 289
        Me.lblP3.Text = "Tlak3"
        '
        'lblt4
        '
        Me.lblt4.AutoSize = True
        Me.lblt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblt4.Location = New System.Drawing.Point(866, 57)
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
        Me.Label14.Location = New System.Drawing.Point(175, 78)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(18, 9)
        Me.Label14.TabIndex = 292
        Me.Label14.Text = "D/A"
        '
        'lblT5
        '
        Me.lblT5.AutoSize = True
        Me.lblT5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT5.Location = New System.Drawing.Point(1048, 8)
        Me.lblT5.Name = "lblT5"
        Me.lblT5.Size = New System.Drawing.Size(42, 13)
        Me.lblT5.TabIndex = 293
        Me.lblT5.Text = "Teploty"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label70.Location = New System.Drawing.Point(617, 3)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(49, 13)
        Me.Label70.TabIndex = 294
        Me.Label70.Text = "Altavo"
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label72.Location = New System.Drawing.Point(357, 528)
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
        Me.Label73.Location = New System.Drawing.Point(240, 404)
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
        Me.Label74.Location = New System.Drawing.Point(244, 465)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(30, 13)
        Me.Label74.TabIndex = 303
        Me.Label74.Text = "VZ5"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(516, 321)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 13)
        Me.Label10.TabIndex = 308
        Me.Label10.Text = "VL12"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Red
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Yellow
        Me.Label20.Location = New System.Drawing.Point(480, 560)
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
        Me.Label24.Location = New System.Drawing.Point(425, 501)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(42, 16)
        Me.Label24.TabIndex = 311
        Me.Label24.Text = "Error"
        Me.Label24.Visible = False
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(835, 412)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(96, 17)
        Me.CheckBox4.TabIndex = 312
        Me.CheckBox4.Text = "Log. command"
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.CheckBox4.Visible = False
        '
        'GaugeIndicatorP2
        '
        Me.GaugeIndicatorP2.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicatorP2.BackColorG = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP2.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP2.Horizontal = True
        Me.GaugeIndicatorP2.Location = New System.Drawing.Point(371, 484)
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
        Me.GaugeIndicatorP3.Location = New System.Drawing.Point(275, 527)
        Me.GaugeIndicatorP3.Name = "GaugeIndicatorP3"
        Me.GaugeIndicatorP3.Size = New System.Drawing.Size(49, 11)
        Me.GaugeIndicatorP3.TabIndex = 315
        Me.GaugeIndicatorP3.Value = 10
        Me.GaugeIndicatorP3.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Red
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Yellow
        Me.Label34.Location = New System.Drawing.Point(280, 579)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(42, 16)
        Me.Label34.TabIndex = 318
        Me.Label34.Text = "Error"
        Me.Label34.Visible = False
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Red
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Yellow
        Me.Label76.Location = New System.Drawing.Point(493, 465)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(42, 16)
        Me.Label76.TabIndex = 320
        Me.Label76.Text = "Error"
        Me.Label76.Visible = False
        '
        'lblT6
        '
        Me.lblT6.AutoSize = True
        Me.lblT6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT6.Location = New System.Drawing.Point(536, 495)
        Me.lblT6.Name = "lblT6"
        Me.lblT6.Size = New System.Drawing.Size(42, 13)
        Me.lblT6.TabIndex = 350
        Me.lblT6.Text = "Teploty"
        '
        'lblT7
        '
        Me.lblT7.AutoSize = True
        Me.lblT7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT7.Location = New System.Drawing.Point(562, 556)
        Me.lblT7.Name = "lblT7"
        Me.lblT7.Size = New System.Drawing.Size(42, 13)
        Me.lblT7.TabIndex = 351
        Me.lblT7.Text = "Teploty"
        Me.lblT7.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox2.Location = New System.Drawing.Point(158, 91)
        Me.TextBox2.MaxLength = 5
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(43, 20)
        Me.TextBox2.TabIndex = 368
        Me.TextBox2.Text = "0"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(384, 320)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(36, 13)
        Me.Label18.TabIndex = 376
        Me.Label18.Text = "VL15"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(245, 385)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(30, 13)
        Me.Label11.TabIndex = 382
        Me.Label11.Text = "Gate"
        Me.Label11.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(301, 402)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(21, 13)
        Me.Label21.TabIndex = 383
        Me.Label21.Text = "HF"
        Me.Label21.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(280, 384)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(16, 13)
        Me.Label31.TabIndex = 385
        Me.Label31.Text = "---"
        Me.Label31.Visible = False
        '
        'lblStatRV1
        '
        Me.lblStatRV1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblStatRV1.Location = New System.Drawing.Point(748, 128)
        Me.lblStatRV1.Name = "lblStatRV1"
        Me.lblStatRV1.Size = New System.Drawing.Size(20, 13)
        Me.lblStatRV1.TabIndex = 386
        Me.lblStatRV1.Text = "--"
        Me.lblStatRV1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblStatRV1.Visible = False
        '
        'lblStatRV2
        '
        Me.lblStatRV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblStatRV2.Location = New System.Drawing.Point(848, 127)
        Me.lblStatRV2.Name = "lblStatRV2"
        Me.lblStatRV2.Size = New System.Drawing.Size(20, 13)
        Me.lblStatRV2.TabIndex = 387
        Me.lblStatRV2.Text = "--"
        Me.lblStatRV2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblStatRV2.Visible = False
        '
        'lblStatRV3
        '
        Me.lblStatRV3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblStatRV3.Location = New System.Drawing.Point(655, 145)
        Me.lblStatRV3.Name = "lblStatRV3"
        Me.lblStatRV3.Size = New System.Drawing.Size(20, 13)
        Me.lblStatRV3.TabIndex = 388
        Me.lblStatRV3.Text = "--"
        Me.lblStatRV3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblStatRV3.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label42.Location = New System.Drawing.Point(420, 431)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(39, 13)
        Me.Label42.TabIndex = 391
        Me.Label42.Text = "EVAC"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label51.Location = New System.Drawing.Point(39, 302)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(36, 13)
        Me.Label51.TabIndex = 412
        Me.Label51.Text = "VL21"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label55.Location = New System.Drawing.Point(543, 249)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(36, 13)
        Me.Label55.TabIndex = 413
        Me.Label55.Text = "VL22"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label60.Location = New System.Drawing.Point(115, 327)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(36, 13)
        Me.Label60.TabIndex = 414
        Me.Label60.Text = "VL28"
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label71.Location = New System.Drawing.Point(508, 390)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(40, 12)
        Me.Label71.TabIndex = 415
        Me.Label71.Text = "VV1"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label78.Location = New System.Drawing.Point(461, 323)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(30, 13)
        Me.Label78.TabIndex = 416
        Me.Label78.Text = "VV2"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(302, 384)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(22, 13)
        Me.Label9.TabIndex = 425
        Me.Label9.Text = "Ext"
        Me.Label9.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(330, 384)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(38, 13)
        Me.Label22.TabIndex = 426
        Me.Label22.Text = "Scope"
        Me.Label22.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(766, 274)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(44, 13)
        Me.Label32.TabIndex = 428
        Me.Label32.Text = "CasKoh"
        Me.Label32.Visible = False
        '
        'gaugeRV5
        '
        Me.gaugeRV5.BackColor = System.Drawing.Color.Transparent
        Me.gaugeRV5.BackColorG = System.Drawing.Color.Teal
        Me.gaugeRV5.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.gaugeRV5.Horizontal = True
        Me.gaugeRV5.Location = New System.Drawing.Point(28, 96)
        Me.gaugeRV5.Name = "gaugeRV5"
        Me.gaugeRV5.Size = New System.Drawing.Size(37, 11)
        Me.gaugeRV5.TabIndex = 429
        Me.gaugeRV5.Value = 10
        '
        'lblStatRV5
        '
        Me.lblStatRV5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblStatRV5.Location = New System.Drawing.Point(38, 75)
        Me.lblStatRV5.Name = "lblStatRV5"
        Me.lblStatRV5.Size = New System.Drawing.Size(20, 13)
        Me.lblStatRV5.TabIndex = 430
        Me.lblStatRV5.Text = "--"
        Me.lblStatRV5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.Location = New System.Drawing.Point(120, 466)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(30, 13)
        Me.Label23.TabIndex = 433
        Me.Label23.Text = "VZ9"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(30, 17)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(36, 13)
        Me.Label29.TabIndex = 434
        Me.Label29.Text = "Rez1"
        '
        'lblP4
        '
        Me.lblP4.AutoSize = True
        Me.lblP4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblP4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblP4.Location = New System.Drawing.Point(516, 229)
        Me.lblP4.Name = "lblP4"
        Me.lblP4.Size = New System.Drawing.Size(42, 15)
        Me.lblP4.TabIndex = 441
        Me.lblP4.Text = "Tlak4"
        '
        'GaugeKl2
        '
        Me.GaugeKl2.BackColor = System.Drawing.Color.Transparent
        Me.GaugeKl2.BackColorG = System.Drawing.Color.Black
        Me.GaugeKl2.ForeColorG = System.Drawing.Color.Teal
        Me.GaugeKl2.Horizontal = True
        Me.GaugeKl2.Location = New System.Drawing.Point(1090, 91)
        Me.GaugeKl2.Name = "GaugeKl2"
        Me.GaugeKl2.Size = New System.Drawing.Size(30, 8)
        Me.GaugeKl2.TabIndex = 442
        Me.GaugeKl2.Value = 10
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label40.Location = New System.Drawing.Point(1109, 104)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(35, 13)
        Me.Label40.TabIndex = 443
        Me.Label40.Text = "DIV2"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Teal
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.Yellow
        Me.Button11.Location = New System.Drawing.Point(1074, 63)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(53, 24)
        Me.Button11.TabIndex = 444
        Me.Button11.Text = "Test"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.picK32)
        Me.GroupBox3.Controls.Add(Me.picK31)
        Me.GroupBox3.Controls.Add(Me.picK30)
        Me.GroupBox3.Controls.Add(Me.picK29)
        Me.GroupBox3.Controls.Add(Me.lblStatRV5)
        Me.GroupBox3.Controls.Add(Me.lblValRV5)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.TextBox2)
        Me.GroupBox3.Controls.Add(Me.GaugeIndicator5)
        Me.GroupBox3.Controls.Add(Me.gaugeRV5)
        Me.GroupBox3.Controls.Add(Me.GaugeIndicator8)
        Me.GroupBox3.Controls.Add(Me.ShapeContainer2)
        Me.GroupBox3.Location = New System.Drawing.Point(323, 28)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(210, 121)
        Me.GroupBox3.TabIndex = 445
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Rezervy"
        Me.GroupBox3.Visible = False
        '
        'picK32
        '
        Me.picK32.BackColor = System.Drawing.Color.Transparent
        Me.picK32.BackgroundImage = CType(resources.GetObject("picK32.BackgroundImage"), System.Drawing.Image)
        Me.picK32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK32.Image = CType(resources.GetObject("picK32.Image"), System.Drawing.Image)
        Me.picK32.Location = New System.Drawing.Point(152, 43)
        Me.picK32.Name = "picK32"
        Me.picK32.Size = New System.Drawing.Size(20, 20)
        Me.picK32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK32.TabIndex = 473
        Me.picK32.TabStop = False
        '
        'picK31
        '
        Me.picK31.BackColor = System.Drawing.Color.Transparent
        Me.picK31.BackgroundImage = CType(resources.GetObject("picK31.BackgroundImage"), System.Drawing.Image)
        Me.picK31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK31.Image = CType(resources.GetObject("picK31.Image"), System.Drawing.Image)
        Me.picK31.Location = New System.Drawing.Point(120, 41)
        Me.picK31.Name = "picK31"
        Me.picK31.Size = New System.Drawing.Size(20, 20)
        Me.picK31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK31.TabIndex = 383
        Me.picK31.TabStop = False
        '
        'picK30
        '
        Me.picK30.BackColor = System.Drawing.Color.Transparent
        Me.picK30.BackgroundImage = CType(resources.GetObject("picK30.BackgroundImage"), System.Drawing.Image)
        Me.picK30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK30.Image = CType(resources.GetObject("picK30.Image"), System.Drawing.Image)
        Me.picK30.Location = New System.Drawing.Point(83, 36)
        Me.picK30.Name = "picK30"
        Me.picK30.Size = New System.Drawing.Size(28, 28)
        Me.picK30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK30.TabIndex = 489
        Me.picK30.TabStop = False
        '
        'picK29
        '
        Me.picK29.BackColor = System.Drawing.Color.Transparent
        Me.picK29.BackgroundImage = CType(resources.GetObject("picK29.BackgroundImage"), System.Drawing.Image)
        Me.picK29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK29.Image = CType(resources.GetObject("picK29.Image"), System.Drawing.Image)
        Me.picK29.Location = New System.Drawing.Point(45, 34)
        Me.picK29.Name = "picK29"
        Me.picK29.Size = New System.Drawing.Size(28, 28)
        Me.picK29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK29.TabIndex = 488
        Me.picK29.TabStop = False
        '
        'lblValRV5
        '
        Me.lblValRV5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblValRV5.Location = New System.Drawing.Point(4, 94)
        Me.lblValRV5.Name = "lblValRV5"
        Me.lblValRV5.Size = New System.Drawing.Size(25, 13)
        Me.lblValRV5.TabIndex = 470
        Me.lblValRV5.Text = "0"
        Me.lblValRV5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GaugeIndicator5
        '
        Me.GaugeIndicator5.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicator5.BackColorG = System.Drawing.Color.Teal
        Me.GaugeIndicator5.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GaugeIndicator5.Horizontal = False
        Me.GaugeIndicator5.Location = New System.Drawing.Point(87, 66)
        Me.GaugeIndicator5.Name = "GaugeIndicator5"
        Me.GaugeIndicator5.Size = New System.Drawing.Size(11, 47)
        Me.GaugeIndicator5.TabIndex = 471
        Me.GaugeIndicator5.Value = 10
        '
        'GaugeIndicator8
        '
        Me.GaugeIndicator8.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicator8.BackColorG = System.Drawing.Color.Teal
        Me.GaugeIndicator8.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GaugeIndicator8.Horizontal = False
        Me.GaugeIndicator8.Location = New System.Drawing.Point(115, 66)
        Me.GaugeIndicator8.Name = "GaugeIndicator8"
        Me.GaugeIndicator8.Size = New System.Drawing.Size(11, 47)
        Me.GaugeIndicator8.TabIndex = 472
        Me.GaugeIndicator8.Value = 10
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape31})
        Me.ShapeContainer2.Size = New System.Drawing.Size(204, 102)
        Me.ShapeContainer2.TabIndex = 384
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape31
        '
        Me.LineShape31.BorderColor = System.Drawing.Color.Gray
        Me.LineShape31.BorderWidth = 7
        Me.LineShape31.Name = "LineShape31"
        Me.LineShape31.X1 = 22
        Me.LineShape31.X2 = 181
        Me.LineShape31.Y1 = 33
        Me.LineShape31.Y2 = 34
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label46.Location = New System.Drawing.Point(454, 479)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(22, 11)
        Me.Label46.TabIndex = 450
        Me.Label46.Text = "P3"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label41.Location = New System.Drawing.Point(410, 369)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(30, 13)
        Me.Label41.TabIndex = 448
        Me.Label41.Text = "VV3"
        '
        'lblValRV1
        '
        Me.lblValRV1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblValRV1.Location = New System.Drawing.Point(743, 194)
        Me.lblValRV1.Name = "lblValRV1"
        Me.lblValRV1.Size = New System.Drawing.Size(25, 13)
        Me.lblValRV1.TabIndex = 466
        Me.lblValRV1.Text = "0"
        Me.lblValRV1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblValRV2
        '
        Me.lblValRV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblValRV2.Location = New System.Drawing.Point(848, 196)
        Me.lblValRV2.Name = "lblValRV2"
        Me.lblValRV2.Size = New System.Drawing.Size(25, 13)
        Me.lblValRV2.TabIndex = 467
        Me.lblValRV2.Text = "0"
        Me.lblValRV2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblValRV3
        '
        Me.lblValRV3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblValRV3.Location = New System.Drawing.Point(653, 210)
        Me.lblValRV3.Name = "lblValRV3"
        Me.lblValRV3.Size = New System.Drawing.Size(25, 13)
        Me.lblValRV3.TabIndex = 468
        Me.lblValRV3.Text = "0"
        Me.lblValRV3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpinac
        '
        Me.lblUpinac.AutoSize = True
        Me.lblUpinac.BackColor = System.Drawing.Color.Red
        Me.lblUpinac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUpinac.ForeColor = System.Drawing.Color.Yellow
        Me.lblUpinac.Location = New System.Drawing.Point(424, 249)
        Me.lblUpinac.Name = "lblUpinac"
        Me.lblUpinac.Size = New System.Drawing.Size(66, 16)
        Me.lblUpinac.TabIndex = 471
        Me.lblUpinac.Text = " CLAMP "
        '
        'GaugeIndicatorP4
        '
        Me.GaugeIndicatorP4.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicatorP4.BackColorG = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP4.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP4.Horizontal = True
        Me.GaugeIndicatorP4.Location = New System.Drawing.Point(275, 543)
        Me.GaugeIndicatorP4.Name = "GaugeIndicatorP4"
        Me.GaugeIndicatorP4.Size = New System.Drawing.Size(49, 11)
        Me.GaugeIndicatorP4.TabIndex = 472
        Me.GaugeIndicatorP4.Value = 10
        Me.GaugeIndicatorP4.Visible = False
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label87.Location = New System.Drawing.Point(155, 319)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(20, 13)
        Me.Label87.TabIndex = 473
        Me.Label87.Text = "T1"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label88.Location = New System.Drawing.Point(143, 378)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(24, 19)
        Me.Label88.TabIndex = 474
        Me.Label88.Text = "Pr1"
        Me.Label88.UseCompatibleTextRendering = True
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label91.Location = New System.Drawing.Point(59, 207)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(20, 13)
        Me.Label91.TabIndex = 475
        Me.Label91.Text = "T3"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label94.Location = New System.Drawing.Point(490, 207)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(20, 13)
        Me.Label94.TabIndex = 476
        Me.Label94.Text = "T4"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label95.Location = New System.Drawing.Point(561, 369)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(20, 13)
        Me.Label95.TabIndex = 477
        Me.Label95.Text = "T2"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label96.Location = New System.Drawing.Point(844, 57)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(20, 13)
        Me.Label96.TabIndex = 478
        Me.Label96.Text = "T5"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label97.Location = New System.Drawing.Point(1021, 8)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(20, 13)
        Me.Label97.TabIndex = 479
        Me.Label97.Text = "T6"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label98.Location = New System.Drawing.Point(513, 495)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(20, 13)
        Me.Label98.TabIndex = 480
        Me.Label98.Text = "T7"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label99.Location = New System.Drawing.Point(558, 386)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(24, 19)
        Me.Label99.TabIndex = 481
        Me.Label99.Text = "Pr2"
        Me.Label99.UseCompatibleTextRendering = True
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label100.Location = New System.Drawing.Point(54, 231)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(24, 19)
        Me.Label100.TabIndex = 482
        Me.Label100.Text = "Pr3"
        Me.Label100.UseCompatibleTextRendering = True
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label101.Location = New System.Drawing.Point(488, 227)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(24, 19)
        Me.Label101.TabIndex = 483
        Me.Label101.Text = "Pr4"
        Me.Label101.UseCompatibleTextRendering = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label47.Location = New System.Drawing.Point(45, 399)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(30, 13)
        Me.Label47.TabIndex = 484
        Me.Label47.Text = "VZ8"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(396, 218)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(49, 16)
        Me.Label56.TabIndex = 487
        Me.Label56.Text = "Cover"
        Me.Label56.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(536, 550)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 13)
        Me.Label17.TabIndex = 488
        Me.Label17.Text = "T8"
        Me.Label17.Visible = False
        '
        'gaugeVaha2
        '
        Me.gaugeVaha2.BackColor = System.Drawing.Color.Transparent
        Me.gaugeVaha2.BackColorG = System.Drawing.Color.Black
        Me.gaugeVaha2.ForeColorG = System.Drawing.Color.RoyalBlue
        Me.gaugeVaha2.Horizontal = False
    End Sub

End Class
End Namespace
