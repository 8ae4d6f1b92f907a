' ControlComponent3F300: the timer exchange, the host's calls and the operator's actions, through the control's own
' MakeExtCom and handlers, on a socat line (SerialLine) where the test plays the rig.
Public Class ControlComponent3F300Tests

    ' The control on a shown form (Load runs), its port on the line as COM9 in the line's folder.
    Private Function Start(line As SerialLine) As ControlComponent3F300.UserControl1
        IO.Directory.SetCurrentDirectory(line.Folder)
        Dim c As New ControlComponent3F300.UserControl1()
        Dim f As New Form
        f.Controls.Add(c)
        f.Show()
        line.Port = c.SerialPort1
        Dim rv(15, 1) As UInteger, t(7, 4) As Single
        For i As Integer = 0 To 15 : rv(i, 1) = 1000 : Next
        For i As Integer = 0 To 7 : t(i, 1) = 0.1 : Next
        c.SendCalibData(rv, New Byte() {1, 2, 3, 4}, 9, t, New Single() {1, 1, 1, 1, 1, 1}, New UInteger() {50, 50, 50, 50}, New UInteger() {100, 3000})
        c.SendCommand(0, 0, 0, 0, 0, 0, New Single(6) {}, 0, 0, 0)   ' route 0 (the globals outlive a control)
        Return c
    End Function

    ' One tick: the request the control sends, after the rig's previous reply (if any) was taken.
    Private Function Tick(c As ControlComponent3F300.UserControl1, line As SerialLine) As Byte()
        c.MakeExtCom(True)
        Return line.Receive(46)
    End Function

    ' A status reply's data (frame bytes 4..226): status running on meter 0, temperature 0 raw 250, pressure 0
    ' 2.5 (reversed float), weight 0 12.5, meter 1 pulses 1234, time 10000 ticks.
    Private Function StatusData() As Byte()
        Dim d(222) As Byte
        d(5 - 4) = 1 : d(9 - 4) = 2
        d(37 - 4) = 250
        Dim p As Byte() = BitConverter.GetBytes(2.5F), w As Byte() = BitConverter.GetBytes(12.5F)
        For i As Integer = 0 To 3 : d(53 - 4 + i) = p(3 - i) : d(61 - 4 + i) = w(3 - i) : Next
        Global.Rig.Framing.PutLE(d, 107 - 4, 1234, 2)
        Global.Rig.Framing.PutLE(d, 211 - 4, 10000, 2)
        Return d
    End Function

    <Fact>
    Public Sub TimerExchange_ShowsTheStatusReply()
        Using line As New SerialLine()
            Dim c = Start(line)
            Dim req As Byte() = Tick(c, line)
            Assert.Equal(1, CInt(req(8)))   ' Load's PosliKohut: the route goes out
            line.Reply(&H20, StatusData())
            Tick(c, line)
            Assert.Equal(&H200000001UL, c.StatusP)
            Assert.Equal(1234UI, c.wMeterPuls(1))
            Assert.Equal(2.0F, c.Ttime)
            Assert.Equal(2.5F, c.pressure(0))
            Assert.Equal(12.5F, c.Weight(0))
            Assert.Equal(25.0F, c.temperature(0), 3)
        End Using
    End Sub

    <Fact>
    Public Sub HostCalls_GoOutInTheRequest()
        Using line As New SerialLine()
            Dim c = Start(line)
            Tick(c, line)
            c.SendCommand(1, 3, 2, 70000, 4, 0, New Single() {50, 0, 0, 0, 0, 0, 0}, 7, 0, 0)
            c.ValveMove(2, 1, New Single() {-0.8F, 0}, 0)
            Dim req As Byte() = Tick(c, line)
            Assert.Equal(New Byte() {1, 2 Or &H10, 70000 And 255, (70000 >> 8) And 255, 1}, New Byte() {req(1), req(3), req(4), req(5), req(6)})
            Assert.Equal(New Byte() {1, 2, 0, 0, 0, &H80, 0, 1}, req.Skip(8).Take(8).ToArray())   ' flag 1, route 2, send bit 39, pump 1
            Assert.Equal(CByte(2 Or 8 Or 128), req(29))   ' RV2 step, negative
            Assert.Equal(CByte(16), req(30))
            Assert.Equal(CByte(7), req(37))
            c.SendCommand(2, 0, 0, 0, 0, 0, New Single() {50, 0, 0, 0, 0, 0, 0}, 0, 0, 159)
            req = Tick(c, line)
            Assert.Equal(New Byte() {2, 159}, New Byte() {req(1), req(3)})
            c.ValveMove(5, 1, New Single() {0.8F, 0}, 0)
            Assert.Equal(CByte(5 Or 8), Tick(c, line)(29))   ' RV5 goes out as valve 5
        End Using
    End Sub

    <Fact>
    Public Sub AnalogAndScopeRequests_FillDivAndScopeSamples()
        Using line As New SerialLine()
            Dim c = Start(line)
            Tick(c, line)
            c.SendCommand(4, 0, 0, 0, 0, 0, New Single(6) {}, 0, 0, 0)
            Assert.Equal(4, CInt(Tick(c, line)(1)))
            line.Reply(&H20, StatusData())   ' not the awaited 'K': ignored, asked again
            Assert.Equal(4, CInt(Tick(c, line)(1)))
            Assert.Equal(0UL, c.StatusP)
            Dim k(249) As Byte
            k(0) = 50 : k(1) = 3   ' DIV2
            For i As Integer = 2 To 249 : k(i) = CByte(Math.Min(255, i)) : Next
            line.Reply(AscW("K"c), k)
            Assert.Equal(0, CInt(Tick(c, line)(1)))
            Assert.Equal(50UI, c.divTime(0))
            Assert.Equal(100.0F * 4 * 12 / 1000, c.DIVSamples(10, 1), 3)
            c.SendCommand(7, 0, 0, 0, 0, 0, New Single(6) {}, 0, 0, 0)
            Assert.Equal(7, CInt(Tick(c, line)(1)))
            Dim s(1283) As Byte
            s(0) = 8 : s(4) = &H82 : s(5) = 3 : s(8) = 2 : s(9) = 1 : s(12) = 2 : s(13) = 9   ' the third record lies past the byte count
            line.Reply(AscW("S"c), s)
            Tick(c, line)
            Assert.Equal(600, c.ScopeSamples(2, 1, 1))
            Assert.Equal(200, c.ScopeSamples(2, 0, 2))
            Assert.Equal(2, c.ScopeSamples(2, 0, 0))
        End Using
    End Sub

    <Fact>
    Public Sub ExtremesRequest_FillsVyslExt()
        Using line As New SerialLine()
            Dim c = Start(line)
            Tick(c, line)
            c.SendCommand(6, 0, 0, 0, 0, 0, New Single(6) {}, 0, 0, 0)
            Assert.Equal(6, CInt(Tick(c, line)(1)))
            Dim d(199) As Byte
            d(12) = 44 : Global.Rig.Framing.PutLE(d, 14, 770, 2)   ' channel 3: lowest 44, highest 770
            line.Reply(AscW("E"c), d)
            Tick(c, line)
            Assert.Equal(New Single() {44, 770}, New Single() {c.VyslExt(3, 0), c.VyslExt(3, 1)})
        End Using
    End Sub

    <Fact>
    Public Sub BadSumOrStartByte_ReplyIsNotTaken()
        Using line As New SerialLine()
            Dim c = Start(line)
            Tick(c, line)
            line.Reply(&H20, StatusData(), badSum:=True)
            Tick(c, line)
            Assert.Equal(0UL, c.StatusP)
            Dim f As Byte() = Global.Rig.Framing.Frame(&H20, StatusData())
            f(0) = &H11   ' the start byte (outside the sum) wrong, the address right
            line.Reply(f)
            Tick(c, line)
            Assert.Equal(0UL, c.StatusP)
        End Using
    End Sub

    <Fact>
    Public Sub OperatorTaps_ReachTheRig()
        Using line As New SerialLine()
            Dim c = Start(line)
            Tick(c, line)
            line.Reply(&H20, New Byte(222) {})
            Press(c, "picK12")                                 ' K12, joined by its Handles clause: bit 11
            Press(c, "picCe1")                                 ' pump 1
            Press(c, "GaugeIndicatorP1", MouseButtons.Right)   ' +5 %
            Press(c, "GaugeIndicatorP2", MouseButtons.Left)    ' -5 % at 0 stays 0
            Press(c, "picEtal3")                               ' etalon 3, joined by its Handles clause
            Dim req As Byte() = Tick(c, line)
            Assert.Equal(New Byte() {1, 2, &HFF, &HFF, &HF, 1}, New Byte() {req(1), req(3), req(4), req(5), req(6), req(8)})
            Assert.Equal(&H1008000000800UL, Global.Rig.Framing.ReadLE(req, 9, 7))
            Assert.Equal(New Byte() {&H3, &H33, 0, 0}, req.Skip(17).Take(4).ToArray())   ' 5 % = 819
            Press(c, "Button11")                               ' flap test DIV2: measure on etalon 3 with method 1
            req = Tick(c, line)
            Assert.Equal(New Byte() {1, 2 Or 8}, New Byte() {req(1), req(3)})
            Assert.True(c.Button11.Enabled)
            c.TextBox1.Text = "-1"                             ' no port number: the handler's own error box
            Assert.Equal("Error ", PressForMessage(c, "Button13"))
        End Using
    End Sub

    <Fact>
    Public Sub GraphDraw_OpensOneGraphWindow()
        Using line As New SerialLine()
            Dim c = Start(line)
            c.graphDraw()
            c.graphDraw()
            Assert.Equal(1, Application.OpenForms.OfType(Of ControlComponent_Bravotia2014.Form1)().Count())
            For Each f As Form In Application.OpenForms.OfType(Of ControlComponent_Bravotia2014.Form1)().ToList() : f.Close() : Next
        End Using
    End Sub
End Class
