' Turns raw device messages into shared measurement state, shows that state on the control, and
' turns button and picture clicks into device commands. SpracSpravy decodes the main message into
' pulse and timing arrays with the little-endian readers CVI, CVL and CVLL. SpracujAnalog turns an
' analog sample frame into percentages of a calibrated span taken from irVCalib. VyplnUdajeL
' copies these and other shared arrays into gauges and labels, and redraws the valve path only
' when the valve state changed since its last call. CheckBox3 sets ListBox2.Visible, which also
' decides whether VyplnUdajeL lists diagnostics and SpracujAnalog writes its sample file.
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Array

Namespace ControlComponent_Bravotia2014
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl


#Region "Spracovanie udajov"


    ''' <summary>
    ''' Refreshes every display element from shared state; Status only drives the two flag labels
    ''' and the hex status text, StavDA is shown as a number.
    ''' </summary>
    Friend Sub VyplnUdajeL(ByVal Status As UInt64, ByVal StavDA As UInt32)

        Err.Clear()
        ' The handler at L0 shows the error text and resumes at the statement after the failing
        ' one, so one bad value never stops the rest of the refresh.
        On Error GoTo L0
        Label6.Text = "Stat: " & Hex(Status)
        ' KohutyO and KohutyOH hold the valve state drawn last time, so the path is redrawn only
        ' when either word changed.
        If KohutyO <> Kohuty Or KohutyOH <> KohutyH Then
            KresliCestu(Kohuty, KohutyH)
        End If

        ' Bit 0x4000 of Status drives Label12 and bit 0x2000 drives Label67; any nonzero masked
        ' value counts as True.
        Label12.Visible = (Status And &H4000&)
        Label67.Visible = (Status And &H2000&)


        ' Stored only after the comparison above, so the next call compares against what was just
        ' drawn.
        KohutyO = Kohuty
        KohutyOH = KohutyH
        Label13.Text = Hex(Vstupy)
        Label14.Text = Str(StavDA)
        GaugeIndicator1.Value = RValvePosition(1)
        GaugeIndicator2.Value = RValvePosition(2)
        GaugeIndicator3.Value = RValvePosition(3)
        GaugeIndicator4.Value = RValvePosition(4)
        GaugeIndicator5.Value = RValvePosition(5)
        GaugeIndicator6.Value = RValvePosition(6)
        GaugeIndicator7.Value = RValvePosition(7)
        GaugeIndicator8.Value = RValvePosition(8)
        GaugeKl1.Value = Analogy(8)
        GaugeKl2.Value = Analogy(9)
        GaugeKl3.Value = Analogy(10)
        GaugeKl4.Value = Analogy(11)
        GaugeKl5.Value = Analogy(12)
        Dim Vaha As Single
        ' Weight as a percentage of the scale maximum, capped at 100 but not below; e.g. 12.5 kg
        ' on a 50 kg scale gives 25.
        Vaha = (100 * Weight(0) / MaxVaha(0))
        If Vaha > 100 Then Vaha = 100
        gaugeVaha1.Value = Vaha
        lblVaha1.Text = Format(Weight(0), "###0.000") & " kg"

        Vaha = (100 * Weight(1) / MaxVaha(1))
        If Vaha > 100 Then Vaha = 100
        gaugeVaha2.Value = Vaha
        lblVaha2.Text = Format(Weight(1), "##0.0000") & " kg"

        Vaha = (100 * Weight(2) / MaxVaha(2))
        If Vaha > 100 Then Vaha = 100
        GaugeVaha3.Value = Vaha
        lblVaha3.Text = Format(Weight(2), "###0.0000") & " kg"


        ' OtackyFM values go to the gauges as they are, only capped at 100.
        Dim fff As Single
        fff = (OtackyFM(0))
        If fff > 100 Then fff = 100
        GaugeIndicatorP1.Value = fff

        fff = (OtackyFM(1))
        If fff > 100 Then fff = 100
        GaugeIndicatorP2.Value = fff

        fff = (OtackyFM(2))
        If fff > 100 Then fff = 100
        GaugeIndicatorP3.Value = fff

        fff = (OtackyFM(3))
        If fff > 100 Then fff = 100
        GaugeIndicatorP4.Value = fff

        fff = (OtackyFM(4))
        If fff > 100 Then fff = 100
        GaugeIndicatorP5.Value = fff
        ConverterFreq = OtackyFM


        lblT0.Text = Format(ZTeplota(0), "##0.00") & " °C"
        lblT1.Text = Format(ZTeplota(1), "##0.00") & " °C"
        lblT2.Text = Format(ZTeplota(2), "##0.00") & " °C"
        lblT3.Text = Format(ZTeplota(3), "##0.00") & " °C"
        lblt4.Text = Format(ZTeplota(4), "##0.00") & " °C"
        lblT5.Text = Format(ZTeplota(5), "##0.00") & " °C"
        lblT6.Text = Format(ZTeplota(6), "##0.00") & " °C"
        lblT7.Text = Format(ZTeplota(7), "##0.00") & " °C"
        ' Raw pressure is divided by 100 for display, so a raw 152 shows as "1.520 bar".
        Label61.Text = Format(pressure(0) / 100, "#0.000") & " bar"
        Label62.Text = Format(pressure(1) / 100, "#0.000") & " bar"
        Label68.Text = Format(pressure(2) / 100, "#0.000") & " bar"
        Label69.Text = Format(pressure(3) / 100, "#0.000") & " bar"
        Label25.Text = Format(referenceFreq(0), "0.00000") & " kHz (" _
                                & Format(ReferenceVolume(0), "###0.000") & " L ) (" _
                                & Format(ReferenceVolume(1), "###0.000") & " L )"
        ' The diagnostic listing is rebuilt from scratch on each call, and only while ListBox2 is
        ' shown through CheckBox3.
        If ListBox2.Visible Then
            ListBox2.Items.Clear()
            ListBox2.Items.Add("Kl " & Str(divTime))
            ' Channels 1 to 6 and 9 to 16 are listed; 7 and 8 are left out of this dump.
            For i = 1 To 6
                ListBox2.Items.Add(vbCr & "V" & Str(i) & Str(wMeterPuls(i)) & ", " & Str(etPulses(i)) & ", " & Str(ImpulseTime(i)))
            Next
            For i = 9 To 16
                ListBox2.Items.Add(vbCr & "V" & Str(i) & Str(wMeterPuls(i)) & ", " & Str(etPulses(i)) & ", " & Str(ImpulseTime(i)))
            Next
            ListBox2.Items.Add(vbCr & "T" & Str(Ttime))
            If ListBox2.Visible Then
                ListBox2.Items.Add("Kalib.et.")
                ListBox2.Items.Add(Str(KonstEt(1)) & ", " & Str(KonstEt(2)) & ", " & Str(KonstEt(3)) & ", " & Str(KonstEt(4)) & ", " & Str(KonstEt(5)))
                ListBox2.Items.Add(vbCr & "T.calib")
                ' Eight rows of five AAA values each, one line per row.
                For i = 0 To 7
                    ListBox2.Items.Add(vbCr & Str(AAA(i, 0)) & ", " & Str(AAA(i, 1)) & ", " & Str(AAA(i, 2)) & ", " & Str(AAA(i, 3)) & ", " & Str(AAA(i, 4)))
                Next
                ListBox2.Items.Add(vbCr & "MERET")
                ListBox2.Items.Add(Str(AdresaP(0)) & ", " & Str(AdresaP(1)) & ", " & Str(AdresaP(2)) & ", " & Str(AdresaP(3)))
            End If
        End If
        Label65.Text = Str(MaxVaha(0)) & " kg"
        Label66.Text = Str(MaxVaha(1)) & " kg"
        Label109.Text = Str(MaxVaha(2)) & " kg"
        Label99.Visible = True
        ' Each rValveStatus entry from index 0 to 7 is shown in hex; Label114 shows index 5.
        Label99.Text = Hex(rValveStatus(0))
        Label100.Visible = True
        Label100.Text = Hex(rValveStatus(1))
        Label101.Visible = True
        Label101.Text = Hex(rValveStatus(2))
        Label102.Visible = True
        Label102.Text = Hex(rValveStatus(3))
        Label103.Visible = True
        Label103.Text = Hex(rValveStatus(4))
        Label114.Visible = True
        Label114.Text = Hex(rValveStatus(5))
        Label104.Visible = True
        Label104.Text = Hex(rValveStatus(6))
        Label105.Visible = True
        Label105.Text = Hex(rValveStatus(7))
        Exit Sub
L0:
        ' Reached only through On Error; Resume Next continues after the statement that failed.
        Label122.Text = "Error in values filling, " & Err.Description
        Label122.Visible = True
        Resume Next
    End Sub
    ''' <summary>
    ''' Decodes the pulse and timing block of a received message into ImpulseTime, wMeterPuls and
    ''' etPulses; entries 1 to 8 and 9 to 16 come from fixed byte offsets.
    ''' </summary>
    Friend Sub SpracSpravy(ByVal Bufer() As Byte) 'Rozpracuje udaje v buferi
        Dim pocetch As UInt64

        ' A buffer that is too short makes reads fail; each failing assignment is skipped and its
        ' target keeps its previous value.
        On Error Resume Next


        Dim TRefP As Single
        TRefP = ReferenceVolume(0)

        ' Three low bytes from offset 220 plus byte 223 as the top byte form a 32-bit count;
        ' dividing by 5000 gives Ttime, so 25000 counts give 5.
        pocetch = CVL(Bufer, 220) + (CUInt(Bufer(223)) << 24)
        Ttime = pocetch / 5000
        ' Four little-endian bytes from offset 240, divided by 1000.
        TimeRef = CVLL(Bufer, 240) / 1000 '1 klok = 1000Hz   
        ' TimeRef - referencny cas 
        If CheckBox3.Checked Then
            Label93.Text = Str(TimeRef)
        End If

        ' Start offsets of the per-channel fields; each read starts one byte before them, so
        ' channel 1 reads pulses from bytes 116 to 118 and meter pulses from bytes 188 to 189.
        Dim Ad As UInt32
        Ad = 117
        Dim AdWM As UInt32
        AdWM = 189
        Dim noAD As UInt32
        noAD = 165


        ImpulseTime(0) = Ttime '***
        For i = 1 To 8
            ' With bit 2 of Metoda set, each channel has its own pulse count and a 24-bit time
            ' three bytes later, scaled by 5000 like Ttime.
            If (Metoda And 4) Then
                wMeterPuls(i) = CVI(Bufer, AdWM - 1)
                etPulses(i) = CVL(Bufer, Ad - 1)
                ImpulseTime(i) = CVL(Bufer, Ad + 2) / 5000
            Else
                ' Otherwise a 24-bit meter count is read from the pulse field, and the channel
                ' takes etPulses(0) and the common Ttime.
                wMeterPuls(i) = CVL(Bufer, Ad - 1)
                etPulses(i) = etPulses(0)
                ImpulseTime(i) = Ttime ' ***
                '**********  pretypovane -> pre VFM ->? pre WM bez platnosti
            End If
            ' Channels 1 to 8 use 6-byte records (116 to 163) and 2-byte meter fields (188 to
            ' 203).
            Ad += 6
            AdWM += 2
        '*************************************
        Next
        Ad = noAD
        AdWM = 205
        ' Channels 9 to 16 use 3-byte pulse fields from byte 164 up to 187 and 2-byte meter fields
        ' from 204 up to 219, ending just before the count at 220.
        For i = 9 To 16
            wMeterPuls(i) = CVI(Bufer, AdWM - 1)
            etPulses(i) = CVL(Bufer, Ad - 1)
            Ad += 3
            AdWM += 2
            '*************************************
        Next
    End Sub

    ''' <summary>
    ''' Drops whatever is waiting in the receive buffer after a port error.
    ''' </summary>
    Private Sub SerialPort1_ErrorReceived(sender As System.Object, e As System.IO.Ports.SerialErrorReceivedEventArgs) Handles SerialPort1.ErrorReceived
        On Error Resume Next
        With SerialPort1
            .DiscardInBuffer()
        End With
        ' The serial port raises this event off the UI thread, so the indicator color is set
        ' through BeginInvoke.
        Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(Sub() lblIndikCom.BackColor = Color.Red))
    End Sub
#Region "Konverzne rutiny"
    ''' <summary>
    ''' Two bytes little-endian: bytes 0x34, 0x12 give 0x1234.
    ''' </summary>
    Private Function CVI(ByVal Bufer() As Byte, ByVal zac As UInt32) As UInt32
        CVI = (Bufer(zac) + (CInt(Bufer(zac + 1)) << 8))
    End Function
    ''' <summary>
    ''' Three bytes little-endian, giving at most 0xFFFFFF.
    ''' </summary>
    Private Function CVL(ByVal Bufer() As Byte, ByVal zac As UInt32) As UInt32
        CVL = (Bufer(zac) + (CInt(Bufer(zac + 1)) << 8) + (CInt(Bufer(zac + 2)) << 16))
    End Function
    ''' <summary>
    ''' Four bytes little-endian, widened to UInt64 before shifting.
    ''' </summary>
    Private Function CVLL(ByVal Bufer() As Byte, ByVal zac As UInt32) As UInt64
        CVLL = (CType(Bufer(zac), UInt64)) _
            + (CType(Bufer(zac + 1), UInt64) << 8) _
            + (CType(Bufer(zac + 2), UInt64) << 16) _
            + (CType(Bufer(zac + 3), UInt64) << 24)
    End Function
    ''' <summary>
    ''' Converts one analog sample frame to percentages; byte 4 is divTime and the low three bits of
    ''' byte 5 choose the channel slot mmKL and the calibration row Zac.
    ''' </summary>
    Private Sub SpracujAnalog(ByVal Bufer() As Byte, ByVal Dlzka As UInt32)
        On Error Resume Next


        divTime = Bufer(4)
        Dim mmKL As Integer, AN As Integer
        mmKL = 0
        AN = Bufer(5)
        Dim Zac As UInt32
        Zac = 8
        ' Values 0 to 2 use slot 0 and row 8, 3 to 6 use slots 1 to 4 with rows 9 to 12, and 7
        ' falls back to slot 2 with row 10.
        Select Case (AN And 7)
            Case 0, 1, 2
                mmKL = 0
            Case 3
                mmKL = 1
                Zac = 9
            Case 4
                mmKL = 2
                Zac = 10
            Case 5
                mmKL = 3
                Zac = 11
            Case 6
                mmKL = 4
                Zac = 12
            Case Else
                mmKL = 2
                Zac = 10
        End Select
        '#####################
        'DivTime, rVME, vsWloopa, PorovnajDIV,
        Module1.DivTimeA(mmKL) = divTime
        Module1.mKl = mmKL
        For I As Integer = 6 To Dlzka
            ' The raw byte is scaled by 4 and mapped onto the calibrated span; with row values 100
            ' and 500, byte 50 gives 100 * (200 - 100) / 400 = 25.
            DIVSamples(I - 6, mmKL) = 100 * (4.0! * Bufer(I) - irVCalib(Zac, 0)) / (irVCalib(Zac, 1) - irVCalib(Zac, 0))
            Module1.DivSamplesA(I - 6, mmKL) = DIVSamples(I - 6, mmKL)
        Next
        If ListBox2.Visible Then
            On Error Resume Next
            ' Output mode overwrites the file each time, so it holds only the latest frame's 256
            ' samples.
            FileOpen(3, "c:\skus\DivSamp.txt", OpenMode.Output, OpenAccess.Write)
            Print(3, TimeOfDay & ", DIV" & Str(mmKL + 1) & ", Time:" & divTime)
            For I = 0 To 255
                Print(3, vbCr & I & vbTab & DIVSamples(I, mmKL))
            Next
            FileClose(3)
        End If
    End Sub
    ' Dekoduje tlak z buffra
    ' Pozicia - od ktorej pozicie? jedna hodnota obsahuje 4 byty
    ' Par - kolkata zameniat bytovu postupnost - 0 - normank 1, 2 - vymeni prve dva byty, potom druhe
    Private Function DekodujTlak(ByVal Bufer() As Byte, ByVal Pozicia As UInt32, ByVal Par As Integer)
        ' Assembles four bytes into sign, exponent and 24-bit mantissa as in a single-precision
        ' float; A(3) must end up holding the sign and high exponent bits.
        Dim A() As Integer = New Integer(3) {}

        Dim Ex As Integer
        Dim pom As Long
        Dim Sign As Integer
        Dim i As UInt32, j As Integer
        Dim hodn As Single
        Dim Bit As UInt64

        hodn = 0
        ' Par 1 swaps the bytes inside each 16-bit half, Par 2 reverses all four; any other Par
        ' leaves A all zero and the result is 0.
        Select Case Par
            Case 0
                For i = 0 To 3
                    A(i) = Bufer(Pozicia + i)
                Next
            Case 1
                A(0) = Bufer(Pozicia + 1)
                A(1) = Bufer(Pozicia)
                A(2) = Bufer(Pozicia + 3)
                A(3) = Bufer(Pozicia + 2)
            Case 2
                A(3) = Bufer(Pozicia)
                A(2) = Bufer(Pozicia + 1)
                A(1) = Bufer(Pozicia + 2)
                A(0) = Bufer(Pozicia + 3)
        End Select
        ' Any value whose top byte is zero, including 0.0, decodes to 0.
        If (A(3) = 0) Then
            Return (0)
        End If
        ' ^---- vrati 0 pri nejakom potiahnutom kabli alebo nulovom tlaku v sekcii
        Ex = ((A(3) And &H7F) << 1) + (A(2) >> 7) - 127
        Sign = 1
        If (A(3) And &H80) Then
            Sign = -1
        End If
        A(2) = A(2) Or 128
        pom = (A(0)) + (A(1) << 8) + (A(2) << 16)
        Bit = &H800000
        j = Ex
        ' Adds 2^j for each set mantissa bit from bit 23 down; for 1.5 (0x3FC00000) Ex is 0, bits
        ' 23 and 22 are set, and 1 + 0.5 = 1.5.
        Do
            If pom And Bit Then
                hodn += (2 ^ (j))
            End If
            j -= 1
            Bit = Bit >> 1

        Loop While Not (Bit = 0)
        '#######################################################
        DekodujTlak = hodn * Sign
    End Function
    'vstupna hodnota Hodnota v %
    Private Function VypocetADRaw(ByVal Vstup As UInt32, ByVal Hodnota As Single) As UInt32
        ' Inverse of the percentage mapping in SpracujAnalog: 25 with row values 100 and 500 gives
        ' 200. A result that does not fit UInt32 fails, the error is skipped and the function
        ' returns 0.
        On Error Resume Next
        VypocetADRaw = Hodnota * (irVCalib((Vstup), 1) - irVCalib((Vstup), 0)) / 100 _
            + irVCalib((Vstup), 0)
    End Function

#End Region
#Region "Klick"
  
    Private Sub picCe1_Click_1(sender As Object, e As System.EventArgs) Handles picCe1.Click
        'CE1  40
        PrehodKohut(40)

    End Sub

    ''' <summary>
    ''' The same checkbox sets ListBox2.Visible, which gates the listing in VyplnUdajeL and the
    ''' sample file in SpracujAnalog; Label2 and Label3 are only shown here, never hidden.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged_1(sender As System.Object, e As System.EventArgs) Handles CheckBox3.CheckedChanged

        GroupBox1.Visible = CheckBox3.Checked
        GroupBox2.Visible = CheckBox3.Checked
        GroupBox3.Visible = CheckBox3.Checked
        ListBox1.Visible = CheckBox3.Checked
        ListBox2.Visible = CheckBox3.Checked
        If CheckBox3.Checked Then
            Label2.Visible = True
            Label3.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Command 7 with all other parameters zero; Button9 and Button7 send 8 and 6 the same way.
    ''' </summary>
    Private Sub Button8_Click_1(sender As System.Object, e As System.EventArgs) Handles Button8.Click

        SendCommand(7, 0, 0, 0, {0, 0}, 0, 0, OtackyFM, 0, 0, 0)

    End Sub

    Private Sub Button9_Click_1(sender As System.Object, e As System.EventArgs) Handles Button9.Click

        SendCommand(8, 0, 0, 0, {0, 0}, 0, 0, OtackyFM, 0, 0, 0)
    End Sub

    Private Sub Button7_Click_1(sender As System.Object, e As System.EventArgs) Handles Button7.Click


        SendCommand(6, 0, 0, 0, {0, 0}, 0, 0, OtackyFM, 0, 0, 0)
    End Sub

    Private Sub Button6_Click_1(sender As System.Object, e As System.EventArgs) Handles Button6.Click


        SendCommand(4, 0, 0, 0, {0, 0}, 0, 0, OtackyFM, 0, 0, 0)
        ' The graph window is created only when vidFormGraf is False.
        If Not vidFormGraf Then
            FormGraf = New Form1
            FormGraf.Show()
            FormGraf.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Builds command 1 from the checkboxes: 100000 and 50000 as the two counts, a method byte, a
    ''' divider and a flag ST.
    ''' </summary>
    Private Sub Button4_Click_1(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim aaa(1) As UInt32
        Dim LF As UInt32
        LF = 0
        Dim ST As UInt32
        Dim div As UInt32
        aaa = {100000, 50000}
        ' Bit 16 from CheckBox9 and bit 4 from CheckBox8 are added to whichever method base is
        ' chosen below.
        If CheckBox9.Checked Then LF = 16
        If CheckBox8.Checked Then LF = LF Or 4
        ' Text that reads as negative gives 0.
        div = Math.Max(0, Val(TextBox8.Text))
        If HFImp = 0 Then
            ST = 0
        Else
            ST = 1
        End If
        ' CheckBox1 takes priority with base 65, then CheckBox2 with 129, else 1; CheckBox1 with
        ' CheckBox8 gives 65 Or 4 = 69.
        If Not CheckBox1.Checked Then
            If Not CheckBox2.Checked Then
                SendCommand(1, 1, 2, 0, aaa, 1 Or LF, div, OtackyFM, 15, ST, 0)
            Else
                SendCommand(1, 1, 2, 0, aaa, 129 Or LF, div, OtackyFM, 15, ST, 0)
            End If
        Else
            SendCommand(1, 1, 2, 0, aaa, 65 Or LF, div, OtackyFM, 15, ST, 0)
        End If
        '#######################################################
        '1 zapnutie generovania impulzov
        '2 pocet vm v sady
        'pocet impulzov v 1 kanale
        '##########
        'Metoda
        'stab
        'ofset freq
        'Div
    End Sub

    Private Sub Button5_Click_1(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' Command 2 with &H9F as the last argument.
        SendCommand(2, 0, 0, 0, {0, 0}, 0, 0.0!, OtackyFM, 0, 0, &H9F)

    End Sub

    Private Sub Button3_Click_1(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim OTVS4 As Single
        Dim AA(1) As Single
        OTVS4 = Val(TextBox5.Text)
        ' Clamping to 2..98 keeps the ±2 window inside 0..100: 50 gives {48, 52}.
        If OTVS4 < 2 Then OTVS4 = 2
        If OTVS4 > 98 Then OTVS4 = 98

        AA = {OTVS4 - 2, OTVS4 + 2}
        ValveMove(Val(TextBox3.Text), 2, AA, 0)

    End Sub

    Private Sub Button2_Click_1(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim NtVS3 As Single
        Dim AAA(1) As Single
        NtVS3 = Val(TextBox4.Text)
        ' Capped at 2000 but not floored; the window is ±2 percent, so 1000 gives {980, 1020}.
        If NtVS3 > 2000.0 Then NtVS3 = 2000.0
        AAA = {NtVS3 * 0.98, NtVS3 * 1.02}
        ValveMove((Val(TextBox3.Text)), 3, AAA, 0)
        StabRV = Val(TextBox7.Text)
    End Sub

    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Dim VM As Byte
        ' Val result goes into a Byte, so text outside 0 to 255 raises an overflow here.
        VM = Val(TextBox6.Text)
        SendCommand(1, VM, 2, 0, {100000, 100000}, 0, 0, OtackyFM, 15, 0, 0)



    End Sub

#End Region 'KLICKY PRE SIM Vstupy
#Region "MouseClik obsluha obrazu"
    ''' <summary>
    ''' Does nothing unless Dovolene is True; left click passes -0.8, right click +0.8, other
    ''' buttons nothing. picRV2 to picRV5 follow the same pattern.
    ''' </summary>
    Private Sub picRV1_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles picRV1.MouseClick
        If Dovolene = False Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ValveMove(1, 1, {-0.8, 0}, 0)
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ValveMove(1, 1, {+0.8, 0}, 0)
        End If
    End Sub

    Private Sub picRV4_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles picRV4.MouseClick
        If Dovolene = False Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ValveMove(4, 1, {-0.8, 0}, 0)
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ValveMove(4, 1, {+0.8, 0}, 0)
        End If
    End Sub

    Private Sub picRV5_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles picRV5.MouseClick
        If Dovolene = False Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ValveMove(5, 1, {-0.8, 0}, 0)
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ValveMove(5, 1, {+0.8, 0}, 0)
        End If
    End Sub
    Private Sub picK3_Click_1(sender As System.Object, e As System.EventArgs) Handles picK3.Click

        PrehodKohut(2)

    End Sub
    Private Sub picRV2_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles picRV2.MouseClick
        If Dovolene = False Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ValveMove(2, 1, {-0.8, 0}, 0)
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ValveMove(2, 1, {+0.8, 0}, 0)
        End If
    End Sub

    Private Sub picRV3_MouseClick_1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles picRV3.MouseClick
        If Dovolene = False Then Exit Sub

        If e.Button = Windows.Forms.MouseButtons.Left Then
            ValveMove(3, 1, {-0.8, 0}, 0)
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ValveMove(3, 1, {+0.8, 0}, 0)
        End If
    End Sub

    Private Sub picK6_Click(sender As System.Object, e As System.EventArgs)

        PrehodKohut(5)

    End Sub

    ''' <summary>
    ''' Toggles standard 1: hides the standard labels, then either clears the selection or selects
    ''' it and shows Label59.
    ''' </summary>
    Private Sub picEtal1_Click(sender As System.Object, e As System.EventArgs) Handles picEtal1.Click

        If Dovolene = False Then Exit Sub
        Label57.Visible = False
        Label58.Visible = False
        Label59.Visible = False
        Label60.Visible = False
        Label78.Visible = False
        Label110.Visible = False

        ' &H101 And 7 is 1, so a second click after selecting sets PrehodEt back to 0 and
        ' EtalonSkusky to 255.
        If (PrehodEt And 7) = 1 Then
            PrehodEt = 0
            EtalonSkusky = 255
        Else
            EtalonSkusky = 1
            PrehodEt = &H101
            Label59.Visible = True
        End If
    End Sub
#End Region
#End Region
End Class
End Namespace
