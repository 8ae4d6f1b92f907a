Namespace ControlComponent_Bravotia2014
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    ' Vymena s riadiacou skrinou, kazdy tik Timer1: prijem odpovede, potom poziadavka (DlzkaO bajtov):
    ' 0 STX, 1 prikaz, 2 dlzka (DlzkaO-5), 3 Par (etalon bity 0-2, metody), 4-6 Parametre(0), 7-9 Parametre(1),
    ' 10 volba (1 kohuty, 2 adresy meracov, 0 nic), 11-15 Kohuty/AdresaP, 16-19 KohutyH, 20-24 OtackyFM (255=100%),
    ' 25 ventil, 26 mod ventilu, 27-28 PocV, 29-30 PocPb, 31 priznak, 32 RegKonst, 33 StabRV, 34-35 KFilter,
    ' 36 HFImp, 37 hranica DIV, 38 0, 39-40 sucet bajtov 1..38.
    Sub MakeExtCom(ByVal Tx As Boolean)
        Dim Par As Byte
        Dim Susl As Byte
        Dim PocV As Integer
        Dim PocPb As Integer
        Dim MPVentil As Integer
        Dim PriznakV As Byte
        Dim rKoh As ULong
        Dim Vol As Byte
        ' Slova has DlzkaO bytes. Fields are written at fixed indices and the checksum into the
        ' last two, and any byte not written stays 0.
        Dim Slova(DlzkaO - 1) As Byte
        Dim chksum As UInt16
        Dim DIVk As Integer
        Dim Hranica As Integer
        Casovac = Casovac + 1
        Label1.Text = Str(Casovac)
        On Error Resume Next
        ' Timer1 runs only while ExternalCom is False, and this is re-evaluated on every call.
        Timer1.Enabled = Not ExternalCom
        ' The port is opened only when CisloPortu is above 0. An open failure is shown in Label5
        ' and cleared at once, so later statements start with Err empty.
        If SerialPort1.IsOpen = False And CisloPortu > 0 Then SerialPort1.Open()
        If Err.Number <> 0 Then
            Label5.Visible = True
            Label5.Text = "COM Err" & vbCrLf & Err.Description
            Err.Clear()
        Else
            Label5.Visible = False
        End If

        ' The previous reply is read before anything is sent, even when Tx is False.
        PrijmiSpravu()

        If Tx = False Then Exit Sub

        If Dovolene = True Then
            If PrehodKl > 0 Then
                ' Klapka n (Kl1..Kl5 na DIV1..DIV5): start s etalonom toho DIV, alebo stop ked je otvorena
                If (PrehodKl And &H100) Then
                    ' Example: PrehodKl &H104 sets EtalonSkusky 5, Metoda 1 and both Parametre
                    ' words to &HFFFFF. Bit 512 then asks for a stop, which wins if both bits are
                    ' set.
                    EtalonSkusky = PrehodKl And 7
                    If EtalonSkusky > 1 Then EtalonSkusky += 1
                    Metoda = 1
                    Prikaz = 1
                    Parametre = New UInt32() {&HFFFFF, &HFFFFF}
                End If
                If (PrehodKl And 512) Then
                    ParStop = 15
                    Prikaz = 2
                End If
                PrehodKl = 0
                Button10.Enabled = True
                Button11.Enabled = True
                Button12.Enabled = True
                Button16.Enabled = True
                Button17.Enabled = True
            End If
            If PrehodEt > 0 Then
                ' A start from PrehodEt keeps the current EtalonSkusky, and masking to the low
                ' three bits prevents a repeated start.
                If (PrehodEt And &H100) Then
                    Prikaz = 1
                    Parametre = New UInt32() {&HFFFFF, &HFFFFF}
                End If
                PrehodEt = PrehodEt And 7
            End If
        Else
            ' Without Dovolene, pending requests are dropped.
            PrehodKl = 0
            PrehodEt = 0
        End If

        Par = 0
        Susl = 0
        Select Case Prikaz
            ' A flag at 1 moves to 2 only when no flag ahead of it in the order DajAn, DajExt,
            ' DajScope, DajSwitch is at 2. Prikaz follows the first flag found at 2, and a flag
            ' left at 2 gives the same command on the next idle call.
            Case 0
                If DajAn = 1 Then DajAn = 2
                If DajExt = 1 And DajAn <> 2 Then DajExt = 2
                If DajScope = 1 And DajAn <> 2 And DajExt <> 2 Then DajScope = 2
                If DajSwitch = 1 And DajAn <> 2 And DajExt <> 2 And DajScope <> 2 Then DajSwitch = 2
                If DajAn = 2 Then
                    Prikaz = 4
                ElseIf DajExt = 2 Then
                    Prikaz = 6
                ElseIf DajScope = 2 Then
                    Prikaz = 7
                ElseIf DajSwitch = 2 Then
                    Prikaz = 9
                End If
            Case 1
                ' Par carries EtalonSkusky unchanged in bits 0-2 and maps Metoda bits 1, 4, 16, 2
                ' and 8 to &H8, &H10, &H20, &H40 and &H80. EtalonSkusky 4 with Metoda 17 gives
                ' &H2C.
                Par = EtalonSkusky And 7
                If Metoda And 1 Then Par = Par Or &H8
                If Metoda And 4 Then Par = Par Or &H10
                If Metoda And 16 Then Par = Par Or &H20
                If Metoda And 2 Then Par = Par Or &H40
                If Metoda And 8 Then Par = Par Or &H80
                If Metoda And &H80 Then Susl = Susl Or &H80
                If Metoda And &H40 Then Susl = Susl Or &H40
            Case 2
                Par = ParStop
        End Select

        ' KZ: Del0/Del1 (CheckBox5/6) zmenene cez ZmenKohut, posielaju sa s kohutmi
        If KZ Then PosliKohut = True : KZ = False
        ' Vol 1 sends Kohuty once per PosliKohut, and PrijmiSpravu sets PosliKohut again while the
        ' outputs disagree with Kohuty. Otherwise addresses go out (Vol 2) until PoslatAMeret
        ' reaches 2, then Vol 0 with Kohuty.
        If PosliKohut = True Then
            PosliKohut = False
            Vol = 1
            rKoh = Kohuty
        ElseIf ((Stat4 And 2) = 0) Or (PoslatAMeret < 2) Then
            Vol = 2
            ' The addresses fill bytes 11-14, and byte 15 goes out as 0.
            rKoh = CULng(AdresaP(0)) + (CULng(AdresaP(1)) << 8) + (CULng(AdresaP(2)) << 16) + (CULng(AdresaP(3)) << 24)
        Else
            Vol = 0
            rKoh = Kohuty
        End If

        'Ventily - pravidla
        If NastavRV = 1 Then
            ' NastavRV 1 becomes 2 when sent and returns to 0 on the next valid reply; ZVentil 0
            ' cancels the request.
            NastavRV = 2
            If ZVentil = 0 Then
                NastavRV = 0
            Else
                ' ZVentil goes into byte 25 only when a mode set MPVentil, so a ZVMod outside 1-4
                ' sends no valve command.
                Select Case ZVMod
                    Case 1
                        ' Example: ZCasPohybu(0) = -7.4 gives PocV 7 and MPVentil 8 Or 128 = 136.
                        PocV = Math.Abs(CInt(ZCasPohybu(0)))
                        MPVentil = 8
                        If ZCasPohybu(0) < 0 Then MPVentil = MPVentil Or 128
                    Case 2
                        MPVentil = 32
                        PocV = VypocetADRaw(ZVentil - 1, ZCasPohybu(0))
                        PocPb = VypocetADRaw(ZVentil - 1, ZCasPohybu(1))
                    Case 3
                        MPVentil = 16
                        ' Mode 3 scales by 13107.2 with CInt rounding, so 1.5 gives 19661; only
                        ' the low 16 bits are sent.
                        PocV = CInt(13107.2 * ZCasPohybu(0))
                        PocPb = CInt(13107.2 * ZCasPohybu(1))
                    Case 4
                        MPVentil = 16 Or 32
                        PriznakV = 32
                End Select
            End If
        End If

        ' hranica DIV toho DIV, na ktorom je zvoleny etalon (ako SpracujAnalog: 0-2 DIV1, 3-6 DIV2-DIV5)
        DIVk = 0
        ' DIVk is 1-4 for standards 3-6 and 0 otherwise, so EtalonSkusky 5 reads channel 11 with
        ' HranicaAK(3).
        If EtalonSkusky >= 3 And EtalonSkusky <= 6 Then DIVk = EtalonSkusky - 2
        ' The raw value is quartered and capped at 254 with no lower bound here, and Stat4 bit 3
        ' overrides it with 255 after the cap.
        Hranica = VypocetADRaw(8 + DIVk, HranicaAK(DIVk)) / 4
        If Hranica > 254 Then Hranica = 254
        If Stat4 And 8 Then Hranica = 255

        Slova(0) = &H10
        Slova(1) = Prikaz Or Susl
        Slova(2) = DlzkaO - 5
        Slova(3) = Par
        For i As Integer = 0 To 2
            ' Both Parametre words are sent as their low three bytes, low first.
            Slova(4 + i) = (Parametre(0) >> (8 * i)) And 255
            Slova(7 + i) = (Parametre(1) >> (8 * i)) And 255
        Next
        Slova(10) = Vol
        For i As Integer = 0 To 4
            Slova(11 + i) = (rKoh >> (8 * i)) And 255
            ' Speeds are held in 0-100 and scaled by 2.55, so 50 gives 127.5, which the Byte
            ' conversion rounds to 128.
            Slova(20 + i) = Math.Max(0, Math.Min(100, OtackyFM(i))) * 2.55
        Next
        For i As Integer = 0 To 3
            ' KohutyH goes out on every request, whatever Vol is.
            Slova(16 + i) = (KohutyH >> (8 * i)) And 255
        Next
        Slova(25) = If(MPVentil <> 0, ZVentil, 0)
        Slova(26) = MPVentil
        Slova(27) = PocV And 255
        Slova(28) = (PocV >> 8) And 255
        Slova(29) = PocPb And 255
        Slova(30) = (PocPb >> 8) And 255
        Slova(31) = PriznakV
        Slova(32) = RegKonst And 255
        Slova(33) = StabRV And 255
        Slova(34) = KFilter And 255
        Slova(35) = (KFilter >> 8) And 255
        Slova(36) = If(HFImp <> 0, 1, 0)
        Slova(37) = Hranica
        chksum = 0
        ' Widening to Integer before the mask keeps the UInt16 sum from overflowing.
        For i As Integer = 1 To DlzkaO - 3
            chksum = (CInt(chksum) + Slova(i)) And UInt16.MaxValue
        Next
        Slova(DlzkaO - 2) = chksum And 255
        Slova(DlzkaO - 1) = (chksum >> 8) And 255

        ' Leftover input is dropped so the next read counts only this request's reply.
        SerialPort1.DiscardInBuffer()
        If Prikaz <> 7 And Timer1.Interval > 1000 Then Timer1.Interval = 1000
        If Prikaz = 7 Then Timer1.Interval = 2000
        Select Case Prikaz
            Case 4
                CakamDlzku = 255
            Case 6
                CakamDlzku = 205
            Case 7
                CakamDlzku = 1289
            ' Each special command has its own reply length, and status replies use DlzkaVstupSpr.
            Case 9
                CakamDlzku = 358
            Case Else
                CakamDlzku = DlzkaVstupSpr
        End Select
        If SerialPort1.IsOpen = True Then
            SerialPort1.Write(Slova, 0, DlzkaO)
            ' Vysielam counts sends since the last valid reply, which resets it in PrijmiSpravu;
            ' lblChyba shows after more than three.
            Vysielam += 1
            lblChyba.Visible = Vysielam > 3
        End If
        lblIndikCom.Visible = Not lblIndikCom.Visible
        Prikaz = 0
        RectangleShape1.Visible = Stav
        VyplnUdajeL(status, StavDA)
    End Sub

    Private Sub PrijmiSpravu()
        Dim Bufer(1500) As Byte
        Dim delka As UInt32
        Dim chksum As UInt32
        Dim i As Integer
        Dim ASK As UInt32
        Dim F1 As Single
        Dim Meranie As Integer
        Dim v1, v2 As UInt32

        ' Without a configured port, nothing is read.
        If CisloPortu = 0 Then Exit Sub
        With SerialPort1
            lblIndikComR.BackColor = Color.Red
            ' Nothing is read until CakamDlzku bytes are buffered, and an empty buffer is skipped
            ' even when CakamDlzku is 0.
            If .BytesToRead < CakamDlzku Or .BytesToRead = 0 Then Exit Sub
            delka = .BytesToRead
            If delka > Bufer.Length Then delka = Bufer.Length
            ' PDlzka keeps the raw byte count before the length is recomputed below.
            PDlzka = delka
            .Read(Bufer, 0, delka)
        End With
        Label26.Text = Str(delka)
        lblIndikComR.BackColor = Color.Cyan

        If (Bufer(0) <> &H10) Or (Bufer(1) <> 1) Then Exit Sub
        ' A status reply must carry DlzkaVstupSpr - 5 in its length byte, matching the count
        ' MakeExtCom waits for.
        If (Bufer(3) = &H20) And (Bufer(2) <> DlzkaVstupSpr - 5) Then Exit Sub
        If (DajAn = 2) And (Bufer(3) <> Asc("K")) Then Exit Sub
        If (DajExt = 2) And (Bufer(3) <> Asc("E")) Then Exit Sub
        If (DajScope = 2) And (Bufer(3) <> Asc("S")) Then Exit Sub
        If (DajSwitch = 2) And (Bufer(3) <> Asc("D")) Then Exit Sub
        ' odpovede na specialne prikazy maju dlzku podla prijatych bajtov
        If Bufer(3) = Asc("K") Or Bufer(3) = Asc("E") Or Bufer(3) = Asc("S") Or Bufer(3) = Asc("D") Then
            ' The guard keeps the unsigned subtraction from wrapping. A 358-byte D reply gives
            ' 353.
            If delka < 5 Then Exit Sub
            delka -= 5
        Else
            delka = Bufer(2)
        End If
        chksum = 0
        ' Bytes 1 to delka + 2 are summed, and the checksum is read at delka + 3 and delka + 4,
        ' low byte first.
        For i = 1 To delka + 2
            chksum = &HFFFFUL And (chksum + Bufer(i))
        Next
        If ((chksum And &HFF) <> Bufer(i)) Or (((chksum >> 8) And &HFF) <> Bufer(i + 1)) Then Exit Sub
        lblIndikComR.BackColor = Color.GreenYellow

        Vysielam = 0 : lblChyba.Visible = False
        If NastavRV = 2 Then NastavRV = 0
        If DajAn = 2 Then
            DajAn = 0
            SpracujAnalog(Bufer, delka)
            If vidFormGraf Then
                FormGraf.KresliGraf()
                FormGraf.BringToFront()
            End If
        ElseIf DajExt = 2 Then
            DajExt = 3
            For i = 0 To 15 ' extremy: min a max kanala i (2+2 bajty)
                VyslExt(i, 0) = CVI(Bufer, 4 + 4 * i) : VyslExt(i, 1) = CVI(Bufer, 6 + 4 * i)
            Next
        ElseIf DajScope = 2 Then
            ' A scope reply only advances DajScope to 3; the buffer is not processed here.
            DajScope = 3
        ElseIf DajSwitch = 2 Then
            SpracujSwitch(Bufer, delka)
        ElseIf Bufer(3) = &H20 Then
            status = CVLL(Bufer, 5) Or (CULng(Bufer(9)) << 32)
            Stat4 = Bufer(9)
            If ((Stat4 And 2) <> 0) And PoslatAMeret < 2 Then PoslatAMeret += 1
            Chyby485 = CVI(Bufer, PozChyb485 - 1)
            ' Chyby485 bits 7 and 6 drive Label20 and Label24.
            Label20.Visible = (Chyby485 And 128) <> 0
            Label24.Visible = (Chyby485 And 64) <> 0
            status = status Or (CULng(Chyby485) << 40)

            ' klapky Kl1..Kl5 (kohuty 26-30) prestavuje skrina, ostatne kohuty sa posielaju znova ak nesedia
            Vystupy = CVLL(Bufer, PozVyst - 1) Or (CULng(Bufer(PozVyst + 3)) << 32)
            VystupyH = CVLL(Bufer, PozVyst + 4)
            ' A difference in any bit under MaskKoh or MaskKohH makes the next request resend the
            ' valves. Bits in MaskKoh keep their value from here, and the rest of the low 40 bits
            ' come from the outputs.
            If (((Vystupy Xor Kohuty) And MaskKoh) <> 0) Or (((VystupyH Xor KohutyH) And MaskKohH) <> 0) Then PosliKohut = True
            Kohuty = (Kohuty And MaskKoh) Or (Vystupy And Not MaskKoh And &HFFFFFFFFFFUL)
            rRoute = Kohuty
            Vstupy = CVLL(Bufer, PozVst - 1)

            ' Channels 0-12 are held in 0-99, while channels from 13 up are not clamped, so
            ' weights can read below zero or above their range.
            For i = 0 To PAnalog - 1
                ASK = CVI(Bufer, PozAnalog - 1 + 2 * i)
                AnalogyRaw(i, 0) = ASK
                Analogy(i) = 100 * (CSng(ASK) - irVCalib(i, 0)) / (CSng(irVCalib(i, 1)) - irVCalib(i, 0))
                If i < 13 Then
                    If Analogy(i) < 0 Then Analogy(i) = 0
                    If Analogy(i) > 99 Then Analogy(i) = 99
                End If
            Next
            For i = 1 To 8
                RValvePosition(i) = Analogy(i - 1)
            Next
            ' vahy su analogove kanaly 13-15 v % rozsahu vahy
            For i = 0 To 2
                ' Example: Analogy 40 with MaxVaha 50 gives a weight of 20.
                Weight(i) = Analogy(13 + i) * MaxVaha(i) / 100
            Next
            If (Chyby485 And 1) = 0 Then
                For i = 0 To 7 ' teploty
                    ASK = CVI(Bufer, PozGroch - 1 + 2 * i)
                    AnalogyRaw(i, 1) = ASK
                    F1 = ASK
                    ZTeplota(i) = AAA(i, 0) + AAA(i, 1) * F1 + AAA(i, 2) * F1 * F1 + AAA(i, 3) * F1 * F1 * F1 + AAA(i, 4) * F1 * F1 * F1 * F1
                Next
                temperature = ZTeplota
            End If
            For i = 0 To 3 ' tlaky
                ' Chyby485 bits 8-11 flag pressures 0-3. A pressure updates only when its bit is
                ' clear and Stat4 bit 1 is set; otherwise it keeps the last value.
                If ((Chyby485 And (&H100 << i)) = 0) And ((Stat4 And 2) <> 0) Then
                    pressure(i) = DekodujTlak(Bufer, PozMeret - 1 + 4 * i, 2)
                End If
            Next

            Meranie = 0
            ' Meranie is the low three bits of status when bit 8 is set and 0 otherwise, and it
            ' selects KonstEt for both reference volumes and the flow.
            If (status And &H100) <> 0 Then Meranie = status And 7
            etPulses(0) = CVL(Bufer, PozEt1 - 1)
            EtPulses2 = CVL(Bufer, PozEt1 + 2)
            ReferenceVolume(0) = etPulses(0) * KonstEt(Meranie) / 7200
            ReferenceVolume(1) = EtPulses2 * KonstEt(Meranie) / 7200
            For i = 0 To 7
                rValveStatus(i) = (Bufer(PozRVs - 1 + i) >> 5) And 7
            Next
            StavDA = CVI(Bufer, PozSDA - 1)
            ' v2 is read first and v1 two bytes later. The frequency is five times v1 over v2, and
            ' 0 unless both are positive and status bit 8 is set.
            v2 = CVI(Bufer, PozPer1 - 1)
            v1 = CVI(Bufer, PozPer1 + 1)
            If v2 > 0 And v1 > 0 And (status And &H100) <> 0 Then
                referenceFreq(0) = v1 * 5.0F / v2
            Else
                referenceFreq(0) = 0
            End If
            ' referenceFlow is KonstEt(Meranie) times half the frequency, so it is 0 whenever the
            ' frequency is.
            referenceFlow = KonstEt(Meranie) * referenceFreq(0) / 2
            ' The flow labels are reset only while a measurement runs. Meranie 0 shows Label59 and
            ' Label58, 1 and 2 show one each, 3-4 use three decimals, 5-6 use two, and 7 shows
            ' none. With bit 8 clear the labels keep their previous state.
            If (status And &H100) <> 0 Then
                Label57.Visible = False
                Label58.Visible = False
                Label59.Visible = False
                Label60.Visible = False
                Label78.Visible = False
                Label110.Visible = False
                Select Case Meranie
                    Case 0
                        Label59.Visible = True : Label59.Text = Format(referenceFlow, "#0.0000") & "m3/h"
                        Label58.Visible = True : Label58.Text = Format(referenceFlow, "#0.0000") & "m3/h"
                    Case 1
                        Label59.Visible = True : Label59.Text = Format(referenceFlow, "#0.0000") & "m3/h"
                    Case 2
                        Label58.Visible = True : Label58.Text = Format(referenceFlow, "#0.0000") & "m3/h"
                    Case 3
                        Label57.Visible = True : Label57.Text = Format(referenceFlow, "##0.000") & "m3/h"
                    Case 4
                        Label60.Visible = True : Label60.Text = Format(referenceFlow, "##0.000") & "m3/h"
                    Case 5
                        Label78.Visible = True : Label78.Text = Format(referenceFlow, "###0.00") & "m3/h"
                    Case 6
                        Label110.Visible = True : Label110.Text = Format(referenceFlow, "###0.00") & "m3/h"
                End Select
            End If
            ' SpracSpravy runs only for status replies.
            SpracSpravy(Bufer)
        End If
    End Sub

End Class
End Namespace
