' Turns byte buffers from serial messages into measurement arrays, shows them on gauges, labels
' and a diagnostic list, and sends commands when buttons and pictures are clicked. SpracSpravy,
' SpracujScope and SpracujAnalog read little-endian fields at fixed offsets through CVI, CVL and
' CVLL. They fill class-wide arrays such as wMeterPuls, etPulses, ImpulseTime, ScopeSamples and
' DIVSamples, which VyplnUdajeL and other code read later. DekodujTlak builds a 32-bit
' sign/exponent/mantissa float from four bytes in one of three byte orders. The click handlers
' pass fixed argument sets to SendCommand, ValveMove and PrehodKohut.
Imports System
Imports System.IO.Ports
Imports System.Math
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.XML

Namespace ControlComponent3F300
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' If KohM's bit is set in cesta, the open image depends on the colour and the orientation:
    ''' image 2 or 3 when VstFar equals Voda, otherwise 4 or 1, and the pipe border takes VstFar. If
    ''' the bit is clear, the closed image is 0 for horizontal or 10 for vertical, and the border
    ''' becomes Prazdna.
    ''' </summary>
    Private Sub KresliKohutAV(ByVal cesta As ULong, ByVal KohM As ULong, ByVal picKoh As Object, ByVal Rura As Object, ByVal VstFar As System.Drawing.Color, ByVal Vert As Boolean)
        If (cesta And KohM) <> 0 Then
            If VstFar = Voda Then
                If Vert = False Then picKoh.Image = ImageList1.Images.Item(2)
                If Vert = True Then picKoh.Image = ImageList1.Images.Item(3)
            Else
                If Vert = False Then picKoh.Image = ImageList1.Images.Item(4)
                If Vert = True Then picKoh.Image = ImageList1.Images.Item(1)
            End If
            Rura.BorderColor = VstFar
        Else
            If Vert = False Then
                picKoh.Image = ImageList1.Images.Item(0)
            Else
                picKoh.Image = ImageList1.Images.Item(10)
            End If
            Rura.BorderColor = Prazdna
        End If
    End Sub

    Friend Sub VyplnUdajeL(ByVal Status As ULong, ByVal StavDA As UInteger)
        Dim IND As Integer, IND1 As Integer
        Dim Hod As Single

        Label6.Text = "Stat: " & Hex(Status)
        ' The path is redrawn only when Module1.Kohuty differs from the value stored on the
        ' previous call. KohutyO is updated below, so repeated calls with an unchanged value skip
        ' the redraw.
        If KohutyO <> Module1.Kohuty Then KresliCestu(Module1.Kohuty)

        ' Bits &H4000 and &H2000 of Status switch the two indicator labels on or off.
        Label12.Visible = (Status And &H4000) <> 0
        Label67.Visible = (Status And &H2000) <> 0

        KohutyO = Module1.Kohuty

        Label13.Text = Hex(Vstupy)
        Label14.Text = Str(StavDA)

        GaugeIndicator1.Value = Analogy(0)
        GaugeIndicator2.Value = Analogy(1)
        GaugeIndicator3.Value = Analogy(2)
        GaugeIndicator4.Value = Analogy(3)
        GaugeIndicator5.Value = Analogy(4)
        GaugeIndicator6.Value = Analogy(5)

        GaugeKl1.Value = Analogy(8)
        GaugeKl2.Value = Analogy(9)
        GaugeKl3.Value = Analogy(10)
        GaugeKl4.Value = Analogy(11)

        ' The scale reading is shown as a percentage of MaxVaha, capped at 100 but not below. For
        ' example, 12.5 kg on a 50 kg maximum gives 25.
        Hod = 100.0F * Weight(0) / MaxVaha(0)
        If Hod > 100.0F Then Hod = 100.0F
        gaugeVaha1.Value = Hod
        lblVaha1.Text = Format(Weight(0), "###0.000") & " kg"

        Hod = 100.0F * Weight(1) / MaxVaha(1)
        If Hod > 100.0F Then Hod = 100.0F
        gaugeVaha2.Value = Hod
        ' The second scale is shown with four decimals, the first with three.
        lblVaha2.Text = Format(Weight(1), "##0.0000") & " kg"


        ' Each OtackyFM value is clamped to 100 only for the gauge. The array itself keeps the
        ' unclamped value.
        Hod = OtackyFM(0) : If Hod > 100.0F Then Hod = 100.0F
        GaugeIndicatorP1.Value = Hod
        Hod = OtackyFM(1) : If Hod > 100.0F Then Hod = 100.0F
        GaugeIndicatorP2.Value = Hod
        Hod = OtackyFM(2) : If Hod > 100.0F Then Hod = 100.0F
        GaugeIndicatorP3.Value = Hod
        Hod = OtackyFM(3) : If Hod > 100.0F Then Hod = 100.0F
        GaugeIndicatorP4.Value = Hod
        Hod = OtackyFM(4) : If Hod > 100.0F Then Hod = 100.0F
        GaugeIndicatorP5.Value = Hod
        ' The sixth value goes to GaugeIndicatorP7.
        Hod = OtackyFM(5) : If Hod > 100.0F Then Hod = 100.0F
        GaugeIndicatorP7.Value = Hod
        ' Arrays are reference types, so ConverterFreq and OtackyFM now refer to the same array.
        ConverterFreq = OtackyFM

        lblT0.Text = Format(ZTeplota(0), "##0.00") & " °C"
        lblT1.Text = Format(ZTeplota(1), "##0.00") & " °C"
        lblT2.Text = Format(ZTeplota(2), "##0.00") & " °C"
        lblT3.Text = Format(ZTeplota(3), "##0.00") & " °C"
        lblt4.Text = Format(ZTeplota(4), "##0.00") & " °C"
        lblT5.Text = Format(ZTeplota(5), "##0.00") & " °C"
        lblT6.Text = Format(ZTeplota(6), "##0.00") & " °C"
        lblT7.Text = Format(ZTeplota(7), "##0.00") & " °C"

        ' The raw pressure is divided by 100 for display, so 1234 shows as 12.340 bar.
        Label61.Text = Format(pressure(0) / 100.0F, "#0.000") & " bar"
        Label62.Text = Format(pressure(1) / 100.0F, "#0.000") & " bar"

        Label25.Text = Format(referenceFreq(0), "0.00000") & " kHz" & " (" & Format(ReferenceVolume, "###0.000") & " L )"
        ' The diagnostic list is cleared and rebuilt on every call, but only while CheckBox3 has
        ' made it visible.
        If ListBox2.Visible Then
            ListBox2.Items.Clear()
            ListBox2.Items.Add("RV " & Hex(rValveStatus(0)) & ", " & Hex(rValveStatus(1)) & _
                                ", " & Hex(rValveStatus(2)) & ", " & Hex(Me.rValveStatus(3)) & ", " & Hex(Me.rValveStatus(4)))

            ' Channels 1–6 and 9–16 are listed as pulses, et pulses and impulse time. Channels 7
            ' and 8 are not listed.
            For IND = 1 To 6
                ListBox2.Items.Add(vbCr & "V" & Str(IND) & Str(wMeterPuls(IND)) & ", " & _
                                Str(etPulses(IND)) & ", " & Str(ImpulseTime(IND)))
            Next IND

            For IND = 9 To 16
                ListBox2.Items.Add(vbCr & "V" & Str(IND) & Str(wMeterPuls(IND)) & ", " & _
                                Str(etPulses(IND)) & ", " & Str(ImpulseTime(IND)))
            Next IND

            ListBox2.Items.Add(vbCr & "T" & Str(Ttime))
            If ListBox2.Visible Then
                ListBox2.Items.Add("Kalib.et.")
                ListBox2.Items.Add(Str(KonstEt(1)) & ", " & Str(KonstEt(2)) & ", " & Str(KonstEt(3)) & ", " & Str(KonstEt(4)) & ", " & Str(KonstEt(5)))
                ListBox2.Items.Add(vbCr & "T.calib")
                ' Rows 0–7 of AAA are listed, five columns per row.
                For IND1 = 0 To 7
                    ListBox2.Items.Add(vbCr & Str(AAA(IND1, 0)) & ", " & Str(AAA(IND1, 1)) & ", " & Str(AAA(IND1, 2)) & ", " & Str(AAA(IND1, 3)) & ", " & Str(AAA(IND1, 4)))
                Next
                ListBox2.Items.Add(vbCr & "MERET")
                ListBox2.Items.Add(Str(AdresaP(0)) & ", " & Str(AdresaP(1)) & ", " & Str(AdresaP(2)) & ", " & Str(AdresaP(3)))
            End If

        End If

        Label65.Text = Str(MaxVaha(0)) & " kg"
        Label66.Text = Str(MaxVaha(1)) & " kg"
    End Sub

    Friend Sub SpracSpravy(ByVal Bufer() As Byte)
        Dim PocPuls As ULong, RezM As Single

        ' A failing read, such as an index past the end of a short buffer, skips only that
        ' statement. The affected field keeps its previous value.
        On Error Resume Next

        RezM = ReferenceVolume
        ' The 32-bit count at offset 211 is divided by 5000 to give Ttime. For example, 10000
        ' gives 2.
        PocPuls = CVLL(Bufer, 211)
        Ttime = PocPuls / 5000

        ' ADAd walks the 3-byte fields starting at 108 and ADAk walks the 2-byte fields starting
        ' at 180. ADA2 = 156 is where the second block begins, after 8 channels × 6 bytes.
        Dim ADAd As UInteger = 108, ADAk As UInteger = 180, ADA As Integer, ADA2 As UInteger

        ADA2 = ADAd + 48
        ImpulseTime(0) = Ttime

        For ADA = 1 To 8
            ' When bit 2 of Metoda is set, each channel has its own et count and impulse time. The
            ' impulse time is the 24-bit field 3 bytes after the count, divided by 5000.
            ' Otherwise, the pulse count comes from the 24-bit field, and the et count and time
            ' are copied from the shared values.
            If (Metoda And &H4) > 0 Then
                ' The "- 1" converts the 1-based offsets to array indices. For channel 1, this
                ' reads bytes 179–180 and 107–109.
                wMeterPuls(ADA) = CVI(Bufer, ADAk - 1)
                etPulses(ADA) = CVL(Bufer, ADAd - 1)
                ImpulseTime(ADA) = CVL(Bufer, ADAd + 3 - 1) / 5000
            Else
                wMeterPuls(ADA) = CVL(Bufer, ADAd - 1)
                etPulses(ADA) = etPulses(0)
                ImpulseTime(ADA) = Ttime
            End If

            ADAd = ADAd + 6
            ADAk = ADAk + 2
        Next

        ADAd = ADA2
        ADAk = 180 + 16
        ' Channels 9–16 use a 3-byte stride from 156 and a 2-byte stride from 196. Channel 9
        ' therefore reads bytes 155–157 and 195–196.
        For ADA = 9 To 16
            wMeterPuls(ADA) = CVI(Bufer, ADAk - 1)
            etPulses(ADA) = CVL(Bufer, ADAd - 1)
            ADAd = ADAd + 3
            ADAk = ADAk + 2
        Next


    End Sub

    ''' <summary>
    ''' SerialPort raises ErrorReceived on a secondary thread. Pending input is discarded, and the
    ''' indicator colour change is marshalled to the UI thread through BeginInvoke.
    ''' </summary>
    Private Sub SerialPort1_ErrorReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialErrorReceivedEventArgs) Handles SerialPort1.ErrorReceived
        On Error Resume Next
        With SerialPort1
            .DiscardInBuffer()
        End With
        Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(Sub() lblIndikCom.BackColor = Color.Red))
    End Sub

    Private Function CVI(ByVal Bufer() As Byte, ByVal zac As UInteger) As UInteger
        ' The first byte is the low byte, so bytes 0x34, 0x12 give 0x1234 (4660). CVL and CVLL add
        ' a third and fourth byte in the same way.
        CVI = Bufer(zac) + Bufer(zac + 1) * 2 ^ 8
    End Function
    Private Function CVL(ByVal Bufer() As Byte, ByVal zac As UInteger) As UInteger
        CVL = Bufer(zac) + Bufer(zac + 1) * 2 ^ 8 + Bufer(zac + 2) * 2 ^ 16
    End Function
    Private Function CVLL(ByVal Bufer() As Byte, ByVal zac As UInteger) As ULong
        CVLL = Bufer(zac) + Bufer(zac + 1) * 2 ^ 8 + Bufer(zac + 2) * 2 ^ 16 + Bufer(zac + 3) * 2 ^ 24
    End Function


    Private Sub SpracujScope(ByVal Bufer() As Byte, ByVal Dlzka As UInteger)
        Dim Poz(32) As UInteger
        Dim IND As Integer, Val1 As Single, Val2 As Single
        Dim Bod As Integer, ADC As Integer, Param As Integer
        Dim Stvrt As Integer, Sxmer As UInteger, Mer As UInteger, PocBajt As UInteger

        ' These two markers are set before the length checks, so they are set even when the method
        ' exits early.
        DajScope = 3
        ScopeSamples(0, 0, 0) = 1
        If Dlzka < 4 Then Exit Sub
        ' The byte count is read from offset 4. A zero count leaves every channel's sample data
        ' untouched.
        Sxmer = CVI(Bufer, 6) : PocBajt = CVI(Bufer, 4)
        If PocBajt = 0 Then Exit Sub

        ' Positions start at 1 because index 0 of each channel holds its sample count.
        For IND = 0 To 32 : Poz(IND) = 1 : Next
        For IND = 1 To 16 : ScopeSamples(IND, 0, 0) = 0 : Next
        Val1 = 0 : Val2 = 0 : Stvrt = -1 : Mer = 0

        ' Each 4-byte entry has a header byte at IND+7 and a 24-bit value at IND+8. In the header,
        ' bit 7 selects plane 0 or 1 and the low four bits give the channel (0–15). The value is
        ' scaled by 200.
        For IND = 1 To PocBajt Step 4
            ADC = Bufer(IND + 7)
            Bod = ADC And &H80
            Param = ADC And &HF
            If Param >= 0 Then
                If Bod <> 0 Then Bod = 1
                ScopeSamples(Param, Bod, Poz(Param)) = 200 * CVL(Bufer, IND + 8)

                If Stvrt < 0 Then Stvrt = ScopeSamples(Param, Bod, Poz(Param))
                If Val1 = 0 And ScopeSamples(Param, Bod, Poz(Param)) > 0 Then Val1 = ScopeSamples(Param, Bod, Poz(Param))
                If Val2 = 0 And ScopeSamples(Param, Bod, Poz(Param)) > Val1 And Mer < 4 Then
                    Val2 = ScopeSamples(Param, Bod, Poz(Param))
                    Mer = Mer + 1
                End If

                ' At the same position, the opposite plane is set to -1. Each position therefore
                ' holds a sample in one plane and -1 in the other.
                ScopeSamples(Param, (Bod + 1) And 1, Poz(Param)) = -1
                Poz(Param) = Poz(Param) + 1
            End If
        Next

        ' Count = next position − 1. For example, 5 samples on channel 3 leave Poz(3) at 6 and a
        ' count of 5. Channels 1–16 with no samples keep the 0 written above.
        For IND = 0 To 16
            If Poz(IND) > 1 Then ScopeSamples(IND, 0, 0) = Poz(IND) - 1
        Next

    End Sub

    Private Sub SpracujAnalog(ByVal Bufer() As Byte, ByVal Dlzka As UInteger)
        On Error Resume Next

        Dim IND As Integer, Pocz As Single
        Dim kde As Byte
        Dim div As Byte
        Dim VypVyp As Boolean, ZapZap As Boolean
        Dim meno As String = Now.ToString("yy_MM_dd")

        div = 0

        ' Byte 5's low three bits choose the channel. Values below 3 double the time step, DelKlX.
        ' Byte 4 times DelKlX gives divTime(0).
        kde = Bufer(5)
        DelKlX = 1

        If (kde And &H7) < 3 Then DelKlX = 2
        divTime(0) = Bufer(4) * DelKlX


        Pocz = 8

        ' Codes 3, 4 and 5 select channels 1–3 and calibration rows 9–11. Any other code uses
        ' channel 0 and row 8.
        Select Case kde And &H7
            Case 3
                div = 1 : Pocz = 9
            Case 4
                div = 2 : Pocz = 10
            Case 5
                div = 3 : Pocz = 11
        End Select


        DivTimeA(div) = divTime(0)
        mKl = div

        VypVyp = False : ZapZap = False
        For IND = 6 To Dlzka
            ' The byte, times 4, is scaled between calibration points 0 (0%) and 1 (100%) and
            ' clamped to −5..105. For example, with points 100 and 900, byte 125 → 500 → 50%.
            DIVSamples(IND - 6, div) = 100 * (4.0F * Bufer(IND) - irVCalib(Pocz, 0)) / (irVCalib(Pocz, 1) - irVCalib(Pocz, 0))
            If DIVSamples(IND - 6, div) < -5 Then DIVSamples(IND - 6, div) = -5
            If DIVSamples(IND - 6, div) > 105 Then DIVSamples(IND - 6, div) = 105

            If IND > 6 Then
                If VypVyp = False Then
                    ' The first crossing of limit 0, in either direction, sets divTime(1) to the
                    ' sample index × DelKlX. If there is no crossing, the previous value stays.
                    If (DIVSamples(IND - 7, div) < DIVLimit(div, 0)) And (DIVSamples(IND - 6, div) >= DIVLimit(div, 0)) Or (DIVSamples(IND - 7, div) > DIVLimit(div, 0)) And (DIVSamples(IND - 6, div) <= DIVLimit(div, 0)) Then
                        VypVyp = True
                        divTime(1) = (IND - 6) * DelKlX
                    End If
                End If

                If ZapZap = False Then
                    ' The same test against limit 1 sets divTime(2).
                    If (DIVSamples(IND - 7, div) < DIVLimit(div, 1)) And (DIVSamples(IND - 6, div) >= DIVLimit(div, 1)) Or (DIVSamples(IND - 7, div) > DIVLimit(div, 1)) And (DIVSamples(IND - 6, div) <= DIVLimit(div, 1)) Then
                        ZapZap = True
                        divTime(2) = (IND - 6) * DelKlX
                    End If
                End If
            End If
        Next IND

        ' One line per message is appended to a file named for the current day (yy_MM_dd).
        FileOpen(5, "c:\skus\DivTime" & meno & ".txt", OpenMode.Append, OpenAccess.Write)
        Print(5, TimeOfDay & vbTab & divTime(0) & vbTab & divTime(1) & vbTab & divTime(2) & vbCrLf)
        FileClose(5)

        ' The full 256-sample dump is overwritten on each message, but only while the debug panels
        ' are visible.
        If GroupBox1.Visible = True Then
            FileOpen(3, "c:\skus\DivSamp.txt", OpenMode.Output, OpenAccess.Write)
            Print(3, TimeOfDay & ", DIV" & Str(div + 1) & ", Time:" & divTime(0))
            For IND = 0 To 255
                Print(3, vbCr & IND & vbTab & DIVSamples(IND, div))
            Next
            FileClose(3)
        End If

        ' DivSamplesA becomes a second reference to the same array, not a copy.
        DivSamplesA = DIVSamples

    End Sub

    Private Function DekodujTlak(ByVal Bufer() As Byte, ByVal Pozicia As UInteger, ByVal Par As Integer)
        Dim expN As Integer
        Dim mant As Long
        Dim expDel As ULong
        Dim tlak As Single = 0.0F
        Dim ind As UInteger
        Dim B(3) As Integer
        Dim EXJ As Integer, FMant As Integer


        ' Par 0 keeps the bytes in order with B(0) as the lowest byte. Par 1 swaps the bytes
        ' within each 16-bit word. Par 2 reverses all four.
        Select Case Par
            Case 0
                For ind = 0 To 3
                    B(ind) = Bufer(Pozicia + ind)
                Next
            Case 1
                B(0) = Bufer(Pozicia + 1)
                B(1) = Bufer(Pozicia)
                B(2) = Bufer(Pozicia + 3)
                B(3) = Bufer(Pozicia + 2)
            Case 2
                B(3) = Bufer(Pozicia)
                B(2) = Bufer(Pozicia + 1)
                B(1) = Bufer(Pozicia + 2)
                B(0) = Bufer(Pozicia + 3)
        End Select


        ' A zero top byte returns 0 directly.
        If B(3) = 0 Then
            Return 0
        Else
            ' The 8-bit exponent spans the top byte and bit 7 of B(2), minus the bias of 127. For
            ' example, for 1.0 (00 00 80 3F) this gives 126 + 1 − 127 = 0.
            expN = ((B(3) And &H7F) << 1) + ((B(2) And &H80) >> 7) - 127
        End If

        FMant = 1
        If (B(3) And &H80) <> 0 Then FMant = -1


        ' The implied leading 1 is forced into bit 23 of the 24-bit mantissa.
        B(2) = B(2) Or &H80
        mant = B(0) + B(1) * 2 ^ 8 + B(2) * 2 ^ 16


        expDel = &H800000UL

        EXJ = expN
        ' Bit 23 is worth 2^expN and each lower bit half as much. The loop stops after bit 0. For
        ' 1.0, only bit 23 is set, so the result is 2^0 = 1.
        Do
            If (mant And expDel) <> 0 Then
                tlak = tlak + 2 ^ EXJ
            End If
            EXJ = EXJ - 1
            expDel = expDel >> 1
            If expDel = 0 Then Exit Do
        Loop

        Return tlak * FMant

    End Function

    Private Function VypocetADRaw(ByVal Vstup As UInteger, ByVal Hodnota As Single) As UInteger
        On Error Resume Next
        ' This reverses the percentage scaling used for analog samples. With calibration points
        ' 100 and 900, 50% gives 50 × 800 / 100 + 100 = 500.
        VypocetADRaw = Hodnota * (CInt(irVCalib(Vstup, 1)) - CInt(irVCalib(Vstup, 0))) / 100.0F + CInt(irVCalib(Vstup, 0))
    End Function

    Private Sub picCe1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles picCe1.Click
        ' The mask passed has only bit 48 set.
        PrehodKohut(&H1000000000000UL)
    End Sub

    Private Sub CheckBox3_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' One checkbox shows or hides all debug panels and lists. Label2 and Label3 are only ever
        ' shown here, never hidden again.
        GroupBox1.Visible = CheckBox3.Checked
        GroupBox2.Visible = CheckBox3.Checked
        ListBox1.Visible = CheckBox3.Checked
        ListBox2.Visible = CheckBox3.Checked
        If CheckBox3.Checked Then
            Label2.Visible = True
            Label3.Visible = True
        End If
    End Sub

    Private Sub Button8_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click
        SendCommand(7, 0, 0, 0, 0, 0, OtackyFM, 0, 0, 0)
    End Sub

    Private Sub Button9_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.Click
        SendCommand(8, 0, 0, 0, 0, 0, OtackyFM, 0, 0, 0)
    End Sub

    Private Sub Button7_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        SendCommand(6, 0, 0, 0, 0, 0, OtackyFM, 0, 0, 0)
    End Sub

    Private Sub Button6_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        SendCommand(4, 0, 0, 0, 0, 0, OtackyFM, 0, 0, 0)
        ' The graph form is created and shown only when vidFormGraf is false.
        If Not Module1.vidFormGraf Then
            Module1.FormGraf = New Form1()
            Module1.FormGraf.Show()
            Module1.FormGraf.Refresh()
        End If
    End Sub

    Private Sub Button4_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' CheckBox1 takes precedence with mode 65. Otherwise CheckBox2 gives 129, and with neither
        ' checked this sends mode 1.
        If Not CheckBox1.Checked Then
            If Not CheckBox2.Checked Then
                SendCommand(1, 1, 2, 10000, 1, 0, OtackyFM, 15, 0, 0)
            Else
                SendCommand(1, 1, 2, 10000, 129, 0, OtackyFM, 15, 0, 0)
            End If
        Else
            SendCommand(1, 1, 2, 10000, 65, 0, OtackyFM, 15, 0, 0)
        End If
    End Sub

    Private Sub Button5_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        SendCommand(2, 0, 0, 0, 0, 0, OtackyFM, 0, 0, 159)
    End Sub

    Private Sub Button3_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        ValveMove(1, 2, New Single() {38.0F, 42.0F}, 0)
    End Sub

    Private Sub Button2_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ValveMove(1, 3, New Single() {90.0F, 110.0F}, 0)
    End Sub

    Private Sub Button1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        SendCommand(1, 1, 2, 10000, 0, 0, OtackyFM, 15, 0, 0)
    End Sub

    Private Sub picRV1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRV1.MouseClick
        ' Clicks act only while Dovolene is set. A left click moves valve 1 by −0.8 and a right
        ' click by +0.8.
        If Dovolene Then
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                ValveMove(1, 1, New Single() {-0.8F, 0.0F}, 0)
            End If
            If e.Button = System.Windows.Forms.MouseButtons.Right Then
                ValveMove(1, 1, New Single() {0.8F, 0.0F}, 0)
            End If
        End If
    End Sub

    Private Sub picRV4_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRV4.MouseClick
        ' This works the same way as picRV1, but for valve 4.
        If Dovolene Then
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                ValveMove(4, 1, New Single() {-0.8F, 0.0F}, 0)
            End If
            If e.Button = System.Windows.Forms.MouseButtons.Right Then
                ValveMove(4, 1, New Single() {0.8F, 0.0F}, 0)
            End If
        End If
    End Sub


End Class
End Namespace
