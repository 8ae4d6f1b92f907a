' Stands in for the test rig of ControlComponent_Bravotia2014 (the device behind its serial port): it keeps the route,
' pump speeds, regulating valves, flaps, balances and the measurement that the 41-byte requests command, lets them
' move with time, and answers each request: the 250-byte status (type 0x20), the 'K' DIV block (command 4), the
' switch counters (type 'D', command 9), and short 'E'/'S' frames for commands 6/7. Fixed: inputs 4-7 on, v2 5000;
' RS485 errors and the other bytes 0.
Public Class ControlComponent_Bravotia2014
    Implements IRigControl

    Private ReadOnly t0 As Date = Date.Now
    Private Kohuty As ULong, KohutyH As ULong, Adresy As Boolean
    Private Pumpy(4) As Double                      ' % of each pump's speed
    Private Poloha(7) As Double, Ciel(7) As Double  ' regulating valves, raw 0..1023
    Private StavRV(7) As Byte
    Private Klapka(4) As Double                     ' flap positions 0..1
    Private Vaha(2) As Double                       ' balances, 0..1 of their range
    Private Bezi As Boolean, Etalon As Integer, Metoda As Byte, StopDo As Date
    Private Tiky As Double, Pulzy As Double, Pulzy2 As Double, Merace(15) As Double, PulzyZaSek As Double
    Private Prepnutia(71) As UInteger
    Private Udalosti As New List(Of Byte())         ' scope records: flap switchings
    Private Min() As Integer = Enumerable.Repeat(Integer.MaxValue, 16).ToArray(), Max(15) As Integer
    Private Posledny As Date = Date.Now

    Public ReadOnly Property RequestLength As Integer Implements IRigControl.RequestLength
        Get
            Return 41
        End Get
    End Property

    Public Function Describe(req As Byte()) As String Implements IRigControl.Describe
        Dim s As String = "cmd " & req(1) & " par " & req(3).ToString("X2")
        If req(1) = 1 Then s &= " start etalon " & (req(3) And 7) & " ref " & ReadLE(req, 4, 3) & "/" & ReadLE(req, 7, 3)
        If req(10) = 1 Then s &= " route " & ReadLE(req, 11, 5).ToString("X") & "/" & ReadLE(req, 16, 4).ToString("X")
        If req(10) = 2 Then s &= " meters " & req(11) & "," & req(12) & "," & req(13) & "," & req(14)
        s &= " pumps " & String.Join(",", req.Skip(20).Take(5).Select(Function(b) Math.Round(b / 2.55)))
        If req(25) <> 0 Then s &= " RV" & req(25) & " mode " & req(26).ToString("X2") & " " & ReadLE(req, 27, 2) & ".." & ReadLE(req, 29, 2)
        Return s & " filter " & ReadLE(req, 34, 2) & " DIV limit " & req(37)
    End Function

    Public Function Answer(req As Byte()) As Byte() Implements IRigControl.Answer
        Pohni()
        Prijmi(req)
        Select Case req(1) And &H3F
            Case 4 : Return DivBlok()
            Case 6 : Return Extremy()
            Case 7 : Return Scope()
            Case 9 : Return Prepinace()
        End Select
        Return Stav()
    End Function

    Private Function Otv(n As Integer) As Boolean
        Return If(n < 40, (Kohuty >> n) And 1UL, (KohutyH >> (n - 40)) And 1UL) <> 0
    End Function

    ' The commands of one request.
    Private Sub Prijmi(req As Byte())
        Select Case req(1) And &H3F
            Case 1
                Bezi = True : Etalon = req(3) And 7 : Metoda = req(3)
                Tiky = 0 : Pulzy = 0 : Pulzy2 = 0 : Array.Clear(Merace, 0, 16)
                Udalosti.Add(New Byte() {CByte(Etalon), 1})
            Case 2
                If Bezi Then Udalosti.Add(New Byte() {CByte(Etalon), 0})
                Bezi = False : StopDo = Date.Now.AddSeconds(3)
            Case 8
                Udalosti.Clear()
        End Select
        If req(10) = 1 Then
            Dim k As ULong = ReadLE(req, 11, 5), kh As ULong = ReadLE(req, 16, 4)
            For i As Integer = 0 To 71
                If If(i < 40, ((k Xor Kohuty) >> i) And 1UL, ((kh Xor KohutyH) >> (i - 40)) And 1UL) <> 0 Then Prepnutia(i) += 1UI
            Next
            Kohuty = k : KohutyH = kh
        End If
        If req(10) = 2 Then Adresy = True
        For i As Integer = 0 To 4
            Pumpy(i) = If(Otv(40 + i), req(20 + i) / 2.55, 0)
        Next
        Dim v As Integer = req(25) - 1, m As Byte = req(26)
        If v >= 0 AndAlso v < 8 Then
            Dim a As Double = ReadLE(req, 27, 2), b As Double = ReadLE(req, 29, 2)
            If (m And &H30) = &H30 Then
                ' repeat the last move
            ElseIf (m And 8) <> 0 Then
                Ciel(v) = Math.Max(0, Math.Min(1023, Poloha(v) + If((m And 128) <> 0, -a, a) * 2))
            ElseIf (m And 32) <> 0 Then
                Ciel(v) = (a + b) / 2
            ElseIf (m And 16) <> 0 Then
                Ciel(v) = 1023 * (a + b) / 2 / 13107.2 / 2.2
            End If
            StavRV(v) = 1
        End If
    End Sub

    ' Everything that moves with time since the last request.
    Private Sub Pohni()
        Dim dt As Double = Math.Min(5, (Date.Now - Posledny).TotalSeconds)
        Posledny = Date.Now
        For i As Integer = 0 To 7
            Dim krok As Double = Math.Max(-60 * dt, Math.Min(60 * dt, Ciel(i) - Poloha(i)))
            Poloha(i) += krok
            If StavRV(i) = 1 AndAlso Math.Abs(Ciel(i) - Poloha(i)) < 1 Then StavRV(i) = 2
        Next
        Dim div As Integer = If(Etalon <= 2, 0, Etalon - 2)
        For i As Integer = 0 To 4
            Dim ciel As Double = If(Bezi AndAlso i = div, 1, 0)
            Klapka(i) += Math.Max(-dt, Math.Min(dt, ciel - Klapka(i)))
        Next
        ' flow in m3/h: pumps P1-P3 feed the ring, through VL11 and VL12 to the DIV lines that are open
        Dim prietok As Double = 0
        If Otv(2) AndAlso Otv(9) AndAlso (Otv(12) OrElse Otv(17) OrElse Otv(20) OrElse Otv(23) OrElse Otv(45)) Then
            prietok = (Pumpy(0) + Pumpy(1) + Pumpy(2)) / 300 * 30
        End If
        Dim plnenie() As Integer = {14, 21, 46}, vypust() As Integer = {32, 34, 36}
        For i As Integer = 0 To 2
            If Otv(plnenie(i)) Then Vaha(i) = Math.Min(1, Vaha(i) + prietok * dt / 3600 / (i + 1))
            If Otv(vypust(i)) Then Vaha(i) = Math.Max(0, Vaha(i) - 0.02 * dt)
        Next
        PulzyZaSek = prietok * 1000 / 3.6 / 10
        If Bezi Then
            Tiky += 5000 * dt
            Pulzy += PulzyZaSek * dt
            If Etalon = 0 Then Pulzy2 += PulzyZaSek * dt * 0.98
            For i As Integer = 0 To 15
                Merace(i) += PulzyZaSek * dt * (1 + 0.002 * i)
            Next
        End If
    End Sub

    Private Function Analog(i As Integer) As Integer
        Select Case i
            Case 0 To 7 : Return CInt(Poloha(i))
            Case 8 To 12 : Return CInt(1023 * Klapka(i - 8))
            Case Else : Return CInt(1023 * Vaha(i - 13))
        End Select
    End Function

    ' 250-byte status: data(k) is frame byte k+4 (the control's Poz - 5).
    Private Function Stav() As Byte()
        Dim d(243) As Byte, s As Double = (Date.Now - t0).TotalSeconds
        Dim st As ULong = If(Bezi AndAlso Etalon < 7, &H100UL Or CULng(Etalon), 0UL) Or If(Date.Now < StopDo, &H2000UL, 0UL)
        PutLE(d, 1, st, 4)
        d(5) = If(Adresy, 2, 0)
        Dim vyst As ULong = Kohuty And Not &H7C000000UL
        For i As Integer = 0 To 4
            If Klapka(i) > 0.5 Then vyst = vyst Or (1UL << (26 + i))
        Next
        PutLE(d, 6, vyst, 5)
        PutLE(d, 11, KohutyH, 4)
        PutLE(d, 28, CULng(&HF0 Or If(Bezi, 1, 0)), 4)                     ' inputs
        For i As Integer = 0 To 15
            Dim a As Integer = Analog(i)
            PutLE(d, 32 + 2 * i, CULng(a), 2)
            Min(i) = Math.Min(Min(i), a) : Max(i) = Math.Max(Max(i), a)
        Next
        For i As Integer = 0 To 7                                           ' temperatures, raw 0.1 degC
            PutLE(d, 64 + 2 * i, CULng(200 + 15 * Math.Sin(s / 120 + i) + 2 * i), 2)
        Next
        For i As Integer = 0 To 3                                           ' pressures, float32 big-endian
            Dim p As Single = CSng(50 + 3 * (Pumpy(0) + Pumpy(1) + Pumpy(2) + Pumpy(3)) / (i + 1) + 2 * Math.Sin(s / 30 + i))
            Dim b As Byte() = BitConverter.GetBytes(p)
            Array.Reverse(b)
            b.CopyTo(d, 80 + 4 * i)
        Next
        PutLE(d, 96, CULng(Pulzy) And &HFFFFFFUL, 3)
        PutLE(d, 99, CULng(Pulzy2) And &HFFFFFFUL, 3)
        For i As Integer = 0 To 7
            d(104 + i) = CByte(StavRV(i) << 5)
        Next
        For i As Integer = 0 To 7                                           ' channels 1-8: count, time /5000 s
            If (Metoda And &H10) <> 0 Then
                PutLE(d, 112 + 6 * i, CULng(Merace(i)) And &HFFFFFFUL, 3)
                PutLE(d, 115 + 6 * i, CULng(Tiky) And &HFFFFFFUL, 3)
            Else
                PutLE(d, 112 + 6 * i, CULng(Merace(i)) And &HFFFFFFUL, 3)
            End If
            PutLE(d, 184 + 2 * i, CULng(Merace(i)) And &HFFFFUL, 2)
            PutLE(d, 160 + 3 * i, CULng(Merace(8 + i)) And &HFFFFFFUL, 3)
            PutLE(d, 200 + 2 * i, CULng(Merace(8 + i)) And &HFFFFUL, 2)
        Next
        PutLE(d, 216, CULng(Tiky), 4)
        PutLE(d, 220, If(Bezi, CULng(Etalon + 1), 0UL), 2)
        PutLE(d, 223, 5000, 2)
        PutLE(d, 225, CULng(PulzyZaSek * If(Bezi, 1, 0)), 2)
        PutLE(d, 232, CULng(90 + 30 * (1 - Pumpy(0) / 100)), 2)             ' flap time, ms
        PutLE(d, 236, CULng(Tiky / 5), 4)                                     ' reference time, ms
        Return Frame(&H20, d)
    End Function

    ' 'K': [4] flap time ms, [5] etalon code, then 247 samples (1 ms each) of the flap's travel, raw/4.
    Private Function DivBlok() As Byte()
        Dim d(248) As Byte, cas As Double = 90 + 30 * (1 - Pumpy(0) / 100)
        d(0) = CByte(cas) : d(1) = CByte(Etalon)
        For i As Integer = 0 To 246
            Dim x As Double = Math.Max(0, Math.Min(1, (i - 20) / (cas - 20)))
            d(2 + i) = CByte(255 * (3 * x * x - 2 * x * x * x))
        Next
        Return Frame(Asc("K"), d)
    End Function

    ' 'E': min and max of the 16 analog channels since the last 'E'.
    Private Function Extremy() As Byte()
        Dim d(198) As Byte
        For i As Integer = 0 To 15
            PutLE(d, 4 * i, CULng(Math.Max(0, Min(i))), 2) : PutLE(d, 4 * i + 2, CULng(Max(i)), 2)
            Min(i) = Integer.MaxValue : Max(i) = 0
        Next
        Return Frame(Asc("E"), d)
    End Function

    ' 'S': record count, then 4-byte records (flap, on/off in bit 7) of the flap switchings since the last reset.
    Private Function Scope() As Byte()
        Dim d(1282) As Byte, n As Integer = Math.Min(Udalosti.Count, 300)
        PutLE(d, 0, CULng(n), 2)
        For i As Integer = 0 To n - 1
            d(4 + 4 * i) = CByte(Udalosti(i)(0) Or (Udalosti(i)(1) << 7))
        Next
        Return Frame(Asc("S"), d)
    End Function

    ' 'D': 88 four-byte slots; slots 8-15 and 24-87 count the switchings of valves 0-7 and 8-71.
    Private Function Prepinace() As Byte()
        Dim d(351) As Byte
        For i As Integer = 0 To 71
            PutLE(d, 4 * If(i < 8, 8 + i, 16 + i), Prepnutia(i), 4)
        Next
        Return Frame(Asc("D"), d)
    End Function
End Class
