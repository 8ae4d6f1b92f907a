' ControlComponent_Daldevo2015: the control on a form, its SerialPort1 on a socat pty; the test plays the rig. Each
' exchange is one MakeExtCom(True), the call Timer1's Tick makes: it reads the last reply and sends the next request.
Public Class ControlComponent_Daldevo2015Tests

    Private Class Rig
        Implements IDisposable
        Public ReadOnly Line As New SerialLine()
        Public ReadOnly Form As New Form()
        Public ReadOnly Ctl As New ControlComponent_Daldevo2015.UserControl1()

        Public Sub New()
            Form.Controls.Add(Ctl)
            Form.Show()   ' Load: Dovolene, calibration defaults, Timer1
            Ctl.ExternalCom = True   ' the test ticks, Timer1 stays off
            Ctl.SerialPort1.PortName = Line.PortPath : Line.Port = Ctl.SerialPort1
        End Sub

        ' One tick: the reply given (if any) is waiting when the control reads; returns the request it sends.
        Public Function Tick(Optional answer As Byte() = Nothing) As Byte()
            Line.Reply(answer)
            Ctl.MakeExtCom(True)
            Return Line.Receive(37)
        End Function

        Public Sub Raise(name As String, handler As String, e As EventArgs)
            Dim c As Control = Ctl.Controls.Find(name, True)(0)
            c.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
        End Sub

        Public Function Text(name As String) As String
            Return Ctl.Controls.Find(name, True)(0).Text
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Ctl.SerialPort1.Close()
            Form.Dispose()
            Line.Dispose()
        End Sub
    End Class

    ' A 282-byte status reply: status word, outputs, temperature 0 (1/1000 degC), pressure 0 (big-endian single).
    Private Shared Function Status(st As ULong, outputs As ULong, t0 As Integer, p0 As Single) As Byte()
        Dim d(275) As Byte
        Global.Rig.Framing.PutLE(d, 1, CLng(st), 5)
        Global.Rig.Framing.PutLE(d, 6, CLng(outputs), 6)
        Global.Rig.Framing.PutLE(d, 44, t0, 2)
        Dim p As Byte() = BitConverter.GetBytes(p0)
        Array.Reverse(p)
        p.CopyTo(d, 60)
        Return Global.Rig.Framing.Frame(&H20, d)
    End Function

    <Fact>
    Public Sub TimerExchangeSendsTheRequestAndShowsTheStatusReply()
        Using r As New Rig()
            Dim req As Byte() = r.Tick()
            Assert.Equal(New Byte() {Global.Rig.Framing.STX, 0, 32}, req.Take(3).ToArray())
            Dim st As Byte() = Status(&H200000103UL, &H200UL, 21500, 123.4F)
            r.Tick(st)
            Assert.Equal(&H200000103UL, r.Ctl.StatusP)
            Assert.Equal("21.50 °C", r.Text("lblT0"))
            Assert.Equal("1.234 bar", r.Text("lblP1"))
            ' a reply with a wrong sum is dropped
            st(100) = CByte(st(100) Xor 1) : st(5) = 7
            r.Tick(st)
            Assert.Equal(&H200000103UL, r.Ctl.StatusP)
            ' and so is one with a wrong start byte (outside the sum)
            st = Status(&H200000107UL, 0, 0, 0) : st(0) = &H11
            r.Tick(st)
            Assert.Equal(&H200000103UL, r.Ctl.StatusP)
        End Using
    End Sub

    <Fact>
    Public Sub SendCommandCarriesCommandPulsesRouteAndFilter()
        Using r As New Rig()
            Dim filt As UInteger() = {1, 2, 3, 4, 5, 6, 7, 8}
            r.Ctl.SendCommand(1, 2, &H5UL, New UInteger() {100000, 50000}, 1 Or 4, filt, New Single() {0, 0, 0, 0}, 15, 0, 0)
            Dim req As Byte() = r.Tick()
            Assert.Equal(New Byte() {1, 32, &H19, &HA0, &H86, 1, 1, 5}, req.Skip(1).Take(8).ToArray())   ' etalon 2-1, methods 8|10h
            Assert.Equal(15, req(29))
            r.Ctl.SendCommand(16, 0, 0, New UInteger() {0, 0}, 0, New UInteger() {0, 100, 0, 200, 100, 0, 100, 100}, New Single() {0, 0, 0, 0}, 0, 0, 0)
            req = r.Tick(Status(0, 5, 0, 0))
            Assert.Equal(New Byte() {16, 32}, req.Skip(1).Take(2).ToArray())
            Assert.Equal(New Byte() {0, 100, 0, 3, 200, 100, 0, 100, 100}, req.Skip(4).Take(9).ToArray())
            r.Ctl.SendCommand(2, 0, 0, New UInteger() {0, 0}, 0, filt, New Single() {0, 0, 0, 0}, 0, 0, 159)
            req = r.Tick(Status(0, 5, 0, 0))
            Assert.Equal(New Byte() {2, 32, 159}, req.Skip(1).Take(3).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub ValveMoveModesGiveValveCodeAndSetPoints()
        Using r As New Rig()
            r.Ctl.ValveMove(2, 1, New Single() {-0.8, 0}, 0)
            Assert.Equal(New Byte() {2, 8 Or 128, 16, 0}, r.Tick().Skip(20).Take(4).ToArray())
            r.Ctl.ValveMove(1, 2, New Single() {48, 52}, 0)
            Assert.Equal(New Byte() {1, 32, 246, 0, 10, 1}, r.Tick(Status(0, 0, 0, 0)).Skip(20).Take(6).ToArray())
            r.Ctl.ValveMove(3, 3, New Single() {490, 510}, 0)
            Dim req As Byte() = r.Tick(Status(0, 0, 0, 0))
            Assert.Equal(New Byte() {3, 16}, req.Skip(20).Take(2).ToArray())
            Assert.Equal(6423UL, Global.Rig.Framing.ReadLE(req, 22, 2))
        End Using
    End Sub

    <Fact>
    Public Sub DivScopeAndCounterRepliesReachGraphScopeAndCounters()
        Using r As New Rig()
            r.Raise("Button6", "OnClick", EventArgs.Empty)   ' Nabrat klapku: request 4, opens the graph form
            Assert.Equal(4, r.Tick()(1))
            Dim k(248) As Byte
            k(0) = 50 : k(1) = 7
            For i As Integer = 2 To 248
                k(i) = CByte(Math.Min(128, i))
            Next
            r.Tick(Global.Rig.Framing.Frame(AscW("K"c), k))
            Assert.Equal(100UI, r.Ctl.divTime(0))
            Assert.Equal(50.0F, r.Ctl.DIVSamples(62, 1))   ' byte 64 * 4 of 512
            Assert.Equal(22UI, r.Ctl.divTime(1))    ' first crossing of DIV2's lower limit (10 %) at sample 11
            r.Ctl.graphDraw()   ' the window Button6 opened, drawn from DIV2's 'K' data
            Assert.Equal(1, Application.OpenForms.OfType(Of ControlComponent_Daldevo2015.Form1)().Count())
            Assert.Equal({1UI, 100UI}, {ControlComponent_Daldevo2015.Module1.mKl, ControlComponent_Daldevo2015.Module1.DivTimeA(1)})
            Assert.Equal(50.0F, ControlComponent_Daldevo2015.Module1.DivSamplesA(62, 1))
            r.Raise("Button8", "OnClick", EventArgs.Empty)   ' Nabrat scope
            Assert.Equal(7, r.Tick()(1))
            Dim s(1282) As Byte
            s(0) = 2
            s(4) = &H83 : s(5) = 10          ' channel 3 low at 10 ticks
            s(8) = &H3 : s(9) = 20           ' channel 3 high at 20 ticks
            r.Tick(Global.Rig.Framing.Frame(AscW("S"c), s))
            Assert.Equal(2, r.Ctl.ScopeSamples(3, 0, 0))
            Assert.Equal({2000, -1}, {r.Ctl.ScopeSamples(3, 1, 1), r.Ctl.ScopeSamples(3, 0, 1)})
            Assert.Equal(4000, r.Ctl.ScopeSamples(3, 0, 2))
            Assert.Equal(0, r.Ctl.ScopeSamples(0, 0, 0))   ' only the 2 records the count gives, not the empty slots
            r.Ctl.scopeDraw()   ' the window Button8 opened, drawn from the 'S' data
            Assert.Equal(1, Application.OpenForms.OfType(Of ControlComponent_Daldevo2015.frmScope)().Count())
            Assert.Equal({2, 4000}, {CInt(ControlComponent_Daldevo2015.Module1.PocetScope), ControlComponent_Daldevo2015.Module1.ScopeSamplesG(3, 0, 2)})
            ControlComponent_Daldevo2015.Module1.FormScope.Close()   ' a new window picks its range on its first draw
            r.Raise("Button8", "OnClick", EventArgs.Empty)
            r.Tick()
            Array.Clear(s, 0, 12)
            s(0) = 4 : s(8) = &H80 : s(16) = &H80 : s(19) = 3   ' channel 0: four edges over 3 * 65536 ticks (39 s)
            r.Tick(Global.Rig.Framing.Frame(AscW("S"c), s))
            Assert.True(ControlComponent_Daldevo2015.Module1.FormScope.RadioButton9.Checked)   ' wider than any range: the widest, 500
            r.Raise("Button14", "OnClick", EventArgs.Empty)  ' Nabrat Counter
            Assert.Equal(9, r.Tick(Status(0, 0, 0, 0))(1))
            Dim c(351) As Byte
            c(4 * 15) = 15 : c(4 * 16) = 99 : c(4 * 24) = 24
            r.Tick(Global.Rig.Framing.Frame(AscW("C"c), c))
            Assert.Equal({15UI, 24UI}, {r.Ctl.SwitchCounter(15), r.Ctl.SwitchCounter(16)})   ' slots 16-23 skipped
            For Each f As Form In Application.OpenForms.OfType(Of Form)().Where(Function(w) TypeOf w Is ControlComponent_Daldevo2015.Form1 OrElse TypeOf w Is ControlComponent_Daldevo2015.frmScope).ToList() : f.Close() : Next
        End Using
    End Sub

    <Fact>
    Public Sub OperatorValveAndSpeedClicksTravelInTheRequest()
        Using r As New Rig()
            r.Tick()   ' Load's PosliKohut
            r.Raise("picK1", "OnClick", EventArgs.Empty)
            r.Raise("picK40", "OnClick", EventArgs.Empty)
            Dim req As Byte() = r.Tick(Status(0, 0, 0, 0))
            Assert.Equal(New Byte() {1, 1, 0, 0, 0, &H80}, req.Skip(7).Take(6).ToArray())   ' selector 1, bits 0 and 39
            Dim left As New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0), right As New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0)
            r.Raise("GaugeIndicatorP1", "OnMouseClick", left)
            r.Raise("GaugeIndicatorP1", "OnMouseClick", right)
            req = r.Tick(Status(0, &H8000000001UL, 0, 0))
            Assert.Equal(CInt(5 * 163.84), (CInt(req(16)) << 8) Or req(17))   ' kept at 0, then +5 %
            r.Ctl.TextBox1.Text = "-1"   ' no port number: the handler's own error box
            Assert.Equal("Error ", PressForMessage(r.Ctl, "Button13"))
        End Using
    End Sub

    <Fact>
    Public Sub KCheckboxSetsTheCombinedMethodFlag()
        Using r As New Rig()
            CType(r.Ctl.Controls.Find("CheckBox9", True)(0), CheckBox).Checked = True   ' K
            r.Raise("Button4", "OnClick", EventArgs.Empty)   ' Start
            Assert.Equal(&H20, r.Tick()(3) And &H20)
        End Using
    End Sub

    <Fact>
    Public Sub ValveBitsAbove39TravelAndAreComparedWithMaskKoh()
        Using r As New Rig()
            r.Tick()
            r.Raise("picCe4", "OnClick", EventArgs.Empty)   ' bit 50
            CType(r.Ctl.Controls.Find("CheckBox6", True)(0), CheckBox).Checked = True   ' D1, bit 46
            Dim req As Byte() = r.Tick(Status(0, 0, 0, 0)), route As ULong = r.Ctl.rRoute
            Assert.Equal(New Byte() {1, &H40, 4}, {req(7), req(13), req(14)})   ' selector 1, bits 40-55 of the route
            Assert.NotEqual(1, r.Tick(Status(0, route And Not (1UL << 50), 0, 0))(7))   ' Ce4 lies outside MaskKoh
            Assert.Equal(1, r.Tick(Status(0, route And Not (1UL << 46), 0, 0))(7))   ' D1 missing from the outputs: the valves go again
        End Using
    End Sub

    <Fact>
    Public Sub OutputsDifferingFromTheRouteResendTheValves()
        Using r As New Rig()
            r.Tick()
            Assert.NotEqual(1, r.Tick(Status(0, 0, 0, 0))(7))      ' outputs match the empty route
            Assert.Equal(1, r.Tick(Status(0, &H10UL, 0, 0))(7))    ' the rig reports a valve the control did not set
        End Using
    End Sub

End Class
