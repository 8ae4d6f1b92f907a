Namespace ControlComponent3F300
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Container released by Dispose; while it stays Nothing, Dispose skips it and only the base
    ''' cleanup runs.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every array field below is allocated when the instance is created, with its elements
    ''' starting at zero, and any Public one can be read or replaced by outside code; referenceFreq
    ''' holds two values, indices 0 and 1.
    ''' </summary>
    Public referenceFreq(1) As Single
    ''' <summary>
    ''' VB bounds are upper indices, so each array holds one more element than declared; etPulses
    ''' spans 0 to 16, 17 values.
    ''' </summary>
    Public etPulses(16) As UInteger
    Public wMeterPuls(16) As UInteger
    Public ImpulseTime(16) As Single
    Public wMeterReference(16) As UInteger
    Public pressure(8) As Single
    Public temperature(8) As Single
    Public rValveStatus(6) As UInteger
    Public divTime(2) As UInteger
    Public fMState(6) As UInteger
    Public beginSt(16) As UInteger
    Public RValvePosition(6) As Single
    ''' <summary>
    ''' Two-dimensional bounds count the same way in each dimension: 257 rows by 5 columns gives
    ''' 1,285 Singles.
    ''' </summary>
    Public DIVSamples(256, 4) As Single
    ''' <summary>
    ''' 17 x 2 x 1025 Integers, 34,850 elements allocated per instance.
    ''' </summary>
    Public ScopeSamples(16, 1, 1024) As Integer
    Public Analogy(16) As Single
    ''' <summary>
    ''' 17 rows by 3 columns, 51 UInteger elements.
    ''' </summary>
    Public AnalogyRaw(16, 2) As UInteger
    Public VyslExt(16, 3) As Single
    Public Weight(2) As Single
    Public ConverterFreq(6) As Single
    Public DIVLimit(4, 1) As UInteger

    Friend OtackyFM(6) As Single
    Friend ZCasPohybu(1) As Single
    ''' <summary>
    ''' 8 by 5, 40 Single elements.
    ''' </summary>
    Friend AAA(7, 4) As Single
    Friend ZTeplota(16) As Single

    ''' <summary>
    ''' These colors, like the arrays, are set by field initializers, which run before the body of
    ''' New, so they are in place when InitializeComponent runs.
    ''' </summary>
    Friend Prazdna As Color = Color.Gray
    Friend Voda As Color = Color.Blue
    Friend PrazdnaT As Color = Color.DimGray
    Friend VodaT As Color = Color.DarkBlue
    Friend PrazdnaS As Color = Color.Silver

    Friend MaxVaha(2) As UInteger

    Friend irVCalib(16, 1) As UInteger
    Friend AdresaP(8) As Byte

    Friend KonstEt(5) As Single
    Friend Mass(4) As Single

    ''' <summary>
    ''' ULong fields are 64-bit unsigned, so they hold zero up to 18,446,744,073,709,551,615 and
    ''' cannot be negative.
    ''' </summary>
    Public rRoute As ULong
    Public Ttime As Single
    Friend status As ULong
    Friend KohutyO As ULong
    Friend Prikaz As Byte
    Friend DajAn As UInteger
    Friend DajExt As UInteger
    Friend DajScope As UInteger
    Friend KFilter As UInteger
    Friend HFImp As UInteger
    Friend Metoda As UInteger
    Friend Parametre As UInteger
    Friend ParStop As UInteger
    Friend RegKonst As Integer
    Friend ZVentil As Byte
    Friend ZVMod As Byte
    Friend NastavRV As UInteger
    Friend StabRV As UInteger
    Friend ReferenceVolume As Single
    Friend Vstupy As UInteger
    Friend usedCom As Byte
    Friend CakamDlzku As Integer
    Friend HesloC As UInteger
    Friend StavDA As UInteger
    Friend Chyby485 As UInteger
    Friend Vystupy As ULong

    ''' <summary>
    ''' Field initializers run before this call, so every array and color is already allocated when
    ''' InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally lets the base Dispose run even when disposing the container throws.
        Try
            ' Managed components are released only on an explicit disposing call.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
