Namespace ControlComponent_Bravotia2014
Partial Class UserControl1
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents LineShape65 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape64 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape63 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape14 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape71 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape70 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents OvalShape13 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape76 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape79 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents GaugeKl1 As GaugeInd.GaugeIndicator
    Friend WithEvents GaugeKl2 As GaugeInd.GaugeIndicator
    Friend WithEvents GaugeKl3 As GaugeInd.GaugeIndicator
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ServiceController1 As System.ServiceProcess.ServiceController
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape40 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape41 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents LineShape47 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents LineShape53 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape66 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape62 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents LineShape69 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
End Namespace
