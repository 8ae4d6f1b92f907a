Namespace ControlComponent_Daldevo2015
Partial Class UserControl1
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.lblIndikComR = New System.Windows.Forms.Label()
        Me.lblKK1 = New System.Windows.Forms.Label()
        Me.lblRV1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblChyba = New System.Windows.Forms.Label()
        Me.lblIndikCom = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape80 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape73 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape69 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape68 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape27 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape41 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape4 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LineShape67 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape77 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape24 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape23 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape66 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape63 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape57 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape53 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape36 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LineShape49 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape46 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape42 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape40 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape56 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape52 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape37 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape33 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape21 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape32 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape20 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape79 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape78 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape70 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape43 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape93 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape62 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape61 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape50 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape44 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape34 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LineShape30 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape29 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape74 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape35 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape72 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape60 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape59 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape55 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape54 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape51 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape45 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape28 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape26 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape25 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape22 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape48 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape58 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape75 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape47 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape76 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape13 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LineShape71 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape65 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape64 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape5 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LineShape39 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape38 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.gaugeRV1 = New GaugeInd.GaugeIndicator()
        Me.GaugeIndicatorP1 = New GaugeInd.GaugeIndicator()
        Me.gaugeRV2 = New GaugeInd.GaugeIndicator()
        Me.gaugeRV3 = New GaugeInd.GaugeIndicator()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.gaugeVaha1 = New GaugeInd.GaugeIndicator()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.lblVaha1 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.lblT2 = New System.Windows.Forms.Label()
        Me.lblT1 = New System.Windows.Forms.Label()
        Me.lblT3 = New System.Windows.Forms.Label()
        Me.lblT0 = New System.Windows.Forms.Label()
        Me.lblP1 = New System.Windows.Forms.Label()
        Me.lblP2 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.lblMaxVaha1 = New System.Windows.Forms.Label()
        Me.GaugeKl1 = New GaugeInd.GaugeIndicator()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.lblP3 = New System.Windows.Forms.Label()
        Me.lblt4 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ServiceController1 = New System.ServiceProcess.ServiceController()
        Me.lblT5 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.GaugeIndicatorP2 = New GaugeInd.GaugeIndicator()
        Me.GaugeIndicatorP3 = New GaugeInd.GaugeIndicator()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.lblT6 = New System.Windows.Forms.Label()
        Me.lblT7 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblStatRV1 = New System.Windows.Forms.Label()
        Me.lblStatRV2 = New System.Windows.Forms.Label()
        Me.lblStatRV3 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.gaugeRV5 = New GaugeInd.GaugeIndicator()
        Me.lblStatRV5 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblP4 = New System.Windows.Forms.Label()
        Me.GaugeKl2 = New GaugeInd.GaugeIndicator()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.picK32 = New System.Windows.Forms.PictureBox()
        Me.picK31 = New System.Windows.Forms.PictureBox()
        Me.picK30 = New System.Windows.Forms.PictureBox()
        Me.picK29 = New System.Windows.Forms.PictureBox()
        Me.lblValRV5 = New System.Windows.Forms.Label()
        Me.GaugeIndicator5 = New GaugeInd.GaugeIndicator()
        Me.GaugeIndicator8 = New GaugeInd.GaugeIndicator()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape31 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lblValRV1 = New System.Windows.Forms.Label()
        Me.lblValRV2 = New System.Windows.Forms.Label()
        Me.lblValRV3 = New System.Windows.Forms.Label()
        Me.lblUpinac = New System.Windows.Forms.Label()
        Me.GaugeIndicatorP4 = New GaugeInd.GaugeIndicator()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.gaugeVaha2 = New GaugeInd.GaugeIndicator()
        Me.gaugeRV4 = New GaugeInd.GaugeIndicator()
        Me.lblVaha2 = New System.Windows.Forms.Label()
        Me.lblStatRV4 = New System.Windows.Forms.Label()
        Me.lblValRV4 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lblMaxVaha2 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.picDole2 = New System.Windows.Forms.PictureBox()
        Me.picVB2 = New System.Windows.Forms.PictureBox()
        Me.picCe4 = New System.Windows.Forms.PictureBox()
        Me.picK15 = New System.Windows.Forms.PictureBox()
        Me.picK14 = New System.Windows.Forms.PictureBox()
        Me.picRV4 = New System.Windows.Forms.PictureBox()
        Me.picKryt = New System.Windows.Forms.PictureBox()
        Me.picK11 = New System.Windows.Forms.PictureBox()
        Me.picK2 = New System.Windows.Forms.PictureBox()
        Me.picCe3 = New System.Windows.Forms.PictureBox()
        Me.picK22 = New System.Windows.Forms.PictureBox()
        Me.picK12 = New System.Windows.Forms.PictureBox()
        Me.picK16 = New System.Windows.Forms.PictureBox()
        Me.picK4 = New System.Windows.Forms.PictureBox()
        Me.picK13 = New System.Windows.Forms.PictureBox()
        Me.picK20 = New System.Windows.Forms.PictureBox()
        Me.picK21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.picK7 = New System.Windows.Forms.PictureBox()
        Me.picK6 = New System.Windows.Forms.PictureBox()
        Me.picK5 = New System.Windows.Forms.PictureBox()
        Me.picK3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.picK1 = New System.Windows.Forms.PictureBox()
        Me.picEvac = New System.Windows.Forms.PictureBox()
        Me.picDole1 = New System.Windows.Forms.PictureBox()
        Me.picVRZ1 = New System.Windows.Forms.PictureBox()
        Me.picK10 = New System.Windows.Forms.PictureBox()
        Me.picCe2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.picVB1 = New System.Windows.Forms.PictureBox()
        Me.picEtal3 = New System.Windows.Forms.PictureBox()
        Me.picK9 = New System.Windows.Forms.PictureBox()
        Me.picEtal1 = New System.Windows.Forms.PictureBox()
        Me.picK8 = New System.Windows.Forms.PictureBox()
        Me.picRV3 = New System.Windows.Forms.PictureBox()
        Me.picRV2 = New System.Windows.Forms.PictureBox()
        Me.picEtal2 = New System.Windows.Forms.PictureBox()
        Me.picRV1 = New System.Windows.Forms.PictureBox()
        Me.picCe1 = New System.Windows.Forms.PictureBox()
        Me.picZavazie1a = New System.Windows.Forms.PictureBox()
        Me.picDoleZ1a = New System.Windows.Forms.PictureBox()
        Me.picZavazie2 = New System.Windows.Forms.PictureBox()
        Me.picDoleZ2 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.picZavazie1b = New System.Windows.Forms.PictureBox()
        Me.picZavazie1c = New System.Windows.Forms.PictureBox()
        Me.picDoleZ1b = New System.Windows.Forms.PictureBox()
        Me.picDoleZ1c = New System.Windows.Forms.PictureBox()
        Me.picK33 = New System.Windows.Forms.PictureBox()
        Me.picK34 = New System.Windows.Forms.PictureBox()
        Me.picK39 = New System.Windows.Forms.PictureBox()
        Me.picK40 = New System.Windows.Forms.PictureBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.picK32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDole2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKryt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEvac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDole1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVRZ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEtal3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEtal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEtal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picZavazie1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDoleZ1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picZavazie2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDoleZ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picZavazie1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picZavazie1c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDoleZ1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDoleZ1c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'SerialPort1
        '
        Me.SerialPort1.DtrEnable = True
        Me.SerialPort1.WriteTimeout = 4000
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(235, 42)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(39, 17)
        Me.CheckBox2.TabIndex = 68
        Me.CheckBox2.Text = "Sc"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.CheckBox10)
        Me.GroupBox1.Controls.Add(Me.Button16)
        Me.GroupBox1.Controls.Add(Me.Button20)
        Me.GroupBox1.Controls.Add(Me.Button12)
        Me.GroupBox1.Controls.Add(Me.Button19)
        Me.GroupBox1.Controls.Add(Me.CheckBox9)
        Me.GroupBox1.Controls.Add(Me.TextBox9)
        Me.GroupBox1.Controls.Add(Me.Label86)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.TextBox8)
        Me.GroupBox1.Controls.Add(Me.Label90)
        Me.GroupBox1.Controls.Add(Me.CheckBox8)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.TextBox7)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.CheckBox7)
        Me.GroupBox1.Controls.Add(Me.CheckBox6)
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.Label77)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.Label75)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Button15)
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
        Me.GroupBox1.Location = New System.Drawing.Point(825, 427)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(327, 198)
        Me.GroupBox1.TabIndex = 141
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Simulacia"
        Me.GroupBox1.Visible = False
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(280, 25)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(48, 17)
        Me.CheckBox10.TabIndex = 403
        Me.CheckBox10.Text = "VI31"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button16.Location = New System.Drawing.Point(89, 175)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(62, 19)
        Me.Button16.TabIndex = 402
        Me.Button16.Text = "Reset Filt"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Aqua
        Me.Button20.Location = New System.Drawing.Point(12, 175)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(62, 19)
        Me.Button20.TabIndex = 401
        Me.Button20.Text = "Posl.Filt"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button12.Location = New System.Drawing.Point(94, 163)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(31, 19)
        Me.Button12.TabIndex = 400
        Me.Button12.Text = "ts"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button19.Location = New System.Drawing.Point(94, 147)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(31, 19)
        Me.Button19.TabIndex = 399
        Me.Button19.Text = "tk"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(238, 152)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(33, 17)
        Me.CheckBox9.TabIndex = 398
        Me.CheckBox9.Text = "K"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox9.Location = New System.Drawing.Point(185, 150)
        Me.TextBox9.MaxLength = 2
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(16, 20)
        Me.TextBox9.TabIndex = 397
        Me.TextBox9.Text = "0"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(131, 153)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(47, 13)
        Me.Label86.TabIndex = 396
        Me.Label86.Text = "Modk9V"
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button14.Location = New System.Drawing.Point(142, 132)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(88, 19)
        Me.Button14.TabIndex = 389
        Me.Button14.Text = "Nabrat Counter"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox8.Location = New System.Drawing.Point(99, 100)
        Me.TextBox8.MaxLength = 2
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(16, 20)
        Me.TextBox8.TabIndex = 382
        Me.TextBox8.Text = "0"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(67, 103)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(20, 13)
        Me.Label90.TabIndex = 381
        Me.Label90.Text = "Filt"
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(236, 62)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox8.TabIndex = 380
        Me.CheckBox8.Text = "Sy"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(67, 85)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(29, 13)
        Me.Label30.TabIndex = 379
        Me.Label30.Text = "Stab"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox7.Location = New System.Drawing.Point(99, 82)
        Me.TextBox7.MaxLength = 2
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(16, 20)
        Me.TextBox7.TabIndex = 378
        Me.TextBox7.Text = "1"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox6.Location = New System.Drawing.Point(98, 19)
        Me.TextBox6.MaxLength = 1
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(16, 20)
        Me.TextBox6.TabIndex = 377
        Me.TextBox6.Text = "1"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(237, 134)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(40, 17)
        Me.CheckBox7.TabIndex = 376
        Me.CheckBox7.Text = "HF"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(237, 112)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(40, 17)
        Me.CheckBox6.TabIndex = 375
        Me.CheckBox6.Text = "D1"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(237, 92)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(40, 17)
        Me.CheckBox5.TabIndex = 374
        Me.CheckBox5.Text = "D0"
        Me.CheckBox5.UseVisualStyleBackColor = True
        Me.CheckBox5.Visible = False
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(115, 68)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(15, 13)
        Me.Label77.TabIndex = 373
        Me.Label77.Text = "%"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox5.Location = New System.Drawing.Point(80, 63)
        Me.TextBox5.MaxLength = 4
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(31, 20)
        Me.TextBox5.TabIndex = 372
        Me.TextBox5.Text = "50"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(121, 43)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(20, 13)
        Me.Label75.TabIndex = 371
        Me.Label75.Text = "Hz"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox4.Location = New System.Drawing.Point(87, 40)
        Me.TextBox4.MaxLength = 4
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(31, 20)
        Me.TextBox4.TabIndex = 370
        Me.TextBox4.Text = "500"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox3.Location = New System.Drawing.Point(68, 40)
        Me.TextBox3.MaxLength = 1
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(16, 20)
        Me.TextBox3.TabIndex = 369
        Me.TextBox3.Text = "1"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button15.Location = New System.Drawing.Point(11, 150)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(63, 19)
        Me.Button15.TabIndex = 71
        Me.Button15.Text = "I11+I12"
        Me.Button15.UseVisualStyleBackColor = False
        Me.Button15.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(76, 125)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(22, 20)
        Me.TextBox1.TabIndex = 70
        Me.TextBox1.Text = "3"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Yellow
        Me.Button13.Location = New System.Drawing.Point(12, 125)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(56, 19)
        Me.Button13.TabIndex = 69
        Me.Button13.Text = "Na COM"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(234, 25)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(41, 17)
        Me.CheckBox1.TabIndex = 67
        Me.CheckBox1.Text = "Ext"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button9.Location = New System.Drawing.Point(142, 108)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(88, 19)
        Me.Button9.TabIndex = 66
        Me.Button9.Text = "Reset scope"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button8.Location = New System.Drawing.Point(142, 87)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(88, 19)
        Me.Button8.TabIndex = 65
        Me.Button8.Text = "Nabrat scope"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button7.Location = New System.Drawing.Point(143, 62)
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
        Me.Button6.Location = New System.Drawing.Point(144, 40)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(86, 19)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Nabrat klapku"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button5.Location = New System.Drawing.Point(12, 103)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(55, 19)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Stop"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(141, 20)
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
        Me.Button3.Size = New System.Drawing.Size(62, 24)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Reg.pos."
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(12, 40)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(55, 24)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Reg f"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(6, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(86, 19)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Start Ex, VL"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(3, 83)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 13)
        Me.Label19.TabIndex = 135
        Me.Label19.Text = "Label19"
        Me.Label19.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(855, 348)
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
        Me.lblIndikComR.Location = New System.Drawing.Point(15, 26)
        Me.lblIndikComR.MinimumSize = New System.Drawing.Size(10, 10)
        Me.lblIndikComR.Name = "lblIndikComR"
        Me.lblIndikComR.Size = New System.Drawing.Size(10, 10)
        Me.lblIndikComR.TabIndex = 163
        '
        'lblKK1
        '
        Me.lblKK1.AutoSize = True
        Me.lblKK1.BackColor = System.Drawing.Color.Transparent
        Me.lblKK1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKK1.Location = New System.Drawing.Point(37, 382)
        Me.lblKK1.Name = "lblKK1"
        Me.lblKK1.Size = New System.Drawing.Size(36, 13)
        Me.lblKK1.TabIndex = 157
        Me.lblKK1.Text = "VL11"
        '
        'lblRV1
        '
        Me.lblRV1.AutoSize = True
        Me.lblRV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRV1.Location = New System.Drawing.Point(675, 164)
        Me.lblRV1.Name = "lblRV1"
        Me.lblRV1.Size = New System.Drawing.Size(33, 15)
        Me.lblRV1.TabIndex = 152
        Me.lblRV1.Text = "VR1"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 41)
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
        'lblIndikCom
        '
        Me.lblIndikCom.AutoSize = True
        Me.lblIndikCom.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblIndikCom.Enabled = False
        Me.lblIndikCom.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIndikCom.Location = New System.Drawing.Point(0, 26)
        Me.lblIndikCom.MinimumSize = New System.Drawing.Size(10, 10)
        Me.lblIndikCom.Name = "lblIndikCom"
        Me.lblIndikCom.Size = New System.Drawing.Size(10, 10)
        Me.lblIndikCom.TabIndex = 99
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 111)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 13)
        Me.Label4.TabIndex = 95
        Me.Label4.Text = "Ver 1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "Label3"
        Me.Label3.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 92
        Me.Label1.Text = "Label1"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(146, 55)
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
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape8, Me.RectangleShape7, Me.LineShape9, Me.LineShape10, Me.LineShape80, Me.LineShape73, Me.LineShape69, Me.LineShape68, Me.LineShape27, Me.LineShape41, Me.OvalShape4, Me.LineShape67, Me.LineShape77, Me.LineShape24, Me.LineShape23, Me.LineShape66, Me.LineShape63, Me.LineShape57, Me.LineShape53, Me.LineShape36, Me.OvalShape3, Me.LineShape49, Me.LineShape46, Me.LineShape42, Me.LineShape40, Me.LineShape56, Me.LineShape52, Me.LineShape37, Me.LineShape33, Me.LineShape21, Me.RectangleShape4, Me.LineShape18, Me.LineShape17, Me.LineShape14, Me.LineShape32, Me.LineShape20, Me.LineShape5, Me.LineShape79, Me.LineShape78, Me.LineShape3, Me.LineShape70, Me.LineShape43, Me.LineShape1, Me.LineShape93, Me.LineShape62, Me.LineShape61, Me.LineShape50, Me.LineShape44, Me.LineShape19, Me.LineShape34, Me.OvalShape2, Me.LineShape30, Me.LineShape29, Me.LineShape16, Me.LineShape74, Me.LineShape35, Me.LineShape72, Me.LineShape60, Me.LineShape59, Me.RectangleShape3, Me.LineShape55, Me.LineShape54, Me.LineShape51, Me.LineShape45, Me.LineShape28, Me.LineShape26, Me.LineShape25, Me.LineShape15, Me.LineShape13, Me.RectangleShape6, Me.LineShape12, Me.LineShape11, Me.LineShape22, Me.LineShape48, Me.LineShape58, Me.LineShape75, Me.RectangleShape2, Me.LineShape47, Me.LineShape8, Me.LineShape76, Me.OvalShape13, Me.LineShape71, Me.RectangleShape5, Me.LineShape65, Me.LineShape64, Me.OvalShape5, Me.LineShape39, Me.LineShape38, Me.OvalShape1, Me.LineShape7, Me.LineShape6, Me.LineShape4, Me.RectangleShape1, Me.LineShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1198, 628)
        Me.ShapeContainer1.TabIndex = 164
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape8
        '
        Me.RectangleShape8.BackColor = System.Drawing.Color.Tomato
        Me.RectangleShape8.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape8.BorderColor = System.Drawing.Color.Gray
        Me.RectangleShape8.CornerRadius = 8
        Me.RectangleShape8.Location = New System.Drawing.Point(652, 469)
        Me.RectangleShape8.Name = "RectangleShape8"
        Me.RectangleShape8.Size = New System.Drawing.Size(33, 21)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.BackColor = System.Drawing.Color.RoyalBlue
        Me.RectangleShape7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape7.BorderColor = System.Drawing.Color.Gray
        Me.RectangleShape7.CornerRadius = 8
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
End Namespace
