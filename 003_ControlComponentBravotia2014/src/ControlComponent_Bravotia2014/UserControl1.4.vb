' Takes commands, calibration data and valve requests from the host program and stores them in
' fields shared across the partial UserControl1 class, mostly by raising request flags rather than
' acting at once. Valve states are kept as two bitmasks: Kohuty holds valves 0 to 39, and KohutyH
' holds valve 40 and up at bit (number - 40). Each route change is redrawn through KresliCestu.
' The Load handler sets default calibration arrays, which SendCalibData later replaces, and starts
' Timer1, whose ticks call MakeExtCom.
Imports System
Imports System.Windows.Forms
Imports System.IO.Ports
Imports System.Threading
Imports System.Math
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.PowerPacks

Namespace ControlComponent_Bravotia2014
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    'Variables dealing with control flow
#Region "Control Vars"
#End Region

    'Variables dealing with Communication protocol
#Region "Comm. vars"


#End Region

    'Variables deling with Calibration
#Region "Calib Vars"
#End Region

    Public ReadOnly Property StatusP() As UInt64
        Get
            Return status
        End Get
    End Property

#Region "Communication Functions"
    'Making control and route command
    Public Sub SendCommand(ByVal ControlCommand As UInt32, ByVal EtalonNo As Byte, ByVal Route As UInt64, ByVal RouteH As UInt64, _
       ByVal referencePulses As UInt32(), ByVal TestMethods As UInt32, ByVal filterConstant As Single, ByVal FMFreq As Single(), ByVal RegConstant As UInt32, ByVal ShortImp As UInt32, ByVal StopDev As UInt32)
        ' Static locals keep the last flow values and route between calls, so only changes cause a
        ' redraw. They start at zero, so a first call with both routes 0 and zero frequencies
        ' redraws only if PosliKohut is already set.
        Static OFM(5) As Single
        Static KKo As UInt64
        Static KKoH As UInt64
        ' Commands 4, 6, 7 and 9 only raise one request flag, and command 8 only sets Prikaz; all
        ' of these return at once. Any value not listed skips the Select but still runs the route
        ' and frequency handling below.
        Select Case ControlCommand
            Case 0
                Prikaz = 0
            Case 1
                Stav = True
                EtalonSkusky = EtalonNo
                RegKonst = RegConstant
                Prikaz = 1
                Metoda = TestMethods
                Parametre = referencePulses

            Case 2
                Stav = False
                Prikaz = 2
                ParStop = StopDev
            Case 4
                DajAn = 1
                Exit Sub
            Case 6
                DajExt = 1
                Exit Sub
            Case 7
                DajScope = 1
                Exit Sub
            Case 8
                Prikaz = 8
                Exit Sub
            Case 9
                DajSwitch = 1
                Exit Sub
        End Select
        ' From here on, runtime errors are skipped, such as an FMFreq array too short for the
        ' indexes read.
        On Error Resume Next

        If CheckBox4.Checked Then
            Print(2, (TimeOfDay & " - " & ControlCommand & "," & FMFreq(0) & "," & FMFreq(1) & "," & FMFreq(2) & "," & FMFreq(3) & "," & FMFreq(4) & "," & FMFreq(5) & "," & Hex(Route) & vbCr))
        End If
        KFilter = filterConstant
        HFImp = ShortImp
        RectangleShape1.Visible = Stav

        If CheckBox3.Checked Then
            ListBox1.Items.Add("S.Comm. " & Str(ControlCommand) & ", " & Hex(Route) & ", ")
        End If
        rRoute = Route
        rRouteH = RouteH
        ' Only indexes 0 to 4 are compared, so a change in FMFreq(5) is logged but never sets
        ' PosliKohut.
        For i As Int32 = 0 To 4
            If OFM(i) <> FMFreq(i) Then
                OFM(i) = FMFreq(i)
                OtackyFM(i) = FMFreq(i)
                PosliKohut = True
            End If
        Next
        Kohuty = Route
        KohutyH = RouteH
        ' A redraw happens when either mask differs from the previous call, or when PosliKohut is
        ' True, including when it was left set from earlier. For example, Route changing from &H1
        ' to &H3 redraws even with unchanged frequencies.
        If (KKo <> Route) Or (KKoH <> RouteH) Or PosliKohut Then
            KKo = Route
            Kohuty = Route
            KKoH = RouteH
            KohutyH = RouteH
            PosliKohut = True
            rRoute = Route
            rRouteH = RouteH
            KresliCestu(Route, RouteH)
        End If
    End Sub

    ''' <summary>
    ''' Replaces the calibration tables and sets the serial port name; an open port is closed and is
    ''' not reopened here.
    ''' </summary>
    Public Sub SendCalibData(ByVal RVCalib As UInt32(,), ByVal MeretA As Byte(), ByVal UsedCOMPort As Byte, ByVal TempCalib As Single(,), _
                             ByVal EtCalib As Single(), ByVal DivEdge As UInt32(), ByVal balanceRange As UInt32())
        Dim iAdresaP As Int32
        On Error GoTo ERROR_CATCH
        If CheckBox4.Checked Then
            Print(2, (TimeOfDay & " - Calib " & vbCr))
        End If
        PoslatAMeret = 0 'Znemozni poslat merani kalibracie
        ' This replaces the ERROR_CATCH handler, so that handler covers only the logging and the
        ' PoslatAMeret reset above.
        On Error Resume Next
        With SerialPort1
            CisloPortu = UsedCOMPort
            If .IsOpen = True Then .Close()
            ' UsedCOMPort 3 gives "COM3"; if setting the name fails, a message box shows the
            ' error.
            .PortName = ("COM" + Format(UsedCOMPort, "#0"))
            If Err.Number <> 0 Then
                MsgBox("Error " & vbCrLf & Err.Description, vbCritical, "Error ")
            End If

        End With
        ' These assignments share the caller's arrays, so the clamping and KonstEt edits below
        ' also change the caller's DivEdge and EtCalib.
        irVCalib = RVCalib
        HranicaAK = DivEdge
        ' DivEdge needs six entries, each held to the range 1 to 100, so 0 becomes 1 and 250
        ' becomes 100.
        For ii As Int32 = 0 To 5
            If HranicaAK(ii) < 1 Then HranicaAK(ii) = 1
            If HranicaAK(ii) > 100 Then HranicaAK(ii) = 100
        Next
        KonstEt = EtCalib
        ' Element 2 is forced to equal element 1, and element 0 to their sum, so EtCalib(1) = 350
        ' yields 700, 350, 350, the same as the Load defaults.
        KonstEt(2) = KonstEt(1)
        KonstEt(0) = KonstEt(1) + KonstEt(2)
        AAA = TempCalib
        ' Copied element by element, so AdresaP keeps its own array; MeretA needs at least four
        ' bytes.
        For iAdresaP = 0 To 3
            AdresaP(iAdresaP) = MeretA(iAdresaP)
        Next
        MaxVaha = balanceRange
        Exit Sub
ERROR_CATCH:  ' Error-handling routine.
        Label122.Text = "Error in calib. values, " & Err.Description
        Label122.Visible = True
        Resume Next
    End Sub

    ''' <summary>
    ''' Mode 0 and modes above 4 return without changing anything or logging; modes 1 to 4 set
    ''' NastavRV.
    ''' </summary>
    Public Sub ValveMove(ByVal ValveNo As Byte, ByVal ValveMode As Byte, ByVal valveValue As Single(), ByVal StabTime As Int32)
        Select Case ValveMode
            Case 0
                Exit Sub
            Case 1
                ZCasPohybu(0) = 20 * valveValue(0)
                ' Small inputs are replaced by their sign: 0.02 gives 1 instead of 0.4, and 0
                ' stays 0, while 0.5 gives 10.
                If Abs(valveValue(0)) < 0.05 Then ZCasPohybu(0) = 1 * Sign(valveValue(0))
                ZVentil = ValveNo
                ZVMod = ValveMode
                NastavRV = 1
            Case 2
                ZVentil = ValveNo
                ZVMod = ValveMode
                ZCasPohybu(0) = valveValue(0)
                ZCasPohybu(1) = valveValue(1)
                NastavRV = 1
                ' The lower bound is clamped before the upper one is fixed, so (10, 5) becomes
                ' (10, 12). The 100 cap comes last, so (150, 150) becomes (150, 100).
                If ZCasPohybu(0) < 0 Then ZCasPohybu(0) = 0
                If ZCasPohybu(1) < ZCasPohybu(0) Then ZCasPohybu(1) = ZCasPohybu(0) + 2
                If ZCasPohybu(1) > 100 Then ZCasPohybu(1) = 100
            Case 3
                ZVentil = ValveNo
                ZVMod = ValveMode
                NastavRV = 1
                ' Both values are divided by 1000, so (500, 200) becomes (0.5, 0.2) and the upper
                ' value is raised to 0.55. Only the upper value is capped, so (3000, 3000) ends as
                ' (3, 2.2).
                ZCasPohybu(0) = valveValue(0) / 1000
                ZCasPohybu(1) = valveValue(1) / 1000
                If ZCasPohybu(0) < 0 Then ZCasPohybu(0) = 0
                If ZCasPohybu(1) < ZCasPohybu(0) Then ZCasPohybu(1) = ZCasPohybu(0) * 1.1
                If ZCasPohybu(1) > 2.2 Then ZCasPohybu(1) = 2.2

                StabRV = StabTime
                If StabRV < 0 Then StabRV = 0
                If StabRV > 255 Then StabRV = 255
            ' Keeps the previous ZVentil and ZCasPohybu and updates only the mode and flag.
            Case 4
                ZVMod = ValveMode
                NastavRV = 1
            Case Else
                Exit Sub
        End Select
        If CheckBox3.Checked Then
            ListBox1.Items.Add("V.move " & Str(ZVentil) & ", " & Str(ZCasPohybu(0)) & ", " & Str(ZCasPohybu(1)))
        End If
        If CheckBox4.Checked Then
            Print(2, (TimeOfDay & " - V move" & vbCr))
        End If
    End Sub
#End Region

#Region "GUI subdialog - "

    ''' <summary>
    ''' These defaults stay in force until SendCalibData replaces them.
    ''' </summary>
    Private Sub UserControl1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PoleK = New Object() {lblK0, lblK1, lblK2, lblK3, lblK4, lblK5, lblK6, lblK7, lblK8, lblK9, lblK10, lblK11, lblK12, lblK13, lblK14, lblK15} 'This helps alot =)
        Timer1.Enabled = True
        Timer1.Start()
        ' PrehodKohut does nothing unless this is True.
        Dovolene = True
        EtalonSkusky = &HFF
        irVCalib = New UInt32(15, 1) {}
        irVCalib(0, 0) = 0
        irVCalib(0, 1) = 1000
        irVCalib(1, 0) = 0
        irVCalib(1, 1) = 512
        irVCalib(2, 0) = 0
        irVCalib(2, 1) = 511
        irVCalib(3, 0) = 0
        irVCalib(3, 1) = 510
        irVCalib(4, 0) = 0
        irVCalib(4, 1) = 512
        irVCalib(5, 0) = 0
        irVCalib(5, 1) = 512
        irVCalib(6, 0) = 0
        irVCalib(6, 1) = 512
        irVCalib(7, 0) = 0
        irVCalib(7, 1) = 512
        irVCalib(8, 0) = 0
        irVCalib(8, 1) = 501
        irVCalib(9, 0) = 0
        irVCalib(9, 1) = 502
        irVCalib(10, 0) = 0
        irVCalib(10, 1) = 503
        irVCalib(11, 0) = 0
        irVCalib(11, 1) = 511
        irVCalib(12, 0) = 0
        irVCalib(12, 1) = 512
        irVCalib(13, 0) = 0
        irVCalib(13, 1) = 512
        irVCalib(14, 0) = 0
        irVCalib(14, 1) = 512
        irVCalib(15, 0) = 0
        irVCalib(15, 1) = 512
        usedCom = 1
        AAA = New Single(7, 4) {}

        AAA(0, 0) = 0
        AAA(0, 1) = 0.001
        AAA(0, 2) = 0
        AAA(0, 3) = 0
        AAA(0, 4) = 0
        AAA(1, 0) = 0
        AAA(1, 1) = 0.001
        AAA(1, 2) = 0
        AAA(1, 3) = 0
        AAA(1, 4) = 0
        AAA(2, 0) = 0
        AAA(2, 1) = 0.001
        AAA(2, 2) = 0
        AAA(2, 3) = 0
        AAA(2, 4) = 0
        AAA(3, 0) = 0
        AAA(3, 1) = 0.001
        AAA(3, 2) = 0
        AAA(3, 3) = 0
        AAA(3, 4) = 0
        AAA(4, 0) = 0
        AAA(4, 1) = 0.001
        AAA(4, 2) = 0
        AAA(4, 3) = 0
        AAA(4, 4) = 0
        AAA(5, 0) = 0
        AAA(5, 1) = 0.001
        AAA(5, 2) = 0
        AAA(5, 3) = 0
        AAA(5, 4) = 0
        AAA(6, 0) = 0
        AAA(6, 1) = 0.001
        AAA(6, 2) = 0
        AAA(6, 3) = 0
        AAA(6, 4) = 0
        AAA(7, 0) = 0
        AAA(7, 1) = 0.001
        AAA(7, 2) = 0
        AAA(7, 3) = 0
        AAA(7, 4) = 0
        ' Only indexes 0 to 4 exist here, while SendCalibData clamps indexes 0 to 5 of the array
        ' it receives.
        HranicaAK = New UInt32(4) {}
        HranicaAK(0) = 20
        HranicaAK(1) = 10
        HranicaAK(2) = 22
        HranicaAK(3) = 23
        HranicaAK(4) = 25
        AdresaP = New Byte(3) {}
        AdresaP(0) = 15
        AdresaP(1) = 16
        AdresaP(2) = 17
        AdresaP(3) = 18
        RegKonst = 1
        KonstEt = New Single(6) {}
        ' KonstEt(0) equals KonstEt(1) + KonstEt(2), the relation SendCalibData also enforces.
        KonstEt(0) = 700
        KonstEt(1) = 350
        KonstEt(2) = 350
        KonstEt(3) = 20
        KonstEt(4) = 2
        KonstEt(5) = 0.2
        KonstEt(6) = 0.1

        KresliCestu(Kohuty, KohutyH)
        MaxVaha = New UInt32(2) {}
        MaxVaha(0) = 10000
        MaxVaha(1) = 600
        MaxVaha(2) = 20
        ' Raises the same request flag that SendCommand sets for command 9.
        DajSwitch = 1
        mKl = 20
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        MakeExtCom(True)
    End Sub

    ''' <summary>
    ''' Toggles one valve, marks the route to be sent and redraws it, then zeros flow values for
    ''' valves 40 to 44 that JeOtv reports False.
    ''' </summary>
    Private Sub PrehodKohut(ByVal Koh As UInt32)
        'Ak je dovolena manipulacia s kohutami
        Dim Koh2 As UInt64
        If Dovolene = False Then Exit Sub
        ' Valves below 40 use bit Koh of Kohuty, and the rest use bit Koh - 40 of KohutyH, so
        ' valve 42 toggles bit 2 of KohutyH.
        If Koh < 40 Then
            Koh2 = 1L << Koh
            Kohuty = Kohuty Xor (Koh2)
        Else
            Koh2 = 1L << (Koh - 40)
            KohutyH = KohutyH Xor (Koh2)
        End If
        PosliKohut = True
        rRoute = Kohuty
        rRouteH = KohutyH
        KresliCestu(rRoute, rRouteH)
        ' Valve 40 + i pairs with OtackyFM(i) and gauge P(i + 1). When at least one of the five
        ' tests True, only those testing False are zeroed, along with their gauges.
        If (JeOtv(Kohuty, KohutyH, 40) = True) Or (JeOtv(Kohuty, KohutyH, 41) = True) Or (JeOtv(Kohuty, KohutyH, 42) = True) Or (JeOtv(Kohuty, KohutyH, 43) = True) Or (JeOtv(Kohuty, KohutyH, 44) = True) Then
            If JeOtv(Kohuty, KohutyH, 40) = False Then
                OtackyFM(0) = 0
                GaugeIndicatorP1.Value = 0
            End If
            If JeOtv(Kohuty, KohutyH, 41) = False Then
                OtackyFM(1) = 0
                GaugeIndicatorP2.Value = 0
            End If
            If JeOtv(Kohuty, KohutyH, 42) = False Then
                OtackyFM(2) = 0
                GaugeIndicatorP3.Value = 0
            End If
            If JeOtv(Kohuty, KohutyH, 43) = False Then
                OtackyFM(3) = 0
                GaugeIndicatorP4.Value = 0
            End If
            If JeOtv(Kohuty, KohutyH, 44) = False Then
                OtackyFM(4) = 0
                GaugeIndicatorP5.Value = 0
            End If
        Else
            ' When none tests True, all five values are zeroed, but the gauges keep their display.
            For a As Int32 = 0 To 4
                OtackyFM(a) = 0
            Next
        End If


    End Sub

    ''' <summary>
    ''' Uses the same bit numbering as PrehodKohut, but ignores Dovolene, leaves PosliKohut unset
    ''' and does not redraw. The Stav parameter hides the class field of that name.
    ''' </summary>
    Private Sub ZmenKohut(ByVal Koh As UInt32, ByVal Stav As Boolean)
        Dim Koh2 As UInt64

        If Koh < 40 Then
            Koh2 = 1L << Koh
            If Stav = True Then
                Kohuty = Kohuty Or (Koh2)
            Else
                Kohuty = Kohuty And (Not Koh2)
            End If
        Else
            Koh2 = 1L << (Koh - 40)
            If Stav = True Then
                KohutyH = KohutyH Or (Koh2)
            Else
                KohutyH = KohutyH And (Not Koh2)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any other color reaches the end without a Return and yields the default Color value.
    ''' </summary>
    Private Function UrobTmavu(ByVal far As Color) As Color
        If far = Prazdna Then Return PrazdnaT
        If far = Voda Then Return VodaT
    End Function
#End Region

End Class
End Namespace
