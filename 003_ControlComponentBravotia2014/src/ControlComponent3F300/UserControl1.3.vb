' Implements part of a Windows Forms user control that keeps calibration and valve settings and
' draws a pipe-and-valve diagram from a ULong valve mask. SendCalibData and ValveMove take values
' from the host and store them in shared fields such as the calibration arrays, the port number
' and the pending valve move, and clamp some of them into ranges. On load the same fields get
' defaults, the timer starts and the diagram is drawn once from Kohuty. PrehodKohut toggles bits
' in Kohuty and redraws through KresliCestu, which walks the diagram in order and passes each
' segment's colour on to the segments it feeds.
Namespace ControlComponent3F300
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Stores the caller's calibration data in the control's shared fields and selects the serial
    ''' port by number, leaving the port closed. Every array except MeretA is assigned by reference,
    ''' so a change made through these fields also reaches the caller's array, and a change the
    ''' caller makes reaches these fields.
    ''' </summary>
    Public Sub SendCalibData(ByVal RVCalib(,) As UInteger, ByVal MeretA() As Byte, ByVal UsedCOM As Byte, ByVal TempCalib(,) As Single, ByVal EtCalib() As Single, ByVal DivEdge() As UInteger, ByVal balanceRange() As UInteger)
        Dim minmax As String
        If CheckBox4.Checked Then
            Print(2, Format(TimeOfDay, "HH:mm:ss") + " - Calib " + vbCr)

        End If

        PoslatAMeret = 0

        ' minmax names the section being processed so the error handler can append it to the error
        ' text. For example, a failure while copying MeretA shows the description followed by "
        ' MeretA".
        minmax = " COM Port"
        ' An error jumps to errorHandler, whose Resume Next returns to the line after the failing
        ' one, so one bad argument does not stop the later sections from being stored.
        On Error GoTo errorHandler

        With SerialPort1
            CisloPortu = UsedCOM
            ' SerialPort does not allow PortName to change while the port is open, so an open port
            ' is closed first.
            If .IsOpen = True Then .Close()
            ' The "#0" format adds no padding, so UsedCOM 3 gives "COM3" and 12 gives "COM12".
            .PortName = "COM" + Format(UsedCOM, "#0")

            If Err.Number Then MsgBox("Error " & vbCrLf & Err.Description, MsgBoxStyle.Critical, "Error ")

        End With

        minmax = " RVCalib"
        irVCalib = RVCalib


        minmax = " DivEdge"
        HranicaAK = DivEdge

        ' HranicaAK refers to the caller's DivEdge array, not a copy, so this clamp also changes
        ' the caller's values. Indices 0 to 3 (DIV1-DIV4) are read, so DivEdge needs at least four.
        ' Each value ends in 1..100, e.g. 0 becomes 1 and 250 becomes 100.
        For i = 0 To 3
            If HranicaAK(i) < 1 Then HranicaAK(i) = 1
            If HranicaAK(i) > 100 Then HranicaAK(i) = 100
        Next

        minmax = " EtCalib"
        ' KonstEt now refers to EtCalib, so the next two lines rewrite the caller's array, which
        ' needs at least three elements.
        KonstEt = EtCalib
        ' Element 2 copies element 1, and element 0 becomes their sum, that is twice element 1.
        ' With element 1 at 200 the first three values become 400, 200, 200, the same as the
        ' defaults set on load.
        KonstEt(2) = KonstEt(1)
        KonstEt(0) = KonstEt(1) + KonstEt(2)

        minmax = " TempCalib"
        AAA = TempCalib

        minmax = " MeretA"
        ' MeretA is copied element by element into the existing AdresaP array instead of being
        ' assigned, so only its first four bytes are used and it must hold at least four.
        For i = 0 To 3
            AdresaP(i) = MeretA(i)
        Next

        minmax = " balanceRange"
        MaxVaha = balanceRange

        On Error Resume Next

        Exit Sub

' Shows the error text and section name on lblExeption, then continues after the line that failed.
errorHandler:
        lblExeption.Visible = True
        lblExeption.Text = Err.Description + minmax
        Resume Next
    End Sub

    ''' <summary>
    ''' Sets up a valve move. Modes 1 to 4 convert valveValue into ZCasPohybu by the mode's rule and
    ''' set NastavRV to 1. Mode 0 and any other mode return without changing state or logging.
    ''' </summary>
    Public Sub ValveMove(ByVal ValveNo As Byte, ByVal ValveMode As Byte, ByVal valveValue() As Single, ByVal StabTime As Integer)

        Select Case ValveMode

            Case 0 'Nie
                Exit Sub

            Case 1 'V1

                ' Mode 1 scales the value by 20, so 0.5 gives 10. A magnitude below 0.05 is
                ' replaced by 1 with the value's sign: 0.02 gives 1, -0.02 gives -1, and exactly 0
                ' gives 0.
                ZCasPohybu(0) = 20 * valveValue(0)
                If System.Math.Abs(valveValue(0)) < 0.05 Then ZCasPohybu(0) = 1 * System.Math.Sign(valveValue(0))

                ZVentil = ValveNo
                ZVMod = ValveMode
                NastavRV = 1

            Case 2 'V2

                ZVentil = ValveNo
                ZVMod = ValveMode
                ' Mode 2 reads a lower and an upper value, so valveValue needs two elements. The
                ' lower value is kept at or above 0 and the upper at or below 100.
                ZCasPohybu(0) = valveValue(0)
                ZCasPohybu(1) = valveValue(1)
                NastavRV = 1

                If ZCasPohybu(0) < 0 Then ZCasPohybu(0) = 0
                If ZCasPohybu(1) > 100 Then ZCasPohybu(1) = 100

                ' An upper value below the lower one is set to two above it, so 30 and 10 become
                ' 30 and 32.
                If ZCasPohybu(1) < ZCasPohybu(0) Then ZCasPohybu(1) = ZCasPohybu(0) + 2

            Case 3 'V3

                ZVentil = ValveNo
                ZVMod = ValveMode
                NastavRV = 1

                ' Mode 3 divides both inputs by 1000 before clamping, so 1500 becomes 1.5. The
                ' lower value is then kept at or above 0 and the upper at or below 2.2.
                ZCasPohybu(0) = valveValue(0) / 1000
                ZCasPohybu(1) = valveValue(1) / 1000

                If ZCasPohybu(0) < 0 Then ZCasPohybu(0) = 0
                If ZCasPohybu(1) > 2.2 Then ZCasPohybu(1) = 2.2

                ' An inverted pair gets an upper value of 110 percent of the lower, so 1.5 and 1.0
                ' become 1.5 and 1.65.
                If ZCasPohybu(1) < ZCasPohybu(0) Then ZCasPohybu(1) = ZCasPohybu(0) * 1.1

                ' StabTime is stored only in mode 3.
                StabRV = StabTime

            Case 4 'V4

                ' Mode 4 leaves ZVentil and ZCasPohybu as an earlier call set them, so the log
                ' line below shows those earlier values.
                ZVMod = ValveMode
                NastavRV = 1

            Case Else
                Exit Sub
        End Select
        ' Logging runs only for accepted modes, because mode 0 and unknown modes have already
        ' returned.
        If CheckBox3.Checked Then

            ListBox1.Items.Add("V.move " + Str(ZVentil) + ", " + Str(ZCasPohybu(0)) + ", " + Str(ZCasPohybu(1)))
        End If
        If CheckBox4.Checked Then
            Print(2, TimeOfDay + " - V move" + vbCr)
        End If
    End Sub

    ''' <summary>
    ''' Timer1 starts before the defaults are set, but Tick is raised on the same UI thread, so no
    ''' tick is handled until this handler finishes. SendCalibData later replaces most of these
    ''' arrays with the caller's.
    ''' </summary>
    Private Sub UserControl1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Timer1.Enabled = True
        Timer1.Start()
        Dovolene = True
        EtalonSkusky = 255
        ' Each of the 16 rows of irVCalib starts as 0 and 512, and each of the 8 rows of AAA
        ' starts as 0, 0.001, 0, 0, 0.
        irVCalib = New UInteger(15, 1) {{0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}}
        usedCom = 1
        AAA = New Single(7, 4) {{0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}}

        ' All four entries start at 20, inside the 1 to 100 range that SendCalibData enforces.
        HranicaAK = New UInteger(3) {20, 20, 20, 20}
        DIVLimit = New UInteger(4, 1) {{10, 90}, {10, 90}, {11, 32}, {12, 33}, {12, 33}}
        AdresaP = New Byte(3) {15, 16, 0, 0}
        RegKonst = 1

        ' The first three values already satisfy the rule SendCalibData applies: 400 = 200 + 200.
        KonstEt = New Single(5) {400, 200, 200, 20, 2, 0.2}

        ' Draws the diagram from Kohuty as it stands, before any toggle, and PosliKohut is set so
        ' the current mask is flagged.
        KresliCestu(Kohuty)

        MaxVaha = New UInteger(1) {10000, 600}

        PosliKohut = True
        mKl = 20

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick


        MakeExtCom(True)

    End Sub

    ''' <summary>
    ''' Does nothing while Dovolene is False. XOR flips exactly the bits set in Koh, so two calls
    ''' with the same mask restore Kohuty.
    ''' </summary>
    Private Sub PrehodKohut(ByVal Koh As ULong)

        If Dovolene = False Then Exit Sub
        Kohuty = Kohuty Xor Koh
        PosliKohut = True
        rRoute = Kohuty
        KresliCestu(rRoute)

        ' If any bit of this mask is set, the flag &H8000000000 is set, and each of the six
        ' OtackyFM entries whose own bit is clear is zeroed with its gauge. Otherwise the flag is
        ' cleared and all six entries are zeroed. KresliCestu never tests this flag, so updating
        ' it after the redraw does not change the picture.
        If Kohuty And 17732923532771328 Then

            Kohuty = Kohuty Or &H8000000000
            If (Kohuty And 281474976710656) = 0 Then OtackyFM(0) = 0 : GaugeIndicatorP1.Value = 0
            If (Kohuty And 562949953421312) = 0 Then OtackyFM(1) = 0 : GaugeIndicatorP2.Value = 0
            If (Kohuty And 1125899906842624) = 0 Then OtackyFM(2) = 0 : GaugeIndicatorP3.Value = 0
            If (Kohuty And 2251799813685248) = 0 Then OtackyFM(3) = 0 : GaugeIndicatorP4.Value = 0
            If (Kohuty And 4503599627370496) = 0 Then OtackyFM(4) = 0 : GaugeIndicatorP5.Value = 0
            If (Kohuty And 9007199254740992) = 0 Then OtackyFM(5) = 0 : GaugeIndicatorP7.Value = 0
        Else
            Kohuty = Kohuty And Not &H8000000000UL

            For i = 0 To 5
                OtackyFM(i) = 0
            Next
        End If
    End Sub

    ''' <summary>
    ''' Maps Prazdna to PrazdnaT and Voda to VodaT. For any other colour nothing is assigned, so the
    ''' default Color value is returned.
    ''' </summary>
    Private Function UrobTmavu(ByVal far As Color) As Color

        If far = Prazdna Then
            UrobTmavu = PrazdnaT
        ElseIf far = Voda Then
            UrobTmavu = VodaT

        End If


    End Function
    ''' <summary>
    ''' Each picCe bit in cesta shows image 7 and colours its lines Voda when set, or image 5 and
    ''' Prazdna when clear. far carries the colour flowing into the next segment, and
    ''' KresliKohutAV's result is read back from a line's BorderColor. The calls must therefore keep
    ''' this order so each segment sees the colours set upstream of it.
    ''' </summary>
    Private Sub KresliCestu(ByVal cesta As ULong)
        Dim far As Color

        far = Prazdna

        far = Prazdna
        If (cesta And &H4000000000) = 0 Then picCe6.Image = ImageList1.Images(5) Else picCe6.Image = ImageList1.Images(7) : far = Voda
        LineShape41.BorderColor = far
        LineShape40.BorderColor = far

        far = Prazdna
        If (cesta And &H1000000000000) = 0 Then picCe1.Image = ImageList1.Images(5) Else picCe1.Image = ImageList1.Images(7) : far = Voda
        LineShape76.BorderColor = far
        LineShape83.BorderColor = far

        far = Prazdna
        If (cesta And &H2000000000000) = 0 Then picCe2.Image = ImageList1.Images(5) Else picCe2.Image = ImageList1.Images(7) : far = Voda
        LineShape58.BorderColor = far

        far = Prazdna
        If (cesta And &H4000000000000) = 0 Then picCe3.Image = ImageList1.Images(5) Else picCe3.Image = ImageList1.Images(7) : far = Voda
        LineShape84.BorderColor = far

        far = Prazdna
        If (cesta And &H8000000000000) = 0 Then picCe4.Image = ImageList1.Images(5) Else picCe4.Image = ImageList1.Images(7) : far = Voda
        LineShape42.BorderColor = far

        far = Prazdna
        If (cesta And &H10000000000000) = 0 Then picCe5.Image = ImageList1.Images(5) Else picCe5.Image = ImageList1.Images(7) : far = Voda
        LineShape49.BorderColor = far
        LineShape86.BorderColor = far

        ' A shared segment is filled if any branch feeding it is. With only the picCe3 bit set,
        ' LineShape85 stays Prazdna while LineShape57 and LineShape77 become Voda.
        If far = Voda Or LineShape42.BorderColor = Voda Then far = Voda
        LineShape85.BorderColor = far

        If far = Voda Or LineShape84.BorderColor = Voda Then far = Voda
        LineShape57.BorderColor = far

        If far = Voda Or LineShape58.BorderColor = Voda Or LineShape83.BorderColor = Voda Then far = Voda
        LineShape77.BorderColor = far

        ' At this point far holds the combined colour of all the picCe branches.
        KresliKohutAV(cesta, &H100, picK9, LineShape74, far, False)
        LineShape50.BorderColor = LineShape74.BorderColor
        LineShape80.BorderColor = LineShape74.BorderColor
        LineShape50.BorderColor = UrobTmavu(LineShape50.BorderColor)

        KresliKohutAV(cesta, &H10, picK5, LineShape51, far, False)
        LineShape88.BorderColor = LineShape51.BorderColor

        KresliKohutAV(cesta, &H40, picK7, LineShape90, far, False)
        LineShape89.BorderColor = LineShape90.BorderColor

        ' picK6 takes its input from picK5's output line, and picK8 below takes its input from
        ' picK7's.
        KresliKohutAV(cesta, &H20, picK6, LineShape52, LineShape51.BorderColor, False)
        LineShape78.BorderColor = LineShape52.BorderColor

        KresliKohutAV(cesta, &H80, picK8, LineShape54, LineShape90.BorderColor, False)
        LineShape46.BorderColor = LineShape54.BorderColor

        far = LineShape46.BorderColor
        If far = Voda Or LineShape78.BorderColor = Voda Then far = Voda
        LineShape1.BorderColor = far

        KresliKohutAV(cesta, &H400, picK11, LineShape4, far, False)
        LineShape3.BorderColor = LineShape4.BorderColor

        ' picK13 is always fed Voda, whatever the branches above show.
        far = Voda

        KresliKohutAV(cesta, &H1000, picK13, LineShape6, far, True)
        LineShape6.BorderColor = UrobTmavu(LineShape6.BorderColor)

        far = Prazdna
        If (cesta And &H20000000000000) = 0 Then picCe7.Image = ImageList1.Images(5) Else picCe7.Image = ImageList1.Images(7) : far = Voda
        LineShape87.BorderColor = far
        LineShape62.BorderColor = far
        LineShape68.BorderColor = far

        KresliKohutAV(cesta, &H2000, picK14, LineShape67, far, True)
        KresliKohutAV(cesta, &H4000, picK15, LineShape72, far, True)

        KresliKohutAV(cesta, &H80000000000, picVZ15, LineShape95, far, False)
        LineShape96.BorderColor = LineShape95.BorderColor

        far = LineShape67.BorderColor
        LineShape66.BorderColor = far
        LineShape70.BorderColor = far

        ' LineShape69 is filled when picK14's line is filled or when bit &H1000, the bit passed
        ' for picK13, is set.
        If far = Voda Or (cesta And &H1000) <> 0 Then LineShape69.BorderColor = Voda Else LineShape69.BorderColor = Prazdna

        far = LineShape72.BorderColor
        LineShape71.BorderColor = far
        RectangleShape5.BackColor = far
        OvalShape13.FillColor = far

        If LineShape69.BorderColor = Voda Then far = Voda

        KresliKohutAV(cesta, &H800, picK12, LineShape5, far, True)
        ' picK10 is always fed Voda.
        KresliKohutAV(cesta, &H200, picK10, LineShape48, Voda, False)

        far = LineShape5.BorderColor
        If far = Voda Or LineShape4.BorderColor = Voda Then far = Voda
        LineShape56.BorderColor = far

        KresliKohutAV(cesta, &H20000, picK18, LineShape43, far, False)
        far = LineShape56.BorderColor

        KresliKohutAV(cesta, &H8000, picK16, LineShape45, far, True)
        KresliKohutAV(cesta, &H10000, picK17, LineShape44, far, True)
        KresliKohutAV(cesta, &H40000, picK19, LineShape60, far, True)
        LineShape61.BorderColor = LineShape60.BorderColor
        KresliKohutAV(cesta, &H80000, picK20, LineShape73, LineShape60.BorderColor, False)
        KresliKohutAV(cesta, &H100000, picK21, LineShape16, far, True)
        LineShape29.BorderColor = LineShape16.BorderColor
        KresliKohutAV(cesta, &H200000, picK22, LineShape11, LineShape16.BorderColor, True)
        KresliKohutAV(cesta, &H400000, picK23, LineShape59, LineShape16.BorderColor, True)

        far = LineShape59.BorderColor
        LineShape15.BorderColor = far
        LineShape13.BorderColor = far

        If far = Voda Or LineShape11.BorderColor = Voda Then far = Voda
        LineShape31.BorderColor = far

        LineShape12.BorderColor = far

        far = LineShape16.BorderColor

        KresliKohutAV(cesta, &H800000, picK24, LineShape93, far, True)
        KresliKohutAV(cesta, &H1000000, picK25, LineShape92, far, False)
        LineShape9.BorderColor = LineShape93.BorderColor
        LineShape8.BorderColor = LineShape93.BorderColor

        ' Bit &H400000000 decides whether LineShape2 or LineShape7 takes LineShape8's colour, and
        ' the other gets PrazdnaS. The blocks below for &H800000000, &H1000000000 and &H2000000000
        ' switch their pairs the same way.
        If cesta And &H400000000 Then
            LineShape2.BorderColor = LineShape8.BorderColor
            LineShape7.BorderColor = PrazdnaS
        Else
            LineShape2.BorderColor = PrazdnaS
            LineShape7.BorderColor = LineShape8.BorderColor
        End If

        far = LineShape43.BorderColor

        KresliKohutAV(cesta, &H2000000, picK26, LineShape30, far, True)
        KresliKohutAV(cesta, &H8000000, picK28, LineShape34, LineShape30.BorderColor, False)
        KresliKohutAV(cesta, &H4000000, picK27, LineShape10, LineShape30.BorderColor, True)
        LineShape35.BorderColor = LineShape10.BorderColor
        LineShape28.BorderColor = LineShape10.BorderColor

        If cesta And &H800000000 Then
            LineShape91.BorderColor = LineShape28.BorderColor
            LineShape24.BorderColor = PrazdnaS
        Else
            LineShape91.BorderColor = PrazdnaS
            LineShape24.BorderColor = LineShape28.BorderColor
        End If

        far = LineShape43.BorderColor
        KresliKohutAV(cesta, &H10000000, picK29, LineShape38, far, True)
        KresliKohutAV(cesta, &H80000000UL, picK32, LineShape36, far, True)
        LineShape37.BorderColor = LineShape36.BorderColor

        far = Prazdna
        If LineShape37.BorderColor = Voda Or LineShape38.BorderColor = Voda Then far = Voda
        LineShape39.BorderColor = far

        KresliKohutAV(cesta, &H40000000, picK31, LineShape33, LineShape38.BorderColor, False)
        KresliKohutAV(cesta, &H20000000, picK30, LineShape17, LineShape38.BorderColor, True)
        LineShape27.BorderColor = LineShape17.BorderColor
        LineShape21.BorderColor = LineShape17.BorderColor

        If cesta And &H1000000000 Then
            LineShape18.BorderColor = LineShape21.BorderColor
            LineShape20.BorderColor = PrazdnaS
        Else
            LineShape18.BorderColor = PrazdnaS
            LineShape20.BorderColor = LineShape21.BorderColor
        End If

        KresliKohutAV(cesta, &H200000000, picK34, LineShape32, LineShape36.BorderColor, False)
        KresliKohutAV(cesta, &H100000000, picK33, LineShape25, LineShape36.BorderColor, True)
        LineShape26.BorderColor = LineShape25.BorderColor
        LineShape23.BorderColor = LineShape25.BorderColor

        If cesta And &H2000000000 Then
            LineShape19.BorderColor = LineShape23.BorderColor
            LineShape22.BorderColor = PrazdnaS
        Else
            LineShape19.BorderColor = PrazdnaS
            LineShape22.BorderColor = LineShape23.BorderColor
        End If

        ' These inlet lines depend on Weight, not on cesta: Weight(0) above 0.5 or Weight(1) above
        ' 0.1 colours its line Voda.
        far = Prazdna
        If Weight(0) > 0.5 Then far = Voda
        LineShape64.BorderColor = far
        ' Not cesta inverts every bit, so picVB1's &H10000000000 bit is read the opposite way from
        ' picVB2's bit below.
        KresliKohutAV(Not cesta, &H10000000000, picVB1, LineShape65, far, True)

        far = Prazdna
        If Weight(1) > 0.1 Then far = Voda
        LineShape14.BorderColor = far
        KresliKohutAV(cesta, &H20000000000, picVB2, LineShape63, far, True)

        ' Bit &H40000000000 shows image 11 when set and image 12 when clear.
        If cesta And &H40000000000 Then
            picDole2.Image = ImageList1.Images(11)
        Else
            picDole2.Image = ImageList1.Images(12)
        End If

    End Sub


End Class
End Namespace
