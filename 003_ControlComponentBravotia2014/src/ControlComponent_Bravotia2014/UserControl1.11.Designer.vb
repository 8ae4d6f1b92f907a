Namespace ControlComponent_Bravotia2014
Partial Class UserControl1
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape98 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents GaugeVaha3 As GaugeInd.GaugeIndicator
    Friend WithEvents OvalShape16 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape106 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape105 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape104 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape103 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape15 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape102 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape101 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape100 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape99 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape14 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape73 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape39 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape28 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents GaugeIndicator7 As GaugeInd.GaugeIndicator
    Friend WithEvents GaugeKl4 As GaugeInd.GaugeIndicator
    Friend WithEvents GaugeKl5 As GaugeInd.GaugeIndicator
    Friend WithEvents OvalShape17 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape108 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape107 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape87 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape77 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape48 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape18 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape50 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape81 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape29 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape30 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape43 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape36 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
End Namespace
