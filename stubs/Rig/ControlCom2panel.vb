' Stand-in for the test rig as ControlCom2panel (001_ControlCom2VB) talks to it: decodes the control's 32-byte
' request (10 cmd len par parametre(3) 0 flag map(5) heslo pump(2,BE) rv(5) priznak offs(2) regk 0 kfilter(2)
' mkonc sumLo sumHi) and answers with the 166-byte status frame, or with the K (DIV samples, 255 bytes), E (extremes,
' 205 bytes) or S (scope edges, 1289 bytes) frame the request asks for. From the requests received and the time:
' valves and pumps follow the commanded map, the regulating valves move toward their command, the meter pulses and
' the time counter run while a measurement runs, analogs, temperatures and pressures drift smoothly. Fixed: Stat4 2,
' v2 10000, divTime 10 (also first in K and E), 319 S records; RS485 errors and the other bytes 0.
Public Class ControlCom2panel
    Implements IRigControl

    Private ReadOnly start As DateTime = Now
    Private last As Double, route As ULong, flaps As ULong, pump As Integer
    Private measuring As Boolean, etalon As Integer, target As Integer
    Private refPulses As Double, meterPulses(2) As Double, runTime As Double
    Private rv() As Double = {300, 400, 500, 600, 700}, rvTarget() As Double = {300, 400, 500, 600, 700}

    Public ReadOnly Property RequestLength As Integer Implements IRigControl.RequestLength
        Get
            Return 32
        End Get
    End Property

    Public Function Describe(r As Byte()) As String Implements IRigControl.Describe
        Dim names() As String = {"poll", "start", "stop", "3", "K request", "5", "E request", "S request", "8"}
        Dim cmd As Integer = r(1) And &H3F
        Dim s As String = "cmd " & cmd & " " & If(cmd < names.Length, names(cmd), "?") & ", par " & Conversion.Hex(r(3)) &
            ", pulses " & ReadLE(r, 4, 3) & ", " & {"map ", "new map ", "addresses "}(Math.Min(r(8), 2)) &
            Conversion.Hex(ReadLE(r, 9, 5)) & ", pump " & ((CInt(r(15)) << 8) Or r(16)) &
            ", RegK " & r(25) & ", KFilter " & ReadLE(r, 27, 2) & ", MKonc " & r(29) & ", heslo " & r(14)
        If r(17) <> 0 Or r(22) <> 0 Then s &= ", RV addr " & (r(17) And 7) & " mode " & Conversion.Hex(r(17) And &HF8) & " flag " & Conversion.Hex(r(22)) &
            " values " & ReadLE(r, 18, 2) & "/" & ReadLE(r, 20, 2) & " offs " & ReadLE(r, 23, 2)
        Return s
    End Function

    ' Analog input ch (0..1023): RV positions on 0-4, slow waves on 5-7.
    Private Function Analog(ch As Integer, t As Double) As Integer
        If ch < 5 Then Return CInt(rv(ch))
        Return CInt(500 + 200 * Math.Sin(t / 7 + ch))
    End Function

    Private Function FlowHz(t As Double) As Double
        Dim pumps As Integer = If((route And &H10000UL) <> 0, 1, 0) + If((route And &H100000UL) <> 0, 1, 0)
        Return (100 + 400 * pumps) * (1 + pump / 16384.0) * (1 + 0.02 * Math.Sin(t / 5))
    End Function

    ' Runs the rig from the last request up to now.
    Private Function Advance() As Double
        Dim t As Double = (Now - start).TotalSeconds, dt As Double = t - last
        last = t
        If measuring Then
            Dim q As Double = FlowHz(t) * dt
            refPulses += q : runTime += dt
            For k As Integer = 0 To 2
                meterPulses(k) += q * (1 + 0.01 * (k + 1))
            Next
            If target > 0 AndAlso refPulses >= target Then measuring = False
        End If
        For i As Integer = 0 To 4
            rv(i) += Math.Max(-200 * dt, Math.Min(200 * dt, rvTarget(i) - rv(i)))
        Next
        Return t
    End Function

    Private Sub Apply(r As Byte())
        Select Case r(1) And &H3F
            Case 1
                measuring = True : etalon = r(3) And 7 : target = ReadLE(r, 4, 3)
                refPulses = 0 : runTime = 0 : meterPulses = New Double(2) {}
                flaps = If(etalon = 2, &H4000UL, If(etalon = 0, &H8000UL, 0UL))
            Case 2
                measuring = False : flaps = 0
        End Select
        If r(8) < 2 Then route = ReadLE(r, 9, 5) And &H7FFFFFFFFFUL
        pump = (CInt(r(15)) << 8) Or r(16)
        Dim ch As Integer = (r(17) And 7) - 1, a As Integer = ReadLE(r, 18, 2), b As Integer = ReadLE(r, 20, 2)
        If ch < 0 Or ch > 4 Then Return
        Select Case r(17) And &H38
            Case 8 ' timed move: 20 per second of travel at 200 per second, bit 7 = down
                rvTarget(ch) = rv(ch) + If((r(17) And &H80) <> 0, -1, 1) * 10 * a
            Case &H20 ' position window in raw AD
                rvTarget(ch) = (a + b) / 2
            Case &H10 ' voltage window, 13107.2 per volt on a 0..5 V input
                rvTarget(ch) = (a + b) / 2 / 64
        End Select
        rvTarget(ch) = Math.Max(0, Math.Min(1023, rvTarget(ch)))
    End Sub

    Public Function Answer(r As Byte()) As Byte() Implements IRigControl.Answer
        Dim t As Double = Advance()
        Apply(r)
        Select Case r(1) And &H3F
            Case 4 : Return DivSamples(t)
            Case 6 : Return Extremes(t)
            Case 7 : Return Scope(t)
        End Select
        Dim d(159) As Byte
        PutLE(d, 5 - 4, If(measuring, &H100 Or etalon, 0), 4)
        d(9 - 4) = 2 ' Stat4 bit 1: pressures valid
        PutLE(d, 10 - 4, CLng((route And &HFFFF3FFFUL) Or flaps), 4)
        PutLE(d, 15 - 4, If(pump > 0 Or (route And &H110000UL) <> 0, 1, 0), 2)
        PutLE(d, 17 - 4, CLng(route And &HFFFFFFUL), 3)
        For i As Integer = 0 To 7
            PutLE(d, 35 - 2 * i - 4, Analog(i, t), 2)
            PutLE(d, 37 + 2 * i - 4, CInt(200 + 10 * i + 20 * Math.Sin(t / 60 + i)), 2)
        Next
        For i As Integer = 0 To 1
            Dim p() As Byte = BitConverter.GetBytes(CSng(100 + FlowHz(t) / 20 - 10 * i + 2 * Math.Sin(t / 9)))
            Array.Reverse(p) : Array.Copy(p, 0, d, 53 + 4 * i - 4, 4)
        Next
        PutLE(d, 69 - 4, CLng(refPulses) And &HFFFFFF, 3)
        For i As Integer = 0 To 4
            d(74 + i - 4) = CByte(If(Math.Abs(rvTarget(i) - rv(i)) >= 1, 1, 2) << 5)
        Next
        For k As Integer = 0 To 2
            PutLE(d, 80 + 3 * k - 4, CLng(meterPulses(k)) And &HFFFFFF, 3)
            PutLE(d, 116 + 2 * k - 4, CLng(meterPulses(k)) And &HFFFF, 2)
        Next
        PutLE(d, 140 - 4, CLng(runTime * 5000) And &HFFFFFF, 3)
        PutLE(d, 144 - 4, If(measuring, etalon + 1, 0), 2)
        PutLE(d, 147 - 4, 10000, 2)
        PutLE(d, 149 - 4, CLng(FlowHz(t) / 1000 * 2000), 2)
        d(152 - 4) = 10
        Return Frame(&H20, d)
    End Function

    ' K: divTime, channel mode, 245 samples (raw/4) of analog 5 over the last divTime*245 ms.
    Private Function DivSamples(t As Double) As Byte()
        Dim d(248) As Byte
        d(0) = 10
        For k As Integer = 4 To 248
            d(k) = CByte(Analog(5, t - (248 - k) * 0.01) \ 4)
        Next
        Return Frame(AscW("K"c), d)
    End Function

    ' E: 13 x (min, max, ms of min, ms of max) of the analogs over the last 10 s, 24-bit each, from frame byte 8.
    Private Function Extremes(t As Double) As Byte()
        Dim d(198) As Byte
        d(0) = 10
        For i As Integer = 0 To 12
            Dim lo As Integer = Integer.MaxValue, hi As Integer = -1, tlo, thi As Integer
            For ms As Integer = 0 To 10000 Step 100
                Dim v As Integer = Analog(i Mod 8, t - 10 + ms / 1000)
                If v < lo Then lo = v : tlo = ms
                If v > hi Then hi = v : thi = ms
            Next
            Dim vals() As Integer = {lo, hi, tlo, thi}
            For k As Integer = 0 To 3
                PutLE(d, 4 + 3 * (4 * i + k), vals(k), 3)
            Next
        Next
        Return Frame(AscW("E"c), d)
    End Function

    ' S: 319 edge records (flags: bit 7 falling, bits 0-3 meter 0-3; 24-bit time in 10 us) of the meter pulses.
    Private Function Scope(t As Double) As Byte()
        Dim d(1282) As Byte, n As Integer = 319
        PutLE(d, 0, n, 2) : PutLE(d, 2, n, 2)
        Dim period As Double = 100000 / FlowHz(t)
        For k As Integer = 0 To n - 1
            Dim ch As Integer = k Mod 4, edge As Integer = (k \ 4) Mod 2
            d(4 + 4 * k) = CByte(ch Or (edge << 7))
            PutLE(d, 5 + 4 * k, CLng(((k \ 8) + edge / 2) * period + ch * 7) And &HFFFFFF, 3)
        Next
        Return Frame(AscW("S"c), d)
    End Function
End Class
