Imports System.IO

' A pretend drive on the other end of a pty pair (socat): the test reads the frames 002 writes and
' writes the replies a drive sends. Needs socat, and the preload library of stubs/ (LD_PRELOAD) so
' that Mono's SerialPort opens a pty.
Public Class DriveLink
    Implements IDisposable

    Public ReadOnly PortPath As String
    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
    Private ReadOnly Socat As Process
    ' One stream each way: a FileStream that reads and writes sends its read buffer back out.
    Private ReadOnly DevIn As FileStream
    Private ReadOnly DevOut As FileStream

    Public Sub New()
        Directory.CreateDirectory(Dir)
        PortPath = Path.Combine(Dir, "COM9")
        Dim devPath = Path.Combine(Dir, "dev")
        Socat = Process.Start("socat", $"pty,link={PortPath},raw,echo=0 pty,link={devPath},raw,echo=0")
        For i = 1 To 50
            If File.Exists(PortPath) AndAlso File.Exists(devPath) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        DevIn = New FileStream(devPath, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        DevOut = New FileStream(devPath, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
    End Sub

    ' The next whole frame 002 wrote, without STX and EOT.
    Public Function ReadFrame() As String
        Dim sb As New Text.StringBuilder
        Do
            Dim b = DevIn.ReadByte()
            ' The other end gone (the link disposed while a reader waits): no frame will come.
            If b < 0 Then Throw New EndOfStreamException("the link is closed")
            If b = 4 Then Return sb.ToString()
            If b > 2 Then sb.Append(ChrW(b))
        Loop
    End Function

    Public Sub Reply(frame As String)
        Dim bytes = System.Text.Encoding.ASCII.GetBytes(ChrW(2) & frame & ChrW(3))
        DevOut.Write(bytes, 0, bytes.Length)
        DevOut.Flush()
    End Sub

    ' Raises DataReceived on the port as Windows does (Mono never raises it).
    Public Shared Sub RaiseReceived(port As IO.Ports.SerialPort, owner As Object, handler As String)
        Dim args = Activator.CreateInstance(GetType(IO.Ports.SerialDataReceivedEventArgs), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, New Object() {IO.Ports.SerialData.Chars}, Nothing)
        For i = 1 To 500
            If port.BytesToRead > 0 Then Exit For
            Threading.Thread.Sleep(2)
        Next
        TestUi.CallPrivate(owner, handler, port, args)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DevIn.Dispose()
        DevOut.Dispose()
        If Not Socat.HasExited Then Socat.Kill()
        Directory.Delete(Dir, True)
    End Sub
End Class
