Namespace ControlComponent_Bravotia2014
Partial Class UserControl1
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents GaugeIndicator1 As GaugeInd.GaugeIndicator
    Friend WithEvents GaugeIndicatorP1 As GaugeInd.GaugeIndicator
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents GaugeIndicator2 As GaugeInd.GaugeIndicator
    Friend WithEvents GaugeIndicator3 As GaugeInd.GaugeIndicator
    Friend WithEvents GaugeIndicator4 As GaugeInd.GaugeIndicator
End Class
End Namespace
