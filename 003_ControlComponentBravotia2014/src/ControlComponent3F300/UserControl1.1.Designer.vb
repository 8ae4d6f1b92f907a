Namespace ControlComponent3F300
Partial Class UserControl1
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label83 = New System.Windows.Forms.Label
        Me.picK19 = New System.Windows.Forms.PictureBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.picK10 = New System.Windows.Forms.PictureBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.picK8 = New System.Windows.Forms.PictureBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.picK6 = New System.Windows.Forms.PictureBox
        Me.picK5 = New System.Windows.Forms.PictureBox
        Me.LineShape49 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape10 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape48 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape87 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape50 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape54 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape52 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape51 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape46 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Label90 = New System.Windows.Forms.Label
        Me.picEtal5 = New System.Windows.Forms.PictureBox
        Me.LineShape59 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape61 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape60 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape73 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape80 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape12 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape91 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Label91 = New System.Windows.Forms.Label
        Me.Button14 = New System.Windows.Forms.Button
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape93 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape92 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape28 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Label29 = New System.Windows.Forms.Label
        Me.LineShape77 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape57 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape85 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape43 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape8 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Button15 = New System.Windows.Forms.Button
        Me.lblT6 = New System.Windows.Forms.Label
        Me.lblT7 = New System.Windows.Forms.Label
        Me.LineShape68 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape96 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape95 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape94 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.picVZ15 = New System.Windows.Forms.PictureBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.OvalShape14 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Button16 = New System.Windows.Forms.Button
        Me.lblDivTime = New System.Windows.Forms.Label
        Me.lblExeption = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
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
        Me.picK11 = New System.Windows.Forms.PictureBox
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
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.GaugeIndicator1 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicatorP1 = New GaugeInd.GaugeIndicator
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.GaugeIndicator2 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicator3 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicator4 = New GaugeInd.GaugeIndicator
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.picRV2 = New System.Windows.Forms.PictureBox
        Me.picRV3 = New System.Windows.Forms.PictureBox
        Me.picRV5 = New System.Windows.Forms.PictureBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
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
        Me.picK9 = New System.Windows.Forms.PictureBox
        Me.LineShape45 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape44 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape56 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.OvalShape11 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape9 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape7 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape6 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape5 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape4 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape65 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape64 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape63 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape71 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape70 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.OvalShape13 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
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
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button12 = New System.Windows.Forms.Button
        Me.lblT2 = New System.Windows.Forms.Label
        Me.lblT1 = New System.Windows.Forms.Label
        Me.lblT3 = New System.Windows.Forms.Label
        Me.lblT0 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.LineShape76 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape79 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.picDole2 = New System.Windows.Forms.PictureBox
        Me.GaugeKl1 = New GaugeInd.GaugeIndicator
        Me.GaugeKl2 = New GaugeInd.GaugeIndicator
        Me.GaugeKl3 = New GaugeInd.GaugeIndicator
        Me.Label67 = New System.Windows.Forms.Label
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.lblt4 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblT5 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape40 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape41 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.picCe5 = New System.Windows.Forms.PictureBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.LineShape47 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Label72 = New System.Windows.Forms.Label
        Me.picCe2 = New System.Windows.Forms.PictureBox
        Me.picCe3 = New System.Windows.Forms.PictureBox
        Me.picCe4 = New System.Windows.Forms.PictureBox
        Me.LineShape55 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape53 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape66 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape62 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Label73 = New System.Windows.Forms.Label
        Me.LineShape69 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.picK15 = New System.Windows.Forms.PictureBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.LineShape74 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape78 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape72 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape67 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.GaugeIndicator6 = New GaugeInd.GaugeIndicator
        Me.picVRZ1 = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GaugeIndicatorP4 = New GaugeInd.GaugeIndicator
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.GaugeKl4 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicatorP2 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicatorP3 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicatorP5 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicatorP7 = New GaugeInd.GaugeIndicator
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.LineShape75 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape82 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape81 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.picCe6 = New System.Windows.Forms.PictureBox
        Me.picCe7 = New System.Windows.Forms.PictureBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.LineShape42 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape83 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape58 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape86 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape84 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape90 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape89 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape88 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.picK7 = New System.Windows.Forms.PictureBox
        Me.picK25 = New System.Windows.Forms.PictureBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.picK23 = New System.Windows.Forms.PictureBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.picK20 = New System.Windows.Forms.PictureBox
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape20 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape21 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape22 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape23 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape24 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape25 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape26 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape27 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape29 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape30 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape31 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape32 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape33 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape34 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape35 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape36 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape37 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape38 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape39 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.picEtal1 = New System.Windows.Forms.PictureBox
        Me.picEtal3 = New System.Windows.Forms.PictureBox
        Me.picK12 = New System.Windows.Forms.PictureBox
        Me.picK13 = New System.Windows.Forms.PictureBox
        Me.picK14 = New System.Windows.Forms.PictureBox
        Me.picK16 = New System.Windows.Forms.PictureBox
        Me.picK17 = New System.Windows.Forms.PictureBox
        Me.picK18 = New System.Windows.Forms.PictureBox
        Me.picK21 = New System.Windows.Forms.PictureBox
        Me.picK22 = New System.Windows.Forms.PictureBox
        Me.picK24 = New System.Windows.Forms.PictureBox
        Me.picK26 = New System.Windows.Forms.PictureBox
        Me.picK27 = New System.Windows.Forms.PictureBox
        Me.picK28 = New System.Windows.Forms.PictureBox
        Me.picK29 = New System.Windows.Forms.PictureBox
        Me.picK30 = New System.Windows.Forms.PictureBox
        Me.picK31 = New System.Windows.Forms.PictureBox
        Me.picK32 = New System.Windows.Forms.PictureBox
        Me.picK33 = New System.Windows.Forms.PictureBox
        Me.picK34 = New System.Windows.Forms.PictureBox
        Me.picVB1 = New System.Windows.Forms.PictureBox
        Me.picVB2 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape2 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape3 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.GaugeIndicator5 = New GaugeInd.GaugeIndicator
        Me.gaugeVaha1 = New GaugeInd.GaugeIndicator
        Me.gaugeVaha2 = New GaugeInd.GaugeIndicator
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.picVZ15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEtal5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVRZ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDole2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEtal3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEtal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEtal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEtal4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK11, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'OvalShape8
        '
        Me.OvalShape8.BackColor = System.Drawing.Color.Gray
        Me.OvalShape8.FillColor = System.Drawing.Color.Gray
        Me.OvalShape8.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape8.Location = New System.Drawing.Point(723, 157)
        Me.OvalShape8.Name = "OvalShape8"
        Me.OvalShape8.Size = New System.Drawing.Size(20, 15)
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button15.Location = New System.Drawing.Point(131, 129)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(88, 19)
        Me.Button15.TabIndex = 71
        Me.Button15.Text = "Etalon1+2"
        Me.Button15.UseVisualStyleBackColor = False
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
        'OvalShape14
        '
        Me.OvalShape14.BackColor = System.Drawing.Color.Gray
        Me.OvalShape14.FillColor = System.Drawing.Color.Gray
        Me.OvalShape14.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape14.Location = New System.Drawing.Point(451, 172)
        Me.OvalShape14.Name = "OvalShape14"
        Me.OvalShape14.Size = New System.Drawing.Size(20, 15)
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button16.Location = New System.Drawing.Point(131, 150)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(88, 19)
        Me.Button16.TabIndex = 72
        Me.Button16.Text = "P7 50%"
        Me.Button16.UseVisualStyleBackColor = False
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
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Button15)
        Me.GroupBox1.Controls.Add(Me.Button16)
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
        Me.GroupBox1.Location = New System.Drawing.Point(835, 404)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(263, 170)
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
        'LineShape92
        '
        Me.LineShape92.BorderColor = System.Drawing.Color.Gray
        Me.LineShape92.BorderWidth = 6
        Me.LineShape92.Name = "LineShape92"
        Me.LineShape92.X1 = 811
        Me.LineShape92.X2 = 765
        Me.LineShape92.Y1 = 159
        Me.LineShape92.Y2 = 159
        '
        'OvalShape10
        '
        Me.OvalShape10.BackColor = System.Drawing.Color.Gray
        Me.OvalShape10.FillColor = System.Drawing.Color.Gray
        Me.OvalShape10.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape49, Me.OvalShape10, Me.LineShape48, Me.LineShape87, Me.LineShape50, Me.LineShape54, Me.LineShape52, Me.LineShape51, Me.LineShape46, Me.LineShape59, Me.LineShape61, Me.LineShape60, Me.LineShape73, Me.LineShape80, Me.OvalShape12, Me.LineShape91, Me.LineShape1, Me.LineShape93, Me.LineShape92, Me.LineShape28, Me.LineShape77, Me.LineShape57, Me.LineShape85, Me.LineShape43, Me.LineShape11, Me.OvalShape8, Me.LineShape68, Me.LineShape96, Me.LineShape95, Me.LineShape94, Me.OvalShape14, Me.LineShape2, Me.RectangleShape1, Me.LineShape45, Me.LineShape44, Me.LineShape56, Me.OvalShape11, Me.OvalShape9, Me.OvalShape7, Me.OvalShape6, Me.OvalShape5, Me.OvalShape4, Me.LineShape65, Me.LineShape64, Me.LineShape63, Me.LineShape14, Me.LineShape71, Me.LineShape70, Me.RectangleShape5, Me.OvalShape13, Me.LineShape3, Me.LineShape76, Me.LineShape79, Me.LineShape8, Me.RectangleShape4, Me.LineShape40, Me.RectangleShape6, Me.LineShape41, Me.LineShape47, Me.LineShape55, Me.LineShape53, Me.LineShape66, Me.LineShape62, Me.LineShape69, Me.LineShape74, Me.RectangleShape2, Me.LineShape78, Me.LineShape72, Me.LineShape67, Me.LineShape75, Me.LineShape82, Me.LineShape81, Me.LineShape42, Me.LineShape83, Me.LineShape58, Me.LineShape86, Me.LineShape84, Me.LineShape90, Me.LineShape89, Me.LineShape88, Me.LineShape4, Me.LineShape5, Me.LineShape6, Me.LineShape7, Me.LineShape9, Me.LineShape10, Me.LineShape12, Me.LineShape13, Me.LineShape15, Me.LineShape16, Me.LineShape17, Me.LineShape18, Me.LineShape19, Me.LineShape20, Me.LineShape21, Me.LineShape22, Me.LineShape23, Me.LineShape24, Me.LineShape25, Me.LineShape26, Me.LineShape27, Me.LineShape29, Me.LineShape30, Me.LineShape31, Me.LineShape32, Me.LineShape33, Me.LineShape34, Me.LineShape35, Me.LineShape36, Me.LineShape37, Me.LineShape38, Me.LineShape39, Me.OvalShape1, Me.OvalShape2, Me.OvalShape3})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1098, 574)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape15 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape16 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape17 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape18 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape19 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape20 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape21 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape22 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape23 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape24 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape25 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape26 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape27 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape29 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape30 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape31 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape32 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape33 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape34 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape35 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape36 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape37 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape38 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape39 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents picEtal1 As System.Windows.Forms.PictureBox
    Friend WithEvents picEtal3 As System.Windows.Forms.PictureBox
    Friend WithEvents picK12 As System.Windows.Forms.PictureBox
    Friend WithEvents picK13 As System.Windows.Forms.PictureBox
    Friend WithEvents picK14 As System.Windows.Forms.PictureBox
    Friend WithEvents picK16 As System.Windows.Forms.PictureBox
    Friend WithEvents picK17 As System.Windows.Forms.PictureBox
    Friend WithEvents picK18 As System.Windows.Forms.PictureBox
    Friend WithEvents picK21 As System.Windows.Forms.PictureBox
    Friend WithEvents picK22 As System.Windows.Forms.PictureBox
    Friend WithEvents picK24 As System.Windows.Forms.PictureBox
    Friend WithEvents picK26 As System.Windows.Forms.PictureBox
    Friend WithEvents picK27 As System.Windows.Forms.PictureBox
    Friend WithEvents picK28 As System.Windows.Forms.PictureBox
    Friend WithEvents picK29 As System.Windows.Forms.PictureBox
    Friend WithEvents picK30 As System.Windows.Forms.PictureBox
    Friend WithEvents picK31 As System.Windows.Forms.PictureBox
    Friend WithEvents picK32 As System.Windows.Forms.PictureBox
    Friend WithEvents picK33 As System.Windows.Forms.PictureBox
    Friend WithEvents picK34 As System.Windows.Forms.PictureBox
    Friend WithEvents picVB1 As System.Windows.Forms.PictureBox
    Friend WithEvents picVB2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents OvalShape1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents GaugeIndicator5 As GaugeInd.GaugeIndicator
    Friend WithEvents gaugeVaha1 As GaugeInd.GaugeIndicator
    Friend WithEvents gaugeVaha2 As GaugeInd.GaugeIndicator
End Class
End Namespace
