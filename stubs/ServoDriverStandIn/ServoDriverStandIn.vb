' Stand-in servo driver for 002_Si3Wave's serial protocol (shared/protocol.md, "002 servo driver"),
' for running the program without hardware.
' Usage: mono ServoDriverStandIn.exe <device path> [axis ids...]    e.g. ./dev-002 01 02 (default: 00 01)
' The device path is the far end of a pty pair (socat pty,link=COM1,raw,echo=0 pty,link=dev-002,raw,echo=0),
' opened as a plain file. Frames STX "AA;CMD;..." EOT are answered with STX "AA;CMD;..." ETX in one write,
' only for the axis ids given; each axis is a simulated drive (ServoAxis.vb). Every frame got and sent is
' printed. The broadcast 7F;PCSET gets no reply; the port then keeps 115200 as its rate (a pty has no rate,
' so INFDR is answered at any rate).
Module ServoDriverStandIn

    Private Baud As Integer = 9600

    Sub Main(args As String())
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: mono ServoDriverStandIn.exe <device path> [axis ids (2 hex digits)...]")
            Environment.Exit(2)
        End If
        Dim ids = If(args.Length > 1, args.Skip(1).ToArray(), {"00", "01"})
        Dim axes As New Dictionary(Of String, ServoAxis)
        For i = 0 To ids.Length - 1
            Dim v As Integer
            If Not Integer.TryParse(ids(i), NumberStyles.HexNumber, Nothing, v) OrElse v > &HFF Then
                Console.Error.WriteLine("axis id must be two hex digits: " & ids(i))
                Environment.Exit(2)
            End If
            axes(v.ToString("X2")) = New ServoAxis(v.ToString("X2"), i)
        Next
        Console.WriteLine("servo driver stand-in on " & args(0) & ", axes " & String.Join(" ", axes.Keys))

        Dim latin = Encoding.GetEncoding(28591)
        Using rd As New FileStream(args(0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1),
              wr As New FileStream(args(0), FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
            Dim frame As StringBuilder = Nothing, buf(255) As Byte
            Do
                Dim n = rd.Read(buf, 0, buf.Length)
                If n = 0 Then Threading.Thread.Sleep(20)
                For i = 0 To n - 1
                    Dim c = ChrW(buf(i))
                    If c = ChrW(2) Then
                        frame = New StringBuilder
                    ElseIf frame Is Nothing Then
                        Console.WriteLine("skip " & Readable(c))
                    ElseIf c = ChrW(3) OrElse c = ChrW(4) Then
                        Dim reply = Answer(frame.ToString(), c, axes)
                        frame = Nothing
                        If reply IsNot Nothing Then
                            Dim bytes = latin.GetBytes(ChrW(2) & reply & ChrW(3))
                            wr.Write(bytes, 0, bytes.Length)
                            wr.Flush()
                            Console.WriteLine("sent " & Readable(ChrW(2) & reply & ChrW(3)))
                        End If
                    Else
                        frame.Append(c)
                    End If
                Next
            Loop
        End Using
    End Sub

    ' Returns the reply text without STX/ETX, or Nothing when the frame gets none.
    Private Function Answer(text As String, endChar As Char, axes As Dictionary(Of String, ServoAxis)) As String
        Console.WriteLine("got  " & Readable(ChrW(2) & text & endChar))
        Dim f = text.Split(";"c)
        If f.Length < 2 Then Return Nothing
        Dim id = f(0).ToUpperInvariant()
        If id = "7F" Then
            If f(1).ToUpperInvariant() = "PCSET" Then Baud = 115200
            Console.WriteLine("     broadcast, no reply; rate now " & Baud)
            Return Nothing
        End If
        If Not axes.ContainsKey(id) Then
            Console.WriteLine("     not one of our axes, no reply")
            Return Nothing
        End If
        Return axes(id).Handle(f)
    End Function

    ' Control characters shown by name, e.g. <STX>00;MP<EOT>.
    Friend Function Readable(s As String) As String
        Dim sb As New StringBuilder
        For Each c In s
            Select Case AscW(c)
                Case 2 : sb.Append("<STX>")
                Case 3 : sb.Append("<ETX>")
                Case 4 : sb.Append("<EOT>")
                Case Is < 32, 127 : sb.Append("<" & Hex(AscW(c)).PadLeft(2, "0"c) & ">")
                Case Else : sb.Append(c)
            End Select
        Next
        Return sb.ToString()
    End Function

End Module
