' ControlCom2panel (001) on a form (so its Load runs) on one end of a SerialLine; the test plays the rig on the other.
' ExternalCom keeps its timer off: each Tick is one MakeExtCom, as the timer would run it.
Public Class ControlCom2panelTests

    ''' <summary>
    ''' Sets up a fresh panel for each test. The Module1 fields are reset first because module
    ''' fields are shared by every control in the test process, so values left by an earlier test
    ''' would otherwise leak into the next one.
    ''' </summary>
    Private Shared Function Panel(line As SerialLine) As ControlCom2VB.ControlCom2panel
        ControlCom2VB.Module1.Kohuty = 0 : ControlCom2VB.Module1.PrehodKl = 0 : ControlCom2VB.Module1.PrehodEt = 0 : ControlCom2VB.Module1.Stat4 = 0 : ControlCom2VB.Module1.PoslatAMeret = 0 : ControlCom2VB.Module1.PosliKohut = False
        Dim c As New ControlCom2VB.ControlCom2panel With {.ExternalCom = True}
        Dim f As New Form
        f.Controls.Add(c)
        f.Show()
        ' When a line is given, the control's own port is pointed at the line's pty and handed to
        ' the SerialLine, so the test and the control talk over one real port. Tests that pass
        ' Nothing only check state that needs no serial traffic.
        If line IsNot Nothing Then c.SerialPort1.PortName = line.PortPath : line.Port = c.SerialPort1
        Return c
    End Function

    ' One tick: the control takes in what came and sends its next request, which the rig receives.
    Private Shared Function Tick(c As ControlCom2VB.ControlCom2panel, line As SerialLine) As Byte()
        ' A request frame's length byte is 27, and Frame gives len + 5 bytes in all (STX, address,
        ' len, the sum's two bytes). So a request is 27 + 5 = 32 bytes, which is why Receive asks
        ' for 32.
        c.MakeExtCom(True)
        Return line.Receive(32)
    End Function

    ' A status reply's data; frame byte i is d(i - 4).
    Private Shared Function Status(Optional vystupy As Long = 0) As Byte()
        ' 160 data bytes, so Frame builds a 166-byte reply whose length byte is 161. Each offset
        ' below is written as its frame byte minus 4.
        Dim d(159) As Byte
        Rig.Framing.PutLE(d, 5 - 4, &H101, 4)        ' measurement on, meter 1
        d(9 - 4) = 2                                 ' Stat4: pressures valid
        Rig.Framing.PutLE(d, 10 - 4, vystupy, 4)
        Rig.Framing.PutLE(d, 35 - 4, 256, 2) : Rig.Framing.PutLE(d, 33 - 4, 128, 2)   ' analogs 0-3
        Rig.Framing.PutLE(d, 31 - 4, 64, 2) : Rig.Framing.PutLE(d, 29 - 4, 32, 2)
        Rig.Framing.PutLE(d, 37 - 4, 20000, 2)       ' temperature 0
        ' GetBytes uses the machine's byte order (little-endian on usual hosts), so reversing it
        ' gives the big-endian float that the status carries.
        Dim p() As Byte = BitConverter.GetBytes(101.5F)
        Array.Reverse(p) : p.CopyTo(d, 53 - 4)       ' pressure 0, big-endian float
        Rig.Framing.PutLE(d, 69 - 4, 7200, 3)        ' reference pulses
        Rig.Framing.PutLE(d, 144 - 4, 2, 2) : Rig.Framing.PutLE(d, 147 - 4, 10000, 2) : Rig.Framing.PutLE(d, 149 - 4, 2000, 2)
        Return d
    End Function

    ''' <summary>
    ''' Calls Control's protected On&lt;Event&gt; method through reflection, so the control's own
    ''' handlers run just as for a real click or mouse press. Each name used here has a single
    ''' overload on Control, so looking it up by name alone is unambiguous.
    ''' </summary>
    Private Shared Sub Raise(ctl As Control, name As String, e As EventArgs)
        GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ctl, {e})
    End Sub

    Private Shared Sub Click(ctl As Control)
        Raise(ctl, "OnClick", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub TimerExchange_SendsAPoll_AndShowsTheStatusReply()
        Using line As New SerialLine()
            Dim c = Panel(line)
            Dim req = Tick(c, line)
            ' The first tick has no reply to take in yet, so it sends a plain poll: address byte
            ' 0, length 27.
            Assert.Equal(New Byte() {Rig.Framing.STX, 0, 27}, req.Take(3).ToArray())
            Assert.True(Rig.Framing.SumOk(req))
            ' Type &H20 is the status reply, answering the poll just received.
            line.Reply(&H20, Status())
            req = Tick(c, line)
            Assert.Equal(Drawing.Color.GreenYellow, c.lblIndikComR.BackColor)
            Assert.Equal("Stat: 200000101", c.Label6.Text)
            ' Frame bytes 5..8 hold 01 01 00 00 and byte 9 holds 2. Read little-endian over bytes
            ' 5..9 that gives &H02_0000_0101 = &H200000101, which also appears in Label6 as hex.
            Assert.Equal(&H200000101UL, c.StatusP)
            Assert.Equal(50.0F, c.GaugeIndicator1.Value)
            Assert.Equal("20.00 °C", c.lblT0.Text)
            Assert.Equal("101.50 kPa", c.Label47.Text)
            Assert.Equal("1.00000 kHz (1.000 L )", c.Label25.Text)
            Assert.Equal("0.5000m3/h", c.Label24.Text)
            Assert.Equal(" 2", c.Label14.Text)
            Assert.Equal(222, req(14))   ' HesloC from analogs 256, 128, 64, 32
        End Using
    End Sub

    <Fact>
    Public Sub Reply_WithABadSumOrStartByte_IsRejected()
        Using line As New SerialLine()
            Dim c = Panel(line)
            Tick(c, line)
            ' With the sum spoiled, the indicator stays Cyan instead of the GreenYellow of a good
            ' reply, and StatusP stays 0.
            line.Reply(&H20, Status(), badSum:=True)
            Tick(c, line)
            Assert.Equal(Drawing.Color.Cyan, c.lblIndikComR.BackColor)
            Assert.Equal(0UL, c.StatusP)
            Dim f As Byte() = Rig.Framing.Frame(&H20, Status())
            ' SumOk covers bytes 1..n-3, so this frame's sum is still valid. Only a check on byte
            ' 0 itself can reject it.
            f(0) = &H11   ' the start byte (outside the sum) wrong, the address right
            line.Reply(f)
            Tick(c, line)
            Assert.Equal(0UL, c.StatusP)
        End Using
    End Sub

    <Fact>
    Public Sub SendCommand_StartAndStop_GoOutWithTheirCodeAndParameters()
        Using line As New SerialLine()
            Dim c = Panel(line)
            ' 10000 = &H2710 goes out little-endian in bytes 4 and 5 as &H10, &H27. The route
            ' &H10041 fills bytes 9..12 as 41 00 01 00. Byte 1 carries the command code, 1.
            c.SendCommand(1, 3, &H10041UL, 10000, 1, 5, 10, 15, 0, 0)
            Assert.True(c.RectangleShape1.Visible)
            Dim req = Tick(c, line)
            Assert.Equal(New Byte() {1, 27, &HA, &H10, &H27, 0, 0, 1, &H41, 0, 1, 0, &H80}, req.Skip(1).Take(13).ToArray())
            Assert.Equal(New Byte() {6, &H66}, req.Skip(15).Take(2).ToArray())   ' FMFreq 10 -> 1638, high byte first
            Assert.Equal(15, req(25))
            Assert.Equal(5, req(27))
            ' The stop code &H9F, the last argument, travels in request byte 3. A stop also hides
            ' RectangleShape1 again.
            c.SendCommand(2, 0, &H10041UL, 0, 0, 0, 0, 0, 0, &H9F)
            Assert.False(c.RectangleShape1.Visible)
            req = Tick(c, line)
            Assert.Equal(New Byte() {2, 27, &H9F}, req.Skip(1).Take(3).ToArray())
            c.SendCommand(8, 0, 0, 0, 0, 0, 0, 0, 0, 0)
            Assert.Equal(8, Tick(c, line)(1))
        End Using
    End Sub

    <Fact>
    Public Sub SendCommand_KESRequests_GoOutAndTheirRepliesAreTakenIn()
        Using line As New SerialLine()
            Dim c = Panel(line)
            Dim k(248) As Byte
            k(0) = 7 : k(4) = 64                        ' divTime 7; first sample (frame byte 8) 64 -> 4*64 of 0..512
            Dim e(198) As Byte
            Rig.Framing.PutLE(e, 11 - 4, 1234, 3)       ' ExternalResults(0, 1)
            Dim s(1282) As Byte
            Rig.Framing.PutLE(s, 4 - 4, 1, 2) : s(4) = 1 : Rig.Framing.PutLE(s, 9 - 4, 5, 3)   ' one record: meter 1, rising edge at 5
            ' Each tuple holds a request code, the reply type the rig answers with, and that
            ' reply's data. The test sends the request, answers it, then checks the next tick is a
            ' plain poll.
            For Each r In {(4, "K"c, k), (6, "E"c, e), (7, "S"c, s)}
                c.SendCommand(CUInt(r.Item1), 0, 0, 0, 0, 0, 0, 0, 0, 0)
                Assert.Equal(CByte(r.Item1), Tick(c, line)(1))
                line.Reply(AscW(r.Item2), r.Item3)
                Assert.Equal(0, Tick(c, line)(1))   ' taken in: no repeat of the request
            Next
            Assert.Equal(7UI, c.divTime)
            ' The sample 64 times 4 is 256, and 256 of the 0..512 range is 50 %.
            Assert.Equal(50.0F, c.DIVSamples(0, 0))
            Assert.Equal(1234.0F, c.ExternalResults(0, 1))
            Assert.Equal(1000, c.ScopeSamples(1, 0, 1))
        End Using
    End Sub

    <Fact>
    Public Sub ScopeReply_FromTheRig_CountsItsRecordsButNotItsSum()
        Using line As New SerialLine()
            Dim c = Panel(line)
            c.SendCommand(7, 0, 0, 0, 0, 0, 0, 0, 0, 0)
            ' Rig.ControlCom2panel, the rig stub's class for this control, builds the scope reply
            ' from the control's own request. Reply then sends that whole frame unchanged.
            line.Reply(New Rig.ControlCom2panel().Answer(Tick(c, line)))   ' 319 records, 80 of meter 0
            Tick(c, line)
            Assert.Equal(80, c.ScopeSamples(0, 0, 0))
        End Using
    End Sub

    <Fact>
    Public Sub Status_WithAnAnalogBelowItsCalibratedZero_ClampsIt_AndParsesTheRest()
        Using line As New SerialLine()
            Dim c = Panel(line)
            ' The raw analog 0 is 256, below this zero of 300, so the expected Analogy(0) is 0
            ' rather than negative. The pressure in the same reply must still be parsed.
            c.irVCalib(0, 0) = 300                      ' analog 0 comes as 256
            Tick(c, line)
            line.Reply(&H20, Status())
            Tick(c, line)
            Assert.Equal(0.0F, c.Analogy(0))
            Assert.Equal("101.50 kPa", c.Label47.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SendCalibData_SetsThePortAndSendsTheMeterAddresses()
        Using line As New SerialLine()
            Dim c = Panel(line)
            Dim rv(15, 1) As UInteger, t(7, 4) As Single
            c.SendCalibData(rv, New Byte() {1, 2, 3, 4, 5}, 3, t, New Single() {1, 1, 1, 1, 1, 1}, New UInteger() {0, 250}, New UInteger() {100, 3000})
            ' SendCalibData switches the port to COM<port>. The next line points it back at the
            ' pty so the request still reaches the test.
            Assert.Equal("COM3", c.SerialPort1.PortName)
            c.SerialPort1.PortName = line.PortPath
            Dim req = Tick(c, line)
            ' After byte 8, request bytes 9..12 carry the first four meter addresses given, 1..4.
            Assert.Equal(New Byte() {2, 1, 2, 3, 4}, req.Skip(8).Take(5).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub ValveMove_Modes1To4_GoOutInTheValveBytes()
        Using line As New SerialLine()
            Dim c = Panel(line)
            c.ValveMove(4, 1, {-0.8F})
            Assert.Equal(New Byte() {&H8B, 16, 0, 0, 0, 0}, Tick(c, line).Skip(17).Take(6).ToArray())
            c.ValveMove(1, 2, {38, 42})
            Assert.Equal(New Byte() {&H21, 195, 0, 215, 0, 0}, Tick(c, line).Skip(17).Take(6).ToArray())
            c.ValveMove(1, 3, {90, 110})
            ' The values go out little-endian: 04 9C is 1180 and 05 A2 is 1442.
            Assert.Equal(New Byte() {&H11, &H9C, 4, &HA2, 5, 0}, Tick(c, line).Skip(17).Take(6).ToArray())
            c.ValveMove(0, 4, {})
            Assert.Equal(New Byte() {&H31, 0, 0, 0, 0, &H20}, Tick(c, line).Skip(17).Take(6).ToArray())
        End Using
    End Sub

    ''' <summary>
    ''' The expected values show the clamping. In mode 2, -5 becomes 0 and 120 becomes 100. In mode
    ''' 3, 500 becomes 0.5 but 3000 becomes 2.2. In mode 1, 0.03 becomes 1 and -0.5 becomes -10. All
    ''' are compared to 3 decimals.
    ''' </summary>
    <Theory>
    <InlineData(2, -5, 120, 0, 100)>
    <InlineData(2, 50, 40, 50, 52)>
    <InlineData(3, 500, 3000, 0.5, 2.2)>
    <InlineData(3, 2400, 1000, 2.4, 2.64)>
    <InlineData(1, 0.03, 0, 1, 0)>
    <InlineData(1, -0.5, 0, -10, 0)>
    Public Sub ValveMove_ClampsItsValues(mode As Byte, a As Single, b As Single, first As Single, second As Single)
        Dim c = Panel(Nothing)
        c.ValveMove(1, mode, {a, b})
        Assert.Equal(first, c.ZCasPohybu(0), 3)
        Assert.Equal(second, c.ZCasPohybu(1), 3)
    End Sub

    <Fact>
    Public Sub RouteBits_ColourThePipesFromThePumps()
        Dim c = Panel(Nothing)
        c.SendCommand(0, 0, &H10000UL Or 1 Or &H10 Or &H4000, 0, 0, 0, 0, 0, 0, 0)   ' pump 1, K1, K5, flap A
        Assert.Equal(c.Voda, c.LineShape6.BorderColor)
        Assert.Equal(c.Voda, c.LineShape7.BorderColor)
        Assert.Equal(c.PrazdnaT, c.LineShape8.BorderColor)
        Assert.Equal(c.Prazdna, c.LineShape17.BorderColor)   ' K2 closed
        ' Only bit &H10000 is dropped, and pipe 6 goes back to the empty colour. So the pipe
        ' colours follow the pump bit, not only the valve bits.
        c.SendCommand(0, 0, 1UL Or &H10 Or &H4000, 0, 0, 0, 0, 0, 0, 0)               ' pump off
        Assert.Equal(c.Prazdna, c.LineShape6.BorderColor)
    End Sub

    <Fact>
    Public Sub ValvePumpAndEtalonClicks_ToggleTheirBits_AndGoOut()
        Using line As New SerialLine()
            Dim c = Panel(line)
            Click(c.picK2) : Click(c.picCe1) : Click(c.picK14)
            Assert.Equal(New Byte() {1, 2, 0, &H21, 0, &H80}, Tick(c, line).Skip(8).Take(6).ToArray())
            ' A second click on K2 clears the bit the first set, so request byte 9 falls from 2 to
            ' 0 while the pump and etalon bytes stay.
            Click(c.picK2)
            Assert.Equal(New Byte() {1, 0, 0, &H21, 0, &H80}, Tick(c, line).Skip(8).Take(6).ToArray())
            Click(c.picEt3)
            Assert.True(c.Label49.Visible)
            Assert.Equal(New Byte() {1, 27, 2, &HFF, &HFF, &HF}, Tick(c, line).Skip(1).Take(6).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub FlapButtonsAndRegulatingValveClicks_GoOut()
        Using line As New SerialLine()
            Dim c = Panel(line)
            Click(c.Button10)
            Assert.False(c.Button10.Enabled)
            ' Button10 stays disabled only until the next exchange sends its request. By the
            ' assertion after the tick it is enabled again.
            Assert.Equal(New Byte() {1, 27, &HA}, Tick(c, line).Skip(1).Take(3).ToArray())   ' start at meter 3
            Assert.True(c.Button10.Enabled)
            Click(c.Button11)
            Assert.Equal(New Byte() {1, 27, 8}, Tick(c, line).Skip(1).Take(3).ToArray())     ' start at meter 1
            ' With flap A reported open (&H4000 in the outputs), the same Button10 now sends a
            ' stop (2, &HF) instead of a start. Its action depends on the last status taken in.
            line.Reply(&H20, Status(&H4000))                                                   ' flap A open
            Tick(c, line)
            Click(c.Button10)
            Assert.Equal(New Byte() {2, 27, &HF}, Tick(c, line).Skip(1).Take(3).ToArray())   ' stop
            ' The left and right buttons step the regulating valves in opposite directions. Each
            ' click's request byte 17 differs (&H89 for RV1 left, &HC for RV5 right), and the step
            ' 16 follows in byte 18.
            Raise(c.picRV1, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
            Assert.Equal(New Byte() {&H89, 16}, Tick(c, line).Skip(17).Take(2).ToArray())
            Raise(c.picRV5, "OnMouseClick", New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
            Assert.Equal(New Byte() {&HC, 16}, Tick(c, line).Skip(17).Take(2).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub TestPanel_ShowsItsGroups_TakesAWeight_ChangesPortAndAddresses()
        Using line As New SerialLine()
            Dim c = Panel(line)
            c.CheckBox3.Checked = True
            Assert.True(c.GroupBox1.Visible And c.GroupBox2.Visible And c.ListBox1.Visible And c.ListBox2.Visible)
            c.TextBox2.Text = "12.5"
            ' One entry of TextBox2 sets both weights.
            Assert.Equal({12.5F, 12.5F}, c.Weight)
            Click(c.Button13)
            Assert.Equal(New Byte() {2, &H10, &HF, &H12, &H11}, Tick(c, line).Skip(8).Take(5).ToArray())
            Assert.Equal("12.500kg", c.lblVaha1.Text)
            c.GaugeIndicator1.Value = 10
            ' A left mouse-down on the gauge lowers its value by one, from 10 to 9.
            Raise(c.GaugeIndicator1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
            Assert.Equal(9.0F, c.GaugeIndicator1.Value)
            c.TextBox1.Text = "7"
            ' Button12 takes the port number from TextBox1 and builds the port name COM7 from it.
            Click(c.Button12)
            Assert.Equal("COM7", c.SerialPort1.PortName)
        End Using
    End Sub
End Class
