' Test fixture: a serial line for the exchange tests, made of a socat pty pair in a temporary folder. PortPath (or
' the name PortName in Folder) is for the control's SerialPort1.PortName; the test plays the rig on the other end,
' Rig, a SerialPort opened on RigPath; Port is the control's SerialPort1, which Reply waits on. Needs socat, and the
' shim stubs/serial/ptyserial.so in LD_PRELOAD.
Public Class SerialLine
    Implements IDisposable

    Public ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "line" & Guid.NewGuid().ToString("N"))
    Public ReadOnly PortPath As String
    Public ReadOnly RigPath As String
    Public ReadOnly Rig As IO.Ports.SerialPort
    Public Port As IO.Ports.SerialPort
    Private ReadOnly socat As Diagnostics.Process

    Public Sub New(Optional portName As String = "COM9")
        IO.Directory.CreateDirectory(Folder)
        PortPath = IO.Path.Combine(Folder, portName)
        RigPath = IO.Path.Combine(Folder, "rig")
        socat = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("socat",
            "pty,raw,echo=0,link=" & PortPath & " pty,raw,echo=0,link=" & RigPath) With {.UseShellExecute = False})
        Dim deadline As Date = Date.Now.AddSeconds(5)
        Do Until IO.File.Exists(PortPath) AndAlso IO.File.Exists(RigPath)
            If Date.Now > deadline Then Throw New TimeoutException("socat made no pty pair in " & Folder)
            Threading.Thread.Sleep(50)
        Loop
        Rig = New IO.Ports.SerialPort(RigPath) With {.ReadTimeout = 3000}
        Try
            Rig.Open()   ' IOException "Inappropriate ioctl for device" without the shim
        Catch
            Dispose()
            Throw
        End Try
    End Sub

    ' The control's next request, count bytes with STX, its length byte (count - 5) and its sum checked;
    ' TimeoutException when they don't come within Rig.ReadTimeout.
    Public Function Receive(count As Integer) As Byte()
        Dim b(count - 1) As Byte, got As Integer = 0
        Do While got < count
            got += Rig.Read(b, got, count - got)
        Loop
        Assert.Equal(New Byte() {Global.Rig.Framing.STX, CByte(count - 5)}, New Byte() {b(0), b(2)})
        Assert.True(Global.Rig.Framing.SumOk(b))
        Return b
    End Function

    ' The rig's reply frame (Nothing: none) to the control; returns when Port holds it (5 s at most).
    Public Sub Reply(frame As Byte())
        If frame Is Nothing Then Return
        Rig.Write(frame, 0, frame.Length)
        Dim deadline As Date = Date.Now.AddSeconds(5)
        Do While Port.BytesToRead < frame.Length AndAlso Date.Now < deadline
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ' The reply of this type and data as the rig frames it; badSum: its sum one off.
    Public Sub Reply(type As Byte, data As Byte(), Optional badSum As Boolean = False)
        Dim f As Byte() = Global.Rig.Framing.Frame(type, data)
        If badSum Then f(f.Length - 2) = CByte(f(f.Length - 2) Xor 1)
        Reply(f)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Rig.Close()
        If Not socat.HasExited Then socat.Kill()
        socat.WaitForExit()
        IO.Directory.Delete(Folder, True)
    End Sub
End Class

' The operator's click (button None) or mouse click on the control named name in c, through its own handlers.
Public Module Taps
    Public Sub Press(c As Control, name As String, Optional button As MouseButtons = MouseButtons.None)
        Dim m As Reflection.MethodInfo = GetType(Control).GetMethod(If(button = MouseButtons.None, "OnClick", "OnMouseClick"),
                                                                   Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        m.Invoke(c.Controls.Find(name, True)(0), New Object() {If(button = MouseButtons.None, EventArgs.Empty, New MouseEventArgs(button, 1, 0, 0, 0))})
    End Sub

    ' Press, closing the message box that the handler shows; returns its title (Nothing: none came).
    Public Function PressForMessage(c As Control, name As String) As String
        Dim title As String = Nothing
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms
                                        If f.Modal Then title = f.Text : f.Close() : Exit For
                                    Next
                                End Sub
        closer.Start()
        Press(c, name)
        closer.Dispose()
        Return title
    End Function
End Module
