Imports GaugeIndicator.AlphaIndicator
Imports model_K2
Imports GaugeIndicator.Zoom
Imports GaugeIndicator.BoxLight
Imports System.IO
Imports System.IO.Ports
Namespace ControlComponent3Brinetor
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl


    Public Sub SendCommand(ByVal ControlCommand As UInteger, ByVal EtalonNo As Byte, ByVal Route As ULong, ByVal referencePulses As UInteger, ByVal TestMethods As UInteger, ByVal filterConstant As Single, ByVal FMFreq() As Single, ByVal RegConstant As UInteger, ByVal ShortImp As UInteger, ByVal StopDev As UInteger)
        ' These statics keep their values between calls, so a route or frequency is flagged for
        ' sending only when it differs from the previous call. On the first call a route or
        ' frequency of 0 does not count as a change.
        Static LastFM(1) As Single
        Static LastRoute As ULong
        ' Only commands 0, 1 and 2 change Prikaz, Stav or test settings. Commands other than 4, 6,
        ' 7 and 8, including 0, 1, 2 and any unlisted value, go on to the logging and route and
        ' frequency handling below. Nothing is sent here: the fields are read by MakeExtCom on the
        ' next timer tick.
        Select Case ControlCommand
            Case 0
                Prikaz = 0
            Case 1
                ' Stav is shown later through RectangleShape1's visibility, so the shape is
                ' visible only between a start and a stop.
                Stav = True
                EtalonSkusky = EtalonNo
                RegKonst = RegConstant
                Prikaz = 1
                Metoda = TestMethods
                ' Parametre is sent by MakeExtCom as three bytes, low byte first.
                Parametre = referencePulses
            Case 2
                Stav = False
                Prikaz = 2
                ' MakeExtCom sends ParStop as the parameter byte of the stop frame.
                ParStop = StopDev
            Case 4
                ' Commands 4, 6, 7 and 8 only raise a request flag and return, so their route,
                ' frequency, filter and pulse arguments are ignored.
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
            Case Else
        End Select
        ' From here on, a failing statement is skipped rather than stopping the method; an FMFreq
        ' with fewer than two elements does not raise an error to the caller.
        On Error Resume Next
        If CheckBox4.Checked Then
            Print(2, TimeOfDay & " - " & ControlCommand & "," & FMFreq(0) & "," & FMFreq(1) & "," & Hex(Route) & ControlChars.Cr)
        End If
        KFilter = filterConstant
        HFImp = ShortImp
        RectangleShape1.Visible = Stav
        If CheckBox3.Checked Then
            ListBox1.Items.Add("S.Comm. " & Str(ControlCommand) & ", " & Hex(Route) & ", ")
        End If
        ' rRoute is updated on every call, even when the route is unchanged and nothing is
        ' redrawn.
        rRoute = Route
        ' Setting PosliKohut makes the next frame carry Kohuty with flag byte 1. MakeExtCom then
        ' clears the flag, so each change is sent once.
        If Route <> LastRoute Then
            LastRoute = Route
            Kohuty = Route
            PosliKohut = True
            rRoute = Route
            KresliCestu(Route)
        End If
        ' OtackyFM(0) is sent scaled by 163.84, e.g. 50 -> 8192. OtackyFM(1) is sent scaled by
        ' 2.55, e.g. 100 -> 255. A changed frequency also sets PosliKohut, so the route is resent
        ' with it.
        If FMFreq(0) <> LastFM(0) Then
            LastFM(0) = FMFreq(0)
            OtackyFM(0) = FMFreq(0)
            PosliKohut = True
        End If
        If FMFreq(1) <> LastFM(1) Then
            LastFM(1) = FMFreq(1)
            OtackyFM(1) = FMFreq(1)
            PosliKohut = True
        End If
    End Sub
    ''' <summary>
    ''' The arrays passed in become the control's calibration state, which MakeExtCom reads on each
    ''' tick. HranicaAK goes through VypocetADRaw for the end byte, and AdresaP is packed into the
    ''' address field.
    ''' </summary>
    Public Sub SendCalibData(ByVal RVCalib(,) As UInteger, ByVal MeretA() As Byte, ByVal UsedCOM As Byte, ByVal TempCalib(,) As Single, ByVal EtCalib() As Single, ByVal DivEdge() As UInteger, ByVal balanceRange() As UInteger)
        Dim k As Integer
        Dim zzz As Integer
        If CheckBox4.Checked Then
            Print(2, TimeOfDay & " - Calib " & ControlChars.Cr)
        End If
        ' With PoslatAMeret at 0, the check PoslatAMeret < 2 in MakeExtCom holds. Frames therefore
        ' carry the AdresaP addresses with flag 2, except when a route change is pending.
        PoslatAMeret = 0
        On Error Resume Next
        With SerialPort1
            CisloPortu = UsedCOM
            ' SerialPort does not allow PortName to change while open, so the port is closed
            ' first; it is not reopened here. Format gives e.g. UsedCOM 3 -> "COM3".
            If .IsOpen Then .Close()
            .PortName = "COM" & Format(UsedCOM, "#0")
            ' Err holds the latest error since On Error Resume Next, so this message can also
            ' report a failure from the Close above.
            If Err.Number <> 0 Then MsgBox("Error " & ControlChars.NewLine & Err.Description, MsgBoxStyle.Critical, "Error ")
        End With
        ' Arrays are assigned by reference, so the clamping below also writes into the caller's
        ' DivEdge. Only the first two elements are kept within 1..100, e.g. 0 -> 1 and 150 -> 100.
        irVCalib = RVCalib
        HranicaAK = DivEdge
        For k = 0 To 1
            If HranicaAK(k) < 1 Then HranicaAK(k) = 1
            If HranicaAK(k) > 100 Then HranicaAK(k) = 100
        Next
        KonstEt = EtCalib
        AAA = TempCalib
        ' AdresaP is filled element by element, so it keeps its own array instead of sharing the
        ' caller's. If MeretA has fewer than four elements, the copy fails at the first missing
        ' one, that error is skipped, and the remaining entries keep their old values.
        For zzz = 0 To 3
            AdresaP(zzz) = MeretA(zzz)
        Next
        MaxVaha = balanceRange


    End Sub
    ''' <summary>
    ''' The move is stored in ZVentil, ZVMod and ZCasPohybu, and NastavRV is set to 1. MakeExtCom
    ''' encodes the move into the next frame and then sets NastavRV to 2, so each move is sent once.
    ''' Mode 0 or any mode above 4 returns with nothing changed and nothing logged.
    ''' </summary>
    Public Sub ValveMove(ByVal ValveNo As Byte, ByVal ValveMode As Byte, ByVal valveValue() As Single)
        Select Case ValveMode
            Case 0
                Exit Sub
            Case 1
                ' Mode 1 scales by 20, e.g. 0.5 -> 10. Inputs below 0.05 in size become +1 or -1
                ' so a small move still has a minimum length; exactly 0 stays 0.
                ZCasPohybu(0) = 20 * valveValue(0)
                If Math.Abs(valveValue(0)) < 0.05 Then
                    ZCasPohybu(0) = 1 * Math.Sign(valveValue(0))
                End If
                ZVentil = ValveNo
                ZVMod = ValveMode
                NastavRV = 1
            Case 2
                ZVentil = ValveNo
                ZVMod = ValveMode
                ' Mode 2 values are stored unscaled. MakeExtCom turns them into raw values with
                ' VypocetADRaw, except for valve 6.
                ZCasPohybu(0) = valveValue(0)
                ZCasPohybu(1) = valveValue(1)
                NastavRV = 1

                ' The end is capped at 100 before it is compared with the start, e.g. (50, 30) ->
                ' (50, 52).
                If ZCasPohybu(0) < 0 Then ZCasPohybu(0) = 0
                If ZCasPohybu(1) > 100 Then ZCasPohybu(1) = 100
                If ZCasPohybu(1) < ZCasPohybu(0) Then ZCasPohybu(1) = ZCasPohybu(0) + 2
            Case 3
                ZVentil = ValveNo
                ZVMod = ValveMode
                NastavRV = 1
                ' Mode 3 divides by 1000, e.g. 1500 -> 1.5. An end below the start becomes start *
                ' 1.1, e.g. (2.0, 1.0) -> (2.0, 2.2).
                ZCasPohybu(0) = valveValue(0) / 1000
                ZCasPohybu(1) = valveValue(1) / 1000


                If ZCasPohybu(0) < 0 Then ZCasPohybu(0) = 0

                ' MakeExtCom multiplies mode 3 values by 13107.2, so the 2.2 cap gives at most
                ' 28836, which fits the 16-bit field.
                If ZCasPohybu(1) > 2.2 Then ZCasPohybu(1) = 2.2
                If ZCasPohybu(1) < ZCasPohybu(0) Then ZCasPohybu(1) = ZCasPohybu(0) * 1.1
            Case 4
                ' Mode 4 leaves ZVentil and ZCasPohybu as set by the previous move.
                ZVMod = ValveMode
                NastavRV = 1
            Case Else
                Exit Sub
        End Select
        If CheckBox3.Checked Then
            ListBox1.Items.Add("V.move " & Str(ZVentil) & ", " & Str(ZCasPohybu(0)) & ", " & Str(ZCasPohybu(1)))
        End If
        If CheckBox4.Checked Then
            Print(2, TimeOfDay & " - V move" & ControlChars.Cr)
        End If
    End Sub

    Private Sub UserControl1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim File As String
        Dim xx As Integer
        ' The position of each label in PoleK gives its index 0..15.
        PoleK = New Object() {lblK0, lblK1, lblK2, lblK3, lblK4, lblK5, lblK6, lblK7, lblK8, lblK9, lblK10, lblK11, lblK12, lblK13, lblK14, lblK15}
        ' From here on, each tick of Timer1 runs MakeExtCom. MakeExtCom also changes the interval
        ' depending on the command being sent.
        Timer1.Enabled = True
        Timer1.Start()
        Dovolene = True
        ' Defaults are set before the file is read, so a missing file, or values that fail to
        ' read, leave these in place.
        irVCalib = New UInteger(7, 1) {{0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}}
        usedCom = 1
        AAA = New Single(7, 4) {{0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}}
        ' HranicaAK has three elements because MakeExtCom indexes it up to 2 when EtalonSkusky is
        ' 4. Only indexes 0 and 1 are read from the file or clamped by SendCalibData.
        HranicaAK = {20, 20, 20}
        DIVLimit = New UInteger(4, 1) {{10, 90}, {10, 90}, {11, 32}, {12, 33}, {12, 33}}
        ' These default addresses are packed low byte first into the address field, giving 15 +
        ' 16<<8 + 17<<16 + 18<<24 = &H1211100F.
        AdresaP = New Byte() {15, 16, 17, 18}
        RegKonst = 1
        KonstEt = New Single() {1, 0.25, 3, 20, 200}

        KresliCestu(Kohuty)
        MaxVaha = New UInteger() {3000, 100}

        On Error Resume Next
        File = "c:\skus\kalib.txt"
        ' Dir returns an empty string when the file is absent. The method then exits before mKl is
        ' set to 20.
        If Dir(File) = "" Then
            Exit Sub
        End If
        PoslatAMeret = 0
        ' The read order must match the file layout: port, 8 pairs, 2 edges, 5 constants, 8 rows
        ' of 5, 4 addresses, 2 maxima.
        FileOpen(1, File, OpenMode.Input)
        Input(1, CisloPortu)
        With SerialPort1
            usedCom = CisloPortu
            .PortName = "COM" & Format(usedCom, "#0")
            If Err.Number <> 0 Then MsgBox("Error " & ControlChars.NewLine & Err.Description, MsgBoxStyle.Critical, "Error ")
        End With
        For xx = 0 To 7
            Input(1, irVCalib(xx, 0))
            Input(1, irVCalib(xx, 1))
        Next
        ' Only two edges are read, so HranicaAK(2) keeps its default of 20.
        Input(1, HranicaAK(0))
        Input(1, HranicaAK(1))
        For xx = 0 To 4
            Input(1, KonstEt(xx))
        Next
        For xx = 0 To 7
            Input(1, AAA(xx, 0))
            Input(1, AAA(xx, 1))
            Input(1, AAA(xx, 2))
            Input(1, AAA(xx, 3))
            Input(1, AAA(xx, 4))
        Next
        For xx = 0 To 3
            Input(1, AdresaP(xx))
        Next
        For xx = 0 To 1
            Input(1, MaxVaha(xx))
        Next

        FileClose(1)
        mKl = 20
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick performs a full exchange: it reads the reply to the previous frame, then sends
        ' the next request.
        MakeExtCom(True)
    End Sub

    ' vymena s jednotkou: prijem odpovede, potom poziadavka (32 bajtov: 10 prikaz dlzka Par ... sucet)
    Sub MakeExtCom(ByVal Tx As Boolean)
        Dim Par As Byte
        Dim Poc As Integer
        Dim PocV As Integer
        Dim PocPb As Integer
        Dim Slova() As Byte
        Dim chksum As UInt16
        Dim PocSlov As Integer
        Dim MPVentil As Integer
        Dim OffsKon As UInteger
        Dim Kanal As Integer
        Dim CKan As Integer
        Dim Susl As Byte
        Dim PriznakV As Byte
        Dim Mess As String
        Dim rKoh As ULong
        Dim OVdrz As UInteger
        ' A frame uses 32 of these 51 bytes. The 30 characters built below give a length byte of
        ' 27, Slova(0) to Slova(29), and two checksum bytes at indexes 30 and 31.
        ReDim Slova(50)
        Casovac = Casovac + 1
        Label1.Text = Str(Casovac)
        On Error Resume Next
        ' While the port is closed, every tick tries to open it again. The outcome is shown in
        ' Label5.
        If SerialPort1.IsOpen = False Then SerialPort1.Open()
        If Err.Number <> 0 Then
            Label5.Visible = True
            Label5.Text = "COM Err" & vbCrLf & Err.Description
        Else
            Label5.Visible = False
        End If

        'prijem spravy -spoluska
        PrijmiSpravu()

        ' When Tx is False, only the receive step above runs. No frame is built or sent.
        If Tx = False Then Exit Sub
        PoleK(0).BackColor = Color.Red

        'Ochrana 
        If Dovolene = True Then
            ' Bit &H100 of PrehodKl requests a start with method 1 and maximum pulses. Its low two
            ' bits choose the etalon: 2 -> 3, 3 -> 4, anything else -> 1. Bit 512 requests a stop
            ' with ParStop 15. If both bits are set, the stop wins because Prikaz is written last.
            If PrehodKl > 0 Then
                If (PrehodKl And &H100) Then
                    EtalonSkusky = 1
                    Metoda = 1
                    Prikaz = 1
                    Parametre = &HFFFFF
                    If (PrehodKl And 3) = 2 Then EtalonSkusky = 3
                    If (PrehodKl And 3) = 3 Then EtalonSkusky = 4
                End If
                If (PrehodKl And 512) Then
                    ParStop = 15
                    Prikaz = 2
                End If
                ' PrehodKl is cleared so that one request produces only one command.
                PrehodKl = 0
                Button10.Enabled = True
                Button11.Enabled = True
                Button12.Enabled = True
            End If
            ' Bit &H100 of PrehodEt forces a start with maximum pulses but keeps the current
            ' EtalonSkusky and Metoda. The mask then removes that bit, so it is not repeated on
            ' later ticks.
            If PrehodEt > 0 Then
                If (PrehodEt And &H100) Then
                    Prikaz = 1
                    Parametre = &HFFFFF
                End If
                PrehodEt = PrehodEt And 7
            End If
        Else
            ' While Dovolene is False, pending requests are dropped rather than kept for later.
            PrehodKl = 0
            PrehodEt = 0
        End If

        Par = 0
        Select Case Prikaz

            ' With no command pending, one request is turned into a command per frame, checked in
            ' the order analog, external, scope. A flag of 1 moves to 2 and its command is sent.
            ' While DajAn stays 2, the other requests wait.
            Case 0
                If DajAn = 1 Then DajAn = 2
                If DajAn = 2 Then
                    Prikaz = 4
                Else
                    If DajExt = 1 Then DajExt = 2
                    If DajExt = 2 Then
                        Prikaz = 6
                    Else
                        If DajScope = 1 Then DajScope = 2
                        If DajScope = 2 Then Prikaz = 7
                    End If
                End If

            Case 1
                ' The low bits of Par hold EtalonSkusky - 1. Metoda bits 1, 4, 2 and 8 map to
                ' &H08, &H10, &H40 and &H80. Example: etalon 3 with Metoda 3 gives 2 Or &H08 Or
                ' &H40 = &H4A. Susl is local and starts at 0, so its &H80 and &H40 bits come only
                ' from this frame.
                If EtalonSkusky > 0 Then Par = EtalonSkusky - 1
                'ak sa posila vzduch sus plyn je pridanie suseni plynu
                If Metoda And 1 Then Par = Par Or &H8
                If Metoda And 4 Then Par = Par Or &H10
                If Metoda And 2 Then Par = Par Or &H40
                If Metoda And 8 Then Par = Par Or &H80
                If Metoda And &H80 Then Susl = Susl Or &H80
                If Metoda And &H40 Then Susl = Susl Or &H40

            Case 2
                Par = ParStop
                Susl = 0
        End Select

        ' ChrW/AscW: jeden znak = jeden bajt 0-255 (bez kodovej stranky)
        Mess = STX & ChrW(Prikaz Or Susl) & ChrW(0) & ChrW(Par) & ChrW(Parametre And &HFF) & ChrW((Parametre >> 8) And &HFF) & ChrW((Parametre >> 16) And &HFF) & ChrW(0)
        ' novu cestu poslem hned (bit 39 je tu cerpadlo Ce5, nie priznak)
        If PosliKohut = True Then
            ' The flag byte tells the unit what the five-byte field holds: 1 for a new route, 2
            ' for the AdresaP addresses, 0 for the unchanged route.
            PosliKohut = False
            Mess = Mess & ChrW(1)
            rKoh = Kohuty
        Else
            ' The addresses are sent when bit 2 of Stat4 is clear, or while PoslatAMeret is below
            ' 2.
            If ((Stat4 And 2) = 0) Or (PoslatAMeret < 2) Then
                Mess = Mess & ChrW(2)
                rKoh = CULng(CInt(AdresaP(0)) + (CInt(AdresaP(1)) << 8) + (CInt(AdresaP(2)) << 16) + (CInt(AdresaP(3)) << 24))
            Else
                Mess = Mess & ChrW(0)
                rKoh = Kohuty
            End If
        End If
        ' Example: OtackyFM(0) = 50 gives 8192 (&H2000). Unlike the other fields, it is sent high
        ' byte first. A negative value makes CUInt fail, that error is skipped, and OVdrz stays 0.
        OVdrz = CUInt(OtackyFM(0) * 163.84!)

        Mess = Mess & ChrW(rKoh And 255) & ChrW((rKoh >> 8) And 255) & ChrW((rKoh >> 16) And 255) & ChrW((rKoh >> 24) And 255) & ChrW((rKoh >> 32) And 255) & ChrW(HesloC) & ChrW((OVdrz >> 8) And 255) & ChrW(OVdrz And 255)
        PocV = 0
        PocPb = 0
        MPVentil = 0
        'Ventily - pravidla
        If NastavRV = 1 Then
            ' Moving NastavRV to 2 means valve data goes out in one frame only. Later frames send
            ' MPVentil and both counts as 0. If no valve is set, NastavRV is reset to 0 instead.
            NastavRV = 2
            If ZVentil = 0 Then 'ak nie je zadefinovany ventil, tak ho nenastavujem
                NastavRV = 0
            Else
                MPVentil = ZVentil
                ' Valve 6 is coded as 7 in the valve byte. The cases below also give it its own
                ' scaling.
                If ZVentil = 6 Then MPVentil = 7

                ' ZVMod - 1 maps mode 1 to case 0, mode 2 to case 1, and so on.
                Select Case ZVMod - 1
                    Case 0
                        ' The size goes into PocV and the sign into bit 128. Valves other than 6
                        ' also set bit 8. Valve 6 scales by 550 instead, e.g. 10 -> 5500.
                        PocV = Math.Abs(CInt(ZCasPohybu(0)))
                        If ZCasPohybu(0) < 0 Then MPVentil = MPVentil Or 128
                        If ZVentil <> 6 Then
                            MPVentil = MPVentil Or 8
                        Else
                            PocV = Math.Abs(CInt(550 * ZCasPohybu(0)))
                        End If
                    Case 1
                        If ZVentil <> 6 Then
                            ' In mode 2, bit 32 is set, and the start and end are converted by
                            ' VypocetADRaw using channel ZVentil - 1.
                            MPVentil = MPVentil Or 32
                            PocV = VypocetADRaw(ZVentil - 1, ZCasPohybu(0))
                            PocPb = VypocetADRaw(ZVentil - 1, ZCasPohybu(1))
                        Else
                            PocV = Math.Abs(CInt(550 * ZCasPohybu(0)))
                        End If
                    Case 2
                        If ZVentil <> 6 Then
                            ' Example for mode 3: 1.5 -> 19661. For valve 6, the start instead
                            ' becomes OffsKon = 2 * start, which is then sent through PocV below.
                            ' Example: 1.5 -> OffsKon 3 -> 39322.
                            MPVentil = MPVentil Or 16
                            PocV = CInt(13107.2 * ZCasPohybu(0))
                            PocPb = CInt(13107.2 * ZCasPohybu(1))
                        Else
                            OffsKon = CUInt(2 * ZCasPohybu(0))
                            MPVentil = 0
                            PriznakV = &H42
                        End If
                    Case 3
                        PocV = 0
                        MPVentil = MPVentil Or 16 Or 32
                        PriznakV = 32
                End Select
            End If
        End If

        ' The valve byte is followed by PocV and PocPb as 16-bit values, low byte first.
        Mess = Mess & ChrW(MPVentil) & ChrW(PocV And 255) & ChrW((PocV >> 8) And 255) & ChrW(PocPb And 255) & ChrW((PocPb >> 8) And 255)
        ' PocV is reused here for the offset. It is 0 unless valve 6 was moved in mode 3.
        PocV = 13107.2 * OffsKon

        ' Etalons 0 to 2 use channel 5 and edge 0, etalon 3 uses channel 6 and edge 1, and etalon
        ' 4 uses channel 7 and edge 2. Any other value leaves Kanal and CKan at 0.
        Select Case EtalonSkusky
            Case 0, 1, 2
                Kanal = 5
                CKan = 0
            Case 3
                Kanal = 6
                CKan = 1
            Case 4
                Kanal = 7
                CKan = 2
        End Select

        'MKonc 
        PocPb = VypocetADRaw(Kanal, HranicaAK(CKan))

        ' Bit 8 of Stat4 forces 255. Otherwise the raw value is divided by 4 and kept within
        ' 0..254, so 255 can only come from the flag. Examples: 600 -> 150, 1100 -> 254.
        If Stat4 And 8 Then
            PocPb = 255
        Else
            PocPb = (PocPb / 4)
            If PocPb < 0 Then
                PocPb = 0
            ElseIf PocPb > 254 Then
                PocPb = 254
            End If
        End If

        ' The tail of the frame holds PriznakV, the 16-bit offset, the low byte of RegKonst,
        ' OtackyFM(1) scaled by 2.55, KFilter as 16 bits low byte first, and the end byte.
        Mess = Mess & ChrW(PriznakV) & ChrW(PocV And 255) & ChrW((PocV >> 8) And 255) & ChrW(RegKonst And 255) & ChrW(CInt(OtackyFM(1) * 2.55!) And 255) & ChrW(KFilter And 255) & ChrW((KFilter >> 8) And 255) & ChrW(PocPb)
        ' This fills the length placeholder with the count of characters after it, e.g. 30 - 3 =
        ' 27.
        Mid$(Mess, 3, 1) = ChrW(Len(Mess) - 3)
        chksum = 0
        ' The first byte is always &H10 instead of the first character of Mess. The 16-bit
        ' checksum covers the second character through the last one.
        Slova(0) = &H10
        For Poc = 2 To Len(Mess)
            chksum = (chksum + AscW(Mid$(Mess, Poc, 1))) And UInt16.MaxValue
            Slova(Poc - 1) = AscW(Mid$(Mess, Poc, 1))
        Next
        ' After the loop, Poc is Len(Mess) + 1. The checksum is therefore written low byte first
        ' at indexes 30 and 31, and PocSlov becomes 32.
        Slova(Poc - 1) = chksum And 255
        Slova(Poc) = (chksum >> 8) And 255

        PocSlov = Poc + 1

        ' Bytes received before this request are dropped, so the next PrijmiSpravu sees only what
        ' arrives after it.
        SerialPort1.DiscardInBuffer()
        ' The scope command slows the timer to 2000 ms. Any other command brings an interval above
        ' 1000 back to 1000, and leaves shorter intervals unchanged.
        If Prikaz <> 7 And Timer1.Interval > 1000 Then Timer1.Interval = 1000
        If Prikaz = 7 Then Timer1.Interval = 2000
        ' CakamDlzku is the reply length expected for this command. Analog, external and scope
        ' have fixed lengths, and all other commands use DlzkaVstupSpr.
        Select Case Prikaz
            Case 4
                CakamDlzku = 255
            Case 6
                CakamDlzku = 214
            Case 7
                CakamDlzku = 1289
            Case Else
                CakamDlzku = DlzkaVstupSpr
        End Select
        ' If the port failed to open, the frame is built but not written.
        If SerialPort1.IsOpen = True Then SerialPort1.Write(Slova, 0, PocSlov)
        lblIndikCom.Visible = Not lblIndikCom.Visible
        ' Resetting Prikaz means each command goes out in one frame. Later ticks then poll with
        ' command 0 or serve pending requests.
        Prikaz = 0
        VyplnUdajeL(status, StavDA)
        Err.Clear() ' chyba portu tu skoncila (Label5), nie pre dalsie obsluhy (Button13)
    End Sub

    Private Sub PrehodKohut(ByVal Koh As ULong)
        ' While Dovolene is False, route toggles are ignored and nothing is redrawn.
        If Dovolene = False Then Exit Sub
        ' Xor toggles only the bits set in Koh, e.g. Kohuty &H5 with Koh &H4 gives &H1.
        Kohuty = Kohuty Xor Koh
        ' The toggled route is sent on the next tick with flag byte 1.
        PosliKohut = True
        rRoute = Kohuty
        KresliCestu(rRoute)
    End Sub
    Private Function UrobTmavu(ByVal far As Color) As Color
        ' Colors other than Prazdna and Voda return the default Color value.
        If far = Prazdna Then
            UrobTmavu = PrazdnaT
            Exit Function
        End If
        If far = Voda Then
            UrobTmavu = VodaT
            Exit Function
        End If
    End Function
    Public rRoute As ULong
    ''' <summary>
    ''' Dovolene gates PrehodKohut and the PrehodKl and PrehodEt requests in MakeExtCom. It is set
    ''' to True at load.
    ''' </summary>
    Public Dovolene As Boolean

    ''' <summary>
    ''' Request flags: 1 means requested by SendCommand, and MakeExtCom moves it to 2 when it sends
    ''' the matching command.
    ''' </summary>
    Friend DajAn As UInteger
    Friend DajExt As UInteger
    Friend DajScope As UInteger
    Friend ZVentil As Byte
    Friend ZVMod As Byte
    ''' <summary>
    ''' NastavRV is 1 when a move waits to be sent, 2 once it has been encoded, and 0 when there is
    ''' no valve.
    ''' </summary>
    Friend NastavRV As UInteger
    ''' <summary>
    ''' Prikaz is the command byte of the next frame. It is combined with the Susl bits and reset to
    ''' 0 after every send.
    ''' </summary>
    Friend RegKonst As Integer, KFilter As UInteger, Prikaz As Byte, Parametre As UInteger
    Friend Metoda As UInteger
    Friend ParStop As UInteger
    Friend HFImp As UInteger
    Friend usedCom As Byte
    Public status As ULong
    Public Vstupy As UInteger
    Public Ttime As Single
    Public referenceFreq As Single
    Public ReferenceVolume As Single
    Public referenceFlow As Single
    Friend Vystupy As ULong
    Friend KohutyO As ULong
    Friend VstupyE As Byte
    Friend fMState As UInteger
    Friend PresnyK As Single
    Friend Vysielam As UInteger
    Friend StavRegQ As UInteger
    Friend PDlzka As UInteger
    ''' <summary>
    ''' CakamDlzku starts at the default reply length until MakeExtCom sets it for a command.
    ''' </summary>
    Friend CakamDlzku As UInteger = DlzkaVstupSpr
    Private RiadV As Integer
    Private Chyby485 As Integer

End Class
End Namespace
