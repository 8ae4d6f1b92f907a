Namespace ControlComponent_Bravotia2014
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents OvalShape19 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape86 As Microsoft.VisualBasic.PowerPacks.LineShape

    ''' <summary>
    ''' A Public Const is copied into every referencing assembly at compile time, so a change to
    ''' this text appears in another assembly only after that assembly is rebuilt.
    ''' </summary>
    Public Const ProgVersion As String = "Genesis, V1/2016, 27.1.2017, Copyright (c) Zalvivex"
    ''' <summary>
    ''' VB masks the shift count to the operand's width. On an Integer, 1 &lt;&lt; 40 yields 256,
    ''' because the count becomes 40 And 31 = 8, and 1UL &lt;&lt; 64 yields 1. Bit masks for this
    ''' field and the other ULong words need a ULong operand such as 1UL &lt;&lt; 40, with a shift
    ''' count kept below 64.
    ''' </summary>
    Public status As ULong  'stav modulov dostupnych cez RS485
    Public StavDA As UInteger
    Public EtPulses2 As UInteger
    Public etPulsesK As UInteger  'pocitadlo kratky tlak
    Public rRoute As ULong
    Public rRouteH As ULong
    Public divTime As UInteger
    Public Ttime As Single
    Public referenceFlow As Single
    Public Vstupy As UInteger
    ''' <summary>
    ''' Boolean fields default to False, so until one is set no component is marked as allowed and
    ''' no external communication is flagged.
    ''' </summary>
    Public Dovolene As Boolean  'ci nejake komponenty su dovolene - rozvodna skriňa a pump box
    Public ExternalCom As Boolean 'priznak inic externej komunikacie v riad. skr
    ''' <summary>
    ''' Near 100000 the step between adjacent Single values is 0.0078125, so adding 0.001 to a value
    ''' that large leaves it unchanged. Times kept in Single fields lose small increments as they
    ''' grow.
    ''' </summary>
    Public TimeRef As Single
    ''' <summary>
    ''' These counters are visible to every part of this partial class and to no other class. An
    ''' Integer throws OverflowException above 2,147,483,647 under default checking, so a counter
    ''' that is only incremented needs a point where it is reset.
    ''' </summary>
    Private RiadV As Integer  ''premenna pre trapenie cyklov vo vyzadovaní stavu otáčkomera
    Private Chyby485 As Integer  'počita chyby na RS485 - trapime pri opakovaní

#Region "Konstanty pre komunikaciu"

    ''' <summary>
    ''' Until assigned, it is Nothing. The &amp; operator and the = comparison treat it like an
    ''' empty string, but calling a member such as Length or Trim on it throws
    ''' NullReferenceException.
    ''' </summary>
    Friend extremeS As String
    Friend DajAn As UInteger
    Friend DajExt As UInteger
    Friend DajScope As UInteger
    Friend Vysielam As UInteger
    Friend ZVentil As Byte
    Friend ZVMod As Byte
    Friend NastavRV As UInteger
    Friend RegKonst As Integer
    Friend KFilter As UInteger
    Friend Prikaz As Byte
    Friend Metoda As UInteger
    Friend KohutyO As ULong
    Friend KohutyOH As ULong
    Friend ParStop As UInteger
    Friend HFImp As UInteger
    Friend Vystupy As ULong
    Friend VystupyH As ULong
    Friend StavRegQ As UInteger
    Friend PDlzka As UInteger
    Friend CakamDlzku As UInteger
    Friend StabRV As UInteger
    Friend DajSwitch As UInteger
    ''' <summary>
    ''' Byte covers 0 to 255, so a COM port number above 255 cannot be stored here; assigning one
    ''' through a checked conversion throws OverflowException.
    ''' </summary>
    Friend usedCom As Byte       'vybrane COM port v USB part
#End Region

End Class
End Namespace
