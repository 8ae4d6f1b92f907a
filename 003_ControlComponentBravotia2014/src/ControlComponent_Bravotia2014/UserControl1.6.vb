' Handles the control's mouse and keyboard events, either by updating shared fields of
' UserControl1 or by calling its helpers PrehodKohut, ValveMove, ZmenKohut and SendCommand. Most
' handlers return at once while Dovolene is False. The 64-bit masks Kohuty and KohutyH are read
' through JeOtv, which looks up indices below 40 in the first mask and indices of 40 and above in
' the second. Values set here, such as PrehodEt, EtalonSkusky, PrehodKl, OtackyFM and the
' PosliKohut and KZ flags, are stored for other members of the class to act on. The file also
' renames the serial port, logs to files under c:\skus, unpacks switch counters from a received
' buffer and opens or refreshes the graph window.
Option Explicit On

Imports System
Imports Microsoft.VisualBasic
Imports System.IO.Ports


Namespace ControlComponent_Bravotia2014
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    Private savedValues() As Integer
    Private savedMask As ULong

    ''' <summary>
    ''' Toggles choice 2. PrehodEt keeps the choice in its low three bits with 256 added, and
    ''' EtalonSkusky holds the choice, or 255 for none. All six labels are hidden first, so only the
    ''' new choice's label is left showing. Example: with PrehodEt = 259, 259 And 7 = 3, which is
    ''' not 2, so the click switches to 2 (258) and shows Label58. A second click then sees 2 and
    ''' clears the values to 0 and 255.
    ''' </summary>
    Private Sub picEtal2_Click(sender As Object, e As EventArgs) Handles picEtal2.Click

        If Not Dovolene Then Exit Sub

        Label57.Visible = False
        Label58.Visible = False
        Label59.Visible = False
        Label60.Visible = False
        Label78.Visible = False
        Label110.Visible = False

        If (PrehodEt And 7) = 2 Then
            PrehodEt = 0
            EtalonSkusky = 255
        Else
            EtalonSkusky = 2
            PrehodEt = 258
            Label58.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Same toggle as picEtal2_Click, for choice 3 (PrehodEt 259), showing Label57.
    ''' </summary>
    Private Sub picEtal3_Click(sender As Object, e As EventArgs) Handles picEtal3.Click

        If Not Dovolene Then Exit Sub

        Label57.Visible = False
        Label58.Visible = False
        Label59.Visible = False
        Label60.Visible = False
        Label78.Visible = False
        Label110.Visible = False

        If (PrehodEt And 7) = 3 Then
            PrehodEt = 0
            EtalonSkusky = 255
        Else
            EtalonSkusky = 3
            PrehodEt = 259
            Label57.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Same toggle for choice 4 (PrehodEt 260), showing Label60.
    ''' </summary>
    Private Sub picEtal4_Click(sender As Object, e As EventArgs) Handles picEtal4.Click

        If Not Dovolene Then Exit Sub

        Label57.Visible = False
        Label58.Visible = False
        Label59.Visible = False
        Label60.Visible = False
        Label78.Visible = False
        Label110.Visible = False

        If (PrehodEt And 7) = 4 Then
            PrehodEt = 0
            EtalonSkusky = 255
        Else
            EtalonSkusky = 4
            PrehodEt = 260
            Label60.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Same toggle for choice 5 (PrehodEt 261), showing Label78.
    ''' </summary>
    Private Sub picEtal5_Click(sender As Object, e As EventArgs) Handles picEtal5.Click

        If Not Dovolene Then Exit Sub

        Label57.Visible = False
        Label58.Visible = False
        Label59.Visible = False
        Label60.Visible = False
        Label78.Visible = False
        Label110.Visible = False

        If (PrehodEt And 7) = 5 Then
            PrehodEt = 0
            EtalonSkusky = 255
        Else
            EtalonSkusky = 5
            PrehodEt = 261
            Label78.Visible = True
        End If

    End Sub


    ''' <summary>
    ''' Sets PrehodKl from bit 26 of Kohuty as read by JeOtv: a clear bit gives &amp;H101 and a set
    ''' bit gives &amp;H200. Button11, Button12, Button16 and Button17 follow the same pattern for
    ''' bits 27 to 30, with codes &amp;H102 to &amp;H105. The button is disabled after each click.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

        If Not Dovolene Then Exit Sub
        If Not JeOtv(Kohuty, KohutyH, 26) Then
            PrehodKl = &H101
        Else
            PrehodKl = &H200
        End If
        Button10.Enabled = False
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click

        If Not Dovolene Then Exit Sub
        If Not JeOtv(Kohuty, KohutyH, 27) Then
            PrehodKl = &H102
        Else
            PrehodKl = &H200
        End If
        Button11.Enabled = False
    End Sub


    ''' <summary>
    ''' Each picK handler passes the number in its name minus one, so picK24 passes 23. The picVB,
    ''' picDole and picCe pictures use indices from 32 to 44 instead. None of these handlers checks
    ''' Dovolene itself.
    ''' </summary>
    Private Sub picK24_Click(sender As Object, e As EventArgs) Handles picK24.Click
        PrehodKohut(23)
    End Sub

    Private Sub picK26_Click(sender As Object, e As EventArgs) Handles picK26.Click
        PrehodKohut(25)
    End Sub

    Private Sub picK25_Click(sender As Object, e As EventArgs) Handles picK25.Click
        PrehodKohut(24)
    End Sub

    Private Sub picK22_Click(sender As Object, e As EventArgs) Handles picK22.Click
        PrehodKohut(21)
    End Sub

    Private Sub picK23_Click(sender As Object, e As EventArgs) Handles picK23.Click
        PrehodKohut(22)
    End Sub

    Private Sub picK19_Click(sender As Object, e As EventArgs) Handles picK19.Click
        PrehodKohut(18)
    End Sub

    Private Sub picK20_Click(sender As Object, e As EventArgs) Handles picK20.Click
        PrehodKohut(19)
    End Sub

    Private Sub picK14_Click(sender As Object, e As EventArgs) Handles picK14.Click
        PrehodKohut(13)
    End Sub

    Private Sub picK16_Click(sender As Object, e As EventArgs) Handles picK16.Click
        PrehodKohut(15)
    End Sub

    Private Sub picVB1_Click(sender As Object, e As EventArgs) Handles picVB1.Click
        PrehodKohut(32)
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to picVB2.Click and passes index 34.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles picVB2.Click
        PrehodKohut(34)
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click

        If Not Dovolene Then Exit Sub
        If Not JeOtv(Kohuty, KohutyH, 28) Then
            PrehodKl = &H103
        Else
            PrehodKl = &H200
        End If
        Button12.Enabled = False

    End Sub

    Private Sub picDole2_Click(sender As Object, e As EventArgs) Handles picDole2.Click
        PrehodKohut(35)
    End Sub

    ''' <summary>
    ''' A left click passes -0.8 and a right click passes +0.8 as the first element to ValveMove for
    ''' index 8; other mouse buttons do nothing. picRV6 and picRV7 use the same pattern with indices
    ''' 6 and 7.
    ''' </summary>
    Private Sub picVRZ1_MouseClick(sender As Object, e As MouseEventArgs) Handles picVRZ1.MouseClick

        If Not Dovolene Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then ValveMove(8, 1, New Single() {-0.8, 0}, 0)
        If e.Button = Windows.Forms.MouseButtons.Right Then ValveMove(8, 1, New Single() {0.8, 0}, 0)

    End Sub

    Private Sub picK7_Click_1(sender As Object, e As EventArgs) Handles picK7.Click
        PrehodKohut(6)
    End Sub

    Private Sub picCe2_Click(sender As Object, e As EventArgs) Handles picCe2.Click
        PrehodKohut(41)
    End Sub

    Private Sub picCe3_Click(sender As Object, e As EventArgs) Handles picCe3.Click
        PrehodKohut(42)
    End Sub

    Private Sub picCe4_Click(sender As Object, e As EventArgs) Handles picCe4.Click
        PrehodKohut(43)
    End Sub

    Private Sub picCe5_Click(sender As Object, e As EventArgs) Handles picCe5.Click
        PrehodKohut(44)
    End Sub

    Private Sub picK4_Click(sender As Object, e As EventArgs) Handles picK4.Click
        PrehodKohut(3)
    End Sub

    Private Sub picK5_Click(sender As Object, e As EventArgs) Handles picK5.Click
        PrehodKohut(4)
    End Sub

    Private Sub picK6_Click_1(sender As Object, e As EventArgs) Handles picK6.Click
        PrehodKohut(5)
    End Sub

    Private Sub picK8_Click(sender As Object, e As EventArgs) Handles picK8.Click
        PrehodKohut(7)
    End Sub

    Private Sub picK9_Click(sender As Object, e As EventArgs) Handles picK9.Click
        PrehodKohut(8)
    End Sub

    Private Sub picK10_Click(sender As Object, e As EventArgs) Handles picK10.Click
        PrehodKohut(9)
    End Sub

    Private Sub picK1_Click(sender As Object, e As EventArgs) Handles picK1.Click
        PrehodKohut(0)
    End Sub

    Private Sub picK13_Click(sender As Object, e As EventArgs) Handles picK13.Click
        PrehodKohut(12)
    End Sub

    Private Sub picK18_Click(sender As Object, e As EventArgs) Handles picK18.Click
        PrehodKohut(17)
    End Sub

    Private Sub picK21_Click(sender As Object, e As EventArgs) Handles picK21.Click
        PrehodKohut(20)
    End Sub

    ''' <summary>
    ''' Adds Kolko to entry Ktory of OtackyFM, clamps the sum to 0..100 and sets PosliKohut.
    ''' Example: 97 plus 5 gives 102, which is stored as 100; 3 minus 5 gives -2, which is stored as
    ''' 0.
    ''' </summary>
    Private Sub ZmenOtacky(Ktory As UInteger, Kolko As Single)

        OtackyFM(Ktory) += Kolko
        If OtackyFM(Ktory) > 100 Then OtackyFM(Ktory) = 100
        If OtackyFM(Ktory) < 0 Then OtackyFM(Ktory) = 0
        PosliKohut = True

    End Sub

    ''' <summary>
    ''' A left click lowers entry 0 of OtackyFM by 5 and a right click raises it by 5. Gauges P2 to
    ''' P5 do the same for entries 1 to 4.
    ''' </summary>
    Private Sub GaugeIndicatorP1_MouseClick(sender As Object, e As MouseEventArgs) Handles GaugeIndicatorP1.MouseClick
        If Not Dovolene Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then ZmenOtacky(0, -5.0)
        If e.Button = Windows.Forms.MouseButtons.Right Then ZmenOtacky(0, 5.0)
    End Sub

    Private Sub GaugeIndicatorP2_MouseClick(sender As Object, e As MouseEventArgs) Handles GaugeIndicatorP2.MouseClick
        If Not Dovolene Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then ZmenOtacky(1, -5.0)
        If e.Button = Windows.Forms.MouseButtons.Right Then ZmenOtacky(1, 5.0)
    End Sub

    Private Sub GaugeIndicatorP3_MouseClick(sender As Object, e As MouseEventArgs) Handles GaugeIndicatorP3.MouseClick
        If Not Dovolene Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then ZmenOtacky(2, -5.0)
        If e.Button = Windows.Forms.MouseButtons.Right Then ZmenOtacky(2, 5.0)
    End Sub

    Private Sub GaugeIndicatorP4_MouseClick(sender As Object, e As MouseEventArgs) Handles GaugeIndicatorP4.MouseClick
        If Not Dovolene Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then ZmenOtacky(3, -5.0)
        If e.Button = Windows.Forms.MouseButtons.Right Then ZmenOtacky(3, 5.0)
    End Sub

    Private Sub GaugeIndicatorP5_MouseClick(sender As Object, e As MouseEventArgs) Handles GaugeIndicatorP5.MouseClick
        If Not Dovolene Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then ZmenOtacky(4, -5.0)
        If e.Button = Windows.Forms.MouseButtons.Right Then ZmenOtacky(4, 5.0)
    End Sub


    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        On Error Resume Next
        Err.Clear()
        With SerialPort1
            ' Val keeps the leading number of the text, so "3" or "3x" gives 3 and empty text
            ' gives 0.
            CisloPortu = Val(TextBox1.Text)
            ' SerialPort refuses a PortName change while it is open, so the port is closed first.
            ' This handler only renames the port and does not open it again.
            If .IsOpen = True Then .Close()
            ' Example: CisloPortu 3 gives "COM3". A failure in any step here is caught by On Error
            ' Resume Next and reported by the Err check below.
            .PortName = "COM" & Format$(CisloPortu, "#0")
            If Err.Number <> 0 Then
                MsgBox("Error " & vbCrLf & Err.Description, MsgBoxStyle.Critical, "Error ")
            End If
        End With
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        On Error Resume Next
        If CheckBox4.Checked Then
            ' File number 2 stays open for appending as long as CheckBox4 is checked. A failed open,
            ' such as with a missing c:\skus folder, clears the checkbox.
            FileOpen(2, "c:\skus\commands.txt", OpenMode.Append, OpenAccess.Write)
            ' Clearing the box here raises CheckedChanged again, which runs FileClose(2) on a file
            ' that never opened. On Error Resume Next absorbs any error from that call.
            If Err.Number <> 0 Then CheckBox4.Checked = False
        Else
            FileClose(2)
        End If
    End Sub

    Private Sub picK17_Click(sender As Object, e As EventArgs) Handles picK17.Click
        PrehodKohut(16)
    End Sub

    Private Sub picK11_Click(sender As Object, e As EventArgs) Handles picK11.Click
        PrehodKohut(10)
    End Sub

    Private Sub picK2_Click(sender As Object, e As EventArgs) Handles picK2.Click
        PrehodKohut(1)
    End Sub

    Private Sub picK54_Click(sender As Object, e As EventArgs) Handles picK54.Click
        PrehodKohut(53)
    End Sub

    ''' <summary>
    ''' Toggles choice 0. If any choice from 2 to 6 is held, the click clears the state to PrehodEt
    ''' 0 and EtalonSkusky 255. Otherwise it sets choice 0 with PrehodEt 256 and shows both Label59
    ''' and Label58.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click

        If Not Dovolene Then Exit Sub

        Label57.Visible = False
        Label58.Visible = False
        Label59.Visible = False
        Label60.Visible = False
        Label78.Visible = False
        Label110.Visible = False

        ' 256 And 7 is 0, so while choice 0 is held, a repeat click takes the Else branch and
        ' selects 0 again rather than clearing it.
        If (PrehodEt And 7) <> 0 Then
            PrehodEt = 0
            EtalonSkusky = 255
        Else
            EtalonSkusky = 0
            PrehodEt = 256
            Label59.Visible = True
            Label58.Visible = True
        End If

    End Sub

    Private Sub picK15_Click(sender As Object, e As EventArgs) Handles picK15.Click
        PrehodKohut(14)
    End Sub

    Private Sub picK32_Click(sender As Object, e As EventArgs) Handles picK32.Click
        PrehodKohut(31)
    End Sub

    Private Sub picK49_Click(sender As Object, e As EventArgs) Handles picK49.Click
        PrehodKohut(48)
    End Sub

    Private Sub picK50_Click(sender As Object, e As EventArgs) Handles picK50.Click
        PrehodKohut(49)
    End Sub

    Private Sub picK51_Click(sender As Object, e As EventArgs) Handles picK51.Click
        PrehodKohut(50)
    End Sub

    Private Sub picDole1_Click(sender As Object, e As EventArgs) Handles picDole1.Click
        PrehodKohut(33)
    End Sub

    Private Sub picRV9_Click(sender As Object, e As EventArgs) Handles picRV9.Click
    End Sub

    Private Sub TextBox2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox2.KeyPress
        If Dovolene Then
            If e.KeyChar = Chr(13) Then
                ZVentil = 9
                ' Pressing Enter sets a +-2 band for ZVentil 9 around the value clamped to 2-98 (as
                ' Reg.pos.). Non-numeric text gives 0..4.
                ZCasPohybu(0) = CSng(Val(TextBox2.Text))
                If ZCasPohybu(0) < 2 Then ZCasPohybu(0) = 2
                If ZCasPohybu(0) > 98 Then ZCasPohybu(0) = 98
                ' Example: "50" gives {48, 52}, and "120" is clamped to 98 and gives {96, 100}.
                ' The array is replaced by a new two-element array whatever its earlier size.
                ZCasPohybu = New Single() {ZCasPohybu(0) - 2, ZCasPohybu(0) + 2}
                NastavRV = 1
                ZVMod = 2
            End If
        End If
    End Sub

    ''' <summary>
    ''' Passes index 70 and the new checked state to ZmenKohut, then sets KZ whether the box was
    ''' checked or cleared. CheckBox6 does the same with index 71.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        ZmenKohut(70, CheckBox5.Checked)
        KZ = True
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        ZmenKohut(71, CheckBox6.Checked)
        KZ = True
    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        ' CUInt of True is nonzero in VB, so HFImp is 0 when the box is clear and nonzero when it
        ' is checked. Button18_Click only tests it against 0.
        HFImp = CUInt(CheckBox7.Checked)
        PosliKohut = True
    End Sub

    Private Sub picK40_Click(sender As Object, e As EventArgs) Handles picK40.Click
        PrehodKohut(39)
    End Sub

    Private Sub picK39_Click(sender As Object, e As EventArgs) Handles picK39.Click
        PrehodKohut(38)
    End Sub

    Private Sub picK57_Click(sender As Object, e As EventArgs) Handles picK57.Click
        PrehodKohut(56)
    End Sub

    Private Sub picK58_Click(sender As Object, e As EventArgs) Handles picK58.Click
        PrehodKohut(57)
    End Sub

    Private Sub picK59_Click(sender As Object, e As EventArgs) Handles picK59.Click
        PrehodKohut(58)
    End Sub

    Private Sub picK60_Click(sender As Object, e As EventArgs) Handles picK60.Click
        PrehodKohut(59)
    End Sub

    Private Sub picK61_Click(sender As Object, e As EventArgs) Handles picK61.Click
        PrehodKohut(60)
    End Sub

    Private Sub picRV6_MouseClick(sender As Object, e As MouseEventArgs) Handles picRV6.MouseClick
        If Not Dovolene Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then ValveMove(6, 1, New Single() {-0.8, 0}, 0)
        If e.Button = Windows.Forms.MouseButtons.Right Then ValveMove(6, 1, New Single() {0.8, 0}, 0)
    End Sub

    Private Sub picRV7_MouseClick(sender As Object, e As MouseEventArgs) Handles picRV7.MouseClick
        If Not Dovolene Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then ValveMove(7, 1, New Single() {-0.8, 0}, 0)
        If e.Button = Windows.Forms.MouseButtons.Right Then ValveMove(7, 1, New Single() {0.8, 0}, 0)
    End Sub

    ''' <summary>
    ''' Sends command 9 with zeroed masks and parameters, passing only the current OtackyFM array.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        SendCommand(9, 0, 0, 0, New UInteger() {0, 0}, 0, 0, OtackyFM, 0, 0, 0)
    End Sub


    ''' <summary>
    ''' Copies 72 counters from the received buffer into SwitchCounter entries 0 to 71 and sets
    ''' DajSwitch to 3. When ListBox2 is visible, it also rewrites c:\skus\SwitchCount.txt with a
    ''' time stamp and the counters.
    ''' </summary>
    Private Sub SpracujSwitch(Bufer() As Byte, Dlzka As UInteger)

        DajSwitch = 3

        Dim CitajIndex As UInteger
        Dim mindex As UInteger
        mindex = 0
        For CitajIndex = 0 To 87
            ' Changing the For variable skips two ranges: at 0 it jumps to 8 and at 16 it jumps to
            ' 24. The loop therefore reads indices 8 to 15 and 24 to 87, 8 plus 64 = 72 values,
            ' and mindex ends at 72.
            If CitajIndex = 0 Or CitajIndex = 16 Then CitajIndex += 8
            ' Each value is taken at byte offset 4 + 4 * CitajIndex, for example 36 for index 8
            ' and 100 for index 24. Bufer must therefore reach past offset 352 to cover index 87.
            SwitchCounter(mindex) = CVLL(Bufer, 4 + CitajIndex * 4)
            mindex += 1
        Next

        If ListBox2.Visible = True Then
            On Error Resume Next
            ' Mode 2 is OpenMode.Output, so the file is replaced on each call. On Error Resume
            ' Next stays active to the end of the sub, so if the open fails, the writes that
            ' follow are skipped.
            FileOpen(3, "c:\skus\SwitchCount.txt", 2)
            PrintLine(3, TimeOfDay)
            For CitajIndex = 0 To 71
                ' Writes one line per counter, for example a carriage return, "D5", a tab and
                ' SwitchCounter(5).
                PrintLine(3, ControlChars.Cr + "D" & CitajIndex & ControlChars.Tab & SwitchCounter(CitajIndex))
            Next
            FileClose(3)
        End If

    End Sub

    Private Sub picK12_Click(sender As Object, e As EventArgs) Handles picK12.Click
        PrehodKohut(11)
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        If Not Dovolene Then Exit Sub
        If Not JeOtv(Kohuty, KohutyH, 29) Then
            PrehodKl = &H104
        Else
            PrehodKl = &H200
        End If
        Button16.Enabled = False
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        If Not Dovolene Then Exit Sub
        If Not JeOtv(Kohuty, KohutyH, 30) Then
            PrehodKl = &H105
        Else
            PrehodKl = &H200
        End If
        Button17.Enabled = False
    End Sub

    Private Sub picVB3_Click(sender As Object, e As EventArgs) Handles picVB3.Click
        PrehodKohut(36)
    End Sub

    Private Sub PicDole3_Click(sender As Object, e As EventArgs) Handles PicDole3.Click
        PrehodKohut(37)
    End Sub

    Private Sub picK46_Click(sender As Object, e As EventArgs) Handles picK46.Click
        PrehodKohut(45)
    End Sub

    Private Sub picK47_Click(sender As Object, e As EventArgs) Handles picK47.Click
        PrehodKohut(46)
    End Sub

    Private Sub picK48_Click(sender As Object, e As EventArgs) Handles picK48.Click
        PrehodKohut(47)
    End Sub

    Private Sub picK52_Click(sender As Object, e As EventArgs) Handles picK52.Click
        PrehodKohut(51)
    End Sub

    Private Sub picK53_Click(sender As Object, e As EventArgs) Handles picK53.Click
        PrehodKohut(52)
    End Sub

    Private Sub picK55_Click(sender As Object, e As EventArgs) Handles picK55.Click
        PrehodKohut(54)
    End Sub

    Private Sub picK62_Click(sender As Object, e As EventArgs) Handles picK62.Click
        PrehodKohut(61)
    End Sub

    Private Sub picK63_Click(sender As Object, e As EventArgs) Handles picK63.Click
        PrehodKohut(62)
    End Sub

    Private Sub picK64_Click(sender As Object, e As EventArgs) Handles picK64.Click
        PrehodKohut(63)
    End Sub

    ''' <summary>
    ''' Returns whether bit Koh is set, with the bits split across two masks. A Koh below 40 tests
    ''' that bit of cesta, and a Koh of 40 or above tests bit Koh - 40 of cestaH. Example: Koh 26
    ''' tests bit 26 of cesta, and Koh 45 tests bit 5 of cestaH.
    ''' </summary>
    Private Function JeOtv(cesta As ULong, cestaH As ULong, Koh As UInteger) As Boolean

        JeOtv = False
        If Koh < 40 Then
            If (cesta And (1L << Koh)) <> 0 Then JeOtv = True
        Else
            If (cestaH And (1L << (Koh - 40))) <> 0 Then JeOtv = True
        End If

    End Function

    ''' <summary>
    ''' Same toggle for choice 6 (PrehodEt 262), showing Label110.
    ''' </summary>
    Private Sub picEtal6_Click(sender As Object, e As EventArgs) Handles picEtal6.Click

        If Not Dovolene Then Exit Sub

        Label57.Visible = False
        Label58.Visible = False
        Label59.Visible = False
        Label60.Visible = False
        Label78.Visible = False
        Label110.Visible = False

        If (PrehodEt And 7) = 6 Then
            PrehodEt = 0
            EtalonSkusky = 255
        Else
            EtalonSkusky = 6
            PrehodEt = 262
            Label110.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Sends command 1 with the current masks Kohuty and KohutyH, the OtackyFM array, the fixed
    ''' dzperiod pair {100000, 50000}, and a flag value bztrig built from the check boxes.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click

        Dim sekund As UInteger
        Dim bzperiod, bztrig As UInteger
        Dim dzperiod(1) As UInteger
        bztrig = 0
        dzperiod = {100000, 50000}
        ' CheckBox9 adds 16 and CheckBox8 adds 4 to bztrig. The branches below add 64 when
        ' CheckBox1 is checked, or 128 for CheckBox2, but only when CheckBox1 is clear. Example:
        ' CheckBox9, CheckBox8 and CheckBox2 checked with CheckBox1 clear gives 16 Or 4 Or 128 =
        ' 148.
        If CheckBox9.Checked Then bztrig = 16
        If CheckBox8.Checked Then bztrig = bztrig Or 4

        ' Val returns 0 for empty or non-numeric text, and a negative number counts as 0.
        sekund = CUInt(Math.Max(0, Val(TextBox8.Text)))

        ' Reduces HFImp, which is 0 or nonzero, to a bzperiod of 0 or 1.
        If HFImp = 0 Then bzperiod = 0 Else bzperiod = 1

        If CheckBox1.Checked = False Then
            If CheckBox2.Checked = False Then
                SendCommand(1, 0, Kohuty, KohutyH, dzperiod, bztrig, sekund, OtackyFM, 15, bzperiod, 0)
            Else
                SendCommand(1, 0, Kohuty, KohutyH, dzperiod, bztrig Or 128, sekund, OtackyFM, 15, bzperiod, 0)
            End If
        Else
            SendCommand(1, 0, Kohuty, KohutyH, dzperiod, bztrig Or 64, sekund, OtackyFM, 15, bzperiod, 0)
        End If

    End Sub

    ''' <summary>
    ''' Creates and shows a new Form1 as FormGraf when vidFormGraf is False, then has FormGraf draw
    ''' the graph and brings the form to the front. Because of On Error Resume Next, a failure in
    ''' any step, including KresliGraf, is skipped without notice.
    ''' </summary>
    Sub graphDraw()

        ' 140506
        ' vyvoloval chybu pri otvoreni noveho okna pre graf ak bol format form na design - manual and positioned
        ' prinutime ho hned :(
        On Error Resume Next

        If vidFormGraf = False Then
            FormGraf = New Form1()
            FormGraf.Show()
            FormGraf.Refresh()
            Application.DoEvents() ' prvy paint formy pod Mono by zmazal graf
        End If

        FormGraf.KresliGraf()

        FormGraf.BringToFront()

    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        graphDraw()
    End Sub

    Private Sub Label122_Click(sender As Object, e As EventArgs) Handles Label122.Click
        Label122.Visible = False
    End Sub
End Class
End Namespace
