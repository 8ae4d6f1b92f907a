Namespace ControlComponent3F300
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    'vseobecna cast: prijem odpovede, poskladanie a odoslanie poziadavky
    Sub MakeExtCom(ByVal Tx As Boolean)
        Dim Par As Byte
        Dim Poc As Integer
        Dim PocV As Integer
        Dim PocPb As Integer
        Dim Slova() As Byte
        Dim chksum As UInt16
        Dim MPVentil As Integer
        Dim OffsKon As UInteger
        Dim Kanal As Integer
        Dim CKan As Integer
        Dim Susl As Byte
        Dim PriznakV As Byte
        Dim Mess As String
        Dim rKoh As ULong
        Dim OVdrz As UInteger
        ' Casovac counts every call of this routine and is shown in Label1.
        Casovac = Casovac + 1
        Label1.Text = Str(Casovac)
        ' From here on any runtime error skips to the next statement. Err.Number is tested right
        ' after the open attempt, so Label5 reports that failure, and Err stays set until the
        ' Err.Clear at the end.
        On Error Resume Next
        If SerialPort1.IsOpen = False Then SerialPort1.Open()
        If Err.Number <> 0 Then
            Label5.Visible = True
            Label5.Text = "COM Err" & vbCrLf & Err.Description
        Else
            Label5.Visible = False
        End If

        'prijem spravy
        PrijmiSpravu()

        ' The reply to the previous request is read even when Tx is False; only building and
        ' sending a new request is skipped.
        If Tx = False Then Exit Sub

        'Ochrana
        If Dovolene = True Then
            ' PrehodKl carries a one-shot flap request. Bit &H100 starts a test with the standard
            ' in the low three bits, and values above 1 are moved up by one, so &H103 gives
            ' EtalonSkusky 4. Bit 512 asks for a stop, and when both bits are set the stop wins
            ' because Prikaz = 2 is written last.
            If PrehodKl > 0 Then
                If (PrehodKl And &H100) Then
                    EtalonSkusky = PrehodKl And 7
                    If EtalonSkusky > 1 Then EtalonSkusky = EtalonSkusky + 1
                    Metoda = 1
                    Prikaz = 1
                    Parametre = &HFFFFF
                End If
                If (PrehodKl And 512) Then
                    ParStop = 15
                    Prikaz = 2
                End If
                ' Clearing the request and re-enabling the buttons makes it run only once.
                PrehodKl = 0
                Button10.Enabled = True
                Button11.Enabled = True
                Button12.Enabled = True
                Button14.Enabled = True
            End If
            ' PrehodEt with bit &H100 starts a test with the current EtalonSkusky. Keeping only
            ' the low three bits removes the start bit, so the next call does not start again.
            If PrehodEt > 0 Then
                If (PrehodEt And &H100) Then
                    Prikaz = 1
                    Parametre = &HFFFFF
                End If
                PrehodEt = PrehodEt And 7
            End If
        Else
            ' Without Dovolene, pending flap and standard requests are dropped, not kept for
            ' later.
            PrehodKl = 0
            PrehodEt = 0
        End If

        Par = 0
        ' With no command pending, the tick serves one special request in the order DajAn, DajExt,
        ' DajScope. A flag at 1 is raised to 2 and stays there, repeating the same command on
        ' every tick until PrijmiSpravu accepts the matching reply.
        Select Case Prikaz
            Case 0
                If DajAn = 1 Then DajAn = 2
                If DajAn = 2 Then
                    Prikaz = 4
                Else
                    If DajExt = 1 Then DajExt = 2
                    If DajExt = 2 Then
                        Prikaz = 6
                    Else
                        If DajScope = 1 Then DajScope = 2
                        If DajScope = 2 Then Prikaz = 7
                    End If
                End If
            Case 1
                ' Par packs the standard as EtalonSkusky - 1 in bits 0-2 and maps Metoda bits 1,
                ' 4, 2 and 8 to &H8, &H10, &H40 and &H80. Metoda bits &H80 and &H40 go to Susl,
                ' which is ORed into the command byte. Example: EtalonSkusky 4 with Metoda 5 gives
                ' Par = 3 Or &H8 Or &H10 = &H1B.
                If EtalonSkusky > 0 Then Par = EtalonSkusky - 1
                If Metoda And 1 Then Par = Par Or &H8
                If Metoda And 4 Then Par = Par Or &H10
                If Metoda And 2 Then Par = Par Or &H40
                If Metoda And 8 Then Par = Par Or &H80
                If Metoda And &H80 Then Susl = Susl Or &H80
                If Metoda And &H40 Then Susl = Susl Or &H40
            Case 2
                Par = ParStop
                Susl = 0
        End Select

        ' prikaz, dlzka (doplni sa nizsie), parameter, referencne impulzy
        Mess = ChrW(Prikaz Or Susl) & ChrW(0) & ChrW(Par) & ChrW(Parametre And &HFF) & ChrW((Parametre >> 8) And &HFF) & ChrW((Parametre >> 16) And &HFF) & ChrW(0)
        ' Mess holds one byte per character: each ChrW value is 0-255, and AscW reads it back
        ' below. PosliKohut is turned into bit 39 of Kohuty, which keeps the valve word selected
        ' on every request until a status reply clears that bit.
        If PosliKohut = True Then
            Kohuty = Kohuty Or &H8000000000UL
            PosliKohut = False
        End If
        ' The selector byte says what the seven route bytes carry. It is 1 for Kohuty while bit 39
        ' is set. It is 2 for the meter addresses while Stat4 bit 1 is clear or PoslatAMeret is
        ' below 2. Otherwise it is 0 with Kohuty.
        If (Kohuty And &H8000000000UL) <> 0 Then
            Mess = Mess & ChrW(1)
            rKoh = Kohuty
        Else
            If ((Stat4 And 2) = 0) Or (PoslatAMeret < 2) Then
                Mess = Mess & ChrW(2)
                ' The four AdresaP bytes are packed low first, so route bytes 4-6 go out as zero
                ' in this case.
                rKoh = CULng(AdresaP(0)) + (CULng(AdresaP(1)) << 8) + (CULng(AdresaP(2)) << 16) + (CULng(AdresaP(3)) << 24)
            Else
                Mess = Mess & ChrW(0)
                rKoh = Kohuty
            End If
        End If
        ' 56 bitov cesty (kohuty, VB, VZ15, cerpadla 48-53), heslo, otacky siestich cerpadiel
        For Poc = 0 To 6
            ' Seven bytes of rKoh are sent, lowest first; when Kohuty is sent, bit 39 travels in
            ' the fifth byte.
            Mess = Mess & ChrW((rKoh >> (8 * Poc)) And 255)
        Next
        Mess = Mess & ChrW(HesloC And 255)
        For Poc = 0 To 5
            ' Each speed is scaled by 163.84 and sent high byte first, the opposite order from the
            ' other fields. For example, 50 gives 8192, sent as &H20 then &H00.
            OVdrz = CUInt(OtackyFM(Poc) * 163.84!)
            Mess = Mess & ChrW((OVdrz >> 8) And 255) & ChrW(OVdrz And 255)
        Next
        ' Zeroing these makes all five valve bytes zero when no valve command is built on this
        ' call.
        PocV = 0
        PocPb = 0
        MPVentil = 0
        'Ventily - pravidla
        If NastavRV = 1 Then
            ' NastavRV 1 marks a requested valve command. It becomes 2 once sent, and any valid
            ' reply returns it to 0; ZVentil 0 cancels the request at once.
            NastavRV = 2
            If ZVentil = 0 Then
                NastavRV = 0
            Else
                MPVentil = ZVentil
                If ZVentil = 6 Then MPVentil = 7

                ' ZVMod counts from 1, so Case 0 here is mode 1.
                Select Case ZVMod - 1
                    Case 0
                        ' Mode 1 sends the magnitude with the sign in bit 128. ZCasPohybu(0) = -12
                        ' on valve 2 gives PocV 12 and MPVentil 2 Or 8 Or 128 = 138. Valve 6
                        ' multiplies by 550 first, so -0.5 gives 275.
                        PocV = Math.Abs(CInt(ZCasPohybu(0)))
                        If ZVentil <> 6 Then
                            MPVentil = MPVentil Or 8
                            If ZCasPohybu(0) < 0 Then MPVentil = MPVentil Or 128
                        Else
                            PocV = Math.Abs(CInt(550 * ZCasPohybu(0)))
                            If ZCasPohybu(0) < 0 Then MPVentil = MPVentil Or 128
                        End If
                    Case 1
                        If ZVentil <> 6 Then
                            MPVentil = MPVentil Or 32
                            ' Mode 2 converts both target values to raw AD units on the valve's
                            ' zero-based channel ZVentil - 1.
                            PocV = VypocetADRaw(ZVentil - 1, ZCasPohybu(0))
                            PocPb = VypocetADRaw(ZVentil - 1, ZCasPohybu(1))
                        Else
                            PocV = Math.Abs(CInt(550 * ZCasPohybu(0)))
                        End If
                    Case 2
                        If ZVentil <> 6 Then
                            MPVentil = MPVentil Or 16
                            ' Mode 3 scales by 13107.2 with CInt rounding, so 2.5 becomes 32768.
                            PocV = CInt(13107.2 * ZCasPohybu(0))
                            PocPb = CInt(13107.2 * ZCasPohybu(1))
                        Else
                            ' For valve 6, mode 3 sends no valve command (MPVentil 0). It sends
                            ' flag &H42 with OffsKon = 2 * ZCasPohybu(0), which goes out further
                            ' down inside PocV.
                            OffsKon = CUInt(2 * ZCasPohybu(0))
                            MPVentil = 0
                            PriznakV = &H42
                        End If
                    Case 3
                        PocV = 0
                        MPVentil = MPVentil Or 16 Or 32
                        PriznakV = 32
                End Select
            End If
        End If

        ' The valve block is MPVentil, then PocV and PocPb each low byte first; only the low 16
        ' bits of each count are kept.
        Mess = Mess & ChrW(MPVentil And 255) & ChrW(PocV And 255) & ChrW((PocV >> 8) And 255) & ChrW(PocPb And 255) & ChrW((PocPb >> 8) And 255)
        ' PocV is reused for the offset word. OffsKon is zero unless set above, and OffsKon 3
        ' gives 39321.6, which rounds to 39322.
        PocV = 13107.2 * OffsKon

        ' hranica klapky etalonu: kanaly DIV 8..11 ako v SpracujAnalog
        Select Case EtalonSkusky
            ' Standards 0-2 share channel 8 with HranicaAK(0), and standards 3-5 use channels 9-11
            ' with HranicaAK(1) to HranicaAK(3). Any other value leaves Kanal and CKan at 0.
            Case 0, 1, 2
                Kanal = 8
                CKan = 0
            Case 3
                Kanal = 9
                CKan = 1
            Case 4
                Kanal = 10
                CKan = 2
            Case 5
                Kanal = 11
                CKan = 3
        End Select

        PocPb = VypocetADRaw(Kanal, HranicaAK(CKan))

        ' Stat4 bit 3 forces 255. Otherwise the raw value is quartered and held in 0-254, so raw
        ' 600 gives 150 and raw 1200 gives 254.
        If Stat4 And 8 Then
            PocPb = 255
        Else
            PocPb = (PocPb / 4)
            If PocPb < 0 Then
                PocPb = 0
            ElseIf PocPb > 254 Then
                PocPb = 254
            End If
        End If

        ' The tail is PriznakV, the offset word low first, RegKonst, a zero, KFilter low first,
        ' the threshold byte, StabRV and HFImp.
        Mess = Mess & ChrW(PriznakV) & ChrW(PocV And 255) & ChrW((PocV >> 8) And 255) & ChrW(RegKonst And 255) & ChrW(0) & ChrW(KFilter And 255) & ChrW((KFilter >> 8) And 255) & ChrW(PocPb) & ChrW(StabRV And 255) & ChrW(HFImp And 255)
        ' The length byte counts every message byte after the command and length bytes, so it can
        ' only be written once Mess is complete.
        Mid$(Mess, 2, 1) = ChrW(Len(Mess) - 2)
        ' Slova gets Len(Mess) + 3 bytes: the &H10 start byte, the message and two checksum bytes.
        ReDim Slova(Len(Mess) + 2)
        chksum = 0
        Slova(0) = &H10
        ' The checksum is the 16-bit sum of the message bytes without the start byte. After the
        ' loop Poc is Len(Mess) + 1, which places the checksum right after the message, low byte
        ' first.
        For Poc = 1 To Len(Mess)
            Slova(Poc) = AscW(Mid$(Mess, Poc, 1))
            chksum = (chksum + Slova(Poc)) And UInt16.MaxValue
        Next
        Slova(Poc) = chksum And 255
        Slova(Poc + 1) = (chksum >> 8) And 255

        ' Leftover input is dropped so the byte count PrijmiSpravu checks next time belongs to the
        ' reply to this request.
        SerialPort1.DiscardInBuffer()
        If Prikaz <> 7 And Timer1.Interval > 1000 Then Timer1.Interval = 1000
        If Prikaz = 7 Then Timer1.Interval = 2000
        ' CakamDlzku is the full reply length PrijmiSpravu waits for. The status reply of 229
        ' bytes is the &HE0 (224) counted bytes plus three header and two checksum bytes.
        Select Case Prikaz
            Case 4
                CakamDlzku = 255
            Case 6
                CakamDlzku = 205
            Case 7
                CakamDlzku = 1289
            Case Else
                CakamDlzku = 229
        End Select
        If SerialPort1.IsOpen = True Then SerialPort1.Write(Slova, 0, Slova.Length)
        lblIndikCom.Visible = Not lblIndikCom.Visible
        ' Commands are one-shot: the next request sends Prikaz 0 unless something sets it again.
        Prikaz = 0
        VyplnUdajeL(status, StavDA)
        Err.Clear() ' chyba portu tu skoncila (Label5), nie pre dalsie obsluhy (Button13)
    End Sub

    ''' <summary>
    ''' Status reply (type &amp;H20, length byte &amp;HE0, 229 bytes): status 5-9, outputs 10-14, fMState
    ''' 15, inputs 17, analog words 0-7 at 35 down to 21, temperatures 37-52, pressures 53 and 57,
    ''' weights 61 and 65, reference pulses 69, valve states 74-78, flap analog words 8-11 at 79-86,
    ''' the meter block 107-214 (SpracSpravy), StavDA 215, revolutions 218, pulses 220, DIV time 223,
    ''' RS485 errors 225.
    ''' </summary>
    Private Sub PrijmiSpravu()
        Dim chksum As UInt32 = 0
        Dim v1, v2 As UInt32
        Dim mask As UInt32
        Dim i, y As Integer
        Dim delka As UInt32
        Dim v As UInt32
        Dim Meranie As Byte
        Dim Rv As Single
        ' Bufer holds 1501 bytes, and larger inputs are cut to that size before reading.
        Dim Bufer(1500) As Byte

        With SerialPort1
            ' The receive indicator stays red until data is read, turns cyan when read, and turns
            ' green-yellow once the checksum matches.
            lblIndikComR.BackColor = Color.Red
            ' Nothing is read until the whole expected reply is buffered, so a partial reply stays
            ' in the port; CakamDlzku 0 means no reply is awaited.
            If .BytesToRead < CakamDlzku Or CakamDlzku = 0 Then Exit Sub

            delka = .BytesToRead
            If delka > Bufer.Length Then delka = Bufer.Length
            .Read(Bufer, 0, delka)
            Label26.Text = Str(delka)
            lblIndikComR.BackColor = Color.Cyan

            ' kontrola kompletnosti sprav
            If (Bufer(3) = &H20) And (Bufer(2) <> &HE0) Then Exit Sub
            If (Bufer(0) <> &H10) Or (Bufer(1) <> &H1) Then Exit Sub

            ' While a special request is outstanding, only its reply type K, E or S is accepted,
            ' so a status reply cannot end it.
            If (DajAn = 2) And (Bufer(3) <> Asc("K")) Then Exit Sub
            If (DajExt = 2) And (Bufer(3) <> Asc("E")) Then Exit Sub
            If (DajScope = 2) And (Bufer(3) <> Asc("S")) Then Exit Sub
            ' For K, E and S replies the length is the count received minus five framing bytes, so
            ' 1289 bytes give 1284; other replies use byte 2.
            If Bufer(3) = Asc("K") Or Bufer(3) = Asc("E") Or Bufer(3) = Asc("S") Then
                If delka < 5 Then Exit Sub
                delka -= 5
            Else
                delka = Bufer(2)
            End If
            chksum = 0
            ' Bytes 1 to delka + 2 are summed. After the loop i equals delka + 3, the position of
            ' the checksum low byte, with the high byte after it. A status reply with delka 224
            ' sums bytes 1-226 and reads its checksum at 227 and 228.
            For i = 1 To delka + 2
                chksum = &HFFFFUL And (chksum + Bufer(i))
            Next
            If ((chksum And &HFF) <> Bufer(i)) Or ((chksum >> 8 And &HFF) <> Bufer(i + 1)) Then Exit Sub
            lblIndikComR.BackColor = Color.GreenYellow

            lblChyba.Visible = False
            ' Any reply that passes the checksum completes a valve command that was sent.
            If NastavRV = 2 Then NastavRV = 0
            ' DajAn goes back to 0 when served, while DajExt and DajScope are set to 3 instead.
            If DajAn = 2 Then
                DajAn = 0
                SpracujAnalog(Bufer, delka)
                If vidFormGraf Then
                    FormGraf.KresliGraf()
                    FormGraf.BringToFront()
                End If
            ElseIf DajExt = 2 Then
                DajExt = 3
                ' odpoved E: kanaly 0-11, najnizsie a najvyssie slovo po 2 bajtoch od bajtu 4
                For i = 0 To 11
                    ' Twelve channels are read, four bytes each from byte 4: the lowest word, then
                    ' the highest word.
                    VyslExt(i, 0) = CVI(Bufer, 4 + 4 * i) : VyslExt(i, 1) = CVI(Bufer, 6 + 4 * i)
                Next
            ElseIf DajScope = 2 Then
                DajScope = 3
                SpracujScope(Bufer, delka)
            Else
                ' status joins the value CVLL reads at byte 5 with byte 9 as bits 32-39; the RS485
                ' error word is added below as bits 40 and up.
                status = CVLL(Bufer, 5) Or (CULng(Bufer(9)) << 32)
                ' With status bit 8 set, the low three bits pick the measurement; otherwise
                ' Meranie stays 0. Only values 0-4 match the loop that updates the reference
                ' pulses.
                If (status And &H100) <> 0 Then Meranie = CByte(status And 7)
                Stat4 = Bufer(9)
                ' PoslatAMeret counts replies with Stat4 bit 1 set, up to 2, and reaching 2 ends
                ' the sending of meter addresses in MakeExtCom.
                If ((Stat4 And 2) <> 0) And PoslatAMeret < 2 Then PoslatAMeret += 1
                Chyby485 = CVI(Bufer, 225)
                status = status Or (CULng(Chyby485) << 40)
                ' Clearing bit 39 ends the repeated sending of Kohuty requested through
                ' PosliKohut.
                Kohuty = Kohuty And &HFFFFFF7FFFFFFFFFUL
                Vystupy = CVLL(Bufer, 10) Or (CULng(Bufer(14)) << 32)
                ' klapky Kl1-Kl4 (bity 34-37) podla vystupov
                Kohuty = (Kohuty And Not &H3C00000000UL) Or (Vystupy And &H3C00000000UL)
                fMState(0) = CVI(Bufer, 15)
                Vstupy = CVL(Bufer, 17)
                For i = 0 To 4
                    If i = Meranie Then
                        etPulses(0) = CVL(Bufer, 69)
                        ReferenceVolume = etPulses(0) * KonstEt(i + 1) / 7200
                    End If
                Next

                StavDA = CVI(Bufer, 215)
                For i = 0 To 4
                    rValveStatus(i) = (CByte(Bufer(74 + i) >> 5)) And 7
                Next
                v1 = CVI(Bufer, 220)
                v2 = CVI(Bufer, 218)
                ' The reference frequency is five times v1 over v2, so v1 100 and v2 250 give 2.0.
                ' It is 0 when v2 or v1 is 0 or status bit 8 is clear.
                If v2 > 0 Then referenceFreq(0) = (v1 * 5.0F / v2) Else referenceFreq(0) = 0
                If Not (((status And &H100) <> 0) And (v1 > 0)) Then referenceFreq(0) = 0
                divTime(0) = Bufer(223)

                SpracSpravy(Bufer)
                ' Test hesla
                HesloC = 0
                ' Channels 0-7 come from bytes 35, 33 and so on down to 21, and channels 8-11 from
                ' bytes 79-85. HesloC is built from words 0-3: (w1 + w2 + w3) Xor w0, then folded
                ' into a byte, then 22 is added below 100 or 3 taken at 100 and above, with values
                ' below 5 kept. Example: 10, 20, 30, 40 gives 90 Xor 10 = 80, folded 80, result
                ' 102, which is echoed on the next request.
                For i = 0 To 11
                    If i < 8 Then v = CVI(Bufer, 35 - i - i) Else v = CVI(Bufer, 79 + 2 * (i - 8))
                    Select Case i
                        Case 0 : y = v
                        Case 1, 2 : HesloC += v
                        Case 3
                            HesloC = (HesloC + v) Xor (y)
                            HesloC = ((HesloC And &HFF) + (HesloC \ 256)) And &HFF
                            If HesloC < 5 Then
                            ElseIf HesloC < 100 Then
                                HesloC += 22
                            Else
                                HesloC -= 3
                            End If
                            HesloC = HesloC And &HFF
                    End Select
                    ' Analogy is a percentage between the two calibration points, so v 600 with
                    ' calibration 200 and 1000 gives 50. Channels 0-4 are held at 0 or more, and
                    ' every channel at 99 or less.
                    Analogy(i) = (100 * (CInt(v) - CInt(irVCalib(i, 0)))) / (CInt(irVCalib(i, 1)) - CInt(irVCalib(i, 0)))
                    AnalogyRaw(i, 0) = v
                    If i < 5 And Analogy(i) < 0 Then Analogy(i) = 0
                    If Analogy(i) > 99 Then Analogy(i) = 99
                Next
                For i = 1 To 5
                    ' RValvePosition is 1-based, so valve n takes channel n - 1.
                    RValvePosition(i) = Analogy(i - 1)
                Next

                ' teplota podla kalibracnej krivky
                If (Chyby485 And &H1) = 0 Then
                    ' Temperatures update only while Chyby485 bit 0 is clear; otherwise the last
                    ' values stay. Each word is built low byte first from bytes 37 + 2i and 38 +
                    ' 2i and passed through a fourth-degree polynomial with coefficients AAA(i,
                    ' 0-4).
                    For i = 0 To 7
                        v = Bufer(38 + i + i - 1) + (CInt(Bufer(38 + i + i)) << 8)
                        AnalogyRaw(i, 1) = v
                        Rv = CSng(v)
                        ZTeplota(i) = AAA(i, 0) + AAA(i, 1) * Rv + AAA(i, 2) * Rv * Rv + AAA(i, 3) * Rv * Rv * Rv + AAA(i, 4) * Rv * Rv * Rv * Rv
                    Next
                    temperature = ZTeplota
                End If

                ' mask doubles from &H100 to &H200, so Chyby485 bits 8 and 9 flag pressures 0 and
                ' 1. On error the label turns red and the pressure keeps its value; without Stat4
                ' bit 1 it is not updated either. Weights are decoded in every case.
                mask = &H100
                For i = 0 To 1
                    If (Chyby485 And mask) = 0 Then
                        If (Stat4 And 2) <> 0 Then pressure(i) = DekodujTlak(Bufer, 54 + 4 * i - 1, 2)
                        If i = 0 Then Label61.BackColor = Color.LightBlue Else Label62.BackColor = Color.LightBlue
                    Else
                        If i = 0 Then Label61.BackColor = Color.Red Else Label62.BackColor = Color.Red
                    End If
                    Weight(i) = DekodujTlak(Bufer, 61 + 4 * i, 2)
                    mask += mask
                Next
            End If
        End With
    End Sub

End Class
End Namespace
