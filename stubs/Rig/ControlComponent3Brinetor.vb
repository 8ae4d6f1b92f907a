' Stands in for the test rig's controller as ControlComponent3Brinetor talks to it: decodes the control's 32-byte
' request (10 cmd len par parametre(3) 0 flag route-or-addresses(5) heslo pump(2,BE) rv(5) priznak offs(2) regk pump2
' kfilter(2) mkonc sumLo sumHi) and answers with the status reply (type &H20, length &HD0, 213 bytes), the flap
' samples ('K', 255 bytes), the extremes ('E', 214 bytes) or the scope records ('S', 1289 bytes). Valves and pumps
' follow the commanded route, the regulating valves move towards their commands, a start opens the flap of its
' reference meter and a stop closes it, pulses and the time counter run while a measurement runs and stop on stop,
' temperatures and pressures drift with the time. Fixed: Otacky 1000, 319 'S' records; RS485 errors and the other
' bytes 0.
Public Class ControlComponent3Brinetor
    Implements IRigControl

    Private ReadOnly t0 As Date = Date.Now
    Private lastT As Double
    Private route As ULong                    ' valves 2-31, pumps 32, 33, 37-39 as last commanded
    Private pump As Double, pump2 As Double   ' pump speeds in %: the first, and the second (Ce4's)
    Private ReadOnly rv(6) As Double, rvTarget(6) As Double   ' regulating valves by address 1-7, in % of the AD span
    Private ReadOnly flap(2) As Double        ' flaps Kl1-3 in %
    Private flapBits As ULong                 ' Kl1-3, bits 34-36 of the outputs
    Private flapMoved As Integer, flapCode As Integer, flapOpening As Boolean
    Private running As Boolean, etalon As Integer, perMeter As Boolean, target As Double
    Private runTime As Double, refPulses As Double, refRate As Double
    Private ReadOnly pulses(16) As Double, rateLo(16) As Double, rateHi(16) As Double
    Private addressed As Boolean

    Public ReadOnly Property RequestLength As Integer Implements IRigControl.RequestLength
        Get
            Return 32
        End Get
    End Property

    Public Function Describe(r As Byte()) As String Implements IRigControl.Describe
        Dim names() As String = {"poll", "start", "stop", "3", "K request", "5", "E request", "S request", "reset scope"}
        Dim cmd As Integer = r(1) And &H3F
        Dim s As String = "cmd " & cmd & " " & If(cmd < names.Length, names(cmd), "?") & ", par " & r(3).ToString("X2") &
            ", pulses " & ReadLE(r, 4, 3) & ", " & {"route ", "new route ", "addresses "}(Math.Min(r(8), 2)) &
            ReadLE(r, 9, 5).ToString("X") & ", pump " & Math.Round(((CInt(r(15)) << 8) Or r(16)) / 163.84) & "%, pump2 " & Math.Round(r(26) / 2.55) & "%, RegK " & r(25) &
            ", KFilter " & ReadLE(r, 27, 2) & ", MKonc " & r(29) & ", heslo " & r(14)
        If r(17) <> 0 Or r(22) <> 0 Then s &= ", RV addr " & (r(17) And 7) & " mode " & (r(17) And &HF8).ToString("X2") & " flag " & r(22).ToString("X2") &
            " values " & ReadLE(r, 18, 2) & "/" & ReadLE(r, 20, 2) & " offs " & ReadLE(r, 23, 2)
        Return s
    End Function

    Public Function Answer(r As Byte()) As Byte() Implements IRigControl.Answer
        Dim now As Double = (Date.Now - t0).TotalSeconds
        Advance(now)
        If r(8) = 2 Then addressed = True Else route = ReadLE(r, 9, 5) And &HE3FFFFFFFCUL
        pump = ((CInt(r(15)) << 8) Or r(16)) / 163.84
        pump2 = r(26) / 2.55
        Valve(r)
        Select Case r(1) And &H3F
            Case 1
                running = True : etalon = r(3) And 7 : perMeter = (r(3) And &H10) <> 0
                target = ReadLE(r, 4, 3)
                runTime = 0 : refPulses = 0
                Array.Clear(pulses, 0, pulses.Length)
                MoveFlaps(1UL << (34 + {0, 0, 1, 2, 2, 2, 2, 2}(etalon)), now)
            Case 2
                running = False
                MoveFlaps(0, now)
            Case 4 : Return Analog()
            Case 6 : Return Extremes()
            Case 7 : Return Scope(now)
        End Select
        Return Status(now)
    End Function

    Private Sub MoveFlaps(bits As ULong, now As Double)
        If bits = flapBits Then Return
        Dim changed As ULong = bits Xor flapBits
        For i As Integer = 0 To 2
            If (changed >> (34 + i) And 1UL) <> 0 Then flapMoved = i
        Next
        flapOpening = (bits >> (34 + flapMoved) And 1UL) <> 0
        flapCode = If(flapMoved = 0, etalon And 1, flapMoved + 1)
        flapBits = bits
    End Sub

    ' Regulating valves: address in bits 0-2 (7 = VRZ1); bit 3 a step (bit 7 down), bit 5 an AD window, bit 4 a time
    ' window, bits 4 and 5 together stop the valve where it is.
    Private Sub Valve(r As Byte())
        Dim m As Integer = r(17), a As Integer = ReadLE(r, 18, 2), b As Integer = ReadLE(r, 20, 2)
        Dim n As Integer = (m And 7) - 1
        If n < 0 Then Return
        If (m And &H30) = &H30 Then
            rvTarget(n) = rv(n)
        ElseIf (m And 8) <> 0 Then
            rvTarget(n) += If((m And 128) <> 0, -a, a) / 4.0
        ElseIf (m And 32) <> 0 Then
            rvTarget(n) = (a + b) / 2 * 100 / 1023
        ElseIf (m And 16) <> 0 Then
            rvTarget(n) = (a + b) / 2 / 13107.2 / 2.2 * 100
        ElseIf n = 6 Then
            rvTarget(n) += If((m And 128) <> 0, -a, a) / 550.0
        End If
        rvTarget(n) = Math.Max(0, Math.Min(100, rvTarget(n)))
    End Sub

    Private Sub Advance(now As Double)
        Dim dt As Double = now - lastT
        lastT = now
        For i As Integer = 0 To 6
            rv(i) += Math.Max(-10 * dt, Math.Min(10 * dt, rvTarget(i) - rv(i)))
        Next
        For i As Integer = 0 To 2
            Dim goal As Double = If((flapBits >> (34 + i) And 1UL) <> 0, 100, 0)
            flap(i) += Math.Max(-400 * dt, Math.Min(400 * dt, goal - flap(i)))
        Next
        Dim pumps As Integer = 0
        For Each bit As Integer In {32, 33, 37, 39}
            If (route >> bit And 1UL) <> 0 Then pumps += 1
        Next
        Dim ce4 As Double = If((route >> 38 And 1UL) <> 0, pump2, 0)
        refRate = (pumps * pump + ce4) * 20 * (1 + 0.02 * Math.Sin(now / 5))   ' reference pulses per second
        If Not running Then Return
        runTime += dt
        refPulses += refRate * dt
        For k As Integer = 1 To 16
            Dim rate As Double = refRate * (1 + 0.002 * k)
            pulses(k) += rate * dt
            If rateLo(k) = 0 OrElse rate < rateLo(k) Then rateLo(k) = rate
            rateHi(k) = Math.Max(rateHi(k), rate)
        Next
        If refPulses >= target Then running = False : MoveFlaps(0, now)
    End Sub

    Private Function Status(now As Double) As Byte()
        Dim d(206) As Byte   ' frame bytes 4..210
        PutLE(d, 5 - 4, If(running, &H100UL Or CULng(etalon And 3), 0UL), 4)
        d(9 - 4) = CByte(If(addressed, 2, 0))
        PutLE(d, 10 - 4, route Or flapBits, 5)
        PutLE(d, 15 - 4, route >> 32 And &HFFUL, 2)
        Dim inputs As ULong = 0
        For i As Integer = 0 To 2
            If flap(i) >= 99 Then inputs = inputs Or (1UL << (5 + i))
        Next
        PutLE(d, 20 - 4, inputs, 3)
        For i As Integer = 0 To 7
            Dim p As Double = If(i < 4, rv(i), If(i = 4, 40 + 10 * Math.Sin(now / 20), flap(i - 5)))
            PutLE(d, 38 - 2 * i - 4, CULng(Math.Round(p * 1023 / 100)), 2)
            PutLE(d, 40 + 2 * i - 4, CULng(Math.Round(200 + 3 * i + 15 * Math.Sin(now / 120 + i))), 2)   ' tenths of a degree
        Next
        For i As Integer = 0 To 3   ' hundredths of a bar, big-endian floats
            Dim b As Byte() = BitConverter.GetBytes(CSng(150 + 50 * i + 20 * Math.Sin(now / 45 + i) + pump + pump2))
            For k As Integer = 0 To 3 : d(56 + 4 * i + k - 4) = b(3 - k) : Next
        Next
        PutLE(d, 72 - 4, CULng(refPulses) And &HFFFFFFUL, 3)
        For i As Integer = 0 To 5
            d(77 + i - 4) = CByte(If(Math.Abs(rvTarget(i) - rv(i)) > 0.5, 1, 0) << 5)
        Next
        For k As Integer = 1 To 8
            If perMeter Then
                PutLE(d, 83 + 6 * (k - 1) - 4, CULng(refPulses) And &HFFFFFFUL, 3)
                PutLE(d, 86 + 6 * (k - 1) - 4, CULng(runTime * 5000) And &HFFFFFFUL, 3)
                PutLE(d, 155 + 2 * (k - 1) - 4, CULng(pulses(k)) And &HFFFFUL, 2)
            Else
                PutLE(d, 83 + 6 * (k - 1) - 4, CULng(pulses(k)) And &HFFFFFFUL, 3)
            End If
        Next
        For k As Integer = 9 To 16
            PutLE(d, 131 + 3 * (k - 9) - 4, CULng(refPulses) And &HFFFFFFUL, 3)
            PutLE(d, 171 + 2 * (k - 9) - 4, CULng(pulses(k)) And &HFFFFUL, 2)
        Next
        PutLE(d, 187 - 4, CULng(runTime * 5000), 4)
        PutLE(d, 191 - 4, CULng(Math.Round(rv(4) * 550)), 2)   ' RV5
        PutLE(d, 194 - 4, 1000, 2)
        PutLE(d, 196 - 4, If(running, CULng(refRate / 5), 0UL), 2)
        d(199 - 4) = CByte(90 + 15 * flapMoved)
        Return Frame(&H20, d)
    End Function

    ' 'K': [4] switching time of the last flap move (ms), [5] its channel code, [6..250] its analog, 1 ms a sample,
    ' in steps of 4 AD counts.
    Private Function Analog() As Byte()
        Dim d(248) As Byte
        Dim center As Integer = 90 + 15 * flapMoved
        d(0) = CByte(center) : d(1) = CByte(flapCode)
        For i As Integer = 0 To 244
            Dim x As Double = 1 / (1 + Math.Exp(-(i - center) / 10.0))
            d(2 + i) = CByte(Math.Round(255 * If(flapOpening, x, 1 - x)))
        Next
        Return Frame(AscW("K"c), d)
    End Function

    ' 'E': for the reference (0) and meters 1-16 from byte 8: lowest and highest pulse rate (pulses/s), pulses and
    ' time ticks (1/5000 s) of the measurement, three bytes each.
    Private Function Extremes() As Byte()
        Dim d(207) As Byte
        For k As Integer = 0 To 16
            Dim v() As Double = {rateLo(k), rateHi(k), If(k = 0, refPulses, pulses(k)), runTime * 5000}
            If k = 0 Then v(0) = refRate : v(1) = refRate
            For j As Integer = 0 To 3
                PutLE(d, 4 + 3 * (4 * k + j), CInt(Math.Min(v(j), &HFFFFFF)), 3)
            Next
        Next
        Return Frame(AscW("E"c), d)
    End Function

    ' 'S': record count, then 319 records (tag: bit 7 polarity, bits 0-3 channel; 3-byte value) of RV1-3 and the flow.
    Private Function Scope(now As Double) As Byte()
        Dim d(1282) As Byte
        PutLE(d, 0, 319, 2)
        For r As Integer = 0 To 318
            Dim ch As Integer = r Mod 4
            Dim v As Integer = CInt(If(ch < 3, rv(ch) * 100, refRate * 10) * (1 + 0.1 * Math.Sin(now + r / 10.0)))
            d(4 + 4 * r) = CByte(ch Or If((r \ 4) Mod 2 = 1, &H80, 0))
            PutLE(d, 5 + 4 * r, v, 3)
        Next
        Return Frame(AscW("S"c), d)
    End Function
End Class
