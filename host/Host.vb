' The example host: a small stand-in for the test-bench program that embeds the controls. It creates the control
' named by its first argument on a form sized to it, hands it the calibration once (SendCalibData, where the
' control has one, on the COM number given as the second argument) and runs the form.
Public Module Host

    ' The full type names of the controls, each in the assembly of the part that builds it.
    Public Function ControlType(name As String) As Type
        Select Case name
            Case "ControlCom2panel" : Return Type.GetType("ControlCom2VB.ControlCom2panel, ControlCom2VB")
            Case "ControlComponent3Brinetor", "ControlComponent3F300", "ControlComponent_Bravotia2014", "ControlComponent_Daldevo2015"
                Return Type.GetType(name & ".UserControl1, App")
        End Select
        Return Nothing
    End Function

    ' The host's part, done once: plain calibration arrays of the sizes the controls index.
    Public Sub SendCalibration(ctl As Object, com As Byte)
        If ctl.GetType().GetMethod("SendCalibData") Is Nothing Then Return
        Dim rvCalib(15, 1) As UInteger, tempCalib(7, 4) As Single
        For i As Integer = 0 To 15
            rvCalib(i, 1) = 1023
        Next
        For i As Integer = 0 To 7
            tempCalib(i, 1) = 0.1
        Next
        ctl.SendCalibData(rvCalib, New Byte() {1, 2, 3, 4, 5, 6, 7, 8}, com, tempCalib,
                          New Single() {1, 1, 1, 1, 1, 1, 1}, New UInteger() {50, 50, 50, 50, 50, 50},
                          New UInteger() {100, 3000, 3000, 3000})
    End Sub

    <STAThread>
    Public Function Main(args As String()) As Integer
        Dim name As String = If(args.Length > 0, args(0), "")
        Dim t As Type = ControlType(name)
        If t Is Nothing Then
            Console.Error.WriteLine("The control '" & name & "' is not built yet (or has no such name). Names: " &
                                    "ControlCom2panel, ControlComponent3Brinetor, ControlComponent3F300, " &
                                    "ControlComponent_Bravotia2014, ControlComponent_Daldevo2015.")
            Return 2
        End If
        Dim ctl As Control = CType(Activator.CreateInstance(t), Control)
        Dim f As New Form With {.Text = name, .AutoScroll = True}
        f.Controls.Add(ctl)
        f.ClientSize = ctl.Size
        Dim com As Byte = CByte(If(args.Length > 1, CInt(args(1)), 1))
        AddHandler f.Shown, Sub() SendCalibration(ctl, com)
        Application.Run(f)
        Return 0
    End Function

End Module
