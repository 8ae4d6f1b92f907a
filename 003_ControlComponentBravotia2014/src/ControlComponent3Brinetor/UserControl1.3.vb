Imports GaugeIndicator.AlphaIndicator
Imports model_K2
Imports GaugeIndicator.Zoom
Imports GaugeIndicator.BoxLight
Imports System.IO
Imports System.IO.Ports
Namespace ControlComponent3Brinetor
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl


    Public Sub SendCommand(ByVal ControlCommand As UInteger, ByVal EtalonNo As Byte, ByVal Route As ULong, ByVal referencePulses As UInteger, ByVal TestMethods As UInteger, ByVal filterConstant As Single, ByVal FMFreq() As Single, ByVal RegConstant As UInteger, ByVal ShortImp As UInteger, ByVal StopDev As UInteger)
        ' These statics keep their values between calls, so a route or frequency is flagged for
        ' sending only when it differs from the previous call. On the first call a route or
        ' frequency of 0 does not count as a change.
        Static LastFM(1) As Single
        Static LastRoute As ULong
        Select Case ControlCommand
            Case 0
                Prikaz = 0
            Case 1
                Stav = True
                EtalonSkusky = EtalonNo
                RegKonst = RegConstant
                Prikaz = 1
                Metoda = TestMethods
                Parametre = referencePulses
            Case 2
                Stav = False
                Prikaz = 2
                ParStop = StopDev
            Case 4
                ' Commands 4, 6, 7 and 8 only raise a request flag and return, so their route,
                ' frequency, filter and pulse arguments are ignored.
                DajAn = 1
                Exit Sub
            Case 6
                DajExt = 1
                Exit Sub
            Case 7
                DajScope = 1
                Exit Sub
            Case 8
                Prikaz = 8
                Exit Sub
            Case Else
        End Select
        ' From here on, a failing statement is skipped rather than stopping the method; an FMFreq
        ' with fewer than two elements does not raise an error to the caller.
        On Error Resume Next
        If CheckBox4.Checked Then
            Print(2, TimeOfDay & " - " & ControlCommand & "," & FMFreq(0) & "," & FMFreq(1) & "," & Hex(Route) & ControlChars.Cr)
        End If
        KFilter = filterConstant
        HFImp = ShortImp
        RectangleShape1.Visible = Stav
        If CheckBox3.Checked Then
            ListBox1.Items.Add("S.Comm. " & Str(ControlCommand) & ", " & Hex(Route) & ", ")
        End If
        rRoute = Route
        If Route <> LastRoute Then
            LastRoute = Route
            Kohuty = Route
            PosliKohut = True
            rRoute = Route
            KresliCestu(Route)
        End If
        If FMFreq(0) <> LastFM(0) Then
            LastFM(0) = FMFreq(0)
            OtackyFM(0) = FMFreq(0)
            PosliKohut = True
        End If
        If FMFreq(1) <> LastFM(1) Then
            LastFM(1) = FMFreq(1)
            OtackyFM(1) = FMFreq(1)
            PosliKohut = True
        End If
    End Sub
    Public Sub SendCalibData(ByVal RVCalib(,) As UInteger, ByVal MeretA() As Byte, ByVal UsedCOM As Byte, ByVal TempCalib(,) As Single, ByVal EtCalib() As Single, ByVal DivEdge() As UInteger, ByVal balanceRange() As UInteger)
        Dim k As Integer
        Dim zzz As Integer
        If CheckBox4.Checked Then
            Print(2, TimeOfDay & " - Calib " & ControlChars.Cr)
        End If
        PoslatAMeret = 0
        On Error Resume Next
        With SerialPort1
            CisloPortu = UsedCOM
            ' SerialPort does not allow PortName to change while open, so the port is closed
            ' first; it is not reopened here. Format gives e.g. UsedCOM 3 -> "COM3".
            If .IsOpen Then .Close()
            .PortName = "COM" & Format(UsedCOM, "#0")
            If Err.Number <> 0 Then MsgBox("Error " & ControlChars.NewLine & Err.Description, MsgBoxStyle.Critical, "Error ")
        End With
        ' Arrays are assigned by reference, so the clamping below also writes into the caller's
        ' DivEdge. Only the first two elements are kept within 1..100, e.g. 0 -> 1 and 150 -> 100.
        irVCalib = RVCalib
        HranicaAK = DivEdge
        For k = 0 To 1
            If HranicaAK(k) < 1 Then HranicaAK(k) = 1
            If HranicaAK(k) > 100 Then HranicaAK(k) = 100
        Next
        KonstEt = EtCalib
        AAA = TempCalib
        For zzz = 0 To 3
            AdresaP(zzz) = MeretA(zzz)
        Next
        MaxVaha = balanceRange


    End Sub
    Public Sub ValveMove(ByVal ValveNo As Byte, ByVal ValveMode As Byte, ByVal valveValue() As Single)
        Select Case ValveMode
            Case 0
                Exit Sub
            Case 1
                ' Mode 1 scales by 20, e.g. 0.5 -> 10. Inputs below 0.05 in size become +1 or -1
                ' so a small move still has a minimum length; exactly 0 stays 0.
                ZCasPohybu(0) = 20 * valveValue(0)
                If Math.Abs(valveValue(0)) < 0.05 Then
                    ZCasPohybu(0) = 1 * Math.Sign(valveValue(0))
                End If
                ZVentil = ValveNo
                ZVMod = ValveMode
                NastavRV = 1
            Case 2
                ZVentil = ValveNo
                ZVMod = ValveMode
                ZCasPohybu(0) = valveValue(0)
                ZCasPohybu(1) = valveValue(1)
                NastavRV = 1

                ' The end is capped at 100 before it is compared with the start, e.g. (50, 30) ->
                ' (50, 52).
                If ZCasPohybu(0) < 0 Then ZCasPohybu(0) = 0
                If ZCasPohybu(1) > 100 Then ZCasPohybu(1) = 100
                If ZCasPohybu(1) < ZCasPohybu(0) Then ZCasPohybu(1) = ZCasPohybu(0) + 2
            Case 3
                ZVentil = ValveNo
                ZVMod = ValveMode
                NastavRV = 1
                ' Mode 3 divides by 1000, e.g. 1500 -> 1.5. An end below the start becomes start *
                ' 1.1, e.g. (2.0, 1.0) -> (2.0, 2.2).
                ZCasPohybu(0) = valveValue(0) / 1000
                ZCasPohybu(1) = valveValue(1) / 1000


                If ZCasPohybu(0) < 0 Then ZCasPohybu(0) = 0

                If ZCasPohybu(1) > 2.2 Then ZCasPohybu(1) = 2.2
                If ZCasPohybu(1) < ZCasPohybu(0) Then ZCasPohybu(1) = ZCasPohybu(0) * 1.1
            Case 4
                ' Mode 4 leaves ZVentil and ZCasPohybu as set by the previous move.
                ZVMod = ValveMode
                NastavRV = 1
            Case Else
                Exit Sub
        End Select
        If CheckBox3.Checked Then
            ListBox1.Items.Add("V.move " & Str(ZVentil) & ", " & Str(ZCasPohybu(0)) & ", " & Str(ZCasPohybu(1)))
        End If
        If CheckBox4.Checked Then
            Print(2, TimeOfDay & " - V move" & ControlChars.Cr)
        End If
    End Sub

    Private Sub UserControl1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim File As String
        Dim xx As Integer
        ' The position of each label in PoleK gives its index 0..15.
        PoleK = New Object() {lblK0, lblK1, lblK2, lblK3, lblK4, lblK5, lblK6, lblK7, lblK8, lblK9, lblK10, lblK11, lblK12, lblK13, lblK14, lblK15}
        Timer1.Enabled = True
        Timer1.Start()
        Dovolene = True
        ' Defaults are set before the file is read, so a missing file, or values that fail to
        ' read, leave these in place.
        irVCalib = New UInteger(7, 1) {{0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}, {0, 512}}
        usedCom = 1
        AAA = New Single(7, 4) {{0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}, {0, 0.001, 0, 0, 0}}
        HranicaAK = {20, 20, 20}
        DIVLimit = New UInteger(4, 1) {{10, 90}, {10, 90}, {11, 32}, {12, 33}, {12, 33}}
        AdresaP = New Byte() {15, 16, 17, 18}
        RegKonst = 1
        KonstEt = New Single() {1, 0.25, 3, 20, 200}

        KresliCestu(Kohuty)
        MaxVaha = New UInteger() {3000, 100}

        On Error Resume Next
        File = "c:\skus\kalib.txt"
        If Dir(File) = "" Then
            Exit Sub
        End If
        PoslatAMeret = 0
        ' The read order must match the file layout: port, 8 pairs, 2 edges, 5 constants, 8 rows
        ' of 5, 4 addresses, 2 maxima.
        FileOpen(1, File, OpenMode.Input)
        Input(1, CisloPortu)
        With SerialPort1
            CisloPortu = usedCom
            .PortName = "COM" & Format(usedCom, "#0")
            If Err.Number <> 0 Then MsgBox("Error " & ControlChars.NewLine & Err.Description, MsgBoxStyle.Critical, "Error ")
        End With
        For xx = 0 To 7
            Input(1, irVCalib(xx, 0))
            Input(1, irVCalib(xx, 1))
        Next
        Input(1, HranicaAK(0))
        Input(1, HranicaAK(1))
        For xx = 0 To 4
            Input(1, KonstEt(xx))
        Next
        For xx = 0 To 7
            Input(1, AAA(xx, 0))
            Input(1, AAA(xx, 1))
            Input(1, AAA(xx, 2))
            Input(1, AAA(xx, 3))
            Input(1, AAA(xx, 4))
        Next
        For xx = 0 To 3
            Input(1, AdresaP(xx))
        Next
        For xx = 0 To 1
            Input(1, MaxVaha(xx))
        Next

        FileClose(1)
        mKl = 20
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        MakeExtCom(True)
    End Sub

    Private Sub PrehodKohut(ByVal Koh As ULong)
        If Dovolene = False Then Exit Sub
        ' Xor toggles only the bits set in Koh, e.g. Kohuty &H5 with Koh &H4 gives &H1.
        Kohuty = Kohuty Xor Koh
        PosliKohut = True
        rRoute = Kohuty
        KresliCestu(rRoute)
    End Sub
    Private Function UrobTmavu(ByVal far As Color) As Color
        ' Colors other than Prazdna and Voda return the default Color value.
        If far = Prazdna Then
            UrobTmavu = PrazdnaT
            Exit Function
        End If
        If far = Voda Then
            UrobTmavu = VodaT
            Exit Function
        End If
    End Function
    Public rRoute As ULong
    Public Dovolene As Boolean

    Friend DajAn As UInteger
    Friend DajExt As UInteger
    Friend DajScope As UInteger
    Friend ZVentil As Byte
    Friend ZVMod As Byte
    Friend NastavRV As UInteger
    Friend RegKonst As Integer, KFilter As UInteger, Prikaz As Byte, Parametre As UInteger
    Friend Metoda As UInteger
    Friend ParStop As UInteger
    Friend HFImp As UInteger
    Friend usedCom As Byte

End Class
End Namespace
