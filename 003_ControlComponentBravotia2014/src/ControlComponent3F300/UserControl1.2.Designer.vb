Namespace ControlComponent3F300
Partial Class UserControl1
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControl1))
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
        Me.Label15.Location = New System.Drawing.Point(52, 257)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 13)
        Me.Label15.TabIndex = 189
        Me.Label15.Text = "VL4"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(462, 544)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(22, 11)
        Me.Label16.TabIndex = 190
        Me.Label16.Text = "P1"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(147, 292)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(30, 13)
        Me.Label21.TabIndex = 195
        Me.Label21.Text = "VP5"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(857, 138)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(33, 13)
        Me.Label22.TabIndex = 197
        Me.Label22.Text = "VI12"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(339, 283)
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
        Me.Label23.Location = New System.Drawing.Point(459, 258)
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
        Me.Label28.Location = New System.Drawing.Point(836, 283)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(33, 13)
        Me.Label28.TabIndex = 208
        Me.Label28.Text = "VI11"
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
        Me.Label36.Location = New System.Drawing.Point(461, 165)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(33, 13)
        Me.Label36.TabIndex = 241
        Me.Label36.Text = "VI42"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label38.Location = New System.Drawing.Point(554, 256)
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
        Me.Label40.Location = New System.Drawing.Point(716, 133)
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
        Me.Label42.Location = New System.Drawing.Point(723, 108)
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
        Me.Label43.Location = New System.Drawing.Point(722, 231)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(18, 13)
        Me.Label43.TabIndex = 248
        Me.Label43.Text = "I2"
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label44.Location = New System.Drawing.Point(229, 437)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(25, 11)
        Me.Label44.TabIndex = 249
        Me.Label44.Text = "I11"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label45.Location = New System.Drawing.Point(568, 219)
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
        Me.Label46.Location = New System.Drawing.Point(459, 232)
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
        Me.Label49.Location = New System.Drawing.Point(990, 65)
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
        Me.Label50.Location = New System.Drawing.Point(1064, 46)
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
        Me.Label51.Location = New System.Drawing.Point(839, 108)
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
        Me.Label52.Location = New System.Drawing.Point(726, 268)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(33, 13)
        Me.Label52.TabIndex = 257
        Me.Label52.Text = "VI21"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(655, 183)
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
        Me.Label57.Location = New System.Drawing.Point(641, 205)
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
        Me.Label58.Location = New System.Drawing.Point(182, 491)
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
        Me.Label59.Location = New System.Drawing.Point(210, 415)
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
        Me.Label60.Location = New System.Drawing.Point(545, 188)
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
        Me.Button10.Location = New System.Drawing.Point(882, 81)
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
        Me.lblT2.Location = New System.Drawing.Point(493, 7)
        Me.lblT2.Name = "lblT2"
        Me.lblT2.Size = New System.Drawing.Size(42, 13)
        Me.lblT2.TabIndex = 277
        Me.lblT2.Text = "Teploty"
        '
        'lblT1
        '
        Me.lblT1.AutoSize = True
        Me.lblT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT1.Location = New System.Drawing.Point(457, 303)
        Me.lblT1.Name = "lblT1"
        Me.lblT1.Size = New System.Drawing.Size(42, 13)
        Me.lblT1.TabIndex = 276
        Me.lblT1.Text = "Teploty"
        '
        'lblT3
        '
        Me.lblT3.AutoSize = True
        Me.lblT3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT3.Location = New System.Drawing.Point(893, 11)
        Me.lblT3.Name = "lblT3"
        Me.lblT3.Size = New System.Drawing.Size(42, 13)
        Me.lblT3.TabIndex = 275
        Me.lblT3.Text = "Teploty"
        '
        'lblT0
        '
        Me.lblT0.AutoSize = True
        Me.lblT0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT0.Location = New System.Drawing.Point(17, 292)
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
        Me.Label61.Location = New System.Drawing.Point(20, 273)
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
        'GaugeKl1
        '
        Me.GaugeKl1.BackColor = System.Drawing.Color.Transparent
        Me.GaugeKl1.BackColorG = System.Drawing.Color.Black
        Me.GaugeKl1.ForeColorG = System.Drawing.Color.Teal
        Me.GaugeKl1.Horizontal = True
        Me.GaugeKl1.Location = New System.Drawing.Point(962, 50)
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
        Me.lblt4.Location = New System.Drawing.Point(452, 75)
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
        Me.Label14.Location = New System.Drawing.Point(520, 83)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(18, 9)
        Me.Label14.TabIndex = 292
        Me.Label14.Text = "D/A"
        Me.Label14.Visible = False
        '
        'lblT5
        '
        Me.lblT5.AutoSize = True
        Me.lblT5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT5.Location = New System.Drawing.Point(911, 124)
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
        Me.Label70.Size = New System.Drawing.Size(63, 13)
        Me.Label70.TabIndex = 294
        Me.Label70.Text = "Fuzhou 300"
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Open Sans", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label71.Location = New System.Drawing.Point(462, 417)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(24, 12)
        Me.Label71.TabIndex = 296
        Me.Label71.Text = "P5"
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label72.Location = New System.Drawing.Point(366, 509)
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
        Me.Label73.Location = New System.Drawing.Point(39, 461)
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
        Me.Label74.Location = New System.Drawing.Point(118, 396)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(30, 13)
        Me.Label74.TabIndex = 303
        Me.Label74.Text = "VZ7"
        '
        'GaugeIndicator6
        '
        Me.GaugeIndicator6.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicator6.BackColorG = System.Drawing.Color.Teal
        Me.GaugeIndicator6.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GaugeIndicator6.Horizontal = True
        Me.GaugeIndicator6.Location = New System.Drawing.Point(453, 341)
        Me.GaugeIndicator6.Name = "GaugeIndicator6"
        Me.GaugeIndicator6.Size = New System.Drawing.Size(46, 11)
        Me.GaugeIndicator6.TabIndex = 305
        Me.GaugeIndicator6.Value = 10
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(462, 475)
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
        Me.Label18.Location = New System.Drawing.Point(366, 442)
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
        Me.Label10.Location = New System.Drawing.Point(417, 291)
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
        Me.GaugeIndicatorP4.Location = New System.Drawing.Point(377, 412)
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
        Me.Label20.Location = New System.Drawing.Point(496, 532)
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
        Me.Label24.Location = New System.Drawing.Point(496, 491)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(42, 16)
        Me.Label24.TabIndex = 311
        Me.Label24.Text = "Error"
        Me.Label24.Visible = False
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(835, 395)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(114, 17)
        Me.CheckBox4.TabIndex = 312
        Me.CheckBox4.Text = "Logovat command"
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.CheckBox4.Visible = False
        '
        'GaugeKl4
        '
        Me.GaugeKl4.BackColor = System.Drawing.Color.Transparent
        Me.GaugeKl4.BackColorG = System.Drawing.Color.Black
        Me.GaugeKl4.ForeColorG = System.Drawing.Color.Teal
        Me.GaugeKl4.Horizontal = True
        Me.GaugeKl4.Location = New System.Drawing.Point(406, 79)
        Me.GaugeKl4.Name = "GaugeKl4"
        Me.GaugeKl4.Size = New System.Drawing.Size(30, 8)
        Me.GaugeKl4.TabIndex = 313
        Me.GaugeKl4.Value = 10
        '
        'GaugeIndicatorP2
        '
        Me.GaugeIndicatorP2.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicatorP2.BackColorG = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP2.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP2.Horizontal = True
        Me.GaugeIndicatorP2.Location = New System.Drawing.Point(372, 470)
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
        Me.GaugeIndicatorP3.Location = New System.Drawing.Point(426, 442)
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
        Me.GaugeIndicatorP5.Location = New System.Drawing.Point(428, 396)
        Me.GaugeIndicatorP5.Name = "GaugeIndicatorP5"
        Me.GaugeIndicatorP5.Size = New System.Drawing.Size(49, 11)
        Me.GaugeIndicatorP5.TabIndex = 316
        Me.GaugeIndicatorP5.Value = 10
        '
        'GaugeIndicatorP7
        '
        Me.GaugeIndicatorP7.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicatorP7.BackColorG = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP7.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP7.Horizontal = True
        Me.GaugeIndicatorP7.Location = New System.Drawing.Point(381, 371)
        Me.GaugeIndicatorP7.Name = "GaugeIndicatorP7"
        Me.GaugeIndicatorP7.Size = New System.Drawing.Size(49, 11)
        Me.GaugeIndicatorP7.TabIndex = 317
        Me.GaugeIndicatorP7.Value = 10
        '
        'Label34
        '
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
        '
        'Label75
        '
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
        '
        'Label76
        '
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
        '
        'Label77
        '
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
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Aqua
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(445, 188)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(90, 20)
        Me.Label78.TabIndex = 322
        Me.Label78.Text = "Etalon5"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label78.Visible = False
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label79.Location = New System.Drawing.Point(337, 535)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(22, 13)
        Me.Label79.TabIndex = 325
        Me.Label79.Text = "P6"
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label80.Location = New System.Drawing.Point(369, 394)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(22, 12)
        Me.Label80.TabIndex = 326
        Me.Label80.Text = "P7"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label81.Location = New System.Drawing.Point(766, 172)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(34, 13)
        Me.Label81.TabIndex = 329
        Me.Label81.Text = "VI1P"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))

    End Sub

End Class
End Namespace
