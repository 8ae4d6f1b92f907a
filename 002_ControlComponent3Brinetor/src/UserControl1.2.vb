' Drives a Windows Forms control that takes commands, calibration data and valve requests from its
' host, and draws a piping diagram whose valve states come from the bits of a 64-bit route word.
' The public methods store values in fields and raise flags such as Prikaz, DajAn, NastavRV and
' PosliKohut. Timer1, started on load, calls MakeExtCom(True) on every tick. Load fills
' calibration defaults and may overwrite them from a text file, and SendCalibData can replace them
' later. SendCommand and PrehodKohut change the route word Kohuty and redraw it through
' KresliCestu.
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Records a host command. The Select sets the command code Prikaz and the fields for that
    ''' command. The four request commands (analyse, ext, scope, double measurement) return right
    ''' after setting their flag, so their other arguments, Route included, are ignored. Every other
    ''' code, including a value that matches no Case, falls through to the shared tail, which stores
    ''' the filter constant and short-pulse count, logs the call and applies the route.
    ''' </summary>
    Public Sub SendCommand(ByVal ControlCommand As UInteger, ByVal EtalonNo As Byte, ByVal Route As UInt64, ByVal referencePulses As UInteger, ByVal TestMethods As UInteger, ByVal filterConstant As Single, ByVal FMFreq As Single, ByVal RegConstant As UInteger, ByVal ShortImp As UInteger, ByVal StopDev As UInteger)

        Select Case ControlCommand

            Case COMMANDS.NOCOMMANDUC
                Prikaz = 0
            ' Stav, set here and cleared by STOPCONTROL, decides whether RectangleShape1 is
            ' visible in the shared tail below.
            Case COMMANDS.STARTCONTROL
                Stav = True
                EtalonSkusky = EtalonNo
                RegKonst = RegConstant
                Prikaz = 1
                Metoda = TestMethods
                Parametre = referencePulses
            Case COMMANDS.STOPCONTROL
                Stav = False
                Prikaz = 2
                ParStop = StopDev

            Case COMMANDS.ANALYSECOMMAND
                DajAn = 1
                Exit Sub
            Case COMMANDS.EXTDETERMINE
                DajExt = 1
                Exit Sub
            Case COMMANDS.UCSCOPE
                DajScope = 1
                Exit Sub
            Case COMMANDS.DOUBLEMEASUREMENT
                Prikaz = 8
                Exit Sub

        End Select

        KFilter = filterConstant
        HFImp = ShortImp
        RectangleShape1.Visible = Stav
        ListBox1.Items.Add("S.Comm. " & Str(ControlCommand) & ", " & Hex(Route) & ", ")
        rRoute = Route
        ' _stateBits holds the last route applied here, so an unchanged route stops at this point
        ' with no redraw and no new PosliKohut flag. Example: two calls with route &H5 redraw only
        ' on the first.
        If _stateBits = Route Then Exit Sub

        _stateBits = Route
        Kohuty = Route
        PosliKohut = True
        rRoute = Route
        KresliCestu(Route)

    End Sub

    ''' <summary>
    ''' Replaces the calibration set that UserControl1_Load otherwise fills with defaults or file
    ''' values: the port number, irVCalib, the two edge limits, KonstEt, ValueGrid, the four AdresaP
    ''' bytes and MaxVaha.
    ''' </summary>
    Public Sub SendCalibData(ByVal RVCalib(,) As UInteger, ByVal MeretA() As Byte, ByVal UsedCOM As Byte, ByVal TempCalib(,) As Single, ByVal EtCalib() As Single, ByVal DivEdge() As UInteger, balanceRange() As UInteger)
        PoslatAMeret = 0
        ' On Error Resume Next stays in force to the end of the sub, so a failing step below, such
        ' as an index out of range in the loops, is skipped instead of raised. Only the port-name
        ' step reports its error.
        On Error Resume Next
        With SerialPort1
            CisloPortu = UsedCOM
            ' SerialPort throws when PortName is changed on an open port, so the port is closed
            ' first, and it is not reopened here. Example: UsedCOM = 3 gives "COM3".
            If .IsOpen = True Then .Close()
            .PortName = "COM" & Format(UsedCOM, "#0")
            If Err.Number <> 0 Then
                MsgBox("Error " & vbCrLf & Err.Description, MsgBoxStyle.Critical, "Error ")
            End If
        End With
        irVCalib = RVCalib
        ' HranicaAK takes the caller's array itself, so the clamping below also changes DivEdge.
        ' Only elements 0 and 1 are limited to the range 1..100: 0 becomes 1 and 250 becomes 100.
        HranicaAK = DivEdge
        For i = 0 To 1
            If HranicaAK(i) < 1 Then HranicaAK(i) = 1
            If HranicaAK(i) > 100 Then HranicaAK(i) = 100
        Next

        KonstEt = EtCalib
        ValueGrid = TempCalib
        ' AdresaP keeps its own array and gets the first four bytes copied into it, unlike the
        ' tables above, which take the caller's arrays.
        For i = 0 To 3
            AdresaP(i) = MeretA(i)
        Next
        MaxVaha = balanceRange
    End Sub

    ''' <summary>
    ''' Queues one valve movement. Modes 1 to 4 store the valve number, mode and times in ZVentil,
    ''' ZVMod and MovementTime, set NastavRV = 1 and log the values. Mode 0 and any mode above 4
    ''' return with nothing changed and nothing logged.
    ''' </summary>
    Public Sub ValveMove(ByVal ValveNo As Byte, ByVal ValveMode As Byte, ByVal valveValue() As Single)
        Select Case ValveMode
            Case 0
                Exit Sub
            Case 1
                ' Mode 1 scales the first value by 20 and leaves MovementTime(1) as it was. A
                ' value whose magnitude is below 0.05 becomes its sign instead: 0.5 gives 10, 0.03
                ' gives 1 rather than 0.6, -0.02 gives -1 and 0 gives 0.
                MovementTime(0) = 20 * valveValue(0)
                If Math.Abs(valveValue(0)) < 0.05 Then MovementTime(0) = Math.Sign(valveValue(0))
                Me.ZVentil = ValveNo
                Me.ZVMod = ValveMode
                Me.NastavRV = 1
            Case 2
                Me.ZVentil = ValveNo
                Me.ZVMod = ValveMode
                Me.MovementTime(0) = valveValue(0)
                Me.MovementTime(1) = valveValue(1)
                Me.NastavRV = 1
                ' Mode 2 keeps the start at or above 0 and the end at or below 100, then moves an
                ' end that falls before the start to two past it: start 50 with end 30 gives end
                ' 52.
                If MovementTime(0) < 0 Then MovementTime(0) = 0
                If MovementTime(1) > 100 Then MovementTime(1) = 100
                If MovementTime(1) < MovementTime(0) Then MovementTime(1) = MovementTime(0) + 2S
            Case 3
                Me.ZVentil = ValveNo
                Me.ZVMod = ValveMode
                Me.NastavRV = 1
                ' Mode 3 divides both inputs by 1000, caps the end at 2.2 and lifts an end below
                ' the start to 1.1 times the start: inputs 500 and 300 give 0.5 and 0.55.
                Me.MovementTime(0) = valveValue(0) / 1000
                Me.MovementTime(1) = valveValue(1) / 1000
                If MovementTime(0) < 0 Then MovementTime(0) = 0
                If MovementTime(1) > 2.2 Then MovementTime(1) = 2.2F
                If MovementTime(1) < MovementTime(0) Then MovementTime(1) = MovementTime(0) * 1.1
            Case 4
                ' Mode 4 changes only the mode and the request flag, so ZVentil and MovementTime
                ' keep the previous call's values, and the log line shows those values.
                Me.ZVMod = ValveMode
                Me.NastavRV = 1
            Case Else
                Exit Sub
        End Select

        ListBox1.Items.Add("V.move " & Str(Me.ZVentil) & ", " & Str(MovementTime(0)) & ", " & Str(MovementTime(1)))

    End Sub

    ''' <summary>
    ''' Builds the label array PoleK, starts Timer1, sets Dovolene so that PrehodKohut can toggle
    ''' valves, loads calibration defaults and draws the initial route. The defaults are then
    ''' overwritten from the calibration file when that file exists.
    ''' </summary>
    Private Sub UserControl1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        PoleK = {lblK0, lblK1, lblK2, lblK3, lblK4, lblK5, lblK6, lblK7, lblK8, lblK9, lblK10, lblK11, lblK12, lblK13, lblK14, lblK15}
        Timer1.Enabled = True
        Timer1.Start()
        Dovolene = True
        ' The defaults are eight irVCalib rows of {0, 512} and eight ValueGrid rows of five
        ' values, and the file read below supplies the same shapes.
        irVCalib = New UInteger(,) {{0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}}
        usedCom = 1
        ValueGrid = New Single(,) {{0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}}
        HranicaAK = {20, 20}
        AdresaP = {15, 16, 17, 18}
        RegKonst = 1
        KonstEt = {1, 200, 20, 3, (1 / 4)}
        KresliCestu(Kohuty)
        MaxVaha = {3000, 100}
        ' From here on every error is skipped, so a value that cannot be read leaves its default
        ' in place and reading goes on with the next item.
        On Error Resume Next
        Dim Subor As String = "c:\skus\kalib.txt"  ' File name.
        If Dir$(Subor) = "" Then Exit Sub
        PoslatAMeret = 0S
        ' Sequential Input reads file number 1 in a fixed order: the port number, eight irVCalib
        ' pairs, two HranicaAK values, five KonstEt values, eight ValueGrid rows of five, four
        ' AdresaP bytes and two MaxVaha values. The file must be written in the same order.
        FileOpen(1, Subor, OpenMode.Input)      ' Open file.
        Input(1, CisloPortu)
        With SerialPort1
            usedCom = CisloPortu
            .PortName = "COM" & Format(usedCom, "#0")
            If Err.Number <> 0 Then
                MsgBox("Error " & vbCrLf & Err.Description, MsgBoxStyle.Critical, "Error ")
            End If
        End With

        For j = 0 To 7
            Input(1, irVCalib(j, 0))
            Input(1, irVCalib(j, 1))
        Next

        Input(1, HranicaAK(0))
        Input(1, HranicaAK(1))
        For j = 0 To 4
            Input(1, KonstEt(j))
        Next
        For j = 0 To 7
            Input(1, ValueGrid(j, 0))
            Input(1, ValueGrid(j, 1))
            Input(1, ValueGrid(j, 2))
            Input(1, ValueGrid(j, 3))
            Input(1, ValueGrid(j, 4))
        Next
        For j = 0 To 3
            Input(1, AdresaP(j))
        Next
        For j = 0 To 1
            Input(1, MaxVaha(j))
        Next

        FileClose(1)   ' Close file.

    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        MakeExtCom(True)
    End Sub

    ''' <summary>
    ''' Flips the valves whose bits are set in Koh by Xor, so two calls with the same mask restore
    ''' the route: Kohuty &amp;H5 with Koh &amp;H4 gives &amp;H1. It does nothing while Dovolene is
    ''' False, and it leaves _stateBits holding the last route from SendCommand.
    ''' </summary>
    Private Sub PrehodKohut(ByVal Koh As UInt64)
        If Not Dovolene Then Exit Sub

        Kohuty = Kohuty Xor Koh
        PosliKohut = True
        rRoute = Kohuty
        KresliCestu(rRoute)
    End Sub

    ''' <summary>
    ''' Colours the diagram from the route bits. Each valve bit goes to KresliKohutAV with its
    ''' picture box, its line and an incoming colour, and that line's BorderColor, read back
    ''' afterwards, feeds the segments downstream, so the calls must stay in this order. Where two
    ''' branches join, the joined segment takes Voda if either branch has Voda.
    ''' </summary>
    Private Sub KresliCestu(ByVal cesta As UInt64)
        Dim farbaV As Color = EmptyColor
        ' The first two valves, bits 16 and 32, start from Voda.
        farbaV = Voda
        KresliKohutAV(cesta, 16UL, picK5, LineShape76, farbaV, False)
        KresliKohutAV(cesta, 32UL, picK6, LineShape75, LineShape76.BorderColor, False)
        LineShape77.BorderColor = LineShape75.BorderColor
        farbaV = EmptyColor
        ' Bit 32 switches picCe1 between image 5 and image 7. Only when the bit is set does
        ' LineShape75's colour pass on to LineShape74 and the next valve.
        If (cesta And 4294967296UL) = 0 Then
            picCe1.Image = ImageList1.Images(5)
        Else
            picCe1.Image = ImageList1.Images(7)
            farbaV = LineShape75.BorderColor
        End If
        LineShape74.BorderColor = farbaV

        KresliKohutAV(cesta, 64UL, picK7, LineShape73, farbaV, True)

        ' Bit 37 drives two valves, PictureBox7 and PictureBox6, with the same incoming colour.
        ' LineShape46 follows LineShape53 using the text variants of the colours, and keeps its
        ' colour when LineShape53 is neither of them.
        KresliKohutAV(cesta, 137438953472UL, PictureBox7, LineShape53, farbaV, False)
        If LineShape53.BorderColor = EmptyColor Then LineShape46.BorderColor = EmptyTextColor Else If LineShape53.BorderColor = Voda Then LineShape46.BorderColor = VodaT

        KresliKohutAV(cesta, 137438953472UL, PictureBox6, LineShape66, farbaV, True)
        RectangleShape4.BackColor = LineShape46.BorderColor
        farbaV = LineShape76.BorderColor
        KresliKohutAV(cesta, 4UL, picK3, LineShape57, farbaV, False)
        KresliKohutAV(cesta, 1UL, picK1, LineShape4, farbaV, False)
        KresliKohutAV(cesta, 2UL, picK2, LineShape5, farbaV, True)
        KresliKohutAV(cesta, 8UL, picK4, LineShape79, farbaV, True)
        If LineShape79.BorderColor = EmptyColor Then LineShape6.BorderColor = EmptyTextColor Else If LineShape79.BorderColor = Voda Then LineShape6.BorderColor = VodaT

        LineShape58.BorderColor = LineShape57.BorderColor

        farbaV = LineShape5.BorderColor
        LineShape70.BorderColor = farbaV
        If LineShape79.BorderColor = Voda Then farbaV = Voda
        LineShape72.BorderColor = farbaV
        LineShape71.BorderColor = farbaV
        RectangleShape5.BackColor = farbaV
        OvalShape13.FillColor = farbaV

        farbaV = LineShape58.BorderColor
        If LineShape4.BorderColor = Voda Then farbaV = Voda
        LineShape3.BorderColor = farbaV

        If LineShape71.BorderColor = Voda Then farbaV = Voda
        LineShape78.BorderColor = farbaV
        LineShape1.BorderColor = farbaV

        farbaV = LineShape4.BorderColor
        If LineShape5.BorderColor = Voda Or LineShape73.BorderColor = Voda Then farbaV = Voda
        LineShape56.BorderColor = farbaV

        ' With bit 128 clear the incoming colour is cleared before the call, so picK8's line gets
        ' EmptyColor whatever arrives from upstream.
        If (cesta And 128UL) = 0 Then farbaV = EmptyColor
        KresliKohutAV(cesta, 128UL, picK8, LineShape45, farbaV, True)

        farbaV = LineShape56.BorderColor
        KresliKohutAV(cesta, 256UL, picK9, LineShape44, farbaV, True)

        farbaV = LineShape56.BorderColor
        KresliKohutAV(cesta, 512UL, picK10, LineShape40, farbaV, False)

        farbaV = LineShape57.BorderColor
        If LineShape79.BorderColor = Voda Then farbaV = Voda
        LineShape55.BorderColor = farbaV

        ' Bits 28, 29 and 30 are parallel valves fed by the same colour, and each valve's line
        ' colour is copied to two further lines.
        KresliKohutAV(cesta, 268435456UL, picK29, LineShape59, farbaV, False)
        LineShape48.BorderColor = LineShape59.BorderColor
        LineShape49.BorderColor = LineShape59.BorderColor
        KresliKohutAV(cesta, 536870912UL, picK30, LineShape60, farbaV, False)
        LineShape50.BorderColor = LineShape60.BorderColor
        LineShape51.BorderColor = LineShape60.BorderColor
        KresliKohutAV(cesta, 1073741824UL, picK31, LineShape61, farbaV, False)
        LineShape54.BorderColor = LineShape61.BorderColor
        LineShape52.BorderColor = LineShape61.BorderColor

        farbaV = LineShape55.BorderColor
        KresliKohutAV(cesta, 1024UL, picK11, LineShape41, farbaV, False)
        LineShape42.BorderColor = LineShape41.BorderColor
        KresliKohutAV(cesta, 2147483648UL, PictureBox3, LineShape62, farbaV, False)
        LineShape47.BorderColor = LineShape62.BorderColor
        farbaV = LineShape40.BorderColor
        If LineShape42.BorderColor = Voda Then farbaV = Voda
        LineShape43.BorderColor = farbaV

        KresliKohutAV(cesta, 2048UL, picK12, LineShape29, farbaV, False)

        LineShape16.BorderColor = LineShape29.BorderColor
        KresliKohutAV(cesta, 4096UL, picK13, LineShape11, LineShape16.BorderColor, True)
        LineShape31.BorderColor = LineShape11.BorderColor
        LineShape12.BorderColor = LineShape11.BorderColor

        KresliKohutAV(cesta, 16384UL, picK15, LineShape30, farbaV, True)
        KresliKohutAV(cesta, 65536UL, picK17, LineShape34, LineShape30.BorderColor, False)
        KresliKohutAV(cesta, 32768UL, picK16, LineShape10, LineShape30.BorderColor, True)

        LineShape13.BorderColor = LineShape10.BorderColor

        farbaV = LineShape16.BorderColor
        If LineShape13.BorderColor = Voda Then farbaV = Voda
        KresliKohutAV(cesta, 8192UL, picK14, LineShape15, farbaV, True)
        LineShape9.BorderColor = LineShape15.BorderColor
        LineShape8.BorderColor = LineShape15.BorderColor
        ' Bits 34, 35 and 36 each pick one of two outlets: the incoming colour goes to one line
        ' and the other shows EmptySeriesColor. Example: with bit 34 set, LineShape2 takes
        ' LineShape8's colour and LineShape7 gets EmptySeriesColor.
        If (cesta And 17179869184UL) <> 0 Then
            LineShape2.BorderColor = LineShape8.BorderColor
            LineShape7.BorderColor = EmptySeriesColor
        Else
            LineShape2.BorderColor = EmptySeriesColor
            LineShape7.BorderColor = LineShape8.BorderColor
        End If

        ' Bits 17 and 20 both take LineShape43's colour, and LineShape39 is Voda if either of
        ' their outputs is Voda.
        KresliKohutAV(cesta, 131072UL, picK18, LineShape38, LineShape43.BorderColor, True)
        KresliKohutAV(cesta, 1048576UL, picK21, LineShape36, LineShape43.BorderColor, True)
        LineShape37.BorderColor = LineShape36.BorderColor

        farbaV = EmptyColor
        If LineShape37.BorderColor = Voda Or LineShape38.BorderColor = Voda Then farbaV = Voda
        LineShape39.BorderColor = farbaV

        KresliKohutAV(cesta, 524288UL, picK20, LineShape33, LineShape38.BorderColor, False)

        KresliKohutAV(cesta, 262144UL, picK19, LineShape17, LineShape38.BorderColor, True)
        LineShape27.BorderColor = LineShape17.BorderColor
        LineShape21.BorderColor = LineShape17.BorderColor

        If (cesta And 34359738368UL) <> 0 Then
            LineShape18.BorderColor = LineShape21.BorderColor
            LineShape20.BorderColor = EmptySeriesColor
        Else
            LineShape18.BorderColor = EmptySeriesColor
            LineShape20.BorderColor = LineShape21.BorderColor
        End If

        KresliKohutAV(cesta, 8388608UL, picK24, LineShape32, LineShape36.BorderColor, False)

        KresliKohutAV(cesta, 2097152UL, picK22, LineShape25, LineShape36.BorderColor, True)
        KresliKohutAV(cesta, 4194304UL, picK23, LineShape28, LineShape36.BorderColor, True)
        LineShape24.BorderColor = LineShape28.BorderColor
        LineShape35.BorderColor = LineShape28.BorderColor

        farbaV = LineShape25.BorderColor
        If LineShape24.BorderColor = Voda Then farbaV = Voda
        LineShape26.BorderColor = farbaV
        LineShape23.BorderColor = farbaV

        If (cesta And 68719476736UL) <> 0 Then
            LineShape19.BorderColor = LineShape23.BorderColor
            LineShape22.BorderColor = EmptySeriesColor
        Else
            LineShape19.BorderColor = EmptySeriesColor
            LineShape22.BorderColor = LineShape23.BorderColor
        End If

        farbaV = EmptyColor
        ' These two segments depend on Weight rather than on valve bits, showing Voda above 0.5
        ' and above 0.1 respectively. They only change when KresliCestu runs again.
        If Weight(0) > 0.5 Then farbaV = Voda
        LineShape64.BorderColor = farbaV

        KresliKohutAV(cesta, 16777216UL, picVB1, LineShape65, farbaV, True)
        farbaV = EmptyColor
        If Weight(1) > 0.1 Then farbaV = Voda
        LineShape14.BorderColor = farbaV

        KresliKohutAV(cesta, 67108864UL, picVB2, LineShape63, farbaV, True)

        ' Bits 25 and 27 only swap picDole1 and picDole2 between images 11 and 12, and no colour
        ' depends on them.
        If (cesta And 33554432UL) <> 0 Then
            picDole1.Image = ImageList1.Images(11)
        Else
            picDole1.Image = ImageList1.Images(12)
        End If

        If (cesta And 134217728UL) <> 0 Then
            picDole2.Image = ImageList1.Images(11)
        Else
            picDole2.Image = ImageList1.Images(12)
        End If

    End Sub

End Class
