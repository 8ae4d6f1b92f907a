' A user control that takes commands, calibration tables and valve settings from its caller and
' stores them in its own fields and in shared Module1 values for other code to act on. SendCommand
' turns a command number into Prikaz or into one of the DajAn, DajExt and DajScope request flags.
' It also records filter, frequency and pulse settings, logs the command to ListBox1 and redraws
' the route only when it changes. SendCalibData renames SerialPort1 and takes over the calibration
' arrays. ValveMove turns valve values into limited time pairs in ZCasPohybu and raises NastavRV.
Partial Public Class ControlCom2panel
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents LineShape31 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape30 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape32 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents LineShape33 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button13 As System.Windows.Forms.Button

    ''' <summary>
    ''' Callers can also read this through StatusP, but because the field is Public they can write
    ''' it directly too.
    ''' </summary>
    Public status As ULong
    Public rRoute As ULong
    Friend DajAn As UInteger
    Friend DajExt As UInteger
    Friend DajScope As UInteger
    Friend ZVentil As Byte
    Friend ZVMod As Byte
    Friend ZCasPohybu(1) As Single
    Friend NastavRV As UInteger
    Friend RegKonst As Integer
    Friend KFilter As UInteger
    Friend Prikaz As Byte
    Friend Parametre As UInteger
    Friend Metoda As UInteger
    Friend ParStop As UInteger
    Friend AAA(,) As Single
    Friend HFImp As UInteger
    Friend MaxVaha() As UInteger
    Friend irVCalib(,) As UInteger
    Friend AdresaP() As Byte
    Friend HranicaAK() As UInteger
    Friend KonstEt() As Single
    Public etPulses(12) As UInteger
    Public wMeterPuls(12) As UInteger
    Public pressure(8) As Single
    Public temperature(8) As Single
    Public rValveStatus(5) As UInteger
    Public RValvePosition(5) As Single
    Public DIVSamples(256, 1) As Single
    Public ScopeSamples(12, 1, 1024) As Integer
    Public Analogy(16) As Single
    Public AnalogyRaw(7, 2) As UInteger
    Public ExternalResults(12, 3) As Single
    Public StavDA As UInteger
    Public divTime As UInteger
    Public Ttime As Single
    Public referenceFlow As Single
    Public referenceFreq As Single
    Public ReferenceVolume As Single
    Public Vstupy As UInteger
    Public ExternalCom As Boolean
    Public fMState As UInteger
    Friend ZTeplota(16) As Single
    Friend OtackyFM As Single
    Friend Meranie As Byte
    Friend PresnyK As Single
    Friend d As Boolean
    Friend Prazdna As Color = Color.Gray
    Friend Voda As Color = Color.Blue
    Friend PrazdnaT As Color = Color.DimGray
    Friend Vysielam As UInteger
    Friend KohutyO As ULong
    Friend Vystupy As ULong
    Friend StavRegQ As UInteger
    Friend PDlzka As UInteger
    ''' <summary>
    ''' Takes its starting value from DlzkaVstupSpr when the control is constructed.
    ''' </summary>
    Friend CakamDlzku As UInteger = DlzkaVstupSpr
    Private RiadV As Integer
    Private Chyby485 As Integer


    Public ReadOnly Property StatusP() As ULong
        Get
            Return status
        End Get
    End Property

    ''' <summary>
    ''' Commands 4, 6, 7 and 8 return straight after setting one value, so they leave the filter,
    ''' frequency, pulse and route fields unchanged. Commands 0, 1 and 2, and any number not listed,
    ''' run the shared tail. An unlisted number keeps the previous Prikaz but still updates those
    ''' fields and the route.
    ''' </summary>
    Public Sub SendCommand(ByVal ControlCommand As UInteger, ByVal EtalonNo As Byte, ByVal Route As ULong, ByVal referencePulses As UInteger, ByVal TestMethods As UInteger, ByVal filterConstant As Single, ByVal FMFreq As Single, ByVal RegConstant As UInteger, ByVal ShortImp As UInteger, ByVal StopDev As UInteger)
        ' A Static local keeps the last route between calls. It starts at 0, so a first call with
        ' route 0 draws nothing and does not set PosliKohut.
        Static PoslednaCesta As ULong
        Select Case ControlCommand
            Case 0
                Prikaz = 0
            Case 1
                Module1.Stav = True
                Module1.EtalonSkusky = EtalonNo
                RegKonst = CInt(RegConstant)
                Prikaz = 1
                Metoda = TestMethods
                Parametre = referencePulses
            Case 2
                Module1.Stav = False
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
        End Select
        ' CUInt rounds to the nearest even integer on a tie: 2.5 becomes 2 and 3.5 becomes 4.
        KFilter = CUInt(filterConstant)
        OtackyFM = FMFreq
        HFImp = ShortImp
        RectangleShape1.Visible = Module1.Stav
        ' Str puts a leading space before positive numbers and Hex writes the route in
        ' hexadecimal, so command 1 with route 255 logs "S.Comm.  1, FF, ".
        ListBox1.Items.Add("S.Comm. " & Str(ControlCommand) & ", " & Hex(Route) & ", ")
        rRoute = Route
        ' Module1.Kohuty is updated, PosliKohut is raised and the route is redrawn only when the
        ' route differs from the previous call, so repeating a command with the same route does
        ' not send the valve state again.
        If PoslednaCesta <> Route Then
            PoslednaCesta = Route
            Module1.Kohuty = Route
            Module1.PosliKohut = True
            rRoute = Route
            KresliCestu(Route)
        End If
    End Sub

    Public Sub SendCalibData(ByVal RVCalib(,) As UInteger, ByVal MeretA() As Byte, ByVal UsedCOM As Byte, ByVal TempCalib(,) As Single, ByVal EtCalib() As Single, ByVal DivEdge() As UInteger, ByVal balanceRange() As UInteger)
        ' This is cleared first, so it is reset even if a later step fails.
        Module1.PoslatAMeret = 0
        ' From here on, any failing line is skipped and the method carries on. The message box
        ' only reports an error raised while closing or renaming the port, and it does not stop
        ' the rest of the method.
        On Error Resume Next
        Dim i, j As Integer
        With SerialPort1
            If .IsOpen Then
                .Close()
            End If
            ' For example, UsedCOM 3 gives "COM3". The port is closed here and is not reopened by
            ' this method.
            .PortName = "COM" & Format(UsedCOM, "#0")
            If Err.Number <> 0 Then
                MsgBox("Error " & vbCrLf & Err.Description, MsgBoxStyle.Critical, "Error ")
            End If
        End With
        ' Array assignment shares the caller's array rather than copying it, so later changes on
        ' either side show in both. The same holds for HranicaAK, KonstEt, AAA and MaxVaha.
        irVCalib = RVCalib
        HranicaAK = DivEdge
        ' Only the first two edges are limited to 1 through 100, for example 0 becomes 1 and 250
        ' becomes 100. Because the array is shared, the caller's DivEdge is changed as well.
        For i = 0 To 1
            If HranicaAK(i) < 1 Then
                HranicaAK(i) = 1
            End If
            If HranicaAK(i) > 100 Then
                HranicaAK(i) = 100
            End If
        Next
        KonstEt = EtCalib
        AAA = TempCalib
        ' AdresaP gets the first four bytes copied one by one, so it does not share MeretA.
        For j = 0 To 3
            AdresaP(j) = MeretA(j)
        Next
        MaxVaha = balanceRange
    End Sub

    ''' <summary>
    ''' Mode 0 and modes above 4 change nothing. Modes 1 to 4 set NastavRV to 1.
    ''' </summary>
    Public Sub ValveMove(ByVal ValveNo As Byte, ByVal ValveMode As Byte, ByVal valveValue() As Single)
        Select Case ValveMode
            Case 0
            Case 1
                ' Mode 1 scales by 20, so 0.5 becomes 10. Values smaller than 0.05 in size are
                ' replaced by their sign: 0.03 gives 1, -0.03 gives -1 and 0 gives 0.
                ZCasPohybu(0) = 20 * valveValue(0)
                If Math.Abs(valveValue(0)) < 0.05 Then ZCasPohybu(0) = 1 * Math.Sign(valveValue(0))
                ZVentil = ValveNo
                ZVMod = ValveMode
                NastavRV = 1
            Case 2
                ZVentil = ValveNo
                ZVMod = ValveMode
                ZCasPohybu(0) = valveValue(0)
                ZCasPohybu(1) = valveValue(1)
                NastavRV = 1
                ' The lower time is raised to at least 0 and the upper time is capped at 100
                ' before the two are compared. An upper below the lower becomes the lower plus 2,
                ' so (30, 10) gives (30, 32), and (120, 50) gives (120, 122), which is above the
                ' cap.
                If ZCasPohybu(0) < 0 Then ZCasPohybu(0) = 0
                If ZCasPohybu(1) > 100 Then ZCasPohybu(1) = 100
                If ZCasPohybu(1) < ZCasPohybu(0) Then ZCasPohybu(1) = ZCasPohybu(0) + 2
            Case 3
                ZVentil = ValveNo
                ZVMod = ValveMode
                NastavRV = 1
                ' Mode 3 divides both values by 1000, caps the upper at 2.2 and, if the upper ends
                ' below the lower, sets it to 1.1 times the lower. For example, (1000, 800) gives
                ' (1.0, 1.1).
                ZCasPohybu(0) = valveValue(0) / 1000
                ZCasPohybu(1) = valveValue(1) / 1000
                If ZCasPohybu(0) < 0 Then ZCasPohybu(0) = 0
                If ZCasPohybu(1) > 2.2 Then ZCasPohybu(1) = 2.2F
                If ZCasPohybu(1) < ZCasPohybu(0) Then ZCasPohybu(1) = ZCasPohybu(0) * 1.1
            Case 4
                ' Mode 4 leaves ZVentil and both times as they were set by the previous call.
                ZVMod = ValveMode
                NastavRV = 1
            Case Else
        End Select
    End Sub
End Class
