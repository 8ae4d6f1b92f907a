' Declares the child controls of this user control (buttons, labels, check boxes, a text box,
' picture boxes, gauge indicators, PowerPacks line and rectangle shapes) and a service controller
' component, and exposes a read-only status value. Every field is declared Friend WithEvents, so
' code anywhere in the same assembly can reach it, and any Handles clause in the class attaches to
' whichever instance the field currently holds. StatusP is the only member here with behaviour: it
' reads the class's status member and passes it out without changing it.
Namespace ControlComponent3Brinetor
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new object to one moves its Handles-clause
    ''' handlers to the new instance, and setting it to Nothing detaches them, so replacing a
    ''' control at run time keeps its event wiring.
    ''' </summary>
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents lblT2 As System.Windows.Forms.Label
    Friend WithEvents lblT1 As System.Windows.Forms.Label
    Friend WithEvents lblT3 As System.Windows.Forms.Label
    Friend WithEvents lblT0 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    ''' <summary>
    ''' PowerPacks LineShape and RectangleShape objects are not Windows Forms controls, so a
    ''' ShapeContainer has to host and draw them rather than the Controls collection.
    ''' </summary>
    Friend WithEvents LineShape76 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape77 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape79 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents picDole2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The three GaugeKl fields, GaugeIndicator6 and GaugeIndicatorP4 share the
    ''' GaugeInd.GaugeIndicator type, so any code that drives one of them can be applied to the
    ''' others the same way.
    ''' </summary>
    Friend WithEvents GaugeKl1 As GaugeInd.GaugeIndicator
    Friend WithEvents GaugeKl2 As GaugeInd.GaugeIndicator
    Friend WithEvents GaugeKl3 As GaugeInd.GaugeIndicator
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents lblt4 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' ServiceController is a component rather than a visible control, so it takes no part in the
    ''' control's layout, though it is declared WithEvents like the visual fields.
    ''' </summary>
    Friend WithEvents ServiceController1 As System.ServiceProcess.ServiceController
    Friend WithEvents lblT5 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape40 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape41 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents picCe5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents LineShape47 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape46 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape42 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents picCe2 As System.Windows.Forms.PictureBox
    Friend WithEvents picCe3 As System.Windows.Forms.PictureBox
    Friend WithEvents picCe4 As System.Windows.Forms.PictureBox
    Friend WithEvents LineShape55 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape53 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape58 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape57 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape66 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape62 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents LineShape69 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents picK7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents LineShape74 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape73 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape80 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape78 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape68 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape72 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape67 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents GaugeIndicator6 As GaugeInd.GaugeIndicator
    Friend WithEvents picVRZ1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GaugeIndicatorP4 As GaugeInd.GaugeIndicator
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    ''' <summary>
    ''' TextBox1 and the two check boxes are the only input fields besides Button12 and Button13, so
    ''' user-entered values can reach the class's code only through these controls.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lblDivTime As System.Windows.Forms.Label
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' The property has no setter, so callers outside the class can read the status but never
    ''' assign it. The getter reads status on every call, so it reports the current value rather
    ''' than one captured earlier. As a UInt64 it can hold only values from 0 to
    ''' 18,446,744,073,709,551,615, never a negative number.
    ''' </summary>
    Public ReadOnly Property StatusP() As UInt64
        Get
            Return status
        End Get

    End Property


End Class
End Namespace
