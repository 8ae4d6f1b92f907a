' Renders the valve and pipe diagram, shows live process values, decodes byte buffers received
' from the PLC and turns user clicks into requests. Incoming buffers are parsed by SpracSpravy
' (pulse counts and cycle time), SpracujScope (scope samples) and SpracujAnalog (analog traces)
' into class-level arrays. VyplnUdajeL then copies those arrays and other shared fields onto
' gauges, labels and a list box. Click handlers either toggle one bit of the valve mask through
' PrehodKohut, set the PrehodEt or PrehodKl request fields, or call SendCommand or ValveMove
' directly. Most operator actions are ignored while Dovolene is False.
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Draws one valve picture and its pipe from the open-valve mask. The valve counts as open when
    ''' (cesta And KohM) is nonzero. When open, the image index depends on the fluid colour and
    ''' orientation: Voda uses 2 horizontal or 3 vertical, any other colour uses 4 or 1. The pipe
    ''' border then takes VstFar. When closed, the image is 0 horizontal or 10 vertical and the pipe
    ''' border is reset to EmptyColor.
    ''' </summary>
    Private Sub KresliKohutAV(cesta As ULong, KohM As ULong, picKoh As Object, Rura As Object, VstFar As Color, Vert As Boolean)
        'Vykresli dany kohut v zavislosti od otvorenych ventilov
        If (cesta And KohM) Then
            'obrazovky vertikalnych aj horizontalnych kohutov
            If VstFar = Voda Then 'ak sa prepychuje voda ...
                If Vert = False Then
                    picKoh.Image = ImageList1.Images.Item(2)
                Else
                    picKoh.Image = ImageList1.Images.Item(3)
                End If
            Else
                If Vert = False Then
                    picKoh.Image = ImageList1.Images.Item(4)
                Else
                    picKoh.Image = ImageList1.Images.Item(1)
                End If
            End If
            'nastavenie farby ... default : hnedava ...
            Rura.BorderColor = VstFar
        Else
            'nemenit farbu ... zostava predosla ...
            If Vert = False Then
                picKoh.Image = ImageList1.Images.Item(0)
            Else
                picKoh.Image = ImageList1.Images.Item(10)
            End If
            Rura.BorderColor = EmptyColor
        End If
    End Sub
    '-------------------------------------------------
    Friend Sub VyplnUdajeL(Status As ULong, StavDA As UInteger)
        Dim i, j As Integer


        ' Shows the raw status word in hex; bits &H4000 and &H2000 drive the two warning labels
        ' below.
        Label6.Text = "Stat: " + Hex(Status)
        ' Redraws the pipe path only when Kohuty differs from the last drawn mask, so the
        ' comparison must come before KohutyO is updated further down.
        If KohutyO <> Kohuty Then KresliCestu(Kohuty)
        Label12.Visible = (Status And &H4000) <> 0
        Label67.Visible = (Status And &H2000) <> 0
        KohutyO = Kohuty

        Label13.Text = Hex(Vstupy)
        Label14.Text = Str(StavDA)

        GaugeIndicator1.Value = Analogy(0)
        GaugeIndicator2.Value = Analogy(1)
        GaugeIndicator3.Value = Analogy(2)
        GaugeIndicator4.Value = Analogy(3)
        ' Analogy index 4 is not displayed; the three indexes 5 to 7 feed the Kl gauges.
        GaugeKl1.Value = Analogy(5)
        GaugeKl2.Value = Analogy(6)
        GaugeKl3.Value = Analogy(7)

        Dim pomS As Single
        ' Gives the scale load as a percentage of its maximum, clamped only from above: Weight
        ' 12.5 with MaxVaha 10 gives 125, shown as 100. Negative values pass through unchanged.
        pomS = 100 * Weight(0) / MaxVaha(0)
        If pomS > 100.0F Then pomS = 100.0F
        gaugeVaha1.Value = pomS
        lblVaha1.Text = Format(Weight(0), "###0.000") & " kg"

        pomS = 100 * Weight(1) / MaxVaha(1)
        If pomS > 100.0F Then pomS = 100.0F
        gaugeVaha2.Value = pomS
        ' The second scale is shown with four decimals, against three for the first.
        lblVaha2.Text = Format(Weight(1), "##0.0000") & " kg"

        ' The gauge shows twice the converter frequency, capped at 100: 30 shows 60, while 55
        ' would give 110 and is shown as 100.
        pomS = (2 * ConverterFreq)
        If pomS > 100.0F Then pomS = 100.0F
        GaugeIndicatorP1.Value = pomS

        ReadingLabel0.Text = Format(ZTeplota(0), "##0.00") & " °C"
        ' ReadingLabel2 shows ZTeplota(1) and ReadingLabel1 shows ZTeplota(2); the other labels
        ' match their index.
        ReadingLabel2.Text = Format(ZTeplota(1), "##0.00") & " °C"
        ReadingLabel1.Text = Format(ZTeplota(2), "##0.00") & " °C"
        ReadingLabel3.Text = Format(ZTeplota(3), "##0.00") & " °C"
        ReadingLabel4.Text = Format(ZTeplota(4), "##0.00") & " °C"
        ReadingLabel5.Text = Format(ZTeplota(5), "##0.00") & " °C"
        ' Pressures arrive scaled by 100, so a raw 1523 is shown as 15.230 bar.
        Label61.Text = Format(pressure(0) / 100, "#0.000") & " bar"
        Label62.Text = Format(pressure(1) / 100, "#0.000") & " bar"

        Label68.Text = Format(pressure(2) / 100, "#0.000") & " bar"
        Label69.Text = Format(pressure(3) / 100, "#0.000") & " bar"

        Label25.Text = Format(referenceFreq, "0.00000") & " kHz (" & Format(ReferenceVolume, "###0.000") & " L )"
        ' The list is rebuilt from scratch on every refresh, so its content never accumulates.
        ListBox2.Items.Clear()
        ' Only channels 1 to 3 are listed, as meter pulses followed by standard pulses, although
        ' SpracSpravy fills channels 1 to 12.
        For i = 1 To 3
            ListBox2.Items.Add(vbCr + "V" + Str(i) + Str(wMeterPuls(i)) + ", " + Str(etPulses(i)))
        Next

        ListBox2.Items.Add(vbCr + "T" + Str(Ttime))

        ' The calibration constants, the 8 by 5 ValueGrid table and the AdresaP values are
        ' appended only while the list is visible, which CheckBox3 controls.
        If ListBox2.Visible Then
            ListBox2.Items.Add("Kalib.et.")
            ListBox2.Items.Add(Str(KonstEt(1)) + ", " + Str(KonstEt(2)) + ", " + Str(KonstEt(3)) + ", " + Str(KonstEt(4)))
            ListBox2.Items.Add(vbCr + "T.calib")
            For j = 0 To 7
                ListBox2.Items.Add(vbCr + Str(ValueGrid(j, 0)) + ", " + Str(ValueGrid(j, 1)) + ", " + Str(ValueGrid(j, 2)) + ", " + Str(ValueGrid(j, 3)) + ", " + Str(ValueGrid(j, 4)))
            Next
            ListBox2.Items.Add(vbCr + "MERET")
            ListBox2.Items.Add(Str(AdresaP(0)) + ", " + Str(AdresaP(1)) + ", " + Str(AdresaP(2)) + ", " + Str(AdresaP(3)))
        End If
        ' The five valve position readbacks, rValveStatus 0 to 4, are shown on every refresh.
        Label71.Visible = True
        Label71.Text = Str(rValveStatus(0))
        Label72.Visible = True
        Label72.Text = Str(rValveStatus(1))
        Label73.Visible = True
        Label73.Text = Str(rValveStatus(2))
        Label74.Visible = True
        Label74.Text = Str(rValveStatus(3))
        Label75.Visible = True
        Label75.Text = Str(rValveStatus(4))

        Label65.Text = Str(MaxVaha(0)) + " kg"
        Label66.Text = Str(MaxVaha(1)) + " kg"
    End Sub
    '------------------------------    
    Friend Sub SpracSpravy(ByVal Bufer() As Byte)                       'Metoda, ktora spracuje spravu prijatu z PLC
        ' Any out-of-range read is silently skipped, and the affected array entries keep their
        ' previous values.
        On Error Resume Next
        Dim I1 As Integer
        Dim pomS As UInt32
        Dim OObj As Single

        OObj = ReferenceVolume
        ' The cycle time is a 24-bit little-endian count at byte 140, with 5000 counts per ms: a
        ' raw 25000 gives 5 ms.
        pomS = ReadUInt24(Bufer, 140)
        Ttime = pomS / 5000     ' [ms]

        ' The reads below subtract 1, so the real zero-based offsets start at 80 for the 24-bit
        ' block and at 116 for the 16-bit block.
        Dim IndWPul As UInt32 = 81 '115, zac.adrr
        Dim IndEtPul As UInt32 = 117 '+3, zac.adrr

        For I1 = 1 To 8
            ' Bit 2 of Metoda selects the layout. When set, the meter pulse is the 16-bit value
            ' and the standard pulse is the 24-bit value. Otherwise the meter pulse is the 24-bit
            ' value and every channel copies etPulses(0).
            If (Metoda And 4) Then
                wMeterPuls(I1) = ReadUInt16(Bufer, IndEtPul - 1)
                etPulses(I1) = ReadUInt24(Bufer, IndWPul - 1)
            Else
                wMeterPuls(I1) = ReadUInt24(Bufer, IndWPul - 1)
                etPulses(I1) = etPulses(0)
            End If

            ' The 24-bit fields use a stride of 3 and the 16-bit fields a stride of 2. Channels 1
            ' to 8 therefore span bytes 80 to 103 and 116 to 131.
            IndWPul = IndWPul + 3
            IndEtPul = IndEtPul + 2
        Next
        ' Channels 9 to 12 always use the swapped layout, reading 24-bit values from bytes 104 to
        ' 115 and 16-bit values from bytes 132 to 139.
        IndWPul = 105 '115, zac.adrr
        IndEtPul = 133 '+3, zac.adrr
        For I1 = 9 To 12
            wMeterPuls(I1) = ReadUInt16(Bufer, IndEtPul - 1)
            etPulses(I1) = ReadUInt24(Bufer, IndWPul - 1)
            IndWPul = IndWPul + 3
            IndEtPul = IndEtPul + 2
        Next
        End Sub
    '------------------
    Private Sub SerialPort1_ErrorReceived(ByVal sender As System.Object, ByVal e As System.IO.Ports.SerialErrorReceivedEventArgs) Handles SerialPort1.ErrorReceived
        ' ErrorReceived is raised on a worker thread, so the buffer is flushed here and the
        ' indicator colour is changed through BeginInvoke on the UI thread.
        On Error Resume Next
        With SerialPort1
            .DiscardInBuffer()
        End With
        Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(Sub() lblIndikCom.BackColor = Color.Red))
    End Sub
    '-----------------------------------------------------
    Private Function ReadUInt16(ByVal Bufer() As Byte, ByVal zac As UInt32) As UInt32
        ' Little-endian: the byte at zac is the low byte. Bytes &H34, &H12 give &H1234.
        ReadUInt16 = Bufer(zac) + (CInt(Bufer(zac + 1)) << 8)
    End Function
    '-----------------------------------------------------
    Private Function ReadUInt24(ByVal Bufer() As Byte, ByVal zac As UInt32) As UInt32
        ' Three bytes, low byte first: &H01, &H02, &H03 give &H030201.
        ReadUInt24 = Bufer(zac) + (CInt(Bufer(zac + 1)) << 8) + (CInt(Bufer(zac + 2)) << 16)
    End Function
    Private Function ReadUInt32(ByVal Bufer() As Byte, ByVal zac As UInt32) As UInt64
        ' Each byte is widened to ULong before shifting, so a top byte of &H80 or more gives a
        ' large positive value rather than a sign change.
        ReadUInt32 = CULng(Bufer(zac)) + (CULng(Bufer(zac + 1)) << 8) + (CULng(Bufer(zac + 2)) << 16) + (CULng(Bufer(zac + 3)) << 24)
    End Function
    ''' <summary>
    ''' Splits a scope buffer into per-sensor sample lists in ScopeSamples(sensor, polarity, index).
    ''' Index 0 of the last dimension holds the sample count and samples start at index 1. The
    ''' buffer holds 4-byte records starting at byte 8: a header byte, whose bit 7 is the polarity
    ''' and whose low 4 bits are the sensor, then a 24-bit value scaled by 200. For example, header
    ''' &amp;H83 stores into sensor 3, polarity 1.
    ''' </summary>
    Private Sub SpracujScope(ByVal Bufer() As Byte, ByVal Dlzka As UInt32)
        Dim ID(24) As UInteger
        Dim cidlo As Integer
        Dim ZmajSig As Integer '0x80 polarita
        Dim I1 As Integer
        Dim MaxS As Single
        Dim SMaxN As Single
        Dim MaxP As Integer
        Dim cntZ As UInt32
        Dim Pozic As UInt32
        Dim dataSc As Integer
        Dim cntM As UInteger

        ' DajScope and the sensor 0 count are set before the length checks, so they change even
        ' for a keep-alive reply.
        DajScope = 3
        ScopeSamples(0, 0, 0) = 1
        '1.pism. navratova hodnota keepAlive, ostatne furt append, 0.pism.je pocet bajtok   
        If Dlzka < 4 Then Exit Sub 'len keepAlive
        Pozic = ReadUInt16(Bufer, 6)
        ' A zero record count at byte 4 ends processing with all earlier samples untouched.
        cntM = ReadUInt16(Bufer, 4)
        If cntM = 0 Then Exit Sub
        ' Counters start at 1 because index 0 is reserved for the count.
        For I1 = 0 To 24
            ID(I1) = 1
        Next

        For I1 = 1 To 12
            ScopeSamples(I1, 0, 0) = 0
        Next
        MaxS = 0.0F
        SMaxN = 0.0F
        cntZ = 0
        MaxP = -1
        For I1 = 1 To CInt(Dlzka) Step 4
            dataSc = Bufer(I1 + 7)
            ZmajSig = dataSc And &H80
            cidlo = dataSc And &HF
            If cidlo >= 0 Then
                If ZmajSig <> 0 Then ZmajSig = 1
                ScopeSamples(cidlo, ZmajSig, ID(cidlo)) = 200 * ReadUInt24(Bufer, CUInt(I1 + 8)) 'vzorok
                If MaxP < 0 Then MaxP = ScopeSamples(cidlo, ZmajSig, ID(cidlo))
                If MaxS = 0.0F And ScopeSamples(cidlo, ZmajSig, ID(cidlo)) > 0 Then MaxS = ScopeSamples(cidlo, ZmajSig, ID(cidlo))
                If SMaxN = 0.0F And ScopeSamples(cidlo, ZmajSig, ID(cidlo)) > MaxS And cntZ < 4 Then
                    SMaxN = ScopeSamples(cidlo, ZmajSig, ID(cidlo))
                    cntZ = cntZ + 1
                End If
                ' The same index in the opposite polarity is marked with -1, so each index has one
                ' real value and one marker.
                ScopeSamples(cidlo, (ZmajSig + 1) And 1, ID(cidlo)) = -1 'to iste ale so zmenenou polaritou
                ID(cidlo) = ID(cidlo) + 1
            End If
        Next
        ' Counts are written back only for sensors 0 to 12 that received samples. Sensors 1 to 12
        ' with none keep the 0 set above.
        For I1 = 0 To 12
            If ID(I1) > 1 Then ScopeSamples(I1, 0, 0) = ID(I1) - 1
        Next
    End Sub
    '-----------------------
    Private Sub SpracujAnalog(ByVal Bufer() As Byte, ByVal Dlzka As UInt32)
        ' Out-of-range indexes in either array are skipped without error.
        On Error Resume Next
        Dim I As Integer, adr As Integer, sndx As UInteger
        ' Byte 4 holds the sample time step.
        divTime = Bufer(4) 'delta  /2000000 !!!
        adr = 0
        sndx = 5
        ' The low three bits of byte 5 choose both the target column and the calibration row: 0 or
        ' 1 select column 0 and row 5, 2 selects column 1 and row 6, and 3 to 7 select column 2
        ' and row 7.
        Select Case (Bufer(5) And 7)
            Case 0, 1
                adr = 0 '132
            Case 2
                adr = 1 'stav
                sndx = 6
            Case Else
                adr = 2 '132
                sndx = 7
        End Select
        For I = 8 To CInt(Dlzka)
            ' Each byte is multiplied by 4 and mapped to a percentage between the two calibration
            ' points. With points 100 and 900, a byte of 150 gives 600, which maps to 62.5. The
            ' loop runs through Dlzka inclusive.
            DIVSamples(I - 8, adr) = 100 * (4 * Bufer(I) - irVCalib(sndx, 0)) / (irVCalib(sndx, 1) - irVCalib(sndx, 0))
        Next
    End Sub

    ''' <summary>
    ''' Decodes an IEEE-754 single-precision value from four bytes. Par 0 reads them little-endian,
    ''' Par 1 swaps the two 16-bit words, and Par 2 reads big-endian. Any other Par leaves all bytes
    ''' 0, so the result is 0.
    ''' </summary>
    Private Function DekodujTlak(ByVal Bufer() As Byte, ByVal Pozicia As UInt32, ByVal Par As Integer)
        Dim result As Single
        Dim exponent As Integer
        Dim mantisa As Long
        Dim bit As ULong
        Dim idx As UInt32
        Dim sign As Integer
        Dim I As Integer
        Dim val_int(3) As Integer
        result = 0
        Select Case (Par)
            Case 0
                For idx = 0 To 3
                    val_int(idx) = Bufer(Pozicia + idx)
                Next
            Case 1
                val_int(0) = Bufer(Pozicia + 1)
                val_int(1) = Bufer(Pozicia)
                val_int(2) = Bufer(Pozicia + 3)
                val_int(3) = Bufer(Pozicia + 2)
            Case 2
                val_int(3) = Bufer(Pozicia)
                val_int(2) = Bufer(Pozicia + 1)
                val_int(1) = Bufer(Pozicia + 2)
                val_int(0) = Bufer(Pozicia + 3)
        End Select
        ' A zero top byte is returned as 0 without decoding the remaining bits.
        If val_int(3) = 0 Then Return 0
        ' Takes the 8 exponent bits across the top two bytes and removes the bias of 127.
        exponent = ((val_int(3) And &H7F) << 1) + (val_int(2) >> 7) - 127
        sign = 1
        If ((val_int(3) And &H80) <> 0) Then sign = -1
        ' Sets the implicit leading 1 of the 24-bit mantissa.
        val_int(2) = val_int(2) Or &H80
        mantisa = val_int(0) + (val_int(1) << 8) + (val_int(2) << 16)
        bit = &H800000
        I = exponent
        Do
            If (mantisa And bit) Then result = result + 2 ^ I
            I = I - 1
            bit = bit >> 1
            If bit = 0 Then Exit Do
        Loop
        Return result * sign
    End Function
    '---------------------------------------------------------------------------------------    
    Private Sub VyplnUdaje()
    End Sub

    '---------------------------------------------
    Private Function VypocetADRaw(ByVal Vstup As UInteger, ByVal Hodnota As Single) As UInteger
        On Error Resume Next
        ' Inverse of the percentage mapping used in SpracujAnalog: with points 100 and 900, 50
        ' percent gives 500.
        VypocetADRaw = CUInt(Hodnota * (irVCalib(Vstup, 1) - irVCalib(Vstup, 0)) / 100.0F + irVCalib(Vstup, 0))

    End Function


    Private Sub picCe1_Click_1(sender As System.Object, e As System.EventArgs) Handles picCe1.Click
        ' Each valve picture toggles one bit of the valve mask; this one uses bit 32.
        Call PrehodKohut(&H100000000UL)
    End Sub


    Private Sub CheckBox3_CheckedChanged_1(sender As System.Object, e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' The diagnostic panels follow the checkbox, but Label2 and Label3 are only ever shown
        ' here, never hidden.
        GroupBox1.Visible = CheckBox3.Checked
        GroupBox2.Visible = CheckBox3.Checked
        ListBox1.Visible = CheckBox3.Checked
        ListBox2.Visible = CheckBox3.Checked
        If CheckBox3.Checked Then
            Label2.Visible = True
            Label3.Visible = True
        End If
    End Sub

    Private Sub Button8_Click_1(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        ' Buttons 6 to 9 send bare command codes 4, 6, 7 and 8 with all parameters zero.
        SendCommand(7, 0, 0&, 0, 0, 0.0F, 0.0F, 0, 0, 0)
    End Sub

    Private Sub Button9_Click_1(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        SendCommand(8, 0, 0&, 0, 0, 0.0F, 0.0F, 0, 0, 0)
    End Sub

    Private Sub Button7_Click_1(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        SendCommand(6, 0, 0&, 0, 0, 0.0F, 0.0F, 0, 0, 0)
    End Sub

    Private Sub Button6_Click_1(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        SendCommand(4, 0, 0&, 0, 0, 0.0F, 0.0F, 0, 0, 0)
    End Sub


    Private Sub Button4_Click_1(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' Command 1 is sent with parameter 10000 and flag 1, &H81 when CheckBox2 is checked, or
        ' &H41 when CheckBox1 is checked. CheckBox1 is tested first and takes precedence.
        If CheckBox1.Checked = False Then
            If CheckBox2.Checked = False Then
                SendCommand(1, 1, 2&, 10000, 1, 0.0F, 0.0F, 15, 0, 0)
            Else
                SendCommand(1, 1, 2&, 10000, &H81, 0.0F, 0.0F, 15, 0, 0)
            End If
        Else
            SendCommand(1, 1, 2&, 10000, &H41, 0.0F, 0.0F, 15, 0, 0)
        End If
    End Sub


    Private Sub Button5_Click_1(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        SendCommand(2, 0, 0&, 0, 0, 0.0F, 0.0F, 0, 0, 159)
    End Sub

    Private Sub Button3_Click_1(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ValveMove(1, 2, New Single() {38.0F, 42.0F})
    End Sub

    Private Sub Button2_Click_1(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ValveMove(1, 3, New Single() {90, 110})
    End Sub


    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Same command as Button4, but with parameter 50000 and flag 0.
        SendCommand(1, 1, 2&, 50000, 0, 0, 0, 15, 0, 0)
    End Sub


    Private Sub picRV1_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles picRV1.MouseClick
        ' A left click moves valve 1 by -0.8 and a right click by +0.8. Valves 2 to 4 follow the
        ' same pattern.
        If Dovolene = False Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ValveMove(1, 1, New Single() {-0.8F, 0.0F})
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ValveMove(1, 1, New Single() {0.8F, 0.0F})
        End If
    End Sub


    Private Sub picRV4_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles picRV4.MouseClick
        If Dovolene = False Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ValveMove(4, 1, New Single() {-0.8F, 0.0F})
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ValveMove(4, 1, New Single() {0.8F, 0.0F})
        End If
    End Sub

    Private Sub picRV5_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles picRV5.MouseClick
        If Dovolene = False Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Valve 5 is moved to the current StavDA value minus or plus 5 percent, divided by
            ' 550: StavDA 1100 gives 1.9 on a left click and 2.1 on a right click.
            ValveMove(5, 2, New Single() {StavDA * 0.95 / (550), 0.0F})
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ValveMove(5, 2, New Single() {StavDA * 1.05 / (550), 0.0F})
        End If
    End Sub

    Private Sub picK1_Click_1(sender As System.Object, e As System.EventArgs) Handles picK1.Click
        Call PrehodKohut(1)
    End Sub


    Private Sub picRV2_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles picRV2.MouseClick
        If Dovolene = False Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ValveMove(2, 1, New Single() {-0.8F, 0.0F})
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ValveMove(2, 1, New Single() {0.8F, 0.0F})
        End If
    End Sub

    Private Sub picRV3_MouseClick_1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles picRV3.MouseClick
        If Dovolene = False Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ValveMove(3, 1, New Single() {-0.8F, 0.0F})
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ValveMove(3, 1, New Single() {0.8F, 0.0F})
        End If
    End Sub


    Private Sub picK6_Click(sender As System.Object, e As System.EventArgs) Handles picK6.Click
        Call PrehodKohut(&H20)
    End Sub

    Private Sub picEtal1_Click(sender As System.Object, e As System.EventArgs) Handles picEtal1.Click
        If Dovolene = False Then Exit Sub
        Label57.Visible = False
        Label58.Visible = False
        Label59.Visible = False
        Label60.Visible = False
        ' Clicking the active standard again clears both fields. Otherwise EtalonSkusky takes the
        ' standard number and PrehodEt becomes &H100 plus that number, with one indicator label
        ' shown.
        If (PrehodEt And &H7UI) = 1 Then
            PrehodEt = 0
            EtalonSkusky = 0
        Else
            EtalonSkusky = 1 'cislo etalobalicka v postupnosti
            PrehodEt = &H101
            Label59.Visible = True
        End If
    End Sub

    Private Sub picEtal2_Click(sender As System.Object, e As System.EventArgs) Handles picEtal2.Click
        If Dovolene = False Then Exit Sub
        Label57.Visible = False
        Label58.Visible = False
        Label59.Visible = False
        Label60.Visible = False
        If (PrehodEt And &H7UI) = 2 Then
            PrehodEt = 0
            EtalonSkusky = 0
        Else
            EtalonSkusky = 2
            PrehodEt = &H102
            Label58.Visible = True
        End If
    End Sub

    Private Sub picEtal3_Click(sender As System.Object, e As System.EventArgs)
        If Dovolene = False Then Exit Sub
        Label57.Visible = False
        Label58.Visible = False
        Label59.Visible = False
        Label60.Visible = False
        If (PrehodEt And &H7UI) = 3 Then
            PrehodEt = 0
            EtalonSkusky = 0
        Else
            EtalonSkusky = 3
            PrehodEt = &H103
            Label57.Visible = True
        End If
    End Sub

    '--------------------------------------------------------
    Private Sub picEtal4_Click(sender As System.Object, e As System.EventArgs) Handles picEtal4.Click
        If Dovolene = False Then Exit Sub
        Label57.Visible = False
        Label58.Visible = False
        Label59.Visible = False
        Label60.Visible = False
        If (PrehodEt And &H7UI) = 4 Then
            PrehodEt = 0
            EtalonSkusky = 0
        Else
            EtalonSkusky = 4
            PrehodEt = &H104
            Label60.Visible = True
        End If
    End Sub


    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        If Dovolene = False Then Exit Sub
        ' Bit 34 of the valve mask picks the request: &H101 when the bit is clear, &H200 when it
        ' is set. The button stays disabled afterwards.
        If (Kohuty And &H400000000UL) = 0 Then
            PrehodKl = &H101
        Else
            PrehodKl = &H200
        End If
        Button10.Enabled = False
    End Sub

    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        If Dovolene = False Then Exit Sub
        ' Same as Button10, but tests bit 35 and requests &H102 when it is clear.
        If (Kohuty And &H800000000UL) = 0 Then
            PrehodKl = &H102
        Else
            PrehodKl = &H200
        End If
        Button11.Enabled = False
    End Sub

    Private Sub picK5_Click(sender As System.Object, e As System.EventArgs) Handles picK5.Click
        Call PrehodKohut(&H10)
    End Sub

    Private Sub picK7_Click(sender As System.Object, e As System.EventArgs) Handles picK7.Click
        Call PrehodKohut(&H40)
    End Sub

    Private Sub picK2_Click(sender As System.Object, e As System.EventArgs) Handles picK2.Click
        Call PrehodKohut(&H2)
    End Sub
    Private Sub picK3_Click(sender As System.Object, e As System.EventArgs) Handles picK3.Click
        Call PrehodKohut(&H4)
    End Sub
    Private Sub picK4_Click(sender As System.Object, e As System.EventArgs) Handles picK4.Click
        Call PrehodKohut(&H8)
    End Sub
    Private Sub picK8_Click(sender As System.Object, e As System.EventArgs) Handles picK8.Click
        Call PrehodKohut(&H80)
    End Sub

    Private Sub picK29_Click(sender As System.Object, e As System.EventArgs)
        Call PrehodKohut(&H10000000)
    End Sub

    '-----------------------------------------------------------------------------------
    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs)
        Call PrehodKohut(&H20000000)
    End Sub

    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs)
        Call PrehodKohut(&H40000000)
    End Sub

    Private Sub PictureBox7_Click(sender As System.Object, e As System.EventArgs)
        Call PrehodKohut(&H2000000000)
    End Sub

    Private Sub PictureBox6_Click(sender As System.Object, e As System.EventArgs)
        Call PrehodKohut(&H2000000000)
    End Sub

    Private Sub PictureBox3_Click(sender As System.Object, e As System.EventArgs)
        Call PrehodKohut(&H80000000&)
    End Sub


    Private Sub picK9_Click(sender As System.Object, e As System.EventArgs) Handles picK9.Click
        Call PrehodKohut(&H100)
    End Sub

    Private Sub picK10_Click(sender As System.Object, e As System.EventArgs) Handles picK10.Click
        Call PrehodKohut(&H200)
    End Sub

    Private Sub picK11_Click(sender As System.Object, e As System.EventArgs) Handles picK11.Click
        Call PrehodKohut(&H400)
    End Sub

    Private Sub picK12_Click(sender As System.Object, e As System.EventArgs) Handles picK12.Click
        Call PrehodKohut(&H800)
    End Sub

    Private Sub picK15_Click(sender As System.Object, e As System.EventArgs) Handles picK15.Click
        Call PrehodKohut(&H4000)
    End Sub

    Private Sub picK18_Click(sender As System.Object, e As System.EventArgs)
        Call PrehodKohut(&H20000UI)
    End Sub

    Private Sub picK21_Click(sender As System.Object, e As System.EventArgs) Handles picK21.Click
        Call PrehodKohut(&H100000UI)
    End Sub

    Private Sub picK24_Click(sender As System.Object, e As System.EventArgs) Handles picK24.Click
        Call PrehodKohut(&H800000)
    End Sub

    Private Sub picK22_Click(sender As System.Object, e As System.EventArgs)
        Call PrehodKohut(&H200000)
    End Sub

    Private Sub picK23_Click(sender As System.Object, e As System.EventArgs)
        Call PrehodKohut(&H400000)
    End Sub

    Private Sub picK19_Click(sender As System.Object, e As System.EventArgs)
        Call PrehodKohut(&H40000)
    End Sub

    Private Sub picK20_Click(sender As System.Object, e As System.EventArgs) Handles picK20.Click
        Call PrehodKohut(&H80000)
    End Sub


End Class
'------------------
