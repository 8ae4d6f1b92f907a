' Decodes incoming byte frames into analog sample curves with threshold-crossing times, 80 switch
' counters and IEEE single-precision values, and turns operator clicks and text entries into
' device commands or changes to shared fields. The calibration pairs in irVCalib link both
' directions: SpracujAnalog maps raw bytes to percent and VypocetADRaw maps percent back to raw.
' Handlers either call SendCommand or ValveMove, or set fields such as Kohuty, PrehodEt, PrehodKl,
' OtackyFM and PosliKohut for other code to act on, and several return at once unless Dovolene is
' set. ListBox2 visibility, driven by CheckBox3, switches on text dumps of decoded frames.
Option Strict Off
Option Explicit On

Imports System.IO.Ports
Imports GaugeIndicator


Namespace ControlComponent_Daldevo2015
Partial Public Class UserControl1
    Inherits UserControl

    ''' <summary>
    ''' Reads three bytes at zac as a little-endian unsigned value; bytes 01 02 03 give 1 + 2*256 +
    ''' 3*65536 = 197121. The byte at zac+3 is not read.
    ''' </summary>
    Private Function CVL(ByVal Bufer() As Byte, ByVal zac As UInteger) As UInteger
        CVL = CType(Bufer(zac) + CType(Bufer(zac + 1), UInteger) * 256 + CType(Bufer(zac + 2), UInteger) * 256 * 256, UInteger)
    End Function

    ''' <summary>
    ''' Reads four bytes at zac as a little-endian unsigned value, each term widened to ULong so the
    ''' top byte times 256^3 cannot overflow; bytes 10 00 00 01 give 16 + 16777216 = 16777232.
    ''' SpracujSwitch uses it for each counter.
    ''' </summary>
    Private Function CVLL(ByVal Bufer() As Byte, ByVal zac As UInteger) As ULong
        CVLL = CType(Bufer(CType(zac, Integer)), ULong) + CType(Bufer(zac + 1), ULong) * 256 + CType(Bufer(zac + 2), ULong) * 256 * 256 + CType(Bufer(zac + 3), ULong) * 256 * 256 * 256
    End Function

    ''' <summary>
    ''' Turns one analog frame into percent samples for one channel and finds where the curve first
    ''' crosses two limits. Byte 4 gives the start time, the low three bits of byte 5 pick the
    ''' channel and calibration row, and bytes 6 to Dlzka are samples. Results land in divTime,
    ''' DivTimeA, mKl and DIVSamples.
    ''' </summary>
    Private Sub SpracujAnalog(ByVal Bufer() As Byte, ByVal Dlzka As UInteger)
        ' With Resume Next, an index past the end of Bufer or DIVSamples skips that statement
        ' instead of stopping the frame.
        On Error Resume Next
        ' Times here and in the crossing search count 2 per unit; Bufer(4) times 2 is computed as
        ' Integer, so 255 gives 510 without Byte overflow.
        divTime(0) = CType(Bufer(4) * 2, UInteger)

        Dim DivCisloKanala As Integer = 0
        Dim DivProgress As Integer
        Dim DivBajta As Integer = Bufer(5)
        Dim DivKalib As UInteger = 5

        Dim divBit9, divBit8 As Boolean

        ' BAJTY A, B
        Select Case (DivBajta And 7)
            ' Values 0 to 3 map to channel 0 with calibration row 5 and 7 maps to channel 1 with
            ' row 6; 4, 5 and 6 leave before any sample or DivTimeA is written, though divTime(0)
            ' is already set.
            Case 0, 1, 2, 3
                DivCisloKanala = 0
            Case 7
                DivCisloKanala = 1
                DivKalib = 6
            Case Else
                Exit Sub
        End Select
        ' DivTimeA keeps the start time per channel, and mKl records which channel this frame
        ' filled.
        DivTimeA(DivCisloKanala) = divTime(0)
        mKl = CType(DivCisloKanala, UInteger)

        ' ANALOGOVE KANALY
        divBit9 = False
        divBit8 = False

        ' Sample k comes from byte 6+k; if Dlzka is below 6 the loop does not run.
        For DivProgress = 6 To Dlzka
            ' The byte is scaled by 4 and mapped linearly so calibration value 0 gives 0 and value
            ' 1 gives 100: with row (100, 900) a byte of 125 gives 100*(500-100)/800 = 50.
            DIVSamples(DivProgress - 6, DivCisloKanala) = 100.0! * (4.0! * Bufer(DivProgress) - CInt(irVCalib(CType(DivKalib, Integer), 0))) / (CInt(irVCalib(CType(DivKalib, Integer), 1)) - CInt(irVCalib(CType(DivKalib, Integer), 0)))
            ' Clamped to -5..105, so a byte far outside the calibration range still yields a
            ' bounded value.
            If (DIVSamples(DivProgress - 6, DivCisloKanala) < -5) Then
                DIVSamples(DivProgress - 6, DivCisloKanala) = -5
            End If
            If (DIVSamples(DivProgress - 6, DivCisloKanala) > 105) Then
                DIVSamples(DivProgress - 6, DivCisloKanala) = 105
            End If

            ' A crossing needs the previous sample, so the search starts at the second sample.
            If (DivProgress > 6) Then
                ' divBit9 and divBit8 latch once set, so divTime(1) and divTime(2) take only the
                ' first crossing of limit 0 and limit 1 respectively.
                If (divBit9 = False) Then
                    ' A crossing counts in either direction: below then at-or-above, or above then
                    ' at-or-below. With limit 50, samples 48 then 50 match at index 1, giving time
                    ' 2.
                    If ((DIVSamples(DivProgress - 7, DivCisloKanala) < DIVLimit(DivCisloKanala, 0) And DIVSamples(DivProgress - 6, DivCisloKanala) >= DIVLimit(DivCisloKanala, 0)) Or (DIVSamples(DivProgress - 7, DivCisloKanala) > DIVLimit(DivCisloKanala, 0) And DIVSamples(DivProgress - 6, DivCisloKanala) <= DIVLimit(DivCisloKanala, 0))) Then
                        divBit9 = True
                        divTime(1) = CType(((DivProgress - 6) * 2), UInteger)
                    End If
                End If
                If (divBit8 = False) Then
                    If ((DIVSamples(DivProgress - 7, DivCisloKanala) < DIVLimit(DivCisloKanala, 1) And DIVSamples(DivProgress - 6, DivCisloKanala) >= DIVLimit(DivCisloKanala, 1)) Or (DIVSamples(DivProgress - 7, DivCisloKanala) > DIVLimit(DivCisloKanala, 1) And DIVSamples(DivProgress - 6, DivCisloKanala) <= DIVLimit(DivCisloKanala, 1))) Then
                        divBit8 = True
                        divTime(2) = CType(((DivProgress - 6) * 2), UInteger)
                    End If
                End If
            End If

        Next

        ' The dump overwrites the file on each frame while ListBox2 is shown.
        If (ListBox2.Visible = True) Then
            FileOpen(3, "c:\skus\DivSamp.txt", OpenMode.Output, OpenAccess.Write, OpenShare.Default)
            ' Str adds a leading space, so channel 0 prints as "DIV 1".
            Print(3, TimeOfDay & ", DIV" & Str(DivCisloKanala + 1) & ", Time:" & divTime(0))
            DivProgress = 0
            ' Writes indexes 0 to 255 whatever Dlzka was, so later rows show whatever DIVSamples
            ' already held for this channel.
            Do
                Print(3, vbCr & CType(DivProgress, String) & vbTab & CType(DIVSamples(DivProgress, DivCisloKanala), String))
                DivProgress = DivProgress + 1
            Loop Until DivProgress > 255
            FileClose(3)
        End If

        ' Done after the loop so DivSamplesA sees this frame's clamped samples; array assignment
        ' copies the reference, so both names then refer to the same array.
        DivSamplesA = DIVSamples
    End Sub


    ''' <summary>
    ''' Rebuilds a 32-bit IEEE single from four bytes at Pozicia by summing powers of two, with Par
    ''' choosing the byte order: 0 is little-endian, 2 is big-endian and 1 swaps the bytes within
    ''' each 16-bit half. Any other Par leaves pom at zero and returns 0.
    ''' </summary>
    Private Function DekodujTlak(ByVal Bufer() As Byte, ByVal Pozicia As UInteger, ByVal Par As Integer) As Object
        Dim tlak As Single = 0
        Dim Exp As Integer
        Dim Man As Long
        Dim cislo As ULong
        Dim idx As UInteger
        Dim i As Integer
        Dim j As Integer
        Dim pom(3) As Integer

        Select Case Par
            Case 0
                idx = 0
                Do
                    pom(idx) = Bufer(Pozicia + idx)
                    idx = idx + 1
                Loop Until idx > 3
            Case 1
                pom(0) = Bufer(Pozicia + 1)
                pom(1) = Bufer(Pozicia)
                pom(2) = Bufer(Pozicia + 3)
                pom(3) = Bufer(Pozicia + 2)
            Case 2
                pom(3) = Bufer(Pozicia)
                pom(2) = Bufer(Pozicia + 1)
                pom(1) = Bufer(Pozicia + 2)
                pom(0) = Bufer(Pozicia + 3)
        End Select

        ' A zero top byte means sign 0 and an exponent below 2, so +0 and the smallest magnitudes
        ' return 0 without decoding.
        If (pom(3) = 0) Then
            DekodujTlak = 0
            Exit Function
        End If

        ' The exponent is the 7 low bits of pom(3) and the top bit of pom(2), minus the bias 127.
        Exp = ((pom(3) And 127) * 2) + (pom(2) >> 7) - 127

        i = 1
        If ((pom(3) And 128) <> 0) Then i = -1
        ' Setting bit 7 of pom(2) restores the hidden leading 1, making Man a 24-bit mantissa
        ' whose top bit is worth 2^Exp.
        pom(2) = pom(2) Or 128
        Man = pom(0) + (pom(1) << 8) + (pom(2) << 16)

        ' Walks the 24 mantissa bits from 2^23 down to 2^0, adding 2^j for each set bit as j falls
        ' from Exp. For 2.5 (40 20 00 00 big-endian) Exp is 64*2+0-127 = 1 and Man is A00000 hex,
        ' so bits 23 and 21 add 2^1 + 2^-1 = 2.5.
        cislo = 8388608
        j = Exp
        Do
            If ((Man And cislo) <> 0) Then tlak = tlak + CType(2 ^ j, Single)
            j = j - 1
            cislo = cislo >> 1
        Loop Until cislo = 0

        ' The sign from bit 7 of pom(3) is applied last; i is -1 for negative values.
        DekodujTlak = tlak * i
    End Function


    ' Poskytne vstupnz hodnotu DA prevodnika pre percento otvorenia ventilu
    Private Function VypocetADRaw(ByVal Vstup As UInteger, ByVal Hodnota As Single) As UInteger
        On Error Resume Next
        ' Inverse of the mapping in SpracujAnalog, on the same scale as 4 times a sample byte:
        ' with row (100, 900), 50 percent gives 50*800/100 + 100 = 500. A negative result fails
        ' the UInteger conversion and Resume Next then leaves the default 0.
        VypocetADRaw = CType((Hodnota * (CInt(irVCalib(CType(Vstup, Integer), 1)) - CInt(irVCalib(CType(Vstup, Integer), 0))) / 100 + irVCalib(CType(Vstup, Integer), 0)), UInteger)
    End Function


    ''' <summary>
    ''' Each picture handler of this kind passes a one-bit mask 2^n to PrehodKohut, n being 16 here.
    ''' 2^n is a Double, exact up to 2^53, so the higher bits used below are still single bits.
    ''' </summary>
    Private Sub picCe1_Click_1(sender As Object, e As EventArgs) Handles picCe1.Click
        PrehodKohut(2 ^ 16)
    End Sub

    ''' <summary>
    ''' Shows or hides the diagnostic controls together; ListBox2 also gates the file dumps and
    ''' GroupBox1 gates TextBox9. Label2 and Label3 are only shown here, never hidden.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged_1(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        GroupBox1.Visible = CheckBox3.Checked
        GroupBox2.Visible = CheckBox3.Checked
        GroupBox3.Visible = CheckBox3.Checked
        ListBox1.Visible = CheckBox3.Checked
        ListBox2.Visible = CheckBox3.Checked
        If (CheckBox3.Checked = True) Then
            Label2.Visible = True
            Label3.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Sends command 7 and opens the scope window only when vidFrmScope is False; drawing is left
    ''' to scopeDraw.
    ''' </summary>
    Private Sub Button8_Click_1(sender As Object, e As EventArgs) Handles Button8.Click
        Dim TimeIsCh(1) As UInteger
        TimeIsCh(0) = 100000 ' 100 ms k impulzom
        ' TimeIsCh(1) is half of TimeIsCh(0), the same pair every command button here sends.
        TimeIsCh(1) = 50000

        SendCommand(7, 0, 0, TimeIsCh, 0, KFilter, OtackyFM, 0, 0, 0)

        If (vidFrmScope = False) Then
            FormScope = New frmScope
            FormScope.Show()
            FormScope.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' Same timing pair as Button8, with command 8 and no window.
    ''' </summary>
    Private Sub Button9_Click_1(sender As Object, e As EventArgs) Handles Button9.Click
        Dim TimeIsCh(1) As UInteger
        TimeIsCh(0) = 100000 ' 100 ms k impulzom
        TimeIsCh(1) = 50000

        SendCommand(8, 0, 0, TimeIsCh, 0, KFilter, OtackyFM, 0, 0, 0)
    End Sub

    ''' <summary>
    ''' Command 6 with the same argument set as Button9.
    ''' </summary>
    Private Sub Button7_Click_1(sender As Object, e As EventArgs) Handles Button7.Click
        Dim TimeIsCh(1) As UInteger
        TimeIsCh(0) = 100000 ' 100 ms k impulzom
        TimeIsCh(1) = 50000

        SendCommand(6, 0, 0, TimeIsCh, 0, KFilter, OtackyFM, 0, 0, 0)
    End Sub

    ''' <summary>
    ''' Sends command 4 and opens the graph window if vidFormGraf is False; graphDraw does the
    ''' drawing.
    ''' </summary>
    Private Sub Button6_Click_1(sender As Object, e As EventArgs) Handles Button6.Click

        Dim TimeIsCh(1) As UInteger
        TimeIsCh(0) = 100000 ' 100 ms k impulzom
        TimeIsCh(1) = 50000

        SendCommand(4, 0, 0, TimeIsCh, 0, KFilter, OtackyFM, 0, 0, 0)

        If (vidFormGraf = False) Then
            FormGraf = New Form1
            FormGraf.Show()
            FormGraf.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Builds the full write command 1: znIntA from TextBox6, KSet from the check boxes plus a mode
    ''' bit, and NawSet from CheckBox7.
    ''' </summary>
    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        Dim znIntA As Byte
        Dim KSet As UInteger
        Dim TimeIsCh(1) As UInteger
        TimeIsCh(0) = 100000 ' 100 ms k impulzom
        TimeIsCh(1) = 50000
        Dim NawSet As UInteger

        ' CheckBox9 and CheckBox8 add their flags together. Text above 255 makes the Byte
        ' conversion throw OverflowException.
        If CheckBox9.Checked = True Then KSet = &H10&
        ' Val reads the leading number and gives 0 for non-numeric text; the Byte conversion
        ' rounds fractions to the nearest whole, halves to even.
        znIntA = CType(Val(TextBox6.Text), Byte)
        If CheckBox8.Checked = True Then KSet = KSet Or &H4&
        ' Value 3 becomes 7 when CheckBox10 is checked; other values are sent unchanged.
        If CheckBox10.Checked = True And znIntA = 3 Then
            znIntA = CType(znIntA Or 4, Byte)
        End If

        TimeIsCh(0) = 100000 ' 100 ms k impulzom
        TimeIsCh(1) = 50000

        If CheckBox7.Checked = True Then
            NawSet = 1
        Else
            NawSet = 0
        End If


        ' CheckBox1 takes precedence over CheckBox2: flags 65 (41 hex) when CheckBox1 is checked,
        ' 129 (81 hex) when only CheckBox2 is, else 1. With CheckBox9, CheckBox8 and CheckBox1
        ' checked, KSet is 10 + 4 + 41 hex = 55 hex, 85.
        If CheckBox1.Checked = False Then
            If CheckBox2.Checked = False Then
                Call SendCommand(1, znIntA, 2, TimeIsCh, KSet Or 1, KFilter, OtackyFM, 15, NawSet, 0)
            Else
                Call SendCommand(1, znIntA, 2, TimeIsCh, KSet Or 129, KFilter, OtackyFM, 15, NawSet, 0)
            End If
        Else
            Call SendCommand(1, znIntA, 2, TimeIsCh, KSet Or 65, KFilter, OtackyFM, 15, NawSet, 0)
        End If
    End Sub

    ''' <summary>
    ''' Command 2 with 159 as its last argument and zero flags.
    ''' </summary>
    Private Sub Button5_Click_1(sender As Object, e As EventArgs) Handles Button5.Click
        Dim TimeIsCh(1) As UInteger
        TimeIsCh(0) = 100000 ' 100 ms k impulzom
        TimeIsCh(1) = 50000

        SendCommand(2, 0, 0, TimeIsCh, 0, KFilter, OtackyFM, 0, 0, 159)
    End Sub

    ' Nastav percento otvorenia vybraneho ventilu
    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        ' Clamping to 2..98 keeps the ±2 window inside 0..100: 50 gives {48, 52} and 1 becomes 2,
        ' giving {0, 4}.
        Dim zOtv As Single = CType(Val(TextBox5.Text), Single)
        If (zOtv < 2) Then zOtv = 2
        If (zOtv > 98) Then zOtv = 98
        ' Valve number comes from TextBox3, mode 2 with the target window as the pair.
        ValveMove(CType(Val(TextBox3.Text), Byte), 2, New Single() {CType(zOtv - 2, Single), CType(zOtv + 2, Single)}, 0)
    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Dim Tlak As Single = CType(Val(TextBox4.Text), Single)
        ' Only an upper cap of 2000 applies; the window is ±2 percent, so 1000 gives {980, 1020},
        ' sent with mode 3.
        If (Tlak > 2000) Then Tlak = 2000
        ValveMove(CType(Val(TextBox3.Text), Byte), 3, New Single() {CType(Tlak * 0.98, Single), CType(Tlak * 1.02, Single)}, 0)
        ' StabRV from TextBox7 is stored after the move request.
        StabRV = CType(Val(TextBox7.Text), UInteger)
    End Sub

    ' Zapisanie hodnoty do Impulseru na najzakladnejsej urovni
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Dim znIntA As Byte
        Dim KSet As UInteger

        Dim TimeIsCh(1) As UInteger
        TimeIsCh(0) = 100000 ' 100 ms k impulzom
        TimeIsCh(1) = 50000

        znIntA = CType(Val(TextBox6.Text), Byte)
        If CheckBox8.Checked = True Then KSet = &H4&

        ' Unlike Button4, KSet carries no mode bit and NawSet is 0, so only CheckBox8's 4 can be
        ' set.
        SendCommand(1, znIntA, 2, TimeIsCh, KSet, KFilter, OtackyFM, 15, 0, 0)
    End Sub

    ''' <summary>
    ''' Left click steps valve 1 by -0.8 and right click by +0.8 in mode 1.
    ''' </summary>
    Private Sub picRV1_MouseClick(sender As Object, e As MouseEventArgs) Handles picRV1.MouseClick
        If (Dovolene = False) Then Exit Sub
        If e.Button = MouseButtons.Left Then ValveMove(1, 1, New Single() {-0.8, 0}, 0)
        If e.Button = MouseButtons.Right Then ValveMove(1, 1, New Single() {0.8, 0}, 0)
    End Sub

    ''' <summary>
    ''' Same steps for valve 2.
    ''' </summary>
    Private Sub picRV2_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles picRV2.MouseClick
        If (Dovolene = False) Then Exit Sub
        If e.Button = MouseButtons.Left Then ValveMove(2, 1, New Single() {-0.8, 0}, 0)
        If e.Button = MouseButtons.Right Then ValveMove(2, 1, New Single() {0.8, 0}, 0)
    End Sub

    ''' <summary>
    ''' Same steps for valve 3.
    ''' </summary>
    Private Sub picRV3_MouseClick_1(sender As Object, e As MouseEventArgs) Handles picRV3.MouseClick
        If (Dovolene = False) Then Exit Sub
        If e.Button = MouseButtons.Left Then ValveMove(3, 1, New Single() {-0.8, 0}, 0)
        If e.Button = MouseButtons.Right Then ValveMove(3, 1, New Single() {0.8, 0}, 0)
    End Sub

    ''' <summary>
    ''' PrehodEt keeps the chosen number in its low three bits with 100 hex set; clicking the number
    ''' already chosen clears PrehodEt and sets EtalonSkusky to 255. Labels 57 to 59 are hidden
    ''' first so only the new choice's label shows, Label59 for 1.
    ''' </summary>
    Private Sub picEtal1_Click(sender As Object, e As EventArgs) Handles picEtal1.Click
        If (Dovolene = False) Then Exit Sub
        Label57.Visible = False
        Label58.Visible = False
        Label59.Visible = False
        If (PrehodEt And 7) = 1 Then
            PrehodEt = 0
            EtalonSkusky = 255
        Else
            EtalonSkusky = 1
            PrehodEt = &H101&
            Label59.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for 2, showing Label58.
    ''' </summary>
    Private Sub picEtal2_Click(sender As Object, e As EventArgs) Handles picEtal2.Click
        If (Dovolene = False) Then Exit Sub
        Label57.Visible = False
        Label58.Visible = False
        Label59.Visible = False
        If (PrehodEt And 7) = 2 Then
            PrehodEt = 0
            EtalonSkusky = 255
        Else
            EtalonSkusky = 2
            PrehodEt = &H102&
            Label58.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for 3, showing Label57.
    ''' </summary>
    Private Sub picEtal3_Click(sender As Object, e As EventArgs) Handles picEtal3.Click
        If (Dovolene = False) Then Exit Sub
        Label57.Visible = False
        Label58.Visible = False
        Label59.Visible = False
        If (PrehodEt And 7) = 3 Then
            PrehodEt = 0
            EtalonSkusky = 255
        Else
            EtalonSkusky = 3
            PrehodEt = &H103&
            Label57.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Requests PrehodKl 101 hex when bit 22 (400000 hex) of Kohuty is clear and 200 hex when it is
    ''' set, then disables the button; this handler does not enable it again.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If (Dovolene = False) Then Exit Sub
        If (Kohuty And &H400000) = 0 Then
            PrehodKl = &H101&
        Else
            PrehodKl = &H200&
        End If
        Button10.Enabled = False
    End Sub

    ''' <summary>
    ''' Drives valve 4 with the same ±0.8 steps; picRV4 does exactly the same.
    ''' </summary>
    Private Sub picVRZ1_MouseClick(sender As Object, e As MouseEventArgs) Handles picVRZ1.MouseClick
        If (Dovolene = False) Then Exit Sub
        If e.Button = MouseButtons.Left Then ValveMove(4, 1, New Single() {-0.8, 0}, 0)
        If e.Button = MouseButtons.Right Then ValveMove(4, 1, New Single() {0.8, 0}, 0)
    End Sub

    Private Sub picCe2_Click(sender As Object, e As EventArgs) Handles picCe2.Click
        PrehodKohut(2 ^ 17)
    End Sub

    ''' <summary>
    ''' The value is kept within 0..100. Setting PosliKohut marks the new value for
    ''' sending.
    ''' </summary>
    Private Sub ZmenOtacky(ByVal Ktory As UInteger, ByVal Kolko As Single)
        ' 98 plus 5 gives 103, clamped to 100; the gauge clicks below step by 5.
        OtackyFM(Ktory) = OtackyFM(Ktory) + Kolko
        If OtackyFM(Ktory) > 100 Then OtackyFM(Ktory) = 100
        If OtackyFM(Ktory) < 0 Then OtackyFM(Ktory) = 0
        PosliKohut = True
    End Sub

    ''' <summary>
    ''' Left click lowers OtackyFM(0) by 5 and right click raises it; P2 and P3 use indexes 1 and 2.
    ''' </summary>
    Private Sub GaugeIndicatorP1_MouseClick(sender As Object, e As MouseEventArgs) Handles GaugeIndicatorP1.MouseClick
        If (Dovolene = False) Then Exit Sub
        If e.Button = MouseButtons.Left Then ZmenOtacky(0, -5)
        If e.Button = MouseButtons.Right Then ZmenOtacky(0, 5)
    End Sub

    Private Sub GaugeIndicatorP2_MouseClick(sender As Object, e As MouseEventArgs) Handles GaugeIndicatorP2.MouseClick
        If (Dovolene = False) Then Exit Sub
        If e.Button = MouseButtons.Left Then ZmenOtacky(1, -5)
        If e.Button = MouseButtons.Right Then ZmenOtacky(1, 5)
    End Sub

    Private Sub GaugeIndicatorP3_MouseClick(sender As Object, e As MouseEventArgs) Handles GaugeIndicatorP3.MouseClick
        If (Dovolene = False) Then Exit Sub
        If e.Button = MouseButtons.Left Then ZmenOtacky(2, -5)
        If e.Button = MouseButtons.Right Then ZmenOtacky(2, 5)
    End Sub

    ''' <summary>
    ''' Only renames the port: an open port is closed and not reopened here, and 3 gives "COM3".
    ''' Err.Number is checked once at the end, so an error from any step shows one message.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        On Error Resume Next
        With SerialPort1
            CisloPortu = CType(Val(TextBox1.Text), UInteger)
            If (.IsOpen()) Then .Close()
            .PortName = "COM" & Format(CisloPortu, "#0")
            If (Err.Number <> 0) Then
                MsgBox("Error " & vbCrLf & Err.Description, MsgBoxStyle.Critical, "Error ")
            End If
        End With
    End Sub

    ''' <summary>
    ''' File number 2 stays open while the box is checked. If opening fails the box is unchecked,
    ''' which runs this handler again through its close branch.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        On Error Resume Next
        If CheckBox4.Checked = True Then
            FileOpen(2, "c:\skus\commands.txt", OpenMode.Append, OpenAccess.Write, OpenShare.Default)
            If Err.Number <> 0 Then CheckBox4.Checked = False
        Else
            FileClose(2)
        End If

    End Sub


    ''' <summary>
    ''' With any reference chosen this clears the choice like the picEtal handlers; otherwise it
    ''' sets EtalonSkusky 0 with PrehodEt 100 hex and shows Label59 and Label58. That state has 0 in
    ''' its low bits, so pressing again selects it again rather than clearing.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If (Dovolene = False) Then Exit Sub
        Label57.Visible = False
        Label58.Visible = False
        Label59.Visible = False
        If (PrehodEt And 7) <> 0 Then
            PrehodEt = 0
            EtalonSkusky = 255
        Else
            EtalonSkusky = 0
            PrehodEt = &H100&
            Label59.Visible = True
            Label58.Visible = True
        End If
    End Sub

    Private Sub TextBox2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox2.KeyPress
        If (Dovolene) Then
            ' Applies only on Enter: the value clamped to 2..98 with a +-2 window around it, as Button3 does.
            If e.KeyChar = vbCr Then
                ' Fills the shared fields directly instead of calling ValveMove: valve 9, mode 2,
                ' NastavRV 1.
                ZVentil = 9
                ZCasPohybu(0) = CType(Val(TextBox2.Text), Single)
                If ZCasPohybu(0) < 2 Then ZCasPohybu(0) = 2
                If ZCasPohybu(0) > 98 Then ZCasPohybu(0) = 98
                ZCasPohybu(1) = ZCasPohybu(0) + 2
                ZCasPohybu(0) = ZCasPohybu(0) - 2
                NastavRV = 1
                ZVMod = 2
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets or clears bit 45 (200000000000 hex) of Kohuty and sets PosliKohut so the change is
    ''' sent.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        If (CheckBox5.Checked = True) Then
            Kohuty = Kohuty Or &H200000000000UL
        Else
            Kohuty = Kohuty And Not &H200000000000UL
        End If
        PosliKohut = True
    End Sub

    ''' <summary>
    ''' Same for bit 46 (400000000000 hex).
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        If (CheckBox6.Checked = True) Then
            Kohuty = Kohuty Or &H400000000000UL
        Else
            Kohuty = Kohuty And Not &H400000000000UL
        End If
        PosliKohut = True
    End Sub

    ''' <summary>
    ''' HFImp is either 0 or all 32 bits set.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        If (CheckBox7.Checked = False) Then
            HFImp = 0
        Else
            HFImp = &HFFFFFFFFUI
        End If
    End Sub

    Private Sub picK1_Click(sender As Object, e As EventArgs) Handles picK1.Click
        PrehodKohut(2 ^ 0)
    End Sub

    Private Sub picK4_Click(sender As Object, e As EventArgs) Handles picK4.Click
        PrehodKohut(2 ^ 3)
    End Sub

    Private Sub picK3_Click(sender As Object, e As EventArgs) Handles picK3.Click
        PrehodKohut(2 ^ 2)
    End Sub

    Private Sub picK5_Click(sender As Object, e As EventArgs) Handles picK5.Click
        PrehodKohut(2 ^ 4)
    End Sub

    Private Sub picK6_Click(sender As Object, e As EventArgs) Handles picK6.Click
        PrehodKohut(2 ^ 5)
    End Sub

    Private Sub picK7_Click(sender As Object, e As EventArgs) Handles picK7.Click
        PrehodKohut(2 ^ 6)
    End Sub

    Private Sub picK20_Click(sender As Object, e As EventArgs) Handles picK20.Click
        PrehodKohut(2 ^ 19)
    End Sub

    Private Sub picVB1_Click(sender As Object, e As EventArgs) Handles picVB1.Click
        PrehodKohut(2 ^ 25)
    End Sub

    Private Sub picK8_Click(sender As Object, e As EventArgs) Handles picK8.Click
        PrehodKohut(2 ^ 7)
    End Sub

    Private Sub picK9_Click(sender As Object, e As EventArgs) Handles picK9.Click
        PrehodKohut(2 ^ 8)
    End Sub

    Private Sub picK10_Click(sender As Object, e As EventArgs) Handles picK10.Click
        PrehodKohut(2 ^ 9)
    End Sub

    Private Sub picK13_Click(sender As Object, e As EventArgs) Handles picK13.Click
        PrehodKohut(2 ^ 12)
    End Sub

    Private Sub picDole1_Click(sender As Object, e As EventArgs) Handles picDole1.Click
        PrehodKohut(2 ^ 24)
    End Sub


    ''' <summary>
    ''' Two pictures toggle each of bits 34 to 37: picDoleZ1a and picZavazie1a share 2^34, and so on
    ''' up to picDoleZ2 and picZavazie2 with 2^37.
    ''' </summary>
    Private Sub picDoleZ1a_Click(sender As Object, e As EventArgs) Handles picDoleZ1a.Click
        PrehodKohut(2 ^ 34)
    End Sub

    Private Sub picZavazie1a_Click(sender As Object, e As EventArgs) Handles picZavazie1a.Click
        PrehodKohut(2 ^ 34)
    End Sub

    Private Sub picDoleZ1b_Click(sender As Object, e As EventArgs) Handles picDoleZ1b.Click
        PrehodKohut(2 ^ 35)
    End Sub

    Private Sub picZavazie1b_Click(sender As Object, e As EventArgs) Handles picZavazie1b.Click
        PrehodKohut(2 ^ 35)
    End Sub

    Private Sub picDoleZ1c_Click(sender As Object, e As EventArgs) Handles picDoleZ1c.Click
        PrehodKohut(2 ^ 36)
    End Sub

    Private Sub picZavazie1c_Click(sender As Object, e As EventArgs) Handles picZavazie1c.Click
        PrehodKohut(2 ^ 36)
    End Sub

    Private Sub picDoleZ2_Click(sender As Object, e As EventArgs) Handles picDoleZ2.Click
        PrehodKohut(2 ^ 37)
    End Sub

    Private Sub picZavazie2_Click(sender As Object, e As EventArgs) Handles picZavazie2.Click
        PrehodKohut(2 ^ 37)
    End Sub

    Private Sub picK21_Click(sender As Object, e As EventArgs) Handles picK21.Click
        PrehodKohut(2 ^ 20)
    End Sub

    Private Sub picK16_Click(sender As Object, e As EventArgs) Handles picK16.Click
        PrehodKohut(2 ^ 15)
    End Sub

    ''' <summary>
    ''' Same as Button10, using bit 23 (800000 hex) and 102 hex.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If (Dovolene = False) Then Exit Sub
        If (Kohuty And &H800000) = 0 Then
            PrehodKl = &H102&
        Else
            PrehodKl = &H200&
        End If
        Button11.Enabled = False
    End Sub

    Private Sub picK22_Click(sender As Object, e As EventArgs) Handles picK22.Click
        PrehodKohut(2 ^ 21)
    End Sub

    Private Sub picK31_Click(sender As Object, e As EventArgs) Handles picK31.Click
        PrehodKohut(2 ^ 30)
    End Sub

    Private Sub picK12_Click(sender As Object, e As EventArgs) Handles picK12.Click
        PrehodKohut(2 ^ 11)
    End Sub

    Private Sub picCe4_Click(sender As Object, e As EventArgs)
        PrehodKohut(2 ^ 50)
    End Sub

    Private Sub picCe3_Click(sender As Object, e As EventArgs) Handles picCe3.Click
        PrehodKohut(2 ^ 18)
    End Sub

    Private Sub picK14_Click(sender As Object, e As EventArgs) Handles picK14.Click
        PrehodKohut(2 ^ 13)
    End Sub

    Private Sub picRV4_MouseClick(sender As Object, e As MouseEventArgs) Handles picRV4.MouseClick
        If (Dovolene = False) Then Exit Sub
        If e.Button = MouseButtons.Left Then ValveMove(4, 1, New Single() {-0.8, 0}, 0)
        If e.Button = MouseButtons.Right Then ValveMove(4, 1, New Single() {0.8, 0}, 0)
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        SendCommand(9, 0, 0, New UInteger() {0, 0}, 0, KFilter, OtackyFM, 0, 0, 0)
    End Sub




    ''' <summary>
    ''' Reads 80 four-byte counters into SwitchCounter(0..79). idx runs 0..87 but jumps from 16 to
    ''' 24, so buffer slots 16 to 23 are skipped: counter 15 comes from byte 64 and counter 16 from
    ''' byte 4+24*4 = 100. DajSwitch is set to 3 first.
    ''' </summary>
    Private Sub SpracujSwitch(ByVal Bufer() As Byte, ByVal Dlzka As UInteger)
        Dim idx0 As UInteger
        Dim idx As UInteger 'index polozky

        DajSwitch = 3
        idx0 = 0
        idx = 0
        Do
            If idx = 16 Then idx = idx + 8
            SwitchCounter(idx0) = CVLL(Bufer, 4 + idx * 4)
            idx0 = idx0 + 1
            idx = idx + 1
        Loop Until idx > 87

        If (ListBox2.Visible = True) Then
            ' On Error Resume Next takes effect only from here, so a short buffer in the counter
            ' loop above still raises an error; only the file dump is shielded.
            On Error Resume Next
            FileOpen(3, "c:\skus\SwitchCount.txt", OpenMode.Output, OpenAccess.Write, OpenShare.Default)
            Print(3, TimeOfDay)
            idx = 0
            Do
                ' Labels D0 to D79 are SwitchCounter indexes, not buffer slot numbers.
                Print(3, vbCr & "D" & CType(idx, String) & vbTab & CType(SwitchCounter(idx), String))
                idx = idx + 1
            Loop Until idx > 79
            FileClose(3)
        End If
    End Sub


    Private Sub TextBox9_TextChanged(sender As Object, e As EventArgs) Handles TextBox9.TextChanged
        ' GateMode follows TextBox9 only while GroupBox1 is shown, that is while CheckBox3 is
        ' checked.
        If GroupBox1.Visible Then GateMode = Val(TextBox9.Text)
    End Sub


    ''' <summary>
    ''' Opens the graph window when vidFormGraf is False, then redraws it and brings it forward;
    ''' Resume Next makes a failed draw silent.
    ''' </summary>
    Sub graphDraw()
        On Error Resume Next
        If (vidFormGraf = False) Then
            FormGraf = (New Form1)
            FormGraf.Show()
            FormGraf.Refresh()
        End If
        FormGraf.KresliGraf()
        FormGraf.BringToFront()
    End Sub


    ''' <summary>
    ''' Same sequence for the scope window, drawing with KresliScope(True).
    ''' </summary>
    Sub scopeDraw()
        On Error Resume Next
        If (vidFrmScope = False) Then
            FormScope = (New frmScope)
            FormScope.Show()
            FormScope.Refresh()
        End If
        FormScope.KresliScope(True)
        FormScope.BringToFront()
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        graphDraw()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        scopeDraw()
    End Sub

End Class
End Namespace
