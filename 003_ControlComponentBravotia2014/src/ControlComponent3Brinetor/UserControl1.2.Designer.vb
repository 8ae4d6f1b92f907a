Namespace ControlComponent3Brinetor
Partial Class UserControl1
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControl1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button13 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label26 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.lblIndikComR = New System.Windows.Forms.Label
        Me.picEtal2 = New System.Windows.Forms.PictureBox
        Me.picEtal4 = New System.Windows.Forms.PictureBox
        Me.picK3 = New System.Windows.Forms.PictureBox
        Me.lblKK1 = New System.Windows.Forms.Label
        Me.lblRV1 = New System.Windows.Forms.Label
        Me.picRV4 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblChyba = New System.Windows.Forms.Label
        Me.picRV1 = New System.Windows.Forms.PictureBox
        Me.picCe1 = New System.Windows.Forms.PictureBox
        Me.lblIndikCom = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape68 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape72 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape67 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape78 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape74 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape73 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape80 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape69 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape66 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape62 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape58 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape57 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape55 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape53 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape47 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape46 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape42 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape41 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape40 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape79 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape77 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape76 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape13 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape71 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape70 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape65 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape64 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape63 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape11 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape9 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape8 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape7 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape6 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape5 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape4 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape61 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape60 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape59 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape56 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape54 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape52 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape51 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape50 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape49 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape48 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape45 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape44 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape43 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape39 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape38 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape37 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape36 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape35 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape34 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape33 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape32 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape31 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape30 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape29 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape28 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape27 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape26 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape25 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape24 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape3 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape23 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape22 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape2 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape21 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape20 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.GaugeIndicator1 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicatorP1 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicator2 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicator3 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicator4 = New GaugeInd.GaugeIndicator
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.picRV2 = New System.Windows.Forms.PictureBox
        Me.picRV3 = New System.Windows.Forms.PictureBox
        Me.picRV5 = New System.Windows.Forms.PictureBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblDivTime = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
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
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.gaugeVaha1 = New GaugeInd.GaugeIndicator
        Me.gaugeVaha2 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicator5 = New GaugeInd.GaugeIndicator
        Me.picK4 = New System.Windows.Forms.PictureBox
        Me.picK5 = New System.Windows.Forms.PictureBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.picK10 = New System.Windows.Forms.PictureBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.picK13 = New System.Windows.Forms.PictureBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.picEtal1 = New System.Windows.Forms.PictureBox
        Me.picK8 = New System.Windows.Forms.PictureBox
        Me.picK21 = New System.Windows.Forms.PictureBox
        Me.picK9 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.picK12 = New System.Windows.Forms.PictureBox
        Me.picK14 = New System.Windows.Forms.PictureBox
        Me.picK15 = New System.Windows.Forms.PictureBox
        Me.picK16 = New System.Windows.Forms.PictureBox
        Me.picK17 = New System.Windows.Forms.PictureBox
        Me.picK20 = New System.Windows.Forms.PictureBox
        Me.picK24 = New System.Windows.Forms.PictureBox
        Me.picK19 = New System.Windows.Forms.PictureBox
        Me.picEtal3 = New System.Windows.Forms.PictureBox
        Me.picK18 = New System.Windows.Forms.PictureBox
        Me.picK23 = New System.Windows.Forms.PictureBox
        Me.picK22 = New System.Windows.Forms.PictureBox
        Me.picK29 = New System.Windows.Forms.PictureBox
        Me.picK30 = New System.Windows.Forms.PictureBox
        Me.picK31 = New System.Windows.Forms.PictureBox
        Me.picVB2 = New System.Windows.Forms.PictureBox
        Me.picVB1 = New System.Windows.Forms.PictureBox
        Me.picK6 = New System.Windows.Forms.PictureBox
        Me.picK11 = New System.Windows.Forms.PictureBox
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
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
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.lblVaha1 = New System.Windows.Forms.Label
        Me.lblVaha2 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.picDole1 = New System.Windows.Forms.PictureBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button12 = New System.Windows.Forms.Button
        Me.lblT2 = New System.Windows.Forms.Label
        Me.lblT1 = New System.Windows.Forms.Label
        Me.lblT3 = New System.Windows.Forms.Label
        Me.lblT0 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.picDole2 = New System.Windows.Forms.PictureBox
        Me.GaugeKl1 = New GaugeInd.GaugeIndicator
        Me.GaugeKl2 = New GaugeInd.GaugeIndicator
        Me.GaugeKl3 = New GaugeInd.GaugeIndicator
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.lblt4 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.ServiceController1 = New System.ServiceProcess.ServiceController
        Me.lblT5 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.picCe5 = New System.Windows.Forms.PictureBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.picCe2 = New System.Windows.Forms.PictureBox
        Me.picCe3 = New System.Windows.Forms.PictureBox
        Me.picCe4 = New System.Windows.Forms.PictureBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.picK7 = New System.Windows.Forms.PictureBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.GaugeIndicator6 = New GaugeInd.GaugeIndicator
        Me.picVRZ1 = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GaugeIndicatorP4 = New GaugeInd.GaugeIndicator
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        CType(Me.picEtal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEtal4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.picK4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEtal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEtal3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDole1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDole2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVRZ1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'SerialPort1
        '
        Me.SerialPort1.DtrEnable = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(225, 42)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(39, 17)
        Me.CheckBox2.TabIndex = 68
        Me.CheckBox2.Text = "Sc"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Location = New System.Drawing.Point(759, 431)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(263, 143)
        Me.GroupBox1.TabIndex = 141
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Simulacia"
        Me.GroupBox1.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(76, 120)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(22, 20)
        Me.TextBox1.TabIndex = 70
        Me.TextBox1.Text = "6"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Yellow
        Me.Button13.Location = New System.Drawing.Point(12, 117)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(56, 19)
        Me.Button13.TabIndex = 69
        Me.Button13.Text = "Na COM"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(225, 25)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(41, 17)
        Me.CheckBox1.TabIndex = 67
        Me.CheckBox1.Text = "Ext"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button9.Location = New System.Drawing.Point(131, 108)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(88, 19)
        Me.Button9.TabIndex = 66
        Me.Button9.Text = "Reset scope"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button8.Location = New System.Drawing.Point(131, 87)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(88, 19)
        Me.Button8.TabIndex = 65
        Me.Button8.Text = "Nabrat scope"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button7.Location = New System.Drawing.Point(131, 62)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(88, 19)
        Me.Button7.TabIndex = 64
        Me.Button7.Text = "Nabrat extremy"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(115, 4)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(45, 13)
        Me.Label26.TabIndex = 63
        Me.Label26.Text = "Label26"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button6.Location = New System.Drawing.Point(131, 40)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(88, 19)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Nabrat klapku"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button5.Location = New System.Drawing.Point(12, 97)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(88, 19)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Stop"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(131, 20)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(88, 19)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Start E1, ML"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(12, 62)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 24)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Start RV1 40%"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(12, 40)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(104, 24)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Start RV1 100 Hz"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(12, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 19)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Start E1, VL"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(5, 124)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 13)
        Me.Label19.TabIndex = 135
        Me.Label19.Text = "Label19"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(759, 360)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox3.TabIndex = 162
        Me.CheckBox3.Text = "Test"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'lblIndikComR
        '
        Me.lblIndikComR.AutoSize = True
        Me.lblIndikComR.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblIndikComR.Enabled = False
        Me.lblIndikComR.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIndikComR.Location = New System.Drawing.Point(15, 42)
        Me.lblIndikComR.MinimumSize = New System.Drawing.Size(10, 10)
        Me.lblIndikComR.Name = "lblIndikComR"
        Me.lblIndikComR.Size = New System.Drawing.Size(10, 10)
        Me.lblIndikComR.TabIndex = 163
        '
        'picEtal2
        '
        Me.picEtal2.BackColor = System.Drawing.Color.Transparent
        Me.picEtal2.BackgroundImage = Global.My.Resources.Resources.KOHUTPNE
        Me.picEtal2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picEtal2.Image = CType(resources.GetObject("picEtal2.Image"), System.Drawing.Image)
        Me.picEtal2.Location = New System.Drawing.Point(668, 227)
        Me.picEtal2.Name = "picEtal2"
        Me.picEtal2.Size = New System.Drawing.Size(30, 30)
        Me.picEtal2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEtal2.TabIndex = 161
        Me.picEtal2.TabStop = False
        '
        'picEtal4
        '
        Me.picEtal4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picEtal4.Image = CType(resources.GetObject("picEtal4.Image"), System.Drawing.Image)
        Me.picEtal4.Location = New System.Drawing.Point(427, 230)
        Me.picEtal4.Name = "picEtal4"
        Me.picEtal4.Size = New System.Drawing.Size(20, 20)
        Me.picEtal4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEtal4.TabIndex = 160
        Me.picEtal4.TabStop = False
        '
        'picK3
        '
        Me.picK3.BackColor = System.Drawing.Color.Transparent
        Me.picK3.BackgroundImage = CType(resources.GetObject("picK3.BackgroundImage"), System.Drawing.Image)
        Me.picK3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK3.Image = CType(resources.GetObject("picK3.Image"), System.Drawing.Image)
        Me.picK3.Location = New System.Drawing.Point(36, 320)
        Me.picK3.Name = "picK3"
        Me.picK3.Size = New System.Drawing.Size(38, 38)
        Me.picK3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK3.TabIndex = 158
        Me.picK3.TabStop = False
        '
        'lblKK1
        '
        Me.lblKK1.AutoSize = True
        Me.lblKK1.BackColor = System.Drawing.Color.Transparent
        Me.lblKK1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKK1.Location = New System.Drawing.Point(38, 361)
        Me.lblKK1.Name = "lblKK1"
        Me.lblKK1.Size = New System.Drawing.Size(36, 13)
        Me.lblKK1.TabIndex = 157
        Me.lblKK1.Text = "VL11"
        '
        'lblRV1
        '
        Me.lblRV1.AutoSize = True
        Me.lblRV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRV1.Location = New System.Drawing.Point(782, 176)
        Me.lblRV1.Name = "lblRV1"
        Me.lblRV1.Size = New System.Drawing.Size(33, 15)
        Me.lblRV1.TabIndex = 152
        Me.lblRV1.Text = "VR1"
        '
        'picRV4
        '
        Me.picRV4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picRV4.Image = CType(resources.GetObject("picRV4.Image"), System.Drawing.Image)
        Me.picRV4.Location = New System.Drawing.Point(428, 121)
        Me.picRV4.Name = "picRV4"
        Me.picRV4.Size = New System.Drawing.Size(18, 18)
        Me.picRV4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRV4.TabIndex = 145
        Me.picRV4.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(4, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 13)
        Me.Label6.TabIndex = 122
        Me.Label6.Text = "Stat"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Red
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(154, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 16)
        Me.Label5.TabIndex = 121
        Me.Label5.Text = "COM Error"
        Me.Label5.Visible = False
        '
        'lblChyba
        '
        Me.lblChyba.AutoSize = True
        Me.lblChyba.BackColor = System.Drawing.Color.Red
        Me.lblChyba.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblChyba.ForeColor = System.Drawing.Color.Yellow
        Me.lblChyba.Location = New System.Drawing.Point(154, 0)
        Me.lblChyba.Name = "lblChyba"
        Me.lblChyba.Size = New System.Drawing.Size(76, 16)
        Me.lblChyba.TabIndex = 120
        Me.lblChyba.Text = "Interface !"
        Me.lblChyba.Visible = False
        '
        'picRV1
        '
        Me.picRV1.BackColor = System.Drawing.Color.Transparent
        Me.picRV1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picRV1.Image = CType(resources.GetObject("picRV1.Image"), System.Drawing.Image)
        Me.picRV1.Location = New System.Drawing.Point(753, 137)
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
        Me.picCe1.Location = New System.Drawing.Point(319, 515)
        Me.picCe1.Name = "picCe1"
        Me.picCe1.Size = New System.Drawing.Size(36, 36)
        Me.picCe1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe1.TabIndex = 116
        Me.picCe1.TabStop = False
        '
        'lblIndikCom
        '
        Me.lblIndikCom.AutoSize = True
        Me.lblIndikCom.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblIndikCom.Enabled = False
        Me.lblIndikCom.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIndikCom.Location = New System.Drawing.Point(-1, 42)
        Me.lblIndikCom.MinimumSize = New System.Drawing.Size(10, 10)
        Me.lblIndikCom.Name = "lblIndikCom"
        Me.lblIndikCom.Size = New System.Drawing.Size(10, 10)
        Me.lblIndikCom.TabIndex = 99
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(-1, 171)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 13)
        Me.Label4.TabIndex = 95
        Me.Label4.Text = "Ver 1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "Label3"
        Me.Label3.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 106)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 141)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 92
        Me.Label1.Text = "Label1"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(439, 375)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(155, 199)
        Me.ListBox1.TabIndex = 91
        Me.ListBox1.Visible = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1, Me.LineShape68, Me.LineShape72, Me.LineShape67, Me.LineShape78, Me.LineShape74, Me.RectangleShape2, Me.LineShape73, Me.LineShape80, Me.LineShape69, Me.LineShape66, Me.LineShape62, Me.LineShape58, Me.LineShape57, Me.LineShape55, Me.LineShape53, Me.LineShape47, Me.LineShape46, Me.LineShape42, Me.RectangleShape6, Me.LineShape41, Me.RectangleShape4, Me.LineShape40, Me.LineShape8, Me.LineShape79, Me.LineShape77, Me.LineShape76, Me.OvalShape13, Me.LineShape3, Me.LineShape71, Me.LineShape70, Me.RectangleShape5, Me.LineShape65, Me.LineShape64, Me.LineShape63, Me.LineShape14, Me.OvalShape11, Me.OvalShape9, Me.OvalShape8, Me.OvalShape7, Me.OvalShape6, Me.OvalShape5, Me.OvalShape4, Me.LineShape61, Me.LineShape60, Me.LineShape59, Me.LineShape56, Me.LineShape54, Me.LineShape52, Me.LineShape51, Me.LineShape50, Me.LineShape49, Me.LineShape48, Me.LineShape45, Me.LineShape44, Me.LineShape43, Me.LineShape39, Me.LineShape38, Me.LineShape37, Me.LineShape36, Me.LineShape35, Me.LineShape10, Me.LineShape34, Me.LineShape17, Me.LineShape33, Me.LineShape32, Me.LineShape15, Me.LineShape16, Me.LineShape31, Me.LineShape30, Me.LineShape29, Me.LineShape28, Me.LineShape27, Me.LineShape26, Me.LineShape25, Me.LineShape24, Me.OvalShape3, Me.LineShape23, Me.LineShape22, Me.OvalShape2, Me.LineShape21, Me.LineShape20, Me.LineShape19, Me.LineShape18, Me.LineShape13, Me.LineShape12, Me.LineShape11, Me.LineShape9, Me.OvalShape1, Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.RectangleShape3, Me.RectangleShape1, Me.LineShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1022, 574)
        Me.ShapeContainer1.TabIndex = 164
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.Gray
        Me.LineShape1.BorderWidth = 15
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 18
        Me.LineShape1.X2 = 243
        Me.LineShape1.Y1 = 533
        Me.LineShape1.Y2 = 533
        '
        'LineShape68
        '
        Me.LineShape68.BorderColor = System.Drawing.Color.Gray
        Me.LineShape68.BorderWidth = 6
        Me.LineShape68.Name = "LineShape68"
        Me.LineShape68.X1 = 209
        Me.LineShape68.X2 = 95
        Me.LineShape68.Y1 = 519
        Me.LineShape68.Y2 = 519
        '
        'LineShape72
        '
        Me.LineShape72.BorderColor = System.Drawing.Color.Gray
        Me.LineShape72.BorderWidth = 6
        Me.LineShape72.Name = "LineShape72"
        Me.LineShape72.X1 = 102
        Me.LineShape72.X2 = 102
        Me.LineShape72.Y1 = 521
        Me.LineShape72.Y2 = 419
        '
        'LineShape67
        '
        Me.LineShape67.BorderColor = System.Drawing.Color.Gray
        Me.LineShape67.BorderWidth = 6
        Me.LineShape67.Name = "LineShape67"
        Me.LineShape67.X1 = 66
        Me.LineShape67.X2 = 66
        Me.LineShape67.Y1 = 522
        Me.LineShape67.Y2 = 416
        '
        'LineShape78
        '
        Me.LineShape78.BorderColor = System.Drawing.Color.Gray
        Me.LineShape78.BorderWidth = 15
        Me.LineShape78.Name = "LineShape78"
        Me.LineShape78.X1 = 25
        Me.LineShape78.X2 = 25
        Me.LineShape78.Y1 = 540
        Me.LineShape78.Y2 = 406
        '
        'LineShape74
        '
        Me.LineShape74.BorderColor = System.Drawing.Color.Gray
        Me.LineShape74.BorderWidth = 6
        Me.LineShape74.Name = "LineShape74"
        Me.LineShape74.X1 = 395
        Me.LineShape74.X2 = 155
        Me.LineShape74.Y1 = 426
        Me.LineShape74.Y2 = 426
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Blue
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.Location = New System.Drawing.Point(383, 435)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(141, 132)
        '
        'LineShape73
        '
        Me.LineShape73.BorderColor = System.Drawing.Color.Gray
        Me.LineShape73.BorderWidth = 6
        Me.LineShape73.Name = "LineShape73"
        Me.LineShape73.X1 = 417
        Me.LineShape73.X2 = 394
        Me.LineShape73.Y1 = 462
        Me.LineShape73.Y2 = 425
        '
        'LineShape80
        '
        Me.LineShape80.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LineShape80.BorderWidth = 6
        Me.LineShape80.Name = "LineShape80"
        Me.LineShape80.X1 = 163
        Me.LineShape80.X2 = 21
        Me.LineShape80.Y1 = 426
        Me.LineShape80.Y2 = 426
        '
        'LineShape69
        '
        Me.LineShape69.BorderColor = System.Drawing.Color.Gray
        Me.LineShape69.BorderWidth = 6
        Me.LineShape69.Name = "LineShape69"
        Me.LineShape69.X1 = 80
        Me.LineShape69.X2 = 100
        Me.LineShape69.Y1 = 416
        Me.LineShape69.Y2 = 416
        '
        'LineShape66
        '
        Me.LineShape66.BorderColor = System.Drawing.Color.Gray
        Me.LineShape66.BorderWidth = 6
        Me.LineShape66.Name = "LineShape66"
        Me.LineShape66.X1 = 104
        Me.LineShape66.X2 = 66
        Me.LineShape66.Y1 = 519
        Me.LineShape66.Y2 = 519
        '
        'LineShape62
        '
        Me.LineShape62.BorderColor = System.Drawing.Color.Gray
        Me.LineShape62.BorderWidth = 6
        Me.LineShape62.Name = "LineShape62"
        Me.LineShape62.X1 = 244
        Me.LineShape62.X2 = 208
        Me.LineShape62.Y1 = 445
        Me.LineShape62.Y2 = 520
        '
        'LineShape58
        '
        Me.LineShape58.BorderColor = System.Drawing.Color.Gray
        Me.LineShape58.BorderWidth = 10
        Me.LineShape58.Name = "LineShape58"
        Me.LineShape58.X1 = 247
        Me.LineShape58.X2 = 225
        Me.LineShape58.Y1 = 491
        Me.LineShape58.Y2 = 538
        '
        'LineShape57
        '
        Me.LineShape57.BorderColor = System.Drawing.Color.Gray
        Me.LineShape57.BorderWidth = 8
        Me.LineShape57.Name = "LineShape57"
        Me.LineShape57.X1 = 255
        Me.LineShape57.X2 = 244
        Me.LineShape57.Y1 = 473
        Me.LineShape57.Y2 = 498
        '
        'LineShape55
        '
        Me.LineShape55.BorderColor = System.Drawing.Color.Blue
        Me.LineShape55.BorderWidth = 6
        Me.LineShape55.Name = "LineShape55"
        Me.LineShape55.X1 = 422
        Me.LineShape55.X2 = 313
        Me.LineShape55.Y1 = 445
        Me.LineShape55.Y2 = 445
        '
        'LineShape53
        '
        Me.LineShape53.BorderColor = System.Drawing.Color.Blue
        Me.LineShape53.BorderWidth = 8
        Me.LineShape53.Name = "LineShape53"
        Me.LineShape53.X1 = 434
        Me.LineShape53.X2 = 346
        Me.LineShape53.Y1 = 475
        Me.LineShape53.Y2 = 475
        '
        'LineShape47
        '
        Me.LineShape47.BorderColor = System.Drawing.Color.Blue
        Me.LineShape47.BorderWidth = 10
        Me.LineShape47.Name = "LineShape47"
        Me.LineShape47.X1 = 403
        Me.LineShape47.X2 = 294
        Me.LineShape47.Y1 = 497
        Me.LineShape47.Y2 = 497
        '
        'LineShape46
        '
        Me.LineShape46.BorderColor = System.Drawing.Color.Gray
        Me.LineShape46.BorderWidth = 6
        Me.LineShape46.Name = "LineShape46"
        Me.LineShape46.X1 = 320
        Me.LineShape46.X2 = 241
        Me.LineShape46.Y1 = 445
        Me.LineShape46.Y2 = 445
        '
        'LineShape42
        '
        Me.LineShape42.BorderColor = System.Drawing.Color.Gray
        Me.LineShape42.BorderWidth = 8
        Me.LineShape42.Name = "LineShape42"
        Me.LineShape42.X1 = 355
        Me.LineShape42.X2 = 251
        Me.LineShape42.Y1 = 475
        Me.LineShape42.Y2 = 475
        '
        'RectangleShape6
        '
        Me.RectangleShape6.BackColor = System.Drawing.Color.Blue
        Me.RectangleShape6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape6.BorderColor = System.Drawing.Color.Blue
        Me.RectangleShape6.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RectangleShape6.Location = New System.Drawing.Point(280, 560)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(112, 6)
        '
        'LineShape41
        '
        Me.LineShape41.BorderColor = System.Drawing.Color.Gray
        Me.LineShape41.BorderWidth = 6
        Me.LineShape41.Name = "LineShape41"
        Me.LineShape41.X1 = 282
        Me.LineShape41.X2 = 10
        Me.LineShape41.Y1 = 562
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
        Me.LineShape8.X1 = 865
        Me.LineShape8.X2 = 913
        Me.LineShape8.Y1 = 8
        Me.LineShape8.Y2 = 44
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
        'LineShape77
        '
        Me.LineShape77.BorderColor = System.Drawing.Color.Gray
        Me.LineShape77.BorderWidth = 10
        Me.LineShape77.Name = "LineShape77"
        Me.LineShape77.X1 = 292
        Me.LineShape77.X2 = 241
        Me.LineShape77.Y1 = 497
        Me.LineShape77.Y2 = 497
        '
        'LineShape76
        '
        Me.LineShape76.BorderColor = System.Drawing.Color.Gray
        Me.LineShape76.BorderWidth = 15
        Me.LineShape76.Name = "LineShape76"
        Me.LineShape76.X1 = 237
        Me.LineShape76.X2 = 345
        Me.LineShape76.Y1 = 533
        Me.LineShape76.Y2 = 533
        '
        'OvalShape13
        '
        Me.OvalShape13.BackColor = System.Drawing.Color.DarkGray
        Me.OvalShape13.FillColor = System.Drawing.Color.DarkGray
        Me.OvalShape13.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape13.Location = New System.Drawing.Point(139, 466)
        Me.OvalShape13.Name = "OvalShape13"
        Me.OvalShape13.Size = New System.Drawing.Size(43, 38)
        '
        'LineShape3
        '
        Me.LineShape3.BorderColor = System.Drawing.Color.Gray
        Me.LineShape3.BorderWidth = 15
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 25
        Me.LineShape3.X2 = 25
        Me.LineShape3.Y1 = 417
        Me.LineShape3.Y2 = 331
        '
        'LineShape71
        '
        Me.LineShape71.BorderColor = System.Drawing.Color.Gray
        Me.LineShape71.BorderWidth = 6
        Me.LineShape71.Name = "LineShape71"
        Me.LineShape71.X1 = 148
        Me.LineShape71.X2 = 102
        Me.LineShape71.Y1 = 485
        Me.LineShape71.Y2 = 485
        '
        'LineShape70
        '
        Me.LineShape70.BorderColor = System.Drawing.Color.Gray
        Me.LineShape70.BorderWidth = 6
        Me.LineShape70.Name = "LineShape70"
        Me.LineShape70.X1 = 84
        Me.LineShape70.X2 = 63
        Me.LineShape70.Y1 = 416
        Me.LineShape70.Y2 = 416
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BackColor = System.Drawing.Color.Gray
        Me.RectangleShape5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape5.CornerRadius = 2
        Me.RectangleShape5.Location = New System.Drawing.Point(84, 475)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(36, 20)
        '
        'LineShape65
        '
        Me.LineShape65.BorderColor = System.Drawing.Color.Gray
        Me.LineShape65.BorderWidth = 7
        Me.LineShape65.Name = "LineShape65"
        Me.LineShape65.X1 = 967
        Me.LineShape65.X2 = 967
        Me.LineShape65.Y1 = 216
        Me.LineShape65.Y2 = 188
        '
        'LineShape64
        '
        Me.LineShape64.BorderColor = System.Drawing.Color.Gray
        Me.LineShape64.BorderWidth = 7
        Me.LineShape64.Name = "LineShape64"
        Me.LineShape64.X1 = 967
        Me.LineShape64.X2 = 967
        Me.LineShape64.Y1 = 196
        Me.LineShape64.Y2 = 161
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
        Me.OvalShape8.Location = New System.Drawing.Point(723, 157)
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
        Me.OvalShape5.Location = New System.Drawing.Point(957, 208)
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
        'LineShape61
        '
        Me.LineShape61.BorderColor = System.Drawing.Color.Gray
        Me.LineShape61.BorderWidth = 4
        Me.LineShape61.Name = "LineShape61"
        Me.LineShape61.X1 = 353
        Me.LineShape61.X2 = 288
        Me.LineShape61.Y1 = 298
        Me.LineShape61.Y2 = 298
        '
        'LineShape60
        '
        Me.LineShape60.BorderColor = System.Drawing.Color.Gray
        Me.LineShape60.BorderWidth = 4
        Me.LineShape60.Name = "LineShape60"
        Me.LineShape60.X1 = 283
        Me.LineShape60.X2 = 220
        Me.LineShape60.Y1 = 298
        Me.LineShape60.Y2 = 298
        '
        'LineShape59
        '
        Me.LineShape59.BorderColor = System.Drawing.Color.Gray
        Me.LineShape59.BorderWidth = 4
        Me.LineShape59.Name = "LineShape59"
        Me.LineShape59.X1 = 213
        Me.LineShape59.X2 = 150
        Me.LineShape59.Y1 = 297
        Me.LineShape59.Y2 = 297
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
        'LineShape54
        '
        Me.LineShape54.BorderColor = System.Drawing.Color.Gray
        Me.LineShape54.BorderWidth = 4
        Me.LineShape54.Name = "LineShape54"
        Me.LineShape54.X1 = 289
        Me.LineShape54.X2 = 289
        Me.LineShape54.Y1 = 340
        Me.LineShape54.Y2 = 298
        '
        'LineShape52
        '
        Me.LineShape52.BorderColor = System.Drawing.Color.Gray
        Me.LineShape52.BorderWidth = 4
        Me.LineShape52.Name = "LineShape52"
        Me.LineShape52.X1 = 352
        Me.LineShape52.X2 = 352
        Me.LineShape52.Y1 = 338
        Me.LineShape52.Y2 = 296
        '
        'LineShape51
        '
        Me.LineShape51.BorderColor = System.Drawing.Color.Gray
        Me.LineShape51.BorderWidth = 4
        Me.LineShape51.Name = "LineShape51"
        Me.LineShape51.X1 = 281
        Me.LineShape51.X2 = 281
        Me.LineShape51.Y1 = 341
        Me.LineShape51.Y2 = 299
        '
        'LineShape50
        '
        Me.LineShape50.BorderColor = System.Drawing.Color.Gray
        Me.LineShape50.BorderWidth = 4
        Me.LineShape50.Name = "LineShape50"
        Me.LineShape50.X1 = 221
        Me.LineShape50.X2 = 221
        Me.LineShape50.Y1 = 339
        Me.LineShape50.Y2 = 297
        '
        'LineShape49
        '
        Me.LineShape49.BorderColor = System.Drawing.Color.Gray
        Me.LineShape49.BorderWidth = 4
        Me.LineShape49.Name = "LineShape49"
        Me.LineShape49.X1 = 214
        Me.LineShape49.X2 = 214
        Me.LineShape49.Y1 = 337
        Me.LineShape49.Y2 = 295
        '
        'LineShape48
        '
        Me.LineShape48.BorderColor = System.Drawing.Color.Gray
        Me.LineShape48.BorderWidth = 4
        Me.LineShape48.Name = "LineShape48"
        Me.LineShape48.X1 = 151
        Me.LineShape48.X2 = 151
        Me.LineShape48.Y1 = 340
        Me.LineShape48.Y2 = 298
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
        Me.LineShape43.X1 = 689
        Me.LineShape43.X2 = 426
        Me.LineShape43.Y1 = 339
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
        Me.LineShape37.X1 = 606
        Me.LineShape37.X2 = 438
        Me.LineShape37.Y1 = 323
        Me.LineShape37.Y2 = 293
        '
        'LineShape36
        '
        Me.LineShape36.BorderColor = System.Drawing.Color.Gray
        Me.LineShape36.BorderWidth = 7
        Me.LineShape36.Name = "LineShape36"
        Me.LineShape36.X1 = 437
        Me.LineShape36.X2 = 437
        Me.LineShape36.Y1 = 297
        Me.LineShape36.Y2 = 208
        '
        'LineShape35
        '
        Me.LineShape35.BorderColor = System.Drawing.Color.Gray
        Me.LineShape35.BorderWidth = 7
        Me.LineShape35.Name = "LineShape35"
        Me.LineShape35.X1 = 439
        Me.LineShape35.X2 = 518
        Me.LineShape35.Y1 = 214
        Me.LineShape35.Y2 = 199
        '
        'LineShape10
        '
        Me.LineShape10.BorderColor = System.Drawing.Color.Gray
        Me.LineShape10.BorderWidth = 12
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 683
        Me.LineShape10.X2 = 683
        Me.LineShape10.Y1 = 109
        Me.LineShape10.Y2 = 161
        '
        'LineShape34
        '
        Me.LineShape34.BorderColor = System.Drawing.Color.Gray
        Me.LineShape34.BorderWidth = 4
        Me.LineShape34.Name = "LineShape34"
        Me.LineShape34.X1 = 728
        Me.LineShape34.X2 = 688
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
        Me.LineShape33.X1 = 652
        Me.LineShape33.X2 = 604
        Me.LineShape33.Y1 = 122
        Me.LineShape33.Y2 = 122
        '
        'LineShape32
        '
        Me.LineShape32.BorderColor = System.Drawing.Color.Gray
        Me.LineShape32.BorderWidth = 4
        Me.LineShape32.Name = "LineShape32"
        Me.LineShape32.X1 = 440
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
        Me.LineShape15.X1 = 770
        Me.LineShape15.X2 = 770
        Me.LineShape15.Y1 = 30
        Me.LineShape15.Y2 = 101
        '
        'LineShape16
        '
        Me.LineShape16.BorderColor = System.Drawing.Color.Gray
        Me.LineShape16.BorderWidth = 15
        Me.LineShape16.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape16.Name = "LineShape16"
        Me.LineShape16.X1 = 770
        Me.LineShape16.X2 = 770
        Me.LineShape16.Y1 = 88
        Me.LineShape16.Y2 = 346
        '
        'LineShape31
        '
        Me.LineShape31.BorderColor = System.Drawing.Color.Gray
        Me.LineShape31.BorderWidth = 15
        Me.LineShape31.Name = "LineShape31"
        Me.LineShape31.X1 = 769
        Me.LineShape31.X2 = 857
        Me.LineShape31.Y1 = 223
        Me.LineShape31.Y2 = 192
        '
        'LineShape30
        '
        Me.LineShape30.BorderColor = System.Drawing.Color.Gray
        Me.LineShape30.BorderWidth = 12
        Me.LineShape30.Name = "LineShape30"
        Me.LineShape30.X1 = 683
        Me.LineShape30.X2 = 683
        Me.LineShape30.Y1 = 160
        Me.LineShape30.Y2 = 339
        '
        'LineShape29
        '
        Me.LineShape29.BorderColor = System.Drawing.Color.Gray
        Me.LineShape29.BorderWidth = 15
        Me.LineShape29.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape29.Name = "LineShape29"
        Me.LineShape29.X1 = 771
        Me.LineShape29.X2 = 676
        Me.LineShape29.Y1 = 339
        Me.LineShape29.Y2 = 339
        '
        'LineShape28
        '
        Me.LineShape28.BorderColor = System.Drawing.Color.Gray
        Me.LineShape28.BorderWidth = 7
        Me.LineShape28.Name = "LineShape28"
        Me.LineShape28.X1 = 519
        Me.LineShape28.X2 = 519
        Me.LineShape28.Y1 = 202
        Me.LineShape28.Y2 = 97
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
        Me.LineShape26.X2 = 440
        Me.LineShape26.Y1 = 65
        Me.LineShape26.Y2 = 75
        '
        'LineShape25
        '
        Me.LineShape25.BorderColor = System.Drawing.Color.Gray
        Me.LineShape25.BorderWidth = 4
        Me.LineShape25.Name = "LineShape25"
        Me.LineShape25.X1 = 437
        Me.LineShape25.X2 = 437
        Me.LineShape25.Y1 = 216
        Me.LineShape25.Y2 = 71
        '
        'LineShape24
        '
        Me.LineShape24.BorderColor = System.Drawing.Color.Gray
        Me.LineShape24.BorderWidth = 7
        Me.LineShape24.Name = "LineShape24"
        Me.LineShape24.X1 = 522
        Me.LineShape24.X2 = 436
        Me.LineShape24.Y1 = 100
        Me.LineShape24.Y2 = 74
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
        Me.LineShape13.X1 = 763
        Me.LineShape13.X2 = 678
        Me.LineShape13.Y1 = 95
        Me.LineShape13.Y2 = 115
        '
        'LineShape12
        '
        Me.LineShape12.BorderColor = System.Drawing.Color.Gray
        Me.LineShape12.BorderWidth = 15
        Me.LineShape12.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = 767
        Me.LineShape12.X2 = 855
        Me.LineShape12.Y1 = 93
        Me.LineShape12.Y2 = 107
        '
        'LineShape11
        '
        Me.LineShape11.BorderColor = System.Drawing.Color.Gray
        Me.LineShape11.BorderWidth = 15
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 850
        Me.LineShape11.X2 = 852
        Me.LineShape11.Y1 = 101
        Me.LineShape11.Y2 = 198
        '
        'LineShape9
        '
        Me.LineShape9.BorderColor = System.Drawing.Color.Gray
        Me.LineShape9.BorderWidth = 15
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 764
        Me.LineShape9.X2 = 870
        Me.LineShape9.Y1 = 37
        Me.LineShape9.Y2 = 10
        '
        'OvalShape1
        '
        Me.OvalShape1.BackColor = System.Drawing.Color.Gray
        Me.OvalShape1.FillColor = System.Drawing.Color.Gray
        Me.OvalShape1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape1.Location = New System.Drawing.Point(871, 60)
        Me.OvalShape1.Name = "OvalShape1"
        Me.OvalShape1.Size = New System.Drawing.Size(35, 25)
        '
        'LineShape7
        '
        Me.LineShape7.BorderColor = System.Drawing.Color.Gray
        Me.LineShape7.BorderWidth = 15
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 886
        Me.LineShape7.X2 = 910
        Me.LineShape7.Y1 = 67
        Me.LineShape7.Y2 = 35
        '
        'LineShape6
        '
        Me.LineShape6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LineShape6.BorderWidth = 6
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 84
        Me.LineShape6.X2 = 84
        Me.LineShape6.Y1 = 417
        Me.LineShape6.Y2 = 268
        '
        'LineShape5
        '
        Me.LineShape5.BorderColor = System.Drawing.Color.Gray
        Me.LineShape5.BorderWidth = 6
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 102
        Me.LineShape5.X2 = 102
        Me.LineShape5.Y1 = 421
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
        'RectangleShape3
        '
        Me.RectangleShape3.BackColor = System.Drawing.Color.Blue
        Me.RectangleShape3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape3.BorderColor = System.Drawing.Color.Blue
        Me.RectangleShape3.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.RectangleShape3.Location = New System.Drawing.Point(324, 526)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(65, 15)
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
        Me.LineShape2.X1 = 902
        Me.LineShape2.X2 = 949
        Me.LineShape2.Y1 = 35
        Me.LineShape2.Y2 = 78
        '
        'GaugeIndicator1
        '
        Me.GaugeIndicator1.BackColor = System.Drawing.Color.Transparent
        Me.GaugeIndicator1.BackColorG = System.Drawing.Color.Teal
        Me.GaugeIndicator1.ForeColorG = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GaugeIndicator1.Horizontal = False
        Me.GaugeIndicator1.Location = New System.Drawing.Point(792, 126)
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
        Me.GaugeIndicatorP1.Location = New System.Drawing.Point(310, 502)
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
        Me.GaugeIndicator2.Location = New System.Drawing.Point(704, 176)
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
        Me.GaugeIndicator4.Location = New System.Drawing.Point(537, 105)
        Me.GaugeIndicator4.Name = "GaugeIndicator4"
        Me.GaugeIndicator4.Size = New System.Drawing.Size(10, 47)
        Me.GaugeIndicator4.TabIndex = 169
        Me.GaugeIndicator4.Value = 10
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(598, 336)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(155, 238)
        Me.ListBox2.TabIndex = 170
        Me.ListBox2.Visible = False
        '
        'picRV2
        '
        Me.picRV2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picRV2.Image = CType(resources.GetObject("picRV2.Image"), System.Drawing.Image)
        Me.picRV2.Location = New System.Drawing.Point(669, 184)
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
        Me.picRV5.Location = New System.Drawing.Point(509, 119)
        Me.picRV5.Name = "picRV5"
        Me.picRV5.Size = New System.Drawing.Size(20, 20)
        Me.picRV5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRV5.TabIndex = 173
        Me.picRV5.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.lblDivTime)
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
        Me.GroupBox2.Location = New System.Drawing.Point(852, 251)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(167, 147)
        Me.GroupBox2.TabIndex = 174
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Measured"
        Me.GroupBox2.Visible = False
        '
        'lblDivTime
        '
        Me.lblDivTime.AutoSize = True
        Me.lblDivTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblDivTime.Location = New System.Drawing.Point(16, 124)
        Me.lblDivTime.Name = "lblDivTime"
        Me.lblDivTime.Size = New System.Drawing.Size(46, 13)
        Me.lblDivTime.TabIndex = 179
        Me.lblDivTime.Text = "DivTime"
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
        Me.gaugeVaha1.Location = New System.Drawing.Point(918, 68)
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
        Me.GaugeIndicator5.Location = New System.Drawing.Point(454, 106)
        Me.GaugeIndicator5.Name = "GaugeIndicator5"
        Me.GaugeIndicator5.Size = New System.Drawing.Size(10, 47)
        Me.GaugeIndicator5.TabIndex = 177
        Me.GaugeIndicator5.Value = 10
        '
        'picK4
        '
        Me.picK4.BackColor = System.Drawing.Color.Transparent
        Me.picK4.BackgroundImage = CType(resources.GetObject("picK4.BackgroundImage"), System.Drawing.Image)
        Me.picK4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK4.Image = CType(resources.GetObject("picK4.Image"), System.Drawing.Image)
        Me.picK4.Location = New System.Drawing.Point(93, 364)
        Me.picK4.Name = "picK4"
        Me.picK4.Size = New System.Drawing.Size(20, 20)
        Me.picK4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK4.TabIndex = 179
        Me.picK4.TabStop = False
        '
        'picK5
        '
        Me.picK5.BackColor = System.Drawing.Color.Transparent
        Me.picK5.BackgroundImage = CType(resources.GetObject("picK5.BackgroundImage"), System.Drawing.Image)
        Me.picK5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK5.Image = CType(resources.GetObject("picK5.Image"), System.Drawing.Image)
        Me.picK5.Location = New System.Drawing.Point(74, 257)
        Me.picK5.Name = "picK5"
        Me.picK5.Size = New System.Drawing.Size(20, 20)
        Me.picK5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK5.TabIndex = 181
        Me.picK5.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(119, 371)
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
        Me.Label16.Location = New System.Drawing.Point(359, 510)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(22, 13)
        Me.Label16.TabIndex = 190
        Me.Label16.Text = "P1"
        '
        'picK10
        '
        Me.picK10.BackColor = System.Drawing.Color.Transparent
        Me.picK10.BackgroundImage = CType(resources.GetObject("picK10.BackgroundImage"), System.Drawing.Image)
        Me.picK10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK10.Image = CType(resources.GetObject("picK10.Image"), System.Drawing.Image)
        Me.picK10.Location = New System.Drawing.Point(415, 320)
        Me.picK10.Name = "picK10"
        Me.picK10.Size = New System.Drawing.Size(38, 38)
        Me.picK10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK10.TabIndex = 191
        Me.picK10.TabStop = False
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
        'picK13
        '
        Me.picK13.BackColor = System.Drawing.Color.Transparent
        Me.picK13.BackgroundImage = CType(resources.GetObject("picK13.BackgroundImage"), System.Drawing.Image)
        Me.picK13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK13.Image = CType(resources.GetObject("picK13.Image"), System.Drawing.Image)
        Me.picK13.Location = New System.Drawing.Point(832, 125)
        Me.picK13.Name = "picK13"
        Me.picK13.Size = New System.Drawing.Size(38, 38)
        Me.picK13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK13.TabIndex = 196
        Me.picK13.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(874, 137)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(33, 13)
        Me.Label22.TabIndex = 197
        Me.Label22.Text = "VI12"
        '
        'picEtal1
        '
        Me.picEtal1.BackColor = System.Drawing.Color.Transparent
        Me.picEtal1.BackgroundImage = Global.My.Resources.Resources.KOHUTPNE
        Me.picEtal1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picEtal1.Image = CType(resources.GetObject("picEtal1.Image"), System.Drawing.Image)
        Me.picEtal1.Location = New System.Drawing.Point(752, 241)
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
        Me.picK8.Location = New System.Drawing.Point(121, 289)
        Me.picK8.Name = "picK8"
        Me.picK8.Size = New System.Drawing.Size(20, 20)
        Me.picK8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK8.TabIndex = 199
        Me.picK8.TabStop = False
        '
        'picK21
        '
        Me.picK21.BackColor = System.Drawing.Color.Transparent
        Me.picK21.BackgroundImage = CType(resources.GetObject("picK21.BackgroundImage"), System.Drawing.Image)
        Me.picK21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK21.Image = CType(resources.GetObject("picK21.Image"), System.Drawing.Image)
        Me.picK21.Location = New System.Drawing.Point(427, 259)
        Me.picK21.Name = "picK21"
        Me.picK21.Size = New System.Drawing.Size(20, 20)
        Me.picK21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK21.TabIndex = 200
        Me.picK21.TabStop = False
        '
        'picK9
        '
        Me.picK9.BackColor = System.Drawing.Color.Transparent
        Me.picK9.BackgroundImage = CType(resources.GetObject("picK9.BackgroundImage"), System.Drawing.Image)
        Me.picK9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK9.Image = CType(resources.GetObject("picK9.Image"), System.Drawing.Image)
        Me.picK9.Location = New System.Drawing.Point(372, 288)
        Me.picK9.Name = "picK9"
        Me.picK9.Size = New System.Drawing.Size(20, 20)
        Me.picK9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK9.TabIndex = 201
        Me.picK9.TabStop = False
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
        Me.Label23.Location = New System.Drawing.Point(451, 270)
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
        Me.Label28.Location = New System.Drawing.Point(706, 362)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(33, 13)
        Me.Label28.TabIndex = 208
        Me.Label28.Text = "VI11"
        '
        'picK12
        '
        Me.picK12.BackColor = System.Drawing.Color.Transparent
        Me.picK12.BackgroundImage = CType(resources.GetObject("picK12.BackgroundImage"), System.Drawing.Image)
        Me.picK12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK12.Cursor = System.Windows.Forms.Cursors.Default
        Me.picK12.Image = CType(resources.GetObject("picK12.Image"), System.Drawing.Image)
        Me.picK12.Location = New System.Drawing.Point(704, 320)
        Me.picK12.Name = "picK12"
        Me.picK12.Size = New System.Drawing.Size(38, 38)
        Me.picK12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK12.TabIndex = 207
        Me.picK12.TabStop = False
        '
        'picK14
        '
        Me.picK14.BackColor = System.Drawing.Color.Transparent
        Me.picK14.BackgroundImage = CType(resources.GetObject("picK14.BackgroundImage"), System.Drawing.Image)
        Me.picK14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK14.Image = CType(resources.GetObject("picK14.Image"), System.Drawing.Image)
        Me.picK14.Location = New System.Drawing.Point(751, 46)
        Me.picK14.Name = "picK14"
        Me.picK14.Size = New System.Drawing.Size(38, 38)
        Me.picK14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK14.TabIndex = 209
        Me.picK14.TabStop = False
        '
        'picK15
        '
        Me.picK15.BackColor = System.Drawing.Color.Transparent
        Me.picK15.BackgroundImage = CType(resources.GetObject("picK15.BackgroundImage"), System.Drawing.Image)
        Me.picK15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK15.Image = CType(resources.GetObject("picK15.Image"), System.Drawing.Image)
        Me.picK15.Location = New System.Drawing.Point(667, 274)
        Me.picK15.Name = "picK15"
        Me.picK15.Size = New System.Drawing.Size(32, 32)
        Me.picK15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK15.TabIndex = 210
        Me.picK15.TabStop = False
        '
        'picK16
        '
        Me.picK16.BackColor = System.Drawing.Color.Transparent
        Me.picK16.BackgroundImage = CType(resources.GetObject("picK16.BackgroundImage"), System.Drawing.Image)
        Me.picK16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK16.Image = CType(resources.GetObject("picK16.Image"), System.Drawing.Image)
        Me.picK16.Location = New System.Drawing.Point(667, 125)
        Me.picK16.Name = "picK16"
        Me.picK16.Size = New System.Drawing.Size(32, 32)
        Me.picK16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK16.TabIndex = 211
        Me.picK16.TabStop = False
        '
        'picK17
        '
        Me.picK17.BackColor = System.Drawing.Color.Transparent
        Me.picK17.BackgroundImage = CType(resources.GetObject("picK17.BackgroundImage"), System.Drawing.Image)
        Me.picK17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK17.Image = CType(resources.GetObject("picK17.Image"), System.Drawing.Image)
        Me.picK17.Location = New System.Drawing.Point(696, 155)
        Me.picK17.Name = "picK17"
        Me.picK17.Size = New System.Drawing.Size(20, 20)
        Me.picK17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK17.TabIndex = 212
        Me.picK17.TabStop = False
        '
        'picK20
        '
        Me.picK20.BackColor = System.Drawing.Color.Transparent
        Me.picK20.BackgroundImage = CType(resources.GetObject("picK20.BackgroundImage"), System.Drawing.Image)
        Me.picK20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK20.Image = CType(resources.GetObject("picK20.Image"), System.Drawing.Image)
        Me.picK20.Location = New System.Drawing.Point(620, 112)
        Me.picK20.Name = "picK20"
        Me.picK20.Size = New System.Drawing.Size(20, 20)
        Me.picK20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK20.TabIndex = 213
        Me.picK20.TabStop = False
        '
        'picK24
        '
        Me.picK24.BackColor = System.Drawing.Color.Transparent
        Me.picK24.BackgroundImage = CType(resources.GetObject("picK24.BackgroundImage"), System.Drawing.Image)
        Me.picK24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK24.Image = CType(resources.GetObject("picK24.Image"), System.Drawing.Image)
        Me.picK24.Location = New System.Drawing.Point(403, 204)
        Me.picK24.Name = "picK24"
        Me.picK24.Size = New System.Drawing.Size(20, 20)
        Me.picK24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK24.TabIndex = 214
        Me.picK24.TabStop = False
        '
        'picK19
        '
        Me.picK19.BackColor = System.Drawing.Color.Transparent
        Me.picK19.BackgroundImage = CType(resources.GetObject("picK19.BackgroundImage"), System.Drawing.Image)
        Me.picK19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK19.Image = CType(resources.GetObject("picK19.Image"), System.Drawing.Image)
        Me.picK19.Location = New System.Drawing.Point(589, 84)
        Me.picK19.Name = "picK19"
        Me.picK19.Size = New System.Drawing.Size(28, 28)
        Me.picK19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK19.TabIndex = 215
        Me.picK19.TabStop = False
        '
        'picEtal3
        '
        Me.picEtal3.BackColor = System.Drawing.Color.Transparent
        Me.picEtal3.BackgroundImage = Global.My.Resources.Resources.KOHUTPNE
        Me.picEtal3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picEtal3.Image = CType(resources.GetObject("picEtal3.Image"), System.Drawing.Image)
        Me.picEtal3.Location = New System.Drawing.Point(591, 227)
        Me.picEtal3.Name = "picEtal3"
        Me.picEtal3.Size = New System.Drawing.Size(25, 25)
        Me.picEtal3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEtal3.TabIndex = 216
        Me.picEtal3.TabStop = False
        '
        'picK18
        '
        Me.picK18.BackColor = System.Drawing.Color.Transparent
        Me.picK18.BackgroundImage = CType(resources.GetObject("picK18.BackgroundImage"), System.Drawing.Image)
        Me.picK18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK18.Image = CType(resources.GetObject("picK18.Image"), System.Drawing.Image)
        Me.picK18.Location = New System.Drawing.Point(589, 276)
        Me.picK18.Name = "picK18"
        Me.picK18.Size = New System.Drawing.Size(28, 28)
        Me.picK18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK18.TabIndex = 217
        Me.picK18.TabStop = False
        '
        'picK23
        '
        Me.picK23.BackColor = System.Drawing.Color.Transparent
        Me.picK23.BackgroundImage = CType(resources.GetObject("picK23.BackgroundImage"), System.Drawing.Image)
        Me.picK23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK23.Image = CType(resources.GetObject("picK23.Image"), System.Drawing.Image)
        Me.picK23.Location = New System.Drawing.Point(507, 157)
        Me.picK23.Name = "picK23"
        Me.picK23.Size = New System.Drawing.Size(24, 24)
        Me.picK23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK23.TabIndex = 218
        Me.picK23.TabStop = False
        '
        'picK22
        '
        Me.picK22.BackColor = System.Drawing.Color.Transparent
        Me.picK22.BackgroundImage = CType(resources.GetObject("picK22.BackgroundImage"), System.Drawing.Image)
        Me.picK22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK22.Image = CType(resources.GetObject("picK22.Image"), System.Drawing.Image)
        Me.picK22.Location = New System.Drawing.Point(427, 161)
        Me.picK22.Name = "picK22"
        Me.picK22.Size = New System.Drawing.Size(20, 20)
        Me.picK22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK22.TabIndex = 219
        Me.picK22.TabStop = False
        '
        'picK29
        '
        Me.picK29.BackColor = System.Drawing.Color.Transparent
        Me.picK29.BackgroundImage = CType(resources.GetObject("picK29.BackgroundImage"), System.Drawing.Image)
        Me.picK29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK29.Image = CType(resources.GetObject("picK29.Image"), System.Drawing.Image)
        Me.picK29.Location = New System.Drawing.Point(171, 288)
        Me.picK29.Name = "picK29"
        Me.picK29.Size = New System.Drawing.Size(20, 20)
        Me.picK29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK29.TabIndex = 220
        Me.picK29.TabStop = False
        '
        'picK30
        '
        Me.picK30.BackColor = System.Drawing.Color.Transparent
        Me.picK30.BackgroundImage = CType(resources.GetObject("picK30.BackgroundImage"), System.Drawing.Image)
        Me.picK30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK30.Image = CType(resources.GetObject("picK30.Image"), System.Drawing.Image)
        Me.picK30.Location = New System.Drawing.Point(241, 288)
        Me.picK30.Name = "picK30"
        Me.picK30.Size = New System.Drawing.Size(20, 20)
        Me.picK30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK30.TabIndex = 221
        Me.picK30.TabStop = False
        '
        'picK31
        '
        Me.picK31.BackColor = System.Drawing.Color.Transparent
        Me.picK31.BackgroundImage = CType(resources.GetObject("picK31.BackgroundImage"), System.Drawing.Image)
        Me.picK31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK31.Image = CType(resources.GetObject("picK31.Image"), System.Drawing.Image)
        Me.picK31.Location = New System.Drawing.Point(311, 288)
        Me.picK31.Name = "picK31"
        Me.picK31.Size = New System.Drawing.Size(20, 20)
        Me.picK31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK31.TabIndex = 222
        Me.picK31.TabStop = False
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
        Me.picVB1.Location = New System.Drawing.Point(957, 181)
        Me.picVB1.Name = "picVB1"
        Me.picVB1.Size = New System.Drawing.Size(20, 20)
        Me.picVB1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picVB1.TabIndex = 225
        Me.picVB1.TabStop = False
        '
        'picK6
        '
        Me.picK6.BackColor = System.Drawing.Color.Transparent
        Me.picK6.BackgroundImage = CType(resources.GetObject("picK6.BackgroundImage"), System.Drawing.Image)
        Me.picK6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK6.Image = CType(resources.GetObject("picK6.Image"), System.Drawing.Image)
        Me.picK6.Location = New System.Drawing.Point(56, 442)
        Me.picK6.Name = "picK6"
        Me.picK6.Size = New System.Drawing.Size(20, 20)
        Me.picK6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK6.TabIndex = 226
        Me.picK6.TabStop = False
        '
        'picK11
        '
        Me.picK11.BackColor = System.Drawing.Color.Transparent
        Me.picK11.BackgroundImage = CType(resources.GetObject("picK11.BackgroundImage"), System.Drawing.Image)
        Me.picK11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK11.Image = CType(resources.GetObject("picK11.Image"), System.Drawing.Image)
        Me.picK11.Location = New System.Drawing.Point(150, 416)
        Me.picK11.Name = "picK11"
        Me.picK11.Size = New System.Drawing.Size(20, 20)
        Me.picK11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK11.TabIndex = 227
        Me.picK11.TabStop = False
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
        Me.Label32.Location = New System.Drawing.Point(148, 400)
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
        Me.Label36.Location = New System.Drawing.Point(443, 183)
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
        Me.Label38.Location = New System.Drawing.Point(550, 288)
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
        Me.Label42.Location = New System.Drawing.Point(702, 124)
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
        Me.Label43.Location = New System.Drawing.Point(782, 288)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(18, 13)
        Me.Label43.TabIndex = 248
        Me.Label43.Text = "I1"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label44.Location = New System.Drawing.Point(703, 242)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(18, 13)
        Me.Label44.TabIndex = 249
        Me.Label44.Text = "I2"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label45.Location = New System.Drawing.Point(568, 241)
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
        Me.Label46.Location = New System.Drawing.Point(451, 239)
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
        Me.Label48.Location = New System.Drawing.Point(981, 181)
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
        Me.Label49.Location = New System.Drawing.Point(971, 15)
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
        Me.Label50.Location = New System.Drawing.Point(361, 1)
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
        Me.Label51.Location = New System.Drawing.Point(714, 55)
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
        Me.Label52.Location = New System.Drawing.Point(701, 288)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(33, 13)
        Me.Label52.TabIndex = 257
        Me.Label52.Text = "VI21"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(635, 193)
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
        Me.Label55.Location = New System.Drawing.Point(477, 124)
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
        Me.lblVaha1.Location = New System.Drawing.Point(863, 174)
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
        Me.Label57.Location = New System.Drawing.Point(563, 206)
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
        Me.Label58.Location = New System.Drawing.Point(639, 221)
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
        Me.Label59.Location = New System.Drawing.Point(725, 218)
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
        Me.Label60.Location = New System.Drawing.Point(428, 209)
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
        Me.Button11.Location = New System.Drawing.Point(334, 17)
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
        Me.Button10.Location = New System.Drawing.Point(915, 8)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(53, 24)
        Me.Button10.TabIndex = 268
        Me.Button10.Text = "Test"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'picDole1
        '
        Me.picDole1.BackColor = System.Drawing.Color.Transparent
        Me.picDole1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picDole1.Image = CType(resources.GetObject("picDole1.Image"), System.Drawing.Image)
        Me.picDole1.Location = New System.Drawing.Point(1005, 178)
        Me.picDole1.Name = "picDole1"
        Me.picDole1.Size = New System.Drawing.Size(20, 20)
        Me.picDole1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picDole1.TabIndex = 270
        Me.picDole1.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(317, 46)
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
        Me.Button12.Location = New System.Drawing.Point(295, 60)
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
        Me.lblT3.Location = New System.Drawing.Point(833, 30)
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
        Me.Label62.Location = New System.Drawing.Point(476, 351)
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
        Me.Label63.Location = New System.Drawing.Point(931, 79)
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
        Me.Label65.Location = New System.Drawing.Point(948, 102)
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
        Me.GaugeKl1.Location = New System.Drawing.Point(930, 38)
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
        Me.GaugeKl2.Location = New System.Drawing.Point(402, 36)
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
        Me.GaugeKl3.Location = New System.Drawing.Point(393, 111)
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
        '
        'lblT5
        '
        Me.lblT5.AutoSize = True
        Me.lblT5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblT5.Location = New System.Drawing.Point(31, 155)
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
        Me.Label70.Text = "Fuzhou 150"
        '
        'picCe5
        '
        Me.picCe5.BackgroundImage = CType(resources.GetObject("picCe5.BackgroundImage"), System.Drawing.Image)
        Me.picCe5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCe5.Image = CType(resources.GetObject("picCe5.Image"), System.Drawing.Image)
        Me.picCe5.Location = New System.Drawing.Point(271, 552)
        Me.picCe5.Name = "picCe5"
        Me.picCe5.Size = New System.Drawing.Size(20, 20)
        Me.picCe5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe5.TabIndex = 295
        Me.picCe5.TabStop = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Open Sans", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label71.Location = New System.Drawing.Point(245, 540)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(20, 15)
        Me.Label71.TabIndex = 296
        Me.Label71.Text = "P5"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label72.Location = New System.Drawing.Point(255, 504)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(22, 13)
        Me.Label72.TabIndex = 297
        Me.Label72.Text = "P2"
        '
        'picCe2
        '
        Me.picCe2.BackgroundImage = CType(resources.GetObject("picCe2.BackgroundImage"), System.Drawing.Image)
        Me.picCe2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCe2.Image = CType(resources.GetObject("picCe2.Image"), System.Drawing.Image)
        Me.picCe2.Location = New System.Drawing.Point(277, 482)
        Me.picCe2.Name = "picCe2"
        Me.picCe2.Size = New System.Drawing.Size(30, 30)
        Me.picCe2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe2.TabIndex = 298
        Me.picCe2.TabStop = False
        '
        'picCe3
        '
        Me.picCe3.BackgroundImage = CType(resources.GetObject("picCe3.BackgroundImage"), System.Drawing.Image)
        Me.picCe3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCe3.Image = CType(resources.GetObject("picCe3.Image"), System.Drawing.Image)
        Me.picCe3.Location = New System.Drawing.Point(333, 462)
        Me.picCe3.Name = "picCe3"
        Me.picCe3.Size = New System.Drawing.Size(25, 25)
        Me.picCe3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe3.TabIndex = 299
        Me.picCe3.TabStop = False
        '
        'picCe4
        '
        Me.picCe4.BackgroundImage = CType(resources.GetObject("picCe4.BackgroundImage"), System.Drawing.Image)
        Me.picCe4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCe4.Image = CType(resources.GetObject("picCe4.Image"), System.Drawing.Image)
        Me.picCe4.Location = New System.Drawing.Point(313, 435)
        Me.picCe4.Name = "picCe4"
        Me.picCe4.Size = New System.Drawing.Size(20, 20)
        Me.picCe4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe4.TabIndex = 300
        Me.picCe4.TabStop = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label73.Location = New System.Drawing.Point(34, 465)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(30, 13)
        Me.Label73.TabIndex = 301
        Me.Label73.Text = "VZ6"
        '
        'picK7
        '
        Me.picK7.BackColor = System.Drawing.Color.Transparent
        Me.picK7.BackgroundImage = CType(resources.GetObject("picK7.BackgroundImage"), System.Drawing.Image)
        Me.picK7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK7.Image = CType(resources.GetObject("picK7.Image"), System.Drawing.Image)
        Me.picK7.Location = New System.Drawing.Point(93, 444)
        Me.picK7.Name = "picK7"
        Me.picK7.Size = New System.Drawing.Size(20, 20)
        Me.picK7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK7.TabIndex = 302
        Me.picK7.TabStop = False
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label74.Location = New System.Drawing.Point(116, 449)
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
        Me.GaugeIndicator6.Location = New System.Drawing.Point(208, 400)
        Me.GaugeIndicator6.Name = "GaugeIndicator6"
        Me.GaugeIndicator6.Size = New System.Drawing.Size(46, 11)
        Me.GaugeIndicator6.TabIndex = 305
        Me.GaugeIndicator6.Value = 10
        '
        'picVRZ1
        '
        Me.picVRZ1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picVRZ1.Image = CType(resources.GetObject("picVRZ1.Image"), System.Drawing.Image)
        Me.picVRZ1.Location = New System.Drawing.Point(220, 416)
        Me.picVRZ1.Name = "picVRZ1"
        Me.picVRZ1.Size = New System.Drawing.Size(20, 20)
        Me.picVRZ1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picVRZ1.TabIndex = 304
        Me.picVRZ1.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(357, 452)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(22, 13)
        Me.Label17.TabIndex = 306
        Me.Label17.Text = "P3"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(291, 450)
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
        Me.Label10.Location = New System.Drawing.Point(400, 364)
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
        Me.GaugeIndicatorP4.Location = New System.Drawing.Point(298, 412)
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
        Me.Label20.Location = New System.Drawing.Point(341, 431)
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
        Me.Label24.Location = New System.Drawing.Point(359, 533)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(42, 16)
        Me.Label24.TabIndex = 311
        Me.Label24.Text = "Error"
        Me.Label24.Visible = False
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(759, 408)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox4.TabIndex = 312
        Me.CheckBox4.Text = "Log command"
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.CheckBox4.Visible = False
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(224, 62)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox5.TabIndex = 71
        Me.CheckBox5.Text = "Sy"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'UserControl1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.picVRZ1)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.picK7)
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
        Me.Controls.Add(Me.picDole1)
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
        Me.Controls.Add(Me.picK11)
        Me.Controls.Add(Me.picK6)
        Me.Controls.Add(Me.picVB1)
        Me.Controls.Add(Me.picVB2)
        Me.Controls.Add(Me.picK31)
        Me.Controls.Add(Me.picK30)
        Me.Controls.Add(Me.picK29)
        Me.Controls.Add(Me.picK22)
        Me.Controls.Add(Me.picK23)
        Me.Controls.Add(Me.picK18)
        Me.Controls.Add(Me.picEtal3)
        Me.Controls.Add(Me.picK19)
        Me.Controls.Add(Me.picK24)
        Me.Controls.Add(Me.picK20)
        Me.Controls.Add(Me.picK17)
        Me.Controls.Add(Me.picK16)
        Me.Controls.Add(Me.picK15)
        Me.Controls.Add(Me.picK14)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.picK12)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.picK9)
        Me.Controls.Add(Me.picK21)
        Me.Controls.Add(Me.picK8)
        Me.Controls.Add(Me.picEtal1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.picK13)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.picK10)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.picK5)
        Me.Controls.Add(Me.picK4)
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
        Me.Controls.Add(Me.picK3)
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
        Me.Controls.Add(Me.GaugeIndicator4)
        Me.Controls.Add(Me.GaugeKl1)
        Me.Controls.Add(Me.GaugeIndicatorP1)
        Me.Controls.Add(Me.gaugeVaha1)
        Me.Controls.Add(Me.gaugeVaha2)
        Me.Controls.Add(Me.GaugeIndicator3)
        Me.Controls.Add(Me.GaugeIndicator2)
        Me.Controls.Add(Me.GaugeIndicatorP4)
        Me.Controls.Add(Me.GaugeIndicator5)
        Me.Controls.Add(Me.GaugeIndicator1)
        Me.Controls.Add(Me.GaugeIndicator6)
        Me.Controls.Add(Me.GaugeKl2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "UserControl1"
        Me.Size = New System.Drawing.Size(1022, 574)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.picEtal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEtal4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRV4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCe1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRV3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRV5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.picK4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEtal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEtal3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picVB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picVB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDole1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDole2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCe5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCe2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCe3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCe4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picVRZ1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
