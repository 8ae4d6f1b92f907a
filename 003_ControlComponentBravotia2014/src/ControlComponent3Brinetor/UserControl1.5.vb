' Reads binary packets from the serial port, checks them and turns them into the control's shared
' measurement state and label text. PrijmiSpravu waits until at least CakamDlzku bytes are
' buffered, reads them in one block and checks the header and a 16-bit additive checksum. It then
' sends the frame to SpracujAnalog, SpracujExt or SpracujScope when the matching request flag
' (DajAn, DajExt, DajScope) equals 2; otherwise it decodes a status frame and calls SpracSpravy
' for per-meter pulse counts. CVI, CVL and CVLL read 2, 3 and 4 little-endian bytes, and
' DekodujTlak rebuilds a single-precision float bit by bit.
Imports System.IO.Ports
Imports ControlComponent3Brinetor.UserControl1
Imports System.Data.OleDb
Namespace ControlComponent3Brinetor
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    Private Sub PrijmiSpravu()
        ' Per-pressure-channel countdown kept between calls: set to 8 on each good reading,
        ' decremented on each errored frame, so a label turns red only on the ninth consecutive
        ' errored frame after a reading.
        Static Chlp(3) As Integer
        ' Keeps the last divider index (status bits 0–1, so 0..3); frames with status bit 8 clear
        ' leave the previous value in place for the loop and PresnyK below.
        Static DIV As Byte
        ' Set when valve bits change; the log entry it triggers is written on the following status
        ' frame, not the one that saw the change.
        Static PosliDivCas As Boolean
        Static ChangeKOH As Boolean
        ' Value of Kohuty from the previous status frame, used to detect changes in bits 34–36.
        Static Kohuty_ As ULong
        Dim DD As Integer
        Dim PovolLimit As UInteger
        ' Holds indexes 0..1500; a larger backlog is read only up to this size and the rest stays
        ' in the port for the next call.
        Dim Buffer(1500) As Byte
        Dim CheckSum As UInteger = 0
        Dim filen As String
        Dim MeraciaDlzka, ASK As UInteger
        Dim F1 As Single
        Dim Cas As UInteger
        Dim i As Integer
        Dim PocetImp, Otacky As UInteger
        Dim KlTiStr As String

        If CisloPortu = 0 Then Exit Sub

        With SerialPort1
            lblIndikComR.BackColor = Color.Red
            ' Incomplete packets are left in the driver buffer untouched, and the red indicator
            ' shows that nothing was accepted.
            If .BytesToRead < CakamDlzku Then Exit Sub ' je caka cely paket
            MeraciaDlzka = .BytesToRead
            If MeraciaDlzka > Buffer.Length Then MeraciaDlzka = Buffer.Length
            PDlzka = MeraciaDlzka
            .Read(Buffer, 0, MeraciaDlzka)    ' nacita data do bufera
            Label26.Text = Str(MeraciaDlzka)
            lblIndikComR.BackColor = Color.Cyan
            ' Frames of type &H20 must carry a length byte equal to DlzkaVstupSpr - 5, otherwise
            ' they are dropped.
            If (Buffer(3) = &H20) And (Buffer(2) <> DlzkaVstupSpr - 5) Then Exit Sub ' pekny *
            If (Buffer(0) <> 16) Or (Buffer(1) <> 1) Then Exit Sub ' nerozumiem
            ' While a special request is pending (flag = 2), any frame of a different type is
            ' discarded so a status frame cannot be taken for the reply.
            If (DajAn = 2) And (Buffer(3) <> &H4B) Then Exit Sub
            If (DajExt = 2) And (Buffer(3) <> &H45) Then Exit Sub
            If (DajScope = 2) And (Buffer(3) <> &H53) Then Exit Sub
            ' Special replies take their payload length from the byte count: total read minus 5
            ' (header, length, type and two checksum bytes), e.g. 105 bytes read gives 100, so
            ' bytes 1..102 are summed and checked against bytes 103 and 104.
            If (Buffer(3) = &H4B) Or (Buffer(3) = &H45) Or (Buffer(3) = &H53) Then
                If MeraciaDlzka < 5 Then Exit Sub
                MeraciaDlzka = MeraciaDlzka - 5 ' odpoveda na specialny prikaz
            Else
                ' Normal frames use the length byte, e.g. Buffer(2) = 200 sums bytes 1..202 and
                ' expects the checksum in bytes 203 and 204.
                MeraciaDlzka = Buffer(2) ' normalny stav
            End If
            ' skontroluj checksum
            CheckSum = 0
            ' When the loop ends, i is one past the last summed index, so Buffer(i) and Buffer(i +
            ' 1) below are the checksum's low and high bytes.
            For i = 1 To MeraciaDlzka + 2
                ' The sum wraps at 16 bits; only the low 16 bits are compared.
                CheckSum = &HFFFF And (CheckSum + Buffer(i))
            Next
            If ((CheckSum And &HFF) <> Buffer(i)) Or (((CheckSum >> 8) And &HFF) <> Buffer(i + 1)) Then
                Exit Sub
            End If
            lblIndikComR.BackColor = Color.GreenYellow

            ' * je to ok, tak spracujem
            Vysielam = 0
            lblChyba.Visible = False
            If NastavRV = 2 Then NastavRV = 0
            If (DajAn = 2) Then
                DajAn = 0
                ' Changing these flags away from 2 at these points lets the next call accept
                ' status frames again.
                DIVLimitA = DIVLimit
                SpracujAnalog(Buffer, MeraciaDlzka)
                If vidFormGraf Then
                    FormGraf.KresliGraf()
                    FormGraf.BringToFront()
                End If
            Else
                If (DajExt = 2) Then
                    DajExt = 3
                    SpracujExt(Buffer, MeraciaDlzka)
                Else
                    If DajScope = 2 Then
                        DajScope = 3 ' uz nemoze odoslat novy scope
                        SpracujScope(Buffer, MeraciaDlzka)
                    Else
                        If DajScope = 8 Then
                            DajScope = 9
                        End If
                        If (RiadV And 256) <> 0 Then RiadV = 0
                        ' vytiahnutie dat
                        status = CVLL(Buffer, 5) Or (CULng(Buffer(9)) << 32)

                        ' Status bit 8 turns on the divider: PovolLimit becomes DIV + 1 (1..4), so
                        ' nonzero means show a flow label, e.g. low status bits &H102 give DIV = 2
                        ' and PovolLimit = 3.
                        If (status And 256) <> 0 Then
                            DIV = CByte(status And 3)
                            PovolLimit = DIV + 1
                        Else
                            Label57.Visible = False
                            Label58.Visible = False
                            Label59.Visible = False
                            Label60.Visible = False
                            PovolLimit = 0
                        End If

                        Stat4 = Buffer(9)

                        ' Counts frames with Stat4 bit 1 set, stopping at 2.
                        If ((Stat4 And 2) <> 0) And (PoslatAMeret < 2) Then
                            PoslatAMeret = PoslatAMeret + 1
                        End If

                        ' Error word from bytes 201–202: bits 6 and 7 drive two labels, bit 0
                        ' gates temperatures and bits 8–11 gate the four pressures.
                        Chyby485 = CVI(Buffer, 201)
                        Label20.Visible = (Chyby485 And 128I) <> 0I
                        Label24.Visible = (Chyby485 And 64I) <> 0I

                        status = status Or (CULng(Chyby485) << 40) '35+5

                        KZ = False
                        ' Outputs are bytes 10–14, a 40-bit value.
                        Vystupy = CVLL(Buffer, 10I) Or (CULng(Buffer(14)) << 32)

                        ' The mask &HE3FFFFFFFC leaves out bits 0, 1 and 34–36, so a difference in
                        ' any other output bit sets PosliKohut, but only while Label67 is hidden.
                        If (((Vystupy Xor Kohuty) And &HE3FFFFFFFCUL) <> 0) And (Label67.Visible = False) Then
                            PosliKohut = True
                        End If

                        ' These three blocks copy output bits 34, 35 and 36 into Kohuty; each AND
                        ' mask clears just that one bit.
                        If (Vystupy And &H400000000UL) <> 0 Then
                            Kohuty = Kohuty Or &H400000000UL
                        Else
                            Kohuty = Kohuty And &HFFFFFFFBFFFFFFFFUL
                        End If

                        If (Vystupy And &H800000000UL) <> 0 Then
                            Kohuty = Kohuty Or &H800000000UL
                        Else
                            Kohuty = Kohuty And &HFFFFFFF7FFFFFFFFUL
                        End If

                        If (Vystupy And &H1000000000UL) <> 0 Then
                            Kohuty = Kohuty Or &H1000000000UL
                        Else
                            Kohuty = Kohuty And &HFFFFFFEFFFFFFFFFUL
                        End If
                        ChangeKOH = False
                        ' &H1C00000000 is bits 34–36 together, so ChangeKOH is true when any of
                        ' those three bits differs from the previous frame.
                        If ((Kohuty Xor Kohuty_) And &H1C00000000UL) <> 0 Then
                            ChangeKOH = True
                        End If

                        Kohuty_ = Kohuty
                        Label3.Text = Hex(Kohuty)
                        rRoute = Kohuty
                        Label2.Text = Hex(Vystupy)
                        ' Bytes 15–16 form fMState; bytes 20–22 form Vstupy and byte 23 is
                        ' VstupyE.
                        fMState = Buffer(15) + (CInt(Buffer(16)) << 8)
                        Vstupy = CVL(Buffer, 20)
                        VstupyE = Buffer(23)

                        ' DIV is 0..3, so the body runs exactly once, e.g. 7200 pulses with
                        ' KonstEt(DIV + 1) = 2 gives ReferenceVolume = 2.
                        For i = 0 To 4
                            If (i = DIV) Then
                                etPulses(0) = CVL(Buffer, 72)   'Pocet pulzov 
                                ReferenceVolume = etPulses(0) * KonstEt(i + 1) / 7200
                            End If
                        Next
                        Label33.Text = Hex(Buffer(76))
                        StavDA = CVI(Buffer, 191)
                        Label14.Text = Str(StavDA)
                        ' Bits 16–23 of status, which is byte 7 of the frame.
                        StavRegQ = (status >> 16) And 255I
                        For i = 0 To 5
                            ' Each valve status is the top three bits (5–7) of bytes 77..82.
                            rValveStatus(i) = ((Buffer(73 + i + 4) >> 5) And 7I)
                        Next
                        PocetImp = CVI(Buffer, 196)
                        Otacky = CVI(Buffer, 194)
                        ' referenceFreq = pulses × 5 / Otacky, e.g. 100 and 50 give 10; zero
                        ' Otacky gives 0 instead of dividing.
                        If Otacky > 0 Then
                            referenceFreq = PocetImp * 5.0F / Otacky
                        Else
                            referenceFreq = 0.0
                        End If
                        ' Flow is KonstEt(DIV + 1) × frequency / 2, e.g. 0.36 × 10 / 2 = 1.8; it
                        ' is forced to 0 when the divider is off or no pulses were counted.
                        If ((status And 256) <> 0) And (PocetImp > 0) Then
                            PresnyK = KonstEt(DIV + 1) * referenceFreq / 2
                        Else
                            PresnyK = 0.0
                            referenceFreq = 0.0
                        End If
                        referenceFlow = PresnyK
                        ' Only the label matching DIV is shown; higher DIV values get fewer
                        ' decimal places.
                        If (PovolLimit > 0) Then
                            Label57.Visible = False
                            Label58.Visible = False
                            Label59.Visible = False
                            Label60.Visible = False
                            Select Case DIV

                                Case 0
                                    Label59.Visible = True
                                    Label59.Text = Format(referenceFlow, "#0.0000") & "m3/h"
                                Case 1
                                    Label58.Visible = True
                                    Label58.Text = Format(referenceFlow, "#0.0000") & "m3/h"
                                Case 2
                                    Label57.Visible = True
                                    Label57.Text = Format(referenceFlow, "##0.000") & "m3/h"
                                Case 3
                                    Label60.Visible = True
                                    Label60.Text = Format(referenceFlow, "###0.00") & "m3/h"
                            End Select
                        End If
                        DelKlX = 1
                        ' Only divTime(0) comes from this frame (byte 199); divTime(1) and
                        ' divTime(2) hold the values last set by SpracujAnalog.
                        divTime(0) = Buffer(199) * DelKlX     ' Vratenie nastaveneho TRoof,TBog , TEnd
                        lblDivTime.Text = "T.M.=" & Str(divTime(0)) & _
                                          " T.B.=" & Str(divTime(1)) & _
                                          " T.E.=" & Str(divTime(2)) & _
                                          "ms"

                        ' The log file name gets a yy_MM_dd date suffix, so entries are appended
                        ' to one file per day; file number 5 is opened and closed for each entry.
                        If PosliDivCas Then
                            PosliDivCas = False
                            filen = Now.ToString("yy_MM_dd")
                            FileOpen(5, "c:\skus\DivTime" & filen & ".txt", OpenMode.Append, OpenAccess.Write)
                            Print(5, TimeOfDay & vbTab & Str(divTime(0)) & vbTab & vbTab & vbCrLf)
                            FileClose(5)
                            If CheckBox4.Checked Then
                                KlTiStr = ""
                                If (Vystupy And &H400000000UL) <> 0 Then KlTiStr &= "Kl1, "
                                If (Vystupy And &H800000000UL) <> 0 Then KlTiStr &= "Kl2, "
                                If (Vystupy And &H1000000000UL) <> 0 Then KlTiStr &= "Kl3, "
                                ' Writes to file number 2, which must be open whenever CheckBox4
                                ' is checked.
                                Print(2, TimeOfDay & ", " & DateAndTime.Timer & " - " & KlTiStr & ", stat " & Hex(status) & vbCr)
                            End If
                        End If

                        If ChangeKOH Then PosliDivCas = True
                        SpracSpravy(Buffer)
                        HesloC = 0
                        ' Reads eight 16-bit channels at descending offsets 38, 36, …, 24. HesloC
                        ' is built from the first four: (ch1 + ch2 + ch3) Xor ch0, folded to a
                        ' byte by adding its high and low bytes, then adjusted. Example: ch0 =
                        ' &H10, sum = &H125 gives &H135, fold 53 + 1 = 54, and 54 < 100 gives 76.
                        For i = 0 To 7
                            ASK = CVI(Buffer, 38 - i - i)
                            Select Case i

                                Case 0
                                    DD = ASK
                                Case 1, 2
                                    HesloC = HesloC + ASK
                                Case 3
                                    HesloC = (HesloC + ASK) Xor DD
                                    HesloC = ((HesloC And 255) + (HesloC \ 256)) And 255
                                    Select Case HesloC

                                        Case Is < 5
                                        Case Is < 100
                                            HesloC = HesloC + 22
                                        Case Else
                                            HesloC = HesloC - 3
                                    End Select
                                    HesloC = HesloC And 255
                            End Select
                            ' Scales raw to percent between calibration points, e.g. 200 and 1000
                            ' with raw 600 give 50; channels 0–5 are clamped at 0 and all are
                            ' capped at 99.
                            Analogy(i) = 100 * (CSng(ASK) - irVCalib(i, 0)) / (irVCalib(i, 1) - irVCalib(i, 0))
                            AnalogyRaw(i, 0) = ASK
                            If (i < 6) And (Analogy(i) < 0) Then Analogy(i) = 0
                            If (Analogy(i) > 99) Then Analogy(i) = 99
                        Next
                        For i = 1 To 6
                            RValvePosition(i) = Analogy(i - 1)
                        Next
                        DD = 1
                        ' Temperatures are updated only when error bit 0 is clear; otherwise
                        ' Temperature keeps its previous values.
                        If (Chyby485 And 1L) = 0 Then

                            For i = 0 To 7 ' teploty
                                ' Channel i is low byte 40 + 2i and high byte 41 + 2i, converted
                                ' by a fourth-order polynomial with coefficients AAA(i, 0..4).
                                ASK = Buffer(41 + i + i - 1) + (CInt(Buffer(41 + i + i)) << 8)
                                AnalogyRaw(i, DD) = ASK
                                F1 = ASK
                                ZTeplota(i) = AAA(i, 0) + AAA(i, 1) * F1 + AAA(i, 2) * F1 * F1 + AAA(i, 3) * F1 * F1 * F1 + AAA(i, 4) * F1 * F1 * F1 * F1
                            Next

                            Temperature = ZTeplota
                        End If

                        ' Cas is used as the error mask for each pressure channel: it starts at
                        ' bit 8 and doubles each pass, covering bits 8–11.
                        Cas = &H100
                        For i = 0 To 3 ' Tlaky
                            If (Chyby485 And Cas) = 0 Then
                                If (Stat4 And 2) <> 0 Then
                                    ' Pressure i is a reversed-order float at bytes 56 + 4i..59 +
                                    ' 4i, read only when Stat4 bit 1 is set; reading it resets
                                    ' that channel's countdown.
                                    Pressure(i) = DekodujTlak(Buffer, 57 + 4 * i - 1, 2)
                                    Chlp(i) = 8
                                End If
                                Select Case i
                                    Case 0
                                        Label61.BackColor = Color.LightBlue
                                    Case 1
                                        Label62.BackColor = Color.LightBlue
                                    Case 2
                                        Label68.BackColor = Color.LightBlue
                                    Case 3
                                        Label69.BackColor = Color.LightBlue
                                End Select
                            Else

                                If Chlp(i) > 0 Then
                                    Chlp(i) = Chlp(i) - 1
                                Else
                                    Select Case i
                                        Case 0
                                            Label61.BackColor = Color.Red
                                        Case 1
                                            Label62.BackColor = Color.Red
                                        Case 2
                                            Label68.BackColor = Color.Red
                                        Case 3
                                            Label69.BackColor = Color.Red
                                    End Select
                                End If
                            End If
                            Cas = Cas + Cas
                        Next
                    End If
                End If

            End If
        End With
    End Sub

    ''' <summary>
    ''' Fills per-meter pulse counts and times from a status frame. Under On Error Resume Next, a
    ''' statement that fails is skipped and the next one runs.
    ''' </summary>
    Friend Sub SpracSpravy(ByVal Bufer() As Byte)
        On Error Resume Next
        Dim TimeTag As ULong
        Dim OldKorekRozp As Single = ReferenceVolume

        Dim i, j As Integer

        ' Time tag is bytes 187–190 as 32 bits; dividing by 5000 gives Ttime, e.g. 50000 → 10.
        TimeTag = CVL(Bufer, 187) + (CULng(Bufer(190)) << 24)          'TimeTag
        Ttime = TimeTag / 5000

        ' Meters 1–8 use Duz stepping by 6 from 84 and Zac stepping by 2 from 156; the -1 turns
        ' these positions into buffer indexes.
        Dim Duz As UInteger = 84 ' Pulsy.Generator
        Dim Zac As UInteger = 156 ' Pulsy.Pulse
        Dim Out4 As UInteger = 132
        ImpulseTime(0) = Ttime
        For i = 1 To 8
            ' Metoda bit 2 set: each meter gets its own 24-bit pulse count and time; clear: the
            ' 24-bit value at Duz becomes the meter count, and all meters share etPulses(0) and
            ' Ttime.
            If (Metoda And 4) Then
                wMeterPuls(i) = CVI(Bufer, Zac - 1)
                etPulses(i) = CVL(Bufer, Duz - 1)
                ImpulseTime(i) = CDbl(CVL(Bufer, Duz + 3 - 1)) / 5000
            Else
                wMeterPuls(i) = CVL(Bufer, Duz - 1)
                etPulses(i) = etPulses(0)
                ImpulseTime(i) = Ttime
            End If
            Duz = Duz + 6 'FM 812
            Zac = Zac + 2
        Next
        Duz = Out4
        Zac = 172
        ' Meters 9–16 read 24-bit counts from byte 131 in steps of 3 and 16-bit values from byte
        ' 171 in steps of 2.
        For j = 9 To 16 ' FM
            wMeterPuls(j) = CVI(Bufer, Zac - 1)
            etPulses(j) = CVL(Bufer, Duz - 1)
            Duz = Duz + 3 'FM 812
            Zac = Zac + 2
        Next


    End Sub

    ''' <summary>
    ''' Clears the input buffer on any port error. SerialPort raises this event off the UI thread,
    ''' so the label change goes through BeginInvoke.
    ''' </summary>
    Private Sub SerialPort1_ErrorReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialErrorReceivedEventArgs) Handles SerialPort1.ErrorReceived
        On Error Resume Next
        With SerialPort1
            .DiscardInBuffer()
        End With
        Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(Sub() lblIndikCom.BackColor = Color.Red))
    End Sub

    ''' <summary>
    ''' Little-endian 16-bit read, e.g. bytes &amp;H34, &amp;H12 give &amp;H1234.
    ''' </summary>
    Private Function CVI(ByVal Bufer() As Byte, ByVal zac As UInteger) As UInteger
        CVI = Bufer(zac) + (CInt(Bufer(zac + 1)) << 8)
        ' data su posielane od LSB prve
    End Function

    ''' <summary>
    ''' Little-endian 24-bit read, 0..16777215.
    ''' </summary>
    Private Function CVL(ByVal Bufer() As Byte, ByVal zac As UInteger) As UInteger
        CVL = Bufer(zac) + (CInt(Bufer(zac + 1)) << 8) + (CInt(Bufer(zac + 2)) << 16)
        ' data su posielane od LSB prve
    End Function
    ''' <summary>
    ''' Little-endian 32-bit read returned as ULong, so the top bit does not make it negative.
    ''' </summary>
    Private Function CVLL(ByVal Bufer() As Byte, ByVal zac As UInteger) As ULong
        CVLL = CULng(Bufer(zac)) + (CULng(Bufer(zac + 1)) << 8) + (CULng(Bufer(zac + 2)) << 16) + (CULng(Bufer(zac + 3)) << 24)
        ' data su posielane od LSB prve
    End Function
    ''' <summary>
    ''' Splits a scope reply into per-channel sample lists. ScopeSamples(ch, 0, 0) holds the sample
    ''' count, and positions from 1 up hold values by polarity.
    ''' </summary>
    Private Sub SpracujScope(ByVal Bufer() As Byte, ByVal Dlzka As UInteger)
        Dim Pozice(32) As UInteger
        Dim StrN As Single
        Dim PosScope, Cas As UInteger
        Dim SN, Pol, Val As Integer
        Dim StrA As Single
        Dim IndexO As Integer
        Dim Hlava As UInteger
        Dim i As Integer

        DajScope = 3 ' uz nemoze odoslat novy scope
        ScopeSamples(0, 0, 0) = 1

        Const ScopeZac As UInteger = 4 ' pulsy

        If Dlzka < 4 Then Exit Sub

        ' Bytes 4–5 form the scope status; zero means no data and leaves the arrays unchanged.
        Hlava = CVI(Bufer, ScopeZac + 2)
        PosScope = CVI(Bufer, ScopeZac) ' Status Scope
        If PosScope = 0 Then Exit Sub

        For i = 0 To 32
            Pozice(i) = 1
        Next
        For i = 1 To 16
            ScopeSamples(i, 0, 0) = 0
        Next
        StrA = 0L
        StrN = 0L
        Cas = 0
        IndexO = -1
        ' Records are 4 bytes apart: the channel byte is at i + 7 and its 24-bit value at i + 8..i
        ' + 10, e.g. Dlzka = 20 reads records at channel bytes 8, 12 and 16.
        For i = 1 To Dlzka Step 4
            ' CVL at i+8 reads up to byte i+10, so the loop stops at the end of the data (Dlzka+2).
            If i + 10 > Dlzka + 2 Then Exit For
            SN = Bufer(i + 7)
            ' Bit 7 selects polarity slot 1, and the low four bits give channel 0..15; the
            ' upper-bound check stops writing once a channel's list fills the third dimension.
            Pol = SN And &H80I  ' polarita
            Val = SN And &HFI   ' cislo kanala
            If Val >= 0 AndAlso Pozice(Val) <= UBound(ScopeSamples, 3) Then
                If Pol <> 0 Then
                    Pol = 1
                End If
                ScopeSamples(Val, Pol, Pozice(Val)) = 200 * CVL(Bufer, i + 8)
                If IndexO < 0 Then
                    IndexO = ScopeSamples(Val, Pol, Pozice(Val))
                End If
                ' amplituda udalosti
                If StrA = 0 And ScopeSamples(Val, Pol, Pozice(Val)) > 0 Then StrA = ScopeSamples(Val, Pol, Pozice(Val))
                ' amplituda udalosti
                If StrN = 0 And ScopeSamples(Val, Pol, Pozice(Val)) > StrA And Cas < 4 Then
                    StrN = ScopeSamples(Val, Pol, Pozice(Val))
                    Cas = Cas + 1
                End If
                ' Writing -1 in the opposite polarity slot at the same position marks the latest
                ' sample of that channel.
                ScopeSamples(Val, (Pol + 1I) And 1I, Pozice(Val)) = -1 '-1 Indikuje posledny index udalosti
                Pozice(Val) = Pozice(Val) + 1
            End If
        Next
        ' A channel with no samples keeps count 0 (channel 0 keeps the 1 set at the start).
        For i = 0 To 16
            If (Pozice(i) > 1) Then ScopeSamples(i, 0, 0) = Pozice(i) - 1
        Next
    End Sub

    ' odpoved E: meraci 0-16, styri hodnoty po 3 bajtoch od bajtu 8
    Private Sub SpracujExt(ByVal Bufer() As Byte, ByVal Dlzka As UInteger)
        Dim i, k, poz As Integer
        For i = 0 To 16
            For k = 0 To 3
                ' Offset of value k for meter i, e.g. i = 1, k = 2 gives bytes 26–28; reading
                ' stops at the first value that would pass the end of the payload.
                poz = 8 + 3 * (4 * i + k)
                If poz + 2 > Dlzka + 2 Then Exit Sub
                VyslExt(i, k) = CVL(Bufer, poz)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Handles a sampled valve trace and finds when it crosses two limits. Byte 4 gives the time
    ''' value, and the low 3 bits of byte 5 pick the slot and calibration channel: 0 or 1 → slot 0
    ''' and channel 5, 2 → slot 1 and channel 6, otherwise slot 2 and channel 7.
    ''' </summary>
    Private Sub SpracujAnalog(ByVal Bufer() As Byte, ByVal Dlzka As UInteger)
        On Error Resume Next
        Dim filen As String
        Dim i As Integer
        Dim DIVv As Integer
        Dim KanalP As UInteger
        Dim VypVyp, ZapZap As Boolean
        DIVv = 0
        i = Bufer(5)
        DelKlX = 1                                  'Dôležitá hodnota Min.prenos.casu pre VentilChip         
        divTime(0) = Bufer(4) * DelKlX              ' Vratenie Curr.time per 5V
        KanalP = 5
        Select Case i And 7I
            Case 0, 1
                DIVv = 0
            Case 2
                DIVv = 1
                KanalP = 6
            Case Else
                DIVv = 2
                KanalP = 7
        End Select
        DivTimeA(DIVv) = divTime(0)                 'DIVTime
        mKl = DIVv                                  'mKlep
        VypVyp = False
        ZapZap = False
        For i = 6 To Dlzka
            ' Each sample byte is multiplied by 4, scaled to percent with the chosen channel's
            ' calibration and clamped to -5..105.
            DIVSamples(i - 6, DIVv) = 100.0F * (4.0F * Bufer(i) - irVCalib(KanalP, 0)) / (irVCalib(KanalP, 1) - irVCalib(KanalP, 0))
            If DIVSamples(i - 6, DIVv) < -5 Then DIVSamples(i - 6, DIVv) = -5
            If DIVSamples(i - 6, DIVv) > 105 Then DIVSamples(i - 6, DIVv) = 105
            If i > 6 Then
                If (Not VypVyp) Then
                    ' The first index where two neighbouring samples cross DIVLimit(slot, 0), in
                    ' either direction, becomes divTime(1), e.g. 40 then 55 at index 4 with limit
                    ' 50 gives 4. Limit 1 sets divTime(2) the same way, and with no crossing both
                    ' keep their old values.
                    If (DIVSamples(i - 7, DIVv) < DIVLimit(DIVv, 0) And DIVSamples(i - 6, DIVv) >= DIVLimit(DIVv, 0)) Or (DIVSamples(i - 7, DIVv) > DIVLimit(DIVv, 0) And DIVSamples(i - 6, DIVv) <= DIVLimit(DIVv, 0)) Then VypVyp = True : divTime(1) = (i - 6) * DelKlX
                End If
                If (Not ZapZap) Then
                    If (DIVSamples(i - 7, DIVv) < DIVLimit(DIVv, 1) And DIVSamples(i - 6, DIVv) >= DIVLimit(DIVv, 1)) Or (DIVSamples(i - 7, DIVv) > DIVLimit(DIVv, 1) And DIVSamples(i - 6, DIVv) <= DIVLimit(DIVv, 1)) Then ZapZap = True : divTime(2) = (i - 6) * DelKlX
                End If
            End If
        Next

        filen = Now.ToString("yy_MM_dd")
        FileOpen(5, "c:\skus\DivTime" & filen & ".txt", OpenMode.Append, OpenAccess.Write)
        Print(5, TimeOfDay & vbTab & Str(divTime(0)) & vbTab & Str(divTime(1)) & vbTab & Str(divTime(2)) & vbCrLf)
        FileClose(5)
        If GroupBox1.Visible Then
            ' OpenMode.Output replaces DivSamp.txt each time, so it only holds the latest 256
            ' samples.
            FileOpen(3, "c:\skus\DivSamp.txt", OpenMode.Output, OpenAccess.Write)
            Print(3, TimeOfDay & ", DIV" & Str(DIVv + 1) & ", Time:" & divTime(0))
            For i = 0 To 255
                Print(3, vbCr & i & vbTab & DIVSamples(i, DIVv))
            Next i
            FileClose(3)
        End If
        DivSamplesA = DIVSamples
    End Sub

    ''' <summary>
    ''' Rebuilds a single-precision float from four bytes. Par 0 keeps their order, 1 swaps each
    ''' pair and 2 reverses them, so that A(3) is the sign/exponent byte; any other Par leaves A at
    ''' zero, giving 0.
    ''' </summary>
    Private Function DekodujTlak(ByVal Bufer() As Byte, ByVal Pozicia As UInteger, ByVal Par As Integer) As Object
        Dim Tlak As Single
        Dim i As UInteger
        Dim A(3) As Integer
        Tlak = 0.0
        Select Case Par
            Case 0
                For i = 0 To 3 ' normalne poradie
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
        ' A top byte of zero returns 0 without decoding.
        If A(3) = 0 Then
            Return 0
        Else
            Dim Sign As Integer
            Dim Man As Long
            Dim Mask As ULong
            ' Exponent is 8 bits with bias 127, and the mantissa gets its implied leading one.
            ' Each set bit adds 2^Bit, going down from Exp over 24 bits. For example, A(3) = &H40
            ' and A(2) = &H20 give exponent 1 and mantissa &HA00000, so 2 + 0.5 = 2.5.
            Dim Exp As Integer = ((A(3) And 127I) << 1) + (A(2) >> 7) - 127I
            Sign = 1
            If ((A(3) And 128L) <> 0) Then Sign = -1
            A(2) = A(2) Or 128L ' skryta jednotka
            Man = A(0) + (A(1) << 8) + (A(2) << 16)
            Mask = &H800000UL

            Dim Bit As Integer = Exp
            Do
                If (Man And Mask) <> 0 Then
                    Tlak = Tlak + 2 ^ Bit
                End If
                Bit = Bit - 1
                Mask = Mask >> 1
                If Mask = 0 Then Exit Do
            Loop
            Return Tlak * Sign
        End If
    End Function
    Private Function VypocetADRaw(ByVal Vstup As UInteger, ByVal Hodnota As Single) As UInteger
        On Error Resume Next
        ' Inverse of the percent scaling in PrijmiSpravu, e.g. 50% with calibration 200 and 1000
        ' gives 600.
        VypocetADRaw = Hodnota * (irVCalib(Vstup, 1) - irVCalib(Vstup, 0)) / 100 + irVCalib(Vstup, 0)

    End Function

    Private Sub picCe1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles picCe1.Click
        ' Toggles output bit 32 through PrehodKohut.
        PrehodKohut(&H100000000UL)
    End Sub

    Private Sub CheckBox3_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' Checking shows the diagnostic panels; unchecking hides them, but Label2 and Label3 are
        ' only ever made visible here.
        GroupBox1.Visible = CheckBox3.Checked
        GroupBox2.Visible = CheckBox3.Checked
        ListBox1.Visible = CheckBox3.Checked
        ListBox2.Visible = CheckBox3.Checked
        CheckBox4.Visible = CheckBox3.Checked
        If CheckBox3.Checked = True Then
            Label2.Visible = True
            Label3.Visible = True
        End If

    End Sub

    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Sends command 7 (Button9 sends 8) with OtackyFM as the seventh argument and all other
        ' arguments zero.
        SendCommand(7, 0, 0, 0, 0, 0, OtackyFM, 0, 0, 0)
    End Sub

    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        SendCommand(8, 0, 0, 0, 0, 0, OtackyFM, 0, 0, 0)

    End Sub

End Class
End Namespace
