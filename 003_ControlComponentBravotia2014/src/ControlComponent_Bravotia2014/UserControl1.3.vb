Option Explicit On
Namespace ControlComponent_Bravotia2014
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer generated code "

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
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Label106 = New System.Windows.Forms.Label()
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
        Me.OvalShape19 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LineShape86 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape43 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape36 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape29 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape30 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape81 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape18 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LineShape50 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape48 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape77 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape87 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape17 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LineShape108 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape107 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape16 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LineShape106 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape105 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape104 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape103 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape15 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LineShape102 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape101 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape100 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape99 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape14 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LineShape73 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape39 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape28 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape97 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape74 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape56 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape90 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape51 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape35 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape9 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape10 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LineShape96 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape95 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape85 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape80 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape59 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape55 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape49 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape42 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape26 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape23 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape22 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape68 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape8 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape57 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape93 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape12 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LineShape91 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape61 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape60 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape54 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape52 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape46 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape89 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape88 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape84 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape83 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape58 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape82 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape75 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape72 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape67 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape78 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape69 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape66 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape62 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape53 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape47 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape41 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape40 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape79 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape76 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape13 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape71 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape70 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape65 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape64 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape63 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape11 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape7 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape6 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape5 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape4 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LineShape45 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape44 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape38 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape37 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape34 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape33 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape32 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape31 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape27 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape25 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape24 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LineShape21 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape20 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.GaugeIndicator1 = New GaugeInd.GaugeIndicator()
        Me.GaugeIndicatorP1 = New GaugeInd.GaugeIndicator()
        Me.GaugeIndicator2 = New GaugeInd.GaugeIndicator()
        Me.GaugeIndicator3 = New GaugeInd.GaugeIndicator()
        Me.GaugeIndicator4 = New GaugeInd.GaugeIndicator()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblK15 = New System.Windows.Forms.Label()
        Me.lblK14 = New System.Windows.Forms.Label()
        Me.lblK13 = New System.Windows.Forms.Label()
        Me.lblK12 = New System.Windows.Forms.Label()
        Me.lblK11 = New System.Windows.Forms.Label()
        Me.lblK10 = New System.Windows.Forms.Label()
        Me.lblK9 = New System.Windows.Forms.Label()
        Me.lblK8 = New System.Windows.Forms.Label()
        Me.lblK7 = New System.Windows.Forms.Label()
        Me.lblK6 = New System.Windows.Forms.Label()
        Me.lblK5 = New System.Windows.Forms.Label()
        Me.lblK4 = New System.Windows.Forms.Label()
        Me.lblK3 = New System.Windows.Forms.Label()
        Me.lblK2 = New System.Windows.Forms.Label()
        Me.lblK1 = New System.Windows.Forms.Label()
        Me.lblK0 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.gaugeVaha1 = New GaugeInd.GaugeIndicator()
        Me.gaugeVaha2 = New GaugeInd.GaugeIndicator()
        Me.GaugeIndicator5 = New GaugeInd.GaugeIndicator()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.lblVaha1 = New System.Windows.Forms.Label()
        Me.lblVaha2 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.lblT2 = New System.Windows.Forms.Label()
        Me.lblT1 = New System.Windows.Forms.Label()
        Me.lblT3 = New System.Windows.Forms.Label()
        Me.lblT0 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.GaugeKl1 = New GaugeInd.GaugeIndicator()
        Me.GaugeKl2 = New GaugeInd.GaugeIndicator()
        Me.GaugeKl3 = New GaugeInd.GaugeIndicator()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.lblt4 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ServiceController1 = New System.ServiceProcess.ServiceController()
        Me.lblT5 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.GaugeIndicator8 = New GaugeInd.GaugeIndicator()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GaugeIndicatorP4 = New GaugeInd.GaugeIndicator()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.GaugeIndicatorP2 = New GaugeInd.GaugeIndicator()
        Me.GaugeIndicatorP3 = New GaugeInd.GaugeIndicator()
        Me.GaugeIndicatorP5 = New GaugeInd.GaugeIndicator()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblT6 = New System.Windows.Forms.Label()
        Me.lblT7 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GaugeIndicator6 = New GaugeInd.GaugeIndicator()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.picRV9 = New System.Windows.Forms.PictureBox()
        Me.picK63 = New System.Windows.Forms.PictureBox()
        Me.picK62 = New System.Windows.Forms.PictureBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.picK61 = New System.Windows.Forms.PictureBox()
        Me.picK60 = New System.Windows.Forms.PictureBox()
        Me.picK59 = New System.Windows.Forms.PictureBox()
        Me.picK58 = New System.Windows.Forms.PictureBox()
        Me.picK57 = New System.Windows.Forms.PictureBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape98 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.picK64 = New System.Windows.Forms.PictureBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.GaugeVaha3 = New GaugeInd.GaugeIndicator()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.lblVaha3 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.GaugeIndicator7 = New GaugeInd.GaugeIndicator()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.GaugeKl4 = New GaugeInd.GaugeIndicator()
        Me.GaugeKl5 = New GaugeInd.GaugeIndicator()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.lblUpinac = New System.Windows.Forms.Label()
        Me.lblKryt = New System.Windows.Forms.Label()
        Me.lblPrecerp = New System.Windows.Forms.Label()
        Me.lblNadrz1 = New System.Windows.Forms.Label()
        Me.lblNadrz2 = New System.Windows.Forms.Label()
        Me.lblNadrz3 = New System.Windows.Forms.Label()
        Me.lblKohP = New System.Windows.Forms.Label()
        Me.lblKohZ = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.picK12 = New System.Windows.Forms.PictureBox()
        Me.PicDole3 = New System.Windows.Forms.PictureBox()
        Me.picRV6 = New System.Windows.Forms.PictureBox()
        Me.picK47 = New System.Windows.Forms.PictureBox()
        Me.picK48 = New System.Windows.Forms.PictureBox()
        Me.picK46 = New System.Windows.Forms.PictureBox()
        Me.picEtal6 = New System.Windows.Forms.PictureBox()
        Me.picK39 = New System.Windows.Forms.PictureBox()
        Me.picK40 = New System.Windows.Forms.PictureBox()
        Me.picK51 = New System.Windows.Forms.PictureBox()
        Me.picK50 = New System.Windows.Forms.PictureBox()
        Me.picK49 = New System.Windows.Forms.PictureBox()
        Me.picK32 = New System.Windows.Forms.PictureBox()
        Me.picRV5 = New System.Windows.Forms.PictureBox()
        Me.picK17 = New System.Windows.Forms.PictureBox()
        Me.picDole1 = New System.Windows.Forms.PictureBox()
        Me.picEtal5 = New System.Windows.Forms.PictureBox()
        Me.picK52 = New System.Windows.Forms.PictureBox()
        Me.picK53 = New System.Windows.Forms.PictureBox()
        Me.picK55 = New System.Windows.Forms.PictureBox()
        Me.picK2 = New System.Windows.Forms.PictureBox()
        Me.picK11 = New System.Windows.Forms.PictureBox()
        Me.picVB3 = New System.Windows.Forms.PictureBox()
        Me.picK16 = New System.Windows.Forms.PictureBox()
        Me.picK54 = New System.Windows.Forms.PictureBox()
        Me.picVRZ1 = New System.Windows.Forms.PictureBox()
        Me.picK7 = New System.Windows.Forms.PictureBox()
        Me.picCe4 = New System.Windows.Forms.PictureBox()
        Me.picCe3 = New System.Windows.Forms.PictureBox()
        Me.picCe2 = New System.Windows.Forms.PictureBox()
        Me.picCe5 = New System.Windows.Forms.PictureBox()
        Me.picDole2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.picK1 = New System.Windows.Forms.PictureBox()
        Me.picK6 = New System.Windows.Forms.PictureBox()
        Me.picVB1 = New System.Windows.Forms.PictureBox()
        Me.picVB2 = New System.Windows.Forms.PictureBox()
        Me.picK25 = New System.Windows.Forms.PictureBox()
        Me.picK21 = New System.Windows.Forms.PictureBox()
        Me.picEtal3 = New System.Windows.Forms.PictureBox()
        Me.picK22 = New System.Windows.Forms.PictureBox()
        Me.picK26 = New System.Windows.Forms.PictureBox()
        Me.picK23 = New System.Windows.Forms.PictureBox()
        Me.picK20 = New System.Windows.Forms.PictureBox()
        Me.picK19 = New System.Windows.Forms.PictureBox()
        Me.picK18 = New System.Windows.Forms.PictureBox()
        Me.picK15 = New System.Windows.Forms.PictureBox()
        Me.picK13 = New System.Windows.Forms.PictureBox()
        Me.picK9 = New System.Windows.Forms.PictureBox()
        Me.picK24 = New System.Windows.Forms.PictureBox()
        Me.picK8 = New System.Windows.Forms.PictureBox()
        Me.picEtal1 = New System.Windows.Forms.PictureBox()
        Me.picK14 = New System.Windows.Forms.PictureBox()
        Me.picK10 = New System.Windows.Forms.PictureBox()
        Me.picK5 = New System.Windows.Forms.PictureBox()
        Me.picK4 = New System.Windows.Forms.PictureBox()
        Me.picRV4 = New System.Windows.Forms.PictureBox()
        Me.picRV7 = New System.Windows.Forms.PictureBox()
        Me.picRV3 = New System.Windows.Forms.PictureBox()
        Me.picRV2 = New System.Windows.Forms.PictureBox()
        Me.picEtal2 = New System.Windows.Forms.PictureBox()
        Me.picEtal4 = New System.Windows.Forms.PictureBox()
        Me.picK3 = New System.Windows.Forms.PictureBox()
        Me.picRV1 = New System.Windows.Forms.PictureBox()
        Me.picCe1 = New System.Windows.Forms.PictureBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.picRV9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDole3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEtal6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDole1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEtal5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVRZ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDole2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEtal3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEtal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEtal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEtal4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.GroupBox1.Controls.Add(Me.Button19)
        Me.GroupBox1.Controls.Add(Me.Button18)
        Me.GroupBox1.Controls.Add(Me.Label121)
        Me.GroupBox1.Controls.Add(Me.TextBox8)
        Me.GroupBox1.Controls.Add(Me.CheckBox9)
        Me.GroupBox1.Controls.Add(Me.CheckBox8)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.Label106)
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
        Me.GroupBox1.Location = New System.Drawing.Point(1004, 444)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(271, 182)
        Me.GroupBox1.TabIndex = 141
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Simulacia"
        Me.GroupBox1.Visible = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button19.Location = New System.Drawing.Point(107, 131)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(31, 19)
        Me.Button19.TabIndex = 394
        Me.Button19.Text = "tk"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button18.Location = New System.Drawing.Point(145, 131)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(78, 19)
        Me.Button18.TabIndex = 393
        Me.Button18.Text = "St E1+E2"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(79, 159)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(20, 13)
        Me.Label121.TabIndex = 392
        Me.Label121.Text = "Filt"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox8.Location = New System.Drawing.Point(105, 156)
        Me.TextBox8.MaxLength = 2
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(24, 20)
        Me.TextBox8.TabIndex = 391
        Me.TextBox8.Text = "0"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(237, 154)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(33, 17)
        Me.CheckBox9.TabIndex = 390
        Me.CheckBox9.Text = "K"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(233, 64)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox8.TabIndex = 389
        Me.CheckBox8.Text = "Sy"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button14.Location = New System.Drawing.Point(145, 151)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(88, 19)
        Me.Button14.TabIndex = 388
        Me.Button14.Text = "Nabrat Counter"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(74, 88)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(29, 13)
        Me.Label106.TabIndex = 379
        Me.Label106.Text = "Stab"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox7.Location = New System.Drawing.Point(107, 85)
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
        Me.Button15.Location = New System.Drawing.Point(4, 151)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(69, 19)
        Me.Button15.TabIndex = 71
        Me.Button15.Text = "I11+I12"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(78, 131)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(22, 20)
        Me.TextBox1.TabIndex = 70
        Me.TextBox1.Text = "3"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Yellow
        Me.Button13.Location = New System.Drawing.Point(14, 126)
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
        Me.Button5.Location = New System.Drawing.Point(15, 104)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(88, 19)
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
        Me.Label19.Location = New System.Drawing.Point(5, 124)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 13)
        Me.Label19.TabIndex = 135
        Me.Label19.Text = "Label19"
        Me.Label19.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.ForeColor = System.Drawing.Color.Gray
        Me.CheckBox3.Location = New System.Drawing.Point(1127, 248)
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
        'lblKK1
        '
        Me.lblKK1.AutoSize = True
        Me.lblKK1.BackColor = System.Drawing.Color.Transparent
        Me.lblKK1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKK1.Location = New System.Drawing.Point(39, 348)
        Me.lblKK1.Name = "lblKK1"
        Me.lblKK1.Size = New System.Drawing.Size(36, 13)
        Me.lblKK1.TabIndex = 157
        Me.lblKK1.Text = "VL11"
        '
        'lblRV1
        '
        Me.lblRV1.AutoSize = True
        Me.lblRV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRV1.Location = New System.Drawing.Point(998, 228)
        Me.lblRV1.Name = "lblRV1"
        Me.lblRV1.Size = New System.Drawing.Size(37, 15)
        Me.lblRV1.TabIndex = 152
        Me.lblRV1.Text = "VIR1"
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
        Me.Label5.Location = New System.Drawing.Point(206, 19)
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
        Me.lblChyba.Location = New System.Drawing.Point(206, 1)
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
        Me.Label4.Text = "Ver 0"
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
        Me.ListBox1.Location = New System.Drawing.Point(98, 16)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(141, 225)
        Me.ListBox1.TabIndex = 91
        Me.ListBox1.Visible = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
    ''' <summary>
    ''' CheckBox2 becomes a child of GroupBox1, so its Location of 235, 42 is measured from the
    ''' group box, not from this control.
    ''' </summary>
    Public WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The test group starts with Visible False, at 1004, 444 with size 271 x 182. Its child
    ''' controls stay hidden with it whatever their own Visible setting. Children are stacked in the
    ''' order of the Controls.Add calls, and earlier-added ones are drawn on top where their bounds
    ''' overlap.
    ''' </summary>
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Public fields can be read and reassigned by any code that holds this control, including code
    ''' in other assemblies. Renaming or removing one, or narrowing it to Friend, can break such
    ''' callers. The Friend fields are reachable only inside this assembly.
    ''' </summary>
    Public WithEvents Button19 As System.Windows.Forms.Button
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields. Assigning a new object to one moves
    ''' those handlers to it, and setting it to Nothing detaches them.
    ''' </summary>
    Public WithEvents Button18 As System.Windows.Forms.Button
    ''' <summary>
    ''' Label121 sits at 79, 159 in GroupBox1 with the text Filt. AutoSize makes it 20 wide, so it
    ''' ends at x 99 and leaves a 6 pixel gap before TextBox8 at x 105.
    ''' </summary>
    Public WithEvents Label121 As System.Windows.Forms.Label
    ''' <summary>
    ''' MaxLength 2 only limits what the user types; text assigned from code is not cut. Nothing
    ''' here restricts input to digits, so whatever reads this box must cope with empty or
    ''' non-numeric text. It starts at "0".
    ''' </summary>
    Public WithEvents TextBox8 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' CheckBox9 is the K box at 237, 154. With its AutoSize width of 33 it ends at x 270, one
    ''' pixel inside the 271 wide GroupBox1. It sits just right of Button14, which spans x 145 to
    ''' 233.
    ''' </summary>
    Public WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' CheckBox8 (Sy) at x 233 is 38 wide, so its right edge lands exactly on GroupBox1's width of
    ''' 271.
    ''' </summary>
    Public WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Button14 shares the x 145 column with Button18. Button18 covers y 131 to 150 and Button14
    ''' starts at 151, so the two touch without overlapping. Its TabIndex of 388 puts it after
    ''' TextBox7 (378) in tab order.
    ''' </summary>
    Public WithEvents Button14 As System.Windows.Forms.Button
    ''' <summary>
    ''' Label106 (Stab) at x 74 is 29 wide and ends at 103, four pixels left of TextBox7 at x 107.
    ''' </summary>
    Public WithEvents Label106 As System.Windows.Forms.Label
    ''' <summary>
    ''' MaxLength is 2 and it starts at "1". The limit applies to typing only, and no digit check is
    ''' applied.
    ''' </summary>
    Public WithEvents TextBox7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' MaxLength 1 holds a single character, starting at "1". As with the other boxes, an empty or
    ''' non-numeric entry is possible.
    ''' </summary>
    Public WithEvents TextBox6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' CheckBox7 (HF) is 40 wide under AutoSize, so from x 237 it reaches 277, past GroupBox1's
    ''' width of 271. A group box clips its children to its own client area, so those last pixels
    ''' are not drawn. CheckBox6 above it has the same x and width.
    ''' </summary>
    Public WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' CheckBox6 (D1) at y 112 sits between the hidden CheckBox5 at y 92 and CheckBox7 at y 134.
    ''' GroupBox1 does no automatic layout, so hiding CheckBox5 leaves an empty slot in that column
    ''' rather than moving the others up.
    ''' </summary>
    Public WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' CheckBox5 is hidden on its own, so it stays out of view even when GroupBox1 is shown.
    ''' </summary>
    Public WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Label77 at x 115 follows TextBox5, which spans x 80 to 111, leaving a 4 pixel gap.
    ''' </summary>
    Public WithEvents Label77 As System.Windows.Forms.Label
    ''' <summary>
    ''' It accepts up to 4 typed characters, starting at "50", with Label77 showing % beside it.
    ''' </summary>
    Public WithEvents TextBox5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label75 at x 121 follows TextBox4, which spans x 87 to 118, leaving a 3 pixel gap.
    ''' </summary>
    Public WithEvents Label75 As System.Windows.Forms.Label
    ''' <summary>
    ''' It accepts up to 4 typed characters, starting at "500", with Label75 showing Hz beside it.
    ''' TextBox3, just to its left, holds one character.
    ''' </summary>
    Public WithEvents TextBox4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox3 spans x 68 to 84 on the same row as TextBox4. It shares the BackColor 255, 192, 192
    ''' used by every size-limited input box in GroupBox1, while TextBox1 is left at the default
    ''' color.
    ''' </summary>
    Public WithEvents TextBox3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button15 (I11+I12) has TabIndex 71, the highest of the low tab indexes in GroupBox1.
    ''' Pressing Tab from it jumps to TextBox3 at 369, because no focusable child of the group holds
    ''' an index in between.
    ''' </summary>
    Public WithEvents Button15 As System.Windows.Forms.Button
    ''' <summary>
    ''' No MaxLength is set, so input of any length can be typed. It starts at "3" and sits next to
    ''' Button13.
    ''' </summary>
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button13 sets UseVisualStyleBackColor False, which lets its Yellow BackColor show instead of
    ''' the themed button color. The same setting is what makes the tinted colors on the other
    ''' buttons in GroupBox1 visible.
    ''' </summary>
    Public WithEvents Button13 As System.Windows.Forms.Button
    ''' <summary>
    ''' CheckBox1 (Ext) at x 234 is 41 wide and so extends to 275, and CheckBox2 below it reaches
    ''' 274. Both go past the 271 width of GroupBox1.
    ''' </summary>
    Public WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Button6, Button7, Button8, Button9, Button14, Button15 and Button19 use BackColor 192, 255,
    ''' 255. Button1 to Button5 and Button18 use 192, 255, 192 instead.
    ''' </summary>
    Public WithEvents Button9 As System.Windows.Forms.Button
    ''' <summary>
    ''' Button8 at y 87 and Button9 at y 108 are both 19 high, so 87 plus 19 gives 106 and leaves a
    ''' 2 pixel gap between them.
    ''' </summary>
    Public WithEvents Button8 As System.Windows.Forms.Button
    ''' <summary>
    ''' The right-hand column is not aligned on one x: Button4 is at 141, Button8 and Button9 at
    ''' 142, Button7 at 143 and Button6 at 144. Moving the column means changing each Location
    ''' separately.
    ''' </summary>
    Public WithEvents Button7 As System.Windows.Forms.Button
    ''' <summary>
    ''' Label26 is visible at 115, 4 with its designer default text Label26. That text shows as is
    ''' unless something assigns Text.
    ''' </summary>
    Public WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button6 down to Button1 hold TabIndex 5 down to 0. Inside GroupBox1, focus therefore starts
    ''' at Button1 and walks through Button2, Button3, Button4, Button5 and Button6 before reaching
    ''' Button7 at 64.
    ''' </summary>
    Public WithEvents Button6 As System.Windows.Forms.Button
    ''' <summary>
    ''' Button5 (Stop) spans y 104 to 123, leaving 3 pixels above Button13 at y 126.
    ''' </summary>
    Public WithEvents Button5 As System.Windows.Forms.Button
    Public WithEvents Button4 As System.Windows.Forms.Button
    ''' <summary>
    ''' Button3 spans y 62 to 86 and Button2 spans y 40 to 64, so they overlap by 2 pixels. Button3
    ''' is added to GroupBox1 before Button2, so it is drawn over Button2's bottom edge.
    ''' </summary>
    Public WithEvents Button3 As System.Windows.Forms.Button
    Public WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Button1 at 6, 20 is 86 x 19 and ends at y 39, one pixel above Button2 at y 40.
    ''' </summary>
    Public WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Label19 starts hidden with its default text. It sits in a column of labels at x 4 to 5:
    ''' Label6 at y 68, Label3 at 90, Label2 at 106, Label19 at 124 and Label1 at 141.
    ''' </summary>
    Public WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckBox3 sets ForeColor Gray but stays Enabled. Its Test caption therefore looks dimmed,
    ''' yet it still accepts clicks.
    ''' </summary>
    Public WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' With AutoSize on and no Text, this label would shrink to nothing. MinimumSize 10 x 10 keeps
    ''' it a visible square, so its BackColor alone carries the signal. Enabled is False, so it
    ''' takes no clicks or focus. It sits at x 15, beside lblIndikCom at x -1, whose left pixel
    ''' column lies outside its parent.
    ''' </summary>
    Public WithEvents lblIndikComR As System.Windows.Forms.Label
    ''' <summary>
    ''' lblKK1 has BackColor Transparent, so behind its bold VL11 text only the parent's background
    ''' is painted, not a solid fill. Other controls that overlap it do not show through.
    ''' </summary>
    Public WithEvents lblKK1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The fonts set here use GDI charset 238, the Eastern European set. Keep that charset when
    ''' copying or replacing a font so Central European characters render correctly.
    ''' </summary>
    Public WithEvents lblRV1 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label5 and lblChyba both start hidden, in bold yellow on red, stacked at x 206 with lblChyba
    ''' above. Showing both at once relies on that spacing to keep them from overlapping.
    ''' </summary>
    Public WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblChyba spans y 1 to 17 (Location 1 plus height 16) and Label5 begins at y 19. This 2 pixel
    ''' gap keeps the two warnings apart when both are shown.
    ''' </summary>
    Public WithEvents lblChyba As System.Windows.Forms.Label
    ''' <summary>
    ''' This is the same 10 x 10 square as lblIndikComR, held open by MinimumSize because AutoSize
    ''' with empty text would otherwise collapse it.
    ''' </summary>
    Public WithEvents lblIndikCom As System.Windows.Forms.Label
    ''' <summary>
    ''' Label4 starts at x -1 with the text Ver 0, so, as with lblIndikCom, its first pixel column
    ''' lies outside its parent's client area.
    ''' </summary>
    Public WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label3, Label2 and Label19 start hidden, while Label1 and Label6 near them are visible from
    ''' the start.
    ''' </summary>
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label1 is visible from the start with its default text Label1, which stays on screen unless
    ''' something assigns Text.
    ''' </summary>
    Public WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' It starts hidden, with size 141 x 225, positioned at 98, 16.
    ''' </summary>
    Public WithEvents ListBox1 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' ListBox2 and every other control in this class are created at the top of
    ''' InitializeComponent, before it calls InitializeComponentPart2 through
    ''' InitializeComponentPart6 in that order. Those calls can therefore set properties on any of
    ''' them without finding Nothing.
    ''' </summary>
    Public WithEvents ListBox2 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' GroupBox2 gets SuspendLayout before any property is set in InitializeComponent, as do
    ''' GroupBox1, GroupBox3 and the control itself. Layout for it and its children is deferred
    ''' until a matching ResumeLayout.
    ''' </summary>
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents Label107 As System.Windows.Forms.Label
    Public WithEvents Label93 As System.Windows.Forms.Label
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblK15 down to lblK0 are sixteen labels, created in descending order. InitializeComponent
    ''' sets none of their properties before it calls InitializeComponentPart2 onward.
    ''' </summary>
    Public WithEvents lblK15 As System.Windows.Forms.Label
    Public WithEvents lblK14 As System.Windows.Forms.Label
    Public WithEvents lblK13 As System.Windows.Forms.Label
    Public WithEvents lblK12 As System.Windows.Forms.Label
    Public WithEvents lblK11 As System.Windows.Forms.Label
    Public WithEvents lblK10 As System.Windows.Forms.Label
    Public WithEvents lblK9 As System.Windows.Forms.Label
    Public WithEvents lblK8 As System.Windows.Forms.Label
    Public WithEvents lblK7 As System.Windows.Forms.Label
    Public WithEvents lblK6 As System.Windows.Forms.Label
    Public WithEvents lblK5 As System.Windows.Forms.Label
    Public WithEvents lblK4 As System.Windows.Forms.Label
    Public WithEvents lblK3 As System.Windows.Forms.Label
    Public WithEvents lblK2 As System.Windows.Forms.Label
    Public WithEvents lblK1 As System.Windows.Forms.Label
    Public WithEvents lblK0 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label92 As System.Windows.Forms.Label
    Public WithEvents Label82 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents Label48 As System.Windows.Forms.Label
    Public WithEvents Label49 As System.Windows.Forms.Label
    Public WithEvents Label50 As System.Windows.Forms.Label
    Public WithEvents Label51 As System.Windows.Forms.Label
    Public WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents Label53 As System.Windows.Forms.Label
    Public WithEvents Label54 As System.Windows.Forms.Label
    Public WithEvents Label55 As System.Windows.Forms.Label
    Public WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents lblVaha1 As System.Windows.Forms.Label
    Public WithEvents lblVaha2 As System.Windows.Forms.Label
    Public WithEvents Label57 As System.Windows.Forms.Label
    Public WithEvents Label60 As System.Windows.Forms.Label
    Public WithEvents Button11 As System.Windows.Forms.Button
    Public WithEvents Button10 As System.Windows.Forms.Button
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Button12 As System.Windows.Forms.Button
    Public WithEvents lblT2 As System.Windows.Forms.Label
    Public WithEvents lblT1 As System.Windows.Forms.Label
    Public WithEvents lblT3 As System.Windows.Forms.Label
    Public WithEvents lblT0 As System.Windows.Forms.Label
    Public WithEvents Label61 As System.Windows.Forms.Label
    Public WithEvents Label62 As System.Windows.Forms.Label
    Public WithEvents Label63 As System.Windows.Forms.Label
    Public WithEvents Label64 As System.Windows.Forms.Label
    Public WithEvents Label65 As System.Windows.Forms.Label
    Public WithEvents Label66 As System.Windows.Forms.Label
    Public WithEvents Label67 As System.Windows.Forms.Label
    Public WithEvents Label68 As System.Windows.Forms.Label
    Public WithEvents Label69 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblt4 is spelled with a lower-case t, unlike lblT0 to lblT7 around it. Visual Basic
    ''' identifiers are case-insensitive, so lblt4 and lblT4 name the same field, and no separate
    ''' lblT4 can be declared in this class.
    ''' </summary>
    Public WithEvents lblt4 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents lblT5 As System.Windows.Forms.Label
    Public WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents Label78 As System.Windows.Forms.Label
    Public WithEvents Label81 As System.Windows.Forms.Label
    Public WithEvents Label83 As System.Windows.Forms.Label
    Public WithEvents Label84 As System.Windows.Forms.Label
    Public WithEvents Label85 As System.Windows.Forms.Label
    Public WithEvents Label86 As System.Windows.Forms.Label
    Public WithEvents Label87 As System.Windows.Forms.Label
    Public WithEvents Label88 As System.Windows.Forms.Label
    Public WithEvents Label89 As System.Windows.Forms.Label
    Public WithEvents Label90 As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents lblT6 As System.Windows.Forms.Label
    Public WithEvents lblT7 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label79 As System.Windows.Forms.Label
    Public WithEvents Label80 As System.Windows.Forms.Label
    Public WithEvents Label91 As System.Windows.Forms.Label
    Public WithEvents TextBox2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' GroupBox3 is created right after TextBox2 and before picRV9. As with the other two group
    ''' boxes, it is put into SuspendLayout before InitializeComponent sets any property.
    ''' </summary>
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Every PictureBox here gets BeginInit in InitializeComponent before its properties are set. A
    ''' new PictureBox needs both that call and a matching EndInit, or its initialization is never
    ''' completed.
    ''' </summary>
    Public WithEvents picRV9 As System.Windows.Forms.PictureBox
    Public WithEvents picK63 As System.Windows.Forms.PictureBox
    Public WithEvents picK62 As System.Windows.Forms.PictureBox
    Public WithEvents Label98 As System.Windows.Forms.Label
    Public WithEvents picK61 As System.Windows.Forms.PictureBox
    Public WithEvents picK60 As System.Windows.Forms.PictureBox
    Public WithEvents picK59 As System.Windows.Forms.PictureBox
    Public WithEvents picK58 As System.Windows.Forms.PictureBox
    Public WithEvents picK57 As System.Windows.Forms.PictureBox
    Public WithEvents Label94 As System.Windows.Forms.Label
    Public WithEvents picK64 As System.Windows.Forms.PictureBox
    Public WithEvents Label96 As System.Windows.Forms.Label
    Public WithEvents Label97 As System.Windows.Forms.Label
    Public WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents Label99 As System.Windows.Forms.Label
    Public WithEvents Label100 As System.Windows.Forms.Label
    Public WithEvents Label101 As System.Windows.Forms.Label
    Public WithEvents Label102 As System.Windows.Forms.Label
    Public WithEvents Label103 As System.Windows.Forms.Label
    Public WithEvents Label104 As System.Windows.Forms.Label
    Public WithEvents Label105 As System.Windows.Forms.Label
    Public WithEvents Label76 As System.Windows.Forms.Label
    Public WithEvents Label108 As System.Windows.Forms.Label
    Public WithEvents Label109 As System.Windows.Forms.Label
    Public WithEvents lblVaha3 As System.Windows.Forms.Label
    Public WithEvents Label111 As System.Windows.Forms.Label
    Public WithEvents Label110 As System.Windows.Forms.Label
    Public WithEvents Label112 As System.Windows.Forms.Label
    Public WithEvents Label114 As System.Windows.Forms.Label
    Public WithEvents Label115 As System.Windows.Forms.Label
    Public WithEvents Button16 As System.Windows.Forms.Button
    Public WithEvents Button17 As System.Windows.Forms.Button
    Public WithEvents Label116 As System.Windows.Forms.Label
    Public WithEvents Label117 As System.Windows.Forms.Label
    Public WithEvents Label95 As System.Windows.Forms.Label
    Public WithEvents Label113 As System.Windows.Forms.Label
    Public WithEvents Label118 As System.Windows.Forms.Label
    Public WithEvents Label119 As System.Windows.Forms.Label
    Public WithEvents lblUpinac As System.Windows.Forms.Label
    Public WithEvents lblKryt As System.Windows.Forms.Label
    Public WithEvents lblPrecerp As System.Windows.Forms.Label
    Public WithEvents lblNadrz1 As System.Windows.Forms.Label
    Public WithEvents lblNadrz2 As System.Windows.Forms.Label
    Public WithEvents lblNadrz3 As System.Windows.Forms.Label
    Public WithEvents lblKohP As System.Windows.Forms.Label
    Public WithEvents lblKohZ As System.Windows.Forms.Label
    Public WithEvents Label120 As System.Windows.Forms.Label
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents picK12 As System.Windows.Forms.PictureBox
    Public WithEvents PicDole3 As System.Windows.Forms.PictureBox
    Public WithEvents picRV6 As System.Windows.Forms.PictureBox
    Public WithEvents picK47 As System.Windows.Forms.PictureBox
    Public WithEvents picK48 As System.Windows.Forms.PictureBox
    Public WithEvents picK46 As System.Windows.Forms.PictureBox
    Public WithEvents picEtal6 As System.Windows.Forms.PictureBox
    Public WithEvents picK39 As System.Windows.Forms.PictureBox
    Public WithEvents picK40 As System.Windows.Forms.PictureBox
    Public WithEvents picK51 As System.Windows.Forms.PictureBox
    Public WithEvents picK50 As System.Windows.Forms.PictureBox
    Public WithEvents picK49 As System.Windows.Forms.PictureBox
    Public WithEvents picK32 As System.Windows.Forms.PictureBox
    Public WithEvents picRV5 As System.Windows.Forms.PictureBox
    Public WithEvents picK17 As System.Windows.Forms.PictureBox
    Public WithEvents picDole1 As System.Windows.Forms.PictureBox
    Public WithEvents picEtal5 As System.Windows.Forms.PictureBox
    Public WithEvents picK52 As System.Windows.Forms.PictureBox
    Public WithEvents picK53 As System.Windows.Forms.PictureBox
    Public WithEvents picK55 As System.Windows.Forms.PictureBox
    Public WithEvents picK2 As System.Windows.Forms.PictureBox
    Public WithEvents picK11 As System.Windows.Forms.PictureBox
    Public WithEvents picVB3 As System.Windows.Forms.PictureBox
    Public WithEvents picK16 As System.Windows.Forms.PictureBox
    Public WithEvents picK54 As System.Windows.Forms.PictureBox
    Public WithEvents picVRZ1 As System.Windows.Forms.PictureBox
    Public WithEvents picK7 As System.Windows.Forms.PictureBox
    Public WithEvents picCe4 As System.Windows.Forms.PictureBox
    Public WithEvents picCe3 As System.Windows.Forms.PictureBox
    Public WithEvents picCe2 As System.Windows.Forms.PictureBox
    Public WithEvents picCe5 As System.Windows.Forms.PictureBox
    Public WithEvents picDole2 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' PictureBox8, PictureBox12 and PictureBox13 keep designer default names, unlike the
    ''' pic-prefixed boxes around them. Each still gets its own BeginInit call.
    ''' </summary>
    Public WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Public WithEvents picK1 As System.Windows.Forms.PictureBox
    Public WithEvents picK6 As System.Windows.Forms.PictureBox
    Public WithEvents picVB1 As System.Windows.Forms.PictureBox
    Public WithEvents picVB2 As System.Windows.Forms.PictureBox
    Public WithEvents picK25 As System.Windows.Forms.PictureBox
    Public WithEvents picK21 As System.Windows.Forms.PictureBox
    Public WithEvents picEtal3 As System.Windows.Forms.PictureBox
    Public WithEvents picK22 As System.Windows.Forms.PictureBox
    Public WithEvents picK26 As System.Windows.Forms.PictureBox
    Public WithEvents picK23 As System.Windows.Forms.PictureBox
    Public WithEvents picK20 As System.Windows.Forms.PictureBox
    Public WithEvents picK19 As System.Windows.Forms.PictureBox
    Public WithEvents picK18 As System.Windows.Forms.PictureBox
    Public WithEvents picK15 As System.Windows.Forms.PictureBox
    Public WithEvents picK13 As System.Windows.Forms.PictureBox
    Public WithEvents picK9 As System.Windows.Forms.PictureBox
    Public WithEvents picK24 As System.Windows.Forms.PictureBox
    Public WithEvents picK8 As System.Windows.Forms.PictureBox
    Public WithEvents picEtal1 As System.Windows.Forms.PictureBox
    Public WithEvents picK14 As System.Windows.Forms.PictureBox
    Public WithEvents picK10 As System.Windows.Forms.PictureBox
    Public WithEvents picK5 As System.Windows.Forms.PictureBox
    Public WithEvents picK4 As System.Windows.Forms.PictureBox
    Public WithEvents picRV4 As System.Windows.Forms.PictureBox
    Public WithEvents picRV7 As System.Windows.Forms.PictureBox
    Public WithEvents picRV3 As System.Windows.Forms.PictureBox
    Public WithEvents picRV2 As System.Windows.Forms.PictureBox
    Public WithEvents picEtal2 As System.Windows.Forms.PictureBox
    Public WithEvents picEtal4 As System.Windows.Forms.PictureBox
    Public WithEvents picK3 As System.Windows.Forms.PictureBox
    Public WithEvents picRV1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' picCe1 is the last PictureBox given BeginInit, and Me.SuspendLayout follows it. All
    ''' BeginInit calls therefore run after the three group boxes suspend layout and before the
    ''' control itself does.
    ''' </summary>
    Public WithEvents picCe1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Label122 and Label123 are the last controls created, after picCe1 and before any
    ''' SuspendLayout or BeginInit call.
    ''' </summary>
    Public WithEvents Label122 As System.Windows.Forms.Label
    Public WithEvents Label123 As System.Windows.Forms.Label


#End Region
End Class
End Namespace
