' A panel control that turns clicks into commands and request values for connected equipment. Some
' handlers call SendCommand or PrehodKohut directly. Others write shared fields such as PrehodKl,
' PrehodEt, EtalonSkusky, AdresaP and PoslatAMeret, and read Kohuty to choose a value. Dovolene
' gates the Button10/Button11 requests, the etalon selection and weight entry; while it is False
' those handlers change nothing. Button12 renames SerialPort1 from the number in TextBox1 but
' leaves the port closed.
Partial Public Class ControlCom2panel
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Holds two elements, indices 0 and 1, and TextBox2 writes the same value into both.
    ''' </summary>
    Public Weight(1) As Single
    ''' <summary>
    ''' When False, the Button10/Button11, etalon and weight handlers return without changing any
    ''' state.
    ''' </summary>
    Public Dovolene As Boolean
    ''' <summary>
    ''' Holds the port number typed in TextBox1, so it must fit in 0 to 255.
    ''' </summary>
    Friend usedCom As Byte
    Private f As UInteger

#Region "Button handlers"
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Sends command code 7 with the nine remaining arguments all zero; Button9 differs only by
        ' using code 8.
        SendCommand(7, 0, 0, 0, 0, 0, 0, 0, 0, 0)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        SendCommand(8, 0, 0, 0, 0, 0, 0, 0, 0, 0)
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' One check box shows or hides all four controls together, and it also enables weight
        ' entry in TextBox2.
        GroupBox1.Visible = CheckBox3.Checked
        ListBox1.Visible = CheckBox3.Checked
        ListBox2.Visible = CheckBox3.Checked
        GroupBox2.Visible = CheckBox3.Checked
    End Sub

#End Region

#Region "Kohutiky"

    Private Sub picK6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK6.Click
        ' Each valve picture passes a single-bit mask to PrehodKohut: picK2 to picK7 use bits 1 to
        ' 6 (2 to 64), while picK10, picK11, picCe2 and picK14 use bits 17, 18, 20 and 21.
        PrehodKohut(32)
    End Sub

    Private Sub picK2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK2.Click
        PrehodKohut(2)
    End Sub

    Private Sub picK3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK3.Click
        PrehodKohut(4)
    End Sub

    Private Sub picK4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK4.Click
        PrehodKohut(8)
    End Sub

    Private Sub picK5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK5.Click
        PrehodKohut(16)
    End Sub

    Private Sub picK7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK7.Click
        PrehodKohut(64)
    End Sub

    Private Sub picK10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK10.Click
        PrehodKohut(131072)
    End Sub

    Private Sub picK11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK11.Click
        PrehodKohut(262144)
    End Sub

    Private Sub picCe2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCe2.Click
        PrehodKohut(1048576)
    End Sub

    Private Sub picK14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK14.Click
        PrehodKohut(2097152)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click

        If Dovolene = True Then

            'ak je zapnute
            If (Kohuty And 32768) = 0 Then
                ' Bit 15 (32768) of Kohuty picks the request: when the bit is clear, &H101 is
                ' stored, and when it is set, &H200 is stored.
                PrehodKl = &H101
            Else
                PrehodKl = &H200
            End If
            ' The button is disabled after a request is stored, and this handler never re-enables
            ' it.
            Button11.Enabled = False
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        If Dovolene = True Then


            'ak je zapnute
            If (Kohuty And 16384) = 0 Then
                ' This mirrors Button11 but tests bit 14 (16384) and stores &H102 when that bit is
                ' clear.
                PrehodKl = &H102
            Else
                PrehodKl = &H200
            End If
            Button10.Enabled = False

        End If
    End Sub

#End Region

#Region "etalon"

    Private Sub picEt1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picEt1.Click

        If Dovolene = True Then
            ' All five etalon labels are hidden first, so after the click at most the selected one
            ' is visible.
            Label11.Visible = False
            Label24.Visible = False
            Label49.Visible = False
            Label50.Visible = False
            Label51.Visible = False


            ' The low three bits of PrehodEt hold the selected etalon number. For example, if
            ' PrehodEt is &H101, clicking picEt1 again clears it to 0, while clicking picEt3 sets
            ' it to &H103.
            If (PrehodEt And &H7) = 1 Then
                PrehodEt = 0
                EtalonSkusky = 0
            Else
                ' EtalonSkusky is kept equal to the selected number, or 0 when nothing is
                ' selected.
                EtalonSkusky = 1

                PrehodEt = &H101

                Label11.Visible = True
            End If

        End If

    End Sub

    Private Sub picEt2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picEt2.Click

        If Dovolene = True Then
            Label11.Visible = False
            Label24.Visible = False
            Label49.Visible = False
            Label50.Visible = False
            Label51.Visible = False

            If (PrehodEt And &H7) = 2 Then
                PrehodEt = 0
                EtalonSkusky = 0
            Else
                EtalonSkusky = 2

                PrehodEt = &H102

                Label24.Visible = True
            End If

        End If

    End Sub

    Private Sub picEt3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picEt3.Click

        If Dovolene = True Then
            Label11.Visible = False
            Label24.Visible = False
            Label49.Visible = False
            Label50.Visible = False
            Label51.Visible = False

            If (PrehodEt And &H7) = 3 Then
                PrehodEt = 0
                EtalonSkusky = 0
            Else
                EtalonSkusky = 3

                PrehodEt = &H103

                Label49.Visible = True
            End If

        End If

    End Sub

    Private Sub picEt4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picEt4.Click

        If Dovolene = True Then
            Label11.Visible = False
            Label24.Visible = False
            Label49.Visible = False
            Label50.Visible = False
            Label51.Visible = False

            If (PrehodEt And &H7) = 4 Then
                PrehodEt = 0
                EtalonSkusky = 0
            Else
                EtalonSkusky = 4

                PrehodEt = &H104
                Label50.Visible = True

            End If

        End If

    End Sub

    Private Sub picEt5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picEt5.Click

        If Dovolene = True Then
            Label11.Visible = False
            Label24.Visible = False
            Label49.Visible = False
            Label50.Visible = False
            Label51.Visible = False

            If (PrehodEt And &H7) = 5 Then
                PrehodEt = 0
                EtalonSkusky = 0
            Else
                EtalonSkusky = 5

                PrehodEt = &H105
                Label51.Visible = True

            End If

        End If


    End Sub
#End Region

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        With SerialPort1
            ' Errors are skipped rather than thrown. Text that is not numeric gives Val = 0, which
            ' becomes "COM0", and a value above 255 makes CByte fail and is reported below.
            On Error Resume Next
            usedCom = CByte(Val(TextBox1.Text))
            ' The port is closed before it is renamed, because SerialPort does not accept a new
            ' PortName while it is open.
            If .IsOpen Then .Close()
            ' For example, a usedCom of 3 gives "COM3".
            .PortName = "COM" & Format(usedCom, "#0")
            ' Err still holds any error raised by the earlier steps, so a failure anywhere in them
            ' triggers the message box.
            If Err.Number = 0 Then
            Else
                MsgBox("Error " & vbCrLf & Err.Description, MsgBoxStyle.Critical, "Error ")
            End If
        End With


    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' Weight changes only when Dovolene is True and CheckBox3 is checked. Val reads the
        ' leading number, so "12.5kg" gives 12.5 and empty text gives 0.
        If (Dovolene = True) And (CheckBox3.Checked = True) Then
            'naplni weight
            Weight(0) = Val(TextBox2.Text)
            Weight(1) = Val(TextBox2.Text)
        End If
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click


        ' This replaces AdresaP with a new four-element array and resets PoslatAMeret to 0.
        AdresaP = {&H10, &HF, &H12, &H11}

        PoslatAMeret = 0
    End Sub
End Class
