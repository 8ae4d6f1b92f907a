' Stands in for the F300 test rig's controller as ControlComponent3F300 talks to it: decodes the control's 46-byte
' request (STX, command, length 41, Par, reference pulses, flag, 56-bit route or meter addresses, password, six pump
' speeds, valve move, AD limit, filter, stabilisation, short pulses, sum) and answers with the status reply (type
' &H20, length &HE0, 229 bytes), the flap samples ('K'), the extremes ('E') or the scope records ('S'). Valves and
' pumps follow the commanded route, the regulating valves and flaps move towards their commands, pulses, time and
' weights run while a measurement runs and stop on stop, temperatures and pressures drift with the time. Fixed: v2
' 1000 (byte 218), the 'S' byte count 1280; RS485 errors and the other bytes 0.
Public Class ControlComponent3F300
    Implements IRigControl

    Private ReadOnly t0 As Date = Date.Now
    Private route As ULong                    ' valves (0-43) and pumps (48-53) as last commanded
    Private ReadOnly speed(5) As Double       ' pump speeds in %
    Private ReadOnly rv(5) As Double          ' regulating valve positions RV1-5, VRZ1 in % of the AD span
    Private ReadOnly rvTarget(5) As Double
    Private ReadOnly flap(3) As Double        ' flap analog DIV1-4 in %
    Private flapBits As ULong                 ' Kl1-Kl4, bits 34-37 of the outputs
    Private flapMoved As Integer = 0, flapStart As Double
    Private running As Boolean, meter As Integer, perMeter As Boolean
    Private runTime, lastT As Double          ' seconds measured
    Private ReadOnly pulses(16) As Double
    Private refPulses As Double, refRate As Double
    Private ReadOnly weight(1) As Double
    Private addressed As Boolean
    Private ReadOnly lo(11) As Integer, hi(11) As Integer

    Public ReadOnly Property RequestLength As Integer Implements IRigControl.RequestLength
        Get
            Return 46
        End Get
    End Property

    Public Function Describe(req As Byte()) As String Implements IRigControl.Describe
        Dim names() As String = {"idle", "measure", "stop", "3", "analog", "5", "extremes", "scope", "8"}
        Dim c As Integer = req(1) And &HF
        Return If(c < names.Length, names(c), c.ToString()) & " par " & req(3).ToString("X2") &
            " pulses " & ReadLE(req, 4, 3) &
            " flag " & req(8) & " route " & ReadLE(req, 9, 7).ToString("X") &
            " pumps " & String.Join("/", Enumerable.Range(0, 6).Select(Function(i) Math.Round(((CInt(req(17 + 2 * i)) << 8) Or req(18 + 2 * i)) / 163.84))) &
            " valve " & req(29).ToString("X2") & " " & ReadLE(req, 30, 2) & "/" & ReadLE(req, 32, 2) &
            " reg " & req(37) & " filt " & ReadLE(req, 39, 2) & " ad " & req(41)
    End Function


    Public Function Answer(req As Byte()) As Byte() Implements IRigControl.Answer
        Dim now As Double = (Date.Now - t0).TotalSeconds
        Advance(now)
        Dim cmd As Integer = req(1) And &HF
        If req(8) = 1 Then
            route = ReadLE(req, 9, 7)
            For i As Integer = 0 To 5
                speed(i) = If((route >> (48 + i) And 1UL) <> 0, ((CInt(req(17 + 2 * i)) << 8) Or req(18 + 2 * i)) / 163.84, 0)
            Next
        ElseIf req(8) = 2 Then
            addressed = True
        End If
        Valve(req)
        Select Case cmd
            Case 1
                running = True : meter = req(3) And 7 : perMeter = (req(3) And &H10) <> 0
                runTime = 0 : refPulses = 0
                Array.Clear(pulses, 0, pulses.Length)
                If ReadLE(req, 4, 3) = &HFFFFF AndAlso meter < 5 Then
                    flapMoved = Math.Max(0, meter - 1)   ' etalons 1+2 DIV1, 3-5 DIV2-4
                    flapBits = flapBits Or (1UL << (34 + flapMoved)) : flapStart = now
                End If
            Case 2
                running = False
                If flapBits <> 0 Then flapStart = now
                flapBits = 0
            Case 4 : Return Analog(now)
            Case 6 : Return Extremes()
            Case 7 : Return Scope(now)
        End Select
        Return Status(now)
    End Function

    ' Regulating valves: mode 1 steps (bit 8, sign bit 128, VRZ1 = 7), mode 2 AD targets (bit 32), mode 3 (bit 16).
    Private Sub Valve(req As Byte())
        Dim m As Integer = req(29), v As Integer = ReadLE(req, 30, 2)
        Dim n As Integer = (m And 7) - 1
        If m = 0 OrElse n < 0 Then Return
        If n = 6 Then n = 5
        If n > 5 Then Return
        If (m And 8) <> 0 OrElse n = 5 Then
            rvTarget(n) = Math.Max(0, Math.Min(100, rvTarget(n) + If((m And 128) <> 0, -1, 1) * v / 20.0))
        ElseIf (m And 32) <> 0 Then
            rvTarget(n) = Math.Min(100, v * 100.0 / 1023)
        ElseIf (m And 16) <> 0 Then
            rvTarget(n) = Math.Min(100, v / 655.36 * 50)
        End If
    End Sub

    Private Sub Advance(now As Double)
        Dim dt As Double = now - lastT
        lastT = now
        For i As Integer = 0 To 5
            rv(i) += Math.Max(-5 * dt, Math.Min(5 * dt, rvTarget(i) - rv(i)))
        Next
        For i As Integer = 0 To 3
            Dim goal As Double = If((flapBits >> (34 + i) And 1UL) <> 0, 100, 0)
            flap(i) += Math.Max(-50 * dt, Math.Min(50 * dt, goal - flap(i)))
        Next
        Dim flow As Double = speed.Sum() / 100   ' m3/h from the pumps running
        refRate = flow * 120
        If running Then
            runTime += dt
            refPulses += refRate * dt
            For k As Integer = 1 To 16
                pulses(k) += refRate * (1 + 0.002 * k) * dt
            Next
            weight(0) += flow * 0.4 * dt : weight(1) += flow * 0.02 * dt
        End If
    End Sub

    Private Function AnalogWord(i As Integer) As Integer
        Dim p As Double = If(i < 6, rv(i), If(i >= 8, flap(i - 8), 20 + 10 * Math.Sin(lastT / 30 + i)))
        Dim w As Integer = CInt(p * 1023 / 100)
        lo(i) = Math.Min(lo(i), w) : hi(i) = Math.Max(hi(i), w)
        Return w
    End Function

    Private Function Status(now As Double) As Byte()
        Dim d(222) As Byte   ' frame bytes 4..226
        Dim putF = Sub(at As Integer, v As Single)   ' reversed byte order (DekodujTlak Par 2)
                       Dim b As Byte() = BitConverter.GetBytes(v)
                       For i As Integer = 0 To 3 : d(at - 4 + i) = b(3 - i) : Next
                   End Sub
        Dim st As ULong = If(running, &H100UL Or CULng(meter), 0UL)
        PutLE(d, 5 - 4, st, 4)
        d(9 - 4) = CByte(If(addressed, 2, 0))
        PutLE(d, 10 - 4, (route And &HC3FFFFFFFFUL) Or flapBits, 5)
        PutLE(d, 15 - 4, route >> 48 And &H3FUL, 2)
        PutLE(d, 17 - 4, route And &HFFFFFFUL, 3)
        For i As Integer = 0 To 7
            PutLE(d, 35 - 2 * i - 4, CULng(AnalogWord(i)), 2)
            PutLE(d, 37 + 2 * i - 4, CULng(200 + 3 * i + Math.Round(15 * Math.Sin(now / 120 + i))), 2)
        Next
        For i As Integer = 0 To 1
            putF(53 + 4 * i, CSng(150 + 40 * i + 20 * Math.Sin(now / 45 + i) + speed.Sum() / 3))
            putF(61 + 4 * i, CSng(weight(i)))
        Next
        PutLE(d, 69 - 4, CULng(refPulses) And &HFFFFFFUL, 3)
        For i As Integer = 0 To 4
            d(74 + i - 4) = CByte(If(Math.Abs(rvTarget(i) - rv(i)) > 0.5, 1, 0) << 5)
        Next
        For i As Integer = 8 To 11
            PutLE(d, 79 + 2 * (i - 8) - 4, CULng(AnalogWord(i)), 2)
        Next
        For k As Integer = 1 To 8
            If perMeter Then
                PutLE(d, 107 + 6 * (k - 1) - 4, CULng(refPulses) And &HFFFFFFUL, 3)
                PutLE(d, 110 + 6 * (k - 1) - 4, CULng(runTime * 5000) And &HFFFFFFUL, 3)
                PutLE(d, 179 + 2 * (k - 1) - 4, CULng(pulses(k)) And &HFFFFUL, 2)
            Else
                PutLE(d, 107 + 6 * (k - 1) - 4, CULng(pulses(k)) And &HFFFFFFUL, 3)
            End If
        Next
        For k As Integer = 9 To 16
            PutLE(d, 155 + 3 * (k - 9) - 4, CULng(refPulses) And &HFFFFFFUL, 3)
            PutLE(d, 195 + 2 * (k - 9) - 4, CULng(pulses(k)) And &HFFFFUL, 2)
        Next
        PutLE(d, 211 - 4, CULng(runTime * 5000), 4)
        PutLE(d, 215 - 4, If(running, CULng(meter + 1), 0UL), 2)
        PutLE(d, 218 - 4, 1000, 2)
        PutLE(d, 220 - 4, CULng(refRate * 1000 / 5000), 2)
        d(223 - 4) = CByte(Math.Min(255, (now - flapStart) * 1000 / 20))
        Return Frame(&H20, d)
    End Function

    ' 'K': [4] flap travel time, [5] channel code (DIV1 2, DIV2-4 3-5), [6..250] the flap's analog in steps of 4.
    Private Function Analog(now As Double) As Byte()
        Dim d(249) As Byte
        d(0) = CByte(Math.Min(255, (now - flapStart) * 10))
        d(1) = CByte(If(flapMoved = 0, 2, flapMoved + 2))
        Dim opening As Boolean = (flapBits >> (34 + flapMoved) And 1UL) <> 0
        For i As Integer = 0 To 244
            Dim x As Double = 1 / (1 + Math.Exp(-(i - 60 - 20 * flapMoved) / 12.0))
            d(2 + i) = CByte(Math.Round(250 * If(opening, x, 1 - x)))
        Next
        Return Frame(AscW("K"c), d)
    End Function

    ' 'E': lowest and highest analog word of each channel seen so far.
    Private Function Extremes() As Byte()
        Dim d(199) As Byte
        For i As Integer = 0 To 11
            PutLE(d, 4 * i, lo(i), 2) : PutLE(d, 4 * i + 2, hi(i), 2)
        Next
        Return Frame(AscW("E"c), d)
    End Function

    ' 'S': byte count, then 320 records (tag: bit 7 trace, bits 0-3 channel; 3-byte value) of RV1 and the flow.
    Private Function Scope(now As Double) As Byte()
        Dim d(1283) As Byte
        PutLE(d, 0, 1280, 2)
        For r As Integer = 0 To 319
            Dim ch As Integer = r Mod 2
            Dim v As Integer = CInt(If(ch = 0, rv(0) * 100, refRate * 10) * (1 + 0.1 * Math.Sin(now + r / 10.0)))
            d(4 + 4 * r) = CByte(ch Or If((r \ 2) Mod 2 = 1, &H80, 0))
            PutLE(d, 5 + 4 * r, v, 3)
        Next
        Return Frame(AscW("S"c), d)
    End Function
End Class
