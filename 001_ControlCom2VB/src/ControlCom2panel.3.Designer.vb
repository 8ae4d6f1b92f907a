<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlCom2panel
    Inherits System.Windows.Forms.UserControl

    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ControlCom2panel))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.Label4 = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.GaugeIndicator1 = New GaugeInd.GaugeIndicator
        Me.lblIndikCom = New System.Windows.Forms.Label
        Me.picCe1 = New System.Windows.Forms.PictureBox
        Me.GaugeIndicatorP1 = New GaugeInd.GaugeIndicator
        Me.lblChyba = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.picRV4 = New System.Windows.Forms.PictureBox
        Me.GaugeIndicator2 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicator3 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicator4 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicator5 = New GaugeInd.GaugeIndicator
        Me.LblTnazov = New System.Windows.Forms.Label
        Me.lblT0 = New System.Windows.Forms.Label
        Me.lblT3 = New System.Windows.Forms.Label
        Me.lblT1 = New System.Windows.Forms.Label
        Me.lblT2 = New System.Windows.Forms.Label
        Me.lblRV1 = New System.Windows.Forms.Label
        Me.lblRV2 = New System.Windows.Forms.Label
        Me.lblRV3 = New System.Windows.Forms.Label
        Me.lblRV4 = New System.Windows.Forms.Label
        Me.lblRV5 = New System.Windows.Forms.Label
        Me.picK1 = New System.Windows.Forms.PictureBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label26 = New System.Windows.Forms.Label
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.lblIndikComR = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblK15 = New System.Windows.Forms.Label
        Me.lblK14 = New System.Windows.Forms.Label
        Me.lblK13 = New System.Windows.Forms.Label
        Me.lblK12 = New System.Windows.Forms.Label
        Me.lblK11 = New System.Windows.Forms.Label
        Me.lblK10 = New System.Windows.Forms.Label
        Me.lblK9 = New System.Windows.Forms.Label
        Me.lblK8 = New System.Windows.Forms.Label
        Me.lblK7 = New System.Windows.Forms.Label
        Me.lblK6 = New System.Windows.Forms.Label
        Me.lblK5 = New System.Windows.Forms.Label
        Me.lblK4 = New System.Windows.Forms.Label
        Me.lblK3 = New System.Windows.Forms.Label
        Me.lblK2 = New System.Windows.Forms.Label
        Me.lblK1 = New System.Windows.Forms.Label
        Me.lblK0 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.GaugeVaha2 = New GaugeInd.GaugeIndicator
        Me.GaugeVaha1 = New GaugeInd.GaugeIndicator
        Me.picCe2 = New System.Windows.Forms.PictureBox
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.picEt4 = New System.Windows.Forms.PictureBox
        Me.picK5 = New System.Windows.Forms.PictureBox
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.picRV3 = New System.Windows.Forms.PictureBox
        Me.picEt3 = New System.Windows.Forms.PictureBox
        Me.picRV2 = New System.Windows.Forms.PictureBox
        Me.picRV1 = New System.Windows.Forms.PictureBox
        Me.picRV5 = New System.Windows.Forms.PictureBox
        Me.LineShape22 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape20 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape2 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.picEt2 = New System.Windows.Forms.PictureBox
        Me.picEt1 = New System.Windows.Forms.PictureBox
        Me.picEt5 = New System.Windows.Forms.PictureBox
        Me.picK4 = New System.Windows.Forms.PictureBox
        Me.picK3 = New System.Windows.Forms.PictureBox
        Me.picK2 = New System.Windows.Forms.PictureBox
        Me.picK14 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape24 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape23 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape21 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.picK6 = New System.Windows.Forms.PictureBox
        Me.LineShape26 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape25 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.picK7 = New System.Windows.Forms.PictureBox
        Me.LineShape27 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape4 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape3 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape29 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape28 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.picK11 = New System.Windows.Forms.PictureBox
        Me.picK10 = New System.Windows.Forms.PictureBox
        Me.lblVaha2 = New System.Windows.Forms.Label
        Me.lblVaha1 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.LineShape31 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape30 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape32 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.LineShape33 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button12 = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Button13 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(439, 375)
        Me.ListBox1.Size = New System.Drawing.Size(155, 199)
        Me.ListBox1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 141)
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.Text = "Label1"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Size = New System.Drawing.Size(1022, 574)
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1, Me.RectangleShape2, Me.LineShape3, Me.LineShape4, Me.OvalShape1, Me.LineShape8, Me.LineShape7, Me.LineShape6, Me.LineShape9, Me.LineShape10, Me.LineShape11, Me.LineShape12, Me.LineShape22, Me.LineShape20, Me.LineShape19, Me.LineShape18, Me.LineShape17, Me.LineShape16, Me.LineShape15, Me.OvalShape2, Me.LineShape14, Me.LineShape13, Me.RectangleShape3, Me.LineShape24, Me.LineShape23, Me.LineShape21, Me.LineShape2, Me.LineShape1, Me.LineShape5, Me.LineShape26, Me.LineShape25, Me.LineShape27, Me.OvalShape4, Me.OvalShape3, Me.LineShape29, Me.LineShape28, Me.LineShape31, Me.LineShape30, Me.LineShape32, Me.LineShape33})
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.Lime
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.Location = New System.Drawing.Point(118, 97)
        Me.RectangleShape1.Size = New System.Drawing.Size(31, 32)
        Me.RectangleShape1.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(-1, 171)
        Me.Label4.Size = New System.Drawing.Size(32, 13)
        Me.Label4.Text = "Ver 9"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'SerialPort1
        '
        Me.SerialPort1.DtrEnable = True
        '
        'GaugeIndicator1
        '
        Me.GaugeIndicator1.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicator1.BackColorG = System.Drawing.Color.Teal
        Me.GaugeIndicator1.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GaugeIndicator1.Horizontal = False
        Me.GaugeIndicator1.Location = New System.Drawing.Point(792, 126)
        Me.GaugeIndicator1.Size = New System.Drawing.Size(11, 47)
        Me.GaugeIndicator1.Value = 10
        '
        'lblIndikCom
        '
        Me.lblIndikCom.AutoSize = True
        Me.lblIndikCom.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblIndikCom.Enabled = False
        Me.lblIndikCom.Location = New System.Drawing.Point(-1, 197)
        Me.lblIndikCom.MinimumSize = New System.Drawing.Size(10, 10)
        Me.lblIndikCom.Size = New System.Drawing.Size(10, 10)
        '
        'picCe1
        '
        Me.picCe1.Location = New System.Drawing.Point(212, 467)
        Me.picCe1.Size = New System.Drawing.Size(30, 30)
        Me.picCe1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'GaugeIndicatorP1
        '
        Me.GaugeIndicatorP1.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicatorP1.BackColorG = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP1.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GaugeIndicatorP1.Horizontal = True
        Me.GaugeIndicatorP1.Location = New System.Drawing.Point(206, 451)
        Me.GaugeIndicatorP1.Size = New System.Drawing.Size(49, 11)
        Me.GaugeIndicatorP1.Value = 10
        '
        'lblChyba
        '
        Me.lblChyba.AutoSize = True
        Me.lblChyba.BackColor = System.Drawing.Color.Red
        Me.lblChyba.ForeColor = System.Drawing.Color.Yellow
        Me.lblChyba.Location = New System.Drawing.Point(154, 0)
        Me.lblChyba.Size = New System.Drawing.Size(76, 16)
        Me.lblChyba.Text = "Interface !"
        Me.lblChyba.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Red
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(154, 30)
        Me.Label5.Size = New System.Drawing.Size(79, 16)
        Me.Label5.Text = "COM Error"
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(4, 68)
        Me.Label6.Size = New System.Drawing.Size(26, 13)
        Me.Label6.Text = "Stat"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(340, 292)
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.Text = "VP6"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(5, 124)
        Me.Label19.Size = New System.Drawing.Size(45, 13)
        Me.Label19.Text = "Label19"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(759, 418)
        Me.GroupBox1.Size = New System.Drawing.Size(263, 156)
        Me.GroupBox1.Text = "Simulacia"
        Me.GroupBox1.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(12, 20)
        Me.Button1.Size = New System.Drawing.Size(88, 19)
        Me.Button1.Text = "Start E1, VL"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(69, 19)
        Me.Label25.Size = New System.Drawing.Size(28, 13)
        Me.Label25.Text = "Freq"
        '
        'picRV4
        '
        Me.picRV4.Location = New System.Drawing.Point(428, 121)
        Me.picRV4.Size = New System.Drawing.Size(18, 18)
        Me.picRV4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRV4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'GaugeIndicator2
        '
        Me.GaugeIndicator2.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicator2.BackColorG = System.Drawing.Color.Teal
        Me.GaugeIndicator2.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GaugeIndicator2.Horizontal = False
        Me.GaugeIndicator2.Location = New System.Drawing.Point(704, 176)
        Me.GaugeIndicator2.Size = New System.Drawing.Size(10, 47)
        Me.GaugeIndicator2.Value = 10
        '
        'GaugeIndicator3
        '
        Me.GaugeIndicator3.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicator3.BackColorG = System.Drawing.Color.Teal
        Me.GaugeIndicator3.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GaugeIndicator3.Horizontal = False
        Me.GaugeIndicator3.Location = New System.Drawing.Point(622, 135)
        Me.GaugeIndicator3.Size = New System.Drawing.Size(11, 47)
        Me.GaugeIndicator3.Value = 10
        '
        'GaugeIndicator4
        '
        Me.GaugeIndicator4.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicator4.BackColorG = System.Drawing.Color.Teal
        Me.GaugeIndicator4.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GaugeIndicator4.Horizontal = False
        Me.GaugeIndicator4.Location = New System.Drawing.Point(452, 107)
        Me.GaugeIndicator4.Size = New System.Drawing.Size(10, 47)
        Me.GaugeIndicator4.Value = 10
        '
        'GaugeIndicator5
        '
        Me.GaugeIndicator5.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicator5.BackColorG = System.Drawing.Color.Teal
        Me.GaugeIndicator5.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GaugeIndicator5.Horizontal = False
        Me.GaugeIndicator5.Location = New System.Drawing.Point(535, 107)
        Me.GaugeIndicator5.Size = New System.Drawing.Size(10, 47)
        Me.GaugeIndicator5.Value = 10
        '
        'LblTnazov
        '
        Me.LblTnazov.AutoSize = True
        Me.LblTnazov.Location = New System.Drawing.Point(18, 288)
        Me.LblTnazov.Text = "T"
        '
        'lblT0
        '
        Me.lblT0.AutoSize = True
        Me.lblT0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT0.Location = New System.Drawing.Point(18, 303)
        Me.lblT0.Size = New System.Drawing.Size(42, 13)
        Me.lblT0.Text = "Teploty"
        '
        'lblT3
        '
        Me.lblT3.AutoSize = True
        Me.lblT3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT3.Location = New System.Drawing.Point(833, 30)
        Me.lblT3.Size = New System.Drawing.Size(42, 13)
        Me.lblT3.Text = "Teploty"
        '
        'lblT1
        '
        Me.lblT1.AutoSize = True
        Me.lblT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT1.Location = New System.Drawing.Point(477, 3)
        Me.lblT1.Size = New System.Drawing.Size(42, 13)
        Me.lblT1.Text = "Teploty"
        '
        'lblT2
        '
        Me.lblT2.AutoSize = True
        Me.lblT2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT2.Location = New System.Drawing.Point(468, 314)
        Me.lblT2.Size = New System.Drawing.Size(42, 13)
        Me.lblT2.Text = "Teploty"
        '
        'lblRV1
        '
        Me.lblRV1.AutoSize = True
        Me.lblRV1.Location = New System.Drawing.Point(782, 176)
        Me.lblRV1.Size = New System.Drawing.Size(33, 15)
        Me.lblRV1.Text = "VR1"
        '
        'lblRV2
        '
        Me.lblRV2.AutoSize = True
        Me.lblRV2.Location = New System.Drawing.Point(669, 214)
        Me.lblRV2.Text = "VR2"
        '
        'lblRV3
        '
        Me.lblRV3.AutoSize = True
        Me.lblRV3.Location = New System.Drawing.Point(591, 172)
        Me.lblRV3.Text = "VR3"
        '
        'lblRV4
        '
        Me.lblRV4.AutoSize = True
        Me.lblRV4.Location = New System.Drawing.Point(428, 141)
        Me.lblRV4.Text = "VR4"
        '
        'lblRV5
        '
        Me.lblRV5.AutoSize = True
        Me.lblRV5.Location = New System.Drawing.Point(509, 141)
        Me.lblRV5.Text = "VR5"
        '
        'picK1
        '
        Me.picK1.BackColor = System.Drawing.Color.Transparent
        Me.picK1.Location = New System.Drawing.Point(36, 320)
        Me.picK1.Size = New System.Drawing.Size(38, 38)
        Me.picK1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'ListBox2
        '
        Me.ListBox2.Location = New System.Drawing.Point(598, 336)
        Me.ListBox2.Size = New System.Drawing.Size(155, 238)
        Me.ListBox2.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(12, 40)
        Me.Button2.Size = New System.Drawing.Size(104, 24)
        Me.Button2.Text = "Start RV1 100 Hz"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(12, 62)
        Me.Button3.Size = New System.Drawing.Size(104, 24)
        Me.Button3.Text = "Start RV1 40%"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(131, 20)
        Me.Button4.Size = New System.Drawing.Size(88, 19)
        Me.Button4.Text = "Start E1, ML"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button5.Location = New System.Drawing.Point(12, 107)
        Me.Button5.Size = New System.Drawing.Size(88, 19)
        Me.Button5.Text = "Stop"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button6.Location = New System.Drawing.Point(131, 40)
        Me.Button6.Size = New System.Drawing.Size(88, 19)
        Me.Button6.Text = "Nabrat klapku"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(115, 4)
        Me.Label26.Size = New System.Drawing.Size(45, 13)
        Me.Label26.Text = "Label26"
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button8.Location = New System.Drawing.Point(131, 87)
        Me.Button8.Size = New System.Drawing.Size(88, 19)
        Me.Button8.Text = "Nabrat scope"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button7.Location = New System.Drawing.Point(131, 62)
        Me.Button7.Size = New System.Drawing.Size(88, 19)
        Me.Button7.Text = "Nabrat extremy"
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button9.Location = New System.Drawing.Point(131, 108)
        Me.Button9.Size = New System.Drawing.Size(88, 19)
        Me.Button9.Text = "Reset scope"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(225, 42)
        Me.CheckBox2.Size = New System.Drawing.Size(39, 17)
        Me.CheckBox2.Text = "Sc"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(225, 25)
        Me.CheckBox1.Size = New System.Drawing.Size(41, 17)
        Me.CheckBox1.Text = "Ext"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(865, 224)
        Me.CheckBox3.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox3.Text = "Test"
        '
        'lblIndikComR
        '
        Me.lblIndikComR.AutoSize = True
        Me.lblIndikComR.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblIndikComR.Enabled = False
        Me.lblIndikComR.Location = New System.Drawing.Point(15, 197)
        Me.lblIndikComR.MinimumSize = New System.Drawing.Size(10, 10)
        Me.lblIndikComR.Size = New System.Drawing.Size(10, 10)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label7)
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
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(852, 251)
        Me.GroupBox2.Size = New System.Drawing.Size(167, 147)
        Me.GroupBox2.Text = "Measured"
        Me.GroupBox2.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(252, 502)
        Me.Label18.Size = New System.Drawing.Size(30, 13)
        Me.Label18.Text = "VP2"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(355, 524)
        Me.Label17.Size = New System.Drawing.Size(30, 13)
        Me.Label17.Text = "VZ1"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(216, 502)
        Me.Label16.Size = New System.Drawing.Size(22, 13)
        Me.Label16.Text = "P1"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Lime
        Me.Label12.Location = New System.Drawing.Point(117, 102)
        Me.Label12.Size = New System.Drawing.Size(30, 13)
        Me.Label12.Text = "K9V"
        Me.Label12.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(38, 186)
        Me.Label10.Size = New System.Drawing.Size(36, 13)
        Me.Label10.Text = "VL21"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(43, 385)
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.Text = "VL13"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(110, 55)
        Me.Label7.Size = New System.Drawing.Size(30, 13)
        Me.Label7.Text = "OUT"
        '
        'lblK15
        '
        Me.lblK15.AutoSize = True
        Me.lblK15.BackColor = System.Drawing.Color.Gray
        Me.lblK15.Enabled = False
        Me.lblK15.Location = New System.Drawing.Point(47, 91)
        Me.lblK15.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK15.Size = New System.Drawing.Size(9, 9)
        '
        'lblK14
        '
        Me.lblK14.AutoSize = True
        Me.lblK14.BackColor = System.Drawing.Color.Gray
        Me.lblK14.Enabled = False
        Me.lblK14.Location = New System.Drawing.Point(61, 91)
        Me.lblK14.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK14.Size = New System.Drawing.Size(9, 9)
        '
        'lblK13
        '
        Me.lblK13.AutoSize = True
        Me.lblK13.BackColor = System.Drawing.Color.Gray
        Me.lblK13.Enabled = False
        Me.lblK13.Location = New System.Drawing.Point(75, 91)
        Me.lblK13.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK13.Size = New System.Drawing.Size(9, 9)
        '
        'lblK12
        '
        Me.lblK12.AutoSize = True
        Me.lblK12.BackColor = System.Drawing.Color.Gray
        Me.lblK12.Enabled = False
        Me.lblK12.Location = New System.Drawing.Point(89, 91)
        Me.lblK12.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK12.Size = New System.Drawing.Size(9, 9)
        '
        'lblK11
        '
        Me.lblK11.AutoSize = True
        Me.lblK11.BackColor = System.Drawing.Color.Gray
        Me.lblK11.Enabled = False
        Me.lblK11.Location = New System.Drawing.Point(103, 91)
        Me.lblK11.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK11.Size = New System.Drawing.Size(9, 9)
        '
        'lblK10
        '
        Me.lblK10.AutoSize = True
        Me.lblK10.BackColor = System.Drawing.Color.Gray
        Me.lblK10.Enabled = False
        Me.lblK10.Location = New System.Drawing.Point(117, 91)
        Me.lblK10.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK10.Size = New System.Drawing.Size(9, 9)
        '
        'lblK9
        '
        Me.lblK9.AutoSize = True
        Me.lblK9.BackColor = System.Drawing.Color.Gray
        Me.lblK9.Enabled = False
        Me.lblK9.Location = New System.Drawing.Point(131, 91)
        Me.lblK9.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK9.Size = New System.Drawing.Size(9, 9)
        '
        'lblK8
        '
        Me.lblK8.AutoSize = True
        Me.lblK8.BackColor = System.Drawing.Color.Gray
        Me.lblK8.Enabled = False
        Me.lblK8.Location = New System.Drawing.Point(145, 91)
        Me.lblK8.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK8.Size = New System.Drawing.Size(9, 9)
        '
        'lblK7
        '
        Me.lblK7.AutoSize = True
        Me.lblK7.BackColor = System.Drawing.Color.Gray
        Me.lblK7.Enabled = False
        Me.lblK7.Location = New System.Drawing.Point(47, 72)
        Me.lblK7.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK7.Size = New System.Drawing.Size(9, 9)
        '
        'lblK6
        '
        Me.lblK6.AutoSize = True
        Me.lblK6.BackColor = System.Drawing.Color.Gray
        Me.lblK6.Enabled = False
        Me.lblK6.Location = New System.Drawing.Point(61, 72)
        Me.lblK6.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK6.Size = New System.Drawing.Size(9, 9)
        '
        'lblK5
        '
        Me.lblK5.AutoSize = True
        Me.lblK5.BackColor = System.Drawing.Color.Gray
        Me.lblK5.Enabled = False
        Me.lblK5.Location = New System.Drawing.Point(75, 72)
        Me.lblK5.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK5.Size = New System.Drawing.Size(9, 9)
        '
        'lblK4
        '
        Me.lblK4.AutoSize = True
        Me.lblK4.BackColor = System.Drawing.Color.Gray
        Me.lblK4.Enabled = False
        Me.lblK4.Location = New System.Drawing.Point(89, 72)
        Me.lblK4.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK4.Size = New System.Drawing.Size(9, 9)
        '
        'lblK3
        '
        Me.lblK3.AutoSize = True
        Me.lblK3.BackColor = System.Drawing.Color.Gray
        Me.lblK3.Enabled = False
        Me.lblK3.Location = New System.Drawing.Point(103, 72)
        Me.lblK3.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK3.Size = New System.Drawing.Size(9, 9)
        '
        'lblK2
        '
        Me.lblK2.AutoSize = True
        Me.lblK2.BackColor = System.Drawing.Color.Gray
        Me.lblK2.Enabled = False
        Me.lblK2.Location = New System.Drawing.Point(117, 72)
        Me.lblK2.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK2.Size = New System.Drawing.Size(9, 9)
        '
        'lblK1
        '
        Me.lblK1.AutoSize = True
        Me.lblK1.BackColor = System.Drawing.Color.Gray
        Me.lblK1.Enabled = False
        Me.lblK1.Location = New System.Drawing.Point(131, 72)
        Me.lblK1.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK1.Size = New System.Drawing.Size(9, 9)
        '
        'lblK0
        '
        Me.lblK0.AutoSize = True
        Me.lblK0.BackColor = System.Drawing.Color.Gray
        Me.lblK0.Enabled = False
        Me.lblK0.Location = New System.Drawing.Point(145, 72)
        Me.lblK0.MinimumSize = New System.Drawing.Size(9, 9)
        Me.lblK0.Size = New System.Drawing.Size(9, 9)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(34, 262)
        Me.Label15.Size = New System.Drawing.Size(36, 13)
        Me.Label15.Text = "VL23"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(111, 37)
        Me.Label13.Size = New System.Drawing.Size(18, 13)
        Me.Label13.Text = "IN"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(520, 83)
        Me.Label14.Size = New System.Drawing.Size(27, 13)
        Me.Label14.Text = "D/A"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(451, 270)
        Me.Label23.Size = New System.Drawing.Size(33, 13)
        Me.Label23.Text = "VI41"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(874, 137)
        Me.Label22.Size = New System.Drawing.Size(33, 13)
        Me.Label22.Text = "VI12"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(145, 292)
        Me.Label21.Size = New System.Drawing.Size(30, 13)
        Me.Label21.Text = "VP5"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(157, 435)
        Me.Label20.Size = New System.Drawing.Size(30, 13)
        Me.Label20.Text = "VP4"
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Blue
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.Location = New System.Drawing.Point(388, 463)
        Me.RectangleShape2.Size = New System.Drawing.Size(141, 108)
        '
        'GaugeVaha2
        '
        Me.GaugeVaha2.BackColor = System.Drawing.Color.Transparent
        Me.GaugeVaha2.BackColorG = System.Drawing.Color.Black
        Me.GaugeVaha2.ForeColorG = System.Drawing.Color.Blue
        Me.GaugeVaha2.Horizontal = False
        Me.GaugeVaha2.Location = New System.Drawing.Point(324, 93)
        Me.GaugeVaha2.Size = New System.Drawing.Size(66, 70)
        Me.GaugeVaha2.Value = 10
        '
        'GaugeVaha1
        '
        Me.GaugeVaha1.BackColor = System.Drawing.Color.Transparent
        Me.GaugeVaha1.BackColorG = System.Drawing.Color.Black
        Me.GaugeVaha1.ForeColorG = System.Drawing.Color.Blue
        Me.GaugeVaha1.Horizontal = False
        Me.GaugeVaha1.Location = New System.Drawing.Point(918, 68)
        Me.GaugeVaha1.Size = New System.Drawing.Size(101, 103)
        Me.GaugeVaha1.Value = 10
        '
        'picCe2
        '
        Me.picCe2.Location = New System.Drawing.Point(277, 482)
        Me.picCe2.Size = New System.Drawing.Size(30, 30)
        Me.picCe2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'LineShape3
        '
        Me.LineShape3.BorderColor = System.Drawing.Color.Gray
        Me.LineShape3.BorderWidth = 15
        Me.LineShape3.X1 = 21
        Me.LineShape3.X2 = 21
        Me.LineShape3.Y1 = 525
        Me.LineShape3.Y2 = 331
        '
        'LineShape4
        '
        Me.LineShape4.BorderColor = System.Drawing.Color.Gray
        Me.LineShape4.BorderWidth = 15
        Me.LineShape4.X1 = 14
        Me.LineShape4.X2 = 68
        Me.LineShape4.Y1 = 339
        Me.LineShape4.Y2 = 339
        '
        'OvalShape1
        '
        Me.OvalShape1.BackColor = System.Drawing.Color.Gray
        Me.OvalShape1.FillColor = System.Drawing.Color.Gray
        Me.OvalShape1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape1.Location = New System.Drawing.Point(871, 60)
        Me.OvalShape1.Size = New System.Drawing.Size(35, 25)
        '
        'LineShape8
        '
        Me.LineShape8.BorderColor = System.Drawing.Color.Gray
        Me.LineShape8.BorderWidth = 15
        Me.LineShape8.X1 = 865
        Me.LineShape8.X2 = 913
        Me.LineShape8.Y1 = 8
        Me.LineShape8.Y2 = 44
        '
        'LineShape7
        '
        Me.LineShape7.BorderColor = System.Drawing.Color.Gray
        Me.LineShape7.BorderWidth = 15
        Me.LineShape7.X1 = 886
        Me.LineShape7.X2 = 910
        Me.LineShape7.Y1 = 67
        Me.LineShape7.Y2 = 35
        '
        'LineShape6
        '
        Me.LineShape6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LineShape6.BorderWidth = 6
        Me.LineShape6.X1 = 84
        Me.LineShape6.X2 = 84
        Me.LineShape6.Y1 = 461
        Me.LineShape6.Y2 = 268
        '
        'LineShape9
        '
        Me.LineShape9.BorderColor = System.Drawing.Color.Gray
        Me.LineShape9.BorderWidth = 15
        Me.LineShape9.X1 = 764
        Me.LineShape9.X2 = 870
        Me.LineShape9.Y1 = 37
        Me.LineShape9.Y2 = 10
        '
        'picEt4
        '
        Me.picEt4.Location = New System.Drawing.Point(427, 230)
        Me.picEt4.Size = New System.Drawing.Size(20, 20)
        Me.picEt4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEt4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'picK5
        '
        Me.picK5.BackColor = System.Drawing.Color.Transparent
        Me.picK5.Location = New System.Drawing.Point(318, 533)
        Me.picK5.Size = New System.Drawing.Size(38, 38)
        Me.picK5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'LineShape10
        '
        Me.LineShape10.BorderColor = System.Drawing.Color.Gray
        Me.LineShape10.BorderWidth = 12
        Me.LineShape10.X1 = 683
        Me.LineShape10.X2 = 683
        Me.LineShape10.Y1 = 109
        Me.LineShape10.Y2 = 161
        '
        'LineShape11
        '
        Me.LineShape11.BorderColor = System.Drawing.Color.Gray
        Me.LineShape11.BorderWidth = 15
        Me.LineShape11.X1 = 850
        Me.LineShape11.X2 = 852
        Me.LineShape11.Y1 = 101
        Me.LineShape11.Y2 = 198
        '
        'LineShape12
        '
        Me.LineShape12.BorderColor = System.Drawing.Color.Gray
        Me.LineShape12.BorderWidth = 15
        Me.LineShape12.X1 = 767
        Me.LineShape12.X2 = 855
        Me.LineShape12.Y1 = 93
        Me.LineShape12.Y2 = 107
        '
        'picRV3
        '
        Me.picRV3.Location = New System.Drawing.Point(591, 146)
        Me.picRV3.Size = New System.Drawing.Size(24, 24)
        Me.picRV3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRV3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'picEt3
        '
        Me.picEt3.BackColor = System.Drawing.Color.Transparent
        Me.picEt3.Location = New System.Drawing.Point(591, 227)
        Me.picEt3.Size = New System.Drawing.Size(25, 25)
        Me.picEt3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEt3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'picRV2
        '
        Me.picRV2.Location = New System.Drawing.Point(669, 184)
        Me.picRV2.Size = New System.Drawing.Size(28, 28)
        Me.picRV2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRV2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'picRV1
        '
        Me.picRV1.BackColor = System.Drawing.Color.Transparent
        Me.picRV1.Location = New System.Drawing.Point(753, 137)
        Me.picRV1.Size = New System.Drawing.Size(35, 35)
        Me.picRV1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRV1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'picRV5
        '
        Me.picRV5.Location = New System.Drawing.Point(509, 119)
        Me.picRV5.Size = New System.Drawing.Size(20, 20)
        Me.picRV5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRV5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'LineShape22
        '
        Me.LineShape22.BorderColor = System.Drawing.Color.Gray
        Me.LineShape22.BorderWidth = 7
        Me.LineShape22.X1 = 396
        Me.LineShape22.X2 = 415
        Me.LineShape22.Y1 = 79
        Me.LineShape22.Y2 = 102
        '
        'LineShape20
        '
        Me.LineShape20.BorderColor = System.Drawing.Color.Gray
        Me.LineShape20.BorderWidth = 10
        Me.LineShape20.X1 = 449
        Me.LineShape20.X2 = 415
        Me.LineShape20.Y1 = 48
        Me.LineShape20.Y2 = 19
        '
        'LineShape19
        '
        Me.LineShape19.BorderColor = System.Drawing.Color.Silver
        Me.LineShape19.BorderWidth = 7
        Me.LineShape19.X1 = 375
        Me.LineShape19.X2 = 397
        Me.LineShape19.Y1 = 99
        Me.LineShape19.Y2 = 79
        '
        'LineShape18
        '
        Me.LineShape18.BorderColor = System.Drawing.Color.Silver
        Me.LineShape18.BorderWidth = 10
        Me.LineShape18.X1 = 336
        Me.LineShape18.X2 = 418
        Me.LineShape18.Y1 = 101
        Me.LineShape18.Y2 = 17
        '
        'LineShape17
        '
        Me.LineShape17.BorderColor = System.Drawing.Color.Gray
        Me.LineShape17.BorderWidth = 10
        Me.LineShape17.X1 = 603
        Me.LineShape17.X2 = 603
        Me.LineShape17.Y1 = 64
        Me.LineShape17.Y2 = 119
        '
        'LineShape16
        '
        Me.LineShape16.BorderColor = System.Drawing.Color.Gray
        Me.LineShape16.BorderWidth = 15
        Me.LineShape16.X1 = 770
        Me.LineShape16.X2 = 770
        Me.LineShape16.Y1 = 88
        Me.LineShape16.Y2 = 346
        '
        'LineShape15
        '
        Me.LineShape15.BorderColor = System.Drawing.Color.Gray
        Me.LineShape15.BorderWidth = 15
        Me.LineShape15.X1 = 770
        Me.LineShape15.X2 = 770
        Me.LineShape15.Y1 = 30
        Me.LineShape15.Y2 = 101
        '
        'OvalShape2
        '
        Me.OvalShape2.BackColor = System.Drawing.Color.Gray
        Me.OvalShape2.FillColor = System.Drawing.Color.Gray
        Me.OvalShape2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape2.Location = New System.Drawing.Point(428, 36)
        Me.OvalShape2.Size = New System.Drawing.Size(30, 22)
        '
        'LineShape14
        '
        Me.LineShape14.BorderColor = System.Drawing.Color.Gray
        Me.LineShape14.BorderWidth = 7
        Me.LineShape14.X1 = 357
        Me.LineShape14.X2 = 357
        Me.LineShape14.Y1 = 186
        Me.LineShape14.Y2 = 155
        '
        'LineShape13
        '
        Me.LineShape13.BorderColor = System.Drawing.Color.Gray
        Me.LineShape13.BorderWidth = 12
        Me.LineShape13.X1 = 763
        Me.LineShape13.X2 = 678
        Me.LineShape13.Y1 = 95
        Me.LineShape13.Y2 = 115
        '
        'picEt2
        '
        Me.picEt2.BackColor = System.Drawing.Color.Transparent
        Me.picEt2.Location = New System.Drawing.Point(668, 227)
        Me.picEt2.Size = New System.Drawing.Size(30, 30)
        Me.picEt2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEt2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'picEt1
        '
        Me.picEt1.BackColor = System.Drawing.Color.Transparent
        Me.picEt1.Location = New System.Drawing.Point(752, 241)
        Me.picEt1.Size = New System.Drawing.Size(38, 38)
        Me.picEt1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEt1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'picEt5
        '
        Me.picEt5.Location = New System.Drawing.Point(390, 230)
        Me.picEt5.Size = New System.Drawing.Size(20, 20)
        Me.picEt5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEt5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'picK4
        '
        Me.picK4.BackColor = System.Drawing.Color.Transparent
        Me.picK4.Location = New System.Drawing.Point(74, 257)
        Me.picK4.Size = New System.Drawing.Size(20, 20)
        Me.picK4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'picK3
        '
        Me.picK3.BackColor = System.Drawing.Color.Transparent
        Me.picK3.Location = New System.Drawing.Point(36, 202)
        Me.picK3.Size = New System.Drawing.Size(38, 38)
        Me.picK3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'picK2
        '
        Me.picK2.BackColor = System.Drawing.Color.Transparent
        Me.picK2.Location = New System.Drawing.Point(93, 364)
        Me.picK2.Size = New System.Drawing.Size(20, 20)
        Me.picK2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'picK14
        '
        Me.picK14.BackColor = System.Drawing.Color.Transparent
        Me.picK14.Location = New System.Drawing.Point(751, 46)
        Me.picK14.Size = New System.Drawing.Size(38, 38)
        Me.picK14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(313, 339)
        Me.PictureBox1.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Location = New System.Drawing.Point(264, 339)
        Me.PictureBox2.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Location = New System.Drawing.Point(301, 246)
        Me.PictureBox3.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BackColor = System.Drawing.Color.Blue
        Me.RectangleShape3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape3.BorderColor = System.Drawing.Color.Blue
        Me.RectangleShape3.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RectangleShape3.Location = New System.Drawing.Point(324, 545)
        Me.RectangleShape3.Size = New System.Drawing.Size(65, 15)
        '
        'LineShape24
        '
        Me.LineShape24.BorderColor = System.Drawing.Color.Gray
        Me.LineShape24.BorderWidth = 7
        Me.LineShape24.X1 = 522
        Me.LineShape24.X2 = 436
        Me.LineShape24.Y1 = 100
        Me.LineShape24.Y2 = 74
        '
        'LineShape23
        '
        Me.LineShape23.BorderColor = System.Drawing.Color.Gray
        Me.LineShape23.BorderWidth = 7
        Me.LineShape23.X1 = 394
        Me.LineShape23.X2 = 414
        Me.LineShape23.Y1 = 82
        Me.LineShape23.Y2 = 64
        '
        'LineShape21
        '
        Me.LineShape21.BorderColor = System.Drawing.Color.Gray
        Me.LineShape21.BorderWidth = 10
        Me.LineShape21.X1 = 412
        Me.LineShape21.X2 = 432
        Me.LineShape21.Y1 = 23
        Me.LineShape21.Y2 = 4
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.Silver
        Me.LineShape2.BorderWidth = 15
        Me.LineShape2.X1 = 902
        Me.LineShape2.X2 = 949
        Me.LineShape2.Y1 = 35
        Me.LineShape2.Y2 = 78
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.Gray
        Me.LineShape1.BorderWidth = 15
        Me.LineShape1.X1 = 14
        Me.LineShape1.X2 = 302
        Me.LineShape1.Y1 = 551
        Me.LineShape1.Y2 = 551
        '
        'LineShape5
        '
        Me.LineShape5.BorderColor = System.Drawing.Color.Gray
        Me.LineShape5.BorderWidth = 6
        Me.LineShape5.X1 = 103
        Me.LineShape5.X2 = 103
        Me.LineShape5.Y1 = 448
        Me.LineShape5.Y2 = 339
        '
        'picK6
        '
        Me.picK6.BackColor = System.Drawing.Color.Transparent
        Me.picK6.Location = New System.Drawing.Point(252, 468)
        Me.picK6.Size = New System.Drawing.Size(30, 30)
        Me.picK6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'LineShape26
        '
        Me.LineShape26.BorderColor = System.Drawing.Color.Gray
        Me.LineShape26.BorderWidth = 7
        Me.LineShape26.X1 = 412
        Me.LineShape26.X2 = 440
        Me.LineShape26.Y1 = 65
        Me.LineShape26.Y2 = 75
        '
        'LineShape25
        '
        Me.LineShape25.BorderColor = System.Drawing.Color.Gray
        Me.LineShape25.BorderWidth = 4
        Me.LineShape25.X1 = 437
        Me.LineShape25.X2 = 437
        Me.LineShape25.Y1 = 216
        Me.LineShape25.Y2 = 71
        '
        'picK7
        '
        Me.picK7.BackColor = System.Drawing.Color.Transparent
        Me.picK7.Location = New System.Drawing.Point(123, 427)
        Me.picK7.Size = New System.Drawing.Size(30, 30)
        Me.picK7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'LineShape27
        '
        Me.LineShape27.BorderColor = System.Drawing.Color.Gray
        Me.LineShape27.BorderWidth = 10
        Me.LineShape27.X1 = 605
        Me.LineShape27.X2 = 428
        Me.LineShape27.Y1 = 68
        Me.LineShape27.Y2 = 5
        '
        'OvalShape4
        '
        Me.OvalShape4.BackColor = System.Drawing.Color.Gray
        Me.OvalShape4.FillColor = System.Drawing.Color.Gray
        Me.OvalShape4.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape4.Location = New System.Drawing.Point(347, 193)
        Me.OvalShape4.Size = New System.Drawing.Size(20, 15)
        '
        'OvalShape3
        '
        Me.OvalShape3.BackColor = System.Drawing.Color.Gray
        Me.OvalShape3.FillColor = System.Drawing.Color.Gray
        Me.OvalShape3.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape3.Location = New System.Drawing.Point(402, 95)
        Me.OvalShape3.Size = New System.Drawing.Size(20, 15)
        '
        'LineShape29
        '
        Me.LineShape29.BorderColor = System.Drawing.Color.Gray
        Me.LineShape29.BorderWidth = 15
        Me.LineShape29.X1 = 771
        Me.LineShape29.X2 = 676
        Me.LineShape29.Y1 = 339
        Me.LineShape29.Y2 = 339
        '
        'LineShape28
        '
        Me.LineShape28.BorderColor = System.Drawing.Color.Gray
        Me.LineShape28.BorderWidth = 7
        Me.LineShape28.X1 = 519
        Me.LineShape28.X2 = 519
        Me.LineShape28.Y1 = 202
        Me.LineShape28.Y2 = 97
        '
        'picK11
        '
        Me.picK11.BackColor = System.Drawing.Color.Transparent
        Me.picK11.Location = New System.Drawing.Point(301, 202)
        Me.picK11.Size = New System.Drawing.Size(38, 38)
        Me.picK11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'picK10
        '
        Me.picK10.BackColor = System.Drawing.Color.Transparent
        Me.picK10.Location = New System.Drawing.Point(335, 320)
        Me.picK10.Size = New System.Drawing.Size(38, 38)
        Me.picK10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'lblVaha2
        '
        Me.lblVaha2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblVaha2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVaha2.ForeColor = System.Drawing.Color.Yellow
        Me.lblVaha2.Location = New System.Drawing.Point(228, 126)
        Me.lblVaha2.Size = New System.Drawing.Size(93, 25)
        Me.lblVaha2.Text = "1000.00 kg"
        Me.lblVaha2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVaha1
        '
        Me.lblVaha1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblVaha1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVaha1.ForeColor = System.Drawing.Color.Yellow
        Me.lblVaha1.Location = New System.Drawing.Point(863, 174)
        Me.lblVaha1.Size = New System.Drawing.Size(93, 25)
        Me.lblVaha1.Text = "100.000 kg"
        Me.lblVaha1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(706, 362)
        Me.Label28.Size = New System.Drawing.Size(33, 13)
        Me.Label28.Text = "VI11"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Location = New System.Drawing.Point(102, 154)
        Me.Label29.Size = New System.Drawing.Size(32, 13)
        Me.Label29.Text = "VM1"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(168, 155)
        Me.Label30.Size = New System.Drawing.Size(32, 13)
        Me.Label30.Text = "VM2"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Location = New System.Drawing.Point(241, 154)
        Me.Label31.Size = New System.Drawing.Size(32, 13)
        Me.Label31.Text = "VM3"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Location = New System.Drawing.Point(210, 272)
        Me.Label32.Size = New System.Drawing.Size(30, 13)
        Me.Label32.Text = "VZ8"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(235, 253)
        Me.Label33.Size = New System.Drawing.Size(38, 13)
        Me.Label33.Text = "VZ8A"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(322, 242)
        Me.Label34.Size = New System.Drawing.Size(21, 10)
        Me.Label34.Text = "VM4"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Location = New System.Drawing.Point(371, 174)
        Me.Label35.Size = New System.Drawing.Size(30, 13)
        Me.Label35.Text = "VB2"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Location = New System.Drawing.Point(443, 183)
        Me.Label36.Size = New System.Drawing.Size(33, 13)
        Me.Label36.Text = "VI42"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Location = New System.Drawing.Point(528, 182)
        Me.Label37.Size = New System.Drawing.Size(33, 13)
        Me.Label37.Text = "VI43"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(550, 288)
        Me.Label38.Size = New System.Drawing.Size(33, 13)
        Me.Label38.Text = "VI31"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Location = New System.Drawing.Point(627, 96)
        Me.Label39.Size = New System.Drawing.Size(34, 13)
        Me.Label39.Text = "VI3P"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Location = New System.Drawing.Point(713, 140)
        Me.Label40.Size = New System.Drawing.Size(34, 13)
        Me.Label40.Text = "VI2P"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Location = New System.Drawing.Point(554, 91)
        Me.Label41.Size = New System.Drawing.Size(33, 13)
        Me.Label41.Text = "VI32"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Location = New System.Drawing.Point(702, 124)
        Me.Label42.Size = New System.Drawing.Size(33, 13)
        Me.Label42.Text = "VI22"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Location = New System.Drawing.Point(782, 288)
        Me.Label43.Size = New System.Drawing.Size(18, 13)
        Me.Label43.Text = "I1"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Location = New System.Drawing.Point(703, 242)
        Me.Label44.Size = New System.Drawing.Size(18, 13)
        Me.Label44.Text = "I2"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Location = New System.Drawing.Point(568, 241)
        Me.Label45.Size = New System.Drawing.Size(18, 13)
        Me.Label45.Text = "I3"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Location = New System.Drawing.Point(451, 239)
        Me.Label46.Size = New System.Drawing.Size(18, 13)
        Me.Label46.Text = "I4"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Teal
        Me.Button10.ForeColor = System.Drawing.Color.Yellow
        Me.Button10.Location = New System.Drawing.Point(915, 8)
        Me.Button10.Size = New System.Drawing.Size(53, 24)
        Me.Button10.Text = "Klapka A"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Teal
        Me.Button11.ForeColor = System.Drawing.Color.Yellow
        Me.Button11.Location = New System.Drawing.Point(334, 17)
        Me.Button11.Size = New System.Drawing.Size(54, 24)
        Me.Button11.Text = "Klapka B"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Location = New System.Drawing.Point(363, 259)
        Me.PictureBox4.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Location = New System.Drawing.Point(313, 259)
        Me.PictureBox5.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'LineShape31
        '
        Me.LineShape31.BorderColor = System.Drawing.Color.Gray
        Me.LineShape31.BorderWidth = 15
        Me.LineShape31.X1 = 769
        Me.LineShape31.X2 = 857
        Me.LineShape31.Y1 = 223
        Me.LineShape31.Y2 = 192
        '
        'LineShape30
        '
        Me.LineShape30.BorderColor = System.Drawing.Color.Gray
        Me.LineShape30.BorderWidth = 12
        Me.LineShape30.X1 = 683
        Me.LineShape30.X2 = 683
        Me.LineShape30.Y1 = 160
        Me.LineShape30.Y2 = 339
        '
        'LineShape32
        '
        Me.LineShape32.BorderColor = System.Drawing.Color.Gray
        Me.LineShape32.BorderWidth = 4
        Me.LineShape32.X1 = 440
        Me.LineShape32.X2 = 393
        Me.LineShape32.Y1 = 214
        Me.LineShape32.Y2 = 214
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Location = New System.Drawing.Point(404, 253)
        Me.Label47.Size = New System.Drawing.Size(34, 13)
        Me.Label47.Text = "VI4P"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Location = New System.Drawing.Point(960, 181)
        Me.Label48.Size = New System.Drawing.Size(30, 13)
        Me.Label48.Text = "VB1"
        '
        'LineShape33
        '
        Me.LineShape33.BorderColor = System.Drawing.Color.Gray
        Me.LineShape33.BorderWidth = 4
        Me.LineShape33.X1 = 652
        Me.LineShape33.X2 = 604
        Me.LineShape33.Y1 = 122
        Me.LineShape33.Y2 = 122
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(317, 46)
        Me.Label11.Size = New System.Drawing.Size(35, 13)
        Me.Label11.Text = "DIV3"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(333, 364)
        Me.Label24.Size = New System.Drawing.Size(36, 13)
        Me.Label24.Text = "VL12"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Location = New System.Drawing.Point(971, 15)
        Me.Label49.Size = New System.Drawing.Size(35, 13)
        Me.Label49.Text = "DIV1"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Location = New System.Drawing.Point(361, 1)
        Me.Label50.Size = New System.Drawing.Size(35, 13)
        Me.Label50.Text = "DIV2"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Location = New System.Drawing.Point(714, 55)
        Me.Label51.Size = New System.Drawing.Size(33, 13)
        Me.Label51.Text = "VI13"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(76, 130)
        Me.TextBox1.Size = New System.Drawing.Size(22, 20)
        Me.TextBox1.Text = "6"
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Teal
        Me.Button12.ForeColor = System.Drawing.Color.Yellow
        Me.Button12.Location = New System.Drawing.Point(295, 60)
        Me.Button12.Size = New System.Drawing.Size(54, 24)
        Me.Button12.Text = "Na COM"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(141, 134)
        Me.TextBox2.Size = New System.Drawing.Size(55, 20)
        Me.TextBox2.Text = "500"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Yellow
        Me.Button13.Location = New System.Drawing.Point(14, 131)
        Me.Button13.Size = New System.Drawing.Size(56, 19)
        Me.Button13.Text = "Adresy"
        '
        'ControlCom2panel
        '
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GaugeIndicator1)
        Me.Controls.Add(Me.lblIndikCom)
        Me.Controls.Add(Me.picCe1)
        Me.Controls.Add(Me.GaugeIndicatorP1)
        Me.Controls.Add(Me.lblChyba)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.picRV4)
        Me.Controls.Add(Me.GaugeIndicator2)
        Me.Controls.Add(Me.GaugeIndicator3)
        Me.Controls.Add(Me.GaugeIndicator4)
        Me.Controls.Add(Me.GaugeIndicator5)
        Me.Controls.Add(Me.LblTnazov)
        Me.Controls.Add(Me.lblT0)
        Me.Controls.Add(Me.lblT3)
        Me.Controls.Add(Me.lblT1)
        Me.Controls.Add(Me.lblT2)
        Me.Controls.Add(Me.lblRV1)
        Me.Controls.Add(Me.lblRV2)
        Me.Controls.Add(Me.lblRV3)
        Me.Controls.Add(Me.lblRV4)
        Me.Controls.Add(Me.lblRV5)
        Me.Controls.Add(Me.picK1)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.lblIndikComR)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.GaugeVaha2)
        Me.Controls.Add(Me.GaugeVaha1)
        Me.Controls.Add(Me.picCe2)
        Me.Controls.Add(Me.picEt4)
        Me.Controls.Add(Me.picK5)
        Me.Controls.Add(Me.picRV3)
        Me.Controls.Add(Me.picEt3)
        Me.Controls.Add(Me.picRV2)
        Me.Controls.Add(Me.picRV1)
        Me.Controls.Add(Me.picRV5)
        Me.Controls.Add(Me.picEt2)
        Me.Controls.Add(Me.picEt1)
        Me.Controls.Add(Me.picEt5)
        Me.Controls.Add(Me.picK4)
        Me.Controls.Add(Me.picK3)
        Me.Controls.Add(Me.picK2)
        Me.Controls.Add(Me.picK14)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.picK6)
        Me.Controls.Add(Me.picK7)
        Me.Controls.Add(Me.picK11)
        Me.Controls.Add(Me.picK10)
        Me.Controls.Add(Me.lblVaha2)
        Me.Controls.Add(Me.lblVaha1)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Size = New System.Drawing.Size(1022, 574)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
