Imports System.IO.Ports

Partial Public Class ControlCom2panel
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Copies the shared state last stored by PrijmiSpravu and SpracSpravy into the labels, gauges
    ''' and list box; it reads no serial data itself, so between frames it keeps showing the
    ''' previous values.
    ''' </summary>
    Friend Sub VyplnUdajeL(ByVal Status As UInt64, ByVal StavDA As UInt32)

        Label6.Text = "Stat: " & Hex(Status)
        ' KohutyO is updated only after this test, so KresliCestu runs only when Kohuty has
        ' changed since the previous call.
        If KohutyO <> Kohuty Then KresliCestu(Kohuty)
        Label12.Visible = ((Status And &H4000S) <> 0)

        KohutyO = Kohuty

        Label13.Text = Hex(Vstupy)
        Label14.Text = Str(StavDA)
        ' inicializovat polia vstupu analógovych signálov

        Label20.Text = "A0 " & Hex(AnalogyRaw(0, 0))
        ' Column 0 of AnalogyRaw holds the raw words behind Analogy, and column 1 holds the raw
        ' temperature words, so "G0" shows the raw value behind ZTeplota(0).
        Label21.Text = "A1 " & Hex(AnalogyRaw(1, 0))
        Label22.Text = "A2 " & Hex(AnalogyRaw(2, 0))
        Label23.Text = "G0 " & Hex(AnalogyRaw(0, 1))
        ' zobrazit okrem hexa aj prepocitanu hodnotu

        Label47.Text = Format(pressure(0), "###0.00") & " kPa"
        ' pressure is refreshed only when Stat4 bit 1 is set and the matching Chyby485 bit is
        ' clear; otherwise the last decoded value stays on screen.
        Label48.Text = Format(pressure(1), "###0.00") & " kPa"
        ' -----------------------------
        GaugeIndicator1.Value = Analogy(0)
        ' Analogy values arrive already scaled to percent, capped at 99, and floored at 0 for
        ' indexes 0 to 4.
        GaugeIndicator2.Value = Analogy(1)
        GaugeIndicator3.Value = Analogy(2)
        GaugeIndicator4.Value = Analogy(3)
        GaugeIndicator5.Value = Analogy(4)

        lblVaha1.Text = Format(Weight(0), "##0.000") & "kg"
        ' The gauge shows weight as a percentage of MaxVaha, capped at 100 but not floored; for
        ' example Weight 2.5 with MaxVaha 10 gives 25.
        Dim Proc As Single = 100 * Weight(0) / MaxVaha(0)
        If Proc > 100 Then Proc = 100
        GaugeVaha1.Value = Proc

        lblVaha2.Text = Format(Weight(1), "###0.00") & "kg"
        Proc = 100 * Weight(1) / MaxVaha(1)
        If Proc > 100 Then Proc = 100
        GaugeVaha2.Value = Proc

        lblT0.Text = Format(ZTeplota(0), "##0.00") & " °C"
        lblT2.Text = Format(ZTeplota(1), "##0.00") & " °C"
        lblT1.Text = Format(ZTeplota(2), "##0.00") & " °C"
        lblT3.Text = Format(ZTeplota(3), "##0.00") & " °C"
        Label25.Text = Format(referenceFreq, "0.00000") & " kHz (" & Format(ReferenceVolume, "###0.000") & " L )" 'Frequency
        ' RV
        ListBox2.Items.Clear()
        ' The list is rebuilt on every call: one line with the five 3-bit rValveStatus values,
        ' then one line for each of indexes 1 to 3 with wMeterPuls and etPulses, then Ttime.
        ListBox2.Items.Add("RV " & Hex(rValveStatus(0)) & ", " & Hex(rValveStatus(1)) & ", " & Hex(rValveStatus(2)) & ", " & Hex(rValveStatus(3)) & ", " & Hex(rValveStatus(4)))
        For i As Integer = 1 To 3
            ListBox2.Items.Add(vbCr & "V" & Str(i) & Str(wMeterPuls(i)) & ", " & Str(etPulses(i)))
        Next
        ListBox2.Items.Add(vbCr & "T" & Str(Ttime))

        ' A line is drawn in Voda only while its scale reads above 0.1 kg. Weight(1) drives
        ' LineShape28 and mask 2^18, and Weight(0) drives LineShape29 and mask 2^17.
        Dim BarvaLinie As Color = Prazdna
        If Weight(1) > 0.1 Then BarvaLinie = Voda
        LineShape28.BorderColor = BarvaLinie
        KresliKohutAV(Kohuty, 2 ^ 18, picK11, LineShape30, BarvaLinie, True)

        BarvaLinie = Prazdna
        If Weight(0) > 0.1 Then BarvaLinie = Voda
        Me.LineShape29.BorderColor = BarvaLinie
        Call KresliKohutAV(Kohuty, 2 ^ 17, picK10, LineShape31, BarvaLinie, True)

    End Sub

    ' --------------------------------------------------------------------------------------------

    Private Sub PrijmiSpravu()

        ' Reads the queued bytes in one block and checks the header and the 16-bit checksum. While
        ' DajAn, DajExt or DajScope equals 2, the frame goes to SpracujAnalog, SpracujExt or
        ' SpracujScope. Otherwise it is decoded at fixed offsets as the status frame whose fields
        ' VyplnUdajeL later shows.
        Dim chksum As UInt32 = 0
        Dim v1, v2 As UInt32

        Dim mask As UInt32

        Dim i, y As Integer

        Dim delka As UInt32
        Dim ixS(2) As String
        Dim v, w As UInt32

        Dim Bufer(1500) As Byte

        With SerialPort1

            lblIndikComR.BackColor = Color.Red

            ' Until CakamDlzku bytes are queued, nothing is read, so a partly arrived frame stays
            ' in the port buffer for a later call.
            If .BytesToRead < CakamDlzku Then Exit Sub

            delka = .BytesToRead
            ' Bufer holds 1501 bytes (indexes 0 to 1500). Any bytes beyond that remain in the port
            ' for the next call.
            If delka > Bufer.Length Then delka = Bufer.Length
            PDlzka = delka
            .Read(Bufer, 0, delka)
            Label26.Text = Str(delka)

            lblIndikComR.BackColor = Color.Cyan

            ' kontrola kompletnosti sprav
            If (Bufer(3) = &H20) And (Bufer(2) <> DlzkaVstupSpr - 5) Then Exit Sub
            ' Bytes already read are consumed, so a frame rejected by these tests is dropped
            ' rather than retried. Byte 0 must be &H10, byte 1 must be &H1, and byte 3 is the
            ' frame type.
            If (Bufer(0) <> &H10) Or (Bufer(1) <> &H1) Then Exit Sub

            ' While a K, E or S request is pending, frames of any other type are discarded.
            If (DajAn = 2) And (Bufer(3) <> Asc("K")) Then Exit Sub
            If (DajExt = 2) And (Bufer(3) <> Asc("E")) Then Exit Sub
            If (DajScope = 2) And (Bufer(3) <> Asc("S")) Then Exit Sub
            ' kratka odpoved, hlavicka, telo, kontolne data
            If Bufer(3) = Asc("K") Or Bufer(3) = Asc("E") Or Bufer(3) = Asc("S") Then
                ' For K, E and S frames the payload length is the byte count minus 5, which puts
                ' the two checksum bytes last. Other frames take the length from byte 2.
                If delka < 5 Then Exit Sub
                delka -= 5
            Else
                delka = Bufer(2)
            End If
            ' vypocet lubovolneho kontrolneho suctu
            chksum = 0
            ' Bytes 1 to delka+2 are summed and kept to 16 bits. When the loop ends, i equals
            ' delka+3, so the low and high checksum bytes are read from i and i+1. Example: delka
            ' 10 sums bytes 1 to 12, and the checksum sits at bytes 13 and 14.
            For i = 1 To delka + 2
                chksum = &HFFFFUL And (chksum + Bufer(i))
            Next

            ' test kontrolneho suctu
            If ((chksum And &HFF) <> Bufer(i)) Or ((chksum >> 8 And &HFF) <> Bufer(i + 1)) Then Exit Sub
            ' Only a frame that passes every check turns the indicator green and clears Vysielam
            ' and lblChyba.
            lblIndikComR.BackColor = Color.GreenYellow

            Vysielam = 0 : lblChyba.Visible = False
            If NastavRV = 2 Then NastavRV = 0
            ' DajAn goes from 2 back to 0, while DajExt and DajScope go from 2 to 3, which leaves
            ' a state distinct from 0 after their data has arrived.
            If DajAn = 2 Then
                DajAn = 0
                SpracujAnalog(Bufer, delka)
            ElseIf DajExt = 2 Then
                DajExt = 3
                SpracujExt(Bufer, delka)
            ElseIf DajScope = 2 Then
                DajScope = 3
                SpracujScope(Bufer, delka)
            Else
                ' Status frames alone move DajScope from 8 to 9 and clear RiadV when its bit 8 is
                ' set.
                If DajScope = 8 Then DajScope = 9
                If (RiadV And 256) <> 0 Then RiadV = 0
                ' zoradenie validnych zber dat - E00000000000EF......EFF0012345614370F0001
                status = CVLL(Bufer, 5) Or (CULng(Bufer(9)) << 32)
                ' prvy test, ci EndTime
                If (status And &H100) <> 0 Then
                    ' vyhodnotime stav vsetkych en
                    Meranie = CByte(status And 7)
                    ' status is the 4-byte little-endian word at offset 5, with byte 9 as bits 32
                    ' to 39. Meranie is bits 0 to 2 (0 to 7). StavDA set here is later replaced by
                    ' the word at offset 144.
                    StavDA = (Meranie + 1)
                Else
                    ' vyhodnotime len stav meralneho potrubia, ostatne en vynulujeme
                    Label11.Visible = False
                    ' Without status bit 8, all five flow labels are hidden.
                    Label24.Visible = False
                    Label49.Visible = False
                    Label50.Visible = False
                    Label51.Visible = False
                    StavDA = 0
                End If
                ' Stat4 is the same byte 9 that forms status bits 32 to 39. Its bit 1 lets
                ' PoslatAMeret count up to 2 and also allows pressures to be decoded.
                Stat4 = Bufer(9)
                If ((Stat4 And 2) <> 0) And PoslatAMeret < 2 Then PoslatAMeret += 1
                ' Chyby485 is ORed into status from bit 40 upward. Its bit 0 gates the temperature
                ' block, and bits 8 and 9 gate the two pressures.
                Chyby485 = CVI(Bufer, 154)
                status = status Or (CULng(Chyby485) << 40)
                ' Kohuty bit 39 is cleared on every status frame, and bits 15 and 14 are then
                ' copied from the same bits of Vystupy.
                Kohuty = Kohuty And &HFFFFFF7FFFFFFFFFUL
                Vystupy = CVLL(Bufer, 10)
                If (Vystupy And &H8000) <> 0 Then Kohuty = Kohuty Or &H8000UL Else Kohuty = Kohuty And &HFFFFFFFFFFFF7FFFUL 'ku16
                If (Vystupy And &H4000) <> 0 Then Kohuty = Kohuty Or &H4000UL Else Kohuty = Kohuty And &HFFFFFFFFFFFFBFFFUL
                ' prepnutie kohutov 
                fMState = CVI(Bufer, 15)
                ' fMState is the 16-bit word at offset 15, and Vstupy is the 3-byte value at
                ' offset 17.
                Vstupy = CVL(Bufer, 17) ' vystupy z pol
                ' The body runs only for i equal to Meranie, so Meranie 5 to 7 leaves etPulses(0)
                ' and ReferenceVolume unchanged. Example: 7200 pulses with KonstEt 2 gives
                ' ReferenceVolume 2.
                For i = 0 To 4
                    If i = Meranie Then
                        etPulses(0) = CVL(Bufer, 69)
                        ReferenceVolume = etPulses(0) * KonstEt(i + 1) / 7200
                    End If
                Next

                StavDA = CVI(Bufer, 144)
                Label14.Text = Str(StavDA) ' stavDA
                ' Shift binds tighter than And, so StavRegQ is status bits 16 to 23.
                StavRegQ = ((status >> 16 And &HFFS))
                For i = 0 To 4
                    ' Each rValveStatus is bits 5 to 7 of one byte from offsets 74 to 78, a value
                    ' from 0 to 7.
                    rValveStatus(i) = (CByte(Bufer(74 + i) >> 5)) And 7 ' rStates.B0: rv=rv And &h7
                Next
                v1 = CVI(Bufer, 149)
                v2 = CVI(Bufer, 147)
                ' referenceFreq is 5*v1/v2 from the words at offsets 149 and 147, and 0 when v2 is
                ' 0. Example: v1 1000 and v2 5000 give 1.0.
                If v2 > 0L Then referenceFreq = (v1 * 5.0F / v2) Else referenceFreq = 0
                ' PresnyK is KonstEt(Meranie+1)*referenceFreq/2 only when status bit 8 is set and
                ' v1 is nonzero. Example: KonstEt 3.6 at 1.0 gives 1.8. Otherwise both values are
                ' zeroed.
                If ((status And &H100) <> 0) And (v1 > 0) Then
                    PresnyK = KonstEt(Meranie + 1) * referenceFreq / 2.0F
                Else
                    PresnyK = 0
                    referenceFreq = 0
                End If
                referenceFlow = PresnyK
                ' Meranie chooses the single flow label that is shown, each with its own number of
                ' decimals. Meranie 5 to 7 leaves the labels as they were.
                If StavDA > 0 Then
                    Select Case Meranie
                        Case 0
                            Label11.Visible = True : Label11.Text = Format(referenceFlow, "#0.0000") & "m3/h"
                            Label24.Visible = False : Label49.Visible = False : Label50.Visible = False : Label51.Visible = False
                        Case 1
                            Label24.Visible = True : Label24.Text = Format(referenceFlow, "#0.0000") & "m3/h"
                            Label11.Visible = False : Label49.Visible = False : Label50.Visible = False : Label51.Visible = False
                        Case 2
                            Label49.Visible = True : Label49.Text = Format(referenceFlow, "##0.000") & "m3/h"
                            Label24.Visible = False : Label11.Visible = False : Label50.Visible = False : Label51.Visible = False
                        Case 3
                            Label50.Visible = True : Label50.Text = Format(referenceFlow, "###0.00") & "m3/h"
                            Label24.Visible = False : Label49.Visible = False : Label11.Visible = False : Label51.Visible = False
                        Case 4
                            Label51.Visible = True : Label51.Text = Format(referenceFlow, "#0.00000") & "m3/h"
                            Label24.Visible = False : Label49.Visible = False : Label50.Visible = False : Label11.Visible = False
                    End Select
                End If
                divTime = Bufer(152)
                If (status And &H20) <> 0 Then
                End If

                If (status And &H10S) <> 0 Then
                End If

                ' Skopirovat Raw a prepocitane hodnoty z protivzlubneho display 
                SpracSpravy(Bufer)
                ' Test hesla: 
                HesloC = 0
                ' Eight 16-bit words are read downward from offset 35, so word 0 sits at 35 and
                ' word 7 at 21. Words 0 to 3 also build HesloC: word 0 is saved in y, words 1 and
                ' 2 are summed, and word 3 is added and XORed with y. The result is folded to 8
                ' bits, then gets +22 if it lies from 5 to 99 and -3 if it is 100 or more.
                ' Example: a fold of 50 gives 72.
                For i = 0 To 7
                    v = CVI(Bufer, 35 - i - i)
                    Select Case i
                        Case 0 : y = v
                        Case 1, 2 : HesloC += v
                        Case 3
                            HesloC = (HesloC + v) Xor (y)
                            HesloC = ((HesloC And &HFF) + (HesloC \ 256)) And &HFF
                            w = HesloC
                            If w < 5 Then
                            ElseIf w < 100 Then
                                HesloC += 22
                            Else
                                HesloC -= 3
                            End If
                            HesloC = HesloC And &HFF
                    End Select
                    ' Linear scaling to percent between irVCalib(i,0) and irVCalib(i,1). Example:
                    ' calibration 1000 to 5000 and v 3000 give 50. Indexes 0 to 4 are floored at
                    ' 0, and every index is capped at 99.
                    Analogy(i) = (100 * (CSng(v) - irVCalib(i, 0))) / (irVCalib(i, 1) - irVCalib(i, 0))
                    AnalogyRaw(i, 0) = v
                    If i < 5 And Analogy(i) < 0 Then Analogy(i) = 0
                    If Analogy(i) > 99 Then Analogy(i) = 99
                Next
                For i = 1 To 5
                    ' RValvePosition is one-based, so positions 1 to 5 take Analogy 0 to 4.
                    RValvePosition(i) = Analogy(i - 1)
                Next

                ' teplota podla kalibracnej kuby
                y = 1
                Dim Rv As Single
                ' With Chyby485 bit 0 clear, word i has its low byte at 37+2i and its high byte at
                ' 38+2i. A fourth-order polynomial in the raw value, with coefficients
                ' AAA(i,0..4), converts it to ZTeplota(i). With the bit set, the old temperatures
                ' stay and LblTnazov turns red.
                If (Chyby485 And &H1) = 0 Then
                    For i = 0 To 7
                        v = Bufer(38 + i + i - 1) + (CInt(Bufer(38 + i + i)) << 8)
                        AnalogyRaw(i, y) = v
                        Rv = CSng(v)
                        ZTeplota(i) = AAA(i, 0) + AAA(i, 1) * Rv + AAA(i, 2) * Rv * Rv + AAA(i, 3) * Rv * Rv * Rv + AAA(i, 4) * Rv * Rv * Rv * Rv
                    Next
                    temperature = ZTeplota
                    LblTnazov.BackColor = Color.Green
                Else
                    LblTnazov.BackColor = Color.Red
                End If

                ' mask tests Chyby485 bit 8 for pressure 0 and then doubles to bit 9 for pressure
                ' 1. The values are 4-byte floats at offsets 53 and 57, decoded with Par 2. The
                ' label colour follows the error bit even when Stat4 leaves the pressure
                ' unchanged.
                mask = &H100S
                For i = 0 To 1
                    If (Chyby485 And mask) = 0 Then
                        If (Stat4 And 2) <> 0 Then pressure(i) = DekodujTlak(Bufer, 54 + 4 * i - 1, 2)
                        Select Case i
                            Case 0
                                Me.Label47.BackColor = Color.LightBlue
                            Case 1
                                Me.Label48.BackColor = Color.LightBlue
                        End Select
                    Else
                        Select Case i
                            Case 0
                                Me.Label47.BackColor = Color.Red
                            Case 1
                                Me.Label48.BackColor = Color.Red
                        End Select
                    End If
                    mask += mask
                Next

            End If

        End With

    End Sub

    ''' <summary>
    ''' Ttime is the 3-byte value at offset 140 divided by 5000. With On Error Resume Next, a
    ''' statement that fails is skipped and the old value is kept.
    ''' </summary>
    Friend Sub SpracSpravy(ByVal Bufer() As Byte)
        On Error Resume Next

        Dim KonstetOld As Single = ReferenceVolume
        Dim Rv As UInt64
        Rv = CVL(Bufer, 140)
        Ttime = Rv / 5000
        Dim deltaT As UInt32
        deltaT = 81
        Dim etP As UInt32 = 117
        ' With Metoda bit 2 set, wMeterPuls(i) is the word at 116, 118 or 120 and etPulses(i) is
        ' the 3-byte value at 80, 83 or 86. Otherwise wMeterPuls takes those 3-byte values and
        ' every etPulses copies etPulses(0), so this must run after PrijmiSpravu has set that
        ' value.
        For i = 1 To 3
            If Metoda And 4 Then
                wMeterPuls(i) = CVI(Bufer, etP - 1)
                etPulses(i) = CVL(Bufer, deltaT - 1)
            Else
                wMeterPuls(i) = CVL(Bufer, deltaT - 1)
                etPulses(i) = etPulses(0)
            End If
            deltaT += 3
            etP += 2
        Next
    End Sub

    ''' <summary>
    ''' SerialPort raises ErrorReceived off the UI thread, so the label colour is marshalled with
    ''' BeginInvoke. Discarding the input drops any bytes already received.
    ''' </summary>
    Private Sub SerialPort1_ErrorReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialErrorReceivedEventArgs) Handles SerialPort1.ErrorReceived
        On Error Resume Next
        With SerialPort1
            .DiscardInBuffer()
        End With
        Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(Sub() lblIndikCom.BackColor = Color.Red))

    End Sub

    ''' <summary>
    ''' A left click lowers the gauge by 1, and a right click raises it by 1.
    ''' </summary>
    Private Sub GaugeIndicator1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GaugeIndicator1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            GaugeIndicator1.Value -= 1
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            GaugeIndicator1.Value += 1
        End If
    End Sub

    ''' <summary>
    ''' Little-endian helpers: CVI builds 16 bits, CVL builds 24 bits, and CVLL builds 32 bits typed
    ''' as UInt64 so that callers can OR bits above 31. Example: bytes 34 12 give &amp;H1234.
    ''' </summary>
    Private Function CVI(ByVal Bufer() As Byte, ByVal zac As UInt32) As UInt32
        Return Bufer(zac) + (CInt(Bufer(zac + 1)) << 8)
    End Function

    Private Function CVL(ByVal Bufer() As Byte, ByVal zac As UInt32) As UInt32
        Return Bufer(zac) + (CInt(Bufer(zac + 1)) << 8) + (CInt(Bufer(zac + 2)) << 16)
    End Function

    Private Function CVLL(ByVal Bufer() As Byte, ByVal zac As UInt32) As UInt64
        Return Bufer(zac) + (CULng(Bufer(zac + 1)) << 8) + (CULng(Bufer(zac + 2)) << 16) + (CULng(Bufer(zac + 3)) << 24)
    End Function

    Private Sub SpracujScope(ByVal Bufer() As Byte, ByVal Dlzka As UInt32)

        ' Records are 4 bytes from offset 8: a byte whose bit 7 is the sign and whose low 4 bits
        ' are the channel, then a 3-byte value times 200. Index 0 of the third dimension holds the
        ' count, so the per-channel counters start at 1.
        Dim Citac(6) As UInt32
        Dim zac As Single, x As UInt32, i, Bajt As Integer, wsdl As Single, y, Neg, Chan As Integer, j, nsample As UInt32

        DajScope = 3 : ScopeSamples(0, 0, 0) = 1
        If Dlzka < 4 Then Exit Sub
        nsample = CVI(Bufer, 6)
        x = CVI(Bufer, 4)
        If x = 0 Then Exit Sub

        For i = 0 To 6
            Citac(i) = 1
        Next

        For i = 1 To 3
            ScopeSamples(i, 0, 0) = 0
        Next

        wsdl = 0 : zac = 0 : j = 0 : y = -1

        For i = 1 To Dlzka Step 4
            ' The loop stops once a record's last byte would pass Dlzka+2, the last byte before
            ' the checksum.
            If i + 10 > Dlzka + 2 Then Exit For
            Bajt = Bufer(i + 7)
            Neg = Bajt And &H80S
            Chan = Bajt And &HFS
            ' Records whose channel or counter falls outside Citac or ScopeSamples are skipped.
            If Chan <= Citac.GetUpperBound(0) AndAlso Chan <= ScopeSamples.GetUpperBound(0) AndAlso Citac(Chan) <= ScopeSamples.GetUpperBound(2) Then
                If Neg <> 0 Then Neg = 1
                ScopeSamples(Chan, Neg, Citac(Chan)) = 200 * CVL(Bufer, i + 8)
                If y < 0 Then y = ScopeSamples(Chan, Neg, Citac(Chan))
                If (wsdl = 0) And (ScopeSamples(Chan, Neg, Citac(Chan)) > 0) Then wsdl = ScopeSamples(Chan, Neg, Citac(Chan))
                If (zac = 0) And (ScopeSamples(Chan, Neg, Citac(Chan)) > wsdl) And (j < 4) Then
                    zac = ScopeSamples(Chan, Neg, Citac(Chan))
                    j += 1
                End If
                ' The slot of the opposite sign at the same sample index is marked -1.
                ScopeSamples(Chan, (Neg + 1) And 1, Citac(Chan)) = -1
                Citac(Chan) += 1
            End If
        Next

        For i = 0 To 3
            ' Counts are written for channels 0 to 3 only. Channel 0 keeps its initial 1 and
            ' channels 1 to 3 keep 0 when they received no samples.
            If Citac(i) > 1 Then ScopeSamples(i, 0, 0) = Citac(i) - 1
        Next

    End Sub

    Private Sub SpracujAnalog(ByVal Bufer() As Byte, ByVal Dlzka As UInt32)

        On Error Resume Next

        Dim divm As Integer
        ' Byte 4 is divTime. The low 3 bits of byte 5 choose a column and calibration row: 0, 1
        ' and 4 use column 0 and row 5, and every other value uses column 1 and row 6.
        divTime = Bufer(4)

        Dim i, y As Integer, j As UInt32

        divm = 0 : y = Bufer(5)

        Select Case y And &H7S
            Case 0, 1, 4
                divm = 0 : j = 5
            Case 2
                divm = 1 : j = 6
            Case Else
                divm = 1 : j = 6
        End Select

        For i = 6 To Dlzka
            ' Byte i goes to index i-8 and is scaled as 100*(4*byte-cal0)/(cal1-cal0). Example:
            ' calibration 0 to 1020 with byte 255 gives 100.
            DIVSamples(i - 8, divm) = (100.0F * (4.0F * Bufer(i) - irVCalib(j, 0)) / (irVCalib(j, 1) - irVCalib(j, 0)))
        Next

    End Sub

    ' odpoved E: 13 x 4 hodnot po 3 bajtoch od bajtu 8
    Private Sub SpracujExt(ByVal Bufer() As Byte, ByVal Dlzka As UInt32)
        Dim i, k, poz As Integer
        For i = 0 To 12
            For k = 0 To 3
                ' Example: i 1 and k 2 give poz 8+3*6 = 26. The method returns at the first value
                ' that would run past Dlzka+2, leaving the later entries unchanged.
                poz = 8 + 3 * (4 * i + k)
                If poz + 2 > Dlzka + 2 Then Exit Sub
                ExternalResults(i, k) = CVL(Bufer, poz)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Par sets the byte order so that pp(3) holds the sign and high exponent bits. The IEEE single
    ''' is then rebuilt by hand: the exponent is 8 bits minus 127, and each of the 24 mantissa bits
    ''' (with the implicit 1 forced on) adds 2^j. Example: Par 2 with bytes 3F 80 00 00 gives 1.0.
    ''' pp(3) equal to 0, or a Par other than 0 to 2, returns 0.
    ''' </summary>
    Private Function DekodujTlak(ByVal Bufer() As Byte, ByVal Pozicia As UInt32, ByVal Par As Integer)

        Dim y As Single, pp(3) As Integer, i, j As Integer, eL As Long
        y = 0
        Select Case Par
            Case 0 'normal
                For i = 0 To 3
                    pp(i) = Bufer(Pozicia + i)
                Next
            Case 1 ' switch first, last
                pp(0) = Bufer(Pozicia + 1)
                pp(1) = Bufer(Pozicia)
                pp(2) = Bufer(Pozicia + 3)
                pp(3) = Bufer(Pozicia + 2)
            Case 2 ' reverse
                pp(3) = Bufer(Pozicia)
                pp(2) = Bufer(Pozicia + 1)
                pp(1) = Bufer(Pozicia + 2)
                pp(0) = Bufer(Pozicia + 3)
        End Select
        Dim Exponent, Negat As Integer, Control As UInt64
        If pp(3) = 0 Then
            DekodujTlak = 0
            Exit Function
        End If
        Exponent = ((pp(3) And &H7F) << 1) + (pp(2) >> 7) - 127
        Negat = 1 : If (pp(3) And &H80) Then Negat = -1
        pp(2) = pp(2) Or &H80S
        eL = pp(0) + (pp(1) << 8) + (pp(2) << 16)
        Control = &H800000
        j = Exponent
        Do
            If eL And Control Then y += 2 ^ j
            j -= 1
            Control = Control >> 1
            If Control = 0 Then Exit Do
        Loop
        Return (y * Negat)

    End Function

    Private Sub picCe1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picCe1.Click
        PrehodKohut(2 ^ 16)
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' SendCommand is sent with fixed arguments. Button4 sends the same arguments except the
        ' fifth, where CheckBox1 takes priority over CheckBox2.
        Call SendCommand(1, 1, 2, 10000, 0, 0, 0, 15, 0, 0)
    End Sub

    Private Sub picRV1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRV1.MouseClick
        ' Clicks are ignored unless Dovolene is True. For each valve number, a left click sends
        ' -0.8 and a right click sends +0.8.
        If Dovolene = False Then Exit Sub
        If e.Button = System.Windows.Forms.MouseButtons.Left Then : Call ValveMove(1, 1, {-0.8, 0}) : End If
        If e.Button = System.Windows.Forms.MouseButtons.Right Then : Call ValveMove(1, 1, {0.8, 0}) : End If
    End Sub

    Private Sub picRV2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRV2.MouseClick
        If Dovolene = False Then Exit Sub
        If e.Button = System.Windows.Forms.MouseButtons.Left Then : Call ValveMove(2, 1, {-0.8, 0}) : End If
        If e.Button = System.Windows.Forms.MouseButtons.Right Then : Call ValveMove(2, 1, {0.8, 0}) : End If
    End Sub

    Private Sub picRV3_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRV3.MouseClick
        If Dovolene = False Then Exit Sub
        If e.Button = System.Windows.Forms.MouseButtons.Left Then : Call ValveMove(3, 1, {-0.8, 0}) : End If
        If e.Button = System.Windows.Forms.MouseButtons.Right Then : Call ValveMove(3, 1, {0.8, 0}) : End If
    End Sub

    Private Sub picRV4_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRV4.MouseClick
        If Dovolene = False Then Exit Sub
        If e.Button = System.Windows.Forms.MouseButtons.Left Then : Call ValveMove(4, 1, {-0.8, 0}) : End If
        If e.Button = System.Windows.Forms.MouseButtons.Right Then : Call ValveMove(4, 1, {0.8, 0}) : End If
    End Sub

    Private Sub picRV5_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRV5.MouseClick
        If Dovolene = False Then Exit Sub
        If e.Button = System.Windows.Forms.MouseButtons.Left Then : Call ValveMove(5, 1, {-0.8, 0}) : End If
        If e.Button = System.Windows.Forms.MouseButtons.Right Then : Call ValveMove(5, 1, {0.8, 0}) : End If
    End Sub

    Private Sub picK1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picK1.Click
        PrehodKohut(1)
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call ValveMove(1, 3, {90, 110})
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Call ValveMove(1, 2, {38, 42})
    End Sub

    Private Function VypocetADRaw(ByVal Vstup As UInt32, ByVal Hodnota As Single) As UInt32
        On Error Resume Next
        ' This inverts the percent scaling used for Analogy. Example: calibration 1000 to 5000 at
        ' 50 percent gives 3000.
        Return (Hodnota * (irVCalib(Vstup, 1) - irVCalib(Vstup, 0)) / 100) + irVCalib(Vstup, 0)
    End Function

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        If CheckBox1.Checked Then
            Call SendCommand(1, 1, 2, 10000, 65, 0, 0, 15, 0, 0)
        Else
            If CheckBox2.Checked Then
                Call SendCommand(1, 1, 2, 10000, 129, 0, 0, 15, 0, 0)
            Else
                Call SendCommand(1, 1, 2, 10000, 1, 0, 0, 15, 0, 0)
            End If
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Buttons 5 to 7 send command codes 2, 4 and 6 with fixed arguments.
        Call SendCommand(2, 0, 0, 0, 0, 0, 0, 0, 0, &H9FS)
    End Sub

    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        Call SendCommand(4, 0, 0, 0, 0, 0, 0, 0, 0, 0)
    End Sub

    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        SendCommand(6, 0, 0, 0, 0, 0, 0, 0, 0, 0) 'Sample
    End Sub

End Class
