' Routes clicks on the control's gauge, buttons and pictures into a few shared methods of the
' class. Gauge clicks call ZmenOtacky to step a value down or up by 5, but only while Dovolene is
' True. Each picture click passes one power-of-two mask to PrehodKohut, so every picture stands
' for one bit. Two buttons replace KFilter with an eight-entry array, pass it to SendCommand with
' code 16, and then turn yellow.
Imports System.Drawing.Drawing2D
Imports GaugeIndicator
Imports System.IO.Ports

Namespace ControlComponent_Daldevo2015
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    Private Sub GaugeIndicatorP4_MouseClick(ByVal sender As System.Object, ByVal ea As System.Windows.Forms.MouseEventArgs) Handles GaugeIndicatorP4.MouseClick
        ' While Dovolene is False, the gauge ignores both mouse buttons and makes no call.
        If Dovolene = False Then Exit Sub

        ' With first argument 3, the left button passes -5 and the right button passes +5; any
        ' other mouse button makes no call.
        If ea.Button = Windows.Forms.MouseButtons.Left Then Me.ZmenOtacky(3, -5)
        If ea.Button = Windows.Forms.MouseButtons.Right Then Me.ZmenOtacky(3, +5)

    End Sub
    Private Sub picK2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK2.Click
        ' &H2 equals 2 ^ 1, so picK2 maps to bit 1; the picKn handlers in this file all use bit
        ' n-1, for example picK11 uses 2 ^ 10.
        Me.PrehodKohut(&H2)
    End Sub
    Private Sub picK11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK11.Click
        Me.PrehodKohut(2 ^ 10)
    End Sub
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click

        ' Button16 uses these same two values, so the two buttons differ only in the filter they
        ' send.
        Dim pozaris(1) As UInt32
        pozaris(0) = 100000 : pozaris(1) = 50000

        ' KFilter is replaced before the send, so later readers of the field see this array as
        ' well.
        Me.KFilter = New UInt32() {0, 100, 0, 200, 100, 0, 100, 100}

        ' The call sends command code 16, the two-value array, the filter and the current
        ' OtackyFM; the other arguments are zero.
        Me.SendCommand(16, 0, 0, pozaris, 0, KFilter, OtackyFM, 0, 0, 0)

        Button20.BackColor = Color.Yellow
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim pozaris(1) As UInt32
        pozaris(0) = 100000 : pozaris(1) = 50000

        ' All eight filter entries are zero here.
        Me.KFilter = New UInt32() {0, 0, 0, 0, 0, 0, 0, 0}

        Me.SendCommand(16, 0, 0, pozaris, 0, KFilter, OtackyFM, 0, 0, 0)

        Button16.BackColor = Color.Yellow
    End Sub
    Private Sub picK15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK15.Click
        Me.PrehodKohut(2 ^ 14)
    End Sub
    Private Sub picVB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picVB2.Click
        Me.PrehodKohut(2 ^ 27)
    End Sub
    Private Sub picDole2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picDole2.Click
        Me.PrehodKohut(2 ^ 26)

    End Sub
    Private Sub picK32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK32.Click
        Me.PrehodKohut(2 ^ 31)

    End Sub
    Private Sub picCe4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCe4.Click
        ' Bit 50 is the highest bit that any handler in this file passes.
        Me.PrehodKohut(2 ^ 50)
    End Sub
    Private Sub picK33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK33.Click
        Me.PrehodKohut(2 ^ 32)

    End Sub
    Private Sub picK34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK34.Click
        Me.PrehodKohut(2 ^ 33)

    End Sub
    Private Sub picK29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK29.Click
        Me.PrehodKohut(2 ^ 28)
    End Sub
    Private Sub picK30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK30.Click
        Me.PrehodKohut(2 ^ 29)

    End Sub
    Private Sub picK39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK39.Click
        Me.PrehodKohut(2 ^ 38)

    End Sub
    Private Sub picK40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picK40.Click
        Me.PrehodKohut(2 ^ 39)
    End Sub
End Class
End Namespace
