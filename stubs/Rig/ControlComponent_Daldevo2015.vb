' Stands in for the Daldevo test rig that ControlComponent_Daldevo2015 drives: it reads the control's 37-byte
' request (10, command, 32, Par, 3 bytes Parametre, selector, 7 bytes, HesloC, speeds of pumps 1 and 2 hi/lo, valve,
' valve code, 2 set-points, PriznakV, offset, RegKonst, filter, DIV threshold, stab time, HF, sum) and answers with
' the 282-byte status reply (type 20h, fields at the control's Module1 positions, outputs 6 bytes), or with 'K' (DIV
' samples), 'E' (extremes), 'S' (scope records) or 'C' (switch counters) when asked. Valves follow the commanded route,
' regulating valves move toward their set-points, pulses and the time tag run only while a measurement runs,
' analogs, temperatures and pressures drift with the clock; RS485 errors and the other bytes stay 0.
Public Class ControlComponent_Daldevo2015
    Implements IRigControl

    Private ReadOnly clock As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
    Private route As ULong, addressesKnown As Boolean, speed As Double, etalon As Integer, filter(7) As Byte
    Private measuring As Boolean, runTime As Double, pulses As Double, lastTick As Double, scopeStart As Double
    Private ReadOnly position(8) As Double, target(8) As Double, low(7) As Integer, high(7) As Integer
    Private ReadOnly switches(87) As UInteger
    Private divChannel As Integer

    Public ReadOnly Property RequestLength As Integer Implements IRigControl.RequestLength
        Get
            Return 37
        End Get
    End Property

    Public Function Describe(req As Byte()) As String Implements IRigControl.Describe
        Dim names As New Dictionary(Of Integer, String) From {{0, "status"}, {1, "start"}, {2, "stop"}, {4, "DIV samples"},
            {6, "extremes"}, {7, "scope"}, {8, "reset scope"}, {9, "switch counters"}, {16, "filter"}}
        Dim cmd As Integer = req(1) And &H3F, name As String = Nothing
        names.TryGetValue(cmd, name)
        Dim s As String = "cmd " & cmd & " " & If(name, "?") & ", par " & req(3).ToString("X2")
        Select Case req(7)
            Case 1 : s &= ", valves " & ReadLE(req, 8, 7).ToString("X")
            Case 2 : s &= ", meter addresses " & req(8) & "," & req(9) & "," & req(10) & "," & req(11)
            Case 3 : s &= ", filter " & String.Join(",", FilterOf(req))
        End Select
        If cmd = 1 Then s &= ", pulses " & ReadLE(req, 4, 3)
        s &= ", heslo " & req(15) & ", speed " & ((CInt(req(16)) << 8 Or req(17)) / 163.84).ToString("0.0") & "/" & ((CInt(req(18)) << 8 Or req(19)) / 163.84).ToString("0.0") & " %"
        If req(20) <> 0 Then s &= ", valve " & req(20) & " code " & req(21).ToString("X2") & " " & ReadLE(req, 22, 2) & "/" & ReadLE(req, 24, 2)
        Return s & ", DIV threshold " & req(32) & ", stab " & req(33) & ", HF " & req(34)
    End Function

    Public Function Answer(req As Byte()) As Byte() Implements IRigControl.Answer
        Run()
        Dim cmd As Integer = req(1) And &H3F
        speed = (CInt(req(16)) << 8 Or req(17)) / 163.84
        Select Case req(7)
            Case 1
                Dim r As ULong = ReadLE(req, 8, 7)
                For b As Integer = 0 To 55
                    If ((r Xor route) >> b And 1UL) <> 0 Then switches(b) += 1UI
                Next
                route = r
            Case 2 : addressesKnown = True
            Case 3 : filter = FilterOf(req)
        End Select
        If req(20) <> 0 Then Regulate(req(20), req(21), ReadLE(req, 22, 2), ReadLE(req, 24, 2))
        Select Case cmd
            Case 1
                measuring = True : etalon = req(3) And 7 : runTime = 0 : pulses = 0
            Case 2 : measuring = False
            Case 4 : Return DivSamples()
            Case 6 : Return Extremes()
            Case 7 : Return Scope()
            Case 8 : scopeStart = Seconds()
            Case 9 : Return Counters()
        End Select
        Return Status()
    End Function

    Private Function Seconds() As Double
        Return clock.Elapsed.TotalSeconds
    End Function

    ' Advances the time: the time tag and the pulses while measuring, valves toward their targets.
    Private Sub Run()
        Dim now As Double = Seconds(), dt As Double = now - lastTick
        lastTick = now
        If measuring Then
            runTime += dt
            pulses += dt * (200 + 20 * speed)
        End If
        For i As Integer = 0 To 8
            position(i) += Math.Max(-40 * dt, Math.Min(40 * dt, target(i) - position(i)))
        Next
    End Sub

    ' Valve n (1-9); code 8 timed step (128 = closing), 32 position band (raw values), 16 frequency band.
    Private Sub Regulate(valve As Integer, code As Integer, a As Integer, b As Integer)
        Dim v As Integer = Math.Min(valve, 9) - 1
        If (code And 8) <> 0 Then
            target(v) = Math.Max(0, Math.Min(512, target(v) + If((code And 128) <> 0, -a, a)))
        ElseIf (code And 32) <> 0 Then
            target(v) = (a + b) / 2
        ElseIf (code And 16) <> 0 Then
            target(v) = Math.Min(512, (a + b) / 2 / 13107.2 / 2.2 * 512)
        End If
    End Sub

    Private Function Analog(i As Integer) As Integer
        If i < 5 Then Return CInt(position(i))
        Return CInt(256 + 200 * Math.Sin(Seconds() / (3 + i)))
    End Function

    Private Function Status() As Byte()
        Dim d(276 - 1) As Byte
        Dim st As ULong = CULng(etalon) Or If(measuring, &H100UL, 0UL) Or If(addressesKnown, &H200000000UL, 0UL)
        PutLE(d, 5 - 4, st, 5)
        PutLE(d, 10 - 4, route, 6)
        For i As Integer = 0 To 7
            Dim a As Integer = Analog(i)
            PutLE(d, 32 + 2 * i - 4, CULng(a), 2)
            If a < low(i) OrElse low(i) = 0 Then low(i) = a
            If a > high(i) Then high(i) = a
            ' temperatures in 1/1000 degC, as the control's default calibration reads them
            PutLE(d, 48 + 2 * i - 4, CULng(20000 + 100 * i + 500 * Math.Sin(Seconds() / 20 + i)), 2)
        Next
        For i As Integer = 0 To 3   ' pressures in kPa as big-endian IEEE singles; each open valve adds 0.5 kPa
            Dim p As Single = CSng(100 + 20 * i + 0.5 * BitCount(route) + 0.3 * Math.Sin(Seconds() / 7 + i))
            Dim f As Byte() = BitConverter.GetBytes(p)
            Array.Reverse(f)
            f.CopyTo(d, 64 + 4 * i - 4)
        Next
        PutLE(d, 80 - 4, CULng(pulses), 3)
        For i As Integer = 0 To 4
            d(88 + i - 4) = If(Math.Abs(target(i) - position(i)) > 1, CByte(1 << 5), CByte(0))
        Next
        PutLE(d, 256 - 4, CULng(runTime * 5000), 4)
        PutLE(d, 260 - 4, If(measuring, 1UL, 0UL), 3)
        Return Frame(&H20, d)
    End Function

    ' One DIV record: time (2 ms units) at which the flap passes half way, channel code (0 DIV1, 7 DIV2), and
    ' 247 samples of 2 ms in raw/4 units; the flap moves faster at a higher speed.
    Private Function DivSamples() As Byte()
        Dim d(249 - 1) As Byte
        divChannel = If(divChannel = 0, 7, 0)
        Dim tau As Double = 20 + 40 * (1 - speed / 100) + 5 * Math.Sin(Seconds())
        d(0) = CByte(Math.Min(255, tau * Math.Log(2)))
        d(1) = CByte(divChannel)
        For k As Integer = 0 To 246
            d(2 + k) = CByte(128 * (1 - Math.Exp(-k / tau)))
        Next
        Return Frame(AscW("K"), d)
    End Function

    ' The lowest and highest raw value of each analog channel so far, 16 bits each.
    Private Function Extremes() As Byte()
        Dim d(199 - 1) As Byte
        For i As Integer = 0 To 7
            PutLE(d, 4 * i, CULng(low(i)), 2)
            PutLE(d, 2 + 4 * i, CULng(high(i)), 2)
        Next
        Return Frame(AscW("E"), d)
    End Function

    ' Count, header, then the edge records the scope memory took since the last scope reset, 319 at most (tag:
    ' bit 7 level, bits 0-3 channel; time in 1/5000 s since the reset): channel c toggles every (10 + 5c) ms,
    ' faster at a higher speed.
    Private Function Scope() As Byte()
        Dim d(1283 - 1) As Byte, n As Integer = 0
        Dim now As Double = (Seconds() - scopeStart) * 5000, nextAt(7) As Double, level(7) As Integer
        Dim period(7) As Double
        For c As Integer = 0 To 7
            period(c) = (50 + 25 * c) * 100 / (50 + speed)
            nextAt(c) = period(c) * (c + 1) / 9
        Next
        Do While n < 319 AndAlso nextAt.Min() <= now
            Dim c As Integer = Array.IndexOf(nextAt, nextAt.Min())
            level(c) = 1 - level(c)
            d(4 + 4 * n) = CByte(c Or (level(c) << 7))   ' frame index 8 + 4n
            PutLE(d, 5 + 4 * n, CULng(nextAt(c)) And &HFFFFFFUL, 3)
            nextAt(c) += period(c)
            n += 1
        Loop
        PutLE(d, 0, CULng(n), 2)
        Return Frame(AscW("S"), d)
    End Function

    ' 88 counters of 4 bytes: how often each valve bit was switched.
    Private Function Counters() As Byte()
        Dim d(352 - 1) As Byte
        For k As Integer = 0 To 87
            PutLE(d, 4 * k, switches(k), 4)
        Next
        Return Frame(AscW("C"), d)
    End Function

    Private Shared Function FilterOf(req As Byte()) As Byte()
        Return {req(4), req(5), req(6), req(8), req(9), req(10), req(11), req(12)}
    End Function

    Private Shared Function BitCount(v As ULong) As Integer
        Dim n As Integer = 0
        Do While v <> 0
            n += CInt(v And 1UL) : v >>= 1
        Loop
        Return n
    End Function
End Class
