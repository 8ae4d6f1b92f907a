' ControlComponent_Bravotia2014 (003): its jobs through its own code, the test playing the rig on a SerialLine.
Public Class ControlComponent_Bravotia2014Tests

    ' The panel on a shown form (Load has run); its timer is stopped so the test drives MakeExtCom itself.
    Private Shared Function Panel(line As SerialLine) As ControlComponent_Bravotia2014.UserControl1
        ' Show runs the control's Load, which the later status checks rely on. Panel(Nothing)
        ' gives a control with no port, for tests that only read state the calls set themselves.
        Dim f As New Form, c As New ControlComponent_Bravotia2014.UserControl1
        f.Controls.Add(c)
        f.Show()
        c.Timer1.Enabled = False
        ' DajSwitch and the Module1 fields are reset by hand. Module1 members are shared, so
        ' values left by an earlier test in the same process would otherwise carry over.
        c.DajSwitch = 0
        ControlComponent_Bravotia2014.Module1.PrehodKl = 0
        ControlComponent_Bravotia2014.Module1.PrehodEt = 0
        If line IsNot Nothing Then
            ' The port name points at the line's pty path, then the line takes the port, so Reply
            ' and Receive act on what the control reads and writes.
            c.SerialPort1.PortName = line.PortPath
            ControlComponent_Bravotia2014.Module1.CisloPortu = 9
            line.Port = c.SerialPort1
        End If
        Return c
    End Function

    ' One timer tick: the rig's reply (if any) reaches the port, MakeExtCom reads it and sends the next request.
    Private Shared Function Tick(c As ControlComponent_Bravotia2014.UserControl1, line As SerialLine, rx As Byte()) As Byte()
        ' Reply comes first so the frame is already waiting when MakeExtCom reads. The request the
        ' control then writes is read back as 41 bytes, the length every index below assumes.
        line.Reply(rx)
        c.MakeExtCom(True)
        Return line.Receive(41)
    End Function

    Private Shared Function Status(Optional bit8 As Boolean = True) As Byte()
        Dim d(243) As Byte
        ' Read little-endian from bytes 1-5: 3 + 1*256 + 2*2^32 gives &H200000103. With bit8 False
        ' it is &H200000003.
        d(1) = 3 : d(2) = If(bit8, 1, 0) : d(5) = 2      ' status &H103 (etalon 3 measuring), Stat4 bit 1
        d(64) = 200                                      ' T0 raw 200 -> 0.2 degC with Load's AAA
        Rig.Framing.PutLE(d, 32 + 2 * 13, 256, 2)        ' analog 13 = 256 of 0..512 -> balance 1 at 50 %
        d(96) = 100                                      ' etalon pulses
        Rig.Framing.PutLE(d, 216, 5000, 2)               ' 5000 ticks -> 1 s
        ' The whole frame is returned, so a caller can change a byte after the sum is made, as
        ' Receive_DropsAFrameWithABadSum does.
        Return Rig.Framing.Frame(&H20, d)
    End Function

    <Fact>
    Public Sub TimerExchange_SendsTheRequestAndShowsTheStatusReply()
        Using line As New SerialLine()
            Dim c = Panel(line)
            ' The route words and pump 1 at 100 % are set before the first tick, so they appear in
            ' that very request.
            c.SendCommand(0, 0, &H5204UL, &H1801UL, New UInteger() {0, 0}, 0, 0, New Single() {100, 0, 0, 0, 0, 0}, 0, 0, 0)
            Dim req As Byte() = Tick(c, line, Nothing)
            Assert.Equal(New Byte() {Rig.Framing.STX, 0, 36}, req.Take(3).ToArray())
            Assert.True(Rig.Framing.SumOk(req))
            Assert.Equal(1, req(10))                     ' route follows
            Assert.Equal(&H5204UL, Rig.Framing.ReadLE(req, 11, 5))
            Assert.Equal(&H1801UL, Rig.Framing.ReadLE(req, 16, 4))
            Assert.Equal(255, req(20))                   ' pump 1 at 100 %
            Tick(c, line, Status())
            ' StatusP keeps all five status bytes, and Label6 shows the same value in hex without
            ' leading zeros.
            Assert.Equal(&H200000103UL, c.StatusP)
            Assert.Equal("Stat: 200000103", c.Label6.Text)
            Assert.Equal(1.0!, c.Ttime)
            Assert.Equal(5000.0!, c.Weight(0))           ' 50 % of Load's 10000 kg range
            Assert.StartsWith("0.20", c.lblT0.Text)
            Assert.True(c.Label57.Visible)               ' etalon 3's flow label
        End Using
    End Sub

    <Fact>
    Public Sub HostCalls_GoOutInTheRequestAndTheirRepliesAreParsed()
        Using line As New SerialLine()
            Dim c = Panel(line)
            Tick(c, line, Nothing)
            ' The method mask 1|4|16|64 is not copied as is: the assertions find it as bits 8, 10h
            ' and 20h of byte 3 beside etalon 3, and as bit 40h of byte 1.
            c.SendCommand(1, 3, 0, 0, New UInteger() {100000, 50000}, 1 Or 4 Or 16 Or 64, 7, New Single() {0, 0, 0, 0, 0, 0}, 15, 1, 0)
            c.ValveMove(2, 2, New Single() {40, 60}, 0)
            Dim req As Byte() = Tick(c, line, Status())
            Assert.Equal(1 Or &H40, CInt(req(1)))        ' start, Ext
            Assert.Equal(3 Or 8 Or &H10 Or &H20, CInt(req(3)))
            Assert.Equal(100000UL, Rig.Framing.ReadLE(req, 4, 3))
            Assert.Equal(50000UL, Rig.Framing.ReadLE(req, 7, 3))
            ' Worked: 40 % of 512 is 204.8, sent as 205 (CD 00); 60 % is 307.2, sent as 307 =
            ' 1*256 + 51. Valve 2 and mode byte 32 come first.
            Assert.Equal(New Byte() {2, 32, 205, 0, 51, 1}, req.Skip(25).Take(6).ToArray())   ' RV2 band 40..60 % of 0..512
            ' SendCommand's ninth, seventh and tenth arguments (15, 7, 1) land here as two 2-byte
            ' fields and one byte.
            Assert.Equal(New Byte() {15, 0, 7, 0, 1}, req.Skip(32).Take(5).ToArray())
            c.SendCommand(2, 0, 0, 0, New UInteger() {0, 0}, 0, 0, New Single() {0, 0, 0, 0, 0, 0}, 0, 0, &H9F)
            req = Tick(c, line, Status())
            ' Here byte 3 carries SendCommand's last argument instead of etalon and method bits.
            Assert.Equal(New Byte() {2, 36, &H9F}, req.Skip(1).Take(3).ToArray())

            c.SendCommand(9, 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, 0)
            Assert.Equal(9, Tick(c, line, Status())(1))
            Dim counters(351) As Byte
            ' Four-byte counters: offset 32 lands in SwitchCounter(0) and offset 96 in
            ' SwitchCounter(8).
            counters(4 * 8) = 7 : counters(4 * 24) = 9
            Tick(c, line, Rig.Framing.Frame(Asc("D"), counters))
            Assert.Equal(7UI, c.SwitchCounter(0))
            Assert.Equal(9UI, c.SwitchCounter(8))

            c.SendCommand(4, 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, 0)
            Assert.Equal(4, Tick(c, line, Status())(1))
            Tick(c, line, Status())                      ' a status while the DIV block is awaited is dropped
            ' DajAn 2 marks the DIV block as still awaited. It returns to 0 only once the 'K'
            ' frame is parsed.
            Assert.Equal(2UI, c.DajAn)
            Dim k(248) As Byte
            k(0) = 120 : k(1) = 4                        ' 120 ms, code 4 = DIV3
            For i As Integer = 2 To 248
                k(i) = 128
            Next
            Tick(c, line, Rig.Framing.Frame(Asc("K"), k))
            Assert.Equal(0UI, c.DajAn)
            ' Code 4 selects DIV3, whose index is 2 in mKl, DivTimeA and DivSamplesA.
            Assert.Equal(2UI, ControlComponent_Bravotia2014.Module1.mKl)
            Assert.Equal(120UI, ControlComponent_Bravotia2014.Module1.DivTimeA(2))
            ' Worked: each sample byte 128 is scaled by 4 to 512 and taken against 503 as full
            ' scale, giving 100*512/503 = 101.8 %, with no cap at 100 %.
            Assert.Equal(100.0! * 512 / 503, ControlComponent_Bravotia2014.Module1.DivSamplesA(244, 2))
        End Using
    End Sub

    <Fact>
    Public Sub OperatorClicks_ToggleBitsAndGoOutInTheNextRequest()
        Using line As New SerialLine()
            Dim c = Panel(line)
            ' OnClick is protected, so reflection calls it. That raises Click and runs whatever
            ' the Handles clauses attach, as a real click would.
            Dim click = Sub(p As Control) GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p, {EventArgs.Empty})
            ' The valve words live in Module1 and are shared across tests, so they are cleared
            ' before the toggles are checked.
            ControlComponent_Bravotia2014.Module1.Kohuty = 0 : ControlComponent_Bravotia2014.Module1.KohutyH = 0
            click(c.picK1)
            click(c.picCe1)
            Dim req As Byte() = Tick(c, line, Nothing)
            Assert.Equal(1, req(10))
            ' picK1 set bit 0 of the low route word, and picCe1 set bit 0 of the high word.
            Assert.Equal(1UL, Rig.Framing.ReadLE(req, 11, 5))
            Assert.Equal(1UL, Rig.Framing.ReadLE(req, 16, 4))
            click(c.Button10)                            ' flap Kl1 closed: start on DIV1
            ' Button10 stays disabled until the next tick sends its request and enables it again.
            Assert.False(c.Button10.Enabled)
            req = Tick(c, line, Status())
            Assert.Equal(New Byte() {1, 36, 1 Or 8}, req.Skip(1).Take(3).ToArray())
            Assert.True(c.Button10.Enabled)
            click(c.picEtal3)
            Assert.Equal(3, Tick(c, line, Status())(3) And 7)
            c.TextBox8.Text = "-5"                       ' a negative filter time goes out as 0
            ' Button18 takes the text box, then Button4 starts. Bytes 34-35 carry the same field
            ' that SendCommand's seventh argument filled earlier.
            click(c.Button18)
            click(c.Button4)
            req = Tick(c, line, Status())
            Assert.Equal(New Byte() {1, 0, 0}, {CByte(req(1) And 1), req(34), req(35)})
            c.TextBox1.Text = "-1"                       ' no port number: the handler's own error box
            Assert.Equal("Error ", PressForMessage(c, "Button13"))
        End Using
    End Sub

    <Fact>
    Public Sub KresliCestu_OpenValvePassesItsInputColour_ValvesFrom40AreBitsOfTheHighWord()
        Dim c = Panel(Nothing)
        ' The lambda sets only the two route words, so each call redraws the pipes from them with
        ' everything else zero. No port is needed because SendCommand sets the colours itself.
        Dim route = Sub(lo As ULong, hi As ULong) c.SendCommand(0, 0, lo, hi, New UInteger() {0, 0}, 0, 0, New Single() {0, 0, 0, 0, 0, 0}, 0, 0, 0)
        route(0, (1UL << 0) Or (1UL << 11))              ' pump P1 (40) and VM11 (51)
        Assert.Equal(c.Voda, c.LineShape76.BorderColor)
        Assert.Equal(c.Voda, c.LineShape51.BorderColor)
        Assert.Equal(c.Prazdna, c.LineShape52.BorderColor)   ' VM12 closed
        route(0, 1UL << 11)                              ' pump off: the open valve passes empty
        Assert.Equal(c.Prazdna, c.LineShape51.BorderColor)
        route(1UL, (1UL << 0) Or (1UL << 11))            ' bit 0 of the low word is VZ14, not a pump
        Assert.Equal(c.Voda, c.LineShape85.BorderColor)
    End Sub

    <Fact>
    Public Sub ValveMove_ClampsTheBandAndTheJog()
        Dim c = Panel(Nothing)
        ' A band whose top lies below its bottom is raised to bottom + 2: 10 and 5 give 10 and 12.
        c.ValveMove(1, 2, New Single() {10, 5}, 0)
        Assert.Equal(New Single() {10, 12}, c.ZCasPohybu)
        ' The top is capped at 100: 150 and 150 give 150 and 100.
        c.ValveMove(1, 2, New Single() {150, 150}, 0)
        Assert.Equal(New Single() {150, 100}, c.ZCasPohybu)
        ' Mode 3 takes thousandths: 2100 and 2000 become 2.1 and 2.0, then the top is raised to
        ' 2.1 + 0.1 = 2.2. The last argument, 300, is held to 255 in StabRV.
        c.ValveMove(1, 3, New Single() {2100, 2000}, 300)
        Assert.Equal(New Single() {2.1!, 2.2!}, c.ZCasPohybu)
        Assert.Equal(255UI, c.StabRV)
        ' A jog of -0.03 comes out as -1.0: the sign is kept, the size is not.
        c.ValveMove(1, 1, New Single() {-0.03!, 0}, 0)
        Assert.Equal(-1.0!, c.ZCasPohybu(0))
    End Sub

    <Fact>
    Public Sub Receive_DropsAFrameWithABadSum()
        Using line As New SerialLine()
            Dim c = Panel(line)
            Tick(c, line, Nothing)
            Dim bad As Byte() = Status()
            ' One data byte is changed after the sum was made. No status had been taken before, so
            ' StatusP stays at 0.
            bad(100) += CByte(1)
            Tick(c, line, bad)
            Assert.Equal(0UL, c.StatusP)
        End Using
    End Sub
    <Fact>
    Public Sub TwoBlockRequestsInOneTick_AreServedInTurnThenTheStatusAgain()
        Using line As New SerialLine()
            Dim c = Panel(line)
            ' Both block requests are queued before any tick. The assertions show 6 served first,
            ' then 9 once the 'E' frame arrives, then the plain status request 0 once the 'D'
            ' frame arrives.
            c.SendCommand(9, 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, 0)
            c.SendCommand(6, 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, 0)
            Assert.Equal(6, Tick(c, line, Nothing)(1))
            Assert.Equal(9, Tick(c, line, Rig.Framing.Frame(Asc("E"), New Byte(198) {}))(1))
            Assert.Equal(0, Tick(c, line, Rig.Framing.Frame(Asc("D"), New Byte(351) {}))(1))
            Tick(c, line, Status())
            Assert.Equal(&H200000103UL, c.StatusP)
        End Using
    End Sub

    <Fact>
    Public Sub ExtremesReply_LandsInVyslExt()
        Using line As New SerialLine()
            Dim c = Panel(line)
            c.SendCommand(6, 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, 0)
            Tick(c, line, Nothing)
            Dim e(198) As Byte
            ' Each channel has four bytes, lowest then highest, as 2-byte little-endian values, so
            ' channel 15's highest sits at 15*4 + 2 = 62.
            e(0) = 5 : Rig.Framing.PutLE(e, 62, &H201, 2)  ' channel 0 min 5, channel 15 max &H201
            Tick(c, line, Rig.Framing.Frame(Asc("E"), e))
            Assert.Equal(New Single() {5, &H201}, New Single() {c.VyslExt(0, 0), c.VyslExt(15, 1)})
        End Using
    End Sub

    <Fact>
    Public Sub GraphDrawTwice_OneWindowShowingTheKData()
        Using line As New SerialLine()
            Dim c = Panel(line)
            c.SendCommand(4, 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, 0)
            Tick(c, line, Nothing)
            Dim k(248) As Byte
            k(0) = 120 : k(1) = 4                        ' DIV3, samples 64 of 0..503 -> 50.9 %
            For i As Integer = 2 To 248
                k(i) = 64
            Next
            Tick(c, line, Rig.Framing.Frame(Asc("K"), k))
            c.graphDraw()
            ' The second call must reuse the first window; Single below throws if two are open.
            c.graphDraw()
            ' DoEvents lets the window paint before the screen is sampled.
            Application.DoEvents()
            Dim f = Application.OpenForms.OfType(Of ControlComponent_Bravotia2014.Form1)().Single()
            Dim px As New Drawing.Bitmap(1, 1)           ' the screen at sample 105 of the trace
            ' Worked: x = 42 + 105*796\250 = 42 + 334 = 376, and y = CInt(406 - 3.7*50.9) =
            ' CInt(217.67) = 218, the point where DIV3's trace crosses sample 105.
            Drawing.Graphics.FromImage(px).CopyFromScreen(f.PointToScreen(New Drawing.Point(42 + 105 * 796 \ 250, CInt(406 - 3.7 * 50.9))), Drawing.Point.Empty, px.Size)
            f.Close()
            ' The sampled pixel must match DIV3's legend line colour.
            Assert.Equal(f.linLeg3.BorderColor.ToArgb(), px.GetPixel(0, 0).ToArgb())
        End Using
    End Sub
End Class
