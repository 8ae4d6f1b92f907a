' Stands in for the test rig, the device on the serial port that the controls drive. It opens the rig's end of the
' line (a pty that socat links to the host's COM<n>), reads the request frames the control sends, checks their sum,
' and writes the answer that the class for that control (Rig.<ControlName>, in stubs/Rig/<ControlName>.vb) builds.
' One log line per request and per reply: time, hex bytes, decoded command or reply type.

' What each control's rig class gives.
Public Interface IRigControl
    ReadOnly Property RequestLength As Integer   ' bytes of one request frame, STX (0x10) included
    Function Describe(req As Byte()) As String   ' decoded command, for the log
    Function Answer(req As Byte()) As Byte()     ' whole reply frame (built with Frame), or Nothing
End Interface

Public Module Framing
    Public Const STX As Byte = &H10

    ' 10 01 len type data... sumLo sumHi; the sum is the low 16 bits of every byte after STX before the sum (bytes
    ' 1..len+2 for the frame's true len); len defaults to data.Length + 1 (type byte included), byte 2 holds its
    ' low 8 bits.
    Public Function Frame(type As Byte, data As Byte(), Optional len As Integer = -1) As Byte()
        If len < 0 Then len = data.Length + 1
        Dim f(data.Length + 5) As Byte
        f(0) = STX : f(1) = 1 : f(2) = CByte(len And &HFF) : f(3) = type
        data.CopyTo(f, 4)
        Dim s As Integer = Sum(f, 1, f.Length - 3)
        f(f.Length - 2) = CByte(s And &HFF) : f(f.Length - 1) = CByte(s >> 8)
        Return f
    End Function

    ' A request's trailing little-endian 16-bit sum of bytes 1..n-3.
    Public Function SumOk(req As Byte()) As Boolean
        Dim n As Integer = req.Length
        Return n >= 4 AndAlso Sum(req, 1, n - 3) = (req(n - 2) Or (CInt(req(n - 1)) << 8))
    End Function

    ' n bytes at b(at), little-endian.
    Public Function ReadLE(b As Byte(), at As Integer, n As Integer) As ULong
        Dim v As ULong = 0
        For i As Integer = n - 1 To 0 Step -1
            v = (v << 8) Or b(at + i)
        Next
        Return v
    End Function

    ' n bytes of v at b(at), little-endian.
    Public Sub PutLE(b As Byte(), at As Integer, v As Long, n As Integer)
        For i As Integer = 0 To n - 1
            b(at + i) = CByte((v >> (8 * i)) And &HFF)
        Next
    End Sub

    Private Function Sum(b As Byte(), first As Integer, last As Integer) As Integer
        Dim s As Integer = 0
        For i As Integer = first To last
            s += b(i)
        Next
        Return s And &HFFFF
    End Function

    Public Function Hex(b As Byte()) As String
        Return BitConverter.ToString(b).Replace("-", " ")
    End Function
End Module

Public Module Program
    Private log As StreamWriter

    Private Sub Note(dir As String, b As Byte(), text As String)
        log.WriteLine(DateTime.Now.ToString("HH:mm:ss.fff") & " " & dir & " " & Hex(b) & " | " & text)
    End Sub

    Public Function Main(args As String()) As Integer
        If args.Length < 3 Then
            Console.Error.WriteLine("usage: mono Rig.exe <ControlName> <pty path> <log path>")
            Return 2
        End If
        Dim t As Type = GetType(IRigControl).Assembly.GetType("Rig." & args(0))
        If t Is Nothing OrElse Not GetType(IRigControl).IsAssignableFrom(t) Then
            Console.Error.WriteLine("The rig stand-in has no class Rig." & args(0) & " (stubs/Rig/" & args(0) & ".vb).")
            Return 3
        End If
        Dim ctl As IRigControl = CType(Activator.CreateInstance(t), IRigControl)
        log = New StreamWriter(args(2), False) With {.AutoFlush = True}
        Using line As New FileStream(args(1), FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
            Note("--", New Byte() {}, "rig stand-in for " & args(0) & " on " & args(1))
            Dim pending As New List(Of Byte), buf(4095) As Byte
            Do
                Dim n As Integer = 0
                Try
                    n = line.Read(buf, 0, buf.Length)   ' blocks until bytes come
                Catch ex As IOException
                End Try
                If n <= 0 Then   ' no peer on the line: wait, and stop once socat has taken the link away
                    If Not File.Exists(args(1)) Then Exit Do
                    Threading.Thread.Sleep(200)
                    Continue Do
                End If
                pending.AddRange(buf.Take(n))
                Do
                    Dim at As Integer = pending.IndexOf(STX)   ' resynchronise on STX
                    If at < 0 Then pending.Clear() Else pending.RemoveRange(0, at)
                    If pending.Count = 0 OrElse pending.Count < ctl.RequestLength Then Exit Do
                    Dim req As Byte() = pending.GetRange(0, ctl.RequestLength).ToArray()
                    pending.RemoveRange(0, req.Length)
                    If Not SumOk(req) Then
                        Note("<", req, "BAD SUM — not answered")
                        Continue Do
                    End If
                    Note("<", req, ctl.Describe(req))
                    Dim reply As Byte() = ctl.Answer(req)
                    If reply Is Nothing Then Continue Do
                    line.Write(reply, 0, reply.Length)
                    line.Flush()
                    Note(">", reply, "type " & If(reply(3) >= &H41 AndAlso reply(3) <= &H5A, "'" & ChrW(reply(3)) & "'", reply(3).ToString("X2")))
                Loop
            Loop
        End Using
        Note("--", New Byte() {}, "line closed")
        Return 0
    End Function
End Module
