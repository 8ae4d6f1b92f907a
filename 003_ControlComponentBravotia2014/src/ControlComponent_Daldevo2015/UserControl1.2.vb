' A partial Windows Forms user control that exposes fixed-size arrays of readings and settings as
' public or friend fields, and releases its component container when disposed.
Namespace ControlComponent_Daldevo2015
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer

    Public referenceFreq(1) As Single
    ''' <summary>
    ''' The bound in parentheses is the upper index, so (20) allocates 21 elements (0 to 20); index
    ''' 21 throws IndexOutOfRangeException.
    ''' </summary>
    Public etPulses(20) As UInteger
    Public wMeterPuls(20) As UInteger
    Public ImpulseTime(20) As Single
    Public wMeterReference(20) As UInteger
    Public pressure(8) As Single
    Public temperature(8) As Single
    Public rValveStatus(7) As UInteger
    Public divTime(2) As UInteger
    Public fMState(6) As UInteger
    Public beginSt(20) As UInteger
    Public RValvePosition(7) As Single
    Public DIVSamples(256, 1) As Single
    ''' <summary>
    ''' Three dimensions: 21 × 2 × 1025 = 43,050 Integers allocated with each instance.
    ''' </summary>
    Public ScopeSamples(20, 1, 1024) As Integer
    Public Analogy(16) As Single
    Public AnalogyRaw(16, 2) As UInteger
    Public ReferenceVolume(1) As Single
    Public VyslExt(20, 3) As Single
    Public Weight(2) As Single
    Public ConverterFreq(6) As Single
    Public ValveMoveTime(2) As Single
    Public SwitchCounter(88) As UInteger
    Public DIVLimit(4, 1) As UInteger

    Friend OtackyFM(6) As Single
    Friend ZCasPohybu(1) As Single
    Friend KFilter(8) As UInteger
    Friend Parametre(1) As UInteger
    Friend AAA(7, 4) As Single
    Friend ZTeplota(16) As Single
    ''' <summary>
    ''' These colors are only defaults, which Friend code in the assembly may overwrite.
    ''' </summary>
    Friend Prazdna As Color = Color.Gray
    Friend Voda As Color = Color.RoyalBlue
    Friend PrazdnaT As Color = Color.Black
    Friend VodaT As Color = Color.DarkBlue
    Friend PrazdnaS As Color = Color.Silver
    Friend MaxVaha(2) As UInteger
    Friend irVCalib(16, 1) As UInteger
    Friend AdresaP(8) As Byte
    Friend KonstEt(3) As Single
    Friend Mass(4) As Single

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Child components are released only on explicit disposal, when disposing is True.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base control is disposed even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
End Namespace
