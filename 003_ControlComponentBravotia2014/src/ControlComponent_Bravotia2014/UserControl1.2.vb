' Declares the arrays and colors this Windows Forms user control shares through Public and Friend
' fields, builds its designer controls on construction, and releases its component list when
' disposed.
Namespace ControlComponent_Bravotia2014
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Visual Basic array sizes give the upper index, so this array has two elements (0 and 1), and
    ''' etPulses(16) has 17.
    ''' </summary>
    Public referenceFreq(1) As Single
    Public etPulses(16) As UInt32
    Public wMeterPuls(16) As UInt32
    Public ImpulseTime(16) As Single
    Public wMeterReference(16) As UInt32
    Public pressure(8) As Single
    Public temperature(8) As Single
    Public rValveStatus(8) As UInt32
    Public fMState(5) As UInt32
    Public beginSt(16) As UInt32
    Public RValvePosition(8) As Single
    Public DIVSamples(256, 5) As Single
    ''' <summary>
    ''' This allocates 17 × 2 × 1025 = 34,850 Int32 values, about 139 KB, for each control instance.
    ''' </summary>
    Public ScopeSamples(16, 1, 1024) As Int32
    Public Analogy(16) As Single
    Public AnalogyRaw(16, 2) As UInt32
    Public ReferenceVolume(1) As Single
    Public VyslExt(16, 3) As Single
    Public Weight(3) As Single
    Public ConverterFreq(5) As Single
    Public ValveMoveTime(2) As Single
    Public SwitchCounter(88) As UInt32
    Friend OtackyFM(5) As Single
    Friend ZCasPohybu(1) As Single
    Friend Parametre(1) As UInt32
    Friend AAA(7, 4) As Single

    Friend ZTeplota(16) As Single

    Friend Prazdna As System.Drawing.Color = System.Drawing.Color.Gray
    Friend Voda As System.Drawing.Color = System.Drawing.Color.Blue

    Friend PrazdnaT As System.Drawing.Color = System.Drawing.Color.DarkSlateGray
    Friend VodaT As System.Drawing.Color = System.Drawing.Color.DarkBlue
    Friend PrazdnaS As System.Drawing.Color = System.Drawing.Color.Silver
    Friend MaxVaha(3) As UInt32
    Friend irVCalib(16, 1) As UInt32 'kalibracne konstanty pre kazdu IR zavorku
    Friend AdresaP(8) As Byte

    Friend KonstEt(5) As Single
    Friend Mass(4) As Single

    'Required by the Windows Form Designer

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, the call comes from finalization, so managed components are
            ' skipped.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs in Finally so the base control is disposed even if components.Dispose
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
