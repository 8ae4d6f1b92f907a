Imports System.Data.SqlClient 'z databaz
Imports Microsoft.VisualBasic
Imports System.IO 'z logom
Imports System.Timers
Imports System.ComponentModel

Namespace ControlComponent_Daldevo2015
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' This is the status word reported to the host. It is read-only, so the host cannot change it
    ''' through this property. ULong is not CLS-compliant, so a host language without unsigned
    ''' 64-bit integers cannot read it directly. Changing the type or the name changes the public
    ''' contract the host compiles against.
    ''' </summary>
    Public ReadOnly Property StatusP As ULong
        Get
            ' The field is returned as it is on every read and nothing is cached here. A host that
            ' polls sees whatever value the field holds at that moment.
            Return status
        End Get
    End Property
    ''' <summary>
    ''' Commands 0, 1 and 2 set Prikaz and then go on to the shared route and FM handling below.
    ''' Commands 4, 6, 7, 8, 9 and 16 only raise a request flag, or set Prikaz 8, and return at
    ''' once, so Route and FMFreq are not read for them. Any other number skips the Select and runs
    ''' only the shared part. Nothing is sent here: MakeExtCom picks these fields up on the next
    ''' timer tick.
    ''' </summary>
    Public Sub SendCommand(ByVal ControlCommand As UInteger, ByVal EtalonNo As Byte, ByVal Route As ULong, ByVal referencePulses() As UInteger, ByVal TestMethods As UInteger, ByVal filterConstant() As UInteger, ByVal FMFreq() As Single, ByVal RegConstant As UInteger, ByVal ShortImp As UInteger, ByVal StopDev As UInteger)
        ' Static locals keep their values between calls for the life of the control. They start at
        ' zero, so a first call with Route 0 or an FM value of 0 counts as no change.
        Static LastFM(3) As Single
        Static LastRoute As ULong
        Select Case ControlCommand
            Case 0
                Prikaz = 0
            Case 1
                Stav = True
                EtalonSkusky = EtalonNo
                RegKonst = RegConstant
                Prikaz = 1
                Metoda = TestMethods
                ' Parametre takes the caller's array reference, so MakeExtCom writing &HFFFFF into
                ' Parametre(0) also writes into the array the host passed in.
                Parametre = referencePulses
            Case 2
                Stav = False
                Prikaz = 2
                ParStop = StopDev
            Case 4
                ' The request flag moves from 1 to 2 when MakeExtCom sends Prikaz 4, and
                ' PrijmiSpravu sets it back to 0 once a valid 'K' reply has been processed.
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
            Case 16
                ' MakeExtCom copies KFilter(0) to KFilter(7) into the filter request, so
                ' filterConstant needs at least eight elements.
                KFilter = filterConstant
                DajFilt = 1
                Exit Sub
        End Select
        ' From here on, a run-time error such as a short FMFreq array skips to the next statement
        ' instead of reaching the host.
        On Error Resume Next
        If CheckBox4.Checked Then
            ' Print writes to file number 2. With On Error active, a failure here does not stop
            ' the rest of the method.
            Print(2, TimeOfDay & " - " & ControlCommand & "," & FMFreq(0) & "," & FMFreq(1) & "," & Hex(Route) & ControlChars.Cr)
        End If
        ' Here the constants are only stored and no filter request is raised. Only KFilter(0) goes
        ' out, in bytes 30 and 31 of the next request.
        KFilter = filterConstant
        HFImp = ShortImp
        ' Stav is True after command 1 and False after command 2.
        RectangleShape1.Visible = Stav
        If CheckBox3.Checked Then
            ListBox1.Items.Add("S.Comm. " & Str(ControlCommand) & ", " & Hex(Route) & ", ")
        End If
        ' Only a changed route sets PosliKohut, so sending the same route again does not resend
        ' it. A new route replaces Kohuty whole, dropping any bits PrehodKohut toggled since.
        If Route <> LastRoute Then
            LastRoute = Route
            Kohuty = Route
            PosliKohut = True
            rRoute = Route
        End If
        ' Each of the four FM values is compared on its own, and any change sets PosliKohut so the
        ' next request uses selector 1. FMFreq needs at least four elements.
        For i As Integer = 0 To 3
            If FMFreq(i) <> LastFM(i) Then
                LastFM(i) = FMFreq(i)
                OtackyFM(i) = FMFreq(i)
                PosliKohut = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Stores a valve move in the Z fields and sets NastavRV to 1. MakeExtCom encodes the move into
    ''' the next request and sets NastavRV to 2, and a valid reply in PrijmiSpravu clears it to 0.
    ''' Mode 0 and modes above 4 return without changing anything. Mode 4 sets only ZVMod, so
    ''' ZVentil keeps the valve from the previous move.
    ''' </summary>
    Public Sub ValveMove(ByVal ValveNo As Byte, ByVal ValveMode As Byte, ByVal valveValue() As Single, ByVal StabTime As Integer)
        Select Case ValveMode
            Case 0
                Exit Sub
            Case 1
                ' Mode 1 scales by 20, e.g. 0.8 -> 16. Below 0.05 in size it becomes +1 or -1.
                ZCasPohybu(0) = 20 * valveValue(0)
                ' An input of exactly 0 stays 0, because Sign(0) is 0.
                If System.Math.Abs(valveValue(0)) < 0.05 Then ZCasPohybu(0) = 1 * System.Math.Sign(valveValue(0))
                ZVentil = ValveNo
                ZVMod = ValveMode
                NastavRV = 1
            Case 2
                ZVentil = ValveNo
                ZVMod = ValveMode
                ZCasPohybu(0) = valveValue(0)
                ZCasPohybu(1) = valveValue(1)
                NastavRV = 1
                ' The start is raised to at least 0 and the end is capped at 100. If the end then
                ' lies below the start, it becomes start + 2; for example 30 and 20 give 30 and
                ' 32.
                If ZCasPohybu(0) < 0 Then ZCasPohybu(0) = 0
                If ZCasPohybu(1) > 100 Then ZCasPohybu(1) = 100
                If ZCasPohybu(1) < ZCasPohybu(0) Then ZCasPohybu(1) = ZCasPohybu(0) + 2
            Case 3
                ZVentil = ValveNo
                ZVMod = ValveMode
                NastavRV = 1
                ' Mode 3 divides by 1000, e.g. 490 -> 0.49; the end is capped at 2.2.
                ZCasPohybu(0) = valveValue(0) / 1000
                ZCasPohybu(1) = valveValue(1) / 1000
                If ZCasPohybu(0) < 0 Then ZCasPohybu(0) = 0
                If ZCasPohybu(1) > 2.2 Then ZCasPohybu(1) = 2.2
                ' For example, 0.5 and 0.4 give an end of 0.55.
                If ZCasPohybu(1) < ZCasPohybu(0) Then ZCasPohybu(1) = ZCasPohybu(0) * 1.1
                ' Only mode 3 sets StabRV, so the other modes send whatever value was left from
                ' before. Only its low byte is sent.
                StabRV = StabTime
            Case 4
                ZVMod = ValveMode
                NastavRV = 1
            Case Else
                Exit Sub
        End Select
        ' In mode 4 the logged ZVentil and ZCasPohybu are the values left from the previous move.
        If CheckBox3.Checked Then
            ListBox1.Items.Add("V.move " & Str(ZVentil) & ", " & Str(ZCasPohybu(0)) & ", " & Str(ZCasPohybu(1)))
        End If
        If CheckBox4.Checked Then
            Print(2, TimeOfDay & " - V move" & ControlChars.Cr)
        End If
    End Sub

    ''' <summary>
    ''' Does nothing until the Load handler sets Dovolene. After a toggle, the whole of Kohuty goes
    ''' out with selector 1 on the next request.
    ''' </summary>
    Private Sub PrehodKohut(ByVal Koh As ULong)
        If Dovolene = False Then Exit Sub
        ' Xor toggles only the bits set in Koh, e.g. Kohuty &H5 with Koh &H4 gives &H1.
        Kohuty = Kohuty Xor Koh
        PosliKohut = True
        rRoute = Kohuty
    End Sub

    ''' <summary>
    ''' Starts the polling timer and sets the defaults that MakeExtCom and PrijmiSpravu read. The
    ''' serial port is opened later, by the first MakeExtCom call.
    ''' </summary>
    Private Sub UserControl1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        Timer1.Start()
        Dovolene = True
        EtalonSkusky = 255
        ' The defaults 0 and 512 map raw analog values onto 0 to 100 percent, so a raw value of
        ' 256 shows 50. Rows 0 to 7 are read when a status reply is parsed.
        For i As Integer = 0 To 16
            irVCalib(i, 0) = 0
            irVCalib(i, 1) = 512
        Next
        ' With only the linear coefficient set here, a raw reading of 25000 gives 25 degrees,
        ' provided the other coefficients are zero.
        For i As Integer = 0 To 7
            AAA(i, 1) = 0.001
        Next
        ' Index 0 serves EtalonSkusky values 0 to 2, and index 1 serves EtalonSkusky 3.
        HranicaAK = New UInteger(2) {20, 20, 20}
        ' These limits are copied into DIVLimitA each time a 'K' reply is processed.
        DIVLimit = New UInteger(4, 1) {{10, 90}, {10, 90}, {11, 32}, {12, 33}, {12, 33}}
        ' The first four bytes are packed into rKoh for selector 2: 15, 16, 17 and 18 give
        ' &H1211100F.
        AdresaP = New Byte(8) {15, 16, 17, 18, 0, 0, 0, 0, 0}
        RegKonst = 1
        KonstEt = New Single(3) {400, 200, 200, 20}
        MaxVaha = New UInteger(2) {10000, 600, 20}
        usedCom = 1
        ' A usedCom value of 1 formats to "COM1".
        SerialPort1.PortName = "COM" & Format(usedCom, "#0")
        ' Nothing is read before a whole status reply waits (a zero-length read breaks the port under Mono).
        CakamDlzku = DlzkaVstupSpr
        PosliKohut = True
        mKl = 20
    End Sub

    ''' <summary>
    ''' Each tick first reads the pending reply and then sends the next request.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        MakeExtCom(True)
    End Sub

    ''' <summary>
    ''' Reads the last reply, then sends one request of DlzkaO bytes: 10, command, length (DlzkaO - 5), Par,
    ''' Parametre(0) (3 bytes), selector (1 valves, 2 meter addresses, 3 filter, 0 none), 7 bytes for it,
    ''' HesloC, speeds of pumps 1 and 2 (high byte first), valve, valve code, 2 valve set-points, PriznakV,
    ''' offset, RegKonst, KFilter(0) (2 bytes), DIV threshold, StabRV, HF (1 or 0), and the 16-bit sum of
    ''' bytes 1 to DlzkaO - 3, low byte first.
    ''' </summary>
    Sub MakeExtCom(ByVal Tx As Boolean)
        Dim Par As Byte
        Dim Presun As Byte
        Dim Poc As Integer
        Dim PocV As Integer
        Dim PocPb As Integer
        Dim chksum As UInteger
        Dim MPVentil As Integer
        Dim OffsKon As UInteger
        Dim Kanal As Integer
        Dim CKan As Integer
        Dim Susl As Byte
        Dim PriznakV As Byte
        Dim Vyber As Byte
        Dim rKoh As ULong
        Dim OVdrz, OVdrz2 As UInteger
        Dim Ventil As Byte
        ' Counts every call, including calls with Tx False.
        Casovac = Casovac + 1
        On Error Resume Next
        ' While ExternalCom is True the timer stays off, so polling then happens only through
        ' direct calls.
        Timer1.Enabled = Not ExternalCom
        ' The port is opened on demand on every call. A failed Open falls through because of On
        ' Error, and its description is shown in Label5. Later writes check IsOpen first.
        If SerialPort1.IsOpen = False Then SerialPort1.Open()
        If Err.Number <> 0 Then
            Label5.Visible = True
            Label5.Text = "COM Err" & vbCrLf & Err.Description
        Else
            Label5.Visible = False
        End If

        ' The reply is read before the new request goes out, because DiscardInBuffer further down
        ' throws away anything still unread.
        PrijmiSpravu()

        ' With Tx False the method only reads. The timer always passes True.
        If Tx = False Then Exit Sub

        If Dovolene = True Then
            ' Bit &H100 starts command 1 with etalon 1, or etalon 3 when the low two bits equal 2.
            ' Bit 512 then sets a stop with ParStop 15. When both bits are set, the stop comes
            ' second and wins.
            If PrehodKl > 0 Then
                If (PrehodKl And &H100) Then
                    EtalonSkusky = 1
                    Metoda = 1
                    Prikaz = 1
                    Parametre(0) = &HFFFFF
                    If (PrehodKl And 3) = 2 Then EtalonSkusky = 3
                End If
                If (PrehodKl And 512) Then
                    ParStop = 15
                    Prikaz = 2
                End If
                PrehodKl = 0
                Button10.Enabled = True
                Button11.Enabled = True
            End If
            ' The &H100 flag starts command 1 once. After that only the low three bits are kept,
            ' so the start is not repeated on later ticks.
            If PrehodEt > 0 Then
                If (PrehodEt And &H100) Then
                    Presun = (PrehodEt And 7) - 1
                    Prikaz = 1
                    Parametre(0) = &HFFFFF
                End If
                PrehodEt = PrehodEt And 7
            End If
        Else
            ' While Dovolene is False, any pending request from these two fields is dropped.
            PrehodKl = 0
            PrehodEt = 0
        End If

        ' Example for command 1: EtalonSkusky 3 with Metoda 1 gives Par = 2 Or &H8 = &H0A. Metoda
        ' bits &H80 and &H40 go into Susl, which is ORed into the command byte.
        Par = 0
        ' A pending request is chosen only when no command is waiting. A command 1, 2 or 8 set in
        ' the same tick goes first, and the request waits for a later tick.
        Select Case Prikaz
            Case 0
                ' One pending request at a time, repeated each tick until its reply arrives.
                If DajAn = 1 Or DajAn = 2 Then
                    DajAn = 2 : Prikaz = 4
                ElseIf DajExt = 1 Or DajExt = 2 Then
                    DajExt = 2 : Prikaz = 6
                ElseIf DajScope = 1 Or DajScope = 2 Then
                    DajScope = 2 : Prikaz = 7
                ElseIf DajSwitch = 1 Or DajSwitch = 2 Then
                    DajSwitch = 2 : Prikaz = 9
                ElseIf DajFilt = 1 Or DajFilt = 2 Then
                    DajFilt = 2 : Prikaz = 16
                End If
            Case 1
                If EtalonSkusky > 0 Then Par = EtalonSkusky - 1
                If Metoda And 1 Then Par = Par Or &H8
                If Metoda And 4 Then Par = Par Or &H10
                If Metoda And 16 Then Par = Par Or &H20
                If Metoda And 2 Then Par = Par Or &H40
                If Metoda And 8 Then Par = Par Or &H80
                If Metoda And &H80 Then Susl = Susl Or &H80
                If Metoda And &H40 Then Susl = Susl Or &H40
            Case 2
                Par = ParStop
                Susl = 0
        End Select

        ' Valves go while PosliKohut is set; a status reply whose outputs differ from Kohuty sets it again.
        If PosliKohut = True Then
            PosliKohut = False
            Vyber = 1
            rKoh = Kohuty
        ElseIf ((Stat4 And 2) = 0) Or (PoslatAMeret < 2) Then
            Vyber = 2
            rKoh = CULng(AdresaP(0)) + (CULng(AdresaP(1)) << 8) + (CULng(AdresaP(2)) << 16) + (CULng(AdresaP(3)) << 24)
        Else
            Vyber = 0
            rKoh = Kohuty
        End If
        ' Speeds are scaled by 163.84; for example 50 becomes 8192 (&H2000), which is sent high
        ' byte first.
        OVdrz = CUInt(OtackyFM(0) * 163.84!)
        OVdrz2 = CUInt(OtackyFM(1) * 163.84!)

        PocV = 0
        PocPb = 0
        MPVentil = 0
        ' ZVentil 0 cancels the move without sending it, and valve 6 goes out as 7. Mode 1 sends
        ' the rounded size, with flag 8 and bit 128 set for a negative value; for valve 6 the size
        ' is multiplied by 550, so 16 gives 8800. Mode 2 uses flag 32 and two VypocetADRaw values.
        ' Mode 3 uses flag 16 and multiplies by 13107.2, so 0.5 gives 6554; for valve 6 it sets
        ' OffsKon and PriznakV &H42 instead. Mode 4 sets flags 16 and 32 and PriznakV 32.
        If NastavRV = 1 Then
            NastavRV = 2
            If ZVentil = 0 Then
                NastavRV = 0
            Else
                Ventil = ZVentil
                If ZVentil = 6 Then Ventil = 7
                Select Case ZVMod - 1
                    Case 0
                        PocV = Math.Abs(CInt(ZCasPohybu(0)))
                        If ZVentil <> 6 Then
                            MPVentil = MPVentil Or 8
                            If ZCasPohybu(0) < 0 Then MPVentil = MPVentil Or 128
                        Else
                            PocV = Math.Abs(CInt(550 * ZCasPohybu(0)))
                        End If
                    Case 1
                        If ZVentil <> 6 Then
                            MPVentil = MPVentil Or 32
                            PocV = VypocetADRaw(ZVentil, ZCasPohybu(0))
                            PocPb = VypocetADRaw(ZVentil, ZCasPohybu(1))
                        Else
                            PocV = Math.Abs(CInt(550 * ZCasPohybu(0)))
                        End If
                    Case 2
                        If ZVentil <> 6 Then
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
        ' Every multi-byte value is split with shifts and And 255. rKoh fills seven bytes (bits 0
        ' to 55) and Parametre(0) fills three. Bytes 27, 28 and 32 are zero here and are filled in
        ' below.
        Dim Slova() As Byte = {&H10, Prikaz Or Susl, DlzkaO - 5, Par, Parametre(0) And 255, (Parametre(0) >> 8) And 255, (Parametre(0) >> 16) And 255, Vyber,
            rKoh And 255, (rKoh >> 8) And 255, (rKoh >> 16) And 255, (rKoh >> 24) And 255, (rKoh >> 32) And 255, (rKoh >> 40) And 255, (rKoh >> 48) And 255, HesloC, (OVdrz >> 8) And 255, OVdrz And 255,
            (OVdrz2 >> 8) And 255, OVdrz2 And 255, Ventil, MPVentil, PocV And 255, (PocV >> 8) And 255, PocPb And 255, (PocPb >> 8) And 255, PriznakV, 0, 0, RegKonst, KFilter(0) And 255, (KFilter(0) >> 8) And 255, 0,
            StabRV And 255, If(HFImp <> 0, 1, 0), 0, 0}
        ' OffsKon is nonzero only for a mode 3 move of valve 6. For example, a start of 0.49 gives
        ' OffsKon 1 and PocV 13107, which puts &H33 into both byte 27 and byte 28.
        PocV = 13107.2 * OffsKon
        ' Any other EtalonSkusky value, such as 255 from Load, leaves both locals at 0, so channel
        ' 0 is used with HranicaAK(0).
        Select Case EtalonSkusky
            Case 0, 1, 2
                Kanal = 5
                CKan = 0
            Case 3
                Kanal = 6
                CKan = 1
        End Select
        PocPb = VypocetADRaw(Kanal, HranicaAK(CKan))
        ' When Stat4 bit 3 is set, the threshold byte is forced to 255. Otherwise the raw value is
        ' divided by 4 and clamped to 0 to 254; for example 400 gives 100 and 1100 gives 254.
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
        Slova(27) = PocV And 255 : Slova(28) = (PocV >> 8) And 255 : Slova(32) = PocPb
        ' The filter request carries the eight filter constants in place of Parametre and the valves.
        If Prikaz = 16 Then
            Slova(7) = 3
            For Poc = 0 To 7
                Slova(If(Poc < 3, 4 + Poc, 5 + Poc)) = KFilter(Poc) And 255
            Next
        End If
        ' Byte 0 is left out of the sum. A sum of &H1234 is stored as &H34 followed by &H12.
        chksum = 0
        For Poc = 1 To DlzkaO - 3
            chksum = (chksum + Slova(Poc)) And &HFFFF
        Next
        Slova(DlzkaO - 2) = chksum And 255
        Slova(DlzkaO - 1) = (chksum >> 8) And 255

        ' Any late or partial reply is dropped, so the next read sees only the answer to this
        ' request.
        SerialPort1.DiscardInBuffer()
        ' A scope request sets a 2 s interval. Other requests bring a longer interval back down to
        ' 1 s and leave a shorter one as it is.
        If Prikaz <> 7 And Timer1.Interval > 1000 Then Timer1.Interval = 1000
        If Prikaz = 7 Then Timer1.Interval = 2000
        ' Sets how many bytes PrijmiSpravu waits for before it reads. Each expected reply type has
        ' its own length, and a status reply is DlzkaVstupSpr bytes.
        Select Case Prikaz
            Case 4
                CakamDlzku = 255
            Case 6
                CakamDlzku = 205
            Case 7
                CakamDlzku = 1289
            Case 9
                CakamDlzku = 358
            Case Else
                CakamDlzku = DlzkaVstupSpr
        End Select
        If SerialPort1.IsOpen = True Then SerialPort1.Write(Slova, 0, DlzkaO)
        lblIndikCom.Visible = Not lblIndikCom.Visible
        ' A command goes out once only. A request flag stays at 2, so that request keeps being
        ' sent until its reply arrives.
        Prikaz = 0
        ' Shows the values from the last status reply that was parsed.
        VyplnUdajeL(status, StavDA)
    End Sub

    ''' <summary>
    ''' Reads one reply: 10 01 length type data sum. 'K' (DIV samples), 'E' (extremes), 'S' (scope) and 'C'
    ''' (switch counters) take their length from the bytes received minus 5; the status reply (type 20h) is
    ''' DlzkaVstupSpr bytes long. The sum is the 16-bit sum of bytes 1 to length + 2, low byte first.
    ''' </summary>
    Private Sub PrijmiSpravu()
        Dim Bufer(1500) As Byte
        Dim delka As UInteger
        Dim chksum As UInteger
        Dim i As Integer
        Dim v As UInteger
        Dim y As UInteger
        Dim Tlak As UInteger

        With SerialPort1
            lblIndikComR.BackColor = Color.Red
            ' Until CakamDlzku bytes are buffered, the indicator stays red and nothing is read.
            ' After that, everything buffered is read, up to the buffer's 1501 bytes.
            If .BytesToRead < CakamDlzku Then Exit Sub
            delka = .BytesToRead
            If delka > Bufer.Length Then delka = Bufer.Length
            PDlzka = delka
            .Read(Bufer, 0, delka)
            Label26.Text = Str(delka)
            lblIndikComR.BackColor = Color.Cyan

            If (Bufer(3) = &H20) And (Bufer(2) <> ((DlzkaVstupSpr - 5) And 255)) Then Exit Sub
            If (Bufer(0) <> &H10) Or (Bufer(1) <> &H1) Then Exit Sub
            ' While a request is pending, replies of any other type are dropped, including status
            ' replies. Status fields are therefore not updated until the awaited reply arrives.
            If (DajAn = 2) And (Bufer(3) <> Asc("K")) Then Exit Sub
            If (DajExt = 2) And (Bufer(3) <> Asc("E")) Then Exit Sub
            If (DajScope = 2) And (Bufer(3) <> Asc("S")) Then Exit Sub
            If (DajSwitch = 2) And (Bufer(3) <> Asc("C")) Then Exit Sub
            ' For these types the length is the number of bytes received minus 5. For example, 255
            ' bytes give 250, so bytes 1 to 252 are summed and the sum sits in bytes 253 and 254.
            If Bufer(3) = Asc("K") Or Bufer(3) = Asc("E") Or Bufer(3) = Asc("S") Or Bufer(3) = Asc("C") Then
                If delka < 5 Then Exit Sub
                delka -= 5
            Else
                delka = DlzkaVstupSpr - 5
            End If
            chksum = 0
            For i = 1 To delka + 2
                chksum = &HFFFF And (chksum + Bufer(i))
            Next
            ' When the For loop ends, i equals delka + 3, which is the position of the low byte of
            ' the sum.
            If ((chksum And &HFF) <> Bufer(i)) Or (((chksum >> 8) And &HFF) <> Bufer(i + 1)) Then Exit Sub
            lblIndikComR.BackColor = Color.GreenYellow

            Vysielam = 0 : lblChyba.Visible = False
            ' A valid reply of any type confirms that the valve move was sent.
            If NastavRV = 2 Then NastavRV = 0
            If DajAn = 2 Then
                DajAn = 0
                DIVLimitA = DIVLimit
                SpracujAnalog(Bufer, delka)
                If vidFormGraf Then
                    FormGraf.KresliGraf()
                    FormGraf.BringToFront()
                End If
            ElseIf DajExt = 2 Then
                ' The value 3, not 0, marks the 'E' reply as received. No data is parsed from it
                ' here.
                DajExt = 3
            ElseIf DajScope = 2 Then
                ' SpracujScope sets DajScope to 3 itself, even when the reply carries no records.
                SpracujScope(Bufer, delka)
                If vidFrmScope Then FormScope.KresliScope(True)
            ElseIf DajSwitch = 2 Then
                SpracujSwitch(Bufer, delka)
            Else
                If DajFilt = 2 Then
                    DajFilt = 0
                    FiltReceived = True
                End If
                ' Byte 9 fills bits 32 to 39, and Chyby485 below fills bits 40 to 55.
                status = CVLL(Bufer, 5) Or (CULng(Bufer(9)) << 32)
                Stat4 = Bufer(9)
                If ((Stat4 And 2) <> 0) And PoslatAMeret < 2 Then PoslatAMeret += 1
                Stat5 = Bufer(pozStat5 - 1)
                Chyby485 = CVI(Bufer, PozChyb485 - 1)
                status = status Or (CULng(Chyby485) << 40)
                Vystupy = CVLL(Bufer, PozVyst - 1) Or (CULng(Bufer(PozVyst + 3)) << 32) Or (CULng(Bufer(PozVyst + 4)) << 40)
                ' When any masked output differs from Kohuty, PosliKohut is set again, so the
                ' valves are resent until the outputs match.
                If ((Vystupy Xor Kohuty) And MaskKoh) <> 0 Then PosliKohut = True
                rRoute = Kohuty
                Label3.Text = Hex(Kohuty)
                Label2.Text = Hex(Vystupy)
                Vstupy = CVLL(Bufer, PozVst - 1)
                ' HesloC is rebuilt from analog channels 0 to 3 and sent in byte 15 of the next
                ' request. Example: v0 0 and v1 to v3 100 give 300, which folds to 44 + 1 = 45; 45
                ' is below 100, so 22 is added, giving 67.
                HesloC = 0
                For i = 0 To 7
                    v = CVI(Bufer, PozAnalog - 1 + i + i)
                    Select Case i
                        Case 0 : y = v
                        Case 1, 2 : HesloC += v
                        Case 3
                            HesloC = (HesloC + v) Xor (y)
                            HesloC = ((HesloC And &HFF) + (HesloC \ 256)) And &HFF
                            If HesloC < 5 Then
                            ElseIf HesloC < 100 Then
                                HesloC += 22
                            Else
                                HesloC -= 3
                            End If
                            HesloC = HesloC And &HFF
                    End Select
                    AnalogyRaw(i, 0) = v
                    ' The value is a percentage between the two calibration points, clamped to 0
                    ' to 99.
                    Analogy(i) = 100 * (CInt(v) - CInt(irVCalib(i, 0))) / (CInt(irVCalib(i, 1)) - CInt(irVCalib(i, 0)))
                    If Analogy(i) < 0 Then Analogy(i) = 0
                    If Analogy(i) > 99 Then Analogy(i) = 99
                Next
                ' Valve positions 1 to 5 come from analog channels 0 to 4. Each valve status is
                ' bits 5 to 7 of its byte, so &HA0 gives 5.
                For i = 1 To 5
                    RValvePosition(i) = Analogy(i - 1)
                    rValveStatus(i - 1) = (Bufer(PozRVs - 2 + i) >> 5) And 7
                Next
                ' When bit 0 of Chyby485 is set, the temperatures keep their previous values.
                If (Chyby485 And 1) = 0 Then
                    For i = 0 To 7
                        v = CVI(Bufer, PozGroch - 1 + i + i)
                        AnalogyRaw(i, 1) = v
                        ZTeplota(i) = AAA(i, 0) + AAA(i, 1) * v + AAA(i, 2) * v * v + AAA(i, 3) * v * v * v + AAA(i, 4) * v * v * v * v
                        temperature(i) = ZTeplota(i)
                    Next
                End If
                ' Pressures 0 to 3 depend on Chyby485 bits 8 to 11, and on Stat4 bit 1 being set.
                ' Their data lie 4 bytes apart.
                Tlak = &H100
                For i = 0 To 3
                    If ((Chyby485 And Tlak) = 0) And ((Stat4 And 2) <> 0) Then pressure(i) = DekodujTlak(Bufer, PozMeret - 1 + 4 * i, 2)
                    Tlak = Tlak + Tlak
                Next
                etPulses(0) = CVL(Bufer, PozEt1 - 1)
                ' Byte PozCasu + 2 becomes bits 24 to 31 of the value before it is divided by
                ' RozlCasu.
                Ttime = (CVL(Bufer, PozCasu - 1) + (CULng(Bufer(PozCasu + 2)) << 24)) / RozlCasu
                ImpulseTime(0) = Ttime
                StavDA = CVL(Bufer, PozSDA - 1)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Scope records from byte 8 on, 4 bytes each: tag (bit 7 level, bits 0-3 channel) and a 3-byte time in
    ''' 1/5000 s, kept in microseconds; the other level's slot gets -1 and (channel, 0, 0) the count.
    ''' </summary>
    Private Sub SpracujScope(ByVal Bufer() As Byte, ByVal Dlzka As UInteger)
        ' Each counter starts at 1, because slot 0 of each channel holds its sample count.
        Dim Pozice(20) As Integer
        Dim PosScope As UInteger
        Dim SN, Pol, Kanal, i As Integer

        DajScope = 3
        If Dlzka < 4 Then Exit Sub
        ' The record count comes from bytes 4 and 5, and a count of zero leaves ScopeSamples
        ' unchanged.
        PosScope = CVI(Bufer, 4)
        If PosScope = 0 Then Exit Sub
        For i = 0 To 20
            Pozice(i) = 1
        Next
        ' The loop stops at the last record or at the end of the data, whichever comes first. For
        ' example, PosScope 3 reads records at 8, 12 and 16. The low four bits select channels 0
        ' to 15.
        For i = 8 To Math.Min(Dlzka - 1, 4 + 4 * PosScope) Step 4
            SN = Bufer(i)
            Pol = If((SN And &H80) <> 0, 1, 0)
            Kanal = SN And &HF
            ' Samples beyond the third bound of ScopeSamples are skipped for that channel.
            If Pozice(Kanal) <= UBound(ScopeSamples, 3) Then
                ' Each tick counts as 200 microseconds, so 25 ticks give 5000.
                ScopeSamples(Kanal, Pol, Pozice(Kanal)) = 200 * CVL(Bufer, i + 1)
                ScopeSamples(Kanal, 1 - Pol, Pozice(Kanal)) = -1
                Pozice(Kanal) = Pozice(Kanal) + 1
            End If
        Next
        ' All 21 channels get a count, so a channel without records gets 0.
        For i = 0 To 20
            ScopeSamples(i, 0, 0) = Pozice(i) - 1
        Next
        ScopeSamplesG = ScopeSamples
        PocetScope = PosScope
    End Sub

    Private Function CVI(ByVal Bufer() As Byte, ByVal zac As UInteger) As UInteger
        ' Little-endian 16-bit value; for example, bytes &H34 and &H12 give &H1234.
        CVI = Bufer(zac) + (CInt(Bufer(zac + 1)) << 8)
    End Function

    ''' <summary>
    ''' VB names are not case-sensitive, so inside this method the parameters Status and StavDA hide
    ''' the fields status and StavDA.
    ''' </summary>
    Friend Sub VyplnUdajeL(ByVal Status As ULong, ByVal StavDA As UInteger)
        Dim gRV() As GaugeInd.GaugeIndicator = {gaugeRV1, gaugeRV2, gaugeRV3, gaugeRV4, gaugeRV5}
        Dim lValRV() As Label = {lblValRV1, lblValRV2, lblValRV3, lblValRV4, lblValRV5}
        Dim lStatRV() As Label = {lblStatRV1, lblStatRV2, lblStatRV3, lblStatRV4, lblStatRV5}
        Dim gP() As GaugeInd.GaugeIndicator = {GaugeIndicatorP1, GaugeIndicatorP2, GaugeIndicatorP3, GaugeIndicatorP4}
        Dim lT() As Label = {lblT0, lblT1, lblT2, lblT3, lblt4, lblT5, lblT6, lblT7}
        Dim lP() As Label = {lblP1, lblP2, lblP3, lblP4}
        Dim i As Integer
        On Error Resume Next
        Label6.Text = "Stat: " & Hex(Status)
        Label14.Text = Str(StavDA)
        For i = 0 To 4
            ' Positions use slots 1 to 5, while statuses use slots 0 to 4.
            gRV(i).Value = RValvePosition(i + 1)
            lValRV(i).Text = Format(RValvePosition(i + 1), "0")
            lStatRV(i).Text = Hex(rValveStatus(i))
        Next
        For i = 0 To 3
            gP(i).Value = OtackyFM(i)
            ' The raw pressure is divided by 100, so 123 is shown as "1.230 bar".
            lP(i).Text = Format(pressure(i) / 100, "#0.000") & " bar"
        Next
        ConverterFreq = OtackyFM
        For i = 0 To 7
            lT(i).Text = Format(temperature(i), "##0.00") & " °C"
        Next
        ' ListBox2 is refreshed only while it is visible.
        If ListBox2.Visible Then
            ListBox2.Items.Clear()
            ListBox2.Items.Add("T" & Str(Ttime))
            ListBox2.Items.Add("Et" & Str(etPulses(0)))
        End If
    End Sub
End Class
End Namespace
