' Declares the designer-held Windows Forms controls and Visual Basic PowerPacks shapes of a user
' control, together with its public and assembly-wide state fields. The class holds no logic of
' its own: every value here is plain storage that starts at its type's default (zero, False or
' Nothing) and is changed only by assignment. Public members can be reached from any assembly,
' Friend members only from the same assembly, and Dim members only inside this class.
Imports System.Math
Imports System.IO.Ports

Namespace ControlComponent_Daldevo2015
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field routes its control's events to any handler declared with a Handles
    ''' clause, so assigning a different instance to the field moves those handlers to the new
    ''' object.
    ''' </summary>
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents LineShape33 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape21 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape37 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape56 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape52 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents picK15 As System.Windows.Forms.PictureBox
    Friend WithEvents LineShape40 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape42 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents picCe4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents picVB2 As System.Windows.Forms.PictureBox
    Friend WithEvents picDole2 As System.Windows.Forms.PictureBox
    Friend WithEvents OvalShape3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape49 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape46 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents picK32 As System.Windows.Forms.PictureBox
    Friend WithEvents LineShape36 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents lblMaxVaha2 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents picZavazie1a As System.Windows.Forms.PictureBox
    Friend WithEvents picDoleZ1a As System.Windows.Forms.PictureBox
    Friend WithEvents picZavazie2 As System.Windows.Forms.PictureBox
    Friend WithEvents picDoleZ2 As System.Windows.Forms.PictureBox
    Friend WithEvents LineShape57 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape53 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LineShape63 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape77 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape24 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape23 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape66 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape67 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents LineShape27 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape41 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape28 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents picZavazie1b As System.Windows.Forms.PictureBox
    Friend WithEvents picZavazie1c As System.Windows.Forms.PictureBox
    Friend WithEvents picDoleZ1b As System.Windows.Forms.PictureBox
    Friend WithEvents picDoleZ1c As System.Windows.Forms.PictureBox
    Friend WithEvents picK30 As System.Windows.Forms.PictureBox
    Friend WithEvents picK29 As System.Windows.Forms.PictureBox
    Friend WithEvents picK33 As System.Windows.Forms.PictureBox
    Friend WithEvents picK34 As System.Windows.Forms.PictureBox
    Friend WithEvents LineShape69 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape68 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents picK39 As System.Windows.Forms.PictureBox
    Friend WithEvents picK40 As System.Windows.Forms.PictureBox
    Friend WithEvents LineShape80 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape73 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape8 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape

    ''' <summary>
    ''' Because this is a Const, its text is copied into any assembly that reads it at compile time,
    ''' so changing it takes effect there only after that assembly is rebuilt.
    ''' </summary>
    Public Const ProgVersion As String = "Altavo DN50, 2019, 9.7.2019, Copyright (c) Zalvivex"

    ''' <summary>
    ''' As a UInt64 it carries up to 64 independent bits; for example, bit 3 is set when (status
    ''' &gt;&gt; 3) And 1UL equals 1.
    ''' </summary>
    Public status As UInt64 ' synchronizovaný so status zo srv.bin

    Public StavDA As UInt32                          ' Kde sa nachádza sprava z DA
    Public EtPulses2 As UInt32
    Public etPulsesK As UInt32

    ''' <summary>
    ''' Unsigned 64-bit, so it cannot hold negative values; assigning one raises an
    ''' OverflowException under Visual Basic's default integer checks.
    ''' </summary>
    Public rRoute As UInt64
    ''' <summary>
    ''' Single keeps about seven significant digits, so small time steps added to a large running
    ''' value lose precision.
    ''' </summary>
    Public Ttime As Single
    Public referenceFlow As Single


    Public Vstupy As UInt32
    ''' <summary>
    ''' Being Friend, this bit field can be set from anywhere in the assembly but is hidden from
    ''' outside callers.
    ''' </summary>
    Friend Vystupy As UInt64                       ' Bity vystupov

    Public Dovolene As Boolean
    Public ExternalCom As Boolean
    ''' <summary>
    ''' Dim at class level makes this field Private, unlike the Public fields around it.
    ''' </summary>
    Dim RiadV As Integer
    Public TimeRef As Single
    Public GateMode As UInt32
    Public FiltReceived As Boolean


    '#########  globality pre nacitanie nastaveni z CP.bin
    Friend extremeS As String
    ''' <summary>
    ''' All five names on this line share the UInt32 type given once at the end.
    ''' </summary>
    Friend DajAn, DajExt, DajScope, Vysielam, DajSwitch As UInt32
    ''' <summary>
    ''' Byte holds 0 to 255; assigning 256 or a negative value raises an OverflowException rather
    ''' than wrapping.
    ''' </summary>
    Friend ZVentil, ZVMod As Byte
    Friend NastavRV As UInt32

    ''' <summary>
    ''' Integer is signed, unlike most counters here, so it can take negative values.
    ''' </summary>
    Friend RegKonst As Integer
    Friend Prikaz As Byte
    Friend Metoda As UInt32
    ''' <summary>
    ''' Uses the same 64-bit layout as Vystupy, so each bit holds one on/off state.
    ''' </summary>
    Friend KohutyO As UInt64 'dvojstav kohutov
    Friend ParStop As UInt32
    Friend HFImp As UInt32

    'farby pre zobrazenie vstupov a vystupov

    Friend StavRegQ As UInt32
    Friend PDlzka As UInt32
    Friend CakamDlzku As UInt32
    Friend StabRV As UInt32
    Friend DajFilt As UInt32
    Friend KlapkaSkusky As UInt32                               'Klapka mechanickej skusky

    ''' <summary>
    ''' Byte limits this value to 0 through 255.
    ''' </summary>
    Friend usedCom As Byte
    ''' <summary>
    ''' Private counter kept as a signed Integer and starting at zero.
    ''' </summary>
    Dim Chyby485 As Integer

End Class
End Namespace
