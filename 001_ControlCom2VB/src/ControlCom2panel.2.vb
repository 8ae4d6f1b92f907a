' Drives a serial link to a controller and draws its valve diagram. A timer tick calls MakeExtCom,
' which handles the incoming reply through PrijmiSpravu, turns pending requests (button flags,
' valve toggles, valve settings) into one binary frame with a 16-bit checksum, writes it to
' SerialPort1 and records how many reply bytes to expect. PrehodKohut flips valve bits in Kohuty
' and sets PosliKohut, so the next frame carries the whole valve word, and then redraws through
' KresliCestu. KresliCestu paints each pipe by passing colors from earlier pipes to later ones
' through KresliKohutAV. Load sets the defaults that the frame builder reads, such as AdresaP and
' HranicaAK.
Imports System.IO.Ports

Partial Public Class ControlCom2panel
    Inherits UserControl
    'vseobecna cast
    '1. z formy cast 6 vynoseny makro
    Sub MakeExtCom(ByVal Tx As Boolean)
        ' With Tx False the method only opens the port and handles the reply; with Tx True it also
        ' builds and sends the next request. Prikaz chooses the request and is reset to 0 at the
        ' end, so a command goes out once and later ticks fall back to the poll chosen in Case 0.
        Dim Par As Byte
        Dim Presun As Byte
        Dim Poc As Integer
        Dim PocV As Integer
        Dim PocPb As Integer
        Dim Slova() As Byte
        Dim chksum As UInt16
        Dim PocSlov As Integer
        Dim MPVentil As Integer
        Dim OffsKon As UInteger
        Dim Kanal As Integer
        Dim CKan As Integer
        Dim Susl As Byte
        Dim PriznakV As Byte
        Dim Mess As String
        Dim rKoh As ULong
        Dim OVdrz As UInteger
        ReDim Slova(50)
        Casovac = Casovac + 1
        Label1.Text = Str(Casovac)
        ' Errors are ignored from here to the end of the method; a failed port open is caught by
        ' the Err check just below and shown on Label5, and the write is skipped while the port
        ' stays closed.
        On Error Resume Next
        ' The timer stops firing while ExternalCom is True.
        Timer1.Enabled = Not ExternalCom
        If SerialPort1.IsOpen = False Then SerialPort1.Open()
        If Err.Number <> 0 Then
            Label5.Visible = True
            Label5.Text = "COM Err" & vbCrLf & Err.Description
        Else
            Label5.Visible = False
        End If
        If d = False Then d = True

        'prijem spravy -spoluska
        PrijmiSpravu()

        If Tx = False Then Exit Sub
        PoleK(0).BackColor = Color.Red

        'Ochrana 
        If Dovolene = True Then
            ' Button requests queued in PrehodKl and PrehodEt become commands only while Dovolene
            ' is True; otherwise they are discarded.
            If PrehodKl > 0 Then
                ' Bit &H100 starts a run with standard 1 and Metoda 1, and low bits equal to 2
                ' pick standard 3 instead. Bit 512 is checked afterwards, so when both bits are
                ' set the stop command 2 wins.
                If (PrehodKl And &H100) Then
                    EtalonSkusky = 1
                    Metoda = 1
                    Prikaz = 1
                    Parametre = &HFFFFF
                    If (PrehodKl And 3) = 2 Then EtalonSkusky = 3
                End If
                If (PrehodKl And 512) Then
                    ParStop = 15
                    Prikaz = 2
                End If
                PrehodKl = 0
                Button10.Enabled = True
                Button11.Enabled = True
            End If
            If PrehodEt > 0 Then
                If (PrehodEt And &H100) Then
                    Presun = (PrehodEt And 7) - 1
                    Prikaz = 1
                    Parametre = &HFFFFF
                End If
                ' Masking drops bit &H100, so the start is issued once while the low bits that
                ' pick the standard remain.
                PrehodEt = PrehodEt And 7
            End If
        Else
            PrehodKl = 0
            PrehodEt = 0
        End If

        Par = 0
        Select Case Prikaz

            ' With no command pending, requests are served in order: DajAn (command 4), then
            ' DajExt (6), then DajScope (7). A flag of 1 is promoted to 2 before the command is
            ' chosen; these flags are not reset here, so a value of 2 repeats the request on every
            ' tick.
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
                ' Par carries the standard number minus one in its low bits and the method options
                ' in bits 3, 4, 6 and 7, while Metoda bits &H40 and &H80 go into the command byte.
                ' Example: EtalonSkusky 3 and Metoda 5 give Par = 2 Or &H8 Or &H10 = &H1A.
                If EtalonSkusky > 0 Then Par = EtalonSkusky - 1
                'ak sa posila vzduch sus plyn je pridanie suseni plynu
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

        ' Header: start char, command byte, a length placeholder patched later, Par, Parametre as
        ' three bytes low first, then a zero byte.
        Mess = StxChar & Chr(Prikaz Or Susl) & Chr(0) & Chr(Par) & Chr(Parametre And &HFF) & Chr((Parametre >> 8) And &HFF) & Chr((Parametre >> 16) And &HFF) & Chr(0)
        'tu je navrh na pridanie kohuta samostatneho
        If PosliKohut = True Then
            ' A pending valve toggle sets bit &H8000000000 of Kohuty, which makes the frame carry
            ' the valve word with flag 1; this method never clears that bit.
            Kohuty = Kohuty Or &H8000000000&
            PosliKohut = False
        End If
        If (Kohuty And &H8000000000&) <> 0 Then
            Mess = Mess & Chr(1)
            rKoh = Kohuty
        Else
            'zmena 8.5.2015
            If ((Stat4 And 2) = 0) Or (PoslatAMeret < 2) Then
                ' Without that bit, flag 2 sends the four AdresaP bytes as a little-endian number,
                ' while flag 0 sends Kohuty when Stat4 bit 1 is set and PoslatAMeret is at least
                ' 2. With the Load defaults the address is &H1211100F.
                Mess = Mess & Chr(2)
                rKoh = CULng(CInt(AdresaP(0)) + (CInt(AdresaP(1)) << 8) + (CInt(AdresaP(2)) << 16) + (CInt(AdresaP(3)) << 24)) '.hcz zapasen adresaP v slave - neviem ci tu treba + 2
            Else
                Mess = Mess & Chr(0)
                rKoh = Kohuty
            End If
        End If
        ' zmena vo Vzorci
        OVdrz = CUInt(OtackyFM * 163.84!)

        ' OVdrz is OtackyFM times 163.84, so 100 gives 16384. After five bytes of rKoh (low first)
        ' and HesloC, it is sent high byte first, unlike the other words.
        Mess = Mess & Chr(rKoh And 255) & Chr((rKoh >> 8) And 255) & Chr((rKoh >> 16) And 255) & Chr((rKoh >> 24) And 255) & Chr((rKoh >> 32) And 255) & Chr(HesloC) & Chr((OVdrz >> 8) And 255) & Chr(OVdrz And 255)
        PocV = 0
        PocPb = 0
        MPVentil = 0
        'Ventily - pravidla
        If NastavRV = 1 Then
            ' A valve setting is sent only when NastavRV is 1; it becomes 2 so the next tick does
            ' not resend it, and ZVentil 0 cancels the request.
            NastavRV = 2
            If ZVentil = 0 Then 'ak nie je zadefinovany ventil, tak ho nenastavujem
                NastavRV = 0
            Else
                MPVentil = ZVentil
                ' Valve 6 is encoded as 7 and gets its own scaling in each mode.
                If ZVentil = 6 Then MPVentil = 7

                ' ZVMod 1 to 4 selects the mode. Mode 1 sends a time with bit 8, plus bit 128 when
                ' it is negative; mode 2 sends two raw converter values with bit 32; mode 3 sends
                ' two values scaled by 13107.2 with bit 16, so 2.5 gives 32768; mode 4 sends bits
                ' 16 and 32 with PriznakV 32. For valve 6 the value is 550 times the input, or in
                ' mode 3 it goes out later as OffsKon.
                Select Case ZVMod - 1
                    Case 0
                        PocV = Math.Abs(CInt(ZCasPohybu(0)))
                        If ZVentil <> 6 Then
                            MPVentil = MPVentil Or 8
                            If ZCasPohybu(0) < 0 Then MPVentil = MPVentil Or 128
                        Else
                            PocV = Math.Abs(CInt(550 * ZCasPohybu(0)))
                        End If
                    Case 1
                        If ZVentil <> 6 Then
                            MPVentil = MPVentil Or 32
                            PocV = VypocetADRaw(ZVentil - 1, ZCasPohybu(0))
                            PocPb = VypocetADRaw(ZVentil - 1, ZCasPohybu(1))
                        Else
                            PocV = Math.Abs(CInt(550 * ZCasPohybu(0)))
                        End If
                    Case 2
                        If ZVentil <> 6 Then
                            MPVentil = MPVentil Or 16
                            PocV = CInt(13107.2 * ZCasPohybu(0))
                            PocPb = CInt(13107.2 * ZCasPohybu(1))
                        Else
                            OffsKon = CUInt(2 * ZCasPohybu(0))
                            MPVentil = 0
                            PriznakV = &H42
                        End If
                    Case 3
                        PocV = 0
                        MPVentil = MPVentil Or 16 Or 32
                        PriznakV = 32
                End Select

                ' Valves 4 and 5 have their low bits renumbered. For 4 the low three bits become 3
                ' (And binds before Or); for 5 one is subtracted, so 5 Or 8 = 13 becomes 12.
                Select Case (ZVentil And 7) - 4
                    Case 0
                        MPVentil = MPVentil And &HF8 Or 1 Or 2
                    Case 1
                        MPVentil = MPVentil - 1
                End Select
            End If
        End If

        ' The valve byte follows, then PocV and PocPb, each low byte first.
        Mess = Mess & Chr(MPVentil) & Chr(PocV And 255) & Chr((PocV >> 8) And 255) & Chr(PocPb And 255) & Chr((PocPb >> 8) And 255)
        'poslat natlakovacie AD,Regulator, filtovacie a koef a zatvorit
        'AK - pozor na troch druhy SlinPec
        '1. AD a RV -> SliP
        '2. Met, filtre, koef, PHSet, OffsKon -> fSet ROON
        '3. KRV - > SliPECi
        'pracuje sa vzdy s prvymi dvomi etalonmi
        PocV = 13107.2 * OffsKon

        ' OffsKon is nonzero only for valve 6 in mode 3; an input of 0.5 gives OffsKon 1 and PocV
        ' 13107. Standards 0 to 2 use converter channel 5 with limit 0, and 3 and 4 use channels 6
        ' and 7; other values leave Kanal and CKan at 0.
        Select Case EtalonSkusky
            Case 0, 1, 2
                Kanal = 5
                CKan = 0
            Case 3
                Kanal = 6
                CKan = 1
            Case 4
                Kanal = 7
                CKan = 2
        End Select

        'MKonc 
        PocPb = VypocetADRaw(Kanal, HranicaAK(CKan))

        ' When Stat4 bit 3 is set, 255 is sent. Otherwise the raw value is divided by 4 and
        ' clamped to 0..254, keeping 255 distinct: raw 1000 gives 250 and raw 1100 gives 254.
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

        Mess = Mess & Chr(PriznakV) & Chr(PocV And 255) & Chr((PocV >> 8) And 255) & Chr(RegKonst) & Chr(0) & Chr(KFilter And 255) & Chr((KFilter >> 8) And 255) & Chr(PocPb)
        ' The length byte is patched with the count of characters after the first three. The
        ' message built above is 30 characters long, so it holds 27.
        Mid$(Mess, 3, 1) = Chr(Len(Mess) - 3)
        chksum = 0
        ' The first byte is written as &H10. The checksum adds every later byte modulo 65536 and
        ' is appended low byte first, so a 30-character message becomes 32 bytes.
        Slova(0) = &H10
        PocSlov = 2
        For Poc = 2 To Len(Mess)
            chksum = (chksum + Asc(Mid$(Mess, Poc, 1))) And UInt16.MaxValue
            Slova(Poc - 1) = Asc(Mid$(Mess, Poc, 1))
        Next
        Slova(Poc - 1) = chksum And 255
        Slova(Poc) = (chksum >> 8) And 255

        ' After the loop Poc is Len(Mess)+1, so PocSlov counts every byte stored, checksum
        ' included.
        PocSlov = Poc + 1

        Label19.Text = "" 'nasta sa na log prijmem sprava
        ' The last received message is shown as hex bytes separated by dots.
        For Poc = 1 To Len(PrijataSpr)
            Label19.Text = Label19.Text & Hex(Asc(Mid$(PrijataSpr, Poc, 1))) & "."
        Next

        ' Any bytes still waiting in the input buffer are dropped just before the write.
        SerialPort1.DiscardInBuffer()       'preco vymazavam induffer
        'dlzky kratsie ak sa prijima buffer na vyhodnotenie dat
        If Prikaz <> 7 And Timer1.Interval > 1000 Then Timer1.Interval = 1000
        ' The scope request (7) gets a 2-second tick, and every other command caps the interval at
        ' 1 second.
        If Prikaz = 7 Then Timer1.Interval = 2000
        ' CakamDlzku is the reply length to wait for: it is fixed for commands 4, 6 and 7, and
        ' taken from DlzkaVstupSpr for all others.
        Select Case Prikaz
            Case 4
                CakamDlzku = 255
            Case 6
                CakamDlzku = 205
            Case 7
                CakamDlzku = 1289
            Case Else
                CakamDlzku = DlzkaVstupSpr
        End Select
        If SerialPort1.IsOpen = True Then SerialPort1.Write(Slova, 0, PocSlov)
        ' The label's visibility flips on each send, so it blinks while frames go out.
        lblIndikCom.Visible = Not lblIndikCom.Visible
        Prikaz = 0
        VyplnUdajeL(status, StavDA)
    End Sub
    ''' <summary>
    ''' Sets the defaults used before the first tick: 16 indicator labels, calibration pairs 0 and
    ''' &amp;H200 for 8 channels, coefficient rows with a gain of 1/1000, limits of 20, address
    ''' bytes 15 to 18 and RegKonst 1. It then draws the current valve state.
    ''' </summary>
    Private Sub ControlCom2panel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PoleK = New Object() {lblK0, lblK1, lblK2, lblK3, lblK4, lblK5, lblK6, lblK7, lblK8, lblK9, lblK10, lblK11, lblK12, lblK13, lblK14, lblK15}
        Timer1.Enabled = True
        Timer1.Start()
        Dovolene = True
        irVCalib = New UInteger(7, 1) {}

        For poc As UInteger = 0 To 7
            irVCalib(poc, 0) = 0
            irVCalib(poc, 1) = &H200
        Next
        usedCom = 1
        AAA = New Single(7, 4) {}
        For poc As UInteger = 0 To 7
            AAA(poc, 0) = 0
            AAA(poc, 1) = &H1 / 1000.0!
            AAA(poc, 2) = 0
            AAA(poc, 3) = 0
            AAA(poc, 4) = 0
        Next

        HranicaAK = New UInteger(1) {20, 20}
        AdresaP = New Byte(3) {15, 16, 17, 18}
        RegKonst = 1
        KonstEt = New Single(5) {1, 1, 1, 1, 1, 1}
        KresliCestu(Kohuty)
        ListBox1.Items.Add("Load" & Err.Description)
        MaxVaha = New UInteger(1) {100, 3000}
    End Sub
    ''' <summary>
    ''' Each tick polls the controller once.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        MakeExtCom(True)
    End Sub
    'veci pre grafiku preniesla som z control2panel
    Private Sub PrehodKohut(ByVal Koh As ULong)
        ' Flips the given valve bits only while Dovolene is True, and PosliKohut makes the next
        ' frame send Kohuty with flag 1. Example: with Kohuty 0, Koh &H20 sets the bit, and a
        ' second call with &H20 clears it again.
        If Dovolene = False Then Exit Sub

        Kohuty = Kohuty Xor Koh
        PosliKohut = True
        rRoute = Kohuty
        KresliCestu(rRoute)
    End Sub
    'len tlacidla uklada do Pocitac
    '1. Grafika
    Private Sub KresliCestu(ByVal cesta As ULong)
        ' Each bit of cesta opens one valve or source; Voda marks a line that holds water and
        ' Prazdna an empty one. Bits &H10000 and &H100000 are the two sources, colors flow
        ' downstream, and a junction line turns Voda when any feeding line is Voda. The steps must
        ' keep this order because later ones read BorderColor values set by earlier ones.
        Dim FarCes As Color = Prazdna
        FarCes = Prazdna
        ' In this single-line If, the statement after the colon belongs to the Else part, so
        ' FarCes becomes Voda only when the source bit is set.
        If (cesta And &H10000&) = 0 Then picCe1.Image = ImageList1.Images.Item(5) Else picCe1.Image = ImageList1.Images.Item(7) : FarCes = Voda
        LineShape25.BorderColor = FarCes
        LineShape26.BorderColor = FarCes
        FarCes = Prazdna
        If (cesta And &H100000) = 0 Then picCe2.Image = ImageList1.Images.Item(5) Else picCe2.Image = ImageList1.Images.Item(7) : FarCes = Voda
        LineShape32.BorderColor = FarCes
        KresliKohutAV(cesta, &H40, picK7, LineShape2, FarCes, False)
        FarCes = Prazdna
        If LineShape26.BorderColor = Voda Or LineShape2.BorderColor = Voda Then
            FarCes = Voda
        End If
        LineShape27.BorderColor = FarCes
        LineShape21.BorderColor = FarCes
        ' Valve &H20 takes its input color from LineShape24, which this method does not assign.
        KresliKohutAV(cesta, &H20, picK6, LineShape1, LineShape24.BorderColor, False)
        FarCes = Prazdna
        If LineShape1.BorderColor = Voda Or LineShape21.BorderColor = Voda Then
            FarCes = Voda
        End If
        LineShape23.BorderColor = FarCes
        KresliKohutAV(cesta, &H1, picK1, LineShape5, FarCes, False)
        FarCes = LineShape5.BorderColor
        KresliKohutAV(cesta, &H10, picK5, LineShape6, FarCes, True)
        KresliKohutAV(cesta, &H8, picK4, LineShape12, FarCes, True)
        LineShape11.BorderColor = LineShape12.BorderColor
        KresliKohutAV(cesta, &H4, picK3, LineShape18, FarCes, True)
        KresliKohutAV(cesta, &H2, picK2, LineShape17, FarCes, True)
        LineShape19.BorderColor = LineShape17.BorderColor
        KresliKohutAV(cesta, &H200000, picK14, LineShape16, FarCes, True)
        LineShape20.BorderColor = LineShape16.BorderColor

        FarCes = Prazdna
        If LineShape11.BorderColor = Voda Or LineShape6.BorderColor = Voda Then
            FarCes = Voda
        End If
        LineShape10.BorderColor = FarCes
        LineShape9.BorderColor = FarCes
        If (cesta And &H4000&) <> 0 Then
            LineShape7.BorderColor = FarCes
            LineShape8.BorderColor = PrazdnaT
        Else
            LineShape7.BorderColor = PrazdnaT
            LineShape8.BorderColor = FarCes
        End If
        FarCes = Prazdna
        If LineShape18.BorderColor = Voda Or LineShape19.BorderColor = Voda Or LineShape20.BorderColor = Voda Then
            FarCes = Voda
        End If
        LineShape22.BorderColor = FarCes
        LineShape15.BorderColor = FarCes
        LineShape33.BorderColor = FarCes
        If (cesta And &H8000&) <> 0 Then
            LineShape13.BorderColor = FarCes
            LineShape14.BorderColor = PrazdnaT
        Else
            LineShape13.BorderColor = PrazdnaT
            LineShape14.BorderColor = FarCes
        End If
    End Sub
    'Zobrazi Kohut na Case KohModelu s adresou KohutM (1 AV)
    Private Sub KresliKohutAV(ByVal cesta As ULong, ByVal KohM As ULong, ByVal picKoh As Object, ByVal Rura As Object, ByVal VstFar As System.Drawing.Color, ByVal Vert As Boolean)
        ' An open valve passes its input color to its pipe and shows image 2 or 3 when that color
        ' is Voda, and 4 or 1 otherwise (the first for Vert False). A closed valve shows image 0
        ' or 10 and empties the pipe. picKoh and Rura are late-bound Objects.
        If (cesta And KohM) <> 0 Then
            If VstFar = Voda Then
                If Vert = False Then picKoh.Image = ImageList1.Images.Item(2) Else picKoh.Image = ImageList1.Images.Item(3)
            Else
                If Vert = False Then picKoh.Image = ImageList1.Images.Item(4) Else picKoh.Image = ImageList1.Images.Item(1)
            End If
            Rura.BorderColor = VstFar
        Else
            If Vert = False Then picKoh.Image = ImageList1.Images.Item(0) Else picKoh.Image = ImageList1.Images.Item(10)
            Rura.BorderColor = Prazdna
        End If

    End Sub
    'zmeni Ikonu kohuta (0- zavrete, 1 otvaranie/zatvaranie, 2 otvorene) v Pomocny Priestor pre vsetky urovne
    'Aj tu som hodil tuto premennu do modulu
    Private Sub ZmenKohut(ByVal Ikona As Object, ByVal Kohut As ULong)
        ' Toggles Kohut in StavyKohutov and shows image 1 when the bit is now clear and image 0
        ' when it is set; nothing changes while Dovolene is False.
        If Dovolene = False Then Exit Sub
        StavyKohutov = StavyKohutov Xor Kohut
        If (StavyKohutov And Kohut) = 0 Then
            Ikona.image = ImageList1.Images.Item(1)
        Else
            Ikona.image = ImageList1.Images.Item(0)
        End If
    End Sub

End Class
