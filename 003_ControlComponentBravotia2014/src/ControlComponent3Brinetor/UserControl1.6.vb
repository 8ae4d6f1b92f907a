' Handles the clicks on this control's buttons, picture boxes and gauges. Most handlers either
' pass a command code and fixed numbers to SendCommand, move a valve with ValveMove, or pass a
' single-bit mask to PrehodKohut. The rest write class-level values such as PrehodKl, PrehodEt,
' EtalonSkusky, OtackyFM and PosliKohut instead of sending anything themselves. Many handlers
' first check Dovolene and do nothing while it is False. Every call to PrehodKohut here happens
' without that check. The serial port, command log and graph window are set up from here as well.
Namespace ControlComponent3Brinetor
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Base value for the picRV5 steps, which send StavDA scaled by 0.95 or 1.05 and divided by
    ''' 550.
    ''' </summary>
    Public StavDA As UInt32

    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Sends command code 6 with OtackyFM and zeros in the other slots.
        SendCommand(6, 0, 0, 0, 0, 0, OtackyFM, 0, 0, 0)
    End Sub
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The command is sent before the graph window is checked. The window is created only when
        ' vidFormGraf is False. Unlike graphDraw, this handler has no error suppression.
        SendCommand(4, 0, 0, 0, 0, 0, OtackyFM, 0, 0, 0)
        If Not vidFormGraf Then
            FormGraf = New Form1
            FormGraf.Show()
            FormGraf.Refresh()
        End If
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' KLKPar starts at 0 and becomes 4 only when CheckBox5 is checked. The value sent in the
        ' fifth slot is built from bits: 1 is always set, 128 is added when CheckBox2 is checked,
        ' and KLKPar is added unless CheckBox1 is checked.
        Dim KLKPar As Integer
        If CheckBox5.Checked Then KLKPar = 4
        If Not CheckBox1.Checked Then
            If Not CheckBox2.Checked Then
                ' For example, with CheckBox2 unchecked and CheckBox5 checked, 1 Or 4 gives 5.
                SendCommand(1, 1, 2, 10000, (1 Or KLKPar), 0, OtackyFM, &HF, 0, 0)
            Else
                ' With CheckBox5 also checked, 128 Or 1 Or 4 gives 133.
                SendCommand(1, 1, 2, 10000, (128 Or 1 Or KLKPar), 0, OtackyFM, &HF, 0, 0)
            End If
        Else
            ' When CheckBox1 is checked, CheckBox2 and CheckBox5 are ignored and the value is 1 Or
            ' 64 = 65.
            SendCommand(1, 1, 2, 10000, 1 Or 64, 0, OtackyFM, &HF, 0, 0)
        End If
    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Sends command code 2 with 159 in the last slot and zeros elsewhere apart from OtackyFM.
        SendCommand(2, 0, 0, 0, 0, 0, OtackyFM, 0, 0, 159)
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Buttons 3 and 2 move the same valve with mode 2. They pass different fixed pairs of
        ' values, {38, 42} and {90, 110}.
        ValveMove(1, 2, {38, 42})
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ValveMove(1, 3, {90, 110})
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Sends the same code-1 command as Button4 with 0 in the fifth slot, so none of the option
        ' bits are set.
        SendCommand(1, 1, 2, 10000, 0, 0, OtackyFM, &HF, 0, 0)
    End Sub

    Private Sub picRV1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRV1.MouseClick
        If Not Dovolene Then Exit Sub
        ' A left click moves valve 1 by -0.8 and a right click by +0.8. Picture boxes picRV2,
        ' picRV3, picRV4 and picVRZ1 follow the same pattern for valves 2, 3, 4 and 6. Other mouse
        ' buttons do nothing.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ValveMove(1, 1, {-0.8, 0})
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ValveMove(1, 1, {0.8, 0})
        End If
    End Sub

    Private Sub picRV4_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRV4.MouseClick
        If Not Dovolene Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ValveMove(4, 1, {-0.8, 0})
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ValveMove(4, 1, {0.8, 0})
        End If
    End Sub

    Private Sub picRV5_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRV5.MouseClick
        If Not Dovolene Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Unlike the other valves, this one uses mode 2 and a value relative to StavDA. For
            ' example, StavDA = 550 sends 550 × 0.95 / 550 = 0.95 on a left click and 1.05 on a
            ' right click.
            ValveMove(5, 2, {StavDA * 0.95 / 550.0, 0}) ' mini o 5%
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ValveMove(5, 2, {StavDA * 1.05 / 550.0, 0}) 'plus o 5%
        End If
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to picK3 and passes bit 2, whose value is 4.
    ''' </summary>
    Private Sub picK1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK3.Click
        PrehodKohut(2 ^ 2)
    End Sub

    Private Sub picRV2_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRV2.MouseClick
        If Not Dovolene Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ValveMove(2, 1, {-0.8, 0})
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ValveMove(2, 1, {0.8, 0})
        End If
    End Sub

    Private Sub picRV3_MouseClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRV3.MouseClick
        If Not Dovolene Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ValveMove(3, 1, {-0.8, 0})
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ValveMove(3, 1, {0.8, 0})
        End If
    End Sub

    Private Sub picK6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This handler has no Handles clause, so only an explicit wiring would call it. picK6
        ' clicks reach picK6_Click_1, which passes the same mask.
        PrehodKohut(2 ^ 5)
    End Sub

    ' Etalony
    Private Sub picEtal1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picEtal1.Click
        If Not Dovolene Then Exit Sub
        ' All four labels are hidden first, so at most one is visible after the click.
        Label57.Visible = False : Label58.Visible = False : Label59.Visible = False : Label60.Visible = False
        ' The low three bits of PrehodEt hold the selected number, 1 to 4. Clicking the one that
        ' is already selected clears both PrehodEt and EtalonSkusky to 0.
        If (PrehodEt And 7) = 1 Then ' uz je kliknuty, chceme ho odkliknut
            PrehodEt = 0
            EtalonSkusky = 0
        Else
            EtalonSkusky = 1
            ' The selection is stored together with the 256 flag. For example, 1 Or 256 gives 257,
            ' and 257 And 7 gives back 1.
            PrehodEt = 1 Or 256
            Label59.Visible = True
        End If
    End Sub

    Private Sub picEtal2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picEtal2.Click
        If Not Dovolene Then Exit Sub
        Label57.Visible = False : Label58.Visible = False : Label59.Visible = False : Label60.Visible = False
        If (PrehodEt And 7) = 2 Then ' uz je kliknutey, chceme ho odkliknut
            PrehodEt = 0
            EtalonSkusky = 0
        Else
            EtalonSkusky = 2
            PrehodEt = 2 Or 256
            ' The labels are not in click order. Selection 1 shows Label59, 2 shows Label58, 3
            ' shows Label57 and 4 shows Label60.
            Label58.Visible = True
        End If
    End Sub

    Private Sub picEtal3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picEtal3.Click
        If Not Dovolene Then Exit Sub
        Label57.Visible = False : Label58.Visible = False : Label59.Visible = False : Label60.Visible = False
        If (PrehodEt And 7) = 3 Then ' uz je kliknutey, chceme ho odkliknut
            PrehodEt = 0
            EtalonSkusky = 0
        Else
            EtalonSkusky = 3
            PrehodEt = 3 Or 256
            Label57.Visible = True
        End If
    End Sub

    Private Sub picEtal4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picEtal4.Click
        If Not Dovolene Then Exit Sub
        Label57.Visible = False : Label58.Visible = False : Label59.Visible = False : Label60.Visible = False
        If (PrehodEt And 7) = 4 Then ' uz je kliknutey, chceme ho odkliknut
            PrehodEt = 0
            EtalonSkusky = 0
        Else
            EtalonSkusky = 4
            PrehodEt = 4 Or 256
            Label60.Visible = True
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If Not Dovolene Then Exit Sub
        ' &H400000000 is bit 34 of Kohuty. When that bit is clear, PrehodKl gets 256 + 1. When it
        ' is set, PrehodKl gets 512. Button11 and Button12 do the same with bits 35 and 36 and the
        ' values 258 and 259.
        If (Kohuty And &H400000000UL) = 0 Then
            PrehodKl = 257
        Else
            PrehodKl = 512
        End If
        ' The button is disabled, so further clicks do nothing until it is enabled again.
        Button10.Enabled = False
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If Not Dovolene Then Exit Sub
        If (Kohuty And &H800000000UL) = 0 Then
            PrehodKl = 258
        Else : PrehodKl = 512
        End If
        Button11.Enabled = False
    End Sub

    Private Sub picK21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK21.Click
        ' Each picture box maps to one bit, and the bit number is one less than the number in the
        ' box's name. For example, picK21 passes 2^20 = 1048576. The bits are not all in this
        ' order: picCe4 uses bit 33 while picCe2 uses bit 37.
        PrehodKohut(2 ^ 20)
    End Sub
    Private Sub picK24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK24.Click
        PrehodKohut(2 ^ 23)
    End Sub
    Private Sub picK22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK22.Click
        PrehodKohut(2 ^ 21)
    End Sub
    Private Sub picK23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK23.Click
        PrehodKohut(2 ^ 22)
    End Sub
    Private Sub picK19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK19.Click
        PrehodKohut(2 ^ 18)
    End Sub
    Private Sub picK20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK20.Click
        PrehodKohut(2 ^ 19)
    End Sub
    Private Sub picK16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK16.Click
        PrehodKohut(2 ^ 15)
    End Sub
    Private Sub picK17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK17.Click
        PrehodKohut(2 ^ 16)
    End Sub
    Private Sub picK13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK13.Click
        PrehodKohut(2 ^ 12)
    End Sub
    Private Sub picK14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK14.Click
        PrehodKohut(2 ^ 13)
    End Sub
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picVB1.Click
        ' picVB1 and picVB2 use bits 24 and 26. picDole1 and picDole2 use bits 25 and 27 in
        ' between.
        PrehodKohut(2 ^ 24)
    End Sub
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picVB2.Click
        PrehodKohut(2 ^ 26)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If Not Dovolene Then Exit Sub
        If (Kohuty And &H1000000000UL) = 0 Then
            PrehodKl = 259
        Else
            PrehodKl = 512
        End If
        Button12.Enabled = False
    End Sub

    Private Sub picDole1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picDole1.Click
        PrehodKohut(2 ^ 25)
    End Sub
    Private Sub picDole2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picDole2.Click
        PrehodKohut(2 ^ 27)
    End Sub

    Private Sub picVRZ1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picVRZ1.MouseClick
        If Not Dovolene Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ValveMove(6, 1, {-0.8, 0})
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ValveMove(6, 1, {0.8, 0})
        End If
    End Sub


    Private Sub picK7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK7.Click
        PrehodKohut(2 ^ 6)
    End Sub

    Private Sub picCe2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCe2.Click
        ' These exponents go past 31, so the masks exceed a 32-bit value. For example, 2^37 =
        ' 137438953472.
        PrehodKohut(2 ^ 37)
    End Sub
    Private Sub picCe3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCe3.Click
        PrehodKohut(2 ^ 38)
    End Sub

    Private Sub picCe4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCe4.Click
        PrehodKohut(2 ^ 33)
    End Sub
    Private Sub picCe5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCe5.Click
        PrehodKohut(2 ^ 39)
    End Sub

    Private Sub picK30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK30.Click
        PrehodKohut(2 ^ 29)
    End Sub
    Private Sub picK31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK31.Click
        PrehodKohut(2 ^ 30)
    End Sub
    Private Sub picK4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK4.Click
        PrehodKohut(2 ^ 3)
    End Sub
    Private Sub picK5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK5.Click
        PrehodKohut(2 ^ 4)
    End Sub
    Private Sub picK6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK6.Click
        PrehodKohut(2 ^ 5)
    End Sub
    Private Sub picK8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK8.Click
        PrehodKohut(2 ^ 7)
    End Sub

    Private Sub picK9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK9.Click
        PrehodKohut(2 ^ 8)
    End Sub
    Private Sub picK10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK10.Click
        PrehodKohut(2 ^ 9)
    End Sub
    Private Sub picK11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK11.Click
        PrehodKohut(2 ^ 10)
    End Sub
    Private Sub picK12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK12.Click
        PrehodKohut(2 ^ 11)
    End Sub
    Private Sub picK15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK15.Click
        PrehodKohut(2 ^ 14)
    End Sub
    Private Sub picK18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK18.Click
        PrehodKohut(2 ^ 17)
    End Sub

    Private Sub picK29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK29.Click
        PrehodKohut(2 ^ 28)
    End Sub

    Private Sub GaugeIndicatorP1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GaugeIndicatorP1.MouseClick
        If Not Dovolene Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' A left click lowers OtackyFM(0) by 5 and clamps it at 0. A right click raises it by
            ' 5 and clamps it at 100. For example, 100 plus 5 gives 105, which is stored as 100.
            ' PosliKohut is set to True even when the value did not change.
            OtackyFM(0) -= 5 : If OtackyFM(0) < 0 Then OtackyFM(0) = 0
            PosliKohut = True
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            OtackyFM(0) += 5 : If OtackyFM(0) > 100 Then OtackyFM(0) = 100
            PosliKohut = True
        End If
    End Sub

    Private Sub GaugeIndicatorP4_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GaugeIndicatorP4.MouseClick
        If Not Dovolene Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Same stepping and clamping as GaugeIndicatorP1, applied to the second element of
            ' OtackyFM.
            OtackyFM(1) -= 5 : If OtackyFM(1) < 0 Then OtackyFM(1) = 0
            PosliKohut = True
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            OtackyFM(1) += 5 : If OtackyFM(1) > 100 Then OtackyFM(1) = 100
            PosliKohut = True
        End If
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' With Resume Next, an error from any step leaves Err set, and the single check below
        ' reports it in one message box.
        On Error Resume Next
        With SerialPort1
            ' Val reads the leading number from the text. For example, "3" gives CisloPortu = 3
            ' and the name COM3. Empty text gives 0 and the name COM0.
            CisloPortu = Val(TextBox1.Text)
            ' The port is closed before renaming and is not reopened here.
            If .IsOpen Then .Close()
            .PortName = "COM" & Format$(CisloPortu, "#0")
            If Err.Number <> 0 Then
                MsgBox("Error " & vbNewLine & Err.Description, MsgBoxStyle.Critical, "Error ")
            End If
        End With
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        ' A failure to close the log is silently ignored. If the log cannot be opened, the
        ' checkbox is cleared.
        On Error Resume Next
        If CheckBox4.Checked = True Then
            ' The log uses file number 2 in append mode, so earlier entries are kept. Opening a
            ' number that is already open also raises an error, which clears the checkbox.
            FileOpen(2, "c:\skus\commands.txt", OpenMode.Append, OpenAccess.Write)
            If Err.Number <> 0 Then CheckBox4.Checked = False
        Else
            FileClose(2)
        End If
    End Sub

    Public Sub graphDraw()
        ' Resume Next lets the window calls below run without raising errors. If FormGraf could
        ' not be created, those calls fail silently.
        On Error Resume Next
        If Not vidFormGraf Then
            FormGraf = New Form1
            FormGraf.Show()
            FormGraf.Refresh()
        End If
        ' The graph is drawn and brought to the front on every call, whether or not the window was
        ' just created.
        FormGraf.KresliGraf()
        FormGraf.BringToFront()
    End Sub
End Class 'UserControl1
End Namespace
