' Mouse and click handlers turn actions on the control's diagram into changes of shared state.
' They pass one-bit masks to PrehodKohut and valve steps to ValveMove, adjust speed settings in
' OtackyFM, and set request codes in PrehodEt, EtalonSkusky and PrehodKl. The valve, etalon,
' button and gauge handlers return at once while Dovolene is False, but the cock handlers call
' PrehodKohut without testing it. Other handlers pick the serial port name, open or close a
' command log on file number 2, send one fixed command through SendCommand, and create or refresh
' the graph form.
Imports System
Imports System.Threading.Timer

Namespace ControlComponent3F300
Partial Public Class UserControl1
    Inherits System.Windows.Forms.UserControl

    ' PREMENNE PRE OVLADANIE PROGRAMOVYCH MODULOV RADICA P64
    Public Dovolene As Boolean
    Dim c As Byte
    Dim f As Integer

#Region "pic"
    ''' <summary>
    ''' Left click passes -0.8 and right click +0.8 as the first step value to ValveMove for valve
    ''' 5. Any other mouse button fails both tests and does nothing. The other valve handlers follow
    ''' the same pattern with their own valve number.
    ''' </summary>
    Private Sub picRV5_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles picRV5.MouseClick
        If Dovolene = False Then
            Exit Sub
        End If

        If e.Button = Windows.Forms.MouseButtons.Left Then ValveMove(5, 1, New Single() {-0.8, 0}, 0)
        If e.Button = Windows.Forms.MouseButtons.Right Then ValveMove(5, 1, New Single() {0.8, 0}, 0)
    End Sub
    ''' <summary>
    ''' Each cock handler passes a value with exactly one bit set. For the K-numbered cocks the bit
    ''' position is the number minus one, so K11 gives 1024 = 2^10 and K32 gives 2147483648 = 2^31.
    ''' </summary>
    Private Sub picK11_Click_1(sender As Object, e As EventArgs) Handles picK11.Click
        PrehodKohut(1024UL)                                        'kohut K11    
    End Sub
#End Region

#Region "pic"
    ''' <summary>
    ''' Same left/right step rule as picRV5, here for valve 2.
    ''' </summary>
    Private Sub picRV2_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles picRV2.MouseClick
        If Dovolene = False Then
            Exit Sub
        End If

        If e.Button = Windows.Forms.MouseButtons.Left Then ValveMove(2, 1, New Single() {-0.8, 0}, 0)
        If e.Button = Windows.Forms.MouseButtons.Right Then ValveMove(2, 1, New Single() {0.8, 0}, 0)
    End Sub
    ''' <summary>
    ''' Same left/right step rule, for valve 3.
    ''' </summary>
    Private Sub picRV3_MouseClick_1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles picRV3.MouseClick
        If Dovolene = False Then
            Exit Sub
        End If

        If e.Button = Windows.Forms.MouseButtons.Left Then ValveMove(3, 1, New Single() {-0.8, 0}, 0)
        If e.Button = Windows.Forms.MouseButtons.Right Then ValveMove(3, 1, New Single() {0.8, 0}, 0)
    End Sub
    Private Sub picK6_Click(sender As Object, e As EventArgs)
        PrehodKohut(8192UL)        'kohut PP7    
    End Sub
#End Region

    ''' <summary>
    ''' Each etalon handler first hides all five etalon labels, so at most one stays visible
    ''' afterwards. A second click on the same picture turns the selection off.
    ''' </summary>
    Private Sub picEtal1_Click(sender As Object, e As EventArgs) Handles picEtal1.Click ' == OM9 vpravo
        If Dovolene = False Then
            Exit Sub
        End If
        Label57.Visible = False
        Label58.Visible = False
        Label59.Visible = False
        Label60.Visible = False
        Label78.Visible = False

        ' The low three bits of PrehodEt hold the selected etalon number, and &H100 marks a
        ' selection. With PrehodEt = &H103, &H103 And 7 = 3 ≠ 1, so this click switches to etalon
        ' 1 (&H101). With PrehodEt = &H101 the test matches, so it sets PrehodEt to 0 and
        ' EtalonSkusky to &HFF.
        If (PrehodEt And &H7I) = 1 Then   ' vypni
            PrehodEt = 0 : EtalonSkusky = &HFFI
        Else
            EtalonSkusky = 1 : PrehodEt = &H101I : Label59.Visible = True
        End If
    End Sub
    Private Sub picEtal2_Click(sender As Object, e As EventArgs) Handles picEtal2.Click
        If Dovolene = False Then
            Exit Sub
        End If
        Label57.Visible = False
        Label58.Visible = False
        Label59.Visible = False
        Label60.Visible = False
        Label78.Visible = False

        ' Etalon 2 uses code &H102 and shows Label58.
        If (PrehodEt And &H7I) = 2 Then   ' vypni
            PrehodEt = 0 : EtalonSkusky = &HFFI
        Else
            EtalonSkusky = 2 : PrehodEt = &H102I : Label58.Visible = True
        End If
    End Sub
    Private Sub picEtal3_Click(sender As Object, e As EventArgs) Handles picEtal3.Click
        If Dovolene = False Then
            Exit Sub
        End If
        Label57.Visible = False
        Label58.Visible = False
        Label59.Visible = False
        Label60.Visible = False
        Label78.Visible = False

        ' Etalon 3 uses &H103 and shows Label57, so the label numbers do not follow the etalon
        ' order.
        If (PrehodEt And &H7I) = 3 Then   ' vypni
            PrehodEt = 0 : EtalonSkusky = &HFFI
        Else
            EtalonSkusky = 3 : PrehodEt = &H103I : Label57.Visible = True
        End If
    End Sub
    Private Sub picEtal4_Click(sender As Object, e As EventArgs) Handles picEtal4.Click
        If Dovolene = False Then
            Exit Sub
        End If
        Label57.Visible = False
        Label58.Visible = False
        Label59.Visible = False
        Label60.Visible = False
        Label78.Visible = False

        If (PrehodEt And &H7I) = 4 Then   ' vypni
            PrehodEt = 0 : EtalonSkusky = &HFFI
        Else
            EtalonSkusky = 4 : PrehodEt = &H104I : Label60.Visible = True
        End If
    End Sub
    Private Sub picEtal5_Click(sender As Object, e As EventArgs) Handles picEtal5.Click
        If Dovolene = False Then
            Exit Sub
        End If
        Label57.Visible = False
        Label58.Visible = False
        Label59.Visible = False
        Label60.Visible = False
        Label78.Visible = False

        If (PrehodEt And &H7I) = 5 Then   ' vypni
            PrehodEt = 0 : EtalonSkusky = &HFFI
        Else
            EtalonSkusky = 5 : PrehodEt = &H105I : Label78.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Bit 34 of Kohuty (17179869184 = 2^34) decides the request. If the bit is clear, PrehodKl
    ''' becomes &amp;H101; if set, it becomes &amp;H200.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If Dovolene = False Then
            Exit Sub
        End If
        If (Kohuty And 17179869184UL) = 0 Then PrehodKl = &H101I Else PrehodKl = &H200I
        ' The button is disabled after one accepted click and is not re-enabled in this code, so
        ' repeat clicks are ignored.
        Button10.Enabled = False
    End Sub
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If Dovolene = False Then
            Exit Sub
        End If
        ' Same scheme as Button10, using bit 35 (34359738368 = 2^35) and request &H102.
        If (Kohuty And 34359738368UL) = 0 Then PrehodKl = &H102I Else PrehodKl = &H200I
        Button11.Enabled = False
    End Sub

    ''' <summary>
    ''' K32, K33 and K34 use bits 31, 32 and 33. These need the UL suffix because 2^32 and above
    ''' exceed the Integer range.
    ''' </summary>
    Private Sub picK32_Click(sender As Object, e As EventArgs) Handles picK32.Click
        PrehodKohut(2147483648UL)
    End Sub
    Private Sub picK34_Click(sender As Object, e As EventArgs) Handles picK34.Click
        PrehodKohut(8589934592UL)
    End Sub
    Private Sub picK33_Click(sender As Object, e As EventArgs) Handles picK33.Click
        PrehodKohut(4294967296UL)
    End Sub

    Private Sub picK30_Click(sender As Object, e As EventArgs) Handles picK30.Click
        PrehodKohut(536870912UL)
    End Sub
    Private Sub picK31_Click(sender As Object, e As EventArgs) Handles picK31.Click
        PrehodKohut(1073741824UL)
    End Sub
    Private Sub picK27_Click(sender As Object, e As EventArgs) Handles picK27.Click
        PrehodKohut(67108864UL)
    End Sub
    Private Sub picK28_Click(sender As Object, e As EventArgs) Handles picK28.Click
        PrehodKohut(134217728UL)
    End Sub
    Private Sub picK22_Click(sender As Object, e As EventArgs) Handles picK22.Click
        PrehodKohut(2097152UL)
    End Sub
    Private Sub picK24_Click(sender As Object, e As EventArgs) Handles picK24.Click
        PrehodKohut(8388608UL)
    End Sub


    ''' <summary>
    ''' This handler is wired to picVB1 despite its name and passes bit 40 (2^40). picVB2 passes bit
    ''' 41.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles picVB1.Click
        PrehodKohut(1099511627776UL)
    End Sub
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles picVB2.Click
        PrehodKohut(2199023255552UL)
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If Dovolene = False Then
            Exit Sub
        End If
        ' Button12 uses bit 36 (68719476736 = 2^36) and request &H103.
        If (Kohuty And 68719476736UL) = 0 Then PrehodKl = &H103I Else PrehodKl = &H200I
        Button12.Enabled = False
    End Sub
    ''' <summary>
    ''' picDole2 passes bit 42 (4398046511104 = 2^42).
    ''' </summary>
    Private Sub picDole2_Click(sender As Object, e As EventArgs) Handles picDole2.Click
        PrehodKohut(4398046511104UL)
    End Sub
#Region "pic"
    ''' <summary>
    ''' Same left/right step rule, for valve 6.
    ''' </summary>
    Private Sub picVRZ1_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles picVRZ1.MouseClick
        If Dovolene = False Then
            Exit Sub
        End If

        If e.Button = Windows.Forms.MouseButtons.Left Then ValveMove(6, 1, New Single() {-0.8, 0}, 0)
        If e.Button = Windows.Forms.MouseButtons.Right Then ValveMove(6, 1, New Single() {0.8, 0}, 0)
    End Sub
#End Region
    Private Sub picK15_Click_1(sender As Object, e As EventArgs) Handles picK15.Click
        PrehodKohut(16384UL)        'kohut K15   
    End Sub
    ''' <summary>
    ''' picCe2 through picCe5 pass bits 49, 50, 51 and 52 in order.
    ''' </summary>
    Private Sub picCe2_Click(sender As Object, e As EventArgs) Handles picCe2.Click
        PrehodKohut(562949953421312UL)
    End Sub
    Private Sub picCe3_Click(sender As Object, e As EventArgs) Handles picCe3.Click
        PrehodKohut(1125899906842624UL)
    End Sub
    Private Sub picCe4_Click(sender As Object, e As EventArgs) Handles picCe4.Click
        PrehodKohut(2251799813685248UL)
    End Sub
    Private Sub picCe5_Click(sender As Object, e As EventArgs) Handles picCe5.Click
        PrehodKohut(4503599627370496UL)
    End Sub

    Private Sub picK12_Click(sender As Object, e As EventArgs) Handles picK12.Click
        PrehodKohut(2048UL)        'kohut K12   
    End Sub
    Private Sub picK13_Click(sender As Object, e As EventArgs) Handles picK13.Click
        PrehodKohut(4096UL)        'kohut K13    
    End Sub
    ''' <summary>
    ''' Following the K-number rule, K14 passes 8192 = 2^13.
    ''' </summary>
    Private Sub picK14_Click_1(sender As Object, e As EventArgs) Handles picK14.Click
        PrehodKohut(8192UL)        'kohut PP11   
    End Sub
    Private Sub picK16_Click(sender As Object, e As EventArgs) Handles picK16.Click
        PrehodKohut(32768UL)        'kohut K16    
    End Sub
    Private Sub picK17_Click(sender As Object, e As EventArgs) Handles picK17.Click
        PrehodKohut(65536UL)        'kohut K17   
    End Sub
    Private Sub picK18_Click(sender As Object, e As EventArgs) Handles picK18.Click
        PrehodKohut(131072UL)        'kohut K18    
    End Sub
    Private Sub picK9_Click(sender As Object, e As EventArgs) Handles picK9.Click
        PrehodKohut(256UL)
    End Sub
    Private Sub picK21_Click(sender As Object, e As EventArgs) Handles picK21.Click
        PrehodKohut(1048576UL)
    End Sub
    Private Sub picK26_Click(sender As Object, e As EventArgs) Handles picK26.Click
        PrehodKohut(33554432UL)
    End Sub
    Private Sub picK29_Click(sender As Object, e As EventArgs) Handles picK29.Click
        PrehodKohut(268435456UL)
    End Sub

    ''' <summary>
    ''' Adds Kolko to the chosen OtackyFM entry, then clamps the result. The caller supplies the
    ''' index and a step of plus or minus 5.
    ''' </summary>
    Private Sub ZmenOtacky(Ktory As UInt32, Kolko As Single)
        ' Clamped to 0..100. For example, 95 + 5 gives 100, and a further right click keeps it at
        ' 100; a left click at 0 keeps it at 0.
        OtackyFM(Ktory) += Kolko : If OtackyFM(Ktory) > 100 Then OtackyFM(Ktory) = 100
        If OtackyFM(Ktory) < 0 Then OtackyFM(Ktory) = 0
        ' PosliKohut is raised on every call, including when the clamp leaves the value unchanged.
        PosliKohut = True
    End Sub

    ''' <summary>
    ''' Each gauge steps its speed by 5 per click: left lowers it, right raises it. P1 to P5 use
    ''' indexes 0 to 4.
    ''' </summary>
    Private Sub GaugeIndicatorP1_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles GaugeIndicatorP1.MouseClick
        If Dovolene = False Then
            Exit Sub
        End If

        If e.Button = Windows.Forms.MouseButtons.Left Then ZmenOtacky(0, -5)
        If e.Button = Windows.Forms.MouseButtons.Right Then ZmenOtacky(0, 5)
    End Sub

    Private Sub GaugeIndicatorP2_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles GaugeIndicatorP2.MouseClick
        If Dovolene = False Then
            Exit Sub
        End If

        If e.Button = Windows.Forms.MouseButtons.Left Then ZmenOtacky(1, -5)
        If e.Button = Windows.Forms.MouseButtons.Right Then ZmenOtacky(1, 5)
    End Sub

    Private Sub GaugeIndicatorP3_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles GaugeIndicatorP3.MouseClick
        If Dovolene = False Then
            Exit Sub
        End If

        If e.Button = Windows.Forms.MouseButtons.Left Then ZmenOtacky(2, -5)
        If e.Button = Windows.Forms.MouseButtons.Right Then ZmenOtacky(2, 5)
    End Sub

    Private Sub GaugeIndicatorP4_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles GaugeIndicatorP4.MouseClick
        If Dovolene = False Then
            Exit Sub
        End If

        If e.Button = Windows.Forms.MouseButtons.Left Then ZmenOtacky(3, -5)
        If e.Button = Windows.Forms.MouseButtons.Right Then ZmenOtacky(3, 5)
    End Sub

    Private Sub GaugeIndicatorP5_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles GaugeIndicatorP5.MouseClick
        If Dovolene = False Then
            Exit Sub
        End If

        If e.Button = Windows.Forms.MouseButtons.Left Then ZmenOtacky(4, -5)
        If e.Button = Windows.Forms.MouseButtons.Right Then ZmenOtacky(4, 5)
    End Sub

    ''' <summary>
    ''' P7 uses index 5, the next index after P5.
    ''' </summary>
    Private Sub GaugeIndicatorP7_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles GaugeIndicatorP7.MouseClick
        If Dovolene = False Then
            Exit Sub
        End If

        If e.Button = Windows.Forms.MouseButtons.Left Then ZmenOtacky(5, -5)
        If e.Button = Windows.Forms.MouseButtons.Right Then ZmenOtacky(5, 5)
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' With Resume Next, every statement runs even after an earlier one fails. Err then still
        ' holds the failure, which the last line reports.
        On Error Resume Next
        ' Val reads the leading number of the text, so "3abc" gives 3 and text with no leading
        ' digits gives 0.
        CisloPortu = Val(TextBox1.Text)
        If SerialPort1.IsOpen = True Then
            ' SerialPort will not accept a new PortName while it is open, so the port is closed
            ' first. It is not reopened here.
            SerialPort1.Close()
        End If
        ' The "#0" format prints at least one digit with no decimals, so 3 becomes "COM3" and 0
        ' becomes "COM0".
        SerialPort1.PortName = "COM" & Format$(CisloPortu, "#0")
        If Err.Number <> 0 Then MsgBox("Error " & vbCrLf & Err.Description, MsgBoxStyle.Critical, "Error ")
    End Sub
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        ' Errors while closing file number 2 are ignored. If it cannot be opened, such as with a
        ' missing c:\skus folder, the checkbox is cleared.
        On Error Resume Next
        If CheckBox4.Checked Then
            FileOpen(2, "c:\skus\commands.txt", OpenMode.Append, OpenAccess.Write)
            ' Clearing the box raises CheckedChanged again. That nested call takes the Else branch
            ' and calls FileClose(2) on a file that never opened, and its own Resume Next ignores
            ' the resulting error.
            If Err.Number <> 0 Then CheckBox4.Checked = False
        Else
            ' File number 2 is the shared handle for c:\skus\commands.txt, opened in append mode
            ' so earlier lines are kept.
            FileClose(2)
        End If
    End Sub
    Private Sub picK25_Click(sender As Object, e As EventArgs) Handles picK25.Click
        PrehodKohut(16777216UL)        'kohut K25      
    End Sub
    Private Sub picK23_Click_1(sender As Object, e As EventArgs) Handles picK23.Click
        PrehodKohut(4194304UL)        'kohut K23  
    End Sub
    Private Sub picK20_Click(sender As Object, e As EventArgs) Handles picK20.Click
        PrehodKohut(524288UL)        'kohut K20      
    End Sub
    Private Sub picK19_Click(sender As Object, e As EventArgs) Handles picK19.Click
        PrehodKohut(262144UL)        'kohut K19      
    End Sub

    Private Sub picK10_Click(sender As Object, e As EventArgs) Handles picK10.Click
        PrehodKohut(512UL)        'kohut K10  ext kupola
    End Sub
    Private Sub picK8_Click(sender As Object, e As EventArgs) Handles picK8.Click
        PrehodKohut(128UL)        'kohut PM8  
    End Sub
    Private Sub picK7_Click(sender As Object, e As EventArgs) Handles picK7.Click
        PrehodKohut(64UL)        'kohut PP4    
    End Sub
    Private Sub picK6_Click_1(sender As Object, e As EventArgs) Handles picK6.Click
        PrehodKohut(32UL)           'kohut OK2
    End Sub
    Private Sub picK5_Click(sender As Object, e As EventArgs) Handles picK5.Click
        PrehodKohut(16UL)        'kohut OK1       
    End Sub
    ''' <summary>
    ''' picCe6 passes bit 38 (274877906944 = 2^38), and picCe7 passes bit 53 (9007199254740992 =
    ''' 2^53).
    ''' </summary>
    Private Sub picCe6_Click(sender As Object, e As EventArgs) Handles picCe6.Click
        PrehodKohut(274877906944UL)
    End Sub
    Private Sub picCe7_Click(sender As Object, e As EventArgs) Handles picCe7.Click
        PrehodKohut(9007199254740992UL)
    End Sub

    ''' <summary>
    ''' This etalon handler has no number of its own. It selects code &amp;H100 with EtalonSkusky 0
    ''' and shows two labels together.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If Dovolene = False Then
            Exit Sub
        End If
        Label57.Visible = False
        Label58.Visible = False
        Label59.Visible = False
        Label60.Visible = False
        Label78.Visible = False
        ' The Integer result converts to Boolean, so any nonzero low bits count as True. When
        ' etalon 1 to 5 is selected, this click turns the selection off. After this handler's own
        ' selection the low bits stay 0, so a repeat click selects &H100 again.
        If PrehodEt And &H7I Then   ' vypni
            PrehodEt = 0 : EtalonSkusky = &HFFI
        Else
            EtalonSkusky = 0 : PrehodEt = &H100I : Label59.Visible = True : Label58.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' picVZ15 passes bit 43 (8796093022208 = 2^43).
    ''' </summary>
    Private Sub picVZ15_Click(sender As Object, e As EventArgs) Handles picVZ15.Click
        PrehodKohut(8796093022208UL)
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        If Dovolene = False Then
            Exit Sub
        End If
        ' Button14 uses bit 37 (137438953472 = 2^37) and request &H104, with &H200 when the bit is
        ' set.
        If (Kohuty And 137438953472UL) = 0 Then PrehodKl = &H104I Else PrehodKl = &H200I
        Button14.Enabled = False
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' Sends a fixed command with every value zero except 50 in the sixth array element. Unlike
        ' the other command handlers, it does not test Dovolene.
        SendCommand(0, &H0I, &H0, 0, 0, 0, New Single() {0, 0, 0, 0, 0, 50, 0}, 0, 0, 0)
    End Sub

#Region "graphf"
    ''' <summary>
    ''' Opens the graph window when needed, then redraws it and brings it to the front. With Resume
    ''' Next, a failure in any step is ignored and the following steps still run.
    ''' </summary>
    Sub graphDraw()
        On Error Resume Next
        ' vidFormGraf is only read here. While it is False, each call creates and shows a new
        ' Form1 and stores it in FormGraf, replacing the previous reference.
        If vidFormGraf = False Then
            FormGraf = New Form1
            FormGraf.Show()
            FormGraf.Refresh()
        End If
        ' If FormGraf is still Nothing or its form has been closed, the drawing error is ignored.
        FormGraf.KresliGraf()
        FormGraf.BringToFront()
    End Sub
#End Region
End Class
End Namespace
