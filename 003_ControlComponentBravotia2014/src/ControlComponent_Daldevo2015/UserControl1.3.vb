Imports System.Data.SqlClient 'z databaz
Imports Microsoft.VisualBasic
Imports System.IO 'z logom
Imports System.Timers
Imports System.ComponentModel

Namespace ControlComponent_Daldevo2015
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' This is the status word reported to the host. It is read-only, so the host cannot change it
    ''' through this property. ULong is not CLS-compliant, so a host language without unsigned
    ''' 64-bit integers cannot read it directly. Changing the type or the name changes the public
    ''' contract the host compiles against.
    ''' </summary>
    Public ReadOnly Property StatusP As ULong
        Get
            ' The field is returned as it is on every read and nothing is cached here. A host that
            ' polls sees whatever value the field holds at that moment.
            Return status
        End Get
    End Property
    Public Sub SendCommand(ByVal ControlCommand As UInteger, ByVal EtalonNo As Byte, ByVal Route As ULong, ByVal referencePulses() As UInteger, ByVal TestMethods As UInteger, ByVal filterConstant() As UInteger, ByVal FMFreq() As Single, ByVal RegConstant As UInteger, ByVal ShortImp As UInteger, ByVal StopDev As UInteger)
        Static LastFM(3) As Single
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
            Case 9
                DajSwitch = 1
                Exit Sub
            Case 16
                KFilter = filterConstant
                DajFilt = 1
                Exit Sub
        End Select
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
        If Route <> LastRoute Then
            LastRoute = Route
            Kohuty = Route
            PosliKohut = True
            rRoute = Route
        End If
        For i As Integer = 0 To 3
            If FMFreq(i) <> LastFM(i) Then
                LastFM(i) = FMFreq(i)
                OtackyFM(i) = FMFreq(i)
                PosliKohut = True
            End If
        Next
    End Sub

    Public Sub ValveMove(ByVal ValveNo As Byte, ByVal ValveMode As Byte, ByVal valveValue() As Single, ByVal StabTime As Integer)
        Select Case ValveMode
            Case 0
                Exit Sub
            Case 1
                ' Mode 1 scales by 20, e.g. 0.8 -> 16. Below 0.05 in size it becomes +1 or -1.
                ZCasPohybu(0) = 20 * valveValue(0)
                If System.Math.Abs(valveValue(0)) < 0.05 Then ZCasPohybu(0) = 1 * System.Math.Sign(valveValue(0))
                ZVentil = ValveNo
                ZVMod = ValveMode
                NastavRV = 1
            Case 2
                ZVentil = ValveNo
                ZVMod = ValveMode
                ZCasPohybu(0) = valveValue(0)
                ZCasPohybu(1) = valveValue(1)
                NastavRV = 1
                If ZCasPohybu(0) < 0 Then ZCasPohybu(0) = 0
                If ZCasPohybu(1) > 100 Then ZCasPohybu(1) = 100
                If ZCasPohybu(1) < ZCasPohybu(0) Then ZCasPohybu(1) = ZCasPohybu(0) + 2
            Case 3
                ZVentil = ValveNo
                ZVMod = ValveMode
                NastavRV = 1
                ' Mode 3 divides by 1000, e.g. 490 -> 0.49; the end is capped at 2.2.
                ZCasPohybu(0) = valveValue(0) / 1000
                ZCasPohybu(1) = valveValue(1) / 1000
                If ZCasPohybu(0) < 0 Then ZCasPohybu(0) = 0
                If ZCasPohybu(1) > 2.2 Then ZCasPohybu(1) = 2.2
                If ZCasPohybu(1) < ZCasPohybu(0) Then ZCasPohybu(1) = ZCasPohybu(0) * 1.1
                StabRV = StabTime
            Case 4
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

    Private Sub PrehodKohut(ByVal Koh As ULong)
        If Dovolene = False Then Exit Sub
        ' Xor toggles only the bits set in Koh, e.g. Kohuty &H5 with Koh &H4 gives &H1.
        Kohuty = Kohuty Xor Koh
        PosliKohut = True
        rRoute = Kohuty
    End Sub
End Class
End Namespace
