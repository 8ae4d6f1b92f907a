' Test fixture: a serial line for the exchange tests, made of a socat pty pair in a temporary folder. PortPath (or
' the name PortName in Folder) is for the control's SerialPort1.PortName; the test plays the rig on the other end,
' Rig, a SerialPort opened on RigPath. Needs socat, and the shim stubs/serial/ptyserial.so in LD_PRELOAD.
Public Class SerialLine
    Implements IDisposable

    Public ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "line" & Guid.NewGuid().ToString("N"))
    Public ReadOnly PortPath As String
    Public ReadOnly RigPath As String
    Public ReadOnly Rig As IO.Ports.SerialPort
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

    ' The next count bytes the control sent; TimeoutException when they don't come within Rig.ReadTimeout.
    Public Function Receive(count As Integer) As Byte()
        Dim b(count - 1) As Byte, got As Integer = 0
        Do While got < count
            got += Rig.Read(b, got, count - got)
        Loop
        Return b
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Rig.Close()
        If Not socat.HasExited Then socat.Kill()
        socat.WaitForExit()
        IO.Directory.Delete(Folder, True)
    End Sub
End Class
