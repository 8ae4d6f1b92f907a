Namespace ControlComponent_Bravotia2014
Partial Class UserControl1
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape78 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape72 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape67 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents GaugeIndicator8 As GaugeInd.GaugeIndicator
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GaugeIndicatorP4 As GaugeInd.GaugeIndicator
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents GaugeIndicatorP2 As GaugeInd.GaugeIndicator
    Friend WithEvents GaugeIndicatorP3 As GaugeInd.GaugeIndicator
    Friend WithEvents GaugeIndicatorP5 As GaugeInd.GaugeIndicator
    Friend WithEvents LineShape75 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape82 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape83 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape58 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape84 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape89 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape88 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape54 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape52 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape46 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape61 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape60 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape12 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape91 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape93 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape57 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape8 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape68 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape

End Class
End Namespace
