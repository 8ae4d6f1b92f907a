' Handles clicks on the control's picture boxes and buttons. Each picture-box handler passes its
' own single-bit mask to PrehodKohut. Button12 picks a PrehodKl value from one bit of Kohuty.
' Button13 reassigns the serial port name, and Button14 calls ValveMove with a target typed into
' TextBox2.
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' When False, a Button12 click returns at once, leaving PrehodKl and the button unchanged.
    ''' </summary>
    Public Dovolene As Boolean

    Private Sub picK16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK16.Click
        PrehodKohut(&H8000)
    End Sub

    Private Sub picK17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK17.Click
        PrehodKohut(&H10000)
    End Sub

    Private Sub picK13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK13.Click
        PrehodKohut(&H1000)
    End Sub

    Private Sub picK14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK14.Click
        PrehodKohut(&H2000)
    End Sub


    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PrehodKohut(&H1000000)
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PrehodKohut(&H4000000)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If Not Dovolene Then Exit Sub
        ' Tests bit 36 of Kohuty (&H1000000000 = 2^36); the UL suffix makes the constant an
        ' unsigned 64-bit value.
        If (Kohuty And &H1000000000UL) = 0 Then
            PrehodKl = &H103
        Else
            PrehodKl = &H200
        End If
        ' A disabled button raises no Click, so only the first accepted click sets PrehodKl.
        Button12.Enabled = False
    End Sub

    Private Sub picDole1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picDole1.Click
        PrehodKohut(&H2000000)
    End Sub

    Private Sub picDole2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picDole2.Click
        PrehodKohut(&H8000000)
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' A failing Close or an invalid PortName does not throw; the error is left in Err for the
        ' check below.
        On Error Resume Next
        With SerialPort1
            Err.Clear()
            ' Val reads only a leading number, so "3x" gives 3 and an empty box gives 0, which
            ' becomes "COM0".
            CisloPortu = Val(TextBox1.Text)
            If .IsOpen Then .Close()
            .PortName = "COM" + Format(CisloPortu, "#0")
            If Err.Number <> 0 Then
                MsgBox("Error " & vbNewLine & Err.Description, MsgBoxStyle.Critical, "Error ")
            End If
        End With
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim kam As Single = Val(TextBox2.Text)
        ' Sends the target plus a value 5% higher, e.g. 100 gives {100, 105}.
        ValveMove(5, 3, {kam, kam * 1.05})
    End Sub
End Class
