' ControlComponent3Brinetor: Load with kalib.txt, the timer exchange, the host's calls and the operator's actions,
' through the control's own MakeExtCom and handlers, on a socat line (SerialLine) where the test plays the rig.
Public Class ControlComponent3BrinetorTests

    ' The control on a shown form (Load runs) in the line's folder; port > 0: the host's SendCalibData on COM<port>.
    Private Function Start(line As SerialLine, Optional port As Byte = 9) As ControlComponent3Brinetor.UserControl1
        IO.Directory.SetCurrentDirectory(line.Folder)
        Dim c As New ControlComponent3Brinetor.UserControl1()
        Dim f As New Form
        f.Controls.Add(c)
        f.Show()
        line.Port = c.SerialPort1
        If port > 0 Then
            Dim rv(15, 1) As UInteger, t(7, 4) As Single
            For i As Integer = 0 To 15 : rv(i, 1) = 1000 : Next
            c.SendCalibData(rv, New Byte() {1, 2, 3, 4}, port, t, New Single() {1, 1, 1, 1, 1}, New UInteger() {50, 50, 50}, New UInteger() {100, 3000})
        End If
        c.SendCommand(0, 0, 1, 0, 0, 0, New Single(1) {}, 0, 0, 0)   ' route 0 (the globals outlive a control)
        c.SendCommand(0, 0, 0, 0, 0, 0, New Single(1) {}, 0, 0, 0)
        Return c
    End Function

    ' One tick: the 32-byte request the control sends, after it took the rig's previous reply (if any).
    Private Function Tick(c As ControlComponent3Brinetor.UserControl1, line As SerialLine) As Byte()
        c.MakeExtCom(True)
        Return line.Receive(32)
    End Function

    ' The status reply (frame bytes 4..210) and kalib.txt's port 9 (not COM1), calibration and temperature factor.
    <Fact>
    Public Sub LoadWithKalib_TimerExchangeShowsTheStatusReply()
        Using line As New SerialLine()
            IO.File.WriteAllText(IO.Path.Combine(line.Folder, "c:\skus\kalib.txt"),
                "9" & vbCrLf & "100,1100" & String.Concat(Enumerable.Repeat(vbCrLf & "0,1000", 7)) & vbCrLf & "20,20" & vbCrLf & "1,1,3,1,1" &
                String.Concat(Enumerable.Repeat(vbCrLf & "0,0.1,0,0,0", 8)) & vbCrLf & "15,16,17,18" & vbCrLf & "3000,100" & vbCrLf)
            Dim c = Start(line, 0)
            Tick(c, line)
            Dim d(206) As Byte
            d(1) = 1 : d(2) = 1 : d(5) = 2                  ' status: DIV 1 active; Stat4: pressures valid
            d(10) = 8                                       ' outputs: flap Kl2 (bit 35)
            d(34) = 50                                      ' analog 0 below its zero 100: clamps to 0
            Global.Rig.Framing.PutLE(d, 32, 600, 2)         ' analog 1: 60 %
            d(36) = 215                                     ' temperature 0: 21.5 degrees
            Dim p As Byte() = BitConverter.GetBytes(250.0F)
            For i As Integer = 0 To 3 : d(52 + i) = p(3 - i) : Next
            d(186) = &H80                                   ' time tag 2^31 ticks
            Global.Rig.Framing.PutLE(d, 190, 1000, 2) : d(192) = 200   ' Otacky, PocetImp: 1 kHz
            d(197) = &H80                                   ' RS485 error bit 7
            line.Reply(&H20, d)
            Tick(c, line)
            Assert.Equal(&H800200000101UL, c.StatusP)
            Assert.Equal(New Single() {0, 60}, New Single() {c.Analogy(0), c.Analogy(1)})
            Assert.Equal(21.5F, c.temperature(0), 3)
            Assert.Equal("2.500 bar", c.Label61.Text)
            Assert.Equal(CSng(2147483648.0 / 5000), c.Ttime)
            Assert.True(c.Label20.Visible)
            Assert.Equal("1.5000m3/h", c.Label58.Text)
            Assert.Equal("800000000", c.Label3.Text)
            Dim f As Byte() = Global.Rig.Framing.Frame(&H20, New Byte(206) {})
            f(0) = &H11                                     ' the start byte (outside the sum) wrong: dropped
            line.Reply(f)
            Tick(c, line)
            Assert.Equal(&H800200000101UL, c.StatusP)
        End Using
    End Sub

    <Fact>
    Public Sub HostCalls_GoOutInTheRequest()
        Using line As New SerialLine()
            Dim c = Start(line)
            Tick(c, line)
            c.SendCommand(1, 3, &H30UL, 70000, 5, 0, New Single() {50, 20}, 7, 0, 0)
            c.ValveMove(2, 1, New Single() {-0.8F, 0})
            Dim req As Byte() = Tick(c, line)
            Assert.Equal(New Byte() {1, 2 Or 8 Or &H10, &H70, &H11, 1, 0, 1, &H30, 0, 0, 0, 0}, req.Skip(1).Take(13).Where(Function(b, i) i <> 1).ToArray())
            Assert.Equal(New Byte() {&H20, 0, 2 Or 8 Or 128, 16, 0}, req.Skip(15).Take(5).ToArray())
            Assert.Equal(New Byte() {7, 51}, New Byte() {req(25), req(26)})   ' RegK, the second pump's 20 %
            c.SendCommand(2, 0, &H30UL, 0, 0, 0, New Single() {50, 20}, 0, 0, 159)
            c.ValveMove(1, 2, New Single() {38, 42})
            req = Tick(c, line)
            Assert.Equal(New Byte() {2, 159, 1 Or 32, 380 And 255, 380 >> 8, 420 And 255, 420 >> 8}, New Byte() {req(1), req(3), req(17), req(18), req(19), req(20), req(21)})
            c.ValveMove(3, 3, New Single() {90, 110})
            Assert.Equal(New Byte() {3 Or 16, 1180 And 255, 1180 >> 8}, Tick(c, line).Skip(17).Take(3).ToArray())
            c.ValveMove(3, 4, New Single() {0, 0})
            req = Tick(c, line)
            Assert.Equal(New Byte() {3 Or 48, 32}, New Byte() {req(17), req(22)})
        End Using
    End Sub

    <Fact>
    Public Sub SpecialRequests_FillDivExtremesAndScope()
        Using line As New SerialLine()
            Dim c = Start(line)
            Tick(c, line)
            c.SendCommand(4, 0, 0, 0, 0, 0, New Single(1) {}, 0, 0, 0)
            Assert.Equal(4, CInt(Tick(c, line)(1)))
            line.Reply(&H20, New Byte(206) {})   ' not the awaited 'K': ignored, asked again
            Assert.Equal(4, CInt(Tick(c, line)(1)))
            Dim k(248) As Byte
            k(0) = 50 : k(1) = 2   ' DIV2: column 1, analog 6
            For i As Integer = 0 To 244 : k(2 + i) = CByte(i) : Next
            line.Reply(AscW("K"c), k)
            Assert.Equal(0, CInt(Tick(c, line)(1)))
            Assert.Equal(New UInteger() {50, 25}, New UInteger() {c.divTime(0), c.divTime(1)})   ' 25 * 0.4 % crosses 10 %
            Assert.Equal(4.0F, c.DIVSamples(10, 1), 3)
            ' what the graph window plots: the Bravotia2014 Module1 that its Form1 reads
            Assert.Equal(1UI, ControlComponent_Bravotia2014.Module1.mKl)
            Assert.Equal(50UI, ControlComponent_Bravotia2014.Module1.DivTimeA(1))
            Assert.Equal(4.0F, ControlComponent_Bravotia2014.Module1.DivSamplesA(10, 1), 3)
            c.SendCommand(6, 0, 0, 0, 0, 0, New Single(1) {}, 0, 0, 0)
            Assert.Equal(6, CInt(Tick(c, line)(1)))
            Dim e(207) As Byte
            e(4) = 5 : e(205) = 7
            line.Reply(AscW("E"c), e)
            Tick(c, line)
            Assert.Equal(New Single() {5, 7}, New Single() {c.VyslExt(0, 0), c.VyslExt(16, 3)})
            c.SendCommand(7, 0, 0, 0, 0, 0, New Single(1) {}, 0, 0, 0)
            Assert.Equal(7, CInt(Tick(c, line)(1)))
            Dim s(1282) As Byte
            Global.Rig.Framing.PutLE(s, 0, 319, 2)
            For r As Integer = 0 To 318 : s(4 + 4 * r) = CByte(2 Or (r Mod 2) * &H80) : s(5 + 4 * r) = 1 : Next
            line.Reply(AscW("S"c), s)
            Tick(c, line)
            Assert.Equal(New Integer() {319, 200, 0}, New Integer() {c.ScopeSamples(2, 0, 0), c.ScopeSamples(2, 1, 2), c.ScopeSamples(0, 1, 1)})
        End Using
    End Sub

    <Fact>
    Public Sub OperatorTaps_ReachTheRig()
        Using line As New SerialLine()
            Dim c = Start(line)
            Tick(c, line)
            Press(c, "picK11")                                 ' valve bit 10
            Press(c, "picCe1")                                 ' pump bit 32 (no pump Ce5, bit 39, with it)
            Press(c, "GaugeIndicatorP1", MouseButtons.Right)   ' +5 %
            Press(c, "GaugeIndicatorP4", MouseButtons.Right)   ' second pump +5 %
            Press(c, "picRV1", MouseButtons.Left)              ' RV1 step down
            Press(c, "picEtal1")                               ' reference meter 1: start on it
            Dim req As Byte() = Tick(c, line)
            Assert.Equal(New Byte() {1, 0, &HFF, &HFF, &HF, 0, 1, 0, 4, 0, 0, 1, 3, &H33, 1 Or 8 Or 128, 16, 13},
                         New Byte() {req(1), req(3), req(4), req(5), req(6), req(7), req(8), req(9), req(10), req(11), req(12), req(13), req(15), req(16), req(17), req(18), req(26)})
            Press(c, "Button12")                               ' flap test Kl3: start on meter 4, method 1
            Press(c, "picVRZ1", MouseButtons.Left)             ' VRZ1 (address 7) down by 550 * 16
            Assert.False(c.Button12.Enabled)
            req = Tick(c, line)
            Assert.Equal(New Byte() {1, 3 Or 8, 7 Or 128, 8800 And 255, 8800 >> 8}, New Byte() {req(1), req(3), req(17), req(18), req(19)})
            Assert.True(c.Button12.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub PortButtonAndCommandLog()
        Using line As New SerialLine("COM7")
            Dim c = Start(line)
            c.MakeExtCom(True)
            Assert.True(c.Label5.Visible)   ' no COM9 here
            c.TextBox1.Text = "7"
            Press(c, "Button13")
            c.CheckBox3.Checked = True
            Dim log As CheckBox = c.CheckBox4
            Assert.True(log.Visible)
            log.Checked = True
            c.SendCommand(0, 0, &H30UL, 0, 0, 0, New Single() {10, 20}, 0, 0, 0)
            log.Checked = False
            Assert.Contains(" - 0,10,20,30", IO.File.ReadAllText(IO.Path.Combine(line.Folder, "c:\skus\commands.txt")))
            Assert.Equal(&H30, CInt(Tick(c, line)(9)))
        End Using
    End Sub

    <Fact>
    Public Sub GraphWindow_OneWindowBroughtForward()
        Using line As New SerialLine()
            Dim c = Start(line)
            Press(c, "Button6")
            c.graphDraw()
            Assert.Equal(1, Application.OpenForms.OfType(Of ControlComponent_Bravotia2014.Form1)().Count())
            Assert.Equal(4, CInt(Tick(c, line)(1)))
            For Each f As Form In Application.OpenForms.OfType(Of ControlComponent_Bravotia2014.Form1)().ToList() : f.Close() : Next
        End Using
    End Sub
End Class
