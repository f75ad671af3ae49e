' Stand-in for the link unit that 001_EtherCATLinkUnitConsole talks to (shared/protocol.md, "001 link unit").
' Usage: mono LinkUnitStandIn.exe <device end of the pty>. Reads STX "9A;cmd" EOT frames and answers each
' in one write from the state it keeps: a version, a status word that changes over time and 50 parameter
' words (LPW sets them, FLASH saves them to LinkUnitState.txt beside this program, read at start).
' Prints each frame it gets and sends.
Imports System.Globalization
Imports System.IO

Module LinkUnitStandIn

    Private ReadOnly StateFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LinkUnitState.txt")
    Private ReadOnly Started As Date = Date.Now
    Private Prm(49) As UInteger

    Sub Main(args As String())
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: mono LinkUnitStandIn.exe <device end of the pty>")
            Environment.Exit(2)
        End If
        For i = 0 To 49
            Prm(i) = CUInt((i + 1) * 100)
        Next
        If File.Exists(StateFile) Then Prm = File.ReadAllLines(StateFile).Select(Function(s) CUInt(s)).ToArray()

        Try
            Serve(args(0))
        Catch ex As IOException
        End Try
        Console.WriteLine("device end closed")
    End Sub

    Private Sub Serve(device As String)
        Using rd As New FileStream(device, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1),
              wr As New FileStream(device, FileMode.Open, FileAccess.Write, FileShare.ReadWrite)
            Dim frame As New Text.StringBuilder, buf(255) As Byte
            Do
                Dim n = rd.Read(buf, 0, buf.Length)
                If n = 0 Then Return
                For i = 0 To n - 1
                    Select Case buf(i)
                        Case 2 : frame.Clear()
                        Case 4
                            Console.WriteLine("got  " & frame.ToString())
                            Dim reply = Answer(frame.ToString().Split(";"c))
                            Console.WriteLine("sent " & reply)
                            Dim bytes = Text.Encoding.ASCII.GetBytes(ChrW(2) & reply & ChrW(3))
                            wr.Write(bytes, 0, bytes.Length)
                            wr.Flush()
                        Case Else : frame.Append(ChrW(buf(i)))
                    End Select
                Next
            Loop
        End Using
    End Sub

    ' f(0) is the address 9A, f(1) the command. ERR codes: 1 unknown command, 2 bad parameter or value, 3 wrong key.
    Private Function Answer(f As String()) As String
        Dim cmd = If(f.Length > 1, f(1), "")
        Dim n, v As UInteger
        Select Case cmd
            Case "INFLU"
                Return "9A;INFLU;1;0;0;0;0;0;7B"     ' field 8: version in hex hundredths, 1.23
            Case "LMP"
                Return "9A;LMP;" & Hex(Status())
            Case "LPR"
                If f.Length = 3 AndAlso PrmNo(f(2), n) Then Return "9A;LPR;" & Hex(Prm(n - 1))
                Return "9A;ERR;2"
            Case "LPW"
                If f.Length = 4 AndAlso PrmNo(f(2), n) AndAlso UInteger.TryParse(f(3), NumberStyles.HexNumber, Nothing, v) AndAlso v <= &HFFFF Then
                    Prm(n - 1) = v
                    Return "9A;LPW"
                End If
                Return "9A;ERR;2"
            Case "FLASH"
                File.WriteAllLines(StateFile, Prm.Select(Function(x) x.ToString()))
                Return "9A;FLASH"
            Case "FUKEYWR"
                If f.Length = 3 AndAlso f(2) = "THVD1550DGK" Then Return "9A;FUKEYWR"
                Return "9A;ERR;3"
        End Select
        Return "9A;ERR;1"
    End Function

    Private Function PrmNo(s As String, ByRef n As UInteger) As Boolean
        Return UInteger.TryParse(s, NumberStyles.HexNumber, Nothing, n) AndAlso n >= 1 AndAlso n <= 50
    End Function

    ' RUN on, except for 3 s of every 20 when ALM is on; one of RM1-RM4 (bits 16-19), next one every 2 s.
    Private Function Status() As UInteger
        Dim s = CInt(Math.Floor((Date.Now - Started).TotalSeconds))
        Return If(s Mod 20 >= 17, 2UI, 1UI) Or (&H10000UI << ((s \ 2) Mod 4))
    End Function

End Module
